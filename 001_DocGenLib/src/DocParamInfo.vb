''' <summary>
''' Wraps one DocParamInfo_tblRow read-only and exposes the parameter's name, source table and
''' field, with DocumentTitle and DBType each casting the row's DBDataType to DocGenParamDBType.
''' Instances come from DocTemplate.GetDocParamInfo, which builds a new wrapper on every call.
''' </summary>
Public Class DocParamInfo
    Private _Row As DocGenDBLib.DocGenData.DocParamInfo_tblRow

    Public ReadOnly Property DocumentTitle() As DocGenParamDBType
        Get
            DocumentTitle = CType(_Row.DBDataType, DocGenParamDBType)
        End Get
    End Property

    Public ReadOnly Property DBFieldName() As String
        Get
            DBFieldName = _Row.DBFieldName
        End Get
    End Property

    Public ReadOnly Property DBType() As DocGenParamDBType
        Get
            DBType = CType(_Row.DBDataType, DocGenParamDBType)
        End Get
    End Property

    Public ReadOnly Property ParamName() As String
        Get
            ParamName = _Row.ParamName
        End Get
    End Property

    Public ReadOnly Property TableName() As String
        Get
            TableName = _Row.DBTableName
        End Get
    End Property

    Public Sub New(ByVal aRow As DocGenDBLib.DocGenData.DocParamInfo_tblRow)
        _Row = aRow
    End Sub

End Class
