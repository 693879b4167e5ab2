' Text column whose cell colours can be set per cell. Paint raises SetCellFormat with the row,
' column, grid font and brushes, then paints through the base column with whatever brushes the
' handlers left.
Namespace CustomControl.DataGridFormat
Public Class DataGridFormattableTextBoxColumn
    Inherits DataGridTextBoxColumn

    Private _col As Integer
    Public Event SetCellFormat As FormatCellEventHandler
    Public Sub New(ByVal col As Integer)
        MyBase.New()
        _col = col
    End Sub
    Protected Overrides Sub Paint(ByVal g As System.Drawing.Graphics, ByVal bounds As System.Drawing.Rectangle, ByVal source As System.Windows.Forms.CurrencyManager, ByVal rowNum As Integer, ByVal backBrush As System.Drawing.Brush, ByVal foreBrush As System.Drawing.Brush, ByVal alignToRight As Boolean)
        Dim e As New DataGridFormatCellEventArgs(rowNum, _col, Me.DataGridTableStyle.DataGrid.Font, backBrush, foreBrush)
        RaiseEvent SetCellFormat(Me, e)

        ' True means any brush changes from the handlers are ignored and the grid's own brushes
        ' are used.
        If e.UseBaseClassDrawing = True Then
            MyBase.Paint(g, bounds, source, rowNum, backBrush, foreBrush, alignToRight)
        Else
            MyBase.Paint(g, bounds, source, rowNum, e.BackBrush, e.ForeBrush, alignToRight)
        End If

    End Sub
    ''' <summary>
    ''' Left empty so that cells in this column never enter text editing.
    ''' </summary>
    Protected Overrides Sub Edit(ByVal source As System.Windows.Forms.CurrencyManager, ByVal rowNum As Integer, ByVal bounds As System.Drawing.Rectangle, ByVal [readOnly] As Boolean, ByVal instantText As String, ByVal cellIsVisible As Boolean)
    End Sub
End Class
End Namespace
