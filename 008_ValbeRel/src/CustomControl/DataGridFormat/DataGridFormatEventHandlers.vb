' Declares the callback signatures used to raise the grid's cell-formatting and
' image-cell-formatting events.
Namespace CustomControl.DataGridFormat
    Public Delegate Sub FormatCellEventHandler(ByVal sender As Object, ByVal e As DataGridFormatCellEventArgs)
    Public Delegate Sub FormatCellImageEventHandler(ByVal sender As Object, ByVal e As DataGridFormatImageCellEventArgs)
End Namespace
