Partial Public Class frmTaskTimerPricingOffset
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	Friend WithEvents txtItem As System.Windows.Forms.TextBox
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents btnSearchItem As System.Windows.Forms.Button
	Friend WithEvents btnClose As System.Windows.Forms.Button
	Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents sbpTaskTimerPrice As System.Windows.Forms.StatusBarPanel
	Friend WithEvents cboSite As System.Windows.Forms.ComboBox
	Friend WithEvents dgTaskTimerPrice As System.Windows.Forms.DataGrid
	Friend WithEvents txtItemName As System.Windows.Forms.TextBox
	Friend WithEvents cboCountry As System.Windows.Forms.ComboBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTaskTimerPricingOffset))
		Me.txtItem = New System.Windows.Forms.TextBox()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.btnSearchItem = New System.Windows.Forms.Button()
		Me.dgTaskTimerPrice = New System.Windows.Forms.DataGrid()
		Me.btnClose = New System.Windows.Forms.Button()
		Me.StatusBar1 = New System.Windows.Forms.StatusBar()
		Me.sbpTaskTimerPrice = New System.Windows.Forms.StatusBarPanel()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.cboSite = New System.Windows.Forms.ComboBox()
		Me.txtItemName = New System.Windows.Forms.TextBox()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.cboCountry = New System.Windows.Forms.ComboBox()
		Me.Label2 = New System.Windows.Forms.Label()
		CType(Me.dgTaskTimerPrice, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sbpTaskTimerPrice, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'txtItem
		'
		Me.txtItem.BackColor = System.Drawing.Color.White
		Me.txtItem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtItem.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
		Me.txtItem.Location = New System.Drawing.Point(0, 16)
		Me.txtItem.MaxLength = 20
		Me.txtItem.Name = "txtItem"
		Me.txtItem.ReadOnly = True
		Me.txtItem.Size = New System.Drawing.Size(88, 20)
		Me.txtItem.TabIndex = 1
		Me.txtItem.Text = "txtItem"
		'
		'Label8
		'
		Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label8.Location = New System.Drawing.Point(0, 0)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(112, 16)
		Me.Label8.TabIndex = 0
		Me.Label8.Text = "Item Code"
		'
		'btnSearchItem
		'
		Me.btnSearchItem.Image = CType(resources.GetObject("btnSearchItem.Image"), System.Drawing.Image)
		Me.btnSearchItem.Location = New System.Drawing.Point(88, 16)
		Me.btnSearchItem.Name = "btnSearchItem"
		Me.btnSearchItem.Size = New System.Drawing.Size(24, 20)
		Me.btnSearchItem.TabIndex = 2
		'
		'dgTaskTimerPrice
		'
		Me.dgTaskTimerPrice.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
						Or System.Windows.Forms.AnchorStyles.Left) _
						Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.dgTaskTimerPrice.DataMember = ""
		Me.dgTaskTimerPrice.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.dgTaskTimerPrice.Location = New System.Drawing.Point(0, 40)
		Me.dgTaskTimerPrice.Name = "dgTaskTimerPrice"
		Me.dgTaskTimerPrice.PreferredColumnWidth = 120
		Me.dgTaskTimerPrice.PreferredRowHeight = 24
		Me.dgTaskTimerPrice.ReadOnly = True
		Me.dgTaskTimerPrice.Size = New System.Drawing.Size(701, 116)
		Me.dgTaskTimerPrice.TabIndex = 5
		'
		'btnClose
		'
		Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnClose.Location = New System.Drawing.Point(605, 162)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(96, 24)
		Me.btnClose.TabIndex = 7
		Me.btnClose.Text = "Close"
		'
		'StatusBar1
		'
		Me.StatusBar1.Location = New System.Drawing.Point(0, 187)
		Me.StatusBar1.Name = "StatusBar1"
		Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbpTaskTimerPrice})
		Me.StatusBar1.ShowPanels = True
		Me.StatusBar1.Size = New System.Drawing.Size(703, 20)
		Me.StatusBar1.TabIndex = 11
		Me.StatusBar1.Text = "StatusBar1"
		'
		'sbpTaskTimerPrice
		'
		Me.sbpTaskTimerPrice.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
		Me.sbpTaskTimerPrice.Name = "sbpTaskTimerPrice"
		Me.sbpTaskTimerPrice.Text = "sbpTaskTimerPrice"
		Me.sbpTaskTimerPrice.Width = 687
		'
		'Label1
		'
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label1.Location = New System.Drawing.Point(492, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(209, 16)
		Me.Label1.TabIndex = 3
		Me.Label1.Text = "Site "
		'
		'cboSite
		'
		Me.cboSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboSite.Location = New System.Drawing.Point(492, 16)
		Me.cboSite.Name = "cboSite"
		Me.cboSite.Size = New System.Drawing.Size(209, 22)
		Me.cboSite.TabIndex = 4
		'
		'txtItemName
		'
		Me.txtItemName.BackColor = System.Drawing.Color.White
		Me.txtItemName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtItemName.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
		Me.txtItemName.Location = New System.Drawing.Point(112, 16)
		Me.txtItemName.MaxLength = 50
		Me.txtItemName.Name = "txtItemName"
		Me.txtItemName.ReadOnly = True
		Me.txtItemName.Size = New System.Drawing.Size(233, 20)
		Me.txtItemName.TabIndex = 15
		Me.txtItemName.TabStop = False
		Me.txtItemName.Text = "txtItemName"
		'
		'Label3
		'
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label3.Location = New System.Drawing.Point(112, 0)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(233, 16)
		Me.Label3.TabIndex = 14
		Me.Label3.Text = "Description"
		'
		'cboCountry
		'
		Me.cboCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboCountry.Location = New System.Drawing.Point(345, 16)
		Me.cboCountry.Name = "cboCountry"
		Me.cboCountry.Size = New System.Drawing.Size(147, 22)
		Me.cboCountry.TabIndex = 3
		'
		'Label2
		'
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label2.Location = New System.Drawing.Point(345, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(147, 16)
		Me.Label2.TabIndex = 16
		Me.Label2.Text = "Country"
		'
		'frmTaskTimerPricingOffset
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.CancelButton = Me.btnClose
		Me.ClientSize = New System.Drawing.Size(703, 207)
		Me.Controls.Add(Me.cboCountry)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.txtItemName)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.cboSite)
		Me.Controls.Add(Me.txtItem)
		Me.Controls.Add(Me.StatusBar1)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.btnClose)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.btnSearchItem)
		Me.Controls.Add(Me.dgTaskTimerPrice)
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmTaskTimerPricingOffset"
		Me.Text = "O.T.I.I.S -Task Timer Price Simulator-"
		CType(Me.dgTaskTimerPrice, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sbpTaskTimerPrice, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

End Class
