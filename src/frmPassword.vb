''' <summary>
''' Changes the logged-in dealer's password. The current password is checked against
''' Settings.Password, and an empty or unconfirmed new one is refused. Each refusal shows its
''' message and stops at the first failed check. On success the tblDealer row for Settings.UserID is
''' updated and Settings is kept in step.
''' </summary>
Public Class frmPassword

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Compares against the password kept from login, not the one in the database.
        If txtOldPassword.Text <> Settings.Password Then
            MessageBox.Show("Current password invalid")
            Exit Sub
        End If
        If txtNewPassword.Text = "" Then
            MessageBox.Show("New password is empty")
            Exit Sub
        End If
        If txtNewPassword.Text <> txtConfirmPassword.Text Then
            MessageBox.Show("Passwords do not match")
            Exit Sub
        End If

        Try
            Dim oConnect As New dbConnection()
            ' Parameters bind by position: @p0 is the new password and @p1 is the user ID.
            oConnect.ExecuteNonQuery("UPDATE [tblDealer] SET [Password]=@p0 WHERE [UserID]=@p1", txtNewPassword.Text, Settings.UserID)
            ' Set only after the UPDATE returns, so a failed update leaves Settings holding the
            ' old password that later changes compare against.
            Settings.Password = txtNewPassword.Text
            MessageBox.Show("Password changed")
            Me.Close()
        Catch ex As Exception
            ' On a database error the form stays open with the typed values.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
