Namespace CustomControl
Partial Class ActivityBar

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ActivityBar))
        Me.blockImage = New System.Windows.Forms.ImageList(Me.components)
        '
        'blockImage
        '
        Me.blockImage.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.blockImage.ImageSize = New System.Drawing.Size(22, 7)
        Me.blockImage.ImageStream = CType(resources.GetObject("blockImage.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.blockImage.TransparentColor = System.Drawing.Color.Transparent
        '
        'ActivityBar
        '
        Me.Name = "ActivityBar"
        Me.Size = New System.Drawing.Size(328, 24)

    End Sub

    Friend WithEvents blockImage As System.Windows.Forms.ImageList
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
End Class
End Namespace
