Partial Class frmActivityGroup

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmActivityGroup))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtActivityGroup = New System.Windows.Forms.TextBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.sbActivityGroup = New System.Windows.Forms.StatusBar()
        Me.sbpActivityGroup = New System.Windows.Forms.StatusBarPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboInvoiceGroup = New System.Windows.Forms.ComboBox()
        CType(Me.sbpActivityGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(137, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(221, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ActivityGroup Code"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(0, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(358, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Description"
        '
        'txtActivityGroup
        '
        Me.txtActivityGroup.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtActivityGroup.Location = New System.Drawing.Point(137, 16)
        Me.txtActivityGroup.MaxLength = 50
        Me.txtActivityGroup.Multiline = True
        Me.txtActivityGroup.Name = "txtActivityGroup"
        Me.txtActivityGroup.Size = New System.Drawing.Size(221, 22)
        Me.txtActivityGroup.TabIndex = 2
        Me.txtActivityGroup.Text = "txtActivityGroup"
        '
        'txtDescription
        '
        Me.txtDescription.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDescription.Location = New System.Drawing.Point(0, 57)
        Me.txtDescription.MaxLength = 200
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(358, 22)
        Me.txtDescription.TabIndex = 3
        Me.txtDescription.Text = "txtDescription"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(173, 86)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(269, 86)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'sbActivityGroup
        '
        Me.sbActivityGroup.Location = New System.Drawing.Point(0, 113)
        Me.sbActivityGroup.Name = "sbActivityGroup"
        Me.sbActivityGroup.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbpActivityGroup})
        Me.sbActivityGroup.ShowPanels = True
        Me.sbActivityGroup.Size = New System.Drawing.Size(359, 20)
        Me.sbActivityGroup.TabIndex = 6
        Me.sbActivityGroup.Text = "sbActivityGroup"
        '
        'sbpActivityGroup
        '
        Me.sbpActivityGroup.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.sbpActivityGroup.Name = "sbpActivityGroup"
        Me.sbpActivityGroup.Text = "sbpActivityGroup"
        Me.sbpActivityGroup.Width = 343
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Invoice Group"
        '
        'cboInvoiceGroup
        '
        Me.cboInvoiceGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInvoiceGroup.Location = New System.Drawing.Point(0, 16)
        Me.cboInvoiceGroup.Name = "cboInvoiceGroup"
        Me.cboInvoiceGroup.Size = New System.Drawing.Size(136, 22)
        Me.cboInvoiceGroup.TabIndex = 1
        '
        'frmActivityGroup
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(359, 133)
        Me.Controls.Add(Me.cboInvoiceGroup)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sbActivityGroup)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.txtActivityGroup)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmActivityGroup"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "O.T.T.I.S -Activity Group-"
        CType(Me.sbpActivityGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtActivityGroup As System.Windows.Forms.TextBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents sbActivityGroup As System.Windows.Forms.StatusBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboInvoiceGroup As System.Windows.Forms.ComboBox
    Friend WithEvents sbpActivityGroup As System.Windows.Forms.StatusBarPanel

End Class
