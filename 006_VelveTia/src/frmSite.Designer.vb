Partial Class frmSite
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbpDetail As System.Windows.Forms.TabPage
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cboCompany As System.Windows.Forms.ComboBox
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents txtWebPage As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboLocation As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtSiteName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboSiteType As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddressLine3 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPostCode As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAltDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtAltAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAltAddressLine3 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtAltAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtAltName As System.Windows.Forms.TextBox
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents tbpBankAccount As System.Windows.Forms.TabPage
    Friend WithEvents txtObretroSpace As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtCommonSpace As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAccountType As System.Windows.Forms.TextBox
    Friend WithEvents txtBranchNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtBranchName As System.Windows.Forms.TextBox
    Friend WithEvents txtAccountName As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtAltBranchName As System.Windows.Forms.TextBox
    Friend WithEvents txtAltAccountType As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtAltAccountName As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtBSBNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtAccountNo As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtSwiftCode As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtBankName As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtAltBankName As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents tbpSettings As System.Windows.Forms.TabPage
    Friend WithEvents chkInternetBilling As System.Windows.Forms.CheckBox
    Friend WithEvents chkCallBilling As System.Windows.Forms.CheckBox
    Friend WithEvents chkAccountSummary As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents v As System.Windows.Forms.Label
    Friend WithEvents txtCallLimit As System.Windows.Forms.TextBox
    Friend WithEvents lblCurrency As System.Windows.Forms.Label
    Friend WithEvents lblNetCurrency As System.Windows.Forms.Label
    Friend WithEvents txtNetLimit As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtMerchantID As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceNote As System.Windows.Forms.TextBox
    Friend WithEvents txtAltInvoiceNote As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents txtServiceRate As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtItem As System.Windows.Forms.TextBox
    Friend WithEvents btnSearchItem As System.Windows.Forms.Button
    Friend WithEvents chkUseServiceSplit As System.Windows.Forms.CheckBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents cboHottdeskVersion As System.Windows.Forms.ComboBox
    Friend WithEvents txtTerminalID As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents chkWorkstationPackageEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents chkReportType As System.Windows.Forms.CheckBox

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSite))
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tbpDetail = New System.Windows.Forms.TabPage
        Me.Label12 = New System.Windows.Forms.Label
        Me.cboCompany = New System.Windows.Forms.ComboBox
        Me.txtFax = New System.Windows.Forms.TextBox
        Me.txtWebPage = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cboLocation = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.txtSiteName = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboSiteType = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtAddressLine1 = New System.Windows.Forms.TextBox
        Me.txtAddressLine3 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtAddressLine2 = New System.Windows.Forms.TextBox
        Me.txtPostCode = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtAltDescription = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtAltAddressLine1 = New System.Windows.Forms.TextBox
        Me.txtAltAddressLine3 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtAltAddressLine2 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtAltName = New System.Windows.Forms.TextBox
        Me.tbpBankAccount = New System.Windows.Forms.TabPage
        Me.txtTerminalID = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtMerchantID = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtAltBankName = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtAltBranchName = New System.Windows.Forms.TextBox
        Me.txtAltAccountType = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtAltAccountName = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtBankName = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtBSBNumber = New System.Windows.Forms.TextBox
        Me.txtAccountNo = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtBranchNumber = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtBranchName = New System.Windows.Forms.TextBox
        Me.txtAccountName = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtAccountType = New System.Windows.Forms.TextBox
        Me.txtObretroSpace = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtCommonSpace = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtSwiftCode = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.tbpSettings = New System.Windows.Forms.TabPage
        Me.chkWorkstationPackageEnabled = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.txtAltInvoiceNote = New System.Windows.Forms.TextBox
        Me.txtInvoiceNote = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.chkReportType = New System.Windows.Forms.CheckBox
        Me.chkAccountSummary = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.lblNetCurrency = New System.Windows.Forms.Label
        Me.txtNetLimit = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.lblCurrency = New System.Windows.Forms.Label
        Me.txtCallLimit = New System.Windows.Forms.TextBox
        Me.v = New System.Windows.Forms.Label
        Me.chkInternetBilling = New System.Windows.Forms.CheckBox
        Me.chkCallBilling = New System.Windows.Forms.CheckBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.cboHottdeskVersion = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.chkUseServiceSplit = New System.Windows.Forms.CheckBox
        Me.txtServiceRate = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtItem = New System.Windows.Forms.TextBox
        Me.btnSearchItem = New System.Windows.Forms.Button
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tbpDetail.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.tbpBankAccount.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tbpSettings.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(440, 318)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 80
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(536, 318)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 81
        Me.btnCancel.Text = "Cancel"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 343)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(632, 24)
        Me.StatusBar1.TabIndex = 48
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 616
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tbpDetail)
        Me.TabControl1.Controls.Add(Me.tbpBankAccount)
        Me.TabControl1.Controls.Add(Me.tbpSettings)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(632, 313)
        Me.TabControl1.TabIndex = 49
        '
        'tbpDetail
        '
        Me.tbpDetail.Controls.Add(Me.Label12)
        Me.tbpDetail.Controls.Add(Me.cboCompany)
        Me.tbpDetail.Controls.Add(Me.txtFax)
        Me.tbpDetail.Controls.Add(Me.txtWebPage)
        Me.tbpDetail.Controls.Add(Me.txtEmail)
        Me.tbpDetail.Controls.Add(Me.txtPhone)
        Me.tbpDetail.Controls.Add(Me.Label7)
        Me.tbpDetail.Controls.Add(Me.cboLocation)
        Me.tbpDetail.Controls.Add(Me.Label5)
        Me.tbpDetail.Controls.Add(Me.Label8)
        Me.tbpDetail.Controls.Add(Me.Label2)
        Me.tbpDetail.Controls.Add(Me.Label6)
        Me.tbpDetail.Controls.Add(Me.txtDescription)
        Me.tbpDetail.Controls.Add(Me.txtSiteName)
        Me.tbpDetail.Controls.Add(Me.Label4)
        Me.tbpDetail.Controls.Add(Me.Label1)
        Me.tbpDetail.Controls.Add(Me.Label3)
        Me.tbpDetail.Controls.Add(Me.cboSiteType)
        Me.tbpDetail.Controls.Add(Me.GroupBox2)
        Me.tbpDetail.Controls.Add(Me.GroupBox3)
        Me.tbpDetail.Location = New System.Drawing.Point(4, 23)
        Me.tbpDetail.Name = "tbpDetail"
        Me.tbpDetail.Size = New System.Drawing.Size(624, 286)
        Me.tbpDetail.TabIndex = 0
        Me.tbpDetail.Text = "Site Details"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 200)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 16)
        Me.Label12.TabIndex = 69
        Me.Label12.Text = "Company"
        '
        'cboCompany
        '
        Me.cboCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCompany.Location = New System.Drawing.Point(88, 200)
        Me.cboCompany.Name = "cboCompany"
        Me.cboCompany.Size = New System.Drawing.Size(168, 22)
        Me.cboCompany.TabIndex = 69
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(88, 80)
        Me.txtFax.MaxLength = 20
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(168, 20)
        Me.txtFax.TabIndex = 63
        Me.txtFax.Text = "txtFax"
        '
        'txtWebPage
        '
        Me.txtWebPage.Location = New System.Drawing.Point(88, 104)
        Me.txtWebPage.MaxLength = 50
        Me.txtWebPage.Name = "txtWebPage"
        Me.txtWebPage.Size = New System.Drawing.Size(168, 20)
        Me.txtWebPage.TabIndex = 64
        Me.txtWebPage.Text = "txtWebPage"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(88, 128)
        Me.txtEmail.MaxLength = 50
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(168, 20)
        Me.txtEmail.TabIndex = 65
        Me.txtEmail.Text = "txtEmail"
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(88, 56)
        Me.txtPhone.MaxLength = 20
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(168, 20)
        Me.txtPhone.TabIndex = 62
        Me.txtPhone.Text = "txtPhone"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 16)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "Location"
        '
        'cboLocation
        '
        Me.cboLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLocation.Location = New System.Drawing.Point(88, 152)
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Size = New System.Drawing.Size(168, 22)
        Me.cboLocation.TabIndex = 66
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 16)
        Me.Label5.TabIndex = 53
        Me.Label5.Text = "Web Page"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 176)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 16)
        Me.Label8.TabIndex = 56
        Me.Label8.Text = "Site Type"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Description"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 16)
        Me.Label6.TabIndex = 54
        Me.Label6.Text = "Email"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(88, 32)
        Me.txtDescription.MaxLength = 200
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(168, 20)
        Me.txtDescription.TabIndex = 61
        Me.txtDescription.Text = "txtDescription"
        '
        'txtSiteName
        '
        Me.txtSiteName.Location = New System.Drawing.Point(88, 8)
        Me.txtSiteName.MaxLength = 50
        Me.txtSiteName.Name = "txtSiteName"
        Me.txtSiteName.Size = New System.Drawing.Size(168, 20)
        Me.txtSiteName.TabIndex = 60
        Me.txtSiteName.Text = "txtSiteName"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 52
        Me.Label4.Text = "Fax Number"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "Site Name"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Phone Number"
        '
        'cboSiteType
        '
        Me.cboSiteType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSiteType.Location = New System.Drawing.Point(88, 176)
        Me.cboSiteType.Name = "cboSiteType"
        Me.cboSiteType.Size = New System.Drawing.Size(168, 22)
        Me.cboSiteType.TabIndex = 67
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
        Me.GroupBox2.Location = New System.Drawing.Point(264, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(360, 112)
        Me.GroupBox2.TabIndex = 58
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Address"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 16)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Address Line 1"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 16)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Address Line 2"
        '
        'txtAddressLine1
        '
        Me.txtAddressLine1.Location = New System.Drawing.Point(104, 8)
        Me.txtAddressLine1.MaxLength = 200
        Me.txtAddressLine1.Name = "txtAddressLine1"
        Me.txtAddressLine1.Size = New System.Drawing.Size(248, 20)
        Me.txtAddressLine1.TabIndex = 71
        Me.txtAddressLine1.Text = "txtAddressLine1"
        '
        'txtAddressLine3
        '
        Me.txtAddressLine3.Location = New System.Drawing.Point(104, 56)
        Me.txtAddressLine3.MaxLength = 200
        Me.txtAddressLine3.Name = "txtAddressLine3"
        Me.txtAddressLine3.Size = New System.Drawing.Size(248, 20)
        Me.txtAddressLine3.TabIndex = 73
        Me.txtAddressLine3.Text = "txtAddressLine3"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 64)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 16)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Address Line 3"
        '
        'txtAddressLine2
        '
        Me.txtAddressLine2.Location = New System.Drawing.Point(104, 32)
        Me.txtAddressLine2.MaxLength = 200
        Me.txtAddressLine2.Name = "txtAddressLine2"
        Me.txtAddressLine2.Size = New System.Drawing.Size(248, 20)
        Me.txtAddressLine2.TabIndex = 72
        Me.txtAddressLine2.Text = "txtAddressLine2"
        '
        'txtPostCode
        '
        Me.txtPostCode.Location = New System.Drawing.Point(104, 80)
        Me.txtPostCode.MaxLength = 10
        Me.txtPostCode.Name = "txtPostCode"
        Me.txtPostCode.Size = New System.Drawing.Size(248, 20)
        Me.txtPostCode.TabIndex = 74
        Me.txtPostCode.Text = "txtPostCode"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 88)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 16)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Post Code"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtAltDescription)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.txtAltAddressLine1)
        Me.GroupBox3.Controls.Add(Me.txtAltAddressLine3)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.txtAltAddressLine2)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.txtAltName)
        Me.GroupBox3.Location = New System.Drawing.Point(264, 112)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(360, 144)
        Me.GroupBox3.TabIndex = 59
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Local Information"
        '
        'txtAltDescription
        '
        Me.txtAltDescription.Location = New System.Drawing.Point(104, 36)
        Me.txtAltDescription.MaxLength = 200
        Me.txtAltDescription.Multiline = True
        Me.txtAltDescription.Name = "txtAltDescription"
        Me.txtAltDescription.Size = New System.Drawing.Size(248, 32)
        Me.txtAltDescription.TabIndex = 76
        Me.txtAltDescription.Text = "txtAltDescription"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 16)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = "Site Name"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 76)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 16)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "Address Line 1"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 100)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 16)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "Address Line 2"
        '
        'txtAltAddressLine1
        '
        Me.txtAltAddressLine1.Location = New System.Drawing.Point(104, 72)
        Me.txtAltAddressLine1.MaxLength = 200
        Me.txtAltAddressLine1.Name = "txtAltAddressLine1"
        Me.txtAltAddressLine1.Size = New System.Drawing.Size(248, 20)
        Me.txtAltAddressLine1.TabIndex = 77
        Me.txtAltAddressLine1.Text = "txtAltAddressLine1"
        '
        'txtAltAddressLine3
        '
        Me.txtAltAddressLine3.Location = New System.Drawing.Point(104, 120)
        Me.txtAltAddressLine3.MaxLength = 200
        Me.txtAltAddressLine3.Name = "txtAltAddressLine3"
        Me.txtAltAddressLine3.Size = New System.Drawing.Size(248, 20)
        Me.txtAltAddressLine3.TabIndex = 79
        Me.txtAltAddressLine3.Text = "txtAltAddressLine3"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 124)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 16)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "Address Line 3"
        '
        'txtAltAddressLine2
        '
        Me.txtAltAddressLine2.Location = New System.Drawing.Point(104, 96)
        Me.txtAltAddressLine2.MaxLength = 200
        Me.txtAltAddressLine2.Name = "txtAltAddressLine2"
        Me.txtAltAddressLine2.Size = New System.Drawing.Size(248, 20)
        Me.txtAltAddressLine2.TabIndex = 78
        Me.txtAltAddressLine2.Text = "txtAltAddressLine2"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 16)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Description"
        '
        'txtAltName
        '
        Me.txtAltName.Location = New System.Drawing.Point(104, 8)
        Me.txtAltName.MaxLength = 50
        Me.txtAltName.Name = "txtAltName"
        Me.txtAltName.Size = New System.Drawing.Size(248, 20)
        Me.txtAltName.TabIndex = 75
        Me.txtAltName.Text = "txtAltName"
        '
        'tbpBankAccount
        '
        Me.tbpBankAccount.Controls.Add(Me.txtTerminalID)
        Me.tbpBankAccount.Controls.Add(Me.Label42)
        Me.tbpBankAccount.Controls.Add(Me.txtMerchantID)
        Me.tbpBankAccount.Controls.Add(Me.Label36)
        Me.tbpBankAccount.Controls.Add(Me.GroupBox4)
        Me.tbpBankAccount.Controls.Add(Me.GroupBox1)
        Me.tbpBankAccount.Controls.Add(Me.txtObretroSpace)
        Me.tbpBankAccount.Controls.Add(Me.Label25)
        Me.tbpBankAccount.Controls.Add(Me.txtCommonSpace)
        Me.tbpBankAccount.Controls.Add(Me.Label30)
        Me.tbpBankAccount.Controls.Add(Me.txtSwiftCode)
        Me.tbpBankAccount.Controls.Add(Me.Label26)
        Me.tbpBankAccount.Location = New System.Drawing.Point(4, 22)
        Me.tbpBankAccount.Name = "tbpBankAccount"
        Me.tbpBankAccount.Size = New System.Drawing.Size(624, 287)
        Me.tbpBankAccount.TabIndex = 1
        Me.tbpBankAccount.Text = "Bank Account"
        '
        'txtTerminalID
        '
        Me.txtTerminalID.Location = New System.Drawing.Point(408, 224)
        Me.txtTerminalID.MaxLength = 50
        Me.txtTerminalID.Name = "txtTerminalID"
        Me.txtTerminalID.Size = New System.Drawing.Size(200, 20)
        Me.txtTerminalID.TabIndex = 146
        Me.txtTerminalID.Text = "txtTerminalID"
        Me.txtTerminalID.Visible = False
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(320, 224)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(96, 16)
        Me.Label42.TabIndex = 145
        Me.Label42.Text = "Terminal ID"
        Me.Label42.Visible = False
        '
        'txtMerchantID
        '
        Me.txtMerchantID.Location = New System.Drawing.Point(408, 200)
        Me.txtMerchantID.MaxLength = 50
        Me.txtMerchantID.Name = "txtMerchantID"
        Me.txtMerchantID.Size = New System.Drawing.Size(200, 20)
        Me.txtMerchantID.TabIndex = 144
        Me.txtMerchantID.Text = "txtMerchantID"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(320, 200)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(96, 16)
        Me.Label36.TabIndex = 143
        Me.Label36.Text = "Merchant ID"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtAltBankName)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.txtAltBranchName)
        Me.GroupBox4.Controls.Add(Me.txtAltAccountType)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.txtAltAccountName)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Location = New System.Drawing.Point(320, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(296, 112)
        Me.GroupBox4.TabIndex = 135
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Details in Local Language"
        '
        'txtAltBankName
        '
        Me.txtAltBankName.Location = New System.Drawing.Point(88, 40)
        Me.txtAltBankName.MaxLength = 100
        Me.txtAltBankName.Name = "txtAltBankName"
        Me.txtAltBankName.Size = New System.Drawing.Size(200, 20)
        Me.txtAltBankName.TabIndex = 137
        Me.txtAltBankName.Text = "txtAltBankName"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(8, 40)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(88, 16)
        Me.Label33.TabIndex = 141
        Me.Label33.Text = "Bank Name"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(8, 88)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 16)
        Me.Label28.TabIndex = 140
        Me.Label28.Text = "Account Type"
        '
        'txtAltBranchName
        '
        Me.txtAltBranchName.Location = New System.Drawing.Point(88, 64)
        Me.txtAltBranchName.MaxLength = 100
        Me.txtAltBranchName.Name = "txtAltBranchName"
        Me.txtAltBranchName.Size = New System.Drawing.Size(200, 20)
        Me.txtAltBranchName.TabIndex = 138
        Me.txtAltBranchName.Text = "txtAltBranchName"
        '
        'txtAltAccountType
        '
        Me.txtAltAccountType.Location = New System.Drawing.Point(88, 88)
        Me.txtAltAccountType.MaxLength = 100
        Me.txtAltAccountType.Name = "txtAltAccountType"
        Me.txtAltAccountType.Size = New System.Drawing.Size(200, 20)
        Me.txtAltAccountType.TabIndex = 139
        Me.txtAltAccountType.Text = "txtAltAccountType"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(8, 64)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 16)
        Me.Label29.TabIndex = 137
        Me.Label29.Text = "Branch Name"
        '
        'txtAltAccountName
        '
        Me.txtAltAccountName.Location = New System.Drawing.Point(88, 16)
        Me.txtAltAccountName.MaxLength = 100
        Me.txtAltAccountName.Name = "txtAltAccountName"
        Me.txtAltAccountName.Size = New System.Drawing.Size(200, 20)
        Me.txtAltAccountName.TabIndex = 136
        Me.txtAltAccountName.Text = "txtAltAccountName"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(8, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(88, 16)
        Me.Label31.TabIndex = 135
        Me.Label31.Text = "Account Name"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtBankName)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.txtBSBNumber)
        Me.GroupBox1.Controls.Add(Me.txtAccountNo)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtBranchNumber)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.txtBranchName)
        Me.GroupBox1.Controls.Add(Me.txtAccountName)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.txtAccountType)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 184)
        Me.GroupBox1.TabIndex = 128
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bank Account Details"
        '
        'txtBankName
        '
        Me.txtBankName.Location = New System.Drawing.Point(104, 40)
        Me.txtBankName.MaxLength = 100
        Me.txtBankName.Name = "txtBankName"
        Me.txtBankName.Size = New System.Drawing.Size(192, 20)
        Me.txtBankName.TabIndex = 127
        Me.txtBankName.Text = "txtBankName"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(8, 40)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 16)
        Me.Label32.TabIndex = 140
        Me.Label32.Text = "Bank Name"
        '
        'txtBSBNumber
        '
        Me.txtBSBNumber.Location = New System.Drawing.Point(104, 136)
        Me.txtBSBNumber.MaxLength = 34
        Me.txtBSBNumber.Name = "txtBSBNumber"
        Me.txtBSBNumber.Size = New System.Drawing.Size(192, 20)
        Me.txtBSBNumber.TabIndex = 131
        Me.txtBSBNumber.Text = "txtBSBNumber"
        '
        'txtAccountNo
        '
        Me.txtAccountNo.Location = New System.Drawing.Point(104, 160)
        Me.txtAccountNo.MaxLength = 50
        Me.txtAccountNo.Name = "txtAccountNo"
        Me.txtAccountNo.Size = New System.Drawing.Size(192, 20)
        Me.txtAccountNo.TabIndex = 133
        Me.txtAccountNo.Text = "txtAccountNo"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(8, 160)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 16)
        Me.Label23.TabIndex = 138
        Me.Label23.Text = "Account Number"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 16)
        Me.Label9.TabIndex = 137
        Me.Label9.Text = "IBAN Number"
        '
        'txtBranchNumber
        '
        Me.txtBranchNumber.Location = New System.Drawing.Point(104, 88)
        Me.txtBranchNumber.MaxLength = 20
        Me.txtBranchNumber.Name = "txtBranchNumber"
        Me.txtBranchNumber.Size = New System.Drawing.Size(192, 20)
        Me.txtBranchNumber.TabIndex = 129
        Me.txtBranchNumber.Text = "txtBranchNumber"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 112)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 16)
        Me.Label24.TabIndex = 130
        Me.Label24.Text = "Account Type"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(8, 64)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 16)
        Me.Label22.TabIndex = 128
        Me.Label22.Text = "Branch Name"
        '
        'txtBranchName
        '
        Me.txtBranchName.Location = New System.Drawing.Point(104, 64)
        Me.txtBranchName.MaxLength = 100
        Me.txtBranchName.Name = "txtBranchName"
        Me.txtBranchName.Size = New System.Drawing.Size(192, 20)
        Me.txtBranchName.TabIndex = 128
        Me.txtBranchName.Text = "txtBranchName"
        '
        'txtAccountName
        '
        Me.txtAccountName.Location = New System.Drawing.Point(104, 16)
        Me.txtAccountName.MaxLength = 100
        Me.txtAccountName.Name = "txtAccountName"
        Me.txtAccountName.Size = New System.Drawing.Size(192, 20)
        Me.txtAccountName.TabIndex = 126
        Me.txtAccountName.Text = "txtAccountName"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 16)
        Me.Label21.TabIndex = 124
        Me.Label21.Text = "Account Name"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(8, 88)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(88, 16)
        Me.Label27.TabIndex = 120
        Me.Label27.Text = "Branch Number"
        '
        'txtAccountType
        '
        Me.txtAccountType.Location = New System.Drawing.Point(104, 112)
        Me.txtAccountType.MaxLength = 100
        Me.txtAccountType.Name = "txtAccountType"
        Me.txtAccountType.Size = New System.Drawing.Size(192, 20)
        Me.txtAccountType.TabIndex = 130
        Me.txtAccountType.Text = "txtAccountType"
        '
        'txtObretroSpace
        '
        Me.txtObretroSpace.Location = New System.Drawing.Point(408, 152)
        Me.txtObretroSpace.MaxLength = 50
        Me.txtObretroSpace.Name = "txtObretroSpace"
        Me.txtObretroSpace.Size = New System.Drawing.Size(200, 20)
        Me.txtObretroSpace.TabIndex = 141
        Me.txtObretroSpace.Text = "txtObretroSpace"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(320, 152)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(88, 16)
        Me.Label25.TabIndex = 126
        Me.Label25.Text = "Obretro Space"
        '
        'txtCommonSpace
        '
        Me.txtCommonSpace.Location = New System.Drawing.Point(408, 176)
        Me.txtCommonSpace.MaxLength = 50
        Me.txtCommonSpace.Name = "txtCommonSpace"
        Me.txtCommonSpace.Size = New System.Drawing.Size(200, 20)
        Me.txtCommonSpace.TabIndex = 142
        Me.txtCommonSpace.Text = "txtCommonSpace"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(320, 176)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(96, 16)
        Me.Label30.TabIndex = 124
        Me.Label30.Text = "Common Space"
        '
        'txtSwiftCode
        '
        Me.txtSwiftCode.Location = New System.Drawing.Point(408, 128)
        Me.txtSwiftCode.MaxLength = 50
        Me.txtSwiftCode.Name = "txtSwiftCode"
        Me.txtSwiftCode.Size = New System.Drawing.Size(200, 20)
        Me.txtSwiftCode.TabIndex = 140
        Me.txtSwiftCode.Text = "txtSwiftCode"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(320, 128)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 16)
        Me.Label26.TabIndex = 135
        Me.Label26.Text = "Swift Code"
        '
        'tbpSettings
        '
        Me.tbpSettings.Controls.Add(Me.chkWorkstationPackageEnabled)
        Me.tbpSettings.Controls.Add(Me.GroupBox8)
        Me.tbpSettings.Controls.Add(Me.GroupBox6)
        Me.tbpSettings.Controls.Add(Me.GroupBox5)
        Me.tbpSettings.Controls.Add(Me.GroupBox7)
        Me.tbpSettings.Controls.Add(Me.GroupBox9)
        Me.tbpSettings.Location = New System.Drawing.Point(4, 23)
        Me.tbpSettings.Name = "tbpSettings"
        Me.tbpSettings.Size = New System.Drawing.Size(624, 286)
        Me.tbpSettings.TabIndex = 2
        Me.tbpSettings.Text = "Settings"
        '
        'chkWorkstationPackageEnabled
        '
        Me.chkWorkstationPackageEnabled.Location = New System.Drawing.Point(11, 261)
        Me.chkWorkstationPackageEnabled.Name = "chkWorkstationPackageEnabled"
        Me.chkWorkstationPackageEnabled.Size = New System.Drawing.Size(200, 22)
        Me.chkWorkstationPackageEnabled.TabIndex = 153
        Me.chkWorkstationPackageEnabled.Text = "Include Work Station Packages"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.txtAltInvoiceNote)
        Me.GroupBox8.Controls.Add(Me.txtInvoiceNote)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.Label37)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 152)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(608, 104)
        Me.GroupBox8.TabIndex = 152
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Message on Invoice"
        '
        'txtAltInvoiceNote
        '
        Me.txtAltInvoiceNote.Location = New System.Drawing.Point(144, 56)
        Me.txtAltInvoiceNote.Multiline = True
        Me.txtAltInvoiceNote.Name = "txtAltInvoiceNote"
        Me.txtAltInvoiceNote.Size = New System.Drawing.Size(456, 40)
        Me.txtAltInvoiceNote.TabIndex = 3
        Me.txtAltInvoiceNote.Text = "txtAltInvoiceNote"
        '
        'txtInvoiceNote
        '
        Me.txtInvoiceNote.Location = New System.Drawing.Point(144, 16)
        Me.txtInvoiceNote.MaxLength = 255
        Me.txtInvoiceNote.Multiline = True
        Me.txtInvoiceNote.Name = "txtInvoiceNote"
        Me.txtInvoiceNote.Size = New System.Drawing.Size(456, 40)
        Me.txtInvoiceNote.TabIndex = 2
        Me.txtInvoiceNote.Text = "txtInvoiceNote"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(8, 64)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(136, 16)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "Message (Local Languge)"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(8, 24)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(112, 16)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Message (English)"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.chkReportType)
        Me.GroupBox6.Controls.Add(Me.chkAccountSummary)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 72)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(408, 40)
        Me.GroupBox6.TabIndex = 150
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Configuration"
        '
        'chkReportType
        '
        Me.chkReportType.Location = New System.Drawing.Point(240, 16)
        Me.chkReportType.Name = "chkReportType"
        Me.chkReportType.Size = New System.Drawing.Size(80, 16)
        Me.chkReportType.TabIndex = 147
        Me.chkReportType.Text = "Franchise"
        '
        'chkAccountSummary
        '
        Me.chkAccountSummary.Location = New System.Drawing.Point(8, 16)
        Me.chkAccountSummary.Name = "chkAccountSummary"
        Me.chkAccountSummary.Size = New System.Drawing.Size(232, 16)
        Me.chkAccountSummary.TabIndex = 146
        Me.chkAccountSummary.Text = "Include in Account Summary (Active Site)"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblNetCurrency)
        Me.GroupBox5.Controls.Add(Me.txtNetLimit)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.lblCurrency)
        Me.GroupBox5.Controls.Add(Me.txtCallLimit)
        Me.GroupBox5.Controls.Add(Me.v)
        Me.GroupBox5.Controls.Add(Me.chkInternetBilling)
        Me.GroupBox5.Controls.Add(Me.chkCallBilling)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(608, 64)
        Me.GroupBox5.TabIndex = 149
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Integration"
        '
        'lblNetCurrency
        '
        Me.lblNetCurrency.Location = New System.Drawing.Point(520, 40)
        Me.lblNetCurrency.Name = "lblNetCurrency"
        Me.lblNetCurrency.Size = New System.Drawing.Size(56, 16)
        Me.lblNetCurrency.TabIndex = 154
        Me.lblNetCurrency.Text = "lblNetCurrency"
        '
        'txtNetLimit
        '
        Me.txtNetLimit.Location = New System.Drawing.Point(464, 40)
        Me.txtNetLimit.MaxLength = 15
        Me.txtNetLimit.Name = "txtNetLimit"
        Me.txtNetLimit.Size = New System.Drawing.Size(48, 20)
        Me.txtNetLimit.TabIndex = 153
        Me.txtNetLimit.Text = "txtNetLimit"
        Me.txtNetLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(216, 40)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(248, 16)
        Me.Label35.TabIndex = 152
        Me.Label35.Text = "Allow removal of internet billing transaction up to "
        '
        'lblCurrency
        '
        Me.lblCurrency.Location = New System.Drawing.Point(520, 16)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.Size = New System.Drawing.Size(56, 16)
        Me.lblCurrency.TabIndex = 151
        Me.lblCurrency.Text = "lblCallCurrency"
        '
        'txtCallLimit
        '
        Me.txtCallLimit.Location = New System.Drawing.Point(464, 16)
        Me.txtCallLimit.MaxLength = 15
        Me.txtCallLimit.Name = "txtCallLimit"
        Me.txtCallLimit.Size = New System.Drawing.Size(48, 20)
        Me.txtCallLimit.TabIndex = 150
        Me.txtCallLimit.Text = "txtCallLimit"
        Me.txtCallLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'v
        '
        Me.v.Location = New System.Drawing.Point(216, 16)
        Me.v.Name = "v"
        Me.v.Size = New System.Drawing.Size(240, 16)
        Me.v.TabIndex = 149
        Me.v.Text = "Allow removal of call billing transaction up to "
        '
        'chkInternetBilling
        '
        Me.chkInternetBilling.Location = New System.Drawing.Point(8, 40)
        Me.chkInternetBilling.Name = "chkInternetBilling"
        Me.chkInternetBilling.Size = New System.Drawing.Size(200, 16)
        Me.chkInternetBilling.TabIndex = 148
        Me.chkInternetBilling.Text = "Include Internet Billing Transaction"
        '
        'chkCallBilling
        '
        Me.chkCallBilling.Location = New System.Drawing.Point(8, 16)
        Me.chkCallBilling.Name = "chkCallBilling"
        Me.chkCallBilling.Size = New System.Drawing.Size(200, 16)
        Me.chkCallBilling.TabIndex = 147
        Me.chkCallBilling.Text = "Include Call Billing Transaction"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.cboHottdeskVersion)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Location = New System.Drawing.Point(424, 72)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(192, 40)
        Me.GroupBox7.TabIndex = 151
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Hottdesk Configuration"
        '
        'cboHottdeskVersion
        '
        Me.cboHottdeskVersion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHottdeskVersion.Items.AddRange(New Object() {"1.0", "2.5", "2.7"})
        Me.cboHottdeskVersion.Location = New System.Drawing.Point(136, 12)
        Me.cboHottdeskVersion.Name = "cboHottdeskVersion"
        Me.cboHottdeskVersion.Size = New System.Drawing.Size(48, 22)
        Me.cboHottdeskVersion.TabIndex = 2
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(12, 20)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(96, 16)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Hottdesk Version "
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label41)
        Me.GroupBox9.Controls.Add(Me.Label40)
        Me.GroupBox9.Controls.Add(Me.chkUseServiceSplit)
        Me.GroupBox9.Controls.Add(Me.txtServiceRate)
        Me.GroupBox9.Controls.Add(Me.Label39)
        Me.GroupBox9.Controls.Add(Me.txtItem)
        Me.GroupBox9.Controls.Add(Me.btnSearchItem)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(8, 112)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(608, 40)
        Me.GroupBox9.TabIndex = 151
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Rental / Service Config"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(584, 16)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(16, 16)
        Me.Label41.TabIndex = 148
        Me.Label41.Text = "%"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(160, 16)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(144, 16)
        Me.Label40.TabIndex = 147
        Me.Label40.Text = "Item Code used for Service"
        '
        'chkUseServiceSplit
        '
        Me.chkUseServiceSplit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUseServiceSplit.Location = New System.Drawing.Point(8, 16)
        Me.chkUseServiceSplit.Name = "chkUseServiceSplit"
        Me.chkUseServiceSplit.Size = New System.Drawing.Size(152, 16)
        Me.chkUseServiceSplit.TabIndex = 146
        Me.chkUseServiceSplit.Text = "Set Up Rent Split Charge"
        '
        'txtServiceRate
        '
        Me.txtServiceRate.Location = New System.Drawing.Point(520, 16)
        Me.txtServiceRate.MaxLength = 18
        Me.txtServiceRate.Name = "txtServiceRate"
        Me.txtServiceRate.Size = New System.Drawing.Size(56, 20)
        Me.txtServiceRate.TabIndex = 2
        Me.txtServiceRate.Text = "txtServiceRate"
        Me.txtServiceRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(416, 16)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(104, 16)
        Me.Label39.TabIndex = 2
        Me.Label39.Text = "* Rate (for service)"
        '
        'txtItem
        '
        Me.txtItem.BackColor = System.Drawing.Color.White
        Me.txtItem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtItem.Location = New System.Drawing.Point(312, 16)
        Me.txtItem.MaxLength = 50
        Me.txtItem.Name = "txtItem"
        Me.txtItem.Size = New System.Drawing.Size(72, 20)
        Me.txtItem.TabIndex = 19
        Me.txtItem.Text = "txtItem"
        '
        'btnSearchItem
        '
        Me.btnSearchItem.Image = CType(resources.GetObject("btnSearchItem.Image"), System.Drawing.Image)
        Me.btnSearchItem.Location = New System.Drawing.Point(384, 16)
        Me.btnSearchItem.Name = "btnSearchItem"
        Me.btnSearchItem.Size = New System.Drawing.Size(24, 20)
        Me.btnSearchItem.TabIndex = 20
        '
        'frmSite
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(632, 367)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSite"
        Me.Text = "O.T.I.I.S -Set Up Site-"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tbpDetail.ResumeLayout(False)
        Me.tbpDetail.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.tbpBankAccount.ResumeLayout(False)
        Me.tbpBankAccount.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tbpSettings.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
