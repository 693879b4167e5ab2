''' <summary>
''' Read-only wrapper over one category row of the template data.
''' </summary>
Public Class Category
    Private _Row As DocGenDBLib.DocGenData.Category_tblRow

    Public ReadOnly Property CategoryID() As DocGenCategoryType
        Get
            CategoryID = CType(_Row.CategoryID, DocGenCategoryType)
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Description = _Row.Description
        End Get
    End Property

    Public Sub New(ByVal aRow As DocGenDBLib.DocGenData.Category_tblRow)
        _Row = aRow
    End Sub

End Class
