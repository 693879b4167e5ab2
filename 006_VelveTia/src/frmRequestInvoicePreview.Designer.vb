Partial Class frmRequestInvoicePreview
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
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents dgReportTemplate As System.Windows.Forms.DataGrid

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRequestInvoicePreview))
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.dgReportTemplate = New System.Windows.Forms.DataGrid
        Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridUnSelectableTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboInvoiceNo = New System.Windows.Forms.ComboBox
        Me.lblInvoiceNo = New System.Windows.Forms.Label
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.cboReportRequest = New System.Windows.Forms.ComboBox
        Me.btnRequest = New System.Windows.Forms.Button
        Me.cboLanguage = New System.Windows.Forms.ComboBox
        CType(Me.dgReportTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgReportTemplate
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridUnSelectableTextBoxColumn1})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "DocTemplate_tbl"
        Me.DataGridTableStyle1.ReadOnly = True
        '
        'dgReportTemplate
        '
        Me.dgReportTemplate.AllowNavigation = False
        Me.dgReportTemplate.DataMember = ""
        Me.dgReportTemplate.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgReportTemplate.Location = New System.Drawing.Point(0, 40)
        Me.dgReportTemplate.Name = "dgReportTemplate"
        Me.dgReportTemplate.ReadOnly = True
        Me.dgReportTemplate.Size = New System.Drawing.Size(624, 224)
        Me.dgReportTemplate.TabIndex = 50
        Me.dgReportTemplate.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        Me.dgReportTemplate.TabStop = False
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Title"
        Me.DataGridTextBoxColumn1.MappingName = "DocTitle"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 120
        '
        'DataGridUnSelectableTextBoxColumn1
        '
        Me.DataGridUnSelectableTextBoxColumn1.Format = ""
        Me.DataGridUnSelectableTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridUnSelectableTextBoxColumn1.HeaderText = "Description"
        Me.DataGridUnSelectableTextBoxColumn1.MappingName = "DocDesc"
        Me.DataGridUnSelectableTextBoxColumn1.NullText = ""
        Me.DataGridUnSelectableTextBoxColumn1.ReadOnly = True
        Me.DataGridUnSelectableTextBoxColumn1.Width = 350
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.ItemHeight = 13
        Me.cboClient.Location = New System.Drawing.Point(280, 16)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(136, 21)
        Me.cboClient.TabIndex = 58
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(280, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 16)
        Me.Label3.TabIndex = 57
        Me.Label3.Text = "Client"
        '
        'cboInvoiceNo
        '
        Me.cboInvoiceNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInvoiceNo.ItemHeight = 13
        Me.cboInvoiceNo.Location = New System.Drawing.Point(416, 16)
        Me.cboInvoiceNo.Name = "cboInvoiceNo"
        Me.cboInvoiceNo.Size = New System.Drawing.Size(208, 21)
        Me.cboInvoiceNo.TabIndex = 56
        '
        'lblInvoiceNo
        '
        Me.lblInvoiceNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInvoiceNo.Location = New System.Drawing.Point(416, 0)
        Me.lblInvoiceNo.Name = "lblInvoiceNo"
        Me.lblInvoiceNo.Size = New System.Drawing.Size(208, 16)
        Me.lblInvoiceNo.TabIndex = 55
        Me.lblInvoiceNo.Text = "Invoice No"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 525
        '
        'StatusBar1
        '
        Me.StatusBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusBar1.Location = New System.Drawing.Point(0, 296)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(624, 20)
        Me.StatusBar1.SizingGrip = False
        Me.StatusBar1.TabIndex = 53
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.StatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Text = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 99
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(528, 272)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 52
        Me.btnCancel.Text = "Cancel"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 16)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "Report Request Type"
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(176, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 16)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "Language"
        '
        'cboReportRequest
        '
        Me.cboReportRequest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReportRequest.Location = New System.Drawing.Point(0, 16)
        Me.cboReportRequest.Name = "cboReportRequest"
        Me.cboReportRequest.Size = New System.Drawing.Size(176, 21)
        Me.cboReportRequest.TabIndex = 54
        '
        'btnRequest
        '
        Me.btnRequest.Location = New System.Drawing.Point(432, 272)
        Me.btnRequest.Name = "btnRequest"
        Me.btnRequest.Size = New System.Drawing.Size(88, 24)
        Me.btnRequest.TabIndex = 51
        Me.btnRequest.Text = "Request"
        '
        'cboLanguage
        '
        Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLanguage.Location = New System.Drawing.Point(176, 16)
        Me.cboLanguage.Name = "cboLanguage"
        Me.cboLanguage.Size = New System.Drawing.Size(104, 21)
        Me.cboLanguage.TabIndex = 49
        '
        'frmRequestInvoicePreview
        '
        Me.AcceptButton = Me.btnRequest
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(624, 317)
        Me.Controls.Add(Me.dgReportTemplate)
        Me.Controls.Add(Me.cboClient)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cboInvoiceNo)
        Me.Controls.Add(Me.lblInvoiceNo)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cboReportRequest)
        Me.Controls.Add(Me.btnRequest)
        Me.Controls.Add(Me.cboLanguage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRequestInvoicePreview"
        Me.Text = "O.T.I.I.S -Request Preview Invoice"
        CType(Me.dgReportTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridUnSelectableTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboInvoiceNo As System.Windows.Forms.ComboBox
    Friend WithEvents lblInvoiceNo As System.Windows.Forms.Label
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboReportRequest As System.Windows.Forms.ComboBox
    Friend WithEvents btnRequest As System.Windows.Forms.Button
    Friend WithEvents cboLanguage As System.Windows.Forms.ComboBox
End Class
