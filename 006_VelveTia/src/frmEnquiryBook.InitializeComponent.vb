Partial Public Class frmEnquiryBook
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnquiryBook))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tbpEnquiry = New System.Windows.Forms.TabPage
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.cboEnquiryStatus = New System.Windows.Forms.ComboBox
        Me.txtAd = New System.Windows.Forms.TextBox
        Me.txtAgent = New System.Windows.Forms.TextBox
        Me.txtReferedBy = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtAltLastname = New System.Windows.Forms.TextBox
        Me.txtLastname = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtAltFirstname = New System.Windows.Forms.TextBox
        Me.txtFirstname = New System.Windows.Forms.TextBox
        Me.DTEnquiryDate = New System.Windows.Forms.DateTimePicker
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.cboEnquiryType = New System.Windows.Forms.ComboBox
        Me.txtAltCompanyName = New System.Windows.Forms.TextBox
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.DTStartDate = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboEnquirySource = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtNoOfPeople = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.tbpServicePack = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.txtRentWithDeal2 = New System.Windows.Forms.TextBox
        Me.txtRentWithDeal1 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtSize2 = New System.Windows.Forms.TextBox
        Me.txtVisitorChair = New System.Windows.Forms.TextBox
        Me.txtSuiteDesk = New System.Windows.Forms.TextBox
        Me.txtChairs = New System.Windows.Forms.TextBox
        Me.txtCabinet = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtNoOfHottdesk = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.txtExtension = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtSmartOffice = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtPackageTotal2 = New System.Windows.Forms.TextBox
        Me.txtRent2 = New System.Windows.Forms.TextBox
        Me.txtDesc2 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtPackageTotal1 = New System.Windows.Forms.TextBox
        Me.txtDesc1 = New System.Windows.Forms.TextBox
        Me.txtRent1 = New System.Windows.Forms.TextBox
        Me.txtSize1 = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.tbpSuite = New System.Windows.Forms.TabPage
        Me.btnAddSuiteSelection = New System.Windows.Forms.Button
        Me.dgSuiteSelection = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle3 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn14 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn15 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridBoolColumn4 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableBoolColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.tbpAddress = New System.Windows.Forms.TabPage
        Me.cboBusinessType = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtPosition = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtNote = New System.Windows.Forms.TextBox
        Me.txtMobile = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtPostCode = New System.Windows.Forms.TextBox
        Me.txtAltAddressLine3 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtAltAddressLine2 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtAltAddressLine1 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtAddressLine3 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtAddressLine2 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtAddressLine1 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtFax = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtWebAddress = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.tbpDeal = New System.Windows.Forms.TabPage
        Me.cboMonth = New System.Windows.Forms.ComboBox
        Me.cboOption = New System.Windows.Forms.ComboBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.lblDuration = New System.Windows.Forms.Label
        Me.lblTotal = New System.Windows.Forms.Label
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.lblDeal1 = New System.Windows.Forms.Label
        Me.lblDeal2 = New System.Windows.Forms.Label
        Me.lblDeal3 = New System.Windows.Forms.Label
        Me.txtDeal3 = New System.Windows.Forms.TextBox
        Me.txtDeal2 = New System.Windows.Forms.TextBox
        Me.txtDeal1 = New System.Windows.Forms.TextBox
        Me.lblThird = New System.Windows.Forms.Label
        Me.lblSecond = New System.Windows.Forms.Label
        Me.lblFirst = New System.Windows.Forms.Label
        Me.txtThird = New System.Windows.Forms.TextBox
        Me.txtSecond = New System.Windows.Forms.TextBox
        Me.txtFirst = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.txtCommencementDate = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.cboBreakDown = New System.Windows.Forms.ComboBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.tbpImage = New System.Windows.Forms.TabPage
        Me.lblMsg2 = New System.Windows.Forms.Label
        Me.lblNote = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.lblMsg1 = New System.Windows.Forms.Label
        Me.lblLogo = New System.Windows.Forms.Label
        Me.lblFilePath = New System.Windows.Forms.Label
        Me.txtFilePath = New System.Windows.Forms.TextBox
        Me.picLogo = New System.Windows.Forms.PictureBox
        Me.btnLoadFile = New System.Windows.Forms.Button
        Me.tbpGuarantor = New System.Windows.Forms.TabPage
        Me.dtpDLDate = New System.Windows.Forms.DateTimePicker
        Me.dtpPPDate = New System.Windows.Forms.DateTimePicker
        Me.txtDLIssuePlace = New System.Windows.Forms.TextBox
        Me.txtDriverLicense = New System.Windows.Forms.TextBox
        Me.txtPPIssuePlace = New System.Windows.Forms.TextBox
        Me.txtPassportNo = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.txtAltGuarantorAddress = New System.Windows.Forms.TextBox
        Me.txtAltGuarantorName = New System.Windows.Forms.TextBox
        Me.txtGuarantorAddress = New System.Windows.Forms.TextBox
        Me.txtGuarantorContactNo = New System.Windows.Forms.TextBox
        Me.txtGuarantorName = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnSelect = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.dgFollowUpItem = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridBoolColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableBoolColumn
        Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridBoolColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableBoolColumn
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.TabControl1.SuspendLayout()
        Me.tbpEnquiry.SuspendLayout()
        Me.tbpServicePack.SuspendLayout()
        Me.tbpSuite.SuspendLayout()
        CType(Me.dgSuiteSelection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpAddress.SuspendLayout()
        Me.tbpDeal.SuspendLayout()
        Me.tbpImage.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpGuarantor.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgFollowUpItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tbpEnquiry)
        Me.TabControl1.Controls.Add(Me.tbpServicePack)
        Me.TabControl1.Controls.Add(Me.tbpSuite)
        Me.TabControl1.Controls.Add(Me.tbpAddress)
        Me.TabControl1.Controls.Add(Me.tbpDeal)
        Me.TabControl1.Controls.Add(Me.tbpImage)
        Me.TabControl1.Controls.Add(Me.tbpGuarantor)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(584, 232)
        Me.TabControl1.TabIndex = 0
        '
        'tbpEnquiry
        '
        Me.tbpEnquiry.Controls.Add(Me.Label8)
        Me.tbpEnquiry.Controls.Add(Me.txtPhone)
        Me.tbpEnquiry.Controls.Add(Me.txtTitle)
        Me.tbpEnquiry.Controls.Add(Me.Label46)
        Me.tbpEnquiry.Controls.Add(Me.cboEnquiryStatus)
        Me.tbpEnquiry.Controls.Add(Me.txtAd)
        Me.tbpEnquiry.Controls.Add(Me.txtAgent)
        Me.tbpEnquiry.Controls.Add(Me.txtReferedBy)
        Me.tbpEnquiry.Controls.Add(Me.Label25)
        Me.tbpEnquiry.Controls.Add(Me.Label26)
        Me.tbpEnquiry.Controls.Add(Me.Label27)
        Me.tbpEnquiry.Controls.Add(Me.txtAltLastname)
        Me.tbpEnquiry.Controls.Add(Me.txtLastname)
        Me.tbpEnquiry.Controls.Add(Me.Label14)
        Me.tbpEnquiry.Controls.Add(Me.Label15)
        Me.tbpEnquiry.Controls.Add(Me.txtAltFirstname)
        Me.tbpEnquiry.Controls.Add(Me.txtFirstname)
        Me.tbpEnquiry.Controls.Add(Me.DTEnquiryDate)
        Me.tbpEnquiry.Controls.Add(Me.Label17)
        Me.tbpEnquiry.Controls.Add(Me.Label13)
        Me.tbpEnquiry.Controls.Add(Me.cboEnquiryType)
        Me.tbpEnquiry.Controls.Add(Me.txtAltCompanyName)
        Me.tbpEnquiry.Controls.Add(Me.txtCompanyName)
        Me.tbpEnquiry.Controls.Add(Me.Label11)
        Me.tbpEnquiry.Controls.Add(Me.DTStartDate)
        Me.tbpEnquiry.Controls.Add(Me.Label4)
        Me.tbpEnquiry.Controls.Add(Me.Label3)
        Me.tbpEnquiry.Controls.Add(Me.Label2)
        Me.tbpEnquiry.Controls.Add(Me.cboEnquirySource)
        Me.tbpEnquiry.Controls.Add(Me.Label12)
        Me.tbpEnquiry.Controls.Add(Me.Label28)
        Me.tbpEnquiry.Controls.Add(Me.Label9)
        Me.tbpEnquiry.Controls.Add(Me.txtNoOfPeople)
        Me.tbpEnquiry.Controls.Add(Me.Label1)
        Me.tbpEnquiry.Location = New System.Drawing.Point(4, 23)
        Me.tbpEnquiry.Name = "tbpEnquiry"
        Me.tbpEnquiry.Size = New System.Drawing.Size(576, 205)
        Me.tbpEnquiry.TabIndex = 0
        Me.tbpEnquiry.Text = "Enquiry"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(288, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 16)
        Me.Label8.TabIndex = 60
        Me.Label8.Text = "Contact Phone"
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(384, 152)
        Me.txtPhone.MaxLength = 20
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(184, 20)
        Me.txtPhone.TabIndex = 2
        Me.txtPhone.Text = "txtPhone"
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(96, 80)
        Me.txtTitle.MaxLength = 10
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(96, 20)
        Me.txtTitle.TabIndex = 8
        Me.txtTitle.Text = "txtTitle"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(8, 80)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(80, 16)
        Me.Label46.TabIndex = 46
        Me.Label46.Text = "Title (Mr, Ms...)"
        '
        'cboEnquiryStatus
        '
        Me.cboEnquiryStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEnquiryStatus.ItemHeight = 14
        Me.cboEnquiryStatus.Location = New System.Drawing.Point(480, 32)
        Me.cboEnquiryStatus.Name = "cboEnquiryStatus"
        Me.cboEnquiryStatus.Size = New System.Drawing.Size(88, 22)
        Me.cboEnquiryStatus.TabIndex = 13
        '
        'txtAd
        '
        Me.txtAd.Location = New System.Drawing.Point(384, 128)
        Me.txtAd.MaxLength = 100
        Me.txtAd.Name = "txtAd"
        Me.txtAd.Size = New System.Drawing.Size(184, 20)
        Me.txtAd.TabIndex = 18
        Me.txtAd.Text = "txtAd"
        '
        'txtAgent
        '
        Me.txtAgent.Location = New System.Drawing.Point(384, 104)
        Me.txtAgent.MaxLength = 100
        Me.txtAgent.Name = "txtAgent"
        Me.txtAgent.Size = New System.Drawing.Size(184, 20)
        Me.txtAgent.TabIndex = 17
        Me.txtAgent.Text = "txtAgent"
        '
        'txtReferedBy
        '
        Me.txtReferedBy.Location = New System.Drawing.Point(384, 80)
        Me.txtReferedBy.MaxLength = 100
        Me.txtReferedBy.Name = "txtReferedBy"
        Me.txtReferedBy.Size = New System.Drawing.Size(184, 20)
        Me.txtReferedBy.TabIndex = 16
        Me.txtReferedBy.Text = "txtReferedBy"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(288, 128)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(32, 16)
        Me.Label25.TabIndex = 42
        Me.Label25.Text = "Ad:"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(288, 104)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 16)
        Me.Label26.TabIndex = 41
        Me.Label26.Text = "Agency/Client:"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(288, 80)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(96, 16)
        Me.Label27.TabIndex = 40
        Me.Label27.Text = "Referred by:"
        '
        'txtAltLastname
        '
        Me.txtAltLastname.Location = New System.Drawing.Point(96, 176)
        Me.txtAltLastname.MaxLength = 100
        Me.txtAltLastname.Name = "txtAltLastname"
        Me.txtAltLastname.Size = New System.Drawing.Size(184, 20)
        Me.txtAltLastname.TabIndex = 10
        Me.txtAltLastname.Text = "txtAltLastname"
        '
        'txtLastname
        '
        Me.txtLastname.Location = New System.Drawing.Point(96, 128)
        Me.txtLastname.MaxLength = 50
        Me.txtLastname.Name = "txtLastname"
        Me.txtLastname.Size = New System.Drawing.Size(184, 20)
        Me.txtLastname.TabIndex = 1
        Me.txtLastname.Text = "txtLastname"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 176)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 16)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "Lastname (local)"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 128)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 16)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "Lastname"
        '
        'txtAltFirstname
        '
        Me.txtAltFirstname.Location = New System.Drawing.Point(96, 152)
        Me.txtAltFirstname.MaxLength = 100
        Me.txtAltFirstname.Name = "txtAltFirstname"
        Me.txtAltFirstname.Size = New System.Drawing.Size(184, 20)
        Me.txtAltFirstname.TabIndex = 9
        Me.txtAltFirstname.Text = "txtAltFirstname"
        '
        'txtFirstname
        '
        Me.txtFirstname.Location = New System.Drawing.Point(96, 104)
        Me.txtFirstname.MaxLength = 50
        Me.txtFirstname.Name = "txtFirstname"
        Me.txtFirstname.Size = New System.Drawing.Size(184, 20)
        Me.txtFirstname.TabIndex = 0
        Me.txtFirstname.Text = "txtFirstname"
        '
        'DTEnquiryDate
        '
        Me.DTEnquiryDate.Location = New System.Drawing.Point(384, 8)
        Me.DTEnquiryDate.Name = "DTEnquiryDate"
        Me.DTEnquiryDate.Size = New System.Drawing.Size(184, 20)
        Me.DTEnquiryDate.TabIndex = 11
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(288, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 16)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "Enquiry Date:"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 16)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "Enquiry Type"
        '
        'cboEnquiryType
        '
        Me.cboEnquiryType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEnquiryType.Location = New System.Drawing.Point(96, 8)
        Me.cboEnquiryType.Name = "cboEnquiryType"
        Me.cboEnquiryType.Size = New System.Drawing.Size(184, 22)
        Me.cboEnquiryType.TabIndex = 5
        '
        'txtAltCompanyName
        '
        Me.txtAltCompanyName.Location = New System.Drawing.Point(96, 56)
        Me.txtAltCompanyName.MaxLength = 50
        Me.txtAltCompanyName.Name = "txtAltCompanyName"
        Me.txtAltCompanyName.Size = New System.Drawing.Size(184, 20)
        Me.txtAltCompanyName.TabIndex = 7
        Me.txtAltCompanyName.Text = "txtAltCompanyName"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Location = New System.Drawing.Point(96, 32)
        Me.txtCompanyName.MaxLength = 50
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(184, 20)
        Me.txtCompanyName.TabIndex = 6
        Me.txtCompanyName.Text = "txtCompanyName"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(288, 176)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 16)
        Me.Label11.TabIndex = 45
        Me.Label11.Text = "Approx Start Date"
        '
        'DTStartDate
        '
        Me.DTStartDate.Location = New System.Drawing.Point(384, 176)
        Me.DTStartDate.Name = "DTStartDate"
        Me.DTStartDate.Size = New System.Drawing.Size(184, 20)
        Me.DTStartDate.TabIndex = 18
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 16)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Firstname (local)"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Firstname"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Local name"
        '
        'cboEnquirySource
        '
        Me.cboEnquirySource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEnquirySource.Location = New System.Drawing.Point(384, 56)
        Me.cboEnquirySource.Name = "cboEnquirySource"
        Me.cboEnquirySource.Size = New System.Drawing.Size(184, 22)
        Me.cboEnquirySource.TabIndex = 14
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(288, 56)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 16)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "Method of Enquiry"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(440, 36)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 16)
        Me.Label28.TabIndex = 38
        Me.Label28.Text = "Status"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(288, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 16)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "No of People"
        '
        'txtNoOfPeople
        '
        Me.txtNoOfPeople.Location = New System.Drawing.Point(384, 32)
        Me.txtNoOfPeople.MaxLength = 3
        Me.txtNoOfPeople.Name = "txtNoOfPeople"
        Me.txtNoOfPeople.Size = New System.Drawing.Size(48, 20)
        Me.txtNoOfPeople.TabIndex = 12
        Me.txtNoOfPeople.Text = "txtNoOfPeople"
        Me.txtNoOfPeople.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Company Name /"
        '
        'tbpServicePack
        '
        Me.tbpServicePack.Controls.Add(Me.GroupBox2)
        Me.tbpServicePack.Controls.Add(Me.Label65)
        Me.tbpServicePack.Controls.Add(Me.Label59)
        Me.tbpServicePack.Controls.Add(Me.Label51)
        Me.tbpServicePack.Controls.Add(Me.txtRentWithDeal2)
        Me.tbpServicePack.Controls.Add(Me.txtRentWithDeal1)
        Me.tbpServicePack.Controls.Add(Me.Label50)
        Me.tbpServicePack.Controls.Add(Me.GroupBox3)
        Me.tbpServicePack.Controls.Add(Me.Label49)
        Me.tbpServicePack.Controls.Add(Me.txtSize2)
        Me.tbpServicePack.Controls.Add(Me.txtVisitorChair)
        Me.tbpServicePack.Controls.Add(Me.txtSuiteDesk)
        Me.tbpServicePack.Controls.Add(Me.txtChairs)
        Me.tbpServicePack.Controls.Add(Me.txtCabinet)
        Me.tbpServicePack.Controls.Add(Me.Label45)
        Me.tbpServicePack.Controls.Add(Me.Label43)
        Me.tbpServicePack.Controls.Add(Me.Label37)
        Me.tbpServicePack.Controls.Add(Me.Label36)
        Me.tbpServicePack.Controls.Add(Me.txtNoOfHottdesk)
        Me.tbpServicePack.Controls.Add(Me.Label41)
        Me.tbpServicePack.Controls.Add(Me.Label38)
        Me.tbpServicePack.Controls.Add(Me.txtExtension)
        Me.tbpServicePack.Controls.Add(Me.Label42)
        Me.tbpServicePack.Controls.Add(Me.txtSmartOffice)
        Me.tbpServicePack.Controls.Add(Me.Label39)
        Me.tbpServicePack.Controls.Add(Me.txtPackageTotal2)
        Me.tbpServicePack.Controls.Add(Me.txtRent2)
        Me.tbpServicePack.Controls.Add(Me.txtDesc2)
        Me.tbpServicePack.Controls.Add(Me.Label47)
        Me.tbpServicePack.Controls.Add(Me.txtPackageTotal1)
        Me.tbpServicePack.Controls.Add(Me.txtDesc1)
        Me.tbpServicePack.Controls.Add(Me.txtRent1)
        Me.tbpServicePack.Controls.Add(Me.txtSize1)
        Me.tbpServicePack.Controls.Add(Me.Label60)
        Me.tbpServicePack.Controls.Add(Me.Label62)
        Me.tbpServicePack.Controls.Add(Me.Label63)
        Me.tbpServicePack.Controls.Add(Me.Label44)
        Me.tbpServicePack.Controls.Add(Me.Label40)
        Me.tbpServicePack.Location = New System.Drawing.Point(4, 22)
        Me.tbpServicePack.Name = "tbpServicePack"
        Me.tbpServicePack.Size = New System.Drawing.Size(576, 206)
        Me.tbpServicePack.TabIndex = 2
        Me.tbpServicePack.Text = "Proposal"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(8, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(560, 8)
        Me.GroupBox2.TabIndex = 128
        Me.GroupBox2.TabStop = False
        '
        'Label65
        '
        Me.Label65.ForeColor = System.Drawing.Color.Navy
        Me.Label65.Location = New System.Drawing.Point(8, 72)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(152, 16)
        Me.Label65.TabIndex = 127
        Me.Label65.Text = "Option 2 (Internal View)"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.ForeColor = System.Drawing.Color.Navy
        Me.Label59.Location = New System.Drawing.Point(8, 8)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(152, 16)
        Me.Label59.TabIndex = 126
        Me.Label59.Text = "Option 1 (External View)"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(376, 100)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(96, 16)
        Me.Label51.TabIndex = 125
        Me.Label51.Text = "Rental Per Month"
        '
        'txtRentWithDeal2
        '
        Me.txtRentWithDeal2.BackColor = System.Drawing.Color.White
        Me.txtRentWithDeal2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRentWithDeal2.Location = New System.Drawing.Point(472, 96)
        Me.txtRentWithDeal2.Name = "txtRentWithDeal2"
        Me.txtRentWithDeal2.ReadOnly = True
        Me.txtRentWithDeal2.Size = New System.Drawing.Size(80, 20)
        Me.txtRentWithDeal2.TabIndex = 124
        Me.txtRentWithDeal2.TabStop = False
        Me.txtRentWithDeal2.Text = "txtRentWithDeal1"
        Me.txtRentWithDeal2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRentWithDeal1
        '
        Me.txtRentWithDeal1.BackColor = System.Drawing.Color.White
        Me.txtRentWithDeal1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRentWithDeal1.Location = New System.Drawing.Point(472, 32)
        Me.txtRentWithDeal1.Name = "txtRentWithDeal1"
        Me.txtRentWithDeal1.ReadOnly = True
        Me.txtRentWithDeal1.Size = New System.Drawing.Size(80, 20)
        Me.txtRentWithDeal1.TabIndex = 123
        Me.txtRentWithDeal1.TabStop = False
        Me.txtRentWithDeal1.Text = "txtRentWithDeal1"
        Me.txtRentWithDeal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(376, 36)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(96, 16)
        Me.Label50.TabIndex = 122
        Me.Label50.Text = "Rental Per Month"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(8, 116)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(560, 8)
        Me.GroupBox3.TabIndex = 120
        Me.GroupBox3.TabStop = False
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(16, 100)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(88, 16)
        Me.Label49.TabIndex = 116
        Me.Label49.Text = "Total Suite Size"
        '
        'txtSize2
        '
        Me.txtSize2.BackColor = System.Drawing.Color.White
        Me.txtSize2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSize2.Location = New System.Drawing.Point(104, 96)
        Me.txtSize2.Name = "txtSize2"
        Me.txtSize2.Size = New System.Drawing.Size(56, 20)
        Me.txtSize2.TabIndex = 115
        Me.txtSize2.TabStop = False
        Me.txtSize2.Text = "txtSize2"
        Me.txtSize2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVisitorChair
        '
        Me.txtVisitorChair.Location = New System.Drawing.Point(96, 128)
        Me.txtVisitorChair.MaxLength = 3
        Me.txtVisitorChair.Name = "txtVisitorChair"
        Me.txtVisitorChair.Size = New System.Drawing.Size(40, 20)
        Me.txtVisitorChair.TabIndex = 40
        Me.txtVisitorChair.Text = "txtVisitorChair"
        Me.txtVisitorChair.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSuiteDesk
        '
        Me.txtSuiteDesk.Location = New System.Drawing.Point(96, 152)
        Me.txtSuiteDesk.MaxLength = 3
        Me.txtSuiteDesk.Name = "txtSuiteDesk"
        Me.txtSuiteDesk.Size = New System.Drawing.Size(40, 20)
        Me.txtSuiteDesk.TabIndex = 44
        Me.txtSuiteDesk.Text = "txtSuiteDesk"
        Me.txtSuiteDesk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtChairs
        '
        Me.txtChairs.Location = New System.Drawing.Point(216, 152)
        Me.txtChairs.MaxLength = 3
        Me.txtChairs.Name = "txtChairs"
        Me.txtChairs.Size = New System.Drawing.Size(40, 20)
        Me.txtChairs.TabIndex = 45
        Me.txtChairs.Text = "txtChairs"
        Me.txtChairs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCabinet
        '
        Me.txtCabinet.Location = New System.Drawing.Point(216, 128)
        Me.txtCabinet.MaxLength = 3
        Me.txtCabinet.Name = "txtCabinet"
        Me.txtCabinet.Size = New System.Drawing.Size(40, 20)
        Me.txtCabinet.TabIndex = 41
        Me.txtCabinet.Text = "txtCabinet"
        Me.txtCabinet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(16, 128)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(72, 16)
        Me.Label45.TabIndex = 107
        Me.Label45.Text = "Visitor Chairs"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(16, 152)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(64, 16)
        Me.Label43.TabIndex = 106
        Me.Label43.Text = "Suite Desk"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(160, 152)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(48, 16)
        Me.Label37.TabIndex = 102
        Me.Label37.Text = "Chairs"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(160, 128)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(48, 16)
        Me.Label36.TabIndex = 101
        Me.Label36.Text = "Cabinet"
        '
        'txtNoOfHottdesk
        '
        Me.txtNoOfHottdesk.Location = New System.Drawing.Point(472, 128)
        Me.txtNoOfHottdesk.MaxLength = 3
        Me.txtNoOfHottdesk.Name = "txtNoOfHottdesk"
        Me.txtNoOfHottdesk.Size = New System.Drawing.Size(40, 20)
        Me.txtNoOfHottdesk.TabIndex = 43
        Me.txtNoOfHottdesk.Text = "txtNoOfHottdesk"
        Me.txtNoOfHottdesk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(280, 152)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(64, 16)
        Me.Label41.TabIndex = 104
        Me.Label41.Text = "Extensions"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(408, 128)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(56, 16)
        Me.Label38.TabIndex = 103
        Me.Label38.Text = "Hottdesk "
        '
        'txtExtension
        '
        Me.txtExtension.Location = New System.Drawing.Point(352, 152)
        Me.txtExtension.MaxLength = 3
        Me.txtExtension.Name = "txtExtension"
        Me.txtExtension.Size = New System.Drawing.Size(40, 20)
        Me.txtExtension.TabIndex = 46
        Me.txtExtension.Text = "txtExtension"
        Me.txtExtension.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(280, 128)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(72, 16)
        Me.Label42.TabIndex = 105
        Me.Label42.Text = "Smart Office"
        '
        'txtSmartOffice
        '
        Me.txtSmartOffice.Location = New System.Drawing.Point(352, 128)
        Me.txtSmartOffice.MaxLength = 3
        Me.txtSmartOffice.Name = "txtSmartOffice"
        Me.txtSmartOffice.Size = New System.Drawing.Size(40, 20)
        Me.txtSmartOffice.TabIndex = 42
        Me.txtSmartOffice.Text = "txtSmartOffice"
        Me.txtSmartOffice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(168, 72)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(64, 16)
        Me.Label39.TabIndex = 100
        Me.Label39.Text = "Description"
        '
        'txtPackageTotal2
        '
        Me.txtPackageTotal2.BackColor = System.Drawing.Color.White
        Me.txtPackageTotal2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPackageTotal2.Location = New System.Drawing.Point(488, 176)
        Me.txtPackageTotal2.MaxLength = 15
        Me.txtPackageTotal2.Name = "txtPackageTotal2"
        Me.txtPackageTotal2.ReadOnly = True
        Me.txtPackageTotal2.Size = New System.Drawing.Size(80, 20)
        Me.txtPackageTotal2.TabIndex = 98
        Me.txtPackageTotal2.TabStop = False
        Me.txtPackageTotal2.Text = "txtPackageTotal2"
        Me.txtPackageTotal2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRent2
        '
        Me.txtRent2.BackColor = System.Drawing.Color.White
        Me.txtRent2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRent2.Location = New System.Drawing.Point(296, 96)
        Me.txtRent2.Name = "txtRent2"
        Me.txtRent2.ReadOnly = True
        Me.txtRent2.Size = New System.Drawing.Size(72, 20)
        Me.txtRent2.TabIndex = 97
        Me.txtRent2.TabStop = False
        Me.txtRent2.Text = "txtRent2"
        Me.txtRent2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDesc2
        '
        Me.txtDesc2.BackColor = System.Drawing.Color.White
        Me.txtDesc2.Location = New System.Drawing.Point(240, 72)
        Me.txtDesc2.Multiline = True
        Me.txtDesc2.Name = "txtDesc2"
        Me.txtDesc2.Size = New System.Drawing.Size(328, 20)
        Me.txtDesc2.TabIndex = 39
        Me.txtDesc2.Text = "txtDesc2"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(168, 100)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(120, 16)
        Me.Label47.TabIndex = 94
        Me.Label47.Text = "Total List Price / Month"
        '
        'txtPackageTotal1
        '
        Me.txtPackageTotal1.BackColor = System.Drawing.Color.White
        Me.txtPackageTotal1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPackageTotal1.Location = New System.Drawing.Point(296, 176)
        Me.txtPackageTotal1.MaxLength = 15
        Me.txtPackageTotal1.Name = "txtPackageTotal1"
        Me.txtPackageTotal1.ReadOnly = True
        Me.txtPackageTotal1.Size = New System.Drawing.Size(80, 20)
        Me.txtPackageTotal1.TabIndex = 47
        Me.txtPackageTotal1.TabStop = False
        Me.txtPackageTotal1.Text = "txtPackageTotal1"
        Me.txtPackageTotal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDesc1
        '
        Me.txtDesc1.BackColor = System.Drawing.Color.White
        Me.txtDesc1.Location = New System.Drawing.Point(240, 8)
        Me.txtDesc1.Multiline = True
        Me.txtDesc1.Name = "txtDesc1"
        Me.txtDesc1.Size = New System.Drawing.Size(328, 20)
        Me.txtDesc1.TabIndex = 38
        Me.txtDesc1.Text = "txtDesc1"
        '
        'txtRent1
        '
        Me.txtRent1.BackColor = System.Drawing.Color.White
        Me.txtRent1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRent1.Location = New System.Drawing.Point(296, 32)
        Me.txtRent1.Name = "txtRent1"
        Me.txtRent1.ReadOnly = True
        Me.txtRent1.Size = New System.Drawing.Size(72, 20)
        Me.txtRent1.TabIndex = 72
        Me.txtRent1.TabStop = False
        Me.txtRent1.Text = "txtRent1"
        Me.txtRent1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSize1
        '
        Me.txtSize1.BackColor = System.Drawing.Color.White
        Me.txtSize1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSize1.Location = New System.Drawing.Point(104, 32)
        Me.txtSize1.Name = "txtSize1"
        Me.txtSize1.Size = New System.Drawing.Size(56, 20)
        Me.txtSize1.TabIndex = 71
        Me.txtSize1.TabStop = False
        Me.txtSize1.Text = "txtSize1"
        Me.txtSize1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(168, 36)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(128, 16)
        Me.Label60.TabIndex = 43
        Me.Label60.Text = "Total List Price /Month"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(168, 8)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(64, 16)
        Me.Label62.TabIndex = 38
        Me.Label62.Text = "Description"
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(16, 36)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(88, 16)
        Me.Label63.TabIndex = 37
        Me.Label63.Text = "Total Suite Size"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(200, 180)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(88, 16)
        Me.Label44.TabIndex = 18
        Me.Label44.Text = "Package Total 1 "
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(400, 180)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(88, 16)
        Me.Label40.TabIndex = 4
        Me.Label40.Text = "Package Total 2"
        '
        'tbpSuite
        '
        Me.tbpSuite.Controls.Add(Me.btnAddSuiteSelection)
        Me.tbpSuite.Controls.Add(Me.dgSuiteSelection)
        Me.tbpSuite.Location = New System.Drawing.Point(4, 22)
        Me.tbpSuite.Name = "tbpSuite"
        Me.tbpSuite.Size = New System.Drawing.Size(576, 206)
        Me.tbpSuite.TabIndex = 8
        Me.tbpSuite.Text = "Suite Selection"
        '
        'btnAddSuiteSelection
        '
        Me.btnAddSuiteSelection.Location = New System.Drawing.Point(464, 176)
        Me.btnAddSuiteSelection.Name = "btnAddSuiteSelection"
        Me.btnAddSuiteSelection.Size = New System.Drawing.Size(104, 24)
        Me.btnAddSuiteSelection.TabIndex = 91
        Me.btnAddSuiteSelection.Text = "Select Suite"
        '
        'dgSuiteSelection
        '
        Me.dgSuiteSelection.DataMember = ""
        Me.dgSuiteSelection.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgSuiteSelection.Location = New System.Drawing.Point(0, 0)
        Me.dgSuiteSelection.Name = "dgSuiteSelection"
        Me.dgSuiteSelection.Size = New System.Drawing.Size(576, 168)
        Me.dgSuiteSelection.TabIndex = 89
        Me.dgSuiteSelection.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle3})
        '
        'DataGridTableStyle3
        '
        Me.DataGridTableStyle3.DataGrid = Me.dgSuiteSelection
        Me.DataGridTableStyle3.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn14, Me.DataGridTextBoxColumn15, Me.DataGridBoolColumn4, Me.DataGridTextBoxColumn3})
        Me.DataGridTableStyle3.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle3.MappingName = "tblEnquiryBook_SuiteSelection"
        '
        'DataGridTextBoxColumn14
        '
        Me.DataGridTextBoxColumn14.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn14.Format = ""
        Me.DataGridTextBoxColumn14.FormatInfo = Nothing
        Me.DataGridTextBoxColumn14.HeaderText = "Suite No"
        Me.DataGridTextBoxColumn14.MappingName = "SuiteNo"
        Me.DataGridTextBoxColumn14.NullText = ""
        Me.DataGridTextBoxColumn14.ReadOnly = True
        Me.DataGridTextBoxColumn14.Width = 60
        '
        'DataGridTextBoxColumn15
        '
        Me.DataGridTextBoxColumn15.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn15.Format = "N"
        Me.DataGridTextBoxColumn15.FormatInfo = Nothing
        Me.DataGridTextBoxColumn15.HeaderText = "List Price"
        Me.DataGridTextBoxColumn15.MappingName = "ListPrice"
        Me.DataGridTextBoxColumn15.NullText = ""
        Me.DataGridTextBoxColumn15.ReadOnly = True
        Me.DataGridTextBoxColumn15.Width = 75
        '
        'DataGridBoolColumn4
        '
        Me.DataGridBoolColumn4.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridBoolColumn4.AllowNull = False
        Me.DataGridBoolColumn4.HeaderText = "Use In Proposal"
        Me.DataGridBoolColumn4.MappingName = "UseInProposal"
        Me.DataGridBoolColumn4.Width = 120
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Option No (External View =1, Internal = 2)"
        Me.DataGridTextBoxColumn3.MappingName = "OptionNo"
        Me.DataGridTextBoxColumn3.NullText = ""
        Me.DataGridTextBoxColumn3.ReadOnly = True
        Me.DataGridTextBoxColumn3.Width = 250
        '
        'tbpAddress
        '
        Me.tbpAddress.Controls.Add(Me.cboBusinessType)
        Me.tbpAddress.Controls.Add(Me.Label30)
        Me.tbpAddress.Controls.Add(Me.txtPosition)
        Me.tbpAddress.Controls.Add(Me.Label29)
        Me.tbpAddress.Controls.Add(Me.txtNote)
        Me.tbpAddress.Controls.Add(Me.txtMobile)
        Me.tbpAddress.Controls.Add(Me.Label23)
        Me.tbpAddress.Controls.Add(Me.Label24)
        Me.tbpAddress.Controls.Add(Me.txtPostCode)
        Me.tbpAddress.Controls.Add(Me.txtAltAddressLine3)
        Me.tbpAddress.Controls.Add(Me.Label20)
        Me.tbpAddress.Controls.Add(Me.txtAltAddressLine2)
        Me.tbpAddress.Controls.Add(Me.Label21)
        Me.tbpAddress.Controls.Add(Me.txtAltAddressLine1)
        Me.tbpAddress.Controls.Add(Me.Label22)
        Me.tbpAddress.Controls.Add(Me.txtAddressLine3)
        Me.tbpAddress.Controls.Add(Me.Label19)
        Me.tbpAddress.Controls.Add(Me.txtAddressLine2)
        Me.tbpAddress.Controls.Add(Me.Label18)
        Me.tbpAddress.Controls.Add(Me.txtAddressLine1)
        Me.tbpAddress.Controls.Add(Me.Label16)
        Me.tbpAddress.Controls.Add(Me.Label5)
        Me.tbpAddress.Controls.Add(Me.txtFax)
        Me.tbpAddress.Controls.Add(Me.txtEmail)
        Me.tbpAddress.Controls.Add(Me.Label6)
        Me.tbpAddress.Controls.Add(Me.Label7)
        Me.tbpAddress.Controls.Add(Me.txtWebAddress)
        Me.tbpAddress.Controls.Add(Me.Label10)
        Me.tbpAddress.Location = New System.Drawing.Point(4, 22)
        Me.tbpAddress.Name = "tbpAddress"
        Me.tbpAddress.Size = New System.Drawing.Size(576, 206)
        Me.tbpAddress.TabIndex = 1
        Me.tbpAddress.Text = "Address/Contact"
        '
        'cboBusinessType
        '
        Me.cboBusinessType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBusinessType.Location = New System.Drawing.Point(376, 80)
        Me.cboBusinessType.Name = "cboBusinessType"
        Me.cboBusinessType.Size = New System.Drawing.Size(192, 22)
        Me.cboBusinessType.TabIndex = 61
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(296, 104)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(80, 16)
        Me.Label30.TabIndex = 60
        Me.Label30.Text = "Title (Position)"
        '
        'txtPosition
        '
        Me.txtPosition.Location = New System.Drawing.Point(376, 104)
        Me.txtPosition.MaxLength = 100
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Size = New System.Drawing.Size(192, 20)
        Me.txtPosition.TabIndex = 30
        Me.txtPosition.Text = "txtPosition"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(296, 128)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(32, 16)
        Me.Label29.TabIndex = 52
        Me.Label29.Text = "Note"
        '
        'txtNote
        '
        Me.txtNote.Location = New System.Drawing.Point(376, 128)
        Me.txtNote.MaxLength = 300
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(192, 72)
        Me.txtNote.TabIndex = 31
        Me.txtNote.Text = "txtNote"
        '
        'txtMobile
        '
        Me.txtMobile.Location = New System.Drawing.Point(376, 8)
        Me.txtMobile.MaxLength = 20
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.Size = New System.Drawing.Size(192, 20)
        Me.txtMobile.TabIndex = 26
        Me.txtMobile.Text = "txtMobile"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(296, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 16)
        Me.Label23.TabIndex = 47
        Me.Label23.Text = "Mobile"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 152)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 16)
        Me.Label24.TabIndex = 48
        Me.Label24.Text = "Post Code"
        '
        'txtPostCode
        '
        Me.txtPostCode.Location = New System.Drawing.Point(96, 152)
        Me.txtPostCode.MaxLength = 10
        Me.txtPostCode.Name = "txtPostCode"
        Me.txtPostCode.Size = New System.Drawing.Size(192, 20)
        Me.txtPostCode.TabIndex = 23
        Me.txtPostCode.Text = "txtPostCode"
        '
        'txtAltAddressLine3
        '
        Me.txtAltAddressLine3.Location = New System.Drawing.Point(96, 128)
        Me.txtAltAddressLine3.MaxLength = 100
        Me.txtAltAddressLine3.Name = "txtAltAddressLine3"
        Me.txtAltAddressLine3.Size = New System.Drawing.Size(192, 20)
        Me.txtAltAddressLine3.TabIndex = 22
        Me.txtAltAddressLine3.Text = "txtAltAddressLine3"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 128)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(88, 16)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = "Local Address 3"
        '
        'txtAltAddressLine2
        '
        Me.txtAltAddressLine2.Location = New System.Drawing.Point(96, 104)
        Me.txtAltAddressLine2.MaxLength = 100
        Me.txtAltAddressLine2.Name = "txtAltAddressLine2"
        Me.txtAltAddressLine2.Size = New System.Drawing.Size(192, 20)
        Me.txtAltAddressLine2.TabIndex = 21
        Me.txtAltAddressLine2.Text = "txtAltAddressLine2"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 104)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 16)
        Me.Label21.TabIndex = 43
        Me.Label21.Text = "Local Address 2"
        '
        'txtAltAddressLine1
        '
        Me.txtAltAddressLine1.Location = New System.Drawing.Point(96, 80)
        Me.txtAltAddressLine1.MaxLength = 100
        Me.txtAltAddressLine1.Name = "txtAltAddressLine1"
        Me.txtAltAddressLine1.Size = New System.Drawing.Size(192, 20)
        Me.txtAltAddressLine1.TabIndex = 20
        Me.txtAltAddressLine1.Text = "txtAltAddressLine1"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(8, 80)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 16)
        Me.Label22.TabIndex = 41
        Me.Label22.Text = "Local Address 1"
        '
        'txtAddressLine3
        '
        Me.txtAddressLine3.Location = New System.Drawing.Point(96, 56)
        Me.txtAddressLine3.MaxLength = 100
        Me.txtAddressLine3.Name = "txtAddressLine3"
        Me.txtAddressLine3.Size = New System.Drawing.Size(192, 20)
        Me.txtAddressLine3.TabIndex = 19
        Me.txtAddressLine3.Text = "txtAddressLine3"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 56)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 16)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "AddressLine 3"
        '
        'txtAddressLine2
        '
        Me.txtAddressLine2.Location = New System.Drawing.Point(96, 32)
        Me.txtAddressLine2.MaxLength = 100
        Me.txtAddressLine2.Name = "txtAddressLine2"
        Me.txtAddressLine2.Size = New System.Drawing.Size(192, 20)
        Me.txtAddressLine2.TabIndex = 18
        Me.txtAddressLine2.Text = "txtAddressLine2"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 32)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 16)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "AddressLine 2"
        '
        'txtAddressLine1
        '
        Me.txtAddressLine1.Location = New System.Drawing.Point(96, 8)
        Me.txtAddressLine1.MaxLength = 100
        Me.txtAddressLine1.Name = "txtAddressLine1"
        Me.txtAddressLine1.Size = New System.Drawing.Size(192, 20)
        Me.txtAddressLine1.TabIndex = 17
        Me.txtAddressLine1.Text = "txtAddressLine1"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 16)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "AddressLine 1"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(296, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 16)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Contact Fax"
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(376, 32)
        Me.txtFax.MaxLength = 20
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(192, 20)
        Me.txtFax.TabIndex = 27
        Me.txtFax.Text = "txtFax"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(376, 56)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(192, 20)
        Me.txtEmail.TabIndex = 28
        Me.txtEmail.Text = "txtEmail"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(296, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 16)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Email"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 176)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 16)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Web Address"
        '
        'txtWebAddress
        '
        Me.txtWebAddress.Location = New System.Drawing.Point(96, 176)
        Me.txtWebAddress.MaxLength = 100
        Me.txtWebAddress.Name = "txtWebAddress"
        Me.txtWebAddress.Size = New System.Drawing.Size(192, 20)
        Me.txtWebAddress.TabIndex = 24
        Me.txtWebAddress.Text = "txtWebAddress"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(296, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 16)
        Me.Label10.TabIndex = 44
        Me.Label10.Text = "Business Type"
        '
        'tbpDeal
        '
        Me.tbpDeal.Controls.Add(Me.cboMonth)
        Me.tbpDeal.Controls.Add(Me.cboOption)
        Me.tbpDeal.Controls.Add(Me.Label67)
        Me.tbpDeal.Controls.Add(Me.GroupBox6)
        Me.tbpDeal.Controls.Add(Me.lblDuration)
        Me.tbpDeal.Controls.Add(Me.lblTotal)
        Me.tbpDeal.Controls.Add(Me.txtTotal)
        Me.tbpDeal.Controls.Add(Me.GroupBox5)
        Me.tbpDeal.Controls.Add(Me.lblDeal1)
        Me.tbpDeal.Controls.Add(Me.lblDeal2)
        Me.tbpDeal.Controls.Add(Me.lblDeal3)
        Me.tbpDeal.Controls.Add(Me.txtDeal3)
        Me.tbpDeal.Controls.Add(Me.txtDeal2)
        Me.tbpDeal.Controls.Add(Me.txtDeal1)
        Me.tbpDeal.Controls.Add(Me.lblThird)
        Me.tbpDeal.Controls.Add(Me.lblSecond)
        Me.tbpDeal.Controls.Add(Me.lblFirst)
        Me.tbpDeal.Controls.Add(Me.txtThird)
        Me.tbpDeal.Controls.Add(Me.txtSecond)
        Me.tbpDeal.Controls.Add(Me.txtFirst)
        Me.tbpDeal.Controls.Add(Me.Label56)
        Me.tbpDeal.Controls.Add(Me.Label57)
        Me.tbpDeal.Controls.Add(Me.Label58)
        Me.tbpDeal.Controls.Add(Me.Label66)
        Me.tbpDeal.Controls.Add(Me.txtCommencementDate)
        Me.tbpDeal.Controls.Add(Me.Label68)
        Me.tbpDeal.Controls.Add(Me.Label69)
        Me.tbpDeal.Controls.Add(Me.Label70)
        Me.tbpDeal.Controls.Add(Me.cboBreakDown)
        Me.tbpDeal.Controls.Add(Me.Label71)
        Me.tbpDeal.Location = New System.Drawing.Point(4, 22)
        Me.tbpDeal.Name = "tbpDeal"
        Me.tbpDeal.Size = New System.Drawing.Size(576, 206)
        Me.tbpDeal.TabIndex = 9
        Me.tbpDeal.Text = "Deal"
        '
        'cboMonth
        '
        Me.cboMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMonth.Location = New System.Drawing.Point(344, 56)
        Me.cboMonth.Name = "cboMonth"
        Me.cboMonth.Size = New System.Drawing.Size(64, 22)
        Me.cboMonth.TabIndex = 40
        '
        'cboOption
        '
        Me.cboOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOption.Items.AddRange(New Object() {"External View", "Internal View"})
        Me.cboOption.Location = New System.Drawing.Point(144, 56)
        Me.cboOption.Name = "cboOption"
        Me.cboOption.Size = New System.Drawing.Size(128, 22)
        Me.cboOption.TabIndex = 39
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(16, 176)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(120, 16)
        Me.Label67.TabIndex = 67
        Me.Label67.Text = "Commencement Date"
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(8, 160)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(560, 8)
        Me.GroupBox6.TabIndex = 66
        Me.GroupBox6.TabStop = False
        '
        'lblDuration
        '
        Me.lblDuration.Location = New System.Drawing.Point(416, 56)
        Me.lblDuration.Name = "lblDuration"
        Me.lblDuration.Size = New System.Drawing.Size(72, 16)
        Me.lblDuration.TabIndex = 65
        Me.lblDuration.Text = UNITDESCMONTH
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(272, 176)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(72, 16)
        Me.lblTotal.TabIndex = 64
        Me.lblTotal.Text = "Total Rental "
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.White
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotal.Location = New System.Drawing.Point(344, 176)
        Me.txtTotal.MaxLength = 18
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(64, 20)
        Me.txtTotal.TabIndex = 49
        Me.txtTotal.TabStop = False
        Me.txtTotal.Text = "txtTotal"
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(8, 40)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(552, 8)
        Me.GroupBox5.TabIndex = 62
        Me.GroupBox5.TabStop = False
        '
        'lblDeal1
        '
        Me.lblDeal1.Location = New System.Drawing.Point(288, 88)
        Me.lblDeal1.Name = "lblDeal1"
        Me.lblDeal1.Size = New System.Drawing.Size(56, 16)
        Me.lblDeal1.TabIndex = 61
        Me.lblDeal1.Text = "- Deal (%)"
        '
        'lblDeal2
        '
        Me.lblDeal2.Location = New System.Drawing.Point(288, 112)
        Me.lblDeal2.Name = "lblDeal2"
        Me.lblDeal2.Size = New System.Drawing.Size(56, 16)
        Me.lblDeal2.TabIndex = 60
        Me.lblDeal2.Text = "- Deal (%)"
        '
        'lblDeal3
        '
        Me.lblDeal3.Location = New System.Drawing.Point(288, 136)
        Me.lblDeal3.Name = "lblDeal3"
        Me.lblDeal3.Size = New System.Drawing.Size(56, 16)
        Me.lblDeal3.TabIndex = 59
        Me.lblDeal3.Text = "- Deal (%)"
        '
        'txtDeal3
        '
        Me.txtDeal3.Location = New System.Drawing.Point(344, 136)
        Me.txtDeal3.MaxLength = 5
        Me.txtDeal3.Name = "txtDeal3"
        Me.txtDeal3.Size = New System.Drawing.Size(64, 20)
        Me.txtDeal3.TabIndex = 46
        Me.txtDeal3.Text = "txtDeal3"
        Me.txtDeal3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDeal2
        '
        Me.txtDeal2.Location = New System.Drawing.Point(344, 112)
        Me.txtDeal2.MaxLength = 5
        Me.txtDeal2.Name = "txtDeal2"
        Me.txtDeal2.Size = New System.Drawing.Size(64, 20)
        Me.txtDeal2.TabIndex = 44
        Me.txtDeal2.Text = "txtDeal2"
        Me.txtDeal2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDeal1
        '
        Me.txtDeal1.Location = New System.Drawing.Point(344, 88)
        Me.txtDeal1.MaxLength = 5
        Me.txtDeal1.Name = "txtDeal1"
        Me.txtDeal1.Size = New System.Drawing.Size(64, 20)
        Me.txtDeal1.TabIndex = 42
        Me.txtDeal1.Text = "txtDeal1"
        Me.txtDeal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblThird
        '
        Me.lblThird.Location = New System.Drawing.Point(216, 136)
        Me.lblThird.Name = "lblThird"
        Me.lblThird.Size = New System.Drawing.Size(64, 16)
        Me.lblThird.TabIndex = 55
        Me.lblThird.Text = UNITDESCMONTH
        '
        'lblSecond
        '
        Me.lblSecond.Location = New System.Drawing.Point(216, 112)
        Me.lblSecond.Name = "lblSecond"
        Me.lblSecond.Size = New System.Drawing.Size(64, 16)
        Me.lblSecond.TabIndex = 54
        Me.lblSecond.Text = UNITDESCMONTH
        '
        'lblFirst
        '
        Me.lblFirst.Location = New System.Drawing.Point(216, 88)
        Me.lblFirst.Name = "lblFirst"
        Me.lblFirst.Size = New System.Drawing.Size(64, 16)
        Me.lblFirst.TabIndex = 53
        Me.lblFirst.Text = UNITDESCMONTH
        '
        'txtThird
        '
        Me.txtThird.Location = New System.Drawing.Point(144, 136)
        Me.txtThird.MaxLength = 5
        Me.txtThird.Name = "txtThird"
        Me.txtThird.Size = New System.Drawing.Size(64, 20)
        Me.txtThird.TabIndex = 45
        Me.txtThird.Text = "txtThird"
        Me.txtThird.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSecond
        '
        Me.txtSecond.Location = New System.Drawing.Point(144, 112)
        Me.txtSecond.MaxLength = 5
        Me.txtSecond.Name = "txtSecond"
        Me.txtSecond.Size = New System.Drawing.Size(64, 20)
        Me.txtSecond.TabIndex = 43
        Me.txtSecond.Text = "txtSecond"
        Me.txtSecond.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFirst
        '
        Me.txtFirst.Location = New System.Drawing.Point(144, 88)
        Me.txtFirst.MaxLength = 5
        Me.txtFirst.Name = "txtFirst"
        Me.txtFirst.Size = New System.Drawing.Size(64, 20)
        Me.txtFirst.TabIndex = 41
        Me.txtFirst.Text = "txtFirst"
        Me.txtFirst.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(296, 56)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(40, 16)
        Me.Label56.TabIndex = 48
        Me.Label56.Text = "Period"
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(16, 136)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(120, 16)
        Me.Label57.TabIndex = 47
        Me.Label57.Text = "Length of third Period"
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(16, 112)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(136, 16)
        Me.Label58.TabIndex = 46
        Me.Label58.Text = "Length of Second Period"
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(16, 88)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(112, 16)
        Me.Label66.TabIndex = 45
        Me.Label66.Text = "Length of First Period"
        '
        'txtCommencementDate
        '
        Me.txtCommencementDate.BackColor = System.Drawing.Color.White
        Me.txtCommencementDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCommencementDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommencementDate.Location = New System.Drawing.Point(144, 176)
        Me.txtCommencementDate.Name = "txtCommencementDate"
        Me.txtCommencementDate.Size = New System.Drawing.Size(128, 20)
        Me.txtCommencementDate.TabIndex = 47
        Me.txtCommencementDate.Text = "txtCommencementDate"
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(16, 64)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(120, 16)
        Me.Label68.TabIndex = 41
        Me.Label68.Text = "Selected Suite Option"
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(376, 16)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(56, 16)
        Me.Label69.TabIndex = 40
        Me.Label69.Text = "( 1, 2 or 3)"
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(184, 16)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(200, 16)
        Me.Label70.TabIndex = 39
        Me.Label70.Text = "Select the number of the break down of the deal"
        '
        'cboBreakDown
        '
        Me.cboBreakDown.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBreakDown.Location = New System.Drawing.Point(440, 16)
        Me.cboBreakDown.Name = "cboBreakDown"
        Me.cboBreakDown.Size = New System.Drawing.Size(64, 22)
        Me.cboBreakDown.TabIndex = 38
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(8, 16)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(184, 16)
        Me.Label71.TabIndex = 37
        Me.Label71.Text = "*Enter the details of the deals"
        '
        'tbpImage
        '
        Me.tbpImage.Controls.Add(Me.lblMsg2)
        Me.tbpImage.Controls.Add(Me.lblNote)
        Me.tbpImage.Controls.Add(Me.Label33)
        Me.tbpImage.Controls.Add(Me.lblMsg1)
        Me.tbpImage.Controls.Add(Me.lblLogo)
        Me.tbpImage.Controls.Add(Me.lblFilePath)
        Me.tbpImage.Controls.Add(Me.txtFilePath)
        Me.tbpImage.Controls.Add(Me.picLogo)
        Me.tbpImage.Controls.Add(Me.btnLoadFile)
        Me.tbpImage.Location = New System.Drawing.Point(4, 22)
        Me.tbpImage.Name = "tbpImage"
        Me.tbpImage.Size = New System.Drawing.Size(576, 206)
        Me.tbpImage.TabIndex = 4
        Me.tbpImage.Text = "Image Logo"
        '
        'lblMsg2
        '
        Me.lblMsg2.Location = New System.Drawing.Point(352, 72)
        Me.lblMsg2.Name = "lblMsg2"
        Me.lblMsg2.Size = New System.Drawing.Size(216, 32)
        Me.lblMsg2.TabIndex = 9
        Me.lblMsg2.Text = "* The format of the image file must be either, JPG, GIF or BMP."
        '
        'lblNote
        '
        Me.lblNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNote.ForeColor = System.Drawing.Color.Maroon
        Me.lblNote.Location = New System.Drawing.Point(352, 128)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(216, 40)
        Me.lblNote.TabIndex = 8
        Me.lblNote.Text = "The enquiry data must be saved to O.T.I.I.S server prior to adding a file"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Maroon
        Me.Label33.Location = New System.Drawing.Point(352, 112)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 16)
        Me.Label33.TabIndex = 7
        Me.Label33.Text = "Note: "
        '
        'lblMsg1
        '
        Me.lblMsg1.Location = New System.Drawing.Point(352, 40)
        Me.lblMsg1.Name = "lblMsg1"
        Me.lblMsg1.Size = New System.Drawing.Size(216, 24)
        Me.lblMsg1.TabIndex = 6
        Me.lblMsg1.Text = "* The max size of the image file is 100KB. "
        '
        'lblLogo
        '
        Me.lblLogo.Location = New System.Drawing.Point(8, 32)
        Me.lblLogo.Name = "lblLogo"
        Me.lblLogo.Size = New System.Drawing.Size(64, 16)
        Me.lblLogo.TabIndex = 5
        Me.lblLogo.Text = "Client Logo"
        '
        'lblFilePath
        '
        Me.lblFilePath.Location = New System.Drawing.Point(8, 12)
        Me.lblFilePath.Name = "lblFilePath"
        Me.lblFilePath.Size = New System.Drawing.Size(64, 16)
        Me.lblFilePath.TabIndex = 3
        Me.lblFilePath.Text = "File Path"
        '
        'txtFilePath
        '
        Me.txtFilePath.Location = New System.Drawing.Point(80, 8)
        Me.txtFilePath.Name = "txtFilePath"
        Me.txtFilePath.ReadOnly = True
        Me.txtFilePath.Size = New System.Drawing.Size(488, 20)
        Me.txtFilePath.TabIndex = 2
        Me.txtFilePath.Text = "txtFilePath"
        '
        'picLogo
        '
        Me.picLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picLogo.Location = New System.Drawing.Point(80, 32)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(264, 168)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picLogo.TabIndex = 1
        Me.picLogo.TabStop = False
        '
        'btnLoadFile
        '
        Me.btnLoadFile.Location = New System.Drawing.Point(408, 176)
        Me.btnLoadFile.Name = "btnLoadFile"
        Me.btnLoadFile.Size = New System.Drawing.Size(96, 24)
        Me.btnLoadFile.TabIndex = 0
        Me.btnLoadFile.Text = "Upload new File"
        '
        'tbpGuarantor
        '
        Me.tbpGuarantor.Controls.Add(Me.dtpDLDate)
        Me.tbpGuarantor.Controls.Add(Me.dtpPPDate)
        Me.tbpGuarantor.Controls.Add(Me.txtDLIssuePlace)
        Me.tbpGuarantor.Controls.Add(Me.txtDriverLicense)
        Me.tbpGuarantor.Controls.Add(Me.txtPPIssuePlace)
        Me.tbpGuarantor.Controls.Add(Me.txtPassportNo)
        Me.tbpGuarantor.Controls.Add(Me.Label52)
        Me.tbpGuarantor.Controls.Add(Me.Label53)
        Me.tbpGuarantor.Controls.Add(Me.Label64)
        Me.tbpGuarantor.Controls.Add(Me.Label61)
        Me.tbpGuarantor.Controls.Add(Me.Label54)
        Me.tbpGuarantor.Controls.Add(Me.Label55)
        Me.tbpGuarantor.Controls.Add(Me.txtAltGuarantorAddress)
        Me.tbpGuarantor.Controls.Add(Me.txtAltGuarantorName)
        Me.tbpGuarantor.Controls.Add(Me.txtGuarantorAddress)
        Me.tbpGuarantor.Controls.Add(Me.txtGuarantorContactNo)
        Me.tbpGuarantor.Controls.Add(Me.txtGuarantorName)
        Me.tbpGuarantor.Controls.Add(Me.Label48)
        Me.tbpGuarantor.Controls.Add(Me.Label31)
        Me.tbpGuarantor.Controls.Add(Me.Label32)
        Me.tbpGuarantor.Controls.Add(Me.Label34)
        Me.tbpGuarantor.Controls.Add(Me.Label35)
        Me.tbpGuarantor.Location = New System.Drawing.Point(4, 22)
        Me.tbpGuarantor.Name = "tbpGuarantor"
        Me.tbpGuarantor.Size = New System.Drawing.Size(576, 206)
        Me.tbpGuarantor.TabIndex = 7
        Me.tbpGuarantor.Text = "Guarantor"
        '
        'dtpDLDate
        '
        Me.dtpDLDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDLDate.Location = New System.Drawing.Point(376, 152)
        Me.dtpDLDate.Name = "dtpDLDate"
        Me.dtpDLDate.Size = New System.Drawing.Size(192, 20)
        Me.dtpDLDate.TabIndex = 37
        '
        'dtpPPDate
        '
        Me.dtpPPDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPPDate.Location = New System.Drawing.Point(104, 152)
        Me.dtpPPDate.Name = "dtpPPDate"
        Me.dtpPPDate.Size = New System.Drawing.Size(176, 20)
        Me.dtpPPDate.TabIndex = 36
        '
        'txtDLIssuePlace
        '
        Me.txtDLIssuePlace.Location = New System.Drawing.Point(376, 176)
        Me.txtDLIssuePlace.MaxLength = 100
        Me.txtDLIssuePlace.Name = "txtDLIssuePlace"
        Me.txtDLIssuePlace.Size = New System.Drawing.Size(192, 20)
        Me.txtDLIssuePlace.TabIndex = 35
        Me.txtDLIssuePlace.Text = "txtDLIssuePlace"
        '
        'txtDriverLicense
        '
        Me.txtDriverLicense.Location = New System.Drawing.Point(376, 128)
        Me.txtDriverLicense.MaxLength = 100
        Me.txtDriverLicense.Name = "txtDriverLicense"
        Me.txtDriverLicense.Size = New System.Drawing.Size(192, 20)
        Me.txtDriverLicense.TabIndex = 34
        Me.txtDriverLicense.Text = "txtDriverLicense"
        '
        'txtPPIssuePlace
        '
        Me.txtPPIssuePlace.Location = New System.Drawing.Point(104, 176)
        Me.txtPPIssuePlace.MaxLength = 100
        Me.txtPPIssuePlace.Name = "txtPPIssuePlace"
        Me.txtPPIssuePlace.Size = New System.Drawing.Size(176, 20)
        Me.txtPPIssuePlace.TabIndex = 33
        Me.txtPPIssuePlace.Text = "txtPPIssuePlace"
        '
        'txtPassportNo
        '
        Me.txtPassportNo.Location = New System.Drawing.Point(104, 128)
        Me.txtPassportNo.MaxLength = 100
        Me.txtPassportNo.Name = "txtPassportNo"
        Me.txtPassportNo.Size = New System.Drawing.Size(176, 20)
        Me.txtPassportNo.TabIndex = 32
        Me.txtPassportNo.Text = "txtPassportNo"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(288, 176)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(80, 16)
        Me.Label52.TabIndex = 31
        Me.Label52.Text = "Place of issue"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(288, 152)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(80, 16)
        Me.Label53.TabIndex = 30
        Me.Label53.Text = "Date of Issue"
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(288, 128)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(96, 16)
        Me.Label64.TabIndex = 29
        Me.Label64.Text = "Driver License"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(8, 176)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(96, 16)
        Me.Label61.TabIndex = 28
        Me.Label61.Text = "Place of issue"
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(8, 152)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(96, 16)
        Me.Label54.TabIndex = 27
        Me.Label54.Text = "Date of Issue"
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(8, 128)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(96, 16)
        Me.Label55.TabIndex = 26
        Me.Label55.Text = "Passport Number"
        '
        'txtAltGuarantorAddress
        '
        Me.txtAltGuarantorAddress.AcceptsReturn = True
        Me.txtAltGuarantorAddress.Location = New System.Drawing.Point(376, 56)
        Me.txtAltGuarantorAddress.MaxLength = 300
        Me.txtAltGuarantorAddress.Multiline = True
        Me.txtAltGuarantorAddress.Name = "txtAltGuarantorAddress"
        Me.txtAltGuarantorAddress.Size = New System.Drawing.Size(192, 72)
        Me.txtAltGuarantorAddress.TabIndex = 25
        Me.txtAltGuarantorAddress.Text = "txtAltGuarantorAddress"
        '
        'txtAltGuarantorName
        '
        Me.txtAltGuarantorName.Location = New System.Drawing.Point(376, 8)
        Me.txtAltGuarantorName.MaxLength = 100
        Me.txtAltGuarantorName.Name = "txtAltGuarantorName"
        Me.txtAltGuarantorName.Size = New System.Drawing.Size(192, 20)
        Me.txtAltGuarantorName.TabIndex = 24
        Me.txtAltGuarantorName.Text = "txtAltGuarantorName"
        '
        'txtGuarantorAddress
        '
        Me.txtGuarantorAddress.AcceptsReturn = True
        Me.txtGuarantorAddress.Location = New System.Drawing.Point(104, 56)
        Me.txtGuarantorAddress.MaxLength = 300
        Me.txtGuarantorAddress.Multiline = True
        Me.txtGuarantorAddress.Name = "txtGuarantorAddress"
        Me.txtGuarantorAddress.Size = New System.Drawing.Size(176, 72)
        Me.txtGuarantorAddress.TabIndex = 23
        Me.txtGuarantorAddress.Text = "txtGuarantorAddress"
        '
        'txtGuarantorContactNo
        '
        Me.txtGuarantorContactNo.Location = New System.Drawing.Point(104, 32)
        Me.txtGuarantorContactNo.MaxLength = 50
        Me.txtGuarantorContactNo.Name = "txtGuarantorContactNo"
        Me.txtGuarantorContactNo.Size = New System.Drawing.Size(176, 20)
        Me.txtGuarantorContactNo.TabIndex = 22
        Me.txtGuarantorContactNo.Text = "txtGuarantorContactNo"
        '
        'txtGuarantorName
        '
        Me.txtGuarantorName.Location = New System.Drawing.Point(104, 8)
        Me.txtGuarantorName.MaxLength = 100
        Me.txtGuarantorName.Name = "txtGuarantorName"
        Me.txtGuarantorName.Size = New System.Drawing.Size(176, 20)
        Me.txtGuarantorName.TabIndex = 21
        Me.txtGuarantorName.Text = "txtGuarantorName"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(8, 32)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(96, 16)
        Me.Label48.TabIndex = 20
        Me.Label48.Text = "Contact Number"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(288, 56)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(88, 16)
        Me.Label31.TabIndex = 19
        Me.Label31.Text = "(Local Address)"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(8, 56)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 16)
        Me.Label32.TabIndex = 18
        Me.Label32.Text = "Address"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(288, 8)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 16)
        Me.Label34.TabIndex = 17
        Me.Label34.Text = "(Local Name)"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(8, 8)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(96, 16)
        Me.Label35.TabIndex = 16
        Me.Label35.Text = "Guarantor Name"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnSelect)
        Me.GroupBox1.Controls.Add(Me.btnAdd)
        Me.GroupBox1.Controls.Add(Me.dgFollowUpItem)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(0, 232)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(584, 200)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Action Items / Deal Notes"
        '
        'btnSelect
        '
        Me.btnSelect.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSelect.Location = New System.Drawing.Point(488, 168)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 24)
        Me.btnSelect.TabIndex = 17
        Me.btnSelect.Text = "Select Item"
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnAdd.Location = New System.Drawing.Point(392, 168)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAdd.TabIndex = 16
        Me.btnAdd.Text = "New Item"
        '
        'dgFollowUpItem
        '
        Me.dgFollowUpItem.AllowNavigation = False
        Me.dgFollowUpItem.DataMember = ""
        Me.dgFollowUpItem.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgFollowUpItem.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgFollowUpItem.Location = New System.Drawing.Point(8, 16)
        Me.dgFollowUpItem.Name = "dgFollowUpItem"
        Me.dgFollowUpItem.Size = New System.Drawing.Size(568, 144)
        Me.dgFollowUpItem.TabIndex = 27
        Me.dgFollowUpItem.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgFollowUpItem
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridBoolColumn2, Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridBoolColumn1})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "tblFollowUpItem"
        '
        'DataGridBoolColumn2
        '
        Me.DataGridBoolColumn2.AllowNull = False
        Me.DataGridBoolColumn2.HeaderText = "Action Item"
        Me.DataGridBoolColumn2.MappingName = "IsActionItem"
        Me.DataGridBoolColumn2.NullText = ""
        Me.DataGridBoolColumn2.Width = 75
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = "dd/MM/yyyy"
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Action Date"
        Me.DataGridTextBoxColumn1.MappingName = "ActionDate"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 75
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Note"
        Me.DataGridTextBoxColumn2.MappingName = "ActionItem"
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.Width = 300
        '
        'DataGridBoolColumn1
        '
        Me.DataGridBoolColumn1.AllowNull = False
        Me.DataGridBoolColumn1.HeaderText = "Completed"
        Me.DataGridBoolColumn1.MappingName = "Completed"
        Me.DataGridBoolColumn1.NullText = ""
        Me.DataGridBoolColumn1.Width = 75
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(392, 440)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(488, 440)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 467)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(586, 20)
        Me.StatusBar1.TabIndex = 4
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 570
        '
        'frmEnquiryBook
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(586, 487)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEnquiryBook"
        Me.Text = "O.T.I.I.S -Enquiry-"
        Me.TabControl1.ResumeLayout(False)
        Me.tbpEnquiry.ResumeLayout(False)
        Me.tbpEnquiry.PerformLayout()
        Me.tbpServicePack.ResumeLayout(False)
        Me.tbpServicePack.PerformLayout()
        Me.tbpSuite.ResumeLayout(False)
        CType(Me.dgSuiteSelection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpAddress.ResumeLayout(False)
        Me.tbpAddress.PerformLayout()
        Me.tbpDeal.ResumeLayout(False)
        Me.tbpDeal.PerformLayout()
        Me.tbpImage.ResumeLayout(False)
        Me.tbpImage.PerformLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpGuarantor.ResumeLayout(False)
        Me.tbpGuarantor.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dgFollowUpItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
