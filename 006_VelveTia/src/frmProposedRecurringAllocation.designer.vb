<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProposedRecurringAllocation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProposedRecurringAllocation))
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.chkMarkUp = New System.Windows.Forms.CheckBox
        Me.lbl1stMonthFull = New System.Windows.Forms.Label
        Me.rbtnNo = New System.Windows.Forms.RadioButton
        Me.rbtnYes = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.dtpStart = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtQty = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtNote = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPrice = New System.Windows.Forms.TextBox
        Me.chkCurrent = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtListPrice = New System.Windows.Forms.TextBox
        Me.txtItem = New System.Windows.Forms.TextBox
        Me.btnSearchItem = New System.Windows.Forms.Button
        Me.lblTotalPrice = New System.Windows.Forms.Label
        Me.txtTotalPrice = New System.Windows.Forms.TextBox
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 327
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 280)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(343, 20)
        Me.StatusBar1.TabIndex = 30
        Me.StatusBar1.Text = "StatusBar1"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(159, 248)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 26)
        Me.btnOK.TabIndex = 28
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(255, 248)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 26)
        Me.btnCancel.TabIndex = 29
        Me.btnCancel.Text = "Cancel"
        '
        'chkMarkUp
        '
        Me.chkMarkUp.Location = New System.Drawing.Point(10, 177)
        Me.chkMarkUp.Name = "chkMarkUp"
        Me.chkMarkUp.Size = New System.Drawing.Size(240, 17)
        Me.chkMarkUp.TabIndex = 67
        Me.chkMarkUp.Text = "Accept Globals Mark Up"
        '
        'lbl1stMonthFull
        '
        Me.lbl1stMonthFull.Location = New System.Drawing.Point(7, 223)
        Me.lbl1stMonthFull.Name = "lbl1stMonthFull"
        Me.lbl1stMonthFull.Size = New System.Drawing.Size(240, 17)
        Me.lbl1stMonthFull.TabIndex = 66
        Me.lbl1stMonthFull.Text = "Charge 1st Month at full, without using pro rata"
        '
        'rbtnNo
        '
        Me.rbtnNo.Location = New System.Drawing.Point(291, 223)
        Me.rbtnNo.Name = "rbtnNo"
        Me.rbtnNo.Size = New System.Drawing.Size(40, 17)
        Me.rbtnNo.TabIndex = 65
        Me.rbtnNo.Text = "No"
        '
        'rbtnYes
        '
        Me.rbtnYes.Location = New System.Drawing.Point(247, 223)
        Me.rbtnYes.Name = "rbtnYes"
        Me.rbtnYes.Size = New System.Drawing.Size(48, 17)
        Me.rbtnYes.TabIndex = 64
        Me.rbtnYes.Text = "Yes"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(166, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 18)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "Start Date"
        '
        'dtpStart
        '
        Me.dtpStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpStart.Location = New System.Drawing.Point(166, 56)
        Me.dtpStart.Name = "dtpStart"
        Me.dtpStart.Size = New System.Drawing.Size(86, 20)
        Me.dtpStart.TabIndex = 52
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(252, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 17)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "End Date"
        '
        'dtpEnd
        '
        Me.dtpEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpEnd.Location = New System.Drawing.Point(252, 56)
        Me.dtpEnd.Name = "dtpEnd"
        Me.dtpEnd.Size = New System.Drawing.Size(88, 20)
        Me.dtpEnd.TabIndex = 53
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(0, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 18)
        Me.Label8.TabIndex = 57
        Me.Label8.Text = "Quantity"
        '
        'txtQty
        '
        Me.txtQty.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtQty.Location = New System.Drawing.Point(0, 56)
        Me.txtQty.MaxLength = 15
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(53, 20)
        Me.txtQty.TabIndex = 60
        Me.txtQty.Text = "txtQty"
        Me.txtQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(0, 79)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(341, 17)
        Me.Label5.TabIndex = 51
        Me.Label5.Text = "Note"
        '
        'txtNote
        '
        Me.txtNote.Location = New System.Drawing.Point(0, 96)
        Me.txtNote.MaxLength = 200
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(343, 74)
        Me.txtNote.TabIndex = 54
        Me.txtNote.Text = "txtNote"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(230, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 18)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "Unit Price"
        '
        'txtPrice
        '
        Me.txtPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPrice.Location = New System.Drawing.Point(230, 18)
        Me.txtPrice.MaxLength = 15
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(111, 20)
        Me.txtPrice.TabIndex = 59
        Me.txtPrice.Text = "txtPrice"
        Me.txtPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkCurrent
        '
        Me.chkCurrent.Location = New System.Drawing.Point(10, 200)
        Me.chkCurrent.Name = "chkCurrent"
        Me.chkCurrent.Size = New System.Drawing.Size(240, 17)
        Me.chkCurrent.TabIndex = 61
        Me.chkCurrent.Text = "Do Not Set End Date (Continuous Charge)"
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(116, 18)
        Me.Label10.TabIndex = 48
        Me.Label10.Text = "Item"
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(116, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(114, 18)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "List Price"
        '
        'txtListPrice
        '
        Me.txtListPrice.BackColor = System.Drawing.Color.White
        Me.txtListPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtListPrice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtListPrice.Location = New System.Drawing.Point(116, 18)
        Me.txtListPrice.MaxLength = 15
        Me.txtListPrice.Name = "txtListPrice"
        Me.txtListPrice.ReadOnly = True
        Me.txtListPrice.Size = New System.Drawing.Size(114, 20)
        Me.txtListPrice.TabIndex = 58
        Me.txtListPrice.TabStop = False
        Me.txtListPrice.Text = "txtListPrice"
        Me.txtListPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtItem
        '
        Me.txtItem.BackColor = System.Drawing.Color.White
        Me.txtItem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtItem.Location = New System.Drawing.Point(0, 18)
        Me.txtItem.MaxLength = 50
        Me.txtItem.Name = "txtItem"
        Me.txtItem.ReadOnly = True
        Me.txtItem.Size = New System.Drawing.Size(93, 20)
        Me.txtItem.TabIndex = 62
        Me.txtItem.Text = "txtItem"
        '
        'btnSearchItem
        '
        Me.btnSearchItem.Image = CType(resources.GetObject("btnSearchItem.Image"), System.Drawing.Image)
        Me.btnSearchItem.Location = New System.Drawing.Point(92, 17)
        Me.btnSearchItem.Name = "btnSearchItem"
        Me.btnSearchItem.Size = New System.Drawing.Size(24, 22)
        Me.btnSearchItem.TabIndex = 63
        '
        'lblTotalPrice
        '
        Me.lblTotalPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalPrice.Location = New System.Drawing.Point(53, 38)
        Me.lblTotalPrice.Name = "lblTotalPrice"
        Me.lblTotalPrice.Size = New System.Drawing.Size(113, 18)
        Me.lblTotalPrice.TabIndex = 68
        Me.lblTotalPrice.Text = "Total Price"
        '
        'txtTotalPrice
        '
        Me.txtTotalPrice.BackColor = System.Drawing.Color.White
        Me.txtTotalPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTotalPrice.Location = New System.Drawing.Point(53, 56)
        Me.txtTotalPrice.MaxLength = 15
        Me.txtTotalPrice.Name = "txtTotalPrice"
        Me.txtTotalPrice.ReadOnly = True
        Me.txtTotalPrice.Size = New System.Drawing.Size(113, 20)
        Me.txtTotalPrice.TabIndex = 69
        Me.txtTotalPrice.TabStop = False
        Me.txtTotalPrice.Text = "txtTotalPrice"
        Me.txtTotalPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmProposedRecurringAllocation
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(343, 300)
        Me.Controls.Add(Me.txtTotalPrice)
        Me.Controls.Add(Me.lblTotalPrice)
        Me.Controls.Add(Me.chkMarkUp)
        Me.Controls.Add(Me.lbl1stMonthFull)
        Me.Controls.Add(Me.rbtnNo)
        Me.Controls.Add(Me.rbtnYes)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtpStart)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtpEnd)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtQty)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtPrice)
        Me.Controls.Add(Me.chkCurrent)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtListPrice)
        Me.Controls.Add(Me.txtItem)
        Me.Controls.Add(Me.btnSearchItem)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProposedRecurringAllocation"
        Me.Text = "O.T.I.I.S - Proposed Recurring Allocation -"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents chkMarkUp As System.Windows.Forms.CheckBox
    Friend WithEvents lbl1stMonthFull As System.Windows.Forms.Label
    Friend WithEvents rbtnNo As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnYes As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents chkCurrent As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtListPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtItem As System.Windows.Forms.TextBox
    Friend WithEvents btnSearchItem As System.Windows.Forms.Button
    Friend WithEvents lblTotalPrice As System.Windows.Forms.Label
    Friend WithEvents txtTotalPrice As System.Windows.Forms.TextBox
End Class
