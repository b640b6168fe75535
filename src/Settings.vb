''' <summary>
''' The dealer logged in through frmLogin, read by the other forms.
''' </summary>
Module Settings
    Public Dealer As String = ""
    Public UserID As String = ""
    Public Password As String = ""
End Module
