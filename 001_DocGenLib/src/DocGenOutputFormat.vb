''' <summary>
''' Read-only wrapper over one output-format row of the template data.
''' </summary>
Public Class DocGenOutputFormat
    Private _Row As DocGenDBLib.DocGenData.OutputFormat_tblRow

    Public Sub New(ByVal aRow As DocGenDBLib.DocGenData.OutputFormat_tblRow)
        _Row = aRow
    End Sub

End Class
