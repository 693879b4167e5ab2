Partial Public Class frmUser
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbpDetail As System.Windows.Forms.TabPage
    Friend WithEvents tbpSecurity As System.Windows.Forms.TabPage
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPassword2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtUsername As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtAltTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtAltLastname As System.Windows.Forms.TextBox
    Friend WithEvents txtAltFirstname As System.Windows.Forms.TextBox
    Friend WithEvents txtLastname As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstname As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboGroup As System.Windows.Forms.ComboBox
    Friend WithEvents cboStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cboTaskTimerGroup As System.Windows.Forms.ComboBox
    Friend WithEvents chkTaskTimer As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTarget As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents chkAdmin As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents tbpHottdeskV2 As System.Windows.Forms.TabPage
    Friend WithEvents txtHottdeskUsername As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cboPrimarySite As System.Windows.Forms.ComboBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents btnNewCredential As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cboCredentialStatus As System.Windows.Forms.ComboBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUser))
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tbpDetail = New System.Windows.Forms.TabPage
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cboLanguage = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtAltTitle = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtAltLastname = New System.Windows.Forms.TextBox
        Me.txtAltFirstname = New System.Windows.Forms.TextBox
        Me.txtLastname = New System.Windows.Forms.TextBox
        Me.txtFirstname = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPassword2 = New System.Windows.Forms.TextBox
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.txtUsername = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.tbpSecurity = New System.Windows.Forms.TabPage
        Me.Label20 = New System.Windows.Forms.Label
        Me.cboPrimarySite = New System.Windows.Forms.ComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.chkAdmin = New System.Windows.Forms.CheckBox
        Me.txtTarget = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkTaskTimer = New System.Windows.Forms.CheckBox
        Me.cboTaskTimerGroup = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboGroup = New System.Windows.Forms.ComboBox
        Me.cboStatus = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.tbpHottdeskV2 = New System.Windows.Forms.TabPage
        Me.cboCredentialStatus = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.lblEmail = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.btnNewCredential = New System.Windows.Forms.Button
        Me.txtHottdeskUsername = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tbpDetail.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tbpSecurity.SuspendLayout()
        Me.tbpHottdeskV2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 371)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(338, 20)
        Me.StatusBar1.TabIndex = 22
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 322
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tbpDetail)
        Me.TabControl1.Controls.Add(Me.tbpSecurity)
        Me.TabControl1.Controls.Add(Me.tbpHottdeskV2)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(336, 336)
        Me.TabControl1.TabIndex = 27
        '
        'tbpDetail
        '
        Me.tbpDetail.Controls.Add(Me.txtEmail)
        Me.tbpDetail.Controls.Add(Me.Label18)
        Me.tbpDetail.Controls.Add(Me.GroupBox1)
        Me.tbpDetail.Controls.Add(Me.txtPassword2)
        Me.tbpDetail.Controls.Add(Me.txtPassword)
        Me.tbpDetail.Controls.Add(Me.txtUsername)
        Me.tbpDetail.Controls.Add(Me.Label7)
        Me.tbpDetail.Controls.Add(Me.Label6)
        Me.tbpDetail.Controls.Add(Me.Label3)
        Me.tbpDetail.Location = New System.Drawing.Point(4, 23)
        Me.tbpDetail.Name = "tbpDetail"
        Me.tbpDetail.Size = New System.Drawing.Size(328, 309)
        Me.tbpDetail.TabIndex = 0
        Me.tbpDetail.Text = "Details"
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.White
        Me.txtEmail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.Location = New System.Drawing.Point(112, 80)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(200, 20)
        Me.txtEmail.TabIndex = 32
        Me.txtEmail.Text = "txtEmail"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 80)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 16)
        Me.Label18.TabIndex = 31
        Me.Label18.Text = "Contact Email Address"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cboLanguage)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtAltTitle)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtTitle)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtAltLastname)
        Me.GroupBox1.Controls.Add(Me.txtAltFirstname)
        Me.GroupBox1.Controls.Add(Me.txtLastname)
        Me.GroupBox1.Controls.Add(Me.txtFirstname)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 112)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 192)
        Me.GroupBox1.TabIndex = 41
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Details appears on documents"
        '
        'cboLanguage
        '
        Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLanguage.Location = New System.Drawing.Point(112, 160)
        Me.cboLanguage.Name = "cboLanguage"
        Me.cboLanguage.Size = New System.Drawing.Size(200, 22)
        Me.cboLanguage.TabIndex = 60
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 16)
        Me.Label4.TabIndex = 59
        Me.Label4.Text = "Default Language "
        '
        'txtAltTitle
        '
        Me.txtAltTitle.Location = New System.Drawing.Point(112, 136)
        Me.txtAltTitle.MaxLength = 20
        Me.txtAltTitle.Name = "txtAltTitle"
        Me.txtAltTitle.Size = New System.Drawing.Size(200, 20)
        Me.txtAltTitle.TabIndex = 57
        Me.txtAltTitle.Text = "txtAltTitle"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 136)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 16)
        Me.Label13.TabIndex = 58
        Me.Label13.Text = "(in local language)"
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(112, 112)
        Me.txtTitle.MaxLength = 50
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(200, 20)
        Me.txtTitle.TabIndex = 55
        Me.txtTitle.Text = "txtTitle"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 112)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 16)
        Me.Label11.TabIndex = 56
        Me.Label11.Text = "Title"
        '
        'txtAltLastname
        '
        Me.txtAltLastname.Location = New System.Drawing.Point(112, 88)
        Me.txtAltLastname.MaxLength = 50
        Me.txtAltLastname.Name = "txtAltLastname"
        Me.txtAltLastname.Size = New System.Drawing.Size(200, 20)
        Me.txtAltLastname.TabIndex = 52
        Me.txtAltLastname.Text = "txtAltLastname"
        '
        'txtAltFirstname
        '
        Me.txtAltFirstname.Location = New System.Drawing.Point(112, 40)
        Me.txtAltFirstname.MaxLength = 50
        Me.txtAltFirstname.Name = "txtAltFirstname"
        Me.txtAltFirstname.Size = New System.Drawing.Size(200, 20)
        Me.txtAltFirstname.TabIndex = 50
        Me.txtAltFirstname.Text = "txtAltFirstname"
        '
        'txtLastname
        '
        Me.txtLastname.Location = New System.Drawing.Point(112, 64)
        Me.txtLastname.MaxLength = 50
        Me.txtLastname.Name = "txtLastname"
        Me.txtLastname.Size = New System.Drawing.Size(200, 20)
        Me.txtLastname.TabIndex = 51
        Me.txtLastname.Text = "txtLastname"
        '
        'txtFirstname
        '
        Me.txtFirstname.Location = New System.Drawing.Point(112, 16)
        Me.txtFirstname.MaxLength = 50
        Me.txtFirstname.Name = "txtFirstname"
        Me.txtFirstname.Size = New System.Drawing.Size(200, 20)
        Me.txtFirstname.TabIndex = 49
        Me.txtFirstname.Text = "txtFirstname"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 88)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 16)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "(in local language)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 16)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "(in local language)"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "Last name"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "First name"
        '
        'txtPassword2
        '
        Me.txtPassword2.Location = New System.Drawing.Point(112, 56)
        Me.txtPassword2.MaxLength = 20
        Me.txtPassword2.Name = "txtPassword2"
        Me.txtPassword2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword2.Size = New System.Drawing.Size(200, 20)
        Me.txtPassword2.TabIndex = 30
        Me.txtPassword2.Text = "txtPassword2"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(112, 32)
        Me.txtPassword.MaxLength = 20
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(200, 20)
        Me.txtPassword.TabIndex = 29
        Me.txtPassword.Text = "txtPassword"
        '
        'txtUsername
        '
        Me.txtUsername.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsername.Location = New System.Drawing.Point(112, 8)
        Me.txtUsername.MaxLength = 50
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Size = New System.Drawing.Size(200, 20)
        Me.txtUsername.TabIndex = 27
        Me.txtUsername.Text = "txtUsername"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 16)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Confirm Password"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 16)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "Password"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "User name"
        '
        'tbpSecurity
        '
        Me.tbpSecurity.Controls.Add(Me.Label20)
        Me.tbpSecurity.Controls.Add(Me.cboPrimarySite)
        Me.tbpSecurity.Controls.Add(Me.GroupBox4)
        Me.tbpSecurity.Controls.Add(Me.chkAdmin)
        Me.tbpSecurity.Controls.Add(Me.txtTarget)
        Me.tbpSecurity.Controls.Add(Me.Label14)
        Me.tbpSecurity.Controls.Add(Me.GroupBox3)
        Me.tbpSecurity.Controls.Add(Me.GroupBox2)
        Me.tbpSecurity.Controls.Add(Me.chkTaskTimer)
        Me.tbpSecurity.Controls.Add(Me.cboTaskTimerGroup)
        Me.tbpSecurity.Controls.Add(Me.Label12)
        Me.tbpSecurity.Controls.Add(Me.Label5)
        Me.tbpSecurity.Controls.Add(Me.cboGroup)
        Me.tbpSecurity.Controls.Add(Me.cboStatus)
        Me.tbpSecurity.Controls.Add(Me.Label10)
        Me.tbpSecurity.Location = New System.Drawing.Point(4, 22)
        Me.tbpSecurity.Name = "tbpSecurity"
        Me.tbpSecurity.Size = New System.Drawing.Size(328, 310)
        Me.tbpSecurity.TabIndex = 1
        Me.tbpSecurity.Text = "Security/Task Timer"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 200)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(96, 16)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "Primary Site"
        '
        'cboPrimarySite
        '
        Me.cboPrimarySite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrimarySite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPrimarySite.ItemHeight = 14
        Me.cboPrimarySite.Location = New System.Drawing.Point(128, 192)
        Me.cboPrimarySite.Name = "cboPrimarySite"
        Me.cboPrimarySite.Size = New System.Drawing.Size(184, 22)
        Me.cboPrimarySite.TabIndex = 41
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(8, 176)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(304, 8)
        Me.GroupBox4.TabIndex = 40
        Me.GroupBox4.TabStop = False
        '
        'chkAdmin
        '
        Me.chkAdmin.Location = New System.Drawing.Point(8, 280)
        Me.chkAdmin.Name = "chkAdmin"
        Me.chkAdmin.Size = New System.Drawing.Size(304, 16)
        Me.chkAdmin.TabIndex = 39
        Me.chkAdmin.Text = "Administrator Privilege"
        '
        'txtTarget
        '
        Me.txtTarget.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTarget.Location = New System.Drawing.Point(128, 108)
        Me.txtTarget.MaxLength = 15
        Me.txtTarget.Name = "txtTarget"
        Me.txtTarget.Size = New System.Drawing.Size(104, 20)
        Me.txtTarget.TabIndex = 36
        Me.txtTarget.Text = "txtTarget"
        Me.txtTarget.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 112)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 16)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Daily Target ($)"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(8, 128)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(304, 8)
        Me.GroupBox3.TabIndex = 38
        Me.GroupBox3.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(8, 40)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(304, 8)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        '
        'chkTaskTimer
        '
        Me.chkTaskTimer.Location = New System.Drawing.Point(8, 56)
        Me.chkTaskTimer.Name = "chkTaskTimer"
        Me.chkTaskTimer.Size = New System.Drawing.Size(128, 16)
        Me.chkTaskTimer.TabIndex = 35
        Me.chkTaskTimer.Text = "Enable TaskTimer "
        '
        'cboTaskTimerGroup
        '
        Me.cboTaskTimerGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTaskTimerGroup.Location = New System.Drawing.Point(128, 80)
        Me.cboTaskTimerGroup.Name = "cboTaskTimerGroup"
        Me.cboTaskTimerGroup.Size = New System.Drawing.Size(184, 22)
        Me.cboTaskTimerGroup.TabIndex = 34
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 16)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "TaskTimer Group"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Security Level"
        '
        'cboGroup
        '
        Me.cboGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGroup.Location = New System.Drawing.Point(128, 16)
        Me.cboGroup.Name = "cboGroup"
        Me.cboGroup.Size = New System.Drawing.Size(184, 22)
        Me.cboGroup.TabIndex = 30
        '
        'cboStatus
        '
        Me.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatus.Location = New System.Drawing.Point(128, 144)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(184, 22)
        Me.cboStatus.TabIndex = 38
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 152)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 16)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = "Current Status"
        '
        'tbpHottdeskV2
        '
        Me.tbpHottdeskV2.Controls.Add(Me.cboCredentialStatus)
        Me.tbpHottdeskV2.Controls.Add(Me.Label16)
        Me.tbpHottdeskV2.Controls.Add(Me.Label37)
        Me.tbpHottdeskV2.Controls.Add(Me.Label34)
        Me.tbpHottdeskV2.Controls.Add(Me.Label32)
        Me.tbpHottdeskV2.Controls.Add(Me.Label31)
        Me.tbpHottdeskV2.Controls.Add(Me.Label30)
        Me.tbpHottdeskV2.Controls.Add(Me.lblEmail)
        Me.tbpHottdeskV2.Controls.Add(Me.Label19)
        Me.tbpHottdeskV2.Controls.Add(Me.Label15)
        Me.tbpHottdeskV2.Controls.Add(Me.btnNewCredential)
        Me.tbpHottdeskV2.Controls.Add(Me.txtHottdeskUsername)
        Me.tbpHottdeskV2.Location = New System.Drawing.Point(4, 22)
        Me.tbpHottdeskV2.Name = "tbpHottdeskV2"
        Me.tbpHottdeskV2.Size = New System.Drawing.Size(328, 310)
        Me.tbpHottdeskV2.TabIndex = 2
        Me.tbpHottdeskV2.Text = "Credential for Services"
        '
        'cboCredentialStatus
        '
        Me.cboCredentialStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCredentialStatus.Items.AddRange(New Object() {"Active", "Inactive"})
        Me.cboCredentialStatus.Location = New System.Drawing.Point(136, 176)
        Me.cboCredentialStatus.Name = "cboCredentialStatus"
        Me.cboCredentialStatus.Size = New System.Drawing.Size(184, 22)
        Me.cboCredentialStatus.TabIndex = 67
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(16, 176)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 14)
        Me.Label16.TabIndex = 66
        Me.Label16.Text = "Service Status"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(88, 88)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(144, 16)
        Me.Label37.TabIndex = 65
        Me.Label37.Text = "Personal Credentials"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 64)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(232, 16)
        Me.Label34.TabIndex = 64
        Me.Label34.Text = "require this information for Authentication"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(8, 24)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(128, 16)
        Me.Label32.TabIndex = 63
        Me.Label32.Text = "provided by Obretro."
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(8, 48)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(296, 16)
        Me.Label31.TabIndex = 62
        Me.Label31.Text = "For the services, such as Hottdesk (Ver 2.0 or higher)"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(8, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(280, 16)
        Me.Label30.TabIndex = 61
        Me.Label30.Text = "Personal Credentials is required to access the services"
        '
        'lblEmail
        '
        Me.lblEmail.BackColor = System.Drawing.Color.White
        Me.lblEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEmail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmail.Location = New System.Drawing.Point(136, 144)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(184, 20)
        Me.lblEmail.TabIndex = 32
        Me.lblEmail.Text = "Registered Email"
        Me.lblEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(16, 144)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 14)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "Registered Email"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(16, 112)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(112, 14)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Credential Username"
        '
        'btnNewCredential
        '
        Me.btnNewCredential.Location = New System.Drawing.Point(136, 208)
        Me.btnNewCredential.Name = "btnNewCredential"
        Me.btnNewCredential.Size = New System.Drawing.Size(184, 24)
        Me.btnNewCredential.TabIndex = 26
        Me.btnNewCredential.Text = "Create New Credential"
        '
        'txtHottdeskUsername
        '
        Me.txtHottdeskUsername.BackColor = System.Drawing.Color.White
        Me.txtHottdeskUsername.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHottdeskUsername.Location = New System.Drawing.Point(136, 112)
        Me.txtHottdeskUsername.MaxLength = 100
        Me.txtHottdeskUsername.Name = "txtHottdeskUsername"
        Me.txtHottdeskUsername.Size = New System.Drawing.Size(184, 20)
        Me.txtHottdeskUsername.TabIndex = 17
        Me.txtHottdeskUsername.Text = "txtHottdeskUsername"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(152, 344)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 25
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(248, 344)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 26
        Me.btnCancel.Text = "Cancel"
        '
        'frmUser
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(338, 391)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUser"
        Me.Text = "O.T.I.I.S -User Details-"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tbpDetail.ResumeLayout(False)
        Me.tbpDetail.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tbpSecurity.ResumeLayout(False)
        Me.tbpSecurity.PerformLayout()
        Me.tbpHottdeskV2.ResumeLayout(False)
        Me.tbpHottdeskV2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
