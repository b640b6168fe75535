Public Class DashboardTests
    Inherits FormTest

    ''' <summary>
    ''' The counts follow frmMain's prefix rules: TPG1C and TVO1C keys count as licences but not as customers,
    ''' DCV1S keys as customers but not as licences, DCS1S keys as neither, nor as STANDARD. Only registrations
    ''' of the last twelve months count towards the average sales a month, whatever the date format.
    ''' </summary>
    <Fact>
    Public Sub TheDashboardCountsTheDealersRegistrations()
        Sql("DELETE FROM [tblRegister] WHERE [Dealer] IN ('Count Dealer','Other Dealer')")
        Dim lastMonth As Date = Date.Now.AddDays(-30)
        For i As Integer = 1 To 6
            Sql("INSERT INTO [tblRegister] VALUES (@p0,@p1,'STANDARD',@p2,'Count Dealer')", "S" & i, "STD" & i, lastMonth)
        Next
        Sql("INSERT INTO [tblRegister] VALUES ('T','TPG1C1','PREMIUM',@p0,'Count Dealer'), ('W','TVO1C1','ONLINE VAT',@p0,'Count Dealer')," &
            " ('D','DCS1S1','STANDARD',@p0,'Count Dealer'), ('V','DCV1S1','PREMIUM VAT',@p0,'Count Dealer')," &
            " ('O','OLD1','ONLINE',@p1,'Count Dealer'), ('X','STD9','STANDARD',@p0,'Other Dealer')", lastMonth, Date.Now.AddDays(-400))
        AddDealer("Count Dealer", "count", "pw5")
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Login("count", "pw5")
        Threading.Thread.CurrentThread.CurrentCulture = culture

        Dim frm As frmMain = Open(Of frmMain)()
        Dim shown = Function(box As TextBox) box.Text.Trim()
        Assert.Equal("Count Dealer", frm.lblDealer.Text)
        Assert.Equal({"8", "9", "1"}, {shown(frm.txtTotalCustomer), shown(frm.txtTotalLicense), shown(frm.txtASM)})
        Assert.Equal({"6", "1", "0", "1", "1"}, {shown(frm.txtSTD), shown(frm.txtPRM), shown(frm.txtVAT), shown(frm.txtONLINE), shown(frm.txtONLINEVAT)})
    End Sub
End Class
