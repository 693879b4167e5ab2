''' <summary>
''' Wraps one ExtTemplate_tblRow and reaches its ProcParamInfo rows through the
''' ExtTemplate_tbl-ProcParamInfo_tbl relation. The count and the zero-based GetProcParamInfo
''' re-read the child rows on every call, and GetProcParamInfo wraps the row at the given index.
''' </summary>
Public Class ExtTemplate
    Private _Row As DocGenDBLib.DocGenData.ExtTemplate_tblRow

    Public ReadOnly Property ProcParamInfoCount() As Integer
        Get
            Dim aRows As DataRow()
            aRows = _Row.GetChildRows("ExtTemplate_tbl-ProcParamInfo_tbl")
            Return aRows.Length()
        End Get
    End Property

    Public Sub New(ByVal aRow As DocGenDBLib.DocGenData.ExtTemplate_tblRow)
        _Row = aRow
    End Sub

    Public Function GetProcParamInfo(ByVal idx As Integer) As ProcParamInfo
        Return New ProcParamInfo(CType(_Row.GetChildRows("ExtTemplate_tbl-ProcParamInfo_tbl")(idx), DocGenDBLib.DocGenData.ProcParamInfo_tblRow))
    End Function

End Class
