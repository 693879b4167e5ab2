<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegisterPhone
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

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtExtension As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtClient As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnSearchClient As System.Windows.Forms.Button
    Friend WithEvents txtMobile As System.Windows.Forms.TextBox
    Friend WithEvents txtHome As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboContact As System.Windows.Forms.ComboBox
    Friend WithEvents gbOrg As System.Windows.Forms.GroupBox
    Friend WithEvents gbCon As System.Windows.Forms.GroupBox
    Friend WithEvents chkRegWorksmart As System.Windows.Forms.CheckBox
    Friend WithEvents txtStatus As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegisterPhone))
        Me.txtExtension = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.gbOrg = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtNote = New System.Windows.Forms.TextBox
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtClient = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnSearchClient = New System.Windows.Forms.Button
        Me.chkRegWorksmart = New System.Windows.Forms.CheckBox
        Me.gbCon = New System.Windows.Forms.GroupBox
        Me.txtStatus = New System.Windows.Forms.TextBox
        Me.txtMobile = New System.Windows.Forms.TextBox
        Me.txtHome = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboContact = New System.Windows.Forms.ComboBox
        DirectCast(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbOrg.SuspendLayout()
        Me.gbCon.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtExtension
        '
        Me.txtExtension.BackColor = System.Drawing.Color.White
        Me.txtExtension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtExtension.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtExtension.Location = New System.Drawing.Point(0, 16)
        Me.txtExtension.MaxLength = 6
        Me.txtExtension.Name = "txtExtension"
        Me.txtExtension.Size = New System.Drawing.Size(96, 20)
        Me.txtExtension.TabIndex = 15
        Me.txtExtension.Text = "txtExtension"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Extension "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(328, 412)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 25
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(232, 412)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 24
        Me.btnOK.Text = "Register"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 441)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(424, 20)
        Me.StatusBar1.TabIndex = 23
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 408
        '
        'gbOrg
        '
        Me.gbOrg.Controls.Add(Me.Label17)
        Me.gbOrg.Controls.Add(Me.txtNote)
        Me.gbOrg.Controls.Add(Me.txtCompanyName)
        Me.gbOrg.Controls.Add(Me.Label22)
        Me.gbOrg.Location = New System.Drawing.Point(0, 64)
        Me.gbOrg.Name = "gbOrg"
        Me.gbOrg.Size = New System.Drawing.Size(424, 184)
        Me.gbOrg.TabIndex = 81
        Me.gbOrg.TabStop = False
        Me.gbOrg.Text = "Call Answering"
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(8, 56)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(408, 16)
        Me.Label17.TabIndex = 107
        Me.Label17.Text = "Manage Call Answering (Scratch Pad)"
        '
        'txtNote
        '
        Me.txtNote.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtNote.Location = New System.Drawing.Point(8, 72)
        Me.txtNote.MaxLength = 1000
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(408, 104)
        Me.txtNote.TabIndex = 106
        Me.txtNote.Text = "txtNote"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BackColor = System.Drawing.SystemColors.Window
        Me.txtCompanyName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtCompanyName.Location = New System.Drawing.Point(8, 32)
        Me.txtCompanyName.MaxLength = 100
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(408, 20)
        Me.txtCompanyName.TabIndex = 105
        Me.txtCompanyName.Text = "txtCompanyName"
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(8, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(408, 16)
        Me.Label22.TabIndex = 108
        Me.Label22.Text = "Company Name in WorkSmart"
        '
        'txtClient
        '
        Me.txtClient.BackColor = System.Drawing.Color.White
        Me.txtClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClient.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtClient.Location = New System.Drawing.Point(96, 16)
        Me.txtClient.MaxLength = 6
        Me.txtClient.Name = "txtClient"
        Me.txtClient.Size = New System.Drawing.Size(80, 20)
        Me.txtClient.TabIndex = 83
        Me.txtClient.Text = "txtClient"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(96, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "Client Code"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSearchClient
        '
        Me.btnSearchClient.Image = CType(resources.GetObject("btnSearchClient.Image"), System.Drawing.Image)
        Me.btnSearchClient.Location = New System.Drawing.Point(176, 16)
        Me.btnSearchClient.Name = "btnSearchClient"
        Me.btnSearchClient.Size = New System.Drawing.Size(24, 20)
        Me.btnSearchClient.TabIndex = 84
        '
        'chkRegWorksmart
        '
        Me.chkRegWorksmart.Location = New System.Drawing.Point(8, 40)
        Me.chkRegWorksmart.Name = "chkRegWorksmart"
        Me.chkRegWorksmart.Size = New System.Drawing.Size(184, 16)
        Me.chkRegWorksmart.TabIndex = 82
        Me.chkRegWorksmart.Text = "Also register WorkSmart Details"
        '
        'gbCon
        '
        Me.gbCon.Controls.Add(Me.txtStatus)
        Me.gbCon.Controls.Add(Me.txtMobile)
        Me.gbCon.Controls.Add(Me.txtHome)
        Me.gbCon.Controls.Add(Me.Label24)
        Me.gbCon.Controls.Add(Me.Label23)
        Me.gbCon.Controls.Add(Me.Label7)
        Me.gbCon.Location = New System.Drawing.Point(0, 256)
        Me.gbCon.Name = "gbCon"
        Me.gbCon.Size = New System.Drawing.Size(424, 152)
        Me.gbCon.TabIndex = 83
        Me.gbCon.TabStop = False
        Me.gbCon.Text = "Default Call Transferring"
        '
        'txtStatus
        '
        Me.txtStatus.Location = New System.Drawing.Point(8, 72)
        Me.txtStatus.MaxLength = 300
        Me.txtStatus.Multiline = True
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(408, 72)
        Me.txtStatus.TabIndex = 126
        Me.txtStatus.Text = "txtStatus"
        '
        'txtMobile
        '
        Me.txtMobile.Location = New System.Drawing.Point(208, 32)
        Me.txtMobile.MaxLength = 100
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.Size = New System.Drawing.Size(208, 20)
        Me.txtMobile.TabIndex = 125
        Me.txtMobile.Text = "txtMobile"
        '
        'txtHome
        '
        Me.txtHome.Location = New System.Drawing.Point(8, 32)
        Me.txtHome.MaxLength = 100
        Me.txtHome.Name = "txtHome"
        Me.txtHome.Size = New System.Drawing.Size(200, 20)
        Me.txtHome.TabIndex = 124
        Me.txtHome.Text = "txtHome"
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(8, 56)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(408, 16)
        Me.Label24.TabIndex = 129
        Me.Label24.Text = "Your Status / Notes"
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(208, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(208, 16)
        Me.Label23.TabIndex = 128
        Me.Label23.Text = "Mobile "
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(8, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 16)
        Me.Label7.TabIndex = 127
        Me.Label7.Text = "Work Tel"
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(200, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(224, 16)
        Me.Label5.TabIndex = 130
        Me.Label5.Text = "Contact Person"
        '
        'cboContact
        '
        Me.cboContact.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboContact.Location = New System.Drawing.Point(200, 16)
        Me.cboContact.Name = "cboContact"
        Me.cboContact.Size = New System.Drawing.Size(224, 21)
        Me.cboContact.TabIndex = 133
        '
        'frmRegisterPhone
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(424, 461)
        Me.Controls.Add(Me.gbCon)
        Me.Controls.Add(Me.chkRegWorksmart)
        Me.Controls.Add(Me.gbOrg)
        Me.Controls.Add(Me.txtExtension)
        Me.Controls.Add(Me.txtClient)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSearchClient)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cboContact)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRegisterPhone"
        Me.Text = "O.T.I.I.S - Manage Phone Extension -"
        DirectCast(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbOrg.ResumeLayout(False)
        Me.gbOrg.PerformLayout()
        Me.gbCon.ResumeLayout(False)
        Me.gbCon.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
