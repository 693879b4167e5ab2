<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLeaseSetUpWizard
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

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
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnBackTo As System.Windows.Forms.Button
    Friend WithEvents cboBreakDown As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtCommencementDate As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtFirst As System.Windows.Forms.TextBox
    Friend WithEvents txtSecond As System.Windows.Forms.TextBox
    Friend WithEvents txtThird As System.Windows.Forms.TextBox
    Friend WithEvents lblThird As System.Windows.Forms.Label
    Friend WithEvents lblSecond As System.Windows.Forms.Label
    Friend WithEvents lblFirst As System.Windows.Forms.Label
    Friend WithEvents txtDeal3 As System.Windows.Forms.TextBox
    Friend WithEvents txtDeal2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDeal1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents cboUnitOfLength As System.Windows.Forms.ComboBox
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDeal1 As System.Windows.Forms.Label
    Friend WithEvents lblDeal2 As System.Windows.Forms.Label
    Friend WithEvents lblDeal3 As System.Windows.Forms.Label
    Friend WithEvents cboMonth As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents btnCreateLease As System.Windows.Forms.Button
    Friend WithEvents lblEnd3 As System.Windows.Forms.Label
    Friend WithEvents lblEnd2 As System.Windows.Forms.Label
    Friend WithEvents lblEnd1 As System.Windows.Forms.Label
    Friend WithEvents lblCreateLease As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cboSuite As System.Windows.Forms.ComboBox
    Friend WithEvents lblDuration As System.Windows.Forms.Label
    Friend WithEvents txtDuration As System.Windows.Forms.TextBox
    Friend WithEvents lblChargeUnit As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblView As System.Windows.Forms.Label
    Friend WithEvents gbSuiteDetails As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents txtRent As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents chkBillDeposit As System.Windows.Forms.CheckBox
    Friend WithEvents txtTotalDeposit As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cboDepositAmt As System.Windows.Forms.ComboBox
    Friend WithEvents gbSecurityDeposit As System.Windows.Forms.GroupBox
    Friend WithEvents dtpRenew As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtSuitePrice As System.Windows.Forms.TextBox
    Friend WithEvents picTitle As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbpEndPage As System.Windows.Forms.TabPage
    Friend WithEvents rtxtNote As System.Windows.Forms.RichTextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLeaseSetUpWizard))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.picTitle = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Welcome = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label26 = New System.Windows.Forms.Label
        Me.rtxtNote = New System.Windows.Forms.RichTextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.cboMonth = New System.Windows.Forms.ComboBox
        Me.dtpRenew = New System.Windows.Forms.DateTimePicker
        Me.Label29 = New System.Windows.Forms.Label
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker
        Me.Label28 = New System.Windows.Forms.Label
        Me.dtpStart = New System.Windows.Forms.DateTimePicker
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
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
        Me.txtDuration = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboUnitOfLength = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtCommencementDate = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cboBreakDown = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.gbSuiteDetails = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtRent = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblDescription = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.lblChargeUnit = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtSuitePrice = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.lblView = New System.Windows.Forms.Label
        Me.cboSuite = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.gbSecurityDeposit = New System.Windows.Forms.GroupBox
        Me.txtTotalDeposit = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.cboDepositAmt = New System.Windows.Forms.ComboBox
        Me.chkBillDeposit = New System.Windows.Forms.CheckBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.tbpEndPage = New System.Windows.Forms.TabPage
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
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.gbSuiteDetails.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.gbSecurityDeposit.SuspendLayout()
        Me.tbpEndPage.SuspendLayout()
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
        Me.picTitle.Size = New System.Drawing.Size(344, 48)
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
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.tbpEndPage)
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
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Location = New System.Drawing.Point(104, -5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(392, 241)
        Me.GroupBox2.TabIndex = 35
        Me.GroupBox2.TabStop = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(272, 24)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "for a client according to the Lease Package Deal"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(344, 40)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "The Lease Wizard facilitates the creation of Suite Allocation"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(320, 16)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "Welcome to the O.T.I.I.S Lease Set up Wizard !!"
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
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.rtxtNote)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.cboMonth)
        Me.TabPage1.Controls.Add(Me.dtpRenew)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.dtpEnd)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.dtpStart)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(504, 251)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Tag = "1"
        Me.TabPage1.Text = "Lease Term"
        Me.TabPage1.Visible = False
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(16, 184)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 16)
        Me.Label26.TabIndex = 17
        Me.Label26.Text = "Note"
        '
        'rtxtNote
        '
        Me.rtxtNote.Location = New System.Drawing.Point(136, 176)
        Me.rtxtNote.Name = "rtxtNote"
        Me.rtxtNote.Size = New System.Drawing.Size(352, 64)
        Me.rtxtNote.TabIndex = 16
        Me.rtxtNote.Text = "rtxtNote"
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(8, 104)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(480, 8)
        Me.GroupBox6.TabIndex = 10
        Me.GroupBox6.TabStop = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(16, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 16)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Months in Term"
        '
        'cboMonth
        '
        Me.cboMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMonth.Location = New System.Drawing.Point(136, 80)
        Me.cboMonth.Name = "cboMonth"
        Me.cboMonth.Size = New System.Drawing.Size(56, 22)
        Me.cboMonth.TabIndex = 8
        '
        'dtpRenew
        '
        Me.dtpRenew.Location = New System.Drawing.Point(136, 152)
        Me.dtpRenew.Name = "dtpRenew"
        Me.dtpRenew.Size = New System.Drawing.Size(200, 20)
        Me.dtpRenew.TabIndex = 7
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(16, 160)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(104, 16)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "Date to Review"
        '
        'dtpEnd
        '
        Me.dtpEnd.Location = New System.Drawing.Point(136, 120)
        Me.dtpEnd.Name = "dtpEnd"
        Me.dtpEnd.Size = New System.Drawing.Size(200, 20)
        Me.dtpEnd.TabIndex = 5
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(16, 128)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(72, 16)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "End Date"
        '
        'dtpStart
        '
        Me.dtpStart.Location = New System.Drawing.Point(136, 48)
        Me.dtpStart.Name = "dtpStart"
        Me.dtpStart.Size = New System.Drawing.Size(200, 20)
        Me.dtpStart.TabIndex = 3
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(16, 48)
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
        Me.Label7.Size = New System.Drawing.Size(200, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "* Enter the term of the Lease"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.lblDuration)
        Me.TabPage3.Controls.Add(Me.lblTotal)
        Me.TabPage3.Controls.Add(Me.txtTotal)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.lblDeal1)
        Me.TabPage3.Controls.Add(Me.lblDeal2)
        Me.TabPage3.Controls.Add(Me.lblDeal3)
        Me.TabPage3.Controls.Add(Me.txtDeal3)
        Me.TabPage3.Controls.Add(Me.txtDeal2)
        Me.TabPage3.Controls.Add(Me.txtDeal1)
        Me.TabPage3.Controls.Add(Me.lblThird)
        Me.TabPage3.Controls.Add(Me.lblSecond)
        Me.TabPage3.Controls.Add(Me.lblFirst)
        Me.TabPage3.Controls.Add(Me.txtThird)
        Me.TabPage3.Controls.Add(Me.txtSecond)
        Me.TabPage3.Controls.Add(Me.txtFirst)
        Me.TabPage3.Controls.Add(Me.txtDuration)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.cboUnitOfLength)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.txtCommencementDate)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.cboBreakDown)
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(504, 251)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Tag = "3"
        Me.TabPage3.Text = "Deal on Lease"
        Me.TabPage3.Visible = False
        '
        'lblDuration
        '
        Me.lblDuration.Location = New System.Drawing.Point(400, 106)
        Me.lblDuration.Name = "lblDuration"
        Me.lblDuration.Size = New System.Drawing.Size(72, 16)
        Me.lblDuration.TabIndex = 36
        Me.lblDuration.Text = "Days"
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(240, 216)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(80, 16)
        Me.lblTotal.TabIndex = 35
        Me.lblTotal.Text = "Total Charge"
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(328, 216)
        Me.txtTotal.MaxLength = 18
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(64, 20)
        Me.txtTotal.TabIndex = 34
        Me.txtTotal.Text = "txtTotal"
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(8, 88)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(480, 8)
        Me.GroupBox5.TabIndex = 33
        Me.GroupBox5.TabStop = False
        '
        'lblDeal1
        '
        Me.lblDeal1.Location = New System.Drawing.Point(272, 136)
        Me.lblDeal1.Name = "lblDeal1"
        Me.lblDeal1.Size = New System.Drawing.Size(56, 16)
        Me.lblDeal1.TabIndex = 32
        Me.lblDeal1.Text = "- Deal (%)"
        '
        'lblDeal2
        '
        Me.lblDeal2.Location = New System.Drawing.Point(272, 160)
        Me.lblDeal2.Name = "lblDeal2"
        Me.lblDeal2.Size = New System.Drawing.Size(56, 16)
        Me.lblDeal2.TabIndex = 31
        Me.lblDeal2.Text = "- Deal (%)"
        '
        'lblDeal3
        '
        Me.lblDeal3.Location = New System.Drawing.Point(272, 184)
        Me.lblDeal3.Name = "lblDeal3"
        Me.lblDeal3.Size = New System.Drawing.Size(56, 16)
        Me.lblDeal3.TabIndex = 30
        Me.lblDeal3.Text = "- Deal (%)"
        '
        'txtDeal3
        '
        Me.txtDeal3.Location = New System.Drawing.Point(328, 184)
        Me.txtDeal3.MaxLength = 5
        Me.txtDeal3.Name = "txtDeal3"
        Me.txtDeal3.Size = New System.Drawing.Size(64, 20)
        Me.txtDeal3.TabIndex = 29
        Me.txtDeal3.Text = "txtDeal3"
        Me.txtDeal3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDeal2
        '
        Me.txtDeal2.Location = New System.Drawing.Point(328, 160)
        Me.txtDeal2.MaxLength = 5
        Me.txtDeal2.Name = "txtDeal2"
        Me.txtDeal2.Size = New System.Drawing.Size(64, 20)
        Me.txtDeal2.TabIndex = 28
        Me.txtDeal2.Text = "txtDeal2"
        Me.txtDeal2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDeal1
        '
        Me.txtDeal1.Location = New System.Drawing.Point(328, 136)
        Me.txtDeal1.MaxLength = 5
        Me.txtDeal1.Name = "txtDeal1"
        Me.txtDeal1.Size = New System.Drawing.Size(64, 20)
        Me.txtDeal1.TabIndex = 27
        Me.txtDeal1.Text = "txtDeal1"
        Me.txtDeal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblThird
        '
        Me.lblThird.Location = New System.Drawing.Point(208, 184)
        Me.lblThird.Name = "lblThird"
        Me.lblThird.Size = New System.Drawing.Size(64, 16)
        Me.lblThird.TabIndex = 26
        Me.lblThird.Text = "lblThird"
        '
        'lblSecond
        '
        Me.lblSecond.Location = New System.Drawing.Point(208, 160)
        Me.lblSecond.Name = "lblSecond"
        Me.lblSecond.Size = New System.Drawing.Size(64, 16)
        Me.lblSecond.TabIndex = 25
        Me.lblSecond.Text = "lblSecond"
        '
        'lblFirst
        '
        Me.lblFirst.Location = New System.Drawing.Point(208, 136)
        Me.lblFirst.Name = "lblFirst"
        Me.lblFirst.Size = New System.Drawing.Size(64, 16)
        Me.lblFirst.TabIndex = 24
        Me.lblFirst.Text = "lblFirst"
        '
        'txtThird
        '
        Me.txtThird.Location = New System.Drawing.Point(136, 184)
        Me.txtThird.MaxLength = 5
        Me.txtThird.Name = "txtThird"
        Me.txtThird.Size = New System.Drawing.Size(64, 20)
        Me.txtThird.TabIndex = 23
        Me.txtThird.Text = "txtThird"
        Me.txtThird.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSecond
        '
        Me.txtSecond.Location = New System.Drawing.Point(136, 160)
        Me.txtSecond.MaxLength = 5
        Me.txtSecond.Name = "txtSecond"
        Me.txtSecond.Size = New System.Drawing.Size(64, 20)
        Me.txtSecond.TabIndex = 22
        Me.txtSecond.Text = "txtSecond"
        Me.txtSecond.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFirst
        '
        Me.txtFirst.Location = New System.Drawing.Point(136, 136)
        Me.txtFirst.MaxLength = 5
        Me.txtFirst.Name = "txtFirst"
        Me.txtFirst.Size = New System.Drawing.Size(64, 20)
        Me.txtFirst.TabIndex = 21
        Me.txtFirst.Text = "txtFirst"
        Me.txtFirst.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDuration
        '
        Me.txtDuration.BackColor = System.Drawing.Color.White
        Me.txtDuration.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDuration.Location = New System.Drawing.Point(328, 104)
        Me.txtDuration.MaxLength = 5
        Me.txtDuration.Name = "txtDuration"
        Me.txtDuration.Size = New System.Drawing.Size(64, 20)
        Me.txtDuration.TabIndex = 20
        Me.txtDuration.Text = "txtDuration"
        Me.txtDuration.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(280, 106)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 16)
        Me.Label19.TabIndex = 19
        Me.Label19.Text = "Period"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 16)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Length of third Period"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 16)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Length of Second Period"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 16)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Length of First Period"
        '
        'cboUnitOfLength
        '
        Me.cboUnitOfLength.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUnitOfLength.Location = New System.Drawing.Point(248, 64)
        Me.cboUnitOfLength.Name = "cboUnitOfLength"
        Me.cboUnitOfLength.Size = New System.Drawing.Size(64, 22)
        Me.cboUnitOfLength.TabIndex = 15
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(168, 64)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 16)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "Unit of length"
        '
        'txtCommencementDate
        '
        Me.txtCommencementDate.BackColor = System.Drawing.Color.White
        Me.txtCommencementDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCommencementDate.Location = New System.Drawing.Point(136, 104)
        Me.txtCommencementDate.Name = "txtCommencementDate"
        Me.txtCommencementDate.Size = New System.Drawing.Size(136, 20)
        Me.txtCommencementDate.TabIndex = 13
        Me.txtCommencementDate.Text = "txtCommencementDate"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 16)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Commencement Date:"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(192, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 16)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "( 1, 2 or 3)"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Select the number of the break down of the deal"
        '
        'cboBreakDown
        '
        Me.cboBreakDown.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBreakDown.Location = New System.Drawing.Point(248, 40)
        Me.cboBreakDown.Name = "cboBreakDown"
        Me.cboBreakDown.Size = New System.Drawing.Size(64, 22)
        Me.cboBreakDown.TabIndex = 8
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 16)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(368, 16)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "*Enter the details of the deals"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.gbSuiteDetails)
        Me.TabPage2.Controls.Add(Me.cboSuite)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(504, 251)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "2"
        Me.TabPage2.Text = "Suite"
        Me.TabPage2.Visible = False
        '
        'gbSuiteDetails
        '
        Me.gbSuiteDetails.Controls.Add(Me.Label15)
        Me.gbSuiteDetails.Controls.Add(Me.txtRent)
        Me.gbSuiteDetails.Controls.Add(Me.Label14)
        Me.gbSuiteDetails.Controls.Add(Me.lblDescription)
        Me.gbSuiteDetails.Controls.Add(Me.Label11)
        Me.gbSuiteDetails.Controls.Add(Me.lblStatus)
        Me.gbSuiteDetails.Controls.Add(Me.lblChargeUnit)
        Me.gbSuiteDetails.Controls.Add(Me.Label21)
        Me.gbSuiteDetails.Controls.Add(Me.Label22)
        Me.gbSuiteDetails.Controls.Add(Me.txtSuitePrice)
        Me.gbSuiteDetails.Controls.Add(Me.Label24)
        Me.gbSuiteDetails.Controls.Add(Me.lblView)
        Me.gbSuiteDetails.Location = New System.Drawing.Point(8, 64)
        Me.gbSuiteDetails.Name = "gbSuiteDetails"
        Me.gbSuiteDetails.Size = New System.Drawing.Size(480, 168)
        Me.gbSuiteDetails.TabIndex = 22
        Me.gbSuiteDetails.TabStop = False
        Me.gbSuiteDetails.Text = "Details of selected Suite"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 16)
        Me.Label15.TabIndex = 41
        Me.Label15.Text = "Rent"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRent
        '
        Me.txtRent.Location = New System.Drawing.Point(72, 48)
        Me.txtRent.MaxLength = 18
        Me.txtRent.Name = "txtRent"
        Me.txtRent.Size = New System.Drawing.Size(104, 20)
        Me.txtRent.TabIndex = 40
        Me.txtRent.Text = "txtRent"
        Me.txtRent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 96)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 16)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "Description"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDescription
        '
        Me.lblDescription.BackColor = System.Drawing.Color.White
        Me.lblDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDescription.Location = New System.Drawing.Point(72, 96)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(400, 20)
        Me.lblDescription.TabIndex = 38
        Me.lblDescription.Text = "lblDescription"
        Me.lblDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 16)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "Status"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.White
        Me.lblStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStatus.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.lblStatus.Location = New System.Drawing.Point(72, 120)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(400, 20)
        Me.lblStatus.TabIndex = 36
        Me.lblStatus.Text = "lblStatus"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblChargeUnit
        '
        Me.lblChargeUnit.BackColor = System.Drawing.Color.White
        Me.lblChargeUnit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblChargeUnit.Location = New System.Drawing.Point(72, 72)
        Me.lblChargeUnit.Name = "lblChargeUnit"
        Me.lblChargeUnit.Size = New System.Drawing.Size(104, 20)
        Me.lblChargeUnit.TabIndex = 35
        Me.lblChargeUnit.Text = "lblChargeUnit"
        Me.lblChargeUnit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 72)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 16)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "ChargeUnit"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(8, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(56, 16)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "List Price"
        '
        'txtSuitePrice
        '
        Me.txtSuitePrice.BackColor = System.Drawing.Color.White
        Me.txtSuitePrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuitePrice.Location = New System.Drawing.Point(72, 22)
        Me.txtSuitePrice.MaxLength = 18
        Me.txtSuitePrice.Name = "txtSuitePrice"
        Me.txtSuitePrice.ReadOnly = True
        Me.txtSuitePrice.Size = New System.Drawing.Size(104, 20)
        Me.txtSuitePrice.TabIndex = 32
        Me.txtSuitePrice.Text = "txtSuitePrice"
        Me.txtSuitePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 144)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(64, 16)
        Me.Label24.TabIndex = 29
        Me.Label24.Text = "Suite View"
        '
        'lblView
        '
        Me.lblView.BackColor = System.Drawing.Color.White
        Me.lblView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblView.Location = New System.Drawing.Point(72, 144)
        Me.lblView.Name = "lblView"
        Me.lblView.Size = New System.Drawing.Size(104, 22)
        Me.lblView.TabIndex = 30
        Me.lblView.Text = "lblView"
        Me.lblView.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboSuite
        '
        Me.cboSuite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSuite.Location = New System.Drawing.Point(152, 40)
        Me.cboSuite.Name = "cboSuite"
        Me.cboSuite.Size = New System.Drawing.Size(80, 22)
        Me.cboSuite.TabIndex = 21
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(16, 40)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(136, 16)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "Select Available Suite No"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(264, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "* Select Suite to be leased to the client"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.gbSecurityDeposit)
        Me.TabPage4.Controls.Add(Me.chkBillDeposit)
        Me.TabPage4.Controls.Add(Me.Label37)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(504, 251)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Tag = "4"
        Me.TabPage4.Text = "Security Deposit"
        Me.TabPage4.Visible = False
        '
        'gbSecurityDeposit
        '
        Me.gbSecurityDeposit.Controls.Add(Me.txtTotalDeposit)
        Me.gbSecurityDeposit.Controls.Add(Me.Label25)
        Me.gbSecurityDeposit.Controls.Add(Me.Label23)
        Me.gbSecurityDeposit.Controls.Add(Me.Label17)
        Me.gbSecurityDeposit.Controls.Add(Me.Label16)
        Me.gbSecurityDeposit.Controls.Add(Me.cboDepositAmt)
        Me.gbSecurityDeposit.Location = New System.Drawing.Point(8, 72)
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
        'chkBillDeposit
        '
        Me.chkBillDeposit.Location = New System.Drawing.Point(16, 48)
        Me.chkBillDeposit.Name = "chkBillDeposit"
        Me.chkBillDeposit.Size = New System.Drawing.Size(168, 16)
        Me.chkBillDeposit.TabIndex = 2
        Me.chkBillDeposit.Text = "Bill Security Deposit"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(8, 16)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(320, 16)
        Me.Label37.TabIndex = 1
        Me.Label37.Text = "* Enter Security Deposit Amount for this Lease"
        '
        'tbpEndPage
        '
        Me.tbpEndPage.BackColor = System.Drawing.SystemColors.Control
        Me.tbpEndPage.Controls.Add(Me.btnCreateLease)
        Me.tbpEndPage.Controls.Add(Me.lblCreateLease)
        Me.tbpEndPage.Controls.Add(Me.lblEnd3)
        Me.tbpEndPage.Controls.Add(Me.lblEnd2)
        Me.tbpEndPage.Controls.Add(Me.lblEnd1)
        Me.tbpEndPage.Location = New System.Drawing.Point(4, 25)
        Me.tbpEndPage.Name = "tbpEndPage"
        Me.tbpEndPage.Size = New System.Drawing.Size(504, 251)
        Me.tbpEndPage.TabIndex = 5
        Me.tbpEndPage.Tag = "5"
        Me.tbpEndPage.Text = "End of Wizard"
        Me.tbpEndPage.Visible = False
        '
        'btnCreateLease
        '
        Me.btnCreateLease.Location = New System.Drawing.Point(360, 185)
        Me.btnCreateLease.Name = "btnCreateLease"
        Me.btnCreateLease.Size = New System.Drawing.Size(104, 24)
        Me.btnCreateLease.TabIndex = 9
        Me.btnCreateLease.Text = "Create Lease"
        '
        'lblCreateLease
        '
        Me.lblCreateLease.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreateLease.Location = New System.Drawing.Point(32, 120)
        Me.lblCreateLease.Name = "lblCreateLease"
        Me.lblCreateLease.Size = New System.Drawing.Size(320, 40)
        Me.lblCreateLease.TabIndex = 8
        Me.lblCreateLease.Text = "You are now ready to create a suite allocations. Press ""Create Lease"" button"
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
        Me.lblEnd2.Size = New System.Drawing.Size(312, 24)
        Me.lblEnd2.TabIndex = 6
        Me.lblEnd2.Text = "Now the new lease has been created in the system. "
        '
        'lblEnd1
        '
        Me.lblEnd1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnd1.Location = New System.Drawing.Point(32, 16)
        Me.lblEnd1.Name = "lblEnd1"
        Me.lblEnd1.Size = New System.Drawing.Size(136, 24)
        Me.lblEnd1.TabIndex = 5
        Me.lblEnd1.Text = "Congratulation !!"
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
        'frmLeaseSetUpWizard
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
        Me.Name = "frmLeaseSetUpWizard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "O.T.I.I.S -Lease Set Up Wizard-"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.picTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.Welcome.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.gbSuiteDetails.ResumeLayout(False)
        Me.gbSuiteDetails.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.gbSecurityDeposit.ResumeLayout(False)
        Me.gbSecurityDeposit.PerformLayout()
        Me.tbpEndPage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
