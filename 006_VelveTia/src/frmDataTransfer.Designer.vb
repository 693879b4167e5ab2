Partial Class frmDataTransfer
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

    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents picPC As System.Windows.Forms.PictureBox
    Friend WithEvents picServer As System.Windows.Forms.PictureBox
    Friend WithEvents picUpload As System.Windows.Forms.PictureBox
    Friend WithEvents picDownload As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDataTransfer))
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.picPC = New System.Windows.Forms.PictureBox
        Me.picServer = New System.Windows.Forms.PictureBox
        Me.picUpload = New System.Windows.Forms.PictureBox
        Me.picDownload = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 69)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(344, 16)
        Me.StatusBar1.TabIndex = 0
        Me.StatusBar1.Text = "StatusBar1"
        '
        'picPC
        '
        Me.picPC.Image = CType(resources.GetObject("picPC.Image"), System.Drawing.Image)
        Me.picPC.Location = New System.Drawing.Point(8, 8)
        Me.picPC.Name = "picPC"
        Me.picPC.Size = New System.Drawing.Size(50, 50)
        Me.picPC.TabIndex = 1
        Me.picPC.TabStop = False
        '
        'picServer
        '
        Me.picServer.Image = CType(resources.GetObject("picServer.Image"), System.Drawing.Image)
        Me.picServer.Location = New System.Drawing.Point(288, 8)
        Me.picServer.Name = "picServer"
        Me.picServer.Size = New System.Drawing.Size(50, 50)
        Me.picServer.TabIndex = 2
        Me.picServer.TabStop = False
        '
        'picUpload
        '
        Me.picUpload.Image = CType(resources.GetObject("picUpload.Image"), System.Drawing.Image)
        Me.picUpload.Location = New System.Drawing.Point(64, 8)
        Me.picUpload.Name = "picUpload"
        Me.picUpload.Size = New System.Drawing.Size(200, 50)
        Me.picUpload.TabIndex = 3
        Me.picUpload.TabStop = False
        '
        'picDownload
        '
        Me.picDownload.Image = CType(resources.GetObject("picDownload.Image"), System.Drawing.Image)
        Me.picDownload.Location = New System.Drawing.Point(64, 8)
        Me.picDownload.Name = "picDownload"
        Me.picDownload.Size = New System.Drawing.Size(224, 50)
        Me.picDownload.TabIndex = 4
        Me.picDownload.TabStop = False
        '
        'frmDataTransfer
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(344, 85)
        Me.ControlBox = False
        Me.Controls.Add(Me.picDownload)
        Me.Controls.Add(Me.picUpload)
        Me.Controls.Add(Me.picServer)
        Me.Controls.Add(Me.picPC)
        Me.Controls.Add(Me.StatusBar1)
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDataTransfer"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Please wait..."
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
End Class
