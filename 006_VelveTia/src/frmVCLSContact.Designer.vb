<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmVCLSContact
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVCLSContact))
        Me.Label44 = New System.Windows.Forms.Label
        Me.linklblVCLS = New System.Windows.Forms.LinkLabel
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.chkVCLSActive = New System.Windows.Forms.CheckBox
        Me.rtxtMessage = New System.Windows.Forms.RichTextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnVCLSRemove = New System.Windows.Forms.Button
        Me.btnVCLSLoad = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.pbMyPhoto = New System.Windows.Forms.PictureBox
        Me.btnView = New System.Windows.Forms.Button
        Me.txtSecurityCardNo = New System.Windows.Forms.TextBox
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtMobile = New System.Windows.Forms.TextBox
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.txtLastname = New System.Windows.Forms.TextBox
        Me.txtFirstname = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtClientCode = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.txtUsername = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.btnOK = New System.Windows.Forms.Button
        CType(Me.pbMyPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label44
        '
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(0, 440)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(352, 16)
        Me.Label44.TabIndex = 59
        Me.Label44.Text = "Card No"
        '
        'linklblVCLS
        '
        Me.linklblVCLS.Location = New System.Drawing.Point(152, 176)
        Me.linklblVCLS.Name = "linklblVCLS"
        Me.linklblVCLS.Size = New System.Drawing.Size(200, 16)
        Me.linklblVCLS.TabIndex = 58
        Me.linklblVCLS.TabStop = True
        Me.linklblVCLS.Text = "http://vcls.example"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(152, 200)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(192, 48)
        Me.Label43.TabIndex = 57
        Me.Label43.Text = "VCLS is a client look up system that are used by the landload and security perso" & _
            "nnel at the location's entrance"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(152, 248)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(176, 56)
        Me.Label42.TabIndex = 56
        Me.Label42.Text = "The image on the left site and contact information will be shown in the VCLS web s" & _
            "ite if activated."
        '
        'chkVCLSActive
        '
        Me.chkVCLSActive.Location = New System.Drawing.Point(144, 312)
        Me.chkVCLSActive.Name = "chkVCLSActive"
        Me.chkVCLSActive.Size = New System.Drawing.Size(200, 16)
        Me.chkVCLSActive.TabIndex = 55
        Me.chkVCLSActive.Text = "Activate this contact in VCLS"
        '
        'rtxtMessage
        '
        Me.rtxtMessage.Location = New System.Drawing.Point(0, 368)
        Me.rtxtMessage.Name = "rtxtMessage"
        Me.rtxtMessage.Size = New System.Drawing.Size(352, 72)
        Me.rtxtMessage.TabIndex = 54
        Me.rtxtMessage.Text = "rtxtMessage"
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(0, 352)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(352, 16)
        Me.Label40.TabIndex = 53
        Me.Label40.Text = "Note appear in VCLS system"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(144, 328)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(208, 8)
        Me.GroupBox1.TabIndex = 52
        Me.GroupBox1.TabStop = False
        '
        'btnVCLSRemove
        '
        Me.btnVCLSRemove.Location = New System.Drawing.Point(82, 315)
        Me.btnVCLSRemove.Name = "btnVCLSRemove"
        Me.btnVCLSRemove.Size = New System.Drawing.Size(56, 24)
        Me.btnVCLSRemove.TabIndex = 51
        Me.btnVCLSRemove.Text = "Remove"
        '
        'btnVCLSLoad
        '
        Me.btnVCLSLoad.Location = New System.Drawing.Point(18, 315)
        Me.btnVCLSLoad.Name = "btnVCLSLoad"
        Me.btnVCLSLoad.Size = New System.Drawing.Size(56, 24)
        Me.btnVCLSLoad.TabIndex = 50
        Me.btnVCLSLoad.Text = "Add"
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(10, 163)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(136, 16)
        Me.Label41.TabIndex = 49
        Me.Label41.Text = "Image (80 x 80 pixels)"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbMyPhoto
        '
        Me.pbMyPhoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbMyPhoto.Location = New System.Drawing.Point(18, 187)
        Me.pbMyPhoto.Name = "pbMyPhoto"
        Me.pbMyPhoto.Size = New System.Drawing.Size(120, 120)
        Me.pbMyPhoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbMyPhoto.TabIndex = 48
        Me.pbMyPhoto.TabStop = False
        '
        'btnView
        '
        Me.btnView.Enabled = False
        Me.btnView.Location = New System.Drawing.Point(240, 456)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(112, 20)
        Me.btnView.TabIndex = 61
        Me.btnView.Text = "View History"
        '
        'txtSecurityCardNo
        '
        Me.txtSecurityCardNo.Enabled = False
        Me.txtSecurityCardNo.Location = New System.Drawing.Point(0, 456)
        Me.txtSecurityCardNo.MaxLength = 30
        Me.txtSecurityCardNo.Name = "txtSecurityCardNo"
        Me.txtSecurityCardNo.Size = New System.Drawing.Size(240, 20)
        Me.txtSecurityCardNo.TabIndex = 60
        Me.txtSecurityCardNo.Text = "txtSecurityCardNo"
        '
        'txtTitle
        '
        Me.txtTitle.BackColor = System.Drawing.Color.White
        Me.txtTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTitle.Location = New System.Drawing.Point(0, 56)
        Me.txtTitle.MaxLength = 20
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ReadOnly = True
        Me.txtTitle.Size = New System.Drawing.Size(56, 20)
        Me.txtTitle.TabIndex = 71
        Me.txtTitle.Text = "txtTitle"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(0, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 16)
        Me.Label11.TabIndex = 81
        Me.Label11.Text = "Title"
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.White
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmail.Location = New System.Drawing.Point(176, 96)
        Me.txtEmail.MaxLength = 50
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ReadOnly = True
        Me.txtEmail.Size = New System.Drawing.Size(176, 20)
        Me.txtEmail.TabIndex = 79
        Me.txtEmail.Text = "txtEmail"
        '
        'txtMobile
        '
        Me.txtMobile.BackColor = System.Drawing.Color.White
        Me.txtMobile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMobile.Location = New System.Drawing.Point(176, 136)
        Me.txtMobile.MaxLength = 20
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.ReadOnly = True
        Me.txtMobile.Size = New System.Drawing.Size(176, 20)
        Me.txtMobile.TabIndex = 78
        Me.txtMobile.Text = "txtMobile"
        '
        'txtPhone
        '
        Me.txtPhone.BackColor = System.Drawing.Color.White
        Me.txtPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPhone.Location = New System.Drawing.Point(0, 136)
        Me.txtPhone.MaxLength = 20
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.ReadOnly = True
        Me.txtPhone.Size = New System.Drawing.Size(176, 20)
        Me.txtPhone.TabIndex = 77
        Me.txtPhone.Text = "txtPhone"
        '
        'txtLastname
        '
        Me.txtLastname.BackColor = System.Drawing.Color.White
        Me.txtLastname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLastname.Location = New System.Drawing.Point(200, 56)
        Me.txtLastname.MaxLength = 50
        Me.txtLastname.Name = "txtLastname"
        Me.txtLastname.ReadOnly = True
        Me.txtLastname.Size = New System.Drawing.Size(152, 20)
        Me.txtLastname.TabIndex = 75
        Me.txtLastname.Text = "txtLastname"
        '
        'txtFirstname
        '
        Me.txtFirstname.BackColor = System.Drawing.Color.White
        Me.txtFirstname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFirstname.Location = New System.Drawing.Point(56, 56)
        Me.txtFirstname.MaxLength = 50
        Me.txtFirstname.Name = "txtFirstname"
        Me.txtFirstname.ReadOnly = True
        Me.txtFirstname.Size = New System.Drawing.Size(144, 20)
        Me.txtFirstname.TabIndex = 73
        Me.txtFirstname.Text = "txtFirstname"
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(176, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(176, 16)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = "Email"
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(176, 120)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(176, 16)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "Mobile Phone"
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(0, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(176, 16)
        Me.Label6.TabIndex = 67
        Me.Label6.Text = "Phone No"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(200, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 16)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "Last Name"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(56, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 16)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "First Name"
        '
        'txtClientCode
        '
        Me.txtClientCode.BackColor = System.Drawing.Color.White
        Me.txtClientCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClientCode.ForeColor = System.Drawing.Color.Black
        Me.txtClientCode.Location = New System.Drawing.Point(0, 16)
        Me.txtClientCode.MaxLength = 6
        Me.txtClientCode.Name = "txtClientCode"
        Me.txtClientCode.ReadOnly = True
        Me.txtClientCode.Size = New System.Drawing.Size(88, 20)
        Me.txtClientCode.TabIndex = 82
        Me.txtClientCode.Text = "txtClientCode"
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(88, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(264, 16)
        Me.Label13.TabIndex = 85
        Me.Label13.Text = "Company Name:"
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(216, 16)
        Me.Label9.TabIndex = 84
        Me.Label9.Text = "Client Code:"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BackColor = System.Drawing.Color.White
        Me.txtCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyName.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyName.Location = New System.Drawing.Point(88, 16)
        Me.txtCompanyName.MaxLength = 100
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.ReadOnly = True
        Me.txtCompanyName.Size = New System.Drawing.Size(264, 20)
        Me.txtCompanyName.TabIndex = 83
        Me.txtCompanyName.Text = "txtCompanyName"
        '
        'txtUsername
        '
        Me.txtUsername.BackColor = System.Drawing.Color.White
        Me.txtUsername.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsername.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsername.Location = New System.Drawing.Point(0, 96)
        Me.txtUsername.MaxLength = 100
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.ReadOnly = True
        Me.txtUsername.Size = New System.Drawing.Size(176, 20)
        Me.txtUsername.TabIndex = 86
        Me.txtUsername.TabStop = False
        Me.txtUsername.Text = "txtUsername"
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(0, 80)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(176, 16)
        Me.Label29.TabIndex = 87
        Me.Label29.Text = "Username"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(264, 484)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 90
        Me.btnCancel.Text = "Close"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 512)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(353, 20)
        Me.StatusBar1.TabIndex = 88
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 337
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(168, 484)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 91
        Me.btnOK.Text = "OK"
        '
        'frmVCLSContact
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(353, 532)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.txtUsername)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.txtClientCode)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtCompanyName)
        Me.Controls.Add(Me.txtTitle)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.txtMobile)
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Me.txtLastname)
        Me.Controls.Add(Me.txtFirstname)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.txtSecurityCardNo)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.linklblVCLS)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.chkVCLSActive)
        Me.Controls.Add(Me.rtxtMessage)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnVCLSRemove)
        Me.Controls.Add(Me.btnVCLSLoad)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.pbMyPhoto)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVCLSContact"
        Me.Text = "O.T.I.I.S - View Contact -"
        CType(Me.pbMyPhoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents linklblVCLS As System.Windows.Forms.LinkLabel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents chkVCLSActive As System.Windows.Forms.CheckBox
    Friend WithEvents rtxtMessage As System.Windows.Forms.RichTextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnVCLSRemove As System.Windows.Forms.Button
    Friend WithEvents btnVCLSLoad As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents pbMyPhoto As System.Windows.Forms.PictureBox
    Friend WithEvents btnView As System.Windows.Forms.Button
    Friend WithEvents txtSecurityCardNo As System.Windows.Forms.TextBox
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtMobile As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtLastname As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstname As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtClientCode As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents txtUsername As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
