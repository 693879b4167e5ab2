<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NetworkMeter
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.tbVerySlow = New System.Windows.Forms.TextBox
        Me.tbSlow = New System.Windows.Forms.TextBox
        Me.tbGood = New System.Windows.Forms.TextBox
        Me.tbExcellent = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'tbVerySlow
        '
        Me.tbVerySlow.BackColor = System.Drawing.Color.Red
        Me.tbVerySlow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbVerySlow.Location = New System.Drawing.Point(9, 2)
        Me.tbVerySlow.Name = "tbVerySlow"
        Me.tbVerySlow.Size = New System.Drawing.Size(54, 20)
        Me.tbVerySlow.TabIndex = 22
        '
        'tbSlow
        '
        Me.tbSlow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tbSlow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSlow.Location = New System.Drawing.Point(9, 2)
        Me.tbSlow.Name = "tbSlow"
        Me.tbSlow.Size = New System.Drawing.Size(108, 20)
        Me.tbSlow.TabIndex = 21
        '
        'tbGood
        '
        Me.tbGood.BackColor = System.Drawing.Color.SeaGreen
        Me.tbGood.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbGood.Location = New System.Drawing.Point(9, 2)
        Me.tbGood.Name = "tbGood"
        Me.tbGood.Size = New System.Drawing.Size(218, 20)
        Me.tbGood.TabIndex = 20
        '
        'tbExcellent
        '
        Me.tbExcellent.BackColor = System.Drawing.Color.DodgerBlue
        Me.tbExcellent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbExcellent.Location = New System.Drawing.Point(9, 2)
        Me.tbExcellent.Name = "tbExcellent"
        Me.tbExcellent.Size = New System.Drawing.Size(340, 20)
        Me.tbExcellent.TabIndex = 19
        '
        'NetworkMeter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbVerySlow)
        Me.Controls.Add(Me.tbSlow)
        Me.Controls.Add(Me.tbGood)
        Me.Controls.Add(Me.tbExcellent)
        Me.Name = "NetworkMeter"
        Me.Size = New System.Drawing.Size(360, 56)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbVerySlow As System.Windows.Forms.TextBox
    Friend WithEvents tbSlow As System.Windows.Forms.TextBox
    Friend WithEvents tbGood As System.Windows.Forms.TextBox
    Friend WithEvents tbExcellent As System.Windows.Forms.TextBox

End Class
