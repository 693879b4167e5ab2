<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConcurrentData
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
    Friend WithEvents picServer As System.Windows.Forms.PictureBox
    Friend WithEvents picClient1 As System.Windows.Forms.PictureBox
    Friend WithEvents picClient2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPC As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblOriginal As System.Windows.Forms.Label
    Friend WithEvents lblOriginalMe As System.Windows.Forms.Label
    Friend WithEvents lblOriginalOther As System.Windows.Forms.Label
    Friend WithEvents lblCurrentMe As System.Windows.Forms.Label
    Friend WithEvents lblOriginalMe2 As System.Windows.Forms.Label
    Friend WithEvents lblOriginalOther2 As System.Windows.Forms.Label
    Friend WithEvents lblCurrentOther As System.Windows.Forms.Label
    Friend WithEvents lblCurrentOther2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOtherUser As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents txtDataTable As System.Windows.Forms.TextBox
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents picInfo As System.Windows.Forms.PictureBox
    Friend WithEvents cboConcurrentCell As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCurrentMe2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboPKCell As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents picError As System.Windows.Forms.PictureBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConcurrentData))
        Me.picServer = New System.Windows.Forms.PictureBox
        Me.picClient1 = New System.Windows.Forms.PictureBox
        Me.picClient2 = New System.Windows.Forms.PictureBox
        Me.lblPC = New System.Windows.Forms.Label
        Me.lblOtherUser = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblOriginal = New System.Windows.Forms.Label
        Me.lblOriginalMe = New System.Windows.Forms.Label
        Me.lblOriginalOther = New System.Windows.Forms.Label
        Me.lblCurrentMe = New System.Windows.Forms.Label
        Me.lblOriginalMe2 = New System.Windows.Forms.Label
        Me.lblOriginalOther2 = New System.Windows.Forms.Label
        Me.lblCurrentOther = New System.Windows.Forms.Label
        Me.lblCurrentOther2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.txtDataTable = New System.Windows.Forms.TextBox
        Me.picError = New System.Windows.Forms.PictureBox
        Me.lblMsg = New System.Windows.Forms.Label
        Me.picInfo = New System.Windows.Forms.PictureBox
        Me.cboConcurrentCell = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblCurrentMe2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cboPKCell = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.picServer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picClient1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picClient2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'picServer
        '
        Me.picServer.Image = CType(resources.GetObject("picServer.Image"), System.Drawing.Image)
        Me.picServer.Location = New System.Drawing.Point(24, 40)
        Me.picServer.Name = "picServer"
        Me.picServer.Size = New System.Drawing.Size(56, 56)
        Me.picServer.TabIndex = 1
        Me.picServer.TabStop = False
        '
        'picClient1
        '
        Me.picClient1.Image = CType(resources.GetObject("picClient1.Image"), System.Drawing.Image)
        Me.picClient1.Location = New System.Drawing.Point(400, 40)
        Me.picClient1.Name = "picClient1"
        Me.picClient1.Size = New System.Drawing.Size(56, 56)
        Me.picClient1.TabIndex = 2
        Me.picClient1.TabStop = False
        '
        'picClient2
        '
        Me.picClient2.Image = CType(resources.GetObject("picClient2.Image"), System.Drawing.Image)
        Me.picClient2.Location = New System.Drawing.Point(384, 160)
        Me.picClient2.Name = "picClient2"
        Me.picClient2.Size = New System.Drawing.Size(56, 48)
        Me.picClient2.TabIndex = 3
        Me.picClient2.TabStop = False
        '
        'lblPC
        '
        Me.lblPC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblPC.Location = New System.Drawing.Point(400, 16)
        Me.lblPC.Name = "lblPC"
        Me.lblPC.Size = New System.Drawing.Size(240, 16)
        Me.lblPC.TabIndex = 4
        Me.lblPC.Text = "lblPC"
        '
        'lblOtherUser
        '
        Me.lblOtherUser.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherUser.ForeColor = System.Drawing.Color.Teal
        Me.lblOtherUser.Location = New System.Drawing.Point(376, 128)
        Me.lblOtherUser.Name = "lblOtherUser"
        Me.lblOtherUser.Size = New System.Drawing.Size(216, 16)
        Me.lblOtherUser.TabIndex = 5
        Me.lblOtherUser.Text = "lblOtherUser"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(104, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(296, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "------------------------------------------------------------------>"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "O.T.I.I.S Server"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(104, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(272, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "---------------------------------------------------------------->"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(112, 208)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(256, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "<--------------------------------------------------------------"
        '
        'lblOriginal
        '
        Me.lblOriginal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOriginal.ForeColor = System.Drawing.Color.Green
        Me.lblOriginal.Location = New System.Drawing.Point(16, 112)
        Me.lblOriginal.Name = "lblOriginal"
        Me.lblOriginal.Size = New System.Drawing.Size(272, 24)
        Me.lblOriginal.TabIndex = 10
        Me.lblOriginal.Text = "lblOriginal"
        '
        'lblOriginalMe
        '
        Me.lblOriginalMe.ForeColor = System.Drawing.Color.Green
        Me.lblOriginalMe.Location = New System.Drawing.Point(128, 16)
        Me.lblOriginalMe.Name = "lblOriginalMe"
        Me.lblOriginalMe.Size = New System.Drawing.Size(240, 16)
        Me.lblOriginalMe.TabIndex = 11
        Me.lblOriginalMe.Text = "lblOriginalMe"
        Me.lblOriginalMe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOriginalOther
        '
        Me.lblOriginalOther.ForeColor = System.Drawing.Color.Green
        Me.lblOriginalOther.Location = New System.Drawing.Point(112, 144)
        Me.lblOriginalOther.Name = "lblOriginalOther"
        Me.lblOriginalOther.Size = New System.Drawing.Size(248, 16)
        Me.lblOriginalOther.TabIndex = 12
        Me.lblOriginalOther.Text = "lblOriginalOther"
        Me.lblOriginalOther.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurrentMe
        '
        Me.lblCurrentMe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCurrentMe.Location = New System.Drawing.Point(464, 112)
        Me.lblCurrentMe.Name = "lblCurrentMe"
        Me.lblCurrentMe.Size = New System.Drawing.Size(224, 16)
        Me.lblCurrentMe.TabIndex = 13
        Me.lblCurrentMe.Text = "lblCurrentMe"
        '
        'lblOriginalMe2
        '
        Me.lblOriginalMe2.ForeColor = System.Drawing.Color.Green
        Me.lblOriginalMe2.Location = New System.Drawing.Point(464, 64)
        Me.lblOriginalMe2.Name = "lblOriginalMe2"
        Me.lblOriginalMe2.Size = New System.Drawing.Size(232, 16)
        Me.lblOriginalMe2.TabIndex = 15
        Me.lblOriginalMe2.Text = "lblOriginalMe2"
        '
        'lblOriginalOther2
        '
        Me.lblOriginalOther2.ForeColor = System.Drawing.Color.Green
        Me.lblOriginalOther2.Location = New System.Drawing.Point(464, 176)
        Me.lblOriginalOther2.Name = "lblOriginalOther2"
        Me.lblOriginalOther2.Size = New System.Drawing.Size(240, 16)
        Me.lblOriginalOther2.TabIndex = 16
        Me.lblOriginalOther2.Text = "lblOriginalOther2"
        '
        'lblCurrentOther
        '
        Me.lblCurrentOther.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCurrentOther.Location = New System.Drawing.Point(464, 216)
        Me.lblCurrentOther.Name = "lblCurrentOther"
        Me.lblCurrentOther.Size = New System.Drawing.Size(240, 16)
        Me.lblCurrentOther.TabIndex = 17
        Me.lblCurrentOther.Text = "lblCurrentOther"
        '
        'lblCurrentOther2
        '
        Me.lblCurrentOther2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentOther2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCurrentOther2.Location = New System.Drawing.Point(16, 176)
        Me.lblCurrentOther2.Name = "lblCurrentOther2"
        Me.lblCurrentOther2.Size = New System.Drawing.Size(272, 24)
        Me.lblCurrentOther2.TabIndex = 18
        Me.lblCurrentOther2.Text = "lblCurrentOther2"
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(208, 16)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Topic "
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(432, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(280, 16)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Data Affected"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(128, 56)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(256, 32)
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(592, 330)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(112, 24)
        Me.btnCancel.TabIndex = 26
        Me.btnCancel.Text = "Close"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 359)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(714, 16)
        Me.StatusBar1.TabIndex = 27
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 698
        '
        'txtDataTable
        '
        Me.txtDataTable.BackColor = System.Drawing.Color.White
        Me.txtDataTable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDataTable.Location = New System.Drawing.Point(0, 16)
        Me.txtDataTable.Name = "txtDataTable"
        Me.txtDataTable.ReadOnly = True
        Me.txtDataTable.Size = New System.Drawing.Size(208, 20)
        Me.txtDataTable.TabIndex = 28
        Me.txtDataTable.TabStop = False
        Me.txtDataTable.Text = "txtDataTable"
        '
        'picError
        '
        Me.picError.Image = CType(resources.GetObject("picError.Image"), System.Drawing.Image)
        Me.picError.Location = New System.Drawing.Point(88, 56)
        Me.picError.Name = "picError"
        Me.picError.Size = New System.Drawing.Size(32, 32)
        Me.picError.TabIndex = 30
        Me.picError.TabStop = False
        '
        'lblMsg
        '
        Me.lblMsg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(64, 48)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(648, 32)
        Me.lblMsg.TabIndex = 31
        Me.lblMsg.Text = "lblMsg"
        '
        'picInfo
        '
        Me.picInfo.Image = CType(resources.GetObject("picInfo.Image"), System.Drawing.Image)
        Me.picInfo.Location = New System.Drawing.Point(16, 48)
        Me.picInfo.Name = "picInfo"
        Me.picInfo.Size = New System.Drawing.Size(32, 32)
        Me.picInfo.TabIndex = 32
        Me.picInfo.TabStop = False
        '
        'cboConcurrentCell
        '
        Me.cboConcurrentCell.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboConcurrentCell.Location = New System.Drawing.Point(432, 16)
        Me.cboConcurrentCell.Name = "cboConcurrentCell"
        Me.cboConcurrentCell.Size = New System.Drawing.Size(280, 22)
        Me.cboConcurrentCell.TabIndex = 33
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblCurrentMe2)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.picError)
        Me.GroupBox1.Controls.Add(Me.lblCurrentOther2)
        Me.GroupBox1.Controls.Add(Me.lblCurrentOther)
        Me.GroupBox1.Controls.Add(Me.lblOriginalOther2)
        Me.GroupBox1.Controls.Add(Me.lblOriginalMe2)
        Me.GroupBox1.Controls.Add(Me.lblCurrentMe)
        Me.GroupBox1.Controls.Add(Me.lblOriginalOther)
        Me.GroupBox1.Controls.Add(Me.lblOriginalMe)
        Me.GroupBox1.Controls.Add(Me.lblOriginal)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lblOtherUser)
        Me.GroupBox1.Controls.Add(Me.lblPC)
        Me.GroupBox1.Controls.Add(Me.picClient2)
        Me.GroupBox1.Controls.Add(Me.picClient1)
        Me.GroupBox1.Controls.Add(Me.picServer)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(712, 240)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(448, 200)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 16)
        Me.Label14.TabIndex = 44
        Me.Label14.Text = "Data Modified to:"
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.Green
        Me.Label13.Location = New System.Drawing.Point(448, 160)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 16)
        Me.Label13.TabIndex = 43
        Me.Label13.Text = "Orignal Data Downloaded: "
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(456, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 16)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "Data modified to : "
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.Green
        Me.Label11.Location = New System.Drawing.Point(456, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(160, 16)
        Me.Label11.TabIndex = 41
        Me.Label11.Text = "Orignal Data Downloaded: "
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Green
        Me.Label9.Location = New System.Drawing.Point(8, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(152, 16)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "Orignal Data:"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(200, 208)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 16)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Data has been saved"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurrentMe2
        '
        Me.lblCurrentMe2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCurrentMe2.Location = New System.Drawing.Point(200, 56)
        Me.lblCurrentMe2.Name = "lblCurrentMe2"
        Me.lblCurrentMe2.Size = New System.Drawing.Size(80, 24)
        Me.lblCurrentMe2.TabIndex = 37
        Me.lblCurrentMe2.Text = "lblCurrentMe2"
        Me.lblCurrentMe2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(8, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 16)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Current Data:"
        '
        'cboPKCell
        '
        Me.cboPKCell.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPKCell.Location = New System.Drawing.Point(208, 16)
        Me.cboPKCell.Name = "cboPKCell"
        Me.cboPKCell.Size = New System.Drawing.Size(224, 22)
        Me.cboPKCell.TabIndex = 37
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(208, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(224, 16)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "Identifier"
        '
        'frmConcurrentData
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(714, 375)
        Me.Controls.Add(Me.cboPKCell)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cboConcurrentCell)
        Me.Controls.Add(Me.picInfo)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.txtDataTable)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConcurrentData"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "O.T.I.I.S - Concurrent Data Update Detected -"
        CType(Me.picServer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picClient1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picClient2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
