<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTerminateOfficeWizard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnBackTo As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbpWelcome As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents tbpSelectClient As System.Windows.Forms.TabPage
    Friend WithEvents tbpVirtual As System.Windows.Forms.TabPage
    Friend WithEvents tbpEnd As System.Windows.Forms.TabPage
    Friend WithEvents lblEnd3 As System.Windows.Forms.Label
    Friend WithEvents lblEnd2 As System.Windows.Forms.Label
    Friend WithEvents tbpExtension As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblReason As System.Windows.Forms.Label
    Friend WithEvents txtClientName As System.Windows.Forms.TextBox
    Friend WithEvents txtClient As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnSearchClient As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents chkCreditBack As System.Windows.Forms.CheckBox
    Friend WithEvents tbpPackage As System.Windows.Forms.TabPage
    Friend WithEvents tbpMoveSD As System.Windows.Forms.TabPage
    Friend WithEvents cboReason As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtHottdesk As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtRec As System.Windows.Forms.TextBox
    Friend WithEvents txtSmartOffice As System.Windows.Forms.TextBox
    Friend WithEvents txtVirtual As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtLease As System.Windows.Forms.TextBox
    Friend WithEvents DTPTerminate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtExtAlloc As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbtnNo As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnYes As System.Windows.Forms.RadioButton
    Friend WithEvents rtxtReason As System.Windows.Forms.RichTextBox
    Friend WithEvents gbReason As System.Windows.Forms.GroupBox
    Friend WithEvents chkRelease As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dgExtension As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridBoolColumn1 As System.Windows.Forms.DataGridBoolColumn
    Friend WithEvents dgVirtual As System.Windows.Forms.DataGrid
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridTableStyle2 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn3 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn4 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn5 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn6 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDepositHeld As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtDepositTranser As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtCardHolder As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtCardID As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txtCardNumber As System.Windows.Forms.TextBox
    Friend WithEvents cboCreditCardType As System.Windows.Forms.ComboBox
    Friend WithEvents cboExpiryMonth As System.Windows.Forms.ComboBox
    Friend WithEvents cboExpiryYear As System.Windows.Forms.ComboBox
    Friend WithEvents chkSkipDeposit As System.Windows.Forms.CheckBox
    Friend WithEvents gbCreditCard As System.Windows.Forms.GroupBox
    Friend WithEvents txtNewCode As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents btnCreate As System.Windows.Forms.Button
    Friend WithEvents lblCreate As System.Windows.Forms.Label
    Friend WithEvents txtItemName As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents btnSearchItem As System.Windows.Forms.Button
    Friend WithEvents txtItem As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTerminateOfficeWizard))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnBackTo = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tbpWelcome = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.tbpExtension = New System.Windows.Forms.TabPage
        Me.txtItemName = New System.Windows.Forms.TextBox
        Me.txtItem = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.btnSearchItem = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.dgExtension = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridBoolColumn1 = New System.Windows.Forms.DataGridBoolColumn
        Me.Label2 = New System.Windows.Forms.Label
        Me.tbpEnd = New System.Windows.Forms.TabPage
        Me.btnCreate = New System.Windows.Forms.Button
        Me.lblCreate = New System.Windows.Forms.Label
        Me.lblEnd3 = New System.Windows.Forms.Label
        Me.lblEnd2 = New System.Windows.Forms.Label
        Me.tbpVirtual = New System.Windows.Forms.TabPage
        Me.txtNewCode = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.gbReason = New System.Windows.Forms.GroupBox
        Me.cboReason = New System.Windows.Forms.ComboBox
        Me.lblReason = New System.Windows.Forms.Label
        Me.rtxtReason = New System.Windows.Forms.RichTextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.cboSite = New System.Windows.Forms.ComboBox
        Me.rbtnNo = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.rbtnYes = New System.Windows.Forms.RadioButton
        Me.tbpSelectClient = New System.Windows.Forms.TabPage
        Me.chkRelease = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtHottdesk = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtRec = New System.Windows.Forms.TextBox
        Me.txtSmartOffice = New System.Windows.Forms.TextBox
        Me.txtExtAlloc = New System.Windows.Forms.TextBox
        Me.txtVirtual = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtLease = New System.Windows.Forms.TextBox
        Me.DTPTerminate = New System.Windows.Forms.DateTimePicker
        Me.Label19 = New System.Windows.Forms.Label
        Me.chkCreditBack = New System.Windows.Forms.CheckBox
        Me.txtClientName = New System.Windows.Forms.TextBox
        Me.txtClient = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnSearchClient = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.tbpMoveSD = New System.Windows.Forms.TabPage
        Me.chkSkipDeposit = New System.Windows.Forms.CheckBox
        Me.gbCreditCard = New System.Windows.Forms.GroupBox
        Me.cboExpiryYear = New System.Windows.Forms.ComboBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.txtCardID = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.txtCardHolder = New System.Windows.Forms.TextBox
        Me.txtCardNumber = New System.Windows.Forms.TextBox
        Me.cboCreditCardType = New System.Windows.Forms.ComboBox
        Me.cboExpiryMonth = New System.Windows.Forms.ComboBox
        Me.txtDepositTranser = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtDepositHeld = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.tbpPackage = New System.Windows.Forms.TabPage
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.dgVirtual = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle2 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn6 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn4 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn5 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.btnRemove = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tbpWelcome.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpExtension.SuspendLayout()
        CType(Me.dgExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpEnd.SuspendLayout()
        Me.tbpVirtual.SuspendLayout()
        Me.gbReason.SuspendLayout()
        Me.tbpSelectClient.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.tbpMoveSD.SuspendLayout()
        Me.gbCreditCard.SuspendLayout()
        Me.tbpPackage.SuspendLayout()
        CType(Me.dgVirtual, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(-4, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(512, 80)
        Me.GroupBox1.TabIndex = 47
        Me.GroupBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(16, 16)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(336, 48)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(432, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(216, 368)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 46
        Me.btnCancel.Text = "Cancel"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(10, 353)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(490, 8)
        Me.GroupBox3.TabIndex = 48
        Me.GroupBox3.TabStop = False
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.Location = New System.Drawing.Point(408, 368)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(88, 24)
        Me.btnNext.TabIndex = 45
        Me.btnNext.Text = "Next >"
        '
        'btnBackTo
        '
        Me.btnBackTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBackTo.Location = New System.Drawing.Point(312, 368)
        Me.btnBackTo.Name = "btnBackTo"
        Me.btnBackTo.Size = New System.Drawing.Size(88, 24)
        Me.btnBackTo.TabIndex = 44
        Me.btnBackTo.Text = "< Back"
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.tbpWelcome)
        Me.TabControl1.Controls.Add(Me.tbpExtension)
        Me.TabControl1.Controls.Add(Me.tbpEnd)
        Me.TabControl1.Controls.Add(Me.tbpVirtual)
        Me.TabControl1.Controls.Add(Me.tbpSelectClient)
        Me.TabControl1.Controls.Add(Me.tbpMoveSD)
        Me.TabControl1.Controls.Add(Me.tbpPackage)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.ItemSize = New System.Drawing.Size(58, 21)
        Me.TabControl1.Location = New System.Drawing.Point(4, 89)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(500, 271)
        Me.TabControl1.TabIndex = 43
        '
        'tbpWelcome
        '
        Me.tbpWelcome.Controls.Add(Me.GroupBox2)
        Me.tbpWelcome.Controls.Add(Me.PictureBox3)
        Me.tbpWelcome.Location = New System.Drawing.Point(4, 25)
        Me.tbpWelcome.Name = "tbpWelcome"
        Me.tbpWelcome.Size = New System.Drawing.Size(492, 242)
        Me.tbpWelcome.TabIndex = 12
        Me.tbpWelcome.Tag = "0"
        Me.tbpWelcome.Text = "Welcome"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Location = New System.Drawing.Point(104, -5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(392, 241)
        Me.GroupBox2.TabIndex = 35
        Me.GroupBox2.TabStop = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(360, 16)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "and transfer the account details to virtual office if required"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 56)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(336, 16)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "This wizard allows you to terminate an office client, "
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(344, 16)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "Welcome to the O.T.I.I.S Office Termination Wizard !!"
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(100, 240)
        Me.PictureBox3.TabIndex = 34
        Me.PictureBox3.TabStop = False
        '
        'tbpExtension
        '
        Me.tbpExtension.Controls.Add(Me.txtItemName)
        Me.tbpExtension.Controls.Add(Me.txtItem)
        Me.tbpExtension.Controls.Add(Me.Label22)
        Me.tbpExtension.Controls.Add(Me.btnSearchItem)
        Me.tbpExtension.Controls.Add(Me.Label23)
        Me.tbpExtension.Controls.Add(Me.dgExtension)
        Me.tbpExtension.Controls.Add(Me.Label2)
        Me.tbpExtension.Location = New System.Drawing.Point(4, 25)
        Me.tbpExtension.Name = "tbpExtension"
        Me.tbpExtension.Size = New System.Drawing.Size(492, 242)
        Me.tbpExtension.TabIndex = 19
        Me.tbpExtension.Tag = "3"
        Me.tbpExtension.Text = "Ext to Transfer"
        Me.tbpExtension.Visible = False
        '
        'txtItemName
        '
        Me.txtItemName.BackColor = System.Drawing.Color.White
        Me.txtItemName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtItemName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtItemName.Location = New System.Drawing.Point(112, 48)
        Me.txtItemName.MaxLength = 100
        Me.txtItemName.Name = "txtItemName"
        Me.txtItemName.ReadOnly = True
        Me.txtItemName.Size = New System.Drawing.Size(376, 20)
        Me.txtItemName.TabIndex = 50
        Me.txtItemName.TabStop = False
        Me.txtItemName.Text = "txtItemName"
        '
        'txtItem
        '
        Me.txtItem.BackColor = System.Drawing.Color.White
        Me.txtItem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtItem.Location = New System.Drawing.Point(8, 48)
        Me.txtItem.MaxLength = 6
        Me.txtItem.Name = "txtItem"
        Me.txtItem.Size = New System.Drawing.Size(80, 20)
        Me.txtItem.TabIndex = 48
        Me.txtItem.Text = "txtItem"
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(8, 32)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 16)
        Me.Label22.TabIndex = 46
        Me.Label22.Text = "Item Code"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSearchItem
        '
        Me.btnSearchItem.Image = CType(resources.GetObject("btnSearchItem.Image"), System.Drawing.Image)
        Me.btnSearchItem.Location = New System.Drawing.Point(88, 48)
        Me.btnSearchItem.Name = "btnSearchItem"
        Me.btnSearchItem.Size = New System.Drawing.Size(24, 20)
        Me.btnSearchItem.TabIndex = 49
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(112, 32)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(376, 16)
        Me.Label23.TabIndex = 47
        Me.Label23.Text = "Description"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgExtension
        '
        Me.dgExtension.DataMember = ""
        Me.dgExtension.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgExtension.Location = New System.Drawing.Point(8, 72)
        Me.dgExtension.Name = "dgExtension"
        Me.dgExtension.Size = New System.Drawing.Size(480, 168)
        Me.dgExtension.TabIndex = 45
        Me.dgExtension.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgExtension
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridBoolColumn1})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "tblClientActiveExtensionView"
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "ExtensionNo"
        Me.DataGridTextBoxColumn1.MappingName = "ExtensionNo"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 75
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Client Name"
        Me.DataGridTextBoxColumn2.MappingName = "StatusDesc"
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 180
        '
        'DataGridBoolColumn1
        '
        Me.DataGridBoolColumn1.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridBoolColumn1.AllowNull = False
        Me.DataGridBoolColumn1.HeaderText = "Transfer?"
        Me.DataGridBoolColumn1.MappingName = "Selected"
        Me.DataGridBoolColumn1.NullText = ""
        Me.DataGridBoolColumn1.Width = 75
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(360, 16)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Please select extensions that the client will continue to use"
        '
        'tbpEnd
        '
        Me.tbpEnd.Controls.Add(Me.btnCreate)
        Me.tbpEnd.Controls.Add(Me.lblCreate)
        Me.tbpEnd.Controls.Add(Me.lblEnd3)
        Me.tbpEnd.Controls.Add(Me.lblEnd2)
        Me.tbpEnd.Location = New System.Drawing.Point(4, 25)
        Me.tbpEnd.Name = "tbpEnd"
        Me.tbpEnd.Size = New System.Drawing.Size(492, 242)
        Me.tbpEnd.TabIndex = 14
        Me.tbpEnd.Tag = "6"
        Me.tbpEnd.Text = "Confirmation"
        Me.tbpEnd.Visible = False
        '
        'btnCreate
        '
        Me.btnCreate.Location = New System.Drawing.Point(320, 190)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(120, 24)
        Me.btnCreate.TabIndex = 14
        Me.btnCreate.Text = "Create New Client"
        '
        'lblCreate
        '
        Me.lblCreate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreate.Location = New System.Drawing.Point(14, 125)
        Me.lblCreate.Name = "lblCreate"
        Me.lblCreate.Size = New System.Drawing.Size(464, 40)
        Me.lblCreate.TabIndex = 13
        Me.lblCreate.Text = "Now you are ready to create a new virtual client in the O.T.I.I.S system. Press """ & _
            "Create New"" button"
        '
        'lblEnd3
        '
        Me.lblEnd3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnd3.Location = New System.Drawing.Point(14, 77)
        Me.lblEnd3.Name = "lblEnd3"
        Me.lblEnd3.Size = New System.Drawing.Size(224, 24)
        Me.lblEnd3.TabIndex = 12
        Me.lblEnd3.Text = "Click Finish to close this wizard"
        '
        'lblEnd2
        '
        Me.lblEnd2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnd2.Location = New System.Drawing.Point(14, 53)
        Me.lblEnd2.Name = "lblEnd2"
        Me.lblEnd2.Size = New System.Drawing.Size(344, 24)
        Me.lblEnd2.TabIndex = 11
        Me.lblEnd2.Text = "Now the new virtual office charge are set in the system. "
        '
        'tbpVirtual
        '
        Me.tbpVirtual.Controls.Add(Me.txtNewCode)
        Me.tbpVirtual.Controls.Add(Me.Label21)
        Me.tbpVirtual.Controls.Add(Me.gbReason)
        Me.tbpVirtual.Controls.Add(Me.Label20)
        Me.tbpVirtual.Controls.Add(Me.cboSite)
        Me.tbpVirtual.Controls.Add(Me.rbtnNo)
        Me.tbpVirtual.Controls.Add(Me.Label4)
        Me.tbpVirtual.Controls.Add(Me.rbtnYes)
        Me.tbpVirtual.Location = New System.Drawing.Point(4, 25)
        Me.tbpVirtual.Name = "tbpVirtual"
        Me.tbpVirtual.Size = New System.Drawing.Size(492, 242)
        Me.tbpVirtual.TabIndex = 21
        Me.tbpVirtual.Tag = "2"
        Me.tbpVirtual.Text = "Take Virtual?"
        Me.tbpVirtual.Visible = False
        '
        'txtNewCode
        '
        Me.txtNewCode.BackColor = System.Drawing.Color.White
        Me.txtNewCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtNewCode.Location = New System.Drawing.Point(264, 56)
        Me.txtNewCode.MaxLength = 6
        Me.txtNewCode.Name = "txtNewCode"
        Me.txtNewCode.Size = New System.Drawing.Size(80, 20)
        Me.txtNewCode.TabIndex = 8
        Me.txtNewCode.Text = "txtNewCode"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(160, 56)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 16)
        Me.Label21.TabIndex = 14
        Me.Label21.Text = "New Client Code"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbReason
        '
        Me.gbReason.Controls.Add(Me.cboReason)
        Me.gbReason.Controls.Add(Me.lblReason)
        Me.gbReason.Controls.Add(Me.rtxtReason)
        Me.gbReason.Location = New System.Drawing.Point(8, 88)
        Me.gbReason.Name = "gbReason"
        Me.gbReason.Size = New System.Drawing.Size(480, 136)
        Me.gbReason.TabIndex = 13
        Me.gbReason.TabStop = False
        Me.gbReason.Text = "Reason - not to take virtual office -"
        '
        'cboReason
        '
        Me.cboReason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReason.Location = New System.Drawing.Point(8, 32)
        Me.cboReason.Name = "cboReason"
        Me.cboReason.Size = New System.Drawing.Size(176, 22)
        Me.cboReason.TabIndex = 8
        '
        'lblReason
        '
        Me.lblReason.Location = New System.Drawing.Point(8, 16)
        Me.lblReason.Name = "lblReason"
        Me.lblReason.Size = New System.Drawing.Size(136, 16)
        Me.lblReason.TabIndex = 9
        Me.lblReason.Text = "Reason "
        '
        'rtxtReason
        '
        Me.rtxtReason.Location = New System.Drawing.Point(8, 64)
        Me.rtxtReason.Name = "rtxtReason"
        Me.rtxtReason.Size = New System.Drawing.Size(464, 64)
        Me.rtxtReason.TabIndex = 10
        Me.rtxtReason.Text = "rtxtReason"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(352, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 16)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "?"
        '
        'cboSite
        '
        Me.cboSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSite.Items.AddRange(New Object() {"-- Please select --", "Waived On Lease", "Approved by General Manager", "Client is bad debt", "Client is on old lease agreement", "Other"})
        Me.cboSite.Location = New System.Drawing.Point(160, 24)
        Me.cboSite.Name = "cboSite"
        Me.cboSite.Size = New System.Drawing.Size(184, 22)
        Me.cboSite.TabIndex = 7
        '
        'rbtnNo
        '
        Me.rbtnNo.Location = New System.Drawing.Point(80, 48)
        Me.rbtnNo.Name = "rbtnNo"
        Me.rbtnNo.Size = New System.Drawing.Size(64, 32)
        Me.rbtnNo.TabIndex = 7
        Me.rbtnNo.Text = "NO"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Take Virtual Office at "
        '
        'rbtnYes
        '
        Me.rbtnYes.Location = New System.Drawing.Point(24, 48)
        Me.rbtnYes.Name = "rbtnYes"
        Me.rbtnYes.Size = New System.Drawing.Size(64, 32)
        Me.rbtnYes.TabIndex = 5
        Me.rbtnYes.Text = "YES"
        '
        'tbpSelectClient
        '
        Me.tbpSelectClient.Controls.Add(Me.chkRelease)
        Me.tbpSelectClient.Controls.Add(Me.Label1)
        Me.tbpSelectClient.Controls.Add(Me.GroupBox4)
        Me.tbpSelectClient.Controls.Add(Me.DTPTerminate)
        Me.tbpSelectClient.Controls.Add(Me.Label19)
        Me.tbpSelectClient.Controls.Add(Me.chkCreditBack)
        Me.tbpSelectClient.Controls.Add(Me.txtClientName)
        Me.tbpSelectClient.Controls.Add(Me.txtClient)
        Me.tbpSelectClient.Controls.Add(Me.Label9)
        Me.tbpSelectClient.Controls.Add(Me.btnSearchClient)
        Me.tbpSelectClient.Controls.Add(Me.Label11)
        Me.tbpSelectClient.Location = New System.Drawing.Point(4, 25)
        Me.tbpSelectClient.Name = "tbpSelectClient"
        Me.tbpSelectClient.Size = New System.Drawing.Size(492, 242)
        Me.tbpSelectClient.TabIndex = 13
        Me.tbpSelectClient.Tag = "1"
        Me.tbpSelectClient.Text = "Select Client"
        Me.tbpSelectClient.Visible = False
        '
        'chkRelease
        '
        Me.chkRelease.Location = New System.Drawing.Point(112, 208)
        Me.chkRelease.Name = "chkRelease"
        Me.chkRelease.Size = New System.Drawing.Size(96, 16)
        Me.chkRelease.TabIndex = 22
        Me.chkRelease.Text = "Relase Suite"
        Me.chkRelease.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(464, 16)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Please select a client to terminate"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtHottdesk)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.txtRec)
        Me.GroupBox4.Controls.Add(Me.txtSmartOffice)
        Me.GroupBox4.Controls.Add(Me.txtExtAlloc)
        Me.GroupBox4.Controls.Add(Me.txtVirtual)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.txtLease)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 88)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(480, 88)
        Me.GroupBox4.TabIndex = 18
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Current Recurring Allocation"
        '
        'txtHottdesk
        '
        Me.txtHottdesk.BackColor = System.Drawing.Color.White
        Me.txtHottdesk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHottdesk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtHottdesk.Location = New System.Drawing.Point(304, 64)
        Me.txtHottdesk.MaxLength = 15
        Me.txtHottdesk.Name = "txtHottdesk"
        Me.txtHottdesk.ReadOnly = True
        Me.txtHottdesk.Size = New System.Drawing.Size(48, 20)
        Me.txtHottdesk.TabIndex = 17
        Me.txtHottdesk.TabStop = False
        Me.txtHottdesk.Text = "txtHottdesk"
        Me.txtHottdesk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(192, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Hottdesk"
        '
        'txtRec
        '
        Me.txtRec.BackColor = System.Drawing.Color.White
        Me.txtRec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtRec.Location = New System.Drawing.Point(136, 64)
        Me.txtRec.MaxLength = 15
        Me.txtRec.Name = "txtRec"
        Me.txtRec.ReadOnly = True
        Me.txtRec.Size = New System.Drawing.Size(48, 20)
        Me.txtRec.TabIndex = 13
        Me.txtRec.TabStop = False
        Me.txtRec.Text = "txtRec"
        Me.txtRec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSmartOffice
        '
        Me.txtSmartOffice.BackColor = System.Drawing.Color.White
        Me.txtSmartOffice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSmartOffice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSmartOffice.Location = New System.Drawing.Point(304, 40)
        Me.txtSmartOffice.MaxLength = 15
        Me.txtSmartOffice.Name = "txtSmartOffice"
        Me.txtSmartOffice.ReadOnly = True
        Me.txtSmartOffice.Size = New System.Drawing.Size(48, 20)
        Me.txtSmartOffice.TabIndex = 15
        Me.txtSmartOffice.TabStop = False
        Me.txtSmartOffice.Text = "txtSmartOffice"
        Me.txtSmartOffice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtExtAlloc
        '
        Me.txtExtAlloc.BackColor = System.Drawing.Color.White
        Me.txtExtAlloc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtExtAlloc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtExtAlloc.Location = New System.Drawing.Point(136, 40)
        Me.txtExtAlloc.MaxLength = 15
        Me.txtExtAlloc.Name = "txtExtAlloc"
        Me.txtExtAlloc.ReadOnly = True
        Me.txtExtAlloc.Size = New System.Drawing.Size(48, 20)
        Me.txtExtAlloc.TabIndex = 12
        Me.txtExtAlloc.TabStop = False
        Me.txtExtAlloc.Text = "txtPhone"
        Me.txtExtAlloc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVirtual
        '
        Me.txtVirtual.BackColor = System.Drawing.Color.White
        Me.txtVirtual.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVirtual.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtVirtual.Location = New System.Drawing.Point(304, 16)
        Me.txtVirtual.MaxLength = 15
        Me.txtVirtual.Name = "txtVirtual"
        Me.txtVirtual.ReadOnly = True
        Me.txtVirtual.Size = New System.Drawing.Size(48, 20)
        Me.txtVirtual.TabIndex = 14
        Me.txtVirtual.TabStop = False
        Me.txtVirtual.Text = "txtVirtual"
        Me.txtVirtual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 16)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Suite Lease"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(112, 16)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Phone Connections"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(192, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(112, 16)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Virtual Memberships"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(192, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(96, 16)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "Smart Office"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 64)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 16)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "Other Recurring Charge"
        '
        'txtLease
        '
        Me.txtLease.BackColor = System.Drawing.Color.White
        Me.txtLease.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLease.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLease.Location = New System.Drawing.Point(136, 16)
        Me.txtLease.MaxLength = 15
        Me.txtLease.Name = "txtLease"
        Me.txtLease.ReadOnly = True
        Me.txtLease.Size = New System.Drawing.Size(48, 20)
        Me.txtLease.TabIndex = 11
        Me.txtLease.TabStop = False
        Me.txtLease.Text = "txtLease"
        Me.txtLease.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DTPTerminate
        '
        Me.DTPTerminate.Location = New System.Drawing.Point(144, 184)
        Me.DTPTerminate.Name = "DTPTerminate"
        Me.DTPTerminate.Size = New System.Drawing.Size(224, 20)
        Me.DTPTerminate.TabIndex = 20
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(16, 184)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 16)
        Me.Label19.TabIndex = 19
        Me.Label19.Text = "Date To Terminate"
        '
        'chkCreditBack
        '
        Me.chkCreditBack.Location = New System.Drawing.Point(8, 208)
        Me.chkCreditBack.Name = "chkCreditBack"
        Me.chkCreditBack.Size = New System.Drawing.Size(96, 16)
        Me.chkCreditBack.TabIndex = 12
        Me.chkCreditBack.Text = "Credit Back?"
        Me.chkCreditBack.Visible = False
        '
        'txtClientName
        '
        Me.txtClientName.BackColor = System.Drawing.Color.White
        Me.txtClientName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClientName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtClientName.Location = New System.Drawing.Point(112, 56)
        Me.txtClientName.MaxLength = 100
        Me.txtClientName.Name = "txtClientName"
        Me.txtClientName.ReadOnly = True
        Me.txtClientName.Size = New System.Drawing.Size(376, 20)
        Me.txtClientName.TabIndex = 11
        Me.txtClientName.TabStop = False
        Me.txtClientName.Text = "txtClientName"
        '
        'txtClient
        '
        Me.txtClient.BackColor = System.Drawing.Color.White
        Me.txtClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClient.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtClient.Location = New System.Drawing.Point(8, 56)
        Me.txtClient.MaxLength = 6
        Me.txtClient.Name = "txtClient"
        Me.txtClient.Size = New System.Drawing.Size(80, 20)
        Me.txtClient.TabIndex = 9
        Me.txtClient.Text = "txtClient"
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(8, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 16)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Client Code"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSearchClient
        '
        Me.btnSearchClient.Image = CType(resources.GetObject("btnSearchClient.Image"), System.Drawing.Image)
        Me.btnSearchClient.Location = New System.Drawing.Point(88, 56)
        Me.btnSearchClient.Name = "btnSearchClient"
        Me.btnSearchClient.Size = New System.Drawing.Size(24, 20)
        Me.btnSearchClient.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(112, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(376, 16)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Client Name"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbpMoveSD
        '
        Me.tbpMoveSD.BackColor = System.Drawing.SystemColors.Control
        Me.tbpMoveSD.Controls.Add(Me.chkSkipDeposit)
        Me.tbpMoveSD.Controls.Add(Me.gbCreditCard)
        Me.tbpMoveSD.Controls.Add(Me.txtDepositTranser)
        Me.tbpMoveSD.Controls.Add(Me.Label10)
        Me.tbpMoveSD.Controls.Add(Me.txtDepositHeld)
        Me.tbpMoveSD.Controls.Add(Me.Label6)
        Me.tbpMoveSD.Controls.Add(Me.Label5)
        Me.tbpMoveSD.Location = New System.Drawing.Point(4, 25)
        Me.tbpMoveSD.Name = "tbpMoveSD"
        Me.tbpMoveSD.Size = New System.Drawing.Size(492, 242)
        Me.tbpMoveSD.TabIndex = 1
        Me.tbpMoveSD.Tag = "5"
        Me.tbpMoveSD.Text = "Transfer Deposit"
        Me.tbpMoveSD.Visible = False
        '
        'chkSkipDeposit
        '
        Me.chkSkipDeposit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSkipDeposit.Location = New System.Drawing.Point(8, 208)
        Me.chkSkipDeposit.Name = "chkSkipDeposit"
        Me.chkSkipDeposit.Size = New System.Drawing.Size(264, 16)
        Me.chkSkipDeposit.TabIndex = 72
        Me.chkSkipDeposit.Text = "Do not transfer Deposit or Credit Card"
        '
        'gbCreditCard
        '
        Me.gbCreditCard.Controls.Add(Me.cboExpiryYear)
        Me.gbCreditCard.Controls.Add(Me.Label50)
        Me.gbCreditCard.Controls.Add(Me.txtCardID)
        Me.gbCreditCard.Controls.Add(Me.Label51)
        Me.gbCreditCard.Controls.Add(Me.Label52)
        Me.gbCreditCard.Controls.Add(Me.Label46)
        Me.gbCreditCard.Controls.Add(Me.Label54)
        Me.gbCreditCard.Controls.Add(Me.Label53)
        Me.gbCreditCard.Controls.Add(Me.txtCardHolder)
        Me.gbCreditCard.Controls.Add(Me.txtCardNumber)
        Me.gbCreditCard.Controls.Add(Me.cboCreditCardType)
        Me.gbCreditCard.Controls.Add(Me.cboExpiryMonth)
        Me.gbCreditCard.Location = New System.Drawing.Point(8, 72)
        Me.gbCreditCard.Name = "gbCreditCard"
        Me.gbCreditCard.Size = New System.Drawing.Size(472, 128)
        Me.gbCreditCard.TabIndex = 71
        Me.gbCreditCard.TabStop = False
        Me.gbCreditCard.Text = "Credit Card"
        '
        'cboExpiryYear
        '
        Me.cboExpiryYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExpiryYear.Location = New System.Drawing.Point(392, 96)
        Me.cboExpiryYear.Name = "cboExpiryYear"
        Me.cboExpiryYear.Size = New System.Drawing.Size(56, 22)
        Me.cboExpiryYear.TabIndex = 69
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(368, 96)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(16, 16)
        Me.Label50.TabIndex = 68
        Me.Label50.Text = "/"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCardID
        '
        Me.txtCardID.Location = New System.Drawing.Point(144, 96)
        Me.txtCardID.MaxLength = 4
        Me.txtCardID.Name = "txtCardID"
        Me.txtCardID.Size = New System.Drawing.Size(88, 20)
        Me.txtCardID.TabIndex = 66
        Me.txtCardID.Text = "txtCardID"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(16, 72)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(112, 16)
        Me.Label51.TabIndex = 60
        Me.Label51.Text = "Credit Card Holder"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(16, 96)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(128, 16)
        Me.Label52.TabIndex = 61
        Me.Label52.Text = "Card ID (For verification)"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(16, 48)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(112, 16)
        Me.Label46.TabIndex = 70
        Me.Label46.Text = "Credit Card Number"
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(16, 24)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(112, 16)
        Me.Label54.TabIndex = 59
        Me.Label54.Text = "Credit Card Type"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(240, 96)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(72, 16)
        Me.Label53.TabIndex = 62
        Me.Label53.Text = "Expiry Date"
        '
        'txtCardHolder
        '
        Me.txtCardHolder.Location = New System.Drawing.Point(144, 72)
        Me.txtCardHolder.MaxLength = 100
        Me.txtCardHolder.Name = "txtCardHolder"
        Me.txtCardHolder.Size = New System.Drawing.Size(320, 20)
        Me.txtCardHolder.TabIndex = 65
        Me.txtCardHolder.Text = "txtCardHolder"
        '
        'txtCardNumber
        '
        Me.txtCardNumber.Location = New System.Drawing.Point(144, 48)
        Me.txtCardNumber.MaxLength = 20
        Me.txtCardNumber.Name = "txtCardNumber"
        Me.txtCardNumber.Size = New System.Drawing.Size(320, 20)
        Me.txtCardNumber.TabIndex = 64
        Me.txtCardNumber.Text = "txtCardNumber"
        '
        'cboCreditCardType
        '
        Me.cboCreditCardType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCreditCardType.Location = New System.Drawing.Point(144, 24)
        Me.cboCreditCardType.Name = "cboCreditCardType"
        Me.cboCreditCardType.Size = New System.Drawing.Size(144, 22)
        Me.cboCreditCardType.TabIndex = 63
        '
        'cboExpiryMonth
        '
        Me.cboExpiryMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExpiryMonth.Location = New System.Drawing.Point(312, 96)
        Me.cboExpiryMonth.Name = "cboExpiryMonth"
        Me.cboExpiryMonth.Size = New System.Drawing.Size(56, 22)
        Me.cboExpiryMonth.TabIndex = 67
        '
        'txtDepositTranser
        '
        Me.txtDepositTranser.BackColor = System.Drawing.Color.White
        Me.txtDepositTranser.Location = New System.Drawing.Point(352, 40)
        Me.txtDepositTranser.MaxLength = 100
        Me.txtDepositTranser.Name = "txtDepositTranser"
        Me.txtDepositTranser.Size = New System.Drawing.Size(96, 20)
        Me.txtDepositTranser.TabIndex = 58
        Me.txtDepositTranser.TabStop = False
        Me.txtDepositTranser.Text = "txtDepositTranser"
        Me.txtDepositTranser.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(240, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 16)
        Me.Label10.TabIndex = 57
        Me.Label10.Text = "Amount to transfer"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDepositHeld
        '
        Me.txtDepositHeld.BackColor = System.Drawing.Color.White
        Me.txtDepositHeld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDepositHeld.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDepositHeld.Location = New System.Drawing.Point(136, 40)
        Me.txtDepositHeld.MaxLength = 100
        Me.txtDepositHeld.Name = "txtDepositHeld"
        Me.txtDepositHeld.ReadOnly = True
        Me.txtDepositHeld.Size = New System.Drawing.Size(96, 20)
        Me.txtDepositHeld.TabIndex = 56
        Me.txtDepositHeld.TabStop = False
        Me.txtDepositHeld.Text = "txtDepositHeld"
        Me.txtDepositHeld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 16)
        Me.Label6.TabIndex = 55
        Me.Label6.Text = "Security Deposit Held"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(464, 16)
        Me.Label5.TabIndex = 54
        Me.Label5.Text = "Transfer Security Deposit"
        '
        'tbpPackage
        '
        Me.tbpPackage.Controls.Add(Me.Label3)
        Me.tbpPackage.Controls.Add(Me.btnEdit)
        Me.tbpPackage.Controls.Add(Me.btnAdd)
        Me.tbpPackage.Controls.Add(Me.dgVirtual)
        Me.tbpPackage.Controls.Add(Me.btnRemove)
        Me.tbpPackage.Location = New System.Drawing.Point(4, 25)
        Me.tbpPackage.Name = "tbpPackage"
        Me.tbpPackage.Size = New System.Drawing.Size(492, 242)
        Me.tbpPackage.TabIndex = 15
        Me.tbpPackage.Tag = "4"
        Me.tbpPackage.Text = "Select Package"
        Me.tbpPackage.Visible = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(464, 16)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "Please select packages and any additional recurring allocations"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(296, 207)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(88, 24)
        Me.btnEdit.TabIndex = 51
        Me.btnEdit.Text = "Edit"
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(200, 207)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAdd.TabIndex = 50
        Me.btnAdd.Text = "Add"
        '
        'dgVirtual
        '
        Me.dgVirtual.DataMember = ""
        Me.dgVirtual.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgVirtual.Location = New System.Drawing.Point(8, 40)
        Me.dgVirtual.Name = "dgVirtual"
        Me.dgVirtual.Size = New System.Drawing.Size(480, 152)
        Me.dgVirtual.TabIndex = 0
        Me.dgVirtual.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle2})
        '
        'DataGridTableStyle2
        '
        Me.DataGridTableStyle2.DataGrid = Me.dgVirtual
        Me.DataGridTableStyle2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn6, Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn5})
        Me.DataGridTableStyle2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle2.MappingName = "ArrayList"
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Item Code"
        Me.DataGridTextBoxColumn3.MappingName = "ItemCode"
        Me.DataGridTextBoxColumn3.ReadOnly = True
        Me.DataGridTextBoxColumn3.Width = 75
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.Format = ""
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.HeaderText = "Description"
        Me.DataGridTextBoxColumn6.MappingName = "Description"
        Me.DataGridTextBoxColumn6.Width = 150
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn4.Format = "N"
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "Price"
        Me.DataGridTextBoxColumn4.MappingName = "Price"
        Me.DataGridTextBoxColumn4.ReadOnly = True
        Me.DataGridTextBoxColumn4.Width = 75
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = "Qty"
        Me.DataGridTextBoxColumn5.MappingName = "Qty"
        Me.DataGridTextBoxColumn5.ReadOnly = True
        Me.DataGridTextBoxColumn5.Width = 60
        '
        'btnRemove
        '
        Me.btnRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemove.Location = New System.Drawing.Point(392, 207)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnRemove.TabIndex = 52
        Me.btnRemove.Text = "Remove"
        '
        'frmTerminateOfficeWizard
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(504, 397)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnBackTo)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTerminateOfficeWizard"
        Me.Text = "O.T.I.I.S - Terminate Office Client Wizard -"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tbpWelcome.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpExtension.ResumeLayout(False)
        Me.tbpExtension.PerformLayout()
        CType(Me.dgExtension, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpEnd.ResumeLayout(False)
        Me.tbpVirtual.ResumeLayout(False)
        Me.tbpVirtual.PerformLayout()
        Me.gbReason.ResumeLayout(False)
        Me.tbpSelectClient.ResumeLayout(False)
        Me.tbpSelectClient.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.tbpMoveSD.ResumeLayout(False)
        Me.tbpMoveSD.PerformLayout()
        Me.gbCreditCard.ResumeLayout(False)
        Me.gbCreditCard.PerformLayout()
        Me.tbpPackage.ResumeLayout(False)
        CType(Me.dgVirtual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
