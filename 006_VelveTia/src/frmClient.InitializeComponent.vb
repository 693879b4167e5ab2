Partial Public Class frmClient
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tbpClient = New System.Windows.Forms.TabPage
        Me.chkIsTaxExempted = New System.Windows.Forms.CheckBox
        Me.chkBadDebt = New System.Windows.Forms.CheckBox
        Me.txtTaxNumber = New System.Windows.Forms.TextBox
        Me.cboRate = New System.Windows.Forms.ComboBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.chkApplyWithHolding = New System.Windows.Forms.CheckBox
        Me.txtWithHoldingID = New System.Windows.Forms.TextBox
        Me.lblWithHoldingID = New System.Windows.Forms.Label
        Me.chkExcludeInterest = New System.Windows.Forms.CheckBox
        Me.chkSuspend = New System.Windows.Forms.CheckBox
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtAltLastname = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtLastName = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtAltFirstName = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.label19 = New System.Windows.Forms.Label
        Me.txtContactFax = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.cboClientType = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.cboLanguage = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtClientCode = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtAltCompanyName = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.label2 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtWebAddress = New System.Windows.Forms.TextBox
        Me.txtMobile = New System.Windows.Forms.TextBox
        Me.txtContactPhone = New System.Windows.Forms.TextBox
        Me.txtRegisteredNumber = New System.Windows.Forms.TextBox
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.txtAltAddressLine3 = New System.Windows.Forms.TextBox
        Me.txtAltAddressLine2 = New System.Windows.Forms.TextBox
        Me.txtAddressLine3 = New System.Windows.Forms.TextBox
        Me.txtAddressLine2 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtAltAddressLine1 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtAddressLine1 = New System.Windows.Forms.TextBox
        Me.label20 = New System.Windows.Forms.Label
        Me.txtPostCode = New System.Windows.Forms.TextBox
        Me.tbpContact = New System.Windows.Forms.TabPage
        Me.DGContact = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle4 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn16 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn14 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn15 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn17 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.btnEditContact = New System.Windows.Forms.Button
        Me.btnAddContact = New System.Windows.Forms.Button
        Me.tbpTenancy = New System.Windows.Forms.TabPage
        Me.tbpLease = New System.Windows.Forms.TabPage
        Me.chkShowPastLease = New System.Windows.Forms.CheckBox
        Me.btnSuiteDelete = New System.Windows.Forms.Button
        Me.btnWizard = New System.Windows.Forms.Button
        Me.btnNewSuite = New System.Windows.Forms.Button
        Me.btnViewLease = New System.Windows.Forms.Button
        Me.dgLease = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle7 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn28 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn29 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn30 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn31 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn32 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn33 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.tbpVirtual = New System.Windows.Forms.TabPage
        Me.chkShowPastVOAlloc = New System.Windows.Forms.CheckBox
        Me.btnVirtualWizard = New System.Windows.Forms.Button
        Me.btnVDelete = New System.Windows.Forms.Button
        Me.btnVAdd = New System.Windows.Forms.Button
        Me.btnVselect = New System.Windows.Forms.Button
        Me.dgVirtual = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle6 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn23 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn27 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn25 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn26 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn24 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.tbpRecurring = New System.Windows.Forms.TabPage
        Me.chkShowPastRecAlloc = New System.Windows.Forms.CheckBox
        Me.btnRecurringRemove = New System.Windows.Forms.Button
        Me.btnRecurringAdd = New System.Windows.Forms.Button
        Me.brnRecurringSelect = New System.Windows.Forms.Button
        Me.dgRecurringAllocation = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle2 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn7 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn8 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn9 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn10 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn11 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn19 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.tbpVLAN = New System.Windows.Forms.TabPage
        Me.chkShowPastVLANAlloc = New System.Windows.Forms.CheckBox
        Me.btnDeleteVLAN = New System.Windows.Forms.Button
        Me.btnAddVLAN = New System.Windows.Forms.Button
        Me.btnSelectVLAN = New System.Windows.Forms.Button
        Me.dgVLAN = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn6 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn4 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn5 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn18 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.tbpPayment = New System.Windows.Forms.TabPage
        Me.pnlProfile = New System.Windows.Forms.Panel
        Me.lblUpdateContent = New System.Windows.Forms.Label
        Me.lblUpdateTitle = New System.Windows.Forms.Label
        Me.lblNewTitle = New System.Windows.Forms.Label
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.lblNewContent = New System.Windows.Forms.Label
        Me.btnCreate = New System.Windows.Forms.Button
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.cboPaymentContact = New System.Windows.Forms.ComboBox
        Me.chkApplyPayment = New System.Windows.Forms.CheckBox
        Me.gbCreditCard = New System.Windows.Forms.GroupBox
        Me.pnlCreditCard = New System.Windows.Forms.Panel
        Me.txtCCAddress3 = New System.Windows.Forms.TextBox
        Me.txtCCAddress2 = New System.Windows.Forms.TextBox
        Me.txtCCAddress1 = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.txtCCPostCode = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.cboDebitDay = New System.Windows.Forms.ComboBox
        Me.cboState = New System.Windows.Forms.ComboBox
        Me.cboMonth = New System.Windows.Forms.ComboBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.cboCreditCardType = New System.Windows.Forms.ComboBox
        Me.cboISOCountry = New System.Windows.Forms.ComboBox
        Me.txtCardNumber = New System.Windows.Forms.TextBox
        Me.btnViewCC = New System.Windows.Forms.Button
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.txtCardHolder = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.cboYear = New System.Windows.Forms.ComboBox
        Me.txtCardID = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.gbDirectDebit = New System.Windows.Forms.GroupBox
        Me.txtGuichet = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.txtBankName = New System.Windows.Forms.TextBox
        Me.txtBSBNumber = New System.Windows.Forms.TextBox
        Me.txtAccountNo = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtAccountName = New System.Windows.Forms.TextBox
        Me.gbPayment = New System.Windows.Forms.GroupBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.cboPaymentType = New System.Windows.Forms.ComboBox
        Me.txtAmount = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.chkPayInvoiceAmt = New System.Windows.Forms.CheckBox
        Me.txtPaymentNote = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.tbpSubClient = New System.Windows.Forms.TabPage
        Me.btnViewSubClient = New System.Windows.Forms.Button
        Me.btnAddSubClient = New System.Windows.Forms.Button
        Me.dgSubClient = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle3 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn13 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn12 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.tbpGuarantor = New System.Windows.Forms.TabPage
        Me.dtpDLIssueDate = New System.Windows.Forms.DateTimePicker
        Me.dtpPPIssueDate = New System.Windows.Forms.DateTimePicker
        Me.txtDLIssuePlace = New System.Windows.Forms.TextBox
        Me.txtDriverLicense = New System.Windows.Forms.TextBox
        Me.txtPPIssuePlace = New System.Windows.Forms.TextBox
        Me.txtPassportNo = New System.Windows.Forms.TextBox
        Me.txtAltGuarantorAddress = New System.Windows.Forms.TextBox
        Me.txtAltGuarantorName = New System.Windows.Forms.TextBox
        Me.txtGuarantorAddress = New System.Windows.Forms.TextBox
        Me.txtGuarantorContactNo = New System.Windows.Forms.TextBox
        Me.txtGuarantorName = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.tbpImage = New System.Windows.Forms.TabPage
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtFilePath = New System.Windows.Forms.TextBox
        Me.picLogo = New System.Windows.Forms.PictureBox
        Me.btnUploadFile = New System.Windows.Forms.Button
        Me.tbpWorkSmart = New System.Windows.Forms.TabPage
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtWSAltAddr = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtWSBillingAddr = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtWSMainAddr = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtWSWebPage = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnIntercept = New System.Windows.Forms.Button
        Me.txtIntercept = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.btnConNSwitch = New System.Windows.Forms.Button
        Me.txtConNightSwitch = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtNightSwitch = New System.Windows.Forms.TextBox
        Me.txtPartition = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.cboNightMode = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.btnNSwitch = New System.Windows.Forms.Button
        Me.btnPartition = New System.Windows.Forms.Button
        Me.txtProfile = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtNote = New System.Windows.Forms.TextBox
        Me.txtWSEmail = New System.Windows.Forms.TextBox
        Me.btnWsPackage = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.Label72 = New System.Windows.Forms.Label
        Me.lblPercent = New System.Windows.Forms.Label
        Me.txtRentUp = New System.Windows.Forms.TextBox
        Me.rbtnRentUpToListPrice = New System.Windows.Forms.RadioButton
        Me.rbtnRentUp = New System.Windows.Forms.RadioButton
        Me.rbtnRentDefineAtEnd = New System.Windows.Forms.RadioButton
        Me.btnViewProspect = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.tbpClient.SuspendLayout()
        Me.tbpContact.SuspendLayout()
        CType(Me.DGContact, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpLease.SuspendLayout()
        CType(Me.dgLease, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpVirtual.SuspendLayout()
        CType(Me.dgVirtual, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpRecurring.SuspendLayout()
        CType(Me.dgRecurringAllocation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpVLAN.SuspendLayout()
        CType(Me.dgVLAN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpPayment.SuspendLayout()
        Me.pnlProfile.SuspendLayout()
        Me.gbCreditCard.SuspendLayout()
        Me.pnlCreditCard.SuspendLayout()
        Me.gbDirectDebit.SuspendLayout()
        Me.gbPayment.SuspendLayout()
        Me.tbpSubClient.SuspendLayout()
        CType(Me.dgSubClient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpGuarantor.SuspendLayout()
        Me.tbpImage.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpWorkSmart.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tbpClient)
        Me.TabControl1.Controls.Add(Me.tbpContact)
        Me.TabControl1.Controls.Add(Me.tbpTenancy)
        Me.TabControl1.Controls.Add(Me.tbpLease)
        Me.TabControl1.Controls.Add(Me.tbpVirtual)
        Me.TabControl1.Controls.Add(Me.tbpRecurring)
        Me.TabControl1.Controls.Add(Me.tbpVLAN)
        Me.TabControl1.Controls.Add(Me.tbpPayment)
        Me.TabControl1.Controls.Add(Me.tbpSubClient)
        Me.TabControl1.Controls.Add(Me.tbpGuarantor)
        Me.TabControl1.Controls.Add(Me.tbpImage)
        Me.TabControl1.Controls.Add(Me.tbpWorkSmart)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(669, 466)
        Me.TabControl1.TabIndex = 0
        '
        'tbpClient
        '
        Me.tbpClient.Controls.Add(Me.chkIsTaxExempted)
        Me.tbpClient.Controls.Add(Me.chkBadDebt)
        Me.tbpClient.Controls.Add(Me.txtTaxNumber)
        Me.tbpClient.Controls.Add(Me.cboRate)
        Me.tbpClient.Controls.Add(Me.Label65)
        Me.tbpClient.Controls.Add(Me.chkApplyWithHolding)
        Me.tbpClient.Controls.Add(Me.txtWithHoldingID)
        Me.tbpClient.Controls.Add(Me.lblWithHoldingID)
        Me.tbpClient.Controls.Add(Me.chkExcludeInterest)
        Me.tbpClient.Controls.Add(Me.chkSuspend)
        Me.tbpClient.Controls.Add(Me.txtTitle)
        Me.tbpClient.Controls.Add(Me.Label36)
        Me.tbpClient.Controls.Add(Me.Label21)
        Me.tbpClient.Controls.Add(Me.txtAltLastname)
        Me.tbpClient.Controls.Add(Me.Label1)
        Me.tbpClient.Controls.Add(Me.txtLastName)
        Me.tbpClient.Controls.Add(Me.Label11)
        Me.tbpClient.Controls.Add(Me.txtAltFirstName)
        Me.tbpClient.Controls.Add(Me.Label3)
        Me.tbpClient.Controls.Add(Me.Label4)
        Me.tbpClient.Controls.Add(Me.txtFirstName)
        Me.tbpClient.Controls.Add(Me.label19)
        Me.tbpClient.Controls.Add(Me.txtContactFax)
        Me.tbpClient.Controls.Add(Me.Label18)
        Me.tbpClient.Controls.Add(Me.cboClientType)
        Me.tbpClient.Controls.Add(Me.Label12)
        Me.tbpClient.Controls.Add(Me.cboLanguage)
        Me.tbpClient.Controls.Add(Me.Label5)
        Me.tbpClient.Controls.Add(Me.txtClientCode)
        Me.tbpClient.Controls.Add(Me.Label16)
        Me.tbpClient.Controls.Add(Me.Label13)
        Me.tbpClient.Controls.Add(Me.txtAltCompanyName)
        Me.tbpClient.Controls.Add(Me.Label10)
        Me.tbpClient.Controls.Add(Me.Label9)
        Me.tbpClient.Controls.Add(Me.Label8)
        Me.tbpClient.Controls.Add(Me.Label7)
        Me.tbpClient.Controls.Add(Me.Label6)
        Me.tbpClient.Controls.Add(Me.label2)
        Me.tbpClient.Controls.Add(Me.txtEmail)
        Me.tbpClient.Controls.Add(Me.txtWebAddress)
        Me.tbpClient.Controls.Add(Me.txtMobile)
        Me.tbpClient.Controls.Add(Me.txtContactPhone)
        Me.tbpClient.Controls.Add(Me.txtRegisteredNumber)
        Me.tbpClient.Controls.Add(Me.txtCompanyName)
        Me.tbpClient.Controls.Add(Me.txtAltAddressLine3)
        Me.tbpClient.Controls.Add(Me.txtAltAddressLine2)
        Me.tbpClient.Controls.Add(Me.txtAddressLine3)
        Me.tbpClient.Controls.Add(Me.txtAddressLine2)
        Me.tbpClient.Controls.Add(Me.Label15)
        Me.tbpClient.Controls.Add(Me.txtAltAddressLine1)
        Me.tbpClient.Controls.Add(Me.Label14)
        Me.tbpClient.Controls.Add(Me.txtAddressLine1)
        Me.tbpClient.Controls.Add(Me.label20)
        Me.tbpClient.Controls.Add(Me.txtPostCode)
        Me.tbpClient.Location = New System.Drawing.Point(4, 23)
        Me.tbpClient.Name = "tbpClient"
        Me.tbpClient.Size = New System.Drawing.Size(661, 439)
        Me.tbpClient.TabIndex = 2
        Me.tbpClient.Text = "Client"
        Me.tbpClient.UseVisualStyleBackColor = True
        '
        'chkIsTaxExempted
        '
        Me.chkIsTaxExempted.Location = New System.Drawing.Point(206, 34)
        Me.chkIsTaxExempted.Name = "chkIsTaxExempted"
        Me.chkIsTaxExempted.Size = New System.Drawing.Size(110, 16)
        Me.chkIsTaxExempted.TabIndex = 55
        Me.chkIsTaxExempted.Text = "Tax Exemption"
        '
        'chkBadDebt
        '
        Me.chkBadDebt.Location = New System.Drawing.Point(571, 262)
        Me.chkBadDebt.Name = "chkBadDebt"
        Me.chkBadDebt.Size = New System.Drawing.Size(72, 16)
        Me.chkBadDebt.TabIndex = 54
        Me.chkBadDebt.Text = "Bad Debt"
        '
        'txtTaxNumber
        '
        Me.txtTaxNumber.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTaxNumber.Location = New System.Drawing.Point(408, 287)
        Me.txtTaxNumber.MaxLength = 30
        Me.txtTaxNumber.Name = "txtTaxNumber"
        Me.txtTaxNumber.Size = New System.Drawing.Size(104, 20)
        Me.txtTaxNumber.TabIndex = 53
        Me.txtTaxNumber.Text = "txtTaxNumber"
        '
        'cboRate
        '
        Me.cboRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRate.Location = New System.Drawing.Point(600, 287)
        Me.cboRate.Name = "cboRate"
        Me.cboRate.Size = New System.Drawing.Size(52, 22)
        Me.cboRate.TabIndex = 52
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(515, 291)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(72, 16)
        Me.Label65.TabIndex = 51
        Me.Label65.Text = "Affinity Rate"
        '
        'chkApplyWithHolding
        '
        Me.chkApplyWithHolding.Location = New System.Drawing.Point(518, 318)
        Me.chkApplyWithHolding.Name = "chkApplyWithHolding"
        Me.chkApplyWithHolding.Size = New System.Drawing.Size(104, 16)
        Me.chkApplyWithHolding.TabIndex = 50
        Me.chkApplyWithHolding.Text = "Apply W/H Tax"
        '
        'txtWithHoldingID
        '
        Me.txtWithHoldingID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtWithHoldingID.Location = New System.Drawing.Point(408, 315)
        Me.txtWithHoldingID.MaxLength = 13
        Me.txtWithHoldingID.Name = "txtWithHoldingID"
        Me.txtWithHoldingID.Size = New System.Drawing.Size(104, 20)
        Me.txtWithHoldingID.TabIndex = 49
        Me.txtWithHoldingID.Text = "txtWithHoldingID"
        '
        'lblWithHoldingID
        '
        Me.lblWithHoldingID.Location = New System.Drawing.Point(328, 319)
        Me.lblWithHoldingID.Name = "lblWithHoldingID"
        Me.lblWithHoldingID.Size = New System.Drawing.Size(96, 16)
        Me.lblWithHoldingID.TabIndex = 48
        Me.lblWithHoldingID.Text = "WithHolding ID:"
        '
        'chkExcludeInterest
        '
        Me.chkExcludeInterest.Location = New System.Drawing.Point(411, 262)
        Me.chkExcludeInterest.Name = "chkExcludeInterest"
        Me.chkExcludeInterest.Size = New System.Drawing.Size(88, 16)
        Me.chkExcludeInterest.TabIndex = 47
        Me.chkExcludeInterest.Text = "Exc. Interest"
        '
        'chkSuspend
        '
        Me.chkSuspend.Location = New System.Drawing.Point(499, 262)
        Me.chkSuspend.Name = "chkSuspend"
        Me.chkSuspend.Size = New System.Drawing.Size(72, 16)
        Me.chkSuspend.TabIndex = 46
        Me.chkSuspend.Text = " Suspend"
        '
        'txtTitle
        '
        Me.txtTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTitle.Location = New System.Drawing.Point(112, 33)
        Me.txtTitle.MaxLength = 15
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ReadOnly = True
        Me.txtTitle.Size = New System.Drawing.Size(88, 20)
        Me.txtTitle.TabIndex = 1
        Me.txtTitle.Text = "txtTitle"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(8, 41)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(96, 16)
        Me.Label36.TabIndex = 45
        Me.Label36.Text = "Title: (Mr, Mrs etc)"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 141)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 16)
        Me.Label21.TabIndex = 27
        Me.Label21.Text = "Last Name (Local)"
        '
        'txtAltLastname
        '
        Me.txtAltLastname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAltLastname.Location = New System.Drawing.Point(112, 133)
        Me.txtAltLastname.MaxLength = 50
        Me.txtAltLastname.Name = "txtAltLastname"
        Me.txtAltLastname.ReadOnly = True
        Me.txtAltLastname.Size = New System.Drawing.Size(204, 20)
        Me.txtAltLastname.TabIndex = 5
        Me.txtAltLastname.Text = "txtAltLastname"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 91)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Last Name:"
        '
        'txtLastName
        '
        Me.txtLastName.BackColor = System.Drawing.SystemColors.Control
        Me.txtLastName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLastName.Location = New System.Drawing.Point(112, 83)
        Me.txtLastName.MaxLength = 50
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.ReadOnly = True
        Me.txtLastName.Size = New System.Drawing.Size(204, 20)
        Me.txtLastName.TabIndex = 3
        Me.txtLastName.Text = "txtLastName"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 116)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 16)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "First Name (Local)"
        '
        'txtAltFirstName
        '
        Me.txtAltFirstName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAltFirstName.Location = New System.Drawing.Point(112, 108)
        Me.txtAltFirstName.MaxLength = 50
        Me.txtAltFirstName.Name = "txtAltFirstName"
        Me.txtAltFirstName.ReadOnly = True
        Me.txtAltFirstName.Size = New System.Drawing.Size(204, 20)
        Me.txtAltFirstName.TabIndex = 4
        Me.txtAltFirstName.Text = "txtAltFirstName"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(328, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Address"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "First Name:"
        '
        'txtFirstName
        '
        Me.txtFirstName.BackColor = System.Drawing.SystemColors.Control
        Me.txtFirstName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFirstName.Location = New System.Drawing.Point(112, 58)
        Me.txtFirstName.MaxLength = 50
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.ReadOnly = True
        Me.txtFirstName.Size = New System.Drawing.Size(204, 20)
        Me.txtFirstName.TabIndex = 2
        Me.txtFirstName.Text = "txtFirstName"
        '
        'label19
        '
        Me.label19.Location = New System.Drawing.Point(328, 232)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(72, 16)
        Me.label19.TabIndex = 41
        Me.label19.Text = "Contact Fax:"
        '
        'txtContactFax
        '
        Me.txtContactFax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtContactFax.Location = New System.Drawing.Point(411, 233)
        Me.txtContactFax.MaxLength = 20
        Me.txtContactFax.Name = "txtContactFax"
        Me.txtContactFax.ReadOnly = True
        Me.txtContactFax.Size = New System.Drawing.Size(244, 20)
        Me.txtContactFax.TabIndex = 22
        Me.txtContactFax.Text = "txtContactFax"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(328, 291)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 16)
        Me.Label18.TabIndex = 42
        Me.Label18.Text = "Tax/VAT No"
        '
        'cboClientType
        '
        Me.cboClientType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClientType.Location = New System.Drawing.Point(112, 283)
        Me.cboClientType.Name = "cboClientType"
        Me.cboClientType.Size = New System.Drawing.Size(204, 22)
        Me.cboClientType.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 291)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 16)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "Client Type"
        '
        'cboLanguage
        '
        Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLanguage.Enabled = False
        Me.cboLanguage.Location = New System.Drawing.Point(112, 310)
        Me.cboLanguage.Name = "cboLanguage"
        Me.cboLanguage.Size = New System.Drawing.Size(204, 22)
        Me.cboLanguage.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 316)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Language:"
        '
        'txtClientCode
        '
        Me.txtClientCode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtClientCode.Location = New System.Drawing.Point(112, 8)
        Me.txtClientCode.MaxLength = 6
        Me.txtClientCode.Name = "txtClientCode"
        Me.txtClientCode.ReadOnly = True
        Me.txtClientCode.Size = New System.Drawing.Size(88, 20)
        Me.txtClientCode.TabIndex = 0
        Me.txtClientCode.Text = "txtClientCode"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 191)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 16)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "(Local Language)"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 166)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 16)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "Company Name:"
        '
        'txtAltCompanyName
        '
        Me.txtAltCompanyName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAltCompanyName.Location = New System.Drawing.Point(112, 183)
        Me.txtAltCompanyName.MaxLength = 100
        Me.txtAltCompanyName.Name = "txtAltCompanyName"
        Me.txtAltCompanyName.ReadOnly = True
        Me.txtAltCompanyName.Size = New System.Drawing.Size(204, 20)
        Me.txtAltCompanyName.TabIndex = 7
        Me.txtAltCompanyName.Text = "txtAltCompanyName"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(328, 184)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 16)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "Email:"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(328, 208)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 16)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "Web Address:"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 266)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 16)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "Contact Mobile:"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 241)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 16)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "Contact Phone:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 16)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "Registered No:"
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(8, 16)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(72, 16)
        Me.label2.TabIndex = 23
        Me.label2.Text = "Client Code:"
        '
        'txtEmail
        '
        Me.txtEmail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtEmail.Location = New System.Drawing.Point(408, 183)
        Me.txtEmail.MaxLength = 50
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ReadOnly = True
        Me.txtEmail.Size = New System.Drawing.Size(244, 20)
        Me.txtEmail.TabIndex = 20
        Me.txtEmail.Text = "txtEmail"
        '
        'txtWebAddress
        '
        Me.txtWebAddress.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtWebAddress.Location = New System.Drawing.Point(408, 208)
        Me.txtWebAddress.MaxLength = 100
        Me.txtWebAddress.Name = "txtWebAddress"
        Me.txtWebAddress.ReadOnly = True
        Me.txtWebAddress.Size = New System.Drawing.Size(244, 20)
        Me.txtWebAddress.TabIndex = 21
        Me.txtWebAddress.Text = "txtWebAddress"
        '
        'txtMobile
        '
        Me.txtMobile.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMobile.Location = New System.Drawing.Point(112, 258)
        Me.txtMobile.MaxLength = 20
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.ReadOnly = True
        Me.txtMobile.Size = New System.Drawing.Size(204, 20)
        Me.txtMobile.TabIndex = 10
        Me.txtMobile.Text = "txtMobile"
        '
        'txtContactPhone
        '
        Me.txtContactPhone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtContactPhone.Location = New System.Drawing.Point(112, 233)
        Me.txtContactPhone.MaxLength = 20
        Me.txtContactPhone.Name = "txtContactPhone"
        Me.txtContactPhone.ReadOnly = True
        Me.txtContactPhone.Size = New System.Drawing.Size(204, 20)
        Me.txtContactPhone.TabIndex = 9
        Me.txtContactPhone.Text = "txtContactPhone"
        '
        'txtRegisteredNumber
        '
        Me.txtRegisteredNumber.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtRegisteredNumber.Location = New System.Drawing.Point(112, 208)
        Me.txtRegisteredNumber.MaxLength = 20
        Me.txtRegisteredNumber.Name = "txtRegisteredNumber"
        Me.txtRegisteredNumber.ReadOnly = True
        Me.txtRegisteredNumber.Size = New System.Drawing.Size(204, 20)
        Me.txtRegisteredNumber.TabIndex = 8
        Me.txtRegisteredNumber.Text = "txtRegisteredNumber"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCompanyName.Location = New System.Drawing.Point(112, 158)
        Me.txtCompanyName.MaxLength = 100
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.ReadOnly = True
        Me.txtCompanyName.Size = New System.Drawing.Size(204, 20)
        Me.txtCompanyName.TabIndex = 6
        Me.txtCompanyName.Text = "txtCompanyName"
        '
        'txtAltAddressLine3
        '
        Me.txtAltAddressLine3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAltAddressLine3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAltAddressLine3.Location = New System.Drawing.Point(408, 133)
        Me.txtAltAddressLine3.MaxLength = 100
        Me.txtAltAddressLine3.Multiline = True
        Me.txtAltAddressLine3.Name = "txtAltAddressLine3"
        Me.txtAltAddressLine3.ReadOnly = True
        Me.txtAltAddressLine3.Size = New System.Drawing.Size(244, 20)
        Me.txtAltAddressLine3.TabIndex = 18
        Me.txtAltAddressLine3.Text = "txtAltAddressLine3"
        '
        'txtAltAddressLine2
        '
        Me.txtAltAddressLine2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAltAddressLine2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAltAddressLine2.Location = New System.Drawing.Point(408, 108)
        Me.txtAltAddressLine2.MaxLength = 100
        Me.txtAltAddressLine2.Multiline = True
        Me.txtAltAddressLine2.Name = "txtAltAddressLine2"
        Me.txtAltAddressLine2.ReadOnly = True
        Me.txtAltAddressLine2.Size = New System.Drawing.Size(244, 20)
        Me.txtAltAddressLine2.TabIndex = 17
        Me.txtAltAddressLine2.Text = "txtAltAddressLine2"
        '
        'txtAddressLine3
        '
        Me.txtAddressLine3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAddressLine3.Location = New System.Drawing.Point(408, 58)
        Me.txtAddressLine3.MaxLength = 100
        Me.txtAddressLine3.Multiline = True
        Me.txtAddressLine3.Name = "txtAddressLine3"
        Me.txtAddressLine3.ReadOnly = True
        Me.txtAddressLine3.Size = New System.Drawing.Size(244, 20)
        Me.txtAddressLine3.TabIndex = 15
        Me.txtAddressLine3.Text = "txtAddressLine3"
        '
        'txtAddressLine2
        '
        Me.txtAddressLine2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAddressLine2.Location = New System.Drawing.Point(408, 33)
        Me.txtAddressLine2.MaxLength = 100
        Me.txtAddressLine2.Multiline = True
        Me.txtAddressLine2.Name = "txtAddressLine2"
        Me.txtAddressLine2.ReadOnly = True
        Me.txtAddressLine2.Size = New System.Drawing.Size(244, 20)
        Me.txtAddressLine2.TabIndex = 14
        Me.txtAddressLine2.Text = "txtAddressLine2"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(328, 83)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 16)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "(Local)"
        '
        'txtAltAddressLine1
        '
        Me.txtAltAddressLine1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAltAddressLine1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAltAddressLine1.Location = New System.Drawing.Point(408, 83)
        Me.txtAltAddressLine1.MaxLength = 100
        Me.txtAltAddressLine1.Multiline = True
        Me.txtAltAddressLine1.Name = "txtAltAddressLine1"
        Me.txtAltAddressLine1.ReadOnly = True
        Me.txtAltAddressLine1.Size = New System.Drawing.Size(244, 20)
        Me.txtAltAddressLine1.TabIndex = 16
        Me.txtAltAddressLine1.Text = "txtAltAddressLine1"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(328, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 16)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Address"
        '
        'txtAddressLine1
        '
        Me.txtAddressLine1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAddressLine1.Location = New System.Drawing.Point(408, 8)
        Me.txtAddressLine1.MaxLength = 100
        Me.txtAddressLine1.Multiline = True
        Me.txtAddressLine1.Name = "txtAddressLine1"
        Me.txtAddressLine1.ReadOnly = True
        Me.txtAddressLine1.Size = New System.Drawing.Size(244, 20)
        Me.txtAddressLine1.TabIndex = 13
        Me.txtAddressLine1.Text = "txtAddressLine1"
        '
        'label20
        '
        Me.label20.Location = New System.Drawing.Point(328, 160)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(72, 16)
        Me.label20.TabIndex = 38
        Me.label20.Text = "Post Code"
        '
        'txtPostCode
        '
        Me.txtPostCode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPostCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtPostCode.Location = New System.Drawing.Point(408, 158)
        Me.txtPostCode.MaxLength = 10
        Me.txtPostCode.Multiline = True
        Me.txtPostCode.Name = "txtPostCode"
        Me.txtPostCode.ReadOnly = True
        Me.txtPostCode.Size = New System.Drawing.Size(244, 20)
        Me.txtPostCode.TabIndex = 19
        Me.txtPostCode.Text = "txtPostCode"
        '
        'tbpContact
        '
        Me.tbpContact.Controls.Add(Me.DGContact)
        Me.tbpContact.Controls.Add(Me.btnEditContact)
        Me.tbpContact.Controls.Add(Me.btnAddContact)
        Me.tbpContact.Location = New System.Drawing.Point(4, 22)
        Me.tbpContact.Name = "tbpContact"
        Me.tbpContact.Size = New System.Drawing.Size(661, 440)
        Me.tbpContact.TabIndex = 4
        Me.tbpContact.Text = "Contacts"
        Me.tbpContact.UseVisualStyleBackColor = True
        '
        'DGContact
        '
        Me.DGContact.AllowNavigation = False
        Me.DGContact.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGContact.DataMember = ""
        Me.DGContact.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DGContact.Location = New System.Drawing.Point(8, 8)
        Me.DGContact.Name = "DGContact"
        Me.DGContact.ReadOnly = True
        Me.DGContact.Size = New System.Drawing.Size(647, 302)
        Me.DGContact.TabIndex = 5
        Me.DGContact.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle4})
        '
        'DataGridTableStyle4
        '
        Me.DataGridTableStyle4.DataGrid = Me.DGContact
        Me.DataGridTableStyle4.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn16, Me.DataGridTextBoxColumn14, Me.DataGridTextBoxColumn15, Me.DataGridTextBoxColumn17})
        Me.DataGridTableStyle4.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle4.MappingName = "tblContact"
        Me.DataGridTableStyle4.ReadOnly = True
        '
        'DataGridTextBoxColumn16
        '
        Me.DataGridTextBoxColumn16.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn16.Format = ""
        Me.DataGridTextBoxColumn16.FormatInfo = Nothing
        Me.DataGridTextBoxColumn16.HeaderText = "Contact No"
        Me.DataGridTextBoxColumn16.MappingName = "ContactNo"
        Me.DataGridTextBoxColumn16.NullText = ""
        Me.DataGridTextBoxColumn16.ReadOnly = True
        Me.DataGridTextBoxColumn16.Width = 60
        '
        'DataGridTextBoxColumn14
        '
        Me.DataGridTextBoxColumn14.Format = ""
        Me.DataGridTextBoxColumn14.FormatInfo = Nothing
        Me.DataGridTextBoxColumn14.HeaderText = "Firstname"
        Me.DataGridTextBoxColumn14.MappingName = "Firstname"
        Me.DataGridTextBoxColumn14.NullText = ""
        Me.DataGridTextBoxColumn14.ReadOnly = True
        Me.DataGridTextBoxColumn14.Width = 120
        '
        'DataGridTextBoxColumn15
        '
        Me.DataGridTextBoxColumn15.Format = ""
        Me.DataGridTextBoxColumn15.FormatInfo = Nothing
        Me.DataGridTextBoxColumn15.HeaderText = "Lastname"
        Me.DataGridTextBoxColumn15.MappingName = "Lastname"
        Me.DataGridTextBoxColumn15.NullText = ""
        Me.DataGridTextBoxColumn15.ReadOnly = True
        Me.DataGridTextBoxColumn15.Width = 120
        '
        'DataGridTextBoxColumn17
        '
        Me.DataGridTextBoxColumn17.Format = ""
        Me.DataGridTextBoxColumn17.FormatInfo = Nothing
        Me.DataGridTextBoxColumn17.HeaderText = "Contact Mobile"
        Me.DataGridTextBoxColumn17.MappingName = "ContactMobile"
        Me.DataGridTextBoxColumn17.NullText = ""
        Me.DataGridTextBoxColumn17.Width = 120
        '
        'btnEditContact
        '
        Me.btnEditContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditContact.Location = New System.Drawing.Point(567, 316)
        Me.btnEditContact.Name = "btnEditContact"
        Me.btnEditContact.Size = New System.Drawing.Size(88, 24)
        Me.btnEditContact.TabIndex = 45
        Me.btnEditContact.Text = "Select"
        '
        'btnAddContact
        '
        Me.btnAddContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddContact.Location = New System.Drawing.Point(471, 316)
        Me.btnAddContact.Name = "btnAddContact"
        Me.btnAddContact.Size = New System.Drawing.Size(88, 24)
        Me.btnAddContact.TabIndex = 44
        Me.btnAddContact.Text = "New"
        Me.btnAddContact.Visible = False
        '
        'tbpTenancy
        '
        Me.tbpTenancy.Location = New System.Drawing.Point(4, 22)
        Me.tbpTenancy.Name = "tbpTenancy"
        Me.tbpTenancy.Size = New System.Drawing.Size(661, 440)
        Me.tbpTenancy.TabIndex = 13
        Me.tbpTenancy.Text = "Tenancy"
        Me.tbpTenancy.UseVisualStyleBackColor = True
        '
        'tbpLease
        '
        Me.tbpLease.Controls.Add(Me.chkShowPastLease)
        Me.tbpLease.Controls.Add(Me.btnSuiteDelete)
        Me.tbpLease.Controls.Add(Me.btnWizard)
        Me.tbpLease.Controls.Add(Me.btnNewSuite)
        Me.tbpLease.Controls.Add(Me.btnViewLease)
        Me.tbpLease.Controls.Add(Me.dgLease)
        Me.tbpLease.Location = New System.Drawing.Point(4, 22)
        Me.tbpLease.Name = "tbpLease"
        Me.tbpLease.Size = New System.Drawing.Size(661, 440)
        Me.tbpLease.TabIndex = 5
        Me.tbpLease.Text = "Suite"
        Me.tbpLease.UseVisualStyleBackColor = True
        '
        'chkShowPastLease
        '
        Me.chkShowPastLease.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkShowPastLease.Location = New System.Drawing.Point(8, 314)
        Me.chkShowPastLease.Name = "chkShowPastLease"
        Me.chkShowPastLease.Size = New System.Drawing.Size(192, 16)
        Me.chkShowPastLease.TabIndex = 29
        Me.chkShowPastLease.Text = "Show Terminated allocations"
        '
        'btnSuiteDelete
        '
        Me.btnSuiteDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSuiteDelete.Location = New System.Drawing.Point(479, 313)
        Me.btnSuiteDelete.Name = "btnSuiteDelete"
        Me.btnSuiteDelete.Size = New System.Drawing.Size(88, 24)
        Me.btnSuiteDelete.TabIndex = 20
        Me.btnSuiteDelete.Text = "Delete"
        '
        'btnWizard
        '
        Me.btnWizard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnWizard.Location = New System.Drawing.Point(383, 313)
        Me.btnWizard.Name = "btnWizard"
        Me.btnWizard.Size = New System.Drawing.Size(88, 24)
        Me.btnWizard.TabIndex = 17
        Me.btnWizard.Text = "Wizard"
        '
        'btnNewSuite
        '
        Me.btnNewSuite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNewSuite.Location = New System.Drawing.Point(287, 313)
        Me.btnNewSuite.Name = "btnNewSuite"
        Me.btnNewSuite.Size = New System.Drawing.Size(88, 24)
        Me.btnNewSuite.TabIndex = 18
        Me.btnNewSuite.Text = "New"
        '
        'btnViewLease
        '
        Me.btnViewLease.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnViewLease.Location = New System.Drawing.Point(575, 313)
        Me.btnViewLease.Name = "btnViewLease"
        Me.btnViewLease.Size = New System.Drawing.Size(80, 24)
        Me.btnViewLease.TabIndex = 19
        Me.btnViewLease.Text = "Select"
        '
        'dgLease
        '
        Me.dgLease.AllowNavigation = False
        Me.dgLease.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgLease.DataMember = ""
        Me.dgLease.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgLease.Location = New System.Drawing.Point(8, 8)
        Me.dgLease.Name = "dgLease"
        Me.dgLease.ReadOnly = True
        Me.dgLease.Size = New System.Drawing.Size(647, 297)
        Me.dgLease.TabIndex = 0
        Me.dgLease.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle7})
        '
        'DataGridTableStyle7
        '
        Me.DataGridTableStyle7.DataGrid = Me.dgLease
        Me.DataGridTableStyle7.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn28, Me.DataGridTextBoxColumn29, Me.DataGridTextBoxColumn30, Me.DataGridTextBoxColumn31, Me.DataGridTextBoxColumn32, Me.DataGridTextBoxColumn33})
        Me.DataGridTableStyle7.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle7.MappingName = "tblLease"
        Me.DataGridTableStyle7.ReadOnly = True
        '
        'DataGridTextBoxColumn28
        '
        Me.DataGridTextBoxColumn28.Format = ""
        Me.DataGridTextBoxColumn28.FormatInfo = Nothing
        Me.DataGridTextBoxColumn28.HeaderText = "Suite No"
        Me.DataGridTextBoxColumn28.MappingName = "SuiteNo"
        Me.DataGridTextBoxColumn28.NullText = ""
        Me.DataGridTextBoxColumn28.ReadOnly = True
        Me.DataGridTextBoxColumn28.Width = 75
        '
        'DataGridTextBoxColumn29
        '
        Me.DataGridTextBoxColumn29.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn29.Format = "N"
        Me.DataGridTextBoxColumn29.FormatInfo = Nothing
        Me.DataGridTextBoxColumn29.HeaderText = "List Price"
        Me.DataGridTextBoxColumn29.MappingName = "ListPrice"
        Me.DataGridTextBoxColumn29.NullText = ""
        Me.DataGridTextBoxColumn29.ReadOnly = True
        Me.DataGridTextBoxColumn29.Width = 75
        '
        'DataGridTextBoxColumn30
        '
        Me.DataGridTextBoxColumn30.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn30.Format = "N"
        Me.DataGridTextBoxColumn30.FormatInfo = Nothing
        Me.DataGridTextBoxColumn30.HeaderText = "Price"
        Me.DataGridTextBoxColumn30.MappingName = "Price"
        Me.DataGridTextBoxColumn30.ReadOnly = True
        Me.DataGridTextBoxColumn30.Width = 75
        '
        'DataGridTextBoxColumn31
        '
        Me.DataGridTextBoxColumn31.Format = "d"
        Me.DataGridTextBoxColumn31.FormatInfo = Nothing
        Me.DataGridTextBoxColumn31.HeaderText = "Start Date"
        Me.DataGridTextBoxColumn31.MappingName = "StartDate"
        Me.DataGridTextBoxColumn31.NullText = ""
        Me.DataGridTextBoxColumn31.ReadOnly = True
        Me.DataGridTextBoxColumn31.Width = 90
        '
        'DataGridTextBoxColumn32
        '
        Me.DataGridTextBoxColumn32.Format = "d"
        Me.DataGridTextBoxColumn32.FormatInfo = Nothing
        Me.DataGridTextBoxColumn32.HeaderText = "End Date"
        Me.DataGridTextBoxColumn32.MappingName = "EndDate"
        Me.DataGridTextBoxColumn32.NullText = "Ongoing"
        Me.DataGridTextBoxColumn32.ReadOnly = True
        Me.DataGridTextBoxColumn32.Width = 90
        '
        'DataGridTextBoxColumn33
        '
        Me.DataGridTextBoxColumn33.Format = ""
        Me.DataGridTextBoxColumn33.FormatInfo = Nothing
        Me.DataGridTextBoxColumn33.HeaderText = "Renew Date"
        Me.DataGridTextBoxColumn33.MappingName = "RenewDate2"
        Me.DataGridTextBoxColumn33.NullText = ""
        Me.DataGridTextBoxColumn33.ReadOnly = True
        Me.DataGridTextBoxColumn33.Width = 90
        '
        'tbpVirtual
        '
        Me.tbpVirtual.Controls.Add(Me.chkShowPastVOAlloc)
        Me.tbpVirtual.Controls.Add(Me.btnVirtualWizard)
        Me.tbpVirtual.Controls.Add(Me.btnVDelete)
        Me.tbpVirtual.Controls.Add(Me.btnVAdd)
        Me.tbpVirtual.Controls.Add(Me.btnVselect)
        Me.tbpVirtual.Controls.Add(Me.dgVirtual)
        Me.tbpVirtual.Location = New System.Drawing.Point(4, 22)
        Me.tbpVirtual.Name = "tbpVirtual"
        Me.tbpVirtual.Size = New System.Drawing.Size(661, 440)
        Me.tbpVirtual.TabIndex = 6
        Me.tbpVirtual.Text = "Virtual"
        Me.tbpVirtual.UseVisualStyleBackColor = True
        '
        'chkShowPastVOAlloc
        '
        Me.chkShowPastVOAlloc.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkShowPastVOAlloc.Location = New System.Drawing.Point(8, 317)
        Me.chkShowPastVOAlloc.Name = "chkShowPastVOAlloc"
        Me.chkShowPastVOAlloc.Size = New System.Drawing.Size(192, 16)
        Me.chkShowPastVOAlloc.TabIndex = 28
        Me.chkShowPastVOAlloc.Text = "Show Terminated allocations"
        '
        'btnVirtualWizard
        '
        Me.btnVirtualWizard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVirtualWizard.Location = New System.Drawing.Point(375, 316)
        Me.btnVirtualWizard.Name = "btnVirtualWizard"
        Me.btnVirtualWizard.Size = New System.Drawing.Size(88, 24)
        Me.btnVirtualWizard.TabIndex = 27
        Me.btnVirtualWizard.Text = "Wizard"
        '
        'btnVDelete
        '
        Me.btnVDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVDelete.Location = New System.Drawing.Point(471, 316)
        Me.btnVDelete.Name = "btnVDelete"
        Me.btnVDelete.Size = New System.Drawing.Size(88, 24)
        Me.btnVDelete.TabIndex = 26
        Me.btnVDelete.Text = "Delete"
        '
        'btnVAdd
        '
        Me.btnVAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVAdd.Location = New System.Drawing.Point(279, 316)
        Me.btnVAdd.Name = "btnVAdd"
        Me.btnVAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnVAdd.TabIndex = 21
        Me.btnVAdd.Text = "New"
        '
        'btnVselect
        '
        Me.btnVselect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVselect.Location = New System.Drawing.Point(567, 316)
        Me.btnVselect.Name = "btnVselect"
        Me.btnVselect.Size = New System.Drawing.Size(88, 24)
        Me.btnVselect.TabIndex = 22
        Me.btnVselect.Text = "Select"
        '
        'dgVirtual
        '
        Me.dgVirtual.AllowNavigation = False
        Me.dgVirtual.AllowSorting = False
        Me.dgVirtual.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgVirtual.DataMember = ""
        Me.dgVirtual.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgVirtual.Location = New System.Drawing.Point(0, 8)
        Me.dgVirtual.Name = "dgVirtual"
        Me.dgVirtual.ReadOnly = True
        Me.dgVirtual.Size = New System.Drawing.Size(655, 302)
        Me.dgVirtual.TabIndex = 2
        Me.dgVirtual.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle6})
        '
        'DataGridTableStyle6
        '
        Me.DataGridTableStyle6.DataGrid = Me.dgVirtual
        Me.DataGridTableStyle6.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn23, Me.DataGridTextBoxColumn27, Me.DataGridTextBoxColumn25, Me.DataGridTextBoxColumn26, Me.DataGridTextBoxColumn24})
        Me.DataGridTableStyle6.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle6.MappingName = "tblVirtualOfficeAllocation"
        Me.DataGridTableStyle6.ReadOnly = True
        '
        'DataGridTextBoxColumn23
        '
        Me.DataGridTextBoxColumn23.Format = ""
        Me.DataGridTextBoxColumn23.FormatInfo = Nothing
        Me.DataGridTextBoxColumn23.HeaderText = "Item Code"
        Me.DataGridTextBoxColumn23.MappingName = "ItemCode"
        Me.DataGridTextBoxColumn23.NullText = ""
        Me.DataGridTextBoxColumn23.ReadOnly = True
        Me.DataGridTextBoxColumn23.Width = 75
        '
        'DataGridTextBoxColumn27
        '
        Me.DataGridTextBoxColumn27.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn27.Format = "N"
        Me.DataGridTextBoxColumn27.FormatInfo = Nothing
        Me.DataGridTextBoxColumn27.HeaderText = "Price"
        Me.DataGridTextBoxColumn27.MappingName = "Price"
        Me.DataGridTextBoxColumn27.NullText = ""
        Me.DataGridTextBoxColumn27.ReadOnly = True
        Me.DataGridTextBoxColumn27.Width = 75
        '
        'DataGridTextBoxColumn25
        '
        Me.DataGridTextBoxColumn25.Format = "d"
        Me.DataGridTextBoxColumn25.FormatInfo = Nothing
        Me.DataGridTextBoxColumn25.HeaderText = "Start Date"
        Me.DataGridTextBoxColumn25.MappingName = "StartDate"
        Me.DataGridTextBoxColumn25.NullText = ""
        Me.DataGridTextBoxColumn25.ReadOnly = True
        Me.DataGridTextBoxColumn25.Width = 90
        '
        'DataGridTextBoxColumn26
        '
        Me.DataGridTextBoxColumn26.Format = "d"
        Me.DataGridTextBoxColumn26.FormatInfo = Nothing
        Me.DataGridTextBoxColumn26.HeaderText = "End Date"
        Me.DataGridTextBoxColumn26.MappingName = "EndDate"
        Me.DataGridTextBoxColumn26.NullText = "Ongoing"
        Me.DataGridTextBoxColumn26.ReadOnly = True
        Me.DataGridTextBoxColumn26.Width = 90
        '
        'DataGridTextBoxColumn24
        '
        Me.DataGridTextBoxColumn24.Format = ""
        Me.DataGridTextBoxColumn24.FormatInfo = Nothing
        Me.DataGridTextBoxColumn24.HeaderText = "Note"
        Me.DataGridTextBoxColumn24.MappingName = "Note"
        Me.DataGridTextBoxColumn24.NullText = ""
        Me.DataGridTextBoxColumn24.ReadOnly = True
        Me.DataGridTextBoxColumn24.Width = 210
        '
        'tbpRecurring
        '
        Me.tbpRecurring.Controls.Add(Me.chkShowPastRecAlloc)
        Me.tbpRecurring.Controls.Add(Me.btnRecurringRemove)
        Me.tbpRecurring.Controls.Add(Me.btnRecurringAdd)
        Me.tbpRecurring.Controls.Add(Me.brnRecurringSelect)
        Me.tbpRecurring.Controls.Add(Me.dgRecurringAllocation)
        Me.tbpRecurring.Location = New System.Drawing.Point(4, 22)
        Me.tbpRecurring.Name = "tbpRecurring"
        Me.tbpRecurring.Size = New System.Drawing.Size(661, 440)
        Me.tbpRecurring.TabIndex = 7
        Me.tbpRecurring.Text = "Recurring Charge"
        Me.tbpRecurring.UseVisualStyleBackColor = True
        '
        'chkShowPastRecAlloc
        '
        Me.chkShowPastRecAlloc.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkShowPastRecAlloc.Location = New System.Drawing.Point(8, 315)
        Me.chkShowPastRecAlloc.Name = "chkShowPastRecAlloc"
        Me.chkShowPastRecAlloc.Size = New System.Drawing.Size(264, 16)
        Me.chkShowPastRecAlloc.TabIndex = 26
        Me.chkShowPastRecAlloc.Text = "Show Terminated recurring allocations"
        '
        'btnRecurringRemove
        '
        Me.btnRecurringRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRecurringRemove.Location = New System.Drawing.Point(479, 315)
        Me.btnRecurringRemove.Name = "btnRecurringRemove"
        Me.btnRecurringRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnRecurringRemove.TabIndex = 24
        Me.btnRecurringRemove.Text = "Delete"
        '
        'btnRecurringAdd
        '
        Me.btnRecurringAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRecurringAdd.Location = New System.Drawing.Point(383, 315)
        Me.btnRecurringAdd.Name = "btnRecurringAdd"
        Me.btnRecurringAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnRecurringAdd.TabIndex = 23
        Me.btnRecurringAdd.Text = "New"
        '
        'brnRecurringSelect
        '
        Me.brnRecurringSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.brnRecurringSelect.Location = New System.Drawing.Point(575, 315)
        Me.brnRecurringSelect.Name = "brnRecurringSelect"
        Me.brnRecurringSelect.Size = New System.Drawing.Size(80, 24)
        Me.brnRecurringSelect.TabIndex = 25
        Me.brnRecurringSelect.Text = "Select"
        '
        'dgRecurringAllocation
        '
        Me.dgRecurringAllocation.AllowNavigation = False
        Me.dgRecurringAllocation.AllowSorting = False
        Me.dgRecurringAllocation.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgRecurringAllocation.DataMember = ""
        Me.dgRecurringAllocation.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgRecurringAllocation.Location = New System.Drawing.Point(8, 8)
        Me.dgRecurringAllocation.Name = "dgRecurringAllocation"
        Me.dgRecurringAllocation.ReadOnly = True
        Me.dgRecurringAllocation.Size = New System.Drawing.Size(647, 299)
        Me.dgRecurringAllocation.TabIndex = 0
        Me.dgRecurringAllocation.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle2})
        '
        'DataGridTableStyle2
        '
        Me.DataGridTableStyle2.DataGrid = Me.dgRecurringAllocation
        Me.DataGridTableStyle2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn7, Me.DataGridTextBoxColumn8, Me.DataGridTextBoxColumn9, Me.DataGridTextBoxColumn10, Me.DataGridTextBoxColumn11, Me.DataGridTextBoxColumn19})
        Me.DataGridTableStyle2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle2.MappingName = "tblRecurringAllocation"
        Me.DataGridTableStyle2.ReadOnly = True
        '
        'DataGridTextBoxColumn7
        '
        Me.DataGridTextBoxColumn7.Format = ""
        Me.DataGridTextBoxColumn7.FormatInfo = Nothing
        Me.DataGridTextBoxColumn7.HeaderText = "Item Code"
        Me.DataGridTextBoxColumn7.MappingName = "ItemCode"
        Me.DataGridTextBoxColumn7.NullText = ""
        Me.DataGridTextBoxColumn7.ReadOnly = True
        Me.DataGridTextBoxColumn7.Width = 75
        '
        'DataGridTextBoxColumn8
        '
        Me.DataGridTextBoxColumn8.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn8.Format = "N"
        Me.DataGridTextBoxColumn8.FormatInfo = Nothing
        Me.DataGridTextBoxColumn8.HeaderText = "List Price"
        Me.DataGridTextBoxColumn8.MappingName = "ListPrice"
        Me.DataGridTextBoxColumn8.NullText = ""
        Me.DataGridTextBoxColumn8.ReadOnly = True
        Me.DataGridTextBoxColumn8.Width = 60
        '
        'DataGridTextBoxColumn9
        '
        Me.DataGridTextBoxColumn9.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn9.Format = "N"
        Me.DataGridTextBoxColumn9.FormatInfo = Nothing
        Me.DataGridTextBoxColumn9.HeaderText = "Price"
        Me.DataGridTextBoxColumn9.MappingName = "Price"
        Me.DataGridTextBoxColumn9.NullText = ""
        Me.DataGridTextBoxColumn9.ReadOnly = True
        Me.DataGridTextBoxColumn9.Width = 60
        '
        'DataGridTextBoxColumn10
        '
        Me.DataGridTextBoxColumn10.Format = "d"
        Me.DataGridTextBoxColumn10.FormatInfo = Nothing
        Me.DataGridTextBoxColumn10.HeaderText = "Start Date"
        Me.DataGridTextBoxColumn10.MappingName = "StartDate"
        Me.DataGridTextBoxColumn10.NullText = ""
        Me.DataGridTextBoxColumn10.ReadOnly = True
        Me.DataGridTextBoxColumn10.Width = 90
        '
        'DataGridTextBoxColumn11
        '
        Me.DataGridTextBoxColumn11.Format = "d"
        Me.DataGridTextBoxColumn11.FormatInfo = Nothing
        Me.DataGridTextBoxColumn11.HeaderText = "End Date"
        Me.DataGridTextBoxColumn11.MappingName = "EndDate"
        Me.DataGridTextBoxColumn11.NullText = "Ongoing"
        Me.DataGridTextBoxColumn11.ReadOnly = True
        Me.DataGridTextBoxColumn11.Width = 90
        '
        'DataGridTextBoxColumn19
        '
        Me.DataGridTextBoxColumn19.Format = ""
        Me.DataGridTextBoxColumn19.FormatInfo = Nothing
        Me.DataGridTextBoxColumn19.HeaderText = "Note"
        Me.DataGridTextBoxColumn19.MappingName = "Note"
        Me.DataGridTextBoxColumn19.Width = 140
        '
        'tbpVLAN
        '
        Me.tbpVLAN.Controls.Add(Me.chkShowPastVLANAlloc)
        Me.tbpVLAN.Controls.Add(Me.btnDeleteVLAN)
        Me.tbpVLAN.Controls.Add(Me.btnAddVLAN)
        Me.tbpVLAN.Controls.Add(Me.btnSelectVLAN)
        Me.tbpVLAN.Controls.Add(Me.dgVLAN)
        Me.tbpVLAN.Location = New System.Drawing.Point(4, 22)
        Me.tbpVLAN.Name = "tbpVLAN"
        Me.tbpVLAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbpVLAN.Size = New System.Drawing.Size(661, 440)
        Me.tbpVLAN.TabIndex = 11
        Me.tbpVLAN.Text = "Internet"
        Me.tbpVLAN.UseVisualStyleBackColor = True
        '
        'chkShowPastVLANAlloc
        '
        Me.chkShowPastVLANAlloc.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkShowPastVLANAlloc.Location = New System.Drawing.Point(8, 315)
        Me.chkShowPastVLANAlloc.Name = "chkShowPastVLANAlloc"
        Me.chkShowPastVLANAlloc.Size = New System.Drawing.Size(264, 16)
        Me.chkShowPastVLANAlloc.TabIndex = 28
        Me.chkShowPastVLANAlloc.Text = "Show Terminated allocations"
        '
        'btnDeleteVLAN
        '
        Me.btnDeleteVLAN.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteVLAN.Location = New System.Drawing.Point(471, 313)
        Me.btnDeleteVLAN.Name = "btnDeleteVLAN"
        Me.btnDeleteVLAN.Size = New System.Drawing.Size(88, 24)
        Me.btnDeleteVLAN.TabIndex = 26
        Me.btnDeleteVLAN.Text = "Delete"
        '
        'btnAddVLAN
        '
        Me.btnAddVLAN.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddVLAN.Location = New System.Drawing.Point(375, 313)
        Me.btnAddVLAN.Name = "btnAddVLAN"
        Me.btnAddVLAN.Size = New System.Drawing.Size(88, 24)
        Me.btnAddVLAN.TabIndex = 25
        Me.btnAddVLAN.Text = "New"
        '
        'btnSelectVLAN
        '
        Me.btnSelectVLAN.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectVLAN.Location = New System.Drawing.Point(567, 313)
        Me.btnSelectVLAN.Name = "btnSelectVLAN"
        Me.btnSelectVLAN.Size = New System.Drawing.Size(88, 24)
        Me.btnSelectVLAN.TabIndex = 27
        Me.btnSelectVLAN.Text = "Select"
        '
        'dgVLAN
        '
        Me.dgVLAN.AllowNavigation = False
        Me.dgVLAN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgVLAN.DataMember = ""
        Me.dgVLAN.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgVLAN.Location = New System.Drawing.Point(8, 8)
        Me.dgVLAN.Name = "dgVLAN"
        Me.dgVLAN.ReadOnly = True
        Me.dgVLAN.Size = New System.Drawing.Size(647, 299)
        Me.dgVLAN.TabIndex = 2
        Me.dgVLAN.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgVLAN
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn6, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn5, Me.DataGridTextBoxColumn18})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "tblVLANAllocation"
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Location"
        Me.DataGridTextBoxColumn1.MappingName = "LocationCode"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 75
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "VLAN"
        Me.DataGridTextBoxColumn2.MappingName = "VLAN"
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 75
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn6.Format = "N"
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.HeaderText = "Price"
        Me.DataGridTextBoxColumn6.MappingName = "Price"
        Me.DataGridTextBoxColumn6.NullText = ""
        Me.DataGridTextBoxColumn6.ReadOnly = True
        Me.DataGridTextBoxColumn6.Width = 60
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Connections"
        Me.DataGridTextBoxColumn3.MappingName = "Qty"
        Me.DataGridTextBoxColumn3.NullText = ""
        Me.DataGridTextBoxColumn3.ReadOnly = True
        Me.DataGridTextBoxColumn3.Width = 70
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Format = "d"
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "Start Date"
        Me.DataGridTextBoxColumn4.MappingName = "StartDate"
        Me.DataGridTextBoxColumn4.NullText = ""
        Me.DataGridTextBoxColumn4.ReadOnly = True
        Me.DataGridTextBoxColumn4.Width = 75
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Format = "d"
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = "End Date"
        Me.DataGridTextBoxColumn5.MappingName = "EndDate"
        Me.DataGridTextBoxColumn5.NullText = "Ongoing"
        Me.DataGridTextBoxColumn5.ReadOnly = True
        Me.DataGridTextBoxColumn5.Width = 75
        '
        'DataGridTextBoxColumn18
        '
        Me.DataGridTextBoxColumn18.Format = ""
        Me.DataGridTextBoxColumn18.FormatInfo = Nothing
        Me.DataGridTextBoxColumn18.HeaderText = "Note"
        Me.DataGridTextBoxColumn18.MappingName = "Note"
        Me.DataGridTextBoxColumn18.Width = 140
        '
        'tbpPayment
        '
        Me.tbpPayment.Controls.Add(Me.pnlProfile)
        Me.tbpPayment.Controls.Add(Me.Label67)
        Me.tbpPayment.Controls.Add(Me.cboPaymentContact)
        Me.tbpPayment.Controls.Add(Me.chkApplyPayment)
        Me.tbpPayment.Controls.Add(Me.gbCreditCard)
        Me.tbpPayment.Controls.Add(Me.gbDirectDebit)
        Me.tbpPayment.Controls.Add(Me.gbPayment)
        Me.tbpPayment.Controls.Add(Me.txtPaymentNote)
        Me.tbpPayment.Controls.Add(Me.Label68)
        Me.tbpPayment.Location = New System.Drawing.Point(4, 22)
        Me.tbpPayment.Name = "tbpPayment"
        Me.tbpPayment.Size = New System.Drawing.Size(661, 440)
        Me.tbpPayment.TabIndex = 10
        Me.tbpPayment.Text = "Payment"
        Me.tbpPayment.UseVisualStyleBackColor = True
        '
        'pnlProfile
        '
        Me.pnlProfile.Controls.Add(Me.lblUpdateContent)
        Me.pnlProfile.Controls.Add(Me.lblUpdateTitle)
        Me.pnlProfile.Controls.Add(Me.lblNewTitle)
        Me.pnlProfile.Controls.Add(Me.btnUpdate)
        Me.pnlProfile.Controls.Add(Me.lblNewContent)
        Me.pnlProfile.Controls.Add(Me.btnCreate)
        Me.pnlProfile.Controls.Add(Me.Label74)
        Me.pnlProfile.Location = New System.Drawing.Point(3, 229)
        Me.pnlProfile.Name = "pnlProfile"
        Me.pnlProfile.Size = New System.Drawing.Size(646, 189)
        Me.pnlProfile.TabIndex = 134
        Me.pnlProfile.Visible = False
        '
        'lblUpdateContent
        '
        Me.lblUpdateContent.AutoSize = True
        Me.lblUpdateContent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdateContent.Location = New System.Drawing.Point(5, 59)
        Me.lblUpdateContent.Name = "lblUpdateContent"
        Me.lblUpdateContent.Size = New System.Drawing.Size(611, 14)
        Me.lblUpdateContent.TabIndex = 129
        Me.lblUpdateContent.Text = "Press ""Update Profile"" button to edit client's profile registered in the Tokeniz" & _
            "ation Service (e.g. update expiry date of the card)."
        Me.lblUpdateContent.UseMnemonic = False
        '
        'lblUpdateTitle
        '
        Me.lblUpdateTitle.AutoSize = True
        Me.lblUpdateTitle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblUpdateTitle.Location = New System.Drawing.Point(3, 10)
        Me.lblUpdateTitle.Name = "lblUpdateTitle"
        Me.lblUpdateTitle.Size = New System.Drawing.Size(459, 16)
        Me.lblUpdateTitle.TabIndex = 128
        Me.lblUpdateTitle.Text = "THIS CLIENT IS ALREADY REGISTERED IN THE TOKENIZATION SERVICE"
        '
        'lblNewTitle
        '
        Me.lblNewTitle.AutoSize = True
        Me.lblNewTitle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblNewTitle.Location = New System.Drawing.Point(3, 9)
        Me.lblNewTitle.Name = "lblNewTitle"
        Me.lblNewTitle.Size = New System.Drawing.Size(426, 16)
        Me.lblNewTitle.TabIndex = 127
        Me.lblNewTitle.Text = "THIS CLIENT IS NOT REGISTERED IN THE TOKENIZATION SERVICE"
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(542, 156)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(98, 23)
        Me.btnUpdate.TabIndex = 126
        Me.btnUpdate.Text = "Update Profile"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'lblNewContent
        '
        Me.lblNewContent.AutoSize = True
        Me.lblNewContent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewContent.Location = New System.Drawing.Point(5, 59)
        Me.lblNewContent.Name = "lblNewContent"
        Me.lblNewContent.Size = New System.Drawing.Size(316, 14)
        Me.lblNewContent.TabIndex = 125
        Me.lblNewContent.Text = "Press ""NEW Profile"" button to create a new profile for this client."
        '
        'btnCreate
        '
        Me.btnCreate.Location = New System.Drawing.Point(542, 116)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(98, 23)
        Me.btnCreate.TabIndex = 124
        Me.btnCreate.Text = "New Profile"
        Me.btnCreate.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(5, 35)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(473, 14)
        Me.Label74.TabIndex = 123
        Me.Label74.Text = "To process credit card payment via O.T.I.I.S, a profile must be registered in Tok" & _
            "enization Service. "
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(8, 8)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(96, 23)
        Me.Label67.TabIndex = 34
        Me.Label67.Text = "Payment Contact"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPaymentContact
        '
        Me.cboPaymentContact.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPaymentContact.Location = New System.Drawing.Point(136, 8)
        Me.cboPaymentContact.Name = "cboPaymentContact"
        Me.cboPaymentContact.Size = New System.Drawing.Size(216, 22)
        Me.cboPaymentContact.TabIndex = 33
        '
        'chkApplyPayment
        '
        Me.chkApplyPayment.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkApplyPayment.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkApplyPayment.Location = New System.Drawing.Point(360, 8)
        Me.chkApplyPayment.Name = "chkApplyPayment"
        Me.chkApplyPayment.Size = New System.Drawing.Size(224, 24)
        Me.chkApplyPayment.TabIndex = 32
        Me.chkApplyPayment.Text = "Activate payment Option "
        '
        'gbCreditCard
        '
        Me.gbCreditCard.Controls.Add(Me.pnlCreditCard)
        Me.gbCreditCard.Location = New System.Drawing.Point(0, 208)
        Me.gbCreditCard.Name = "gbCreditCard"
        Me.gbCreditCard.Size = New System.Drawing.Size(653, 210)
        Me.gbCreditCard.TabIndex = 31
        Me.gbCreditCard.TabStop = False
        Me.gbCreditCard.Text = "Credit Card (for Credit Card Payment)"
        '
        'pnlCreditCard
        '
        Me.pnlCreditCard.Controls.Add(Me.txtCCAddress3)
        Me.pnlCreditCard.Controls.Add(Me.txtCCAddress2)
        Me.pnlCreditCard.Controls.Add(Me.txtCCAddress1)
        Me.pnlCreditCard.Controls.Add(Me.Label73)
        Me.pnlCreditCard.Controls.Add(Me.Label71)
        Me.pnlCreditCard.Controls.Add(Me.Label54)
        Me.pnlCreditCard.Controls.Add(Me.txtCCPostCode)
        Me.pnlCreditCard.Controls.Add(Me.Label44)
        Me.pnlCreditCard.Controls.Add(Me.Label70)
        Me.pnlCreditCard.Controls.Add(Me.cboDebitDay)
        Me.pnlCreditCard.Controls.Add(Me.cboState)
        Me.pnlCreditCard.Controls.Add(Me.cboMonth)
        Me.pnlCreditCard.Controls.Add(Me.Label69)
        Me.pnlCreditCard.Controls.Add(Me.cboCreditCardType)
        Me.pnlCreditCard.Controls.Add(Me.cboISOCountry)
        Me.pnlCreditCard.Controls.Add(Me.txtCardNumber)
        Me.pnlCreditCard.Controls.Add(Me.btnViewCC)
        Me.pnlCreditCard.Controls.Add(Me.Label53)
        Me.pnlCreditCard.Controls.Add(Me.Label46)
        Me.pnlCreditCard.Controls.Add(Me.Label52)
        Me.pnlCreditCard.Controls.Add(Me.txtCardHolder)
        Me.pnlCreditCard.Controls.Add(Me.Label51)
        Me.pnlCreditCard.Controls.Add(Me.cboYear)
        Me.pnlCreditCard.Controls.Add(Me.txtCardID)
        Me.pnlCreditCard.Controls.Add(Me.Label50)
        Me.pnlCreditCard.Location = New System.Drawing.Point(1, 20)
        Me.pnlCreditCard.Name = "pnlCreditCard"
        Me.pnlCreditCard.Size = New System.Drawing.Size(650, 190)
        Me.pnlCreditCard.TabIndex = 137
        Me.pnlCreditCard.Visible = False
        '
        'txtCCAddress3
        '
        Me.txtCCAddress3.Location = New System.Drawing.Point(132, 140)
        Me.txtCCAddress3.MaxLength = 100
        Me.txtCCAddress3.Name = "txtCCAddress3"
        Me.txtCCAddress3.Size = New System.Drawing.Size(510, 20)
        Me.txtCCAddress3.TabIndex = 29
        Me.txtCCAddress3.Text = "txtCCAddress3"
        '
        'txtCCAddress2
        '
        Me.txtCCAddress2.Location = New System.Drawing.Point(132, 117)
        Me.txtCCAddress2.MaxLength = 100
        Me.txtCCAddress2.Name = "txtCCAddress2"
        Me.txtCCAddress2.Size = New System.Drawing.Size(510, 20)
        Me.txtCCAddress2.TabIndex = 22
        Me.txtCCAddress2.Text = "txtCCAddress2"
        '
        'txtCCAddress1
        '
        Me.txtCCAddress1.Location = New System.Drawing.Point(132, 96)
        Me.txtCCAddress1.MaxLength = 100
        Me.txtCCAddress1.Name = "txtCCAddress1"
        Me.txtCCAddress1.Size = New System.Drawing.Size(510, 20)
        Me.txtCCAddress1.TabIndex = 21
        Me.txtCCAddress1.Text = "txtCCAddress1"
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(5, 96)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(128, 16)
        Me.Label73.TabIndex = 28
        Me.Label73.Text = "Credit Card Address"
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(498, 164)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(55, 16)
        Me.Label71.TabIndex = 27
        Me.Label71.Text = "PostCode"
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(4, 1)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(112, 16)
        Me.Label54.TabIndex = 10
        Me.Label54.Text = "Credit Card Type"
        '
        'txtCCPostCode
        '
        Me.txtCCPostCode.Location = New System.Drawing.Point(558, 164)
        Me.txtCCPostCode.MaxLength = 20
        Me.txtCCPostCode.Name = "txtCCPostCode"
        Me.txtCCPostCode.Size = New System.Drawing.Size(84, 20)
        Me.txtCCPostCode.TabIndex = 26
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(489, 25)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(72, 16)
        Me.Label44.TabIndex = 22
        Me.Label44.Text = "Payment Day"
        Me.Label44.Visible = False
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(297, 164)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(39, 16)
        Me.Label70.TabIndex = 25
        Me.Label70.Text = "State"
        '
        'cboDebitDay
        '
        Me.cboDebitDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDebitDay.Location = New System.Drawing.Point(561, 25)
        Me.cboDebitDay.Name = "cboDebitDay"
        Me.cboDebitDay.Size = New System.Drawing.Size(81, 22)
        Me.cboDebitDay.TabIndex = 6
        Me.cboDebitDay.Visible = False
        '
        'cboState
        '
        Me.cboState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboState.Location = New System.Drawing.Point(339, 163)
        Me.cboState.Name = "cboState"
        Me.cboState.Size = New System.Drawing.Size(144, 22)
        Me.cboState.TabIndex = 25
        '
        'cboMonth
        '
        Me.cboMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMonth.Location = New System.Drawing.Point(300, 72)
        Me.cboMonth.Name = "cboMonth"
        Me.cboMonth.Size = New System.Drawing.Size(56, 22)
        Me.cboMonth.TabIndex = 19
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(4, 164)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(112, 16)
        Me.Label69.TabIndex = 23
        Me.Label69.Text = "Card Issued Country"
        '
        'cboCreditCardType
        '
        Me.cboCreditCardType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCreditCardType.Location = New System.Drawing.Point(132, 1)
        Me.cboCreditCardType.Name = "cboCreditCardType"
        Me.cboCreditCardType.Size = New System.Drawing.Size(144, 22)
        Me.cboCreditCardType.TabIndex = 15
        '
        'cboISOCountry
        '
        Me.cboISOCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboISOCountry.Location = New System.Drawing.Point(132, 163)
        Me.cboISOCountry.Name = "cboISOCountry"
        Me.cboISOCountry.Size = New System.Drawing.Size(144, 22)
        Me.cboISOCountry.TabIndex = 24
        '
        'txtCardNumber
        '
        Me.txtCardNumber.Location = New System.Drawing.Point(132, 25)
        Me.txtCardNumber.MaxLength = 20
        Me.txtCardNumber.Name = "txtCardNumber"
        Me.txtCardNumber.ReadOnly = True
        Me.txtCardNumber.Size = New System.Drawing.Size(256, 20)
        Me.txtCardNumber.TabIndex = 16
        Me.txtCardNumber.TabStop = False
        Me.txtCardNumber.Text = "txtCardNumber"
        '
        'btnViewCC
        '
        Me.btnViewCC.Location = New System.Drawing.Point(394, 25)
        Me.btnViewCC.Name = "btnViewCC"
        Me.btnViewCC.Size = New System.Drawing.Size(89, 20)
        Me.btnViewCC.TabIndex = 16
        Me.btnViewCC.Text = "Edit / View"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(228, 72)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(72, 16)
        Me.Label53.TabIndex = 13
        Me.Label53.Text = "Expiry Date"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(4, 25)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(112, 16)
        Me.Label46.TabIndex = 21
        Me.Label46.Text = "Credit Card Number"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(4, 72)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(128, 16)
        Me.Label52.TabIndex = 12
        Me.Label52.Text = "Card ID (For verification)"
        '
        'txtCardHolder
        '
        Me.txtCardHolder.Location = New System.Drawing.Point(132, 49)
        Me.txtCardHolder.MaxLength = 100
        Me.txtCardHolder.Name = "txtCardHolder"
        Me.txtCardHolder.Size = New System.Drawing.Size(510, 20)
        Me.txtCardHolder.TabIndex = 17
        Me.txtCardHolder.Text = "txtCardHolder"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(4, 49)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(112, 16)
        Me.Label51.TabIndex = 11
        Me.Label51.Text = "Credit Card Holder"
        '
        'cboYear
        '
        Me.cboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYear.Location = New System.Drawing.Point(380, 72)
        Me.cboYear.Name = "cboYear"
        Me.cboYear.Size = New System.Drawing.Size(56, 22)
        Me.cboYear.TabIndex = 20
        '
        'txtCardID
        '
        Me.txtCardID.Location = New System.Drawing.Point(132, 72)
        Me.txtCardID.MaxLength = 4
        Me.txtCardID.Name = "txtCardID"
        Me.txtCardID.Size = New System.Drawing.Size(88, 20)
        Me.txtCardID.TabIndex = 18
        Me.txtCardID.Text = "txtCardID"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(356, 72)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(16, 16)
        Me.Label50.TabIndex = 19
        Me.Label50.Text = "/"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbDirectDebit
        '
        Me.gbDirectDebit.Controls.Add(Me.txtGuichet)
        Me.gbDirectDebit.Controls.Add(Me.Label66)
        Me.gbDirectDebit.Controls.Add(Me.Label55)
        Me.gbDirectDebit.Controls.Add(Me.Label56)
        Me.gbDirectDebit.Controls.Add(Me.txtBankName)
        Me.gbDirectDebit.Controls.Add(Me.txtBSBNumber)
        Me.gbDirectDebit.Controls.Add(Me.txtAccountNo)
        Me.gbDirectDebit.Controls.Add(Me.Label57)
        Me.gbDirectDebit.Controls.Add(Me.Label58)
        Me.gbDirectDebit.Controls.Add(Me.txtAccountName)
        Me.gbDirectDebit.Location = New System.Drawing.Point(0, 120)
        Me.gbDirectDebit.Name = "gbDirectDebit"
        Me.gbDirectDebit.Size = New System.Drawing.Size(652, 88)
        Me.gbDirectDebit.TabIndex = 30
        Me.gbDirectDebit.TabStop = False
        Me.gbDirectDebit.Text = "Bank Account Details (for Direct Debit)"
        '
        'txtGuichet
        '
        Me.txtGuichet.Location = New System.Drawing.Point(472, 40)
        Me.txtGuichet.MaxLength = 6
        Me.txtGuichet.Name = "txtGuichet"
        Me.txtGuichet.Size = New System.Drawing.Size(174, 20)
        Me.txtGuichet.TabIndex = 13
        Me.txtGuichet.Text = "txtGuichet"
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(416, 40)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(48, 16)
        Me.Label66.TabIndex = 13
        Me.Label66.Text = "Guichet"
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(8, 16)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(96, 16)
        Me.Label55.TabIndex = 6
        Me.Label55.Text = "Bank Name"
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(8, 64)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(96, 16)
        Me.Label56.TabIndex = 9
        Me.Label56.Text = "Account Name"
        '
        'txtBankName
        '
        Me.txtBankName.Location = New System.Drawing.Point(136, 16)
        Me.txtBankName.MaxLength = 50
        Me.txtBankName.Name = "txtBankName"
        Me.txtBankName.Size = New System.Drawing.Size(200, 20)
        Me.txtBankName.TabIndex = 10
        Me.txtBankName.Text = "txtBankName"
        '
        'txtBSBNumber
        '
        Me.txtBSBNumber.Location = New System.Drawing.Point(472, 16)
        Me.txtBSBNumber.MaxLength = 10
        Me.txtBSBNumber.Name = "txtBSBNumber"
        Me.txtBSBNumber.Size = New System.Drawing.Size(174, 20)
        Me.txtBSBNumber.TabIndex = 11
        Me.txtBSBNumber.Text = "txtBSBNumber"
        '
        'txtAccountNo
        '
        Me.txtAccountNo.Location = New System.Drawing.Point(136, 40)
        Me.txtAccountNo.MaxLength = 50
        Me.txtAccountNo.Name = "txtAccountNo"
        Me.txtAccountNo.Size = New System.Drawing.Size(256, 20)
        Me.txtAccountNo.TabIndex = 12
        Me.txtAccountNo.Text = "txtAccountNo"
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(8, 40)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(96, 16)
        Me.Label57.TabIndex = 8
        Me.Label57.Text = "Bank Account No"
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(344, 16)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(120, 16)
        Me.Label58.TabIndex = 7
        Me.Label58.Text = "Branch Number / BSB"
        '
        'txtAccountName
        '
        Me.txtAccountName.Location = New System.Drawing.Point(136, 64)
        Me.txtAccountName.MaxLength = 50
        Me.txtAccountName.Name = "txtAccountName"
        Me.txtAccountName.Size = New System.Drawing.Size(510, 20)
        Me.txtAccountName.TabIndex = 14
        Me.txtAccountName.Text = "txtAccountName"
        '
        'gbPayment
        '
        Me.gbPayment.Controls.Add(Me.Label45)
        Me.gbPayment.Controls.Add(Me.cboPaymentType)
        Me.gbPayment.Controls.Add(Me.txtAmount)
        Me.gbPayment.Controls.Add(Me.Label49)
        Me.gbPayment.Controls.Add(Me.chkPayInvoiceAmt)
        Me.gbPayment.Location = New System.Drawing.Point(0, 76)
        Me.gbPayment.Name = "gbPayment"
        Me.gbPayment.Size = New System.Drawing.Size(652, 44)
        Me.gbPayment.TabIndex = 28
        Me.gbPayment.TabStop = False
        Me.gbPayment.Text = "Payment Details"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(8, 20)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(80, 16)
        Me.Label45.TabIndex = 19
        Me.Label45.Text = "Payment Type"
        '
        'cboPaymentType
        '
        Me.cboPaymentType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPaymentType.Location = New System.Drawing.Point(136, 16)
        Me.cboPaymentType.Name = "cboPaymentType"
        Me.cboPaymentType.Size = New System.Drawing.Size(152, 22)
        Me.cboPaymentType.TabIndex = 5
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(376, 16)
        Me.txtAmount.MaxLength = 20
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(72, 20)
        Me.txtAmount.TabIndex = 9
        Me.txtAmount.Text = "txtAmount"
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(296, 20)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(80, 16)
        Me.Label49.TabIndex = 24
        Me.Label49.Text = "Proposed Amt"
        '
        'chkPayInvoiceAmt
        '
        Me.chkPayInvoiceAmt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPayInvoiceAmt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkPayInvoiceAmt.Location = New System.Drawing.Point(456, 16)
        Me.chkPayInvoiceAmt.Name = "chkPayInvoiceAmt"
        Me.chkPayInvoiceAmt.Size = New System.Drawing.Size(128, 16)
        Me.chkPayInvoiceAmt.TabIndex = 7
        Me.chkPayInvoiceAmt.Text = "Pay Full Invoice Amt"
        '
        'txtPaymentNote
        '
        Me.txtPaymentNote.Location = New System.Drawing.Point(136, 32)
        Me.txtPaymentNote.MaxLength = 500
        Me.txtPaymentNote.Multiline = True
        Me.txtPaymentNote.Name = "txtPaymentNote"
        Me.txtPaymentNote.Size = New System.Drawing.Size(516, 44)
        Me.txtPaymentNote.TabIndex = 8
        Me.txtPaymentNote.Text = "txtPaymentNote"
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(8, 40)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(128, 16)
        Me.Label68.TabIndex = 26
        Me.Label68.Text = "Payment Note"
        '
        'tbpSubClient
        '
        Me.tbpSubClient.Controls.Add(Me.btnViewSubClient)
        Me.tbpSubClient.Controls.Add(Me.btnAddSubClient)
        Me.tbpSubClient.Controls.Add(Me.dgSubClient)
        Me.tbpSubClient.Location = New System.Drawing.Point(4, 22)
        Me.tbpSubClient.Name = "tbpSubClient"
        Me.tbpSubClient.Size = New System.Drawing.Size(661, 440)
        Me.tbpSubClient.TabIndex = 8
        Me.tbpSubClient.Text = "Sub Client"
        Me.tbpSubClient.UseVisualStyleBackColor = True
        '
        'btnViewSubClient
        '
        Me.btnViewSubClient.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnViewSubClient.Location = New System.Drawing.Point(567, 315)
        Me.btnViewSubClient.Name = "btnViewSubClient"
        Me.btnViewSubClient.Size = New System.Drawing.Size(88, 24)
        Me.btnViewSubClient.TabIndex = 47
        Me.btnViewSubClient.Text = "Select"
        '
        'btnAddSubClient
        '
        Me.btnAddSubClient.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddSubClient.Location = New System.Drawing.Point(471, 315)
        Me.btnAddSubClient.Name = "btnAddSubClient"
        Me.btnAddSubClient.Size = New System.Drawing.Size(88, 24)
        Me.btnAddSubClient.TabIndex = 46
        Me.btnAddSubClient.Text = "New"
        '
        'dgSubClient
        '
        Me.dgSubClient.AllowNavigation = False
        Me.dgSubClient.AllowSorting = False
        Me.dgSubClient.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgSubClient.DataMember = ""
        Me.dgSubClient.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgSubClient.Location = New System.Drawing.Point(8, 8)
        Me.dgSubClient.Name = "dgSubClient"
        Me.dgSubClient.ReadOnly = True
        Me.dgSubClient.Size = New System.Drawing.Size(647, 301)
        Me.dgSubClient.TabIndex = 0
        Me.dgSubClient.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle3})
        '
        'DataGridTableStyle3
        '
        Me.DataGridTableStyle3.DataGrid = Me.dgSubClient
        Me.DataGridTableStyle3.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn13, Me.DataGridTextBoxColumn12})
        Me.DataGridTableStyle3.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle3.MappingName = "tblSubClient"
        Me.DataGridTableStyle3.ReadOnly = True
        '
        'DataGridTextBoxColumn13
        '
        Me.DataGridTextBoxColumn13.Format = ""
        Me.DataGridTextBoxColumn13.FormatInfo = Nothing
        Me.DataGridTextBoxColumn13.HeaderText = "Sub Client Code"
        Me.DataGridTextBoxColumn13.MappingName = "SubClientCode"
        Me.DataGridTextBoxColumn13.NullText = ""
        Me.DataGridTextBoxColumn13.ReadOnly = True
        Me.DataGridTextBoxColumn13.Width = 120
        '
        'DataGridTextBoxColumn12
        '
        Me.DataGridTextBoxColumn12.Format = ""
        Me.DataGridTextBoxColumn12.FormatInfo = Nothing
        Me.DataGridTextBoxColumn12.HeaderText = "Sub Client Name"
        Me.DataGridTextBoxColumn12.MappingName = "SubClientName"
        Me.DataGridTextBoxColumn12.NullText = ""
        Me.DataGridTextBoxColumn12.ReadOnly = True
        Me.DataGridTextBoxColumn12.Width = 200
        '
        'tbpGuarantor
        '
        Me.tbpGuarantor.Controls.Add(Me.dtpDLIssueDate)
        Me.tbpGuarantor.Controls.Add(Me.dtpPPIssueDate)
        Me.tbpGuarantor.Controls.Add(Me.txtDLIssuePlace)
        Me.tbpGuarantor.Controls.Add(Me.txtDriverLicense)
        Me.tbpGuarantor.Controls.Add(Me.txtPPIssuePlace)
        Me.tbpGuarantor.Controls.Add(Me.txtPassportNo)
        Me.tbpGuarantor.Controls.Add(Me.txtAltGuarantorAddress)
        Me.tbpGuarantor.Controls.Add(Me.txtAltGuarantorName)
        Me.tbpGuarantor.Controls.Add(Me.txtGuarantorAddress)
        Me.tbpGuarantor.Controls.Add(Me.txtGuarantorContactNo)
        Me.tbpGuarantor.Controls.Add(Me.txtGuarantorName)
        Me.tbpGuarantor.Controls.Add(Me.Label62)
        Me.tbpGuarantor.Controls.Add(Me.Label63)
        Me.tbpGuarantor.Controls.Add(Me.Label64)
        Me.tbpGuarantor.Controls.Add(Me.Label61)
        Me.tbpGuarantor.Controls.Add(Me.Label60)
        Me.tbpGuarantor.Controls.Add(Me.Label59)
        Me.tbpGuarantor.Controls.Add(Me.Label48)
        Me.tbpGuarantor.Controls.Add(Me.Label47)
        Me.tbpGuarantor.Controls.Add(Me.Label39)
        Me.tbpGuarantor.Controls.Add(Me.Label38)
        Me.tbpGuarantor.Controls.Add(Me.Label35)
        Me.tbpGuarantor.Location = New System.Drawing.Point(4, 22)
        Me.tbpGuarantor.Name = "tbpGuarantor"
        Me.tbpGuarantor.Size = New System.Drawing.Size(661, 440)
        Me.tbpGuarantor.TabIndex = 12
        Me.tbpGuarantor.Text = "Guarantor"
        Me.tbpGuarantor.UseVisualStyleBackColor = True
        '
        'dtpDLIssueDate
        '
        Me.dtpDLIssueDate.Location = New System.Drawing.Point(422, 261)
        Me.dtpDLIssueDate.Name = "dtpDLIssueDate"
        Me.dtpDLIssueDate.Size = New System.Drawing.Size(230, 20)
        Me.dtpDLIssueDate.TabIndex = 27
        '
        'dtpPPIssueDate
        '
        Me.dtpPPIssueDate.Location = New System.Drawing.Point(104, 264)
        Me.dtpPPIssueDate.Name = "dtpPPIssueDate"
        Me.dtpPPIssueDate.Size = New System.Drawing.Size(215, 20)
        Me.dtpPPIssueDate.TabIndex = 26
        '
        'txtDLIssuePlace
        '
        Me.txtDLIssuePlace.Location = New System.Drawing.Point(422, 285)
        Me.txtDLIssuePlace.MaxLength = 100
        Me.txtDLIssuePlace.Name = "txtDLIssuePlace"
        Me.txtDLIssuePlace.Size = New System.Drawing.Size(230, 20)
        Me.txtDLIssuePlace.TabIndex = 21
        Me.txtDLIssuePlace.Text = "txtDLIssuePlace"
        '
        'txtDriverLicense
        '
        Me.txtDriverLicense.Location = New System.Drawing.Point(422, 237)
        Me.txtDriverLicense.MaxLength = 100
        Me.txtDriverLicense.Name = "txtDriverLicense"
        Me.txtDriverLicense.Size = New System.Drawing.Size(230, 20)
        Me.txtDriverLicense.TabIndex = 19
        Me.txtDriverLicense.Text = "txtDriverLicense"
        '
        'txtPPIssuePlace
        '
        Me.txtPPIssuePlace.Location = New System.Drawing.Point(104, 288)
        Me.txtPPIssuePlace.MaxLength = 100
        Me.txtPPIssuePlace.Name = "txtPPIssuePlace"
        Me.txtPPIssuePlace.Size = New System.Drawing.Size(215, 20)
        Me.txtPPIssuePlace.TabIndex = 18
        Me.txtPPIssuePlace.Text = "txtPPIssuePlace"
        '
        'txtPassportNo
        '
        Me.txtPassportNo.Location = New System.Drawing.Point(104, 240)
        Me.txtPassportNo.MaxLength = 100
        Me.txtPassportNo.Name = "txtPassportNo"
        Me.txtPassportNo.Size = New System.Drawing.Size(215, 20)
        Me.txtPassportNo.TabIndex = 16
        Me.txtPassportNo.Text = "txtPassportNo"
        '
        'txtAltGuarantorAddress
        '
        Me.txtAltGuarantorAddress.AcceptsReturn = True
        Me.txtAltGuarantorAddress.Location = New System.Drawing.Point(422, 61)
        Me.txtAltGuarantorAddress.MaxLength = 300
        Me.txtAltGuarantorAddress.Multiline = True
        Me.txtAltGuarantorAddress.Name = "txtAltGuarantorAddress"
        Me.txtAltGuarantorAddress.Size = New System.Drawing.Size(230, 168)
        Me.txtAltGuarantorAddress.TabIndex = 15
        Me.txtAltGuarantorAddress.Text = "txtAltGuarantorAddress"
        '
        'txtAltGuarantorName
        '
        Me.txtAltGuarantorName.Location = New System.Drawing.Point(422, 13)
        Me.txtAltGuarantorName.MaxLength = 100
        Me.txtAltGuarantorName.Name = "txtAltGuarantorName"
        Me.txtAltGuarantorName.Size = New System.Drawing.Size(230, 20)
        Me.txtAltGuarantorName.TabIndex = 14
        Me.txtAltGuarantorName.Text = "txtAltGuarantorName"
        '
        'txtGuarantorAddress
        '
        Me.txtGuarantorAddress.AcceptsReturn = True
        Me.txtGuarantorAddress.Location = New System.Drawing.Point(104, 64)
        Me.txtGuarantorAddress.MaxLength = 300
        Me.txtGuarantorAddress.Multiline = True
        Me.txtGuarantorAddress.Name = "txtGuarantorAddress"
        Me.txtGuarantorAddress.Size = New System.Drawing.Size(215, 168)
        Me.txtGuarantorAddress.TabIndex = 13
        Me.txtGuarantorAddress.Text = "txtGuarantorAddress"
        '
        'txtGuarantorContactNo
        '
        Me.txtGuarantorContactNo.Location = New System.Drawing.Point(104, 40)
        Me.txtGuarantorContactNo.MaxLength = 50
        Me.txtGuarantorContactNo.Name = "txtGuarantorContactNo"
        Me.txtGuarantorContactNo.Size = New System.Drawing.Size(215, 20)
        Me.txtGuarantorContactNo.TabIndex = 12
        Me.txtGuarantorContactNo.Text = "txtGuarantorContactNo"
        '
        'txtGuarantorName
        '
        Me.txtGuarantorName.Location = New System.Drawing.Point(104, 16)
        Me.txtGuarantorName.MaxLength = 100
        Me.txtGuarantorName.Name = "txtGuarantorName"
        Me.txtGuarantorName.Size = New System.Drawing.Size(215, 20)
        Me.txtGuarantorName.TabIndex = 11
        Me.txtGuarantorName.Text = "txtGuarantorName"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(325, 288)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(80, 16)
        Me.Label62.TabIndex = 10
        Me.Label62.Text = "Place of issue"
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(325, 264)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(80, 16)
        Me.Label63.TabIndex = 9
        Me.Label63.Text = "Date of Issue"
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(325, 240)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(96, 16)
        Me.Label64.TabIndex = 8
        Me.Label64.Text = "Drivers License No"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(8, 288)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(96, 16)
        Me.Label61.TabIndex = 7
        Me.Label61.Text = "Place of issue"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(8, 264)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(96, 16)
        Me.Label60.TabIndex = 6
        Me.Label60.Text = "Date of Issue"
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(8, 240)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(96, 16)
        Me.Label59.TabIndex = 5
        Me.Label59.Text = "Passport Number"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(8, 40)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(96, 16)
        Me.Label48.TabIndex = 4
        Me.Label48.Text = "Contact Number"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(325, 64)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(88, 16)
        Me.Label47.TabIndex = 3
        Me.Label47.Text = "(Local Address)"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(8, 64)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(88, 16)
        Me.Label39.TabIndex = 2
        Me.Label39.Text = "Address"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(325, 16)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(80, 16)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "(Local Name)"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(8, 16)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(96, 16)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Guarantor Name"
        '
        'tbpImage
        '
        Me.tbpImage.Controls.Add(Me.Label43)
        Me.tbpImage.Controls.Add(Me.Label37)
        Me.tbpImage.Controls.Add(Me.Label40)
        Me.tbpImage.Controls.Add(Me.Label41)
        Me.tbpImage.Controls.Add(Me.Label42)
        Me.tbpImage.Controls.Add(Me.txtFilePath)
        Me.tbpImage.Controls.Add(Me.picLogo)
        Me.tbpImage.Controls.Add(Me.btnUploadFile)
        Me.tbpImage.Location = New System.Drawing.Point(4, 22)
        Me.tbpImage.Name = "tbpImage"
        Me.tbpImage.Size = New System.Drawing.Size(661, 440)
        Me.tbpImage.TabIndex = 9
        Me.tbpImage.Text = "Image Logo"
        Me.tbpImage.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(368, 104)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(216, 24)
        Me.Label43.TabIndex = 19
        Me.Label43.Text = "* The max size of the image file is 100KB. "
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(368, 160)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(284, 32)
        Me.Label37.TabIndex = 18
        Me.Label37.Text = "* The format of the image file must be either, JPG, GIF or BMP."
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(368, 48)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(284, 32)
        Me.Label40.TabIndex = 15
        Me.Label40.Text = "* This image will appear in any type of Obretro documents if required. "
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(8, 40)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(64, 16)
        Me.Label41.TabIndex = 14
        Me.Label41.Text = "Client Logo"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(8, 8)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(64, 16)
        Me.Label42.TabIndex = 13
        Me.Label42.Text = "File Path"
        '
        'txtFilePath
        '
        Me.txtFilePath.BackColor = System.Drawing.Color.White
        Me.txtFilePath.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilePath.Location = New System.Drawing.Point(80, 8)
        Me.txtFilePath.Name = "txtFilePath"
        Me.txtFilePath.ReadOnly = True
        Me.txtFilePath.Size = New System.Drawing.Size(572, 20)
        Me.txtFilePath.TabIndex = 12
        Me.txtFilePath.Text = "txtFilePath"
        '
        'picLogo
        '
        Me.picLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picLogo.Location = New System.Drawing.Point(80, 40)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(280, 272)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picLogo.TabIndex = 11
        Me.picLogo.TabStop = False
        '
        'btnUploadFile
        '
        Me.btnUploadFile.Location = New System.Drawing.Point(371, 288)
        Me.btnUploadFile.Name = "btnUploadFile"
        Me.btnUploadFile.Size = New System.Drawing.Size(96, 24)
        Me.btnUploadFile.TabIndex = 10
        Me.btnUploadFile.Text = "Upload new File"
        '
        'tbpWorkSmart
        '
        Me.tbpWorkSmart.BackColor = System.Drawing.Color.RosyBrown
        Me.tbpWorkSmart.Controls.Add(Me.Label33)
        Me.tbpWorkSmart.Controls.Add(Me.txtWSAltAddr)
        Me.tbpWorkSmart.Controls.Add(Me.Label32)
        Me.tbpWorkSmart.Controls.Add(Me.txtWSBillingAddr)
        Me.tbpWorkSmart.Controls.Add(Me.Label31)
        Me.tbpWorkSmart.Controls.Add(Me.txtWSMainAddr)
        Me.tbpWorkSmart.Controls.Add(Me.Label30)
        Me.tbpWorkSmart.Controls.Add(Me.Label29)
        Me.tbpWorkSmart.Controls.Add(Me.txtWSWebPage)
        Me.tbpWorkSmart.Controls.Add(Me.GroupBox1)
        Me.tbpWorkSmart.Controls.Add(Me.txtProfile)
        Me.tbpWorkSmart.Controls.Add(Me.Label22)
        Me.tbpWorkSmart.Controls.Add(Me.Label17)
        Me.tbpWorkSmart.Controls.Add(Me.txtNote)
        Me.tbpWorkSmart.Controls.Add(Me.txtWSEmail)
        Me.tbpWorkSmart.Location = New System.Drawing.Point(4, 22)
        Me.tbpWorkSmart.Name = "tbpWorkSmart"
        Me.tbpWorkSmart.Size = New System.Drawing.Size(661, 440)
        Me.tbpWorkSmart.TabIndex = 3
        Me.tbpWorkSmart.Text = "WorkSmart"
        Me.tbpWorkSmart.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(304, 240)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(80, 16)
        Me.Label33.TabIndex = 67
        Me.Label33.Text = "(Mail Forward)"
        '
        'txtWSAltAddr
        '
        Me.txtWSAltAddr.BackColor = System.Drawing.Color.White
        Me.txtWSAltAddr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWSAltAddr.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtWSAltAddr.Location = New System.Drawing.Point(384, 232)
        Me.txtWSAltAddr.MaxLength = 200
        Me.txtWSAltAddr.Multiline = True
        Me.txtWSAltAddr.Name = "txtWSAltAddr"
        Me.txtWSAltAddr.ReadOnly = True
        Me.txtWSAltAddr.Size = New System.Drawing.Size(208, 88)
        Me.txtWSAltAddr.TabIndex = 72
        Me.txtWSAltAddr.TabStop = False
        Me.txtWSAltAddr.Text = "txtWSAltAddr"
        '
        'Label32
        '
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(304, 224)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 16)
        Me.Label32.TabIndex = 66
        Me.Label32.Text = "Alt Address"
        '
        'txtWSBillingAddr
        '
        Me.txtWSBillingAddr.BackColor = System.Drawing.Color.White
        Me.txtWSBillingAddr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWSBillingAddr.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtWSBillingAddr.Location = New System.Drawing.Point(384, 144)
        Me.txtWSBillingAddr.MaxLength = 200
        Me.txtWSBillingAddr.Multiline = True
        Me.txtWSBillingAddr.Name = "txtWSBillingAddr"
        Me.txtWSBillingAddr.ReadOnly = True
        Me.txtWSBillingAddr.Size = New System.Drawing.Size(208, 80)
        Me.txtWSBillingAddr.TabIndex = 71
        Me.txtWSBillingAddr.TabStop = False
        Me.txtWSBillingAddr.Text = "txtWSBillingAddr"
        '
        'Label31
        '
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(304, 144)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(80, 16)
        Me.Label31.TabIndex = 65
        Me.Label31.Text = "Billing/Delivery"
        '
        'txtWSMainAddr
        '
        Me.txtWSMainAddr.BackColor = System.Drawing.Color.White
        Me.txtWSMainAddr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWSMainAddr.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtWSMainAddr.Location = New System.Drawing.Point(384, 56)
        Me.txtWSMainAddr.MaxLength = 200
        Me.txtWSMainAddr.Multiline = True
        Me.txtWSMainAddr.Name = "txtWSMainAddr"
        Me.txtWSMainAddr.ReadOnly = True
        Me.txtWSMainAddr.Size = New System.Drawing.Size(208, 80)
        Me.txtWSMainAddr.TabIndex = 70
        Me.txtWSMainAddr.TabStop = False
        Me.txtWSMainAddr.Text = "txtWSMainAddr"
        '
        'Label30
        '
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(304, 64)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(80, 16)
        Me.Label30.TabIndex = 64
        Me.Label30.Text = "Main Address"
        '
        'Label29
        '
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(304, 40)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(56, 16)
        Me.Label29.TabIndex = 63
        Me.Label29.Text = "WebPage"
        '
        'txtWSWebPage
        '
        Me.txtWSWebPage.BackColor = System.Drawing.Color.White
        Me.txtWSWebPage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWSWebPage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtWSWebPage.Location = New System.Drawing.Point(384, 32)
        Me.txtWSWebPage.MaxLength = 100
        Me.txtWSWebPage.Name = "txtWSWebPage"
        Me.txtWSWebPage.ReadOnly = True
        Me.txtWSWebPage.Size = New System.Drawing.Size(208, 20)
        Me.txtWSWebPage.TabIndex = 69
        Me.txtWSWebPage.TabStop = False
        Me.txtWSWebPage.Text = "txtWSWebPage"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnIntercept)
        Me.GroupBox1.Controls.Add(Me.txtIntercept)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.btnConNSwitch)
        Me.GroupBox1.Controls.Add(Me.txtConNightSwitch)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.txtNightSwitch)
        Me.GroupBox1.Controls.Add(Me.txtPartition)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.cboNightMode)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.btnNSwitch)
        Me.GroupBox1.Controls.Add(Me.btnPartition)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(296, 176)
        Me.GroupBox1.TabIndex = 90
        Me.GroupBox1.TabStop = False
        '
        'btnIntercept
        '
        Me.btnIntercept.ForeColor = System.Drawing.Color.White
        Me.btnIntercept.Location = New System.Drawing.Point(168, 24)
        Me.btnIntercept.Name = "btnIntercept"
        Me.btnIntercept.Size = New System.Drawing.Size(120, 24)
        Me.btnIntercept.TabIndex = 46
        Me.btnIntercept.Text = "Intercept No"
        '
        'txtIntercept
        '
        Me.txtIntercept.BackColor = System.Drawing.Color.White
        Me.txtIntercept.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIntercept.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtIntercept.Location = New System.Drawing.Point(80, 24)
        Me.txtIntercept.MaxLength = 4
        Me.txtIntercept.Name = "txtIntercept"
        Me.txtIntercept.ReadOnly = True
        Me.txtIntercept.Size = New System.Drawing.Size(80, 20)
        Me.txtIntercept.TabIndex = 28
        Me.txtIntercept.TabStop = False
        Me.txtIntercept.Text = "txtIntercept"
        '
        'Label34
        '
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(8, 24)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(72, 16)
        Me.Label34.TabIndex = 52
        Me.Label34.Text = "Intercept No"
        '
        'btnConNSwitch
        '
        Me.btnConNSwitch.ForeColor = System.Drawing.Color.White
        Me.btnConNSwitch.Location = New System.Drawing.Point(168, 144)
        Me.btnConNSwitch.Name = "btnConNSwitch"
        Me.btnConNSwitch.Size = New System.Drawing.Size(120, 24)
        Me.btnConNSwitch.TabIndex = 50
        Me.btnConNSwitch.Text = "Contact Night Switch"
        '
        'txtConNightSwitch
        '
        Me.txtConNightSwitch.BackColor = System.Drawing.Color.White
        Me.txtConNightSwitch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtConNightSwitch.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtConNightSwitch.Location = New System.Drawing.Point(80, 144)
        Me.txtConNightSwitch.MaxLength = 4
        Me.txtConNightSwitch.Name = "txtConNightSwitch"
        Me.txtConNightSwitch.ReadOnly = True
        Me.txtConNightSwitch.Size = New System.Drawing.Size(80, 20)
        Me.txtConNightSwitch.TabIndex = 60
        Me.txtConNightSwitch.TabStop = False
        Me.txtConNightSwitch.Text = "txtConNightSwitch"
        '
        'Label27
        '
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(8, 136)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(72, 16)
        Me.Label27.TabIndex = 58
        Me.Label27.Text = "Contact"
        '
        'Label26
        '
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(8, 152)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 16)
        Me.Label26.TabIndex = 59
        Me.Label26.Text = "Night Switch"
        '
        'txtNightSwitch
        '
        Me.txtNightSwitch.BackColor = System.Drawing.Color.White
        Me.txtNightSwitch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNightSwitch.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtNightSwitch.Location = New System.Drawing.Point(80, 80)
        Me.txtNightSwitch.MaxLength = 4
        Me.txtNightSwitch.Name = "txtNightSwitch"
        Me.txtNightSwitch.ReadOnly = True
        Me.txtNightSwitch.Size = New System.Drawing.Size(80, 20)
        Me.txtNightSwitch.TabIndex = 55
        Me.txtNightSwitch.TabStop = False
        Me.txtNightSwitch.Text = "txtNightSwitch"
        '
        'txtPartition
        '
        Me.txtPartition.BackColor = System.Drawing.Color.White
        Me.txtPartition.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPartition.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtPartition.Location = New System.Drawing.Point(80, 112)
        Me.txtPartition.MaxLength = 4
        Me.txtPartition.Name = "txtPartition"
        Me.txtPartition.ReadOnly = True
        Me.txtPartition.Size = New System.Drawing.Size(80, 20)
        Me.txtPartition.TabIndex = 57
        Me.txtPartition.TabStop = False
        Me.txtPartition.Text = "txtPartition"
        '
        'Label24
        '
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(8, 80)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 16)
        Me.Label24.TabIndex = 54
        Me.Label24.Text = "Night Switch"
        '
        'Label25
        '
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(8, 112)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 16)
        Me.Label25.TabIndex = 56
        Me.Label25.Text = "Partition"
        '
        'cboNightMode
        '
        Me.cboNightMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNightMode.Location = New System.Drawing.Point(80, 48)
        Me.cboNightMode.Name = "cboNightMode"
        Me.cboNightMode.Size = New System.Drawing.Size(80, 22)
        Me.cboNightMode.TabIndex = 47
        '
        'Label23
        '
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(8, 48)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(72, 16)
        Me.Label23.TabIndex = 53
        Me.Label23.Text = "Night Mode"
        '
        'btnNSwitch
        '
        Me.btnNSwitch.ForeColor = System.Drawing.Color.White
        Me.btnNSwitch.Location = New System.Drawing.Point(168, 80)
        Me.btnNSwitch.Name = "btnNSwitch"
        Me.btnNSwitch.Size = New System.Drawing.Size(120, 24)
        Me.btnNSwitch.TabIndex = 48
        Me.btnNSwitch.Text = "Org Night Switch"
        '
        'btnPartition
        '
        Me.btnPartition.ForeColor = System.Drawing.Color.White
        Me.btnPartition.Location = New System.Drawing.Point(168, 112)
        Me.btnPartition.Name = "btnPartition"
        Me.btnPartition.Size = New System.Drawing.Size(120, 24)
        Me.btnPartition.TabIndex = 49
        Me.btnPartition.Text = "Partition"
        '
        'txtProfile
        '
        Me.txtProfile.BackColor = System.Drawing.Color.White
        Me.txtProfile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProfile.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtProfile.Location = New System.Drawing.Point(80, 8)
        Me.txtProfile.MaxLength = 6
        Me.txtProfile.Name = "txtProfile"
        Me.txtProfile.ReadOnly = True
        Me.txtProfile.Size = New System.Drawing.Size(216, 20)
        Me.txtProfile.TabIndex = 27
        Me.txtProfile.Text = "txtProfile"
        '
        'Label22
        '
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(8, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(72, 16)
        Me.Label22.TabIndex = 80
        Me.Label22.Text = "Profile"
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(8, 216)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 16)
        Me.Label17.TabIndex = 61
        Me.Label17.Text = "Scratch Pad"
        '
        'txtNote
        '
        Me.txtNote.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtNote.Location = New System.Drawing.Point(80, 216)
        Me.txtNote.MaxLength = 200
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(216, 104)
        Me.txtNote.TabIndex = 51
        Me.txtNote.Text = "txtNote"
        '
        'txtWSEmail
        '
        Me.txtWSEmail.BackColor = System.Drawing.Color.White
        Me.txtWSEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWSEmail.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtWSEmail.Location = New System.Drawing.Point(384, 8)
        Me.txtWSEmail.MaxLength = 50
        Me.txtWSEmail.Name = "txtWSEmail"
        Me.txtWSEmail.ReadOnly = True
        Me.txtWSEmail.Size = New System.Drawing.Size(208, 20)
        Me.txtWSEmail.TabIndex = 68
        Me.txtWSEmail.TabStop = False
        Me.txtWSEmail.Text = "txtWSEmail"
        '
        'btnWsPackage
        '
        Me.btnWsPackage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnWsPackage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWsPackage.Location = New System.Drawing.Point(4, 478)
        Me.btnWsPackage.Name = "btnWsPackage"
        Me.btnWsPackage.Size = New System.Drawing.Size(150, 24)
        Me.btnWsPackage.TabIndex = 56
        Me.btnWsPackage.Text = "Upgrade to Workstation"
        Me.btnWsPackage.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(476, 478)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 200
        Me.btnOK.Text = "&OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(569, 478)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 200
        Me.btnCancel.Text = "&Cancel"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 513)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(671, 20)
        Me.StatusBar1.SizingGrip = False
        Me.StatusBar1.TabIndex = 75
        Me.StatusBar1.Text = "StatusBar2"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 572
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.StatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Text = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 99
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(12, 3)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(102, 14)
        Me.Label72.TabIndex = 123
        Me.Label72.Text = "Rent Renew Plan:"
        '
        'lblPercent
        '
        Me.lblPercent.Location = New System.Drawing.Point(647, 25)
        Me.lblPercent.Name = "lblPercent"
        Me.lblPercent.Size = New System.Drawing.Size(28, 16)
        Me.lblPercent.TabIndex = 122
        Me.lblPercent.Text = "(%)"
        '
        'txtRentUp
        '
        Me.txtRentUp.Location = New System.Drawing.Point(597, 22)
        Me.txtRentUp.MaxLength = 3
        Me.txtRentUp.Name = "txtRentUp"
        Me.txtRentUp.Size = New System.Drawing.Size(44, 20)
        Me.txtRentUp.TabIndex = 65
        Me.txtRentUp.Text = "txtRentUp"
        Me.txtRentUp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rbtnRentUpToListPrice
        '
        Me.rbtnRentUpToListPrice.AutoSize = True
        Me.rbtnRentUpToListPrice.Location = New System.Drawing.Point(197, 22)
        Me.rbtnRentUpToListPrice.Name = "rbtnRentUpToListPrice"
        Me.rbtnRentUpToListPrice.Size = New System.Drawing.Size(119, 17)
        Me.rbtnRentUpToListPrice.TabIndex = 63
        Me.rbtnRentUpToListPrice.TabStop = True
        Me.rbtnRentUpToListPrice.Text = "Increase to list price"
        Me.rbtnRentUpToListPrice.UseVisualStyleBackColor = True
        '
        'rbtnRentUp
        '
        Me.rbtnRentUp.AutoSize = True
        Me.rbtnRentUp.Location = New System.Drawing.Point(325, 22)
        Me.rbtnRentUp.Name = "rbtnRentUp"
        Me.rbtnRentUp.Size = New System.Drawing.Size(185, 17)
        Me.rbtnRentUp.TabIndex = 64
        Me.rbtnRentUp.TabStop = True
        Me.rbtnRentUp.Text = "Increase to list price + percentage"
        Me.rbtnRentUp.UseVisualStyleBackColor = True
        '
        'rbtnRentDefineAtEnd
        '
        Me.rbtnRentDefineAtEnd.AutoSize = True
        Me.rbtnRentDefineAtEnd.Location = New System.Drawing.Point(15, 23)
        Me.rbtnRentDefineAtEnd.Name = "rbtnRentDefineAtEnd"
        Me.rbtnRentDefineAtEnd.Size = New System.Drawing.Size(170, 17)
        Me.rbtnRentDefineAtEnd.TabIndex = 61
        Me.rbtnRentDefineAtEnd.TabStop = True
        Me.rbtnRentDefineAtEnd.Text = "Deal defined at end of term (%)"
        Me.rbtnRentDefineAtEnd.UseVisualStyleBackColor = True
        '
        'btnViewProspect
        '
        Me.btnViewProspect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnViewProspect.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnViewProspect.Location = New System.Drawing.Point(160, 478)
        Me.btnViewProspect.Name = "btnViewProspect"
        Me.btnViewProspect.Size = New System.Drawing.Size(127, 24)
        Me.btnViewProspect.TabIndex = 201
        Me.btnViewProspect.Text = "Show linked opportunity"
        Me.btnViewProspect.Visible = False
        '
        'frmClient
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(671, 533)
        Me.Controls.Add(Me.btnWsPackage)
        Me.Controls.Add(Me.btnViewProspect)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClient"
        Me.Text = "O.T.I.I.S -Client Details-"
        Me.TabControl1.ResumeLayout(False)
        Me.tbpClient.ResumeLayout(False)
        Me.tbpClient.PerformLayout()
        Me.tbpContact.ResumeLayout(False)
        CType(Me.DGContact, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpLease.ResumeLayout(False)
        CType(Me.dgLease, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpVirtual.ResumeLayout(False)
        CType(Me.dgVirtual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpRecurring.ResumeLayout(False)
        CType(Me.dgRecurringAllocation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpVLAN.ResumeLayout(False)
        CType(Me.dgVLAN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpPayment.ResumeLayout(False)
        Me.tbpPayment.PerformLayout()
        Me.pnlProfile.ResumeLayout(False)
        Me.pnlProfile.PerformLayout()
        Me.gbCreditCard.ResumeLayout(False)
        Me.pnlCreditCard.ResumeLayout(False)
        Me.pnlCreditCard.PerformLayout()
        Me.gbDirectDebit.ResumeLayout(False)
        Me.gbDirectDebit.PerformLayout()
        Me.gbPayment.ResumeLayout(False)
        Me.gbPayment.PerformLayout()
        Me.tbpSubClient.ResumeLayout(False)
        CType(Me.dgSubClient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpGuarantor.ResumeLayout(False)
        Me.tbpGuarantor.PerformLayout()
        Me.tbpImage.ResumeLayout(False)
        Me.tbpImage.PerformLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpWorkSmart.ResumeLayout(False)
        Me.tbpWorkSmart.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
