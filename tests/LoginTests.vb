''' <summary>
''' Tests the login flow through frmLogin. It covers the saved login filled in at start and in new
''' windows, and what active, inactive or mistyped logins open. It also checks the values left in
''' Settings and that closing the dashboard ends the program.
''' </summary>
Public Class LoginTests
    Inherits FormTest

    <Fact>
    Public Sub StartOpensTheLoginWindowWithTheSavedLogin()
        AddDealer("Start Dealer", "start", "pw1")
        Login("start", "pw1", save:=True)
        ' Closes the forms this login opened before simulating a fresh start.
        Dispose()

        Dim app As New Global.PRIVIREL.My.MyApplication()
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' Calls the protected OnCreateMainForm by reflection, as the application framework does at
        ' start-up, then reads MainForm.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main As frmLogin = Assert.IsType(Of frmLogin)(app.GetType().GetProperty("MainForm", flags).GetValue(app))
        ' The boxes are checked after Show, so values filled in while showing are present.
        main.Show()
        Assert.Equal("start", main.txtUserName.Text)
        Assert.Equal("pw1", main.txtPassword.Text)
    End Sub

    <Fact>
    Public Sub AnActiveDealerOpensTheDashboard()
        AddDealer("Login Dealer", "login", "pw2")
        ' Nothing means no message box was shown.
        Assert.Null(Login("login", "pw2"))
        Assert.NotNull(Open(Of frmMain)())
        Assert.Equal({"Login Dealer", "login", "pw2"}, {Settings.Dealer, Settings.UserID, Settings.Password})
    End Sub

    <Fact>
    Public Sub AWrongPasswordOrAnInactiveDealerOpensNothing()
        AddDealer("Idle Dealer", "idle", "pw3", active:="False")
        AddDealer("Login Dealer", "login", "pw2")
        ' An inactive dealer gets the same message as a wrong password.
        Assert.Equal("Password invalid", Login("idle", "pw3"))
        Assert.Equal("Password invalid", Login("login", "wrong"))
        Assert.Null(Open(Of frmMain)())
    End Sub

    <Fact>
    Public Sub SavePasswordFillsTheNextLoginOnlyWhenTicked()
        AddDealer("Save Dealer", "save", "pw4")
        Login("save", "pw4", save:=True)
        Dim frm As New frmLogin()
        frm.Show()
        Assert.Equal({"save", "pw4"}, {frm.txtUserName.Text, frm.txtPassword.Text})
        Assert.True(frm.chkSavePassword.Checked)
        ' The saved password is not kept as typed.
        Assert.NotEqual("pw4", frm.GetRegValue("Login", "Password"))

        Login("save", "pw4", save:=False)
        ' Logging in with the box unticked empties the saved password.
        Assert.Equal("", frm.GetRegValue("Login", "Password"))
        frm = New frmLogin()
        frm.Show()
        ' The user name is not kept either.
        Assert.Equal({"", ""}, {frm.txtUserName.Text, frm.txtPassword.Text})
    End Sub

    <Fact>
    Public Sub ClosingTheDashboardEndsTheProgram()
        AddDealer("Login Dealer", "login", "pw2")
        Login("login", "pw2")
        Dim loginForm As frmLogin = Open(Of frmLogin)()
        Open(Of frmMain)().Close()
        ' Closing the dashboard also disposes the hidden login window.
        Assert.True(loginForm.IsDisposed)
        Assert.Empty(Application.OpenForms.Cast(Of Form))
    End Sub
End Class
