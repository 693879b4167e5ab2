<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBatchRequestView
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

    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridUnSelectableTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridUnSelectableTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridUnSelectableTextBoxColumn3 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents dgRequest As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn5 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnCancelReq As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents btnClose As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBatchRequestView))
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.dgRequest = New System.Windows.Forms.DataGrid
        Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn5 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridUnSelectableTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridUnSelectableTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridUnSelectableTextBoxColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.btnCancelReq = New System.Windows.Forms.Button
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.dgRequest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgRequest
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn5, Me.DataGridTextBoxColumn2, Me.DataGridUnSelectableTextBoxColumn1, Me.DataGridUnSelectableTextBoxColumn2, Me.DataGridUnSelectableTextBoxColumn3})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "JobRequest_v"
        Me.DataGridTableStyle1.ReadOnly = True
        '
        'dgRequest
        '
        Me.dgRequest.AllowNavigation = False
        Me.dgRequest.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgRequest.DataMember = ""
        Me.dgRequest.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgRequest.Location = New System.Drawing.Point(-8, 0)
        Me.dgRequest.Name = "dgRequest"
        Me.dgRequest.ReadOnly = True
        Me.dgRequest.Size = New System.Drawing.Size(568, 256)
        Me.dgRequest.TabIndex = 8
        Me.dgRequest.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Ref No"
        Me.DataGridTextBoxColumn1.MappingName = "RequestID"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 60
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = "Description"
        Me.DataGridTextBoxColumn5.MappingName = "ClientName-"
        Me.DataGridTextBoxColumn5.NullText = ""
        Me.DataGridTextBoxColumn5.ReadOnly = True
        Me.DataGridTextBoxColumn5.Width = 120
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Document"
        Me.DataGridTextBoxColumn2.MappingName = "DocTitle"
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.Width = 200
        '
        'DataGridUnSelectableTextBoxColumn1
        '
        Me.DataGridUnSelectableTextBoxColumn1.Format = ""
        Me.DataGridUnSelectableTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridUnSelectableTextBoxColumn1.HeaderText = "Request Time"
        Me.DataGridUnSelectableTextBoxColumn1.MappingName = "DateCreated"
        Me.DataGridUnSelectableTextBoxColumn1.NullText = ""
        Me.DataGridUnSelectableTextBoxColumn1.ReadOnly = True
        Me.DataGridUnSelectableTextBoxColumn1.Width = 120
        '
        'DataGridUnSelectableTextBoxColumn2
        '
        Me.DataGridUnSelectableTextBoxColumn2.Format = ""
        Me.DataGridUnSelectableTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridUnSelectableTextBoxColumn2.HeaderText = "Status"
        Me.DataGridUnSelectableTextBoxColumn2.MappingName = "Status"
        Me.DataGridUnSelectableTextBoxColumn2.NullText = ""
        Me.DataGridUnSelectableTextBoxColumn2.ReadOnly = True
        Me.DataGridUnSelectableTextBoxColumn2.Width = 65
        '
        'DataGridUnSelectableTextBoxColumn3
        '
        Me.DataGridUnSelectableTextBoxColumn3.Format = ""
        Me.DataGridUnSelectableTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridUnSelectableTextBoxColumn3.HeaderText = "File Type"
        Me.DataGridUnSelectableTextBoxColumn3.MappingName = "FileExt"
        Me.DataGridUnSelectableTextBoxColumn3.NullText = ""
        Me.DataGridUnSelectableTextBoxColumn3.ReadOnly = True
        Me.DataGridUnSelectableTextBoxColumn3.Width = 60
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Text = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 150
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 394
        '
        'btnCancelReq
        '
        Me.btnCancelReq.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelReq.Location = New System.Drawing.Point(360, 264)
        Me.btnCancelReq.Name = "btnCancelReq"
        Me.btnCancelReq.Size = New System.Drawing.Size(96, 24)
        Me.btnCancelReq.TabIndex = 14
        Me.btnCancelReq.Text = "Canel Request"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 289)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(560, 20)
        Me.StatusBar1.TabIndex = 12
        Me.StatusBar1.Text = "StatusBar1"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(464, 264)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "Close"
        '
        'frmBatchRequestView
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(560, 309)
        Me.Controls.Add(Me.dgRequest)
        Me.Controls.Add(Me.btnCancelReq)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnClose)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBatchRequestView"
        Me.Text = "O.T.I.I.S -Batch Request View -"
        CType(Me.dgRequest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
