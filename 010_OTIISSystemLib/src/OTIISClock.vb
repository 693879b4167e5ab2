''' <summary>
''' The session clock: a hidden child form whose timer ticks every second with the server time
''' (Clock_Tick); Clock_Start reports when it was started.
''' </summary>
Partial Public Class OTIISClock
    Inherits System.Windows.Forms.Form

    Public Event Clock_Start(ByVal StartTime As Date)
    Public Event Clock_Tick(ByVal CurrentTime As Date)

    Private WithEvents tmrClock As New System.Windows.Forms.Timer

    Public Sub New()
        MyBase.New()
        Me.Text = "O.T.I.I.S Clock"
        Me.ShowInTaskbar = False
        tmrClock.Interval = 1000
    End Sub

    Public Sub StartClock(ByVal StartTime As Date)
        tmrClock.Start()
        RaiseEvent Clock_Start(StartTime)
    End Sub

    Public Sub Stop_Clock()
        tmrClock.Stop()
    End Sub

    Private Sub tmrClock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrClock.Tick
        RaiseEvent Clock_Tick(Globals.OTIISServerTime)
    End Sub
End Class
