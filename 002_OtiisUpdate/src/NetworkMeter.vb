' Draws a speed gauge made of four coloured bands, with a black triangular pointer beneath them.
' Setting Speed, as a percentage, moves the pointer along the tbExcellent band, which sets both
' the zero point and the full width. The Paint handler builds the triangle from the Indicator*
' points each time it redraws. DownloadBatch groups the size, time and sequence number of a single
' read.
Imports System.Drawing
Imports System.Drawing.Drawing2D

''' <summary>
''' Value type, so assigning a batch copies all three fields.
''' </summary>
Public Structure DownloadBatch
    Private _batchSize As Integer
    Private _batchTime As Integer
    Private _readNumber As Integer

    Public Property BatchSize() As Integer
        Get
            Return _batchSize
        End Get
        Set(ByVal value As Integer)
            _batchSize = value
        End Set
    End Property

    Public Property BatchTime() As Integer
        Get
            Return _batchTime
        End Get
        Set(ByVal value As Integer)
            _batchTime = value
        End Set
    End Property

    Public Property ReadNumber() As Integer
        Get
            Return _readNumber
        End Get
        Set(ByVal value As Integer)
            _readNumber = value
        End Set
    End Property
End Structure

Public Class NetworkMeter

    '=========== Constants ===========
    Protected Shared ColorVerySlow As Color = ColorTranslator.FromHtml("#EF5656") ' Very Slow
    Protected Shared ColorSlow As Color = ColorTranslator.FromHtml("#FFCD77") ' Slow
    Protected Shared ColorGood As Color = ColorTranslator.FromHtml("#97FF77") ' Good
    Protected Shared ColorExcellent As Color = ColorTranslator.FromHtml("#04B0F8") ' Excellent

    ' '=========== Properties ===========

    Private _indicatorPosition As Integer

    Protected Property IndicatorPosition() As Integer
        Get
            Return _indicatorPosition
        End Get
        Set(ByVal value As Integer)
            _indicatorPosition = value
        End Set
    End Property

    Public Property Speed() As Integer
        Get
            Return _speed
        End Get

        Set(ByVal value As Integer)
            _speed = value
            ' Maps a 0–100 percentage onto the band's width. For example, with X = 10, width 200
            ' and speed 50, the position is 10 + 50*200/100 = 110. Values above 100 or below 0 are
            ' not clamped, so the pointer can move past either end.
            IndicatorPosition = ZeroPosition + value * tbExcellent.Width / 100
        End Set
    End Property

    Dim _speed As Integer

    Public ReadOnly Property SpeedColor() As Color
        Get
            Return SpeedColorConverter()
        End Get

    End Property


    ' '=========== Utility functions ===========
    ' tbExcellent is the widest than it starts for our 0% position
    Public ReadOnly Property ZeroPosition() As Integer
        Get
            ' The pointer's zero point is the left edge of tbExcellent, not the left edge of the
            ' control.
            Return tbExcellent.Location.X
        End Get
    End Property

    Public ReadOnly Property IndicatorTop() As Point
        Get
            ' The apex sits 2 px below the band's bottom edge.
            Return New Point(IndicatorPosition,
                tbExcellent.Location.Y + tbExcellent.Height + 2)
        End Get
    End Property

    Public ReadOnly Property IndicatorLeft() As Point
        Get
            ' The base corners are 10 px either side of the apex and 12 px below the band, making
            ' a triangle 20 px wide and 10 px tall that points up.
            Return New Point(IndicatorPosition - 10,
                tbExcellent.Location.Y + tbExcellent.Height + 12)
        End Get
    End Property

    Public ReadOnly Property IndicatorRight() As Point
        Get
            Return New Point(IndicatorPosition + 10,
                tbExcellent.Location.Y + tbExcellent.Height + 12)
        End Get
    End Property

    ' '=========== Events handling ===========

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        IndicatorPosition = tbExcellent.Location.X

        ' The band colours are set in code after InitializeComponent, which overrides any colours
        ' set in the designer.
        tbExcellent.BackColor = ColorExcellent
        tbGood.BackColor = ColorGood
        tbSlow.BackColor = ColorSlow
        tbVerySlow.BackColor = ColorVerySlow
    End Sub

    '==========================================================
    'handler to Paint Event on concerned Control
    Private Sub Meter_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

        ' Three points taken from the current IndicatorPosition, so the pointer is drawn wherever
        ' the last Speed assignment put it.
        Dim pointsList(2) As Point
        pointsList(0) = IndicatorTop
        pointsList(1) = IndicatorLeft
        pointsList(2) = IndicatorRight

        e.Graphics.FillPolygon(Brushes.Black, pointsList)
    End Sub

    Private Function SpeedColorConverter() As Color
        Dim result As Color
        result = Nothing

        ' The first Case whose threshold is at least Speed wins. A speed exactly equal to a
        ' threshold therefore takes the lower band's colour, and anything above NetworkSpeed.Good
        ' falls to Excellent.
        Select Case Speed
            Case Is <= NetworkSpeed.VerySlow 'Very slow
                result = ColorVerySlow

            Case Is <= NetworkSpeed.Slow ' Slow
                result = ColorSlow

            Case Is <= NetworkSpeed.Good
                result = ColorGood

            Case Else
                result = ColorExcellent
        End Select

        Return result
    End Function
End Class
