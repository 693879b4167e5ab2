<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportByGlobalIDAndPeriod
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReportByGlobalIDAndPeriod))
        Me.sbReportDesc = New System.Windows.Forms.StatusBar
        Me.sbpReportByGlobalID = New System.Windows.Forms.StatusBarPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.cboPeriodTo = New System.Windows.Forms.ComboBox
        Me.cboPeriodFrom = New System.Windows.Forms.ComboBox
        Me.lblPeriodTo = New System.Windows.Forms.Label
        Me.lblPeriodFrom = New System.Windows.Forms.Label
        Me.btnSearchClient = New System.Windows.Forms.Button
        Me.txtGlobalClientName = New System.Windows.Forms.TextBox
        Me.txtGlobalID = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtBlackDuck = New System.Windows.Forms.TextBox
        CType(Me.sbpReportByGlobalID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sbReportDesc
        '
        Me.sbReportDesc.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sbReportDesc.Location = New System.Drawing.Point(0, 113)
        Me.sbReportDesc.Name = "sbReportDesc"
        Me.sbReportDesc.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbpReportByGlobalID})
        Me.sbReportDesc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sbReportDesc.ShowPanels = True
        Me.sbReportDesc.Size = New System.Drawing.Size(398, 20)
        Me.sbReportDesc.TabIndex = 8
        Me.sbReportDesc.Text = "sbReportByGlobalID"
        '
        'sbpReportByGlobalID
        '
        Me.sbpReportByGlobalID.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.sbpReportByGlobalID.Name = "sbpReportByGlobalID"
        Me.sbpReportByGlobalID.Text = "sbpReportByGlobalID"
        Me.sbpReportByGlobalID.Width = 382
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Global ID"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(310, 83)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 26)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(214, 83)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 26)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "OK"
        '
        'cboPeriodTo
        '
        Me.cboPeriodTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPeriodTo.Location = New System.Drawing.Point(136, 56)
        Me.cboPeriodTo.Name = "cboPeriodTo"
        Me.cboPeriodTo.Size = New System.Drawing.Size(144, 22)
        Me.cboPeriodTo.TabIndex = 5
        '
        'cboPeriodFrom
        '
        Me.cboPeriodFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPeriodFrom.Location = New System.Drawing.Point(0, 56)
        Me.cboPeriodFrom.Name = "cboPeriodFrom"
        Me.cboPeriodFrom.Size = New System.Drawing.Size(136, 22)
        Me.cboPeriodFrom.TabIndex = 4
        '
        'lblPeriodTo
        '
        Me.lblPeriodTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriodTo.Location = New System.Drawing.Point(136, 38)
        Me.lblPeriodTo.Name = "lblPeriodTo"
        Me.lblPeriodTo.Size = New System.Drawing.Size(144, 17)
        Me.lblPeriodTo.TabIndex = 60
        Me.lblPeriodTo.Text = "Period To"
        '
        'lblPeriodFrom
        '
        Me.lblPeriodFrom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriodFrom.Location = New System.Drawing.Point(0, 38)
        Me.lblPeriodFrom.Name = "lblPeriodFrom"
        Me.lblPeriodFrom.Size = New System.Drawing.Size(136, 17)
        Me.lblPeriodFrom.TabIndex = 58
        Me.lblPeriodFrom.Text = "Period From"
        '
        'btnSearchClient
        '
        Me.btnSearchClient.Image = CType(resources.GetObject("btnSearchClient.Image"), System.Drawing.Image)
        Me.btnSearchClient.Location = New System.Drawing.Point(82, 18)
        Me.btnSearchClient.Name = "btnSearchClient"
        Me.btnSearchClient.Size = New System.Drawing.Size(24, 20)
        Me.btnSearchClient.TabIndex = 2
        '
        'txtGlobalClientName
        '
        Me.txtGlobalClientName.BackColor = System.Drawing.Color.White
        Me.txtGlobalClientName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGlobalClientName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtGlobalClientName.Location = New System.Drawing.Point(106, 18)
        Me.txtGlobalClientName.MaxLength = 6
        Me.txtGlobalClientName.Name = "txtGlobalClientName"
        Me.txtGlobalClientName.ReadOnly = True
        Me.txtGlobalClientName.Size = New System.Drawing.Size(293, 20)
        Me.txtGlobalClientName.TabIndex = 5
        Me.txtGlobalClientName.TabStop = False
        Me.txtGlobalClientName.Text = "txtGlobalClientName"
        '
        'txtGlobalID
        '
        Me.txtGlobalID.BackColor = System.Drawing.Color.White
        Me.txtGlobalID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGlobalID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtGlobalID.Location = New System.Drawing.Point(0, 18)
        Me.txtGlobalID.MaxLength = 6
        Me.txtGlobalID.Name = "txtGlobalID"
        Me.txtGlobalID.ReadOnly = True
        Me.txtGlobalID.Size = New System.Drawing.Size(82, 20)
        Me.txtGlobalID.TabIndex = 1
        Me.txtGlobalID.TabStop = False
        Me.txtGlobalID.Text = "txtGlobalID"
        Me.txtGlobalID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(106, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(293, 18)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Description"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(280, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 18)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "Black Duck"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBlackDuck
        '
        Me.txtBlackDuck.BackColor = System.Drawing.Color.White
        Me.txtBlackDuck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBlackDuck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtBlackDuck.Location = New System.Drawing.Point(280, 56)
        Me.txtBlackDuck.MaxLength = 6
        Me.txtBlackDuck.Name = "txtBlackDuck"
        Me.txtBlackDuck.ReadOnly = True
        Me.txtBlackDuck.Size = New System.Drawing.Size(119, 20)
        Me.txtBlackDuck.TabIndex = 73
        Me.txtBlackDuck.TabStop = False
        Me.txtBlackDuck.Text = "txtBlackDuck"
        '
        'frmReportByGlobalIDAndPeriod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(398, 133)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtBlackDuck)
        Me.Controls.Add(Me.txtGlobalID)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtGlobalClientName)
        Me.Controls.Add(Me.btnSearchClient)
        Me.Controls.Add(Me.sbReportDesc)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.cboPeriodTo)
        Me.Controls.Add(Me.cboPeriodFrom)
        Me.Controls.Add(Me.lblPeriodTo)
        Me.Controls.Add(Me.lblPeriodFrom)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReportByGlobalIDAndPeriod"
        Me.Text = "O.T.I.IS - Report By Global Client -"
        CType(Me.sbpReportByGlobalID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sbReportDesc As System.Windows.Forms.StatusBar
    Friend WithEvents sbpReportByGlobalID As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents cboPeriodTo As System.Windows.Forms.ComboBox
    Friend WithEvents cboPeriodFrom As System.Windows.Forms.ComboBox
    Friend WithEvents lblPeriodTo As System.Windows.Forms.Label
    Friend WithEvents lblPeriodFrom As System.Windows.Forms.Label
    Friend WithEvents btnSearchClient As System.Windows.Forms.Button
    Friend WithEvents txtGlobalClientName As System.Windows.Forms.TextBox
    Friend WithEvents txtGlobalID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtBlackDuck As System.Windows.Forms.TextBox
End Class
