Partial Class frmOutstanding
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtClientCode As System.Windows.Forms.TextBox
    Friend WithEvents rtxtComments As System.Windows.Forms.RichTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtClientName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtCurrent As System.Windows.Forms.TextBox
    Friend WithEvents txt30days As System.Windows.Forms.TextBox
    Friend WithEvents txt60days As System.Windows.Forms.TextBox
    Friend WithEvents txt90days As System.Windows.Forms.TextBox
    Friend WithEvents txtDeposit As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents txtBalance As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents rtxtCommentsSnr As System.Windows.Forms.RichTextBox
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents txtPaymentMethod As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtPaymentContact As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtMobile As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtPaymentNote As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOutstanding))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtClientCode = New System.Windows.Forms.TextBox()
        Me.rtxtComments = New System.Windows.Forms.RichTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtClientName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtCurrent = New System.Windows.Forms.TextBox()
        Me.txt30days = New System.Windows.Forms.TextBox()
        Me.txt60days = New System.Windows.Forms.TextBox()
        Me.txt90days = New System.Windows.Forms.TextBox()
        Me.txtDeposit = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.txtBalance = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.rtxtCommentsSnr = New System.Windows.Forms.RichTextBox()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.txtPaymentMethod = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtPhone = New System.Windows.Forms.TextBox()
        Me.txtPaymentContact = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtMobile = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtPaymentNote = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Client Code"
        '
        'txtClientCode
        '
        Me.txtClientCode.BackColor = System.Drawing.Color.White
        Me.txtClientCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClientCode.Location = New System.Drawing.Point(0, 16)
        Me.txtClientCode.MaxLength = 6
        Me.txtClientCode.Name = "txtClientCode"
        Me.txtClientCode.ReadOnly = True
        Me.txtClientCode.Size = New System.Drawing.Size(88, 20)
        Me.txtClientCode.TabIndex = 1
        Me.txtClientCode.TabStop = False
        Me.txtClientCode.Text = "txtClientCode"
        '
        'rtxtComments
        '
        Me.rtxtComments.Location = New System.Drawing.Point(0, 216)
        Me.rtxtComments.MaxLength = 65535
        Me.rtxtComments.Name = "rtxtComments"
        Me.rtxtComments.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtxtComments.Size = New System.Drawing.Size(528, 168)
        Me.rtxtComments.TabIndex = 2
        Me.rtxtComments.Text = "rtxtComments"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(0, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(528, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Comments for Outstanding Balance"
        '
        'txtClientName
        '
        Me.txtClientName.BackColor = System.Drawing.Color.White
        Me.txtClientName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClientName.Location = New System.Drawing.Point(88, 16)
        Me.txtClientName.MaxLength = 100
        Me.txtClientName.Name = "txtClientName"
        Me.txtClientName.ReadOnly = True
        Me.txtClientName.Size = New System.Drawing.Size(280, 20)
        Me.txtClientName.TabIndex = 5
        Me.txtClientName.TabStop = False
        Me.txtClientName.Text = "txtClientName"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(88, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(280, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Client Name"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(0, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Current"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(88, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "30 days"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(176, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 16)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Client 60 days"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(264, 160)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "90 days over"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(440, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 16)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Deposit Held"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCurrent
        '
        Me.txtCurrent.BackColor = System.Drawing.Color.White
        Me.txtCurrent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCurrent.Location = New System.Drawing.Point(0, 176)
        Me.txtCurrent.MaxLength = 18
        Me.txtCurrent.Name = "txtCurrent"
        Me.txtCurrent.ReadOnly = True
        Me.txtCurrent.Size = New System.Drawing.Size(88, 20)
        Me.txtCurrent.TabIndex = 11
        Me.txtCurrent.TabStop = False
        Me.txtCurrent.Text = "txtCurrent"
        Me.txtCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt30days
        '
        Me.txt30days.BackColor = System.Drawing.Color.White
        Me.txt30days.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt30days.Location = New System.Drawing.Point(88, 176)
        Me.txt30days.MaxLength = 18
        Me.txt30days.Name = "txt30days"
        Me.txt30days.ReadOnly = True
        Me.txt30days.Size = New System.Drawing.Size(88, 20)
        Me.txt30days.TabIndex = 12
        Me.txt30days.TabStop = False
        Me.txt30days.Text = "txt30days"
        Me.txt30days.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt60days
        '
        Me.txt60days.BackColor = System.Drawing.Color.White
        Me.txt60days.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt60days.Location = New System.Drawing.Point(176, 176)
        Me.txt60days.MaxLength = 18
        Me.txt60days.Name = "txt60days"
        Me.txt60days.ReadOnly = True
        Me.txt60days.Size = New System.Drawing.Size(88, 20)
        Me.txt60days.TabIndex = 13
        Me.txt60days.TabStop = False
        Me.txt60days.Text = "txt60days"
        Me.txt60days.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt90days
        '
        Me.txt90days.BackColor = System.Drawing.Color.White
        Me.txt90days.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt90days.Location = New System.Drawing.Point(264, 176)
        Me.txt90days.MaxLength = 18
        Me.txt90days.Name = "txt90days"
        Me.txt90days.ReadOnly = True
        Me.txt90days.Size = New System.Drawing.Size(88, 20)
        Me.txt90days.TabIndex = 14
        Me.txt90days.TabStop = False
        Me.txt90days.Text = "txt90days"
        Me.txt90days.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDeposit
        '
        Me.txtDeposit.BackColor = System.Drawing.Color.White
        Me.txtDeposit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDeposit.Location = New System.Drawing.Point(440, 176)
        Me.txtDeposit.MaxLength = 18
        Me.txtDeposit.Name = "txtDeposit"
        Me.txtDeposit.ReadOnly = True
        Me.txtDeposit.Size = New System.Drawing.Size(88, 20)
        Me.txtDeposit.TabIndex = 15
        Me.txtDeposit.TabStop = False
        Me.txtDeposit.Text = "txtDeposit"
        Me.txtDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(0, 144)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(528, 8)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(328, 560)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 24)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(432, 560)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 24)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 587)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(530, 20)
        Me.StatusBar1.TabIndex = 19
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 514
        '
        'txtBalance
        '
        Me.txtBalance.BackColor = System.Drawing.Color.White
        Me.txtBalance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBalance.Location = New System.Drawing.Point(352, 176)
        Me.txtBalance.MaxLength = 18
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.ReadOnly = True
        Me.txtBalance.Size = New System.Drawing.Size(88, 20)
        Me.txtBalance.TabIndex = 21
        Me.txtBalance.TabStop = False
        Me.txtBalance.Text = "txtBalance"
        Me.txtBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(352, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 16)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Balance"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(0, 384)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(528, 16)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Comments by Approval"
        '
        'rtxtCommentsSnr
        '
        Me.rtxtCommentsSnr.Location = New System.Drawing.Point(0, 400)
        Me.rtxtCommentsSnr.MaxLength = 65535
        Me.rtxtCommentsSnr.Name = "rtxtCommentsSnr"
        Me.rtxtCommentsSnr.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtxtCommentsSnr.Size = New System.Drawing.Size(528, 152)
        Me.rtxtCommentsSnr.TabIndex = 3
        Me.rtxtCommentsSnr.Text = "rtxtCommentsSnr"
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnNext.Location = New System.Drawing.Point(232, 560)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(88, 24)
        Me.btnNext.TabIndex = 24
        Me.btnNext.Text = "Next Client"
        '
        'btnPrev
        '
        Me.btnPrev.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrev.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrev.Location = New System.Drawing.Point(136, 560)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(88, 24)
        Me.btnPrev.TabIndex = 25
        Me.btnPrev.Text = "Prev Client"
        '
        'txtPaymentMethod
        '
        Me.txtPaymentMethod.BackColor = System.Drawing.Color.White
        Me.txtPaymentMethod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPaymentMethod.Location = New System.Drawing.Point(0, 56)
        Me.txtPaymentMethod.MaxLength = 18
        Me.txtPaymentMethod.Name = "txtPaymentMethod"
        Me.txtPaymentMethod.ReadOnly = True
        Me.txtPaymentMethod.Size = New System.Drawing.Size(112, 20)
        Me.txtPaymentMethod.TabIndex = 27
        Me.txtPaymentMethod.TabStop = False
        Me.txtPaymentMethod.Text = "txtPaymentMethod"
        Me.txtPaymentMethod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(0, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(112, 16)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Payment Method"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPhone
        '
        Me.txtPhone.BackColor = System.Drawing.Color.White
        Me.txtPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPhone.Location = New System.Drawing.Point(112, 56)
        Me.txtPhone.MaxLength = 100
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.ReadOnly = True
        Me.txtPhone.Size = New System.Drawing.Size(128, 20)
        Me.txtPhone.TabIndex = 31
        Me.txtPhone.TabStop = False
        Me.txtPhone.Text = "txtPhone"
        '
        'txtPaymentContact
        '
        Me.txtPaymentContact.BackColor = System.Drawing.Color.White
        Me.txtPaymentContact.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPaymentContact.Location = New System.Drawing.Point(368, 16)
        Me.txtPaymentContact.MaxLength = 6
        Me.txtPaymentContact.Name = "txtPaymentContact"
        Me.txtPaymentContact.ReadOnly = True
        Me.txtPaymentContact.Size = New System.Drawing.Size(160, 20)
        Me.txtPaymentContact.TabIndex = 29
        Me.txtPaymentContact.TabStop = False
        Me.txtPaymentContact.Text = "txtPaymentContact"
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(112, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(128, 16)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "Contact Phone No"
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(368, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 16)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "Contact person for payment"
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.White
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmail.Location = New System.Drawing.Point(368, 56)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ReadOnly = True
        Me.txtEmail.Size = New System.Drawing.Size(160, 20)
        Me.txtEmail.TabIndex = 33
        Me.txtEmail.TabStop = False
        Me.txtEmail.Text = "txtEmail"
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(368, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(160, 16)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Email "
        '
        'txtMobile
        '
        Me.txtMobile.BackColor = System.Drawing.Color.White
        Me.txtMobile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMobile.Location = New System.Drawing.Point(240, 56)
        Me.txtMobile.MaxLength = 100
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.ReadOnly = True
        Me.txtMobile.Size = New System.Drawing.Size(128, 20)
        Me.txtMobile.TabIndex = 35
        Me.txtMobile.TabStop = False
        Me.txtMobile.Text = "txtMobile"
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(240, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(128, 16)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "Mobile"
        '
        'txtPaymentNote
        '
        Me.txtPaymentNote.BackColor = System.Drawing.Color.White
        Me.txtPaymentNote.Location = New System.Drawing.Point(0, 96)
        Me.txtPaymentNote.MaxLength = 500
        Me.txtPaymentNote.Multiline = True
        Me.txtPaymentNote.Name = "txtPaymentNote"
        Me.txtPaymentNote.Size = New System.Drawing.Size(528, 48)
        Me.txtPaymentNote.TabIndex = 1
        Me.txtPaymentNote.TabStop = False
        Me.txtPaymentNote.Text = "txtPaymentNote"
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(0, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(528, 16)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "Note for Payment"
        '
        'frmOutstanding
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(530, 607)
        Me.Controls.Add(Me.txtPaymentNote)
        Me.Controls.Add(Me.txtMobile)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Me.txtPaymentContact)
        Me.Controls.Add(Me.txtPaymentMethod)
        Me.Controls.Add(Me.txtBalance)
        Me.Controls.Add(Me.txtDeposit)
        Me.Controls.Add(Me.txt90days)
        Me.Controls.Add(Me.txt60days)
        Me.Controls.Add(Me.txt30days)
        Me.Controls.Add(Me.txtCurrent)
        Me.Controls.Add(Me.txtClientName)
        Me.Controls.Add(Me.txtClientCode)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.rtxtCommentsSnr)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.rtxtComments)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOutstanding"
        Me.Text = "O.T.I.I.S - Outstanding Balance -"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
