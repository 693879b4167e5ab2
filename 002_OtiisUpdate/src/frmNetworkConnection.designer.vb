<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNetworkConnection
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNetworkConnection))
        Me.lblTitle = New System.Windows.Forms.Label
        Me.gbDownloadStatistics = New System.Windows.Forms.GroupBox
        Me.lblDownloadTimeResult = New System.Windows.Forms.Label
        Me.lblDownloadTime = New System.Windows.Forms.Label
        Me.lblMaxDownloadSpeedResult = New System.Windows.Forms.Label
        Me.lblMinDownloadSpeedResult = New System.Windows.Forms.Label
        Me.lblAverageDownloadSpeedResult = New System.Windows.Forms.Label
        Me.lblDownLoadSizeResult = New System.Windows.Forms.Label
        Me.lblMaxDownloadSpeed = New System.Windows.Forms.Label
        Me.lblMinDownloadSpeed = New System.Windows.Forms.Label
        Me.lblAverageDownloadSpeed = New System.Windows.Forms.Label
        Me.lblDownloadSize = New System.Windows.Forms.Label
        Me.gbConnectionProperties = New System.Windows.Forms.GroupBox
        Me.pnlNetworkConnectionDescription = New System.Windows.Forms.Panel
        Me.ucNetworkMeter = New NetworkMeter
        Me.lblNetworkStatus = New System.Windows.Forms.Label
        Me.lblResult = New System.Windows.Forms.Label
        Me.lblPropertiesSpeedResult = New System.Windows.Forms.Label
        Me.lblPropertiesSpeed = New System.Windows.Forms.Label
        Me.tbNetworkStatusDescription = New System.Windows.Forms.TextBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.gbDownloadStatistics.SuspendLayout()
        Me.gbConnectionProperties.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(2, 10)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(257, 19)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Network Connection Information"
        '
        'gbDownloadStatistics
        '
        Me.gbDownloadStatistics.Controls.Add(Me.lblDownloadTimeResult)
        Me.gbDownloadStatistics.Controls.Add(Me.lblDownloadTime)
        Me.gbDownloadStatistics.Controls.Add(Me.lblMaxDownloadSpeedResult)
        Me.gbDownloadStatistics.Controls.Add(Me.lblMinDownloadSpeedResult)
        Me.gbDownloadStatistics.Controls.Add(Me.lblAverageDownloadSpeedResult)
        Me.gbDownloadStatistics.Controls.Add(Me.lblDownLoadSizeResult)
        Me.gbDownloadStatistics.Controls.Add(Me.lblMaxDownloadSpeed)
        Me.gbDownloadStatistics.Controls.Add(Me.lblMinDownloadSpeed)
        Me.gbDownloadStatistics.Controls.Add(Me.lblAverageDownloadSpeed)
        Me.gbDownloadStatistics.Controls.Add(Me.lblDownloadSize)
        Me.gbDownloadStatistics.Location = New System.Drawing.Point(6, 40)
        Me.gbDownloadStatistics.Name = "gbDownloadStatistics"
        Me.gbDownloadStatistics.Size = New System.Drawing.Size(386, 99)
        Me.gbDownloadStatistics.TabIndex = 1
        Me.gbDownloadStatistics.TabStop = False
        Me.gbDownloadStatistics.Text = "Download Statistics"
        '
        'lblDownloadTimeResult
        '
        Me.lblDownloadTimeResult.AutoSize = True
        Me.lblDownloadTimeResult.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDownloadTimeResult.Location = New System.Drawing.Point(115, 46)
        Me.lblDownloadTimeResult.Name = "lblDownloadTimeResult"
        Me.lblDownloadTimeResult.Size = New System.Drawing.Size(27, 14)
        Me.lblDownloadTimeResult.TabIndex = 9
        Me.lblDownloadTimeResult.Text = "Sec"
        '
        'lblDownloadTime
        '
        Me.lblDownloadTime.AutoSize = True
        Me.lblDownloadTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDownloadTime.Location = New System.Drawing.Point(5, 46)
        Me.lblDownloadTime.Name = "lblDownloadTime"
        Me.lblDownloadTime.Size = New System.Drawing.Size(84, 14)
        Me.lblDownloadTime.TabIndex = 8
        Me.lblDownloadTime.Text = "Elapsed Time:"
        '
        'lblMaxDownloadSpeedResult
        '
        Me.lblMaxDownloadSpeedResult.AutoSize = True
        Me.lblMaxDownloadSpeedResult.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxDownloadSpeedResult.Location = New System.Drawing.Point(280, 24)
        Me.lblMaxDownloadSpeedResult.Name = "lblMaxDownloadSpeedResult"
        Me.lblMaxDownloadSpeedResult.Size = New System.Drawing.Size(44, 14)
        Me.lblMaxDownloadSpeedResult.TabIndex = 7
        Me.lblMaxDownloadSpeedResult.Text = "KB/Sec"
        '
        'lblMinDownloadSpeedResult
        '
        Me.lblMinDownloadSpeedResult.AutoSize = True
        Me.lblMinDownloadSpeedResult.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinDownloadSpeedResult.Location = New System.Drawing.Point(280, 46)
        Me.lblMinDownloadSpeedResult.Name = "lblMinDownloadSpeedResult"
        Me.lblMinDownloadSpeedResult.Size = New System.Drawing.Size(44, 14)
        Me.lblMinDownloadSpeedResult.TabIndex = 6
        Me.lblMinDownloadSpeedResult.Text = "KB/Sec"
        '
        'lblAverageDownloadSpeedResult
        '
        Me.lblAverageDownloadSpeedResult.AutoSize = True
        Me.lblAverageDownloadSpeedResult.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAverageDownloadSpeedResult.Location = New System.Drawing.Point(115, 69)
        Me.lblAverageDownloadSpeedResult.Name = "lblAverageDownloadSpeedResult"
        Me.lblAverageDownloadSpeedResult.Size = New System.Drawing.Size(44, 14)
        Me.lblAverageDownloadSpeedResult.TabIndex = 5
        Me.lblAverageDownloadSpeedResult.Text = "KB/Sec"
        '
        'lblDownLoadSizeResult
        '
        Me.lblDownLoadSizeResult.AutoSize = True
        Me.lblDownLoadSizeResult.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDownLoadSizeResult.Location = New System.Drawing.Point(115, 24)
        Me.lblDownLoadSizeResult.Name = "lblDownLoadSizeResult"
        Me.lblDownLoadSizeResult.Size = New System.Drawing.Size(21, 14)
        Me.lblDownLoadSizeResult.TabIndex = 4
        Me.lblDownLoadSizeResult.Text = "KB"
        '
        'lblMaxDownloadSpeed
        '
        Me.lblMaxDownloadSpeed.AutoSize = True
        Me.lblMaxDownloadSpeed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxDownloadSpeed.Location = New System.Drawing.Point(190, 24)
        Me.lblMaxDownloadSpeed.Name = "lblMaxDownloadSpeed"
        Me.lblMaxDownloadSpeed.Size = New System.Drawing.Size(70, 14)
        Me.lblMaxDownloadSpeed.TabIndex = 3
        Me.lblMaxDownloadSpeed.Text = "Max Speed:"
        '
        'lblMinDownloadSpeed
        '
        Me.lblMinDownloadSpeed.AutoSize = True
        Me.lblMinDownloadSpeed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinDownloadSpeed.Location = New System.Drawing.Point(190, 46)
        Me.lblMinDownloadSpeed.Name = "lblMinDownloadSpeed"
        Me.lblMinDownloadSpeed.Size = New System.Drawing.Size(68, 14)
        Me.lblMinDownloadSpeed.TabIndex = 2
        Me.lblMinDownloadSpeed.Text = "Min Speed:"
        '
        'lblAverageDownloadSpeed
        '
        Me.lblAverageDownloadSpeed.AutoSize = True
        Me.lblAverageDownloadSpeed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAverageDownloadSpeed.Location = New System.Drawing.Point(6, 69)
        Me.lblAverageDownloadSpeed.Name = "lblAverageDownloadSpeed"
        Me.lblAverageDownloadSpeed.Size = New System.Drawing.Size(94, 14)
        Me.lblAverageDownloadSpeed.TabIndex = 1
        Me.lblAverageDownloadSpeed.Text = "Average Speed:"
        '
        'lblDownloadSize
        '
        Me.lblDownloadSize.AutoSize = True
        Me.lblDownloadSize.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDownloadSize.Location = New System.Drawing.Point(6, 24)
        Me.lblDownloadSize.Name = "lblDownloadSize"
        Me.lblDownloadSize.Size = New System.Drawing.Size(90, 14)
        Me.lblDownloadSize.TabIndex = 0
        Me.lblDownloadSize.Text = "Download Size:"
        '
        'gbConnectionProperties
        '
        Me.gbConnectionProperties.Controls.Add(Me.pnlNetworkConnectionDescription)
        Me.gbConnectionProperties.Controls.Add(Me.ucNetworkMeter)
        Me.gbConnectionProperties.Controls.Add(Me.lblNetworkStatus)
        Me.gbConnectionProperties.Controls.Add(Me.lblResult)
        Me.gbConnectionProperties.Controls.Add(Me.lblPropertiesSpeedResult)
        Me.gbConnectionProperties.Controls.Add(Me.lblPropertiesSpeed)
        Me.gbConnectionProperties.Location = New System.Drawing.Point(6, 146)
        Me.gbConnectionProperties.Name = "gbConnectionProperties"
        Me.gbConnectionProperties.Size = New System.Drawing.Size(386, 174)
        Me.gbConnectionProperties.TabIndex = 2
        Me.gbConnectionProperties.TabStop = False
        Me.gbConnectionProperties.Text = "Connection Properties"
        '
        'pnlNetworkConnectionDescription
        '
        Me.pnlNetworkConnectionDescription.Location = New System.Drawing.Point(6, 121)
        Me.pnlNetworkConnectionDescription.Name = "pnlNetworkConnectionDescription"
        Me.pnlNetworkConnectionDescription.Size = New System.Drawing.Size(374, 45)
        Me.pnlNetworkConnectionDescription.TabIndex = 13
        '
        'ucNetworkMeter
        '
        Me.ucNetworkMeter.Location = New System.Drawing.Point(16, 78)
        Me.ucNetworkMeter.Name = "ucNetworkMeter"
        Me.ucNetworkMeter.Size = New System.Drawing.Size(358, 44)
        Me.ucNetworkMeter.Speed = 0
        Me.ucNetworkMeter.TabIndex = 12
        '
        'lblNetworkStatus
        '
        Me.lblNetworkStatus.AutoSize = True
        Me.lblNetworkStatus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNetworkStatus.Location = New System.Drawing.Point(46, 55)
        Me.lblNetworkStatus.Name = "lblNetworkStatus"
        Me.lblNetworkStatus.Size = New System.Drawing.Size(36, 14)
        Me.lblNetworkStatus.TabIndex = 4
        Me.lblNetworkStatus.Text = "Good"
        '
        'lblResult
        '
        Me.lblResult.AutoSize = True
        Me.lblResult.Location = New System.Drawing.Point(7, 55)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(37, 14)
        Me.lblResult.TabIndex = 3
        Me.lblResult.Text = "Result"
        '
        'lblPropertiesSpeedResult
        '
        Me.lblPropertiesSpeedResult.AutoSize = True
        Me.lblPropertiesSpeedResult.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropertiesSpeedResult.Location = New System.Drawing.Point(154, 23)
        Me.lblPropertiesSpeedResult.Name = "lblPropertiesSpeedResult"
        Me.lblPropertiesSpeedResult.Size = New System.Drawing.Size(66, 19)
        Me.lblPropertiesSpeedResult.TabIndex = 2
        Me.lblPropertiesSpeedResult.Text = "KB/Sec"
        '
        'lblPropertiesSpeed
        '
        Me.lblPropertiesSpeed.AutoSize = True
        Me.lblPropertiesSpeed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropertiesSpeed.Location = New System.Drawing.Point(4, 23)
        Me.lblPropertiesSpeed.Name = "lblPropertiesSpeed"
        Me.lblPropertiesSpeed.Size = New System.Drawing.Size(64, 19)
        Me.lblPropertiesSpeed.TabIndex = 1
        Me.lblPropertiesSpeed.Text = "Speed:"
        '
        'tbNetworkStatusDescription
        '
        Me.tbNetworkStatusDescription.BackColor = System.Drawing.SystemColors.Control
        Me.tbNetworkStatusDescription.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbNetworkStatusDescription.Location = New System.Drawing.Point(16, 270)
        Me.tbNetworkStatusDescription.Multiline = True
        Me.tbNetworkStatusDescription.Name = "tbNetworkStatusDescription"
        Me.tbNetworkStatusDescription.Size = New System.Drawing.Size(367, 37)
        Me.tbNetworkStatusDescription.TabIndex = 14
        Me.tbNetworkStatusDescription.Text = "Network Status Description"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(152, 327)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(86, 28)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmNetworkConnection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(396, 358)
        Me.Controls.Add(Me.tbNetworkStatusDescription)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.gbConnectionProperties)
        Me.Controls.Add(Me.gbDownloadStatistics)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmNetworkConnection"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Obretro Update Program (O.T.I.I.S)"
        Me.gbDownloadStatistics.ResumeLayout(False)
        Me.gbDownloadStatistics.PerformLayout()
        Me.gbConnectionProperties.ResumeLayout(False)
        Me.gbConnectionProperties.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents gbDownloadStatistics As System.Windows.Forms.GroupBox
    Friend WithEvents lblDownloadSize As System.Windows.Forms.Label
    Friend WithEvents lblMinDownloadSpeedResult As System.Windows.Forms.Label
    Friend WithEvents lblAverageDownloadSpeedResult As System.Windows.Forms.Label
    Friend WithEvents lblDownLoadSizeResult As System.Windows.Forms.Label
    Friend WithEvents lblMaxDownloadSpeed As System.Windows.Forms.Label
    Friend WithEvents lblMinDownloadSpeed As System.Windows.Forms.Label
    Friend WithEvents lblAverageDownloadSpeed As System.Windows.Forms.Label
    Friend WithEvents lblMaxDownloadSpeedResult As System.Windows.Forms.Label
    Friend WithEvents gbConnectionProperties As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblPropertiesSpeed As System.Windows.Forms.Label
    Friend WithEvents lblPropertiesSpeedResult As System.Windows.Forms.Label
    Friend WithEvents lblDownloadTimeResult As System.Windows.Forms.Label
    Friend WithEvents lblDownloadTime As System.Windows.Forms.Label
    Friend WithEvents lblNetworkStatus As System.Windows.Forms.Label
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents ucNetworkMeter As NetworkMeter
    Friend WithEvents pnlNetworkConnectionDescription As System.Windows.Forms.Panel
    Friend WithEvents tbNetworkStatusDescription As System.Windows.Forms.TextBox

End Class
