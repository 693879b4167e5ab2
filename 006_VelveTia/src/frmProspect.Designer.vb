<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProspect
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProspect))
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.btnCancel = New System.Windows.Forms.Button
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtMobile = New System.Windows.Forms.TextBox
        Me.txtUsername = New System.Windows.Forms.TextBox
        Me.txtPostCode = New System.Windows.Forms.TextBox
        Me.dgFollowUpItem = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridBoolColumn2 = New System.Windows.Forms.DataGridBoolColumn
        Me.btnSave = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.cboStatus = New System.Windows.Forms.ComboBox
        Me.txtUserAssigned = New System.Windows.Forms.TextBox
        Me.btnSearchUser = New System.Windows.Forms.Button
        Me.cboTitle = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.cboBusinessType = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.cboLanguage = New System.Windows.Forms.ComboBox
        Me.txtPhoneNo = New System.Windows.Forms.TextBox
        Me.txtAddressLine3 = New System.Windows.Forms.TextBox
        Me.txtAddressLine2 = New System.Windows.Forms.TextBox
        Me.txtAddressLine1 = New System.Windows.Forms.TextBox
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.txtLastname = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.btnSelect = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.gbEnquiryDetails = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbnSpecificDate = New System.Windows.Forms.RadioButton
        Me.rbtnUnsure = New System.Windows.Forms.RadioButton
        Me.rbtnImmediately = New System.Windows.Forms.RadioButton
        Me.DTStartingDate = New System.Windows.Forms.DateTimePicker
        Me.Label17 = New System.Windows.Forms.Label
        Me.cboLeaseTerm = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtNoOfPeople = New System.Windows.Forms.TextBox
        Me.txtTrialStatus = New System.Windows.Forms.TextBox
        Me.txtTrialExpiryDate = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtDetails = New System.Windows.Forms.TextBox
        Me.cboEnquirySourceDetail = New System.Windows.Forms.ComboBox
        Me.cboEnquirySource = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtTrialSite = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboSite = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.rbtnVirtual = New System.Windows.Forms.RadioButton
        Me.rbtnOffice = New System.Windows.Forms.RadioButton
        Me.tbcProspect = New System.Windows.Forms.TabControl
        Me.tbpFollowUpitems = New System.Windows.Forms.TabPage
        Me.tbpBookTour = New System.Windows.Forms.TabPage
        Me.dlstStartTime = New System.Windows.Forms.DomainUpDown
        Me.chkTourBooked = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtComments = New System.Windows.Forms.TextBox
        Me.rtxtNote = New System.Windows.Forms.RichTextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.dtpBookTourDate = New System.Windows.Forms.DateTimePicker
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgFollowUpItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbEnquiryDetails.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tbcProspect.SuspendLayout()
        Me.tbpFollowUpitems.SuspendLayout()
        Me.tbpBookTour.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 473
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 783)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(490, 20)
        Me.StatusBar1.TabIndex = 145
        Me.StatusBar1.Text = "StatusBar1"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(394, 753)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 40
        Me.btnCancel.Text = "Close"
        '
        'txtEmail
        '
        Me.txtEmail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtEmail.Location = New System.Drawing.Point(329, 274)
        Me.txtEmail.MaxLength = 50
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ReadOnly = True
        Me.txtEmail.Size = New System.Drawing.Size(149, 20)
        Me.txtEmail.TabIndex = 19
        Me.txtEmail.Text = "txtEmail"
        '
        'txtMobile
        '
        Me.txtMobile.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMobile.Location = New System.Drawing.Point(8, 274)
        Me.txtMobile.MaxLength = 20
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.ReadOnly = True
        Me.txtMobile.Size = New System.Drawing.Size(155, 20)
        Me.txtMobile.TabIndex = 17
        Me.txtMobile.Text = "txtMobile"
        '
        'txtUsername
        '
        Me.txtUsername.BackColor = System.Drawing.SystemColors.Window
        Me.txtUsername.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsername.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtUsername.Location = New System.Drawing.Point(8, 36)
        Me.txtUsername.MaxLength = 50
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.ReadOnly = True
        Me.txtUsername.Size = New System.Drawing.Size(157, 20)
        Me.txtUsername.TabIndex = 1
        Me.txtUsername.Text = "txtUsername"
        '
        'txtPostCode
        '
        Me.txtPostCode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPostCode.Location = New System.Drawing.Point(330, 231)
        Me.txtPostCode.MaxLength = 10
        Me.txtPostCode.Name = "txtPostCode"
        Me.txtPostCode.ReadOnly = True
        Me.txtPostCode.Size = New System.Drawing.Size(148, 20)
        Me.txtPostCode.TabIndex = 16
        Me.txtPostCode.Text = "txtPostCode"
        '
        'dgFollowUpItem
        '
        Me.dgFollowUpItem.AllowNavigation = False
        Me.dgFollowUpItem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgFollowUpItem.DataMember = ""
        Me.dgFollowUpItem.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgFollowUpItem.Location = New System.Drawing.Point(6, 6)
        Me.dgFollowUpItem.Name = "dgFollowUpItem"
        Me.dgFollowUpItem.Size = New System.Drawing.Size(469, 182)
        Me.dgFollowUpItem.TabIndex = 0
        Me.dgFollowUpItem.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        Me.dgFollowUpItem.TabStop = False
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgFollowUpItem
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridBoolColumn2})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "tblProspectFollowUpItem"
        Me.DataGridTableStyle1.ReadOnly = True
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = "d"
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
        Me.DataGridTextBoxColumn2.HeaderText = "Item"
        Me.DataGridTextBoxColumn2.MappingName = "FollowUpItem"
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 250
        '
        'DataGridBoolColumn2
        '
        Me.DataGridBoolColumn2.AllowNull = False
        Me.DataGridBoolColumn2.HeaderText = "Completed"
        Me.DataGridBoolColumn2.MappingName = "Completed"
        Me.DataGridBoolColumn2.ReadOnly = True
        Me.DataGridBoolColumn2.Width = 60
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(300, 753)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(88, 24)
        Me.btnSave.TabIndex = 39
        Me.btnSave.Text = "OK"
        Me.btnSave.Visible = False
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(168, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(154, 16)
        Me.Label16.TabIndex = 199
        Me.Label16.Text = "Enquiry assigned to:"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(372, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 16)
        Me.Label15.TabIndex = 197
        Me.Label15.Text = "Status:"
        '
        'cboStatus
        '
        Me.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatus.Enabled = False
        Me.cboStatus.Items.AddRange(New Object() {"- Select -", "Miss", "Mr", "Mrs", "Ms", "Dr"})
        Me.cboStatus.Location = New System.Drawing.Point(375, 35)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(105, 22)
        Me.cboStatus.TabIndex = 4
        '
        'txtUserAssigned
        '
        Me.txtUserAssigned.BackColor = System.Drawing.Color.White
        Me.txtUserAssigned.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUserAssigned.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtUserAssigned.Location = New System.Drawing.Point(171, 36)
        Me.txtUserAssigned.MaxLength = 100
        Me.txtUserAssigned.Name = "txtUserAssigned"
        Me.txtUserAssigned.ReadOnly = True
        Me.txtUserAssigned.Size = New System.Drawing.Size(177, 20)
        Me.txtUserAssigned.TabIndex = 2
        Me.txtUserAssigned.TabStop = False
        Me.txtUserAssigned.Text = "txtUserAssigned"
        '
        'btnSearchUser
        '
        Me.btnSearchUser.Enabled = False
        Me.btnSearchUser.Image = CType(resources.GetObject("btnSearchUser.Image"), System.Drawing.Image)
        Me.btnSearchUser.Location = New System.Drawing.Point(345, 36)
        Me.btnSearchUser.Name = "btnSearchUser"
        Me.btnSearchUser.Size = New System.Drawing.Size(24, 20)
        Me.btnSearchUser.TabIndex = 3
        '
        'cboTitle
        '
        Me.cboTitle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTitle.Enabled = False
        Me.cboTitle.Items.AddRange(New Object() {"- Select -", "Miss", "Mr", "Mrs", "Ms"})
        Me.cboTitle.Location = New System.Drawing.Point(8, 100)
        Me.cboTitle.Name = "cboTitle"
        Me.cboTitle.Size = New System.Drawing.Size(72, 22)
        Me.cboTitle.TabIndex = 7
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(168, 254)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 17)
        Me.Label18.TabIndex = 73
        Me.Label18.Text = "Phone:*"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 254)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(96, 17)
        Me.Label19.TabIndex = 72
        Me.Label19.Text = "Mobile:*"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(329, 297)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(96, 17)
        Me.Label20.TabIndex = 71
        Me.Label20.Text = "Industry Type:*"
        '
        'cboBusinessType
        '
        Me.cboBusinessType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBusinessType.Enabled = False
        Me.cboBusinessType.Location = New System.Drawing.Point(329, 315)
        Me.cboBusinessType.Name = "cboBusinessType"
        Me.cboBusinessType.Size = New System.Drawing.Size(149, 22)
        Me.cboBusinessType.TabIndex = 22
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(329, 254)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(96, 17)
        Me.Label21.TabIndex = 69
        Me.Label21.Text = "Email:*"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(168, 214)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(128, 15)
        Me.Label22.TabIndex = 68
        Me.Label22.Text = "Country:"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(327, 214)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(64, 17)
        Me.Label24.TabIndex = 67
        Me.Label24.Text = "PostCode:"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(8, 169)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 17)
        Me.Label25.TabIndex = 66
        Me.Label25.Text = "Address:"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(8, 214)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 13)
        Me.Label26.TabIndex = 65
        Me.Label26.Text = "City:"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(281, 170)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(88, 17)
        Me.Label27.TabIndex = 64
        Me.Label27.Text = "Language:*"
        '
        'cboLanguage
        '
        Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLanguage.Enabled = False
        Me.cboLanguage.Location = New System.Drawing.Point(278, 186)
        Me.cboLanguage.Name = "cboLanguage"
        Me.cboLanguage.Size = New System.Drawing.Size(200, 22)
        Me.cboLanguage.TabIndex = 13
        '
        'txtPhoneNo
        '
        Me.txtPhoneNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPhoneNo.Location = New System.Drawing.Point(168, 274)
        Me.txtPhoneNo.MaxLength = 20
        Me.txtPhoneNo.Name = "txtPhoneNo"
        Me.txtPhoneNo.ReadOnly = True
        Me.txtPhoneNo.Size = New System.Drawing.Size(155, 20)
        Me.txtPhoneNo.TabIndex = 18
        Me.txtPhoneNo.Text = "txtPhoneNo"
        '
        'txtAddressLine3
        '
        Me.txtAddressLine3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAddressLine3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAddressLine3.Location = New System.Drawing.Point(8, 187)
        Me.txtAddressLine3.MaxLength = 100
        Me.txtAddressLine3.Name = "txtAddressLine3"
        Me.txtAddressLine3.ReadOnly = True
        Me.txtAddressLine3.Size = New System.Drawing.Size(264, 20)
        Me.txtAddressLine3.TabIndex = 12
        Me.txtAddressLine3.Text = "txtAddressLine3"
        '
        'txtAddressLine2
        '
        Me.txtAddressLine2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAddressLine2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAddressLine2.Location = New System.Drawing.Point(8, 230)
        Me.txtAddressLine2.MaxLength = 100
        Me.txtAddressLine2.Name = "txtAddressLine2"
        Me.txtAddressLine2.ReadOnly = True
        Me.txtAddressLine2.Size = New System.Drawing.Size(155, 20)
        Me.txtAddressLine2.TabIndex = 14
        Me.txtAddressLine2.Text = "txtAddressLine2"
        '
        'txtAddressLine1
        '
        Me.txtAddressLine1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAddressLine1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAddressLine1.Location = New System.Drawing.Point(168, 230)
        Me.txtAddressLine1.MaxLength = 100
        Me.txtAddressLine1.Name = "txtAddressLine1"
        Me.txtAddressLine1.ReadOnly = True
        Me.txtAddressLine1.Size = New System.Drawing.Size(155, 20)
        Me.txtAddressLine1.TabIndex = 15
        Me.txtAddressLine1.Text = "txtAddressLine1"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCompanyName.Location = New System.Drawing.Point(8, 144)
        Me.txtCompanyName.MaxLength = 100
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.ReadOnly = True
        Me.txtCompanyName.Size = New System.Drawing.Size(264, 20)
        Me.txtCompanyName.TabIndex = 10
        Me.txtCompanyName.Text = "txtCompanyName"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(8, 83)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(80, 17)
        Me.Label36.TabIndex = 61
        Me.Label36.Text = "Salutation:*"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(8, 126)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(96, 17)
        Me.Label28.TabIndex = 60
        Me.Label28.Text = "Company Name:*"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(280, 83)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(184, 17)
        Me.Label29.TabIndex = 59
        Me.Label29.Text = "Last Name:*"
        '
        'txtFirstName
        '
        Me.txtFirstName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFirstName.Location = New System.Drawing.Point(89, 100)
        Me.txtFirstName.MaxLength = 50
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.ReadOnly = True
        Me.txtFirstName.Size = New System.Drawing.Size(184, 20)
        Me.txtFirstName.TabIndex = 8
        Me.txtFirstName.Text = "txtFirstName"
        '
        'txtLastname
        '
        Me.txtLastname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLastname.Location = New System.Drawing.Point(280, 100)
        Me.txtLastname.MaxLength = 50
        Me.txtLastname.Name = "txtLastname"
        Me.txtLastname.ReadOnly = True
        Me.txtLastname.Size = New System.Drawing.Size(200, 20)
        Me.txtLastname.TabIndex = 9
        Me.txtLastname.Text = "txtLastname"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(88, 82)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(192, 17)
        Me.Label30.TabIndex = 58
        Me.Label30.Text = "First Name: *"
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(387, 194)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 24)
        Me.btnSelect.TabIndex = 2
        Me.btnSelect.Text = "Select"
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(293, 194)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "Add Item"
        Me.btnAdd.Visible = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(154, 17)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "Obretro Online Username:*"
        '
        'gbEnquiryDetails
        '
        Me.gbEnquiryDetails.Controls.Add(Me.GroupBox1)
        Me.gbEnquiryDetails.Controls.Add(Me.Label17)
        Me.gbEnquiryDetails.Controls.Add(Me.cboLeaseTerm)
        Me.gbEnquiryDetails.Controls.Add(Me.Label11)
        Me.gbEnquiryDetails.Controls.Add(Me.txtNoOfPeople)
        Me.gbEnquiryDetails.Controls.Add(Me.txtTrialStatus)
        Me.gbEnquiryDetails.Controls.Add(Me.txtTrialExpiryDate)
        Me.gbEnquiryDetails.Controls.Add(Me.Label12)
        Me.gbEnquiryDetails.Controls.Add(Me.txtDetails)
        Me.gbEnquiryDetails.Controls.Add(Me.cboEnquirySourceDetail)
        Me.gbEnquiryDetails.Controls.Add(Me.cboEnquirySource)
        Me.gbEnquiryDetails.Controls.Add(Me.Label8)
        Me.gbEnquiryDetails.Controls.Add(Me.Label7)
        Me.gbEnquiryDetails.Controls.Add(Me.Label6)
        Me.gbEnquiryDetails.Controls.Add(Me.txtTrialSite)
        Me.gbEnquiryDetails.Controls.Add(Me.Label5)
        Me.gbEnquiryDetails.Controls.Add(Me.cboSite)
        Me.gbEnquiryDetails.Controls.Add(Me.Label3)
        Me.gbEnquiryDetails.Controls.Add(Me.Label2)
        Me.gbEnquiryDetails.Controls.Add(Me.txtLastname)
        Me.gbEnquiryDetails.Controls.Add(Me.rbtnVirtual)
        Me.gbEnquiryDetails.Controls.Add(Me.rbtnOffice)
        Me.gbEnquiryDetails.Controls.Add(Me.Label22)
        Me.gbEnquiryDetails.Controls.Add(Me.Label24)
        Me.gbEnquiryDetails.Controls.Add(Me.Label30)
        Me.gbEnquiryDetails.Controls.Add(Me.txtFirstName)
        Me.gbEnquiryDetails.Controls.Add(Me.Label21)
        Me.gbEnquiryDetails.Controls.Add(Me.txtPostCode)
        Me.gbEnquiryDetails.Controls.Add(Me.Label1)
        Me.gbEnquiryDetails.Controls.Add(Me.txtEmail)
        Me.gbEnquiryDetails.Controls.Add(Me.Label28)
        Me.gbEnquiryDetails.Controls.Add(Me.cboBusinessType)
        Me.gbEnquiryDetails.Controls.Add(Me.txtMobile)
        Me.gbEnquiryDetails.Controls.Add(Me.txtUsername)
        Me.gbEnquiryDetails.Controls.Add(Me.Label29)
        Me.gbEnquiryDetails.Controls.Add(Me.Label36)
        Me.gbEnquiryDetails.Controls.Add(Me.Label20)
        Me.gbEnquiryDetails.Controls.Add(Me.Label16)
        Me.gbEnquiryDetails.Controls.Add(Me.Label25)
        Me.gbEnquiryDetails.Controls.Add(Me.txtUserAssigned)
        Me.gbEnquiryDetails.Controls.Add(Me.Label15)
        Me.gbEnquiryDetails.Controls.Add(Me.txtPhoneNo)
        Me.gbEnquiryDetails.Controls.Add(Me.txtCompanyName)
        Me.gbEnquiryDetails.Controls.Add(Me.Label19)
        Me.gbEnquiryDetails.Controls.Add(Me.txtAddressLine3)
        Me.gbEnquiryDetails.Controls.Add(Me.Label26)
        Me.gbEnquiryDetails.Controls.Add(Me.cboLanguage)
        Me.gbEnquiryDetails.Controls.Add(Me.cboStatus)
        Me.gbEnquiryDetails.Controls.Add(Me.cboTitle)
        Me.gbEnquiryDetails.Controls.Add(Me.txtAddressLine1)
        Me.gbEnquiryDetails.Controls.Add(Me.txtAddressLine2)
        Me.gbEnquiryDetails.Controls.Add(Me.Label18)
        Me.gbEnquiryDetails.Controls.Add(Me.btnSearchUser)
        Me.gbEnquiryDetails.Controls.Add(Me.Label27)
        Me.gbEnquiryDetails.Location = New System.Drawing.Point(0, 2)
        Me.gbEnquiryDetails.Name = "gbEnquiryDetails"
        Me.gbEnquiryDetails.Size = New System.Drawing.Size(489, 486)
        Me.gbEnquiryDetails.TabIndex = 0
        Me.gbEnquiryDetails.TabStop = False
        Me.gbEnquiryDetails.Text = "Opportunity Details"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox1.Controls.Add(Me.rbnSpecificDate)
        Me.GroupBox1.Controls.Add(Me.rbtnUnsure)
        Me.GroupBox1.Controls.Add(Me.rbtnImmediately)
        Me.GroupBox1.Controls.Add(Me.DTStartingDate)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(6, 339)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(472, 46)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Approx start date:*"
        '
        'rbnSpecificDate
        '
        Me.rbnSpecificDate.AutoSize = True
        Me.rbnSpecificDate.Enabled = False
        Me.rbnSpecificDate.Location = New System.Drawing.Point(6, 20)
        Me.rbnSpecificDate.Name = "rbnSpecificDate"
        Me.rbnSpecificDate.Size = New System.Drawing.Size(14, 13)
        Me.rbnSpecificDate.TabIndex = 0
        Me.rbnSpecificDate.TabStop = True
        Me.rbnSpecificDate.UseVisualStyleBackColor = True
        '
        'rbtnUnsure
        '
        Me.rbtnUnsure.AutoSize = True
        Me.rbtnUnsure.Enabled = False
        Me.rbtnUnsure.Location = New System.Drawing.Point(323, 20)
        Me.rbtnUnsure.Name = "rbtnUnsure"
        Me.rbtnUnsure.Size = New System.Drawing.Size(59, 17)
        Me.rbtnUnsure.TabIndex = 2
        Me.rbtnUnsure.TabStop = True
        Me.rbtnUnsure.Text = "Unsure"
        Me.rbtnUnsure.UseVisualStyleBackColor = True
        '
        'rbtnImmediately
        '
        Me.rbtnImmediately.AutoSize = True
        Me.rbtnImmediately.Enabled = False
        Me.rbtnImmediately.Location = New System.Drawing.Point(161, 20)
        Me.rbtnImmediately.Name = "rbtnImmediately"
        Me.rbtnImmediately.Size = New System.Drawing.Size(80, 17)
        Me.rbtnImmediately.TabIndex = 1
        Me.rbtnImmediately.TabStop = True
        Me.rbtnImmediately.Text = "Immediately"
        Me.rbtnImmediately.UseVisualStyleBackColor = True
        '
        'DTStartingDate
        '
        Me.DTStartingDate.Enabled = False
        Me.DTStartingDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTStartingDate.Location = New System.Drawing.Point(26, 19)
        Me.DTStartingDate.Name = "DTStartingDate"
        Me.DTStartingDate.Size = New System.Drawing.Size(95, 20)
        Me.DTStartingDate.TabIndex = 3
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(167, 298)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(96, 17)
        Me.Label17.TabIndex = 235
        Me.Label17.Text = "Lease term:"
        '
        'cboLeaseTerm
        '
        Me.cboLeaseTerm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLeaseTerm.Enabled = False
        Me.cboLeaseTerm.Location = New System.Drawing.Point(167, 315)
        Me.cboLeaseTerm.Name = "cboLeaseTerm"
        Me.cboLeaseTerm.Size = New System.Drawing.Size(155, 22)
        Me.cboLeaseTerm.TabIndex = 21
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 295)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 17)
        Me.Label11.TabIndex = 231
        Me.Label11.Text = "No of people:"
        '
        'txtNoOfPeople
        '
        Me.txtNoOfPeople.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNoOfPeople.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNoOfPeople.Location = New System.Drawing.Point(8, 315)
        Me.txtNoOfPeople.MaxLength = 30
        Me.txtNoOfPeople.Name = "txtNoOfPeople"
        Me.txtNoOfPeople.ReadOnly = True
        Me.txtNoOfPeople.Size = New System.Drawing.Size(155, 20)
        Me.txtNoOfPeople.TabIndex = 20
        Me.txtNoOfPeople.Text = "txtNoOfPeople"
        '
        'txtTrialStatus
        '
        Me.txtTrialStatus.BackColor = System.Drawing.SystemColors.Control
        Me.txtTrialStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTrialStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTrialStatus.Location = New System.Drawing.Point(327, 408)
        Me.txtTrialStatus.MaxLength = 20
        Me.txtTrialStatus.Name = "txtTrialStatus"
        Me.txtTrialStatus.ReadOnly = True
        Me.txtTrialStatus.Size = New System.Drawing.Size(151, 20)
        Me.txtTrialStatus.TabIndex = 229
        Me.txtTrialStatus.TabStop = False
        Me.txtTrialStatus.Text = "txtTrialStatus"
        '
        'txtTrialExpiryDate
        '
        Me.txtTrialExpiryDate.BackColor = System.Drawing.SystemColors.Control
        Me.txtTrialExpiryDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTrialExpiryDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTrialExpiryDate.Location = New System.Drawing.Point(167, 408)
        Me.txtTrialExpiryDate.MaxLength = 20
        Me.txtTrialExpiryDate.Name = "txtTrialExpiryDate"
        Me.txtTrialExpiryDate.ReadOnly = True
        Me.txtTrialExpiryDate.Size = New System.Drawing.Size(155, 20)
        Me.txtTrialExpiryDate.TabIndex = 228
        Me.txtTrialExpiryDate.TabStop = False
        Me.txtTrialExpiryDate.Text = "txtTrialExpiryDate"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(327, 433)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 17)
        Me.Label12.TabIndex = 227
        Me.Label12.Text = "Details:"
        '
        'txtDetails
        '
        Me.txtDetails.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDetails.Location = New System.Drawing.Point(329, 451)
        Me.txtDetails.MaxLength = 50
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.ReadOnly = True
        Me.txtDetails.Size = New System.Drawing.Size(151, 20)
        Me.txtDetails.TabIndex = 30
        Me.txtDetails.Text = "txtDetails"
        '
        'cboEnquirySourceDetail
        '
        Me.cboEnquirySourceDetail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEnquirySourceDetail.Enabled = False
        Me.cboEnquirySourceDetail.Location = New System.Drawing.Point(167, 451)
        Me.cboEnquirySourceDetail.Name = "cboEnquirySourceDetail"
        Me.cboEnquirySourceDetail.Size = New System.Drawing.Size(155, 22)
        Me.cboEnquirySourceDetail.TabIndex = 29
        '
        'cboEnquirySource
        '
        Me.cboEnquirySource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEnquirySource.Enabled = False
        Me.cboEnquirySource.Location = New System.Drawing.Point(8, 451)
        Me.cboEnquirySource.MaxDropDownItems = 9
        Me.cboEnquirySource.Name = "cboEnquirySource"
        Me.cboEnquirySource.Size = New System.Drawing.Size(155, 22)
        Me.cboEnquirySource.TabIndex = 28
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(9, 431)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 17)
        Me.Label8.TabIndex = 222
        Me.Label8.Text = "Enquiry Source:*"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(327, 388)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 17)
        Me.Label7.TabIndex = 219
        Me.Label7.Text = "Status:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(168, 388)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 17)
        Me.Label6.TabIndex = 217
        Me.Label6.Text = "Expiry Date:"
        '
        'txtTrialSite
        '
        Me.txtTrialSite.BackColor = System.Drawing.SystemColors.Control
        Me.txtTrialSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTrialSite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTrialSite.Location = New System.Drawing.Point(8, 408)
        Me.txtTrialSite.MaxLength = 20
        Me.txtTrialSite.Name = "txtTrialSite"
        Me.txtTrialSite.ReadOnly = True
        Me.txtTrialSite.Size = New System.Drawing.Size(155, 20)
        Me.txtTrialSite.TabIndex = 214
        Me.txtTrialSite.TabStop = False
        Me.txtTrialSite.Text = "txtTrialSite"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 388)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 17)
        Me.Label5.TabIndex = 215
        Me.Label5.Text = "Free Trial Site:"
        '
        'cboSite
        '
        Me.cboSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSite.Enabled = False
        Me.cboSite.Location = New System.Drawing.Point(278, 144)
        Me.cboSite.Name = "cboSite"
        Me.cboSite.Size = New System.Drawing.Size(200, 22)
        Me.cboSite.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(281, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(197, 17)
        Me.Label3.TabIndex = 213
        Me.Label3.Text = "Preferred Obretro Location (Site):"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(9, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 20)
        Me.Label2.TabIndex = 211
        Me.Label2.Text = "User Type"
        '
        'rbtnVirtual
        '
        Me.rbtnVirtual.AutoSize = True
        Me.rbtnVirtual.Enabled = False
        Me.rbtnVirtual.Location = New System.Drawing.Point(207, 60)
        Me.rbtnVirtual.Name = "rbtnVirtual"
        Me.rbtnVirtual.Size = New System.Drawing.Size(85, 17)
        Me.rbtnVirtual.TabIndex = 6
        Me.rbtnVirtual.TabStop = True
        Me.rbtnVirtual.Text = "Virtual Office"
        Me.rbtnVirtual.UseVisualStyleBackColor = True
        '
        'rbtnOffice
        '
        Me.rbtnOffice.AutoSize = True
        Me.rbtnOffice.Enabled = False
        Me.rbtnOffice.Location = New System.Drawing.Point(91, 61)
        Me.rbtnOffice.Name = "rbtnOffice"
        Me.rbtnOffice.Size = New System.Drawing.Size(98, 17)
        Me.rbtnOffice.TabIndex = 5
        Me.rbtnOffice.TabStop = True
        Me.rbtnOffice.Text = "Serviced Office"
        Me.rbtnOffice.UseVisualStyleBackColor = True
        '
        'tbcProspect
        '
        Me.tbcProspect.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbcProspect.Controls.Add(Me.tbpFollowUpitems)
        Me.tbcProspect.Controls.Add(Me.tbpBookTour)
        Me.tbcProspect.Location = New System.Drawing.Point(0, 494)
        Me.tbcProspect.Name = "tbcProspect"
        Me.tbcProspect.SelectedIndex = 0
        Me.tbcProspect.Size = New System.Drawing.Size(489, 253)
        Me.tbcProspect.TabIndex = 1
        '
        'tbpFollowUpitems
        '
        Me.tbpFollowUpitems.Controls.Add(Me.btnAdd)
        Me.tbpFollowUpitems.Controls.Add(Me.dgFollowUpItem)
        Me.tbpFollowUpitems.Controls.Add(Me.btnSelect)
        Me.tbpFollowUpitems.Location = New System.Drawing.Point(4, 23)
        Me.tbpFollowUpitems.Name = "tbpFollowUpitems"
        Me.tbpFollowUpitems.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpFollowUpitems.Size = New System.Drawing.Size(481, 226)
        Me.tbpFollowUpitems.TabIndex = 0
        Me.tbpFollowUpitems.Text = "Follow Up Items"
        Me.tbpFollowUpitems.UseVisualStyleBackColor = True
        '
        'tbpBookTour
        '
        Me.tbpBookTour.Controls.Add(Me.dlstStartTime)
        Me.tbpBookTour.Controls.Add(Me.chkTourBooked)
        Me.tbpBookTour.Controls.Add(Me.Label4)
        Me.tbpBookTour.Controls.Add(Me.txtComments)
        Me.tbpBookTour.Controls.Add(Me.rtxtNote)
        Me.tbpBookTour.Controls.Add(Me.Label13)
        Me.tbpBookTour.Controls.Add(Me.dtpBookTourDate)
        Me.tbpBookTour.Controls.Add(Me.Label9)
        Me.tbpBookTour.Controls.Add(Me.Label10)
        Me.tbpBookTour.Location = New System.Drawing.Point(4, 23)
        Me.tbpBookTour.Name = "tbpBookTour"
        Me.tbpBookTour.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpBookTour.Size = New System.Drawing.Size(481, 226)
        Me.tbpBookTour.TabIndex = 1
        Me.tbpBookTour.Text = "Initial Arrangement & Notes"
        Me.tbpBookTour.UseVisualStyleBackColor = True
        '
        'dlstStartTime
        '
        Me.dlstStartTime.Enabled = False
        Me.dlstStartTime.Location = New System.Drawing.Point(326, 104)
        Me.dlstStartTime.Name = "dlstStartTime"
        Me.dlstStartTime.ReadOnly = True
        Me.dlstStartTime.Size = New System.Drawing.Size(148, 20)
        Me.dlstStartTime.TabIndex = 4
        '
        'chkTourBooked
        '
        Me.chkTourBooked.AutoSize = True
        Me.chkTourBooked.Enabled = False
        Me.chkTourBooked.Location = New System.Drawing.Point(11, 103)
        Me.chkTourBooked.Name = "chkTourBooked"
        Me.chkTourBooked.Size = New System.Drawing.Size(97, 17)
        Me.chkTourBooked.TabIndex = 2
        Me.chkTourBooked.Text = "Tour organised"
        Me.chkTourBooked.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(241, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Original queries from Enquiry"
        '
        'txtComments
        '
        Me.txtComments.BackColor = System.Drawing.SystemColors.Control
        Me.txtComments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtComments.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtComments.Location = New System.Drawing.Point(8, 21)
        Me.txtComments.MaxLength = 500
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.ReadOnly = True
        Me.txtComments.Size = New System.Drawing.Size(466, 60)
        Me.txtComments.TabIndex = 1
        Me.txtComments.TabStop = False
        Me.txtComments.Text = "txtComments"
        '
        'rtxtNote
        '
        Me.rtxtNote.BackColor = System.Drawing.Color.White
        Me.rtxtNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtxtNote.Location = New System.Drawing.Point(8, 150)
        Me.rtxtNote.MaxLength = 500
        Me.rtxtNote.Name = "rtxtNote"
        Me.rtxtNote.ReadOnly = True
        Me.rtxtNote.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtxtNote.Size = New System.Drawing.Size(466, 70)
        Me.rtxtNote.TabIndex = 6
        Me.rtxtNote.Text = ""
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 127)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(376, 20)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Notes for Arrangement"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpBookTourDate
        '
        Me.dtpBookTourDate.Enabled = False
        Me.dtpBookTourDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpBookTourDate.Location = New System.Drawing.Point(161, 103)
        Me.dtpBookTourDate.Name = "dtpBookTourDate"
        Me.dtpBookTourDate.Size = New System.Drawing.Size(157, 20)
        Me.dtpBookTourDate.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(161, 84)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 16)
        Me.Label9.TabIndex = 80
        Me.Label9.Text = "Tour Date"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(322, 84)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 16)
        Me.Label10.TabIndex = 81
        Me.Label10.Text = "Tour Time"
        '
        'frmProspect
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(490, 803)
        Me.Controls.Add(Me.tbcProspect)
        Me.Controls.Add(Me.gbEnquiryDetails)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProspect"
        Me.Text = "O.T.I.I.S - Opportunity - "
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgFollowUpItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbEnquiryDetails.ResumeLayout(False)
        Me.gbEnquiryDetails.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tbcProspect.ResumeLayout(False)
        Me.tbpFollowUpitems.ResumeLayout(False)
        Me.tbpBookTour.ResumeLayout(False)
        Me.tbpBookTour.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtMobile As System.Windows.Forms.TextBox
    Friend WithEvents txtUsername As System.Windows.Forms.TextBox
    Friend WithEvents txtPostCode As System.Windows.Forms.TextBox
    Friend WithEvents dgFollowUpItem As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents DataGridBoolColumn2 As System.Windows.Forms.DataGridBoolColumn
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboStatus As System.Windows.Forms.ComboBox
    Friend WithEvents txtUserAssigned As System.Windows.Forms.TextBox
    Friend WithEvents btnSearchUser As System.Windows.Forms.Button
    Friend WithEvents cboTitle As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cboBusinessType As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cboLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents txtPhoneNo As System.Windows.Forms.TextBox
    Friend WithEvents txtAddressLine3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtLastname As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents gbEnquiryDetails As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rbtnVirtual As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnOffice As System.Windows.Forms.RadioButton
    Friend WithEvents tbcProspect As System.Windows.Forms.TabControl
    Friend WithEvents tbpFollowUpitems As System.Windows.Forms.TabPage
    Friend WithEvents tbpBookTour As System.Windows.Forms.TabPage
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rtxtNote As System.Windows.Forms.RichTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents dtpBookTourDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtComments As System.Windows.Forms.TextBox
    Friend WithEvents chkTourBooked As System.Windows.Forms.CheckBox
    Friend WithEvents txtTrialSite As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboEnquirySource As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtDetails As System.Windows.Forms.TextBox
    Friend WithEvents cboEnquirySourceDetail As System.Windows.Forms.ComboBox
    Friend WithEvents txtTrialStatus As System.Windows.Forms.TextBox
    Friend WithEvents txtTrialExpiryDate As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtNoOfPeople As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DTStartingDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cboLeaseTerm As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnSpecificDate As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnUnsure As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnImmediately As System.Windows.Forms.RadioButton
    Friend WithEvents dlstStartTime As System.Windows.Forms.DomainUpDown
End Class
