Partial Class frmResource
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtResourceID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboResourceType As System.Windows.Forms.ComboBox
    Friend WithEvents cboStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtItemFlatRate As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnItemFlatRate As System.Windows.Forms.Button
    Friend WithEvents btnItemUnit As System.Windows.Forms.Button
    Friend WithEvents btnItemWeekEnd As System.Windows.Forms.Button
    Friend WithEvents btnItemAfterHour As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtUnitPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtUnitName As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtFlatRateName As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtFlatRatePrice As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtWeekEndName As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtWeekEndPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtAfterHourName As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtAfterHourPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtItemUnit As System.Windows.Forms.TextBox
    Friend WithEvents txtItemAfterHour As System.Windows.Forms.TextBox
    Friend WithEvents txtItemWeekEnd As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtCompName As System.Windows.Forms.TextBox
    Friend WithEvents txtItemComp As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnComp As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtAfterMinName As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtAfterMinPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtItemAfterMin As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents pItems As System.Windows.Forms.Panel
    Friend WithEvents btnItemAfterMin As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResource))
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtResourceID = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboResourceType = New System.Windows.Forms.ComboBox
        Me.cboStatus = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtItemUnit = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtItemFlatRate = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnItemFlatRate = New System.Windows.Forms.Button
        Me.btnItemUnit = New System.Windows.Forms.Button
        Me.btnItemWeekEnd = New System.Windows.Forms.Button
        Me.btnItemAfterHour = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtItemAfterHour = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtItemWeekEnd = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtUnitPrice = New System.Windows.Forms.TextBox
        Me.txtUnitName = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtFlatRateName = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtFlatRatePrice = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtWeekEndName = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtWeekEndPrice = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtAfterHourName = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtAfterHourPrice = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtCompName = New System.Windows.Forms.TextBox
        Me.txtItemComp = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.btnComp = New System.Windows.Forms.Button
        Me.btnItemAfterMin = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtAfterMinName = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtAfterMinPrice = New System.Windows.Forms.TextBox
        Me.txtItemAfterMin = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.pItems = New System.Windows.Forms.Panel
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pItems.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Resource ID"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtResourceID
        '
        Me.txtResourceID.BackColor = System.Drawing.Color.White
        Me.txtResourceID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtResourceID.Location = New System.Drawing.Point(0, 16)
        Me.txtResourceID.MaxLength = 18
        Me.txtResourceID.Name = "txtResourceID"
        Me.txtResourceID.ReadOnly = True
        Me.txtResourceID.Size = New System.Drawing.Size(104, 20)
        Me.txtResourceID.TabIndex = 1
        Me.txtResourceID.TabStop = False
        Me.txtResourceID.Text = "txtResourceID"
        Me.txtResourceID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(0, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Description"
        '
        'txtDescription
        '
        Me.txtDescription.BackColor = System.Drawing.Color.White
        Me.txtDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescription.Location = New System.Drawing.Point(0, 56)
        Me.txtDescription.MaxLength = 100
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(400, 20)
        Me.txtDescription.TabIndex = 3
        Me.txtDescription.Text = "txtDescription"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(104, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Resource Type"
        '
        'cboResourceType
        '
        Me.cboResourceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboResourceType.Location = New System.Drawing.Point(104, 16)
        Me.cboResourceType.Name = "cboResourceType"
        Me.cboResourceType.Size = New System.Drawing.Size(208, 22)
        Me.cboResourceType.TabIndex = 5
        '
        'cboStatus
        '
        Me.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatus.Location = New System.Drawing.Point(312, 16)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(88, 22)
        Me.cboStatus.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(312, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Status"
        '
        'txtItemUnit
        '
        Me.txtItemUnit.BackColor = System.Drawing.Color.White
        Me.txtItemUnit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtItemUnit.Location = New System.Drawing.Point(8, 24)
        Me.txtItemUnit.MaxLength = 50
        Me.txtItemUnit.Name = "txtItemUnit"
        Me.txtItemUnit.Size = New System.Drawing.Size(80, 20)
        Me.txtItemUnit.TabIndex = 10
        Me.txtItemUnit.Tag = "UNIT"
        Me.txtItemUnit.Text = "txtItemUnit"
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Items 10 Mins"
        '
        'txtItemFlatRate
        '
        Me.txtItemFlatRate.BackColor = System.Drawing.Color.White
        Me.txtItemFlatRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtItemFlatRate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtItemFlatRate.Location = New System.Drawing.Point(8, 144)
        Me.txtItemFlatRate.MaxLength = 50
        Me.txtItemFlatRate.Name = "txtItemFlatRate"
        Me.txtItemFlatRate.Size = New System.Drawing.Size(80, 20)
        Me.txtItemFlatRate.TabIndex = 17
        Me.txtItemFlatRate.Tag = "FLATRATE"
        Me.txtItemFlatRate.Text = "txtItemFlatRate"
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(8, 128)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 16)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Flat Rate "
        '
        'btnItemFlatRate
        '
        Me.btnItemFlatRate.Image = CType(resources.GetObject("btnItemFlatRate.Image"), System.Drawing.Image)
        Me.btnItemFlatRate.Location = New System.Drawing.Point(88, 144)
        Me.btnItemFlatRate.Name = "btnItemFlatRate"
        Me.btnItemFlatRate.Size = New System.Drawing.Size(24, 20)
        Me.btnItemFlatRate.TabIndex = 17
        Me.btnItemFlatRate.Tag = "FLATRATE"
        '
        'btnItemUnit
        '
        Me.btnItemUnit.Image = CType(resources.GetObject("btnItemUnit.Image"), System.Drawing.Image)
        Me.btnItemUnit.Location = New System.Drawing.Point(88, 24)
        Me.btnItemUnit.Name = "btnItemUnit"
        Me.btnItemUnit.Size = New System.Drawing.Size(24, 20)
        Me.btnItemUnit.TabIndex = 11
        Me.btnItemUnit.Tag = "UNIT"
        '
        'btnItemWeekEnd
        '
        Me.btnItemWeekEnd.Image = CType(resources.GetObject("btnItemWeekEnd.Image"), System.Drawing.Image)
        Me.btnItemWeekEnd.Location = New System.Drawing.Point(88, 184)
        Me.btnItemWeekEnd.Name = "btnItemWeekEnd"
        Me.btnItemWeekEnd.Size = New System.Drawing.Size(24, 20)
        Me.btnItemWeekEnd.TabIndex = 19
        Me.btnItemWeekEnd.Tag = "WEEKEND"
        '
        'btnItemAfterHour
        '
        Me.btnItemAfterHour.Image = CType(resources.GetObject("btnItemAfterHour.Image"), System.Drawing.Image)
        Me.btnItemAfterHour.Location = New System.Drawing.Point(88, 64)
        Me.btnItemAfterHour.Name = "btnItemAfterHour"
        Me.btnItemAfterHour.Size = New System.Drawing.Size(24, 20)
        Me.btnItemAfterHour.TabIndex = 13
        Me.btnItemAfterHour.Tag = "AFTERHOUR"
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(8, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 16)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "After Hours"
        '
        'txtItemAfterHour
        '
        Me.txtItemAfterHour.BackColor = System.Drawing.Color.White
        Me.txtItemAfterHour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtItemAfterHour.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtItemAfterHour.Location = New System.Drawing.Point(8, 64)
        Me.txtItemAfterHour.MaxLength = 50
        Me.txtItemAfterHour.Name = "txtItemAfterHour"
        Me.txtItemAfterHour.Size = New System.Drawing.Size(80, 20)
        Me.txtItemAfterHour.TabIndex = 12
        Me.txtItemAfterHour.Tag = "AFTERHOUR"
        Me.txtItemAfterHour.Text = "txtItemAfterHour"
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(8, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 16)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Weekend"
        '
        'txtItemWeekEnd
        '
        Me.txtItemWeekEnd.BackColor = System.Drawing.Color.White
        Me.txtItemWeekEnd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtItemWeekEnd.Location = New System.Drawing.Point(8, 184)
        Me.txtItemWeekEnd.MaxLength = 50
        Me.txtItemWeekEnd.Name = "txtItemWeekEnd"
        Me.txtItemWeekEnd.Size = New System.Drawing.Size(80, 20)
        Me.txtItemWeekEnd.TabIndex = 18
        Me.txtItemWeekEnd.Tag = "WEEKEND"
        Me.txtItemWeekEnd.Text = "txtItemWeekEnd"
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(320, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 16)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "Current Price"
        '
        'txtUnitPrice
        '
        Me.txtUnitPrice.BackColor = System.Drawing.Color.White
        Me.txtUnitPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUnitPrice.Location = New System.Drawing.Point(320, 24)
        Me.txtUnitPrice.MaxLength = 18
        Me.txtUnitPrice.Name = "txtUnitPrice"
        Me.txtUnitPrice.ReadOnly = True
        Me.txtUnitPrice.Size = New System.Drawing.Size(88, 20)
        Me.txtUnitPrice.TabIndex = 29
        Me.txtUnitPrice.TabStop = False
        Me.txtUnitPrice.Text = "txtUnitPrice"
        Me.txtUnitPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUnitName
        '
        Me.txtUnitName.BackColor = System.Drawing.Color.White
        Me.txtUnitName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUnitName.Location = New System.Drawing.Point(112, 24)
        Me.txtUnitName.MaxLength = 100
        Me.txtUnitName.Name = "txtUnitName"
        Me.txtUnitName.ReadOnly = True
        Me.txtUnitName.Size = New System.Drawing.Size(208, 20)
        Me.txtUnitName.TabIndex = 31
        Me.txtUnitName.TabStop = False
        Me.txtUnitName.Text = "txtUnitName"
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(112, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(208, 24)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Item Name"
        '
        'txtFlatRateName
        '
        Me.txtFlatRateName.BackColor = System.Drawing.Color.White
        Me.txtFlatRateName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFlatRateName.Location = New System.Drawing.Point(112, 144)
        Me.txtFlatRateName.MaxLength = 100
        Me.txtFlatRateName.Name = "txtFlatRateName"
        Me.txtFlatRateName.ReadOnly = True
        Me.txtFlatRateName.Size = New System.Drawing.Size(208, 20)
        Me.txtFlatRateName.TabIndex = 35
        Me.txtFlatRateName.TabStop = False
        Me.txtFlatRateName.Text = "txtFlatRateName"
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(112, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(208, 16)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "Item Name"
        '
        'txtFlatRatePrice
        '
        Me.txtFlatRatePrice.BackColor = System.Drawing.Color.White
        Me.txtFlatRatePrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFlatRatePrice.Location = New System.Drawing.Point(320, 144)
        Me.txtFlatRatePrice.MaxLength = 18
        Me.txtFlatRatePrice.Name = "txtFlatRatePrice"
        Me.txtFlatRatePrice.ReadOnly = True
        Me.txtFlatRatePrice.Size = New System.Drawing.Size(88, 20)
        Me.txtFlatRatePrice.TabIndex = 33
        Me.txtFlatRatePrice.TabStop = False
        Me.txtFlatRatePrice.Text = "txtFlatRatePrice"
        Me.txtFlatRatePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(320, 128)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 16)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "Current Price"
        '
        'txtWeekEndName
        '
        Me.txtWeekEndName.BackColor = System.Drawing.Color.White
        Me.txtWeekEndName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWeekEndName.Location = New System.Drawing.Point(112, 184)
        Me.txtWeekEndName.MaxLength = 100
        Me.txtWeekEndName.Name = "txtWeekEndName"
        Me.txtWeekEndName.ReadOnly = True
        Me.txtWeekEndName.Size = New System.Drawing.Size(208, 20)
        Me.txtWeekEndName.TabIndex = 39
        Me.txtWeekEndName.TabStop = False
        Me.txtWeekEndName.Text = "txtWeekEndName"
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(112, 168)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(208, 16)
        Me.Label13.TabIndex = 38
        Me.Label13.Text = "Item Name"
        '
        'txtWeekEndPrice
        '
        Me.txtWeekEndPrice.BackColor = System.Drawing.Color.White
        Me.txtWeekEndPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWeekEndPrice.Location = New System.Drawing.Point(320, 184)
        Me.txtWeekEndPrice.MaxLength = 18
        Me.txtWeekEndPrice.Name = "txtWeekEndPrice"
        Me.txtWeekEndPrice.ReadOnly = True
        Me.txtWeekEndPrice.Size = New System.Drawing.Size(88, 20)
        Me.txtWeekEndPrice.TabIndex = 37
        Me.txtWeekEndPrice.TabStop = False
        Me.txtWeekEndPrice.Text = "txtWeekEndPrice"
        Me.txtWeekEndPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(320, 168)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 16)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "Current Price"
        '
        'txtAfterHourName
        '
        Me.txtAfterHourName.BackColor = System.Drawing.Color.White
        Me.txtAfterHourName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAfterHourName.Location = New System.Drawing.Point(112, 64)
        Me.txtAfterHourName.MaxLength = 100
        Me.txtAfterHourName.Name = "txtAfterHourName"
        Me.txtAfterHourName.ReadOnly = True
        Me.txtAfterHourName.Size = New System.Drawing.Size(208, 20)
        Me.txtAfterHourName.TabIndex = 43
        Me.txtAfterHourName.TabStop = False
        Me.txtAfterHourName.Text = "txtAfterHourName"
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(112, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(208, 16)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "Item Name"
        '
        'txtAfterHourPrice
        '
        Me.txtAfterHourPrice.BackColor = System.Drawing.Color.White
        Me.txtAfterHourPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAfterHourPrice.Location = New System.Drawing.Point(320, 64)
        Me.txtAfterHourPrice.MaxLength = 18
        Me.txtAfterHourPrice.Name = "txtAfterHourPrice"
        Me.txtAfterHourPrice.ReadOnly = True
        Me.txtAfterHourPrice.Size = New System.Drawing.Size(88, 20)
        Me.txtAfterHourPrice.TabIndex = 41
        Me.txtAfterHourPrice.TabStop = False
        Me.txtAfterHourPrice.Text = "txtAfterHourPrice"
        Me.txtAfterHourPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(320, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 16)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "Current Price"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(200, 336)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 24)
        Me.btnOK.TabIndex = 19
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(304, 336)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 24)
        Me.btnCancel.TabIndex = 20
        Me.btnCancel.Text = "Cancel"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 363)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(402, 20)
        Me.StatusBar1.TabIndex = 46
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 386
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(-8, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(416, 8)
        Me.GroupBox1.TabIndex = 81
        Me.GroupBox1.TabStop = False
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(112, 208)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(296, 16)
        Me.Label18.TabIndex = 88
        Me.Label18.Text = "Item Name"
        '
        'txtCompName
        '
        Me.txtCompName.BackColor = System.Drawing.Color.White
        Me.txtCompName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompName.Location = New System.Drawing.Point(112, 224)
        Me.txtCompName.MaxLength = 100
        Me.txtCompName.Name = "txtCompName"
        Me.txtCompName.ReadOnly = True
        Me.txtCompName.Size = New System.Drawing.Size(296, 20)
        Me.txtCompName.TabIndex = 87
        Me.txtCompName.TabStop = False
        Me.txtCompName.Text = "txtCompName"
        '
        'txtItemComp
        '
        Me.txtItemComp.BackColor = System.Drawing.Color.White
        Me.txtItemComp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtItemComp.Location = New System.Drawing.Point(8, 224)
        Me.txtItemComp.MaxLength = 50
        Me.txtItemComp.Name = "txtItemComp"
        Me.txtItemComp.Size = New System.Drawing.Size(80, 20)
        Me.txtItemComp.TabIndex = 21
        Me.txtItemComp.Tag = "COMP"
        Me.txtItemComp.Text = "txtItemComp"
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(8, 208)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 16)
        Me.Label17.TabIndex = 84
        Me.Label17.Text = "Complimentary"
        '
        'btnComp
        '
        Me.btnComp.Image = CType(resources.GetObject("btnComp.Image"), System.Drawing.Image)
        Me.btnComp.Location = New System.Drawing.Point(88, 224)
        Me.btnComp.Name = "btnComp"
        Me.btnComp.Size = New System.Drawing.Size(24, 20)
        Me.btnComp.TabIndex = 86
        Me.btnComp.Tag = "COMP"
        '
        'btnItemAfterMin
        '
        Me.btnItemAfterMin.Image = CType(resources.GetObject("btnItemAfterMin.Image"), System.Drawing.Image)
        Me.btnItemAfterMin.Location = New System.Drawing.Point(88, 104)
        Me.btnItemAfterMin.Name = "btnItemAfterMin"
        Me.btnItemAfterMin.Size = New System.Drawing.Size(24, 20)
        Me.btnItemAfterMin.TabIndex = 15
        Me.btnItemAfterMin.Tag = "AFTERMIN"
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(8, 88)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 16)
        Me.Label19.TabIndex = 91
        Me.Label19.Text = "After Hours 10 mins"
        '
        'txtAfterMinName
        '
        Me.txtAfterMinName.BackColor = System.Drawing.Color.White
        Me.txtAfterMinName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAfterMinName.Location = New System.Drawing.Point(112, 104)
        Me.txtAfterMinName.MaxLength = 100
        Me.txtAfterMinName.Name = "txtAfterMinName"
        Me.txtAfterMinName.ReadOnly = True
        Me.txtAfterMinName.Size = New System.Drawing.Size(208, 20)
        Me.txtAfterMinName.TabIndex = 95
        Me.txtAfterMinName.TabStop = False
        Me.txtAfterMinName.Text = "txtAfterMinName"
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(112, 88)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(208, 16)
        Me.Label20.TabIndex = 94
        Me.Label20.Text = "Item Name"
        '
        'txtAfterMinPrice
        '
        Me.txtAfterMinPrice.BackColor = System.Drawing.Color.White
        Me.txtAfterMinPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAfterMinPrice.Location = New System.Drawing.Point(320, 104)
        Me.txtAfterMinPrice.MaxLength = 18
        Me.txtAfterMinPrice.Name = "txtAfterMinPrice"
        Me.txtAfterMinPrice.ReadOnly = True
        Me.txtAfterMinPrice.Size = New System.Drawing.Size(88, 20)
        Me.txtAfterMinPrice.TabIndex = 93
        Me.txtAfterMinPrice.TabStop = False
        Me.txtAfterMinPrice.Text = "txtAfterMinPrice"
        Me.txtAfterMinPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtItemAfterMin
        '
        Me.txtItemAfterMin.BackColor = System.Drawing.Color.White
        Me.txtItemAfterMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtItemAfterMin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtItemAfterMin.Location = New System.Drawing.Point(8, 104)
        Me.txtItemAfterMin.MaxLength = 50
        Me.txtItemAfterMin.Name = "txtItemAfterMin"
        Me.txtItemAfterMin.Size = New System.Drawing.Size(80, 20)
        Me.txtItemAfterMin.TabIndex = 14
        Me.txtItemAfterMin.Tag = "AFTERMIN"
        Me.txtItemAfterMin.Text = "txtItemAfterMin"
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(320, 88)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 16)
        Me.Label21.TabIndex = 92
        Me.Label21.Text = "Current Price"
        '
        'pItems
        '
        Me.pItems.Controls.Add(Me.txtWeekEndName)
        Me.pItems.Controls.Add(Me.txtAfterMinPrice)
        Me.pItems.Controls.Add(Me.Label18)
        Me.pItems.Controls.Add(Me.txtCompName)
        Me.pItems.Controls.Add(Me.txtItemComp)
        Me.pItems.Controls.Add(Me.Label17)
        Me.pItems.Controls.Add(Me.btnComp)
        Me.pItems.Controls.Add(Me.txtItemUnit)
        Me.pItems.Controls.Add(Me.Label5)
        Me.pItems.Controls.Add(Me.txtItemFlatRate)
        Me.pItems.Controls.Add(Me.Label8)
        Me.pItems.Controls.Add(Me.btnItemFlatRate)
        Me.pItems.Controls.Add(Me.btnItemUnit)
        Me.pItems.Controls.Add(Me.btnItemWeekEnd)
        Me.pItems.Controls.Add(Me.btnItemAfterMin)
        Me.pItems.Controls.Add(Me.Label19)
        Me.pItems.Controls.Add(Me.txtItemAfterHour)
        Me.pItems.Controls.Add(Me.Label7)
        Me.pItems.Controls.Add(Me.txtItemWeekEnd)
        Me.pItems.Controls.Add(Me.Label9)
        Me.pItems.Controls.Add(Me.txtUnitPrice)
        Me.pItems.Controls.Add(Me.txtUnitName)
        Me.pItems.Controls.Add(Me.Label10)
        Me.pItems.Controls.Add(Me.txtFlatRateName)
        Me.pItems.Controls.Add(Me.Label11)
        Me.pItems.Controls.Add(Me.txtFlatRatePrice)
        Me.pItems.Controls.Add(Me.Label12)
        Me.pItems.Controls.Add(Me.txtAfterMinName)
        Me.pItems.Controls.Add(Me.Label20)
        Me.pItems.Controls.Add(Me.Label13)
        Me.pItems.Controls.Add(Me.txtWeekEndPrice)
        Me.pItems.Controls.Add(Me.txtItemAfterMin)
        Me.pItems.Controls.Add(Me.Label21)
        Me.pItems.Controls.Add(Me.Label14)
        Me.pItems.Controls.Add(Me.txtAfterHourName)
        Me.pItems.Controls.Add(Me.btnItemAfterHour)
        Me.pItems.Controls.Add(Me.Label6)
        Me.pItems.Controls.Add(Me.Label15)
        Me.pItems.Controls.Add(Me.txtAfterHourPrice)
        Me.pItems.Controls.Add(Me.Label16)
        Me.pItems.Location = New System.Drawing.Point(-8, 80)
        Me.pItems.Name = "pItems"
        Me.pItems.Size = New System.Drawing.Size(416, 248)
        Me.pItems.TabIndex = 96
        '
        'frmResource
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(402, 383)
        Me.Controls.Add(Me.pItems)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.txtResourceID)
        Me.Controls.Add(Me.cboStatus)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboResourceType)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmResource"
        Me.Text = "O.T.I.I.S - Resource for booking -"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pItems.ResumeLayout(False)
        Me.pItems.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
