Imports System.ComponentModel

Partial Class frmSelectBookingRule
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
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
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents dtpMonOpen As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTueOpen As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTueClose As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpMonClose As System.Windows.Forms.DateTimePicker
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtSiteName As System.Windows.Forms.TextBox
    Friend WithEvents txtSite As System.Windows.Forms.TextBox
    Friend WithEvents dtpSunClose As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpSatClose As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFriClose As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpThuClose As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpWedClose As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpWedOpen As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpThuOpen As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFriOpen As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpSatOpen As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpSunOpen As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkSunAllDayOff As System.Windows.Forms.CheckBox
    Friend WithEvents chkMonAllDayOff As System.Windows.Forms.CheckBox
    Friend WithEvents chkTueAllDayOff As System.Windows.Forms.CheckBox
    Friend WithEvents chkWedAllDayOff As System.Windows.Forms.CheckBox
    Friend WithEvents chkThuAllDayOff As System.Windows.Forms.CheckBox
    Friend WithEvents chkFriAllDayOff As System.Windows.Forms.CheckBox
    Friend WithEvents chkSatAllDayOff As System.Windows.Forms.CheckBox
    Friend WithEvents dtpSunAfter As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpMonAfter As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTueAfter As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpWedAfter As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpThuAfter As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFriAfter As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpSatAfter As System.Windows.Forms.DateTimePicker
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbpWeekly As System.Windows.Forms.TabPage
    Friend WithEvents tbpHoliday As System.Windows.Forms.TabPage
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents dgBookingHolidayRule As System.Windows.Forms.DataGrid
    Friend WithEvents cboYear As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cboMonth As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn4 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn5 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectBookingRule))
        Me.dtpMonOpen = New System.Windows.Forms.DateTimePicker
        Me.dtpSunAfter = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkSunAllDayOff = New System.Windows.Forms.CheckBox
        Me.chkMonAllDayOff = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtpMonAfter = New System.Windows.Forms.DateTimePicker
        Me.dtpTueOpen = New System.Windows.Forms.DateTimePicker
        Me.chkTueAllDayOff = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtpTueAfter = New System.Windows.Forms.DateTimePicker
        Me.dtpWedOpen = New System.Windows.Forms.DateTimePicker
        Me.chkWedAllDayOff = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.dtpWedAfter = New System.Windows.Forms.DateTimePicker
        Me.dtpThuOpen = New System.Windows.Forms.DateTimePicker
        Me.chkThuAllDayOff = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.dtpThuAfter = New System.Windows.Forms.DateTimePicker
        Me.dtpFriOpen = New System.Windows.Forms.DateTimePicker
        Me.chkFriAllDayOff = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.dtpFriAfter = New System.Windows.Forms.DateTimePicker
        Me.dtpSatOpen = New System.Windows.Forms.DateTimePicker
        Me.chkSatAllDayOff = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.dtpSatAfter = New System.Windows.Forms.DateTimePicker
        Me.dtpSunOpen = New System.Windows.Forms.DateTimePicker
        Me.txtSiteName = New System.Windows.Forms.TextBox
        Me.txtSite = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.dtpSunClose = New System.Windows.Forms.DateTimePicker
        Me.dtpSatClose = New System.Windows.Forms.DateTimePicker
        Me.dtpFriClose = New System.Windows.Forms.DateTimePicker
        Me.dtpThuClose = New System.Windows.Forms.DateTimePicker
        Me.dtpWedClose = New System.Windows.Forms.DateTimePicker
        Me.dtpTueClose = New System.Windows.Forms.DateTimePicker
        Me.dtpMonClose = New System.Windows.Forms.DateTimePicker
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tbpWeekly = New System.Windows.Forms.TabPage
        Me.tbpHoliday = New System.Windows.Forms.TabPage
        Me.btnSelect = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.cboMonth = New System.Windows.Forms.ComboBox
        Me.cboYear = New System.Windows.Forms.ComboBox
        Me.dgBookingHolidayRule = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn4 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn5 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.btnRemove = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tbpWeekly.SuspendLayout()
        Me.tbpHoliday.SuspendLayout()
        CType(Me.dgBookingHolidayRule, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtpMonOpen
        '
        Me.dtpMonOpen.CustomFormat = "hh:mm tt"
        Me.dtpMonOpen.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpMonOpen.Location = New System.Drawing.Point(88, 48)
        Me.dtpMonOpen.Name = "dtpMonOpen"
        Me.dtpMonOpen.ShowUpDown = True
        Me.dtpMonOpen.Size = New System.Drawing.Size(80, 20)
        Me.dtpMonOpen.TabIndex = 5
        Me.dtpMonOpen.Tag = "OPEN"
        Me.dtpMonOpen.Value = New Date(2006, 3, 6, 9, 0, 0, 0)
        '
        'dtpSunAfter
        '
        Me.dtpSunAfter.CustomFormat = "hh:mm tt"
        Me.dtpSunAfter.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSunAfter.Location = New System.Drawing.Point(176, 24)
        Me.dtpSunAfter.Name = "dtpSunAfter"
        Me.dtpSunAfter.ShowUpDown = True
        Me.dtpSunAfter.Size = New System.Drawing.Size(80, 20)
        Me.dtpSunAfter.TabIndex = 2
        Me.dtpSunAfter.Tag = "AFTER"
        Me.dtpSunAfter.Value = New Date(2006, 3, 6, 17, 30, 0, 0)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Sunday"
        '
        'chkSunAllDayOff
        '
        Me.chkSunAllDayOff.Location = New System.Drawing.Point(352, 24)
        Me.chkSunAllDayOff.Name = "chkSunAllDayOff"
        Me.chkSunAllDayOff.Size = New System.Drawing.Size(160, 16)
        Me.chkSunAllDayOff.TabIndex = 4
        Me.chkSunAllDayOff.Text = "Mark As Not Open All Day"
        '
        'chkMonAllDayOff
        '
        Me.chkMonAllDayOff.Location = New System.Drawing.Point(352, 48)
        Me.chkMonAllDayOff.Name = "chkMonAllDayOff"
        Me.chkMonAllDayOff.Size = New System.Drawing.Size(160, 16)
        Me.chkMonAllDayOff.TabIndex = 8
        Me.chkMonAllDayOff.Text = "Mark As Not Open All Day"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Monday"
        '
        'dtpMonAfter
        '
        Me.dtpMonAfter.CustomFormat = "hh:mm tt"
        Me.dtpMonAfter.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpMonAfter.Location = New System.Drawing.Point(176, 48)
        Me.dtpMonAfter.Name = "dtpMonAfter"
        Me.dtpMonAfter.ShowUpDown = True
        Me.dtpMonAfter.Size = New System.Drawing.Size(80, 20)
        Me.dtpMonAfter.TabIndex = 6
        Me.dtpMonAfter.Tag = "AFTER"
        Me.dtpMonAfter.Value = New Date(2006, 3, 9, 17, 30, 0, 0)
        '
        'dtpTueOpen
        '
        Me.dtpTueOpen.CustomFormat = "hh:mm tt"
        Me.dtpTueOpen.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTueOpen.Location = New System.Drawing.Point(88, 72)
        Me.dtpTueOpen.Name = "dtpTueOpen"
        Me.dtpTueOpen.ShowUpDown = True
        Me.dtpTueOpen.Size = New System.Drawing.Size(80, 20)
        Me.dtpTueOpen.TabIndex = 9
        Me.dtpTueOpen.Tag = "OPEN"
        Me.dtpTueOpen.Value = New Date(2006, 3, 6, 9, 0, 0, 0)
        '
        'chkTueAllDayOff
        '
        Me.chkTueAllDayOff.Location = New System.Drawing.Point(352, 72)
        Me.chkTueAllDayOff.Name = "chkTueAllDayOff"
        Me.chkTueAllDayOff.Size = New System.Drawing.Size(160, 16)
        Me.chkTueAllDayOff.TabIndex = 12
        Me.chkTueAllDayOff.Text = "Mark As Not Open All Day"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Tuesday"
        '
        'dtpTueAfter
        '
        Me.dtpTueAfter.CustomFormat = "hh:mm tt"
        Me.dtpTueAfter.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTueAfter.Location = New System.Drawing.Point(176, 72)
        Me.dtpTueAfter.Name = "dtpTueAfter"
        Me.dtpTueAfter.ShowUpDown = True
        Me.dtpTueAfter.Size = New System.Drawing.Size(80, 20)
        Me.dtpTueAfter.TabIndex = 10
        Me.dtpTueAfter.Tag = "AFTER"
        Me.dtpTueAfter.Value = New Date(2006, 3, 9, 17, 30, 0, 0)
        '
        'dtpWedOpen
        '
        Me.dtpWedOpen.CustomFormat = "hh:mm tt"
        Me.dtpWedOpen.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpWedOpen.Location = New System.Drawing.Point(88, 96)
        Me.dtpWedOpen.Name = "dtpWedOpen"
        Me.dtpWedOpen.ShowUpDown = True
        Me.dtpWedOpen.Size = New System.Drawing.Size(80, 20)
        Me.dtpWedOpen.TabIndex = 13
        Me.dtpWedOpen.Tag = "OPEN"
        Me.dtpWedOpen.Value = New Date(2006, 3, 9, 9, 0, 0, 0)
        '
        'chkWedAllDayOff
        '
        Me.chkWedAllDayOff.Location = New System.Drawing.Point(352, 96)
        Me.chkWedAllDayOff.Name = "chkWedAllDayOff"
        Me.chkWedAllDayOff.Size = New System.Drawing.Size(160, 16)
        Me.chkWedAllDayOff.TabIndex = 16
        Me.chkWedAllDayOff.Text = "Mark As Not Open All Day"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Wednesday"
        '
        'dtpWedAfter
        '
        Me.dtpWedAfter.CustomFormat = "hh:mm tt"
        Me.dtpWedAfter.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpWedAfter.Location = New System.Drawing.Point(176, 96)
        Me.dtpWedAfter.Name = "dtpWedAfter"
        Me.dtpWedAfter.ShowUpDown = True
        Me.dtpWedAfter.Size = New System.Drawing.Size(80, 20)
        Me.dtpWedAfter.TabIndex = 14
        Me.dtpWedAfter.Tag = "AFTER"
        Me.dtpWedAfter.Value = New Date(2006, 3, 9, 17, 30, 0, 0)
        '
        'dtpThuOpen
        '
        Me.dtpThuOpen.CustomFormat = "hh:mm tt"
        Me.dtpThuOpen.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpThuOpen.Location = New System.Drawing.Point(88, 120)
        Me.dtpThuOpen.Name = "dtpThuOpen"
        Me.dtpThuOpen.ShowUpDown = True
        Me.dtpThuOpen.Size = New System.Drawing.Size(80, 20)
        Me.dtpThuOpen.TabIndex = 17
        Me.dtpThuOpen.Tag = "OPEN"
        Me.dtpThuOpen.Value = New Date(2006, 3, 9, 9, 0, 0, 0)
        '
        'chkThuAllDayOff
        '
        Me.chkThuAllDayOff.Location = New System.Drawing.Point(352, 120)
        Me.chkThuAllDayOff.Name = "chkThuAllDayOff"
        Me.chkThuAllDayOff.Size = New System.Drawing.Size(160, 16)
        Me.chkThuAllDayOff.TabIndex = 20
        Me.chkThuAllDayOff.Text = "Mark As Not Open All Day"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 16)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Thursday"
        '
        'dtpThuAfter
        '
        Me.dtpThuAfter.CustomFormat = "hh:mm tt"
        Me.dtpThuAfter.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpThuAfter.Location = New System.Drawing.Point(176, 120)
        Me.dtpThuAfter.Name = "dtpThuAfter"
        Me.dtpThuAfter.ShowUpDown = True
        Me.dtpThuAfter.Size = New System.Drawing.Size(80, 20)
        Me.dtpThuAfter.TabIndex = 18
        Me.dtpThuAfter.Tag = "AFTER"
        Me.dtpThuAfter.Value = New Date(2006, 3, 9, 17, 30, 0, 0)
        '
        'dtpFriOpen
        '
        Me.dtpFriOpen.CustomFormat = "hh:mm tt"
        Me.dtpFriOpen.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFriOpen.Location = New System.Drawing.Point(88, 144)
        Me.dtpFriOpen.Name = "dtpFriOpen"
        Me.dtpFriOpen.ShowUpDown = True
        Me.dtpFriOpen.Size = New System.Drawing.Size(80, 20)
        Me.dtpFriOpen.TabIndex = 21
        Me.dtpFriOpen.Tag = "OPEN"
        Me.dtpFriOpen.Value = New Date(2006, 3, 9, 9, 0, 0, 0)
        '
        'chkFriAllDayOff
        '
        Me.chkFriAllDayOff.Location = New System.Drawing.Point(352, 144)
        Me.chkFriAllDayOff.Name = "chkFriAllDayOff"
        Me.chkFriAllDayOff.Size = New System.Drawing.Size(160, 16)
        Me.chkFriAllDayOff.TabIndex = 24
        Me.chkFriAllDayOff.Text = "Mark As Not Open All Day"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 16)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Friday"
        '
        'dtpFriAfter
        '
        Me.dtpFriAfter.CustomFormat = "hh:mm tt"
        Me.dtpFriAfter.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFriAfter.Location = New System.Drawing.Point(176, 144)
        Me.dtpFriAfter.Name = "dtpFriAfter"
        Me.dtpFriAfter.ShowUpDown = True
        Me.dtpFriAfter.Size = New System.Drawing.Size(80, 20)
        Me.dtpFriAfter.TabIndex = 22
        Me.dtpFriAfter.Tag = "AFTER"
        Me.dtpFriAfter.Value = New Date(2006, 3, 9, 17, 30, 0, 0)
        '
        'dtpSatOpen
        '
        Me.dtpSatOpen.CustomFormat = "hh:mm tt"
        Me.dtpSatOpen.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSatOpen.Location = New System.Drawing.Point(88, 168)
        Me.dtpSatOpen.Name = "dtpSatOpen"
        Me.dtpSatOpen.ShowUpDown = True
        Me.dtpSatOpen.Size = New System.Drawing.Size(80, 20)
        Me.dtpSatOpen.TabIndex = 25
        Me.dtpSatOpen.Tag = "OPEN"
        Me.dtpSatOpen.Value = New Date(2006, 3, 9, 9, 0, 0, 0)
        '
        'chkSatAllDayOff
        '
        Me.chkSatAllDayOff.Location = New System.Drawing.Point(352, 168)
        Me.chkSatAllDayOff.Name = "chkSatAllDayOff"
        Me.chkSatAllDayOff.Size = New System.Drawing.Size(160, 16)
        Me.chkSatAllDayOff.TabIndex = 28
        Me.chkSatAllDayOff.Text = "Mark As Not Open All Day"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 16)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Saturday"
        '
        'dtpSatAfter
        '
        Me.dtpSatAfter.CustomFormat = "hh:mm tt"
        Me.dtpSatAfter.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSatAfter.Location = New System.Drawing.Point(176, 168)
        Me.dtpSatAfter.Name = "dtpSatAfter"
        Me.dtpSatAfter.ShowUpDown = True
        Me.dtpSatAfter.Size = New System.Drawing.Size(80, 20)
        Me.dtpSatAfter.TabIndex = 26
        Me.dtpSatAfter.Tag = "AFTER"
        Me.dtpSatAfter.Value = New Date(2006, 3, 9, 17, 30, 0, 0)
        '
        'dtpSunOpen
        '
        Me.dtpSunOpen.CustomFormat = "hh:mm tt"
        Me.dtpSunOpen.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSunOpen.Location = New System.Drawing.Point(88, 24)
        Me.dtpSunOpen.Name = "dtpSunOpen"
        Me.dtpSunOpen.ShowUpDown = True
        Me.dtpSunOpen.Size = New System.Drawing.Size(80, 20)
        Me.dtpSunOpen.TabIndex = 0
        Me.dtpSunOpen.Tag = "OPEN"
        Me.dtpSunOpen.Value = New Date(2006, 3, 9, 9, 0, 0, 0)
        '
        'txtSiteName
        '
        Me.txtSiteName.BackColor = System.Drawing.Color.White
        Me.txtSiteName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSiteName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSiteName.Location = New System.Drawing.Point(88, 16)
        Me.txtSiteName.MaxLength = 100
        Me.txtSiteName.Name = "txtSiteName"
        Me.txtSiteName.ReadOnly = True
        Me.txtSiteName.Size = New System.Drawing.Size(440, 20)
        Me.txtSiteName.TabIndex = 32
        Me.txtSiteName.TabStop = False
        Me.txtSiteName.Text = "txtSiteName"
        '
        'txtSite
        '
        Me.txtSite.BackColor = System.Drawing.Color.White
        Me.txtSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtSite.Location = New System.Drawing.Point(0, 16)
        Me.txtSite.MaxLength = 6
        Me.txtSite.Name = "txtSite"
        Me.txtSite.Size = New System.Drawing.Size(88, 20)
        Me.txtSite.TabIndex = 31
        Me.txtSite.TabStop = False
        Me.txtSite.Text = "txtSite"
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 16)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Site ID"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(88, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(440, 16)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "Site Name"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(96, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 16)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Open"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(176, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 16)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "After Hour"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(272, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 16)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "Close"
        '
        'dtpSunClose
        '
        Me.dtpSunClose.CustomFormat = "hh:mm tt"
        Me.dtpSunClose.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSunClose.Location = New System.Drawing.Point(264, 24)
        Me.dtpSunClose.Name = "dtpSunClose"
        Me.dtpSunClose.ShowUpDown = True
        Me.dtpSunClose.Size = New System.Drawing.Size(80, 20)
        Me.dtpSunClose.TabIndex = 3
        Me.dtpSunClose.Tag = "CLOSE"
        Me.dtpSunClose.Value = New Date(2006, 3, 6, 19, 30, 0, 0)
        '
        'dtpSatClose
        '
        Me.dtpSatClose.CustomFormat = "hh:mm tt"
        Me.dtpSatClose.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSatClose.Location = New System.Drawing.Point(264, 168)
        Me.dtpSatClose.Name = "dtpSatClose"
        Me.dtpSatClose.ShowUpDown = True
        Me.dtpSatClose.Size = New System.Drawing.Size(80, 20)
        Me.dtpSatClose.TabIndex = 27
        Me.dtpSatClose.Tag = "CLOSE"
        Me.dtpSatClose.Value = New Date(2006, 3, 6, 19, 30, 0, 0)
        '
        'dtpFriClose
        '
        Me.dtpFriClose.CustomFormat = "hh:mm tt"
        Me.dtpFriClose.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFriClose.Location = New System.Drawing.Point(264, 144)
        Me.dtpFriClose.Name = "dtpFriClose"
        Me.dtpFriClose.ShowUpDown = True
        Me.dtpFriClose.Size = New System.Drawing.Size(80, 20)
        Me.dtpFriClose.TabIndex = 23
        Me.dtpFriClose.Tag = "CLOSE"
        Me.dtpFriClose.Value = New Date(2006, 3, 6, 19, 30, 0, 0)
        '
        'dtpThuClose
        '
        Me.dtpThuClose.CustomFormat = "hh:mm tt"
        Me.dtpThuClose.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpThuClose.Location = New System.Drawing.Point(264, 120)
        Me.dtpThuClose.Name = "dtpThuClose"
        Me.dtpThuClose.ShowUpDown = True
        Me.dtpThuClose.Size = New System.Drawing.Size(80, 20)
        Me.dtpThuClose.TabIndex = 19
        Me.dtpThuClose.Tag = "CLOSE"
        Me.dtpThuClose.Value = New Date(2006, 3, 6, 19, 30, 0, 0)
        '
        'dtpWedClose
        '
        Me.dtpWedClose.CustomFormat = "hh:mm tt"
        Me.dtpWedClose.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpWedClose.Location = New System.Drawing.Point(264, 96)
        Me.dtpWedClose.Name = "dtpWedClose"
        Me.dtpWedClose.ShowUpDown = True
        Me.dtpWedClose.Size = New System.Drawing.Size(80, 20)
        Me.dtpWedClose.TabIndex = 15
        Me.dtpWedClose.Tag = "CLOSE"
        Me.dtpWedClose.Value = New Date(2006, 3, 6, 19, 30, 0, 0)
        '
        'dtpTueClose
        '
        Me.dtpTueClose.CustomFormat = "hh:mm tt"
        Me.dtpTueClose.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTueClose.Location = New System.Drawing.Point(264, 72)
        Me.dtpTueClose.Name = "dtpTueClose"
        Me.dtpTueClose.ShowUpDown = True
        Me.dtpTueClose.Size = New System.Drawing.Size(80, 20)
        Me.dtpTueClose.TabIndex = 11
        Me.dtpTueClose.Tag = "CLOSE"
        Me.dtpTueClose.Value = New Date(2006, 3, 6, 19, 30, 0, 0)
        '
        'dtpMonClose
        '
        Me.dtpMonClose.CustomFormat = "hh:mm tt"
        Me.dtpMonClose.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpMonClose.Location = New System.Drawing.Point(264, 48)
        Me.dtpMonClose.Name = "dtpMonClose"
        Me.dtpMonClose.ShowUpDown = True
        Me.dtpMonClose.Size = New System.Drawing.Size(80, 20)
        Me.dtpMonClose.TabIndex = 7
        Me.dtpMonClose.Tag = "CLOSE"
        Me.dtpMonClose.Value = New Date(2006, 3, 6, 19, 30, 0, 0)
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 299)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(530, 20)
        Me.StatusBar1.TabIndex = 43
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 514
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(432, 272)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 47
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(336, 272)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 46
        Me.btnOK.Text = "OK"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tbpWeekly)
        Me.TabControl1.Controls.Add(Me.tbpHoliday)
        Me.TabControl1.Location = New System.Drawing.Point(0, 40)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(528, 224)
        Me.TabControl1.TabIndex = 48
        '
        'tbpWeekly
        '
        Me.tbpWeekly.Controls.Add(Me.Label10)
        Me.tbpWeekly.Controls.Add(Me.dtpSatAfter)
        Me.tbpWeekly.Controls.Add(Me.Label7)
        Me.tbpWeekly.Controls.Add(Me.chkSatAllDayOff)
        Me.tbpWeekly.Controls.Add(Me.dtpFriAfter)
        Me.tbpWeekly.Controls.Add(Me.Label6)
        Me.tbpWeekly.Controls.Add(Me.chkFriAllDayOff)
        Me.tbpWeekly.Controls.Add(Me.dtpThuAfter)
        Me.tbpWeekly.Controls.Add(Me.Label5)
        Me.tbpWeekly.Controls.Add(Me.chkThuAllDayOff)
        Me.tbpWeekly.Controls.Add(Me.dtpWedAfter)
        Me.tbpWeekly.Controls.Add(Me.Label4)
        Me.tbpWeekly.Controls.Add(Me.chkWedAllDayOff)
        Me.tbpWeekly.Controls.Add(Me.dtpThuOpen)
        Me.tbpWeekly.Controls.Add(Me.dtpFriOpen)
        Me.tbpWeekly.Controls.Add(Me.dtpSatOpen)
        Me.tbpWeekly.Controls.Add(Me.dtpSunOpen)
        Me.tbpWeekly.Controls.Add(Me.Label11)
        Me.tbpWeekly.Controls.Add(Me.dtpFriClose)
        Me.tbpWeekly.Controls.Add(Me.dtpMonClose)
        Me.tbpWeekly.Controls.Add(Me.dtpWedOpen)
        Me.tbpWeekly.Controls.Add(Me.dtpTueAfter)
        Me.tbpWeekly.Controls.Add(Me.Label3)
        Me.tbpWeekly.Controls.Add(Me.chkTueAllDayOff)
        Me.tbpWeekly.Controls.Add(Me.dtpTueOpen)
        Me.tbpWeekly.Controls.Add(Me.dtpMonAfter)
        Me.tbpWeekly.Controls.Add(Me.Label2)
        Me.tbpWeekly.Controls.Add(Me.chkMonAllDayOff)
        Me.tbpWeekly.Controls.Add(Me.chkSunAllDayOff)
        Me.tbpWeekly.Controls.Add(Me.Label1)
        Me.tbpWeekly.Controls.Add(Me.dtpSunAfter)
        Me.tbpWeekly.Controls.Add(Me.dtpMonOpen)
        Me.tbpWeekly.Controls.Add(Me.dtpTueClose)
        Me.tbpWeekly.Controls.Add(Me.dtpWedClose)
        Me.tbpWeekly.Controls.Add(Me.dtpThuClose)
        Me.tbpWeekly.Controls.Add(Me.dtpSatClose)
        Me.tbpWeekly.Controls.Add(Me.dtpSunClose)
        Me.tbpWeekly.Controls.Add(Me.Label12)
        Me.tbpWeekly.Location = New System.Drawing.Point(4, 23)
        Me.tbpWeekly.Name = "tbpWeekly"
        Me.tbpWeekly.Size = New System.Drawing.Size(520, 197)
        Me.tbpWeekly.TabIndex = 0
        Me.tbpWeekly.Text = "Weekly Rule"
        '
        'tbpHoliday
        '
        Me.tbpHoliday.Controls.Add(Me.btnSelect)
        Me.tbpHoliday.Controls.Add(Me.Label14)
        Me.tbpHoliday.Controls.Add(Me.Label13)
        Me.tbpHoliday.Controls.Add(Me.cboMonth)
        Me.tbpHoliday.Controls.Add(Me.cboYear)
        Me.tbpHoliday.Controls.Add(Me.dgBookingHolidayRule)
        Me.tbpHoliday.Controls.Add(Me.btnRemove)
        Me.tbpHoliday.Controls.Add(Me.btnAdd)
        Me.tbpHoliday.Location = New System.Drawing.Point(4, 22)
        Me.tbpHoliday.Name = "tbpHoliday"
        Me.tbpHoliday.Size = New System.Drawing.Size(520, 198)
        Me.tbpHoliday.TabIndex = 1
        Me.tbpHoliday.Text = "Public Holiday Rule"
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(336, 168)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 24)
        Me.btnSelect.TabIndex = 7
        Me.btnSelect.Text = "Select"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(120, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 16)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Month"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 16)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Year"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboMonth
        '
        Me.cboMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMonth.Location = New System.Drawing.Point(168, 8)
        Me.cboMonth.Name = "cboMonth"
        Me.cboMonth.Size = New System.Drawing.Size(104, 22)
        Me.cboMonth.TabIndex = 4
        '
        'cboYear
        '
        Me.cboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYear.Location = New System.Drawing.Point(56, 8)
        Me.cboYear.Name = "cboYear"
        Me.cboYear.Size = New System.Drawing.Size(64, 22)
        Me.cboYear.TabIndex = 3
        '
        'dgBookingHolidayRule
        '
        Me.dgBookingHolidayRule.DataMember = ""
        Me.dgBookingHolidayRule.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgBookingHolidayRule.Location = New System.Drawing.Point(4, 32)
        Me.dgBookingHolidayRule.Name = "dgBookingHolidayRule"
        Me.dgBookingHolidayRule.Size = New System.Drawing.Size(516, 128)
        Me.dgBookingHolidayRule.TabIndex = 2
        Me.dgBookingHolidayRule.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgBookingHolidayRule
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn5, Me.DataGridTextBoxColumn2})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "tblBookingHolidayRuleView"
        Me.DataGridTableStyle1.ReadOnly = True
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = "d"
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Date"
        Me.DataGridTextBoxColumn1.MappingName = "CloseDate"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 90
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Year"
        Me.DataGridTextBoxColumn3.MappingName = "CloseYear"
        Me.DataGridTextBoxColumn3.NullText = ""
        Me.DataGridTextBoxColumn3.ReadOnly = True
        Me.DataGridTextBoxColumn3.Width = 50
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn4.Format = ""
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "Month"
        Me.DataGridTextBoxColumn4.MappingName = "CloseMonth"
        Me.DataGridTextBoxColumn4.NullText = ""
        Me.DataGridTextBoxColumn4.ReadOnly = True
        Me.DataGridTextBoxColumn4.Width = 50
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = "Day"
        Me.DataGridTextBoxColumn5.MappingName = "CloseDay"
        Me.DataGridTextBoxColumn5.NullText = ""
        Me.DataGridTextBoxColumn5.ReadOnly = True
        Me.DataGridTextBoxColumn5.Width = 50
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Note"
        Me.DataGridTextBoxColumn2.MappingName = "Note"
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 250
        '
        'btnRemove
        '
        Me.btnRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemove.Location = New System.Drawing.Point(432, 168)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(80, 24)
        Me.btnRemove.TabIndex = 1
        Me.btnRemove.Text = "Remove"
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(8, 168)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "Add"
        '
        'frmSelectBookingRule
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(530, 319)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.txtSiteName)
        Me.Controls.Add(Me.txtSite)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectBookingRule"
        Me.Text = "O.T.I.I.S - Resource Booking Rules -"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tbpWeekly.ResumeLayout(False)
        Me.tbpHoliday.ResumeLayout(False)
        CType(Me.dgBookingHolidayRule, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
