<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGlobalClientSearch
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
    Friend WithEvents dgClient As System.Windows.Forms.DataGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCriteria As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents cboClientType As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridTextBoxColumn4 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn5 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn6 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents btnView As System.Windows.Forms.Button
    Friend WithEvents DataGridBoolColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableBoolColumn
    Friend WithEvents DataGridBoolColumn3 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableBoolColumn
    Friend WithEvents DataGridBoolColumn4 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableBoolColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboBlackDuck As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridBoolColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableBoolColumn
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGlobalClientSearch))
        Me.dgClient = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn4 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn5 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn6 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridBoolColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableBoolColumn
        Me.DataGridBoolColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableBoolColumn
        Me.DataGridBoolColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableBoolColumn
        Me.DataGridBoolColumn4 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableBoolColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboClientType = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCriteria = New System.Windows.Forms.TextBox
        Me.btnSearch = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboSite = New System.Windows.Forms.ComboBox
        Me.btnView = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboBlackDuck = New System.Windows.Forms.ComboBox
        CType(Me.dgClient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgClient
        '
        Me.dgClient.AllowNavigation = False
        Me.dgClient.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgClient.DataMember = ""
        Me.dgClient.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgClient.Location = New System.Drawing.Point(0, 40)
        Me.dgClient.Name = "dgClient"
        Me.dgClient.Size = New System.Drawing.Size(930, 353)
        Me.dgClient.TabIndex = 0
        Me.dgClient.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgClient
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn5, Me.DataGridTextBoxColumn6, Me.DataGridBoolColumn1, Me.DataGridBoolColumn2, Me.DataGridBoolColumn3, Me.DataGridBoolColumn4})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "view_ClientContactDetails"
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "SiteName"
        Me.DataGridTextBoxColumn1.MappingName = "SiteName"
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 110
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Client Code"
        Me.DataGridTextBoxColumn2.MappingName = "ClientCode"
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 70
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "CompanyName"
        Me.DataGridTextBoxColumn3.MappingName = "CompanyName"
        Me.DataGridTextBoxColumn3.ReadOnly = True
        Me.DataGridTextBoxColumn3.Width = 200
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Format = ""
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "Client Type"
        Me.DataGridTextBoxColumn4.MappingName = "ClientTypeName"
        Me.DataGridTextBoxColumn4.ReadOnly = True
        Me.DataGridTextBoxColumn4.Width = 70
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = "Firstname"
        Me.DataGridTextBoxColumn5.MappingName = "Firstname"
        Me.DataGridTextBoxColumn5.ReadOnly = True
        Me.DataGridTextBoxColumn5.Width = 75
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.Format = ""
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.HeaderText = "Lastname"
        Me.DataGridTextBoxColumn6.MappingName = "Lastname"
        Me.DataGridTextBoxColumn6.ReadOnly = True
        Me.DataGridTextBoxColumn6.Width = 75
        '
        'DataGridBoolColumn1
        '
        Me.DataGridBoolColumn1.AllowNull = False
        Me.DataGridBoolColumn1.HeaderText = "Bad Debt"
        Me.DataGridBoolColumn1.MappingName = "BadDebt"
        Me.DataGridBoolColumn1.NullValue = "False"
        Me.DataGridBoolColumn1.ReadOnly = True
        Me.DataGridBoolColumn1.Width = 60
        '
        'DataGridBoolColumn2
        '
        Me.DataGridBoolColumn2.AllowNull = False
        Me.DataGridBoolColumn2.HeaderText = "Suspend"
        Me.DataGridBoolColumn2.MappingName = "Suspend"
        Me.DataGridBoolColumn2.ReadOnly = True
        Me.DataGridBoolColumn2.Width = 70
        '
        'DataGridBoolColumn3
        '
        Me.DataGridBoolColumn3.AllowNull = False
        Me.DataGridBoolColumn3.HeaderText = "Global Client"
        Me.DataGridBoolColumn3.MappingName = "IsGlobalClient"
        Me.DataGridBoolColumn3.ReadOnly = True
        Me.DataGridBoolColumn3.Width = 70
        '
        'DataGridBoolColumn4
        '
        Me.DataGridBoolColumn4.AllowNull = False
        Me.DataGridBoolColumn4.HeaderText = "Black Duck"
        Me.DataGridBoolColumn4.MappingName = "IsBlackDuck"
        Me.DataGridBoolColumn4.ReadOnly = True
        Me.DataGridBoolColumn4.Width = 70
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(208, 16)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "Client Type"
        '
        'cboClientType
        '
        Me.cboClientType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClientType.Items.AddRange(New Object() {"Client Code", "Company Name", "Local Company Name"})
        Me.cboClientType.Location = New System.Drawing.Point(0, 16)
        Me.cboClientType.Name = "cboClientType"
        Me.cboClientType.Size = New System.Drawing.Size(208, 22)
        Me.cboClientType.TabIndex = 56
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(649, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(282, 16)
        Me.Label7.TabIndex = 59
        Me.Label7.Text = "Criteria"
        '
        'txtCriteria
        '
        Me.txtCriteria.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCriteria.Location = New System.Drawing.Point(649, 16)
        Me.txtCriteria.MaxLength = 300
        Me.txtCriteria.Name = "txtCriteria"
        Me.txtCriteria.Size = New System.Drawing.Size(210, 20)
        Me.txtCriteria.TabIndex = 57
        Me.txtCriteria.Text = "txtCriteria"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(859, 16)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(72, 21)
        Me.btnSearch.TabIndex = 58
        Me.btnSearch.Text = "Search"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(730, 401)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 24)
        Me.btnOK.TabIndex = 61
        Me.btnOK.Text = "Select"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(834, 401)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 24)
        Me.btnCancel.TabIndex = 62
        Me.btnCancel.Text = "Close"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 432)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(932, 16)
        Me.StatusBar1.TabIndex = 63
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 916
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(208, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(264, 16)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "Client's Default Site"
        '
        'cboSite
        '
        Me.cboSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSite.Items.AddRange(New Object() {"Client Code", "Company Name", "Local Company Name"})
        Me.cboSite.Location = New System.Drawing.Point(208, 16)
        Me.cboSite.Name = "cboSite"
        Me.cboSite.Size = New System.Drawing.Size(264, 22)
        Me.cboSite.TabIndex = 64
        '
        'btnView
        '
        Me.btnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnView.Location = New System.Drawing.Point(628, 401)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(94, 24)
        Me.btnView.TabIndex = 66
        Me.btnView.Text = "View"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(472, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(177, 16)
        Me.Label3.TabIndex = 68
        Me.Label3.Text = "Status"
        '
        'cboBlackDuck
        '
        Me.cboBlackDuck.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBlackDuck.Location = New System.Drawing.Point(472, 16)
        Me.cboBlackDuck.Name = "cboBlackDuck"
        Me.cboBlackDuck.Size = New System.Drawing.Size(177, 22)
        Me.cboBlackDuck.TabIndex = 67
        '
        'frmGlobalClientSearch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(932, 448)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cboBlackDuck)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cboSite)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboClientType)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtCriteria)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.dgClient)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGlobalClientSearch"
        Me.Text = "O.T.I.I.S - Client Search -"
        CType(Me.dgClient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
