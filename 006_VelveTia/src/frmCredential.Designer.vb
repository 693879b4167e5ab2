Option Strict On
Option Explicit On 

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCredential
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtUsername As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnSync As System.Windows.Forms.Button
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtClientCode As System.Windows.Forms.TextBox
    Friend WithEvents btnView As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtSecurityCardNo As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents chkVCLSActive As System.Windows.Forms.CheckBox
    Friend WithEvents rtxtMessage As System.Windows.Forms.RichTextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents btnVCLSRemove As System.Windows.Forms.Button
    Friend WithEvents btnVCLSLoad As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents pbMyPhoto As System.Windows.Forms.PictureBox
    Friend WithEvents linklblVCLS As System.Windows.Forms.LinkLabel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCredential))
        Me.btnSync = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.txtUsername = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtClientCode = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnView = New System.Windows.Forms.Button
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtSecurityCardNo = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.chkVCLSActive = New System.Windows.Forms.CheckBox
        Me.rtxtMessage = New System.Windows.Forms.RichTextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.btnVCLSRemove = New System.Windows.Forms.Button
        Me.btnVCLSLoad = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.pbMyPhoto = New System.Windows.Forms.PictureBox
        Me.linklblVCLS = New System.Windows.Forms.LinkLabel
        Me.btnOK = New System.Windows.Forms.Button
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbMyPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSync
        '
        Me.btnSync.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSync.Location = New System.Drawing.Point(8, 433)
        Me.btnSync.Name = "btnSync"
        Me.btnSync.Size = New System.Drawing.Size(104, 24)
        Me.btnSync.TabIndex = 35
        Me.btnSync.Text = "Sync Office Portal"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(240, 432)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 24)
        Me.btnCancel.TabIndex = 36
        Me.btnCancel.Text = "Cancel"
        '
        'txtUsername
        '
        Me.txtUsername.BackColor = System.Drawing.Color.White
        Me.txtUsername.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsername.Location = New System.Drawing.Point(0, 16)
        Me.txtUsername.MaxLength = 100
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.ReadOnly = True
        Me.txtUsername.Size = New System.Drawing.Size(344, 20)
        Me.txtUsername.TabIndex = 34
        Me.txtUsername.TabStop = False
        Me.txtUsername.Text = "txtUsername"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(344, 16)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Username"
        '
        'txtPassword
        '
        Me.txtPassword.BackColor = System.Drawing.Color.White
        Me.txtPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPassword.Location = New System.Drawing.Point(0, 56)
        Me.txtPassword.MaxLength = 100
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.ReadOnly = True
        Me.txtPassword.Size = New System.Drawing.Size(344, 20)
        Me.txtPassword.TabIndex = 38
        Me.txtPassword.TabStop = False
        Me.txtPassword.Text = "txtPassword"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(0, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(344, 16)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Password"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 462)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(344, 20)
        Me.StatusBar1.TabIndex = 40
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 328
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BackColor = System.Drawing.Color.White
        Me.txtCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyName.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.txtCompanyName.Location = New System.Drawing.Point(88, 96)
        Me.txtCompanyName.MaxLength = 100
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(256, 20)
        Me.txtCompanyName.TabIndex = 46
        Me.txtCompanyName.TabStop = False
        Me.txtCompanyName.Text = "txtCompanyName"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(88, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(256, 16)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "Company Name"
        '
        'txtClientCode
        '
        Me.txtClientCode.BackColor = System.Drawing.Color.White
        Me.txtClientCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClientCode.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.txtClientCode.Location = New System.Drawing.Point(0, 96)
        Me.txtClientCode.MaxLength = 100
        Me.txtClientCode.Name = "txtClientCode"
        Me.txtClientCode.Size = New System.Drawing.Size(88, 20)
        Me.txtClientCode.TabIndex = 44
        Me.txtClientCode.TabStop = False
        Me.txtClientCode.Text = "txtClientCode"
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(0, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 16)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "Client Code"
        '
        'btnView
        '
        Me.btnView.Enabled = False
        Me.btnView.Location = New System.Drawing.Point(232, 407)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(112, 20)
        Me.btnView.TabIndex = 96
        Me.btnView.Text = "View History"
        '
        'Label44
        '
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(0, 391)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(344, 16)
        Me.Label44.TabIndex = 95
        Me.Label44.Text = "Card No"
        '
        'txtSecurityCardNo
        '
        Me.txtSecurityCardNo.Enabled = False
        Me.txtSecurityCardNo.Location = New System.Drawing.Point(0, 407)
        Me.txtSecurityCardNo.MaxLength = 30
        Me.txtSecurityCardNo.Name = "txtSecurityCardNo"
        Me.txtSecurityCardNo.Size = New System.Drawing.Size(232, 20)
        Me.txtSecurityCardNo.TabIndex = 94
        Me.txtSecurityCardNo.Text = "txtSecurityCardNo"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(144, 151)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(192, 48)
        Me.Label43.TabIndex = 93
        Me.Label43.Text = "VCLS is a client look up system that are used by the landload and security personnel at the location's entrance"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(144, 199)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(176, 56)
        Me.Label42.TabIndex = 92
        Me.Label42.Text = "The image on the left site and contact information will be shown in the VCLS web site if activated."
        '
        'chkVCLSActive
        '
        Me.chkVCLSActive.Location = New System.Drawing.Point(136, 276)
        Me.chkVCLSActive.Name = "chkVCLSActive"
        Me.chkVCLSActive.Size = New System.Drawing.Size(200, 16)
        Me.chkVCLSActive.TabIndex = 91
        Me.chkVCLSActive.Text = "Activate this contact in VCLS"
        '
        'rtxtMessage
        '
        Me.rtxtMessage.Location = New System.Drawing.Point(0, 319)
        Me.rtxtMessage.Name = "rtxtMessage"
        Me.rtxtMessage.Size = New System.Drawing.Size(344, 72)
        Me.rtxtMessage.TabIndex = 90
        Me.rtxtMessage.Text = "rtxtMessage"
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(0, 303)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(344, 16)
        Me.Label40.TabIndex = 89
        Me.Label40.Text = "Note appear in VCLS system"
        '
        'btnVCLSRemove
        '
        Me.btnVCLSRemove.Location = New System.Drawing.Point(72, 271)
        Me.btnVCLSRemove.Name = "btnVCLSRemove"
        Me.btnVCLSRemove.Size = New System.Drawing.Size(56, 24)
        Me.btnVCLSRemove.TabIndex = 88
        Me.btnVCLSRemove.Text = "Remove"
        '
        'btnVCLSLoad
        '
        Me.btnVCLSLoad.Location = New System.Drawing.Point(8, 271)
        Me.btnVCLSLoad.Name = "btnVCLSLoad"
        Me.btnVCLSLoad.Size = New System.Drawing.Size(56, 24)
        Me.btnVCLSLoad.TabIndex = 87
        Me.btnVCLSLoad.Text = "Add"
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(0, 119)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(136, 16)
        Me.Label41.TabIndex = 86
        Me.Label41.Text = "Image (80 x 80 pixels)"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbMyPhoto
        '
        Me.pbMyPhoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbMyPhoto.Location = New System.Drawing.Point(8, 143)
        Me.pbMyPhoto.Name = "pbMyPhoto"
        Me.pbMyPhoto.Size = New System.Drawing.Size(120, 120)
        Me.pbMyPhoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbMyPhoto.TabIndex = 85
        Me.pbMyPhoto.TabStop = False
        '
        'linklblVCLS
        '
        Me.linklblVCLS.Location = New System.Drawing.Point(142, 130)
        Me.linklblVCLS.Name = "linklblVCLS"
        Me.linklblVCLS.Size = New System.Drawing.Size(200, 16)
        Me.linklblVCLS.TabIndex = 97
        Me.linklblVCLS.TabStop = True
        Me.linklblVCLS.Text = "http://vcls.example"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(138, 432)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 24)
        Me.btnOK.TabIndex = 98
        Me.btnOK.Text = "OK"
        '
        'frmCredential
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(344, 482)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.linklblVCLS)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.txtSecurityCardNo)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.chkVCLSActive)
        Me.Controls.Add(Me.rtxtMessage)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.btnVCLSRemove)
        Me.Controls.Add(Me.btnVCLSLoad)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.pbMyPhoto)
        Me.Controls.Add(Me.txtCompanyName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtClientCode)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtUsername)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnSync)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCredential"
        Me.Text = "O.T.I.I.S - Obretro Online Credential -"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbMyPhoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
