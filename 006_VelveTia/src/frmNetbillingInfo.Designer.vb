<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNetbillingInfo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtClient As System.Windows.Forms.TextBox
    Friend WithEvents txtVLAN As System.Windows.Forms.TextBox
    Friend WithEvents txtStandard As System.Windows.Forms.TextBox
    Friend WithEvents txtVPN As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtChargePerMB As System.Windows.Forms.TextBox
    Friend WithEvents txtChargePerMin As System.Windows.Forms.TextBox
    Friend WithEvents txtComplimentary As System.Windows.Forms.TextBox
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtMaxChargeCap As System.Windows.Forms.TextBox
    Friend WithEvents txtUsageCap As System.Windows.Forms.TextBox
    Friend WithEvents btnVLAN As System.Windows.Forms.Button
    Friend WithEvents btnSearchClient As System.Windows.Forms.Button
    Friend WithEvents cboChargeType As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNetbillingInfo))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtClient = New System.Windows.Forms.TextBox
        Me.txtVLAN = New System.Windows.Forms.TextBox
        Me.txtStandard = New System.Windows.Forms.TextBox
        Me.txtVPN = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtChargePerMB = New System.Windows.Forms.TextBox
        Me.txtChargePerMin = New System.Windows.Forms.TextBox
        Me.txtComplimentary = New System.Windows.Forms.TextBox
        Me.Cancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.txtMaxChargeCap = New System.Windows.Forms.TextBox
        Me.txtUsageCap = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnVLAN = New System.Windows.Forms.Button
        Me.btnSearchClient = New System.Windows.Forms.Button
        Me.cboChargeType = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Client "
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(120, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "VLAN"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(192, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Standard "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(288, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "VPN"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtClient
        '
        Me.txtClient.BackColor = System.Drawing.Color.White
        Me.txtClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClient.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtClient.Location = New System.Drawing.Point(0, 16)
        Me.txtClient.MaxLength = 6
        Me.txtClient.Name = "txtClient"
        Me.txtClient.ReadOnly = True
        Me.txtClient.Size = New System.Drawing.Size(96, 20)
        Me.txtClient.TabIndex = 4
        Me.txtClient.TabStop = False
        Me.txtClient.Text = "txtClient"
        '
        'txtVLAN
        '
        Me.txtVLAN.BackColor = System.Drawing.Color.White
        Me.txtVLAN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVLAN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtVLAN.Location = New System.Drawing.Point(120, 16)
        Me.txtVLAN.MaxLength = 3
        Me.txtVLAN.Name = "txtVLAN"
        Me.txtVLAN.ReadOnly = True
        Me.txtVLAN.Size = New System.Drawing.Size(48, 20)
        Me.txtVLAN.TabIndex = 5
        Me.txtVLAN.TabStop = False
        Me.txtVLAN.Text = "txtVLAN"
        Me.txtVLAN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStandard
        '
        Me.txtStandard.BackColor = System.Drawing.Color.White
        Me.txtStandard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStandard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtStandard.Location = New System.Drawing.Point(192, 16)
        Me.txtStandard.MaxLength = 3
        Me.txtStandard.Name = "txtStandard"
        Me.txtStandard.Size = New System.Drawing.Size(96, 20)
        Me.txtStandard.TabIndex = 13
        Me.txtStandard.TabStop = False
        Me.txtStandard.Text = "txtStandard"
        Me.txtStandard.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVPN
        '
        Me.txtVPN.BackColor = System.Drawing.Color.White
        Me.txtVPN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVPN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtVPN.Location = New System.Drawing.Point(288, 16)
        Me.txtVPN.MaxLength = 3
        Me.txtVPN.Name = "txtVPN"
        Me.txtVPN.Size = New System.Drawing.Size(96, 20)
        Me.txtVPN.TabIndex = 14
        Me.txtVPN.TabStop = False
        Me.txtVPN.Text = "txtVPN"
        Me.txtVPN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(96, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Charge Per Min"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(192, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Charge Per MB"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(0, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 16)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Complimentary"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtChargePerMB
        '
        Me.txtChargePerMB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtChargePerMB.Location = New System.Drawing.Point(192, 56)
        Me.txtChargePerMB.MaxLength = 18
        Me.txtChargePerMB.Name = "txtChargePerMB"
        Me.txtChargePerMB.Size = New System.Drawing.Size(96, 20)
        Me.txtChargePerMB.TabIndex = 17
        Me.txtChargePerMB.Text = "txtChargePerMB"
        Me.txtChargePerMB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtChargePerMin
        '
        Me.txtChargePerMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtChargePerMin.Location = New System.Drawing.Point(96, 56)
        Me.txtChargePerMin.MaxLength = 18
        Me.txtChargePerMin.Name = "txtChargePerMin"
        Me.txtChargePerMin.Size = New System.Drawing.Size(96, 20)
        Me.txtChargePerMin.TabIndex = 16
        Me.txtChargePerMin.Text = "txtChargePerMin"
        Me.txtChargePerMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtComplimentary
        '
        Me.txtComplimentary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtComplimentary.Location = New System.Drawing.Point(0, 56)
        Me.txtComplimentary.MaxLength = 15
        Me.txtComplimentary.Name = "txtComplimentary"
        Me.txtComplimentary.Size = New System.Drawing.Size(96, 20)
        Me.txtComplimentary.TabIndex = 15
        Me.txtComplimentary.Text = "txtComplimentary"
        Me.txtComplimentary.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Cancel
        '
        Me.Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cancel.Location = New System.Drawing.Point(392, 80)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(88, 24)
        Me.Cancel.TabIndex = 19
        Me.Cancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(288, 80)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 24)
        Me.btnOK.TabIndex = 18
        Me.btnOK.Text = "OK"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 107)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(482, 20)
        Me.StatusBar1.TabIndex = 20
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 466
        '
        'txtMaxChargeCap
        '
        Me.txtMaxChargeCap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMaxChargeCap.Location = New System.Drawing.Point(384, 16)
        Me.txtMaxChargeCap.MaxLength = 18
        Me.txtMaxChargeCap.Name = "txtMaxChargeCap"
        Me.txtMaxChargeCap.Size = New System.Drawing.Size(96, 20)
        Me.txtMaxChargeCap.TabIndex = 6
        Me.txtMaxChargeCap.Text = "txtMaxChargeCap"
        Me.txtMaxChargeCap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUsageCap
        '
        Me.txtUsageCap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsageCap.Location = New System.Drawing.Point(288, 56)
        Me.txtUsageCap.MaxLength = 18
        Me.txtUsageCap.Name = "txtUsageCap"
        Me.txtUsageCap.Size = New System.Drawing.Size(96, 20)
        Me.txtUsageCap.TabIndex = 7
        Me.txtUsageCap.Text = "txtUsageCap"
        Me.txtUsageCap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(288, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 16)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Usage Cap (MB)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(384, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 16)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Max Charge Cap"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnVLAN
        '
        Me.btnVLAN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVLAN.Image = CType(resources.GetObject("btnVLAN.Image"), System.Drawing.Image)
        Me.btnVLAN.Location = New System.Drawing.Point(168, 16)
        Me.btnVLAN.Name = "btnVLAN"
        Me.btnVLAN.Size = New System.Drawing.Size(24, 20)
        Me.btnVLAN.TabIndex = 22
        '
        'btnSearchClient
        '
        Me.btnSearchClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearchClient.Image = CType(resources.GetObject("btnSearchClient.Image"), System.Drawing.Image)
        Me.btnSearchClient.Location = New System.Drawing.Point(96, 16)
        Me.btnSearchClient.Name = "btnSearchClient"
        Me.btnSearchClient.Size = New System.Drawing.Size(24, 20)
        Me.btnSearchClient.TabIndex = 21
        '
        'cboChargeType
        '
        Me.cboChargeType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChargeType.Location = New System.Drawing.Point(384, 56)
        Me.cboChargeType.Name = "cboChargeType"
        Me.cboChargeType.Size = New System.Drawing.Size(96, 22)
        Me.cboChargeType.TabIndex = 23
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(384, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 16)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Charge Type"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmNetbillingInfo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(482, 127)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cboChargeType)
        Me.Controls.Add(Me.btnVLAN)
        Me.Controls.Add(Me.btnSearchClient)
        Me.Controls.Add(Me.txtMaxChargeCap)
        Me.Controls.Add(Me.txtUsageCap)
        Me.Controls.Add(Me.txtComplimentary)
        Me.Controls.Add(Me.txtChargePerMin)
        Me.Controls.Add(Me.txtChargePerMB)
        Me.Controls.Add(Me.txtVPN)
        Me.Controls.Add(Me.txtStandard)
        Me.Controls.Add(Me.txtVLAN)
        Me.Controls.Add(Me.txtClient)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNetbillingInfo"
        Me.Text = "O.T.I.I.S -Net Billing Info-"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
