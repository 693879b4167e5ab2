Partial Class frmSelectActiveExtension

	'Form overrides dispose to clean up the component list.
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	Friend WithEvents dgActiveExtension As System.Windows.Forms.DataGrid
	Friend WithEvents btnRelease As System.Windows.Forms.Button
	Friend WithEvents btnClose As System.Windows.Forms.Button
	Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
	Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
	Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
	Friend WithEvents DataGridTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
	Friend WithEvents DataGridTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
	Friend WithEvents DataGridTextBoxColumn3 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
	Friend WithEvents btnDivertion As System.Windows.Forms.Button
	Friend WithEvents btnAdd As System.Windows.Forms.Button
	Friend WithEvents btnSearch As System.Windows.Forms.Button
	Friend WithEvents txtSearch As System.Windows.Forms.TextBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents DataGridTextBoxColumn4 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
	Friend WithEvents cboFilter As System.Windows.Forms.ComboBox

	'This call is required by the Windows Form Designer.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectActiveExtension))
		Me.dgActiveExtension = New System.Windows.Forms.DataGrid()
		Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle()
		Me.DataGridTextBoxColumn4 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
		Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
		Me.DataGridTextBoxColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
		Me.DataGridTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
		Me.btnRelease = New System.Windows.Forms.Button()
		Me.btnClose = New System.Windows.Forms.Button()
		Me.StatusBar1 = New System.Windows.Forms.StatusBar()
		Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
		Me.btnDivertion = New System.Windows.Forms.Button()
		Me.btnAdd = New System.Windows.Forms.Button()
		Me.btnSearch = New System.Windows.Forms.Button()
		Me.txtSearch = New System.Windows.Forms.TextBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.cboFilter = New System.Windows.Forms.ComboBox()
		CType(Me.dgActiveExtension, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'dgActiveExtension
		'
		Me.dgActiveExtension.AllowNavigation = False
		Me.dgActiveExtension.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
					Or System.Windows.Forms.AnchorStyles.Left)  _
					Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.dgActiveExtension.DataMember = ""
		Me.dgActiveExtension.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.dgActiveExtension.Location = New System.Drawing.Point(0, 40)
		Me.dgActiveExtension.Name = "dgActiveExtension"
		Me.dgActiveExtension.Size = New System.Drawing.Size(575, 503)
		Me.dgActiveExtension.TabIndex = 0
		Me.dgActiveExtension.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
		'
		'DataGridTableStyle1
		'
		Me.DataGridTableStyle1.DataGrid = Me.dgActiveExtension
		Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn2})
		Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridTableStyle1.MappingName = "view_ActiveExtension"
		Me.DataGridTableStyle1.ReadOnly = True
		'
		'DataGridTextBoxColumn4
		'
		Me.DataGridTextBoxColumn4.Format = ""
		Me.DataGridTextBoxColumn4.FormatInfo = Nothing
		Me.DataGridTextBoxColumn4.HeaderText = "Site"
		Me.DataGridTextBoxColumn4.MappingName = "SiteName"
		Me.DataGridTextBoxColumn4.NullText = ""
		Me.DataGridTextBoxColumn4.ReadOnly = True
		Me.DataGridTextBoxColumn4.Width = 120
		'
		'DataGridTextBoxColumn1
		'
		Me.DataGridTextBoxColumn1.Format = ""
		Me.DataGridTextBoxColumn1.FormatInfo = Nothing
		Me.DataGridTextBoxColumn1.HeaderText = "Extension No"
		Me.DataGridTextBoxColumn1.MappingName = "ExtensionNo"
		Me.DataGridTextBoxColumn1.NullText = ""
		Me.DataGridTextBoxColumn1.ReadOnly = True
		Me.DataGridTextBoxColumn1.Width = 75
		'
		'DataGridTextBoxColumn3
		'
		Me.DataGridTextBoxColumn3.Format = ""
		Me.DataGridTextBoxColumn3.FormatInfo = Nothing
		Me.DataGridTextBoxColumn3.HeaderText = "Status "
		Me.DataGridTextBoxColumn3.MappingName = "StatusDesc"
		Me.DataGridTextBoxColumn3.NullText = ""
		Me.DataGridTextBoxColumn3.ReadOnly = True
		Me.DataGridTextBoxColumn3.Width = 180
		'
		'DataGridTextBoxColumn2
		'
		Me.DataGridTextBoxColumn2.Format = ""
		Me.DataGridTextBoxColumn2.FormatInfo = Nothing
		Me.DataGridTextBoxColumn2.HeaderText = "Client "
		Me.DataGridTextBoxColumn2.MappingName = "ClientID"
		Me.DataGridTextBoxColumn2.NullText = ""
		Me.DataGridTextBoxColumn2.ReadOnly = True
		Me.DataGridTextBoxColumn2.Width = 90
		'
		'btnRelease
		'
		Me.btnRelease.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnRelease.Location = New System.Drawing.Point(287, 551)
		Me.btnRelease.Name = "btnRelease"
		Me.btnRelease.Size = New System.Drawing.Size(88, 24)
		Me.btnRelease.TabIndex = 1
		Me.btnRelease.Text = "Release"
		'
		'btnClose
		'
		Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnClose.Location = New System.Drawing.Point(487, 551)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(88, 24)
		Me.btnClose.TabIndex = 3
		Me.btnClose.Text = "Close"
		'
		'StatusBar1
		'
		Me.StatusBar1.Location = New System.Drawing.Point(0, 576)
		Me.StatusBar1.Name = "StatusBar1"
		Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
		Me.StatusBar1.ShowPanels = True
		Me.StatusBar1.Size = New System.Drawing.Size(575, 20)
		Me.StatusBar1.TabIndex = 3
		Me.StatusBar1.Text = "StatusBar1"
		'
		'StatusBarPanel1
		'
		Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
		Me.StatusBarPanel1.Name = "StatusBarPanel1"
		Me.StatusBarPanel1.Text = "StatusBarPanel1"
		Me.StatusBarPanel1.Width = 559
		'
		'btnDivertion
		'
		Me.btnDivertion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnDivertion.Location = New System.Drawing.Point(383, 551)
		Me.btnDivertion.Name = "btnDivertion"
		Me.btnDivertion.Size = New System.Drawing.Size(96, 24)
		Me.btnDivertion.TabIndex = 2
		Me.btnDivertion.Text = "Set Diverted No"
		'
		'btnAdd
		'
		Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnAdd.Location = New System.Drawing.Point(182, 551)
		Me.btnAdd.Name = "btnAdd"
		Me.btnAdd.Size = New System.Drawing.Size(96, 24)
		Me.btnAdd.TabIndex = 5
		Me.btnAdd.Text = "New"
		'
		'btnSearch
		'
		Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnSearch.Location = New System.Drawing.Point(500, 16)
		Me.btnSearch.Name = "btnSearch"
		Me.btnSearch.Size = New System.Drawing.Size(74, 20)
		Me.btnSearch.TabIndex = 7
		Me.btnSearch.Text = "Search"
		'
		'txtSearch
		'
		Me.txtSearch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtSearch.Location = New System.Drawing.Point(192, 16)
		Me.txtSearch.MaxLength = 4
		Me.txtSearch.Name = "txtSearch"
		Me.txtSearch.Size = New System.Drawing.Size(309, 20)
		Me.txtSearch.TabIndex = 6
		Me.txtSearch.Text = "txtSearch"
		'
		'Label1
		'
		Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label1.Location = New System.Drawing.Point(192, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(383, 16)
		Me.Label1.TabIndex = 8
		Me.Label1.Text = "Search Criteria"
		'
		'Label2
		'
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label2.Location = New System.Drawing.Point(0, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(192, 16)
		Me.Label2.TabIndex = 9
		Me.Label2.Text = "Search Field"
		'
		'cboFilter
		'
		Me.cboFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboFilter.Location = New System.Drawing.Point(0, 16)
		Me.cboFilter.Name = "cboFilter"
		Me.cboFilter.Size = New System.Drawing.Size(192, 22)
		Me.cboFilter.TabIndex = 10
		'
		'frmSelectActiveExtension
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.CancelButton = Me.btnClose
		Me.ClientSize = New System.Drawing.Size(575, 596)
		Me.Controls.Add(Me.cboFilter)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.btnSearch)
		Me.Controls.Add(Me.txtSearch)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.btnAdd)
		Me.Controls.Add(Me.btnDivertion)
		Me.Controls.Add(Me.StatusBar1)
		Me.Controls.Add(Me.btnClose)
		Me.Controls.Add(Me.btnRelease)
		Me.Controls.Add(Me.dgActiveExtension)
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "frmSelectActiveExtension"
		Me.Text = "O.T.I.I.S -Active Extension (Extension In Use/On Hold)-"
		CType(Me.dgActiveExtension, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

End Class
