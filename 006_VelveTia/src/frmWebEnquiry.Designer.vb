<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWebEnquiry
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

    Private components As System.ComponentModel.IContainer

    Friend WithEvents dgMyLocation As System.Windows.Forms.DataGrid
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtLastname As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtFirstname As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtnEmail As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtBookTourDate As System.Windows.Forms.TextBox
    Friend WithEvents txtBookTourTime As System.Windows.Forms.TextBox
    Friend WithEvents chkBookTour As System.Windows.Forms.CheckBox
    Friend WithEvents rbtnPhone As System.Windows.Forms.RadioButton
    Friend WithEvents txtEnquiryType As System.Windows.Forms.TextBox
    Friend WithEvents txtEnquiryDate As System.Windows.Forms.TextBox
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtLocationToTour As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbpEnquiryDetails As System.Windows.Forms.TabPage
    Friend WithEvents tbpLocations As System.Windows.Forms.TabPage
    Friend WithEvents tbpProducts As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dgMyProduct As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle2 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn5 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn4 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents txtComments As System.Windows.Forms.TextBox
    Friend WithEvents DataGridTextBoxColumn6 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn7 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn8 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWebEnquiry))
        Me.dgMyLocation = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtLastname = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtFirstname = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbtnPhone = New System.Windows.Forms.RadioButton
        Me.rbtnEmail = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.Label8 = New System.Windows.Forms.Label
        Me.chkBookTour = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtBookTourDate = New System.Windows.Forms.TextBox
        Me.txtBookTourTime = New System.Windows.Forms.TextBox
        Me.txtEnquiryType = New System.Windows.Forms.TextBox
        Me.txtEnquiryDate = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtLocationToTour = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tbpEnquiryDetails = New System.Windows.Forms.TabPage
        Me.txtComments = New System.Windows.Forms.TextBox
        Me.tbpLocations = New System.Windows.Forms.TabPage
        Me.tbpProducts = New System.Windows.Forms.TabPage
        Me.Label7 = New System.Windows.Forms.Label
        Me.dgMyProduct = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle2 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn8 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn6 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn7 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn5 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn4 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        CType(Me.dgMyLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tbpEnquiryDetails.SuspendLayout()
        Me.tbpLocations.SuspendLayout()
        Me.tbpProducts.SuspendLayout()
        CType(Me.dgMyProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgMyLocation
        '
        Me.dgMyLocation.DataMember = ""
        Me.dgMyLocation.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgMyLocation.Location = New System.Drawing.Point(0, 16)
        Me.dgMyLocation.Name = "dgMyLocation"
        Me.dgMyLocation.Size = New System.Drawing.Size(432, 288)
        Me.dgMyLocation.TabIndex = 0
        Me.dgMyLocation.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgMyLocation
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "view_WebEnquiryMyLocation"
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Location Code"
        Me.DataGridTextBoxColumn1.MappingName = "LocationCode"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 75
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Description"
        Me.DataGridTextBoxColumn2.MappingName = "Description"
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 200
        '
        'txtPhone
        '
        Me.txtPhone.BackColor = System.Drawing.Color.White
        Me.txtPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPhone.Location = New System.Drawing.Point(0, 96)
        Me.txtPhone.MaxLength = 20
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.ReadOnly = True
        Me.txtPhone.Size = New System.Drawing.Size(192, 20)
        Me.txtPhone.TabIndex = 49
        Me.txtPhone.TabStop = False
        Me.txtPhone.Text = "txtPhone"
        '
        'txtTitle
        '
        Me.txtTitle.BackColor = System.Drawing.Color.White
        Me.txtTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTitle.Location = New System.Drawing.Point(0, 56)
        Me.txtTitle.MaxLength = 10
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ReadOnly = True
        Me.txtTitle.Size = New System.Drawing.Size(72, 20)
        Me.txtTitle.TabIndex = 53
        Me.txtTitle.TabStop = False
        Me.txtTitle.Text = "txtTitle"
        '
        'Label46
        '
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Location = New System.Drawing.Point(0, 40)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(72, 16)
        Me.Label46.TabIndex = 61
        Me.Label46.Text = "Title (Mr, Ms...)"
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.White
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmail.Location = New System.Drawing.Point(192, 96)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ReadOnly = True
        Me.txtEmail.Size = New System.Drawing.Size(240, 20)
        Me.txtEmail.TabIndex = 55
        Me.txtEmail.TabStop = False
        Me.txtEmail.Text = "txtEmail"
        '
        'txtLastname
        '
        Me.txtLastname.BackColor = System.Drawing.Color.White
        Me.txtLastname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLastname.Location = New System.Drawing.Point(248, 56)
        Me.txtLastname.MaxLength = 50
        Me.txtLastname.Name = "txtLastname"
        Me.txtLastname.ReadOnly = True
        Me.txtLastname.Size = New System.Drawing.Size(184, 20)
        Me.txtLastname.TabIndex = 48
        Me.txtLastname.TabStop = False
        Me.txtLastname.Text = "txtLastname"
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(248, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(184, 16)
        Me.Label15.TabIndex = 60
        Me.Label15.Text = "Lastname"
        '
        'txtFirstname
        '
        Me.txtFirstname.BackColor = System.Drawing.Color.White
        Me.txtFirstname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFirstname.Location = New System.Drawing.Point(72, 56)
        Me.txtFirstname.MaxLength = 50
        Me.txtFirstname.Name = "txtFirstname"
        Me.txtFirstname.ReadOnly = True
        Me.txtFirstname.Size = New System.Drawing.Size(176, 20)
        Me.txtFirstname.TabIndex = 47
        Me.txtFirstname.TabStop = False
        Me.txtFirstname.Text = "txtFirstname"
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(200, 160)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(232, 16)
        Me.Label13.TabIndex = 56
        Me.Label13.Text = "Enquiry Type"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BackColor = System.Drawing.Color.White
        Me.txtCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyName.Location = New System.Drawing.Point(0, 16)
        Me.txtCompanyName.MaxLength = 50
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.ReadOnly = True
        Me.txtCompanyName.Size = New System.Drawing.Size(248, 20)
        Me.txtCompanyName.TabIndex = 51
        Me.txtCompanyName.TabStop = False
        Me.txtCompanyName.Text = "txtCompanyName"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(72, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 16)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Firstname"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(248, 16)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "Company Name /"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(248, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(184, 16)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "Enquiry Date and Time"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(0, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(192, 16)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "Phone"
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(192, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(240, 16)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Email"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbtnPhone)
        Me.GroupBox1.Controls.Add(Me.rbtnEmail)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 158)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox1.TabIndex = 65
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Contact Method"
        '
        'rbtnPhone
        '
        Me.rbtnPhone.Location = New System.Drawing.Point(112, 16)
        Me.rbtnPhone.Name = "rbtnPhone"
        Me.rbtnPhone.Size = New System.Drawing.Size(64, 16)
        Me.rbtnPhone.TabIndex = 1
        Me.rbtnPhone.Text = "Phone"
        '
        'rbtnEmail
        '
        Me.rbtnEmail.Location = New System.Drawing.Point(16, 16)
        Me.rbtnEmail.Name = "rbtnEmail"
        Me.rbtnEmail.Size = New System.Drawing.Size(72, 16)
        Me.rbtnEmail.TabIndex = 0
        Me.rbtnEmail.Text = "Email"
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(432, 128)
        Me.Label6.TabIndex = 66
        Me.Label6.Text = "Locations of Interest"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(344, 335)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 67
        Me.btnClose.Text = "Close"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 360)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(440, 20)
        Me.StatusBar1.TabIndex = 68
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 424
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(0, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 16)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = "Book Tour "
        '
        'chkBookTour
        '
        Me.chkBookTour.Enabled = False
        Me.chkBookTour.Location = New System.Drawing.Point(8, 136)
        Me.chkBookTour.Name = "chkBookTour"
        Me.chkBookTour.Size = New System.Drawing.Size(88, 24)
        Me.chkBookTour.TabIndex = 71
        Me.chkBookTour.Text = "Book Tour?"
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(96, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 16)
        Me.Label9.TabIndex = 72
        Me.Label9.Text = "Book Tour Date"
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(200, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 16)
        Me.Label10.TabIndex = 73
        Me.Label10.Text = "Book Tour Time"
        '
        'txtBookTourDate
        '
        Me.txtBookTourDate.BackColor = System.Drawing.Color.White
        Me.txtBookTourDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBookTourDate.Location = New System.Drawing.Point(96, 136)
        Me.txtBookTourDate.MaxLength = 50
        Me.txtBookTourDate.Name = "txtBookTourDate"
        Me.txtBookTourDate.ReadOnly = True
        Me.txtBookTourDate.Size = New System.Drawing.Size(104, 20)
        Me.txtBookTourDate.TabIndex = 74
        Me.txtBookTourDate.TabStop = False
        Me.txtBookTourDate.Text = "txtBookTourDate"
        '
        'txtBookTourTime
        '
        Me.txtBookTourTime.BackColor = System.Drawing.Color.White
        Me.txtBookTourTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBookTourTime.Location = New System.Drawing.Point(200, 136)
        Me.txtBookTourTime.MaxLength = 50
        Me.txtBookTourTime.Name = "txtBookTourTime"
        Me.txtBookTourTime.ReadOnly = True
        Me.txtBookTourTime.Size = New System.Drawing.Size(96, 20)
        Me.txtBookTourTime.TabIndex = 75
        Me.txtBookTourTime.TabStop = False
        Me.txtBookTourTime.Text = "txtBookTourTime"
        '
        'txtEnquiryType
        '
        Me.txtEnquiryType.BackColor = System.Drawing.Color.White
        Me.txtEnquiryType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEnquiryType.Location = New System.Drawing.Point(200, 176)
        Me.txtEnquiryType.MaxLength = 50
        Me.txtEnquiryType.Name = "txtEnquiryType"
        Me.txtEnquiryType.ReadOnly = True
        Me.txtEnquiryType.Size = New System.Drawing.Size(232, 20)
        Me.txtEnquiryType.TabIndex = 76
        Me.txtEnquiryType.TabStop = False
        Me.txtEnquiryType.Text = "txtEnquiryType"
        '
        'txtEnquiryDate
        '
        Me.txtEnquiryDate.BackColor = System.Drawing.Color.White
        Me.txtEnquiryDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEnquiryDate.Location = New System.Drawing.Point(248, 16)
        Me.txtEnquiryDate.MaxLength = 50
        Me.txtEnquiryDate.Name = "txtEnquiryDate"
        Me.txtEnquiryDate.ReadOnly = True
        Me.txtEnquiryDate.Size = New System.Drawing.Size(184, 20)
        Me.txtEnquiryDate.TabIndex = 77
        Me.txtEnquiryDate.TabStop = False
        Me.txtEnquiryDate.Text = "txtEnquiryDate"
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(296, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(136, 16)
        Me.Label11.TabIndex = 78
        Me.Label11.Text = "Prefered Location to Tour"
        '
        'txtLocationToTour
        '
        Me.txtLocationToTour.BackColor = System.Drawing.Color.White
        Me.txtLocationToTour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocationToTour.Location = New System.Drawing.Point(296, 136)
        Me.txtLocationToTour.MaxLength = 50
        Me.txtLocationToTour.Name = "txtLocationToTour"
        Me.txtLocationToTour.ReadOnly = True
        Me.txtLocationToTour.Size = New System.Drawing.Size(136, 20)
        Me.txtLocationToTour.TabIndex = 79
        Me.txtLocationToTour.TabStop = False
        Me.txtLocationToTour.Text = "txtLocationToTour"
        Me.txtLocationToTour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tbpEnquiryDetails)
        Me.TabControl1.Controls.Add(Me.tbpLocations)
        Me.TabControl1.Controls.Add(Me.tbpProducts)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(440, 328)
        Me.TabControl1.TabIndex = 80
        '
        'tbpEnquiryDetails
        '
        Me.tbpEnquiryDetails.Controls.Add(Me.txtComments)
        Me.tbpEnquiryDetails.Controls.Add(Me.Label8)
        Me.tbpEnquiryDetails.Controls.Add(Me.chkBookTour)
        Me.tbpEnquiryDetails.Controls.Add(Me.Label9)
        Me.tbpEnquiryDetails.Controls.Add(Me.Label10)
        Me.tbpEnquiryDetails.Controls.Add(Me.txtBookTourDate)
        Me.tbpEnquiryDetails.Controls.Add(Me.txtBookTourTime)
        Me.tbpEnquiryDetails.Controls.Add(Me.txtEnquiryType)
        Me.tbpEnquiryDetails.Controls.Add(Me.txtEnquiryDate)
        Me.tbpEnquiryDetails.Controls.Add(Me.Label11)
        Me.tbpEnquiryDetails.Controls.Add(Me.txtLocationToTour)
        Me.tbpEnquiryDetails.Controls.Add(Me.Label3)
        Me.tbpEnquiryDetails.Controls.Add(Me.txtPhone)
        Me.tbpEnquiryDetails.Controls.Add(Me.txtTitle)
        Me.tbpEnquiryDetails.Controls.Add(Me.Label46)
        Me.tbpEnquiryDetails.Controls.Add(Me.txtLastname)
        Me.tbpEnquiryDetails.Controls.Add(Me.Label15)
        Me.tbpEnquiryDetails.Controls.Add(Me.txtFirstname)
        Me.tbpEnquiryDetails.Controls.Add(Me.Label13)
        Me.tbpEnquiryDetails.Controls.Add(Me.txtCompanyName)
        Me.tbpEnquiryDetails.Controls.Add(Me.Label4)
        Me.tbpEnquiryDetails.Controls.Add(Me.Label5)
        Me.tbpEnquiryDetails.Controls.Add(Me.GroupBox1)
        Me.tbpEnquiryDetails.Controls.Add(Me.txtEmail)
        Me.tbpEnquiryDetails.Controls.Add(Me.Label2)
        Me.tbpEnquiryDetails.Controls.Add(Me.Label1)
        Me.tbpEnquiryDetails.Location = New System.Drawing.Point(4, 23)
        Me.tbpEnquiryDetails.Name = "tbpEnquiryDetails"
        Me.tbpEnquiryDetails.Size = New System.Drawing.Size(432, 301)
        Me.tbpEnquiryDetails.TabIndex = 0
        Me.tbpEnquiryDetails.Text = "Enquiry Details"
        '
        'txtComments
        '
        Me.txtComments.BackColor = System.Drawing.Color.White
        Me.txtComments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtComments.Location = New System.Drawing.Point(0, 200)
        Me.txtComments.MaxLength = 50
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.ReadOnly = True
        Me.txtComments.Size = New System.Drawing.Size(432, 96)
        Me.txtComments.TabIndex = 80
        Me.txtComments.TabStop = False
        Me.txtComments.Text = "txtComments"
        '
        'tbpLocations
        '
        Me.tbpLocations.Controls.Add(Me.dgMyLocation)
        Me.tbpLocations.Controls.Add(Me.Label6)
        Me.tbpLocations.Location = New System.Drawing.Point(4, 22)
        Me.tbpLocations.Name = "tbpLocations"
        Me.tbpLocations.Size = New System.Drawing.Size(432, 302)
        Me.tbpLocations.TabIndex = 1
        Me.tbpLocations.Text = "Location of Interest"
        '
        'tbpProducts
        '
        Me.tbpProducts.Controls.Add(Me.Label7)
        Me.tbpProducts.Controls.Add(Me.dgMyProduct)
        Me.tbpProducts.Location = New System.Drawing.Point(4, 22)
        Me.tbpProducts.Name = "tbpProducts"
        Me.tbpProducts.Size = New System.Drawing.Size(432, 302)
        Me.tbpProducts.TabIndex = 2
        Me.tbpProducts.Text = "Products of Interest"
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(432, 16)
        Me.Label7.TabIndex = 69
        Me.Label7.Text = "Products of Interest"
        '
        'dgMyProduct
        '
        Me.dgMyProduct.DataMember = ""
        Me.dgMyProduct.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgMyProduct.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgMyProduct.Location = New System.Drawing.Point(0, 16)
        Me.dgMyProduct.Name = "dgMyProduct"
        Me.dgMyProduct.Size = New System.Drawing.Size(432, 288)
        Me.dgMyProduct.TabIndex = 1
        Me.dgMyProduct.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle2})
        '
        'DataGridTableStyle2
        '
        Me.DataGridTableStyle2.DataGrid = Me.dgMyProduct
        Me.DataGridTableStyle2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn8, Me.DataGridTextBoxColumn6, Me.DataGridTextBoxColumn7})
        Me.DataGridTableStyle2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle2.MappingName = "view_WebEnquiryMyProduct"
        '
        'DataGridTextBoxColumn8
        '
        Me.DataGridTextBoxColumn8.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn8.Format = ""
        Me.DataGridTextBoxColumn8.FormatInfo = Nothing
        Me.DataGridTextBoxColumn8.HeaderText = "Product Code"
        Me.DataGridTextBoxColumn8.MappingName = "ProductCode"
        Me.DataGridTextBoxColumn8.Width = 75
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.Format = ""
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.HeaderText = "Description"
        Me.DataGridTextBoxColumn6.MappingName = "Description"
        Me.DataGridTextBoxColumn6.NullText = ""
        Me.DataGridTextBoxColumn6.Width = 200
        '
        'DataGridTextBoxColumn7
        '
        Me.DataGridTextBoxColumn7.Format = ""
        Me.DataGridTextBoxColumn7.FormatInfo = Nothing
        Me.DataGridTextBoxColumn7.HeaderText = "Item Code"
        Me.DataGridTextBoxColumn7.MappingName = "ItemCode"
        Me.DataGridTextBoxColumn7.NullText = "N/A"
        Me.DataGridTextBoxColumn7.Width = 75
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = "ProductCode"
        Me.DataGridTextBoxColumn5.MappingName = "ProductCode"
        Me.DataGridTextBoxColumn5.NullText = ""
        Me.DataGridTextBoxColumn5.ReadOnly = True
        Me.DataGridTextBoxColumn5.Width = 75
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Format = ""
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "Item Code"
        Me.DataGridTextBoxColumn4.MappingName = "ItemCode"
        Me.DataGridTextBoxColumn4.NullText = "N/A"
        Me.DataGridTextBoxColumn4.Width = 75
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Description"
        Me.DataGridTextBoxColumn3.MappingName = "Description"
        Me.DataGridTextBoxColumn3.Width = 200
        '
        'frmWebEnquiry
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(440, 380)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWebEnquiry"
        Me.Text = "O.T.I.I.S - Internet Enquiry -"
        CType(Me.dgMyLocation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tbpEnquiryDetails.ResumeLayout(False)
        Me.tbpEnquiryDetails.PerformLayout()
        Me.tbpLocations.ResumeLayout(False)
        Me.tbpProducts.ResumeLayout(False)
        CType(Me.dgMyProduct, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
