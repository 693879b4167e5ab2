Public Class frmSplashTimer

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.LoadForm()
        'Add any initialization after the InitializeComponent() call
    End Sub

    Private _SplashTimer_Icon_Animated As Image

    Friend Sub LoadForm()

    End Sub
    ''' <summary>
    ''' This only acts from another thread and blocks until the form closes.
    ''' </summary>
    Public Sub CloseThisForm()
        If Me.InvokeRequired Then
            Me.Invoke(New EventHandler(AddressOf Form_Close), New Object(1) {})
        End If
    End Sub
    Private Sub Form_Close(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
        Me.Dispose()
    End Sub

End Class
