''' <summary>
''' On load, fills the grid with the logged-in dealer's registrations from tblRegister, newest
''' first, with SerialKey shown as "Serial Key".
''' </summary>
Public Class frmRegList

    Private Sub frmRegList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim oConnect As dbConnection = New dbConnection()
            Dim ds As DataSet = oConnect.ExecuteSelectQuery("SELECT [CustomerID],[SerialKey] AS [Serial Key],[Product],[Date] FROM [tblRegister] WHERE [Dealer]=@p0 ORDER BY [Date] DESC", Settings.Dealer)
            Me.dgv.DataSource = ds.Tables(0)
            ' The column is found by the "Date" name from the query.
            Me.dgv.Columns("Date").DefaultCellStyle.Format = "dd-MMM-yyyy"
        Catch ex As Exception
            ' On failure the grid is left unbound.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
