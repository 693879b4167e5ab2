Partial Class frmAddress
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddress))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtSiteName = New System.Windows.Forms.TextBox
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.txtClientCode = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tbpPrimary = New System.Windows.Forms.TabPage
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtFax = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtAltName = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtAltAddressLine3 = New System.Windows.Forms.TextBox
        Me.txtAltAddressLine2 = New System.Windows.Forms.TextBox
        Me.txtAddressLine3 = New System.Windows.Forms.TextBox
        Me.txtAddressLine2 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtAltAddressLine1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtAddressLine1 = New System.Windows.Forms.TextBox
        Me.label20 = New System.Windows.Forms.Label
        Me.txtPostCode = New System.Windows.Forms.TextBox
        Me.tbpInvoice = New System.Windows.Forms.TabPage
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtInvEmail = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtInvFax = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtAltInvName = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtInvName = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtAltInvAddress3 = New System.Windows.Forms.TextBox
        Me.txtAltInvAddress2 = New System.Windows.Forms.TextBox
        Me.txtInvAddress3 = New System.Windows.Forms.TextBox
        Me.txtInvAddress2 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtAltInvAddress1 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtInvAddress1 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtInvPostCode = New System.Windows.Forms.TextBox
        Me.tbpMail = New System.Windows.Forms.TabPage
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtAltMailLine3 = New System.Windows.Forms.TextBox
        Me.txtAltMailLine2 = New System.Windows.Forms.TextBox
        Me.txtMailLine3 = New System.Windows.Forms.TextBox
        Me.txtMailLine2 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtAltMailLine1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtMailLine1 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtMailPostCode = New System.Windows.Forms.TextBox
        Me.txtMailName = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtAltMailName = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.btnCopy = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tbpPrimary.SuspendLayout()
        Me.tbpInvoice.SuspendLayout()
        Me.tbpMail.SuspendLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtPhone)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtSiteName)
        Me.GroupBox1.Controls.Add(Me.txtCompanyName)
        Me.GroupBox1.Controls.Add(Me.txtClientCode)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(336, 112)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Client Details"
        '
        'txtPhone
        '
        Me.txtPhone.BackColor = System.Drawing.Color.White
        Me.txtPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPhone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPhone.Location = New System.Drawing.Point(96, 64)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.ReadOnly = True
        Me.txtPhone.Size = New System.Drawing.Size(232, 20)
        Me.txtPhone.TabIndex = 7
        Me.txtPhone.TabStop = False
        Me.txtPhone.Text = "txtPhone"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 16)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Phone No"
        '
        'txtSiteName
        '
        Me.txtSiteName.BackColor = System.Drawing.Color.White
        Me.txtSiteName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSiteName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSiteName.Location = New System.Drawing.Point(96, 88)
        Me.txtSiteName.Name = "txtSiteName"
        Me.txtSiteName.ReadOnly = True
        Me.txtSiteName.Size = New System.Drawing.Size(232, 20)
        Me.txtSiteName.TabIndex = 5
        Me.txtSiteName.TabStop = False
        Me.txtSiteName.Text = "txtSiteName"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BackColor = System.Drawing.Color.White
        Me.txtCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCompanyName.Location = New System.Drawing.Point(96, 40)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.ReadOnly = True
        Me.txtCompanyName.Size = New System.Drawing.Size(232, 20)
        Me.txtCompanyName.TabIndex = 4
        Me.txtCompanyName.TabStop = False
        Me.txtCompanyName.Text = "txtCompanyName"
        '
        'txtClientCode
        '
        Me.txtClientCode.BackColor = System.Drawing.Color.White
        Me.txtClientCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClientCode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtClientCode.Location = New System.Drawing.Point(96, 16)
        Me.txtClientCode.Name = "txtClientCode"
        Me.txtClientCode.ReadOnly = True
        Me.txtClientCode.Size = New System.Drawing.Size(232, 20)
        Me.txtClientCode.TabIndex = 3
        Me.txtClientCode.TabStop = False
        Me.txtClientCode.Text = "txtClientCode"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Site Name"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Company Name"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Client Code"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tbpPrimary)
        Me.TabControl1.Controls.Add(Me.tbpInvoice)
        Me.TabControl1.Controls.Add(Me.tbpMail)
        Me.TabControl1.Location = New System.Drawing.Point(0, 112)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(336, 312)
        Me.TabControl1.TabIndex = 67
        '
        'tbpPrimary
        '
        Me.tbpPrimary.Controls.Add(Me.Label13)
        Me.tbpPrimary.Controls.Add(Me.txtEmail)
        Me.tbpPrimary.Controls.Add(Me.Label14)
        Me.tbpPrimary.Controls.Add(Me.txtFax)
        Me.tbpPrimary.Controls.Add(Me.Label12)
        Me.tbpPrimary.Controls.Add(Me.txtAltName)
        Me.tbpPrimary.Controls.Add(Me.Label10)
        Me.tbpPrimary.Controls.Add(Me.txtName)
        Me.tbpPrimary.Controls.Add(Me.Label4)
        Me.tbpPrimary.Controls.Add(Me.txtAltAddressLine3)
        Me.tbpPrimary.Controls.Add(Me.txtAltAddressLine2)
        Me.tbpPrimary.Controls.Add(Me.txtAddressLine3)
        Me.tbpPrimary.Controls.Add(Me.txtAddressLine2)
        Me.tbpPrimary.Controls.Add(Me.Label15)
        Me.tbpPrimary.Controls.Add(Me.txtAltAddressLine1)
        Me.tbpPrimary.Controls.Add(Me.Label5)
        Me.tbpPrimary.Controls.Add(Me.txtAddressLine1)
        Me.tbpPrimary.Controls.Add(Me.label20)
        Me.tbpPrimary.Controls.Add(Me.txtPostCode)
        Me.tbpPrimary.Location = New System.Drawing.Point(4, 23)
        Me.tbpPrimary.Name = "tbpPrimary"
        Me.tbpPrimary.Size = New System.Drawing.Size(328, 285)
        Me.tbpPrimary.TabIndex = 2
        Me.tbpPrimary.Text = "Primary Address"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 264)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 16)
        Me.Label13.TabIndex = 107
        Me.Label13.Text = "Email "
        '
        'txtEmail
        '
        Me.txtEmail.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtEmail.Location = New System.Drawing.Point(80, 256)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Multiline = True
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ReadOnly = True
        Me.txtEmail.Size = New System.Drawing.Size(240, 24)
        Me.txtEmail.TabIndex = 106
        Me.txtEmail.Text = "txtEmail"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 240)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 16)
        Me.Label14.TabIndex = 105
        Me.Label14.Text = "Fax No"
        '
        'txtFax
        '
        Me.txtFax.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtFax.Location = New System.Drawing.Point(80, 232)
        Me.txtFax.MaxLength = 20
        Me.txtFax.Multiline = True
        Me.txtFax.Name = "txtFax"
        Me.txtFax.ReadOnly = True
        Me.txtFax.Size = New System.Drawing.Size(240, 24)
        Me.txtFax.TabIndex = 104
        Me.txtFax.Text = "txtFax"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 216)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 16)
        Me.Label12.TabIndex = 103
        Me.Label12.Text = "(Local)"
        '
        'txtAltName
        '
        Me.txtAltName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAltName.Location = New System.Drawing.Point(80, 208)
        Me.txtAltName.MaxLength = 100
        Me.txtAltName.Multiline = True
        Me.txtAltName.Name = "txtAltName"
        Me.txtAltName.ReadOnly = True
        Me.txtAltName.Size = New System.Drawing.Size(240, 24)
        Me.txtAltName.TabIndex = 102
        Me.txtAltName.Text = "txtAltName"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 192)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 16)
        Me.Label10.TabIndex = 101
        Me.Label10.Text = "Name"
        '
        'txtName
        '
        Me.txtName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtName.Location = New System.Drawing.Point(80, 184)
        Me.txtName.MaxLength = 100
        Me.txtName.Multiline = True
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(240, 24)
        Me.txtName.TabIndex = 100
        Me.txtName.Text = "txtName"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 99
        Me.Label4.Text = "Address"
        '
        'txtAltAddressLine3
        '
        Me.txtAltAddressLine3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAltAddressLine3.Location = New System.Drawing.Point(80, 136)
        Me.txtAltAddressLine3.MaxLength = 200
        Me.txtAltAddressLine3.Multiline = True
        Me.txtAltAddressLine3.Name = "txtAltAddressLine3"
        Me.txtAltAddressLine3.ReadOnly = True
        Me.txtAltAddressLine3.Size = New System.Drawing.Size(240, 24)
        Me.txtAltAddressLine3.TabIndex = 94
        Me.txtAltAddressLine3.Text = "txtAltAddressLine3"
        '
        'txtAltAddressLine2
        '
        Me.txtAltAddressLine2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAltAddressLine2.Location = New System.Drawing.Point(80, 112)
        Me.txtAltAddressLine2.MaxLength = 200
        Me.txtAltAddressLine2.Multiline = True
        Me.txtAltAddressLine2.Name = "txtAltAddressLine2"
        Me.txtAltAddressLine2.ReadOnly = True
        Me.txtAltAddressLine2.Size = New System.Drawing.Size(240, 24)
        Me.txtAltAddressLine2.TabIndex = 93
        Me.txtAltAddressLine2.Text = "txtAltAddressLine2"
        '
        'txtAddressLine3
        '
        Me.txtAddressLine3.Location = New System.Drawing.Point(80, 56)
        Me.txtAddressLine3.MaxLength = 200
        Me.txtAddressLine3.Multiline = True
        Me.txtAddressLine3.Name = "txtAddressLine3"
        Me.txtAddressLine3.ReadOnly = True
        Me.txtAddressLine3.Size = New System.Drawing.Size(240, 24)
        Me.txtAddressLine3.TabIndex = 91
        Me.txtAddressLine3.Text = "txtAddressLine3"
        '
        'txtAddressLine2
        '
        Me.txtAddressLine2.Location = New System.Drawing.Point(80, 32)
        Me.txtAddressLine2.MaxLength = 200
        Me.txtAddressLine2.Multiline = True
        Me.txtAddressLine2.Name = "txtAddressLine2"
        Me.txtAddressLine2.ReadOnly = True
        Me.txtAddressLine2.Size = New System.Drawing.Size(240, 24)
        Me.txtAddressLine2.TabIndex = 90
        Me.txtAddressLine2.Text = "txtAddressLine2"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 16)
        Me.Label15.TabIndex = 97
        Me.Label15.Text = "(Local)"
        '
        'txtAltAddressLine1
        '
        Me.txtAltAddressLine1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAltAddressLine1.Location = New System.Drawing.Point(80, 88)
        Me.txtAltAddressLine1.MaxLength = 200
        Me.txtAltAddressLine1.Multiline = True
        Me.txtAltAddressLine1.Name = "txtAltAddressLine1"
        Me.txtAltAddressLine1.ReadOnly = True
        Me.txtAltAddressLine1.Size = New System.Drawing.Size(240, 24)
        Me.txtAltAddressLine1.TabIndex = 92
        Me.txtAltAddressLine1.Text = "txtAltAddressLine1"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 16)
        Me.Label5.TabIndex = 96
        Me.Label5.Text = "Address"
        '
        'txtAddressLine1
        '
        Me.txtAddressLine1.Location = New System.Drawing.Point(80, 8)
        Me.txtAddressLine1.MaxLength = 200
        Me.txtAddressLine1.Multiline = True
        Me.txtAddressLine1.Name = "txtAddressLine1"
        Me.txtAddressLine1.ReadOnly = True
        Me.txtAddressLine1.Size = New System.Drawing.Size(240, 24)
        Me.txtAddressLine1.TabIndex = 89
        Me.txtAddressLine1.Text = "txtAddressLine1"
        '
        'label20
        '
        Me.label20.Location = New System.Drawing.Point(8, 168)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(64, 16)
        Me.label20.TabIndex = 98
        Me.label20.Text = "Post Code"
        '
        'txtPostCode
        '
        Me.txtPostCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtPostCode.Location = New System.Drawing.Point(80, 160)
        Me.txtPostCode.MaxLength = 20
        Me.txtPostCode.Multiline = True
        Me.txtPostCode.Name = "txtPostCode"
        Me.txtPostCode.ReadOnly = True
        Me.txtPostCode.Size = New System.Drawing.Size(240, 24)
        Me.txtPostCode.TabIndex = 95
        Me.txtPostCode.Text = "txtPostCode"
        '
        'tbpInvoice
        '
        Me.tbpInvoice.Controls.Add(Me.Label18)
        Me.tbpInvoice.Controls.Add(Me.txtInvEmail)
        Me.tbpInvoice.Controls.Add(Me.Label19)
        Me.tbpInvoice.Controls.Add(Me.txtInvFax)
        Me.tbpInvoice.Controls.Add(Me.Label21)
        Me.tbpInvoice.Controls.Add(Me.txtAltInvName)
        Me.tbpInvoice.Controls.Add(Me.Label22)
        Me.tbpInvoice.Controls.Add(Me.txtInvName)
        Me.tbpInvoice.Controls.Add(Me.Label23)
        Me.tbpInvoice.Controls.Add(Me.txtAltInvAddress3)
        Me.tbpInvoice.Controls.Add(Me.txtAltInvAddress2)
        Me.tbpInvoice.Controls.Add(Me.txtInvAddress3)
        Me.tbpInvoice.Controls.Add(Me.txtInvAddress2)
        Me.tbpInvoice.Controls.Add(Me.Label24)
        Me.tbpInvoice.Controls.Add(Me.txtAltInvAddress1)
        Me.tbpInvoice.Controls.Add(Me.Label25)
        Me.tbpInvoice.Controls.Add(Me.txtInvAddress1)
        Me.tbpInvoice.Controls.Add(Me.Label26)
        Me.tbpInvoice.Controls.Add(Me.txtInvPostCode)
        Me.tbpInvoice.Location = New System.Drawing.Point(4, 22)
        Me.tbpInvoice.Name = "tbpInvoice"
        Me.tbpInvoice.Size = New System.Drawing.Size(328, 286)
        Me.tbpInvoice.TabIndex = 0
        Me.tbpInvoice.Text = "Invoice/Delivery"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 263)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 16)
        Me.Label18.TabIndex = 126
        Me.Label18.Text = "Email "
        '
        'txtInvEmail
        '
        Me.txtInvEmail.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtInvEmail.Location = New System.Drawing.Point(80, 255)
        Me.txtInvEmail.MaxLength = 100
        Me.txtInvEmail.Multiline = True
        Me.txtInvEmail.Name = "txtInvEmail"
        Me.txtInvEmail.ReadOnly = True
        Me.txtInvEmail.Size = New System.Drawing.Size(240, 24)
        Me.txtInvEmail.TabIndex = 125
        Me.txtInvEmail.Text = "txtInvEmail"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 239)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 16)
        Me.Label19.TabIndex = 124
        Me.Label19.Text = "Fax No"
        '
        'txtInvFax
        '
        Me.txtInvFax.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtInvFax.Location = New System.Drawing.Point(80, 231)
        Me.txtInvFax.MaxLength = 20
        Me.txtInvFax.Multiline = True
        Me.txtInvFax.Name = "txtInvFax"
        Me.txtInvFax.ReadOnly = True
        Me.txtInvFax.Size = New System.Drawing.Size(240, 24)
        Me.txtInvFax.TabIndex = 123
        Me.txtInvFax.Text = "txtInvFax"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 215)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 16)
        Me.Label21.TabIndex = 122
        Me.Label21.Text = "(Local)"
        '
        'txtAltInvName
        '
        Me.txtAltInvName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAltInvName.Location = New System.Drawing.Point(80, 207)
        Me.txtAltInvName.MaxLength = 100
        Me.txtAltInvName.Multiline = True
        Me.txtAltInvName.Name = "txtAltInvName"
        Me.txtAltInvName.ReadOnly = True
        Me.txtAltInvName.Size = New System.Drawing.Size(240, 24)
        Me.txtAltInvName.TabIndex = 121
        Me.txtAltInvName.Text = "txtAltInvName"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(8, 191)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(72, 16)
        Me.Label22.TabIndex = 120
        Me.Label22.Text = "Name"
        '
        'txtInvName
        '
        Me.txtInvName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtInvName.Location = New System.Drawing.Point(80, 183)
        Me.txtInvName.MaxLength = 100
        Me.txtInvName.Multiline = True
        Me.txtInvName.Name = "txtInvName"
        Me.txtInvName.ReadOnly = True
        Me.txtInvName.Size = New System.Drawing.Size(240, 24)
        Me.txtInvName.TabIndex = 119
        Me.txtInvName.Text = "txtInvName"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(8, 95)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 16)
        Me.Label23.TabIndex = 118
        Me.Label23.Text = "Address"
        '
        'txtAltInvAddress3
        '
        Me.txtAltInvAddress3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAltInvAddress3.Location = New System.Drawing.Point(80, 135)
        Me.txtAltInvAddress3.MaxLength = 100
        Me.txtAltInvAddress3.Multiline = True
        Me.txtAltInvAddress3.Name = "txtAltInvAddress3"
        Me.txtAltInvAddress3.ReadOnly = True
        Me.txtAltInvAddress3.Size = New System.Drawing.Size(240, 24)
        Me.txtAltInvAddress3.TabIndex = 113
        Me.txtAltInvAddress3.Text = "txtAltInvAddress3"
        '
        'txtAltInvAddress2
        '
        Me.txtAltInvAddress2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAltInvAddress2.Location = New System.Drawing.Point(80, 111)
        Me.txtAltInvAddress2.MaxLength = 100
        Me.txtAltInvAddress2.Multiline = True
        Me.txtAltInvAddress2.Name = "txtAltInvAddress2"
        Me.txtAltInvAddress2.ReadOnly = True
        Me.txtAltInvAddress2.Size = New System.Drawing.Size(240, 24)
        Me.txtAltInvAddress2.TabIndex = 112
        Me.txtAltInvAddress2.Text = "txtAltInvAddress2"
        '
        'txtInvAddress3
        '
        Me.txtInvAddress3.Location = New System.Drawing.Point(80, 55)
        Me.txtInvAddress3.MaxLength = 100
        Me.txtInvAddress3.Multiline = True
        Me.txtInvAddress3.Name = "txtInvAddress3"
        Me.txtInvAddress3.ReadOnly = True
        Me.txtInvAddress3.Size = New System.Drawing.Size(240, 24)
        Me.txtInvAddress3.TabIndex = 110
        Me.txtInvAddress3.Text = "txtInvAddress3"
        '
        'txtInvAddress2
        '
        Me.txtInvAddress2.Location = New System.Drawing.Point(80, 31)
        Me.txtInvAddress2.MaxLength = 100
        Me.txtInvAddress2.Multiline = True
        Me.txtInvAddress2.Name = "txtInvAddress2"
        Me.txtInvAddress2.ReadOnly = True
        Me.txtInvAddress2.Size = New System.Drawing.Size(240, 24)
        Me.txtInvAddress2.TabIndex = 109
        Me.txtInvAddress2.Text = "txtInvAddress2"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 79)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 16)
        Me.Label24.TabIndex = 116
        Me.Label24.Text = "(Local)"
        '
        'txtAltInvAddress1
        '
        Me.txtAltInvAddress1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAltInvAddress1.Location = New System.Drawing.Point(80, 87)
        Me.txtAltInvAddress1.MaxLength = 100
        Me.txtAltInvAddress1.Multiline = True
        Me.txtAltInvAddress1.Name = "txtAltInvAddress1"
        Me.txtAltInvAddress1.ReadOnly = True
        Me.txtAltInvAddress1.Size = New System.Drawing.Size(240, 24)
        Me.txtAltInvAddress1.TabIndex = 111
        Me.txtAltInvAddress1.Text = "txtAltInvAddress1"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(8, 7)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 16)
        Me.Label25.TabIndex = 115
        Me.Label25.Text = "Address"
        '
        'txtInvAddress1
        '
        Me.txtInvAddress1.Location = New System.Drawing.Point(80, 7)
        Me.txtInvAddress1.MaxLength = 100
        Me.txtInvAddress1.Multiline = True
        Me.txtInvAddress1.Name = "txtInvAddress1"
        Me.txtInvAddress1.ReadOnly = True
        Me.txtInvAddress1.Size = New System.Drawing.Size(240, 24)
        Me.txtInvAddress1.TabIndex = 108
        Me.txtInvAddress1.Text = "txtInvAddress1"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(8, 167)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(64, 16)
        Me.Label26.TabIndex = 117
        Me.Label26.Text = "Post Code"
        '
        'txtInvPostCode
        '
        Me.txtInvPostCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtInvPostCode.Location = New System.Drawing.Point(80, 159)
        Me.txtInvPostCode.MaxLength = 20
        Me.txtInvPostCode.Multiline = True
        Me.txtInvPostCode.Name = "txtInvPostCode"
        Me.txtInvPostCode.ReadOnly = True
        Me.txtInvPostCode.Size = New System.Drawing.Size(240, 24)
        Me.txtInvPostCode.TabIndex = 114
        Me.txtInvPostCode.Text = "txtInvPostCode"
        '
        'tbpMail
        '
        Me.tbpMail.Controls.Add(Me.Label6)
        Me.tbpMail.Controls.Add(Me.txtAltMailLine3)
        Me.tbpMail.Controls.Add(Me.txtAltMailLine2)
        Me.tbpMail.Controls.Add(Me.txtMailLine3)
        Me.tbpMail.Controls.Add(Me.txtMailLine2)
        Me.tbpMail.Controls.Add(Me.Label7)
        Me.tbpMail.Controls.Add(Me.txtAltMailLine1)
        Me.tbpMail.Controls.Add(Me.Label8)
        Me.tbpMail.Controls.Add(Me.txtMailLine1)
        Me.tbpMail.Controls.Add(Me.Label9)
        Me.tbpMail.Controls.Add(Me.txtMailPostCode)
        Me.tbpMail.Controls.Add(Me.txtMailName)
        Me.tbpMail.Controls.Add(Me.Label17)
        Me.tbpMail.Controls.Add(Me.txtAltMailName)
        Me.tbpMail.Controls.Add(Me.Label16)
        Me.tbpMail.Location = New System.Drawing.Point(4, 22)
        Me.tbpMail.Name = "tbpMail"
        Me.tbpMail.Size = New System.Drawing.Size(328, 286)
        Me.tbpMail.TabIndex = 1
        Me.tbpMail.Text = "Mail Forwarding"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 16)
        Me.Label6.TabIndex = 88
        Me.Label6.Text = "Address"
        '
        'txtAltMailLine3
        '
        Me.txtAltMailLine3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAltMailLine3.Location = New System.Drawing.Point(80, 136)
        Me.txtAltMailLine3.MaxLength = 100
        Me.txtAltMailLine3.Multiline = True
        Me.txtAltMailLine3.Name = "txtAltMailLine3"
        Me.txtAltMailLine3.ReadOnly = True
        Me.txtAltMailLine3.Size = New System.Drawing.Size(240, 24)
        Me.txtAltMailLine3.TabIndex = 83
        Me.txtAltMailLine3.Text = "txtAltMailLine3"
        '
        'txtAltMailLine2
        '
        Me.txtAltMailLine2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAltMailLine2.Location = New System.Drawing.Point(80, 112)
        Me.txtAltMailLine2.MaxLength = 100
        Me.txtAltMailLine2.Multiline = True
        Me.txtAltMailLine2.Name = "txtAltMailLine2"
        Me.txtAltMailLine2.ReadOnly = True
        Me.txtAltMailLine2.Size = New System.Drawing.Size(240, 24)
        Me.txtAltMailLine2.TabIndex = 82
        Me.txtAltMailLine2.Text = "txtAltMailLine2"
        '
        'txtMailLine3
        '
        Me.txtMailLine3.Location = New System.Drawing.Point(80, 56)
        Me.txtMailLine3.MaxLength = 100
        Me.txtMailLine3.Multiline = True
        Me.txtMailLine3.Name = "txtMailLine3"
        Me.txtMailLine3.ReadOnly = True
        Me.txtMailLine3.Size = New System.Drawing.Size(240, 24)
        Me.txtMailLine3.TabIndex = 80
        Me.txtMailLine3.Text = "txtMailLine3"
        '
        'txtMailLine2
        '
        Me.txtMailLine2.Location = New System.Drawing.Point(80, 32)
        Me.txtMailLine2.MaxLength = 100
        Me.txtMailLine2.Multiline = True
        Me.txtMailLine2.Name = "txtMailLine2"
        Me.txtMailLine2.ReadOnly = True
        Me.txtMailLine2.Size = New System.Drawing.Size(240, 24)
        Me.txtMailLine2.TabIndex = 79
        Me.txtMailLine2.Text = "txtMailLine2"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 16)
        Me.Label7.TabIndex = 86
        Me.Label7.Text = "(Local)"
        '
        'txtAltMailLine1
        '
        Me.txtAltMailLine1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAltMailLine1.Location = New System.Drawing.Point(80, 88)
        Me.txtAltMailLine1.MaxLength = 100
        Me.txtAltMailLine1.Multiline = True
        Me.txtAltMailLine1.Name = "txtAltMailLine1"
        Me.txtAltMailLine1.ReadOnly = True
        Me.txtAltMailLine1.Size = New System.Drawing.Size(240, 24)
        Me.txtAltMailLine1.TabIndex = 81
        Me.txtAltMailLine1.Text = "txtAltMailLine1"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 16)
        Me.Label8.TabIndex = 85
        Me.Label8.Text = "Address"
        '
        'txtMailLine1
        '
        Me.txtMailLine1.Location = New System.Drawing.Point(80, 8)
        Me.txtMailLine1.MaxLength = 100
        Me.txtMailLine1.Multiline = True
        Me.txtMailLine1.Name = "txtMailLine1"
        Me.txtMailLine1.ReadOnly = True
        Me.txtMailLine1.Size = New System.Drawing.Size(240, 24)
        Me.txtMailLine1.TabIndex = 78
        Me.txtMailLine1.Text = "txtMailLine1"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 168)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 16)
        Me.Label9.TabIndex = 87
        Me.Label9.Text = "Post Code"
        '
        'txtMailPostCode
        '
        Me.txtMailPostCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtMailPostCode.Location = New System.Drawing.Point(80, 160)
        Me.txtMailPostCode.MaxLength = 20
        Me.txtMailPostCode.Multiline = True
        Me.txtMailPostCode.Name = "txtMailPostCode"
        Me.txtMailPostCode.ReadOnly = True
        Me.txtMailPostCode.Size = New System.Drawing.Size(240, 24)
        Me.txtMailPostCode.TabIndex = 84
        Me.txtMailPostCode.Text = "txtMailPostCode"
        '
        'txtMailName
        '
        Me.txtMailName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtMailName.Location = New System.Drawing.Point(80, 192)
        Me.txtMailName.MaxLength = 100
        Me.txtMailName.Multiline = True
        Me.txtMailName.Name = "txtMailName"
        Me.txtMailName.ReadOnly = True
        Me.txtMailName.Size = New System.Drawing.Size(240, 24)
        Me.txtMailName.TabIndex = 89
        Me.txtMailName.Text = "txtMailName"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 200)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 16)
        Me.Label17.TabIndex = 90
        Me.Label17.Text = "Name"
        '
        'txtAltMailName
        '
        Me.txtAltMailName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAltMailName.Location = New System.Drawing.Point(80, 216)
        Me.txtAltMailName.MaxLength = 100
        Me.txtAltMailName.Multiline = True
        Me.txtAltMailName.Name = "txtAltMailName"
        Me.txtAltMailName.ReadOnly = True
        Me.txtAltMailName.Size = New System.Drawing.Size(240, 24)
        Me.txtAltMailName.TabIndex = 91
        Me.txtAltMailName.Text = "txtAltMailName"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 224)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 16)
        Me.Label16.TabIndex = 92
        Me.Label16.Text = "(Local)"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(152, 432)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 68
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(248, 432)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 69
        Me.btnCancel.Text = "Cancel"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 459)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(336, 20)
        Me.StatusBar1.TabIndex = 70
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 320
        '
        'btnCopy
        '
        Me.btnCopy.Location = New System.Drawing.Point(8, 432)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(128, 24)
        Me.btnCopy.TabIndex = 93
        Me.btnCopy.Text = "Copy Primary Address"
        Me.btnCopy.Visible = False
        '
        'frmAddress
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(336, 479)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCopy)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddress"
        Me.Text = "O.T.I.I.S -Address-"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.tbpPrimary.ResumeLayout(False)
        Me.tbpPrimary.PerformLayout()
        Me.tbpInvoice.ResumeLayout(False)
        Me.tbpInvoice.PerformLayout()
        Me.tbpMail.ResumeLayout(False)
        Me.tbpMail.PerformLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtClientCode As System.Windows.Forms.TextBox
    Friend WithEvents txtSiteName As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtAltName As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtAltAddressLine3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAltAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddressLine3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtAltAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents label20 As System.Windows.Forms.Label
    Friend WithEvents txtPostCode As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAltMailLine3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAltMailLine2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMailLine3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMailLine2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAltMailLine1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtMailLine1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtMailPostCode As System.Windows.Forms.TextBox
    Friend WithEvents txtMailName As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtAltMailName As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtInvEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtInvFax As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtAltInvName As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtInvName As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtAltInvAddress3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAltInvAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtInvAddress3 As System.Windows.Forms.TextBox
    Friend WithEvents txtInvAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtAltInvAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtInvAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtInvPostCode As System.Windows.Forms.TextBox
    Friend WithEvents tbpPrimary As System.Windows.Forms.TabPage
    Friend WithEvents tbpInvoice As System.Windows.Forms.TabPage
    Friend WithEvents tbpMail As System.Windows.Forms.TabPage
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnCopy As System.Windows.Forms.Button

End Class
