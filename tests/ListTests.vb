''' <summary>
''' Tests frmKeyList and frmRegList opened from the dashboard. Each test seeds rows for a dealer
''' whose name holds an apostrophe, plus one row for another dealer. It then logs in, opens the list
''' and compares grid columns in row order.
''' </summary>
Public Class ListTests
    Inherits FormTest

    ''' <summary>
    ''' Skips the grid's new-row placeholder and reads each cell as a string, so the array keeps the
    ''' grid's row order.
    ''' </summary>
    Private Shared Function Column(ByVal grid As DataGridView, ByVal name As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(name).Value)).ToArray()
    End Function

    <Fact>
    Public Sub TheKeyListFiltersTheDealersActiveKeys()
        ' The doubled quote writes O'Neil inside the SQL literal.
        Sql("DELETE FROM [tblKey] WHERE [Dealer] IN ('O''Neil Keys','Other Dealer')")
        Sql("INSERT INTO [tblKey] ([Reg],[SerialKey],[Product],[Date],[Active],[ClientID],[Dealer]) VALUES" &
            " ('True','K1','STANDARD',@p0,'True','C1','O''Neil Keys'), ('True','K2','PREMIUM',@p0,'True','C2','O''Neil Keys')," &
            " ('True','K3','STANDARD',@p0,'False','C3','O''Neil Keys'), ('True','K4','STANDARD',@p0,'True','C4','Other Dealer')", Date.Now)
        AddDealer("O'Neil Keys", "keys", "pw6")
        Login("keys", "pw6")
        ' Answer returns Nothing when no message box appeared, so the list opened without an error
        ' message.
        Assert.Null(Answer(AddressOf Open(Of frmMain)().btnKeyList.PerformClick))

        Dim frm As frmKeyList = Open(Of frmKeyList)()
        ' K3 is inactive and K4 belongs to another dealer, so only K2 and K1 are expected, in that
        ' order.
        Assert.Equal({"K2", "K1"}, Column(frm.dgv, "Serial Key"))
        frm.cboProduct.Text = "STANDARD"
        ' Filtering on STANDARD drops the PREMIUM key K2.
        frm.btnShow.PerformClick()
        Assert.Equal({"K1"}, Column(frm.dgv, "Serial Key"))
        frm.cboProduct.Text = "<ALL>"
        frm.txtKey.Text = "K2"
        ' "<ALL>" lifts the product filter, while the key box narrows the list to K2.
        frm.btnShow.PerformClick()
        Assert.Equal({"K2"}, Column(frm.dgv, "Serial Key"))
    End Sub

    <Fact>
    Public Sub TheRegListShowsTheDealersRegistrationsNewestFirst()
        Sql("DELETE FROM [tblRegister] WHERE [Dealer] IN ('O''Neil Regs','Other Dealer')")
        ' Values follow the table's column order; R2 is seven days newer than R1.
        Sql("INSERT INTO [tblRegister] VALUES ('R1','A1','STANDARD',@p0,'O''Neil Regs'), ('R2','A2','PREMIUM',@p1,'O''Neil Regs')," &
            " ('R3','A3','STANDARD',@p1,'Other Dealer')", Date.Now.AddDays(-9), Date.Now.AddDays(-2))
        AddDealer("O'Neil Regs", "regs", "pw7")
        Login("regs", "pw7")
        Assert.Null(Answer(AddressOf Open(Of frmMain)().btnRegList.PerformClick))

        Dim frm As frmRegList = Open(Of frmRegList)()
        ' R3 is another dealer's row and must not appear, and DESC puts R2 first.
        Assert.Equal({"R2", "R1"}, Column(frm.dgv, "CustomerID"))
        Assert.Equal({"A2", "A1"}, Column(frm.dgv, "Serial Key"))
    End Sub
End Class
