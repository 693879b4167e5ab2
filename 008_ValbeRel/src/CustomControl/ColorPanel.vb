' Status bar panel that paints its own text with an optional font, text colour and background. The
' constructor makes the panel owner-drawn and hooks the status bar's DrawItem event. The handler
' builds brushes and a string format, uses the event's values wherever none is set, and draws.
Namespace CustomControl
Public Class ColorPanel
    Inherits StatusBarPanel

    ''' <summary>
    ''' Nothing here, or Color.Empty in the two colour fields, means the status bar's own font or
    ''' colour is used for this panel.
    ''' </summary>
    Private _font As Font = Nothing
    Private _foreColor As Color = Color.Empty
    Private _backColor As Color = Color.Empty

    Public Property Font() As Font
        Get
            Return _font
        End Get
        Set(ByVal Value As Font)
            _font = Value
            ' Refresh repaints the whole status bar so the change shows at once; before the panel
            ' has a parent, the value is only stored.
            If Not Parent Is Nothing Then Parent.Refresh()
        End Set
    End Property
    Public Property ForeColor() As Color
        Get
            Return _foreColor
        End Get
        Set(ByVal Value As Color)
            _foreColor = Value
            If Not Parent Is Nothing Then Parent.Refresh()
        End Set
    End Property
    Public Property BackColor() As Color
        Get
            Return _backColor
        End Get
        Set(ByVal Value As Color)
            _backColor = Value
            If Not Parent Is Nothing Then Parent.Refresh()
        End Set
    End Property

    Public Sub New(ByVal sb As StatusBar)
        MyBase.New()
        Me.Style = StatusBarPanelStyle.OwnerDraw
        ' Only this bar's DrawItem is handled, so the panel draws only when it sits among that
        ' same bar's panels.
        AddHandler sb.DrawItem, AddressOf sb_DrawItem
    End Sub
    Private Sub sb_DrawItem(ByVal sender As Object, ByVal sbdevent As StatusBarDrawItemEventArgs)
        ' The bar raises DrawItem for every owner-drawn panel, so events for other panels are
        ' skipped.
        If sbdevent.Panel.Equals(Me) Then
            Dim sf As New System.Drawing.StringFormat
            ' Left, Center and Right map to Near, Center and Far, and the text is also centred
            ' vertically.
            If Alignment = HorizontalAlignment.Left Then
                sf.Alignment = StringAlignment.Near
            ElseIf Alignment = HorizontalAlignment.Center Then
                sf.Alignment = StringAlignment.Center
            ElseIf Alignment = HorizontalAlignment.Right Then
                sf.Alignment = StringAlignment.Far
            End If
            sf.LineAlignment = StringAlignment.Center

            Dim txtBrush As Brush
            Dim drawFont As Font
            Dim backBrush As Brush

            If Not _foreColor.IsEmpty Then
                txtBrush = New SolidBrush(_foreColor)
            Else
                txtBrush = New SolidBrush(sbdevent.ForeColor)
            End If
            If Not _backColor.IsEmpty Then
                backBrush = New SolidBrush(_backColor)
            Else
                backBrush = New SolidBrush(sbdevent.BackColor)
            End If
            If Not _font Is Nothing Then
                ' The font belongs to the caller or the status bar and is not disposed here. Only
                ' the two brushes and the string format made in this method are disposed.
                drawFont = _font
            Else
                drawFont = sbdevent.Font
            End If

            ' The background is filled before the text so the text lands on top, both within the
            ' panel's bounds.
            sbdevent.Graphics.FillRectangle(backBrush, sbdevent.Bounds)
            Dim r As Rectangle = sbdevent.Bounds
            Dim drawRect As New RectangleF(r.X, sbdevent.Bounds.Y, sbdevent.Bounds.Width, sbdevent.Bounds.Height)
            sbdevent.Graphics.DrawString(Me.Text, drawFont, txtBrush, drawRect, sf)
            txtBrush.Dispose()
            backBrush.Dispose()
            sf.Dispose()
        End If
    End Sub
End Class
End Namespace
