' Animates a block sliding along a bar with rounded corners. Start runs Activate on a background
' thread, which shifts the shared rect two pixels per step, calls Invalidate and sleeps. OnPaint
' then draws the image into that rect and strokes the border. StopActivity aborts the thread.
Imports System.ComponentModel
Imports System.Threading
Namespace CustomControl
Partial Public Class ActivityBar
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Holds only the thread from the latest Start, so a second Start without StopActivity replaces
    ''' the reference.
    ''' </summary>
    Private t As Thread
    Private rect As Rectangle
    Private image As Image
    Private _blockWidth As Integer
    Private _update As Boolean
    Private _needsUpdate As Boolean
    Private _reverse As Boolean
    Private _reversing As Boolean
    Private _Speed As Integer

    Public Property NeedsUpdate() As Boolean
        Get
            Return _needsUpdate
        End Get
        Set(ByVal Value As Boolean)
            _needsUpdate = Value
        End Set
    End Property
    Public ReadOnly Property DoesReverse() As Boolean
        Get
            Return _reversing
        End Get
    End Property

    Public Property BlockWidth() As Integer
        Get
            Return _blockWidth
        End Get
        Set(ByVal Value As Integer)
            _blockWidth = Value
        End Set
    End Property
    Public Property Speed() As Integer
        Get
            Return _Speed
        End Get
        Set(ByVal Value As Integer)
            ' Zero and negative values are ignored, so Speed keeps its last positive value or its
            ' default of 0, which Activate treats as a 1 ms pause.
            If Value > 0 Then _Speed = Value
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal pe As System.Windows.Forms.PaintEventArgs)
        If Not image Is Nothing Then
            ' Only the top-left 22 by 7 pixels of the image are drawn, scaled into the block's
            ' rect.
            pe.Graphics.DrawImage(image, rect, 0, 0, 22, 7, GraphicsUnit.Pixel)
        End If

        Dim p As New Pen(Color.Black, 1)
        Dim gp As New Drawing2D.GraphicsPath
        gp.AddLine(3, 0, Me.Width - 5, 0)
        gp.AddArc(Me.Width - 5, 0, 4, 4, 270, 90)
        gp.AddArc(Me.Width - 5, Me.Height - 5, 4, 4, 0, 90)
        gp.AddArc(0, Me.Height - 5, 4, 4, 90, 90)
        gp.AddArc(0, 0, 4, 4, 180, 90)
        pe.Graphics.DrawPath(p, gp)
        gp.Dispose()
        p.Dispose()
    End Sub
    Public Sub Start()
        t = New Thread(AddressOf Me.Activate)
        t.SetApartmentState(ApartmentState.MTA)
        t.IsBackground = True
        t.Start()
    End Sub
    Private Sub Activate()
        ' Moves the block across the bar, back and forth when reversing, until StopActivity.
        rect = New Rectangle(0, 2, _blockWidth, Me.Height - 4)
        Do
            If _reversing Then rect.X -= 2 Else rect.X += 2
            ' With Width 100 and BlockWidth 20, X climbs 2, 4 and so on up to 80, where Right
            ' reaches 100. X then resets to 0, or, when reversing is on, the direction flips and X
            ' falls back toward 0.
            If rect.Right >= Me.Width OrElse rect.X <= 0 Then
                If _reverse Then _reversing = Not _reversing Else rect.X = 0
            End If
            Me.Invalidate()
            Thread.Sleep(Math.Max(_Speed, 1))
        Loop
    End Sub
    Public Sub StopActivity()
        Do While Not t Is Nothing
            t.Abort()
            t = Nothing
        Loop
    End Sub
    Public Sub UpdateBar()
        _update = True
    End Sub
End Class
End Namespace
