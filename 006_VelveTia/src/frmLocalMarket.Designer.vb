<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLocalMarket
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtPhoneConnection As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtInternet As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtReceptionist As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtSecretary As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtOfficeFitOut As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtMinSize As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtDeposit As System.Windows.Forms.TextBox
    Friend WithEvents txtLeaseRisk As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblDeposit As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtLocationCode As System.Windows.Forms.TextBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCurrency1 As System.Windows.Forms.Label
    Friend WithEvents lblCurrency2 As System.Windows.Forms.Label
    Friend WithEvents lblCurrency3 As System.Windows.Forms.Label
    Friend WithEvents lblCurrency4 As System.Windows.Forms.Label
    Friend WithEvents lblCurrency5 As System.Windows.Forms.Label
    Friend WithEvents lblCurrency6 As System.Windows.Forms.Label
    Friend WithEvents lblCurrency7 As System.Windows.Forms.Label
    Friend WithEvents txtMonthlyRental As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLocalMarket))
        Me.txtPhoneConnection = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtInternet = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtReceptionist = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtSecretary = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtOfficeFitOut = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtMinSize = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtMonthlyRental = New System.Windows.Forms.TextBox
        Me.txtDeposit = New System.Windows.Forms.TextBox
        Me.txtLeaseRisk = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblDeposit = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtLocationCode = New System.Windows.Forms.TextBox
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblCurrency7 = New System.Windows.Forms.Label
        Me.lblCurrency6 = New System.Windows.Forms.Label
        Me.lblCurrency5 = New System.Windows.Forms.Label
        Me.lblCurrency4 = New System.Windows.Forms.Label
        Me.lblCurrency3 = New System.Windows.Forms.Label
        Me.lblCurrency2 = New System.Windows.Forms.Label
        Me.lblCurrency1 = New System.Windows.Forms.Label
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtPhoneConnection
        '
        Me.txtPhoneConnection.Location = New System.Drawing.Point(208, 224)
        Me.txtPhoneConnection.MaxLength = 15
        Me.txtPhoneConnection.Name = "txtPhoneConnection"
        Me.txtPhoneConnection.Size = New System.Drawing.Size(88, 20)
        Me.txtPhoneConnection.TabIndex = 54
        Me.txtPhoneConnection.Text = "txtPhoneConnection"
        Me.txtPhoneConnection.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 224)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(176, 16)
        Me.Label17.TabIndex = 53
        Me.Label17.Text = "Phone Connection (Per Month)"
        '
        'txtInternet
        '
        Me.txtInternet.Location = New System.Drawing.Point(208, 200)
        Me.txtInternet.MaxLength = 15
        Me.txtInternet.Name = "txtInternet"
        Me.txtInternet.Size = New System.Drawing.Size(88, 20)
        Me.txtInternet.TabIndex = 52
        Me.txtInternet.Text = "txtInternet"
        Me.txtInternet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 200)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(176, 16)
        Me.Label16.TabIndex = 51
        Me.Label16.Text = "Internet Connection (Per Month)"
        '
        'txtReceptionist
        '
        Me.txtReceptionist.Location = New System.Drawing.Point(208, 176)
        Me.txtReceptionist.MaxLength = 15
        Me.txtReceptionist.Name = "txtReceptionist"
        Me.txtReceptionist.Size = New System.Drawing.Size(88, 20)
        Me.txtReceptionist.TabIndex = 50
        Me.txtReceptionist.Text = "txtReceptionist"
        Me.txtReceptionist.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 176)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(176, 16)
        Me.Label15.TabIndex = 49
        Me.Label15.Text = "Monthly Salary for a receptionist"
        '
        'txtSecretary
        '
        Me.txtSecretary.Location = New System.Drawing.Point(208, 152)
        Me.txtSecretary.MaxLength = 15
        Me.txtSecretary.Name = "txtSecretary"
        Me.txtSecretary.Size = New System.Drawing.Size(88, 20)
        Me.txtSecretary.TabIndex = 48
        Me.txtSecretary.Text = "txtSecretary"
        Me.txtSecretary.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 152)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(176, 16)
        Me.Label14.TabIndex = 47
        Me.Label14.Text = "Monthly Salary for a secretary "
        '
        'txtOfficeFitOut
        '
        Me.txtOfficeFitOut.Location = New System.Drawing.Point(208, 128)
        Me.txtOfficeFitOut.MaxLength = 15
        Me.txtOfficeFitOut.Name = "txtOfficeFitOut"
        Me.txtOfficeFitOut.Size = New System.Drawing.Size(88, 20)
        Me.txtOfficeFitOut.TabIndex = 46
        Me.txtOfficeFitOut.Text = "txtOfficeFitOut"
        Me.txtOfficeFitOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 128)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(200, 16)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "Office Fit Out (Monthly depreciation)"
        '
        'txtMinSize
        '
        Me.txtMinSize.Location = New System.Drawing.Point(208, 80)
        Me.txtMinSize.MaxLength = 15
        Me.txtMinSize.Name = "txtMinSize"
        Me.txtMinSize.Size = New System.Drawing.Size(88, 20)
        Me.txtMinSize.TabIndex = 44
        Me.txtMinSize.Text = "txtMinSize"
        Me.txtMinSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(168, 16)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = "Avg size traditional office space"
        '
        'txtMonthlyRental
        '
        Me.txtMonthlyRental.Location = New System.Drawing.Point(208, 104)
        Me.txtMonthlyRental.MaxLength = 15
        Me.txtMonthlyRental.Name = "txtMonthlyRental"
        Me.txtMonthlyRental.Size = New System.Drawing.Size(88, 20)
        Me.txtMonthlyRental.TabIndex = 42
        Me.txtMonthlyRental.Text = "txtMonthlyRental"
        Me.txtMonthlyRental.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDeposit
        '
        Me.txtDeposit.Location = New System.Drawing.Point(208, 56)
        Me.txtDeposit.MaxLength = 15
        Me.txtDeposit.Name = "txtDeposit"
        Me.txtDeposit.Size = New System.Drawing.Size(88, 20)
        Me.txtDeposit.TabIndex = 41
        Me.txtDeposit.Text = "txtDeposit"
        Me.txtDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLeaseRisk
        '
        Me.txtLeaseRisk.Location = New System.Drawing.Point(208, 24)
        Me.txtLeaseRisk.MaxLength = 50
        Me.txtLeaseRisk.Name = "txtLeaseRisk"
        Me.txtLeaseRisk.Size = New System.Drawing.Size(184, 20)
        Me.txtLeaseRisk.TabIndex = 40
        Me.txtLeaseRisk.Text = "txtLeaseRisk"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(176, 16)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "Monthly Rental (Per unit of area)"
        '
        'lblDeposit
        '
        Me.lblDeposit.Location = New System.Drawing.Point(8, 56)
        Me.lblDeposit.Name = "lblDeposit"
        Me.lblDeposit.Size = New System.Drawing.Size(192, 16)
        Me.lblDeposit.TabIndex = 37
        Me.lblDeposit.Text = "Security Deposit (No. of mths rental)"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(168, 16)
        Me.Label13.TabIndex = 38
        Me.Label13.Text = "Lease Risk (Period to commit)"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 321)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(424, 20)
        Me.StatusBar1.TabIndex = 55
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 408
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(328, 296)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 56
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(232, 296)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 57
        Me.btnOK.Text = "OK"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "Location"
        '
        'txtLocationCode
        '
        Me.txtLocationCode.BackColor = System.Drawing.Color.White
        Me.txtLocationCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocationCode.Location = New System.Drawing.Point(0, 16)
        Me.txtLocationCode.MaxLength = 3
        Me.txtLocationCode.Name = "txtLocationCode"
        Me.txtLocationCode.ReadOnly = True
        Me.txtLocationCode.Size = New System.Drawing.Size(80, 20)
        Me.txtLocationCode.TabIndex = 59
        Me.txtLocationCode.Text = "txtLocationCode"
        '
        'txtDescription
        '
        Me.txtDescription.BackColor = System.Drawing.Color.White
        Me.txtDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescription.Location = New System.Drawing.Point(80, 16)
        Me.txtDescription.MaxLength = 3
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.Size = New System.Drawing.Size(344, 20)
        Me.txtDescription.TabIndex = 61
        Me.txtDescription.Text = "txtDescription"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(80, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(344, 16)
        Me.Label2.TabIndex = 60
        Me.Label2.Text = "Description"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lblCurrency7)
        Me.GroupBox1.Controls.Add(Me.lblCurrency6)
        Me.GroupBox1.Controls.Add(Me.lblCurrency5)
        Me.GroupBox1.Controls.Add(Me.lblCurrency4)
        Me.GroupBox1.Controls.Add(Me.lblCurrency3)
        Me.GroupBox1.Controls.Add(Me.lblCurrency2)
        Me.GroupBox1.Controls.Add(Me.lblCurrency1)
        Me.GroupBox1.Controls.Add(Me.txtLeaseRisk)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtMonthlyRental)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtMinSize)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtOfficeFitOut)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.txtSecretary)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.txtReceptionist)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.txtInternet)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.txtPhoneConnection)
        Me.GroupBox1.Controls.Add(Me.txtDeposit)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.lblDeposit)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(424, 248)
        Me.GroupBox1.TabIndex = 62
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Local Market"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(304, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 16)
        Me.Label3.TabIndex = 62
        Me.Label3.Text = "(m2, ft2, tsubo)"
        '
        'lblCurrency7
        '
        Me.lblCurrency7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrency7.Location = New System.Drawing.Point(304, 224)
        Me.lblCurrency7.Name = "lblCurrency7"
        Me.lblCurrency7.Size = New System.Drawing.Size(48, 16)
        Me.lblCurrency7.TabIndex = 61
        Me.lblCurrency7.Text = "lblCurrency7"
        Me.lblCurrency7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurrency6
        '
        Me.lblCurrency6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrency6.Location = New System.Drawing.Point(304, 200)
        Me.lblCurrency6.Name = "lblCurrency6"
        Me.lblCurrency6.Size = New System.Drawing.Size(48, 16)
        Me.lblCurrency6.TabIndex = 60
        Me.lblCurrency6.Text = "lblCurrency6"
        Me.lblCurrency6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurrency5
        '
        Me.lblCurrency5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrency5.Location = New System.Drawing.Point(304, 176)
        Me.lblCurrency5.Name = "lblCurrency5"
        Me.lblCurrency5.Size = New System.Drawing.Size(48, 16)
        Me.lblCurrency5.TabIndex = 59
        Me.lblCurrency5.Text = "lblCurrency5"
        Me.lblCurrency5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurrency4
        '
        Me.lblCurrency4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrency4.Location = New System.Drawing.Point(304, 152)
        Me.lblCurrency4.Name = "lblCurrency4"
        Me.lblCurrency4.Size = New System.Drawing.Size(48, 16)
        Me.lblCurrency4.TabIndex = 58
        Me.lblCurrency4.Text = "lblCurrency4"
        Me.lblCurrency4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurrency3
        '
        Me.lblCurrency3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrency3.Location = New System.Drawing.Point(304, 128)
        Me.lblCurrency3.Name = "lblCurrency3"
        Me.lblCurrency3.Size = New System.Drawing.Size(48, 16)
        Me.lblCurrency3.TabIndex = 57
        Me.lblCurrency3.Text = "lblCurrency3"
        Me.lblCurrency3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurrency2
        '
        Me.lblCurrency2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrency2.Location = New System.Drawing.Point(304, 104)
        Me.lblCurrency2.Name = "lblCurrency2"
        Me.lblCurrency2.Size = New System.Drawing.Size(48, 16)
        Me.lblCurrency2.TabIndex = 56
        Me.lblCurrency2.Text = "lblCurrency2"
        Me.lblCurrency2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurrency1
        '
        Me.lblCurrency1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrency1.Location = New System.Drawing.Point(304, 56)
        Me.lblCurrency1.Name = "lblCurrency1"
        Me.lblCurrency1.Size = New System.Drawing.Size(48, 16)
        Me.lblCurrency1.TabIndex = 55
        Me.lblCurrency1.Text = "lblCurrency1"
        Me.lblCurrency1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmLocalMarket
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(424, 341)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.txtLocationCode)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.StatusBar1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLocalMarket"
        Me.Text = "O.T.I.I.S -Local Office Market -"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
