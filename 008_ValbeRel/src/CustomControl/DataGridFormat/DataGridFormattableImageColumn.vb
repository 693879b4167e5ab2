' Grid column that paints a cell's text and then an image chosen per cell. Paint raises
' SetCellImageFormat and lets the base text column paint, which raises its own SetCellFormat with
' the brushes it is given. It then takes the bitmap at ImageIndex from ImageList and stretches it
' over the whole cell.
Namespace CustomControl.DataGridFormat
Public Class DataGridFormattableImageColumn
    Inherits DataGridFormattableTextBoxColumn

    Private _Col As Integer
    Public Event SetCellImageFormat As FormatCellImageEventHandler
    ''' <summary>
    ''' Indexed by ImageIndex, so an index of 2 draws the third entry. An index past the end makes
    ''' Item throw.
    ''' </summary>
    Private _ImageList As New ArrayList
    Public Property ImageList() As ArrayList
        Get
            Return _ImageList
        End Get
        Set(ByVal Value As ArrayList)
            _ImageList = Value
        End Set
    End Property

    Public Sub New(ByVal Col As Integer)
        MyBase.New(Col)
        _Col = Col
    End Sub

    Protected Overrides Sub Paint(ByVal g As System.Drawing.Graphics, ByVal bounds As System.Drawing.Rectangle, ByVal source As System.Windows.Forms.CurrencyManager, ByVal rowNum As Integer, ByVal backBrush As System.Drawing.Brush, ByVal foreBrush As System.Drawing.Brush, ByVal alignToRight As Boolean)
        Dim e As New DataGridFormatImageCellEventArgs(rowNum, _Col, Me.DataGridTableStyle.DataGrid.Font, backBrush, foreBrush, False)
        RaiseEvent SetCellImageFormat(Me, e)
        If e.UseBaseClassDrawing = True Then
            MyBase.Paint(g, bounds, source, rowNum, backBrush, foreBrush, alignToRight)
        Else
            ' The base Paint raises SetCellFormat with these brushes, so its handlers can still
            ' replace them.
            MyBase.Paint(g, bounds, source, rowNum, e.BackBrush, e.ForeBrush, alignToRight)
        End If

        ' Every ImageList entry must be a Bitmap, or CType throws. An index of -1 draws no image.
        If e.ImageIndex = -1 Then Return
        Dim img As Bitmap = CType(_ImageList.Item(e.ImageIndex), Bitmap)
        Dim unit As GraphicsUnit = GraphicsUnit.Point
        Dim boundsImg As RectangleF = img.GetBounds(unit)
        Dim rectReg As Rectangle = Rectangle.Empty
        Dim oldRegion As Region = g.Clip
        rectReg = bounds

        If Not rectReg.IsEmpty Then
            Dim rectFReg As New RectangleF(rectReg.X, rectReg.Y, rectReg.Width, rectReg.Height)
            Dim rectFImg As New RectangleF(boundsImg.X, boundsImg.Y, boundsImg.Width, boundsImg.Height)
            ' The whole image, measured by GetBounds, is scaled into the cell rect, so its aspect
            ' ratio follows the cell's.
            g.DrawImage(img, rectFReg, rectFImg, unit)
        End If
        g.Clip = oldRegion
        oldRegion.Dispose()

    End Sub
    ''' <summary>
    ''' The body is empty, so the grid's request to edit a cell here does nothing.
    ''' </summary>
    Protected Overrides Sub Edit(ByVal source As System.Windows.Forms.CurrencyManager, ByVal rowNum As Integer, ByVal bounds As System.Drawing.Rectangle, ByVal [readOnly] As Boolean, ByVal instantText As String, ByVal cellIsVisible As Boolean)
    End Sub
End Class
End Namespace
