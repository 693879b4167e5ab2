' Text column that shows values like the base DataGridTextBoxColumn but cannot be edited. Its Edit
' has an empty body, so no text box is placed over a cell.
Namespace CustomControl.DataGridFormat
Public Class DataGridUnSelectableTextBoxColumn
    Inherits DataGridTextBoxColumn

    Public Sub New()
    End Sub
    ''' <summary>
    ''' Paint only passes through to the base and keeps the grid's brushes.
    ''' </summary>
    Protected Overrides Sub Paint(ByVal g As System.Drawing.Graphics, ByVal bounds As System.Drawing.Rectangle, ByVal source As System.Windows.Forms.CurrencyManager, ByVal rowNum As Integer, ByVal backBrush As System.Drawing.Brush, ByVal foreBrush As System.Drawing.Brush, ByVal alignToRight As Boolean)
        MyBase.Paint(g, bounds, source, rowNum, backBrush, foreBrush, alignToRight)
        Return
    End Sub
    Protected Overrides Sub Edit(ByVal source As System.Windows.Forms.CurrencyManager, ByVal rowNum As Integer, ByVal bounds As System.Drawing.Rectangle, ByVal [readOnly] As Boolean, ByVal instantText As String, ByVal cellIsVisible As Boolean)
    End Sub
End Class
End Namespace
