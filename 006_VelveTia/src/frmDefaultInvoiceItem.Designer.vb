<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDefaultInvoiceItem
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDefaultInvoiceItem))
        Me.sbdefaultInvoiceItem = New System.Windows.Forms.StatusBar()
        Me.statusbarpanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.txtItemName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtQty = New System.Windows.Forms.TextBox()
        Me.txtItem = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnSearchItem = New System.Windows.Forms.Button()
        Me.chkIsPerPerson = New System.Windows.Forms.CheckBox()
        CType(Me.statusbarpanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sbdefaultInvoiceItem
        '
        Me.sbdefaultInvoiceItem.Location = New System.Drawing.Point(0, 71)
        Me.sbdefaultInvoiceItem.Name = "sbdefaultInvoiceItem"
        Me.sbdefaultInvoiceItem.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.statusbarpanel1})
        Me.sbdefaultInvoiceItem.ShowPanels = True
        Me.sbdefaultInvoiceItem.Size = New System.Drawing.Size(452, 20)
        Me.sbdefaultInvoiceItem.SizingGrip = False
        Me.sbdefaultInvoiceItem.TabIndex = 65
        Me.sbdefaultInvoiceItem.Text = "sbdefaultInvoiceItem"
        '
        'statusbarpanel1
        '
        Me.statusbarpanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.statusbarpanel1.Name = "statusbarpanel1"
        Me.statusbarpanel1.Text = "sbdefaultInvoiceItem"
        Me.statusbarpanel1.Width = 436
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(263, 42)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(91, 24)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(360, 41)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(91, 24)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'txtItemName
        '
        Me.txtItemName.BackColor = System.Drawing.Color.White
        Me.txtItemName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtItemName.Location = New System.Drawing.Point(104, 16)
        Me.txtItemName.Name = "txtItemName"
        Me.txtItemName.ReadOnly = True
        Me.txtItemName.Size = New System.Drawing.Size(294, 20)
        Me.txtItemName.TabIndex = 62
        Me.txtItemName.TabStop = False
        Me.txtItemName.Text = "txtItemName"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(104, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(294, 16)
        Me.Label1.TabIndex = 63
        Me.Label1.Text = "Item Name"
        '
        'txtQty
        '
        Me.txtQty.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtQty.Location = New System.Drawing.Point(398, 16)
        Me.txtQty.MaxLength = 3
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(53, 20)
        Me.txtQty.TabIndex = 3
        Me.txtQty.Text = "txtQty"
        Me.txtQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtItem
        '
        Me.txtItem.BackColor = System.Drawing.Color.White
        Me.txtItem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtItem.Location = New System.Drawing.Point(0, 16)
        Me.txtItem.Name = "txtItem"
        Me.txtItem.Size = New System.Drawing.Size(80, 20)
        Me.txtItem.TabIndex = 49
        Me.txtItem.Text = "txtItem"
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(398, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 16)
        Me.Label10.TabIndex = 59
        Me.Label10.Text = "Qty"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 16)
        Me.Label8.TabIndex = 58
        Me.Label8.Text = "Item"
        '
        'btnSearchItem
        '
        Me.btnSearchItem.Image = CType(resources.GetObject("btnSearchItem.Image"), System.Drawing.Image)
        Me.btnSearchItem.Location = New System.Drawing.Point(80, 16)
        Me.btnSearchItem.Name = "btnSearchItem"
        Me.btnSearchItem.Size = New System.Drawing.Size(24, 20)
        Me.btnSearchItem.TabIndex = 50
        '
        'chkIsPerPerson
        '
        Me.chkIsPerPerson.AutoSize = True
        Me.chkIsPerPerson.Location = New System.Drawing.Point(12, 46)
        Me.chkIsPerPerson.Name = "chkIsPerPerson"
        Me.chkIsPerPerson.Size = New System.Drawing.Size(109, 18)
        Me.chkIsPerPerson.TabIndex = 4
        Me.chkIsPerPerson.Text = "Per Person Billing"
        Me.chkIsPerPerson.UseVisualStyleBackColor = True
        '
        'frmDefaultInvoiceItem
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(452, 91)
        Me.Controls.Add(Me.chkIsPerPerson)
        Me.Controls.Add(Me.sbdefaultInvoiceItem)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.txtItemName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtQty)
        Me.Controls.Add(Me.txtItem)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnSearchItem)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDefaultInvoiceItem"
        Me.Text = "O.T.I.I.S - Default Invoice Item -"
        CType(Me.statusbarpanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sbdefaultInvoiceItem As System.Windows.Forms.StatusBar
    Friend WithEvents statusbarpanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtItemName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents txtItem As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnSearchItem As System.Windows.Forms.Button
    Friend WithEvents chkIsPerPerson As System.Windows.Forms.CheckBox
End Class
