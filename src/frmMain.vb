''' <summary>
''' Shows a summary for the dealer stored in Settings.Dealer. On load it fills text boxes with
''' counts from tblRegister through one dbConnection, passing each GetCount call a WHERE clause
''' built by concatenating strings, filtered by dealer and by SerialKey prefixes. The buttons open
''' the key list, registration list and password forms as separate windows. Closing this form ends
''' the whole application.
''' </summary>
Public Class frmMain


    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lblDealer.Text = Settings.Dealer

        ' Doubling each apostrophe keeps a name such as O'Brien inside the single-quoted SQL
        ' literal instead of ending it early.
        Dim dealerName As String = Settings.Dealer.Replace("'", "''")

        Dim objCon As New dbConnection
        ' Unlike licenseExclusions, this list also leaves out the TPG1C, TPV1C, TPO1C and TVO1C
        ' prefixes, and it does not leave out DCV1S.
        Dim customerExclusions As String = " AND [SerialKey] NOT LIKE 'TPG1C%'" & _
            " AND [SerialKey] NOT LIKE 'TPV1C%' AND [SerialKey] NOT LIKE 'TPO1C%'" & _
            " AND [SerialKey] NOT LIKE 'TVO1C%' AND [SerialKey] NOT LIKE 'DCS1S%'" & _
            " AND [SerialKey] NOT LIKE 'DCP1S%' AND [SerialKey] NOT LIKE 'DCR1S%'" & _
            " AND [SerialKey] NOT LIKE 'DCH1S%' AND [SerialKey] NOT LIKE 'DVR1S%'"
        ' Each displayed count has a leading space added before it.
        txtTotalCustomer.Text = " " & objCon.GetCount("tblRegister", "[CustomerID]", _
                                                       " WHERE [Dealer]='" & dealerName & "' " & customerExclusions).ToString

        Dim licenseExclusions As String = " AND [SerialKey] NOT LIKE 'DCS1S%'" & _
        " AND [SerialKey] NOT LIKE 'DCP1S%' AND [SerialKey] NOT LIKE 'DCR1S%'" & _
        " AND [SerialKey] NOT LIKE 'DCV1S%' AND [SerialKey] NOT LIKE 'DCH1S%'" & _
        " AND [SerialKey] NOT LIKE 'DVR1S%'"
        txtTotalLicense.Text = " " & objCon.GetCount("tblRegister", "[CustomerID]", _
                                                       " WHERE [Dealer]='" & dealerName & "' " & licenseExclusions).ToString

        Dim yearSales As Decimal
        ' ToString("s") gives the sortable form yyyy-MM-ddTHH:mm:ss. The window runs from now back
        ' to exactly twelve months earlier, and it uses the license exclusions.
        yearSales = objCon.GetCount("tblRegister", "[CustomerID]", _
                                        " WHERE [Dealer]='" & dealerName & "' AND [Date] BETWEEN '" & Date.Now.AddMonths(-12).ToString("s") & "' AND '" & Date.Now.ToString("s") & "' " & licenseExclusions)

        ' Math.Round on a Decimal rounds half to even. For example, 30 registrations gives 30 / 12
        ' = 2.5, which shows as 2, and 42 gives 3.5, which shows as 4.
        txtASM.Text = " " & Math.Round(yearSales / 12, 0).ToString


        ' Each edition count leaves out the one licenseExclusions prefix for that product.
        txtSTD.Text = " " & objCon.GetCount("tblRegister", "[CustomerID]", _
                                                       " WHERE [Dealer]='" & dealerName & "' AND [Product]='STANDARD' AND [SerialKey] NOT LIKE 'DCS1S%'").ToString

        txtPRM.Text = " " & objCon.GetCount("tblRegister", "[CustomerID]", _
                                                       " WHERE [Dealer]='" & dealerName & "' AND [Product]='PREMIUM' AND [SerialKey] NOT LIKE 'DCP1S%'").ToString

        txtRST.Text = " " & objCon.GetCount("tblRegister", "[CustomerID]", _
                                                       " WHERE [Dealer]='" & dealerName & "' AND [Product]='RESTAURANT' AND [SerialKey] NOT LIKE 'DCR1S%'").ToString

        ' ONLINE and ONLINE VAT have no prefix in licenseExclusions, so these two counts use no
        ' SerialKey filter.
        txtONLINE.Text = " " & objCon.GetCount("tblRegister", "[CustomerID]", _
                                                       " WHERE [Dealer]='" & dealerName & "' AND [Product]='ONLINE'").ToString

        txtONLINEVAT.Text = " " & objCon.GetCount("tblRegister", "[CustomerID]", _
                                                       " WHERE [Dealer]='" & dealerName & "' AND [Product]='ONLINE VAT'").ToString

        txtVAT.Text = " " & objCon.GetCount("tblRegister", "[CustomerID]", _
                                                       " WHERE [Dealer]='" & dealerName & "' AND [Product]='PREMIUM VAT' AND [SerialKey] NOT LIKE 'DCV1S%'").ToString

        txtPHC.Text = " " & objCon.GetCount("tblRegister", "[CustomerID]", _
                                                       " WHERE [Dealer]='" & dealerName & "' AND [Product]='PHARMACY' AND [SerialKey] NOT LIKE 'DCH1S%'").ToString

        txtRVT.Text = " " & objCon.GetCount("tblRegister", "[CustomerID]", _
                                                       " WHERE [Dealer]='" & dealerName & "' AND [Product]='RESTAURANT VAT' AND [SerialKey] NOT LIKE 'DVR1S%'").ToString

    End Sub

    Private Sub btnKeyList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeyList.Click
        ' Each click creates a new instance, so clicking again opens another window rather than
        ' reusing one. Activate brings the new window to the front.
        Dim frm As New frmKeyList
        frm.Show()
        frm.Activate()
    End Sub

    Private Sub btnRegList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegList.Click
        Dim frm As New frmRegList
        frm.Show()
        frm.Activate()
    End Sub

    Private Sub btnPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPassword.Click
        Dim frm As New frmPassword
        frm.Show()
        frm.Activate()

    End Sub

    ''' <summary>
    ''' Closing the main form exits the application, and this also closes any list or password
    ''' windows that are still open.
    ''' </summary>
    Private Sub frmMain_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Application.Exit()
    End Sub
End Class
