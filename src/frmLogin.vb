''' <summary>
''' Signs a dealer in by looking up an active tblDealer row that matches the typed user ID and
''' password, copying its values into Settings, then showing frmMain and hiding this form.
''' Remembered credentials are kept under HKLM Software\TSDP\Login. SaveWindow writes them after a
''' match, and the Load handler reads them back to prefill the boxes. The password is stored as
''' Base64 of DPAPI data protected for the current Windows user. With the box unchecked, an empty
''' password and Save=False are stored.
''' </summary>
Public Class frmLogin

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("Network is not available", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        Dim found As Boolean = False
        Try
            Dim oCon As New dbConnection()
            ' Testing first lets an unreachable server give its own message instead of an
            ' exception text.
            If Not oCon.Test() Then
                MsgBox("Server is not responding")
                Exit Sub
            End If
            Dim ds As DataSet = oCon.ExecuteSelectQuery("SELECT [Dealer],[ContactName],[UserID],[Password],[Active] FROM [tblDealer] WHERE [UserID]='" & txtUserName.Text.Replace("'", "''") & "' AND [Password]='" & txtPassword.Text.Replace("'", "''") & "' AND [Active]='True'")

            ' Each row overwrites Settings and calls SaveWindow again, so with duplicate matches
            ' the last row wins. Zero rows leave found False.
            For Each item As DataRow In ds.Tables(0).Rows
                found = True
                Settings.Dealer = item("Dealer").ToString()
                Settings.UserID = item("UserID").ToString()
                Settings.Password = item("Password").ToString()
                SaveWindow()
            Next

            If found Then
                Dim frm As frmMain = New frmMain()
                frm.Show()
                frm.Activate()
                Me.Hide()
            Else
                MessageBox.Show("Password invalid")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim UserID As String = GetRegValue("Login", "UserID")
            Dim Password As String = GetRegValue("Login", "Password")
            Dim Save As String = GetRegValue("Login", "Save")
            ' On first run Save is empty, so Convert.ToBoolean throws and the empty Catch leaves
            ' both boxes blank.
            If Convert.ToBoolean(Save) Then
                txtUserName.Text = UserID
                ' This reverses SaveWindow: Base64 decode, DPAPI unprotect with CurrentUser scope,
                ' then UTF-8 decode. If another Windows user protected the data, this throws after
                ' the user name is already filled, so only the password stays blank.
                txtPassword.Text = System.Text.Encoding.UTF8.GetString(System.Security.Cryptography.ProtectedData.Unprotect(Convert.FromBase64String(Password), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser))
                chkSavePassword.Checked = Convert.ToBoolean(Save)
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub SaveWindow()
        SetRegValue("Login", "UserID", txtUserName.Text)
        If chkSavePassword.Checked Then
            ' No extra entropy and CurrentUser scope must match the Unprotect call in the Load
            ' handler; change both together.
            SetRegValue("Login", "Password", Convert.ToBase64String(System.Security.Cryptography.ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(txtPassword.Text), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser)))
        Else
            SetRegValue("Login", "Password", "")
        End If
        ' The flag is stored as "True" or "False" text, which Convert.ToBoolean parses on load.
        SetRegValue("Login", "Save", chkSavePassword.Checked.ToString())
    End Sub

    Private Sub SetRegValue(ByVal Section As String, ByVal Key As String, ByVal Value As String)
        Try
            Dim rkey As Microsoft.Win32.RegistryKey
            ' Software\TSDP and then the section key are created level by level so the final
            ' OpenSubKey finds a key. Any failure, such as missing write rights on HKLM, is caught
            ' and ignored, and the value is not written.
            rkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software", True)
            rkey.CreateSubKey("TSDP").Close()
            rkey.Close()

            rkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software" & "\" & "TSDP", True)
            rkey.CreateSubKey(Section).Close()
            rkey.Close()

            rkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software" & "\" & "TSDP" & "\" & Section, True)
            rkey.SetValue(Key, Value)
            rkey.Close()
        Catch
        End Try
    End Sub


    Public Function GetRegValue(ByVal Section As String, ByVal Key As String) As String

        Dim rkey As Microsoft.Win32.RegistryKey
        Dim Result As String

        Try
            ' The same key chain is created here, so even a read needs write access. Any exception
            ' returns "".
            rkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software", True)
            rkey.CreateSubKey("TSDP").Close()
            rkey.Close()

            rkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software" & "\" & "TSDP", True)
            rkey.CreateSubKey(Section).Close()
            rkey.Close()

            rkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(String.Format("Software\TSDP\{0}", Section), True)
            ' A missing value also gives "" through the GetValue default.
            Result = CStr(rkey.GetValue(Key, ""))
            rkey.Close()
        Catch
            Result = ""
        End Try

        Return Result
    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' This ends the whole program, including any hidden forms.
        Application.Exit()
    End Sub
End Class
