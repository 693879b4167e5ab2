Imports ValbeRel.CustomControl
Partial Class frmContact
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

    Friend WithEvents txtPrimary As System.Windows.Forms.Label
    Friend WithEvents btnPrimary As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtMobile As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtAltlastname As System.Windows.Forms.TextBox
    Friend WithEvents txtLastname As System.Windows.Forms.TextBox
    Friend WithEvents txtAltFirstname As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstname As System.Windows.Forms.TextBox
    Friend WithEvents txtContactNo As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbpContact As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents tbpWorkSmart As System.Windows.Forms.TabPage
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtWSHeadOffice As System.Windows.Forms.TextBox
    Friend WithEvents txtWSHome As System.Windows.Forms.TextBox
    Friend WithEvents txtWSMobile As System.Windows.Forms.TextBox
    Friend WithEvents txtWSNotes As System.Windows.Forms.TextBox
    Friend WithEvents txtWSUMS As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtWSEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblWSExtension As System.Windows.Forms.Label
    Friend WithEvents tbpExtension As System.Windows.Forms.TabPage
    Friend WithEvents btnAddExtension As System.Windows.Forms.Button
    Friend WithEvents btnEditExtension As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents txtPositionTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents dgExtensionAlloc As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn4 As DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn5 As DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn6 As DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn7 As DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents tbpCredentials As System.Windows.Forms.TabPage
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents cboStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtUsername As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents btnCredential As System.Windows.Forms.Button
    Friend WithEvents tbpHottdeskV2 As System.Windows.Forms.TabPage
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtV2Username As System.Windows.Forms.TextBox
    Friend WithEvents cboDataState As System.Windows.Forms.ComboBox
    Friend WithEvents dgHottdeskPackage As System.Windows.Forms.DataGrid
    Friend WithEvents btnSelectPackage As System.Windows.Forms.Button
    Friend WithEvents btnAddPackage As System.Windows.Forms.Button
    Friend WithEvents chkShowPastExtAlloc As System.Windows.Forms.CheckBox
    Friend WithEvents btnTerminate As System.Windows.Forms.Button
    Friend WithEvents chkIdentification As System.Windows.Forms.CheckBox
    Friend WithEvents btnSelectService As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents cboServiceState As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridTableStyle3 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTableStyle4 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn8 As DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn9 As DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn10 As DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents dgHottdeskService As System.Windows.Forms.DataGrid
    Friend WithEvents tbpHottdeskService As System.Windows.Forms.TabPage
    Friend WithEvents DataGridTableStyle5 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTableStyle6 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn14 As DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn15 As DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn16 As DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn17 As DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn18 As DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn19 As DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn20 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn21 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents tbpVCLS As System.Windows.Forms.TabPage
    Friend WithEvents rtxtMessage As System.Windows.Forms.RichTextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents pbMyPhoto As System.Windows.Forms.PictureBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents linklblVCLS As System.Windows.Forms.LinkLabel
    Friend WithEvents chkVCLSActive As System.Windows.Forms.CheckBox
    Friend WithEvents btnVCLSRemove As System.Windows.Forms.Button
    Friend WithEvents btnVCLSLoad As System.Windows.Forms.Button
    Friend WithEvents txtSecurityCardNo As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents DataGridBoolColumn1 As DataGridFormat.DataGridUnSelectableBoolColumn
    Friend WithEvents DataGridBoolColumn2 As DataGridFormat.DataGridUnSelectableBoolColumn
    Friend WithEvents btnView As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContact))
        Me.txtPrimary = New System.Windows.Forms.Label
        Me.btnPrimary = New System.Windows.Forms.Button
        Me.tbpWorkSmart = New System.Windows.Forms.TabPage
        Me.txtWSEmail = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtWSUMS = New System.Windows.Forms.TextBox
        Me.txtWSNotes = New System.Windows.Forms.TextBox
        Me.txtWSMobile = New System.Windows.Forms.TextBox
        Me.txtWSHome = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.lblWSExtension = New System.Windows.Forms.Label
        Me.txtWSHeadOffice = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtMobile = New System.Windows.Forms.TextBox
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.txtAltlastname = New System.Windows.Forms.TextBox
        Me.txtLastname = New System.Windows.Forms.TextBox
        Me.dgHottdeskPackage = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle3 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTableStyle4 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn8 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn9 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn10 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.dgHottdeskService = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle5 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn20 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn14 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn15 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn16 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTableStyle6 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn21 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn17 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn18 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn19 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.txtAltFirstname = New System.Windows.Forms.TextBox
        Me.txtFirstname = New System.Windows.Forms.TextBox
        Me.txtContactNo = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tbpContact = New System.Windows.Forms.TabPage
        Me.chkIdentification = New System.Windows.Forms.CheckBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtPositionTitle = New System.Windows.Forms.TextBox
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtNote = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.tbpVCLS = New System.Windows.Forms.TabPage
        Me.btnView = New System.Windows.Forms.Button
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtSecurityCardNo = New System.Windows.Forms.TextBox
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
        Me.tbpHottdeskV2 = New System.Windows.Forms.TabPage
        Me.btnAddPackage = New System.Windows.Forms.Button
        Me.btnTerminate = New System.Windows.Forms.Button
        Me.btnSelectPackage = New System.Windows.Forms.Button
        Me.txtV2Username = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.cboDataState = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.tbpExtension = New System.Windows.Forms.TabPage
        Me.chkShowPastExtAlloc = New System.Windows.Forms.CheckBox
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnEditExtension = New System.Windows.Forms.Button
        Me.btnAddExtension = New System.Windows.Forms.Button
        Me.dgExtensionAlloc = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn4 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn7 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn5 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn6 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridBoolColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableBoolColumn
        Me.DataGridBoolColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableBoolColumn
        Me.tbpCredentials = New System.Windows.Forms.TabPage
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.btnCredential = New System.Windows.Forms.Button
        Me.txtUsername = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.cboStatus = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.tbpHottdeskService = New System.Windows.Forms.TabPage
        Me.btnSelectService = New System.Windows.Forms.Button
        Me.Label39 = New System.Windows.Forms.Label
        Me.cboServiceState = New System.Windows.Forms.ComboBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.tbpWorkSmart.SuspendLayout()
        CType(Me.dgHottdeskPackage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgHottdeskService, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tbpContact.SuspendLayout()
        Me.tbpVCLS.SuspendLayout()
        CType(Me.pbMyPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpHottdeskV2.SuspendLayout()
        Me.tbpExtension.SuspendLayout()
        CType(Me.dgExtensionAlloc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpCredentials.SuspendLayout()
        Me.tbpHottdeskService.SuspendLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPrimary
        '
        Me.txtPrimary.BackColor = System.Drawing.Color.White
        Me.txtPrimary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrimary.Location = New System.Drawing.Point(104, 224)
        Me.txtPrimary.Name = "txtPrimary"
        Me.txtPrimary.Size = New System.Drawing.Size(112, 20)
        Me.txtPrimary.TabIndex = 39
        Me.txtPrimary.Text = "txtPrimary"
        Me.txtPrimary.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPrimary
        '
        Me.btnPrimary.Location = New System.Drawing.Point(224, 224)
        Me.btnPrimary.Name = "btnPrimary"
        Me.btnPrimary.Size = New System.Drawing.Size(120, 20)
        Me.btnPrimary.TabIndex = 37
        Me.btnPrimary.Text = "Set As Primary "
        Me.btnPrimary.Visible = False
        '
        'tbpWorkSmart
        '
        Me.tbpWorkSmart.BackColor = System.Drawing.Color.RosyBrown
        Me.tbpWorkSmart.Controls.Add(Me.txtWSEmail)
        Me.tbpWorkSmart.Controls.Add(Me.Label26)
        Me.tbpWorkSmart.Controls.Add(Me.txtWSUMS)
        Me.tbpWorkSmart.Controls.Add(Me.txtWSNotes)
        Me.tbpWorkSmart.Controls.Add(Me.txtWSMobile)
        Me.tbpWorkSmart.Controls.Add(Me.txtWSHome)
        Me.tbpWorkSmart.Controls.Add(Me.Label25)
        Me.tbpWorkSmart.Controls.Add(Me.Label24)
        Me.tbpWorkSmart.Controls.Add(Me.Label23)
        Me.tbpWorkSmart.Controls.Add(Me.Label22)
        Me.tbpWorkSmart.Controls.Add(Me.lblWSExtension)
        Me.tbpWorkSmart.Controls.Add(Me.txtWSHeadOffice)
        Me.tbpWorkSmart.Controls.Add(Me.Label20)
        Me.tbpWorkSmart.Controls.Add(Me.Label19)
        Me.tbpWorkSmart.Location = New System.Drawing.Point(4, 22)
        Me.tbpWorkSmart.Name = "tbpWorkSmart"
        Me.tbpWorkSmart.Size = New System.Drawing.Size(360, 326)
        Me.tbpWorkSmart.TabIndex = 1
        Me.tbpWorkSmart.Text = "WorkSmart"
        Me.tbpWorkSmart.UseVisualStyleBackColor = True
        '
        'txtWSEmail
        '
        Me.txtWSEmail.Location = New System.Drawing.Point(96, 136)
        Me.txtWSEmail.MaxLength = 100
        Me.txtWSEmail.Name = "txtWSEmail"
        Me.txtWSEmail.Size = New System.Drawing.Size(248, 20)
        Me.txtWSEmail.TabIndex = 53
        Me.txtWSEmail.Text = "txtWSEmail"
        '
        'Label26
        '
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(8, 144)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(80, 16)
        Me.Label26.TabIndex = 52
        Me.Label26.Text = "Email"
        '
        'txtWSUMS
        '
        Me.txtWSUMS.Location = New System.Drawing.Point(96, 112)
        Me.txtWSUMS.MaxLength = 100
        Me.txtWSUMS.Name = "txtWSUMS"
        Me.txtWSUMS.Size = New System.Drawing.Size(248, 20)
        Me.txtWSUMS.TabIndex = 51
        Me.txtWSUMS.Text = "txtWSUMS"
        '
        'txtWSNotes
        '
        Me.txtWSNotes.Location = New System.Drawing.Point(96, 160)
        Me.txtWSNotes.MaxLength = 300
        Me.txtWSNotes.Multiline = True
        Me.txtWSNotes.Name = "txtWSNotes"
        Me.txtWSNotes.Size = New System.Drawing.Size(248, 160)
        Me.txtWSNotes.TabIndex = 50
        Me.txtWSNotes.Text = "txtWSNotes"
        '
        'txtWSMobile
        '
        Me.txtWSMobile.Location = New System.Drawing.Point(96, 88)
        Me.txtWSMobile.MaxLength = 100
        Me.txtWSMobile.Name = "txtWSMobile"
        Me.txtWSMobile.Size = New System.Drawing.Size(248, 20)
        Me.txtWSMobile.TabIndex = 49
        Me.txtWSMobile.Text = "txtWSMobile"
        '
        'txtWSHome
        '
        Me.txtWSHome.Location = New System.Drawing.Point(96, 64)
        Me.txtWSHome.MaxLength = 100
        Me.txtWSHome.Name = "txtWSHome"
        Me.txtWSHome.Size = New System.Drawing.Size(248, 20)
        Me.txtWSHome.TabIndex = 48
        Me.txtWSHome.Text = "txtWSHome"
        '
        'Label25
        '
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(8, 120)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 16)
        Me.Label25.TabIndex = 47
        Me.Label25.Text = "UMS"
        '
        'Label24
        '
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(8, 168)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 16)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "Notes"
        '
        'Label23
        '
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(8, 96)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 16)
        Me.Label23.TabIndex = 45
        Me.Label23.Text = "Mobile"
        '
        'Label22
        '
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(8, 72)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 16)
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "Home"
        '
        'lblWSExtension
        '
        Me.lblWSExtension.BackColor = System.Drawing.Color.White
        Me.lblWSExtension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWSExtension.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWSExtension.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWSExtension.Location = New System.Drawing.Point(192, 8)
        Me.lblWSExtension.Name = "lblWSExtension"
        Me.lblWSExtension.Size = New System.Drawing.Size(152, 24)
        Me.lblWSExtension.TabIndex = 43
        Me.lblWSExtension.Text = "lblWSExtension"
        Me.lblWSExtension.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtWSHeadOffice
        '
        Me.txtWSHeadOffice.Location = New System.Drawing.Point(96, 40)
        Me.txtWSHeadOffice.MaxLength = 100
        Me.txtWSHeadOffice.Name = "txtWSHeadOffice"
        Me.txtWSHeadOffice.Size = New System.Drawing.Size(248, 20)
        Me.txtWSHeadOffice.TabIndex = 2
        Me.txtWSHeadOffice.Text = "txtWSHeadOffice"
        '
        'Label20
        '
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(8, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(168, 16)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Current Extension in WorkSmart"
        '
        'Label19
        '
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(8, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 16)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "HeadOffice"
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(8, 112)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 16)
        Me.Label17.TabIndex = 69
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(8, 64)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 16)
        Me.Label14.TabIndex = 61
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(8, 136)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 16)
        Me.Label15.TabIndex = 62
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(8, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 16)
        Me.Label13.TabIndex = 60
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(8, 88)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 16)
        Me.Label16.TabIndex = 63
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(8, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 16)
        Me.Label12.TabIndex = 59
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 224)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 16)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "Primary Contact"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(104, 176)
        Me.txtEmail.MaxLength = 50
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ReadOnly = True
        Me.txtEmail.Size = New System.Drawing.Size(240, 20)
        Me.txtEmail.TabIndex = 34
        Me.txtEmail.Text = "txtEmail"
        '
        'txtMobile
        '
        Me.txtMobile.Location = New System.Drawing.Point(104, 152)
        Me.txtMobile.MaxLength = 20
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.ReadOnly = True
        Me.txtMobile.Size = New System.Drawing.Size(240, 20)
        Me.txtMobile.TabIndex = 33
        Me.txtMobile.Text = "txtMobile"
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(104, 128)
        Me.txtPhone.MaxLength = 20
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.ReadOnly = True
        Me.txtPhone.Size = New System.Drawing.Size(240, 20)
        Me.txtPhone.TabIndex = 32
        Me.txtPhone.Text = "txtPhone"
        '
        'txtAltlastname
        '
        Me.txtAltlastname.Location = New System.Drawing.Point(104, 104)
        Me.txtAltlastname.MaxLength = 50
        Me.txtAltlastname.Name = "txtAltlastname"
        Me.txtAltlastname.ReadOnly = True
        Me.txtAltlastname.Size = New System.Drawing.Size(240, 20)
        Me.txtAltlastname.TabIndex = 31
        Me.txtAltlastname.Text = "txtAltLastname"
        '
        'txtLastname
        '
        Me.txtLastname.Location = New System.Drawing.Point(104, 80)
        Me.txtLastname.MaxLength = 50
        Me.txtLastname.Name = "txtLastname"
        Me.txtLastname.ReadOnly = True
        Me.txtLastname.Size = New System.Drawing.Size(240, 20)
        Me.txtLastname.TabIndex = 30
        Me.txtLastname.Text = "txtLastname"
        '
        'dgHottdeskPackage
        '
        Me.dgHottdeskPackage.AllowNavigation = False
        Me.dgHottdeskPackage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgHottdeskPackage.DataMember = ""
        Me.dgHottdeskPackage.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgHottdeskPackage.Location = New System.Drawing.Point(0, 40)
        Me.dgHottdeskPackage.Name = "dgHottdeskPackage"
        Me.dgHottdeskPackage.ReadOnly = True
        Me.dgHottdeskPackage.Size = New System.Drawing.Size(360, 248)
        Me.dgHottdeskPackage.TabIndex = 34
        Me.dgHottdeskPackage.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle3})
        '
        'DataGridTableStyle3
        '
        Me.DataGridTableStyle3.DataGrid = Me.dgHottdeskPackage
        Me.DataGridTableStyle3.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3})
        Me.DataGridTableStyle3.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle3.MappingName = "tblHottdeskClientPackageActive"
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn1.Format = "N"
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Price"
        Me.DataGridTextBoxColumn1.MappingName = "Price"
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 75
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = "d"
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Start Date"
        Me.DataGridTextBoxColumn2.MappingName = "StartDate"
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 120
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = "d"
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "End Date"
        Me.DataGridTextBoxColumn3.MappingName = "EndDate"
        Me.DataGridTextBoxColumn3.NullText = "Ongoing"
        Me.DataGridTextBoxColumn3.ReadOnly = True
        Me.DataGridTextBoxColumn3.Width = 120
        '
        'DataGridTableStyle4
        '
        Me.DataGridTableStyle4.DataGrid = Me.dgHottdeskPackage
        Me.DataGridTableStyle4.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn8, Me.DataGridTextBoxColumn9, Me.DataGridTextBoxColumn10})
        Me.DataGridTableStyle4.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle4.MappingName = "tblHottdeskClientPackage"
        Me.dgHottdeskPackage.TableStyles.Add(Me.DataGridTableStyle4) ' added once named: Mono refuses two unnamed styles
        '
        'DataGridTextBoxColumn8
        '
        Me.DataGridTextBoxColumn8.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn8.Format = "N"
        Me.DataGridTextBoxColumn8.FormatInfo = Nothing
        Me.DataGridTextBoxColumn8.HeaderText = "Price"
        Me.DataGridTextBoxColumn8.MappingName = "Price"
        Me.DataGridTextBoxColumn8.ReadOnly = True
        Me.DataGridTextBoxColumn8.Width = 75
        '
        'DataGridTextBoxColumn9
        '
        Me.DataGridTextBoxColumn9.Format = "d"
        Me.DataGridTextBoxColumn9.FormatInfo = Nothing
        Me.DataGridTextBoxColumn9.HeaderText = "Start Date"
        Me.DataGridTextBoxColumn9.MappingName = "StartDate"
        Me.DataGridTextBoxColumn9.NullText = ""
        Me.DataGridTextBoxColumn9.ReadOnly = True
        Me.DataGridTextBoxColumn9.Width = 120
        '
        'DataGridTextBoxColumn10
        '
        Me.DataGridTextBoxColumn10.Format = "d"
        Me.DataGridTextBoxColumn10.FormatInfo = Nothing
        Me.DataGridTextBoxColumn10.HeaderText = "End Date"
        Me.DataGridTextBoxColumn10.MappingName = "EndDate"
        Me.DataGridTextBoxColumn10.NullText = ""
        Me.DataGridTextBoxColumn10.ReadOnly = True
        Me.DataGridTextBoxColumn10.Width = 75
        '
        'dgHottdeskService
        '
        Me.dgHottdeskService.AllowNavigation = False
        Me.dgHottdeskService.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgHottdeskService.DataMember = ""
        Me.dgHottdeskService.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgHottdeskService.Location = New System.Drawing.Point(0, 40)
        Me.dgHottdeskService.Name = "dgHottdeskService"
        Me.dgHottdeskService.ReadOnly = True
        Me.dgHottdeskService.Size = New System.Drawing.Size(360, 248)
        Me.dgHottdeskService.TabIndex = 84
        Me.dgHottdeskService.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle5})
        '
        'DataGridTableStyle5
        '
        Me.DataGridTableStyle5.DataGrid = Me.dgHottdeskService
        Me.DataGridTableStyle5.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn20, Me.DataGridTextBoxColumn14, Me.DataGridTextBoxColumn15, Me.DataGridTextBoxColumn16})
        Me.DataGridTableStyle5.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle5.MappingName = "tblHottdeskClientServiceActive"
        '
        'DataGridTextBoxColumn20
        '
        Me.DataGridTextBoxColumn20.Format = ""
        Me.DataGridTextBoxColumn20.FormatInfo = Nothing
        Me.DataGridTextBoxColumn20.HeaderText = "Service ID"
        Me.DataGridTextBoxColumn20.MappingName = "ServiceID"
        Me.DataGridTextBoxColumn20.NullText = ""
        Me.DataGridTextBoxColumn20.ReadOnly = True
        Me.DataGridTextBoxColumn20.Width = 60
        '
        'DataGridTextBoxColumn14
        '
        Me.DataGridTextBoxColumn14.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn14.Format = "N"
        Me.DataGridTextBoxColumn14.FormatInfo = Nothing
        Me.DataGridTextBoxColumn14.HeaderText = "Price"
        Me.DataGridTextBoxColumn14.MappingName = "Price"
        Me.DataGridTextBoxColumn14.ReadOnly = True
        Me.DataGridTextBoxColumn14.Width = 60
        '
        'DataGridTextBoxColumn15
        '
        Me.DataGridTextBoxColumn15.Format = "d"
        Me.DataGridTextBoxColumn15.FormatInfo = Nothing
        Me.DataGridTextBoxColumn15.HeaderText = "Start Date"
        Me.DataGridTextBoxColumn15.MappingName = "StartDate"
        Me.DataGridTextBoxColumn15.ReadOnly = True
        Me.DataGridTextBoxColumn15.Width = 90
        '
        'DataGridTextBoxColumn16
        '
        Me.DataGridTextBoxColumn16.Format = "d"
        Me.DataGridTextBoxColumn16.FormatInfo = Nothing
        Me.DataGridTextBoxColumn16.HeaderText = "End Date"
        Me.DataGridTextBoxColumn16.MappingName = "EndDate"
        Me.DataGridTextBoxColumn16.NullText = "Ongoing"
        Me.DataGridTextBoxColumn16.ReadOnly = True
        Me.DataGridTextBoxColumn16.Width = 90
        '
        'DataGridTableStyle6
        '
        Me.DataGridTableStyle6.DataGrid = Me.dgHottdeskService
        Me.DataGridTableStyle6.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn21, Me.DataGridTextBoxColumn17, Me.DataGridTextBoxColumn18, Me.DataGridTextBoxColumn19})
        Me.DataGridTableStyle6.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle6.MappingName = "tblHottdeskClientService"
        Me.dgHottdeskService.TableStyles.Add(Me.DataGridTableStyle6) ' added once named: Mono refuses two unnamed styles
        '
        'DataGridTextBoxColumn21
        '
        Me.DataGridTextBoxColumn21.Format = ""
        Me.DataGridTextBoxColumn21.FormatInfo = Nothing
        Me.DataGridTextBoxColumn21.HeaderText = "ServiceID"
        Me.DataGridTextBoxColumn21.MappingName = "ServiceID"
        Me.DataGridTextBoxColumn21.ReadOnly = True
        Me.DataGridTextBoxColumn21.Width = 60
        '
        'DataGridTextBoxColumn17
        '
        Me.DataGridTextBoxColumn17.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn17.Format = "N"
        Me.DataGridTextBoxColumn17.FormatInfo = Nothing
        Me.DataGridTextBoxColumn17.HeaderText = "Price"
        Me.DataGridTextBoxColumn17.MappingName = "Price"
        Me.DataGridTextBoxColumn17.ReadOnly = True
        Me.DataGridTextBoxColumn17.Width = 75
        '
        'DataGridTextBoxColumn18
        '
        Me.DataGridTextBoxColumn18.Format = ""
        Me.DataGridTextBoxColumn18.FormatInfo = Nothing
        Me.DataGridTextBoxColumn18.HeaderText = "Start Date"
        Me.DataGridTextBoxColumn18.MappingName = "StartDate"
        Me.DataGridTextBoxColumn18.ReadOnly = True
        Me.DataGridTextBoxColumn18.Width = 90
        '
        'DataGridTextBoxColumn19
        '
        Me.DataGridTextBoxColumn19.Format = "d"
        Me.DataGridTextBoxColumn19.FormatInfo = Nothing
        Me.DataGridTextBoxColumn19.HeaderText = "End Date"
        Me.DataGridTextBoxColumn19.MappingName = "EndDate"
        Me.DataGridTextBoxColumn19.NullText = "Ongoing"
        Me.DataGridTextBoxColumn19.ReadOnly = True
        Me.DataGridTextBoxColumn19.Width = 90
        '
        'txtAltFirstname
        '
        Me.txtAltFirstname.Location = New System.Drawing.Point(104, 56)
        Me.txtAltFirstname.MaxLength = 50
        Me.txtAltFirstname.Name = "txtAltFirstname"
        Me.txtAltFirstname.ReadOnly = True
        Me.txtAltFirstname.Size = New System.Drawing.Size(240, 20)
        Me.txtAltFirstname.TabIndex = 29
        Me.txtAltFirstname.Text = "txtAltFirstname"
        '
        'txtFirstname
        '
        Me.txtFirstname.Location = New System.Drawing.Point(104, 32)
        Me.txtFirstname.MaxLength = 50
        Me.txtFirstname.Name = "txtFirstname"
        Me.txtFirstname.ReadOnly = True
        Me.txtFirstname.Size = New System.Drawing.Size(240, 20)
        Me.txtFirstname.TabIndex = 28
        Me.txtFirstname.Text = "txtFirstname"
        '
        'txtContactNo
        '
        Me.txtContactNo.BackColor = System.Drawing.Color.White
        Me.txtContactNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtContactNo.Location = New System.Drawing.Point(104, 8)
        Me.txtContactNo.MaxLength = 15
        Me.txtContactNo.Name = "txtContactNo"
        Me.txtContactNo.ReadOnly = True
        Me.txtContactNo.Size = New System.Drawing.Size(104, 20)
        Me.txtContactNo.TabIndex = 27
        Me.txtContactNo.Text = "txtContactNo"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 176)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 16)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Email"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 16)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Mobile Phone"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 16)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Phone No"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "(Local Language)"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 16)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "(Local Language)"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Last Name"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tbpContact)
        Me.TabControl1.Controls.Add(Me.tbpVCLS)
        Me.TabControl1.Controls.Add(Me.tbpHottdeskV2)
        Me.TabControl1.Controls.Add(Me.tbpWorkSmart)
        Me.TabControl1.Controls.Add(Me.tbpExtension)
        Me.TabControl1.Controls.Add(Me.tbpCredentials)
        Me.TabControl1.Controls.Add(Me.tbpHottdeskService)
        Me.TabControl1.ItemSize = New System.Drawing.Size(49, 18)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(368, 352)
        Me.TabControl1.TabIndex = 29
        '
        'tbpContact
        '
        Me.tbpContact.Controls.Add(Me.chkIdentification)
        Me.tbpContact.Controls.Add(Me.Label21)
        Me.tbpContact.Controls.Add(Me.txtPositionTitle)
        Me.tbpContact.Controls.Add(Me.txtTitle)
        Me.tbpContact.Controls.Add(Me.Label11)
        Me.tbpContact.Controls.Add(Me.Label18)
        Me.tbpContact.Controls.Add(Me.txtNote)
        Me.tbpContact.Controls.Add(Me.txtPrimary)
        Me.tbpContact.Controls.Add(Me.btnPrimary)
        Me.tbpContact.Controls.Add(Me.Label9)
        Me.tbpContact.Controls.Add(Me.txtEmail)
        Me.tbpContact.Controls.Add(Me.txtMobile)
        Me.tbpContact.Controls.Add(Me.txtPhone)
        Me.tbpContact.Controls.Add(Me.txtAltlastname)
        Me.tbpContact.Controls.Add(Me.txtLastname)
        Me.tbpContact.Controls.Add(Me.txtAltFirstname)
        Me.tbpContact.Controls.Add(Me.txtFirstname)
        Me.tbpContact.Controls.Add(Me.txtContactNo)
        Me.tbpContact.Controls.Add(Me.Label8)
        Me.tbpContact.Controls.Add(Me.Label7)
        Me.tbpContact.Controls.Add(Me.Label6)
        Me.tbpContact.Controls.Add(Me.Label5)
        Me.tbpContact.Controls.Add(Me.Label4)
        Me.tbpContact.Controls.Add(Me.Label3)
        Me.tbpContact.Controls.Add(Me.Label2)
        Me.tbpContact.Controls.Add(Me.Label1)
        Me.tbpContact.Location = New System.Drawing.Point(4, 22)
        Me.tbpContact.Name = "tbpContact"
        Me.tbpContact.Size = New System.Drawing.Size(360, 326)
        Me.tbpContact.TabIndex = 0
        Me.tbpContact.Text = "Contact"
        Me.tbpContact.UseVisualStyleBackColor = True
        '
        'chkIdentification
        '
        Me.chkIdentification.Enabled = False
        Me.chkIdentification.Location = New System.Drawing.Point(104, 304)
        Me.chkIdentification.Name = "chkIdentification"
        Me.chkIdentification.Size = New System.Drawing.Size(152, 16)
        Me.chkIdentification.TabIndex = 47
        Me.chkIdentification.Text = "Identification Check"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 200)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(96, 16)
        Me.Label21.TabIndex = 26
        Me.Label21.Text = "Title (Position)"
        '
        'txtPositionTitle
        '
        Me.txtPositionTitle.Location = New System.Drawing.Point(104, 200)
        Me.txtPositionTitle.MaxLength = 50
        Me.txtPositionTitle.Name = "txtPositionTitle"
        Me.txtPositionTitle.ReadOnly = True
        Me.txtPositionTitle.Size = New System.Drawing.Size(240, 20)
        Me.txtPositionTitle.TabIndex = 35
        Me.txtPositionTitle.Text = "txtPositionTitle"
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(248, 8)
        Me.txtTitle.MaxLength = 20
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ReadOnly = True
        Me.txtTitle.Size = New System.Drawing.Size(96, 20)
        Me.txtTitle.TabIndex = 27
        Me.txtTitle.Text = "txtTitle"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(212, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 16)
        Me.Label11.TabIndex = 45
        Me.Label11.Text = "Title"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(8, 256)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 16)
        Me.Label18.TabIndex = 44
        Me.Label18.Text = "Note"
        '
        'txtNote
        '
        Me.txtNote.Location = New System.Drawing.Point(104, 248)
        Me.txtNote.MaxLength = 200
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.ReadOnly = True
        Me.txtNote.Size = New System.Drawing.Size(240, 48)
        Me.txtNote.TabIndex = 43
        Me.txtNote.Text = "txtNote"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "First Name"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Contact No"
        '
        'tbpVCLS
        '
        Me.tbpVCLS.Controls.Add(Me.btnView)
        Me.tbpVCLS.Controls.Add(Me.Label44)
        Me.tbpVCLS.Controls.Add(Me.txtSecurityCardNo)
        Me.tbpVCLS.Controls.Add(Me.linklblVCLS)
        Me.tbpVCLS.Controls.Add(Me.Label43)
        Me.tbpVCLS.Controls.Add(Me.Label42)
        Me.tbpVCLS.Controls.Add(Me.chkVCLSActive)
        Me.tbpVCLS.Controls.Add(Me.rtxtMessage)
        Me.tbpVCLS.Controls.Add(Me.Label40)
        Me.tbpVCLS.Controls.Add(Me.GroupBox1)
        Me.tbpVCLS.Controls.Add(Me.btnVCLSRemove)
        Me.tbpVCLS.Controls.Add(Me.btnVCLSLoad)
        Me.tbpVCLS.Controls.Add(Me.Label41)
        Me.tbpVCLS.Controls.Add(Me.pbMyPhoto)
        Me.tbpVCLS.Location = New System.Drawing.Point(4, 22)
        Me.tbpVCLS.Name = "tbpVCLS"
        Me.tbpVCLS.Size = New System.Drawing.Size(360, 326)
        Me.tbpVCLS.TabIndex = 8
        Me.tbpVCLS.Text = "VCLS"
        Me.tbpVCLS.UseVisualStyleBackColor = True
        '
        'btnView
        '
        Me.btnView.Enabled = False
        Me.btnView.Location = New System.Drawing.Point(240, 296)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(112, 20)
        Me.btnView.TabIndex = 48
        Me.btnView.Text = "View History"
        '
        'Label44
        '
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(8, 280)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(344, 16)
        Me.Label44.TabIndex = 47
        Me.Label44.Text = "Card No"
        '
        'txtSecurityCardNo
        '
        Me.txtSecurityCardNo.Enabled = False
        Me.txtSecurityCardNo.Location = New System.Drawing.Point(8, 296)
        Me.txtSecurityCardNo.MaxLength = 30
        Me.txtSecurityCardNo.Name = "txtSecurityCardNo"
        Me.txtSecurityCardNo.Size = New System.Drawing.Size(232, 20)
        Me.txtSecurityCardNo.TabIndex = 46
        Me.txtSecurityCardNo.Text = "txtSecurityCardNo"
        '
        'linklblVCLS
        '
        Me.linklblVCLS.Location = New System.Drawing.Point(152, 16)
        Me.linklblVCLS.Name = "linklblVCLS"
        Me.linklblVCLS.Size = New System.Drawing.Size(200, 16)
        Me.linklblVCLS.TabIndex = 45
        Me.linklblVCLS.TabStop = True
        Me.linklblVCLS.Text = "http://vcls.example"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(152, 40)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(192, 48)
        Me.Label43.TabIndex = 44
        Me.Label43.Text = "VCLS is a client look up system that are used by the landload and security person" & _
            "nel at the location's entrance"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(152, 88)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(176, 56)
        Me.Label42.TabIndex = 43
        Me.Label42.Text = "The image on the left site and contact information will be shown in the VCLS web s" & _
            "ite if activated."
        '
        'chkVCLSActive
        '
        Me.chkVCLSActive.Location = New System.Drawing.Point(144, 152)
        Me.chkVCLSActive.Name = "chkVCLSActive"
        Me.chkVCLSActive.Size = New System.Drawing.Size(200, 16)
        Me.chkVCLSActive.TabIndex = 42
        Me.chkVCLSActive.Text = "Activate this contact in VCLS"
        '
        'rtxtMessage
        '
        Me.rtxtMessage.Location = New System.Drawing.Point(8, 208)
        Me.rtxtMessage.Name = "rtxtMessage"
        Me.rtxtMessage.Size = New System.Drawing.Size(344, 72)
        Me.rtxtMessage.TabIndex = 41
        Me.rtxtMessage.Text = "rtxtMessage"
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(8, 192)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(344, 16)
        Me.Label40.TabIndex = 40
        Me.Label40.Text = "Note appear in VCLS system"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(144, 168)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(208, 8)
        Me.GroupBox1.TabIndex = 39
        Me.GroupBox1.TabStop = False
        '
        'btnVCLSRemove
        '
        Me.btnVCLSRemove.Location = New System.Drawing.Point(80, 160)
        Me.btnVCLSRemove.Name = "btnVCLSRemove"
        Me.btnVCLSRemove.Size = New System.Drawing.Size(56, 24)
        Me.btnVCLSRemove.TabIndex = 38
        Me.btnVCLSRemove.Text = "Remove"
        '
        'btnVCLSLoad
        '
        Me.btnVCLSLoad.Location = New System.Drawing.Point(16, 160)
        Me.btnVCLSLoad.Name = "btnVCLSLoad"
        Me.btnVCLSLoad.Size = New System.Drawing.Size(56, 24)
        Me.btnVCLSLoad.TabIndex = 37
        Me.btnVCLSLoad.Text = "Add"
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(8, 8)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(136, 16)
        Me.Label41.TabIndex = 36
        Me.Label41.Text = "Image (80 x 80 pixels)"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbMyPhoto
        '
        Me.pbMyPhoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbMyPhoto.Location = New System.Drawing.Point(16, 32)
        Me.pbMyPhoto.Name = "pbMyPhoto"
        Me.pbMyPhoto.Size = New System.Drawing.Size(120, 120)
        Me.pbMyPhoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbMyPhoto.TabIndex = 35
        Me.pbMyPhoto.TabStop = False
        '
        'tbpHottdeskV2
        '
        Me.tbpHottdeskV2.Controls.Add(Me.btnAddPackage)
        Me.tbpHottdeskV2.Controls.Add(Me.btnTerminate)
        Me.tbpHottdeskV2.Controls.Add(Me.btnSelectPackage)
        Me.tbpHottdeskV2.Controls.Add(Me.txtV2Username)
        Me.tbpHottdeskV2.Controls.Add(Me.Label27)
        Me.tbpHottdeskV2.Controls.Add(Me.cboDataState)
        Me.tbpHottdeskV2.Controls.Add(Me.Label33)
        Me.tbpHottdeskV2.Controls.Add(Me.dgHottdeskPackage)
        Me.tbpHottdeskV2.Location = New System.Drawing.Point(4, 22)
        Me.tbpHottdeskV2.Name = "tbpHottdeskV2"
        Me.tbpHottdeskV2.Size = New System.Drawing.Size(360, 326)
        Me.tbpHottdeskV2.TabIndex = 6
        Me.tbpHottdeskV2.Text = "Hottdesk V2"
        Me.tbpHottdeskV2.UseVisualStyleBackColor = True
        '
        'btnAddPackage
        '
        Me.btnAddPackage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddPackage.Location = New System.Drawing.Point(8, 296)
        Me.btnAddPackage.Name = "btnAddPackage"
        Me.btnAddPackage.Size = New System.Drawing.Size(88, 24)
        Me.btnAddPackage.TabIndex = 83
        Me.btnAddPackage.Text = "New"
        '
        'btnTerminate
        '
        Me.btnTerminate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTerminate.Location = New System.Drawing.Point(272, 296)
        Me.btnTerminate.Name = "btnTerminate"
        Me.btnTerminate.Size = New System.Drawing.Size(80, 24)
        Me.btnTerminate.TabIndex = 82
        Me.btnTerminate.Text = "Terminate"
        '
        'btnSelectPackage
        '
        Me.btnSelectPackage.Location = New System.Drawing.Point(176, 296)
        Me.btnSelectPackage.Name = "btnSelectPackage"
        Me.btnSelectPackage.Size = New System.Drawing.Size(88, 24)
        Me.btnSelectPackage.TabIndex = 81
        Me.btnSelectPackage.Text = "Select"
        '
        'txtV2Username
        '
        Me.txtV2Username.BackColor = System.Drawing.Color.White
        Me.txtV2Username.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtV2Username.Location = New System.Drawing.Point(144, 16)
        Me.txtV2Username.Name = "txtV2Username"
        Me.txtV2Username.ReadOnly = True
        Me.txtV2Username.Size = New System.Drawing.Size(216, 20)
        Me.txtV2Username.TabIndex = 80
        Me.txtV2Username.Text = "txtV2Username"
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(0, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(144, 16)
        Me.Label27.TabIndex = 79
        Me.Label27.Text = "Package State"
        '
        'cboDataState
        '
        Me.cboDataState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDataState.Items.AddRange(New Object() {"Active", "Allocation Only"})
        Me.cboDataState.Location = New System.Drawing.Point(0, 16)
        Me.cboDataState.Name = "cboDataState"
        Me.cboDataState.Size = New System.Drawing.Size(144, 22)
        Me.cboDataState.TabIndex = 78
        '
        'Label33
        '
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Location = New System.Drawing.Point(144, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(216, 16)
        Me.Label33.TabIndex = 77
        Me.Label33.Text = "Username"
        '
        'tbpExtension
        '
        Me.tbpExtension.Controls.Add(Me.chkShowPastExtAlloc)
        Me.tbpExtension.Controls.Add(Me.btnDelete)
        Me.tbpExtension.Controls.Add(Me.btnEditExtension)
        Me.tbpExtension.Controls.Add(Me.btnAddExtension)
        Me.tbpExtension.Controls.Add(Me.dgExtensionAlloc)
        Me.tbpExtension.Location = New System.Drawing.Point(4, 22)
        Me.tbpExtension.Name = "tbpExtension"
        Me.tbpExtension.Size = New System.Drawing.Size(360, 326)
        Me.tbpExtension.TabIndex = 3
        Me.tbpExtension.Text = "Extension"
        Me.tbpExtension.UseVisualStyleBackColor = True
        '
        'chkShowPastExtAlloc
        '
        Me.chkShowPastExtAlloc.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkShowPastExtAlloc.Location = New System.Drawing.Point(8, 272)
        Me.chkShowPastExtAlloc.Name = "chkShowPastExtAlloc"
        Me.chkShowPastExtAlloc.Size = New System.Drawing.Size(344, 16)
        Me.chkShowPastExtAlloc.TabIndex = 50
        Me.chkShowPastExtAlloc.Text = "Show Terminated Allocations"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(264, 296)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(88, 24)
        Me.btnDelete.TabIndex = 49
        Me.btnDelete.Text = "Delete"
        '
        'btnEditExtension
        '
        Me.btnEditExtension.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditExtension.Location = New System.Drawing.Point(168, 296)
        Me.btnEditExtension.Name = "btnEditExtension"
        Me.btnEditExtension.Size = New System.Drawing.Size(88, 24)
        Me.btnEditExtension.TabIndex = 48
        Me.btnEditExtension.Text = "Edit"
        '
        'btnAddExtension
        '
        Me.btnAddExtension.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddExtension.Location = New System.Drawing.Point(8, 296)
        Me.btnAddExtension.Name = "btnAddExtension"
        Me.btnAddExtension.Size = New System.Drawing.Size(88, 24)
        Me.btnAddExtension.TabIndex = 47
        Me.btnAddExtension.Text = "New"
        '
        'dgExtensionAlloc
        '
        Me.dgExtensionAlloc.AllowNavigation = False
        Me.dgExtensionAlloc.DataMember = ""
        Me.dgExtensionAlloc.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgExtensionAlloc.Location = New System.Drawing.Point(0, 0)
        Me.dgExtensionAlloc.Name = "dgExtensionAlloc"
        Me.dgExtensionAlloc.ReadOnly = True
        Me.dgExtensionAlloc.Size = New System.Drawing.Size(360, 264)
        Me.dgExtensionAlloc.TabIndex = 46
        Me.dgExtensionAlloc.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgExtensionAlloc
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn7, Me.DataGridTextBoxColumn5, Me.DataGridTextBoxColumn6, Me.DataGridBoolColumn2, Me.DataGridBoolColumn1})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "tblExtensionAllocation"
        Me.DataGridTableStyle1.ReadOnly = True
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn4.Format = ""
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "Ext."
        Me.DataGridTextBoxColumn4.MappingName = "Extension"
        Me.DataGridTextBoxColumn4.NullText = "Extension"
        Me.DataGridTextBoxColumn4.ReadOnly = True
        Me.DataGridTextBoxColumn4.Width = 55
        '
        'DataGridTextBoxColumn7
        '
        Me.DataGridTextBoxColumn7.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn7.Format = "N"
        Me.DataGridTextBoxColumn7.FormatInfo = Nothing
        Me.DataGridTextBoxColumn7.HeaderText = "Price "
        Me.DataGridTextBoxColumn7.MappingName = "Price"
        Me.DataGridTextBoxColumn7.NullText = ""
        Me.DataGridTextBoxColumn7.ReadOnly = True
        Me.DataGridTextBoxColumn7.Width = 55
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Format = "d"
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = "Start Date"
        Me.DataGridTextBoxColumn5.MappingName = "StartDate"
        Me.DataGridTextBoxColumn5.NullText = ""
        Me.DataGridTextBoxColumn5.ReadOnly = True
        Me.DataGridTextBoxColumn5.Width = 70
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.Format = "d"
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.HeaderText = "End Date"
        Me.DataGridTextBoxColumn6.MappingName = "EndDate"
        Me.DataGridTextBoxColumn6.NullText = "Ongoing"
        Me.DataGridTextBoxColumn6.ReadOnly = True
        Me.DataGridTextBoxColumn6.Width = 70
        '
        'DataGridBoolColumn2
        '
        Me.DataGridBoolColumn2.HeaderText = "Fax"
        Me.DataGridBoolColumn2.MappingName = "IsFax"
        Me.DataGridBoolColumn2.ReadOnly = True
        Me.DataGridBoolColumn2.Width = 35
        '
        'DataGridBoolColumn1
        '
        Me.DataGridBoolColumn1.HeaderText = "Con."
        Me.DataGridBoolColumn1.MappingName = "IsObretroConnect"
        Me.DataGridBoolColumn1.ReadOnly = True
        Me.DataGridBoolColumn1.Width = 35
        '
        'tbpCredentials
        '
        Me.tbpCredentials.Controls.Add(Me.Label37)
        Me.tbpCredentials.Controls.Add(Me.Label36)
        Me.tbpCredentials.Controls.Add(Me.Label35)
        Me.tbpCredentials.Controls.Add(Me.Label34)
        Me.tbpCredentials.Controls.Add(Me.Label32)
        Me.tbpCredentials.Controls.Add(Me.Label30)
        Me.tbpCredentials.Controls.Add(Me.btnCredential)
        Me.tbpCredentials.Controls.Add(Me.txtUsername)
        Me.tbpCredentials.Controls.Add(Me.Label28)
        Me.tbpCredentials.Controls.Add(Me.cboStatus)
        Me.tbpCredentials.Controls.Add(Me.Label29)
        Me.tbpCredentials.Location = New System.Drawing.Point(4, 22)
        Me.tbpCredentials.Name = "tbpCredentials"
        Me.tbpCredentials.Size = New System.Drawing.Size(360, 326)
        Me.tbpCredentials.TabIndex = 5
        Me.tbpCredentials.Text = "Credentials"
        Me.tbpCredentials.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(104, 96)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(144, 16)
        Me.Label37.TabIndex = 55
        Me.Label37.Text = "Personal Credentials"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(8, 176)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(352, 16)
        Me.Label36.TabIndex = 54
        Me.Label36.Text = "To create / renew credentials, please click below"
        Me.Label36.Visible = False
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(16, 232)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(312, 16)
        Me.Label35.TabIndex = 53
        Me.Label35.Text = "* One contact person is only allowed to have one credential."
        Me.Label35.Visible = False
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(8, 56)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(336, 32)
        Me.Label34.TabIndex = 52
        Me.Label34.Text = "Obretro Online and various services require this information for Authentication"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(8, 32)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(128, 16)
        Me.Label32.TabIndex = 47
        Me.Label32.Text = "provided by Obretro."
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(8, 16)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(336, 16)
        Me.Label30.TabIndex = 45
        Me.Label30.Text = "Personal Credentials are used by Clients who access the services"
        '
        'btnCredential
        '
        Me.btnCredential.Enabled = False
        Me.btnCredential.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCredential.Location = New System.Drawing.Point(104, 200)
        Me.btnCredential.Name = "btnCredential"
        Me.btnCredential.Size = New System.Drawing.Size(144, 24)
        Me.btnCredential.TabIndex = 44
        Me.btnCredential.Text = "Create New Credentials"
        Me.btnCredential.Visible = False
        '
        'txtUsername
        '
        Me.txtUsername.BackColor = System.Drawing.Color.White
        Me.txtUsername.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsername.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsername.Location = New System.Drawing.Point(8, 136)
        Me.txtUsername.MaxLength = 100
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.ReadOnly = True
        Me.txtUsername.Size = New System.Drawing.Size(224, 20)
        Me.txtUsername.TabIndex = 40
        Me.txtUsername.TabStop = False
        Me.txtUsername.Text = "txtUsername"
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(232, 120)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(112, 16)
        Me.Label28.TabIndex = 43
        Me.Label28.Text = "Status"
        '
        'cboStatus
        '
        Me.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatus.Location = New System.Drawing.Point(232, 136)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(112, 22)
        Me.cboStatus.TabIndex = 41
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(8, 120)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(224, 16)
        Me.Label29.TabIndex = 42
        Me.Label29.Text = "Username"
        '
        'tbpHottdeskService
        '
        Me.tbpHottdeskService.Controls.Add(Me.btnSelectService)
        Me.tbpHottdeskService.Controls.Add(Me.Label39)
        Me.tbpHottdeskService.Controls.Add(Me.cboServiceState)
        Me.tbpHottdeskService.Controls.Add(Me.dgHottdeskService)
        Me.tbpHottdeskService.Location = New System.Drawing.Point(4, 22)
        Me.tbpHottdeskService.Name = "tbpHottdeskService"
        Me.tbpHottdeskService.Size = New System.Drawing.Size(360, 326)
        Me.tbpHottdeskService.TabIndex = 7
        Me.tbpHottdeskService.Text = "Hottdesk Service"
        Me.tbpHottdeskService.UseVisualStyleBackColor = True
        '
        'btnSelectService
        '
        Me.btnSelectService.Location = New System.Drawing.Point(264, 296)
        Me.btnSelectService.Name = "btnSelectService"
        Me.btnSelectService.Size = New System.Drawing.Size(88, 24)
        Me.btnSelectService.TabIndex = 87
        Me.btnSelectService.Text = "Select"
        '
        'Label39
        '
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(0, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(360, 16)
        Me.Label39.TabIndex = 86
        Me.Label39.Text = "Service State"
        '
        'cboServiceState
        '
        Me.cboServiceState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboServiceState.Items.AddRange(New Object() {"Current", "Terminated"})
        Me.cboServiceState.Location = New System.Drawing.Point(0, 16)
        Me.cboServiceState.Name = "cboServiceState"
        Me.cboServiceState.Size = New System.Drawing.Size(360, 22)
        Me.cboServiceState.TabIndex = 85
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(280, 360)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 26
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(184, 360)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 25
        Me.btnOK.Text = "OK"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 387)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(370, 20)
        Me.StatusBar1.TabIndex = 0
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 354
        '
        'frmContact
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(370, 407)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.StatusBar1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmContact"
        Me.Text = "O.T.I.I.S -Contact Details-"
        Me.tbpWorkSmart.ResumeLayout(False)
        Me.tbpWorkSmart.PerformLayout()
        CType(Me.dgHottdeskPackage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgHottdeskService, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tbpContact.ResumeLayout(False)
        Me.tbpContact.PerformLayout()
        Me.tbpVCLS.ResumeLayout(False)
        Me.tbpVCLS.PerformLayout()
        CType(Me.pbMyPhoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpHottdeskV2.ResumeLayout(False)
        Me.tbpHottdeskV2.PerformLayout()
        Me.tbpExtension.ResumeLayout(False)
        CType(Me.dgExtensionAlloc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpCredentials.ResumeLayout(False)
        Me.tbpCredentials.PerformLayout()
        Me.tbpHottdeskService.ResumeLayout(False)
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

        Me.isVCLSImageDirty = False
    End Sub
End Class
