<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVirtualSetUpWizard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Welcome As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnBackTo As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents btnCreateLease As System.Windows.Forms.Button
    Friend WithEvents lblEnd3 As System.Windows.Forms.Label
    Friend WithEvents lblEnd2 As System.Windows.Forms.Label
    Friend WithEvents lblEnd1 As System.Windows.Forms.Label
    Friend WithEvents lblCreateLease As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents txtTotalDeposit As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cboDepositAmt As System.Windows.Forms.ComboBox
    Friend WithEvents gbSecurityDeposit As System.Windows.Forms.GroupBox
    Friend WithEvents pVirtualItem As System.Windows.Forms.Panel
    Friend WithEvents gbVirtualItemDetails As System.Windows.Forms.GroupBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txtVirtualPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents lblVirtualDescription As System.Windows.Forms.Label
    Friend WithEvents lblVirtualChargeUnit As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents txtVirtualListPrice As System.Windows.Forms.TextBox
    Friend WithEvents cboVirtualItem As System.Windows.Forms.ComboBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents gbCreditCard As System.Windows.Forms.GroupBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtCardHolder As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtCardID As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtCardNumber As System.Windows.Forms.TextBox
    Friend WithEvents cboCreditCardType As System.Windows.Forms.ComboBox
    Friend WithEvents cboExpiryYear As System.Windows.Forms.ComboBox
    Friend WithEvents cboExpiryMonth As System.Windows.Forms.ComboBox
    Friend WithEvents picTitle As System.Windows.Forms.PictureBox
    Friend WithEvents gDiscount As System.Windows.Forms.GroupBox
    Friend WithEvents rbtnFirstMonthFree As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnFirstMonthHalf As System.Windows.Forms.RadioButton
    Friend WithEvents rbtn2MonthHalf As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnNoDiscount As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnManual As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtDiscount As System.Windows.Forms.TextBox
    Friend WithEvents pDiscount As System.Windows.Forms.Panel
    Friend WithEvents rbtn2MonthFree As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents pVirtualDeal As System.Windows.Forms.Panel
    Friend WithEvents cboDiscountMonth As System.Windows.Forms.ComboBox
    Friend WithEvents dtpVirtualStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents gbDirectDebit As System.Windows.Forms.GroupBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txtBankName As System.Windows.Forms.TextBox
    Friend WithEvents txtBSBNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtAccountNo As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtAccountName As System.Windows.Forms.TextBox
    Friend WithEvents cboPayment As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkMarkUp As System.Windows.Forms.CheckBox
    Friend WithEvents chkSkipPaymentOption As System.Windows.Forms.CheckBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVirtualSetUpWizard))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.picTitle = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Welcome = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.pVirtualItem = New System.Windows.Forms.Panel
        Me.gbVirtualItemDetails = New System.Windows.Forms.GroupBox
        Me.chkMarkUp = New System.Windows.Forms.CheckBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.txtVirtualPrice = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.lblVirtualDescription = New System.Windows.Forms.Label
        Me.lblVirtualChargeUnit = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.txtVirtualListPrice = New System.Windows.Forms.TextBox
        Me.cboVirtualItem = New System.Windows.Forms.ComboBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.pVirtualDeal = New System.Windows.Forms.Panel
        Me.pDiscount = New System.Windows.Forms.Panel
        Me.txtDiscount = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.cboDiscountMonth = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.gDiscount = New System.Windows.Forms.GroupBox
        Me.rbtn2MonthFree = New System.Windows.Forms.RadioButton
        Me.rbtnManual = New System.Windows.Forms.RadioButton
        Me.rbtn2MonthHalf = New System.Windows.Forms.RadioButton
        Me.rbtnFirstMonthFree = New System.Windows.Forms.RadioButton
        Me.rbtnFirstMonthHalf = New System.Windows.Forms.RadioButton
        Me.rbtnNoDiscount = New System.Windows.Forms.RadioButton
        Me.dtpVirtualStart = New System.Windows.Forms.DateTimePicker
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.chkSkipPaymentOption = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboPayment = New System.Windows.Forms.ComboBox
        Me.gbDirectDebit = New System.Windows.Forms.GroupBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.txtBankName = New System.Windows.Forms.TextBox
        Me.txtBSBNumber = New System.Windows.Forms.TextBox
        Me.txtAccountNo = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtAccountName = New System.Windows.Forms.TextBox
        Me.gbCreditCard = New System.Windows.Forms.GroupBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtCardHolder = New System.Windows.Forms.TextBox
        Me.cboExpiryYear = New System.Windows.Forms.ComboBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.txtCardID = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtCardNumber = New System.Windows.Forms.TextBox
        Me.cboCreditCardType = New System.Windows.Forms.ComboBox
        Me.cboExpiryMonth = New System.Windows.Forms.ComboBox
        Me.gbSecurityDeposit = New System.Windows.Forms.GroupBox
        Me.txtTotalDeposit = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.cboDepositAmt = New System.Windows.Forms.ComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.btnCreateLease = New System.Windows.Forms.Button
        Me.lblCreateLease = New System.Windows.Forms.Label
        Me.lblEnd3 = New System.Windows.Forms.Label
        Me.lblEnd2 = New System.Windows.Forms.Label
        Me.lblEnd1 = New System.Windows.Forms.Label
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnBackTo = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        CType(Me.picTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.Welcome.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.pVirtualItem.SuspendLayout()
        Me.gbVirtualItemDetails.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.pVirtualDeal.SuspendLayout()
        Me.pDiscount.SuspendLayout()
        Me.gDiscount.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.gbDirectDebit.SuspendLayout()
        Me.gbCreditCard.SuspendLayout()
        Me.gbSecurityDeposit.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(8, 360)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(490, 8)
        Me.GroupBox3.TabIndex = 42
        Me.GroupBox3.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.picTitle)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(512, 80)
        Me.GroupBox1.TabIndex = 41
        Me.GroupBox1.TabStop = False
        '
        'picTitle
        '
        Me.picTitle.Image = CType(resources.GetObject("picTitle.Image"), System.Drawing.Image)
        Me.picTitle.Location = New System.Drawing.Point(8, 16)
        Me.picTitle.Name = "picTitle"
        Me.picTitle.Size = New System.Drawing.Size(416, 48)
        Me.picTitle.TabIndex = 2
        Me.picTitle.TabStop = False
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
        Me.btnCancel.Location = New System.Drawing.Point(232, 376)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 40
        Me.btnCancel.Text = "Cancel"
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.Welcome)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.ItemSize = New System.Drawing.Size(58, 21)
        Me.TabControl1.Location = New System.Drawing.Point(0, 80)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(512, 280)
        Me.TabControl1.TabIndex = 37
        '
        'Welcome
        '
        Me.Welcome.Controls.Add(Me.GroupBox2)
        Me.Welcome.Controls.Add(Me.PictureBox3)
        Me.Welcome.Location = New System.Drawing.Point(4, 25)
        Me.Welcome.Name = "Welcome"
        Me.Welcome.Size = New System.Drawing.Size(504, 251)
        Me.Welcome.TabIndex = 12
        Me.Welcome.Tag = "0"
        Me.Welcome.Text = "Welcome"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Location = New System.Drawing.Point(104, -5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(392, 241)
        Me.GroupBox2.TabIndex = 35
        Me.GroupBox2.TabStop = False
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 80)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(360, 16)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "This wizard facilitates the creation of Virtual Office allocation"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(360, 16)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "Welecome to the O.T.I.I.S Virtual Office Set up Wizard !!"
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
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.pVirtualItem)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(504, 251)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "2"
        Me.TabPage2.Text = "Virtual Items"
        Me.TabPage2.Visible = False
        '
        'pVirtualItem
        '
        Me.pVirtualItem.Controls.Add(Me.gbVirtualItemDetails)
        Me.pVirtualItem.Controls.Add(Me.cboVirtualItem)
        Me.pVirtualItem.Controls.Add(Me.Label95)
        Me.pVirtualItem.Location = New System.Drawing.Point(0, 48)
        Me.pVirtualItem.Name = "pVirtualItem"
        Me.pVirtualItem.Size = New System.Drawing.Size(496, 200)
        Me.pVirtualItem.TabIndex = 28
        '
        'gbVirtualItemDetails
        '
        Me.gbVirtualItemDetails.Controls.Add(Me.chkMarkUp)
        Me.gbVirtualItemDetails.Controls.Add(Me.Label54)
        Me.gbVirtualItemDetails.Controls.Add(Me.txtVirtualPrice)
        Me.gbVirtualItemDetails.Controls.Add(Me.Label90)
        Me.gbVirtualItemDetails.Controls.Add(Me.lblVirtualDescription)
        Me.gbVirtualItemDetails.Controls.Add(Me.lblVirtualChargeUnit)
        Me.gbVirtualItemDetails.Controls.Add(Me.Label93)
        Me.gbVirtualItemDetails.Controls.Add(Me.Label94)
        Me.gbVirtualItemDetails.Controls.Add(Me.txtVirtualListPrice)
        Me.gbVirtualItemDetails.Location = New System.Drawing.Point(8, 32)
        Me.gbVirtualItemDetails.Name = "gbVirtualItemDetails"
        Me.gbVirtualItemDetails.Size = New System.Drawing.Size(480, 112)
        Me.gbVirtualItemDetails.TabIndex = 25
        Me.gbVirtualItemDetails.TabStop = False
        Me.gbVirtualItemDetails.Text = "Details of selected Suite"
        '
        'chkMarkUp
        '
        Me.chkMarkUp.Location = New System.Drawing.Point(160, 80)
        Me.chkMarkUp.Name = "chkMarkUp"
        Me.chkMarkUp.Size = New System.Drawing.Size(160, 16)
        Me.chkMarkUp.TabIndex = 42
        Me.chkMarkUp.Text = "Accept Mark Up"
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(8, 80)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(40, 16)
        Me.Label54.TabIndex = 41
        Me.Label54.Text = "Rent"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label54.Visible = False
        '
        'txtVirtualPrice
        '
        Me.txtVirtualPrice.Location = New System.Drawing.Point(72, 80)
        Me.txtVirtualPrice.MaxLength = 18
        Me.txtVirtualPrice.Name = "txtVirtualPrice"
        Me.txtVirtualPrice.Size = New System.Drawing.Size(72, 20)
        Me.txtVirtualPrice.TabIndex = 40
        Me.txtVirtualPrice.Text = "txtVirtualPrice"
        Me.txtVirtualPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(8, 24)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(64, 16)
        Me.Label90.TabIndex = 39
        Me.Label90.Text = "Description"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVirtualDescription
        '
        Me.lblVirtualDescription.BackColor = System.Drawing.Color.White
        Me.lblVirtualDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVirtualDescription.Location = New System.Drawing.Point(72, 24)
        Me.lblVirtualDescription.Name = "lblVirtualDescription"
        Me.lblVirtualDescription.Size = New System.Drawing.Size(400, 20)
        Me.lblVirtualDescription.TabIndex = 38
        Me.lblVirtualDescription.Text = "lblVirtualDescription"
        Me.lblVirtualDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVirtualChargeUnit
        '
        Me.lblVirtualChargeUnit.BackColor = System.Drawing.Color.White
        Me.lblVirtualChargeUnit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVirtualChargeUnit.Location = New System.Drawing.Point(216, 56)
        Me.lblVirtualChargeUnit.Name = "lblVirtualChargeUnit"
        Me.lblVirtualChargeUnit.Size = New System.Drawing.Size(104, 20)
        Me.lblVirtualChargeUnit.TabIndex = 35
        Me.lblVirtualChargeUnit.Text = "lblvirtualChargeUnit"
        Me.lblVirtualChargeUnit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(152, 56)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(64, 16)
        Me.Label93.TabIndex = 34
        Me.Label93.Text = "Charge Unit"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(8, 56)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(56, 16)
        Me.Label94.TabIndex = 33
        Me.Label94.Text = "List Price"
        '
        'txtVirtualListPrice
        '
        Me.txtVirtualListPrice.BackColor = System.Drawing.Color.White
        Me.txtVirtualListPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVirtualListPrice.Location = New System.Drawing.Point(72, 56)
        Me.txtVirtualListPrice.MaxLength = 18
        Me.txtVirtualListPrice.Name = "txtVirtualListPrice"
        Me.txtVirtualListPrice.ReadOnly = True
        Me.txtVirtualListPrice.Size = New System.Drawing.Size(72, 20)
        Me.txtVirtualListPrice.TabIndex = 32
        Me.txtVirtualListPrice.Text = "txtVirtualListPrice"
        Me.txtVirtualListPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboVirtualItem
        '
        Me.cboVirtualItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVirtualItem.Location = New System.Drawing.Point(200, 8)
        Me.cboVirtualItem.Name = "cboVirtualItem"
        Me.cboVirtualItem.Size = New System.Drawing.Size(176, 22)
        Me.cboVirtualItem.TabIndex = 24
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(16, 8)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(184, 16)
        Me.Label95.TabIndex = 23
        Me.Label95.Text = "Select Available Virtual Office Item"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(448, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "* Select Virtual Office Type to be allocated to the client"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.pVirtualDeal)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(504, 251)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Tag = "1"
        Me.TabPage1.Text = "Start Date"
        Me.TabPage1.Visible = False
        '
        'pVirtualDeal
        '
        Me.pVirtualDeal.Controls.Add(Me.pDiscount)
        Me.pVirtualDeal.Controls.Add(Me.gDiscount)
        Me.pVirtualDeal.Controls.Add(Me.dtpVirtualStart)
        Me.pVirtualDeal.Controls.Add(Me.Label27)
        Me.pVirtualDeal.Location = New System.Drawing.Point(8, 40)
        Me.pVirtualDeal.Name = "pVirtualDeal"
        Me.pVirtualDeal.Size = New System.Drawing.Size(488, 200)
        Me.pVirtualDeal.TabIndex = 25
        '
        'pDiscount
        '
        Me.pDiscount.Controls.Add(Me.txtDiscount)
        Me.pDiscount.Controls.Add(Me.Label15)
        Me.pDiscount.Controls.Add(Me.cboDiscountMonth)
        Me.pDiscount.Controls.Add(Me.Label14)
        Me.pDiscount.Controls.Add(Me.Label10)
        Me.pDiscount.Location = New System.Drawing.Point(8, 136)
        Me.pDiscount.Name = "pDiscount"
        Me.pDiscount.Size = New System.Drawing.Size(464, 40)
        Me.pDiscount.TabIndex = 24
        '
        'txtDiscount
        '
        Me.txtDiscount.Location = New System.Drawing.Point(64, 8)
        Me.txtDiscount.MaxLength = 10
        Me.txtDiscount.Name = "txtDiscount"
        Me.txtDiscount.Size = New System.Drawing.Size(40, 20)
        Me.txtDiscount.TabIndex = 23
        Me.txtDiscount.Text = "txtDiscount"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(112, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(112, 16)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "% Discount for First"
        '
        'cboDiscountMonth
        '
        Me.cboDiscountMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDiscountMonth.Location = New System.Drawing.Point(224, 8)
        Me.cboDiscountMonth.Name = "cboDiscountMonth"
        Me.cboDiscountMonth.Size = New System.Drawing.Size(56, 22)
        Me.cboDiscountMonth.TabIndex = 20
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 16)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Apply "
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(288, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 16)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Month"
        '
        'gDiscount
        '
        Me.gDiscount.Controls.Add(Me.rbtn2MonthFree)
        Me.gDiscount.Controls.Add(Me.rbtnManual)
        Me.gDiscount.Controls.Add(Me.rbtn2MonthHalf)
        Me.gDiscount.Controls.Add(Me.rbtnFirstMonthFree)
        Me.gDiscount.Controls.Add(Me.rbtnFirstMonthHalf)
        Me.gDiscount.Controls.Add(Me.rbtnNoDiscount)
        Me.gDiscount.Location = New System.Drawing.Point(8, 40)
        Me.gDiscount.Name = "gDiscount"
        Me.gDiscount.Size = New System.Drawing.Size(464, 88)
        Me.gDiscount.TabIndex = 10
        Me.gDiscount.TabStop = False
        Me.gDiscount.Text = "Discount Deal"
        '
        'rbtn2MonthFree
        '
        Me.rbtn2MonthFree.Location = New System.Drawing.Point(16, 40)
        Me.rbtn2MonthFree.Name = "rbtn2MonthFree"
        Me.rbtn2MonthFree.Size = New System.Drawing.Size(200, 16)
        Me.rbtn2MonthFree.TabIndex = 18
        Me.rbtn2MonthFree.Text = "First 2 Months Free"
        '
        'rbtnManual
        '
        Me.rbtnManual.Location = New System.Drawing.Point(16, 64)
        Me.rbtnManual.Name = "rbtnManual"
        Me.rbtnManual.Size = New System.Drawing.Size(200, 16)
        Me.rbtnManual.TabIndex = 17
        Me.rbtnManual.Text = "Define Discount Manually"
        '
        'rbtn2MonthHalf
        '
        Me.rbtn2MonthHalf.Location = New System.Drawing.Point(216, 40)
        Me.rbtn2MonthHalf.Name = "rbtn2MonthHalf"
        Me.rbtn2MonthHalf.Size = New System.Drawing.Size(200, 16)
        Me.rbtn2MonthHalf.TabIndex = 15
        Me.rbtn2MonthHalf.Text = "First 2 Months Half Price"
        '
        'rbtnFirstMonthFree
        '
        Me.rbtnFirstMonthFree.Location = New System.Drawing.Point(16, 16)
        Me.rbtnFirstMonthFree.Name = "rbtnFirstMonthFree"
        Me.rbtnFirstMonthFree.Size = New System.Drawing.Size(200, 16)
        Me.rbtnFirstMonthFree.TabIndex = 13
        Me.rbtnFirstMonthFree.Text = "First Month Free"
        '
        'rbtnFirstMonthHalf
        '
        Me.rbtnFirstMonthHalf.Location = New System.Drawing.Point(216, 16)
        Me.rbtnFirstMonthHalf.Name = "rbtnFirstMonthHalf"
        Me.rbtnFirstMonthHalf.Size = New System.Drawing.Size(200, 16)
        Me.rbtnFirstMonthHalf.TabIndex = 14
        Me.rbtnFirstMonthHalf.Text = "First Month Half Price"
        '
        'rbtnNoDiscount
        '
        Me.rbtnNoDiscount.Location = New System.Drawing.Point(216, 64)
        Me.rbtnNoDiscount.Name = "rbtnNoDiscount"
        Me.rbtnNoDiscount.Size = New System.Drawing.Size(200, 16)
        Me.rbtnNoDiscount.TabIndex = 16
        Me.rbtnNoDiscount.Text = "No Discount"
        '
        'dtpVirtualStart
        '
        Me.dtpVirtualStart.Location = New System.Drawing.Point(144, 8)
        Me.dtpVirtualStart.Name = "dtpVirtualStart"
        Me.dtpVirtualStart.Size = New System.Drawing.Size(200, 20)
        Me.dtpVirtualStart.TabIndex = 3
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(16, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(120, 16)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "Commencement Date"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(280, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "* Enter the start date of the membership"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.chkSkipPaymentOption)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.cboPayment)
        Me.TabPage3.Controls.Add(Me.gbDirectDebit)
        Me.TabPage3.Controls.Add(Me.gbCreditCard)
        Me.TabPage3.Controls.Add(Me.gbSecurityDeposit)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(504, 251)
        Me.TabPage3.TabIndex = 4
        Me.TabPage3.Tag = "3"
        Me.TabPage3.Text = "Credit Card"
        Me.TabPage3.Visible = False
        '
        'chkSkipPaymentOption
        '
        Me.chkSkipPaymentOption.Location = New System.Drawing.Point(16, 200)
        Me.chkSkipPaymentOption.Name = "chkSkipPaymentOption"
        Me.chkSkipPaymentOption.Size = New System.Drawing.Size(328, 16)
        Me.chkSkipPaymentOption.TabIndex = 42
        Me.chkSkipPaymentOption.Text = "No Credit Card or Addtional Security Deposit"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(472, 16)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Enter credit card or bank account details  or add security deposit"
        '
        'cboPayment
        '
        Me.cboPayment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayment.Location = New System.Drawing.Point(240, 24)
        Me.cboPayment.Name = "cboPayment"
        Me.cboPayment.Size = New System.Drawing.Size(144, 22)
        Me.cboPayment.TabIndex = 40
        '
        'gbDirectDebit
        '
        Me.gbDirectDebit.Controls.Add(Me.Label55)
        Me.gbDirectDebit.Controls.Add(Me.Label56)
        Me.gbDirectDebit.Controls.Add(Me.txtBankName)
        Me.gbDirectDebit.Controls.Add(Me.txtBSBNumber)
        Me.gbDirectDebit.Controls.Add(Me.txtAccountNo)
        Me.gbDirectDebit.Controls.Add(Me.Label57)
        Me.gbDirectDebit.Controls.Add(Me.Label58)
        Me.gbDirectDebit.Controls.Add(Me.txtAccountName)
        Me.gbDirectDebit.Location = New System.Drawing.Point(8, 72)
        Me.gbDirectDebit.Name = "gbDirectDebit"
        Me.gbDirectDebit.Size = New System.Drawing.Size(488, 120)
        Me.gbDirectDebit.TabIndex = 39
        Me.gbDirectDebit.TabStop = False
        Me.gbDirectDebit.Text = "Bank Account Details (for Direct Debit)"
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
        Me.Label56.Location = New System.Drawing.Point(8, 88)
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
        Me.txtBankName.Size = New System.Drawing.Size(312, 20)
        Me.txtBankName.TabIndex = 10
        Me.txtBankName.Text = "txtBankName"
        '
        'txtBSBNumber
        '
        Me.txtBSBNumber.Location = New System.Drawing.Point(136, 40)
        Me.txtBSBNumber.MaxLength = 10
        Me.txtBSBNumber.Name = "txtBSBNumber"
        Me.txtBSBNumber.Size = New System.Drawing.Size(88, 20)
        Me.txtBSBNumber.TabIndex = 11
        Me.txtBSBNumber.Text = "txtBSBNumber"
        '
        'txtAccountNo
        '
        Me.txtAccountNo.Location = New System.Drawing.Point(136, 64)
        Me.txtAccountNo.MaxLength = 50
        Me.txtAccountNo.Name = "txtAccountNo"
        Me.txtAccountNo.Size = New System.Drawing.Size(312, 20)
        Me.txtAccountNo.TabIndex = 11
        Me.txtAccountNo.Text = "txtAccountNo"
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(8, 64)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(96, 16)
        Me.Label57.TabIndex = 8
        Me.Label57.Text = "Bank Account No"
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(8, 40)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(136, 16)
        Me.Label58.TabIndex = 7
        Me.Label58.Text = "Branch Number / BSB"
        '
        'txtAccountName
        '
        Me.txtAccountName.Location = New System.Drawing.Point(136, 88)
        Me.txtAccountName.MaxLength = 50
        Me.txtAccountName.Name = "txtAccountName"
        Me.txtAccountName.Size = New System.Drawing.Size(312, 20)
        Me.txtAccountName.TabIndex = 12
        Me.txtAccountName.Text = "txtAccountName"
        '
        'gbCreditCard
        '
        Me.gbCreditCard.Controls.Add(Me.Label46)
        Me.gbCreditCard.Controls.Add(Me.txtCardHolder)
        Me.gbCreditCard.Controls.Add(Me.cboExpiryYear)
        Me.gbCreditCard.Controls.Add(Me.Label50)
        Me.gbCreditCard.Controls.Add(Me.txtCardID)
        Me.gbCreditCard.Controls.Add(Me.Label51)
        Me.gbCreditCard.Controls.Add(Me.Label52)
        Me.gbCreditCard.Controls.Add(Me.Label53)
        Me.gbCreditCard.Controls.Add(Me.Label11)
        Me.gbCreditCard.Controls.Add(Me.txtCardNumber)
        Me.gbCreditCard.Controls.Add(Me.cboCreditCardType)
        Me.gbCreditCard.Controls.Add(Me.cboExpiryMonth)
        Me.gbCreditCard.Location = New System.Drawing.Point(8, 72)
        Me.gbCreditCard.Name = "gbCreditCard"
        Me.gbCreditCard.Size = New System.Drawing.Size(488, 120)
        Me.gbCreditCard.TabIndex = 38
        Me.gbCreditCard.TabStop = False
        Me.gbCreditCard.Text = "Credit Card (for Credit Card Payment)"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(8, 40)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(112, 16)
        Me.Label46.TabIndex = 21
        Me.Label46.Text = "Credit Card Number"
        '
        'txtCardHolder
        '
        Me.txtCardHolder.Location = New System.Drawing.Point(128, 64)
        Me.txtCardHolder.MaxLength = 100
        Me.txtCardHolder.Name = "txtCardHolder"
        Me.txtCardHolder.Size = New System.Drawing.Size(312, 20)
        Me.txtCardHolder.TabIndex = 16
        Me.txtCardHolder.Text = "txtCardHolder"
        '
        'cboExpiryYear
        '
        Me.cboExpiryYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExpiryYear.Location = New System.Drawing.Point(384, 88)
        Me.cboExpiryYear.Name = "cboExpiryYear"
        Me.cboExpiryYear.Size = New System.Drawing.Size(56, 22)
        Me.cboExpiryYear.TabIndex = 20
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(360, 88)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(16, 16)
        Me.Label50.TabIndex = 19
        Me.Label50.Text = "/"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCardID
        '
        Me.txtCardID.Location = New System.Drawing.Point(128, 88)
        Me.txtCardID.MaxLength = 4
        Me.txtCardID.Name = "txtCardID"
        Me.txtCardID.Size = New System.Drawing.Size(96, 20)
        Me.txtCardID.TabIndex = 17
        Me.txtCardID.Text = "txtCardID"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(8, 64)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(112, 16)
        Me.Label51.TabIndex = 11
        Me.Label51.Text = "Credit Card Holder"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(8, 88)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(128, 16)
        Me.Label52.TabIndex = 12
        Me.Label52.Text = "Card ID (For verification)"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(232, 88)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(72, 16)
        Me.Label53.TabIndex = 13
        Me.Label53.Text = "Expiry Date"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(112, 16)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Credit Card Type"
        '
        'txtCardNumber
        '
        Me.txtCardNumber.Location = New System.Drawing.Point(128, 40)
        Me.txtCardNumber.MaxLength = 20
        Me.txtCardNumber.Name = "txtCardNumber"
        Me.txtCardNumber.Size = New System.Drawing.Size(312, 20)
        Me.txtCardNumber.TabIndex = 15
        Me.txtCardNumber.Text = "txtCardNumber"
        '
        'cboCreditCardType
        '
        Me.cboCreditCardType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCreditCardType.Location = New System.Drawing.Point(128, 16)
        Me.cboCreditCardType.Name = "cboCreditCardType"
        Me.cboCreditCardType.Size = New System.Drawing.Size(144, 22)
        Me.cboCreditCardType.TabIndex = 14
        '
        'cboExpiryMonth
        '
        Me.cboExpiryMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExpiryMonth.Location = New System.Drawing.Point(304, 88)
        Me.cboExpiryMonth.Name = "cboExpiryMonth"
        Me.cboExpiryMonth.Size = New System.Drawing.Size(56, 22)
        Me.cboExpiryMonth.TabIndex = 18
        '
        'gbSecurityDeposit
        '
        Me.gbSecurityDeposit.Controls.Add(Me.txtTotalDeposit)
        Me.gbSecurityDeposit.Controls.Add(Me.Label25)
        Me.gbSecurityDeposit.Controls.Add(Me.Label23)
        Me.gbSecurityDeposit.Controls.Add(Me.Label17)
        Me.gbSecurityDeposit.Controls.Add(Me.Label16)
        Me.gbSecurityDeposit.Controls.Add(Me.cboDepositAmt)
        Me.gbSecurityDeposit.Location = New System.Drawing.Point(8, 80)
        Me.gbSecurityDeposit.Name = "gbSecurityDeposit"
        Me.gbSecurityDeposit.Size = New System.Drawing.Size(488, 112)
        Me.gbSecurityDeposit.TabIndex = 37
        Me.gbSecurityDeposit.TabStop = False
        Me.gbSecurityDeposit.Text = "Security Deposit Details"
        '
        'txtTotalDeposit
        '
        Me.txtTotalDeposit.Location = New System.Drawing.Point(168, 80)
        Me.txtTotalDeposit.MaxLength = 18
        Me.txtTotalDeposit.Name = "txtTotalDeposit"
        Me.txtTotalDeposit.Size = New System.Drawing.Size(120, 20)
        Me.txtTotalDeposit.TabIndex = 42
        Me.txtTotalDeposit.Text = "txtTotalDeposit"
        Me.txtTotalDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(16, 80)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(152, 24)
        Me.Label25.TabIndex = 41
        Me.Label25.Text = "Total Security Deposit Billed"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(16, 48)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(136, 14)
        Me.Label23.TabIndex = 40
        Me.Label23.Text = "Security Deposit Amount"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(16, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(208, 24)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "* Select the amount of Security Deposit"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(232, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 16)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "MONTH"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboDepositAmt
        '
        Me.cboDepositAmt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDepositAmt.Items.AddRange(New Object() {"1", "2"})
        Me.cboDepositAmt.Location = New System.Drawing.Point(168, 48)
        Me.cboDepositAmt.MaxDropDownItems = 2
        Me.cboDepositAmt.Name = "cboDepositAmt"
        Me.cboDepositAmt.Size = New System.Drawing.Size(64, 22)
        Me.cboDepositAmt.TabIndex = 37
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(8, 24)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(232, 24)
        Me.Label37.TabIndex = 1
        Me.Label37.Text = "* Select Payment Option for the client"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.btnCreateLease)
        Me.TabPage4.Controls.Add(Me.lblCreateLease)
        Me.TabPage4.Controls.Add(Me.lblEnd3)
        Me.TabPage4.Controls.Add(Me.lblEnd2)
        Me.TabPage4.Controls.Add(Me.lblEnd1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(504, 251)
        Me.TabPage4.TabIndex = 5
        Me.TabPage4.Tag = "4"
        Me.TabPage4.Text = "End of Wizard"
        Me.TabPage4.Visible = False
        '
        'btnCreateLease
        '
        Me.btnCreateLease.Location = New System.Drawing.Point(320, 185)
        Me.btnCreateLease.Name = "btnCreateLease"
        Me.btnCreateLease.Size = New System.Drawing.Size(144, 24)
        Me.btnCreateLease.TabIndex = 9
        Me.btnCreateLease.Text = "Create New Membership"
        '
        'lblCreateLease
        '
        Me.lblCreateLease.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreateLease.Location = New System.Drawing.Point(32, 120)
        Me.lblCreateLease.Name = "lblCreateLease"
        Me.lblCreateLease.Size = New System.Drawing.Size(464, 40)
        Me.lblCreateLease.TabIndex = 8
        Me.lblCreateLease.Text = "Now you are ready to create a new membership in THE O.T.I.I.S system. Press ""Crea" & _
        "te New"" button"
        '
        'lblEnd3
        '
        Me.lblEnd3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnd3.Location = New System.Drawing.Point(32, 72)
        Me.lblEnd3.Name = "lblEnd3"
        Me.lblEnd3.Size = New System.Drawing.Size(224, 24)
        Me.lblEnd3.TabIndex = 7
        Me.lblEnd3.Text = "Click Finish to close this wizard"
        '
        'lblEnd2
        '
        Me.lblEnd2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnd2.Location = New System.Drawing.Point(32, 48)
        Me.lblEnd2.Name = "lblEnd2"
        Me.lblEnd2.Size = New System.Drawing.Size(344, 24)
        Me.lblEnd2.TabIndex = 6
        Me.lblEnd2.Text = "Now the new virtual office charge are set in the system. "
        '
        'lblEnd1
        '
        Me.lblEnd1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnd1.Location = New System.Drawing.Point(32, 16)
        Me.lblEnd1.Name = "lblEnd1"
        Me.lblEnd1.Size = New System.Drawing.Size(136, 24)
        Me.lblEnd1.TabIndex = 5
        Me.lblEnd1.Text = "Congratulations !!"
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.Location = New System.Drawing.Point(424, 376)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(88, 24)
        Me.btnNext.TabIndex = 39
        Me.btnNext.Text = "Next >"
        '
        'btnBackTo
        '
        Me.btnBackTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBackTo.Location = New System.Drawing.Point(328, 376)
        Me.btnBackTo.Name = "btnBackTo"
        Me.btnBackTo.Size = New System.Drawing.Size(88, 24)
        Me.btnBackTo.TabIndex = 38
        Me.btnBackTo.Text = "< Back"
        '
        'frmVirtualSetUpWizard
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(512, 405)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnBackTo)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVirtualSetUpWizard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "O.T.I.I.S -Virtual Office Set Up Wizard-"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.picTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.Welcome.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.pVirtualItem.ResumeLayout(False)
        Me.gbVirtualItemDetails.ResumeLayout(False)
        Me.gbVirtualItemDetails.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.pVirtualDeal.ResumeLayout(False)
        Me.pDiscount.ResumeLayout(False)
        Me.pDiscount.PerformLayout()
        Me.gDiscount.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.gbDirectDebit.ResumeLayout(False)
        Me.gbDirectDebit.PerformLayout()
        Me.gbCreditCard.ResumeLayout(False)
        Me.gbCreditCard.PerformLayout()
        Me.gbSecurityDeposit.ResumeLayout(False)
        Me.gbSecurityDeposit.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
