<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectWallPort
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents DataGridUnSelectableTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridUnSelectableTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents dgWallPort As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents btnSelect As System.Windows.Forms.Button
	Friend WithEvents txtNoOfWallPorts As System.Windows.Forms.TextBox
	Friend WithEvents txtNoOfSuite As System.Windows.Forms.TextBox
    Friend WithEvents btnRemove As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectWallPort))
		Me.txtNoOfWallPorts = New System.Windows.Forms.TextBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.StatusBar1 = New System.Windows.Forms.StatusBar
		Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
		Me.btnAdd = New System.Windows.Forms.Button
		Me.cboSite = New System.Windows.Forms.ComboBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.btnClose = New System.Windows.Forms.Button
		Me.DataGridUnSelectableTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
		Me.DataGridUnSelectableTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
		Me.dgWallPort = New System.Windows.Forms.DataGrid
		Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
		Me.DataGridTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
		Me.btnSelect = New System.Windows.Forms.Button
		Me.txtNoOfSuite = New System.Windows.Forms.TextBox
		Me.btnRemove = New System.Windows.Forms.Button
		CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dgWallPort, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'txtNoOfWallPorts
		'
		Me.txtNoOfWallPorts.BackColor = System.Drawing.Color.White
		Me.txtNoOfWallPorts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtNoOfWallPorts.Location = New System.Drawing.Point(392, 16)
		Me.txtNoOfWallPorts.Name = "txtNoOfWallPorts"
		Me.txtNoOfWallPorts.ReadOnly = True
		Me.txtNoOfWallPorts.Size = New System.Drawing.Size(128, 20)
		Me.txtNoOfWallPorts.TabIndex = 15
		Me.txtNoOfWallPorts.TabStop = False
		Me.txtNoOfWallPorts.Text = "txtNoOfWallPorts"
		Me.txtNoOfWallPorts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label3
		'
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label3.Location = New System.Drawing.Point(392, 0)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(128, 16)
		Me.Label3.TabIndex = 12
		Me.Label3.Text = "No of Wall Ports"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'StatusBar1
		'
		Me.StatusBar1.Location = New System.Drawing.Point(0, 449)
		Me.StatusBar1.Name = "StatusBar1"
		Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
		Me.StatusBar1.ShowPanels = True
		Me.StatusBar1.Size = New System.Drawing.Size(520, 20)
		Me.StatusBar1.TabIndex = 21
		Me.StatusBar1.Text = "StatusBar1"
		'
		'StatusBarPanel1
		'
		Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
		Me.StatusBarPanel1.Name = "StatusBarPanel1"
		Me.StatusBarPanel1.Text = "StatusBarPanel1"
		Me.StatusBarPanel1.Width = 504
		'
		'btnAdd
		'
		Me.btnAdd.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
		Me.btnAdd.Location = New System.Drawing.Point(144, 424)
		Me.btnAdd.Name = "btnAdd"
		Me.btnAdd.Size = New System.Drawing.Size(88, 24)
		Me.btnAdd.TabIndex = 18
		Me.btnAdd.Text = "Add"
		'
		'cboSite
		'
		Me.cboSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboSite.Location = New System.Drawing.Point(0, 16)
		Me.cboSite.Name = "cboSite"
		Me.cboSite.Size = New System.Drawing.Size(288, 22)
		Me.cboSite.TabIndex = 16
		'
		'Label2
		'
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label2.Location = New System.Drawing.Point(288, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(104, 16)
		Me.Label2.TabIndex = 13
		Me.Label2.Text = "No of Suite"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label1
		'
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label1.Location = New System.Drawing.Point(0, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(288, 16)
		Me.Label1.TabIndex = 11
		Me.Label1.Text = "Site"
		'
		'btnClose
		'
		Me.btnClose.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
		Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnClose.Location = New System.Drawing.Point(432, 424)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(88, 24)
		Me.btnClose.TabIndex = 20
		Me.btnClose.Text = "Close"
		'
		'DataGridUnSelectableTextBoxColumn1
		'
		Me.DataGridUnSelectableTextBoxColumn1.Alignment = System.Windows.Forms.HorizontalAlignment.Center
		Me.DataGridUnSelectableTextBoxColumn1.Format = ""
		Me.DataGridUnSelectableTextBoxColumn1.FormatInfo = Nothing
		Me.DataGridUnSelectableTextBoxColumn1.HeaderText = "Suite No"
		Me.DataGridUnSelectableTextBoxColumn1.MappingName = "SuiteNo"
		Me.DataGridUnSelectableTextBoxColumn1.NullText = ""
		Me.DataGridUnSelectableTextBoxColumn1.ReadOnly = True
		Me.DataGridUnSelectableTextBoxColumn1.Width = 75
		'
		'DataGridUnSelectableTextBoxColumn2
		'
		Me.DataGridUnSelectableTextBoxColumn2.Format = ""
		Me.DataGridUnSelectableTextBoxColumn2.FormatInfo = Nothing
		Me.DataGridUnSelectableTextBoxColumn2.HeaderText = "WallPortNo"
		Me.DataGridUnSelectableTextBoxColumn2.MappingName = "WallPortNo"
		Me.DataGridUnSelectableTextBoxColumn2.NullText = ""
		Me.DataGridUnSelectableTextBoxColumn2.ReadOnly = True
		Me.DataGridUnSelectableTextBoxColumn2.Width = 150
		'
		'dgWallPort
		'
		Me.dgWallPort.AllowNavigation = False
		Me.dgWallPort.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.dgWallPort.DataMember = ""
		Me.dgWallPort.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.dgWallPort.Location = New System.Drawing.Point(0, 40)
		Me.dgWallPort.Name = "dgWallPort"
		Me.dgWallPort.ReadOnly = True
		Me.dgWallPort.Size = New System.Drawing.Size(520, 376)
		Me.dgWallPort.TabIndex = 17
		Me.dgWallPort.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
		'
		'DataGridTableStyle1
		'
		Me.DataGridTableStyle1.DataGrid = Me.dgWallPort
		Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridUnSelectableTextBoxColumn1, Me.DataGridUnSelectableTextBoxColumn2, Me.DataGridTextBoxColumn2})
		Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridTableStyle1.MappingName = "tblWallPort"
		'
		'DataGridTextBoxColumn2
		'
		Me.DataGridTextBoxColumn2.Alignment = System.Windows.Forms.HorizontalAlignment.Center
		Me.DataGridTextBoxColumn2.Format = ""
		Me.DataGridTextBoxColumn2.FormatInfo = Nothing
		Me.DataGridTextBoxColumn2.HeaderText = "DeviceName"
		Me.DataGridTextBoxColumn2.MappingName = "DeviceName"
		Me.DataGridTextBoxColumn2.NullText = ""
		Me.DataGridTextBoxColumn2.ReadOnly = True
		Me.DataGridTextBoxColumn2.Width = 150
		'
		'btnSelect
		'
		Me.btnSelect.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
		Me.btnSelect.Location = New System.Drawing.Point(336, 424)
		Me.btnSelect.Name = "btnSelect"
		Me.btnSelect.Size = New System.Drawing.Size(88, 24)
		Me.btnSelect.TabIndex = 19
		Me.btnSelect.Text = "Select"
		'
		'txtNoOfSuite
		'
		Me.txtNoOfSuite.BackColor = System.Drawing.Color.White
		Me.txtNoOfSuite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtNoOfSuite.Location = New System.Drawing.Point(288, 16)
		Me.txtNoOfSuite.MaxLength = 15
		Me.txtNoOfSuite.Name = "txtNoOfSuite"
		Me.txtNoOfSuite.ReadOnly = True
		Me.txtNoOfSuite.Size = New System.Drawing.Size(104, 20)
		Me.txtNoOfSuite.TabIndex = 22
		Me.txtNoOfSuite.TabStop = False
		Me.txtNoOfSuite.Text = "txtNoOfSuite"
		Me.txtNoOfSuite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'btnRemove
		'
		Me.btnRemove.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
		Me.btnRemove.Location = New System.Drawing.Point(240, 424)
		Me.btnRemove.Name = "btnRemove"
		Me.btnRemove.Size = New System.Drawing.Size(88, 24)
		Me.btnRemove.TabIndex = 23
		Me.btnRemove.Text = "Remove"
		'
		'frmSelectWallPort
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(520, 469)
		Me.Controls.Add(Me.btnRemove)
		Me.Controls.Add(Me.txtNoOfSuite)
		Me.Controls.Add(Me.txtNoOfWallPorts)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.StatusBar1)
		Me.Controls.Add(Me.btnAdd)
		Me.Controls.Add(Me.cboSite)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.btnClose)
		Me.Controls.Add(Me.dgWallPort)
		Me.Controls.Add(Me.btnSelect)
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "frmSelectWallPort"
		Me.Text = "O.T.I.I.S - Select Wall Port -"
		CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.dgWallPort, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

End Class
