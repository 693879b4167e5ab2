Imports ValbeRel.CustomControl.DataGridFormat
Imports ValbeRel.CustomControl

Partial Class frmSelectOnlineSaleProspect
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

    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCriteria As System.Windows.Forms.TextBox
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridUnSelectableTextBoxColumn1 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridUnSelectableTextBoxColumn2 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridUnSelectableTextBoxColumn3 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn1 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dgProspect As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTextBoxColumn3 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents btnCreateClient As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboStatus As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridBoolColumn1 As DataGridUnSelectableBoolColumn
    Friend WithEvents btnActivate As System.Windows.Forms.Button
    Friend WithEvents btnSendActivationEmail As System.Windows.Forms.Button
    Friend WithEvents btnView As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectOnlineSaleProspect))
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCriteria = New System.Windows.Forms.TextBox
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.dgProspect = New System.Windows.Forms.DataGrid
        Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridUnSelectableTextBoxColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridUnSelectableTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridUnSelectableTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridBoolColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableBoolColumn
        Me.btnSearch = New System.Windows.Forms.Button
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtpTo = New System.Windows.Forms.DateTimePicker
        Me.btnCreateClient = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboStatus = New System.Windows.Forms.ComboBox
        Me.btnActivate = New System.Windows.Forms.Button
        Me.btnSendActivationEmail = New System.Windows.Forms.Button
        Me.btnView = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgProspect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 696
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 405)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(712, 16)
        Me.StatusBar1.TabIndex = 74
        Me.StatusBar1.Text = "StatusBar1"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(616, 376)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 24)
        Me.btnCancel.TabIndex = 73
        Me.btnCancel.Text = "Close"
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(432, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(280, 16)
        Me.Label7.TabIndex = 70
        Me.Label7.Text = "Criteria"
        '
        'txtCriteria
        '
        Me.txtCriteria.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCriteria.Location = New System.Drawing.Point(432, 16)
        Me.txtCriteria.MaxLength = 300
        Me.txtCriteria.Name = "txtCriteria"
        Me.txtCriteria.Size = New System.Drawing.Size(208, 20)
        Me.txtCriteria.TabIndex = 68
        Me.txtCriteria.Text = "txtCriteria"
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgProspect
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridUnSelectableTextBoxColumn3, Me.DataGridTextBoxColumn2, Me.DataGridUnSelectableTextBoxColumn1, Me.DataGridUnSelectableTextBoxColumn2, Me.DataGridTextBoxColumn3, Me.DataGridBoolColumn1})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "view_NewVOProspectClient"
        '
        'dgProspect
        '
        Me.dgProspect.AllowNavigation = False
        Me.dgProspect.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgProspect.DataMember = ""
        Me.dgProspect.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgProspect.Location = New System.Drawing.Point(0, 40)
        Me.dgProspect.Name = "dgProspect"
        Me.dgProspect.Size = New System.Drawing.Size(712, 328)
        Me.dgProspect.TabIndex = 66
        Me.dgProspect.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Order No"
        Me.DataGridTextBoxColumn1.MappingName = "ProspectID"
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 75
        '
        'DataGridUnSelectableTextBoxColumn3
        '
        Me.DataGridUnSelectableTextBoxColumn3.Format = ""
        Me.DataGridUnSelectableTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridUnSelectableTextBoxColumn3.HeaderText = "Username"
        Me.DataGridUnSelectableTextBoxColumn3.MappingName = "Username"
        Me.DataGridUnSelectableTextBoxColumn3.ReadOnly = True
        Me.DataGridUnSelectableTextBoxColumn3.Width = 75
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Company Name"
        Me.DataGridTextBoxColumn2.MappingName = "AltCompanyname"
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 150
        '
        'DataGridUnSelectableTextBoxColumn1
        '
        Me.DataGridUnSelectableTextBoxColumn1.Format = ""
        Me.DataGridUnSelectableTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridUnSelectableTextBoxColumn1.HeaderText = "Firstname"
        Me.DataGridUnSelectableTextBoxColumn1.MappingName = "AltFirstname"
        Me.DataGridUnSelectableTextBoxColumn1.NullText = ""
        Me.DataGridUnSelectableTextBoxColumn1.ReadOnly = True
        Me.DataGridUnSelectableTextBoxColumn1.Width = 75
        '
        'DataGridUnSelectableTextBoxColumn2
        '
        Me.DataGridUnSelectableTextBoxColumn2.Format = ""
        Me.DataGridUnSelectableTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridUnSelectableTextBoxColumn2.HeaderText = "Lastname"
        Me.DataGridUnSelectableTextBoxColumn2.MappingName = "AltLastname"
        Me.DataGridUnSelectableTextBoxColumn2.NullText = ""
        Me.DataGridUnSelectableTextBoxColumn2.ReadOnly = True
        Me.DataGridUnSelectableTextBoxColumn2.Width = 75
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Date"
        Me.DataGridTextBoxColumn3.MappingName = "DateCreated"
        Me.DataGridTextBoxColumn3.ReadOnly = True
        Me.DataGridTextBoxColumn3.Width = 150
        '
        'DataGridBoolColumn1
        '
        Me.DataGridBoolColumn1.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridBoolColumn1.AllowNull = False
        Me.DataGridBoolColumn1.HeaderText = "Activated"
        Me.DataGridBoolColumn1.MappingName = "Activated"
        Me.DataGridBoolColumn1.NullText = ""
        Me.DataGridBoolColumn1.ReadOnly = True
        Me.DataGridBoolColumn1.Width = 60
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(640, 16)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(72, 21)
        Me.btnSearch.TabIndex = 69
        Me.btnSearch.Text = "Search"
        '
        'dtpFrom
        '
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFrom.Location = New System.Drawing.Point(144, 16)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(144, 20)
        Me.dtpFrom.TabIndex = 75
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(144, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 16)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Date From"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(288, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 16)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "Date To"
        '
        'dtpTo
        '
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpTo.Location = New System.Drawing.Point(288, 16)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(144, 20)
        Me.dtpTo.TabIndex = 77
        '
        'btnCreateClient
        '
        Me.btnCreateClient.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreateClient.Location = New System.Drawing.Point(304, 376)
        Me.btnCreateClient.Name = "btnCreateClient"
        Me.btnCreateClient.Size = New System.Drawing.Size(96, 24)
        Me.btnCreateClient.TabIndex = 79
        Me.btnCreateClient.Text = "Create Client"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 16)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "Status"
        '
        'cboStatus
        '
        Me.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStatus.ItemHeight = 14
        Me.cboStatus.Items.AddRange(New Object() {"Client Code", "Company Name", "Local Company Name"})
        Me.cboStatus.Location = New System.Drawing.Point(0, 16)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(144, 22)
        Me.cboStatus.TabIndex = 67
        '
        'btnActivate
        '
        Me.btnActivate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnActivate.Location = New System.Drawing.Point(152, 376)
        Me.btnActivate.Name = "btnActivate"
        Me.btnActivate.Size = New System.Drawing.Size(104, 24)
        Me.btnActivate.TabIndex = 80
        Me.btnActivate.Text = "Activate Account"
        Me.btnActivate.Visible = False
        '
        'btnSendActivationEmail
        '
        Me.btnSendActivationEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSendActivationEmail.Location = New System.Drawing.Point(8, 376)
        Me.btnSendActivationEmail.Name = "btnSendActivationEmail"
        Me.btnSendActivationEmail.Size = New System.Drawing.Size(136, 24)
        Me.btnSendActivationEmail.TabIndex = 81
        Me.btnSendActivationEmail.Text = "Send Activation Email"
        '
        'btnView
        '
        Me.btnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnView.Location = New System.Drawing.Point(408, 376)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(96, 24)
        Me.btnView.TabIndex = 82
        Me.btnView.Text = "View"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(512, 376)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(96, 24)
        Me.btnDelete.TabIndex = 83
        Me.btnDelete.Text = "Delete"
        '
        'frmSelectOnlineSaleProspect
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(712, 421)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.btnSendActivationEmail)
        Me.Controls.Add(Me.btnActivate)
        Me.Controls.Add(Me.btnCreateClient)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dtpTo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtpFrom)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboStatus)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtCriteria)
        Me.Controls.Add(Me.dgProspect)
        Me.Controls.Add(Me.btnSearch)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectOnlineSaleProspect"
        Me.Text = "O.T.I.I.S - Select online virtual office application"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgProspect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
