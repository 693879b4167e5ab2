<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDashboard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPrefix As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtExtension As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbpOrg As System.Windows.Forms.TabPage
    Friend WithEvents tbpContact As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dgContact As System.Windows.Forms.DataGrid
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnUpdateContact As System.Windows.Forms.Button
    Friend WithEvents txtHottdeskUser As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents txtClient As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents txtScratchPad As System.Windows.Forms.TextBox
    Friend WithEvents DataGridBoolColumn1 As System.Windows.Forms.DataGridBoolColumn

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDashboard))
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtScratchPad = New System.Windows.Forms.TextBox
        Me.txtClient = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPrefix = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtExtension = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tbpOrg = New System.Windows.Forms.TabPage
        Me.tbpContact = New System.Windows.Forms.TabPage
        Me.btnSelect = New System.Windows.Forms.Button
        Me.dgContact = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridBoolColumn1 = New System.Windows.Forms.DataGridBoolColumn
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnUpdateContact = New System.Windows.Forms.Button
        Me.txtHottdeskUser = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tbpOrg.SuspendLayout()
        Me.tbpContact.SuspendLayout()
        CType(Me.dgContact, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'txtCompanyName
        Me.txtCompanyName.BackColor = System.Drawing.Color.White
        Me.txtCompanyName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtCompanyName.Location = New System.Drawing.Point(0, 16)
        Me.txtCompanyName.MaxLength = 100
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(408, 20)
        Me.txtCompanyName.TabIndex = 91
        Me.txtCompanyName.Text = "txtCompanyName"
        'Label22
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(0, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(408, 16)
        Me.Label22.TabIndex = 104
        Me.Label22.Text = "Company Name in WorkSmart"
        'Label17
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(0, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(408, 16)
        Me.Label17.TabIndex = 93
        Me.Label17.Text = "Manage Call Answering (Scratch Pad)"
        'txtScratchPad
        Me.txtScratchPad.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtScratchPad.Location = New System.Drawing.Point(0, 56)
        Me.txtScratchPad.MaxLength = 1000
        Me.txtScratchPad.Multiline = True
        Me.txtScratchPad.Name = "txtScratchPad"
        Me.txtScratchPad.Size = New System.Drawing.Size(408, 208)
        Me.txtScratchPad.TabIndex = 92
        Me.txtScratchPad.Text = "txtScratchPad"
        'txtClient
        Me.txtClient.BackColor = System.Drawing.Color.White
        Me.txtClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClient.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtClient.Location = New System.Drawing.Point(176, 16)
        Me.txtClient.MaxLength = 6
        Me.txtClient.Name = "txtClient"
        Me.txtClient.ReadOnly = True
        Me.txtClient.Size = New System.Drawing.Size(96, 20)
        Me.txtClient.TabIndex = 105
        Me.txtClient.Text = "txtCleint"
        'Label1
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(176, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 106
        Me.Label1.Text = "Client "
        'txtPrefix
        Me.txtPrefix.BackColor = System.Drawing.Color.White
        Me.txtPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrefix.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtPrefix.Location = New System.Drawing.Point(0, 16)
        Me.txtPrefix.MaxLength = 20
        Me.txtPrefix.Name = "txtPrefix"
        Me.txtPrefix.ReadOnly = True
        Me.txtPrefix.Size = New System.Drawing.Size(88, 20)
        Me.txtPrefix.TabIndex = 107
        Me.txtPrefix.Text = "txtPrefix"
        Me.txtPrefix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label2
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.TabIndex = 108
        Me.Label2.Text = "Prefix"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtExtension
        Me.txtExtension.BackColor = System.Drawing.Color.White
        Me.txtExtension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtExtension.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtExtension.Location = New System.Drawing.Point(88, 16)
        Me.txtExtension.MaxLength = 4
        Me.txtExtension.Name = "txtExtension"
        Me.txtExtension.ReadOnly = True
        Me.txtExtension.Size = New System.Drawing.Size(88, 20)
        Me.txtExtension.TabIndex = 109
        Me.txtExtension.Text = "txtExtension"
        Me.txtExtension.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label3
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(88, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 110
        Me.Label3.Text = "Extension"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'StatusBar1
        Me.StatusBar1.Location = New System.Drawing.Point(0, 361)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(416, 20)
        Me.StatusBar1.TabIndex = 111
        Me.StatusBar1.Text = "StatusBar1"
        'StatusBarPanel1
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 400
        'btnCancel
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(320, 336)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 113
        Me.btnCancel.Text = "&Close"
        'TabControl1
        Me.TabControl1.Controls.Add(Me.tbpOrg)
        Me.TabControl1.Controls.Add(Me.tbpContact)
        Me.TabControl1.Location = New System.Drawing.Point(0, 40)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(416, 288)
        Me.TabControl1.TabIndex = 116
        'tbpOrg
        Me.tbpOrg.Controls.Add(Me.Label17)
        Me.tbpOrg.Controls.Add(Me.txtScratchPad)
        Me.tbpOrg.Controls.Add(Me.txtCompanyName)
        Me.tbpOrg.Controls.Add(Me.Label22)
        Me.tbpOrg.Location = New System.Drawing.Point(4, 23)
        Me.tbpOrg.Name = "tbpOrg"
        Me.tbpOrg.Size = New System.Drawing.Size(408, 261)
        Me.tbpOrg.TabIndex = 0
        Me.tbpOrg.Text = "Manage Your Call Answering"
        'tbpContact
        Me.tbpContact.Controls.Add(Me.btnSelect)
        Me.tbpContact.Controls.Add(Me.dgContact)
        Me.tbpContact.Controls.Add(Me.Label4)
        Me.tbpContact.Location = New System.Drawing.Point(4, 22)
        Me.tbpContact.Name = "tbpContact"
        Me.tbpContact.Size = New System.Drawing.Size(408, 262)
        Me.tbpContact.TabIndex = 1
        Me.tbpContact.Text = "Manage Your Call Transfer"
        'btnSelect
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSelect.Location = New System.Drawing.Point(312, 232)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 24)
        Me.btnSelect.TabIndex = 119
        Me.btnSelect.Text = "Select"
        'dgContact
        Me.dgContact.AllowNavigation = False
        Me.dgContact.AllowSorting = False
        Me.dgContact.DataMember = ""
        Me.dgContact.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgContact.Location = New System.Drawing.Point(0, 16)
        Me.dgContact.Name = "dgContact"
        Me.dgContact.Size = New System.Drawing.Size(408, 208)
        Me.dgContact.TabIndex = 116
        Me.dgContact.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        'DataGridTableStyle1
        Me.DataGridTableStyle1.DataGrid = Me.dgContact
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3, Me.DataGridBoolColumn1})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "ArrayList"
        Me.DataGridTableStyle1.ReadOnly = True
        'DataGridTextBoxColumn1
        Me.DataGridTextBoxColumn1.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Extension No"
        Me.DataGridTextBoxColumn1.MappingName = "ExtNo"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 75
        'DataGridTextBoxColumn2
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Firstname"
        Me.DataGridTextBoxColumn2.MappingName = "Firstname"
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.Width = 120
        'DataGridTextBoxColumn3
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Lastname"
        Me.DataGridTextBoxColumn3.MappingName = "Surname"
        Me.DataGridTextBoxColumn3.NullText = ""
        Me.DataGridTextBoxColumn3.ReadOnly = True
        Me.DataGridTextBoxColumn3.Width = 120
        'DataGridBoolColumn1
        Me.DataGridBoolColumn1.HeaderText = "Appear on Hottdesk"
        Me.DataGridBoolColumn1.MappingName = "IsChargableContact"
        Me.DataGridBoolColumn1.NullValue = "False"
        Me.DataGridBoolColumn1.ReadOnly = True
        Me.DataGridBoolColumn1.Width = 120
        'Label4
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(408, 16)
        Me.Label4.TabIndex = 117
        Me.Label4.Text = "List of Contact List for Call Transfer"
        'btnUpdateContact
        Me.btnUpdateContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdateContact.Location = New System.Drawing.Point(224, 336)
        Me.btnUpdateContact.Name = "btnUpdateContact"
        Me.btnUpdateContact.Size = New System.Drawing.Size(88, 24)
        Me.btnUpdateContact.TabIndex = 117
        Me.btnUpdateContact.Text = "Update"
        'txtHottdeskUser
        Me.txtHottdeskUser.BackColor = System.Drawing.Color.White
        Me.txtHottdeskUser.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHottdeskUser.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtHottdeskUser.Location = New System.Drawing.Point(272, 16)
        Me.txtHottdeskUser.MaxLength = 6
        Me.txtHottdeskUser.Name = "txtHottdeskUser"
        Me.txtHottdeskUser.ReadOnly = True
        Me.txtHottdeskUser.Size = New System.Drawing.Size(144, 20)
        Me.txtHottdeskUser.TabIndex = 118
        Me.txtHottdeskUser.Text = "txtHottdeskUser"
        'Label5
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(272, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 16)
        Me.Label5.TabIndex = 119
        Me.Label5.Text = "Hottdesk User"
        'frmDashboard
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(416, 381)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.txtClient)
        Me.Controls.Add(Me.txtHottdeskUser)
        Me.Controls.Add(Me.txtPrefix)
        Me.Controls.Add(Me.txtExtension)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnUpdateContact)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDashboard"
        Me.Text = "O.T.I.I.S - WorkSmart (Dashboard) -"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tbpOrg.ResumeLayout(False)
        Me.tbpOrg.PerformLayout()
        Me.tbpContact.ResumeLayout(False)
        CType(Me.dgContact, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
