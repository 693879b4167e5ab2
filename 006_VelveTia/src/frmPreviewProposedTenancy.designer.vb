Partial Class frmPreviewProposedTenancy
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPreviewProposedTenancy))
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.lblWebAddress = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblBusinessNumber = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblContactNumber = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblEmail = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblPostCode = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblAddressLine3 = New System.Windows.Forms.Label
        Me.lblAddressLine2 = New System.Windows.Forms.Label
        Me.lblAddressLine1 = New System.Windows.Forms.Label
        Me.lblCompanyName = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.lblPlaceIssued = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblDateIssued = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblIDNumber = New System.Windows.Forms.Label
        Me.lblIDType = New System.Windows.Forms.Label
        Me.lblGrPostCode = New System.Windows.Forms.Label
        Me.lblGrEmail = New System.Windows.Forms.Label
        Me.lblGrAddressLine3 = New System.Windows.Forms.Label
        Me.lblGrAddressLine2 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblGrName = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.lblSwift = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.lblBSB = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.lblAccountNo = New System.Windows.Forms.Label
        Me.lblAccountName = New System.Windows.Forms.Label
        Me.lblBankName = New System.Windows.Forms.Label
        Me.lblTELTELINSwift = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.lblTELTELINAccountNo = New System.Windows.Forms.Label
        Me.lblTELTELINAccountName = New System.Windows.Forms.Label
        Me.lblTELTELINBranchName = New System.Windows.Forms.Label
        Me.lblSRVBSB = New System.Windows.Forms.Label
        Me.lblTELTELINBankName = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblHOPhoneNo = New System.Windows.Forms.Label
        Me.lblHOEmail = New System.Windows.Forms.Label
        Me.lblHOPostCode = New System.Windows.Forms.Label
        Me.lblHOContactName = New System.Windows.Forms.Label
        Me.lblHOAddressLine2 = New System.Windows.Forms.Label
        Me.lblHOAddressLine3 = New System.Windows.Forms.Label
        Me.lblHOAddressLine1 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.lblCrContactNumber2 = New System.Windows.Forms.Label
        Me.lblCrCompanyName2 = New System.Windows.Forms.Label
        Me.lblCrContactNumber1 = New System.Windows.Forms.Label
        Me.lblCrCompanyName1 = New System.Windows.Forms.Label
        Me.lblCrContactName2 = New System.Windows.Forms.Label
        Me.lblCrContactName1 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.lblTotal = New System.Windows.Forms.Label
        Me.lblTax = New System.Windows.Forms.Label
        Me.lblDeposit = New System.Windows.Forms.Label
        Me.lblSubTotal = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.dgSuiteAllocation = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle2 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn11 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn5 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn20 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn6 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.lblStartDate = New System.Windows.Forms.Label
        Me.lblNoticePeriod = New System.Windows.Forms.Label
        Me.lblTotalListPrice = New System.Windows.Forms.Label
        Me.lblOutgoing = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.lblSuiteList = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.rtxtComment = New System.Windows.Forms.RichTextBox
        Me.lblCabinet = New System.Windows.Forms.Label
        Me.lblExecutiveChair = New System.Windows.Forms.Label
        Me.lblVisitorChair = New System.Windows.Forms.Label
        Me.lblExecutivedesk = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.DataGridTextBoxColumn4 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.PBOX_ObretroFooter = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label56 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Label81 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.lblForUnderLine2 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.dgInoviceRecurringItems = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn12 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn13 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn14 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn16 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgInoviceConsumableItems = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle3 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn15 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn17 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn18 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn19 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.lblConsumableSubTotal = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.lblRecurringSubTotal = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lblTELTELINBusinessNumber = New System.Windows.Forms.Label
        Me.lblTELTELINContactNumber = New System.Windows.Forms.Label
        Me.lblTELTELINPostCode = New System.Windows.Forms.Label
        Me.lblTELTELINAddressLine3 = New System.Windows.Forms.Label
        Me.lblTELTELINAddressLine2 = New System.Windows.Forms.Label
        Me.lblTELTELINAddressLine1 = New System.Windows.Forms.Label
        Me.lblTELTELINWebAddress = New System.Windows.Forms.Label
        Me.lblLandlord = New System.Windows.Forms.Label
        Me.lblCity = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.lblGrAddressLine1 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblSRVIBAN = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.lblIBAN = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.DataGridTextBoxColumn10 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn9 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn8 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn7 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.lblEndDate = New System.Windows.Forms.Label
        Me.lblInitialTerm = New System.Windows.Forms.Label
        Me.lblNoOfPeople = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label69 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        CType(Me.dgSuiteAllocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBOX_ObretroFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.dgInoviceRecurringItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgInoviceConsumableItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(5, 17)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(82, 14)
        Me.Label86.TabIndex = 6
        Me.Label86.Text = "Company Name"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Gainsboro
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(0, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(366, 14)
        Me.Label50.TabIndex = 38
        Me.Label50.Text = "2a CLIENT                                                                                                      "
        '
        'lblWebAddress
        '
        Me.lblWebAddress.AutoSize = True
        Me.lblWebAddress.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWebAddress.Location = New System.Drawing.Point(132, 31)
        Me.lblWebAddress.Name = "lblWebAddress"
        Me.lblWebAddress.Size = New System.Drawing.Size(81, 14)
        Me.lblWebAddress.TabIndex = 37
        Me.lblWebAddress.Text = "lblWebAddress"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(5, 31)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 14)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "Web address"
        '
        'lblBusinessNumber
        '
        Me.lblBusinessNumber.AutoSize = True
        Me.lblBusinessNumber.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBusinessNumber.Location = New System.Drawing.Point(132, 129)
        Me.lblBusinessNumber.Name = "lblBusinessNumber"
        Me.lblBusinessNumber.Size = New System.Drawing.Size(99, 14)
        Me.lblBusinessNumber.TabIndex = 35
        Me.lblBusinessNumber.Text = "lblBusinessNumber"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(5, 129)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(92, 14)
        Me.Label16.TabIndex = 28
        Me.Label16.Text = "Business Number"
        '
        'lblContactNumber
        '
        Me.lblContactNumber.AutoSize = True
        Me.lblContactNumber.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContactNumber.Location = New System.Drawing.Point(132, 115)
        Me.lblContactNumber.Name = "lblContactNumber"
        Me.lblContactNumber.Size = New System.Drawing.Size(91, 14)
        Me.lblContactNumber.TabIndex = 34
        Me.lblContactNumber.Text = "lblContactNumber"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(5, 115)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(84, 14)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "Contact Number"
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmail.Location = New System.Drawing.Point(132, 101)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(41, 14)
        Me.lblEmail.TabIndex = 32
        Me.lblEmail.Text = "lblEmail"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(5, 101)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(74, 14)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Email address"
        '
        'lblPostCode
        '
        Me.lblPostCode.AutoSize = True
        Me.lblPostCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPostCode.Location = New System.Drawing.Point(132, 87)
        Me.lblPostCode.Name = "lblPostCode"
        Me.lblPostCode.Size = New System.Drawing.Size(63, 14)
        Me.lblPostCode.TabIndex = 30
        Me.lblPostCode.Text = "lblPostCode"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(5, 87)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 14)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Post Code"
        '
        'lblAddressLine3
        '
        Me.lblAddressLine3.AutoSize = True
        Me.lblAddressLine3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddressLine3.Location = New System.Drawing.Point(132, 73)
        Me.lblAddressLine3.Name = "lblAddressLine3"
        Me.lblAddressLine3.Size = New System.Drawing.Size(85, 14)
        Me.lblAddressLine3.TabIndex = 29
        Me.lblAddressLine3.Text = "lblAddressLine3"
        '
        'lblAddressLine2
        '
        Me.lblAddressLine2.AutoSize = True
        Me.lblAddressLine2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddressLine2.Location = New System.Drawing.Point(133, 59)
        Me.lblAddressLine2.Name = "lblAddressLine2"
        Me.lblAddressLine2.Size = New System.Drawing.Size(85, 14)
        Me.lblAddressLine2.TabIndex = 28
        Me.lblAddressLine2.Text = "lblAddressLine2"
        '
        'lblAddressLine1
        '
        Me.lblAddressLine1.AutoSize = True
        Me.lblAddressLine1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddressLine1.Location = New System.Drawing.Point(133, 45)
        Me.lblAddressLine1.Name = "lblAddressLine1"
        Me.lblAddressLine1.Size = New System.Drawing.Size(85, 14)
        Me.lblAddressLine1.TabIndex = 27
        Me.lblAddressLine1.Text = "lblAddressLine1"
        '
        'lblCompanyName
        '
        Me.lblCompanyName.AutoSize = True
        Me.lblCompanyName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyName.Location = New System.Drawing.Point(132, 17)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(89, 14)
        Me.lblCompanyName.TabIndex = 26
        Me.lblCompanyName.Text = "lblCompanyName"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 45)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 14)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Address"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(5, 87)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(74, 14)
        Me.Label44.TabIndex = 38
        Me.Label44.Text = "Email address"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Gainsboro
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(0, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(399, 14)
        Me.Label49.TabIndex = 29
        Me.Label49.Text = "2b GUARANTOR                                                                                                       "
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(5, 73)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(56, 14)
        Me.Label43.TabIndex = 38
        Me.Label43.Text = "Post Code"
        '
        'lblPlaceIssued
        '
        Me.lblPlaceIssued.AutoSize = True
        Me.lblPlaceIssued.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlaceIssued.Location = New System.Drawing.Point(132, 129)
        Me.lblPlaceIssued.Name = "lblPlaceIssued"
        Me.lblPlaceIssued.Size = New System.Drawing.Size(75, 14)
        Me.lblPlaceIssued.TabIndex = 47
        Me.lblPlaceIssued.Text = "lblPlaceIssued"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 129)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(122, 14)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = "Issuing state or Country"
        '
        'lblDateIssued
        '
        Me.lblDateIssued.AutoSize = True
        Me.lblDateIssued.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateIssued.Location = New System.Drawing.Point(132, 115)
        Me.lblDateIssued.Name = "lblDateIssued"
        Me.lblDateIssued.Size = New System.Drawing.Size(71, 14)
        Me.lblDateIssued.TabIndex = 45
        Me.lblDateIssued.Text = "lblDateIssued"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 14)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Date of Issue"
        '
        'lblIDNumber
        '
        Me.lblIDNumber.AutoSize = True
        Me.lblIDNumber.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIDNumber.Location = New System.Drawing.Point(132, 101)
        Me.lblIDNumber.Name = "lblIDNumber"
        Me.lblIDNumber.Size = New System.Drawing.Size(63, 14)
        Me.lblIDNumber.TabIndex = 43
        Me.lblIDNumber.Text = "lblIDNumber"
        '
        'lblIDType
        '
        Me.lblIDType.AutoSize = True
        Me.lblIDType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIDType.Location = New System.Drawing.Point(5, 101)
        Me.lblIDType.Name = "lblIDType"
        Me.lblIDType.Size = New System.Drawing.Size(50, 14)
        Me.lblIDType.TabIndex = 42
        Me.lblIDType.Text = "Passport"
        '
        'lblGrPostCode
        '
        Me.lblGrPostCode.AutoSize = True
        Me.lblGrPostCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrPostCode.Location = New System.Drawing.Point(132, 73)
        Me.lblGrPostCode.Name = "lblGrPostCode"
        Me.lblGrPostCode.Size = New System.Drawing.Size(75, 14)
        Me.lblGrPostCode.TabIndex = 37
        Me.lblGrPostCode.Text = "lblGrPostCode"
        '
        'lblGrEmail
        '
        Me.lblGrEmail.AutoSize = True
        Me.lblGrEmail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrEmail.Location = New System.Drawing.Point(132, 87)
        Me.lblGrEmail.Name = "lblGrEmail"
        Me.lblGrEmail.Size = New System.Drawing.Size(53, 14)
        Me.lblGrEmail.TabIndex = 36
        Me.lblGrEmail.Text = "lblGrEmail"
        '
        'lblGrAddressLine3
        '
        Me.lblGrAddressLine3.AutoSize = True
        Me.lblGrAddressLine3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrAddressLine3.Location = New System.Drawing.Point(132, 59)
        Me.lblGrAddressLine3.Name = "lblGrAddressLine3"
        Me.lblGrAddressLine3.Size = New System.Drawing.Size(97, 14)
        Me.lblGrAddressLine3.TabIndex = 41
        Me.lblGrAddressLine3.Text = "lblGrAddressLine3"
        '
        'lblGrAddressLine2
        '
        Me.lblGrAddressLine2.AutoSize = True
        Me.lblGrAddressLine2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrAddressLine2.Location = New System.Drawing.Point(132, 45)
        Me.lblGrAddressLine2.Name = "lblGrAddressLine2"
        Me.lblGrAddressLine2.Size = New System.Drawing.Size(97, 14)
        Me.lblGrAddressLine2.TabIndex = 40
        Me.lblGrAddressLine2.Text = "lblGrAddressLine2"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(5, 31)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(103, 14)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Residential Address"
        '
        'lblGrName
        '
        Me.lblGrName.AutoSize = True
        Me.lblGrName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrName.Location = New System.Drawing.Point(132, 17)
        Me.lblGrName.Name = "lblGrName"
        Me.lblGrName.Size = New System.Drawing.Size(56, 14)
        Me.lblGrName.TabIndex = 37
        Me.lblGrName.Text = "lblGrName"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(5, 17)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 14)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "Name"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(5, 106)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(77, 14)
        Me.Label54.TabIndex = 55
        Me.Label54.Text = "CLIENT BANK"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Gainsboro
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(0, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(363, 14)
        Me.Label53.TabIndex = 54
        Me.Label53.Text = "3 BANK                                                                                                          "
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(5, 17)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(97, 14)
        Me.Label51.TabIndex = 53
        Me.Label51.Text = "OBRETRO BANK"
        '
        'lblSwift
        '
        Me.lblSwift.AutoSize = True
        Me.lblSwift.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSwift.Location = New System.Drawing.Point(292, 148)
        Me.lblSwift.Name = "lblSwift"
        Me.lblSwift.Size = New System.Drawing.Size(43, 14)
        Me.lblSwift.TabIndex = 52
        Me.lblSwift.Text = "lblSwift"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(258, 148)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(33, 14)
        Me.Label34.TabIndex = 51
        Me.Label34.Text = "Swift"
        '
        'lblBSB
        '
        Me.lblBSB.AutoSize = True
        Me.lblBSB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBSB.Location = New System.Drawing.Point(292, 134)
        Me.lblBSB.Name = "lblBSB"
        Me.lblBSB.Size = New System.Drawing.Size(38, 14)
        Me.lblBSB.TabIndex = 50
        Me.lblBSB.Text = "lblBSB"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(258, 134)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(28, 14)
        Me.Label36.TabIndex = 49
        Me.Label36.Text = "BSB"
        '
        'lblAccountNo
        '
        Me.lblAccountNo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccountNo.Location = New System.Drawing.Point(132, 148)
        Me.lblAccountNo.Name = "lblAccountNo"
        Me.lblAccountNo.Size = New System.Drawing.Size(128, 14)
        Me.lblAccountNo.TabIndex = 48
        Me.lblAccountNo.Text = "lblAccountNo              "
        '
        'lblAccountName
        '
        Me.lblAccountName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccountName.Location = New System.Drawing.Point(132, 134)
        Me.lblAccountName.Name = "lblAccountName"
        Me.lblAccountName.Size = New System.Drawing.Size(128, 14)
        Me.lblAccountName.TabIndex = 46
        Me.lblAccountName.Text = "lblAccountName             "
        '
        'lblBankName
        '
        Me.lblBankName.AutoSize = True
        Me.lblBankName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBankName.Location = New System.Drawing.Point(132, 120)
        Me.lblBankName.Name = "lblBankName"
        Me.lblBankName.Size = New System.Drawing.Size(68, 14)
        Me.lblBankName.TabIndex = 45
        Me.lblBankName.Text = "lblBankName"
        '
        'lblTELTELINSwift
        '
        Me.lblTELTELINSwift.AutoSize = True
        Me.lblTELTELINSwift.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTELTELINSwift.Location = New System.Drawing.Point(292, 73)
        Me.lblTELTELINSwift.Name = "lblTELTELINSwift"
        Me.lblTELTELINSwift.Size = New System.Drawing.Size(65, 14)
        Me.lblTELTELINSwift.TabIndex = 44
        Me.lblTELTELINSwift.Text = "lblTELTELINSwift"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(258, 73)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(33, 14)
        Me.Label32.TabIndex = 43
        Me.Label32.Text = "Swift"
        '
        'lblTELTELINAccountNo
        '
        Me.lblTELTELINAccountNo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTELTELINAccountNo.Location = New System.Drawing.Point(132, 73)
        Me.lblTELTELINAccountNo.Name = "lblTELTELINAccountNo"
        Me.lblTELTELINAccountNo.Size = New System.Drawing.Size(128, 14)
        Me.lblTELTELINAccountNo.TabIndex = 42
        Me.lblTELTELINAccountNo.Text = "lblTELTELINAccountNo         "
        '
        'lblTELTELINAccountName
        '
        Me.lblTELTELINAccountName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTELTELINAccountName.Location = New System.Drawing.Point(132, 59)
        Me.lblTELTELINAccountName.Name = "lblTELTELINAccountName"
        Me.lblTELTELINAccountName.Size = New System.Drawing.Size(128, 14)
        Me.lblTELTELINAccountName.TabIndex = 41
        Me.lblTELTELINAccountName.Text = "lblTELTELINAccountName"
        '
        'lblTELTELINBranchName
        '
        Me.lblTELTELINBranchName.AutoSize = True
        Me.lblTELTELINBranchName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTELTELINBranchName.Location = New System.Drawing.Point(132, 45)
        Me.lblTELTELINBranchName.Name = "lblTELTELINBranchName"
        Me.lblTELTELINBranchName.Size = New System.Drawing.Size(101, 14)
        Me.lblTELTELINBranchName.TabIndex = 40
        Me.lblTELTELINBranchName.Text = "lblTELTELINBranchName"
        '
        'lblSRVBSB
        '
        Me.lblSRVBSB.AutoSize = True
        Me.lblSRVBSB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSRVBSB.Location = New System.Drawing.Point(292, 59)
        Me.lblSRVBSB.Name = "lblSRVBSB"
        Me.lblSRVBSB.Size = New System.Drawing.Size(60, 14)
        Me.lblSRVBSB.TabIndex = 38
        Me.lblSRVBSB.Text = "lblSRVBSB"
        '
        'lblTELTELINBankName
        '
        Me.lblTELTELINBankName.AutoSize = True
        Me.lblTELTELINBankName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTELTELINBankName.Location = New System.Drawing.Point(132, 31)
        Me.lblTELTELINBankName.Name = "lblTELTELINBankName"
        Me.lblTELTELINBankName.Size = New System.Drawing.Size(90, 14)
        Me.lblTELTELINBankName.TabIndex = 37
        Me.lblTELTELINBankName.Text = "lblTELTELINBankName"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(5, 134)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(77, 14)
        Me.Label27.TabIndex = 36
        Me.Label27.Text = "Account name"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(5, 148)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(87, 14)
        Me.Label28.TabIndex = 35
        Me.Label28.Text = "Account number"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(258, 59)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(28, 14)
        Me.Label29.TabIndex = 34
        Me.Label29.Text = "BSB"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(5, 120)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(60, 14)
        Me.Label30.TabIndex = 33
        Me.Label30.Text = "Bank name"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(5, 59)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(77, 14)
        Me.Label26.TabIndex = 31
        Me.Label26.Text = "Account name"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(5, 73)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(87, 14)
        Me.Label25.TabIndex = 30
        Me.Label25.Text = "Account number"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 14)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Branch name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 14)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Bank name"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Gainsboro
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(360, 14)
        Me.Label13.TabIndex = 55
        Me.Label13.Text = "4 CLIENT'S HEAD OFFICE                                                                           "
        '
        'lblHOPhoneNo
        '
        Me.lblHOPhoneNo.AutoSize = True
        Me.lblHOPhoneNo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHOPhoneNo.Location = New System.Drawing.Point(132, 101)
        Me.lblHOPhoneNo.Name = "lblHOPhoneNo"
        Me.lblHOPhoneNo.Size = New System.Drawing.Size(75, 14)
        Me.lblHOPhoneNo.TabIndex = 44
        Me.lblHOPhoneNo.Text = "lblHOPhoneNo"
        '
        'lblHOEmail
        '
        Me.lblHOEmail.AutoSize = True
        Me.lblHOEmail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHOEmail.Location = New System.Drawing.Point(132, 87)
        Me.lblHOEmail.Name = "lblHOEmail"
        Me.lblHOEmail.Size = New System.Drawing.Size(56, 14)
        Me.lblHOEmail.TabIndex = 43
        Me.lblHOEmail.Text = "lblHOEmail"
        '
        'lblHOPostCode
        '
        Me.lblHOPostCode.AutoSize = True
        Me.lblHOPostCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHOPostCode.Location = New System.Drawing.Point(132, 73)
        Me.lblHOPostCode.Name = "lblHOPostCode"
        Me.lblHOPostCode.Size = New System.Drawing.Size(78, 14)
        Me.lblHOPostCode.TabIndex = 38
        Me.lblHOPostCode.Text = "lblHOPostCode"
        '
        'lblHOContactName
        '
        Me.lblHOContactName.AutoSize = True
        Me.lblHOContactName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHOContactName.Location = New System.Drawing.Point(132, 17)
        Me.lblHOContactName.Name = "lblHOContactName"
        Me.lblHOContactName.Size = New System.Drawing.Size(96, 14)
        Me.lblHOContactName.TabIndex = 42
        Me.lblHOContactName.Text = "lblHOContactName"
        '
        'lblHOAddressLine2
        '
        Me.lblHOAddressLine2.AutoSize = True
        Me.lblHOAddressLine2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHOAddressLine2.Location = New System.Drawing.Point(132, 45)
        Me.lblHOAddressLine2.Name = "lblHOAddressLine2"
        Me.lblHOAddressLine2.Size = New System.Drawing.Size(100, 14)
        Me.lblHOAddressLine2.TabIndex = 40
        Me.lblHOAddressLine2.Text = "lblHOAddressLine2"
        '
        'lblHOAddressLine3
        '
        Me.lblHOAddressLine3.AutoSize = True
        Me.lblHOAddressLine3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHOAddressLine3.Location = New System.Drawing.Point(132, 59)
        Me.lblHOAddressLine3.Name = "lblHOAddressLine3"
        Me.lblHOAddressLine3.Size = New System.Drawing.Size(100, 14)
        Me.lblHOAddressLine3.TabIndex = 41
        Me.lblHOAddressLine3.Text = "lblHOAddressLine3"
        '
        'lblHOAddressLine1
        '
        Me.lblHOAddressLine1.AutoSize = True
        Me.lblHOAddressLine1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHOAddressLine1.Location = New System.Drawing.Point(132, 31)
        Me.lblHOAddressLine1.Name = "lblHOAddressLine1"
        Me.lblHOAddressLine1.Size = New System.Drawing.Size(100, 14)
        Me.lblHOAddressLine1.TabIndex = 39
        Me.lblHOAddressLine1.Text = "lblHOAddressLine1"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(5, 101)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(84, 14)
        Me.Label22.TabIndex = 36
        Me.Label22.Text = "Contact Number"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(5, 87)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(74, 14)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "Email address"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(5, 73)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(56, 14)
        Me.Label24.TabIndex = 34
        Me.Label24.Text = "Post Code"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 31)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(49, 14)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "Address"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(5, 17)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(74, 14)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "Contact Name"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Gainsboro
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(0, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(372, 14)
        Me.Label55.TabIndex = 57
        Me.Label55.Text = "5 COMMERCIAL REFERENCE                                                                         "
        '
        'lblCrContactNumber2
        '
        Me.lblCrContactNumber2.AutoSize = True
        Me.lblCrContactNumber2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCrContactNumber2.Location = New System.Drawing.Point(132, 115)
        Me.lblCrContactNumber2.Name = "lblCrContactNumber2"
        Me.lblCrContactNumber2.Size = New System.Drawing.Size(108, 14)
        Me.lblCrContactNumber2.TabIndex = 56
        Me.lblCrContactNumber2.Text = "lblCrContactNumber2"
        '
        'lblCrCompanyName2
        '
        Me.lblCrCompanyName2.AutoSize = True
        Me.lblCrCompanyName2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCrCompanyName2.Location = New System.Drawing.Point(132, 99)
        Me.lblCrCompanyName2.Name = "lblCrCompanyName2"
        Me.lblCrCompanyName2.Size = New System.Drawing.Size(106, 14)
        Me.lblCrCompanyName2.TabIndex = 55
        Me.lblCrCompanyName2.Text = "lblCrCompanyName2"
        '
        'lblCrContactNumber1
        '
        Me.lblCrContactNumber1.AutoSize = True
        Me.lblCrContactNumber1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCrContactNumber1.Location = New System.Drawing.Point(132, 59)
        Me.lblCrContactNumber1.Name = "lblCrContactNumber1"
        Me.lblCrContactNumber1.Size = New System.Drawing.Size(108, 14)
        Me.lblCrContactNumber1.TabIndex = 54
        Me.lblCrContactNumber1.Text = "lblCrContactNumber1"
        '
        'lblCrCompanyName1
        '
        Me.lblCrCompanyName1.AutoSize = True
        Me.lblCrCompanyName1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCrCompanyName1.Location = New System.Drawing.Point(132, 43)
        Me.lblCrCompanyName1.Name = "lblCrCompanyName1"
        Me.lblCrCompanyName1.Size = New System.Drawing.Size(106, 14)
        Me.lblCrCompanyName1.TabIndex = 53
        Me.lblCrCompanyName1.Text = "lblCrCompanyName1"
        '
        'lblCrContactName2
        '
        Me.lblCrContactName2.AutoSize = True
        Me.lblCrContactName2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCrContactName2.Location = New System.Drawing.Point(132, 85)
        Me.lblCrContactName2.Name = "lblCrContactName2"
        Me.lblCrContactName2.Size = New System.Drawing.Size(98, 14)
        Me.lblCrContactName2.TabIndex = 52
        Me.lblCrContactName2.Text = "lblCrContactName2"
        '
        'lblCrContactName1
        '
        Me.lblCrContactName1.AutoSize = True
        Me.lblCrContactName1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCrContactName1.Location = New System.Drawing.Point(132, 29)
        Me.lblCrContactName1.Name = "lblCrContactName1"
        Me.lblCrContactName1.Size = New System.Drawing.Size(98, 14)
        Me.lblCrContactName1.TabIndex = 51
        Me.lblCrContactName1.Text = "lblCrContactName1"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(5, 115)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(96, 14)
        Me.Label42.TabIndex = 50
        Me.Label42.Text = "Telephone Number"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(5, 59)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(96, 14)
        Me.Label41.TabIndex = 45
        Me.Label41.Text = "Telephone Number"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(5, 101)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(82, 14)
        Me.Label40.TabIndex = 49
        Me.Label40.Text = "Company Name"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(5, 45)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(82, 14)
        Me.Label39.TabIndex = 48
        Me.Label39.Text = "Company Name"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(5, 87)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(74, 14)
        Me.Label38.TabIndex = 47
        Me.Label38.Text = "Contact Name"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(5, 31)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(74, 14)
        Me.Label37.TabIndex = 45
        Me.Label37.Text = "Contact Name"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(5, 73)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(74, 14)
        Me.Label35.TabIndex = 46
        Me.Label35.Text = "REFERENCE 2"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(5, 17)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(74, 14)
        Me.Label33.TabIndex = 45
        Me.Label33.Text = "REFERENCE 1"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(5, 424)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(86, 14)
        Me.Label62.TabIndex = 59
        Me.Label62.Text = "Security Deposit"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(5, 410)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(63, 14)
        Me.Label47.TabIndex = 58
        Me.Label47.Text = "Tax Amount"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Orange
        Me.Label45.Location = New System.Drawing.Point(5, 440)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(116, 14)
        Me.Label45.TabIndex = 57
        Me.Label45.Text = "TOTAL AMOUNT DUE"
        '
        'lblTotal
        '
        Me.lblTotal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.Orange
        Me.lblTotal.Location = New System.Drawing.Point(368, 440)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(114, 14)
        Me.lblTotal.TabIndex = 53
        Me.lblTotal.Text = "lblTotal"
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTax
        '
        Me.lblTax.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTax.Location = New System.Drawing.Point(343, 410)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Size = New System.Drawing.Size(139, 14)
        Me.lblTax.TabIndex = 52
        Me.lblTax.Text = "lblTax"
        Me.lblTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDeposit
        '
        Me.lblDeposit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeposit.Location = New System.Drawing.Point(343, 424)
        Me.lblDeposit.Name = "lblDeposit"
        Me.lblDeposit.Size = New System.Drawing.Size(139, 14)
        Me.lblDeposit.TabIndex = 50
        Me.lblDeposit.Text = "lblDeposit"
        Me.lblDeposit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSubTotal
        '
        Me.lblSubTotal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubTotal.Location = New System.Drawing.Point(343, 395)
        Me.lblSubTotal.Name = "lblSubTotal"
        Me.lblSubTotal.Size = New System.Drawing.Size(139, 14)
        Me.lblSubTotal.TabIndex = 51
        Me.lblSubTotal.Text = "lblSubTotal"
        Me.lblSubTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(5, 395)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(54, 14)
        Me.Label52.TabIndex = 41
        Me.Label52.Text = "SubTotal"
        '
        'dgSuiteAllocation
        '
        Me.dgSuiteAllocation.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.dgSuiteAllocation.AllowNavigation = False
        Me.dgSuiteAllocation.AllowSorting = False
        Me.dgSuiteAllocation.BackgroundColor = System.Drawing.Color.White
        Me.dgSuiteAllocation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgSuiteAllocation.CaptionBackColor = System.Drawing.Color.White
        Me.dgSuiteAllocation.CaptionVisible = False
        Me.dgSuiteAllocation.CausesValidation = False
        Me.dgSuiteAllocation.ColumnHeadersVisible = False
        Me.dgSuiteAllocation.DataMember = ""
        Me.dgSuiteAllocation.GridLineColor = System.Drawing.SystemColors.ControlText
        Me.dgSuiteAllocation.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dgSuiteAllocation.HeaderBackColor = System.Drawing.Color.White
        Me.dgSuiteAllocation.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgSuiteAllocation.Location = New System.Drawing.Point(5, 90)
        Me.dgSuiteAllocation.Name = "dgSuiteAllocation"
        Me.dgSuiteAllocation.PreferredRowHeight = 14
        Me.dgSuiteAllocation.ReadOnly = True
        Me.dgSuiteAllocation.RowHeadersVisible = False
        Me.dgSuiteAllocation.Size = New System.Drawing.Size(494, 69)
        Me.dgSuiteAllocation.TabIndex = 61
        Me.dgSuiteAllocation.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle2})
        Me.dgSuiteAllocation.TabStop = False
        '
        'DataGridTableStyle2
        '
        Me.DataGridTableStyle2.AllowSorting = False
        Me.DataGridTableStyle2.ColumnHeadersVisible = False
        Me.DataGridTableStyle2.DataGrid = Me.dgSuiteAllocation
        Me.DataGridTableStyle2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn11, Me.DataGridTextBoxColumn5, Me.DataGridTextBoxColumn20, Me.DataGridTextBoxColumn6})
        Me.DataGridTableStyle2.GridLineColor = System.Drawing.Color.Black
        Me.DataGridTableStyle2.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.DataGridTableStyle2.HeaderBackColor = System.Drawing.Color.White
        Me.DataGridTableStyle2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle2.MappingName = "ArrayList"
        Me.DataGridTableStyle2.PreferredRowHeight = 14
        Me.DataGridTableStyle2.RowHeadersVisible = False
        Me.DataGridTableStyle2.RowHeaderWidth = 50
        '
        'DataGridTextBoxColumn11
        '
        Me.DataGridTextBoxColumn11.Format = ""
        Me.DataGridTextBoxColumn11.FormatInfo = Nothing
        Me.DataGridTextBoxColumn11.MappingName = "PreviewProposedTenancyColHeader"
        Me.DataGridTextBoxColumn11.ReadOnly = True
        Me.DataGridTextBoxColumn11.Width = 150
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn5.Format = "N"
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.MappingName = "Price"
        Me.DataGridTextBoxColumn5.ReadOnly = True
        Me.DataGridTextBoxColumn5.Width = 75
        '
        'DataGridTextBoxColumn20
        '
        Me.DataGridTextBoxColumn20.Format = ""
        Me.DataGridTextBoxColumn20.FormatInfo = Nothing
        Me.DataGridTextBoxColumn20.MappingName = "PreviewProposedTenancyColSpace"
        Me.DataGridTextBoxColumn20.ReadOnly = True
        Me.DataGridTextBoxColumn20.Width = 33
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.Format = ""
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.MappingName = "Description"
        Me.DataGridTextBoxColumn6.ReadOnly = True
        Me.DataGridTextBoxColumn6.Width = 150
        '
        'lblStartDate
        '
        Me.lblStartDate.AutoSize = True
        Me.lblStartDate.BackColor = System.Drawing.Color.White
        Me.lblStartDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStartDate.Location = New System.Drawing.Point(149, 44)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(62, 14)
        Me.lblStartDate.TabIndex = 66
        Me.lblStartDate.Text = "lblStartDate"
        Me.lblStartDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNoticePeriod
        '
        Me.lblNoticePeriod.AutoSize = True
        Me.lblNoticePeriod.BackColor = System.Drawing.Color.White
        Me.lblNoticePeriod.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoticePeriod.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNoticePeriod.Location = New System.Drawing.Point(377, 30)
        Me.lblNoticePeriod.Name = "lblNoticePeriod"
        Me.lblNoticePeriod.Size = New System.Drawing.Size(77, 14)
        Me.lblNoticePeriod.TabIndex = 65
        Me.lblNoticePeriod.Text = "lblNoticePeriod"
        Me.lblNoticePeriod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotalListPrice
        '
        Me.lblTotalListPrice.BackColor = System.Drawing.Color.White
        Me.lblTotalListPrice.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalListPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTotalListPrice.Location = New System.Drawing.Point(149, 30)
        Me.lblTotalListPrice.Name = "lblTotalListPrice"
        Me.lblTotalListPrice.Size = New System.Drawing.Size(81, 14)
        Me.lblTotalListPrice.TabIndex = 63
        Me.lblTotalListPrice.Text = "lblTotalListPrice"
        Me.lblTotalListPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutgoing
        '
        Me.lblOutgoing.BackColor = System.Drawing.Color.White
        Me.lblOutgoing.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutgoing.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOutgoing.Location = New System.Drawing.Point(393, 72)
        Me.lblOutgoing.Name = "lblOutgoing"
        Me.lblOutgoing.Size = New System.Drawing.Size(110, 14)
        Me.lblOutgoing.TabIndex = 64
        Me.lblOutgoing.Text = "lblOutgoing"
        Me.lblOutgoing.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(263, 72)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(56, 14)
        Me.Label70.TabIndex = 50
        Me.Label70.Text = "Outgoings"
        '
        'lblSuiteList
        '
        Me.lblSuiteList.AutoSize = True
        Me.lblSuiteList.BackColor = System.Drawing.Color.White
        Me.lblSuiteList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSuiteList.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSuiteList.Location = New System.Drawing.Point(263, 16)
        Me.lblSuiteList.Name = "lblSuiteList"
        Me.lblSuiteList.Size = New System.Drawing.Size(58, 14)
        Me.lblSuiteList.TabIndex = 46
        Me.lblSuiteList.Text = "lblSuiteList"
        Me.lblSuiteList.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(5, 16)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(208, 14)
        Me.Label46.TabIndex = 45
        Me.Label46.Text = "Office space in the Centre - Initial Suite(s)"
        '
        'rtxtComment
        '
        Me.rtxtComment.BackColor = System.Drawing.Color.White
        Me.rtxtComment.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxtComment.Location = New System.Drawing.Point(3, 19)
        Me.rtxtComment.Name = "rtxtComment"
        Me.rtxtComment.ReadOnly = True
        Me.rtxtComment.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtxtComment.Size = New System.Drawing.Size(501, 136)
        Me.rtxtComment.TabIndex = 67
        Me.rtxtComment.TabStop = False
        Me.rtxtComment.Text = ""
        '
        'lblCabinet
        '
        Me.lblCabinet.AutoSize = True
        Me.lblCabinet.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCabinet.Location = New System.Drawing.Point(350, 30)
        Me.lblCabinet.Name = "lblCabinet"
        Me.lblCabinet.Size = New System.Drawing.Size(53, 14)
        Me.lblCabinet.TabIndex = 53
        Me.lblCabinet.Text = "lblCabinet"
        '
        'lblExecutiveChair
        '
        Me.lblExecutiveChair.AutoSize = True
        Me.lblExecutiveChair.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExecutiveChair.Location = New System.Drawing.Point(350, 16)
        Me.lblExecutiveChair.Name = "lblExecutiveChair"
        Me.lblExecutiveChair.Size = New System.Drawing.Size(89, 14)
        Me.lblExecutiveChair.TabIndex = 52
        Me.lblExecutiveChair.Text = "lblExecutiveChair"
        '
        'lblVisitorChair
        '
        Me.lblVisitorChair.AutoSize = True
        Me.lblVisitorChair.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVisitorChair.Location = New System.Drawing.Point(100, 30)
        Me.lblVisitorChair.Name = "lblVisitorChair"
        Me.lblVisitorChair.Size = New System.Drawing.Size(73, 14)
        Me.lblVisitorChair.TabIndex = 51
        Me.lblVisitorChair.Text = "lblVisitorChair"
        '
        'lblExecutivedesk
        '
        Me.lblExecutivedesk.AutoSize = True
        Me.lblExecutivedesk.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExecutivedesk.Location = New System.Drawing.Point(100, 16)
        Me.lblExecutivedesk.Name = "lblExecutivedesk"
        Me.lblExecutivedesk.Size = New System.Drawing.Size(88, 14)
        Me.lblExecutivedesk.TabIndex = 50
        Me.lblExecutivedesk.Text = "lblExecutiveDesk"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(230, 30)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(116, 14)
        Me.Label66.TabIndex = 49
        Me.Label66.Text = "3 Drawer filing cabinet"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(230, 16)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(87, 14)
        Me.Label65.TabIndex = 48
        Me.Label65.Text = "Executive chairs"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(5, 30)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(78, 14)
        Me.Label64.TabIndex = 47
        Me.Label64.Text = "Visitors Chairs"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(5, 16)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(86, 14)
        Me.Label63.TabIndex = 46
        Me.Label63.Text = "Executive desks"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(848, 563)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(95, 25)
        Me.btnCancel.TabIndex = 24
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(747, 563)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(95, 25)
        Me.btnOK.TabIndex = 78
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn4.Format = "N"
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "(Price)"
        Me.DataGridTextBoxColumn4.MappingName = "UnitPrice"
        Me.DataGridTextBoxColumn4.ReadOnly = True
        Me.DataGridTextBoxColumn4.Width = 65
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "(Qty)"
        Me.DataGridTextBoxColumn3.MappingName = "QtyDesc"
        Me.DataGridTextBoxColumn3.Width = 40
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "(Details)"
        Me.DataGridTextBoxColumn2.MappingName = "Description"
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 200
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.MappingName = "ItemName"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 75
        '
        'PBOX_ObretroFooter
        '
        Me.PBOX_ObretroFooter.Image = CType(resources.GetObject("PBOX_ObretroFooter.Image"), System.Drawing.Image)
        Me.PBOX_ObretroFooter.Location = New System.Drawing.Point(2, 975)
        Me.PBOX_ObretroFooter.Name = "PBOX_ObretroFooter"
        Me.PBOX_ObretroFooter.Size = New System.Drawing.Size(728, 42)
        Me.PBOX_ObretroFooter.TabIndex = 79
        Me.PBOX_ObretroFooter.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(728, 88)
        Me.PictureBox1.TabIndex = 80
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.lblCabinet)
        Me.Panel1.Controls.Add(Me.Label65)
        Me.Panel1.Controls.Add(Me.lblExecutiveChair)
        Me.Panel1.Controls.Add(Me.Label63)
        Me.Panel1.Controls.Add(Me.lblVisitorChair)
        Me.Panel1.Controls.Add(Me.Label64)
        Me.Panel1.Controls.Add(Me.lblExecutivedesk)
        Me.Panel1.Controls.Add(Me.Label66)
        Me.Panel1.Location = New System.Drawing.Point(419, 892)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(507, 45)
        Me.Panel1.TabIndex = 81
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Gainsboro
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(0, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(547, 14)
        Me.Label56.TabIndex = 54
        Me.Label56.Text = "9 FURNITURE INCLUDED IN RENTAL DURING INITIAL TERM                                                                                  "
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel14)
        Me.Panel2.Controls.Add(Me.Panel13)
        Me.Panel2.Controls.Add(Me.Panel12)
        Me.Panel2.Controls.Add(Me.Label71)
        Me.Panel2.Controls.Add(Me.Label61)
        Me.Panel2.Controls.Add(Me.Label60)
        Me.Panel2.Controls.Add(Me.dgInoviceRecurringItems)
        Me.Panel2.Controls.Add(Me.dgInoviceConsumableItems)
        Me.Panel2.Controls.Add(Me.lblConsumableSubTotal)
        Me.Panel2.Controls.Add(Me.Label59)
        Me.Panel2.Controls.Add(Me.lblRecurringSubTotal)
        Me.Panel2.Controls.Add(Me.Label58)
        Me.Panel2.Controls.Add(Me.Label62)
        Me.Panel2.Controls.Add(Me.Label57)
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Controls.Add(Me.Label45)
        Me.Panel2.Controls.Add(Me.lblTotal)
        Me.Panel2.Controls.Add(Me.Label52)
        Me.Panel2.Controls.Add(Me.lblTax)
        Me.Panel2.Controls.Add(Me.lblSubTotal)
        Me.Panel2.Controls.Add(Me.lblDeposit)
        Me.Panel2.Location = New System.Drawing.Point(419, 90)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(506, 473)
        Me.Panel2.TabIndex = 82
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Label82)
        Me.Panel14.Controls.Add(Me.Label83)
        Me.Panel14.Location = New System.Drawing.Point(366, 457)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(130, 4)
        Me.Panel14.TabIndex = 86
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Orange
        Me.Label82.Location = New System.Drawing.Point(-10, -12)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(226, 14)
        Me.Label82.TabIndex = 77
        Me.Label82.Text = "X                                                           X"
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Orange
        Me.Label83.Location = New System.Drawing.Point(-21, -9)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(226, 14)
        Me.Label83.TabIndex = 78
        Me.Label83.Text = "X                                                           X"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Label81)
        Me.Panel13.Location = New System.Drawing.Point(368, 248)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(130, 3)
        Me.Panel13.TabIndex = 85
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(-10, -11)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(226, 14)
        Me.Label81.TabIndex = 77
        Me.Label81.Text = "X                                                           X"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.lblForUnderLine2)
        Me.Panel12.Location = New System.Drawing.Point(368, 378)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(130, 3)
        Me.Panel12.TabIndex = 84
        '
        'lblForUnderLine2
        '
        Me.lblForUnderLine2.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForUnderLine2.Location = New System.Drawing.Point(-10, -11)
        Me.lblForUnderLine2.Name = "lblForUnderLine2"
        Me.lblForUnderLine2.Size = New System.Drawing.Size(226, 14)
        Me.lblForUnderLine2.TabIndex = 77
        Me.lblForUnderLine2.Text = "X                                                           X"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Gainsboro
        Me.Label71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(450, -1)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(39, 14)
        Me.Label71.TabIndex = 76
        Me.Label71.Text = "(Price)"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Gainsboro
        Me.Label61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(390, -1)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(55, 14)
        Me.Label61.TabIndex = 75
        Me.Label61.Text = "(Quantity)"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Gainsboro
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(233, -1)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(47, 14)
        Me.Label60.TabIndex = 74
        Me.Label60.Text = "(Details)"
        '
        'dgInoviceRecurringItems
        '
        Me.dgInoviceRecurringItems.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.dgInoviceRecurringItems.AllowNavigation = False
        Me.dgInoviceRecurringItems.AllowSorting = False
        Me.dgInoviceRecurringItems.BackgroundColor = System.Drawing.Color.White
        Me.dgInoviceRecurringItems.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgInoviceRecurringItems.CaptionBackColor = System.Drawing.Color.White
        Me.dgInoviceRecurringItems.CaptionForeColor = System.Drawing.Color.Black
        Me.dgInoviceRecurringItems.CaptionVisible = False
        Me.dgInoviceRecurringItems.CausesValidation = False
        Me.dgInoviceRecurringItems.ColumnHeadersVisible = False
        Me.dgInoviceRecurringItems.DataMember = ""
        Me.dgInoviceRecurringItems.GridLineColor = System.Drawing.Color.Transparent
        Me.dgInoviceRecurringItems.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dgInoviceRecurringItems.HeaderBackColor = System.Drawing.Color.White
        Me.dgInoviceRecurringItems.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgInoviceRecurringItems.Location = New System.Drawing.Point(1, 16)
        Me.dgInoviceRecurringItems.Name = "dgInoviceRecurringItems"
        Me.dgInoviceRecurringItems.PreferredRowHeight = 14
        Me.dgInoviceRecurringItems.RowHeadersVisible = False
        Me.dgInoviceRecurringItems.SelectionBackColor = System.Drawing.Color.White
        Me.dgInoviceRecurringItems.Size = New System.Drawing.Size(505, 216)
        Me.dgInoviceRecurringItems.TabIndex = 71
        Me.dgInoviceRecurringItems.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        Me.dgInoviceRecurringItems.TabStop = False
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.ColumnHeadersVisible = False
        Me.DataGridTableStyle1.DataGrid = Me.dgInoviceRecurringItems
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn12, Me.DataGridTextBoxColumn13, Me.DataGridTextBoxColumn14, Me.DataGridTextBoxColumn16})
        Me.DataGridTableStyle1.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "ArrayList"
        Me.DataGridTableStyle1.PreferredRowHeight = 14
        Me.DataGridTableStyle1.ReadOnly = True
        Me.DataGridTableStyle1.RowHeadersVisible = False
        Me.DataGridTableStyle1.RowHeaderWidth = 0
        Me.DataGridTableStyle1.SelectionBackColor = System.Drawing.SystemColors.ActiveCaptionText
        '
        'DataGridTextBoxColumn12
        '
        Me.DataGridTextBoxColumn12.Format = ""
        Me.DataGridTextBoxColumn12.FormatInfo = Nothing
        Me.DataGridTextBoxColumn12.MappingName = "ItemName"
        Me.DataGridTextBoxColumn12.ReadOnly = True
        Me.DataGridTextBoxColumn12.Width = 200
        '
        'DataGridTextBoxColumn13
        '
        Me.DataGridTextBoxColumn13.Format = ""
        Me.DataGridTextBoxColumn13.FormatInfo = Nothing
        Me.DataGridTextBoxColumn13.MappingName = "Description"
        Me.DataGridTextBoxColumn13.ReadOnly = True
        Me.DataGridTextBoxColumn13.Width = 200
        '
        'DataGridTextBoxColumn14
        '
        Me.DataGridTextBoxColumn14.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn14.Format = ""
        Me.DataGridTextBoxColumn14.FormatInfo = Nothing
        Me.DataGridTextBoxColumn14.MappingName = "QtyDesc"
        Me.DataGridTextBoxColumn14.ReadOnly = True
        Me.DataGridTextBoxColumn14.Width = 20
        '
        'DataGridTextBoxColumn16
        '
        Me.DataGridTextBoxColumn16.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn16.Format = "N"
        Me.DataGridTextBoxColumn16.FormatInfo = Nothing
        Me.DataGridTextBoxColumn16.MappingName = "Price"
        Me.DataGridTextBoxColumn16.Width = 60
        '
        'dgInoviceConsumableItems
        '
        Me.dgInoviceConsumableItems.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.dgInoviceConsumableItems.AllowNavigation = False
        Me.dgInoviceConsumableItems.AllowSorting = False
        Me.dgInoviceConsumableItems.BackgroundColor = System.Drawing.Color.White
        Me.dgInoviceConsumableItems.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgInoviceConsumableItems.CaptionBackColor = System.Drawing.Color.White
        Me.dgInoviceConsumableItems.CaptionForeColor = System.Drawing.Color.Black
        Me.dgInoviceConsumableItems.CaptionVisible = False
        Me.dgInoviceConsumableItems.CausesValidation = False
        Me.dgInoviceConsumableItems.ColumnHeadersVisible = False
        Me.dgInoviceConsumableItems.DataMember = ""
        Me.dgInoviceConsumableItems.GridLineColor = System.Drawing.Color.Transparent
        Me.dgInoviceConsumableItems.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dgInoviceConsumableItems.HeaderBackColor = System.Drawing.Color.White
        Me.dgInoviceConsumableItems.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgInoviceConsumableItems.Location = New System.Drawing.Point(0, 262)
        Me.dgInoviceConsumableItems.Name = "dgInoviceConsumableItems"
        Me.dgInoviceConsumableItems.PreferredRowHeight = 14
        Me.dgInoviceConsumableItems.RowHeadersVisible = False
        Me.dgInoviceConsumableItems.Size = New System.Drawing.Size(506, 101)
        Me.dgInoviceConsumableItems.TabIndex = 68
        Me.dgInoviceConsumableItems.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle3})
        Me.dgInoviceConsumableItems.TabStop = False
        '
        'DataGridTableStyle3
        '
        Me.DataGridTableStyle3.ColumnHeadersVisible = False
        Me.DataGridTableStyle3.DataGrid = Me.dgInoviceConsumableItems
        Me.DataGridTableStyle3.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn15, Me.DataGridTextBoxColumn17, Me.DataGridTextBoxColumn18, Me.DataGridTextBoxColumn19})
        Me.DataGridTableStyle3.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.DataGridTableStyle3.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle3.MappingName = "ArrayList"
        Me.DataGridTableStyle3.PreferredRowHeight = 14
        Me.DataGridTableStyle3.RowHeadersVisible = False
        Me.DataGridTableStyle3.RowHeaderWidth = 0
        '
        'DataGridTextBoxColumn15
        '
        Me.DataGridTextBoxColumn15.Format = ""
        Me.DataGridTextBoxColumn15.FormatInfo = Nothing
        Me.DataGridTextBoxColumn15.MappingName = "ItemName"
        Me.DataGridTextBoxColumn15.ReadOnly = True
        Me.DataGridTextBoxColumn15.Width = 200
        '
        'DataGridTextBoxColumn17
        '
        Me.DataGridTextBoxColumn17.Format = ""
        Me.DataGridTextBoxColumn17.FormatInfo = Nothing
        Me.DataGridTextBoxColumn17.MappingName = "Description"
        Me.DataGridTextBoxColumn17.ReadOnly = True
        Me.DataGridTextBoxColumn17.Width = 200
        '
        'DataGridTextBoxColumn18
        '
        Me.DataGridTextBoxColumn18.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn18.Format = ""
        Me.DataGridTextBoxColumn18.FormatInfo = Nothing
        Me.DataGridTextBoxColumn18.MappingName = "QtyDesc"
        Me.DataGridTextBoxColumn18.ReadOnly = True
        Me.DataGridTextBoxColumn18.Width = 20
        '
        'DataGridTextBoxColumn19
        '
        Me.DataGridTextBoxColumn19.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn19.Format = "N"
        Me.DataGridTextBoxColumn19.FormatInfo = Nothing
        Me.DataGridTextBoxColumn19.MappingName = "Price"
        Me.DataGridTextBoxColumn19.ReadOnly = True
        Me.DataGridTextBoxColumn19.Width = 60
        '
        'lblConsumableSubTotal
        '
        Me.lblConsumableSubTotal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumableSubTotal.Location = New System.Drawing.Point(368, 365)
        Me.lblConsumableSubTotal.Name = "lblConsumableSubTotal"
        Me.lblConsumableSubTotal.Size = New System.Drawing.Size(114, 14)
        Me.lblConsumableSubTotal.TabIndex = 67
        Me.lblConsumableSubTotal.Text = "lblConsumableSubTotal"
        Me.lblConsumableSubTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(0, 365)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(200, 14)
        Me.Label59.TabIndex = 66
        Me.Label59.Text = "ESTABLISH PAYMENT (Excluding tax)"
        '
        'lblRecurringSubTotal
        '
        Me.lblRecurringSubTotal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecurringSubTotal.Location = New System.Drawing.Point(368, 235)
        Me.lblRecurringSubTotal.Name = "lblRecurringSubTotal"
        Me.lblRecurringSubTotal.Size = New System.Drawing.Size(114, 14)
        Me.lblRecurringSubTotal.TabIndex = 65
        Me.lblRecurringSubTotal.Text = "lblRecurringSubTotal"
        Me.lblRecurringSubTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(0, 235)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(247, 14)
        Me.Label58.TabIndex = 64
        Me.Label58.Text = "INITIAL INVOICE (Excluding tax and services)"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Gainsboro
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(0, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(567, 14)
        Me.Label57.TabIndex = 55
        Me.Label57.Text = "6 INITIAL INVOICE DETAILS                                                                                                                                            "
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblTELTELINBusinessNumber)
        Me.Panel3.Controls.Add(Me.lblTELTELINContactNumber)
        Me.Panel3.Controls.Add(Me.lblTELTELINPostCode)
        Me.Panel3.Controls.Add(Me.lblTELTELINAddressLine3)
        Me.Panel3.Controls.Add(Me.lblTELTELINAddressLine2)
        Me.Panel3.Controls.Add(Me.lblTELTELINAddressLine1)
        Me.Panel3.Controls.Add(Me.lblTELTELINWebAddress)
        Me.Panel3.Controls.Add(Me.lblLandlord)
        Me.Panel3.Controls.Add(Me.lblCity)
        Me.Panel3.Controls.Add(Me.Label77)
        Me.Panel3.Controls.Add(Me.Label48)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label85)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Location = New System.Drawing.Point(32, 90)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(368, 146)
        Me.Panel3.TabIndex = 83
        '
        'lblTELTELINBusinessNumber
        '
        Me.lblTELTELINBusinessNumber.AutoSize = True
        Me.lblTELTELINBusinessNumber.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblTELTELINBusinessNumber.Location = New System.Drawing.Point(132, 129)
        Me.lblTELTELINBusinessNumber.Name = "lblTELTELINBusinessNumber"
        Me.lblTELTELINBusinessNumber.Size = New System.Drawing.Size(121, 14)
        Me.lblTELTELINBusinessNumber.TabIndex = 27
        Me.lblTELTELINBusinessNumber.Text = "lblTELTELINBusinessNumber"
        '
        'lblTELTELINContactNumber
        '
        Me.lblTELTELINContactNumber.AutoSize = True
        Me.lblTELTELINContactNumber.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblTELTELINContactNumber.Location = New System.Drawing.Point(132, 115)
        Me.lblTELTELINContactNumber.Name = "lblTELTELINContactNumber"
        Me.lblTELTELINContactNumber.Size = New System.Drawing.Size(113, 14)
        Me.lblTELTELINContactNumber.TabIndex = 30
        Me.lblTELTELINContactNumber.Text = "lblTELTELINContactNumber"
        '
        'lblTELTELINPostCode
        '
        Me.lblTELTELINPostCode.AutoSize = True
        Me.lblTELTELINPostCode.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblTELTELINPostCode.Location = New System.Drawing.Point(132, 101)
        Me.lblTELTELINPostCode.Name = "lblTELTELINPostCode"
        Me.lblTELTELINPostCode.Size = New System.Drawing.Size(85, 14)
        Me.lblTELTELINPostCode.TabIndex = 26
        Me.lblTELTELINPostCode.Text = "lblTELTELINPostCode"
        '
        'lblTELTELINAddressLine3
        '
        Me.lblTELTELINAddressLine3.AutoSize = True
        Me.lblTELTELINAddressLine3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblTELTELINAddressLine3.Location = New System.Drawing.Point(132, 87)
        Me.lblTELTELINAddressLine3.Name = "lblTELTELINAddressLine3"
        Me.lblTELTELINAddressLine3.Size = New System.Drawing.Size(106, 14)
        Me.lblTELTELINAddressLine3.TabIndex = 25
        Me.lblTELTELINAddressLine3.Text = "lblTELTELINAddressLine3"
        '
        'lblTELTELINAddressLine2
        '
        Me.lblTELTELINAddressLine2.AutoSize = True
        Me.lblTELTELINAddressLine2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblTELTELINAddressLine2.Location = New System.Drawing.Point(132, 73)
        Me.lblTELTELINAddressLine2.Name = "lblTELTELINAddressLine2"
        Me.lblTELTELINAddressLine2.Size = New System.Drawing.Size(106, 14)
        Me.lblTELTELINAddressLine2.TabIndex = 24
        Me.lblTELTELINAddressLine2.Text = "lblTELTELINAddressLine2"
        '
        'lblTELTELINAddressLine1
        '
        Me.lblTELTELINAddressLine1.AutoSize = True
        Me.lblTELTELINAddressLine1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblTELTELINAddressLine1.Location = New System.Drawing.Point(132, 59)
        Me.lblTELTELINAddressLine1.Name = "lblTELTELINAddressLine1"
        Me.lblTELTELINAddressLine1.Size = New System.Drawing.Size(107, 14)
        Me.lblTELTELINAddressLine1.TabIndex = 23
        Me.lblTELTELINAddressLine1.Text = "lbSRVlAddressLine1"
        '
        'lblTELTELINWebAddress
        '
        Me.lblTELTELINWebAddress.AutoSize = True
        Me.lblTELTELINWebAddress.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblTELTELINWebAddress.Location = New System.Drawing.Point(132, 45)
        Me.lblTELTELINWebAddress.Name = "lblTELTELINWebAddress"
        Me.lblTELTELINWebAddress.Size = New System.Drawing.Size(103, 14)
        Me.lblTELTELINWebAddress.TabIndex = 22
        Me.lblTELTELINWebAddress.Text = "lblTELTELINWebAddress"
        '
        'lblLandlord
        '
        Me.lblLandlord.AutoSize = True
        Me.lblLandlord.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblLandlord.Location = New System.Drawing.Point(132, 31)
        Me.lblLandlord.Name = "lblLandlord"
        Me.lblLandlord.Size = New System.Drawing.Size(59, 14)
        Me.lblLandlord.TabIndex = 21
        Me.lblLandlord.Text = "lblLandlord"
        '
        'lblCity
        '
        Me.lblCity.AutoSize = True
        Me.lblCity.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblCity.Location = New System.Drawing.Point(132, 17)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(35, 14)
        Me.lblCity.TabIndex = 20
        Me.lblCity.Text = "lblCity"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label77.Location = New System.Drawing.Point(5, 115)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(84, 14)
        Me.Label77.TabIndex = 29
        Me.Label77.Text = "Contact Number"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Gainsboro
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(0, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(384, 14)
        Me.Label48.TabIndex = 28
        Me.Label48.Text = "1 OBRETRO OFFICE                                                                                          "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label6.Location = New System.Drawing.Point(5, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 14)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Obretro"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label85.Location = New System.Drawing.Point(5, 17)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(25, 14)
        Me.Label85.TabIndex = 5
        Me.Label85.Text = "City"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label7.Location = New System.Drawing.Point(5, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 14)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Web address"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label8.Location = New System.Drawing.Point(5, 59)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 14)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Address"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label9.Location = New System.Drawing.Point(5, 101)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 14)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Post Code"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label10.Location = New System.Drawing.Point(5, 129)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(92, 14)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Business Number"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.lblBusinessNumber)
        Me.Panel4.Controls.Add(Me.lblContactNumber)
        Me.Panel4.Controls.Add(Me.lblEmail)
        Me.Panel4.Controls.Add(Me.lblPostCode)
        Me.Panel4.Controls.Add(Me.lblAddressLine3)
        Me.Panel4.Controls.Add(Me.lblAddressLine2)
        Me.Panel4.Controls.Add(Me.lblAddressLine1)
        Me.Panel4.Controls.Add(Me.lblWebAddress)
        Me.Panel4.Controls.Add(Me.lblCompanyName)
        Me.Panel4.Controls.Add(Me.Label50)
        Me.Panel4.Controls.Add(Me.Label86)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Location = New System.Drawing.Point(32, 237)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(368, 148)
        Me.Panel4.TabIndex = 84
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.lblPlaceIssued)
        Me.Panel5.Controls.Add(Me.lblDateIssued)
        Me.Panel5.Controls.Add(Me.lblIDNumber)
        Me.Panel5.Controls.Add(Me.lblGrEmail)
        Me.Panel5.Controls.Add(Me.lblGrPostCode)
        Me.Panel5.Controls.Add(Me.lblGrAddressLine3)
        Me.Panel5.Controls.Add(Me.lblGrAddressLine2)
        Me.Panel5.Controls.Add(Me.lblGrAddressLine1)
        Me.Panel5.Controls.Add(Me.lblGrName)
        Me.Panel5.Controls.Add(Me.Label44)
        Me.Panel5.Controls.Add(Me.Label49)
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Controls.Add(Me.Label43)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.lblIDType)
        Me.Panel5.Location = New System.Drawing.Point(32, 385)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(368, 146)
        Me.Panel5.TabIndex = 85
        '
        'lblGrAddressLine1
        '
        Me.lblGrAddressLine1.AutoSize = True
        Me.lblGrAddressLine1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrAddressLine1.Location = New System.Drawing.Point(132, 31)
        Me.lblGrAddressLine1.Name = "lblGrAddressLine1"
        Me.lblGrAddressLine1.Size = New System.Drawing.Size(97, 14)
        Me.lblGrAddressLine1.TabIndex = 48
        Me.lblGrAddressLine1.Text = "lblGrAddressLine1"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Panel15)
        Me.Panel6.Controls.Add(Me.lblSRVIBAN)
        Me.Panel6.Controls.Add(Me.Label78)
        Me.Panel6.Controls.Add(Me.lblIBAN)
        Me.Panel6.Controls.Add(Me.Label31)
        Me.Panel6.Controls.Add(Me.lblSwift)
        Me.Panel6.Controls.Add(Me.lblBSB)
        Me.Panel6.Controls.Add(Me.lblAccountNo)
        Me.Panel6.Controls.Add(Me.lblAccountName)
        Me.Panel6.Controls.Add(Me.lblBankName)
        Me.Panel6.Controls.Add(Me.lblTELTELINSwift)
        Me.Panel6.Controls.Add(Me.lblTELTELINAccountNo)
        Me.Panel6.Controls.Add(Me.lblSRVBSB)
        Me.Panel6.Controls.Add(Me.lblTELTELINAccountName)
        Me.Panel6.Controls.Add(Me.lblTELTELINBranchName)
        Me.Panel6.Controls.Add(Me.lblTELTELINBankName)
        Me.Panel6.Controls.Add(Me.Label53)
        Me.Panel6.Controls.Add(Me.Label4)
        Me.Panel6.Controls.Add(Me.Label54)
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Controls.Add(Me.Label25)
        Me.Panel6.Controls.Add(Me.Label51)
        Me.Panel6.Controls.Add(Me.Label26)
        Me.Panel6.Controls.Add(Me.Label34)
        Me.Panel6.Controls.Add(Me.Label30)
        Me.Panel6.Controls.Add(Me.Label29)
        Me.Panel6.Controls.Add(Me.Label36)
        Me.Panel6.Controls.Add(Me.Label28)
        Me.Panel6.Controls.Add(Me.Label27)
        Me.Panel6.Controls.Add(Me.Label32)
        Me.Panel6.Location = New System.Drawing.Point(32, 532)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(368, 178)
        Me.Panel6.TabIndex = 86
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Label1)
        Me.Panel15.Location = New System.Drawing.Point(7, 103)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(350, 3)
        Me.Panel15.TabIndex = 85
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(-10, -11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 14)
        Me.Label1.TabIndex = 77
        Me.Label1.Text = "X                                                                                                                     X"
        '
        'lblSRVIBAN
        '
        Me.lblSRVIBAN.AutoSize = True
        Me.lblSRVIBAN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSRVIBAN.Location = New System.Drawing.Point(132, 87)
        Me.lblSRVIBAN.Name = "lblSRVIBAN"
        Me.lblSRVIBAN.Size = New System.Drawing.Size(63, 14)
        Me.lblSRVIBAN.TabIndex = 59
        Me.lblSRVIBAN.Text = "lblSRVIBAN"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(5, 87)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(31, 14)
        Me.Label78.TabIndex = 58
        Me.Label78.Text = "IBAN"
        '
        'lblIBAN
        '
        Me.lblIBAN.AutoSize = True
        Me.lblIBAN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIBAN.Location = New System.Drawing.Point(132, 162)
        Me.lblIBAN.Name = "lblIBAN"
        Me.lblIBAN.Size = New System.Drawing.Size(41, 14)
        Me.lblIBAN.TabIndex = 57
        Me.lblIBAN.Text = "lblIBAN"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 162)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(31, 14)
        Me.Label31.TabIndex = 56
        Me.Label31.Text = "IBAN"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.lblHOPhoneNo)
        Me.Panel7.Controls.Add(Me.lblHOEmail)
        Me.Panel7.Controls.Add(Me.lblHOPostCode)
        Me.Panel7.Controls.Add(Me.lblHOAddressLine3)
        Me.Panel7.Controls.Add(Me.lblHOAddressLine2)
        Me.Panel7.Controls.Add(Me.lblHOAddressLine1)
        Me.Panel7.Controls.Add(Me.lblHOContactName)
        Me.Panel7.Controls.Add(Me.Label13)
        Me.Panel7.Controls.Add(Me.Label19)
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Controls.Add(Me.Label24)
        Me.Panel7.Controls.Add(Me.Label23)
        Me.Panel7.Controls.Add(Me.Label22)
        Me.Panel7.Location = New System.Drawing.Point(32, 713)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(368, 116)
        Me.Panel7.TabIndex = 83
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.lblCrContactNumber2)
        Me.Panel8.Controls.Add(Me.lblCrCompanyName2)
        Me.Panel8.Controls.Add(Me.lblCrContactName2)
        Me.Panel8.Controls.Add(Me.lblCrContactNumber1)
        Me.Panel8.Controls.Add(Me.lblCrCompanyName1)
        Me.Panel8.Controls.Add(Me.lblCrContactName1)
        Me.Panel8.Controls.Add(Me.Label55)
        Me.Panel8.Controls.Add(Me.Label33)
        Me.Panel8.Controls.Add(Me.Label35)
        Me.Panel8.Controls.Add(Me.Label37)
        Me.Panel8.Controls.Add(Me.Label38)
        Me.Panel8.Controls.Add(Me.Label39)
        Me.Panel8.Controls.Add(Me.Label40)
        Me.Panel8.Controls.Add(Me.Label42)
        Me.Panel8.Controls.Add(Me.Label41)
        Me.Panel8.Location = New System.Drawing.Point(32, 832)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(368, 133)
        Me.Panel8.TabIndex = 87
        '
        'DataGridTextBoxColumn10
        '
        Me.DataGridTextBoxColumn10.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn10.Format = "N"
        Me.DataGridTextBoxColumn10.FormatInfo = Nothing
        Me.DataGridTextBoxColumn10.HeaderText = "(Price)"
        Me.DataGridTextBoxColumn10.MappingName = "Price"
        Me.DataGridTextBoxColumn10.NullText = ""
        Me.DataGridTextBoxColumn10.ReadOnly = True
        Me.DataGridTextBoxColumn10.Width = 65
        '
        'DataGridTextBoxColumn9
        '
        Me.DataGridTextBoxColumn9.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn9.Format = ""
        Me.DataGridTextBoxColumn9.FormatInfo = Nothing
        Me.DataGridTextBoxColumn9.HeaderText = "(Qty)"
        Me.DataGridTextBoxColumn9.MappingName = "QtyDesc"
        Me.DataGridTextBoxColumn9.NullText = ""
        Me.DataGridTextBoxColumn9.ReadOnly = True
        Me.DataGridTextBoxColumn9.Width = 45
        '
        'DataGridTextBoxColumn8
        '
        Me.DataGridTextBoxColumn8.Format = ""
        Me.DataGridTextBoxColumn8.FormatInfo = Nothing
        Me.DataGridTextBoxColumn8.HeaderText = "(Details)"
        Me.DataGridTextBoxColumn8.MappingName = "Description"
        Me.DataGridTextBoxColumn8.NullText = ""
        Me.DataGridTextBoxColumn8.ReadOnly = True
        Me.DataGridTextBoxColumn8.Width = 180
        '
        'DataGridTextBoxColumn7
        '
        Me.DataGridTextBoxColumn7.Format = ""
        Me.DataGridTextBoxColumn7.FormatInfo = Nothing
        Me.DataGridTextBoxColumn7.MappingName = "ItemName"
        Me.DataGridTextBoxColumn7.ReadOnly = True
        Me.DataGridTextBoxColumn7.Width = 140
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label87)
        Me.Panel9.Controls.Add(Me.Label84)
        Me.Panel9.Controls.Add(Me.Label79)
        Me.Panel9.Controls.Add(Me.Label80)
        Me.Panel9.Controls.Add(Me.lblEndDate)
        Me.Panel9.Controls.Add(Me.lblInitialTerm)
        Me.Panel9.Controls.Add(Me.lblNoOfPeople)
        Me.Panel9.Controls.Add(Me.Label68)
        Me.Panel9.Controls.Add(Me.dgSuiteAllocation)
        Me.Panel9.Controls.Add(Me.Label76)
        Me.Panel9.Controls.Add(Me.Label75)
        Me.Panel9.Controls.Add(Me.Label74)
        Me.Panel9.Controls.Add(Me.Label67)
        Me.Panel9.Controls.Add(Me.lblStartDate)
        Me.Panel9.Controls.Add(Me.Label73)
        Me.Panel9.Controls.Add(Me.Label72)
        Me.Panel9.Controls.Add(Me.Label70)
        Me.Panel9.Controls.Add(Me.Label46)
        Me.Panel9.Controls.Add(Me.lblNoticePeriod)
        Me.Panel9.Controls.Add(Me.lblSuiteList)
        Me.Panel9.Controls.Add(Me.lblTotalListPrice)
        Me.Panel9.Controls.Add(Me.lblOutgoing)
        Me.Panel9.Location = New System.Drawing.Point(419, 568)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(506, 160)
        Me.Panel9.TabIndex = 82
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.White
        Me.Label87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label87.Location = New System.Drawing.Point(288, 58)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(215, 14)
        Me.Label87.TabIndex = 78
        Me.Label87.Text = "(Refer to Services Continuation Clause 4)"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.White
        Me.Label84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label84.Location = New System.Drawing.Point(450, 30)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(53, 14)
        Me.Label84.TabIndex = 77
        Me.Label84.Text = "(month/s)"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.White
        Me.Label79.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label79.Location = New System.Drawing.Point(177, 72)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(53, 14)
        Me.Label79.TabIndex = 76
        Me.Label79.Text = "(month/s)"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(423, 16)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(80, 14)
        Me.Label80.TabIndex = 75
        Me.Label80.Text = "(""The Offices"")"
        '
        'lblEndDate
        '
        Me.lblEndDate.AutoSize = True
        Me.lblEndDate.BackColor = System.Drawing.Color.White
        Me.lblEndDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEndDate.Location = New System.Drawing.Point(149, 58)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(57, 14)
        Me.lblEndDate.TabIndex = 73
        Me.lblEndDate.Text = "lblEndDate"
        Me.lblEndDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInitialTerm
        '
        Me.lblInitialTerm.BackColor = System.Drawing.Color.White
        Me.lblInitialTerm.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInitialTerm.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInitialTerm.Location = New System.Drawing.Point(149, 72)
        Me.lblInitialTerm.Name = "lblInitialTerm"
        Me.lblInitialTerm.Size = New System.Drawing.Size(28, 14)
        Me.lblInitialTerm.TabIndex = 72
        Me.lblInitialTerm.Text = "lblInitialTerm"
        Me.lblInitialTerm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNoOfPeople
        '
        Me.lblNoOfPeople.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoOfPeople.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNoOfPeople.Location = New System.Drawing.Point(377, 44)
        Me.lblNoOfPeople.Name = "lblNoOfPeople"
        Me.lblNoOfPeople.Size = New System.Drawing.Size(21, 14)
        Me.lblNoOfPeople.TabIndex = 71
        Me.lblNoOfPeople.Text = "#p"
        Me.lblNoOfPeople.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(263, 44)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(92, 14)
        Me.Label68.TabIndex = 70
        Me.Label68.Text = "Number of people"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(5, 72)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(121, 14)
        Me.Label76.TabIndex = 69
        Me.Label76.Text = "Terms of the agreement"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(5, 58)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(116, 14)
        Me.Label75.TabIndex = 68
        Me.Label75.Text = "Initial term ending date "
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(5, 44)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(132, 14)
        Me.Label74.TabIndex = 67
        Me.Label74.Text = "Term commencement date"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(263, 30)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(70, 14)
        Me.Label67.TabIndex = 66
        Me.Label67.Text = "Notice period"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(5, 30)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(88, 14)
        Me.Label73.TabIndex = 65
        Me.Label73.Text = "List office(s) fee"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Gainsboro
        Me.Label72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(0, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(522, 14)
        Me.Label72.TabIndex = 54
        Me.Label72.Text = "7 ACCOMMODATION SERVICE DETAILS                                                                                                        "
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.rtxtComment)
        Me.Panel10.Controls.Add(Me.Label69)
        Me.Panel10.Location = New System.Drawing.Point(420, 731)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(507, 158)
        Me.Panel10.TabIndex = 82
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Gainsboro
        Me.Label69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(0, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(658, 14)
        Me.Label69.TabIndex = 54
        Me.Label69.Text = resources.GetString("Label69.Text")
        '
        'Panel11
        '
        Me.Panel11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel11.AutoScroll = True
        Me.Panel11.Controls.Add(Me.Panel3)
        Me.Panel11.Controls.Add(Me.Panel10)
        Me.Panel11.Controls.Add(Me.PBOX_ObretroFooter)
        Me.Panel11.Controls.Add(Me.Panel9)
        Me.Panel11.Controls.Add(Me.PictureBox1)
        Me.Panel11.Controls.Add(Me.Panel8)
        Me.Panel11.Controls.Add(Me.Panel1)
        Me.Panel11.Controls.Add(Me.Panel7)
        Me.Panel11.Controls.Add(Me.Panel2)
        Me.Panel11.Controls.Add(Me.Panel6)
        Me.Panel11.Controls.Add(Me.Panel4)
        Me.Panel11.Controls.Add(Me.Panel5)
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(946, 545)
        Me.Panel11.TabIndex = 88
        '
        'frmPreviewProposedTenancy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(946, 602)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPreviewProposedTenancy"
        Me.Text = "O.T.I.I.S - Preview Proposed Tenancy Agreement -"
        CType(Me.dgSuiteAllocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBOX_ObretroFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        CType(Me.dgInoviceRecurringItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgInoviceConsumableItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
