<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccoutPeriodStatus
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtOpen As System.Windows.Forms.TextBox
    Friend WithEvents txtClosed As System.Windows.Forms.TextBox
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents cboPeriodCode As System.Windows.Forms.ComboBox
    Friend WithEvents dgAccoutPeriod As System.Windows.Forms.DataGrid
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn4 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn5 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents cboCountry As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccoutPeriodStatus))
		Me.Label1 = New System.Windows.Forms.Label
		Me.cboPeriodCode = New System.Windows.Forms.ComboBox
		Me.dgAccoutPeriod = New System.Windows.Forms.DataGrid
		Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
		Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
		Me.DataGridTextBoxColumn4 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
		Me.DataGridTextBoxColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
		Me.DataGridTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
		Me.DataGridTextBoxColumn5 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.txtOpen = New System.Windows.Forms.TextBox
		Me.txtClosed = New System.Windows.Forms.TextBox
		Me.btnClose = New System.Windows.Forms.Button
		Me.StatusBar1 = New System.Windows.Forms.StatusBar
		Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
		Me.cboCountry = New System.Windows.Forms.ComboBox
		Me.Label4 = New System.Windows.Forms.Label
		CType(Me.dgAccoutPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout
		'
		'Label1
		'
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label1.Location = New System.Drawing.Point(0, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(152, 16)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Period Code"
		'
		'cboPeriodCode
		'
		Me.cboPeriodCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboPeriodCode.Location = New System.Drawing.Point(0, 16)
		Me.cboPeriodCode.Name = "cboPeriodCode"
		Me.cboPeriodCode.Size = New System.Drawing.Size(152, 22)
		Me.cboPeriodCode.TabIndex = 1
		'
		'dgAccoutPeriod
		'
		Me.dgAccoutPeriod.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top  _
				Or System.Windows.Forms.AnchorStyles.Bottom)  _
				Or System.Windows.Forms.AnchorStyles.Left)  _
				Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.dgAccoutPeriod.DataMember = ""
		Me.dgAccoutPeriod.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.dgAccoutPeriod.Location = New System.Drawing.Point(0, 40)
		Me.dgAccoutPeriod.Name = "dgAccoutPeriod"
		Me.dgAccoutPeriod.Size = New System.Drawing.Size(538, 420)
		Me.dgAccoutPeriod.TabIndex = 2
		Me.dgAccoutPeriod.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
		'
		'DataGridTableStyle1
		'
		Me.DataGridTableStyle1.DataGrid = Me.dgAccoutPeriod
		Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn5})
		Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridTableStyle1.MappingName = "stp_GetInvoiceStatus"
		Me.DataGridTableStyle1.ReadOnly = true
		'
		'DataGridTextBoxColumn1
		'
		Me.DataGridTextBoxColumn1.Format = ""
		Me.DataGridTextBoxColumn1.FormatInfo = Nothing
		Me.DataGridTextBoxColumn1.HeaderText = "SiteID"
		Me.DataGridTextBoxColumn1.MappingName = "SiteID"
		Me.DataGridTextBoxColumn1.ReadOnly = true
		Me.DataGridTextBoxColumn1.Width = 55
		'
		'DataGridTextBoxColumn4
		'
		Me.DataGridTextBoxColumn4.Format = ""
		Me.DataGridTextBoxColumn4.FormatInfo = Nothing
		Me.DataGridTextBoxColumn4.HeaderText = "SiteName"
		Me.DataGridTextBoxColumn4.MappingName = "SiteName"
		Me.DataGridTextBoxColumn4.ReadOnly = true
		Me.DataGridTextBoxColumn4.Width = 170
		'
		'DataGridTextBoxColumn3
		'
		Me.DataGridTextBoxColumn3.Format = ""
		Me.DataGridTextBoxColumn3.FormatInfo = Nothing
		Me.DataGridTextBoxColumn3.HeaderText = "Status"
		Me.DataGridTextBoxColumn3.MappingName = "StatusDesc"
		Me.DataGridTextBoxColumn3.ReadOnly = true
		Me.DataGridTextBoxColumn3.Width = 55
		'
		'DataGridTextBoxColumn2
		'
		Me.DataGridTextBoxColumn2.Format = ""
		Me.DataGridTextBoxColumn2.FormatInfo = Nothing
		Me.DataGridTextBoxColumn2.HeaderText = "Preview Created"
		Me.DataGridTextBoxColumn2.MappingName = "DateCreated"
		Me.DataGridTextBoxColumn2.NullText = "N/A"
		Me.DataGridTextBoxColumn2.ReadOnly = true
		Me.DataGridTextBoxColumn2.Width = 120
		'
		'DataGridTextBoxColumn5
		'
		Me.DataGridTextBoxColumn5.Format = ""
		Me.DataGridTextBoxColumn5.FormatInfo = Nothing
		Me.DataGridTextBoxColumn5.HeaderText = "Created by"
		Me.DataGridTextBoxColumn5.MappingName = "Createdby"
		Me.DataGridTextBoxColumn5.NullText = "N/A"
		Me.DataGridTextBoxColumn5.Width = 75
		'
		'Label2
		'
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label2.Location = New System.Drawing.Point(312, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(112, 16)
		Me.Label2.TabIndex = 3
		Me.Label2.Text = "Open"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label3
		'
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label3.Location = New System.Drawing.Point(424, 0)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(112, 16)
		Me.Label3.TabIndex = 4
		Me.Label3.Text = "Closed"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtOpen
		'
		Me.txtOpen.BackColor = System.Drawing.Color.White
		Me.txtOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtOpen.Location = New System.Drawing.Point(312, 16)
		Me.txtOpen.Name = "txtOpen"
		Me.txtOpen.ReadOnly = true
		Me.txtOpen.Size = New System.Drawing.Size(112, 20)
		Me.txtOpen.TabIndex = 5
		Me.txtOpen.Text = "txtOpen"
		Me.txtOpen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtClosed
		'
		Me.txtClosed.BackColor = System.Drawing.Color.White
		Me.txtClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtClosed.Location = New System.Drawing.Point(424, 16)
		Me.txtClosed.Name = "txtClosed"
		Me.txtClosed.ReadOnly = true
		Me.txtClosed.Size = New System.Drawing.Size(112, 20)
		Me.txtClosed.TabIndex = 6
		Me.txtClosed.Text = "txtClosed"
		Me.txtClosed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'btnClose
		'
		Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom  _
				Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnClose.Location = New System.Drawing.Point(434, 464)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(96, 24)
		Me.btnClose.TabIndex = 7
		Me.btnClose.Text = "Close"
		'
		'StatusBar1
		'
		Me.StatusBar1.Location = New System.Drawing.Point(0, 489)
		Me.StatusBar1.Name = "StatusBar1"
		Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
		Me.StatusBar1.ShowPanels = true
		Me.StatusBar1.Size = New System.Drawing.Size(538, 20)
		Me.StatusBar1.TabIndex = 8
		Me.StatusBar1.Text = "StatusBar1"
		'
		'StatusBarPanel1
		'
		Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
		Me.StatusBarPanel1.Name = "StatusBarPanel1"
		Me.StatusBarPanel1.Text = "StatusBarPanel1"
		Me.StatusBarPanel1.Width = 522
		'
		'cboCountry
		'
		Me.cboCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboCountry.Location = New System.Drawing.Point(152, 16)
		Me.cboCountry.Name = "cboCountry"
		Me.cboCountry.Size = New System.Drawing.Size(160, 22)
		Me.cboCountry.TabIndex = 10
		'
		'Label4
		'
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label4.Location = New System.Drawing.Point(152, 0)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(160, 16)
		Me.Label4.TabIndex = 9
		Me.Label4.Text = "Country"
		'
		'frmAccoutPeriodStatus
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.CancelButton = Me.btnClose
		Me.ClientSize = New System.Drawing.Size(538, 509)
		Me.Controls.Add(Me.cboCountry)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.StatusBar1)
		Me.Controls.Add(Me.btnClose)
		Me.Controls.Add(Me.txtClosed)
		Me.Controls.Add(Me.txtOpen)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.dgAccoutPeriod)
		Me.Controls.Add(Me.cboPeriodCode)
		Me.Controls.Add(Me.Label1)
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
		Me.MaximizeBox = false
		Me.MinimizeBox = false
		Me.Name = "frmAccoutPeriodStatus"
		Me.Text = "O.T.I.I.S - Accout Period Status -"
		CType(Me.dgAccoutPeriod, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit
		Me.ResumeLayout(false)
		Me.PerformLayout

End Sub

End Class
