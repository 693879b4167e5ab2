<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTeltelinCompany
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
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboCurrency As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cboLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtAltName As System.Windows.Forms.TextBox
    Friend WithEvents txtRegisteredName As System.Windows.Forms.TextBox
    Friend WithEvents txtRegisteredNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtWebPage As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents txtAccountName As System.Windows.Forms.TextBox
    Friend WithEvents txtAccountNo As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtPostCode As System.Windows.Forms.TextBox
    Friend WithEvents txtAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtAddressLine3 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtAltAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAltAddressLine3 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtAltAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents sbCompany As System.Windows.Forms.StatusBar
    Friend WithEvents sbpCompany As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtAltRegisteredName As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTeltelinCompany))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtAltRegisteredName = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtAltAddressLine1 = New System.Windows.Forms.TextBox
        Me.txtAltAddressLine3 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtAltAddressLine2 = New System.Windows.Forms.TextBox
        Me.txtAltName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtAddressLine1 = New System.Windows.Forms.TextBox
        Me.txtAddressLine3 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtAddressLine2 = New System.Windows.Forms.TextBox
        Me.txtPostCode = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtAccountNo = New System.Windows.Forms.TextBox
        Me.txtAccountName = New System.Windows.Forms.TextBox
        Me.txtFax = New System.Windows.Forms.TextBox
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.txtWebPage = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtRegisteredNumber = New System.Windows.Forms.TextBox
        Me.txtRegisteredName = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.cboLanguage = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.cboCurrency = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.sbCompany = New System.Windows.Forms.StatusBar
        Me.sbpCompany = New System.Windows.Forms.StatusBarPanel
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.sbpCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.txtAccountNo)
        Me.GroupBox1.Controls.Add(Me.txtAccountName)
        Me.GroupBox1.Controls.Add(Me.txtFax)
        Me.GroupBox1.Controls.Add(Me.txtPhone)
        Me.GroupBox1.Controls.Add(Me.txtWebPage)
        Me.GroupBox1.Controls.Add(Me.txtEmail)
        Me.GroupBox1.Controls.Add(Me.txtRegisteredNumber)
        Me.GroupBox1.Controls.Add(Me.txtRegisteredName)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.cboLanguage)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.cboCurrency)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(720, 278)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Company Details"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtAltRegisteredName)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.txtAltAddressLine1)
        Me.GroupBox3.Controls.Add(Me.txtAltAddressLine3)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.txtAltAddressLine2)
        Me.GroupBox3.Controls.Add(Me.txtAltName)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(360, 120)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(352, 152)
        Me.GroupBox3.TabIndex = 34
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Local Information"
        '
        'txtAltRegisteredName
        '
        Me.txtAltRegisteredName.Location = New System.Drawing.Point(96, 48)
        Me.txtAltRegisteredName.MaxLength = 100
        Me.txtAltRegisteredName.Name = "txtAltRegisteredName"
        Me.txtAltRegisteredName.Size = New System.Drawing.Size(248, 20)
        Me.txtAltRegisteredName.TabIndex = 32
        Me.txtAltRegisteredName.Text = "txtAltRegisteredName"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(96, 16)
        Me.Label20.TabIndex = 51
        Me.Label20.Text = "Registered Name"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 16)
        Me.Label17.TabIndex = 52
        Me.Label17.Text = "Address Line 1"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 104)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 16)
        Me.Label18.TabIndex = 53
        Me.Label18.Text = "Address Line 2"
        '
        'txtAltAddressLine1
        '
        Me.txtAltAddressLine1.Location = New System.Drawing.Point(96, 80)
        Me.txtAltAddressLine1.MaxLength = 100
        Me.txtAltAddressLine1.Name = "txtAltAddressLine1"
        Me.txtAltAddressLine1.Size = New System.Drawing.Size(248, 20)
        Me.txtAltAddressLine1.TabIndex = 33
        Me.txtAltAddressLine1.Text = "txtAltAddressLine1"
        '
        'txtAltAddressLine3
        '
        Me.txtAltAddressLine3.Location = New System.Drawing.Point(96, 128)
        Me.txtAltAddressLine3.MaxLength = 100
        Me.txtAltAddressLine3.Name = "txtAltAddressLine3"
        Me.txtAltAddressLine3.Size = New System.Drawing.Size(248, 20)
        Me.txtAltAddressLine3.TabIndex = 35
        Me.txtAltAddressLine3.Text = "txtAltAddressLine3"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 128)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 16)
        Me.Label19.TabIndex = 54
        Me.Label19.Text = "Address Line 3"
        '
        'txtAltAddressLine2
        '
        Me.txtAltAddressLine2.Location = New System.Drawing.Point(96, 104)
        Me.txtAltAddressLine2.MaxLength = 100
        Me.txtAltAddressLine2.Name = "txtAltAddressLine2"
        Me.txtAltAddressLine2.Size = New System.Drawing.Size(248, 20)
        Me.txtAltAddressLine2.TabIndex = 34
        Me.txtAltAddressLine2.Text = "txtAltAddressLine2"
        '
        'txtAltName
        '
        Me.txtAltName.Location = New System.Drawing.Point(96, 24)
        Me.txtAltName.MaxLength = 100
        Me.txtAltName.Name = "txtAltName"
        Me.txtAltName.Size = New System.Drawing.Size(248, 20)
        Me.txtAltName.TabIndex = 31
        Me.txtAltName.Text = "txtAltName"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Alternate Name"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.txtAddressLine1)
        Me.GroupBox2.Controls.Add(Me.txtAddressLine3)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.txtAddressLine2)
        Me.GroupBox2.Controls.Add(Me.txtPostCode)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Location = New System.Drawing.Point(360, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(352, 112)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Address"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 16)
        Me.Label13.TabIndex = 40
        Me.Label13.Text = "Address Line 1"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 16)
        Me.Label15.TabIndex = 41
        Me.Label15.Text = "Address Line 2"
        '
        'txtAddressLine1
        '
        Me.txtAddressLine1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAddressLine1.Location = New System.Drawing.Point(96, 8)
        Me.txtAddressLine1.MaxLength = 200
        Me.txtAddressLine1.Name = "txtAddressLine1"
        Me.txtAddressLine1.Size = New System.Drawing.Size(248, 20)
        Me.txtAddressLine1.TabIndex = 27
        Me.txtAddressLine1.Text = "txtAddressLine1"
        '
        'txtAddressLine3
        '
        Me.txtAddressLine3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAddressLine3.Location = New System.Drawing.Point(96, 56)
        Me.txtAddressLine3.MaxLength = 200
        Me.txtAddressLine3.Name = "txtAddressLine3"
        Me.txtAddressLine3.Size = New System.Drawing.Size(248, 20)
        Me.txtAddressLine3.TabIndex = 29
        Me.txtAddressLine3.Text = "txtAddressLine3"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 64)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 16)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "Address Line 3"
        '
        'txtAddressLine2
        '
        Me.txtAddressLine2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAddressLine2.Location = New System.Drawing.Point(96, 32)
        Me.txtAddressLine2.MaxLength = 200
        Me.txtAddressLine2.Name = "txtAddressLine2"
        Me.txtAddressLine2.Size = New System.Drawing.Size(248, 20)
        Me.txtAddressLine2.TabIndex = 28
        Me.txtAddressLine2.Text = "txtAddressLine2"
        '
        'txtPostCode
        '
        Me.txtPostCode.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPostCode.Location = New System.Drawing.Point(96, 80)
        Me.txtPostCode.MaxLength = 10
        Me.txtPostCode.Name = "txtPostCode"
        Me.txtPostCode.Size = New System.Drawing.Size(248, 20)
        Me.txtPostCode.TabIndex = 30
        Me.txtPostCode.Text = "txtPostCode"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 88)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 16)
        Me.Label14.TabIndex = 43
        Me.Label14.Text = "Post Code"
        '
        'txtAccountNo
        '
        Me.txtAccountNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAccountNo.Location = New System.Drawing.Point(112, 200)
        Me.txtAccountNo.MaxLength = 50
        Me.txtAccountNo.Name = "txtAccountNo"
        Me.txtAccountNo.Size = New System.Drawing.Size(240, 20)
        Me.txtAccountNo.TabIndex = 24
        Me.txtAccountNo.Text = "txtAccountNo"
        '
        'txtAccountName
        '
        Me.txtAccountName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAccountName.Location = New System.Drawing.Point(112, 176)
        Me.txtAccountName.MaxLength = 100
        Me.txtAccountName.Name = "txtAccountName"
        Me.txtAccountName.Size = New System.Drawing.Size(240, 20)
        Me.txtAccountName.TabIndex = 23
        Me.txtAccountName.Text = "txtAccountName"
        '
        'txtFax
        '
        Me.txtFax.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFax.Location = New System.Drawing.Point(112, 152)
        Me.txtFax.MaxLength = 20
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(240, 20)
        Me.txtFax.TabIndex = 22
        Me.txtFax.Text = "txtFax"
        '
        'txtPhone
        '
        Me.txtPhone.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPhone.Location = New System.Drawing.Point(112, 128)
        Me.txtPhone.MaxLength = 20
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(240, 20)
        Me.txtPhone.TabIndex = 21
        Me.txtPhone.Text = "txtPhone"
        '
        'txtWebPage
        '
        Me.txtWebPage.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtWebPage.Location = New System.Drawing.Point(112, 104)
        Me.txtWebPage.MaxLength = 100
        Me.txtWebPage.Name = "txtWebPage"
        Me.txtWebPage.Size = New System.Drawing.Size(240, 20)
        Me.txtWebPage.TabIndex = 20
        Me.txtWebPage.Text = "txtWebPage"
        '
        'txtEmail
        '
        Me.txtEmail.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtEmail.Location = New System.Drawing.Point(112, 80)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(240, 20)
        Me.txtEmail.TabIndex = 19
        Me.txtEmail.Text = "txtEmail"
        '
        'txtRegisteredNumber
        '
        Me.txtRegisteredNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRegisteredNumber.Location = New System.Drawing.Point(112, 56)
        Me.txtRegisteredNumber.MaxLength = 100
        Me.txtRegisteredNumber.Name = "txtRegisteredNumber"
        Me.txtRegisteredNumber.Size = New System.Drawing.Size(240, 20)
        Me.txtRegisteredNumber.TabIndex = 18
        Me.txtRegisteredNumber.Text = "txtRegisteredNumber"
        '
        'txtRegisteredName
        '
        Me.txtRegisteredName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRegisteredName.Location = New System.Drawing.Point(112, 32)
        Me.txtRegisteredName.MaxLength = 100
        Me.txtRegisteredName.Name = "txtRegisteredName"
        Me.txtRegisteredName.Size = New System.Drawing.Size(240, 20)
        Me.txtRegisteredName.TabIndex = 17
        Me.txtRegisteredName.Text = "txtRegisteredName"
        '
        'txtName
        '
        Me.txtName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtName.Location = New System.Drawing.Point(112, 8)
        Me.txtName.MaxLength = 100
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(240, 20)
        Me.txtName.TabIndex = 15
        Me.txtName.Text = "txtName"
        '
        'cboLanguage
        '
        Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLanguage.Location = New System.Drawing.Point(112, 248)
        Me.cboLanguage.Name = "cboLanguage"
        Me.cboLanguage.Size = New System.Drawing.Size(240, 22)
        Me.cboLanguage.TabIndex = 26
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 256)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 16)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Local Language"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 232)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 16)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Currency"
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.Location = New System.Drawing.Point(112, 224)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(240, 22)
        Me.cboCurrency.TabIndex = 25
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 208)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 16)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Account No"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 184)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 16)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Account Name"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 16)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Fax Number"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 16)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Phone Number"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Web Page"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Email"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Registered Number"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Registered Name"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Company Name"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(552, 280)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.TabIndex = 36
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(640, 280)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.TabIndex = 37
        Me.btnCancel.Text = "Cancel"
        '
        'sbCompany
        '
        Me.sbCompany.Location = New System.Drawing.Point(0, 307)
        Me.sbCompany.Name = "sbCompany"
        Me.sbCompany.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbpCompany})
        Me.sbCompany.ShowPanels = True
        Me.sbCompany.Size = New System.Drawing.Size(722, 20)
        Me.sbCompany.TabIndex = 38
        Me.sbCompany.Text = "sbCompany"
        '
        'sbpCompany
        '
        Me.sbpCompany.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.sbpCompany.Name = "sbpCompany"
        Me.sbpCompany.Text = "sbpCompany"
        Me.sbpCompany.Width = 706
        '
        'frmTeltelinCompany
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(722, 327)
        Me.Controls.Add(Me.sbCompany)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTeltelinCompany"
        Me.Text = "O.T.I.I.S -Obretro Company-"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.sbpCompany, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
