<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoadDebtorsFile
    Inherits System.Windows.Forms.Form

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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLoadDebtorsFile))
        Me.txtFileName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnOpenFile = New System.Windows.Forms.Button
        Me.txtRent = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtServices = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtOutGoing = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtBoardroom = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtBar = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtCarPark = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtStationery = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtPost = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtPhotocopying = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtCourier = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtPhoneUsage = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtTax = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtSecurity = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtSubTotal = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtSundry = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtTypingService = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtGrandTotal = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.cboPeriod = New System.Windows.Forms.ComboBox
        Me.cboSite = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtFileName
        '
        Me.txtFileName.BackColor = System.Drawing.Color.White
        Me.txtFileName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFileName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFileName.Location = New System.Drawing.Point(0, 16)
        Me.txtFileName.MaxLength = 32000
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.ReadOnly = True
        Me.txtFileName.Size = New System.Drawing.Size(440, 20)
        Me.txtFileName.TabIndex = 8
        Me.txtFileName.TabStop = False
        Me.txtFileName.Text = "txtFileName"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(528, 16)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Debtors File "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOpenFile
        '
        Me.btnOpenFile.Location = New System.Drawing.Point(440, 16)
        Me.btnOpenFile.Name = "btnOpenFile"
        Me.btnOpenFile.Size = New System.Drawing.Size(88, 20)
        Me.btnOpenFile.TabIndex = 9
        Me.btnOpenFile.Text = "Load File"
        '
        'txtRent
        '
        Me.txtRent.BackColor = System.Drawing.Color.White
        Me.txtRent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtRent.Location = New System.Drawing.Point(0, 56)
        Me.txtRent.MaxLength = 18
        Me.txtRent.Name = "txtRent"
        Me.txtRent.ReadOnly = True
        Me.txtRent.Size = New System.Drawing.Size(88, 20)
        Me.txtRent.TabIndex = 11
        Me.txtRent.TabStop = False
        Me.txtRent.Text = "txtRent"
        Me.txtRent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(0, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Rent"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtServices
        '
        Me.txtServices.BackColor = System.Drawing.Color.White
        Me.txtServices.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtServices.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtServices.Location = New System.Drawing.Point(88, 56)
        Me.txtServices.MaxLength = 18
        Me.txtServices.Name = "txtServices"
        Me.txtServices.ReadOnly = True
        Me.txtServices.Size = New System.Drawing.Size(88, 20)
        Me.txtServices.TabIndex = 13
        Me.txtServices.TabStop = False
        Me.txtServices.Text = "txtServices"
        Me.txtServices.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(88, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Services"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtOutGoing
        '
        Me.txtOutGoing.BackColor = System.Drawing.Color.White
        Me.txtOutGoing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOutGoing.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtOutGoing.Location = New System.Drawing.Point(176, 56)
        Me.txtOutGoing.MaxLength = 18
        Me.txtOutGoing.Name = "txtOutGoing"
        Me.txtOutGoing.ReadOnly = True
        Me.txtOutGoing.Size = New System.Drawing.Size(88, 20)
        Me.txtOutGoing.TabIndex = 15
        Me.txtOutGoing.TabStop = False
        Me.txtOutGoing.Text = "txtOutGoing"
        Me.txtOutGoing.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(176, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Outgoing"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtBoardroom
        '
        Me.txtBoardroom.BackColor = System.Drawing.Color.White
        Me.txtBoardroom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBoardroom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBoardroom.Location = New System.Drawing.Point(264, 56)
        Me.txtBoardroom.MaxLength = 18
        Me.txtBoardroom.Name = "txtBoardroom"
        Me.txtBoardroom.ReadOnly = True
        Me.txtBoardroom.Size = New System.Drawing.Size(88, 20)
        Me.txtBoardroom.TabIndex = 17
        Me.txtBoardroom.TabStop = False
        Me.txtBoardroom.Text = "txtBoardroom"
        Me.txtBoardroom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(264, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 16)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Boardroom"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtBar
        '
        Me.txtBar.BackColor = System.Drawing.Color.White
        Me.txtBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBar.Location = New System.Drawing.Point(352, 56)
        Me.txtBar.MaxLength = 18
        Me.txtBar.Name = "txtBar"
        Me.txtBar.ReadOnly = True
        Me.txtBar.Size = New System.Drawing.Size(88, 20)
        Me.txtBar.TabIndex = 19
        Me.txtBar.TabStop = False
        Me.txtBar.Text = "txtBar"
        Me.txtBar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(352, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 16)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Bar"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCarPark
        '
        Me.txtCarPark.BackColor = System.Drawing.Color.White
        Me.txtCarPark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCarPark.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCarPark.Location = New System.Drawing.Point(440, 56)
        Me.txtCarPark.MaxLength = 18
        Me.txtCarPark.Name = "txtCarPark"
        Me.txtCarPark.ReadOnly = True
        Me.txtCarPark.Size = New System.Drawing.Size(88, 20)
        Me.txtCarPark.TabIndex = 21
        Me.txtCarPark.TabStop = False
        Me.txtCarPark.Text = "txtCarPark"
        Me.txtCarPark.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(440, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 16)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "CarPark"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtStationery
        '
        Me.txtStationery.BackColor = System.Drawing.Color.White
        Me.txtStationery.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStationery.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtStationery.Location = New System.Drawing.Point(352, 96)
        Me.txtStationery.MaxLength = 18
        Me.txtStationery.Name = "txtStationery"
        Me.txtStationery.ReadOnly = True
        Me.txtStationery.Size = New System.Drawing.Size(88, 20)
        Me.txtStationery.TabIndex = 33
        Me.txtStationery.TabStop = False
        Me.txtStationery.Text = "txtStationery"
        Me.txtStationery.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(352, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 16)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "Stationery"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPost
        '
        Me.txtPost.BackColor = System.Drawing.Color.White
        Me.txtPost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPost.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPost.Location = New System.Drawing.Point(264, 96)
        Me.txtPost.MaxLength = 18
        Me.txtPost.Name = "txtPost"
        Me.txtPost.ReadOnly = True
        Me.txtPost.Size = New System.Drawing.Size(88, 20)
        Me.txtPost.TabIndex = 31
        Me.txtPost.TabStop = False
        Me.txtPost.Text = "txtPost"
        Me.txtPost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(264, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 16)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "Post"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPhotocopying
        '
        Me.txtPhotocopying.BackColor = System.Drawing.Color.White
        Me.txtPhotocopying.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPhotocopying.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPhotocopying.Location = New System.Drawing.Point(176, 96)
        Me.txtPhotocopying.MaxLength = 18
        Me.txtPhotocopying.Name = "txtPhotocopying"
        Me.txtPhotocopying.ReadOnly = True
        Me.txtPhotocopying.Size = New System.Drawing.Size(88, 20)
        Me.txtPhotocopying.TabIndex = 29
        Me.txtPhotocopying.TabStop = False
        Me.txtPhotocopying.Text = "txtPhotocopying"
        Me.txtPhotocopying.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(176, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 16)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Photocopying"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCourier
        '
        Me.txtCourier.BackColor = System.Drawing.Color.White
        Me.txtCourier.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCourier.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCourier.Location = New System.Drawing.Point(88, 96)
        Me.txtCourier.MaxLength = 18
        Me.txtCourier.Name = "txtCourier"
        Me.txtCourier.ReadOnly = True
        Me.txtCourier.Size = New System.Drawing.Size(88, 20)
        Me.txtCourier.TabIndex = 27
        Me.txtCourier.TabStop = False
        Me.txtCourier.Text = "txtCourier"
        Me.txtCourier.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(88, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 16)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Courier"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPhone
        '
        Me.txtPhone.BackColor = System.Drawing.Color.White
        Me.txtPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPhone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPhone.Location = New System.Drawing.Point(0, 96)
        Me.txtPhone.MaxLength = 18
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.ReadOnly = True
        Me.txtPhone.Size = New System.Drawing.Size(88, 20)
        Me.txtPhone.TabIndex = 25
        Me.txtPhone.TabStop = False
        Me.txtPhone.Text = "txtPhone"
        Me.txtPhone.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(0, 80)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 16)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Phone"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPhoneUsage
        '
        Me.txtPhoneUsage.BackColor = System.Drawing.Color.White
        Me.txtPhoneUsage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPhoneUsage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPhoneUsage.Location = New System.Drawing.Point(528, 56)
        Me.txtPhoneUsage.MaxLength = 18
        Me.txtPhoneUsage.Name = "txtPhoneUsage"
        Me.txtPhoneUsage.ReadOnly = True
        Me.txtPhoneUsage.Size = New System.Drawing.Size(88, 20)
        Me.txtPhoneUsage.TabIndex = 23
        Me.txtPhoneUsage.TabStop = False
        Me.txtPhoneUsage.Text = "txtPhoneUsage"
        Me.txtPhoneUsage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(528, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 16)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "PhoneUsage"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.White
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotal.Location = New System.Drawing.Point(440, 152)
        Me.txtTotal.MaxLength = 18
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(88, 20)
        Me.txtTotal.TabIndex = 45
        Me.txtTotal.TabStop = False
        Me.txtTotal.Text = "txtTotal"
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(440, 136)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 16)
        Me.Label14.TabIndex = 44
        Me.Label14.Text = "Total"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTax
        '
        Me.txtTax.BackColor = System.Drawing.Color.White
        Me.txtTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTax.Location = New System.Drawing.Point(352, 152)
        Me.txtTax.MaxLength = 18
        Me.txtTax.Name = "txtTax"
        Me.txtTax.ReadOnly = True
        Me.txtTax.Size = New System.Drawing.Size(88, 20)
        Me.txtTax.TabIndex = 43
        Me.txtTax.TabStop = False
        Me.txtTax.Text = "txtTax"
        Me.txtTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(352, 136)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 16)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "Tax"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSecurity
        '
        Me.txtSecurity.BackColor = System.Drawing.Color.White
        Me.txtSecurity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSecurity.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSecurity.Location = New System.Drawing.Point(264, 152)
        Me.txtSecurity.MaxLength = 18
        Me.txtSecurity.Name = "txtSecurity"
        Me.txtSecurity.ReadOnly = True
        Me.txtSecurity.Size = New System.Drawing.Size(88, 20)
        Me.txtSecurity.TabIndex = 41
        Me.txtSecurity.TabStop = False
        Me.txtSecurity.Text = "txtSecurity"
        Me.txtSecurity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(264, 136)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 16)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "Security"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSubTotal
        '
        Me.txtSubTotal.BackColor = System.Drawing.Color.White
        Me.txtSubTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSubTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSubTotal.Location = New System.Drawing.Point(176, 152)
        Me.txtSubTotal.MaxLength = 18
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.ReadOnly = True
        Me.txtSubTotal.Size = New System.Drawing.Size(88, 20)
        Me.txtSubTotal.TabIndex = 39
        Me.txtSubTotal.TabStop = False
        Me.txtSubTotal.Text = "txtSubTotal"
        Me.txtSubTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(176, 136)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 16)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "SubTotal"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSundry
        '
        Me.txtSundry.BackColor = System.Drawing.Color.White
        Me.txtSundry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSundry.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSundry.Location = New System.Drawing.Point(528, 96)
        Me.txtSundry.MaxLength = 18
        Me.txtSundry.Name = "txtSundry"
        Me.txtSundry.ReadOnly = True
        Me.txtSundry.Size = New System.Drawing.Size(88, 20)
        Me.txtSundry.TabIndex = 37
        Me.txtSundry.TabStop = False
        Me.txtSundry.Text = "txtSundry"
        Me.txtSundry.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(528, 80)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 16)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "Sundry"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTypingService
        '
        Me.txtTypingService.BackColor = System.Drawing.Color.White
        Me.txtTypingService.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTypingService.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTypingService.Location = New System.Drawing.Point(440, 96)
        Me.txtTypingService.MaxLength = 18
        Me.txtTypingService.Name = "txtTypingService"
        Me.txtTypingService.ReadOnly = True
        Me.txtTypingService.Size = New System.Drawing.Size(88, 20)
        Me.txtTypingService.TabIndex = 35
        Me.txtTypingService.TabStop = False
        Me.txtTypingService.Text = "txtTypingService"
        Me.txtTypingService.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(440, 80)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 16)
        Me.Label19.TabIndex = 34
        Me.Label19.Text = "TypingService"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtGrandTotal
        '
        Me.txtGrandTotal.BackColor = System.Drawing.Color.White
        Me.txtGrandTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGrandTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtGrandTotal.Location = New System.Drawing.Point(528, 152)
        Me.txtGrandTotal.MaxLength = 18
        Me.txtGrandTotal.Name = "txtGrandTotal"
        Me.txtGrandTotal.ReadOnly = True
        Me.txtGrandTotal.Size = New System.Drawing.Size(88, 20)
        Me.txtGrandTotal.TabIndex = 47
        Me.txtGrandTotal.TabStop = False
        Me.txtGrandTotal.Text = "txtGrandTotal"
        Me.txtGrandTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(528, 136)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(88, 16)
        Me.Label20.TabIndex = 46
        Me.Label20.Text = "Grand Total"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 201)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(616, 20)
        Me.StatusBar1.TabIndex = 50
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 600
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(432, 176)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(88, 24)
        Me.btnSave.TabIndex = 52
        Me.btnSave.Text = "Save"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(528, 176)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 53
        Me.btnClose.Text = "Close"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(0, 120)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(616, 8)
        Me.GroupBox1.TabIndex = 54
        Me.GroupBox1.TabStop = False
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(528, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 16)
        Me.Label21.TabIndex = 55
        Me.Label21.Text = "PeriodCode"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPeriod
        '
        Me.cboPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPeriod.Location = New System.Drawing.Point(528, 16)
        Me.cboPeriod.Name = "cboPeriod"
        Me.cboPeriod.Size = New System.Drawing.Size(88, 22)
        Me.cboPeriod.TabIndex = 56
        '
        'cboSite
        '
        Me.cboSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSite.Location = New System.Drawing.Point(0, 152)
        Me.cboSite.Name = "cboSite"
        Me.cboSite.Size = New System.Drawing.Size(176, 22)
        Me.cboSite.TabIndex = 58
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(0, 136)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(176, 16)
        Me.Label22.TabIndex = 57
        Me.Label22.Text = "Site (Franchise / Inactive)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmLoadDebtorsFile
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(616, 221)
        Me.Controls.Add(Me.cboSite)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.cboPeriod)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.txtGrandTotal)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtTax)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtSecurity)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtSubTotal)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtSundry)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtTypingService)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtStationery)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtPost)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtPhotocopying)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtCourier)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtPhoneUsage)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtCarPark)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtBar)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtBoardroom)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtOutGoing)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtServices)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtRent)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnOpenFile)
        Me.Controls.Add(Me.txtFileName)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLoadDebtorsFile"
        Me.Text = "O.T.I.I.S - Load Debtors File -"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtServices As System.Windows.Forms.TextBox
    Friend WithEvents txtOutGoing As System.Windows.Forms.TextBox
    Friend WithEvents txtBoardroom As System.Windows.Forms.TextBox
    Friend WithEvents txtBar As System.Windows.Forms.TextBox
    Friend WithEvents txtCarPark As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtPhoneUsage As System.Windows.Forms.TextBox
    Friend WithEvents txtCourier As System.Windows.Forms.TextBox
    Friend WithEvents txtPhotocopying As System.Windows.Forms.TextBox
    Friend WithEvents txtStationery As System.Windows.Forms.TextBox
    Friend WithEvents txtPost As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtTypingService As System.Windows.Forms.TextBox
    Friend WithEvents txtSundry As System.Windows.Forms.TextBox
    Friend WithEvents txtSubTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtTax As System.Windows.Forms.TextBox
    Friend WithEvents txtSecurity As System.Windows.Forms.TextBox
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOpenFile As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cboPeriod As System.Windows.Forms.ComboBox
    Friend WithEvents txtRent As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents txtGrandTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox
End Class
