<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSearchRegionalTax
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSearchRegionalTax))
        Me.btnClose = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboTax = New System.Windows.Forms.ComboBox
        Me.btnSelect = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtTaxRegion = New System.Windows.Forms.TextBox
        Me.txtTaxRate = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(224, 85)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 26)
        Me.btnClose.TabIndex = 93
        Me.btnClose.Text = "Close"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 17)
        Me.Label2.TabIndex = 82
        Me.Label2.Text = "Tax Region"
        '
        'cboTax
        '
        Me.cboTax.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTax.Location = New System.Drawing.Point(110, 31)
        Me.cboTax.Name = "cboTax"
        Me.cboTax.Size = New System.Drawing.Size(189, 22)
        Me.cboTax.TabIndex = 79
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(130, 85)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 26)
        Me.btnSelect.TabIndex = 92
        Me.btnSelect.Text = "Select"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtTaxRegion)
        Me.GroupBox1.Controls.Add(Me.txtTaxRate)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cboTax)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(312, 81)
        Me.GroupBox1.TabIndex = 91
        Me.GroupBox1.TabStop = False
        '
        'txtTaxRegion
        '
        Me.txtTaxRegion.BackColor = System.Drawing.Color.White
        Me.txtTaxRegion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxRegion.Location = New System.Drawing.Point(110, 8)
        Me.txtTaxRegion.MaxLength = 20
        Me.txtTaxRegion.Name = "txtTaxRegion"
        Me.txtTaxRegion.ReadOnly = True
        Me.txtTaxRegion.Size = New System.Drawing.Size(187, 20)
        Me.txtTaxRegion.TabIndex = 85
        Me.txtTaxRegion.TabStop = False
        Me.txtTaxRegion.Text = "txtTaxRegion"
        '
        'txtTaxRate
        '
        Me.txtTaxRate.BackColor = System.Drawing.Color.White
        Me.txtTaxRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxRate.Location = New System.Drawing.Point(110, 56)
        Me.txtTaxRate.MaxLength = 20
        Me.txtTaxRate.Name = "txtTaxRate"
        Me.txtTaxRate.ReadOnly = True
        Me.txtTaxRate.Size = New System.Drawing.Size(187, 20)
        Me.txtTaxRate.TabIndex = 84
        Me.txtTaxRate.TabStop = False
        Me.txtTaxRate.Text = "txtTaxRate"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 18)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "Tax Rate"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 18)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "Tax Name"
        '
        'frmSearchRegionalTax
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(312, 119)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSearchRegionalTax"
        Me.Text = "O.T.I.I.S - Search Regional Tax -"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboTax As System.Windows.Forms.ComboBox
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTaxRegion As System.Windows.Forms.TextBox
    Friend WithEvents txtTaxRate As System.Windows.Forms.TextBox
End Class
