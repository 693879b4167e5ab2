Option Strict On
Option Explicit On 

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectRecurringChargeMarkUp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectRecurringChargeMarkUp))
        Me.chkVirtual = New System.Windows.Forms.CheckBox
        Me.chkExtension = New System.Windows.Forms.CheckBox
        Me.chkHottdesk = New System.Windows.Forms.CheckBox
        Me.chkSmartOffice = New System.Windows.Forms.CheckBox
        Me.chkRecurring = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkSuite = New System.Windows.Forms.CheckBox
        Me.dtpMarkupDate = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtSite = New System.Windows.Forms.TextBox
        Me.dgRecurringItem = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn4 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn5 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridBoolColumn2 = New System.Windows.Forms.DataGridBoolColumn
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.btnClose = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkExcludeDeal = New System.Windows.Forms.CheckBox
        Me.btnException = New System.Windows.Forms.Button
        Me.txtSiteName = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnApply = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtMarkup = New System.Windows.Forms.TextBox
        Me.btnUpdateMarkUp = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnSelectAll = New System.Windows.Forms.Button
        Me.btnSelect = New System.Windows.Forms.Button
        Me.btnReset = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgRecurringItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkVirtual
        '
        Me.chkVirtual.Checked = True
        Me.chkVirtual.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkVirtual.Location = New System.Drawing.Point(64, 16)
        Me.chkVirtual.Name = "chkVirtual"
        Me.chkVirtual.Size = New System.Drawing.Size(96, 24)
        Me.chkVirtual.TabIndex = 0
        Me.chkVirtual.Text = "Virtual Office "
        '
        'chkExtension
        '
        Me.chkExtension.Checked = True
        Me.chkExtension.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkExtension.Location = New System.Drawing.Point(320, 16)
        Me.chkExtension.Name = "chkExtension"
        Me.chkExtension.Size = New System.Drawing.Size(80, 24)
        Me.chkExtension.TabIndex = 1
        Me.chkExtension.Text = "Extension"
        '
        'chkHottdesk
        '
        Me.chkHottdesk.Checked = True
        Me.chkHottdesk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHottdesk.Location = New System.Drawing.Point(160, 16)
        Me.chkHottdesk.Name = "chkHottdesk"
        Me.chkHottdesk.Size = New System.Drawing.Size(72, 24)
        Me.chkHottdesk.TabIndex = 2
        Me.chkHottdesk.Text = "Hottdesk"
        '
        'chkSmartOffice
        '
        Me.chkSmartOffice.Checked = True
        Me.chkSmartOffice.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSmartOffice.Location = New System.Drawing.Point(232, 16)
        Me.chkSmartOffice.Name = "chkSmartOffice"
        Me.chkSmartOffice.Size = New System.Drawing.Size(88, 24)
        Me.chkSmartOffice.TabIndex = 3
        Me.chkSmartOffice.Text = "Smart Office"
        '
        'chkRecurring
        '
        Me.chkRecurring.Checked = True
        Me.chkRecurring.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRecurring.Location = New System.Drawing.Point(400, 16)
        Me.chkRecurring.Name = "chkRecurring"
        Me.chkRecurring.Size = New System.Drawing.Size(136, 24)
        Me.chkRecurring.TabIndex = 4
        Me.chkRecurring.Text = "Other Recurring Items"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkSuite)
        Me.GroupBox1.Controls.Add(Me.chkVirtual)
        Me.GroupBox1.Controls.Add(Me.chkExtension)
        Me.GroupBox1.Controls.Add(Me.chkRecurring)
        Me.GroupBox1.Controls.Add(Me.chkHottdesk)
        Me.GroupBox1.Controls.Add(Me.chkSmartOffice)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(544, 48)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Target Items"
        '
        'chkSuite
        '
        Me.chkSuite.Enabled = False
        Me.chkSuite.Location = New System.Drawing.Point(8, 16)
        Me.chkSuite.Name = "chkSuite"
        Me.chkSuite.Size = New System.Drawing.Size(56, 24)
        Me.chkSuite.TabIndex = 5
        Me.chkSuite.Text = "Suite"
        '
        'dtpMarkupDate
        '
        Me.dtpMarkupDate.Location = New System.Drawing.Point(344, 16)
        Me.dtpMarkupDate.Name = "dtpMarkupDate"
        Me.dtpMarkupDate.Size = New System.Drawing.Size(200, 20)
        Me.dtpMarkupDate.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(344, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 16)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Date Effective"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Site"
        '
        'txtSite
        '
        Me.txtSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSite.Location = New System.Drawing.Point(0, 16)
        Me.txtSite.Name = "txtSite"
        Me.txtSite.Size = New System.Drawing.Size(72, 20)
        Me.txtSite.TabIndex = 9
        Me.txtSite.TabStop = False
        Me.txtSite.Text = "txtSite"
        '
        'dgRecurringItem
        '
        Me.dgRecurringItem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgRecurringItem.DataMember = ""
        Me.dgRecurringItem.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgRecurringItem.Location = New System.Drawing.Point(0, 136)
        Me.dgRecurringItem.Name = "dgRecurringItem"
        Me.dgRecurringItem.Size = New System.Drawing.Size(544, 360)
        Me.dgRecurringItem.TabIndex = 7
        Me.dgRecurringItem.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgRecurringItem
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn5, Me.DataGridBoolColumn2})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "tblRecurringItemView"
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Item ID"
        Me.DataGridTextBoxColumn1.MappingName = "ItemID"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 75
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Item Code"
        Me.DataGridTextBoxColumn2.MappingName = "ItemCode"
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 75
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn3.Format = "N"
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Current Price"
        Me.DataGridTextBoxColumn3.MappingName = "CurrentPrice"
        Me.DataGridTextBoxColumn3.NullText = ""
        Me.DataGridTextBoxColumn3.ReadOnly = True
        Me.DataGridTextBoxColumn3.Width = 75
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn4.Format = "#0.00"
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "Mark Up (%)"
        Me.DataGridTextBoxColumn4.MappingName = "MarkUpValue"
        Me.DataGridTextBoxColumn4.NullText = ""
        Me.DataGridTextBoxColumn4.Width = 90
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn5.Format = "N"
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = "New Price"
        Me.DataGridTextBoxColumn5.MappingName = "NewPrice"
        Me.DataGridTextBoxColumn5.NullText = ""
        Me.DataGridTextBoxColumn5.Width = 75
        '
        'DataGridBoolColumn2
        '
        Me.DataGridBoolColumn2.AllowNull = False
        Me.DataGridBoolColumn2.HeaderText = "Apply Mark up"
        Me.DataGridBoolColumn2.MappingName = "Apply"
        Me.DataGridBoolColumn2.Width = 80
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 531)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(546, 20)
        Me.StatusBar1.TabIndex = 16
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 330
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.MinWidth = 100
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Text = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 200
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(440, 504)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "Close"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkExcludeDeal)
        Me.GroupBox2.Controls.Add(Me.btnException)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 88)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(328, 48)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Exemptions"
        '
        'chkExcludeDeal
        '
        Me.chkExcludeDeal.Checked = True
        Me.chkExcludeDeal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkExcludeDeal.Location = New System.Drawing.Point(8, 16)
        Me.chkExcludeDeal.Name = "chkExcludeDeal"
        Me.chkExcludeDeal.Size = New System.Drawing.Size(160, 24)
        Me.chkExcludeDeal.TabIndex = 23
        Me.chkExcludeDeal.Text = "Exclude data with discount"
        '
        'btnException
        '
        Me.btnException.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnException.Location = New System.Drawing.Point(192, 16)
        Me.btnException.Name = "btnException"
        Me.btnException.Size = New System.Drawing.Size(128, 24)
        Me.btnException.TabIndex = 22
        Me.btnException.Text = "View Client Exempt"
        '
        'txtSiteName
        '
        Me.txtSiteName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSiteName.Location = New System.Drawing.Point(72, 16)
        Me.txtSiteName.Name = "txtSiteName"
        Me.txtSiteName.Size = New System.Drawing.Size(272, 20)
        Me.txtSiteName.TabIndex = 20
        Me.txtSiteName.TabStop = False
        Me.txtSiteName.Text = "txtSiteName"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(72, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(272, 16)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Site Name"
        '
        'btnApply
        '
        Me.btnApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnApply.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnApply.Location = New System.Drawing.Point(336, 504)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(96, 24)
        Me.btnApply.TabIndex = 10
        Me.btnApply.Text = "Apply"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 16)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Mark up by"
        '
        'txtMarkup
        '
        Me.txtMarkup.Location = New System.Drawing.Point(72, 20)
        Me.txtMarkup.MaxLength = 10
        Me.txtMarkup.Name = "txtMarkup"
        Me.txtMarkup.Size = New System.Drawing.Size(48, 20)
        Me.txtMarkup.TabIndex = 5
        Me.txtMarkup.Text = "txtMarkup"
        Me.txtMarkup.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnUpdateMarkUp
        '
        Me.btnUpdateMarkUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdateMarkUp.Location = New System.Drawing.Point(144, 16)
        Me.btnUpdateMarkUp.Name = "btnUpdateMarkUp"
        Me.btnUpdateMarkUp.Size = New System.Drawing.Size(64, 24)
        Me.btnUpdateMarkUp.TabIndex = 6
        Me.btnUpdateMarkUp.Text = "Preview"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.btnUpdateMarkUp)
        Me.GroupBox3.Controls.Add(Me.txtMarkup)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Location = New System.Drawing.Point(328, 88)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(216, 48)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Global Mark Up"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(128, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(12, 16)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "%"
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSelectAll.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnSelectAll.Location = New System.Drawing.Point(8, 504)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(96, 24)
        Me.btnSelectAll.TabIndex = 8
        Me.btnSelectAll.Text = "Select All"
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnSelect.Location = New System.Drawing.Point(232, 504)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(96, 24)
        Me.btnSelect.TabIndex = 9
        Me.btnSelect.Text = "Select"
        '
        'btnReset
        '
        Me.btnReset.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReset.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnReset.Location = New System.Drawing.Point(112, 504)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(96, 24)
        Me.btnReset.TabIndex = 21
        Me.btnReset.Text = "Reset"
        '
        'frmSelectRecurringChargeMarkUp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(546, 551)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.btnSelectAll)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.txtSiteName)
        Me.Controls.Add(Me.txtSite)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.dgRecurringItem)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtpMarkupDate)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectRecurringChargeMarkUp"
        Me.Text = "O.T.I.I.S - Global Mark Up for Current Reccuring Items -"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dgRecurringItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkVirtual As System.Windows.Forms.CheckBox
    Friend WithEvents chkExtension As System.Windows.Forms.CheckBox
    Friend WithEvents chkHottdesk As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dtpMarkupDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSite As System.Windows.Forms.TextBox
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSiteName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dgRecurringItem As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn4 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn5 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents chkRecurring As System.Windows.Forms.CheckBox
    Friend WithEvents chkSmartOffice As System.Windows.Forms.CheckBox
    Friend WithEvents chkSuite As System.Windows.Forms.CheckBox
    Friend WithEvents btnException As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtMarkup As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkExcludeDeal As System.Windows.Forms.CheckBox
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnUpdateMarkUp As System.Windows.Forms.Button
    Friend WithEvents DataGridBoolColumn2 As System.Windows.Forms.DataGridBoolColumn
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnSelectAll As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
End Class
