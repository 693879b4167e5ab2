<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReviewLease
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtIncreasedPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboRentIncrease As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtSuiteNo As System.Windows.Forms.TextBox
    Friend WithEvents txtClientCode As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtEndDate As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtStartDate As System.Windows.Forms.TextBox
    Friend WithEvents dtpDateToIncrease As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDateToReview As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDepositHeld As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtDepositAmt As System.Windows.Forms.TextBox
    Friend WithEvents gbDeposit As System.Windows.Forms.GroupBox
    Friend WithEvents chkBillDeposit As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cboMonth As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtChargeUnit As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReviewLease))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtpDateToIncrease = New System.Windows.Forms.DateTimePicker
        Me.dtpDateToReview = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnApply = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtIncreasedPrice = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtPrice = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cboRentIncrease = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtSuiteNo = New System.Windows.Forms.TextBox
        Me.txtClientCode = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtEndDate = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtStartDate = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtNote = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDepositHeld = New System.Windows.Forms.TextBox
        Me.cboMonth = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtDepositAmt = New System.Windows.Forms.TextBox
        Me.gbDeposit = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.chkBillDeposit = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtChargeUnit = New System.Windows.Forms.TextBox
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.gbDeposit.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(224, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Suite No"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Client Code"
        '
        'dtpDateToIncrease
        '
        Me.dtpDateToIncrease.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDateToIncrease.Location = New System.Drawing.Point(328, 16)
        Me.dtpDateToIncrease.Name = "dtpDateToIncrease"
        Me.dtpDateToIncrease.Size = New System.Drawing.Size(104, 20)
        Me.dtpDateToIncrease.TabIndex = 3
        '
        'dtpDateToReview
        '
        Me.dtpDateToReview.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDateToReview.Location = New System.Drawing.Point(328, 40)
        Me.dtpDateToReview.Name = "dtpDateToReview"
        Me.dtpDateToReview.Size = New System.Drawing.Size(104, 20)
        Me.dtpDateToReview.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(224, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Next Date to review"
        '
        'btnApply
        '
        Me.btnApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnApply.Location = New System.Drawing.Point(240, 328)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(96, 24)
        Me.btnApply.TabIndex = 7
        Me.btnApply.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(344, 328)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 24)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 355)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(442, 20)
        Me.StatusBar1.TabIndex = 9
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 426
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Last Price Change"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 16)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Increase rent by"
        '
        'txtIncreasedPrice
        '
        Me.txtIncreasedPrice.Location = New System.Drawing.Point(112, 40)
        Me.txtIncreasedPrice.MaxLength = 15
        Me.txtIncreasedPrice.Name = "txtIncreasedPrice"
        Me.txtIncreasedPrice.Size = New System.Drawing.Size(104, 20)
        Me.txtIncreasedPrice.TabIndex = 13
        Me.txtIncreasedPrice.Text = "txtIncreasedPrice"
        Me.txtIncreasedPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(192, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 16)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "%"
        '
        'txtPrice
        '
        Me.txtPrice.BackColor = System.Drawing.Color.White
        Me.txtPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrice.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPrice.Location = New System.Drawing.Point(112, 32)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.ReadOnly = True
        Me.txtPrice.Size = New System.Drawing.Size(104, 20)
        Me.txtPrice.TabIndex = 15
        Me.txtPrice.Text = "txtPrice"
        Me.txtPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 16)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Price"
        '
        'cboRentIncrease
        '
        Me.cboRentIncrease.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRentIncrease.Location = New System.Drawing.Point(112, 16)
        Me.cboRentIncrease.Name = "cboRentIncrease"
        Me.cboRentIncrease.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboRentIncrease.Size = New System.Drawing.Size(64, 22)
        Me.cboRentIncrease.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 16)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Reviewed Price"
        '
        'txtSuiteNo
        '
        Me.txtSuiteNo.BackColor = System.Drawing.Color.White
        Me.txtSuiteNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuiteNo.Location = New System.Drawing.Point(328, 8)
        Me.txtSuiteNo.MaxLength = 10
        Me.txtSuiteNo.Name = "txtSuiteNo"
        Me.txtSuiteNo.ReadOnly = True
        Me.txtSuiteNo.Size = New System.Drawing.Size(104, 20)
        Me.txtSuiteNo.TabIndex = 22
        Me.txtSuiteNo.Text = "txtSuiteNo"
        Me.txtSuiteNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtClientCode
        '
        Me.txtClientCode.BackColor = System.Drawing.Color.White
        Me.txtClientCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClientCode.Location = New System.Drawing.Point(112, 8)
        Me.txtClientCode.MaxLength = 5
        Me.txtClientCode.Name = "txtClientCode"
        Me.txtClientCode.ReadOnly = True
        Me.txtClientCode.Size = New System.Drawing.Size(104, 20)
        Me.txtClientCode.TabIndex = 23
        Me.txtClientCode.Text = "txtClientCode"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(224, 56)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 16)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Date to terminate lease"
        '
        'txtEndDate
        '
        Me.txtEndDate.BackColor = System.Drawing.Color.White
        Me.txtEndDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEndDate.Location = New System.Drawing.Point(328, 56)
        Me.txtEndDate.MaxLength = 10
        Me.txtEndDate.Name = "txtEndDate"
        Me.txtEndDate.ReadOnly = True
        Me.txtEndDate.Size = New System.Drawing.Size(104, 20)
        Me.txtEndDate.TabIndex = 26
        Me.txtEndDate.Text = "txtEndDate"
        Me.txtEndDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(224, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Effective Date"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStartDate
        '
        Me.txtStartDate.BackColor = System.Drawing.Color.White
        Me.txtStartDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStartDate.Location = New System.Drawing.Point(112, 56)
        Me.txtStartDate.MaxLength = 10
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.ReadOnly = True
        Me.txtStartDate.Size = New System.Drawing.Size(104, 20)
        Me.txtStartDate.TabIndex = 27
        Me.txtStartDate.Text = "txtStartDate"
        Me.txtStartDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtNote)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.dtpDateToIncrease)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.cboRentIncrease)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtIncreasedPrice)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.dtpDateToReview)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(440, 120)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Details of Review"
        '
        'txtNote
        '
        Me.txtNote.Location = New System.Drawing.Point(112, 64)
        Me.txtNote.MaxLength = 255
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(320, 48)
        Me.txtNote.TabIndex = 21
        Me.txtNote.Text = "txtNote"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 64)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 16)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "Note"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(192, 16)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Current Security Deposit on Suite(s)"
        '
        'txtDepositHeld
        '
        Me.txtDepositHeld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDepositHeld.Location = New System.Drawing.Point(200, 16)
        Me.txtDepositHeld.Name = "txtDepositHeld"
        Me.txtDepositHeld.Size = New System.Drawing.Size(112, 20)
        Me.txtDepositHeld.TabIndex = 30
        Me.txtDepositHeld.Text = "txtDepositHeld"
        Me.txtDepositHeld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboMonth
        '
        Me.cboMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMonth.Location = New System.Drawing.Point(200, 40)
        Me.cboMonth.Name = "cboMonth"
        Me.cboMonth.Size = New System.Drawing.Size(56, 22)
        Me.cboMonth.TabIndex = 31
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(240, 16)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "Security Deposit Amount billed for "
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(184, 16)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "Additional Deposit Amount to bill"
        '
        'txtDepositAmt
        '
        Me.txtDepositAmt.Location = New System.Drawing.Point(200, 64)
        Me.txtDepositAmt.MaxLength = 15
        Me.txtDepositAmt.Name = "txtDepositAmt"
        Me.txtDepositAmt.Size = New System.Drawing.Size(112, 20)
        Me.txtDepositAmt.TabIndex = 33
        Me.txtDepositAmt.Text = "txtDepositAmt"
        Me.txtDepositAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbDeposit
        '
        Me.gbDeposit.Controls.Add(Me.Label14)
        Me.gbDeposit.Controls.Add(Me.Label4)
        Me.gbDeposit.Controls.Add(Me.txtDepositHeld)
        Me.gbDeposit.Controls.Add(Me.cboMonth)
        Me.gbDeposit.Controls.Add(Me.Label11)
        Me.gbDeposit.Controls.Add(Me.Label13)
        Me.gbDeposit.Controls.Add(Me.txtDepositAmt)
        Me.gbDeposit.Location = New System.Drawing.Point(0, 232)
        Me.gbDeposit.Name = "gbDeposit"
        Me.gbDeposit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbDeposit.Size = New System.Drawing.Size(440, 88)
        Me.gbDeposit.TabIndex = 35
        Me.gbDeposit.TabStop = False
        Me.gbDeposit.Text = "Additional Security Deposit"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(264, 44)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 16)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Month"
        '
        'chkBillDeposit
        '
        Me.chkBillDeposit.Checked = True
        Me.chkBillDeposit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBillDeposit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBillDeposit.Location = New System.Drawing.Point(8, 208)
        Me.chkBillDeposit.Name = "chkBillDeposit"
        Me.chkBillDeposit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBillDeposit.Size = New System.Drawing.Size(328, 16)
        Me.chkBillDeposit.TabIndex = 36
        Me.chkBillDeposit.Text = "Bill Additional Security Deposit"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(224, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 16)
        Me.Label15.TabIndex = 38
        Me.Label15.Text = "Charge Unit"
        '
        'txtChargeUnit
        '
        Me.txtChargeUnit.BackColor = System.Drawing.Color.White
        Me.txtChargeUnit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtChargeUnit.Location = New System.Drawing.Point(328, 32)
        Me.txtChargeUnit.Name = "txtChargeUnit"
        Me.txtChargeUnit.ReadOnly = True
        Me.txtChargeUnit.Size = New System.Drawing.Size(104, 20)
        Me.txtChargeUnit.TabIndex = 37
        Me.txtChargeUnit.Text = "txtChargeUnit"
        Me.txtChargeUnit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmReviewLease
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(442, 375)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtChargeUnit)
        Me.Controls.Add(Me.chkBillDeposit)
        Me.Controls.Add(Me.txtPrice)
        Me.Controls.Add(Me.txtStartDate)
        Me.Controls.Add(Me.txtEndDate)
        Me.Controls.Add(Me.txtSuiteNo)
        Me.Controls.Add(Me.txtClientCode)
        Me.Controls.Add(Me.gbDeposit)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label6)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReviewLease"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "O.T.I.I.S -Review  Suite Allocation-"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gbDeposit.ResumeLayout(False)
        Me.gbDeposit.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
