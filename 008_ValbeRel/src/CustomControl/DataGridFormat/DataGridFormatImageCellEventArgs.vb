' Carries one cell's position, font, brushes and image choice from an image column's Paint to the
' SetCellImageFormat handlers, which may change them. After the event, the column reads BackBrush,
' ForeBrush, UseBaseClassDrawing and ImageIndex back from the same object to decide how to draw.
Namespace CustomControl.DataGridFormat
Public Class DataGridFormatImageCellEventArgs
    Inherits EventArgs

    Private _column As Integer
    Private _row As Integer
    Private _font As Font
    Private _backBrush As Brush
    Private _foreBrush As Brush
    Private _NeedImage As Boolean
    Private _ImageIndex As Integer
    Private _useBaseClassDrawing As Boolean

    Public Property Column() As Integer
        Get
            Return _column
        End Get
        Set(ByVal Value As Integer)
            _column = Value
        End Set
    End Property
    Public Property ImageIndex() As Integer
        Get
            Return _ImageIndex
        End Get
        Set(ByVal Value As Integer)
            _ImageIndex = Value
        End Set
    End Property
    Public Property Row() As Integer
        Get
            Return _row
        End Get
        Set(ByVal Value As Integer)
            _row = Value
        End Set
    End Property
    Public Property TextFont() As Font
        Get
            Return _font
        End Get
        Set(ByVal Value As Font)
            _font = Value
        End Set
    End Property
    ''' <summary>
    ''' A handler can assign another brush here, and unless UseBaseClassDrawing is set, the column
    ''' paints the cell with it. The brush starts as the one the grid passed in.
    ''' </summary>
    Public Property BackBrush() As Brush
        Get
            Return _backBrush
        End Get
        Set(ByVal Value As Brush)
            _backBrush = Value
        End Set
    End Property
    Public Property ForeBrush() As Brush
        Get
            Return _foreBrush
        End Get
        Set(ByVal Value As Brush)
            _foreBrush = Value
        End Set
    End Property
    ''' <summary>
    ''' Starts False. Setting it to True makes the column paint text with the grid's original
    ''' brushes and ignore BackBrush and ForeBrush, though ImageIndex is still honoured.
    ''' </summary>
    Public Property UseBaseClassDrawing() As Boolean
        Get
            Return _useBaseClassDrawing
        End Get
        Set(ByVal Value As Boolean)
            _useBaseClassDrawing = Value
        End Set
    End Property

    Public Sub New(ByVal row As Integer, ByVal col As Integer, ByVal font1 As Font, ByVal backBrush As Brush, ByVal foreBrush As Brush, ByVal NeedImage As Boolean)
        _row = row
        _column = col
        _font = font1
        _backBrush = backBrush
        _foreBrush = foreBrush
        _useBaseClassDrawing = False
        _NeedImage = NeedImage
        ' -1 means no image is chosen, and the image column then draws none.
        _ImageIndex = -1
    End Sub
End Class
End Namespace
