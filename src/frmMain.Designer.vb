<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.btnKeyList = New System.Windows.Forms.Button()
        Me.btnRegList = New System.Windows.Forms.Button()
        Me.btnPassword = New System.Windows.Forms.Button()
        Me.txtTotalCustomer = New System.Windows.Forms.TextBox()
        Me.txtSTD = New System.Windows.Forms.TextBox()
        Me.txtPRM = New System.Windows.Forms.TextBox()
        Me.txtRST = New System.Windows.Forms.TextBox()
        Me.txtONLINE = New System.Windows.Forms.TextBox()
        Me.txtONLINEVAT = New System.Windows.Forms.TextBox()
        Me.txtVAT = New System.Windows.Forms.TextBox()
        Me.txtRVT = New System.Windows.Forms.TextBox()
        Me.txtPHC = New System.Windows.Forms.TextBox()
        Me.txtTotalLicense = New System.Windows.Forms.TextBox()
        Me.txtASM = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblDealer = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.panel1.SuspendLayout
        Me.SuspendLayout
        'btnKeyList
        Me.btnKeyList.Location = New System.Drawing.Point(681, 73)
        Me.btnKeyList.Name = "btnKeyList"
        Me.btnKeyList.Size = New System.Drawing.Size(102, 26)
        Me.btnKeyList.TabIndex = 0
        Me.btnKeyList.Text = "KEY LIST"
        Me.btnKeyList.UseVisualStyleBackColor = true
        'btnRegList
        Me.btnRegList.Location = New System.Drawing.Point(681, 108)
        Me.btnRegList.Name = "btnRegList"
        Me.btnRegList.Size = New System.Drawing.Size(102, 26)
        Me.btnRegList.TabIndex = 1
        Me.btnRegList.Text = "REG LIST"
        Me.btnRegList.UseVisualStyleBackColor = true
        'btnPassword
        Me.btnPassword.Location = New System.Drawing.Point(681, 143)
        Me.btnPassword.Name = "btnPassword"
        Me.btnPassword.Size = New System.Drawing.Size(102, 26)
        Me.btnPassword.TabIndex = 2
        Me.btnPassword.Text = "Password"
        Me.btnPassword.UseVisualStyleBackColor = true
        'txtTotalCustomer
        Me.txtTotalCustomer.Location = New System.Drawing.Point(315, 77)
        Me.txtTotalCustomer.Name = "txtTotalCustomer"
        Me.txtTotalCustomer.ReadOnly = true
        Me.txtTotalCustomer.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalCustomer.TabIndex = 3
        'txtSTD
        Me.txtSTD.Location = New System.Drawing.Point(315, 131)
        Me.txtSTD.Name = "txtSTD"
        Me.txtSTD.ReadOnly = true
        Me.txtSTD.Size = New System.Drawing.Size(100, 20)
        Me.txtSTD.TabIndex = 4
        'txtPRM
        Me.txtPRM.Location = New System.Drawing.Point(315, 161)
        Me.txtPRM.Name = "txtPRM"
        Me.txtPRM.ReadOnly = true
        Me.txtPRM.Size = New System.Drawing.Size(100, 20)
        Me.txtPRM.TabIndex = 5
        'txtRST
        Me.txtRST.Location = New System.Drawing.Point(315, 191)
        Me.txtRST.Name = "txtRST"
        Me.txtRST.ReadOnly = true
        Me.txtRST.Size = New System.Drawing.Size(100, 20)
        Me.txtRST.TabIndex = 6
        'txtONLINE
        Me.txtONLINE.Location = New System.Drawing.Point(315, 221)
        Me.txtONLINE.Name = "txtONLINE"
        Me.txtONLINE.ReadOnly = true
        Me.txtONLINE.Size = New System.Drawing.Size(100, 20)
        Me.txtONLINE.TabIndex = 7
        'txtONLINEVAT
        Me.txtONLINEVAT.Location = New System.Drawing.Point(315, 251)
        Me.txtONLINEVAT.Name = "txtONLINEVAT"
        Me.txtONLINEVAT.ReadOnly = true
        Me.txtONLINEVAT.Size = New System.Drawing.Size(100, 20)
        Me.txtONLINEVAT.TabIndex = 8
        'txtVAT
        Me.txtVAT.Location = New System.Drawing.Point(315, 281)
        Me.txtVAT.Name = "txtVAT"
        Me.txtVAT.ReadOnly = true
        Me.txtVAT.Size = New System.Drawing.Size(100, 20)
        Me.txtVAT.TabIndex = 9
        'txtRVT
        Me.txtRVT.Location = New System.Drawing.Point(315, 311)
        Me.txtRVT.Name = "txtRVT"
        Me.txtRVT.ReadOnly = true
        Me.txtRVT.Size = New System.Drawing.Size(100, 20)
        Me.txtRVT.TabIndex = 10
        'txtPHC
        Me.txtPHC.Location = New System.Drawing.Point(315, 341)
        Me.txtPHC.Name = "txtPHC"
        Me.txtPHC.ReadOnly = true
        Me.txtPHC.Size = New System.Drawing.Size(100, 20)
        Me.txtPHC.TabIndex = 11
        'txtTotalLicense
        Me.txtTotalLicense.Location = New System.Drawing.Point(315, 413)
        Me.txtTotalLicense.Name = "txtTotalLicense"
        Me.txtTotalLicense.ReadOnly = true
        Me.txtTotalLicense.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalLicense.TabIndex = 12
        'txtASM
        Me.txtASM.Location = New System.Drawing.Point(315, 443)
        Me.txtASM.Name = "txtASM"
        Me.txtASM.ReadOnly = true
        Me.txtASM.Size = New System.Drawing.Size(100, 20)
        Me.txtASM.TabIndex = 13
        'Label1
        Me.Label1.AutoSize = true
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.Location = New System.Drawing.Point(197, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "TOTAL CUSTOMER :"
        'Label2
        Me.Label2.AutoSize = true
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.Location = New System.Drawing.Point(237, 135)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "STANDARD :"
        'Label6
        Me.Label6.AutoSize = true
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.Location = New System.Drawing.Point(214, 447)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Avg.Sales/Month :"
        'Label7
        Me.Label7.AutoSize = true
        Me.Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.Label7.Location = New System.Drawing.Point(214, 417)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "TOTAL LICENSE :"
        'Label8
        Me.Label8.AutoSize = true
        Me.Label8.BackColor = System.Drawing.Color.Gainsboro
        Me.Label8.Location = New System.Drawing.Point(199, 315)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(111, 13)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "RESTAURANT VAT :"
        'Label9
        Me.Label9.AutoSize = true
        Me.Label9.BackColor = System.Drawing.Color.Gainsboro
        Me.Label9.Location = New System.Drawing.Point(222, 285)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 13)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "PREMIUM VAT :"
        'Label10
        Me.Label10.AutoSize = true
        Me.Label10.BackColor = System.Drawing.Color.Gainsboro
        Me.Label10.Location = New System.Drawing.Point(233, 254)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 13)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "ONLINE VAT :"
        'Label11
        Me.Label11.AutoSize = true
        Me.Label11.BackColor = System.Drawing.Color.Gainsboro
        Me.Label11.Location = New System.Drawing.Point(257, 225)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "ONLINE :"
        'Label12
        Me.Label12.AutoSize = true
        Me.Label12.BackColor = System.Drawing.Color.Gainsboro
        Me.Label12.Location = New System.Drawing.Point(223, 195)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 13)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "RESTAURANT :"
        'Label13
        Me.Label13.AutoSize = true
        Me.Label13.BackColor = System.Drawing.Color.Gainsboro
        Me.Label13.Location = New System.Drawing.Point(246, 164)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "PREMIUM :"
        'Label3
        Me.Label3.AutoSize = true
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.Location = New System.Drawing.Point(237, 345)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 13)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "PHARMACY :"
        'lblDealer
        Me.lblDealer.AutoSize = true
        Me.lblDealer.Font = New System.Drawing.Font("Georgia", 12!)
        Me.lblDealer.ForeColor = System.Drawing.Color.White
        Me.lblDealer.Location = New System.Drawing.Point(244, 7)
        Me.lblDealer.Name = "lblDealer"
        Me.lblDealer.Size = New System.Drawing.Size(55, 18)
        Me.lblDealer.TabIndex = 28
        Me.lblDealer.Text = "Admin"
        'GroupBox1
        Me.GroupBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox1.Location = New System.Drawing.Point(22, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(616, 479)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = false
        'panel1
        Me.panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.panel1.Controls.Add(Me.lblDealer)
        Me.panel1.Location = New System.Drawing.Point(22, 10)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(616, 34)
        Me.panel1.TabIndex = 30
        'frmMain
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(795, 521)
        Me.Controls.Add(Me.panel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtASM)
        Me.Controls.Add(Me.txtTotalLicense)
        Me.Controls.Add(Me.txtPHC)
        Me.Controls.Add(Me.txtRVT)
        Me.Controls.Add(Me.txtVAT)
        Me.Controls.Add(Me.txtONLINEVAT)
        Me.Controls.Add(Me.txtONLINE)
        Me.Controls.Add(Me.txtRST)
        Me.Controls.Add(Me.txtPRM)
        Me.Controls.Add(Me.txtSTD)
        Me.Controls.Add(Me.txtTotalCustomer)
        Me.Controls.Add(Me.btnPassword)
        Me.Controls.Add(Me.btnRegList)
        Me.Controls.Add(Me.btnKeyList)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MaximizeBox = false
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "                                                                         ****** BRIGHTLEDGER DEALER PANEL ******"
        Me.panel1.ResumeLayout(false)
        Me.panel1.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents btnKeyList As System.Windows.Forms.Button
    Friend WithEvents btnRegList As System.Windows.Forms.Button
    Friend WithEvents btnPassword As System.Windows.Forms.Button
    Friend WithEvents txtTotalCustomer As System.Windows.Forms.TextBox
    Friend WithEvents txtSTD As System.Windows.Forms.TextBox
    Friend WithEvents txtPRM As System.Windows.Forms.TextBox
    Friend WithEvents txtRST As System.Windows.Forms.TextBox
    Friend WithEvents txtONLINE As System.Windows.Forms.TextBox
    Friend WithEvents txtONLINEVAT As System.Windows.Forms.TextBox
    Friend WithEvents txtVAT As System.Windows.Forms.TextBox
    Friend WithEvents txtRVT As System.Windows.Forms.TextBox
    Friend WithEvents txtPHC As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalLicense As System.Windows.Forms.TextBox
    Friend WithEvents txtASM As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblDealer As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents panel1 As System.Windows.Forms.Panel
End Class
