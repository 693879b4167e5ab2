''' <summary>
''' Wraps one DocTemplate_tblRow and reaches its related rows through named DataSet relations. The
''' constructor wraps the parent Category_tbl row once. The counts and the zero-based GetExtTemplate
''' and GetDocParamInfo re-read the child rows on each call and wrap the row at that index, so an
''' index at or past the count throws. GetAllDocParamInfo instead builds a read-only DataView over
''' the whole shared OTIISDocGenData table, which may first load it from the web service. That view
''' keeps only original rows with a matching DocID, for example DocID 7 gives the filter "DocID= 7",
''' so rows added since the last AcceptChanges are left out.
''' </summary>
Public Class DocTemplate
    Private _Row As DocGenDBLib.DocGenData.DocTemplate_tblRow
    Private _Category As Category

    Public ReadOnly Property DocumentID() As Integer
        Get
            DocumentID = _Row.DocID
        End Get
    End Property

    Public ReadOnly Property DocumentTitle() As String
        Get
            DocumentTitle = _Row.DocTitle
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Description = _Row.DocDesc
        End Get
    End Property
    Public ReadOnly Property LanguageCode() As String
        Get
            Return _Row.DocLang
        End Get
    End Property


    Public ReadOnly Property CountryCode() As String
        Get
            Return _Row.CountryCode
        End Get
    End Property

    Public ReadOnly Property Category() As Category
        Get
            Category = _Category
        End Get
    End Property

    Public ReadOnly Property DocParamInfoCount() As Integer
        Get
            Dim aRows As DataRow()
            aRows = _Row.GetChildRows("DocTemplate_tbl-DocParamInfo_tbl", DataRowVersion.Current)
            Return aRows.Length()
        End Get
    End Property

    Public ReadOnly Property SecurityLevel() As Integer
        Get
            Return CInt(_Row.SecurityGroupID)
        End Get
    End Property

    Public ReadOnly Property ExtTemplateCount() As Integer
        Get
            Dim aRows As DataRow()
            aRows = _Row.GetChildRows("DocTemplate_tbl-ExtTemplate_tbl")
            Return aRows.Length()
        End Get
    End Property

    Public Sub New(ByVal aRow As DocGenDBLib.DocGenData.DocTemplate_tblRow)
        _Row = aRow
        _Category = New Category(CType(_Row.GetParentRow("Category_tbl-DocTemplate_tbl"), DocGenDBLib.DocGenData.Category_tblRow))
    End Sub

    Public Function GetExtTemplate(ByVal idx As Integer) As ExtTemplate
        Return New ExtTemplate(CType(_Row.GetChildRows("DocTemplate_tbl-ExtTemplate_tbl")(idx), DocGenDBLib.DocGenData.ExtTemplate_tblRow))
    End Function

    Public Function GetDocParamInfo(ByVal idx As Integer) As DocParamInfo
        Return New DocParamInfo(CType(_Row.GetChildRows("DocTemplate_tbl-DocParamInfo_tbl")(idx), DocGenDBLib.DocGenData.DocParamInfo_tblRow))
    End Function

    Public Function GetAllDocParamInfo() As DataView
        Dim v As New DataView(OTIISDocGenData.DocParamInfo_tbl)
        v.AllowNew = False
        v.AllowEdit = False
        v.AllowDelete = False
        v.RowStateFilter = DataViewRowState.OriginalRows
        v.RowFilter = "DocID= " & CStr(DocumentID)
        Return v
    End Function
End Class
