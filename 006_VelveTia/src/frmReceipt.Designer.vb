Partial Class frmReceipt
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

    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents DTPTrans As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtClientName As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtSiteName As System.Windows.Forms.TextBox
    Friend WithEvents btnSearchClient As System.Windows.Forms.Button
    Friend WithEvents txtClient As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNewBalance As System.Windows.Forms.TextBox
    Friend WithEvents txtNewBalance30 As System.Windows.Forms.TextBox
    Friend WithEvents txtNewBalance60 As System.Windows.Forms.TextBox
    Friend WithEvents txtNewBalance90 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtAllocated As System.Windows.Forms.TextBox
    Friend WithEvents txtAllocated30 As System.Windows.Forms.TextBox
    Friend WithEvents txtAllocated60 As System.Windows.Forms.TextBox
    Friend WithEvents txtAllocated90 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtIvBalance As System.Windows.Forms.TextBox
    Friend WithEvents txtIvBalance30 As System.Windows.Forms.TextBox
    Friend WithEvents txtIvBalance60 As System.Windows.Forms.TextBox
    Friend WithEvents txtIvBalance90 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCurrent As System.Windows.Forms.Label
    Friend WithEvents lbl30days As System.Windows.Forms.Label
    Friend WithEvents lbl60days As System.Windows.Forms.Label
    Friend WithEvents lbl90days As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtReceiptNo As System.Windows.Forms.TextBox
    Friend WithEvents txtNetAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtBillingAmt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNewBalanceDep As System.Windows.Forms.TextBox
    Friend WithEvents txtAllocatedDep As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtIvBalanceDep As System.Windows.Forms.TextBox
    Friend WithEvents lblPayment As System.Windows.Forms.Label
    Friend WithEvents cboPayment As System.Windows.Forms.ComboBox
    Friend WithEvents txtAuthorizationNo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboRate As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboCreditCard As System.Windows.Forms.ComboBox
    Friend WithEvents lblCreditCard As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReceipt))
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.DTPTrans = New System.Windows.Forms.DateTimePicker()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.txtNetAmount = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtSiteName = New System.Windows.Forms.TextBox()
        Me.txtReceiptNo = New System.Windows.Forms.TextBox()
        Me.txtClientName = New System.Windows.Forms.TextBox()
        Me.btnSearchClient = New System.Windows.Forms.Button()
        Me.txtClient = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtNewBalanceDep = New System.Windows.Forms.TextBox()
        Me.txtAllocatedDep = New System.Windows.Forms.TextBox()
        Me.txtIvBalanceDep = New System.Windows.Forms.TextBox()
        Me.txtNewBalance = New System.Windows.Forms.TextBox()
        Me.txtNewBalance30 = New System.Windows.Forms.TextBox()
        Me.txtNewBalance60 = New System.Windows.Forms.TextBox()
        Me.txtNewBalance90 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtAllocated = New System.Windows.Forms.TextBox()
        Me.txtAllocated30 = New System.Windows.Forms.TextBox()
        Me.txtAllocated60 = New System.Windows.Forms.TextBox()
        Me.txtAllocated90 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtIvBalance = New System.Windows.Forms.TextBox()
        Me.txtIvBalance30 = New System.Windows.Forms.TextBox()
        Me.txtIvBalance60 = New System.Windows.Forms.TextBox()
        Me.txtIvBalance90 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblCurrent = New System.Windows.Forms.Label()
        Me.lbl30days = New System.Windows.Forms.Label()
        Me.lbl60days = New System.Windows.Forms.Label()
        Me.lbl90days = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtBillingAmt = New System.Windows.Forms.TextBox()
        Me.lblPayment = New System.Windows.Forms.Label()
        Me.cboPayment = New System.Windows.Forms.ComboBox()
        Me.txtAuthorizationNo = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboRate = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboCreditCard = New System.Windows.Forms.ComboBox()
        Me.lblCreditCard = New System.Windows.Forms.Label()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(456, 272)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 87
        Me.btnOK.Text = "&OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(552, 272)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 88
        Me.btnCancel.Text = "&Cancel"
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(128, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 16)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Receipt Date"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 541
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 299)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(640, 20)
        Me.StatusBar1.SizingGrip = False
        Me.StatusBar1.TabIndex = 89
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.StatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Text = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 99
        '
        'DTPTrans
        '
        Me.DTPTrans.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DTPTrans.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTPTrans.Location = New System.Drawing.Point(128, 16)
        Me.DTPTrans.Name = "DTPTrans"
        Me.DTPTrans.Size = New System.Drawing.Size(88, 20)
        Me.DTPTrans.TabIndex = 3
        '
        'txtNotes
        '
        Me.txtNotes.BackColor = System.Drawing.Color.White
        Me.txtNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNotes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtNotes.Location = New System.Drawing.Point(320, 72)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(216, 20)
        Me.txtNotes.TabIndex = 19
        Me.txtNotes.Text = "txtNotes"
        '
        'txtNetAmount
        '
        Me.txtNetAmount.BackColor = System.Drawing.Color.White
        Me.txtNetAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNetAmount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtNetAmount.Location = New System.Drawing.Point(536, 72)
        Me.txtNetAmount.Name = "txtNetAmount"
        Me.txtNetAmount.Size = New System.Drawing.Size(104, 20)
        Me.txtNetAmount.TabIndex = 20
        Me.txtNetAmount.Text = "txtNetAmount"
        Me.txtNetAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(320, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(216, 16)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Notes"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(536, 56)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 16)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Net Amt Allocate"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(0, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(640, 8)
        Me.GroupBox1.TabIndex = 90
        Me.GroupBox1.TabStop = False
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(536, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 16)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "Receipt No"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(0, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(128, 16)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Site Name"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSiteName
        '
        Me.txtSiteName.BackColor = System.Drawing.Color.White
        Me.txtSiteName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSiteName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSiteName.Location = New System.Drawing.Point(0, 16)
        Me.txtSiteName.Name = "txtSiteName"
        Me.txtSiteName.ReadOnly = True
        Me.txtSiteName.Size = New System.Drawing.Size(128, 20)
        Me.txtSiteName.TabIndex = 1
        Me.txtSiteName.TabStop = False
        Me.txtSiteName.Text = "txtSiteName"
        '
        'txtReceiptNo
        '
        Me.txtReceiptNo.BackColor = System.Drawing.Color.White
        Me.txtReceiptNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReceiptNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtReceiptNo.Location = New System.Drawing.Point(536, 16)
        Me.txtReceiptNo.Name = "txtReceiptNo"
        Me.txtReceiptNo.ReadOnly = True
        Me.txtReceiptNo.Size = New System.Drawing.Size(104, 20)
        Me.txtReceiptNo.TabIndex = 11
        Me.txtReceiptNo.TabStop = False
        Me.txtReceiptNo.Text = "txtReceiptNo"
        Me.txtReceiptNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtClientName
        '
        Me.txtClientName.BackColor = System.Drawing.Color.White
        Me.txtClientName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClientName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtClientName.Location = New System.Drawing.Point(104, 72)
        Me.txtClientName.Name = "txtClientName"
        Me.txtClientName.ReadOnly = True
        Me.txtClientName.Size = New System.Drawing.Size(176, 20)
        Me.txtClientName.TabIndex = 17
        Me.txtClientName.TabStop = False
        Me.txtClientName.Text = "txtClientName"
        '
        'btnSearchClient
        '
        Me.btnSearchClient.Image = CType(resources.GetObject("btnSearchClient.Image"), System.Drawing.Image)
        Me.btnSearchClient.Location = New System.Drawing.Point(80, 72)
        Me.btnSearchClient.Name = "btnSearchClient"
        Me.btnSearchClient.Size = New System.Drawing.Size(24, 20)
        Me.btnSearchClient.TabIndex = 16
        '
        'txtClient
        '
        Me.txtClient.BackColor = System.Drawing.Color.White
        Me.txtClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClient.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtClient.Location = New System.Drawing.Point(0, 72)
        Me.txtClient.MaxLength = 6
        Me.txtClient.Name = "txtClient"
        Me.txtClient.Size = New System.Drawing.Size(80, 20)
        Me.txtClient.TabIndex = 15
        Me.txtClient.Text = "txtClient"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtNewBalanceDep)
        Me.GroupBox3.Controls.Add(Me.txtAllocatedDep)
        Me.GroupBox3.Controls.Add(Me.txtIvBalanceDep)
        Me.GroupBox3.Controls.Add(Me.txtNewBalance)
        Me.GroupBox3.Controls.Add(Me.txtNewBalance30)
        Me.GroupBox3.Controls.Add(Me.txtNewBalance60)
        Me.GroupBox3.Controls.Add(Me.txtNewBalance90)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.txtAllocated)
        Me.GroupBox3.Controls.Add(Me.txtAllocated30)
        Me.GroupBox3.Controls.Add(Me.txtAllocated60)
        Me.GroupBox3.Controls.Add(Me.txtAllocated90)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.txtIvBalance)
        Me.GroupBox3.Controls.Add(Me.txtIvBalance30)
        Me.GroupBox3.Controls.Add(Me.txtIvBalance60)
        Me.GroupBox3.Controls.Add(Me.txtIvBalance90)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 96)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(640, 168)
        Me.GroupBox3.TabIndex = 22
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Current Balance"
        '
        'txtNewBalanceDep
        '
        Me.txtNewBalanceDep.BackColor = System.Drawing.Color.LightGray
        Me.txtNewBalanceDep.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNewBalanceDep.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNewBalanceDep.Location = New System.Drawing.Point(504, 136)
        Me.txtNewBalanceDep.MaxLength = 19
        Me.txtNewBalanceDep.Name = "txtNewBalanceDep"
        Me.txtNewBalanceDep.ReadOnly = True
        Me.txtNewBalanceDep.Size = New System.Drawing.Size(128, 20)
        Me.txtNewBalanceDep.TabIndex = 51
        Me.txtNewBalanceDep.TabStop = False
        Me.txtNewBalanceDep.Text = "txtNewBalanceDep"
        Me.txtNewBalanceDep.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAllocatedDep
        '
        Me.txtAllocatedDep.BackColor = System.Drawing.Color.LightGray
        Me.txtAllocatedDep.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAllocatedDep.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAllocatedDep.Location = New System.Drawing.Point(368, 136)
        Me.txtAllocatedDep.MaxLength = 19
        Me.txtAllocatedDep.Name = "txtAllocatedDep"
        Me.txtAllocatedDep.ReadOnly = True
        Me.txtAllocatedDep.Size = New System.Drawing.Size(128, 20)
        Me.txtAllocatedDep.TabIndex = 50
        Me.txtAllocatedDep.Tag = "DEPOSIT"
        Me.txtAllocatedDep.Text = "txtAllocatedDep"
        Me.txtAllocatedDep.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtIvBalanceDep
        '
        Me.txtIvBalanceDep.BackColor = System.Drawing.Color.LightGray
        Me.txtIvBalanceDep.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIvBalanceDep.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtIvBalanceDep.Location = New System.Drawing.Point(224, 136)
        Me.txtIvBalanceDep.MaxLength = 19
        Me.txtIvBalanceDep.Name = "txtIvBalanceDep"
        Me.txtIvBalanceDep.ReadOnly = True
        Me.txtIvBalanceDep.Size = New System.Drawing.Size(136, 20)
        Me.txtIvBalanceDep.TabIndex = 49
        Me.txtIvBalanceDep.TabStop = False
        Me.txtIvBalanceDep.Text = "txtIvBalanceDep"
        Me.txtIvBalanceDep.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNewBalance
        '
        Me.txtNewBalance.BackColor = System.Drawing.Color.LightGray
        Me.txtNewBalance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNewBalance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNewBalance.Location = New System.Drawing.Point(504, 112)
        Me.txtNewBalance.MaxLength = 19
        Me.txtNewBalance.Name = "txtNewBalance"
        Me.txtNewBalance.ReadOnly = True
        Me.txtNewBalance.Size = New System.Drawing.Size(128, 20)
        Me.txtNewBalance.TabIndex = 47
        Me.txtNewBalance.TabStop = False
        Me.txtNewBalance.Text = "txtNewBalance"
        Me.txtNewBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNewBalance30
        '
        Me.txtNewBalance30.BackColor = System.Drawing.Color.LightGray
        Me.txtNewBalance30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNewBalance30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNewBalance30.Location = New System.Drawing.Point(504, 88)
        Me.txtNewBalance30.MaxLength = 19
        Me.txtNewBalance30.Name = "txtNewBalance30"
        Me.txtNewBalance30.ReadOnly = True
        Me.txtNewBalance30.Size = New System.Drawing.Size(128, 20)
        Me.txtNewBalance30.TabIndex = 46
        Me.txtNewBalance30.TabStop = False
        Me.txtNewBalance30.Text = "txtNewBalance30"
        Me.txtNewBalance30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNewBalance60
        '
        Me.txtNewBalance60.BackColor = System.Drawing.Color.LightGray
        Me.txtNewBalance60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNewBalance60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNewBalance60.Location = New System.Drawing.Point(504, 64)
        Me.txtNewBalance60.MaxLength = 19
        Me.txtNewBalance60.Name = "txtNewBalance60"
        Me.txtNewBalance60.ReadOnly = True
        Me.txtNewBalance60.Size = New System.Drawing.Size(128, 20)
        Me.txtNewBalance60.TabIndex = 45
        Me.txtNewBalance60.TabStop = False
        Me.txtNewBalance60.Text = "txtNewBalance60"
        Me.txtNewBalance60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNewBalance90
        '
        Me.txtNewBalance90.BackColor = System.Drawing.Color.LightGray
        Me.txtNewBalance90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNewBalance90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNewBalance90.Location = New System.Drawing.Point(504, 40)
        Me.txtNewBalance90.MaxLength = 19
        Me.txtNewBalance90.Name = "txtNewBalance90"
        Me.txtNewBalance90.ReadOnly = True
        Me.txtNewBalance90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNewBalance90.Size = New System.Drawing.Size(128, 20)
        Me.txtNewBalance90.TabIndex = 44
        Me.txtNewBalance90.TabStop = False
        Me.txtNewBalance90.Text = "txtNewBalance90"
        Me.txtNewBalance90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(528, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 16)
        Me.Label18.TabIndex = 43
        Me.Label18.Text = "New Balance"
        '
        'txtAllocated
        '
        Me.txtAllocated.BackColor = System.Drawing.Color.LightGray
        Me.txtAllocated.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAllocated.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAllocated.Location = New System.Drawing.Point(368, 112)
        Me.txtAllocated.MaxLength = 19
        Me.txtAllocated.Name = "txtAllocated"
        Me.txtAllocated.ReadOnly = True
        Me.txtAllocated.Size = New System.Drawing.Size(128, 20)
        Me.txtAllocated.TabIndex = 42
        Me.txtAllocated.Tag = "current"
        Me.txtAllocated.Text = "txtAllocated"
        Me.txtAllocated.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAllocated30
        '
        Me.txtAllocated30.BackColor = System.Drawing.Color.LightGray
        Me.txtAllocated30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAllocated30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAllocated30.Location = New System.Drawing.Point(368, 88)
        Me.txtAllocated30.MaxLength = 19
        Me.txtAllocated30.Name = "txtAllocated30"
        Me.txtAllocated30.ReadOnly = True
        Me.txtAllocated30.Size = New System.Drawing.Size(128, 20)
        Me.txtAllocated30.TabIndex = 41
        Me.txtAllocated30.Tag = "30"
        Me.txtAllocated30.Text = "txtAllocated30"
        Me.txtAllocated30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAllocated60
        '
        Me.txtAllocated60.BackColor = System.Drawing.Color.LightGray
        Me.txtAllocated60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAllocated60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAllocated60.Location = New System.Drawing.Point(368, 64)
        Me.txtAllocated60.MaxLength = 19
        Me.txtAllocated60.Name = "txtAllocated60"
        Me.txtAllocated60.ReadOnly = True
        Me.txtAllocated60.Size = New System.Drawing.Size(128, 20)
        Me.txtAllocated60.TabIndex = 40
        Me.txtAllocated60.Tag = "60"
        Me.txtAllocated60.Text = "txtAllocated60"
        Me.txtAllocated60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAllocated90
        '
        Me.txtAllocated90.BackColor = System.Drawing.Color.LightGray
        Me.txtAllocated90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAllocated90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAllocated90.Location = New System.Drawing.Point(368, 40)
        Me.txtAllocated90.MaxLength = 19
        Me.txtAllocated90.Name = "txtAllocated90"
        Me.txtAllocated90.ReadOnly = True
        Me.txtAllocated90.Size = New System.Drawing.Size(128, 20)
        Me.txtAllocated90.TabIndex = 39
        Me.txtAllocated90.Tag = "90"
        Me.txtAllocated90.Text = "txtAllocated90"
        Me.txtAllocated90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(376, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(96, 16)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "Allocated Amount"
        '
        'txtIvBalance
        '
        Me.txtIvBalance.BackColor = System.Drawing.Color.LightGray
        Me.txtIvBalance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIvBalance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtIvBalance.Location = New System.Drawing.Point(224, 112)
        Me.txtIvBalance.MaxLength = 19
        Me.txtIvBalance.Name = "txtIvBalance"
        Me.txtIvBalance.ReadOnly = True
        Me.txtIvBalance.Size = New System.Drawing.Size(136, 20)
        Me.txtIvBalance.TabIndex = 37
        Me.txtIvBalance.TabStop = False
        Me.txtIvBalance.Text = "txtIvBalance"
        Me.txtIvBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtIvBalance30
        '
        Me.txtIvBalance30.BackColor = System.Drawing.Color.LightGray
        Me.txtIvBalance30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIvBalance30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtIvBalance30.Location = New System.Drawing.Point(224, 88)
        Me.txtIvBalance30.MaxLength = 19
        Me.txtIvBalance30.Name = "txtIvBalance30"
        Me.txtIvBalance30.ReadOnly = True
        Me.txtIvBalance30.Size = New System.Drawing.Size(136, 20)
        Me.txtIvBalance30.TabIndex = 36
        Me.txtIvBalance30.TabStop = False
        Me.txtIvBalance30.Text = "txtIvBalance30"
        Me.txtIvBalance30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtIvBalance60
        '
        Me.txtIvBalance60.BackColor = System.Drawing.Color.LightGray
        Me.txtIvBalance60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIvBalance60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtIvBalance60.Location = New System.Drawing.Point(224, 64)
        Me.txtIvBalance60.MaxLength = 19
        Me.txtIvBalance60.Name = "txtIvBalance60"
        Me.txtIvBalance60.ReadOnly = True
        Me.txtIvBalance60.Size = New System.Drawing.Size(136, 20)
        Me.txtIvBalance60.TabIndex = 35
        Me.txtIvBalance60.TabStop = False
        Me.txtIvBalance60.Text = "txtIvBalance60"
        Me.txtIvBalance60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtIvBalance90
        '
        Me.txtIvBalance90.BackColor = System.Drawing.Color.LightGray
        Me.txtIvBalance90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIvBalance90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtIvBalance90.Location = New System.Drawing.Point(224, 40)
        Me.txtIvBalance90.MaxLength = 19
        Me.txtIvBalance90.Name = "txtIvBalance90"
        Me.txtIvBalance90.ReadOnly = True
        Me.txtIvBalance90.Size = New System.Drawing.Size(136, 20)
        Me.txtIvBalance90.TabIndex = 34
        Me.txtIvBalance90.TabStop = False
        Me.txtIvBalance90.Text = "txtIvBalance90"
        Me.txtIvBalance90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(248, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 16)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "Invoice Balance"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.lblCurrent)
        Me.GroupBox4.Controls.Add(Me.lbl30days)
        Me.GroupBox4.Controls.Add(Me.lbl60days)
        Me.GroupBox4.Controls.Add(Me.lbl90days)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(208, 144)
        Me.GroupBox4.TabIndex = 24
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ageing"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(96, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 16)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "Owing Amt"
        '
        'lblCurrent
        '
        Me.lblCurrent.Location = New System.Drawing.Point(96, 96)
        Me.lblCurrent.Name = "lblCurrent"
        Me.lblCurrent.Size = New System.Drawing.Size(104, 16)
        Me.lblCurrent.TabIndex = 32
        Me.lblCurrent.Text = "lblCurrent"
        '
        'lbl30days
        '
        Me.lbl30days.Location = New System.Drawing.Point(96, 72)
        Me.lbl30days.Name = "lbl30days"
        Me.lbl30days.Size = New System.Drawing.Size(104, 16)
        Me.lbl30days.TabIndex = 31
        Me.lbl30days.Text = "lbl30days"
        '
        'lbl60days
        '
        Me.lbl60days.Location = New System.Drawing.Point(96, 48)
        Me.lbl60days.Name = "lbl60days"
        Me.lbl60days.Size = New System.Drawing.Size(104, 16)
        Me.lbl60days.TabIndex = 30
        Me.lbl60days.Text = "lbl60days"
        '
        'lbl90days
        '
        Me.lbl90days.Location = New System.Drawing.Point(96, 24)
        Me.lbl90days.Name = "lbl90days"
        Me.lbl90days.Size = New System.Drawing.Size(104, 16)
        Me.lbl90days.TabIndex = 29
        Me.lbl90days.Text = "lbl90days"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 96)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 16)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Current"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 72)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 16)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "30 days"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 16)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "60 days"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 16)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "90 days && Over"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "Security Deposit"
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(0, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 16)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Client Code"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(104, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(176, 16)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Client Name"
        '
        'txtBillingAmt
        '
        Me.txtBillingAmt.AcceptsReturn = True
        Me.txtBillingAmt.Location = New System.Drawing.Point(0, 0)
        Me.txtBillingAmt.Name = "txtBillingAmt"
        Me.txtBillingAmt.Size = New System.Drawing.Size(100, 20)
        Me.txtBillingAmt.TabIndex = 0
        '
        'lblPayment
        '
        Me.lblPayment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPayment.Location = New System.Drawing.Point(216, 0)
        Me.lblPayment.Name = "lblPayment"
        Me.lblPayment.Size = New System.Drawing.Size(120, 16)
        Me.lblPayment.TabIndex = 4
        Me.lblPayment.Text = "Payment Method"
        Me.lblPayment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPayment
        '
        Me.cboPayment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayment.DropDownWidth = 150
        Me.cboPayment.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboPayment.Location = New System.Drawing.Point(216, 16)
        Me.cboPayment.Name = "cboPayment"
        Me.cboPayment.Size = New System.Drawing.Size(120, 22)
        Me.cboPayment.TabIndex = 5
        '
        'txtAuthorizationNo
        '
        Me.txtAuthorizationNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAuthorizationNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtAuthorizationNo.Location = New System.Drawing.Point(440, 16)
        Me.txtAuthorizationNo.MaxLength = 50
        Me.txtAuthorizationNo.Name = "txtAuthorizationNo"
        Me.txtAuthorizationNo.Size = New System.Drawing.Size(96, 20)
        Me.txtAuthorizationNo.TabIndex = 9
        Me.txtAuthorizationNo.Text = "txtAuthorizationNo"
        Me.txtAuthorizationNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(440, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 16)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Authorisation No"
        '
        'cboRate
        '
        Me.cboRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRate.Location = New System.Drawing.Point(280, 72)
        Me.cboRate.Name = "cboRate"
        Me.cboRate.Size = New System.Drawing.Size(40, 22)
        Me.cboRate.TabIndex = 18
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(280, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 16)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Rate"
        '
        'cboCreditCard
        '
        Me.cboCreditCard.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCreditCard.DropDownWidth = 120
        Me.cboCreditCard.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboCreditCard.Location = New System.Drawing.Point(336, 16)
        Me.cboCreditCard.Name = "cboCreditCard"
        Me.cboCreditCard.Size = New System.Drawing.Size(104, 22)
        Me.cboCreditCard.TabIndex = 7
        '
        'lblCreditCard
        '
        Me.lblCreditCard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCreditCard.Location = New System.Drawing.Point(336, 0)
        Me.lblCreditCard.Name = "lblCreditCard"
        Me.lblCreditCard.Size = New System.Drawing.Size(104, 16)
        Me.lblCreditCard.TabIndex = 6
        Me.lblCreditCard.Text = "Credit Card"
        Me.lblCreditCard.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmReceipt
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(640, 319)
        Me.Controls.Add(Me.cboCreditCard)
        Me.Controls.Add(Me.lblCreditCard)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtAuthorizationNo)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.txtNotes)
        Me.Controls.Add(Me.txtNetAmount)
        Me.Controls.Add(Me.txtClient)
        Me.Controls.Add(Me.txtClientName)
        Me.Controls.Add(Me.txtSiteName)
        Me.Controls.Add(Me.txtReceiptNo)
        Me.Controls.Add(Me.cboPayment)
        Me.Controls.Add(Me.lblPayment)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DTPTrans)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnSearchClient)
        Me.Controls.Add(Me.cboRate)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReceipt"
        Me.Text = " O.T.I.I.S -Receipt-"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
