<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTaskTimer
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
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnTimer As System.Windows.Forms.Button
    Friend WithEvents txtTotalForDay As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnCloseTask As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtBilling As System.Windows.Forms.TextBox
    Friend WithEvents txtCharge As System.Windows.Forms.TextBox
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents txtItem As System.Windows.Forms.TextBox
    Friend WithEvents txtClient As System.Windows.Forms.TextBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtSubClient As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnSearchItem As System.Windows.Forms.Button
    Friend WithEvents btnSearchClient As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnSearchSub As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents txtDailyTarget As System.Windows.Forms.TextBox
    Friend WithEvents btnStandardDescription As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtStandardCode As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtRecUnit As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtStandardDescription As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkCopyItem As System.Windows.Forms.CheckBox
    Friend WithEvents chkCopyClient As System.Windows.Forms.CheckBox
    Friend WithEvents txtTimeUnit As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents dgTaskRecord As System.Windows.Forms.DataGrid
    Friend WithEvents lblDesc As System.Windows.Forms.Label
    Friend WithEvents txtEntryDate As System.Windows.Forms.TextBox
    Friend WithEvents cboFilter As System.Windows.Forms.ComboBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmTaskTimer))
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.lblTotal = New System.Windows.Forms.Label
        Me.txtTotalForDay = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnCloseTask = New System.Windows.Forms.Button
        Me.btnNew = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.txtDailyTarget = New System.Windows.Forms.TextBox
        Me.btnTimer = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtTimeUnit = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtBilling = New System.Windows.Forms.TextBox
        Me.txtCharge = New System.Windows.Forms.TextBox
        Me.txtUnit = New System.Windows.Forms.TextBox
        Me.txtItem = New System.Windows.Forms.TextBox
        Me.txtClient = New System.Windows.Forms.TextBox
        Me.txtSubClient = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblPrice = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnSearchItem = New System.Windows.Forms.Button
        Me.btnSearchClient = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnSearchSub = New System.Windows.Forms.Button
        Me.lblDesc = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.btnStandardDescription = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnClose = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtStandardCode = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtStandardDescription = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtRecUnit = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cboFilter = New System.Windows.Forms.ComboBox
        Me.txtEntryDate = New System.Windows.Forms.TextBox
        Me.chkCopyItem = New System.Windows.Forms.CheckBox
        Me.chkCopyClient = New System.Windows.Forms.CheckBox
        Me.dgTaskRecord = New System.Windows.Forms.DataGrid
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgTaskRecord, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 385)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(742, 20)
        Me.StatusBar1.SizingGrip = False
        Me.StatusBar1.TabIndex = 62
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 643
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.StatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel2.Text = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 99
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(152, 16)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(136, 16)
        Me.lblTotal.TabIndex = 51
        Me.lblTotal.Text = "Total for selected Period"
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTotalForDay
        '
        Me.txtTotalForDay.BackColor = System.Drawing.Color.White
        Me.txtTotalForDay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalForDay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalForDay.Location = New System.Drawing.Point(288, 12)
        Me.txtTotalForDay.Name = "txtTotalForDay"
        Me.txtTotalForDay.ReadOnly = True
        Me.txtTotalForDay.Size = New System.Drawing.Size(72, 20)
        Me.txtTotalForDay.TabIndex = 52
        Me.txtTotalForDay.TabStop = False
        Me.txtTotalForDay.Text = "txtTotalForDay"
        Me.txtTotalForDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "Daily Target"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCloseTask
        '
        Me.btnCloseTask.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseTask.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCloseTask.Location = New System.Drawing.Point(552, 360)
        Me.btnCloseTask.Name = "btnCloseTask"
        Me.btnCloseTask.Size = New System.Drawing.Size(96, 24)
        Me.btnCloseTask.TabIndex = 60
        Me.btnCloseTask.Text = "Stop &Task"
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.Location = New System.Drawing.Point(344, 360)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(96, 24)
        Me.btnNew.TabIndex = 58
        Me.btnNew.Text = "&New Task"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(448, 360)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(96, 24)
        Me.btnDelete.TabIndex = 59
        Me.btnDelete.Text = "&Delete Task"
        '
        'txtDailyTarget
        '
        Me.txtDailyTarget.BackColor = System.Drawing.Color.White
        Me.txtDailyTarget.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDailyTarget.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDailyTarget.Location = New System.Drawing.Point(80, 12)
        Me.txtDailyTarget.Name = "txtDailyTarget"
        Me.txtDailyTarget.ReadOnly = True
        Me.txtDailyTarget.Size = New System.Drawing.Size(64, 20)
        Me.txtDailyTarget.TabIndex = 50
        Me.txtDailyTarget.TabStop = False
        Me.txtDailyTarget.Text = "txtDailyTarget"
        Me.txtDailyTarget.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnTimer
        '
        Me.btnTimer.Image = CType(resources.GetObject("btnTimer.Image"), System.Drawing.Image)
        Me.btnTimer.Location = New System.Drawing.Point(2, 4)
        Me.btnTimer.Name = "btnTimer"
        Me.btnTimer.Size = New System.Drawing.Size(42, 42)
        Me.btnTimer.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(368, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 16)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "Entry Date"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtTimeUnit)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.txtBilling)
        Me.GroupBox1.Controls.Add(Me.txtCharge)
        Me.GroupBox1.Controls.Add(Me.txtUnit)
        Me.GroupBox1.Controls.Add(Me.txtItem)
        Me.GroupBox1.Controls.Add(Me.txtClient)
        Me.GroupBox1.Controls.Add(Me.txtSubClient)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.lblPrice)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.btnSearchItem)
        Me.GroupBox1.Controls.Add(Me.btnSearchClient)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.btnSearchSub)
        Me.GroupBox1.Controls.Add(Me.lblDesc)
        Me.GroupBox1.Controls.Add(Me.txtDescription)
        Me.GroupBox1.Location = New System.Drawing.Point(48, -3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(692, 52)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        '
        'txtTimeUnit
        '
        Me.txtTimeUnit.BackColor = System.Drawing.Color.White
        Me.txtTimeUnit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTimeUnit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTimeUnit.Location = New System.Drawing.Point(480, 28)
        Me.txtTimeUnit.Name = "txtTimeUnit"
        Me.txtTimeUnit.Size = New System.Drawing.Size(40, 20)
        Me.txtTimeUnit.TabIndex = 38
        Me.txtTimeUnit.TabStop = False
        Me.txtTimeUnit.Text = "txtTimeUnit"
        Me.txtTimeUnit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(480, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 16)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "Time"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtBilling
        '
        Me.txtBilling.BackColor = System.Drawing.Color.White
        Me.txtBilling.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBilling.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBilling.Location = New System.Drawing.Point(624, 28)
        Me.txtBilling.Name = "txtBilling"
        Me.txtBilling.ReadOnly = True
        Me.txtBilling.Size = New System.Drawing.Size(64, 20)
        Me.txtBilling.TabIndex = 36
        Me.txtBilling.TabStop = False
        Me.txtBilling.Text = "txtBilling"
        Me.txtBilling.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCharge
        '
        Me.txtCharge.BackColor = System.Drawing.Color.White
        Me.txtCharge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCharge.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCharge.Location = New System.Drawing.Point(560, 28)
        Me.txtCharge.Name = "txtCharge"
        Me.txtCharge.ReadOnly = True
        Me.txtCharge.Size = New System.Drawing.Size(64, 20)
        Me.txtCharge.TabIndex = 35
        Me.txtCharge.TabStop = False
        Me.txtCharge.Text = "txtCharge"
        Me.txtCharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUnit
        '
        Me.txtUnit.BackColor = System.Drawing.Color.White
        Me.txtUnit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUnit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtUnit.Location = New System.Drawing.Point(520, 28)
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.Size = New System.Drawing.Size(40, 20)
        Me.txtUnit.TabIndex = 34
        Me.txtUnit.Text = "txtUnit"
        Me.txtUnit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtItem
        '
        Me.txtItem.BackColor = System.Drawing.Color.White
        Me.txtItem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtItem.Location = New System.Drawing.Point(216, 28)
        Me.txtItem.Name = "txtItem"
        Me.txtItem.Size = New System.Drawing.Size(80, 20)
        Me.txtItem.TabIndex = 31
        Me.txtItem.Text = "txtItem"
        '
        'txtClient
        '
        Me.txtClient.BackColor = System.Drawing.Color.White
        Me.txtClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClient.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtClient.Location = New System.Drawing.Point(6, 28)
        Me.txtClient.Name = "txtClient"
        Me.txtClient.Size = New System.Drawing.Size(82, 20)
        Me.txtClient.TabIndex = 27
        Me.txtClient.Text = "txtClient"
        '
        'txtSubClient
        '
        Me.txtSubClient.BackColor = System.Drawing.Color.White
        Me.txtSubClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSubClient.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSubClient.Location = New System.Drawing.Point(112, 28)
        Me.txtSubClient.Name = "txtSubClient"
        Me.txtSubClient.Size = New System.Drawing.Size(80, 20)
        Me.txtSubClient.TabIndex = 29
        Me.txtSubClient.Text = "txtSubClient"
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(624, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 16)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "Total"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPrice
        '
        Me.lblPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrice.Location = New System.Drawing.Point(560, 12)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(64, 16)
        Me.lblPrice.TabIndex = 25
        Me.lblPrice.Text = "Unit Price"
        Me.lblPrice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(520, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 16)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Unit"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(112, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 16)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Sub Client"
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(216, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 16)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Item"
        '
        'btnSearchItem
        '
        Me.btnSearchItem.Image = CType(resources.GetObject("btnSearchItem.Image"), System.Drawing.Image)
        Me.btnSearchItem.Location = New System.Drawing.Point(296, 28)
        Me.btnSearchItem.Name = "btnSearchItem"
        Me.btnSearchItem.Size = New System.Drawing.Size(24, 20)
        Me.btnSearchItem.TabIndex = 32
        '
        'btnSearchClient
        '
        Me.btnSearchClient.Image = CType(resources.GetObject("btnSearchClient.Image"), System.Drawing.Image)
        Me.btnSearchClient.Location = New System.Drawing.Point(88, 28)
        Me.btnSearchClient.Name = "btnSearchClient"
        Me.btnSearchClient.Size = New System.Drawing.Size(24, 20)
        Me.btnSearchClient.TabIndex = 28
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(6, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 16)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Client"
        '
        'btnSearchSub
        '
        Me.btnSearchSub.Image = CType(resources.GetObject("btnSearchSub.Image"), System.Drawing.Image)
        Me.btnSearchSub.Location = New System.Drawing.Point(192, 28)
        Me.btnSearchSub.Name = "btnSearchSub"
        Me.btnSearchSub.Size = New System.Drawing.Size(24, 20)
        Me.btnSearchSub.TabIndex = 30
        '
        'lblDesc
        '
        Me.lblDesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDesc.Location = New System.Drawing.Point(320, 12)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(160, 16)
        Me.lblDesc.TabIndex = 23
        Me.lblDesc.Text = "Description"
        Me.lblDesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDescription
        '
        Me.txtDescription.BackColor = System.Drawing.Color.White
        Me.txtDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescription.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDescription.Location = New System.Drawing.Point(320, 28)
        Me.txtDescription.MaxLength = 250
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(160, 20)
        Me.txtDescription.TabIndex = 33
        Me.txtDescription.Text = "txtDescription"
        '
        'btnStandardDescription
        '
        Me.btnStandardDescription.Image = CType(resources.GetObject("btnStandardDescription.Image"), System.Drawing.Image)
        Me.btnStandardDescription.Location = New System.Drawing.Point(712, 32)
        Me.btnStandardDescription.Name = "btnStandardDescription"
        Me.btnStandardDescription.Size = New System.Drawing.Size(24, 20)
        Me.btnStandardDescription.TabIndex = 47
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(654, 360)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 61
        Me.btnClose.Text = "&Close"
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(8, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 16)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Standard Code"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtStandardCode
        '
        Me.txtStandardCode.BackColor = System.Drawing.Color.White
        Me.txtStandardCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStandardCode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtStandardCode.Location = New System.Drawing.Point(8, 32)
        Me.txtStandardCode.Name = "txtStandardCode"
        Me.txtStandardCode.Size = New System.Drawing.Size(128, 20)
        Me.txtStandardCode.TabIndex = 43
        Me.txtStandardCode.Text = "txtStandardCode"
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(192, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(544, 16)
        Me.Label11.TabIndex = 42
        Me.Label11.Text = "Standard Description"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtStandardDescription
        '
        Me.txtStandardDescription.BackColor = System.Drawing.Color.White
        Me.txtStandardDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStandardDescription.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtStandardDescription.Location = New System.Drawing.Point(192, 32)
        Me.txtStandardDescription.Name = "txtStandardDescription"
        Me.txtStandardDescription.ReadOnly = True
        Me.txtStandardDescription.Size = New System.Drawing.Size(520, 20)
        Me.txtStandardDescription.TabIndex = 46
        Me.txtStandardDescription.TabStop = False
        Me.txtStandardDescription.Text = "txtStandardDescription"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtStandardCode)
        Me.GroupBox2.Controls.Add(Me.txtRecUnit)
        Me.GroupBox2.Controls.Add(Me.txtStandardDescription)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.btnStandardDescription)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 256)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(740, 56)
        Me.GroupBox2.TabIndex = 38
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Obretro Standard Code/Description"
        '
        'txtRecUnit
        '
        Me.txtRecUnit.BackColor = System.Drawing.Color.White
        Me.txtRecUnit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecUnit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtRecUnit.Location = New System.Drawing.Point(136, 32)
        Me.txtRecUnit.Name = "txtRecUnit"
        Me.txtRecUnit.ReadOnly = True
        Me.txtRecUnit.Size = New System.Drawing.Size(56, 20)
        Me.txtRecUnit.TabIndex = 45
        Me.txtRecUnit.TabStop = False
        Me.txtRecUnit.Text = "txtRecUnit"
        Me.txtRecUnit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(136, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 16)
        Me.Label13.TabIndex = 41
        Me.Label13.Text = "Units"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cboFilter)
        Me.GroupBox3.Controls.Add(Me.txtEntryDate)
        Me.GroupBox3.Controls.Add(Me.lblTotal)
        Me.GroupBox3.Controls.Add(Me.txtTotalForDay)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.txtDailyTarget)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 312)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(740, 40)
        Me.GroupBox3.TabIndex = 48
        Me.GroupBox3.TabStop = False
        '
        'cboFilter
        '
        Me.cboFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFilter.Location = New System.Drawing.Point(576, 12)
        Me.cboFilter.Name = "cboFilter"
        Me.cboFilter.Size = New System.Drawing.Size(160, 22)
        Me.cboFilter.TabIndex = 68
        '
        'txtEntryDate
        '
        Me.txtEntryDate.BackColor = System.Drawing.Color.White
        Me.txtEntryDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEntryDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtEntryDate.Location = New System.Drawing.Point(448, 12)
        Me.txtEntryDate.Name = "txtEntryDate"
        Me.txtEntryDate.ReadOnly = True
        Me.txtEntryDate.Size = New System.Drawing.Size(112, 20)
        Me.txtEntryDate.TabIndex = 67
        Me.txtEntryDate.TabStop = False
        Me.txtEntryDate.Text = "txtEntryDate"
        Me.txtEntryDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkCopyItem
        '
        Me.chkCopyItem.Location = New System.Drawing.Point(8, 360)
        Me.chkCopyItem.Name = "chkCopyItem"
        Me.chkCopyItem.Size = New System.Drawing.Size(184, 16)
        Me.chkCopyItem.TabIndex = 57
        Me.chkCopyItem.Text = "Copy Previous Item/Description"
        '
        'chkCopyClient
        '
        Me.chkCopyClient.Location = New System.Drawing.Point(200, 360)
        Me.chkCopyClient.Name = "chkCopyClient"
        Me.chkCopyClient.Size = New System.Drawing.Size(136, 16)
        Me.chkCopyClient.TabIndex = 63
        Me.chkCopyClient.Text = "Copy Previous Client"
        '
        'dgTaskRecord
        '
        Me.dgTaskRecord.AllowNavigation = False
        Me.dgTaskRecord.AllowSorting = False
        Me.dgTaskRecord.DataMember = ""
        Me.dgTaskRecord.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgTaskRecord.Location = New System.Drawing.Point(0, 48)
        Me.dgTaskRecord.Name = "dgTaskRecord"
        Me.dgTaskRecord.ReadOnly = True
        Me.dgTaskRecord.Size = New System.Drawing.Size(740, 208)
        Me.dgTaskRecord.TabIndex = 65
        '
        'frmTaskTimer
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(742, 405)
        Me.ControlBox = False
        Me.Controls.Add(Me.dgTaskRecord)
        Me.Controls.Add(Me.chkCopyClient)
        Me.Controls.Add(Me.chkCopyItem)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnTimer)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnCloseTask)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnDelete)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTaskTimer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "O.T.I.I.S -Task Timer-"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.dgTaskRecord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
