<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shared steps of the tests: test data through dbConnection, logins through frmLogin, and the closing of the
''' message boxes that a step shows. Each test class closes every form it leaves open.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Shared Sub Sql(ByVal query As String, ByVal ParamArray values() As Object)
        Call New dbConnection().ExecuteNonQuery(query, values)
    End Sub

    Protected Shared Sub AddDealer(ByVal dealer As String, ByVal userID As String, ByVal password As String, Optional ByVal active As String = "True")
        Sql("DELETE FROM [tblDealer] WHERE [UserID]=@p0", userID)
        Sql("INSERT INTO [tblDealer] ([Dealer],[ContactName],[UserID],[Password],[Active]) VALUES (@p0,'Test',@p1,@p2,@p3)", dealer, userID, password, active)
    End Sub

    ''' <summary>Runs the step, closing each message box it shows; returns the last one's text, or Nothing.</summary>
    Protected Shared Function Answer(ByVal stepToRun As Action) As String
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                       text = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                       box.Close()
                                   Next
                               End Sub
        timer.Start()
        stepToRun()
        timer.Dispose()
        Return text
    End Function

    ''' <summary>Logs in through a new login window; returns the message shown, or Nothing.</summary>
    Protected Shared Function Login(ByVal userID As String, ByVal password As String, Optional ByVal save As Boolean = False) As String
        Dim frm As New frmLogin()
        frm.Show()
        frm.txtUserName.Text = userID
        frm.txtPassword.Text = password
        frm.chkSavePassword.Checked = save
        Return Answer(AddressOf frm.btnLogin.PerformClick)
    End Function

    Protected Shared Function Open(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
            frm.Dispose()
        Next
        ' Takes up the quit message that Application.Exit leaves when the dashboard closes.
        Application.DoEvents()
    End Sub
End Class
