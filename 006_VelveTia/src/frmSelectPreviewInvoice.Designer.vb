<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectPreviewInvoice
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

    Friend WithEvents txtClientName As System.Windows.Forms.TextBox
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnSearchClient As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents DataGridUnSelectableTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridUnSelectableTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridUnSelectableTextBoxColumn3 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridUnSelectableTextBoxColumn4 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridUnSelectableTextBoxColumn5 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridUnSelectableTextBoxColumn6 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridUnSelectableTextBoxColumn7 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents dgInvoice As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents txtClient As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnProcessPreview As System.Windows.Forms.Button
    Friend WithEvents btnVariation As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectPreviewInvoice))
        Me.txtClientName = New System.Windows.Forms.TextBox
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.btnSearchClient = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.btnSelect = New System.Windows.Forms.Button
        Me.DataGridUnSelectableTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridUnSelectableTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridUnSelectableTextBoxColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridUnSelectableTextBoxColumn4 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridUnSelectableTextBoxColumn5 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridUnSelectableTextBoxColumn6 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridUnSelectableTextBoxColumn7 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.dgInvoice = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.txtClient = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnProcessPreview = New System.Windows.Forms.Button
        Me.btnVariation = New System.Windows.Forms.Button
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtClientName
        '
        Me.txtClientName.BackColor = System.Drawing.Color.White
        Me.txtClientName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClientName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtClientName.Location = New System.Drawing.Point(112, 16)
        Me.txtClientName.Name = "txtClientName"
        Me.txtClientName.Size = New System.Drawing.Size(528, 20)
        Me.txtClientName.TabIndex = 86
        Me.txtClientName.TabStop = False
        Me.txtClientName.Text = "txtClientName"
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.StatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Text = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 99
        '
        'btnSearchClient
        '
        Me.btnSearchClient.Image = CType(resources.GetObject("btnSearchClient.Image"), System.Drawing.Image)
        Me.btnSearchClient.Location = New System.Drawing.Point(88, 16)
        Me.btnSearchClient.Name = "btnSearchClient"
        Me.btnSearchClient.Size = New System.Drawing.Size(24, 20)
        Me.btnSearchClient.TabIndex = 84
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(112, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(528, 16)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "Client Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 541
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnSelect.Location = New System.Drawing.Point(448, 328)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(96, 24)
        Me.btnSelect.TabIndex = 88
        Me.btnSelect.Text = "Preview Invoice"
        '
        'DataGridUnSelectableTextBoxColumn1
        '
        Me.DataGridUnSelectableTextBoxColumn1.Format = ""
        Me.DataGridUnSelectableTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridUnSelectableTextBoxColumn1.HeaderText = "Tax Invoice"
        Me.DataGridUnSelectableTextBoxColumn1.MappingName = "InvoiceNo"
        Me.DataGridUnSelectableTextBoxColumn1.NullText = ""
        Me.DataGridUnSelectableTextBoxColumn1.ReadOnly = True
        Me.DataGridUnSelectableTextBoxColumn1.Width = 120
        '
        'DataGridUnSelectableTextBoxColumn2
        '
        Me.DataGridUnSelectableTextBoxColumn2.Format = ""
        Me.DataGridUnSelectableTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridUnSelectableTextBoxColumn2.HeaderText = "Client ID"
        Me.DataGridUnSelectableTextBoxColumn2.MappingName = "ClientID"
        Me.DataGridUnSelectableTextBoxColumn2.NullText = ""
        Me.DataGridUnSelectableTextBoxColumn2.ReadOnly = True
        Me.DataGridUnSelectableTextBoxColumn2.Width = 90
        '
        'DataGridUnSelectableTextBoxColumn3
        '
        Me.DataGridUnSelectableTextBoxColumn3.Format = "d"
        Me.DataGridUnSelectableTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridUnSelectableTextBoxColumn3.HeaderText = "Date"
        Me.DataGridUnSelectableTextBoxColumn3.MappingName = "InvoiceDate"
        Me.DataGridUnSelectableTextBoxColumn3.NullText = ""
        Me.DataGridUnSelectableTextBoxColumn3.ReadOnly = True
        Me.DataGridUnSelectableTextBoxColumn3.Width = 90
        '
        'DataGridUnSelectableTextBoxColumn4
        '
        Me.DataGridUnSelectableTextBoxColumn4.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridUnSelectableTextBoxColumn4.Format = "N"
        Me.DataGridUnSelectableTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridUnSelectableTextBoxColumn4.HeaderText = "Sub Total"
        Me.DataGridUnSelectableTextBoxColumn4.MappingName = "SubTotal"
        Me.DataGridUnSelectableTextBoxColumn4.NullText = "0"
        Me.DataGridUnSelectableTextBoxColumn4.ReadOnly = True
        Me.DataGridUnSelectableTextBoxColumn4.Width = 75
        '
        'DataGridUnSelectableTextBoxColumn5
        '
        Me.DataGridUnSelectableTextBoxColumn5.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridUnSelectableTextBoxColumn5.Format = "N"
        Me.DataGridUnSelectableTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridUnSelectableTextBoxColumn5.HeaderText = "Tax"
        Me.DataGridUnSelectableTextBoxColumn5.MappingName = "Tax"
        Me.DataGridUnSelectableTextBoxColumn5.NullText = "0"
        Me.DataGridUnSelectableTextBoxColumn5.ReadOnly = True
        Me.DataGridUnSelectableTextBoxColumn5.Width = 70
        '
        'DataGridUnSelectableTextBoxColumn6
        '
        Me.DataGridUnSelectableTextBoxColumn6.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridUnSelectableTextBoxColumn6.Format = ""
        Me.DataGridUnSelectableTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridUnSelectableTextBoxColumn6.HeaderText = "Balance"
        Me.DataGridUnSelectableTextBoxColumn6.MappingName = "RemainingBalance"
        Me.DataGridUnSelectableTextBoxColumn6.NullText = ""
        Me.DataGridUnSelectableTextBoxColumn6.ReadOnly = True
        Me.DataGridUnSelectableTextBoxColumn6.Width = 120
        '
        'DataGridUnSelectableTextBoxColumn7
        '
        Me.DataGridUnSelectableTextBoxColumn7.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridUnSelectableTextBoxColumn7.Format = "N"
        Me.DataGridUnSelectableTextBoxColumn7.FormatInfo = Nothing
        Me.DataGridUnSelectableTextBoxColumn7.HeaderText = "Grand Total"
        Me.DataGridUnSelectableTextBoxColumn7.MappingName = "GrandTotal"
        Me.DataGridUnSelectableTextBoxColumn7.NullText = "0"
        Me.DataGridUnSelectableTextBoxColumn7.ReadOnly = True
        Me.DataGridUnSelectableTextBoxColumn7.Width = 90
        '
        'dgInvoice
        '
        Me.dgInvoice.AllowNavigation = False
        Me.dgInvoice.AllowSorting = False
        Me.dgInvoice.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgInvoice.DataMember = ""
        Me.dgInvoice.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgInvoice.Location = New System.Drawing.Point(0, 40)
        Me.dgInvoice.Name = "dgInvoice"
        Me.dgInvoice.ReadOnly = True
        Me.dgInvoice.Size = New System.Drawing.Size(640, 280)
        Me.dgInvoice.TabIndex = 87
        Me.dgInvoice.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgInvoice
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridUnSelectableTextBoxColumn1, Me.DataGridUnSelectableTextBoxColumn2, Me.DataGridUnSelectableTextBoxColumn3, Me.DataGridUnSelectableTextBoxColumn4, Me.DataGridUnSelectableTextBoxColumn5, Me.DataGridUnSelectableTextBoxColumn6, Me.DataGridUnSelectableTextBoxColumn7})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "tblInvoicePreview"
        Me.DataGridTableStyle1.ReadOnly = True
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 353)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(640, 20)
        Me.StatusBar1.SizingGrip = False
        Me.StatusBar1.TabIndex = 90
        Me.StatusBar1.Text = "StatusBar1"
        '
        'txtClient
        '
        Me.txtClient.BackColor = System.Drawing.Color.White
        Me.txtClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClient.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtClient.Location = New System.Drawing.Point(0, 16)
        Me.txtClient.Name = "txtClient"
        Me.txtClient.Size = New System.Drawing.Size(88, 20)
        Me.txtClient.TabIndex = 83
        Me.txtClient.Text = "txtClient"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 16)
        Me.Label2.TabIndex = 82
        Me.Label2.Text = "Client Code"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(552, 328)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 89
        Me.btnClose.Text = "&Close"
        '
        'btnProcessPreview
        '
        Me.btnProcessPreview.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnProcessPreview.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnProcessPreview.Location = New System.Drawing.Point(8, 328)
        Me.btnProcessPreview.Name = "btnProcessPreview"
        Me.btnProcessPreview.Size = New System.Drawing.Size(136, 24)
        Me.btnProcessPreview.TabIndex = 91
        Me.btnProcessPreview.Text = "Generate Preview Data"
        '
        'btnVariation
        '
        Me.btnVariation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVariation.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnVariation.Location = New System.Drawing.Point(336, 328)
        Me.btnVariation.Name = "btnVariation"
        Me.btnVariation.Size = New System.Drawing.Size(104, 24)
        Me.btnVariation.TabIndex = 92
        Me.btnVariation.Text = "View Variation"
        '
        'frmSelectPreviewInvoice
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(640, 373)
        Me.Controls.Add(Me.btnVariation)
        Me.Controls.Add(Me.btnProcessPreview)
        Me.Controls.Add(Me.txtClientName)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.txtClient)
        Me.Controls.Add(Me.btnSearchClient)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.dgInvoice)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectPreviewInvoice"
        Me.Text = "O.T.I.I.S -Select Invoice Preview-"
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
