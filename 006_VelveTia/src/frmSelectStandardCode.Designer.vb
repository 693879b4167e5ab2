<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSelectStandardCode
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Overloads Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents cboStandardCode As System.Windows.Forms.ComboBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
	Friend WithEvents DataGridTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
	Friend WithEvents cboLanguage As System.Windows.Forms.ComboBox
	Friend WithEvents btnSelect As System.Windows.Forms.Button
	Friend WithEvents btnClose As System.Windows.Forms.Button
	Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
	Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
	Friend WithEvents btnAdd As System.Windows.Forms.Button
	Friend WithEvents DataGridTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
	Friend WithEvents dgStandardDesc As System.Windows.Forms.DataGrid
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents cboCountry As System.Windows.Forms.ComboBox
	Friend WithEvents btnRemove As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectStandardCode))
		Me.dgStandardDesc = New System.Windows.Forms.DataGrid()
		Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle()
		Me.DataGridTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
		Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn()
		Me.cboStandardCode = New System.Windows.Forms.ComboBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.cboLanguage = New System.Windows.Forms.ComboBox()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.btnSelect = New System.Windows.Forms.Button()
		Me.btnClose = New System.Windows.Forms.Button()
		Me.StatusBar1 = New System.Windows.Forms.StatusBar()
		Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
		Me.btnAdd = New System.Windows.Forms.Button()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.cboCountry = New System.Windows.Forms.ComboBox()
		Me.btnRemove = New System.Windows.Forms.Button()
		CType(Me.dgStandardDesc, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'dgStandardDesc
		'
		Me.dgStandardDesc.AllowNavigation = False
		Me.dgStandardDesc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
							Or System.Windows.Forms.AnchorStyles.Left) _
							Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.dgStandardDesc.DataMember = ""
		Me.dgStandardDesc.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.dgStandardDesc.Location = New System.Drawing.Point(0, 40)
		Me.dgStandardDesc.Name = "dgStandardDesc"
		Me.dgStandardDesc.ReadOnly = True
		Me.dgStandardDesc.Size = New System.Drawing.Size(584, 336)
		Me.dgStandardDesc.TabIndex = 5
		Me.dgStandardDesc.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
		'
		'DataGridTableStyle1
		'
		Me.DataGridTableStyle1.DataGrid = Me.dgStandardDesc
		Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn1})
		Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridTableStyle1.MappingName = "tblStandardDescription"
		Me.DataGridTableStyle1.ReadOnly = True
		'
		'DataGridTextBoxColumn2
		'
		Me.DataGridTextBoxColumn2.Alignment = System.Windows.Forms.HorizontalAlignment.Center
		Me.DataGridTextBoxColumn2.Format = ""
		Me.DataGridTextBoxColumn2.FormatInfo = Nothing
		Me.DataGridTextBoxColumn2.HeaderText = "Unit"
		Me.DataGridTextBoxColumn2.MappingName = "RecommendedUnit"
		Me.DataGridTextBoxColumn2.NullText = ""
		Me.DataGridTextBoxColumn2.Width = 30
		'
		'DataGridTextBoxColumn1
		'
		Me.DataGridTextBoxColumn1.Format = ""
		Me.DataGridTextBoxColumn1.FormatInfo = Nothing
		Me.DataGridTextBoxColumn1.HeaderText = "Standard Description"
		Me.DataGridTextBoxColumn1.MappingName = "StandardDesc"
		Me.DataGridTextBoxColumn1.NullText = ""
		Me.DataGridTextBoxColumn1.ReadOnly = True
		Me.DataGridTextBoxColumn1.Width = 500
		'
		'cboStandardCode
		'
		Me.cboStandardCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboStandardCode.Location = New System.Drawing.Point(0, 16)
		Me.cboStandardCode.Name = "cboStandardCode"
		Me.cboStandardCode.Size = New System.Drawing.Size(208, 22)
		Me.cboStandardCode.TabIndex = 1
		'
		'Label1
		'
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label1.Location = New System.Drawing.Point(0, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(208, 16)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Standard Code"
		'
		'cboLanguage
		'
		Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboLanguage.Location = New System.Drawing.Point(400, 16)
		Me.cboLanguage.Name = "cboLanguage"
		Me.cboLanguage.Size = New System.Drawing.Size(184, 22)
		Me.cboLanguage.TabIndex = 5
		'
		'Label2
		'
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label2.Location = New System.Drawing.Point(400, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(184, 16)
		Me.Label2.TabIndex = 2
		Me.Label2.Text = "Language"
		'
		'btnSelect
		'
		Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnSelect.Location = New System.Drawing.Point(392, 384)
		Me.btnSelect.Name = "btnSelect"
		Me.btnSelect.Size = New System.Drawing.Size(90, 24)
		Me.btnSelect.TabIndex = 7
		Me.btnSelect.Text = "Select"
		'
		'btnClose
		'
		Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnClose.Location = New System.Drawing.Point(488, 384)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(90, 24)
		Me.btnClose.TabIndex = 8
		Me.btnClose.Text = "Close"
		'
		'StatusBar1
		'
		Me.StatusBar1.Location = New System.Drawing.Point(0, 411)
		Me.StatusBar1.Name = "StatusBar1"
		Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
		Me.StatusBar1.ShowPanels = True
		Me.StatusBar1.Size = New System.Drawing.Size(584, 20)
		Me.StatusBar1.TabIndex = 8
		Me.StatusBar1.Text = "StatusBar1"
		'
		'StatusBarPanel1
		'
		Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
		Me.StatusBarPanel1.Name = "StatusBarPanel1"
		Me.StatusBarPanel1.Text = "StatusBarPanel1"
		Me.StatusBarPanel1.Width = 568
		'
		'btnAdd
		'
		Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.btnAdd.Location = New System.Drawing.Point(8, 384)
		Me.btnAdd.Name = "btnAdd"
		Me.btnAdd.Size = New System.Drawing.Size(120, 24)
		Me.btnAdd.TabIndex = 6
		Me.btnAdd.Text = "Add New Description"
		'
		'Label3
		'
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label3.Location = New System.Drawing.Point(208, 0)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(192, 16)
		Me.Label3.TabIndex = 9
		Me.Label3.Text = "Country"
		'
		'cboCountry
		'
		Me.cboCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboCountry.Location = New System.Drawing.Point(208, 16)
		Me.cboCountry.Name = "cboCountry"
		Me.cboCountry.Size = New System.Drawing.Size(192, 22)
		Me.cboCountry.TabIndex = 4
		'
		'btnRemove
		'
		Me.btnRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.btnRemove.Location = New System.Drawing.Point(136, 384)
		Me.btnRemove.Name = "btnRemove"
		Me.btnRemove.Size = New System.Drawing.Size(120, 24)
		Me.btnRemove.TabIndex = 10
		Me.btnRemove.Text = "Remove Description"
		'
		'frmSelectStandardCode
		'
		Me.AcceptButton = Me.btnSelect
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.CancelButton = Me.btnClose
		Me.ClientSize = New System.Drawing.Size(584, 431)
		Me.Controls.Add(Me.btnRemove)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.cboCountry)
		Me.Controls.Add(Me.btnAdd)
		Me.Controls.Add(Me.StatusBar1)
		Me.Controls.Add(Me.btnClose)
		Me.Controls.Add(Me.btnSelect)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.cboLanguage)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.cboStandardCode)
		Me.Controls.Add(Me.dgStandardDesc)
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "frmSelectStandardCode"
		Me.Text = "O.T.I.I.S -Select Standard Code/Description-"
		CType(Me.dgStandardDesc, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
