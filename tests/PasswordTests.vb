''' <summary>
''' Tests frmPassword opened from the dashboard. Each refused change shows its message and leaves
''' the stored password unchanged. An accepted change closes the form, and only the new password
''' works at the next login.
''' </summary>
Public Class PasswordTests
    Inherits FormTest

    Private Shared Function Change(ByVal current As String, ByVal newPassword As String, ByVal confirm As String) As String
        ' Opens a new frmPassword on each call, so each attempt starts with empty boxes.
        Open(Of frmMain)().btnPassword.PerformClick()
        Dim frm As frmPassword = Open(Of frmPassword)()
        frm.txtOldPassword.Text = current
        frm.txtNewPassword.Text = newPassword
        frm.txtConfirmPassword.Text = confirm
        Return Answer(AddressOf frm.btnSave.PerformClick)
    End Function

    <Fact>
    Public Sub TheNextLoginTakesOnlyTheNewPassword()
        AddDealer("Password Dealer", "pass", "old1")
        Login("pass", "old1")
        Assert.Equal("Password changed", Change("old1", "new1", "new1"))
        ' A closed form leaves OpenForms, so Open returns Nothing.
        Assert.Null(Open(Of frmPassword)())
        ' Closes every form so the next login starts from a new window.
        Dispose()

        Assert.Equal("Password invalid", Login("pass", "old1"))
        Assert.Null(Login("pass", "new1"))
        Assert.Equal("new1", Settings.Password)
    End Sub

    <Fact>
    Public Sub ARefusedChangeChangesNothing()
        AddDealer("Password Dealer", "pass", "old1")
        Login("pass", "old1")
        ' Each attempt fails at a different check, and the later ones pass the current-password
        ' check so that the next check is reached.
        Assert.Equal("Current password invalid", Change("wrong", "new1", "new1"))
        Assert.Equal("New password is empty", Change("old1", "", ""))
        Assert.Equal("Passwords do not match", Change("old1", "new1", "new2"))
        Dispose()

        ' The old password still logs in, so no refused attempt wrote to the database.
        Assert.Null(Login("pass", "old1"))
    End Sub
End Class
