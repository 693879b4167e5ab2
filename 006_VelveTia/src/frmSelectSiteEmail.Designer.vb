Partial Class frmSelectSiteEmail
	Inherits System.Windows.Forms.Form

	Public Sub New()
		InitializeComponent()
	End Sub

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

	Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
	Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
	Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
	Friend WithEvents dgSiteEmail As System.Windows.Forms.DataGrid
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents cboSite As System.Windows.Forms.ComboBox
	Friend WithEvents cboAppType As System.Windows.Forms.ComboBox
	Friend WithEvents btnRemove As System.Windows.Forms.Button
	Friend WithEvents DataGridTextBoxColumn11 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
	Friend WithEvents DataGridTextBoxColumn12 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
	Friend WithEvents btnClose As System.Windows.Forms.Button
	Friend WithEvents btnAdd As System.Windows.Forms.Button

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectSiteEmail))
		Me.StatusBar1 = New System.Windows.Forms.StatusBar
		Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
		Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
		Me.dgSiteEmail = New System.Windows.Forms.DataGrid
		Me.DataGridTextBoxColumn11 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
		Me.DataGridTextBoxColumn12 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
		Me.btnClose = New System.Windows.Forms.Button
		Me.btnRemove = New System.Windows.Forms.Button
		Me.Label1 = New System.Windows.Forms.Label
		Me.cboAppType = New System.Windows.Forms.ComboBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.cboSite = New System.Windows.Forms.ComboBox
		Me.btnAdd = New System.Windows.Forms.Button
		CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dgSiteEmail, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'StatusBar1
		'
		Me.StatusBar1.Location = New System.Drawing.Point(0, 361)
		Me.StatusBar1.Name = "StatusBar1"
		Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
		Me.StatusBar1.ShowPanels = True
		Me.StatusBar1.Size = New System.Drawing.Size(432, 20)
		Me.StatusBar1.TabIndex = 42
		Me.StatusBar1.Text = "StatusBar1"
		'
		'StatusBarPanel1
		'
		Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
		Me.StatusBarPanel1.Name = "StatusBarPanel1"
		Me.StatusBarPanel1.Text = "StatusBarPanel1"
		Me.StatusBarPanel1.Width = 416
		'
		'DataGridTableStyle1
		'
		Me.DataGridTableStyle1.DataGrid = Me.dgSiteEmail
		Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn11, Me.DataGridTextBoxColumn12})
		Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridTableStyle1.MappingName = "tblSiteEmail"
		'
		'dgSiteEmail
		'
		Me.dgSiteEmail.AllowNavigation = False
		Me.dgSiteEmail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.dgSiteEmail.DataMember = ""
		Me.dgSiteEmail.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.dgSiteEmail.Location = New System.Drawing.Point(0, 40)
		Me.dgSiteEmail.Name = "dgSiteEmail"
		Me.dgSiteEmail.Size = New System.Drawing.Size(432, 288)
		Me.dgSiteEmail.TabIndex = 30
		Me.dgSiteEmail.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
		'
		'DataGridTextBoxColumn11
		'
		Me.DataGridTextBoxColumn11.Format = ""
		Me.DataGridTextBoxColumn11.FormatInfo = Nothing
		Me.DataGridTextBoxColumn11.HeaderText = "SiteID"
		Me.DataGridTextBoxColumn11.MappingName = "SiteID"
		Me.DataGridTextBoxColumn11.ReadOnly = True
		Me.DataGridTextBoxColumn11.Width = 60
		'
		'DataGridTextBoxColumn12
		'
		Me.DataGridTextBoxColumn12.Format = ""
		Me.DataGridTextBoxColumn12.FormatInfo = Nothing
		Me.DataGridTextBoxColumn12.HeaderText = "Email"
		Me.DataGridTextBoxColumn12.MappingName = "Email"
		Me.DataGridTextBoxColumn12.ReadOnly = True
		Me.DataGridTextBoxColumn12.Width = 300
		'
		'btnClose
		'
		Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnClose.Location = New System.Drawing.Point(344, 336)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(88, 24)
		Me.btnClose.TabIndex = 41
		Me.btnClose.Text = "Close"
		'
		'btnRemove
		'
		Me.btnRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnRemove.Location = New System.Drawing.Point(248, 336)
		Me.btnRemove.Name = "btnRemove"
		Me.btnRemove.Size = New System.Drawing.Size(88, 24)
		Me.btnRemove.TabIndex = 40
		Me.btnRemove.Text = "Remove"
		'
		'Label1
		'
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label1.Location = New System.Drawing.Point(0, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(200, 16)
		Me.Label1.TabIndex = 31
		Me.Label1.Text = "Application Type"
		'
		'cboAppType
		'
		Me.cboAppType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboAppType.Location = New System.Drawing.Point(0, 16)
		Me.cboAppType.Name = "cboAppType"
		Me.cboAppType.Size = New System.Drawing.Size(200, 22)
		Me.cboAppType.TabIndex = 32
		'
		'Label2
		'
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label2.Location = New System.Drawing.Point(200, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(232, 16)
		Me.Label2.TabIndex = 46
		Me.Label2.Text = "Site"
		'
		'cboSite
		'
		Me.cboSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboSite.Location = New System.Drawing.Point(200, 16)
		Me.cboSite.Name = "cboSite"
		Me.cboSite.Size = New System.Drawing.Size(232, 22)
		Me.cboSite.TabIndex = 47
		'
		'btnAdd
		'
		Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnAdd.Location = New System.Drawing.Point(152, 336)
		Me.btnAdd.Name = "btnAdd"
		Me.btnAdd.Size = New System.Drawing.Size(88, 24)
		Me.btnAdd.TabIndex = 48
		Me.btnAdd.Text = "Add"
		'
		'frmSelectSiteEmail
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.CancelButton = Me.btnClose
		Me.ClientSize = New System.Drawing.Size(432, 381)
		Me.Controls.Add(Me.btnAdd)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.cboSite)
		Me.Controls.Add(Me.StatusBar1)
		Me.Controls.Add(Me.dgSiteEmail)
		Me.Controls.Add(Me.btnClose)
		Me.Controls.Add(Me.btnRemove)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.cboAppType)
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmSelectSiteEmail"
		Me.Text = "O.T.I.I.S - Select Site Email Distribution -"
		CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.dgSiteEmail, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

End Class
