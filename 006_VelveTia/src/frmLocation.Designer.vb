Partial Class frmLocation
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboCountry As System.Windows.Forms.ComboBox
    Friend WithEvents cboCity As System.Windows.Forms.ComboBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtLocationCode As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbpLocation As System.Windows.Forms.TabPage
    Friend WithEvents tbpNetBilling As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtChargePerMin As System.Windows.Forms.TextBox
    Friend WithEvents txtChargePerMB As System.Windows.Forms.TextBox
    Friend WithEvents txtComplementary As System.Windows.Forms.TextBox
    Friend WithEvents cboBillingType As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtAltDescription As System.Windows.Forms.TextBox
    Friend WithEvents tbpProxy As System.Windows.Forms.TabPage
    Friend WithEvents txtProxyURL As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnTest As System.Windows.Forms.Button
    Friend WithEvents txtMinMBPerDay As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtFaxNo As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtPhoneNo As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtCountryPrefix As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtAreaPrefix As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtPrefix As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cboPrimaryVirtualSite As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLocation))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboCountry = New System.Windows.Forms.ComboBox()
        Me.cboCity = New System.Windows.Forms.ComboBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.txtLocationCode = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tbpLocation = New System.Windows.Forms.TabPage()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtFaxNo = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtPhoneNo = New System.Windows.Forms.TextBox()
        Me.txtAltDescription = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tbpNetBilling = New System.Windows.Forms.TabPage()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtMinMBPerDay = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cboBillingType = New System.Windows.Forms.ComboBox()
        Me.txtComplementary = New System.Windows.Forms.TextBox()
        Me.txtChargePerMB = New System.Windows.Forms.TextBox()
        Me.txtChargePerMin = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tbpProxy = New System.Windows.Forms.TabPage()
        Me.cboPrimaryVirtualSite = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtCountryPrefix = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtAreaPrefix = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtPrefix = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btnTest = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtProxyURL = New System.Windows.Forms.TextBox()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tbpLocation.SuspendLayout()
        Me.tbpNetBilling.SuspendLayout()
        Me.tbpProxy.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Location Name"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Country"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "City "
        '
        'cboCountry
        '
        Me.cboCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCountry.Location = New System.Drawing.Point(112, 8)
        Me.cboCountry.Name = "cboCountry"
        Me.cboCountry.Size = New System.Drawing.Size(168, 22)
        Me.cboCountry.TabIndex = 3
        '
        'cboCity
        '
        Me.cboCity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCity.Location = New System.Drawing.Point(112, 32)
        Me.cboCity.Name = "cboCity"
        Me.cboCity.Size = New System.Drawing.Size(168, 22)
        Me.cboCity.TabIndex = 4
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(112, 80)
        Me.txtDescription.MaxLength = 50
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(400, 40)
        Me.txtDescription.TabIndex = 5
        Me.txtDescription.Text = "txtDescription"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 275)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(530, 20)
        Me.StatusBar1.TabIndex = 6
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 514
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(344, 248)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(440, 248)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel"
        '
        'txtLocationCode
        '
        Me.txtLocationCode.Location = New System.Drawing.Point(112, 56)
        Me.txtLocationCode.MaxLength = 3
        Me.txtLocationCode.Name = "txtLocationCode"
        Me.txtLocationCode.Size = New System.Drawing.Size(88, 20)
        Me.txtLocationCode.TabIndex = 10
        Me.txtLocationCode.Text = "txtLocationCode"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Location Code"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tbpLocation)
        Me.TabControl1.Controls.Add(Me.tbpNetBilling)
        Me.TabControl1.Controls.Add(Me.tbpProxy)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(528, 240)
        Me.TabControl1.TabIndex = 11
        '
        'tbpLocation
        '
        Me.tbpLocation.Controls.Add(Me.Label17)
        Me.tbpLocation.Controls.Add(Me.txtFaxNo)
        Me.tbpLocation.Controls.Add(Me.Label16)
        Me.tbpLocation.Controls.Add(Me.txtPhoneNo)
        Me.tbpLocation.Controls.Add(Me.txtAltDescription)
        Me.tbpLocation.Controls.Add(Me.Label9)
        Me.tbpLocation.Controls.Add(Me.cboCity)
        Me.tbpLocation.Controls.Add(Me.txtDescription)
        Me.tbpLocation.Controls.Add(Me.txtLocationCode)
        Me.tbpLocation.Controls.Add(Me.Label4)
        Me.tbpLocation.Controls.Add(Me.Label1)
        Me.tbpLocation.Controls.Add(Me.Label2)
        Me.tbpLocation.Controls.Add(Me.Label3)
        Me.tbpLocation.Controls.Add(Me.cboCountry)
        Me.tbpLocation.Location = New System.Drawing.Point(4, 23)
        Me.tbpLocation.Name = "tbpLocation"
        Me.tbpLocation.Size = New System.Drawing.Size(520, 213)
        Me.tbpLocation.TabIndex = 0
        Me.tbpLocation.Text = "Location"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 184)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 16)
        Me.Label17.TabIndex = 22
        Me.Label17.Text = "Contact Fax No"
        '
        'txtFaxNo
        '
        Me.txtFaxNo.Location = New System.Drawing.Point(112, 184)
        Me.txtFaxNo.Name = "txtFaxNo"
        Me.txtFaxNo.Size = New System.Drawing.Size(160, 20)
        Me.txtFaxNo.TabIndex = 21
        Me.txtFaxNo.Text = "txtFaxNo"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 160)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 16)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "Contact Phone No"
        '
        'txtPhoneNo
        '
        Me.txtPhoneNo.Location = New System.Drawing.Point(112, 160)
        Me.txtPhoneNo.Name = "txtPhoneNo"
        Me.txtPhoneNo.Size = New System.Drawing.Size(160, 20)
        Me.txtPhoneNo.TabIndex = 19
        Me.txtPhoneNo.Text = "txtPhoneNo"
        '
        'txtAltDescription
        '
        Me.txtAltDescription.Location = New System.Drawing.Point(112, 120)
        Me.txtAltDescription.MaxLength = 50
        Me.txtAltDescription.Multiline = True
        Me.txtAltDescription.Name = "txtAltDescription"
        Me.txtAltDescription.Size = New System.Drawing.Size(400, 32)
        Me.txtAltDescription.TabIndex = 12
        Me.txtAltDescription.Text = "txtAltDescription"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 16)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "(Local)"
        '
        'tbpNetBilling
        '
        Me.tbpNetBilling.Controls.Add(Me.Label15)
        Me.tbpNetBilling.Controls.Add(Me.Label14)
        Me.tbpNetBilling.Controls.Add(Me.txtMinMBPerDay)
        Me.tbpNetBilling.Controls.Add(Me.Label13)
        Me.tbpNetBilling.Controls.Add(Me.Label12)
        Me.tbpNetBilling.Controls.Add(Me.cboBillingType)
        Me.tbpNetBilling.Controls.Add(Me.txtComplementary)
        Me.tbpNetBilling.Controls.Add(Me.txtChargePerMB)
        Me.tbpNetBilling.Controls.Add(Me.txtChargePerMin)
        Me.tbpNetBilling.Controls.Add(Me.Label5)
        Me.tbpNetBilling.Controls.Add(Me.Label6)
        Me.tbpNetBilling.Controls.Add(Me.Label7)
        Me.tbpNetBilling.Controls.Add(Me.Label8)
        Me.tbpNetBilling.Location = New System.Drawing.Point(4, 22)
        Me.tbpNetBilling.Name = "tbpNetBilling"
        Me.tbpNetBilling.Size = New System.Drawing.Size(520, 214)
        Me.tbpNetBilling.TabIndex = 1
        Me.tbpNetBilling.Text = "IBS Default Rates"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(248, 64)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(224, 16)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "(* Minimum MB to be counted per day)"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 64)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 16)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Minimum MB Per Day "
        '
        'txtMinMBPerDay
        '
        Me.txtMinMBPerDay.Location = New System.Drawing.Point(136, 64)
        Me.txtMinMBPerDay.MaxLength = 15
        Me.txtMinMBPerDay.Name = "txtMinMBPerDay"
        Me.txtMinMBPerDay.Size = New System.Drawing.Size(104, 20)
        Me.txtMinMBPerDay.TabIndex = 20
        Me.txtMinMBPerDay.Text = "txtMinMBPerDay"
        Me.txtMinMBPerDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(16, 120)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(320, 16)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "These default rate can be overriden at the client level"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 96)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(448, 16)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "*The above section are the default billing rate for the Internet billing system in" & _
        "tegration"
        '
        'cboBillingType
        '
        Me.cboBillingType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBillingType.Location = New System.Drawing.Point(368, 40)
        Me.cboBillingType.Name = "cboBillingType"
        Me.cboBillingType.Size = New System.Drawing.Size(104, 22)
        Me.cboBillingType.TabIndex = 17
        '
        'txtComplementary
        '
        Me.txtComplementary.Location = New System.Drawing.Point(136, 40)
        Me.txtComplementary.MaxLength = 15
        Me.txtComplementary.Name = "txtComplementary"
        Me.txtComplementary.Size = New System.Drawing.Size(104, 20)
        Me.txtComplementary.TabIndex = 16
        Me.txtComplementary.Text = "txtComplementary"
        Me.txtComplementary.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtChargePerMB
        '
        Me.txtChargePerMB.Location = New System.Drawing.Point(368, 16)
        Me.txtChargePerMB.MaxLength = 15
        Me.txtChargePerMB.Name = "txtChargePerMB"
        Me.txtChargePerMB.Size = New System.Drawing.Size(104, 20)
        Me.txtChargePerMB.TabIndex = 15
        Me.txtChargePerMB.Text = "txtChargePerMB"
        Me.txtChargePerMB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtChargePerMin
        '
        Me.txtChargePerMin.Location = New System.Drawing.Point(136, 16)
        Me.txtChargePerMin.MaxLength = 15
        Me.txtChargePerMin.Name = "txtChargePerMin"
        Me.txtChargePerMin.Size = New System.Drawing.Size(104, 20)
        Me.txtChargePerMin.TabIndex = 14
        Me.txtChargePerMin.Text = "txtChargePerMin"
        Me.txtChargePerMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 16)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Complimentary"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(248, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 16)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Default Billing Type"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(248, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 16)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Default Charge Per MB"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 16)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Default Charge Per Min"
        '
        'tbpProxy
        '
        Me.tbpProxy.Controls.Add(Me.cboPrimaryVirtualSite)
        Me.tbpProxy.Controls.Add(Me.Label23)
        Me.tbpProxy.Controls.Add(Me.GroupBox1)
        Me.tbpProxy.Controls.Add(Me.btnTest)
        Me.tbpProxy.Controls.Add(Me.Label11)
        Me.tbpProxy.Controls.Add(Me.Label10)
        Me.tbpProxy.Controls.Add(Me.txtProxyURL)
        Me.tbpProxy.Location = New System.Drawing.Point(4, 22)
        Me.tbpProxy.Name = "tbpProxy"
        Me.tbpProxy.Size = New System.Drawing.Size(520, 214)
        Me.tbpProxy.TabIndex = 2
        Me.tbpProxy.Text = "Phone Service / Online Sales"
        '
        'cboPrimaryVirtualSite
        '
        Me.cboPrimaryVirtualSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrimaryVirtualSite.Location = New System.Drawing.Point(200, 152)
        Me.cboPrimaryVirtualSite.Name = "cboPrimaryVirtualSite"
        Me.cboPrimaryVirtualSite.Size = New System.Drawing.Size(200, 22)
        Me.cboPrimaryVirtualSite.TabIndex = 26
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(8, 156)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(192, 16)
        Me.Label23.TabIndex = 25
        Me.Label23.Text = "* Primary Virtual Site for online sales"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.txtCountryPrefix)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.txtAreaPrefix)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.txtPrefix)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 88)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(504, 60)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Phone Info"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(104, 24)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 16)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "-"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(208, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 24)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "-"
        '
        'txtCountryPrefix
        '
        Me.txtCountryPrefix.Location = New System.Drawing.Point(8, 32)
        Me.txtCountryPrefix.MaxLength = 5
        Me.txtCountryPrefix.Name = "txtCountryPrefix"
        Me.txtCountryPrefix.Size = New System.Drawing.Size(88, 20)
        Me.txtCountryPrefix.TabIndex = 4
        Me.txtCountryPrefix.Text = "txtCountryPrefix"
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(120, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 16)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = "Area Prefix"
        '
        'txtAreaPrefix
        '
        Me.txtAreaPrefix.Location = New System.Drawing.Point(120, 32)
        Me.txtAreaPrefix.MaxLength = 5
        Me.txtAreaPrefix.Name = "txtAreaPrefix"
        Me.txtAreaPrefix.Size = New System.Drawing.Size(80, 20)
        Me.txtAreaPrefix.TabIndex = 6
        Me.txtAreaPrefix.Text = "txtAreaPrefix"
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(8, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 16)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "Country Prefix"
        '
        'txtPrefix
        '
        Me.txtPrefix.Location = New System.Drawing.Point(224, 32)
        Me.txtPrefix.MaxLength = 5
        Me.txtPrefix.Name = "txtPrefix"
        Me.txtPrefix.Size = New System.Drawing.Size(80, 20)
        Me.txtPrefix.TabIndex = 8
        Me.txtPrefix.Text = "txtPrefix"
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(224, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 16)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "Prefix"
        '
        'btnTest
        '
        Me.btnTest.Location = New System.Drawing.Point(400, 56)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(112, 24)
        Me.btnTest.TabIndex = 3
        Me.btnTest.Text = "Test Connection"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(320, 16)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "*This is the URL of the IP Phone Service Proxy for this location"
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(8, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(504, 16)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Proxy URL"
        '
        'txtProxyURL
        '
        Me.txtProxyURL.Location = New System.Drawing.Point(8, 24)
        Me.txtProxyURL.Name = "txtProxyURL"
        Me.txtProxyURL.Size = New System.Drawing.Size(504, 20)
        Me.txtProxyURL.TabIndex = 0
        Me.txtProxyURL.Text = "txtProxyURL"
        '
        'frmLocation
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(530, 295)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLocation"
        Me.Text = "O.T.I.I.S -Set Up Location-"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tbpLocation.ResumeLayout(False)
        Me.tbpLocation.PerformLayout()
        Me.tbpNetBilling.ResumeLayout(False)
        Me.tbpNetBilling.PerformLayout()
        Me.tbpProxy.ResumeLayout(False)
        Me.tbpProxy.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
