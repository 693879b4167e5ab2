<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportByCountryActivityItemAndPeriod
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReportByCountryActivityItemAndPeriod))
        Me.lblItemID = New System.Windows.Forms.Label
        Me.lblActivityID = New System.Windows.Forms.Label
        Me.cboPeriod = New System.Windows.Forms.ComboBox
        Me.lblPeriodCode = New System.Windows.Forms.Label
        Me.cboCountry = New System.Windows.Forms.ComboBox
        Me.lblCountry = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.cboItem = New System.Windows.Forms.ComboBox
        Me.cboActivityGroup = New System.Windows.Forms.ComboBox
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblItemID
        '
        Me.lblItemID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblItemID.Location = New System.Drawing.Point(179, 40)
        Me.lblItemID.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblItemID.Name = "lblItemID"
        Me.lblItemID.Size = New System.Drawing.Size(184, 17)
        Me.lblItemID.TabIndex = 119
        Me.lblItemID.Text = "Item"
        Me.lblItemID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblActivityID
        '
        Me.lblActivityID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblActivityID.Location = New System.Drawing.Point(1, 40)
        Me.lblActivityID.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblActivityID.Name = "lblActivityID"
        Me.lblActivityID.Size = New System.Drawing.Size(184, 17)
        Me.lblActivityID.TabIndex = 118
        Me.lblActivityID.Text = "Activity Group"
        Me.lblActivityID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPeriod
        '
        Me.cboPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPeriod.Location = New System.Drawing.Point(180, 17)
        Me.cboPeriod.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboPeriod.Name = "cboPeriod"
        Me.cboPeriod.Size = New System.Drawing.Size(184, 22)
        Me.cboPeriod.TabIndex = 117
        '
        'lblPeriodCode
        '
        Me.lblPeriodCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriodCode.Location = New System.Drawing.Point(180, 0)
        Me.lblPeriodCode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPeriodCode.Name = "lblPeriodCode"
        Me.lblPeriodCode.Size = New System.Drawing.Size(184, 17)
        Me.lblPeriodCode.TabIndex = 116
        Me.lblPeriodCode.Text = "Period"
        Me.lblPeriodCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboCountry
        '
        Me.cboCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCountry.Location = New System.Drawing.Point(0, 17)
        Me.cboCountry.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboCountry.Name = "cboCountry"
        Me.cboCountry.Size = New System.Drawing.Size(183, 22)
        Me.cboCountry.TabIndex = 115
        '
        'lblCountry
        '
        Me.lblCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCountry.Location = New System.Drawing.Point(0, 0)
        Me.lblCountry.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.Size = New System.Drawing.Size(184, 17)
        Me.lblCountry.TabIndex = 114
        Me.lblCountry.Text = "Country"
        Me.lblCountry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(284, 85)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 26)
        Me.btnCancel.TabIndex = 124
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(194, 85)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 26)
        Me.btnOK.TabIndex = 123
        Me.btnOK.Text = "OK"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 110)
        Me.StatusBar1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(366, 22)
        Me.StatusBar1.TabIndex = 122
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 350
        '
        'cboItem
        '
        Me.cboItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboItem.Location = New System.Drawing.Point(180, 57)
        Me.cboItem.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboItem.Name = "cboItem"
        Me.cboItem.Size = New System.Drawing.Size(184, 22)
        Me.cboItem.TabIndex = 126
        '
        'cboActivityGroup
        '
        Me.cboActivityGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboActivityGroup.Location = New System.Drawing.Point(0, 57)
        Me.cboActivityGroup.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboActivityGroup.Name = "cboActivityGroup"
        Me.cboActivityGroup.Size = New System.Drawing.Size(183, 22)
        Me.cboActivityGroup.TabIndex = 125
        '
        'frmReportByCountryActivityItemAndPeriod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(366, 132)
        Me.Controls.Add(Me.cboItem)
        Me.Controls.Add(Me.cboActivityGroup)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.lblItemID)
        Me.Controls.Add(Me.lblActivityID)
        Me.Controls.Add(Me.cboPeriod)
        Me.Controls.Add(Me.lblPeriodCode)
        Me.Controls.Add(Me.cboCountry)
        Me.Controls.Add(Me.lblCountry)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReportByCountryActivityItemAndPeriod"
        Me.Text = "O.T.I.I.S - Report by Country and  Activity and  Item and  Period"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblItemID As System.Windows.Forms.Label
    Friend WithEvents lblActivityID As System.Windows.Forms.Label
    Friend WithEvents cboPeriod As System.Windows.Forms.ComboBox
    Friend WithEvents lblPeriodCode As System.Windows.Forms.Label
    Friend WithEvents cboCountry As System.Windows.Forms.ComboBox
    Friend WithEvents lblCountry As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents cboItem As System.Windows.Forms.ComboBox
    Friend WithEvents cboActivityGroup As System.Windows.Forms.ComboBox
End Class
