<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProposedVLANAllocation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProposedVLANAllocation))
        Me.gbVLAN = New System.Windows.Forms.GroupBox()
        Me.cboVLANTerm = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.dtpVLANStartDate = New System.Windows.Forms.DateTimePicker()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblVLAN = New System.Windows.Forms.Label()
        Me.btnSearchItem = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtItem = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtListPrice = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtQty = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.gbVLANAllocation = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.cboVLANThird = New System.Windows.Forms.ComboBox()
        Me.cboVLANSecond = New System.Windows.Forms.ComboBox()
        Me.cboVLANFirst = New System.Windows.Forms.ComboBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtVLANNotes = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtVLANPrice1 = New System.Windows.Forms.TextBox()
        Me.txtVLANPrice2 = New System.Windows.Forms.TextBox()
        Me.txtVLANPrice3 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.txtVLANDeal1 = New System.Windows.Forms.TextBox()
        Me.txtVLANDeal2 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.txtVLANDeal3 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.gbVLAN.SuspendLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbVLANAllocation.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbVLAN
        '
        Me.gbVLAN.Controls.Add(Me.cboVLANTerm)
        Me.gbVLAN.Controls.Add(Me.Label27)
        Me.gbVLAN.Controls.Add(Me.dtpVLANStartDate)
        Me.gbVLAN.Controls.Add(Me.Label28)
        Me.gbVLAN.Controls.Add(Me.txtPrice)
        Me.gbVLAN.Controls.Add(Me.Label3)
        Me.gbVLAN.Controls.Add(Me.lblVLAN)
        Me.gbVLAN.Controls.Add(Me.btnSearchItem)
        Me.gbVLAN.Controls.Add(Me.Label5)
        Me.gbVLAN.Controls.Add(Me.txtItem)
        Me.gbVLAN.Controls.Add(Me.Label7)
        Me.gbVLAN.Controls.Add(Me.txtListPrice)
        Me.gbVLAN.Controls.Add(Me.Label11)
        Me.gbVLAN.Controls.Add(Me.Label12)
        Me.gbVLAN.Controls.Add(Me.txtQty)
        Me.gbVLAN.Location = New System.Drawing.Point(3, 3)
        Me.gbVLAN.Name = "gbVLAN"
        Me.gbVLAN.Size = New System.Drawing.Size(726, 86)
        Me.gbVLAN.TabIndex = 0
        Me.gbVLAN.TabStop = False
        Me.gbVLAN.Text = "Internet"
        '
        'cboVLANTerm
        '
        Me.cboVLANTerm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVLANTerm.FormattingEnabled = True
        Me.cboVLANTerm.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cboVLANTerm.Location = New System.Drawing.Point(255, 23)
        Me.cboVLANTerm.Name = "cboVLANTerm"
        Me.cboVLANTerm.Size = New System.Drawing.Size(94, 22)
        Me.cboVLANTerm.TabIndex = 3
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(183, 26)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(66, 16)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "Initial Term"
        '
        'dtpVLANStartDate
        '
        Me.dtpVLANStartDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpVLANStartDate.Location = New System.Drawing.Point(440, 23)
        Me.dtpVLANStartDate.Name = "dtpVLANStartDate"
        Me.dtpVLANStartDate.Size = New System.Drawing.Size(97, 20)
        Me.dtpVLANStartDate.TabIndex = 5
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(370, 26)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(64, 16)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "Start Date"
        '
        'txtPrice
        '
        Me.txtPrice.Location = New System.Drawing.Point(441, 53)
        Me.txtPrice.MaxLength = 15
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(96, 20)
        Me.txtPrice.TabIndex = 12
        Me.txtPrice.Text = "txtPrice"
        Me.txtPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(370, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Price"
        '
        'lblVLAN
        '
        Me.lblVLAN.BackColor = System.Drawing.Color.White
        Me.lblVLAN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLAN.Location = New System.Drawing.Point(65, 23)
        Me.lblVLAN.Name = "lblVLAN"
        Me.lblVLAN.Size = New System.Drawing.Size(112, 20)
        Me.lblVLAN.TabIndex = 1
        Me.lblVLAN.Text = "lblVLAN"
        '
        'btnSearchItem
        '
        Me.btnSearchItem.Image = CType(resources.GetObject("btnSearchItem.Image"), System.Drawing.Image)
        Me.btnSearchItem.Location = New System.Drawing.Point(153, 53)
        Me.btnSearchItem.Name = "btnSearchItem"
        Me.btnSearchItem.Size = New System.Drawing.Size(24, 20)
        Me.btnSearchItem.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Item"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtItem
        '
        Me.txtItem.BackColor = System.Drawing.Color.White
        Me.txtItem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtItem.Location = New System.Drawing.Point(65, 53)
        Me.txtItem.MaxLength = 20
        Me.txtItem.Name = "txtItem"
        Me.txtItem.Size = New System.Drawing.Size(88, 20)
        Me.txtItem.TabIndex = 7
        Me.txtItem.Text = "txtItem"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 16)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "VLAN"
        '
        'txtListPrice
        '
        Me.txtListPrice.BackColor = System.Drawing.Color.White
        Me.txtListPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtListPrice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtListPrice.Location = New System.Drawing.Point(255, 53)
        Me.txtListPrice.Name = "txtListPrice"
        Me.txtListPrice.ReadOnly = True
        Me.txtListPrice.Size = New System.Drawing.Size(94, 20)
        Me.txtListPrice.TabIndex = 10
        Me.txtListPrice.TabStop = False
        Me.txtListPrice.Text = "txtListPrice"
        Me.txtListPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(183, 55)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 16)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "List Price"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(559, 55)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 16)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Quantity"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(637, 53)
        Me.txtQty.MaxLength = 3
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(81, 20)
        Me.txtQty.TabIndex = 14
        Me.txtQty.Text = "txtQty"
        Me.txtQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(546, 326)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 717
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 356)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(733, 20)
        Me.StatusBar1.TabIndex = 4
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(641, 326)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        '
        'gbVLANAllocation
        '
        Me.gbVLANAllocation.Controls.Add(Me.Label39)
        Me.gbVLANAllocation.Controls.Add(Me.Label41)
        Me.gbVLANAllocation.Controls.Add(Me.Label42)
        Me.gbVLANAllocation.Controls.Add(Me.cboVLANThird)
        Me.gbVLANAllocation.Controls.Add(Me.cboVLANSecond)
        Me.gbVLANAllocation.Controls.Add(Me.cboVLANFirst)
        Me.gbVLANAllocation.Controls.Add(Me.Label43)
        Me.gbVLANAllocation.Controls.Add(Me.Label44)
        Me.gbVLANAllocation.Controls.Add(Me.txtVLANNotes)
        Me.gbVLANAllocation.Controls.Add(Me.Label45)
        Me.gbVLANAllocation.Controls.Add(Me.Label53)
        Me.gbVLANAllocation.Controls.Add(Me.txtVLANPrice1)
        Me.gbVLANAllocation.Controls.Add(Me.txtVLANPrice2)
        Me.gbVLANAllocation.Controls.Add(Me.txtVLANPrice3)
        Me.gbVLANAllocation.Controls.Add(Me.Label57)
        Me.gbVLANAllocation.Controls.Add(Me.Label60)
        Me.gbVLANAllocation.Controls.Add(Me.Label61)
        Me.gbVLANAllocation.Controls.Add(Me.Label62)
        Me.gbVLANAllocation.Controls.Add(Me.Label74)
        Me.gbVLANAllocation.Controls.Add(Me.Label75)
        Me.gbVLANAllocation.Controls.Add(Me.Label76)
        Me.gbVLANAllocation.Controls.Add(Me.txtVLANDeal1)
        Me.gbVLANAllocation.Controls.Add(Me.txtVLANDeal2)
        Me.gbVLANAllocation.Controls.Add(Me.Label77)
        Me.gbVLANAllocation.Controls.Add(Me.txtVLANDeal3)
        Me.gbVLANAllocation.Controls.Add(Me.Label79)
        Me.gbVLANAllocation.Location = New System.Drawing.Point(3, 95)
        Me.gbVLANAllocation.Name = "gbVLANAllocation"
        Me.gbVLANAllocation.Size = New System.Drawing.Size(726, 225)
        Me.gbVLANAllocation.TabIndex = 1
        Me.gbVLANAllocation.TabStop = False
        Me.gbVLANAllocation.Text = "Recurring Charge Details"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(425, 67)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(43, 16)
        Me.Label39.TabIndex = 21
        Me.Label39.Text = "% off"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(425, 43)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(43, 16)
        Me.Label41.TabIndex = 13
        Me.Label41.Text = "% off"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(425, 20)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(43, 16)
        Me.Label42.TabIndex = 5
        Me.Label42.Text = "% off"
        '
        'cboVLANThird
        '
        Me.cboVLANThird.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVLANThird.ForeColor = System.Drawing.Color.Black
        Me.cboVLANThird.FormattingEnabled = True
        Me.cboVLANThird.Location = New System.Drawing.Point(149, 69)
        Me.cboVLANThird.Name = "cboVLANThird"
        Me.cboVLANThird.Size = New System.Drawing.Size(64, 22)
        Me.cboVLANThird.TabIndex = 17
        Me.cboVLANThird.Tag = "3"
        '
        'cboVLANSecond
        '
        Me.cboVLANSecond.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVLANSecond.ForeColor = System.Drawing.Color.Black
        Me.cboVLANSecond.FormattingEnabled = True
        Me.cboVLANSecond.Location = New System.Drawing.Point(149, 44)
        Me.cboVLANSecond.Name = "cboVLANSecond"
        Me.cboVLANSecond.Size = New System.Drawing.Size(64, 22)
        Me.cboVLANSecond.TabIndex = 9
        Me.cboVLANSecond.Tag = "2"
        '
        'cboVLANFirst
        '
        Me.cboVLANFirst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVLANFirst.ForeColor = System.Drawing.Color.Black
        Me.cboVLANFirst.FormattingEnabled = True
        Me.cboVLANFirst.Location = New System.Drawing.Point(149, 19)
        Me.cboVLANFirst.Name = "cboVLANFirst"
        Me.cboVLANFirst.Size = New System.Drawing.Size(64, 22)
        Me.cboVLANFirst.TabIndex = 1
        Me.cboVLANFirst.Tag = "1"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(487, 67)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(50, 16)
        Me.Label43.TabIndex = 22
        Me.Label43.Text = "Charge"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(487, 43)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(45, 16)
        Me.Label44.TabIndex = 14
        Me.Label44.Text = "Charge"
        '
        'txtVLANNotes
        '
        Me.txtVLANNotes.Location = New System.Drawing.Point(11, 114)
        Me.txtVLANNotes.MaxLength = 200
        Me.txtVLANNotes.Multiline = True
        Me.txtVLANNotes.Name = "txtVLANNotes"
        Me.txtVLANNotes.Size = New System.Drawing.Size(707, 105)
        Me.txtVLANNotes.TabIndex = 24
        Me.txtVLANNotes.Text = "txtVLANNotes"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(487, 20)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(44, 16)
        Me.Label45.TabIndex = 6
        Me.Label45.Text = "Charge"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(10, 94)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(520, 16)
        Me.Label53.TabIndex = 25
        Me.Label53.Text = "Notes  "
        '
        'txtVLANPrice1
        '
        Me.txtVLANPrice1.Location = New System.Drawing.Point(537, 17)
        Me.txtVLANPrice1.MaxLength = 15
        Me.txtVLANPrice1.Name = "txtVLANPrice1"
        Me.txtVLANPrice1.ReadOnly = True
        Me.txtVLANPrice1.Size = New System.Drawing.Size(81, 20)
        Me.txtVLANPrice1.TabIndex = 7
        Me.txtVLANPrice1.TabStop = False
        Me.txtVLANPrice1.Text = "txtVLANPrice1"
        Me.txtVLANPrice1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVLANPrice2
        '
        Me.txtVLANPrice2.Location = New System.Drawing.Point(537, 41)
        Me.txtVLANPrice2.MaxLength = 15
        Me.txtVLANPrice2.Name = "txtVLANPrice2"
        Me.txtVLANPrice2.ReadOnly = True
        Me.txtVLANPrice2.Size = New System.Drawing.Size(81, 20)
        Me.txtVLANPrice2.TabIndex = 15
        Me.txtVLANPrice2.TabStop = False
        Me.txtVLANPrice2.Text = "txtVLANPrice2"
        Me.txtVLANPrice2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVLANPrice3
        '
        Me.txtVLANPrice3.Location = New System.Drawing.Point(537, 65)
        Me.txtVLANPrice3.MaxLength = 15
        Me.txtVLANPrice3.Name = "txtVLANPrice3"
        Me.txtVLANPrice3.ReadOnly = True
        Me.txtVLANPrice3.Size = New System.Drawing.Size(81, 20)
        Me.txtVLANPrice3.TabIndex = 23
        Me.txtVLANPrice3.TabStop = False
        Me.txtVLANPrice3.Text = "txtVLANPrice3"
        Me.txtVLANPrice3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(288, 43)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(61, 16)
        Me.Label57.TabIndex = 11
        Me.Label57.Text = "Discount"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(12, 24)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(112, 16)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "Length of First Period"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(12, 48)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(136, 16)
        Me.Label61.TabIndex = 8
        Me.Label61.Text = "Length of Second Period"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(12, 72)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(120, 16)
        Me.Label62.TabIndex = 16
        Me.Label62.Text = "Length of third Period"
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(221, 20)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(50, 16)
        Me.Label74.TabIndex = 2
        Me.Label74.Text = "Month(s)"
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(221, 44)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(64, 16)
        Me.Label75.TabIndex = 10
        Me.Label75.Text = "Month(s)"
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(221, 68)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(50, 16)
        Me.Label76.TabIndex = 18
        Me.Label76.Text = "Month(s)"
        '
        'txtVLANDeal1
        '
        Me.txtVLANDeal1.ForeColor = System.Drawing.Color.Black
        Me.txtVLANDeal1.Location = New System.Drawing.Point(355, 17)
        Me.txtVLANDeal1.MaxLength = 5
        Me.txtVLANDeal1.Name = "txtVLANDeal1"
        Me.txtVLANDeal1.Size = New System.Drawing.Size(64, 20)
        Me.txtVLANDeal1.TabIndex = 4
        Me.txtVLANDeal1.Tag = "1"
        Me.txtVLANDeal1.Text = "txtVLANDeal1"
        Me.txtVLANDeal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVLANDeal2
        '
        Me.txtVLANDeal2.ForeColor = System.Drawing.Color.Black
        Me.txtVLANDeal2.Location = New System.Drawing.Point(355, 41)
        Me.txtVLANDeal2.MaxLength = 5
        Me.txtVLANDeal2.Name = "txtVLANDeal2"
        Me.txtVLANDeal2.Size = New System.Drawing.Size(64, 20)
        Me.txtVLANDeal2.TabIndex = 12
        Me.txtVLANDeal2.Tag = "2"
        Me.txtVLANDeal2.Text = "txtVLANDeal2"
        Me.txtVLANDeal2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(288, 19)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(61, 16)
        Me.Label77.TabIndex = 3
        Me.Label77.Text = "Discount"
        '
        'txtVLANDeal3
        '
        Me.txtVLANDeal3.ForeColor = System.Drawing.Color.Black
        Me.txtVLANDeal3.Location = New System.Drawing.Point(355, 65)
        Me.txtVLANDeal3.MaxLength = 5
        Me.txtVLANDeal3.Name = "txtVLANDeal3"
        Me.txtVLANDeal3.Size = New System.Drawing.Size(64, 20)
        Me.txtVLANDeal3.TabIndex = 20
        Me.txtVLANDeal3.Tag = "3"
        Me.txtVLANDeal3.Text = "txtVLANDeal3"
        Me.txtVLANDeal3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(288, 67)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(61, 16)
        Me.Label79.TabIndex = 19
        Me.Label79.Text = "Discount"
        '
        'frmProposedVLANAllocation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(733, 376)
        Me.Controls.Add(Me.gbVLANAllocation)
        Me.Controls.Add(Me.gbVLAN)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProposedVLANAllocation"
        Me.Text = "O.T.I.I.S - Proposed VLAN Allocation"
        Me.gbVLAN.ResumeLayout(False)
        Me.gbVLAN.PerformLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbVLANAllocation.ResumeLayout(False)
        Me.gbVLANAllocation.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbVLAN As System.Windows.Forms.GroupBox
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtListPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents btnSearchItem As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblVLAN As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtItem As System.Windows.Forms.TextBox
    Friend WithEvents gbVLANAllocation As System.Windows.Forms.GroupBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents cboVLANThird As System.Windows.Forms.ComboBox
    Friend WithEvents cboVLANSecond As System.Windows.Forms.ComboBox
    Friend WithEvents cboVLANFirst As System.Windows.Forms.ComboBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtVLANNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txtVLANPrice1 As System.Windows.Forms.TextBox
    Friend WithEvents txtVLANPrice2 As System.Windows.Forms.TextBox
    Friend WithEvents txtVLANPrice3 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents txtVLANDeal1 As System.Windows.Forms.TextBox
    Friend WithEvents txtVLANDeal2 As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents txtVLANDeal3 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents cboVLANTerm As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents dtpVLANStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label28 As System.Windows.Forms.Label
End Class
