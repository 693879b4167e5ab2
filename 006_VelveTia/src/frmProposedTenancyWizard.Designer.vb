Imports ValbeRel.CustomControl.DataGridFormat
Partial Class frmProposedTenancyWizard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProposedTenancyWizard))
        Me.tbcProposedTenancy = New System.Windows.Forms.TabControl()
        Me.tbpSelectProposal = New System.Windows.Forms.TabPage()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.rbtnNoProposal = New System.Windows.Forms.RadioButton()
        Me.rbtnWithProposal = New System.Windows.Forms.RadioButton()
        Me.dgProposal = New System.Windows.Forms.DataGrid()
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle()
        Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.DataGridTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.DataGridTextBoxColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.DataGridTextBoxColumn4 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.DataGridTextBoxColumn5 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.DataGridTextBoxColumn6 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.DataGridTextBoxColumn7 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.tbpTenant = New System.Windows.Forms.TabPage()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtHOEmail = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtHOContactName = New System.Windows.Forms.TextBox()
        Me.txtHOPostCode = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtHOAddessLine3 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtHOAddessLine2 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtHOAddessLine1 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtHOPOhoneNo = New System.Windows.Forms.TextBox()
        Me.txtHOCompanyName = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.txtMobile = New System.Windows.Forms.TextBox()
        Me.txtBusinessNumber = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtWebAddress = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtPostCode = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtAddressLine3 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtAddressLine1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPhoneNo = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbpGuarantor = New System.Windows.Forms.TabPage()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtCrContactNo2 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtCrCompanyName2 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtCrContactName2 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtCrCompanyName1 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtCrContactNo1 = New System.Windows.Forms.TextBox()
        Me.txtCrContactName1 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtGrIDNumber = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtGrPlaceIssue = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cboTypeofID = New System.Windows.Forms.ComboBox()
        Me.dtpDateIssued = New System.Windows.Forms.DateTimePicker()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtGrEmail = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtGrPostCode = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtGrAddressLine3 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtGrAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtGrAddressLine1 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtGrPhoneNo = New System.Windows.Forms.TextBox()
        Me.txtGrName = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tbpBank = New System.Windows.Forms.TabPage()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.txtIBAN = New System.Windows.Forms.TextBox()
        Me.chkShowDirectDebit = New System.Windows.Forms.CheckBox()
        Me.dtpDebitDate = New System.Windows.Forms.DateTimePicker()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtBSB = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtAccountnumber = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtAccountName = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtSwitftCode = New System.Windows.Forms.TextBox()
        Me.txtBankName = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.tbpSuite = New System.Windows.Forms.TabPage()
        Me.txtNoOfInternet = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.txtNoOfExt = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.txtInitialNoOfPeople = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.txtCabinet = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txtExecutiveDesks = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtVisitorChairs = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txtExecutiveCharis = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtFeasibilityPrice = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtOutgoing = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtListPrice = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtNoOfPeople = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cboNoticePeriod = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.dtpMoveInDate = New System.Windows.Forms.DateTimePicker()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.cboTerm = New System.Windows.Forms.ComboBox()
        Me.dtpStartDate = New System.Windows.Forms.DateTimePicker()
        Me.lblDuration = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.btnSelectSuite = New System.Windows.Forms.Button()
        Me.dgSuite = New System.Windows.Forms.DataGrid()
        Me.DataGridTableStyle2 = New System.Windows.Forms.DataGridTableStyle()
        Me.DataGridTextBoxColumn8 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.DataGridTextBoxColumn9 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.DataGridTextBoxColumn10 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.DataGridTextBoxColumn11 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.DataGridTextBoxColumn12 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.DataGridTextBoxColumn13 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.DataGridBoolColumn1 = New System.Windows.Forms.DataGridBoolColumn()
        Me.btnRemoveSuite = New System.Windows.Forms.Button()
        Me.btnAddSuite = New System.Windows.Forms.Button()
        Me.tbpDeal = New System.Windows.Forms.TabPage()
        Me.cboSecurityDeposit = New System.Windows.Forms.ComboBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.txtListPriceView = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblEndDate = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.chkShowOnTenancyAgreement = New System.Windows.Forms.CheckBox()
        Me.txtDealDefined = New System.Windows.Forms.TextBox()
        Me.rbtnRentUpToFeasibilityPrice = New System.Windows.Forms.RadioButton()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtRentUp = New System.Windows.Forms.TextBox()
        Me.rbtnRentUpToListPrice = New System.Windows.Forms.RadioButton()
        Me.rbtnRentUp = New System.Windows.Forms.RadioButton()
        Me.rbtnDealDefined = New System.Windows.Forms.RadioButton()
        Me.txtDeposit = New System.Windows.Forms.TextBox()
        Me.lblTotalTerm = New System.Windows.Forms.Label()
        Me.lblTotalMonth = New System.Windows.Forms.Label()
        Me.chkDoNotUseAuthCode = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txtDeal1 = New System.Windows.Forms.TextBox()
        Me.txtDeal2 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.cboThird = New System.Windows.Forms.ComboBox()
        Me.cboSecond = New System.Windows.Forms.ComboBox()
        Me.cboFirst = New System.Windows.Forms.ComboBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtRent1 = New System.Windows.Forms.TextBox()
        Me.txtDealComment = New System.Windows.Forms.TextBox()
        Me.txtRent2 = New System.Windows.Forms.TextBox()
        Me.txtRent3 = New System.Windows.Forms.TextBox()
        Me.lblDeal2 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.lblFirst = New System.Windows.Forms.Label()
        Me.lblSecond = New System.Windows.Forms.Label()
        Me.lblThird = New System.Windows.Forms.Label()
        Me.lblDeal1 = New System.Windows.Forms.Label()
        Me.txtDeal3 = New System.Windows.Forms.TextBox()
        Me.lblDeal3 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtAuthCode = New System.Windows.Forms.TextBox()
        Me.tbpRent = New System.Windows.Forms.TabPage()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.dgSuiteAllocation = New System.Windows.Forms.DataGrid()
        Me.DataGridTableStyle3 = New System.Windows.Forms.DataGridTableStyle()
        Me.DataGridTextBoxColumn17 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.DataGridTextBoxColumn14 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.DataGridTextBoxColumn15 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.DataGridTextBoxColumn16 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txtComments = New System.Windows.Forms.TextBox()
        Me.tbpPreview = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.btnSelectInvoiceLine = New System.Windows.Forms.Button()
        Me.btnNewInvoiceLine = New System.Windows.Forms.Button()
        Me.btnRemoveInvoiceLine = New System.Windows.Forms.Button()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.txtTotalDeposit = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.txtTax = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.txtSubTotal = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.dgPreview = New System.Windows.Forms.DataGrid()
        Me.DataGridTableStyle5 = New System.Windows.Forms.DataGridTableStyle()
        Me.DataGridTextBoxColumn27 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.DataGridTextBoxColumn22 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.DataGridTextBoxColumn24 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.DataGridTextBoxColumn25 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.DataGridTextBoxColumn26 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
        Me.tbpConfirm = New System.Windows.Forms.TabPage()
        Me.lblMsg6 = New System.Windows.Forms.Label()
        Me.lblMsg5 = New System.Windows.Forms.Label()
        Me.lblMsg4 = New System.Windows.Forms.Label()
        Me.lblMsg3 = New System.Windows.Forms.Label()
        Me.lblConfirmationMsg = New System.Windows.Forms.Label()
        Me.cboReportTemplate = New System.Windows.Forms.ComboBox()
        Me.chkRequestReport = New System.Windows.Forms.CheckBox()
        Me.btnConfirm = New System.Windows.Forms.Button()
        Me.lblMsg2 = New System.Windows.Forms.Label()
        Me.lblMsg1 = New System.Windows.Forms.Label()
        Me.btnReview = New System.Windows.Forms.Button()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnBackTo = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.ttpMoveInDate = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.tbcProposedTenancy.SuspendLayout
        Me.tbpSelectProposal.SuspendLayout
        CType(Me.dgProposal,System.ComponentModel.ISupportInitialize).BeginInit
        Me.tbpTenant.SuspendLayout
        Me.GroupBox2.SuspendLayout
        Me.GroupBox1.SuspendLayout
        Me.tbpGuarantor.SuspendLayout
        Me.GroupBox4.SuspendLayout
        Me.GroupBox3.SuspendLayout
        Me.tbpBank.SuspendLayout
        Me.GroupBox5.SuspendLayout
        Me.tbpSuite.SuspendLayout
        Me.GroupBox7.SuspendLayout
        CType(Me.dgSuite,System.ComponentModel.ISupportInitialize).BeginInit
        Me.tbpDeal.SuspendLayout
        Me.Panel1.SuspendLayout
        Me.GroupBox6.SuspendLayout
        Me.tbpRent.SuspendLayout
        CType(Me.dgSuiteAllocation,System.ComponentModel.ISupportInitialize).BeginInit
        Me.tbpPreview.SuspendLayout
        CType(Me.dgPreview,System.ComponentModel.ISupportInitialize).BeginInit
        Me.tbpConfirm.SuspendLayout
        CType(Me.StatusBarPanel1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox10.SuspendLayout
        Me.GroupBox11.SuspendLayout
        Me.SuspendLayout
        '
        'tbcProposedTenancy
        '
        Me.tbcProposedTenancy.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.tbcProposedTenancy.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tbcProposedTenancy.Controls.Add(Me.tbpSelectProposal)
        Me.tbcProposedTenancy.Controls.Add(Me.tbpTenant)
        Me.tbcProposedTenancy.Controls.Add(Me.tbpGuarantor)
        Me.tbcProposedTenancy.Controls.Add(Me.tbpBank)
        Me.tbcProposedTenancy.Controls.Add(Me.tbpSuite)
        Me.tbcProposedTenancy.Controls.Add(Me.tbpDeal)
        Me.tbcProposedTenancy.Controls.Add(Me.tbpRent)
        Me.tbcProposedTenancy.Controls.Add(Me.tbpPreview)
        Me.tbcProposedTenancy.Controls.Add(Me.tbpConfirm)
        Me.tbcProposedTenancy.Location = New System.Drawing.Point(2, 1)
        Me.tbcProposedTenancy.Name = "tbcProposedTenancy"
        Me.tbcProposedTenancy.SelectedIndex = 0
        Me.tbcProposedTenancy.Size = New System.Drawing.Size(707, 402)
        Me.tbcProposedTenancy.TabIndex = 0
        '
        'tbpSelectProposal
        '
        Me.tbpSelectProposal.Controls.Add(Me.Label87)
        Me.tbpSelectProposal.Controls.Add(Me.rbtnNoProposal)
        Me.tbpSelectProposal.Controls.Add(Me.rbtnWithProposal)
        Me.tbpSelectProposal.Controls.Add(Me.dgProposal)
        Me.tbpSelectProposal.Location = New System.Drawing.Point(4, 26)
        Me.tbpSelectProposal.Name = "tbpSelectProposal"
        Me.tbpSelectProposal.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpSelectProposal.Size = New System.Drawing.Size(699, 372)
        Me.tbpSelectProposal.TabIndex = 0
        Me.tbpSelectProposal.Tag = "1"
        Me.tbpSelectProposal.Text = "Select Proposal"
        Me.tbpSelectProposal.UseVisualStyleBackColor = true
        '
        'Label87
        '
        Me.Label87.AutoSize = true
        Me.Label87.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label87.Location = New System.Drawing.Point(6, 14)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(317, 16)
        Me.Label87.TabIndex = 99
        Me.Label87.Text = "Welcome to Tenancy Agreement creation wizard!!"
        '
        'rbtnNoProposal
        '
        Me.rbtnNoProposal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.rbtnNoProposal.AutoSize = true
        Me.rbtnNoProposal.Location = New System.Drawing.Point(7, 328)
        Me.rbtnNoProposal.Name = "rbtnNoProposal"
        Me.rbtnNoProposal.Size = New System.Drawing.Size(262, 18)
        Me.rbtnNoProposal.TabIndex = 10
        Me.rbtnNoProposal.TabStop = true
        Me.rbtnNoProposal.Text = "Create new tenancy agreement without proposal"
        Me.rbtnNoProposal.UseVisualStyleBackColor = true
        '
        'rbtnWithProposal
        '
        Me.rbtnWithProposal.AutoSize = true
        Me.rbtnWithProposal.Location = New System.Drawing.Point(7, 36)
        Me.rbtnWithProposal.Name = "rbtnWithProposal"
        Me.rbtnWithProposal.Size = New System.Drawing.Size(263, 18)
        Me.rbtnWithProposal.TabIndex = 9
        Me.rbtnWithProposal.TabStop = true
        Me.rbtnWithProposal.Text = "Create a tenancy agreement from online proposal"
        Me.rbtnWithProposal.UseVisualStyleBackColor = true
        '
        'dgProposal
        '
        Me.dgProposal.AllowNavigation = false
        Me.dgProposal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.dgProposal.DataMember = ""
        Me.dgProposal.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgProposal.Location = New System.Drawing.Point(0, 57)
        Me.dgProposal.Name = "dgProposal"
        Me.dgProposal.Size = New System.Drawing.Size(696, 265)
        Me.dgProposal.TabIndex = 8
        Me.dgProposal.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgProposal
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn5, Me.DataGridTextBoxColumn6, Me.DataGridTextBoxColumn7})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "view_ProspectOnlineProposal"
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Proposal No"
        Me.DataGridTextBoxColumn1.MappingName = "ProposalNo"
        Me.DataGridTextBoxColumn1.ReadOnly = true
        Me.DataGridTextBoxColumn1.Width = 75
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = "d"
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Date"
        Me.DataGridTextBoxColumn2.MappingName = "DateCreated"
        Me.DataGridTextBoxColumn2.ReadOnly = true
        Me.DataGridTextBoxColumn2.Width = 75
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Site"
        Me.DataGridTextBoxColumn3.MappingName = "SiteName"
        Me.DataGridTextBoxColumn3.ReadOnly = true
        Me.DataGridTextBoxColumn3.Width = 180
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn4.Format = ""
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "Suite No"
        Me.DataGridTextBoxColumn4.MappingName = "SuiteNo"
        Me.DataGridTextBoxColumn4.ReadOnly = true
        Me.DataGridTextBoxColumn4.Width = 75
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = "Term"
        Me.DataGridTextBoxColumn5.MappingName = "Term"
        Me.DataGridTextBoxColumn5.NullText = ""
        Me.DataGridTextBoxColumn5.ReadOnly = true
        Me.DataGridTextBoxColumn5.Width = 60
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn6.Format = ""
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.HeaderText = "DiscountTerm"
        Me.DataGridTextBoxColumn6.MappingName = "DiscountTerm"
        Me.DataGridTextBoxColumn6.ReadOnly = true
        Me.DataGridTextBoxColumn6.Width = 75
        '
        'DataGridTextBoxColumn7
        '
        Me.DataGridTextBoxColumn7.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn7.Format = "#0.00"
        Me.DataGridTextBoxColumn7.FormatInfo = Nothing
        Me.DataGridTextBoxColumn7.HeaderText = "Discount Rate"
        Me.DataGridTextBoxColumn7.MappingName = "DiscountRate"
        Me.DataGridTextBoxColumn7.ReadOnly = true
        Me.DataGridTextBoxColumn7.Width = 75
        '
        'tbpTenant
        '
        Me.tbpTenant.Controls.Add(Me.Label104)
        Me.tbpTenant.Controls.Add(Me.Label105)
        Me.tbpTenant.Controls.Add(Me.GroupBox2)
        Me.tbpTenant.Controls.Add(Me.GroupBox1)
        Me.tbpTenant.Location = New System.Drawing.Point(4, 26)
        Me.tbpTenant.Name = "tbpTenant"
        Me.tbpTenant.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpTenant.Size = New System.Drawing.Size(699, 372)
        Me.tbpTenant.TabIndex = 1
        Me.tbpTenant.Tag = "2"
        Me.tbpTenant.Text = "Tenant"
        Me.tbpTenant.UseVisualStyleBackColor = true
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(6, 32)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(402, 16)
        Me.Label104.TabIndex = 100
        Me.Label104.Text = "The details of the tenant appears on Tenacy Agreement (Section 2a && 4)"
        '
        'Label105
        '
        Me.Label105.AutoSize = true
        Me.Label105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label105.Location = New System.Drawing.Point(6, 13)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(87, 14)
        Me.Label105.TabIndex = 99
        Me.Label105.Text = "Tenant Details:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txtHOEmail)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.txtHOContactName)
        Me.GroupBox2.Controls.Add(Me.txtHOPostCode)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txtHOAddessLine3)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.txtHOAddessLine2)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.txtHOAddessLine1)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtHOPOhoneNo)
        Me.GroupBox2.Controls.Add(Me.txtHOCompanyName)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 199)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(690, 141)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = "4. Tenant's Head Office"
        '
        'Label15
        '
        Me.Label15.AutoSize = true
        Me.Label15.Location = New System.Drawing.Point(400, 71)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(77, 14)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "Contact Name:"
        '
        'Label17
        '
        Me.Label17.AutoSize = true
        Me.Label17.Location = New System.Drawing.Point(400, 22)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(86, 14)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Phone Number : "
        '
        'txtHOEmail
        '
        Me.txtHOEmail.Location = New System.Drawing.Point(499, 45)
        Me.txtHOEmail.MaxLength = 100
        Me.txtHOEmail.Name = "txtHOEmail"
        Me.txtHOEmail.Size = New System.Drawing.Size(182, 20)
        Me.txtHOEmail.TabIndex = 17
        Me.txtHOEmail.Text = "txtHOEmail"
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.Location = New System.Drawing.Point(403, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 14)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Email:"
        '
        'txtHOContactName
        '
        Me.txtHOContactName.Location = New System.Drawing.Point(499, 68)
        Me.txtHOContactName.MaxLength = 100
        Me.txtHOContactName.Name = "txtHOContactName"
        Me.txtHOContactName.Size = New System.Drawing.Size(182, 20)
        Me.txtHOContactName.TabIndex = 16
        Me.txtHOContactName.Text = "txtHOContactName"
        '
        'txtHOPostCode
        '
        Me.txtHOPostCode.Location = New System.Drawing.Point(105, 114)
        Me.txtHOPostCode.MaxLength = 10
        Me.txtHOPostCode.Name = "txtHOPostCode"
        Me.txtHOPostCode.Size = New System.Drawing.Size(150, 20)
        Me.txtHOPostCode.TabIndex = 14
        Me.txtHOPostCode.Text = "txtHOPostCode"
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.Location = New System.Drawing.Point(12, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 14)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Post Code:"
        '
        'txtHOAddessLine3
        '
        Me.txtHOAddessLine3.Location = New System.Drawing.Point(105, 88)
        Me.txtHOAddessLine3.MaxLength = 100
        Me.txtHOAddessLine3.Name = "txtHOAddessLine3"
        Me.txtHOAddessLine3.Size = New System.Drawing.Size(285, 20)
        Me.txtHOAddessLine3.TabIndex = 13
        Me.txtHOAddessLine3.Text = "txtHOAddessLine3"
        '
        'Label12
        '
        Me.Label12.AutoSize = true
        Me.Label12.Location = New System.Drawing.Point(10, 97)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 14)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Address Line 3:"
        '
        'txtHOAddessLine2
        '
        Me.txtHOAddessLine2.Location = New System.Drawing.Point(105, 65)
        Me.txtHOAddessLine2.MaxLength = 100
        Me.txtHOAddessLine2.Name = "txtHOAddessLine2"
        Me.txtHOAddessLine2.Size = New System.Drawing.Size(285, 20)
        Me.txtHOAddessLine2.TabIndex = 12
        Me.txtHOAddessLine2.Text = "txtHOAddessLine2"
        '
        'Label13
        '
        Me.Label13.AutoSize = true
        Me.Label13.Location = New System.Drawing.Point(10, 71)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 14)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Address Line 2:"
        '
        'txtHOAddessLine1
        '
        Me.txtHOAddessLine1.Location = New System.Drawing.Point(105, 42)
        Me.txtHOAddessLine1.MaxLength = 100
        Me.txtHOAddessLine1.Name = "txtHOAddessLine1"
        Me.txtHOAddessLine1.Size = New System.Drawing.Size(285, 20)
        Me.txtHOAddessLine1.TabIndex = 11
        Me.txtHOAddessLine1.Text = "txtHOAddessLine1"
        '
        'Label14
        '
        Me.Label14.AutoSize = true
        Me.Label14.Location = New System.Drawing.Point(10, 45)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(84, 14)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Address Line 1:"
        '
        'txtHOPOhoneNo
        '
        Me.txtHOPOhoneNo.Location = New System.Drawing.Point(499, 19)
        Me.txtHOPOhoneNo.MaxLength = 30
        Me.txtHOPOhoneNo.Name = "txtHOPOhoneNo"
        Me.txtHOPOhoneNo.Size = New System.Drawing.Size(182, 20)
        Me.txtHOPOhoneNo.TabIndex = 15
        Me.txtHOPOhoneNo.Text = "txtHOPhoneNo"
        '
        'txtHOCompanyName
        '
        Me.txtHOCompanyName.Location = New System.Drawing.Point(105, 19)
        Me.txtHOCompanyName.MaxLength = 100
        Me.txtHOCompanyName.Name = "txtHOCompanyName"
        Me.txtHOCompanyName.Size = New System.Drawing.Size(285, 20)
        Me.txtHOCompanyName.TabIndex = 10
        Me.txtHOCompanyName.Text = "txtHOCompanyName"
        '
        'Label16
        '
        Me.Label16.AutoSize = true
        Me.Label16.Location = New System.Drawing.Point(8, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(91, 14)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "Company Name : "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label75)
        Me.GroupBox1.Controls.Add(Me.txtMobile)
        Me.GroupBox1.Controls.Add(Me.txtBusinessNumber)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtWebAddress)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtEmail)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtPostCode)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtAddressLine3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtAddressLine2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtAddressLine1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtPhoneNo)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtCompanyName)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(690, 136)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "2.a Tenant"
        '
        'Label75
        '
        Me.Label75.AutoSize = true
        Me.Label75.Location = New System.Drawing.Point(401, 114)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(40, 14)
        Me.Label75.TabIndex = 17
        Me.Label75.Text = "Mobile:"
        Me.Label75.Visible = false
        '
        'txtMobile
        '
        Me.txtMobile.Location = New System.Drawing.Point(499, 111)
        Me.txtMobile.MaxLength = 30
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.Size = New System.Drawing.Size(182, 20)
        Me.txtMobile.TabIndex = 16
        Me.txtMobile.Text = "txtMobile"
        Me.txtMobile.Visible = false
        '
        'txtBusinessNumber
        '
        Me.txtBusinessNumber.Location = New System.Drawing.Point(499, 65)
        Me.txtBusinessNumber.MaxLength = 50
        Me.txtBusinessNumber.Name = "txtBusinessNumber"
        Me.txtBusinessNumber.Size = New System.Drawing.Size(182, 20)
        Me.txtBusinessNumber.TabIndex = 8
        Me.txtBusinessNumber.Text = "txtBusinessNumber"
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.Location = New System.Drawing.Point(401, 68)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(95, 14)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Business Number:"
        '
        'txtWebAddress
        '
        Me.txtWebAddress.Location = New System.Drawing.Point(499, 88)
        Me.txtWebAddress.MaxLength = 100
        Me.txtWebAddress.Name = "txtWebAddress"
        Me.txtWebAddress.Size = New System.Drawing.Size(182, 20)
        Me.txtWebAddress.TabIndex = 9
        Me.txtWebAddress.Text = "txtWebAddress"
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.Location = New System.Drawing.Point(400, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 14)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Email:"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(499, 42)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(182, 20)
        Me.txtEmail.TabIndex = 7
        Me.txtEmail.Text = "txtEmail"
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.Location = New System.Drawing.Point(400, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 14)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Phone Number:"
        '
        'txtPostCode
        '
        Me.txtPostCode.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPostCode.Location = New System.Drawing.Point(107, 108)
        Me.txtPostCode.MaxLength = 10
        Me.txtPostCode.Name = "txtPostCode"
        Me.txtPostCode.Size = New System.Drawing.Size(148, 20)
        Me.txtPostCode.TabIndex = 5
        Me.txtPostCode.Text = "txtPostCode"
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.Location = New System.Drawing.Point(12, 114)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 14)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Post Code:"
        '
        'txtAddressLine3
        '
        Me.txtAddressLine3.Location = New System.Drawing.Point(107, 85)
        Me.txtAddressLine3.MaxLength = 100
        Me.txtAddressLine3.Name = "txtAddressLine3"
        Me.txtAddressLine3.Size = New System.Drawing.Size(283, 20)
        Me.txtAddressLine3.TabIndex = 4
        Me.txtAddressLine3.Text = "txtAddressLine3"
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Location = New System.Drawing.Point(12, 91)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 14)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Address Line 3:"
        '
        'txtAddressLine2
        '
        Me.txtAddressLine2.Location = New System.Drawing.Point(108, 62)
        Me.txtAddressLine2.MaxLength = 100
        Me.txtAddressLine2.Name = "txtAddressLine2"
        Me.txtAddressLine2.Size = New System.Drawing.Size(282, 20)
        Me.txtAddressLine2.TabIndex = 3
        Me.txtAddressLine2.Text = "txtAddressLine2"
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Location = New System.Drawing.Point(12, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 14)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Address Line 2:"
        '
        'txtAddressLine1
        '
        Me.txtAddressLine1.Location = New System.Drawing.Point(107, 39)
        Me.txtAddressLine1.MaxLength = 100
        Me.txtAddressLine1.Name = "txtAddressLine1"
        Me.txtAddressLine1.Size = New System.Drawing.Size(283, 20)
        Me.txtAddressLine1.TabIndex = 2
        Me.txtAddressLine1.Text = "txtAddressLine1"
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Location = New System.Drawing.Point(12, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 14)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Address Line 1:"
        '
        'txtPhoneNo
        '
        Me.txtPhoneNo.Location = New System.Drawing.Point(499, 19)
        Me.txtPhoneNo.MaxLength = 30
        Me.txtPhoneNo.Name = "txtPhoneNo"
        Me.txtPhoneNo.Size = New System.Drawing.Size(182, 20)
        Me.txtPhoneNo.TabIndex = 6
        Me.txtPhoneNo.Text = "txtPhoneNo"
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Location = New System.Drawing.Point(401, 91)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 14)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Web Address : "
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Location = New System.Drawing.Point(107, 16)
        Me.txtCompanyName.MaxLength = 100
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(283, 20)
        Me.txtCompanyName.TabIndex = 1
        Me.txtCompanyName.Text = "txtCompanyName"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Location = New System.Drawing.Point(12, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 14)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Company Name : "
        '
        'tbpGuarantor
        '
        Me.tbpGuarantor.Controls.Add(Me.Label106)
        Me.tbpGuarantor.Controls.Add(Me.Label107)
        Me.tbpGuarantor.Controls.Add(Me.GroupBox4)
        Me.tbpGuarantor.Controls.Add(Me.GroupBox3)
        Me.tbpGuarantor.Location = New System.Drawing.Point(4, 26)
        Me.tbpGuarantor.Name = "tbpGuarantor"
        Me.tbpGuarantor.Size = New System.Drawing.Size(699, 372)
        Me.tbpGuarantor.TabIndex = 2
        Me.tbpGuarantor.Tag = "3"
        Me.tbpGuarantor.Text = "Guarantor"
        Me.tbpGuarantor.UseVisualStyleBackColor = true
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(8, 33)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(446, 16)
        Me.Label106.TabIndex = 102
        Me.Label106.Text = "The details of the guarantor and references on Tenacy Agreement (Section 2b && 5)"
        '
        'Label107
        '
        Me.Label107.AutoSize = true
        Me.Label107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label107.Location = New System.Drawing.Point(8, 14)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(225, 14)
        Me.Label107.TabIndex = 101
        Me.Label107.Text = "Guarantor and Commercial References:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.txtCrContactNo2)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.txtCrCompanyName2)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.txtCrContactName2)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.txtCrCompanyName1)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.txtCrContactNo1)
        Me.GroupBox4.Controls.Add(Me.txtCrContactName1)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 245)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(690, 124)
        Me.GroupBox4.TabIndex = 39
        Me.GroupBox4.TabStop = false
        Me.GroupBox4.Text = "5. Commercial References"
        '
        'Label29
        '
        Me.Label29.AutoSize = true
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label29.Location = New System.Drawing.Point(13, 86)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 14)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "REFERENCE 2: "
        '
        'Label28
        '
        Me.Label28.AutoSize = true
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label28.Location = New System.Drawing.Point(13, 19)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 14)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "REFERENCE 1: "
        '
        'Label31
        '
        Me.Label31.AutoSize = true
        Me.Label31.Location = New System.Drawing.Point(401, 19)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(90, 14)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Contact Number: "
        '
        'txtCrContactNo2
        '
        Me.txtCrContactNo2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCrContactNo2.Location = New System.Drawing.Point(497, 80)
        Me.txtCrContactNo2.MaxLength = 30
        Me.txtCrContactNo2.Name = "txtCrContactNo2"
        Me.txtCrContactNo2.Size = New System.Drawing.Size(187, 20)
        Me.txtCrContactNo2.TabIndex = 34
        Me.txtCrContactNo2.Text = "txtCrContactNo2"
        '
        'Label32
        '
        Me.Label32.AutoSize = true
        Me.Label32.Location = New System.Drawing.Point(401, 80)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(87, 14)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Contact Number:"
        '
        'txtCrCompanyName2
        '
        Me.txtCrCompanyName2.Location = New System.Drawing.Point(192, 97)
        Me.txtCrCompanyName2.MaxLength = 100
        Me.txtCrCompanyName2.Name = "txtCrCompanyName2"
        Me.txtCrCompanyName2.Size = New System.Drawing.Size(201, 20)
        Me.txtCrCompanyName2.TabIndex = 33
        Me.txtCrCompanyName2.Text = "txtCrCompanyName2"
        '
        'Label34
        '
        Me.Label34.AutoSize = true
        Me.Label34.Location = New System.Drawing.Point(101, 97)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(85, 14)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Company Name:"
        '
        'txtCrContactName2
        '
        Me.txtCrContactName2.Location = New System.Drawing.Point(192, 74)
        Me.txtCrContactName2.MaxLength = 100
        Me.txtCrContactName2.Name = "txtCrContactName2"
        Me.txtCrContactName2.Size = New System.Drawing.Size(201, 20)
        Me.txtCrContactName2.TabIndex = 32
        Me.txtCrContactName2.Text = "txtCrContactName1"
        '
        'Label35
        '
        Me.Label35.AutoSize = true
        Me.Label35.Location = New System.Drawing.Point(101, 74)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(77, 14)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Contact Name:"
        '
        'txtCrCompanyName1
        '
        Me.txtCrCompanyName1.Location = New System.Drawing.Point(192, 39)
        Me.txtCrCompanyName1.MaxLength = 100
        Me.txtCrCompanyName1.Name = "txtCrCompanyName1"
        Me.txtCrCompanyName1.Size = New System.Drawing.Size(201, 20)
        Me.txtCrCompanyName1.TabIndex = 30
        Me.txtCrCompanyName1.Text = "txtCrCompanyName1"
        '
        'Label36
        '
        Me.Label36.AutoSize = true
        Me.Label36.Location = New System.Drawing.Point(101, 42)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(85, 14)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Company Name:"
        '
        'txtCrContactNo1
        '
        Me.txtCrContactNo1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCrContactNo1.Location = New System.Drawing.Point(497, 16)
        Me.txtCrContactNo1.MaxLength = 30
        Me.txtCrContactNo1.Name = "txtCrContactNo1"
        Me.txtCrContactNo1.Size = New System.Drawing.Size(186, 20)
        Me.txtCrContactNo1.TabIndex = 31
        Me.txtCrContactNo1.Text = "txtCrContactNo1"
        '
        'txtCrContactName1
        '
        Me.txtCrContactName1.Location = New System.Drawing.Point(192, 16)
        Me.txtCrContactName1.MaxLength = 100
        Me.txtCrContactName1.Name = "txtCrContactName1"
        Me.txtCrContactName1.Size = New System.Drawing.Size(201, 20)
        Me.txtCrContactName1.TabIndex = 29
        Me.txtCrContactName1.Text = "txtCrContactName1"
        '
        'Label37
        '
        Me.Label37.AutoSize = true
        Me.Label37.Location = New System.Drawing.Point(101, 19)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(83, 14)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Contact Name : "
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtGrIDNumber)
        Me.GroupBox3.Controls.Add(Me.Label85)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.txtGrPlaceIssue)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.cboTypeofID)
        Me.GroupBox3.Controls.Add(Me.dtpDateIssued)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.txtGrEmail)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.txtGrPostCode)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.txtGrAddressLine3)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.txtGrAddressLine2)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.txtGrAddressLine1)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.txtGrPhoneNo)
        Me.GroupBox3.Controls.Add(Me.txtGrName)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 53)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(690, 190)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = false
        Me.GroupBox3.Text = "2b. Guarantor"
        '
        'txtGrIDNumber
        '
        Me.txtGrIDNumber.Location = New System.Drawing.Point(497, 63)
        Me.txtGrIDNumber.MaxLength = 50
        Me.txtGrIDNumber.Name = "txtGrIDNumber"
        Me.txtGrIDNumber.Size = New System.Drawing.Size(186, 20)
        Me.txtGrIDNumber.TabIndex = 27
        Me.txtGrIDNumber.Text = "txtGrIDNumber"
        '
        'Label85
        '
        Me.Label85.AutoSize = true
        Me.Label85.Location = New System.Drawing.Point(409, 66)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(59, 14)
        Me.Label85.TabIndex = 39
        Me.Label85.Text = "ID Number:"
        '
        'Label27
        '
        Me.Label27.AutoSize = true
        Me.Label27.Location = New System.Drawing.Point(409, 14)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(58, 14)
        Me.Label27.TabIndex = 38
        Me.Label27.Text = "Type of ID:"
        '
        'Label26
        '
        Me.Label26.AutoSize = true
        Me.Label26.Location = New System.Drawing.Point(409, 43)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(67, 14)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Date Issued:"
        '
        'txtGrPlaceIssue
        '
        Me.txtGrPlaceIssue.Location = New System.Drawing.Point(497, 89)
        Me.txtGrPlaceIssue.MaxLength = 50
        Me.txtGrPlaceIssue.Name = "txtGrPlaceIssue"
        Me.txtGrPlaceIssue.Size = New System.Drawing.Size(186, 20)
        Me.txtGrPlaceIssue.TabIndex = 28
        Me.txtGrPlaceIssue.Text = "txtGrPlaceIssue"
        '
        'Label18
        '
        Me.Label18.AutoSize = true
        Me.Label18.Location = New System.Drawing.Point(409, 92)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(71, 14)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Place Issued:"
        '
        'cboTypeofID
        '
        Me.cboTypeofID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTypeofID.FormattingEnabled = true
        Me.cboTypeofID.Location = New System.Drawing.Point(497, 10)
        Me.cboTypeofID.Name = "cboTypeofID"
        Me.cboTypeofID.Size = New System.Drawing.Size(186, 22)
        Me.cboTypeofID.TabIndex = 25
        '
        'dtpDateIssued
        '
        Me.dtpDateIssued.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDateIssued.Location = New System.Drawing.Point(497, 37)
        Me.dtpDateIssued.Name = "dtpDateIssued"
        Me.dtpDateIssued.Size = New System.Drawing.Size(186, 20)
        Me.dtpDateIssued.TabIndex = 26
        '
        'Label19
        '
        Me.Label19.AutoSize = true
        Me.Label19.Location = New System.Drawing.Point(16, 165)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(86, 14)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Phone Number : "
        '
        'txtGrEmail
        '
        Me.txtGrEmail.Location = New System.Drawing.Point(115, 135)
        Me.txtGrEmail.MaxLength = 100
        Me.txtGrEmail.Name = "txtGrEmail"
        Me.txtGrEmail.Size = New System.Drawing.Size(278, 20)
        Me.txtGrEmail.TabIndex = 23
        Me.txtGrEmail.Text = "txtGrEmail"
        '
        'Label20
        '
        Me.Label20.AutoSize = true
        Me.Label20.Location = New System.Drawing.Point(16, 141)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 14)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Email:"
        '
        'txtGrPostCode
        '
        Me.txtGrPostCode.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGrPostCode.Location = New System.Drawing.Point(115, 109)
        Me.txtGrPostCode.MaxLength = 30
        Me.txtGrPostCode.Name = "txtGrPostCode"
        Me.txtGrPostCode.Size = New System.Drawing.Size(131, 20)
        Me.txtGrPostCode.TabIndex = 22
        Me.txtGrPostCode.Text = "txtGrPostCode"
        '
        'Label21
        '
        Me.Label21.AutoSize = true
        Me.Label21.Location = New System.Drawing.Point(16, 115)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(59, 14)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Post Code:"
        '
        'txtGrAddressLine3
        '
        Me.txtGrAddressLine3.Location = New System.Drawing.Point(115, 83)
        Me.txtGrAddressLine3.MaxLength = 100
        Me.txtGrAddressLine3.Name = "txtGrAddressLine3"
        Me.txtGrAddressLine3.Size = New System.Drawing.Size(278, 20)
        Me.txtGrAddressLine3.TabIndex = 21
        Me.txtGrAddressLine3.Text = "txtGrAddressLine3"
        '
        'Label22
        '
        Me.Label22.AutoSize = true
        Me.Label22.Location = New System.Drawing.Point(13, 89)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(84, 14)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Address Line 3:"
        '
        'txtGrAddressLine2
        '
        Me.txtGrAddressLine2.Location = New System.Drawing.Point(115, 57)
        Me.txtGrAddressLine2.MaxLength = 100
        Me.txtGrAddressLine2.Name = "txtGrAddressLine2"
        Me.txtGrAddressLine2.Size = New System.Drawing.Size(278, 20)
        Me.txtGrAddressLine2.TabIndex = 20
        Me.txtGrAddressLine2.Text = "txtGrAddressLine2"
        '
        'Label23
        '
        Me.Label23.AutoSize = true
        Me.Label23.Location = New System.Drawing.Point(13, 63)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(84, 14)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Address Line 2:"
        '
        'txtGrAddressLine1
        '
        Me.txtGrAddressLine1.Location = New System.Drawing.Point(115, 34)
        Me.txtGrAddressLine1.MaxLength = 100
        Me.txtGrAddressLine1.Name = "txtGrAddressLine1"
        Me.txtGrAddressLine1.Size = New System.Drawing.Size(278, 20)
        Me.txtGrAddressLine1.TabIndex = 19
        Me.txtGrAddressLine1.Text = "txtGrAddressLine1"
        '
        'Label24
        '
        Me.Label24.AutoSize = true
        Me.Label24.Location = New System.Drawing.Point(13, 37)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(84, 14)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Address Line 1:"
        '
        'txtGrPhoneNo
        '
        Me.txtGrPhoneNo.Location = New System.Drawing.Point(115, 159)
        Me.txtGrPhoneNo.Name = "txtGrPhoneNo"
        Me.txtGrPhoneNo.Size = New System.Drawing.Size(278, 20)
        Me.txtGrPhoneNo.TabIndex = 24
        Me.txtGrPhoneNo.Text = "txtGrPhoneNo"
        '
        'txtGrName
        '
        Me.txtGrName.Location = New System.Drawing.Point(115, 11)
        Me.txtGrName.MaxLength = 100
        Me.txtGrName.Name = "txtGrName"
        Me.txtGrName.Size = New System.Drawing.Size(278, 20)
        Me.txtGrName.TabIndex = 18
        Me.txtGrName.Text = "txtGrName"
        '
        'Label25
        '
        Me.Label25.AutoSize = true
        Me.Label25.Location = New System.Drawing.Point(13, 14)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(43, 14)
        Me.Label25.TabIndex = 17
        Me.Label25.Text = "Name : "
        '
        'tbpBank
        '
        Me.tbpBank.Controls.Add(Me.Label77)
        Me.tbpBank.Controls.Add(Me.Label78)
        Me.tbpBank.Controls.Add(Me.GroupBox5)
        Me.tbpBank.Location = New System.Drawing.Point(4, 26)
        Me.tbpBank.Name = "tbpBank"
        Me.tbpBank.Size = New System.Drawing.Size(699, 372)
        Me.tbpBank.TabIndex = 3
        Me.tbpBank.Tag = "4"
        Me.tbpBank.Text = "Bank Details"
        Me.tbpBank.UseVisualStyleBackColor = true
        '
        'Label77
        '
        Me.Label77.AutoSize = true
        Me.Label77.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label77.Location = New System.Drawing.Point(6, 11)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(77, 14)
        Me.Label77.TabIndex = 97
        Me.Label77.Text = "Bank Details:"
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(6, 33)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(478, 16)
        Me.Label78.TabIndex = 96
        Me.Label78.Text = "The detials of tenant's bank account appears on the Tenancy Agreement  (Section 3)"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label112)
        Me.GroupBox5.Controls.Add(Me.txtIBAN)
        Me.GroupBox5.Controls.Add(Me.chkShowDirectDebit)
        Me.GroupBox5.Controls.Add(Me.dtpDebitDate)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.txtBSB)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.txtAccountnumber)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.txtAccountName)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.txtSwitftCode)
        Me.GroupBox5.Controls.Add(Me.txtBankName)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(690, 196)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = false
        Me.GroupBox5.Text = "3. Bank Details"
        '
        'Label112
        '
        Me.Label112.AutoSize = true
        Me.Label112.Location = New System.Drawing.Point(13, 148)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(40, 14)
        Me.Label112.TabIndex = 42
        Me.Label112.Text = "IBAN : "
        '
        'txtIBAN
        '
        Me.txtIBAN.Location = New System.Drawing.Point(147, 142)
        Me.txtIBAN.MaxLength = 34
        Me.txtIBAN.Name = "txtIBAN"
        Me.txtIBAN.Size = New System.Drawing.Size(248, 20)
        Me.txtIBAN.TabIndex = 40
        Me.txtIBAN.Text = "txtIBAN"
        '
        'chkShowDirectDebit
        '
        Me.chkShowDirectDebit.AutoSize = true
        Me.chkShowDirectDebit.Location = New System.Drawing.Point(249, 170)
        Me.chkShowDirectDebit.Name = "chkShowDirectDebit"
        Me.chkShowDirectDebit.Size = New System.Drawing.Size(162, 17)
        Me.chkShowDirectDebit.TabIndex = 42
        Me.chkShowDirectDebit.Text = "Client will pay by Direct Debit"
        Me.chkShowDirectDebit.UseVisualStyleBackColor = true
        '
        'dtpDebitDate
        '
        Me.dtpDebitDate.Enabled = false
        Me.dtpDebitDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDebitDate.Location = New System.Drawing.Point(147, 168)
        Me.dtpDebitDate.Name = "dtpDebitDate"
        Me.dtpDebitDate.Size = New System.Drawing.Size(85, 20)
        Me.dtpDebitDate.TabIndex = 41
        '
        'Label39
        '
        Me.Label39.AutoSize = true
        Me.Label39.Location = New System.Drawing.Point(13, 122)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(67, 14)
        Me.Label39.TabIndex = 32
        Me.Label39.Text = "SwiftCode : "
        '
        'txtBSB
        '
        Me.txtBSB.Location = New System.Drawing.Point(148, 92)
        Me.txtBSB.MaxLength = 10
        Me.txtBSB.Name = "txtBSB"
        Me.txtBSB.Size = New System.Drawing.Size(84, 20)
        Me.txtBSB.TabIndex = 38
        Me.txtBSB.Text = "txtBSB"
        '
        'Label41
        '
        Me.Label41.AutoSize = true
        Me.Label41.Location = New System.Drawing.Point(13, 98)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(83, 14)
        Me.Label41.TabIndex = 37
        Me.Label41.Text = "Bank/Sort/ABA:"
        '
        'Label42
        '
        Me.Label42.AutoSize = true
        Me.Label42.Location = New System.Drawing.Point(13, 171)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(126, 14)
        Me.Label42.TabIndex = 25
        Me.Label42.Text = "Start Date of Direct Debit"
        '
        'txtAccountnumber
        '
        Me.txtAccountnumber.Location = New System.Drawing.Point(148, 66)
        Me.txtAccountnumber.MaxLength = 50
        Me.txtAccountnumber.Name = "txtAccountnumber"
        Me.txtAccountnumber.Size = New System.Drawing.Size(535, 20)
        Me.txtAccountnumber.TabIndex = 37
        Me.txtAccountnumber.Text = "txtAccountnumber"
        '
        'Label43
        '
        Me.Label43.AutoSize = true
        Me.Label43.Location = New System.Drawing.Point(13, 74)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(90, 14)
        Me.Label43.TabIndex = 23
        Me.Label43.Text = "Account number:"
        '
        'txtAccountName
        '
        Me.txtAccountName.Location = New System.Drawing.Point(148, 43)
        Me.txtAccountName.MaxLength = 50
        Me.txtAccountName.Name = "txtAccountName"
        Me.txtAccountName.Size = New System.Drawing.Size(535, 20)
        Me.txtAccountName.TabIndex = 36
        Me.txtAccountName.Text = "txtAccountName"
        '
        'Label44
        '
        Me.Label44.AutoSize = true
        Me.Label44.Location = New System.Drawing.Point(13, 48)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(81, 14)
        Me.Label44.TabIndex = 21
        Me.Label44.Text = "Account Name:"
        '
        'txtSwitftCode
        '
        Me.txtSwitftCode.Location = New System.Drawing.Point(147, 116)
        Me.txtSwitftCode.MaxLength = 20
        Me.txtSwitftCode.Name = "txtSwitftCode"
        Me.txtSwitftCode.Size = New System.Drawing.Size(85, 20)
        Me.txtSwitftCode.TabIndex = 39
        Me.txtSwitftCode.Text = "txtSwitftCode"
        '
        'txtBankName
        '
        Me.txtBankName.Location = New System.Drawing.Point(148, 20)
        Me.txtBankName.MaxLength = 50
        Me.txtBankName.Name = "txtBankName"
        Me.txtBankName.Size = New System.Drawing.Size(535, 20)
        Me.txtBankName.TabIndex = 35
        Me.txtBankName.Text = "txtBankName"
        '
        'Label45
        '
        Me.Label45.AutoSize = true
        Me.Label45.Location = New System.Drawing.Point(13, 25)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(70, 14)
        Me.Label45.TabIndex = 17
        Me.Label45.Text = "Bank Name : "
        '
        'tbpSuite
        '
        Me.tbpSuite.Controls.Add(Me.txtNoOfInternet)
        Me.tbpSuite.Controls.Add(Me.Label115)
        Me.tbpSuite.Controls.Add(Me.txtNoOfExt)
        Me.tbpSuite.Controls.Add(Me.Label84)
        Me.tbpSuite.Controls.Add(Me.txtInitialNoOfPeople)
        Me.tbpSuite.Controls.Add(Me.Label108)
        Me.tbpSuite.Controls.Add(Me.Label83)
        Me.tbpSuite.Controls.Add(Me.txtCabinet)
        Me.tbpSuite.Controls.Add(Me.Label73)
        Me.tbpSuite.Controls.Add(Me.Label72)
        Me.tbpSuite.Controls.Add(Me.txtExecutiveDesks)
        Me.tbpSuite.Controls.Add(Me.Label69)
        Me.tbpSuite.Controls.Add(Me.txtVisitorChairs)
        Me.tbpSuite.Controls.Add(Me.Label70)
        Me.tbpSuite.Controls.Add(Me.txtExecutiveCharis)
        Me.tbpSuite.Controls.Add(Me.Label71)
        Me.tbpSuite.Controls.Add(Me.txtFeasibilityPrice)
        Me.tbpSuite.Controls.Add(Me.Label56)
        Me.tbpSuite.Controls.Add(Me.txtOutgoing)
        Me.tbpSuite.Controls.Add(Me.Label38)
        Me.tbpSuite.Controls.Add(Me.txtListPrice)
        Me.tbpSuite.Controls.Add(Me.Label51)
        Me.tbpSuite.Controls.Add(Me.txtNoOfPeople)
        Me.tbpSuite.Controls.Add(Me.Label53)
        Me.tbpSuite.Controls.Add(Me.Label33)
        Me.tbpSuite.Controls.Add(Me.cboNoticePeriod)
        Me.tbpSuite.Controls.Add(Me.Label30)
        Me.tbpSuite.Controls.Add(Me.dtpMoveInDate)
        Me.tbpSuite.Controls.Add(Me.Label52)
        Me.tbpSuite.Controls.Add(Me.cboTerm)
        Me.tbpSuite.Controls.Add(Me.dtpStartDate)
        Me.tbpSuite.Controls.Add(Me.lblDuration)
        Me.tbpSuite.Controls.Add(Me.Label46)
        Me.tbpSuite.Controls.Add(Me.Label50)
        Me.tbpSuite.Controls.Add(Me.GroupBox7)
        Me.tbpSuite.Location = New System.Drawing.Point(4, 26)
        Me.tbpSuite.Name = "tbpSuite"
        Me.tbpSuite.Size = New System.Drawing.Size(699, 372)
        Me.tbpSuite.TabIndex = 4
        Me.tbpSuite.Tag = "5"
        Me.tbpSuite.Text = "Suite"
        Me.tbpSuite.UseVisualStyleBackColor = true
        '
        'txtNoOfInternet
        '
        Me.txtNoOfInternet.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNoOfInternet.Location = New System.Drawing.Point(378, 339)
        Me.txtNoOfInternet.MaxLength = 3
        Me.txtNoOfInternet.Name = "txtNoOfInternet"
        Me.txtNoOfInternet.Size = New System.Drawing.Size(107, 20)
        Me.txtNoOfInternet.TabIndex = 133
        Me.txtNoOfInternet.Text = "txtNoOfInternet"
        Me.txtNoOfInternet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(229, 342)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(140, 16)
        Me.Label115.TabIndex = 134
        Me.Label115.Text = "No of Internet connections:"
        '
        'txtNoOfExt
        '
        Me.txtNoOfExt.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNoOfExt.Location = New System.Drawing.Point(111, 340)
        Me.txtNoOfExt.MaxLength = 3
        Me.txtNoOfExt.Name = "txtNoOfExt"
        Me.txtNoOfExt.Size = New System.Drawing.Size(107, 20)
        Me.txtNoOfExt.TabIndex = 131
        Me.txtNoOfExt.Text = "txtNoOfExt"
        Me.txtNoOfExt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(10, 343)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(95, 16)
        Me.Label84.TabIndex = 132
        Me.Label84.Text = "No of Extensions:"
        '
        'txtInitialNoOfPeople
        '
        Me.txtInitialNoOfPeople.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtInitialNoOfPeople.Location = New System.Drawing.Point(419, 50)
        Me.txtInitialNoOfPeople.MaxLength = 3
        Me.txtInitialNoOfPeople.Name = "txtInitialNoOfPeople"
        Me.txtInitialNoOfPeople.Size = New System.Drawing.Size(64, 20)
        Me.txtInitialNoOfPeople.TabIndex = 130
        Me.txtInitialNoOfPeople.Text = "TextBox18"
        Me.txtInitialNoOfPeople.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtInitialNoOfPeople.Visible = false
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(6, 30)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(585, 16)
        Me.Label108.TabIndex = 129
        Me.Label108.Text = "The details of the rental charge and included furniture appears on Tenacy Agreeme"& _ 
            "nt (Section 7 && 9)"
        '
        'Label83
        '
        Me.Label83.AutoSize = true
        Me.Label83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label83.Location = New System.Drawing.Point(6, 11)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(203, 14)
        Me.Label83.TabIndex = 128
        Me.Label83.Text = "Suite Details and Included furniture:"
        '
        'txtCabinet
        '
        Me.txtCabinet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.txtCabinet.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCabinet.Location = New System.Drawing.Point(628, 314)
        Me.txtCabinet.MaxLength = 5
        Me.txtCabinet.Name = "txtCabinet"
        Me.txtCabinet.Size = New System.Drawing.Size(55, 20)
        Me.txtCabinet.TabIndex = 50
        Me.txtCabinet.Text = "txtCabinet"
        Me.txtCabinet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label73
        '
        Me.Label73.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Label73.AutoSize = true
        Me.Label73.Location = New System.Drawing.Point(576, 317)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(46, 14)
        Me.Label73.TabIndex = 127
        Me.Label73.Text = "Cabinet:"
        '
        'Label72
        '
        Me.Label72.AutoSize = true
        Me.Label72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label72.Location = New System.Drawing.Point(9, 316)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(96, 14)
        Me.Label72.TabIndex = 98
        Me.Label72.Text = "Furniture included:"
        '
        'txtExecutiveDesks
        '
        Me.txtExecutiveDesks.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.txtExecutiveDesks.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtExecutiveDesks.Location = New System.Drawing.Point(232, 314)
        Me.txtExecutiveDesks.MaxLength = 3
        Me.txtExecutiveDesks.Name = "txtExecutiveDesks"
        Me.txtExecutiveDesks.Size = New System.Drawing.Size(46, 20)
        Me.txtExecutiveDesks.TabIndex = 47
        Me.txtExecutiveDesks.Text = "txtExecutiveDesks"
        Me.txtExecutiveDesks.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label69
        '
        Me.Label69.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Label69.AutoSize = true
        Me.Label69.Location = New System.Drawing.Point(136, 318)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(90, 14)
        Me.Label69.TabIndex = 125
        Me.Label69.Text = "Executive Desks:"
        '
        'txtVisitorChairs
        '
        Me.txtVisitorChairs.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.txtVisitorChairs.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtVisitorChairs.Location = New System.Drawing.Point(515, 314)
        Me.txtVisitorChairs.MaxLength = 5
        Me.txtVisitorChairs.Name = "txtVisitorChairs"
        Me.txtVisitorChairs.Size = New System.Drawing.Size(55, 20)
        Me.txtVisitorChairs.TabIndex = 49
        Me.txtVisitorChairs.Text = "txtVisitorChairs"
        Me.txtVisitorChairs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label70
        '
        Me.Label70.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Label70.AutoSize = true
        Me.Label70.Location = New System.Drawing.Point(284, 318)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(88, 14)
        Me.Label70.TabIndex = 121
        Me.Label70.Text = "Executive Chairs"
        '
        'txtExecutiveCharis
        '
        Me.txtExecutiveCharis.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.txtExecutiveCharis.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtExecutiveCharis.Location = New System.Drawing.Point(378, 315)
        Me.txtExecutiveCharis.MaxLength = 5
        Me.txtExecutiveCharis.Name = "txtExecutiveCharis"
        Me.txtExecutiveCharis.Size = New System.Drawing.Size(47, 20)
        Me.txtExecutiveCharis.TabIndex = 48
        Me.txtExecutiveCharis.Text = "txtExecutiveCharis"
        Me.txtExecutiveCharis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label71
        '
        Me.Label71.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Label71.AutoSize = true
        Me.Label71.Location = New System.Drawing.Point(431, 317)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(81, 14)
        Me.Label71.TabIndex = 123
        Me.Label71.Text = "Visitors Chairs:"
        '
        'txtFeasibilityPrice
        '
        Me.txtFeasibilityPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.txtFeasibilityPrice.BackColor = System.Drawing.SystemColors.Control
        Me.txtFeasibilityPrice.Location = New System.Drawing.Point(139, 105)
        Me.txtFeasibilityPrice.MaxLength = 5
        Me.txtFeasibilityPrice.Name = "txtFeasibilityPrice"
        Me.txtFeasibilityPrice.ReadOnly = true
        Me.txtFeasibilityPrice.Size = New System.Drawing.Size(101, 20)
        Me.txtFeasibilityPrice.TabIndex = 120
        Me.txtFeasibilityPrice.Text = "txtFeasibilityPrice"
        Me.txtFeasibilityPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Label56.AutoSize = true
        Me.Label56.Location = New System.Drawing.Point(10, 106)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(81, 14)
        Me.Label56.TabIndex = 119
        Me.Label56.Text = "Feasibility Price"
        '
        'txtOutgoing
        '
        Me.txtOutgoing.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.txtOutgoing.BackColor = System.Drawing.SystemColors.Control
        Me.txtOutgoing.Location = New System.Drawing.Point(539, 103)
        Me.txtOutgoing.MaxLength = 5
        Me.txtOutgoing.Name = "txtOutgoing"
        Me.txtOutgoing.ReadOnly = true
        Me.txtOutgoing.Size = New System.Drawing.Size(98, 20)
        Me.txtOutgoing.TabIndex = 118
        Me.txtOutgoing.Text = "txtOutgoing"
        Me.txtOutgoing.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = true
        Me.Label38.Location = New System.Drawing.Point(259, 109)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(79, 14)
        Me.Label38.TabIndex = 115
        Me.Label38.Text = "Total List Price:"
        '
        'txtListPrice
        '
        Me.txtListPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.txtListPrice.BackColor = System.Drawing.SystemColors.Control
        Me.txtListPrice.Location = New System.Drawing.Point(345, 105)
        Me.txtListPrice.MaxLength = 5
        Me.txtListPrice.Name = "txtListPrice"
        Me.txtListPrice.ReadOnly = true
        Me.txtListPrice.Size = New System.Drawing.Size(98, 20)
        Me.txtListPrice.TabIndex = 116
        Me.txtListPrice.Text = "txtListPrice"
        Me.txtListPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Label51.AutoSize = true
        Me.Label51.Location = New System.Drawing.Point(454, 105)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(84, 14)
        Me.Label51.TabIndex = 117
        Me.Label51.Text = "Total Outgoings:"
        '
        'txtNoOfPeople
        '
        Me.txtNoOfPeople.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNoOfPeople.Location = New System.Drawing.Point(345, 49)
        Me.txtNoOfPeople.MaxLength = 3
        Me.txtNoOfPeople.Name = "txtNoOfPeople"
        Me.txtNoOfPeople.Size = New System.Drawing.Size(64, 20)
        Me.txtNoOfPeople.TabIndex = 41
        Me.txtNoOfPeople.Text = "txtNoOfPeople"
        Me.txtNoOfPeople.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(263, 55)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(83, 16)
        Me.Label53.TabIndex = 108
        Me.Label53.Text = "No of people:"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(589, 77)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(56, 16)
        Me.Label33.TabIndex = 107
        Me.Label33.Text = "Month(s)"
        '
        'cboNoticePeriod
        '
        Me.cboNoticePeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNoticePeriod.FormattingEnabled = true
        Me.cboNoticePeriod.Location = New System.Drawing.Point(539, 73)
        Me.cboNoticePeriod.Name = "cboNoticePeriod"
        Me.cboNoticePeriod.Size = New System.Drawing.Size(50, 22)
        Me.cboNoticePeriod.TabIndex = 44
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(454, 77)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(83, 16)
        Me.Label30.TabIndex = 105
        Me.Label30.Text = "Notice Period:"
        '
        'dtpMoveInDate
        '
        Me.dtpMoveInDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpMoveInDate.Location = New System.Drawing.Point(345, 75)
        Me.dtpMoveInDate.Name = "dtpMoveInDate"
        Me.dtpMoveInDate.Size = New System.Drawing.Size(98, 20)
        Me.dtpMoveInDate.TabIndex = 43
        Me.ttpMoveInDate.SetToolTip(Me.dtpMoveInDate, "Move in date is the day the tenant moves in the office. ")
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(263, 78)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(77, 16)
        Me.Label52.TabIndex = 102
        Me.Label52.Text = "Move in Date:"
        '
        'cboTerm
        '
        Me.cboTerm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTerm.FormattingEnabled = true
        Me.cboTerm.Location = New System.Drawing.Point(139, 51)
        Me.cboTerm.Name = "cboTerm"
        Me.cboTerm.Size = New System.Drawing.Size(50, 22)
        Me.cboTerm.TabIndex = 40
        '
        'dtpStartDate
        '
        Me.dtpStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpStartDate.Location = New System.Drawing.Point(139, 77)
        Me.dtpStartDate.Name = "dtpStartDate"
        Me.dtpStartDate.Size = New System.Drawing.Size(101, 20)
        Me.dtpStartDate.TabIndex = 42
        '
        'lblDuration
        '
        Me.lblDuration.Location = New System.Drawing.Point(195, 54)
        Me.lblDuration.Name = "lblDuration"
        Me.lblDuration.Size = New System.Drawing.Size(53, 16)
        Me.lblDuration.TabIndex = 99
        Me.lblDuration.Text = "Month(s)"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(10, 55)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(112, 16)
        Me.Label46.TabIndex = 98
        Me.Label46.Text = "Initial Contract Term:"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(10, 79)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(122, 16)
        Me.Label50.TabIndex = 97
        Me.Label50.Text = "Commencement Date:"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btnSelectSuite)
        Me.GroupBox7.Controls.Add(Me.dgSuite)
        Me.GroupBox7.Controls.Add(Me.btnRemoveSuite)
        Me.GroupBox7.Controls.Add(Me.btnAddSuite)
        Me.GroupBox7.Location = New System.Drawing.Point(3, 129)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(693, 179)
        Me.GroupBox7.TabIndex = 43
        Me.GroupBox7.TabStop = false
        Me.GroupBox7.Text = "Selected Suite(s)"
        '
        'btnSelectSuite
        '
        Me.btnSelectSuite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnSelectSuite.Location = New System.Drawing.Point(504, 146)
        Me.btnSelectSuite.Name = "btnSelectSuite"
        Me.btnSelectSuite.Size = New System.Drawing.Size(88, 24)
        Me.btnSelectSuite.TabIndex = 47
        Me.btnSelectSuite.Text = "Select"
        '
        'dgSuite
        '
        Me.dgSuite.AllowNavigation = false
        Me.dgSuite.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.dgSuite.DataMember = ""
        Me.dgSuite.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgSuite.Location = New System.Drawing.Point(6, 19)
        Me.dgSuite.Name = "dgSuite"
        Me.dgSuite.Size = New System.Drawing.Size(682, 121)
        Me.dgSuite.TabIndex = 42
        Me.dgSuite.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle2})
        '
        'DataGridTableStyle2
        '
        Me.DataGridTableStyle2.DataGrid = Me.dgSuite
        Me.DataGridTableStyle2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn8, Me.DataGridTextBoxColumn9, Me.DataGridTextBoxColumn10, Me.DataGridTextBoxColumn11, Me.DataGridTextBoxColumn12, Me.DataGridTextBoxColumn13, Me.DataGridBoolColumn1})
        Me.DataGridTableStyle2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle2.MappingName = "tblSuite"
        '
        'DataGridTextBoxColumn8
        '
        Me.DataGridTextBoxColumn8.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn8.Format = ""
        Me.DataGridTextBoxColumn8.FormatInfo = Nothing
        Me.DataGridTextBoxColumn8.HeaderText = "Suite No"
        Me.DataGridTextBoxColumn8.MappingName = "SuiteNo"
        Me.DataGridTextBoxColumn8.ReadOnly = true
        Me.DataGridTextBoxColumn8.Width = 60
        '
        'DataGridTextBoxColumn9
        '
        Me.DataGridTextBoxColumn9.Format = ""
        Me.DataGridTextBoxColumn9.FormatInfo = Nothing
        Me.DataGridTextBoxColumn9.HeaderText = "Description"
        Me.DataGridTextBoxColumn9.MappingName = "Description"
        Me.DataGridTextBoxColumn9.ReadOnly = true
        Me.DataGridTextBoxColumn9.Width = 160
        '
        'DataGridTextBoxColumn10
        '
        Me.DataGridTextBoxColumn10.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn10.Format = "N"
        Me.DataGridTextBoxColumn10.FormatInfo = Nothing
        Me.DataGridTextBoxColumn10.HeaderText = "Feasibility Price"
        Me.DataGridTextBoxColumn10.MappingName = "FeasibilityPrice"
        Me.DataGridTextBoxColumn10.ReadOnly = true
        Me.DataGridTextBoxColumn10.Width = 110
        '
        'DataGridTextBoxColumn11
        '
        Me.DataGridTextBoxColumn11.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn11.Format = "N"
        Me.DataGridTextBoxColumn11.FormatInfo = Nothing
        Me.DataGridTextBoxColumn11.HeaderText = "List Price"
        Me.DataGridTextBoxColumn11.MappingName = "REntPrice"
        Me.DataGridTextBoxColumn11.ReadOnly = true
        Me.DataGridTextBoxColumn11.Width = 75
        '
        'DataGridTextBoxColumn12
        '
        Me.DataGridTextBoxColumn12.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn12.Format = "N"
        Me.DataGridTextBoxColumn12.FormatInfo = Nothing
        Me.DataGridTextBoxColumn12.HeaderText = "Outgoings"
        Me.DataGridTextBoxColumn12.MappingName = "Outgoing"
        Me.DataGridTextBoxColumn12.ReadOnly = true
        Me.DataGridTextBoxColumn12.Width = 75
        '
        'DataGridTextBoxColumn13
        '
        Me.DataGridTextBoxColumn13.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn13.Format = ""
        Me.DataGridTextBoxColumn13.FormatInfo = Nothing
        Me.DataGridTextBoxColumn13.HeaderText = "Capacity"
        Me.DataGridTextBoxColumn13.MappingName = "Capacity"
        Me.DataGridTextBoxColumn13.ReadOnly = true
        Me.DataGridTextBoxColumn13.Width = 75
        '
        'DataGridBoolColumn1
        '
        Me.DataGridBoolColumn1.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridBoolColumn1.AllowNull = false
        Me.DataGridBoolColumn1.HeaderText = "External"
        Me.DataGridBoolColumn1.MappingName = "ExternalView"
        Me.DataGridBoolColumn1.ReadOnly = true
        Me.DataGridBoolColumn1.Width = 75
        '
        'btnRemoveSuite
        '
        Me.btnRemoveSuite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnRemoveSuite.Location = New System.Drawing.Point(598, 146)
        Me.btnRemoveSuite.Name = "btnRemoveSuite"
        Me.btnRemoveSuite.Size = New System.Drawing.Size(88, 24)
        Me.btnRemoveSuite.TabIndex = 46
        Me.btnRemoveSuite.Text = "Remove"
        '
        'btnAddSuite
        '
        Me.btnAddSuite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAddSuite.Location = New System.Drawing.Point(9, 146)
        Me.btnAddSuite.Name = "btnAddSuite"
        Me.btnAddSuite.Size = New System.Drawing.Size(88, 24)
        Me.btnAddSuite.TabIndex = 45
        Me.btnAddSuite.Text = "Add"
        '
        'tbpDeal
        '
        Me.tbpDeal.Controls.Add(Me.cboSecurityDeposit)
        Me.tbpDeal.Controls.Add(Me.Label114)
        Me.tbpDeal.Controls.Add(Me.Label113)
        Me.tbpDeal.Controls.Add(Me.Label74)
        Me.tbpDeal.Controls.Add(Me.txtListPriceView)
        Me.tbpDeal.Controls.Add(Me.Label110)
        Me.tbpDeal.Controls.Add(Me.Label111)
        Me.tbpDeal.Controls.Add(Me.Panel1)
        Me.tbpDeal.Controls.Add(Me.txtDeposit)
        Me.tbpDeal.Controls.Add(Me.lblTotalTerm)
        Me.tbpDeal.Controls.Add(Me.lblTotalMonth)
        Me.tbpDeal.Controls.Add(Me.chkDoNotUseAuthCode)
        Me.tbpDeal.Controls.Add(Me.GroupBox6)
        Me.tbpDeal.Controls.Add(Me.Label40)
        Me.tbpDeal.Controls.Add(Me.txtAuthCode)
        Me.tbpDeal.Location = New System.Drawing.Point(4, 26)
        Me.tbpDeal.Name = "tbpDeal"
        Me.tbpDeal.Size = New System.Drawing.Size(699, 372)
        Me.tbpDeal.TabIndex = 9
        Me.tbpDeal.Tag = "6"
        Me.tbpDeal.Text = "Deal"
        Me.tbpDeal.UseVisualStyleBackColor = true
        '
        'cboSecurityDeposit
        '
        Me.cboSecurityDeposit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSecurityDeposit.FormattingEnabled = true
        Me.cboSecurityDeposit.Location = New System.Drawing.Point(114, 66)
        Me.cboSecurityDeposit.Name = "cboSecurityDeposit"
        Me.cboSecurityDeposit.Size = New System.Drawing.Size(64, 22)
        Me.cboSecurityDeposit.TabIndex = 125
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(184, 69)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(53, 16)
        Me.Label114.TabIndex = 126
        Me.Label114.Text = "Month(s)"
        '
        'Label113
        '
        Me.Label113.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label113.Location = New System.Drawing.Point(4, 71)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(101, 16)
        Me.Label113.TabIndex = 124
        Me.Label113.Text = "Security Deposit :"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Label74.AutoSize = true
        Me.Label74.Location = New System.Drawing.Point(337, 68)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(79, 14)
        Me.Label74.TabIndex = 122
        Me.Label74.Text = "Total List Price:"
        '
        'txtListPriceView
        '
        Me.txtListPriceView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.txtListPriceView.BackColor = System.Drawing.SystemColors.Control
        Me.txtListPriceView.Location = New System.Drawing.Point(420, 65)
        Me.txtListPriceView.MaxLength = 5
        Me.txtListPriceView.Name = "txtListPriceView"
        Me.txtListPriceView.ReadOnly = true
        Me.txtListPriceView.Size = New System.Drawing.Size(80, 20)
        Me.txtListPriceView.TabIndex = 123
        Me.txtListPriceView.Text = "TextBox18"
        Me.txtListPriceView.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(3, 25)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(497, 16)
        Me.Label110.TabIndex = 121
        Me.Label110.Text = "The details of the deal for the rental charge defined on the Tenacy Agreement (Sec"& _ 
            "tion 7)"
        '
        'Label111
        '
        Me.Label111.AutoSize = true
        Me.Label111.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label111.Location = New System.Drawing.Point(4, 5)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(128, 14)
        Me.Label111.TabIndex = 120
        Me.Label111.Text = "Deal for rental charge:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblEndDate)
        Me.Panel1.Controls.Add(Me.Label116)
        Me.Panel1.Controls.Add(Me.chkShowOnTenancyAgreement)
        Me.Panel1.Controls.Add(Me.txtDealDefined)
        Me.Panel1.Controls.Add(Me.rbtnRentUpToFeasibilityPrice)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.txtRentUp)
        Me.Panel1.Controls.Add(Me.rbtnRentUpToListPrice)
        Me.Panel1.Controls.Add(Me.rbtnRentUp)
        Me.Panel1.Controls.Add(Me.rbtnDealDefined)
        Me.Panel1.Location = New System.Drawing.Point(8, 291)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(681, 81)
        Me.Panel1.TabIndex = 119
        '
        'lblEndDate
        '
        Me.lblEndDate.Location = New System.Drawing.Point(134, 21)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(103, 16)
        Me.lblEndDate.TabIndex = 125
        Me.lblEndDate.Text = "lblEndDate"
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(12, 21)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(120, 16)
        Me.Label116.TabIndex = 98
        Me.Label116.Text = "End date of initial term: "
        '
        'chkShowOnTenancyAgreement
        '
        Me.chkShowOnTenancyAgreement.AutoSize = true
        Me.chkShowOnTenancyAgreement.Location = New System.Drawing.Point(120, 3)
        Me.chkShowOnTenancyAgreement.Name = "chkShowOnTenancyAgreement"
        Me.chkShowOnTenancyAgreement.Size = New System.Drawing.Size(218, 17)
        Me.chkShowOnTenancyAgreement.TabIndex = 124
        Me.chkShowOnTenancyAgreement.Text = "Display increase on tenancy agreement?"
        Me.chkShowOnTenancyAgreement.UseVisualStyleBackColor = true
        '
        'txtDealDefined
        '
        Me.txtDealDefined.Location = New System.Drawing.Point(210, 58)
        Me.txtDealDefined.MaxLength = 18
        Me.txtDealDefined.Name = "txtDealDefined"
        Me.txtDealDefined.Size = New System.Drawing.Size(78, 20)
        Me.txtDealDefined.TabIndex = 68
        Me.txtDealDefined.Text = "txtDealDefined"
        Me.txtDealDefined.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rbtnRentUpToFeasibilityPrice
        '
        Me.rbtnRentUpToFeasibilityPrice.AutoSize = true
        Me.rbtnRentUpToFeasibilityPrice.Location = New System.Drawing.Point(368, 60)
        Me.rbtnRentUpToFeasibilityPrice.Name = "rbtnRentUpToFeasibilityPrice"
        Me.rbtnRentUpToFeasibilityPrice.Size = New System.Drawing.Size(126, 17)
        Me.rbtnRentUpToFeasibilityPrice.TabIndex = 69
        Me.rbtnRentUpToFeasibilityPrice.TabStop = true
        Me.rbtnRentUpToFeasibilityPrice.Text = "Increase to Feasibility"
        Me.rbtnRentUpToFeasibilityPrice.UseVisualStyleBackColor = true
        '
        'Label58
        '
        Me.Label58.AutoSize = true
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label58.Location = New System.Drawing.Point(12, 3)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(102, 14)
        Me.Label58.TabIndex = 123
        Me.Label58.Text = "Rent Renew Plan:"
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(260, 40)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(28, 20)
        Me.Label55.TabIndex = 122
        Me.Label55.Text = "(%)"
        '
        'txtRentUp
        '
        Me.txtRentUp.Location = New System.Drawing.Point(210, 37)
        Me.txtRentUp.MaxLength = 3
        Me.txtRentUp.Name = "txtRentUp"
        Me.txtRentUp.Size = New System.Drawing.Size(44, 20)
        Me.txtRentUp.TabIndex = 65
        Me.txtRentUp.Text = "txtRentUp"
        Me.txtRentUp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rbtnRentUpToListPrice
        '
        Me.rbtnRentUpToListPrice.AutoSize = true
        Me.rbtnRentUpToListPrice.Location = New System.Drawing.Point(368, 37)
        Me.rbtnRentUpToListPrice.Name = "rbtnRentUpToListPrice"
        Me.rbtnRentUpToListPrice.Size = New System.Drawing.Size(119, 17)
        Me.rbtnRentUpToListPrice.TabIndex = 66
        Me.rbtnRentUpToListPrice.TabStop = true
        Me.rbtnRentUpToListPrice.Text = "Increase to list price"
        Me.rbtnRentUpToListPrice.UseVisualStyleBackColor = true
        '
        'rbtnRentUp
        '
        Me.rbtnRentUp.AutoSize = true
        Me.rbtnRentUp.Location = New System.Drawing.Point(15, 37)
        Me.rbtnRentUp.Name = "rbtnRentUp"
        Me.rbtnRentUp.Size = New System.Drawing.Size(185, 17)
        Me.rbtnRentUp.TabIndex = 64
        Me.rbtnRentUp.TabStop = true
        Me.rbtnRentUp.Text = "Increase to list price + percentage"
        Me.rbtnRentUp.UseVisualStyleBackColor = true
        '
        'rbtnDealDefined
        '
        Me.rbtnDealDefined.AutoSize = true
        Me.rbtnDealDefined.Location = New System.Drawing.Point(15, 60)
        Me.rbtnDealDefined.Name = "rbtnDealDefined"
        Me.rbtnDealDefined.Size = New System.Drawing.Size(153, 17)
        Me.rbtnDealDefined.TabIndex = 67
        Me.rbtnDealDefined.TabStop = true
        Me.rbtnDealDefined.Text = "Deal defined at end of term"
        Me.rbtnDealDefined.UseVisualStyleBackColor = true
        '
        'txtDeposit
        '
        Me.txtDeposit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.txtDeposit.BackColor = System.Drawing.Color.White
        Me.txtDeposit.Location = New System.Drawing.Point(244, 65)
        Me.txtDeposit.MaxLength = 18
        Me.txtDeposit.Name = "txtDeposit"
        Me.txtDeposit.Size = New System.Drawing.Size(80, 20)
        Me.txtDeposit.TabIndex = 60
        Me.txtDeposit.Text = "txtDepsit"
        Me.txtDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotalTerm
        '
        Me.lblTotalTerm.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblTotalTerm.Location = New System.Drawing.Point(615, 92)
        Me.lblTotalTerm.Name = "lblTotalTerm"
        Me.lblTotalTerm.Size = New System.Drawing.Size(74, 16)
        Me.lblTotalTerm.TabIndex = 118
        Me.lblTotalTerm.Text = "lblTotalTerm"
        Me.lblTotalTerm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotalMonth
        '
        Me.lblTotalMonth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblTotalMonth.Location = New System.Drawing.Point(515, 93)
        Me.lblTotalMonth.Name = "lblTotalMonth"
        Me.lblTotalMonth.Size = New System.Drawing.Size(94, 16)
        Me.lblTotalMonth.TabIndex = 98
        Me.lblTotalMonth.Text = "Selected Term:"
        '
        'chkDoNotUseAuthCode
        '
        Me.chkDoNotUseAuthCode.AutoSize = true
        Me.chkDoNotUseAuthCode.Location = New System.Drawing.Point(244, 44)
        Me.chkDoNotUseAuthCode.Name = "chkDoNotUseAuthCode"
        Me.chkDoNotUseAuthCode.Size = New System.Drawing.Size(170, 17)
        Me.chkDoNotUseAuthCode.TabIndex = 52
        Me.chkDoNotUseAuthCode.Text = "Do not use Authorization Code"
        Me.chkDoNotUseAuthCode.UseVisualStyleBackColor = true
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtDeal1)
        Me.GroupBox6.Controls.Add(Me.txtDeal2)
        Me.GroupBox6.Controls.Add(Me.Label68)
        Me.GroupBox6.Controls.Add(Me.Label67)
        Me.GroupBox6.Controls.Add(Me.Label66)
        Me.GroupBox6.Controls.Add(Me.cboThird)
        Me.GroupBox6.Controls.Add(Me.cboSecond)
        Me.GroupBox6.Controls.Add(Me.cboFirst)
        Me.GroupBox6.Controls.Add(Me.Label65)
        Me.GroupBox6.Controls.Add(Me.Label64)
        Me.GroupBox6.Controls.Add(Me.Label63)
        Me.GroupBox6.Controls.Add(Me.Label59)
        Me.GroupBox6.Controls.Add(Me.Label54)
        Me.GroupBox6.Controls.Add(Me.txtRent1)
        Me.GroupBox6.Controls.Add(Me.txtDealComment)
        Me.GroupBox6.Controls.Add(Me.txtRent2)
        Me.GroupBox6.Controls.Add(Me.txtRent3)
        Me.GroupBox6.Controls.Add(Me.lblDeal2)
        Me.GroupBox6.Controls.Add(Me.Label49)
        Me.GroupBox6.Controls.Add(Me.Label48)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.lblFirst)
        Me.GroupBox6.Controls.Add(Me.lblSecond)
        Me.GroupBox6.Controls.Add(Me.lblThird)
        Me.GroupBox6.Controls.Add(Me.lblDeal1)
        Me.GroupBox6.Controls.Add(Me.txtDeal3)
        Me.GroupBox6.Controls.Add(Me.lblDeal3)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 108)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(681, 177)
        Me.GroupBox6.TabIndex = 53
        Me.GroupBox6.TabStop = false
        Me.GroupBox6.Text = "Rent Details"
        '
        'txtDeal1
        '
        Me.txtDeal1.ForeColor = System.Drawing.Color.Black
        Me.txtDeal1.Location = New System.Drawing.Point(358, 17)
        Me.txtDeal1.MaxLength = 5
        Me.txtDeal1.Name = "txtDeal1"
        Me.txtDeal1.Size = New System.Drawing.Size(64, 20)
        Me.txtDeal1.TabIndex = 57
        Me.txtDeal1.Tag = "1"
        Me.txtDeal1.Text = "txtDeal1"
        Me.txtDeal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDeal2
        '
        Me.txtDeal2.ForeColor = System.Drawing.Color.Black
        Me.txtDeal2.Location = New System.Drawing.Point(358, 41)
        Me.txtDeal2.MaxLength = 5
        Me.txtDeal2.Name = "txtDeal2"
        Me.txtDeal2.Size = New System.Drawing.Size(64, 20)
        Me.txtDeal2.TabIndex = 58
        Me.txtDeal2.Tag = "2"
        Me.txtDeal2.Text = "txtDeal2"
        Me.txtDeal2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(430, 67)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(39, 16)
        Me.Label68.TabIndex = 97
        Me.Label68.Text = "% off"
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(430, 43)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(39, 16)
        Me.Label67.TabIndex = 96
        Me.Label67.Text = "% off"
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(430, 20)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(39, 16)
        Me.Label66.TabIndex = 95
        Me.Label66.Text = "% off"
        '
        'cboThird
        '
        Me.cboThird.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboThird.ForeColor = System.Drawing.Color.Black
        Me.cboThird.FormattingEnabled = true
        Me.cboThird.Location = New System.Drawing.Point(149, 69)
        Me.cboThird.Name = "cboThird"
        Me.cboThird.Size = New System.Drawing.Size(64, 22)
        Me.cboThird.TabIndex = 56
        Me.cboThird.Tag = "3"
        '
        'cboSecond
        '
        Me.cboSecond.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSecond.ForeColor = System.Drawing.Color.Black
        Me.cboSecond.FormattingEnabled = true
        Me.cboSecond.Location = New System.Drawing.Point(149, 44)
        Me.cboSecond.Name = "cboSecond"
        Me.cboSecond.Size = New System.Drawing.Size(64, 22)
        Me.cboSecond.TabIndex = 55
        Me.cboSecond.Tag = "2"
        '
        'cboFirst
        '
        Me.cboFirst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFirst.ForeColor = System.Drawing.Color.Black
        Me.cboFirst.FormattingEnabled = true
        Me.cboFirst.Location = New System.Drawing.Point(149, 19)
        Me.cboFirst.Name = "cboFirst"
        Me.cboFirst.Size = New System.Drawing.Size(64, 22)
        Me.cboFirst.TabIndex = 54
        Me.cboFirst.Tag = "1"
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(501, 66)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(30, 16)
        Me.Label65.TabIndex = 94
        Me.Label65.Text = "Rent"
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(501, 44)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(30, 16)
        Me.Label64.TabIndex = 93
        Me.Label64.Text = "Rent"
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(501, 20)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(30, 16)
        Me.Label63.TabIndex = 92
        Me.Label63.Text = "Rent"
        '
        'Label59
        '
        Me.Label59.AutoSize = true
        Me.Label59.Location = New System.Drawing.Point(12, 111)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(345, 14)
        Me.Label59.TabIndex = 91
        Me.Label59.Text = "(Only fill this field if authorization code is not applied. Internal use only)"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label54.Location = New System.Drawing.Point(12, 95)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(520, 16)
        Me.Label54.TabIndex = 90
        Me.Label54.Text = "Comments  for Approver (General Manager)"
        '
        'txtRent1
        '
        Me.txtRent1.Location = New System.Drawing.Point(537, 17)
        Me.txtRent1.MaxLength = 15
        Me.txtRent1.Name = "txtRent1"
        Me.txtRent1.ReadOnly = true
        Me.txtRent1.Size = New System.Drawing.Size(103, 20)
        Me.txtRent1.TabIndex = 56
        Me.txtRent1.TabStop = false
        Me.txtRent1.Text = "txtRent1"
        Me.txtRent1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDealComment
        '
        Me.txtDealComment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.txtDealComment.Location = New System.Drawing.Point(5, 128)
        Me.txtDealComment.MaxLength = 1000
        Me.txtDealComment.Multiline = true
        Me.txtDealComment.Name = "txtDealComment"
        Me.txtDealComment.Size = New System.Drawing.Size(670, 43)
        Me.txtDealComment.TabIndex = 60
        Me.txtDealComment.Text = "txtDealComment"
        '
        'txtRent2
        '
        Me.txtRent2.Location = New System.Drawing.Point(537, 41)
        Me.txtRent2.MaxLength = 15
        Me.txtRent2.Name = "txtRent2"
        Me.txtRent2.ReadOnly = true
        Me.txtRent2.Size = New System.Drawing.Size(103, 20)
        Me.txtRent2.TabIndex = 57
        Me.txtRent2.TabStop = false
        Me.txtRent2.Text = "txtRent2"
        Me.txtRent2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRent3
        '
        Me.txtRent3.Location = New System.Drawing.Point(537, 65)
        Me.txtRent3.MaxLength = 15
        Me.txtRent3.Name = "txtRent3"
        Me.txtRent3.ReadOnly = true
        Me.txtRent3.Size = New System.Drawing.Size(103, 20)
        Me.txtRent3.TabIndex = 58
        Me.txtRent3.TabStop = false
        Me.txtRent3.Text = "txtRent3"
        Me.txtRent3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDeal2
        '
        Me.lblDeal2.Location = New System.Drawing.Point(302, 43)
        Me.lblDeal2.Name = "lblDeal2"
        Me.lblDeal2.Size = New System.Drawing.Size(65, 16)
        Me.lblDeal2.TabIndex = 54
        Me.lblDeal2.Text = "Discount"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(12, 24)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(112, 16)
        Me.Label49.TabIndex = 39
        Me.Label49.Text = "Length of First Period"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(12, 48)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(136, 16)
        Me.Label48.TabIndex = 40
        Me.Label48.Text = "Length of Second Period"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(12, 72)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(120, 16)
        Me.Label47.TabIndex = 41
        Me.Label47.Text = "Length of third Period"
        '
        'lblFirst
        '
        Me.lblFirst.Location = New System.Drawing.Point(221, 20)
        Me.lblFirst.Name = "lblFirst"
        Me.lblFirst.Size = New System.Drawing.Size(50, 16)
        Me.lblFirst.TabIndex = 47
        Me.lblFirst.Text = "Month(s)"
        '
        'lblSecond
        '
        Me.lblSecond.Location = New System.Drawing.Point(221, 44)
        Me.lblSecond.Name = "lblSecond"
        Me.lblSecond.Size = New System.Drawing.Size(64, 16)
        Me.lblSecond.TabIndex = 48
        Me.lblSecond.Text = "Month(s)"
        '
        'lblThird
        '
        Me.lblThird.Location = New System.Drawing.Point(221, 68)
        Me.lblThird.Name = "lblThird"
        Me.lblThird.Size = New System.Drawing.Size(50, 16)
        Me.lblThird.TabIndex = 49
        Me.lblThird.Text = "Month(s)"
        '
        'lblDeal1
        '
        Me.lblDeal1.Location = New System.Drawing.Point(302, 19)
        Me.lblDeal1.Name = "lblDeal1"
        Me.lblDeal1.Size = New System.Drawing.Size(65, 16)
        Me.lblDeal1.TabIndex = 55
        Me.lblDeal1.Text = "Discount"
        '
        'txtDeal3
        '
        Me.txtDeal3.ForeColor = System.Drawing.Color.Black
        Me.txtDeal3.Location = New System.Drawing.Point(358, 65)
        Me.txtDeal3.MaxLength = 5
        Me.txtDeal3.Name = "txtDeal3"
        Me.txtDeal3.Size = New System.Drawing.Size(64, 20)
        Me.txtDeal3.TabIndex = 59
        Me.txtDeal3.Tag = "3"
        Me.txtDeal3.Text = "txtDeal3"
        Me.txtDeal3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDeal3
        '
        Me.lblDeal3.Location = New System.Drawing.Point(302, 67)
        Me.lblDeal3.Name = "lblDeal3"
        Me.lblDeal3.Size = New System.Drawing.Size(65, 16)
        Me.lblDeal3.TabIndex = 53
        Me.lblDeal3.Text = "Discount"
        '
        'Label40
        '
        Me.Label40.AutoSize = true
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label40.Location = New System.Drawing.Point(3, 47)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(102, 14)
        Me.Label40.TabIndex = 89
        Me.Label40.Text = "Authorization Code:"
        '
        'txtAuthCode
        '
        Me.txtAuthCode.Location = New System.Drawing.Point(114, 44)
        Me.txtAuthCode.MaxLength = 3
        Me.txtAuthCode.Name = "txtAuthCode"
        Me.txtAuthCode.Size = New System.Drawing.Size(64, 20)
        Me.txtAuthCode.TabIndex = 51
        Me.txtAuthCode.Text = "txtAuthCode"
        Me.txtAuthCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbpRent
        '
        Me.tbpRent.Controls.Add(Me.Label62)
        Me.tbpRent.Controls.Add(Me.Label61)
        Me.tbpRent.Controls.Add(Me.dgSuiteAllocation)
        Me.tbpRent.Controls.Add(Me.Label60)
        Me.tbpRent.Controls.Add(Me.Label57)
        Me.tbpRent.Controls.Add(Me.txtComments)
        Me.tbpRent.Location = New System.Drawing.Point(4, 26)
        Me.tbpRent.Name = "tbpRent"
        Me.tbpRent.Size = New System.Drawing.Size(699, 372)
        Me.tbpRent.TabIndex = 5
        Me.tbpRent.Tag = "7"
        Me.tbpRent.Text = "Rent"
        Me.tbpRent.UseVisualStyleBackColor = true
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(6, 31)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(402, 16)
        Me.Label62.TabIndex = 98
        Me.Label62.Text = "The details of the rental charge will appear on Tenacy Agreement (Section 7)"
        '
        'Label61
        '
        Me.Label61.AutoSize = true
        Me.Label61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label61.Location = New System.Drawing.Point(6, 13)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(143, 14)
        Me.Label61.TabIndex = 97
        Me.Label61.Text = "Confirm Rent Per Month:"
        '
        'dgSuiteAllocation
        '
        Me.dgSuiteAllocation.AllowNavigation = false
        Me.dgSuiteAllocation.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.dgSuiteAllocation.DataMember = ""
        Me.dgSuiteAllocation.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgSuiteAllocation.Location = New System.Drawing.Point(9, 50)
        Me.dgSuiteAllocation.Name = "dgSuiteAllocation"
        Me.dgSuiteAllocation.Size = New System.Drawing.Size(687, 157)
        Me.dgSuiteAllocation.TabIndex = 96
        Me.dgSuiteAllocation.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle3})
        Me.dgSuiteAllocation.TabStop = false
        '
        'DataGridTableStyle3
        '
        Me.DataGridTableStyle3.DataGrid = Me.dgSuiteAllocation
        Me.DataGridTableStyle3.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn17, Me.DataGridTextBoxColumn14, Me.DataGridTextBoxColumn15, Me.DataGridTextBoxColumn16})
        Me.DataGridTableStyle3.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle3.MappingName = "ArrayList"
        '
        'DataGridTextBoxColumn17
        '
        Me.DataGridTextBoxColumn17.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn17.Format = ""
        Me.DataGridTextBoxColumn17.FormatInfo = Nothing
        Me.DataGridTextBoxColumn17.HeaderText = "Suite No"
        Me.DataGridTextBoxColumn17.MappingName = "SuiteNo"
        Me.DataGridTextBoxColumn17.ReadOnly = true
        Me.DataGridTextBoxColumn17.Width = 60
        '
        'DataGridTextBoxColumn14
        '
        Me.DataGridTextBoxColumn14.Format = ""
        Me.DataGridTextBoxColumn14.FormatInfo = Nothing
        Me.DataGridTextBoxColumn14.HeaderText = "Date"
        Me.DataGridTextBoxColumn14.MappingName = "Description"
        Me.DataGridTextBoxColumn14.ReadOnly = true
        Me.DataGridTextBoxColumn14.Width = 250
        '
        'DataGridTextBoxColumn15
        '
        Me.DataGridTextBoxColumn15.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn15.Format = "N"
        Me.DataGridTextBoxColumn15.FormatInfo = Nothing
        Me.DataGridTextBoxColumn15.HeaderText = "List Price"
        Me.DataGridTextBoxColumn15.MappingName = "ListPrice"
        Me.DataGridTextBoxColumn15.ReadOnly = true
        Me.DataGridTextBoxColumn15.Width = 90
        '
        'DataGridTextBoxColumn16
        '
        Me.DataGridTextBoxColumn16.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn16.Format = "N"
        Me.DataGridTextBoxColumn16.FormatInfo = Nothing
        Me.DataGridTextBoxColumn16.HeaderText = "Rent"
        Me.DataGridTextBoxColumn16.MappingName = "Rent"
        Me.DataGridTextBoxColumn16.ReadOnly = true
        Me.DataGridTextBoxColumn16.Width = 90
        '
        'Label60
        '
        Me.Label60.AutoSize = true
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label60.Location = New System.Drawing.Point(6, 218)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(65, 14)
        Me.Label60.TabIndex = 95
        Me.Label60.Text = "Comment:"
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(6, 232)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(402, 16)
        Me.Label57.TabIndex = 94
        Me.Label57.Text = "This comment will appear on the Tenancy Agreement  (Section 8)"
        '
        'txtComments
        '
        Me.txtComments.Location = New System.Drawing.Point(7, 251)
        Me.txtComments.MaxLength = 845
        Me.txtComments.Multiline = true
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Size = New System.Drawing.Size(689, 116)
        Me.txtComments.TabIndex = 63
        Me.txtComments.Text = "txtComments"
        '
        'tbpPreview
        '
        Me.tbpPreview.Controls.Add(Me.GroupBox8)
        Me.tbpPreview.Controls.Add(Me.btnSelectInvoiceLine)
        Me.tbpPreview.Controls.Add(Me.btnNewInvoiceLine)
        Me.tbpPreview.Controls.Add(Me.btnRemoveInvoiceLine)
        Me.tbpPreview.Controls.Add(Me.Label109)
        Me.tbpPreview.Controls.Add(Me.Label79)
        Me.tbpPreview.Controls.Add(Me.txtTotalDeposit)
        Me.tbpPreview.Controls.Add(Me.Label80)
        Me.tbpPreview.Controls.Add(Me.txtTotal)
        Me.tbpPreview.Controls.Add(Me.txtTax)
        Me.tbpPreview.Controls.Add(Me.Label81)
        Me.tbpPreview.Controls.Add(Me.txtSubTotal)
        Me.tbpPreview.Controls.Add(Me.Label82)
        Me.tbpPreview.Controls.Add(Me.Label76)
        Me.tbpPreview.Controls.Add(Me.dgPreview)
        Me.tbpPreview.Location = New System.Drawing.Point(4, 26)
        Me.tbpPreview.Name = "tbpPreview"
        Me.tbpPreview.Size = New System.Drawing.Size(699, 372)
        Me.tbpPreview.TabIndex = 7
        Me.tbpPreview.Tag = "8"
        Me.tbpPreview.Text = "Preview"
        Me.tbpPreview.UseVisualStyleBackColor = true
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(9, 332)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(684, 8)
        Me.GroupBox8.TabIndex = 116
        Me.GroupBox8.TabStop = false
        '
        'btnSelectInvoiceLine
        '
        Me.btnSelectInvoiceLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnSelectInvoiceLine.Location = New System.Drawing.Point(511, 302)
        Me.btnSelectInvoiceLine.Name = "btnSelectInvoiceLine"
        Me.btnSelectInvoiceLine.Size = New System.Drawing.Size(88, 24)
        Me.btnSelectInvoiceLine.TabIndex = 114
        Me.btnSelectInvoiceLine.Text = "Select"
        '
        'btnNewInvoiceLine
        '
        Me.btnNewInvoiceLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.btnNewInvoiceLine.Location = New System.Drawing.Point(9, 302)
        Me.btnNewInvoiceLine.Name = "btnNewInvoiceLine"
        Me.btnNewInvoiceLine.Size = New System.Drawing.Size(88, 24)
        Me.btnNewInvoiceLine.TabIndex = 113
        Me.btnNewInvoiceLine.Text = "New"
        '
        'btnRemoveInvoiceLine
        '
        Me.btnRemoveInvoiceLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnRemoveInvoiceLine.Location = New System.Drawing.Point(605, 302)
        Me.btnRemoveInvoiceLine.Name = "btnRemoveInvoiceLine"
        Me.btnRemoveInvoiceLine.Size = New System.Drawing.Size(88, 24)
        Me.btnRemoveInvoiceLine.TabIndex = 115
        Me.btnRemoveInvoiceLine.Text = "Remove"
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(6, 30)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(528, 16)
        Me.Label109.TabIndex = 112
        Me.Label109.Text = "All items will be included and appear as the initial invoice on the tenancy agree"& _ 
            "ment (Section 6)"
        '
        'Label79
        '
        Me.Label79.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label79.Location = New System.Drawing.Point(320, 348)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(96, 16)
        Me.Label79.TabIndex = 110
        Me.Label79.Text = "Security Deposit:"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTotalDeposit
        '
        Me.txtTotalDeposit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.txtTotalDeposit.BackColor = System.Drawing.Color.White
        Me.txtTotalDeposit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalDeposit.Location = New System.Drawing.Point(422, 346)
        Me.txtTotalDeposit.MaxLength = 18
        Me.txtTotalDeposit.Name = "txtTotalDeposit"
        Me.txtTotalDeposit.ReadOnly = true
        Me.txtTotalDeposit.Size = New System.Drawing.Size(88, 20)
        Me.txtTotalDeposit.TabIndex = 111
        Me.txtTotalDeposit.Text = "txtTotalDepsit"
        Me.txtTotalDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label80
        '
        Me.Label80.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label80.Location = New System.Drawing.Point(515, 348)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(72, 16)
        Me.Label80.TabIndex = 108
        Me.Label80.Text = "Total Price:"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTotal
        '
        Me.txtTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.txtTotal.BackColor = System.Drawing.Color.White
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtTotal.Location = New System.Drawing.Point(593, 346)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = true
        Me.txtTotal.Size = New System.Drawing.Size(99, 20)
        Me.txtTotal.TabIndex = 109
        Me.txtTotal.TabStop = false
        Me.txtTotal.Text = "txtTotal"
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTax
        '
        Me.txtTax.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.txtTax.BackColor = System.Drawing.Color.White
        Me.txtTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTax.Location = New System.Drawing.Point(225, 347)
        Me.txtTax.Name = "txtTax"
        Me.txtTax.ReadOnly = true
        Me.txtTax.Size = New System.Drawing.Size(89, 20)
        Me.txtTax.TabIndex = 107
        Me.txtTax.TabStop = false
        Me.txtTax.Text = "txtTax"
        Me.txtTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label81
        '
        Me.Label81.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label81.Location = New System.Drawing.Point(190, 348)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(29, 16)
        Me.Label81.TabIndex = 106
        Me.Label81.Text = "Tax:"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSubTotal
        '
        Me.txtSubTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.txtSubTotal.BackColor = System.Drawing.Color.White
        Me.txtSubTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSubTotal.Location = New System.Drawing.Point(93, 346)
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.ReadOnly = true
        Me.txtSubTotal.Size = New System.Drawing.Size(91, 20)
        Me.txtSubTotal.TabIndex = 105
        Me.txtSubTotal.TabStop = false
        Me.txtSubTotal.Text = "txtSubTotal"
        Me.txtSubTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label82
        '
        Me.Label82.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label82.Location = New System.Drawing.Point(21, 347)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(66, 16)
        Me.Label82.TabIndex = 104
        Me.Label82.Text = "Sub Total:"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label76
        '
        Me.Label76.AutoSize = true
        Me.Label76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label76.Location = New System.Drawing.Point(6, 11)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(163, 14)
        Me.Label76.TabIndex = 101
        Me.Label76.Text = "First Month Invoice Preview:"
        '
        'dgPreview
        '
        Me.dgPreview.AllowNavigation = false
        Me.dgPreview.AllowSorting = false
        Me.dgPreview.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.dgPreview.DataMember = ""
        Me.dgPreview.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgPreview.Location = New System.Drawing.Point(6, 46)
        Me.dgPreview.Name = "dgPreview"
        Me.dgPreview.Size = New System.Drawing.Size(686, 250)
        Me.dgPreview.TabIndex = 52
        Me.dgPreview.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle5})
        '
        'DataGridTableStyle5
        '
        Me.DataGridTableStyle5.DataGrid = Me.dgPreview
        Me.DataGridTableStyle5.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn27, Me.DataGridTextBoxColumn22, Me.DataGridTextBoxColumn24, Me.DataGridTextBoxColumn25, Me.DataGridTextBoxColumn26})
        Me.DataGridTableStyle5.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle5.MappingName = "tblProposedTenancyInvoiceLineView"
        '
        'DataGridTextBoxColumn27
        '
        Me.DataGridTextBoxColumn27.Format = ""
        Me.DataGridTextBoxColumn27.FormatInfo = Nothing
        Me.DataGridTextBoxColumn27.HeaderText = "Item Code"
        Me.DataGridTextBoxColumn27.MappingName = "ItemCode"
        Me.DataGridTextBoxColumn27.ReadOnly = true
        Me.DataGridTextBoxColumn27.Width = 75
        '
        'DataGridTextBoxColumn22
        '
        Me.DataGridTextBoxColumn22.Format = ""
        Me.DataGridTextBoxColumn22.FormatInfo = Nothing
        Me.DataGridTextBoxColumn22.MappingName = "ItemName"
        Me.DataGridTextBoxColumn22.NullText = ""
        Me.DataGridTextBoxColumn22.ReadOnly = true
        Me.DataGridTextBoxColumn22.Width = 160
        '
        'DataGridTextBoxColumn24
        '
        Me.DataGridTextBoxColumn24.Format = ""
        Me.DataGridTextBoxColumn24.FormatInfo = Nothing
        Me.DataGridTextBoxColumn24.HeaderText = "(Details)"
        Me.DataGridTextBoxColumn24.MappingName = "Description"
        Me.DataGridTextBoxColumn24.NullText = ""
        Me.DataGridTextBoxColumn24.ReadOnly = true
        Me.DataGridTextBoxColumn24.Width = 220
        '
        'DataGridTextBoxColumn25
        '
        Me.DataGridTextBoxColumn25.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn25.Format = ""
        Me.DataGridTextBoxColumn25.FormatInfo = Nothing
        Me.DataGridTextBoxColumn25.HeaderText = "(Quantity)"
        Me.DataGridTextBoxColumn25.MappingName = "QtyDesc"
        Me.DataGridTextBoxColumn25.NullText = ""
        Me.DataGridTextBoxColumn25.ReadOnly = true
        Me.DataGridTextBoxColumn25.Width = 60
        '
        'DataGridTextBoxColumn26
        '
        Me.DataGridTextBoxColumn26.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn26.Format = "N"
        Me.DataGridTextBoxColumn26.FormatInfo = Nothing
        Me.DataGridTextBoxColumn26.HeaderText = "(Total Price)"
        Me.DataGridTextBoxColumn26.MappingName = "Price"
        Me.DataGridTextBoxColumn26.NullText = ""
        Me.DataGridTextBoxColumn26.ReadOnly = true
        Me.DataGridTextBoxColumn26.Width = 75
        '
        'tbpConfirm
        '
        Me.tbpConfirm.Controls.Add(Me.lblMsg6)
        Me.tbpConfirm.Controls.Add(Me.lblMsg5)
        Me.tbpConfirm.Controls.Add(Me.lblMsg4)
        Me.tbpConfirm.Controls.Add(Me.lblMsg3)
        Me.tbpConfirm.Controls.Add(Me.lblConfirmationMsg)
        Me.tbpConfirm.Controls.Add(Me.cboReportTemplate)
        Me.tbpConfirm.Controls.Add(Me.chkRequestReport)
        Me.tbpConfirm.Controls.Add(Me.btnConfirm)
        Me.tbpConfirm.Controls.Add(Me.lblMsg2)
        Me.tbpConfirm.Controls.Add(Me.lblMsg1)
        Me.tbpConfirm.Controls.Add(Me.btnReview)
        Me.tbpConfirm.Location = New System.Drawing.Point(4, 26)
        Me.tbpConfirm.Name = "tbpConfirm"
        Me.tbpConfirm.Size = New System.Drawing.Size(699, 372)
        Me.tbpConfirm.TabIndex = 8
        Me.tbpConfirm.Tag = "9"
        Me.tbpConfirm.Text = "Confirmation"
        Me.tbpConfirm.UseVisualStyleBackColor = true
        '
        'lblMsg6
        '
        Me.lblMsg6.AutoSize = true
        Me.lblMsg6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblMsg6.Location = New System.Drawing.Point(10, 231)
        Me.lblMsg6.Name = "lblMsg6"
        Me.lblMsg6.Size = New System.Drawing.Size(256, 14)
        Me.lblMsg6.TabIndex = 111
        Me.lblMsg6.Text = "* Request PDF version of Tenancy Agreement"
        '
        'lblMsg5
        '
        Me.lblMsg5.AutoSize = true
        Me.lblMsg5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblMsg5.Location = New System.Drawing.Point(10, 153)
        Me.lblMsg5.Name = "lblMsg5"
        Me.lblMsg5.Size = New System.Drawing.Size(205, 14)
        Me.lblMsg5.TabIndex = 110
        Me.lblMsg5.Text = "* Edit proposed Tenancy Agreement"
        '
        'lblMsg4
        '
        Me.lblMsg4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblMsg4.Location = New System.Drawing.Point(10, 256)
        Me.lblMsg4.Name = "lblMsg4"
        Me.lblMsg4.Size = New System.Drawing.Size(680, 23)
        Me.lblMsg4.TabIndex = 109
        Me.lblMsg4.Text = "Select the tenancy agreement document template from the list to request PDF docum"& _ 
            "ent upon submission."
        '
        'lblMsg3
        '
        Me.lblMsg3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblMsg3.Location = New System.Drawing.Point(10, 178)
        Me.lblMsg3.Name = "lblMsg3"
        Me.lblMsg3.Size = New System.Drawing.Size(680, 23)
        Me.lblMsg3.TabIndex = 108
        Me.lblMsg3.Text = "To edit, please click ""<Back"" and make your changes. Click on ""Confirm"" if you are"& _ 
            " ready to submit it."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblConfirmationMsg
        '
        Me.lblConfirmationMsg.AutoSize = true
        Me.lblConfirmationMsg.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblConfirmationMsg.Location = New System.Drawing.Point(6, 17)
        Me.lblConfirmationMsg.Name = "lblConfirmationMsg"
        Me.lblConfirmationMsg.Size = New System.Drawing.Size(93, 16)
        Me.lblConfirmationMsg.TabIndex = 107
        Me.lblConfirmationMsg.Text = "Confirmation:"
        '
        'cboReportTemplate
        '
        Me.cboReportTemplate.FormattingEnabled = true
        Me.cboReportTemplate.Location = New System.Drawing.Point(222, 37)
        Me.cboReportTemplate.Name = "cboReportTemplate"
        Me.cboReportTemplate.Size = New System.Drawing.Size(186, 22)
        Me.cboReportTemplate.TabIndex = 106
        '
        'chkRequestReport
        '
        Me.chkRequestReport.AutoSize = true
        Me.chkRequestReport.Checked = true
        Me.chkRequestReport.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRequestReport.Location = New System.Drawing.Point(10, 41)
        Me.chkRequestReport.Name = "chkRequestReport"
        Me.chkRequestReport.Size = New System.Drawing.Size(205, 17)
        Me.chkRequestReport.TabIndex = 105
        Me.chkRequestReport.Text = "Request PDF document to the system"
        Me.chkRequestReport.UseVisualStyleBackColor = true
        '
        'btnConfirm
        '
        Me.btnConfirm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnConfirm.Location = New System.Drawing.Point(608, 333)
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.Size = New System.Drawing.Size(88, 24)
        Me.btnConfirm.TabIndex = 104
        Me.btnConfirm.Text = "Confirm"
        '
        'lblMsg2
        '
        Me.lblMsg2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblMsg2.Location = New System.Drawing.Point(10, 107)
        Me.lblMsg2.Name = "lblMsg2"
        Me.lblMsg2.Size = New System.Drawing.Size(680, 29)
        Me.lblMsg2.TabIndex = 103
        Me.lblMsg2.Text = "The new proposed tenancy agreement is ready to be processed. View the proposed te"& _ 
            "nancy agreement by clicking ""Preview""."
        '
        'lblMsg1
        '
        Me.lblMsg1.AutoSize = true
        Me.lblMsg1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblMsg1.Location = New System.Drawing.Point(7, 83)
        Me.lblMsg1.Name = "lblMsg1"
        Me.lblMsg1.Size = New System.Drawing.Size(298, 14)
        Me.lblMsg1.TabIndex = 102
        Me.lblMsg1.Text = "* Press confirm and submit new tenancy agreement:"
        '
        'btnReview
        '
        Me.btnReview.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnReview.Location = New System.Drawing.Point(515, 333)
        Me.btnReview.Name = "btnReview"
        Me.btnReview.Size = New System.Drawing.Size(88, 24)
        Me.btnReview.TabIndex = 75
        Me.btnReview.Text = "Preview"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 441)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = true
        Me.StatusBar1.Size = New System.Drawing.Size(707, 20)
        Me.StatusBar1.TabIndex = 71
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 691
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(425, 411)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 200
        Me.btnCancel.Text = "Cancel"
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnNext.Location = New System.Drawing.Point(617, 411)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(88, 24)
        Me.btnNext.TabIndex = 202
        Me.btnNext.Text = "Next >"
        '
        'btnBackTo
        '
        Me.btnBackTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnBackTo.Location = New System.Drawing.Point(521, 411)
        Me.btnBackTo.Name = "btnBackTo"
        Me.btnBackTo.Size = New System.Drawing.Size(88, 24)
        Me.btnBackTo.TabIndex = 201
        Me.btnBackTo.Text = "< Back"
        '
        'GroupBox9
        '
        Me.GroupBox9.Location = New System.Drawing.Point(6, 399)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(699, 4)
        Me.GroupBox9.TabIndex = 75
        Me.GroupBox9.TabStop = false
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label86)
        Me.GroupBox10.Controls.Add(Me.Label88)
        Me.GroupBox10.Controls.Add(Me.TextBox1)
        Me.GroupBox10.Controls.Add(Me.Label89)
        Me.GroupBox10.Controls.Add(Me.TextBox2)
        Me.GroupBox10.Controls.Add(Me.TextBox3)
        Me.GroupBox10.Controls.Add(Me.Label90)
        Me.GroupBox10.Controls.Add(Me.TextBox4)
        Me.GroupBox10.Controls.Add(Me.Label91)
        Me.GroupBox10.Controls.Add(Me.TextBox5)
        Me.GroupBox10.Controls.Add(Me.Label92)
        Me.GroupBox10.Controls.Add(Me.TextBox6)
        Me.GroupBox10.Controls.Add(Me.Label93)
        Me.GroupBox10.Controls.Add(Me.TextBox7)
        Me.GroupBox10.Controls.Add(Me.TextBox8)
        Me.GroupBox10.Controls.Add(Me.Label94)
        Me.GroupBox10.Location = New System.Drawing.Point(3, 199)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(690, 141)
        Me.GroupBox10.TabIndex = 4
        Me.GroupBox10.TabStop = false
        Me.GroupBox10.Text = "4. Tenant's Head Office"
        '
        'Label86
        '
        Me.Label86.AutoSize = true
        Me.Label86.Location = New System.Drawing.Point(400, 71)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(78, 13)
        Me.Label86.TabIndex = 33
        Me.Label86.Text = "Contact Name:"
        '
        'Label88
        '
        Me.Label88.AutoSize = true
        Me.Label88.Location = New System.Drawing.Point(400, 22)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(87, 13)
        Me.Label88.TabIndex = 32
        Me.Label88.Text = "Phone Number : "
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(499, 45)
        Me.TextBox1.MaxLength = 100
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(182, 20)
        Me.TextBox1.TabIndex = 17
        Me.TextBox1.Text = "TextBox1"
        '
        'Label89
        '
        Me.Label89.AutoSize = true
        Me.Label89.Location = New System.Drawing.Point(403, 48)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(35, 13)
        Me.Label89.TabIndex = 30
        Me.Label89.Text = "Email:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(499, 68)
        Me.TextBox2.MaxLength = 100
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(182, 20)
        Me.TextBox2.TabIndex = 16
        Me.TextBox2.Text = "TextBox2"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(105, 114)
        Me.TextBox3.MaxLength = 10
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(150, 20)
        Me.TextBox3.TabIndex = 14
        Me.TextBox3.Text = "TextBox3"
        '
        'Label90
        '
        Me.Label90.AutoSize = true
        Me.Label90.Location = New System.Drawing.Point(12, 120)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(59, 13)
        Me.Label90.TabIndex = 27
        Me.Label90.Text = "Post Code:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(105, 88)
        Me.TextBox4.MaxLength = 100
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(285, 20)
        Me.TextBox4.TabIndex = 13
        Me.TextBox4.Text = "TextBox4"
        '
        'Label91
        '
        Me.Label91.AutoSize = true
        Me.Label91.Location = New System.Drawing.Point(10, 97)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(80, 13)
        Me.Label91.TabIndex = 25
        Me.Label91.Text = "Address Line 3:"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(105, 65)
        Me.TextBox5.MaxLength = 100
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(285, 20)
        Me.TextBox5.TabIndex = 12
        Me.TextBox5.Text = "TextBox5"
        '
        'Label92
        '
        Me.Label92.AutoSize = true
        Me.Label92.Location = New System.Drawing.Point(10, 71)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(80, 13)
        Me.Label92.TabIndex = 23
        Me.Label92.Text = "Address Line 2:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(105, 42)
        Me.TextBox6.MaxLength = 100
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(285, 20)
        Me.TextBox6.TabIndex = 11
        Me.TextBox6.Text = "TextBox6"
        '
        'Label93
        '
        Me.Label93.AutoSize = true
        Me.Label93.Location = New System.Drawing.Point(10, 45)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(80, 13)
        Me.Label93.TabIndex = 21
        Me.Label93.Text = "Address Line 1:"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(499, 19)
        Me.TextBox7.MaxLength = 30
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(182, 20)
        Me.TextBox7.TabIndex = 15
        Me.TextBox7.Text = "txtHOPhoneNo"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(105, 19)
        Me.TextBox8.MaxLength = 100
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(285, 20)
        Me.TextBox8.TabIndex = 10
        Me.TextBox8.Text = "TextBox8"
        '
        'Label94
        '
        Me.Label94.AutoSize = true
        Me.Label94.Location = New System.Drawing.Point(8, 22)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(91, 13)
        Me.Label94.TabIndex = 17
        Me.Label94.Text = "Company Name : "
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TextBox9)
        Me.GroupBox11.Controls.Add(Me.Label95)
        Me.GroupBox11.Controls.Add(Me.TextBox10)
        Me.GroupBox11.Controls.Add(Me.Label96)
        Me.GroupBox11.Controls.Add(Me.TextBox11)
        Me.GroupBox11.Controls.Add(Me.Label97)
        Me.GroupBox11.Controls.Add(Me.TextBox12)
        Me.GroupBox11.Controls.Add(Me.Label98)
        Me.GroupBox11.Controls.Add(Me.TextBox13)
        Me.GroupBox11.Controls.Add(Me.Label99)
        Me.GroupBox11.Controls.Add(Me.TextBox14)
        Me.GroupBox11.Controls.Add(Me.Label100)
        Me.GroupBox11.Controls.Add(Me.TextBox15)
        Me.GroupBox11.Controls.Add(Me.Label101)
        Me.GroupBox11.Controls.Add(Me.TextBox16)
        Me.GroupBox11.Controls.Add(Me.Label102)
        Me.GroupBox11.Controls.Add(Me.TextBox17)
        Me.GroupBox11.Controls.Add(Me.Label103)
        Me.GroupBox11.Location = New System.Drawing.Point(3, 57)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(690, 136)
        Me.GroupBox11.TabIndex = 3
        Me.GroupBox11.TabStop = false
        Me.GroupBox11.Text = "2.a Tenant"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(499, 65)
        Me.TextBox9.MaxLength = 50
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(182, 20)
        Me.TextBox9.TabIndex = 8
        Me.TextBox9.Text = "TextBox9"
        '
        'Label95
        '
        Me.Label95.AutoSize = true
        Me.Label95.Location = New System.Drawing.Point(401, 68)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(92, 13)
        Me.Label95.TabIndex = 3
        Me.Label95.Text = "Business Number:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(499, 88)
        Me.TextBox10.MaxLength = 100
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(182, 20)
        Me.TextBox10.TabIndex = 9
        Me.TextBox10.Text = "TextBox10"
        '
        'Label96
        '
        Me.Label96.AutoSize = true
        Me.Label96.Location = New System.Drawing.Point(400, 45)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(35, 13)
        Me.Label96.TabIndex = 15
        Me.Label96.Text = "Email:"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(499, 42)
        Me.TextBox11.MaxLength = 100
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(182, 20)
        Me.TextBox11.TabIndex = 7
        Me.TextBox11.Text = "TextBox11"
        '
        'Label97
        '
        Me.Label97.AutoSize = true
        Me.Label97.Location = New System.Drawing.Point(400, 22)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(81, 13)
        Me.Label97.TabIndex = 13
        Me.Label97.Text = "Phone Number:"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(107, 108)
        Me.TextBox12.MaxLength = 10
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(148, 20)
        Me.TextBox12.TabIndex = 5
        Me.TextBox12.Text = "TextBox12"
        '
        'Label98
        '
        Me.Label98.AutoSize = true
        Me.Label98.Location = New System.Drawing.Point(12, 114)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(59, 13)
        Me.Label98.TabIndex = 11
        Me.Label98.Text = "Post Code:"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(107, 85)
        Me.TextBox13.MaxLength = 100
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(283, 20)
        Me.TextBox13.TabIndex = 4
        Me.TextBox13.Text = "TextBox13"
        '
        'Label99
        '
        Me.Label99.AutoSize = true
        Me.Label99.Location = New System.Drawing.Point(12, 91)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(80, 13)
        Me.Label99.TabIndex = 9
        Me.Label99.Text = "Address Line 3:"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(108, 62)
        Me.TextBox14.MaxLength = 100
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(282, 20)
        Me.TextBox14.TabIndex = 3
        Me.TextBox14.Text = "TextBox14"
        '
        'Label100
        '
        Me.Label100.AutoSize = true
        Me.Label100.Location = New System.Drawing.Point(12, 65)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(80, 13)
        Me.Label100.TabIndex = 7
        Me.Label100.Text = "Address Line 2:"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(107, 39)
        Me.TextBox15.MaxLength = 100
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(283, 20)
        Me.TextBox15.TabIndex = 2
        Me.TextBox15.Text = "TextBox15"
        '
        'Label101
        '
        Me.Label101.AutoSize = true
        Me.Label101.Location = New System.Drawing.Point(12, 42)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(80, 13)
        Me.Label101.TabIndex = 5
        Me.Label101.Text = "Address Line 1:"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(499, 19)
        Me.TextBox16.MaxLength = 30
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(182, 20)
        Me.TextBox16.TabIndex = 6
        Me.TextBox16.Text = "TextBox16"
        '
        'Label102
        '
        Me.Label102.AutoSize = true
        Me.Label102.Location = New System.Drawing.Point(401, 91)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(80, 13)
        Me.Label102.TabIndex = 3
        Me.Label102.Text = "Web Address : "
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(107, 16)
        Me.TextBox17.MaxLength = 100
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(283, 20)
        Me.TextBox17.TabIndex = 1
        Me.TextBox17.Text = "TextBox17"
        '
        'Label103
        '
        Me.Label103.AutoSize = true
        Me.Label103.Location = New System.Drawing.Point(12, 19)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(91, 13)
        Me.Label103.TabIndex = 1
        Me.Label103.Text = "Company Name : "
        '
        'ttpMoveInDate
        '
        Me.ttpMoveInDate.ToolTipTitle = "Move in date"
        '
        'frmProposedTenancyWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 14!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(707, 461)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnBackTo)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.tbcProposedTenancy)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "frmProposedTenancyWizard"
        Me.Text = "O.T.I.I.S - Proposed Tenancy Wizard -"
        Me.tbcProposedTenancy.ResumeLayout(false)
        Me.tbpSelectProposal.ResumeLayout(false)
        Me.tbpSelectProposal.PerformLayout
        CType(Me.dgProposal,System.ComponentModel.ISupportInitialize).EndInit
        Me.tbpTenant.ResumeLayout(false)
        Me.tbpTenant.PerformLayout
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        Me.tbpGuarantor.ResumeLayout(false)
        Me.tbpGuarantor.PerformLayout
        Me.GroupBox4.ResumeLayout(false)
        Me.GroupBox4.PerformLayout
        Me.GroupBox3.ResumeLayout(false)
        Me.GroupBox3.PerformLayout
        Me.tbpBank.ResumeLayout(false)
        Me.tbpBank.PerformLayout
        Me.GroupBox5.ResumeLayout(false)
        Me.GroupBox5.PerformLayout
        Me.tbpSuite.ResumeLayout(false)
        Me.tbpSuite.PerformLayout
        Me.GroupBox7.ResumeLayout(false)
        CType(Me.dgSuite,System.ComponentModel.ISupportInitialize).EndInit
        Me.tbpDeal.ResumeLayout(false)
        Me.tbpDeal.PerformLayout
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        Me.GroupBox6.ResumeLayout(false)
        Me.GroupBox6.PerformLayout
        Me.tbpRent.ResumeLayout(false)
        Me.tbpRent.PerformLayout
        CType(Me.dgSuiteAllocation,System.ComponentModel.ISupportInitialize).EndInit
        Me.tbpPreview.ResumeLayout(false)
        Me.tbpPreview.PerformLayout
        CType(Me.dgPreview,System.ComponentModel.ISupportInitialize).EndInit
        Me.tbpConfirm.ResumeLayout(false)
        Me.tbpConfirm.PerformLayout
        CType(Me.StatusBarPanel1,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox10.ResumeLayout(false)
        Me.GroupBox10.PerformLayout
        Me.GroupBox11.ResumeLayout(false)
        Me.GroupBox11.PerformLayout
        Me.ResumeLayout(false)

    End Sub
End Class
