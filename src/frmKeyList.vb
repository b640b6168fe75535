''' <summary>
''' Lists the signed-in dealer's active keys in a grid, filtered by the product picked in cboProduct
''' and by a serial-key prefix typed in txtKey. The Load handler picks the first product entry and
''' fills the grid at once. btnShow refills it only when a network is available.
''' </summary>
Public Class frmKeyList

    Private Sub frmKeyList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.cboProduct.SelectedIndex = 0
        LoadData()
    End Sub

    Public Sub LoadData()
        Try
            Dim sqlCon As String = ""
            ' "<ALL>" adds no product condition. Any other text must match exactly, with each
            ' single quote doubled so it stays inside the SQL literal.
            If Not cboProduct.Text = "<ALL>" Then
                sqlCon = " AND [Product]='" & cboProduct.Text.Replace("'", "''") & "' "
            End If

            Dim sqlKey As String = ""
            If Not txtKey.Text = "" Then
                ' This is a prefix match: typing ABC gives LIKE 'ABC%', which matches ABC123 but
                ' not XABC. An empty box adds no condition.
                sqlKey = " AND [SerialKey] LIKE '" & txtKey.Text.Replace("'", "''") & "%' "
            End If

            Dim oConnect As dbConnection = New dbConnection()
            Dim strQuery As String = "SELECT [KeyID],[Reg],[SerialKey] AS [Serial Key],[Product],[Date],[Active],[ClientID]  FROM [tblKey] WHERE [Dealer]='" & Settings.Dealer.Replace("'", "''") & "' AND [Active]='True' " & sqlCon & sqlKey & " ORDER BY [KeyID] DESC"
            Dim ds As DataSet = oConnect.ExecuteSelectQuery(strQuery)
            Me.dgv.DataSource = ds.Tables(0)
            ' These names must match the SELECT aliases, e.g. "Serial Key" rather than SerialKey.
            ' A name that is not found throws, and the Catch shows the message.
            Me.dgv.Columns("KeyID").Visible = False
            Me.dgv.Columns("Reg").Width = 70
            Me.dgv.Columns("Active").Width = 70
            Me.dgv.Columns("ClientID").Width = 100
            Me.dgv.Columns("Date").DefaultCellStyle.Format = "dd-MMM-yyyy"
            Me.dgv.Columns("Date").Width = 80
            Me.dgv.Columns("Serial Key").Width = 80
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("Network is not available", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        LoadData()
    End Sub
End Class
