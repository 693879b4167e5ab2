<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSuiteOnTenancy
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSuiteOnTenancy))
        Me.chkExternalView = New System.Windows.Forms.CheckBox
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.lblFeasibilityPrice = New System.Windows.Forms.Label
        Me.txtFeasibilityPrice = New System.Windows.Forms.TextBox
        Me.txtOutgoing = New System.Windows.Forms.TextBox
        Me.txtCapacity = New System.Windows.Forms.TextBox
        Me.sbpSuite = New System.Windows.Forms.StatusBarPanel
        Me.txtListPrice = New System.Windows.Forms.TextBox
        Me.txtSuiteNo = New System.Windows.Forms.TextBox
        Me.lblOutgoing = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.sbSuite = New System.Windows.Forms.StatusBar
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lblListPrice = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        CType(Me.sbpSuite, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkExternalView
        '
        Me.chkExternalView.AutoSize = True
        Me.chkExternalView.Enabled = False
        Me.chkExternalView.Location = New System.Drawing.Point(126, 94)
        Me.chkExternalView.Name = "chkExternalView"
        Me.chkExternalView.Size = New System.Drawing.Size(94, 18)
        Me.chkExternalView.TabIndex = 166
        Me.chkExternalView.Text = "External View"
        Me.chkExternalView.UseVisualStyleBackColor = True
        '
        'txtDescription
        '
        Me.txtDescription.Enabled = False
        Me.txtDescription.Location = New System.Drawing.Point(66, 16)
        Me.txtDescription.MaxLength = 200
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(306, 20)
        Me.txtDescription.TabIndex = 165
        Me.txtDescription.Text = "txtDescription"
        '
        'lblFeasibilityPrice
        '
        Me.lblFeasibilityPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFeasibilityPrice.Location = New System.Drawing.Point(0, 38)
        Me.lblFeasibilityPrice.Name = "lblFeasibilityPrice"
        Me.lblFeasibilityPrice.Size = New System.Drawing.Size(120, 16)
        Me.lblFeasibilityPrice.TabIndex = 164
        Me.lblFeasibilityPrice.Text = "Feasibility Price"
        '
        'txtFeasibilityPrice
        '
        Me.txtFeasibilityPrice.Enabled = False
        Me.txtFeasibilityPrice.Location = New System.Drawing.Point(0, 54)
        Me.txtFeasibilityPrice.MaxLength = 15
        Me.txtFeasibilityPrice.Name = "txtFeasibilityPrice"
        Me.txtFeasibilityPrice.Size = New System.Drawing.Size(120, 20)
        Me.txtFeasibilityPrice.TabIndex = 155
        Me.txtFeasibilityPrice.Text = "txtFeasibilityPrice"
        Me.txtFeasibilityPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOutgoing
        '
        Me.txtOutgoing.Location = New System.Drawing.Point(246, 54)
        Me.txtOutgoing.MaxLength = 15
        Me.txtOutgoing.Name = "txtOutgoing"
        Me.txtOutgoing.Size = New System.Drawing.Size(126, 20)
        Me.txtOutgoing.TabIndex = 157
        Me.txtOutgoing.Text = "txtOutgoing"
        Me.txtOutgoing.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCapacity
        '
        Me.txtCapacity.Enabled = False
        Me.txtCapacity.Location = New System.Drawing.Point(0, 92)
        Me.txtCapacity.MaxLength = 5
        Me.txtCapacity.Name = "txtCapacity"
        Me.txtCapacity.Size = New System.Drawing.Size(120, 20)
        Me.txtCapacity.TabIndex = 158
        Me.txtCapacity.Text = "txtCapacity"
        Me.txtCapacity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sbpSuite
        '
        Me.sbpSuite.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.sbpSuite.Name = "sbpSuite"
        Me.sbpSuite.Text = "sbpSuite"
        Me.sbpSuite.Width = 357
        '
        'txtListPrice
        '
        Me.txtListPrice.Location = New System.Drawing.Point(120, 54)
        Me.txtListPrice.MaxLength = 15
        Me.txtListPrice.Name = "txtListPrice"
        Me.txtListPrice.Size = New System.Drawing.Size(126, 20)
        Me.txtListPrice.TabIndex = 156
        Me.txtListPrice.Text = "txtListPrice"
        Me.txtListPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSuiteNo
        '
        Me.txtSuiteNo.Enabled = False
        Me.txtSuiteNo.Location = New System.Drawing.Point(0, 16)
        Me.txtSuiteNo.MaxLength = 4
        Me.txtSuiteNo.Name = "txtSuiteNo"
        Me.txtSuiteNo.Size = New System.Drawing.Size(66, 20)
        Me.txtSuiteNo.TabIndex = 151
        Me.txtSuiteNo.Text = "txtSuiteNo"
        Me.txtSuiteNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblOutgoing
        '
        Me.lblOutgoing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOutgoing.Location = New System.Drawing.Point(246, 38)
        Me.lblOutgoing.Name = "lblOutgoing"
        Me.lblOutgoing.Size = New System.Drawing.Size(126, 16)
        Me.lblOutgoing.TabIndex = 163
        Me.lblOutgoing.Text = "Outgoing"
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(0, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 16)
        Me.Label5.TabIndex = 162
        Me.Label5.Text = "Capacity "
        '
        'sbSuite
        '
        Me.sbSuite.Location = New System.Drawing.Point(0, 138)
        Me.sbSuite.Name = "sbSuite"
        Me.sbSuite.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbpSuite})
        Me.sbSuite.ShowPanels = True
        Me.sbSuite.Size = New System.Drawing.Size(373, 20)
        Me.sbSuite.TabIndex = 161
        Me.sbSuite.Text = "sbSuite"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(285, 113)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 160
        Me.btnCancel.Text = "Cancel"
        '
        'lblListPrice
        '
        Me.lblListPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblListPrice.Location = New System.Drawing.Point(120, 38)
        Me.lblListPrice.Name = "lblListPrice"
        Me.lblListPrice.Size = New System.Drawing.Size(126, 16)
        Me.lblListPrice.TabIndex = 154
        Me.lblListPrice.Text = "List Price"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 16)
        Me.Label1.TabIndex = 152
        Me.Label1.Text = "Suite No"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(189, 113)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 159
        Me.btnOK.Text = "OK"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(66, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(306, 16)
        Me.Label4.TabIndex = 153
        Me.Label4.Text = "Description"
        '
        'frmSuiteOnTenancy
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(373, 158)
        Me.Controls.Add(Me.chkExternalView)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.lblFeasibilityPrice)
        Me.Controls.Add(Me.txtFeasibilityPrice)
        Me.Controls.Add(Me.txtOutgoing)
        Me.Controls.Add(Me.txtCapacity)
        Me.Controls.Add(Me.txtListPrice)
        Me.Controls.Add(Me.txtSuiteNo)
        Me.Controls.Add(Me.lblOutgoing)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.sbSuite)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblListPrice)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Label4)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSuiteOnTenancy"
        Me.Text = "O.T.I.I.S - Suite on tenancy -"
        CType(Me.sbpSuite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkExternalView As System.Windows.Forms.CheckBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents lblFeasibilityPrice As System.Windows.Forms.Label
    Friend WithEvents txtFeasibilityPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtOutgoing As System.Windows.Forms.TextBox
    Friend WithEvents txtCapacity As System.Windows.Forms.TextBox
    Friend WithEvents sbpSuite As System.Windows.Forms.StatusBarPanel
    Friend WithEvents txtListPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtSuiteNo As System.Windows.Forms.TextBox
    Friend WithEvents lblOutgoing As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sbSuite As System.Windows.Forms.StatusBar
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblListPrice As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
