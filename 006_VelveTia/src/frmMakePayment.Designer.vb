<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMakePayment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMakePayment))
        Me.chkPlatinumPlus = New System.Windows.Forms.CheckBox
        Me.chkPlatinum = New System.Windows.Forms.CheckBox
        Me.chkComm = New System.Windows.Forms.CheckBox
        Me.chkAddress = New System.Windows.Forms.CheckBox
        Me.chkMeeting = New System.Windows.Forms.CheckBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtAltLastname = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtAltFirstName = New System.Windows.Forms.TextBox
        Me.cboLanguage = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtAltCompanyName = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtMobile = New System.Windows.Forms.TextBox
        Me.txtContactPhone = New System.Windows.Forms.TextBox
        Me.txtAltAddressLine3 = New System.Windows.Forms.TextBox
        Me.txtAltAddressLine2 = New System.Windows.Forms.TextBox
        Me.txtAltAddressLine1 = New System.Windows.Forms.TextBox
        Me.txtPostCode = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtSetUpFee = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.chkVirtualSetUpFee = New System.Windows.Forms.CheckBox
        Me.chkOfficeSetUpFee = New System.Windows.Forms.CheckBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtDepositResult = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblCurrency2 = New System.Windows.Forms.Label
        Me.lblCurrency1 = New System.Windows.Forms.Label
        Me.chkDeposit = New System.Windows.Forms.CheckBox
        Me.txtDeposit = New System.Windows.Forms.TextBox
        Me.txtOffice = New System.Windows.Forms.TextBox
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.txtDiscount = New System.Windows.Forms.TextBox
        Me.txtTax = New System.Windows.Forms.TextBox
        Me.txtSubTotal = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.chkOffice = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtConfirmEmail = New System.Windows.Forms.TextBox
        Me.txtKatkanaName = New System.Windows.Forms.TextBox
        Me.lblKatakanaName = New System.Windows.Forms.Label
        Me.cboTitle = New System.Windows.Forms.ComboBox
        Me.txtHottdeskUsername = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cboBusinessType = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtCCPostCode = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.cboYear = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.cboState = New System.Windows.Forms.ComboBox
        Me.txtCardID = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.cboISOCountry = New System.Windows.Forms.ComboBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.cboCreditCardType = New System.Windows.Forms.ComboBox
        Me.cboMonth = New System.Windows.Forms.ComboBox
        Me.txtNameOnCard = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtCardNumber = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkPlatinumPlus
        '
        Me.chkPlatinumPlus.AutoSize = True
        Me.chkPlatinumPlus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPlatinumPlus.Location = New System.Drawing.Point(8, 24)
        Me.chkPlatinumPlus.Name = "chkPlatinumPlus"
        Me.chkPlatinumPlus.Size = New System.Drawing.Size(101, 18)
        Me.chkPlatinumPlus.TabIndex = 0
        Me.chkPlatinumPlus.Text = "Platinum Plus"
        Me.chkPlatinumPlus.UseVisualStyleBackColor = True
        '
        'chkPlatinum
        '
        Me.chkPlatinum.AutoSize = True
        Me.chkPlatinum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPlatinum.Location = New System.Drawing.Point(8, 48)
        Me.chkPlatinum.Name = "chkPlatinum"
        Me.chkPlatinum.Size = New System.Drawing.Size(74, 18)
        Me.chkPlatinum.TabIndex = 1
        Me.chkPlatinum.Text = "Platinum"
        Me.chkPlatinum.UseVisualStyleBackColor = True
        '
        'chkComm
        '
        Me.chkComm.AutoSize = True
        Me.chkComm.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkComm.Location = New System.Drawing.Point(8, 120)
        Me.chkComm.Name = "chkComm"
        Me.chkComm.Size = New System.Drawing.Size(113, 18)
        Me.chkComm.TabIndex = 4
        Me.chkComm.Text = "Communication"
        Me.chkComm.UseVisualStyleBackColor = True
        '
        'chkAddress
        '
        Me.chkAddress.AutoSize = True
        Me.chkAddress.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddress.Location = New System.Drawing.Point(8, 96)
        Me.chkAddress.Name = "chkAddress"
        Me.chkAddress.Size = New System.Drawing.Size(74, 18)
        Me.chkAddress.TabIndex = 3
        Me.chkAddress.Text = "Address"
        Me.chkAddress.UseVisualStyleBackColor = True
        '
        'chkMeeting
        '
        Me.chkMeeting.AutoSize = True
        Me.chkMeeting.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMeeting.Location = New System.Drawing.Point(8, 72)
        Me.chkMeeting.Name = "chkMeeting"
        Me.chkMeeting.Size = New System.Drawing.Size(71, 18)
        Me.chkMeeting.TabIndex = 2
        Me.chkMeeting.Text = "Meeting"
        Me.chkMeeting.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(8, 17)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(80, 17)
        Me.Label36.TabIndex = 61
        Me.Label36.Text = "Salutation:*"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(280, 17)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(184, 17)
        Me.Label21.TabIndex = 59
        Me.Label21.Text = "Last Name:(Alpha Numeric Only)*"
        '
        'txtAltLastname
        '
        Me.txtAltLastname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAltLastname.Location = New System.Drawing.Point(280, 34)
        Me.txtAltLastname.MaxLength = 50
        Me.txtAltLastname.Name = "txtAltLastname"
        Me.txtAltLastname.Size = New System.Drawing.Size(200, 20)
        Me.txtAltLastname.TabIndex = 12
        Me.txtAltLastname.Text = "txtAltLastname"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(88, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(192, 17)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "First Name:(Alpha Numeric Only) *"
        '
        'txtAltFirstName
        '
        Me.txtAltFirstName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAltFirstName.Location = New System.Drawing.Point(88, 34)
        Me.txtAltFirstName.MaxLength = 50
        Me.txtAltFirstName.Name = "txtAltFirstName"
        Me.txtAltFirstName.Size = New System.Drawing.Size(184, 20)
        Me.txtAltFirstName.TabIndex = 11
        Me.txtAltFirstName.Text = "txtAltFirstName"
        '
        'cboLanguage
        '
        Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLanguage.Location = New System.Drawing.Point(8, 208)
        Me.cboLanguage.Name = "cboLanguage"
        Me.cboLanguage.Size = New System.Drawing.Size(155, 22)
        Me.cboLanguage.TabIndex = 19
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 60)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 17)
        Me.Label13.TabIndex = 60
        Me.Label13.Text = "Company Name:*"
        '
        'txtAltCompanyName
        '
        Me.txtAltCompanyName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAltCompanyName.Location = New System.Drawing.Point(8, 78)
        Me.txtAltCompanyName.MaxLength = 100
        Me.txtAltCompanyName.Name = "txtAltCompanyName"
        Me.txtAltCompanyName.Size = New System.Drawing.Size(264, 20)
        Me.txtAltCompanyName.TabIndex = 13
        Me.txtAltCompanyName.Text = "txtAltCompanyName"
        '
        'txtEmail
        '
        Me.txtEmail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtEmail.Location = New System.Drawing.Point(8, 293)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(155, 20)
        Me.txtEmail.TabIndex = 23
        Me.txtEmail.Text = "txtEmail"
        '
        'txtMobile
        '
        Me.txtMobile.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMobile.Location = New System.Drawing.Point(8, 250)
        Me.txtMobile.MaxLength = 20
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.Size = New System.Drawing.Size(155, 20)
        Me.txtMobile.TabIndex = 21
        Me.txtMobile.Text = "txtMobile"
        '
        'txtContactPhone
        '
        Me.txtContactPhone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtContactPhone.Location = New System.Drawing.Point(166, 250)
        Me.txtContactPhone.MaxLength = 20
        Me.txtContactPhone.Name = "txtContactPhone"
        Me.txtContactPhone.Size = New System.Drawing.Size(155, 20)
        Me.txtContactPhone.TabIndex = 22
        Me.txtContactPhone.Text = "txtContactPhone"
        '
        'txtAltAddressLine3
        '
        Me.txtAltAddressLine3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAltAddressLine3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAltAddressLine3.Location = New System.Drawing.Point(8, 121)
        Me.txtAltAddressLine3.MaxLength = 100
        Me.txtAltAddressLine3.Multiline = True
        Me.txtAltAddressLine3.Name = "txtAltAddressLine3"
        Me.txtAltAddressLine3.Size = New System.Drawing.Size(472, 21)
        Me.txtAltAddressLine3.TabIndex = 15
        Me.txtAltAddressLine3.Text = "txtAltAddressLine3"
        '
        'txtAltAddressLine2
        '
        Me.txtAltAddressLine2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAltAddressLine2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAltAddressLine2.Location = New System.Drawing.Point(8, 164)
        Me.txtAltAddressLine2.MaxLength = 100
        Me.txtAltAddressLine2.Multiline = True
        Me.txtAltAddressLine2.Name = "txtAltAddressLine2"
        Me.txtAltAddressLine2.Size = New System.Drawing.Size(155, 21)
        Me.txtAltAddressLine2.TabIndex = 16
        Me.txtAltAddressLine2.Text = "txtAltAddressLine2"
        '
        'txtAltAddressLine1
        '
        Me.txtAltAddressLine1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAltAddressLine1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAltAddressLine1.Location = New System.Drawing.Point(166, 164)
        Me.txtAltAddressLine1.MaxLength = 100
        Me.txtAltAddressLine1.Multiline = True
        Me.txtAltAddressLine1.Name = "txtAltAddressLine1"
        Me.txtAltAddressLine1.Size = New System.Drawing.Size(155, 21)
        Me.txtAltAddressLine1.TabIndex = 17
        Me.txtAltAddressLine1.Text = "txtAltAddressLine1"
        '
        'txtPostCode
        '
        Me.txtPostCode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPostCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtPostCode.Location = New System.Drawing.Point(325, 164)
        Me.txtPostCode.MaxLength = 10
        Me.txtPostCode.Multiline = True
        Me.txtPostCode.Name = "txtPostCode"
        Me.txtPostCode.Size = New System.Drawing.Size(155, 21)
        Me.txtPostCode.TabIndex = 18
        Me.txtPostCode.Text = "txtPostCode"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtSetUpFee)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.chkVirtualSetUpFee)
        Me.GroupBox1.Controls.Add(Me.chkOfficeSetUpFee)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.txtDepositResult)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.lblCurrency2)
        Me.GroupBox1.Controls.Add(Me.lblCurrency1)
        Me.GroupBox1.Controls.Add(Me.chkDeposit)
        Me.GroupBox1.Controls.Add(Me.txtDeposit)
        Me.GroupBox1.Controls.Add(Me.txtOffice)
        Me.GroupBox1.Controls.Add(Me.txtTotal)
        Me.GroupBox1.Controls.Add(Me.txtDiscount)
        Me.GroupBox1.Controls.Add(Me.txtTax)
        Me.GroupBox1.Controls.Add(Me.txtSubTotal)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.chkOffice)
        Me.GroupBox1.Controls.Add(Me.chkPlatinum)
        Me.GroupBox1.Controls.Add(Me.chkPlatinumPlus)
        Me.GroupBox1.Controls.Add(Me.chkMeeting)
        Me.GroupBox1.Controls.Add(Me.chkComm)
        Me.GroupBox1.Controls.Add(Me.chkAddress)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(488, 192)
        Me.GroupBox1.TabIndex = 62
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Product Selections"
        '
        'txtSetUpFee
        '
        Me.txtSetUpFee.BackColor = System.Drawing.Color.White
        Me.txtSetUpFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSetUpFee.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtSetUpFee.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtSetUpFee.Location = New System.Drawing.Point(376, 64)
        Me.txtSetUpFee.MaxLength = 10
        Me.txtSetUpFee.Name = "txtSetUpFee"
        Me.txtSetUpFee.ReadOnly = True
        Me.txtSetUpFee.Size = New System.Drawing.Size(104, 20)
        Me.txtSetUpFee.TabIndex = 97
        Me.txtSetUpFee.Text = "txtSetUpFee"
        Me.txtSetUpFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(296, 64)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(60, 14)
        Me.Label25.TabIndex = 96
        Me.Label25.Text = "Set Up Fee"
        '
        'chkVirtualSetUpFee
        '
        Me.chkVirtualSetUpFee.AutoSize = True
        Me.chkVirtualSetUpFee.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVirtualSetUpFee.Location = New System.Drawing.Point(120, 96)
        Me.chkVirtualSetUpFee.Name = "chkVirtualSetUpFee"
        Me.chkVirtualSetUpFee.Size = New System.Drawing.Size(123, 18)
        Me.chkVirtualSetUpFee.TabIndex = 95
        Me.chkVirtualSetUpFee.Text = "Virtual Set Up Fee"
        Me.chkVirtualSetUpFee.UseVisualStyleBackColor = True
        '
        'chkOfficeSetUpFee
        '
        Me.chkOfficeSetUpFee.AutoSize = True
        Me.chkOfficeSetUpFee.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOfficeSetUpFee.Location = New System.Drawing.Point(120, 72)
        Me.chkOfficeSetUpFee.Name = "chkOfficeSetUpFee"
        Me.chkOfficeSetUpFee.Size = New System.Drawing.Size(119, 18)
        Me.chkOfficeSetUpFee.TabIndex = 94
        Me.chkOfficeSetUpFee.Text = "Office Set Up Fee"
        Me.chkOfficeSetUpFee.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(296, 110)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(187, 14)
        Me.Label24.TabIndex = 93
        Me.Label24.Text = "---------------------------------------------"
        '
        'txtDepositResult
        '
        Me.txtDepositResult.BackColor = System.Drawing.Color.White
        Me.txtDepositResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDepositResult.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtDepositResult.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtDepositResult.Location = New System.Drawing.Point(376, 128)
        Me.txtDepositResult.MaxLength = 10
        Me.txtDepositResult.Name = "txtDepositResult"
        Me.txtDepositResult.ReadOnly = True
        Me.txtDepositResult.Size = New System.Drawing.Size(104, 20)
        Me.txtDepositResult.TabIndex = 92
        Me.txtDepositResult.Text = "txtDepositResult"
        Me.txtDepositResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(296, 128)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(43, 14)
        Me.Label20.TabIndex = 91
        Me.Label20.Text = "Deposit"
        '
        'lblCurrency2
        '
        Me.lblCurrency2.AutoSize = True
        Me.lblCurrency2.Location = New System.Drawing.Point(256, 48)
        Me.lblCurrency2.Name = "lblCurrency2"
        Me.lblCurrency2.Size = New System.Drawing.Size(26, 14)
        Me.lblCurrency2.TabIndex = 90
        Me.lblCurrency2.Text = "JPY"
        '
        'lblCurrency1
        '
        Me.lblCurrency1.AutoSize = True
        Me.lblCurrency1.Location = New System.Drawing.Point(256, 24)
        Me.lblCurrency1.Name = "lblCurrency1"
        Me.lblCurrency1.Size = New System.Drawing.Size(26, 14)
        Me.lblCurrency1.TabIndex = 89
        Me.lblCurrency1.Text = "JPY"
        '
        'chkDeposit
        '
        Me.chkDeposit.AutoSize = True
        Me.chkDeposit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDeposit.Location = New System.Drawing.Point(120, 48)
        Me.chkDeposit.Name = "chkDeposit"
        Me.chkDeposit.Size = New System.Drawing.Size(68, 18)
        Me.chkDeposit.TabIndex = 7
        Me.chkDeposit.Text = "Deposit"
        Me.chkDeposit.UseVisualStyleBackColor = True
        '
        'txtDeposit
        '
        Me.txtDeposit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtDeposit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtDeposit.Location = New System.Drawing.Point(192, 48)
        Me.txtDeposit.MaxLength = 10
        Me.txtDeposit.Name = "txtDeposit"
        Me.txtDeposit.Size = New System.Drawing.Size(64, 20)
        Me.txtDeposit.TabIndex = 8
        Me.txtDeposit.Text = "txtDeposit"
        Me.txtDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOffice
        '
        Me.txtOffice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtOffice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtOffice.Location = New System.Drawing.Point(192, 24)
        Me.txtOffice.MaxLength = 10
        Me.txtOffice.Name = "txtOffice"
        Me.txtOffice.Size = New System.Drawing.Size(64, 20)
        Me.txtOffice.TabIndex = 6
        Me.txtOffice.Text = "txtOffice"
        Me.txtOffice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.White
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtTotal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtTotal.Location = New System.Drawing.Point(376, 160)
        Me.txtTotal.MaxLength = 10
        Me.txtTotal.Multiline = True
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(104, 21)
        Me.txtTotal.TabIndex = 2
        Me.txtTotal.Text = "txtTotal"
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDiscount
        '
        Me.txtDiscount.BackColor = System.Drawing.Color.White
        Me.txtDiscount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtDiscount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtDiscount.Location = New System.Drawing.Point(376, 40)
        Me.txtDiscount.MaxLength = 10
        Me.txtDiscount.Name = "txtDiscount"
        Me.txtDiscount.Size = New System.Drawing.Size(104, 20)
        Me.txtDiscount.TabIndex = 9
        Me.txtDiscount.Text = "txtDiscount"
        Me.txtDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTax
        '
        Me.txtTax.BackColor = System.Drawing.Color.White
        Me.txtTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtTax.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtTax.Location = New System.Drawing.Point(376, 88)
        Me.txtTax.MaxLength = 10
        Me.txtTax.Name = "txtTax"
        Me.txtTax.ReadOnly = True
        Me.txtTax.Size = New System.Drawing.Size(104, 20)
        Me.txtTax.TabIndex = 80
        Me.txtTax.Text = "txtTax"
        Me.txtTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSubTotal
        '
        Me.txtSubTotal.BackColor = System.Drawing.Color.White
        Me.txtSubTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtSubTotal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtSubTotal.Location = New System.Drawing.Point(376, 15)
        Me.txtSubTotal.MaxLength = 10
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.Size = New System.Drawing.Size(104, 20)
        Me.txtSubTotal.TabIndex = 79
        Me.txtSubTotal.Text = "txtSubTotal"
        Me.txtSubTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(296, 144)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(187, 14)
        Me.Label22.TabIndex = 70
        Me.Label22.Text = "---------------------------------------------"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(296, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(78, 13)
        Me.Label15.TabIndex = 69
        Me.Label15.Text = "Discount (%)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(296, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 14)
        Me.Label14.TabIndex = 68
        Me.Label14.Text = "Sub Total"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(296, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 14)
        Me.Label12.TabIndex = 67
        Me.Label12.Text = "Tax"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(296, 164)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 14)
        Me.Label10.TabIndex = 66
        Me.Label10.Text = "TOTAL PRICE"
        '
        'chkOffice
        '
        Me.chkOffice.AutoSize = True
        Me.chkOffice.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOffice.Location = New System.Drawing.Point(120, 24)
        Me.chkOffice.Name = "chkOffice"
        Me.chkOffice.Size = New System.Drawing.Size(54, 18)
        Me.chkOffice.TabIndex = 5
        Me.chkOffice.Text = "Suite"
        Me.chkOffice.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.txtConfirmEmail)
        Me.GroupBox2.Controls.Add(Me.txtKatkanaName)
        Me.GroupBox2.Controls.Add(Me.lblKatakanaName)
        Me.GroupBox2.Controls.Add(Me.cboTitle)
        Me.GroupBox2.Controls.Add(Me.txtHottdeskUsername)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.cboBusinessType)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.cboLanguage)
        Me.GroupBox2.Controls.Add(Me.txtEmail)
        Me.GroupBox2.Controls.Add(Me.txtContactPhone)
        Me.GroupBox2.Controls.Add(Me.txtAltAddressLine3)
        Me.GroupBox2.Controls.Add(Me.txtMobile)
        Me.GroupBox2.Controls.Add(Me.txtAltAddressLine2)
        Me.GroupBox2.Controls.Add(Me.txtAltAddressLine1)
        Me.GroupBox2.Controls.Add(Me.txtAltCompanyName)
        Me.GroupBox2.Controls.Add(Me.txtPostCode)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.txtAltFirstName)
        Me.GroupBox2.Controls.Add(Me.txtAltLastname)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 192)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(488, 322)
        Me.GroupBox2.TabIndex = 63
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Client Details"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(200, 276)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 17)
        Me.Label23.TabIndex = 80
        Me.Label23.Text = "Confirm Email:*"
        '
        'txtConfirmEmail
        '
        Me.txtConfirmEmail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtConfirmEmail.Location = New System.Drawing.Point(166, 292)
        Me.txtConfirmEmail.MaxLength = 100
        Me.txtConfirmEmail.Name = "txtConfirmEmail"
        Me.txtConfirmEmail.Size = New System.Drawing.Size(155, 20)
        Me.txtConfirmEmail.TabIndex = 24
        Me.txtConfirmEmail.Text = "txtConfirmEmail"
        '
        'txtKatkanaName
        '
        Me.txtKatkanaName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtKatkanaName.Location = New System.Drawing.Point(280, 78)
        Me.txtKatkanaName.MaxLength = 100
        Me.txtKatkanaName.Name = "txtKatkanaName"
        Me.txtKatkanaName.Size = New System.Drawing.Size(200, 20)
        Me.txtKatkanaName.TabIndex = 14
        Me.txtKatkanaName.Text = "txtKatkanaName"
        '
        'lblKatakanaName
        '
        Me.lblKatakanaName.Location = New System.Drawing.Point(280, 60)
        Me.lblKatakanaName.Name = "lblKatakanaName"
        Me.lblKatakanaName.Size = New System.Drawing.Size(152, 17)
        Me.lblKatakanaName.TabIndex = 78
        Me.lblKatakanaName.Text = "Company Name (Katakana) *"
        '
        'cboTitle
        '
        Me.cboTitle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTitle.Items.AddRange(New Object() {"- Select -", "Miss", "Mr", "Mrs", "Ms"})
        Me.cboTitle.Location = New System.Drawing.Point(8, 34)
        Me.cboTitle.Name = "cboTitle"
        Me.cboTitle.Size = New System.Drawing.Size(72, 22)
        Me.cboTitle.TabIndex = 10
        '
        'txtHottdeskUsername
        '
        Me.txtHottdeskUsername.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtHottdeskUsername.Location = New System.Drawing.Point(325, 210)
        Me.txtHottdeskUsername.MaxLength = 20
        Me.txtHottdeskUsername.Name = "txtHottdeskUsername"
        Me.txtHottdeskUsername.Size = New System.Drawing.Size(155, 20)
        Me.txtHottdeskUsername.TabIndex = 25
        Me.txtHottdeskUsername.Text = "txtHottdeskUsername"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(327, 190)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(128, 17)
        Me.Label16.TabIndex = 75
        Me.Label16.Text = "Hottdesk Username:*"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(200, 233)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 17)
        Me.Label9.TabIndex = 73
        Me.Label9.Text = "Phone:*"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 233)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 17)
        Me.Label8.TabIndex = 72
        Me.Label8.Text = "Mobile:*"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(163, 190)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 17)
        Me.Label7.TabIndex = 71
        Me.Label7.Text = "Industry Type:*"
        '
        'cboBusinessType
        '
        Me.cboBusinessType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBusinessType.Location = New System.Drawing.Point(166, 208)
        Me.cboBusinessType.Name = "cboBusinessType"
        Me.cboBusinessType.Size = New System.Drawing.Size(155, 22)
        Me.cboBusinessType.TabIndex = 20
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 276)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 17)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "Email:*"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(163, 148)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 17)
        Me.Label3.TabIndex = 68
        Me.Label3.Text = "Country"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(322, 148)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 17)
        Me.Label4.TabIndex = 67
        Me.Label4.Text = "PostCode:*"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 17)
        Me.Label5.TabIndex = 66
        Me.Label5.Text = "Address:*"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 148)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 17)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "City:*"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 190)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 17)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "Language:*"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtCCPostCode)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.cboYear)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.cboState)
        Me.GroupBox3.Controls.Add(Me.txtCardID)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label52)
        Me.GroupBox3.Controls.Add(Me.cboISOCountry)
        Me.GroupBox3.Controls.Add(Me.Label53)
        Me.GroupBox3.Controls.Add(Me.cboCreditCardType)
        Me.GroupBox3.Controls.Add(Me.cboMonth)
        Me.GroupBox3.Controls.Add(Me.txtNameOnCard)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.txtCardNumber)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 520)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(488, 144)
        Me.GroupBox3.TabIndex = 64
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Payment Details"
        '
        'txtCCPostCode
        '
        Me.txtCCPostCode.Location = New System.Drawing.Point(336, 116)
        Me.txtCCPostCode.MaxLength = 20
        Me.txtCCPostCode.Name = "txtCCPostCode"
        Me.txtCCPostCode.Size = New System.Drawing.Size(144, 20)
        Me.txtCCPostCode.TabIndex = 111
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(336, 97)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 16)
        Me.Label26.TabIndex = 115
        Me.Label26.Text = "PostCode"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboYear
        '
        Me.cboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYear.Location = New System.Drawing.Point(272, 34)
        Me.cboYear.Name = "cboYear"
        Me.cboYear.Size = New System.Drawing.Size(56, 22)
        Me.cboYear.TabIndex = 28
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(214, 101)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(130, 16)
        Me.Label27.TabIndex = 114
        Me.Label27.Text = "State"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboState
        '
        Me.cboState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboState.Location = New System.Drawing.Point(216, 116)
        Me.cboState.Name = "cboState"
        Me.cboState.Size = New System.Drawing.Size(112, 22)
        Me.cboState.TabIndex = 112
        '
        'txtCardID
        '
        Me.txtCardID.Location = New System.Drawing.Point(336, 34)
        Me.txtCardID.MaxLength = 4
        Me.txtCardID.Name = "txtCardID"
        Me.txtCardID.Size = New System.Drawing.Size(72, 20)
        Me.txtCardID.TabIndex = 29
        Me.txtCardID.Text = "txtCardID"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(8, 101)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(153, 16)
        Me.Label28.TabIndex = 113
        Me.Label28.Text = "Card Issued Country"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(336, 17)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(144, 17)
        Me.Label52.TabIndex = 83
        Me.Label52.Text = "Card Verification Number:*"
        '
        'cboISOCountry
        '
        Me.cboISOCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboISOCountry.Location = New System.Drawing.Point(8, 116)
        Me.cboISOCountry.Name = "cboISOCountry"
        Me.cboISOCountry.Size = New System.Drawing.Size(200, 22)
        Me.cboISOCountry.TabIndex = 110
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(216, 17)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(72, 17)
        Me.Label53.TabIndex = 84
        Me.Label53.Text = "Expiry Date:*"
        '
        'cboCreditCardType
        '
        Me.cboCreditCardType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCreditCardType.Location = New System.Drawing.Point(8, 34)
        Me.cboCreditCardType.Name = "cboCreditCardType"
        Me.cboCreditCardType.Size = New System.Drawing.Size(200, 22)
        Me.cboCreditCardType.TabIndex = 26
        '
        'cboMonth
        '
        Me.cboMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMonth.Location = New System.Drawing.Point(216, 34)
        Me.cboMonth.Name = "cboMonth"
        Me.cboMonth.Size = New System.Drawing.Size(56, 22)
        Me.cboMonth.TabIndex = 27
        '
        'txtNameOnCard
        '
        Me.txtNameOnCard.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNameOnCard.Location = New System.Drawing.Point(216, 78)
        Me.txtNameOnCard.MaxLength = 100
        Me.txtNameOnCard.Name = "txtNameOnCard"
        Me.txtNameOnCard.Size = New System.Drawing.Size(264, 20)
        Me.txtNameOnCard.TabIndex = 31
        Me.txtNameOnCard.Text = "txtNameOnCard"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(216, 60)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(96, 17)
        Me.Label19.TabIndex = 81
        Me.Label19.Text = "Name on Card:*"
        '
        'txtCardNumber
        '
        Me.txtCardNumber.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCardNumber.Location = New System.Drawing.Point(8, 78)
        Me.txtCardNumber.MaxLength = 16
        Me.txtCardNumber.Name = "txtCardNumber"
        Me.txtCardNumber.Size = New System.Drawing.Size(200, 20)
        Me.txtCardNumber.TabIndex = 30
        Me.txtCardNumber.Text = "txtCardNumber"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 60)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(96, 17)
        Me.Label18.TabIndex = 79
        Me.Label18.Text = "Card Number:*"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 17)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(136, 17)
        Me.Label17.TabIndex = 77
        Me.Label17.Text = "Credit Card Type:*"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 702)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(489, 22)
        Me.StatusBar1.SizingGrip = False
        Me.StatusBar1.TabIndex = 78
        Me.StatusBar1.Text = "StatusBar2"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 390
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.StatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Text = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 99
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(392, 670)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 26)
        Me.btnCancel.TabIndex = 25
        Me.btnCancel.Text = "&Cancel"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(296, 670)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 26)
        Me.btnOK.TabIndex = 24
        Me.btnOK.Text = "&Make Payment"
        '
        'frmMakePayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(489, 724)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMakePayment"
        Me.Text = "O.T.I.I.S - New Client Credit Card Payment -"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkPlatinumPlus As System.Windows.Forms.CheckBox
    Friend WithEvents chkPlatinum As System.Windows.Forms.CheckBox
    Friend WithEvents chkComm As System.Windows.Forms.CheckBox
    Friend WithEvents chkAddress As System.Windows.Forms.CheckBox
    Friend WithEvents chkMeeting As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtAltLastname As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtAltFirstName As System.Windows.Forms.TextBox
    Friend WithEvents cboLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtAltCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtMobile As System.Windows.Forms.TextBox
    Friend WithEvents txtContactPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtAltAddressLine3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAltAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAltAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPostCode As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkOffice As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboBusinessType As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtHottdeskUsername As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNameOnCard As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtCardNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cboYear As System.Windows.Forms.ComboBox
    Friend WithEvents txtCardID As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents cboCreditCardType As System.Windows.Forms.ComboBox
    Friend WithEvents cboMonth As System.Windows.Forms.ComboBox
    Friend WithEvents cboTitle As System.Windows.Forms.ComboBox
    Friend WithEvents txtKatkanaName As System.Windows.Forms.TextBox
    Friend WithEvents lblKatakanaName As System.Windows.Forms.Label
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtDiscount As System.Windows.Forms.TextBox
    Friend WithEvents txtTax As System.Windows.Forms.TextBox
    Friend WithEvents txtSubTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtOffice As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtConfirmEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtDeposit As System.Windows.Forms.TextBox
    Friend WithEvents chkDeposit As System.Windows.Forms.CheckBox
    Friend WithEvents lblCurrency2 As System.Windows.Forms.Label
    Friend WithEvents lblCurrency1 As System.Windows.Forms.Label
    Friend WithEvents txtDepositResult As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents chkOfficeSetUpFee As System.Windows.Forms.CheckBox
    Friend WithEvents chkVirtualSetUpFee As System.Windows.Forms.CheckBox
    Friend WithEvents txtSetUpFee As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtCCPostCode As System.Windows.Forms.TextBox
    Friend WithEvents cboState As System.Windows.Forms.ComboBox
    Friend WithEvents cboISOCountry As System.Windows.Forms.ComboBox

End Class
