<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOnlineBookingView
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOnlineBookingView))
        Me.chkCompliment = New System.Windows.Forms.CheckBox
        Me.txtUsername = New System.Windows.Forms.TextBox
        Me.txtClientName = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtComments = New System.Windows.Forms.TextBox
        Me.chkAllDay = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cboResource = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.dlstStartTime = New System.Windows.Forms.DomainUpDown
        Me.dlstEndTime = New System.Windows.Forms.DomainUpDown
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnSearchClient = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtPhoneNo = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.gbPayment = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPostCode = New System.Windows.Forms.TextBox
        Me.cboState = New System.Windows.Forms.ComboBox
        Me.cboISOCountry = New System.Windows.Forms.ComboBox
        Me.txtCardHolder = New System.Windows.Forms.TextBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.txtCardNumber = New System.Windows.Forms.TextBox
        Me.cboYear = New System.Windows.Forms.ComboBox
        Me.cboMonth = New System.Windows.Forms.ComboBox
        Me.txtCVC = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.cboCreditCardType = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.GroupBox1.SuspendLayout()
        Me.gbPayment.SuspendLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkCompliment
        '
        Me.chkCompliment.Location = New System.Drawing.Point(369, 16)
        Me.chkCompliment.Name = "chkCompliment"
        Me.chkCompliment.Size = New System.Drawing.Size(113, 16)
        Me.chkCompliment.TabIndex = 2
        Me.chkCompliment.TabStop = False
        Me.chkCompliment.Text = "Complimentary "
        Me.chkCompliment.Visible = False
        '
        'txtUsername
        '
        Me.txtUsername.BackColor = System.Drawing.Color.White
        Me.txtUsername.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsername.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtUsername.Location = New System.Drawing.Point(120, 8)
        Me.txtUsername.MaxLength = 6
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.ReadOnly = True
        Me.txtUsername.Size = New System.Drawing.Size(136, 20)
        Me.txtUsername.TabIndex = 1
        Me.txtUsername.TabStop = False
        Me.txtUsername.Text = "txtUsername"
        '
        'txtClientName
        '
        Me.txtClientName.BackColor = System.Drawing.Color.White
        Me.txtClientName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClientName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtClientName.Location = New System.Drawing.Point(120, 33)
        Me.txtClientName.MaxLength = 6
        Me.txtClientName.Name = "txtClientName"
        Me.txtClientName.ReadOnly = True
        Me.txtClientName.Size = New System.Drawing.Size(362, 20)
        Me.txtClientName.TabIndex = 4
        Me.txtClientName.TabStop = False
        Me.txtClientName.Text = "txtClientName"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkCompliment)
        Me.GroupBox1.Controls.Add(Me.txtComments)
        Me.GroupBox1.Controls.Add(Me.chkAllDay)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.cboResource)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.dlstStartTime)
        Me.GroupBox1.Controls.Add(Me.dlstEndTime)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 105)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(488, 153)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Booking Details"
        '
        'txtComments
        '
        Me.txtComments.Location = New System.Drawing.Point(120, 66)
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Size = New System.Drawing.Size(362, 80)
        Me.txtComments.TabIndex = 9
        Me.txtComments.Text = "txtComments"
        '
        'chkAllDay
        '
        Me.chkAllDay.Location = New System.Drawing.Point(369, 41)
        Me.chkAllDay.Name = "chkAllDay"
        Me.chkAllDay.Size = New System.Drawing.Size(96, 16)
        Me.chkAllDay.TabIndex = 7
        Me.chkAllDay.Text = "All Day Event"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 66)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 16)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Comments"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Resource"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboResource
        '
        Me.cboResource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboResource.Location = New System.Drawing.Point(120, 16)
        Me.cboResource.Name = "cboResource"
        Me.cboResource.Size = New System.Drawing.Size(213, 22)
        Me.cboResource.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Start Time"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(207, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "End Time"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dlstStartTime
        '
        Me.dlstStartTime.BackColor = System.Drawing.Color.White
        Me.dlstStartTime.Location = New System.Drawing.Point(120, 43)
        Me.dlstStartTime.Name = "dlstStartTime"
        Me.dlstStartTime.ReadOnly = True
        Me.dlstStartTime.Size = New System.Drawing.Size(66, 20)
        Me.dlstStartTime.TabIndex = 4
        '
        'dlstEndTime
        '
        Me.dlstEndTime.BackColor = System.Drawing.Color.White
        Me.dlstEndTime.Location = New System.Drawing.Point(267, 43)
        Me.dlstEndTime.Name = "dlstEndTime"
        Me.dlstEndTime.ReadOnly = True
        Me.dlstEndTime.Size = New System.Drawing.Size(66, 20)
        Me.dlstEndTime.TabIndex = 6
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(400, 412)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(306, 412)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 11
        Me.btnOK.Text = "OK"
        '
        'btnSearchClient
        '
        Me.btnSearchClient.Image = CType(resources.GetObject("btnSearchClient.Image"), System.Drawing.Image)
        Me.btnSearchClient.Location = New System.Drawing.Point(256, 8)
        Me.btnSearchClient.Name = "btnSearchClient"
        Me.btnSearchClient.Size = New System.Drawing.Size(24, 20)
        Me.btnSearchClient.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 58)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 14)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Email"
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.White
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmail.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtEmail.Location = New System.Drawing.Point(120, 56)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ReadOnly = True
        Me.txtEmail.Size = New System.Drawing.Size(362, 20)
        Me.txtEmail.TabIndex = 6
        Me.txtEmail.TabStop = False
        Me.txtEmail.Text = "txtEmail"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 82)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(77, 14)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Phone Number"
        '
        'txtPhoneNo
        '
        Me.txtPhoneNo.BackColor = System.Drawing.Color.White
        Me.txtPhoneNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPhoneNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPhoneNo.Location = New System.Drawing.Point(120, 79)
        Me.txtPhoneNo.MaxLength = 30
        Me.txtPhoneNo.Name = "txtPhoneNo"
        Me.txtPhoneNo.ReadOnly = True
        Me.txtPhoneNo.Size = New System.Drawing.Size(362, 20)
        Me.txtPhoneNo.TabIndex = 8
        Me.txtPhoneNo.TabStop = False
        Me.txtPhoneNo.Text = "txtPhoneNo"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 14)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Username"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 35)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(82, 14)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Company Name"
        '
        'gbPayment
        '
        Me.gbPayment.Controls.Add(Me.Label12)
        Me.gbPayment.Controls.Add(Me.Label5)
        Me.gbPayment.Controls.Add(Me.Label1)
        Me.gbPayment.Controls.Add(Me.txtPostCode)
        Me.gbPayment.Controls.Add(Me.cboState)
        Me.gbPayment.Controls.Add(Me.cboISOCountry)
        Me.gbPayment.Controls.Add(Me.txtCardHolder)
        Me.gbPayment.Controls.Add(Me.Label86)
        Me.gbPayment.Controls.Add(Me.txtCardNumber)
        Me.gbPayment.Controls.Add(Me.cboYear)
        Me.gbPayment.Controls.Add(Me.cboMonth)
        Me.gbPayment.Controls.Add(Me.txtCVC)
        Me.gbPayment.Controls.Add(Me.Label13)
        Me.gbPayment.Controls.Add(Me.cboCreditCardType)
        Me.gbPayment.Controls.Add(Me.Label2)
        Me.gbPayment.Controls.Add(Me.Label9)
        Me.gbPayment.Controls.Add(Me.Label53)
        Me.gbPayment.Location = New System.Drawing.Point(0, 257)
        Me.gbPayment.Name = "gbPayment"
        Me.gbPayment.Size = New System.Drawing.Size(488, 148)
        Me.gbPayment.TabIndex = 10
        Me.gbPayment.TabStop = False
        Me.gbPayment.Text = "Payment Details"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(284, 118)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 17)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "PostCode"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 118)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 17)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "State"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 17)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Card Issued Country"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPostCode
        '
        Me.txtPostCode.Location = New System.Drawing.Point(369, 116)
        Me.txtPostCode.MaxLength = 20
        Me.txtPostCode.Name = "txtPostCode"
        Me.txtPostCode.Size = New System.Drawing.Size(113, 20)
        Me.txtPostCode.TabIndex = 16
        Me.txtPostCode.Text = resources.GetString("txtPostCode.Text")
        '
        'cboState
        '
        Me.cboState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboState.Location = New System.Drawing.Point(120, 116)
        Me.cboState.Name = "cboState"
        Me.cboState.Size = New System.Drawing.Size(153, 22)
        Me.cboState.TabIndex = 14
        '
        'cboISOCountry
        '
        Me.cboISOCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboISOCountry.Location = New System.Drawing.Point(120, 91)
        Me.cboISOCountry.Name = "cboISOCountry"
        Me.cboISOCountry.Size = New System.Drawing.Size(153, 22)
        Me.cboISOCountry.TabIndex = 12
        '
        'txtCardHolder
        '
        Me.txtCardHolder.Location = New System.Drawing.Point(120, 40)
        Me.txtCardHolder.MaxLength = 100
        Me.txtCardHolder.Name = "txtCardHolder"
        Me.txtCardHolder.Size = New System.Drawing.Size(153, 20)
        Me.txtCardHolder.TabIndex = 3
        Me.txtCardHolder.Text = "txtCardHolder"
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(8, 42)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(100, 16)
        Me.Label86.TabIndex = 2
        Me.Label86.Text = "Name on Card *"
        '
        'txtCardNumber
        '
        Me.txtCardNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCardNumber.Location = New System.Drawing.Point(369, 39)
        Me.txtCardNumber.MaxLength = 16
        Me.txtCardNumber.Name = "txtCardNumber"
        Me.txtCardNumber.Size = New System.Drawing.Size(113, 20)
        Me.txtCardNumber.TabIndex = 5
        '
        'cboYear
        '
        Me.cboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYear.Location = New System.Drawing.Point(169, 63)
        Me.cboYear.Name = "cboYear"
        Me.cboYear.Size = New System.Drawing.Size(64, 22)
        Me.cboYear.TabIndex = 8
        '
        'cboMonth
        '
        Me.cboMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMonth.Location = New System.Drawing.Point(120, 64)
        Me.cboMonth.Name = "cboMonth"
        Me.cboMonth.Size = New System.Drawing.Size(47, 22)
        Me.cboMonth.TabIndex = 7
        '
        'txtCVC
        '
        Me.txtCVC.BackColor = System.Drawing.Color.White
        Me.txtCVC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtCVC.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCVC.Location = New System.Drawing.Point(369, 63)
        Me.txtCVC.MaxLength = 4
        Me.txtCVC.Name = "txtCVC"
        Me.txtCVC.Size = New System.Drawing.Size(50, 20)
        Me.txtCVC.TabIndex = 10
        Me.txtCVC.Text = "txtCVC"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(99, 17)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Credit Card Type:*"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboCreditCardType
        '
        Me.cboCreditCardType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCreditCardType.DropDownWidth = 120
        Me.cboCreditCardType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboCreditCardType.Location = New System.Drawing.Point(120, 16)
        Me.cboCreditCardType.Name = "cboCreditCardType"
        Me.cboCreditCardType.Size = New System.Drawing.Size(153, 22)
        Me.cboCreditCardType.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(284, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Card Number:*"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(284, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 17)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "CVC"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(8, 67)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(76, 17)
        Me.Label53.TabIndex = 6
        Me.Label53.Text = "Expiry Date*"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 472
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 442)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(488, 20)
        Me.StatusBar1.TabIndex = 13
        Me.StatusBar1.Text = "StatusBar1"
        '
        'frmOnlineBookingView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(488, 462)
        Me.Controls.Add(Me.gbPayment)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtPhoneNo)
        Me.Controls.Add(Me.txtUsername)
        Me.Controls.Add(Me.txtClientName)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnSearchClient)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmOnlineBookingView"
        Me.Text = " O.T.I.I.S - Casual booking on behalf of Client -"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gbPayment.ResumeLayout(False)
        Me.gbPayment.PerformLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkCompliment As System.Windows.Forms.CheckBox
    Friend WithEvents txtUsername As System.Windows.Forms.TextBox
    Friend WithEvents txtClientName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtComments As System.Windows.Forms.TextBox
    Friend WithEvents chkAllDay As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboResource As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dlstStartTime As System.Windows.Forms.DomainUpDown
    Friend WithEvents dlstEndTime As System.Windows.Forms.DomainUpDown
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnSearchClient As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtPhoneNo As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents gbPayment As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPostCode As System.Windows.Forms.TextBox
    Friend WithEvents cboState As System.Windows.Forms.ComboBox
    Friend WithEvents cboISOCountry As System.Windows.Forms.ComboBox
    Friend WithEvents txtCardHolder As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents txtCardNumber As System.Windows.Forms.TextBox
    Friend WithEvents cboYear As System.Windows.Forms.ComboBox
    Friend WithEvents cboMonth As System.Windows.Forms.ComboBox
    Friend WithEvents txtCVC As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cboCreditCardType As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar

End Class
