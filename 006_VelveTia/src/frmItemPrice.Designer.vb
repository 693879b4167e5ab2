<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmItemPrice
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtItemName As System.Windows.Forms.TextBox
    Friend WithEvents txtCountry As System.Windows.Forms.TextBox
    Friend WithEvents txtBasePrice As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents chkTaxExempt As System.Windows.Forms.CheckBox
    Friend WithEvents cboTax As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboWithHold As System.Windows.Forms.ComboBox
    Friend WithEvents cboUnit As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblLoyaltyCredit As System.Windows.Forms.Label
    Friend WithEvents txtLoyaltyCredit As System.Windows.Forms.TextBox
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents lblBasePrice As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkWHTaxExempt As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtChargeType As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents chkServiceTaxExempt As System.Windows.Forms.CheckBox
    Friend WithEvents btnViewRegionalItemTax As System.Windows.Forms.Button
    Friend WithEvents cboServiceTax As System.Windows.Forms.ComboBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmItemPrice))
      Me.Label1 = New System.Windows.Forms.Label
      Me.Label2 = New System.Windows.Forms.Label
      Me.lblBasePrice = New System.Windows.Forms.Label
      Me.txtItemName = New System.Windows.Forms.TextBox
      Me.txtCountry = New System.Windows.Forms.TextBox
      Me.txtBasePrice = New System.Windows.Forms.TextBox
      Me.btnOK = New System.Windows.Forms.Button
      Me.btnCancel = New System.Windows.Forms.Button
      Me.StatusBar1 = New System.Windows.Forms.StatusBar
      Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
      Me.Label5 = New System.Windows.Forms.Label
      Me.chkTaxExempt = New System.Windows.Forms.CheckBox
      Me.cboTax = New System.Windows.Forms.ComboBox
      Me.cboWithHold = New System.Windows.Forms.ComboBox
      Me.Label4 = New System.Windows.Forms.Label
      Me.cboUnit = New System.Windows.Forms.ComboBox
      Me.Label6 = New System.Windows.Forms.Label
      Me.lblLoyaltyCredit = New System.Windows.Forms.Label
      Me.txtLoyaltyCredit = New System.Windows.Forms.TextBox
      Me.chkWHTaxExempt = New System.Windows.Forms.CheckBox
      Me.GroupBox1 = New System.Windows.Forms.GroupBox
      Me.chkServiceTaxExempt = New System.Windows.Forms.CheckBox
      Me.cboServiceTax = New System.Windows.Forms.ComboBox
      Me.Label7 = New System.Windows.Forms.Label
      Me.Label3 = New System.Windows.Forms.Label
      Me.txtChargeType = New System.Windows.Forms.TextBox
      Me.btnViewRegionalItemTax = New System.Windows.Forms.Button
      CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.GroupBox1.SuspendLayout()
      Me.SuspendLayout()
      '
      'Label1
      '
      Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.Label1.Location = New System.Drawing.Point(192, 0)
      Me.Label1.Name = "Label1"
      Me.Label1.Size = New System.Drawing.Size(232, 16)
      Me.Label1.TabIndex = 0
      Me.Label1.Text = "Item Name"
      '
      'Label2
      '
      Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.Label2.Location = New System.Drawing.Point(0, 0)
      Me.Label2.Name = "Label2"
      Me.Label2.Size = New System.Drawing.Size(192, 16)
      Me.Label2.TabIndex = 1
      Me.Label2.Text = "Country"
      '
      'lblBasePrice
      '
      Me.lblBasePrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.lblBasePrice.Location = New System.Drawing.Point(0, 40)
      Me.lblBasePrice.Name = "lblBasePrice"
      Me.lblBasePrice.Size = New System.Drawing.Size(96, 16)
      Me.lblBasePrice.TabIndex = 2
      Me.lblBasePrice.Text = "Base Price"
      '
      'txtItemName
      '
      Me.txtItemName.BackColor = System.Drawing.Color.White
      Me.txtItemName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.txtItemName.Location = New System.Drawing.Point(192, 16)
      Me.txtItemName.Name = "txtItemName"
      Me.txtItemName.ReadOnly = True
      Me.txtItemName.Size = New System.Drawing.Size(232, 20)
      Me.txtItemName.TabIndex = 4
      Me.txtItemName.TabStop = False
      Me.txtItemName.Text = "txtItemName"
      '
      'txtCountry
      '
      Me.txtCountry.BackColor = System.Drawing.Color.White
      Me.txtCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.txtCountry.Location = New System.Drawing.Point(0, 16)
      Me.txtCountry.Name = "txtCountry"
      Me.txtCountry.ReadOnly = True
      Me.txtCountry.Size = New System.Drawing.Size(192, 20)
      Me.txtCountry.TabIndex = 5
      Me.txtCountry.TabStop = False
      Me.txtCountry.Text = "txtCountry"
      '
      'txtBasePrice
      '
      Me.txtBasePrice.Location = New System.Drawing.Point(0, 56)
      Me.txtBasePrice.MaxLength = 15
      Me.txtBasePrice.Name = "txtBasePrice"
      Me.txtBasePrice.Size = New System.Drawing.Size(96, 20)
      Me.txtBasePrice.TabIndex = 6
      Me.txtBasePrice.Text = "txtBasePrice"
      Me.txtBasePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'btnOK
      '
      Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnOK.Location = New System.Drawing.Point(240, 184)
      Me.btnOK.Name = "btnOK"
      Me.btnOK.Size = New System.Drawing.Size(88, 24)
      Me.btnOK.TabIndex = 8
      Me.btnOK.Text = "OK"
      '
      'btnCancel
      '
      Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
      Me.btnCancel.Location = New System.Drawing.Point(336, 184)
      Me.btnCancel.Name = "btnCancel"
      Me.btnCancel.Size = New System.Drawing.Size(88, 24)
      Me.btnCancel.TabIndex = 9
      Me.btnCancel.Text = "Cancel"
      '
      'StatusBar1
      '
      Me.StatusBar1.Location = New System.Drawing.Point(0, 211)
      Me.StatusBar1.Name = "StatusBar1"
      Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
      Me.StatusBar1.ShowPanels = True
      Me.StatusBar1.Size = New System.Drawing.Size(426, 20)
      Me.StatusBar1.TabIndex = 10
      Me.StatusBar1.Text = "StatusBar1"
      '
      'StatusBarPanel1
      '
      Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
      Me.StatusBarPanel1.Name = "StatusBarPanel1"
      Me.StatusBarPanel1.Text = "StatusBarPanel1"
      Me.StatusBarPanel1.Width = 410
      '
      'Label5
      '
      Me.Label5.Location = New System.Drawing.Point(16, 24)
      Me.Label5.Name = "Label5"
      Me.Label5.Size = New System.Drawing.Size(64, 16)
      Me.Label5.TabIndex = 11
      Me.Label5.Text = "Tax"
      '
      'chkTaxExempt
      '
      Me.chkTaxExempt.Location = New System.Drawing.Point(272, 16)
      Me.chkTaxExempt.Name = "chkTaxExempt"
      Me.chkTaxExempt.Size = New System.Drawing.Size(104, 16)
      Me.chkTaxExempt.TabIndex = 16
      Me.chkTaxExempt.Text = "Tax Exemption"
      '
      'cboTax
      '
      Me.cboTax.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cboTax.Location = New System.Drawing.Point(88, 16)
      Me.cboTax.Name = "cboTax"
      Me.cboTax.Size = New System.Drawing.Size(176, 22)
      Me.cboTax.TabIndex = 17
      '
      'cboWithHold
      '
      Me.cboWithHold.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cboWithHold.Location = New System.Drawing.Point(88, 40)
      Me.cboWithHold.Name = "cboWithHold"
      Me.cboWithHold.Size = New System.Drawing.Size(176, 22)
      Me.cboWithHold.TabIndex = 19
      '
      'Label4
      '
      Me.Label4.Location = New System.Drawing.Point(16, 48)
      Me.Label4.Name = "Label4"
      Me.Label4.Size = New System.Drawing.Size(80, 16)
      Me.Label4.TabIndex = 18
      Me.Label4.Text = "WithHold Tax"
      '
      'cboUnit
      '
      Me.cboUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cboUnit.Location = New System.Drawing.Point(96, 56)
      Me.cboUnit.Name = "cboUnit"
      Me.cboUnit.Size = New System.Drawing.Size(96, 22)
      Me.cboUnit.TabIndex = 21
      '
      'Label6
      '
      Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.Label6.Location = New System.Drawing.Point(96, 40)
      Me.Label6.Name = "Label6"
      Me.Label6.Size = New System.Drawing.Size(96, 16)
      Me.Label6.TabIndex = 20
      Me.Label6.Text = "Charge Unit"
      '
      'lblLoyaltyCredit
      '
      Me.lblLoyaltyCredit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.lblLoyaltyCredit.Location = New System.Drawing.Point(320, 40)
      Me.lblLoyaltyCredit.Name = "lblLoyaltyCredit"
      Me.lblLoyaltyCredit.Size = New System.Drawing.Size(104, 16)
      Me.lblLoyaltyCredit.TabIndex = 22
      Me.lblLoyaltyCredit.Text = "Loyalty Credit (%)"
      Me.lblLoyaltyCredit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'txtLoyaltyCredit
      '
      Me.txtLoyaltyCredit.Location = New System.Drawing.Point(320, 56)
      Me.txtLoyaltyCredit.MaxLength = 15
      Me.txtLoyaltyCredit.Name = "txtLoyaltyCredit"
      Me.txtLoyaltyCredit.Size = New System.Drawing.Size(104, 20)
      Me.txtLoyaltyCredit.TabIndex = 23
      Me.txtLoyaltyCredit.Text = "txtLoyaltyCredit"
      Me.txtLoyaltyCredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'chkWHTaxExempt
      '
      Me.chkWHTaxExempt.Location = New System.Drawing.Point(272, 40)
      Me.chkWHTaxExempt.Name = "chkWHTaxExempt"
      Me.chkWHTaxExempt.Size = New System.Drawing.Size(128, 16)
      Me.chkWHTaxExempt.TabIndex = 25
      Me.chkWHTaxExempt.Text = "W/H Tax Exemption"
      '
      'GroupBox1
      '
      Me.GroupBox1.Controls.Add(Me.chkServiceTaxExempt)
      Me.GroupBox1.Controls.Add(Me.cboServiceTax)
      Me.GroupBox1.Controls.Add(Me.Label7)
      Me.GroupBox1.Controls.Add(Me.chkWHTaxExempt)
      Me.GroupBox1.Controls.Add(Me.chkTaxExempt)
      Me.GroupBox1.Controls.Add(Me.cboTax)
      Me.GroupBox1.Controls.Add(Me.cboWithHold)
      Me.GroupBox1.Controls.Add(Me.Label4)
      Me.GroupBox1.Controls.Add(Me.Label5)
      Me.GroupBox1.Location = New System.Drawing.Point(0, 80)
      Me.GroupBox1.Name = "GroupBox1"
      Me.GroupBox1.Size = New System.Drawing.Size(424, 96)
      Me.GroupBox1.TabIndex = 26
      Me.GroupBox1.TabStop = False
      Me.GroupBox1.Text = "Tax"
      '
      'chkServiceTaxExempt
      '
      Me.chkServiceTaxExempt.Location = New System.Drawing.Point(272, 64)
      Me.chkServiceTaxExempt.Name = "chkServiceTaxExempt"
      Me.chkServiceTaxExempt.Size = New System.Drawing.Size(144, 16)
      Me.chkServiceTaxExempt.TabIndex = 28
      Me.chkServiceTaxExempt.Text = "Service Tax Exemption"
      '
      'cboServiceTax
      '
      Me.cboServiceTax.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cboServiceTax.Location = New System.Drawing.Point(88, 64)
      Me.cboServiceTax.Name = "cboServiceTax"
      Me.cboServiceTax.Size = New System.Drawing.Size(176, 22)
      Me.cboServiceTax.TabIndex = 27
      '
      'Label7
      '
      Me.Label7.Location = New System.Drawing.Point(16, 72)
      Me.Label7.Name = "Label7"
      Me.Label7.Size = New System.Drawing.Size(80, 16)
      Me.Label7.TabIndex = 26
      Me.Label7.Text = "Service Tax"
      '
      'Label3
      '
      Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.Label3.Location = New System.Drawing.Point(192, 40)
      Me.Label3.Name = "Label3"
      Me.Label3.Size = New System.Drawing.Size(128, 16)
      Me.Label3.TabIndex = 27
      Me.Label3.Text = "Charge Type"
      '
      'txtChargeType
      '
      Me.txtChargeType.BackColor = System.Drawing.Color.White
      Me.txtChargeType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.txtChargeType.Location = New System.Drawing.Point(192, 56)
      Me.txtChargeType.Name = "txtChargeType"
      Me.txtChargeType.ReadOnly = True
      Me.txtChargeType.Size = New System.Drawing.Size(128, 20)
      Me.txtChargeType.TabIndex = 28
      Me.txtChargeType.TabStop = False
      Me.txtChargeType.Text = "txtChargeType"
      '
      'btnViewRegionalItemTax
      '
      Me.btnViewRegionalItemTax.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
      Me.btnViewRegionalItemTax.Location = New System.Drawing.Point(6, 184)
      Me.btnViewRegionalItemTax.Name = "btnViewRegionalItemTax"
      Me.btnViewRegionalItemTax.Size = New System.Drawing.Size(140, 24)
      Me.btnViewRegionalItemTax.TabIndex = 29
      Me.btnViewRegionalItemTax.Text = "View Regional Item Tax"
      Me.btnViewRegionalItemTax.Visible = False
      '
      'frmItemPrice
      '
      Me.AcceptButton = Me.btnOK
      Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
      Me.CancelButton = Me.btnCancel
      Me.ClientSize = New System.Drawing.Size(426, 231)
      Me.Controls.Add(Me.btnViewRegionalItemTax)
      Me.Controls.Add(Me.txtChargeType)
      Me.Controls.Add(Me.Label3)
      Me.Controls.Add(Me.GroupBox1)
      Me.Controls.Add(Me.lblLoyaltyCredit)
      Me.Controls.Add(Me.txtLoyaltyCredit)
      Me.Controls.Add(Me.txtBasePrice)
      Me.Controls.Add(Me.txtCountry)
      Me.Controls.Add(Me.txtItemName)
      Me.Controls.Add(Me.cboUnit)
      Me.Controls.Add(Me.Label6)
      Me.Controls.Add(Me.StatusBar1)
      Me.Controls.Add(Me.btnCancel)
      Me.Controls.Add(Me.btnOK)
      Me.Controls.Add(Me.lblBasePrice)
      Me.Controls.Add(Me.Label2)
      Me.Controls.Add(Me.Label1)
      Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
      Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
      Me.MaximizeBox = False
      Me.MinimizeBox = False
      Me.Name = "frmItemPrice"
      Me.Text = "O.T.I.I.S -Set Up Item Price-"
      CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
      Me.GroupBox1.ResumeLayout(False)
      Me.ResumeLayout(False)
      Me.PerformLayout()

    End Sub

End Class
