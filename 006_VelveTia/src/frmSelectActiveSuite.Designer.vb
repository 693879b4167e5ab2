<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectActiveSuite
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
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents DataGridUnSelectableTextBoxColumn1 As Valberel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents dgActiveSuite As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridUnSelectableTextBoxColumn2 As Valberel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents btnRelease As System.Windows.Forms.Button
    Friend WithEvents btnReview As System.Windows.Forms.Button
    Friend WithEvents DataGridUnSelectableTextBoxColumn3 As Valberel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectActiveSuite))
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.btnClose = New System.Windows.Forms.Button
        Me.DataGridUnSelectableTextBoxColumn1 = New Valberel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.dgActiveSuite = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridUnSelectableTextBoxColumn2 = New Valberel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.DataGridUnSelectableTextBoxColumn3 = New Valberel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.btnSelect = New System.Windows.Forms.Button
        Me.btnRelease = New System.Windows.Forms.Button
        Me.btnReview = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgActiveSuite, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 457)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(480, 20)
        Me.StatusBar1.TabIndex = 8
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 464
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(392, 432)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "Close"
        '
        'DataGridUnSelectableTextBoxColumn1
        '
        Me.DataGridUnSelectableTextBoxColumn1.Format = ""
        Me.DataGridUnSelectableTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridUnSelectableTextBoxColumn1.HeaderText = "Client"
        Me.DataGridUnSelectableTextBoxColumn1.MappingName = "ClientID"
        Me.DataGridUnSelectableTextBoxColumn1.NullText = "Terminated"
        Me.DataGridUnSelectableTextBoxColumn1.Width = 150
        '
        'dgActiveSuite
        '
        Me.dgActiveSuite.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgActiveSuite.DataMember = ""
        Me.dgActiveSuite.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgActiveSuite.Location = New System.Drawing.Point(0, 0)
        Me.dgActiveSuite.Name = "dgActiveSuite"
        Me.dgActiveSuite.Size = New System.Drawing.Size(480, 424)
        Me.dgActiveSuite.TabIndex = 5
        Me.dgActiveSuite.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgActiveSuite
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridUnSelectableTextBoxColumn2, Me.DataGridUnSelectableTextBoxColumn1, Me.DataGridUnSelectableTextBoxColumn3})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "tblActiveSuite"
        Me.DataGridTableStyle1.ReadOnly = True
        '
        'DataGridUnSelectableTextBoxColumn2
        '
        Me.DataGridUnSelectableTextBoxColumn2.Format = ""
        Me.DataGridUnSelectableTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridUnSelectableTextBoxColumn2.HeaderText = "Suite No"
        Me.DataGridUnSelectableTextBoxColumn2.MappingName = "SuiteNo"
        Me.DataGridUnSelectableTextBoxColumn2.NullText = ""
        Me.DataGridUnSelectableTextBoxColumn2.ReadOnly = True
        Me.DataGridUnSelectableTextBoxColumn2.Width = 75
        '
        'DataGridUnSelectableTextBoxColumn3
        '
        Me.DataGridUnSelectableTextBoxColumn3.Format = "d"
        Me.DataGridUnSelectableTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridUnSelectableTextBoxColumn3.HeaderText = "Date To Review"
        Me.DataGridUnSelectableTextBoxColumn3.MappingName = "DateToReview"
        Me.DataGridUnSelectableTextBoxColumn3.NullText = "N/A"
        Me.DataGridUnSelectableTextBoxColumn3.ReadOnly = True
        Me.DataGridUnSelectableTextBoxColumn3.Width = 110
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(200, 432)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 24)
        Me.btnSelect.TabIndex = 9
        Me.btnSelect.Text = "Select"
        '
        'btnRelease
        '
        Me.btnRelease.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRelease.Location = New System.Drawing.Point(296, 432)
        Me.btnRelease.Name = "btnRelease"
        Me.btnRelease.Size = New System.Drawing.Size(88, 24)
        Me.btnRelease.TabIndex = 6
        Me.btnRelease.Text = "Release"
        '
        'btnReview
        '
        Me.btnReview.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReview.Location = New System.Drawing.Point(296, 432)
        Me.btnReview.Name = "btnReview"
        Me.btnReview.Size = New System.Drawing.Size(88, 24)
        Me.btnReview.TabIndex = 10
        Me.btnReview.Text = "Review"
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(104, 432)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAdd.TabIndex = 11
        Me.btnAdd.Text = "New"
        '
        'frmSelectActiveSuite
        '
        Me.AcceptButton = Me.btnRelease
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(480, 477)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnReview)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.dgActiveSuite)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.btnRelease)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectActiveSuite"
        Me.Text = "O.T.I.I.S -Select Active Suite-"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgActiveSuite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
