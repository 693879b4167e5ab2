''' <summary>
''' Typed DataSet of the document-generation templates: categories, output formats, templates, their
''' extension templates and the parameters of each. DocGenLib fills it from the DocGen service and
''' reads it through the relations named "Parent-Child".
''' </summary>
<Global.System.Serializable()>  _
Partial Public Class DocGenData
    Inherits Global.System.Data.DataSet

    Private tableCategory_tbl As Category_tblDataTable
    Private tableOutputFormat_tbl As OutputFormat_tblDataTable
    Private tableDocTemplate_tbl As DocTemplate_tblDataTable
    Private tableExtTemplate_tbl As ExtTemplate_tblDataTable
    Private tableDocParamInfo_tbl As DocParamInfo_tblDataTable
    Private tableProcParamInfo_tbl As ProcParamInfo_tblDataTable

    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub

    Public ReadOnly Property Category_tbl() As Category_tblDataTable
        Get
            Return Me.tableCategory_tbl
        End Get
    End Property

    Public ReadOnly Property OutputFormat_tbl() As OutputFormat_tblDataTable
        Get
            Return Me.tableOutputFormat_tbl
        End Get
    End Property

    Public ReadOnly Property DocTemplate_tbl() As DocTemplate_tblDataTable
        Get
            Return Me.tableDocTemplate_tbl
        End Get
    End Property

    Public ReadOnly Property ExtTemplate_tbl() As ExtTemplate_tblDataTable
        Get
            Return Me.tableExtTemplate_tbl
        End Get
    End Property

    Public ReadOnly Property DocParamInfo_tbl() As DocParamInfo_tblDataTable
        Get
            Return Me.tableDocParamInfo_tbl
        End Get
    End Property

    Public ReadOnly Property ProcParamInfo_tbl() As ProcParamInfo_tblDataTable
        Get
            Return Me.tableProcParamInfo_tbl
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DocGenData = CType(MyBase.Clone,DocGenData)
        cln.InitVars
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableCategory_tbl = CType(MyBase.Tables("Category_tbl"),Category_tblDataTable)
        If (Not (Me.tableCategory_tbl) Is Nothing) Then
            Me.tableCategory_tbl.InitVars
        End If
        Me.tableOutputFormat_tbl = CType(MyBase.Tables("OutputFormat_tbl"),OutputFormat_tblDataTable)
        If (Not (Me.tableOutputFormat_tbl) Is Nothing) Then
            Me.tableOutputFormat_tbl.InitVars
        End If
        Me.tableDocTemplate_tbl = CType(MyBase.Tables("DocTemplate_tbl"),DocTemplate_tblDataTable)
        If (Not (Me.tableDocTemplate_tbl) Is Nothing) Then
            Me.tableDocTemplate_tbl.InitVars
        End If
        Me.tableExtTemplate_tbl = CType(MyBase.Tables("ExtTemplate_tbl"),ExtTemplate_tblDataTable)
        If (Not (Me.tableExtTemplate_tbl) Is Nothing) Then
            Me.tableExtTemplate_tbl.InitVars
        End If
        Me.tableDocParamInfo_tbl = CType(MyBase.Tables("DocParamInfo_tbl"),DocParamInfo_tblDataTable)
        If (Not (Me.tableDocParamInfo_tbl) Is Nothing) Then
            Me.tableDocParamInfo_tbl.InitVars
        End If
        Me.tableProcParamInfo_tbl = CType(MyBase.Tables("ProcParamInfo_tbl"),ProcParamInfo_tblDataTable)
        If (Not (Me.tableProcParamInfo_tbl) Is Nothing) Then
            Me.tableProcParamInfo_tbl.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DocGenData"
        Me.Namespace = "http://tempuri.org/DocGenData.xsd"
        Me.EnforceConstraints = true
        Me.tableCategory_tbl = New Category_tblDataTable()
        MyBase.Tables.Add(Me.tableCategory_tbl)
        Me.tableOutputFormat_tbl = New OutputFormat_tblDataTable()
        MyBase.Tables.Add(Me.tableOutputFormat_tbl)
        Me.tableDocTemplate_tbl = New DocTemplate_tblDataTable()
        MyBase.Tables.Add(Me.tableDocTemplate_tbl)
        Me.tableExtTemplate_tbl = New ExtTemplate_tblDataTable()
        MyBase.Tables.Add(Me.tableExtTemplate_tbl)
        Me.tableDocParamInfo_tbl = New DocParamInfo_tblDataTable()
        MyBase.Tables.Add(Me.tableDocParamInfo_tbl)
        Me.tableProcParamInfo_tbl = New ProcParamInfo_tblDataTable()
        MyBase.Tables.Add(Me.tableProcParamInfo_tbl)
        Me.Relations.Add(New Global.System.Data.DataRelation("Category_tbl-DocTemplate_tbl", Me.tableCategory_tbl.CategoryIDColumn, Me.tableDocTemplate_tbl.CategoryIDColumn, true))
        Me.Relations.Add(New Global.System.Data.DataRelation("DocTemplate_tbl-DocParamInfo_tbl", Me.tableDocTemplate_tbl.DocIDColumn, Me.tableDocParamInfo_tbl.DocIDColumn, true))
        Me.Relations.Add(New Global.System.Data.DataRelation("DocTemplate_tbl-ExtTemplate_tbl", Me.tableDocTemplate_tbl.DocIDColumn, Me.tableExtTemplate_tbl.DocIDColumn, true))
        Me.Relations.Add(New Global.System.Data.DataRelation("ExtTemplate_tbl-ProcParamInfo_tbl", Me.tableExtTemplate_tbl.ExtTemplateIDColumn, Me.tableProcParamInfo_tbl.ExtTemplateIDColumn, true))
    End Sub

    Public Delegate Sub Category_tblRowChangeEventHandler(ByVal sender As Object, ByVal e As Category_tblRowChangeEvent)
    Public Delegate Sub OutputFormat_tblRowChangeEventHandler(ByVal sender As Object, ByVal e As OutputFormat_tblRowChangeEvent)
    Public Delegate Sub DocTemplate_tblRowChangeEventHandler(ByVal sender As Object, ByVal e As DocTemplate_tblRowChangeEvent)
    Public Delegate Sub ExtTemplate_tblRowChangeEventHandler(ByVal sender As Object, ByVal e As ExtTemplate_tblRowChangeEvent)
    Public Delegate Sub DocParamInfo_tblRowChangeEventHandler(ByVal sender As Object, ByVal e As DocParamInfo_tblRowChangeEvent)
    Public Delegate Sub ProcParamInfo_tblRowChangeEventHandler(ByVal sender As Object, ByVal e As ProcParamInfo_tblRowChangeEvent)

    Partial Public Class Category_tblDataTable
        Inherits Global.System.Data.DataTable

        Private columnCategoryID As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn

        Public Event Category_tblRowChanged As Category_tblRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "Category_tbl"
            Me.InitClass
        End Sub

        Public ReadOnly Property CategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoryID
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        Public Overloads Function AddCategory_tblRow(ByVal CategoryID As Integer, ByVal Description As String) As Category_tblRow
            Dim rowCategory_tblRow As Category_tblRow = CType(Me.NewRow,Category_tblRow)
            rowCategory_tblRow.ItemArray = New Object() {CategoryID, Description}
            Me.Rows.Add(rowCategory_tblRow)
            Return rowCategory_tblRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Category_tblDataTable = CType(MyBase.Clone,Category_tblDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Category_tblDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCategoryID = MyBase.Columns("CategoryID")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub

        Private Sub InitClass()
            Me.columnCategoryID = New Global.System.Data.DataColumn("CategoryID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoryID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCategoryID}, true))
            Me.columnCategoryID.AllowDBNull = false
        End Sub

        Public Function NewCategory_tblRow() As Category_tblRow
            Return CType(Me.NewRow,Category_tblRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Category_tblRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Category_tblRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Category_tblRowChanged(Me, New Category_tblRowChangeEvent(CType(e.Row,Category_tblRow), e.Action))
        End Sub
    End Class

    Partial Public Class OutputFormat_tblDataTable
        Inherits Global.System.Data.DataTable

        Private columnOutputFormatID As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn

        Public Event OutputFormat_tblRowChanged As OutputFormat_tblRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "OutputFormat_tbl"
            Me.InitClass
        End Sub

        Public ReadOnly Property OutputFormatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutputFormatID
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        Public Overloads Function AddOutputFormat_tblRow(ByVal OutputFormatID As Integer, ByVal Description As String) As OutputFormat_tblRow
            Dim rowOutputFormat_tblRow As OutputFormat_tblRow = CType(Me.NewRow,OutputFormat_tblRow)
            rowOutputFormat_tblRow.ItemArray = New Object() {OutputFormatID, Description}
            Me.Rows.Add(rowOutputFormat_tblRow)
            Return rowOutputFormat_tblRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OutputFormat_tblDataTable = CType(MyBase.Clone,OutputFormat_tblDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OutputFormat_tblDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnOutputFormatID = MyBase.Columns("OutputFormatID")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub

        Private Sub InitClass()
            Me.columnOutputFormatID = New Global.System.Data.DataColumn("OutputFormatID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputFormatID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnOutputFormatID}, true))
            Me.columnOutputFormatID.AllowDBNull = false
        End Sub

        Public Function NewOutputFormat_tblRow() As OutputFormat_tblRow
            Return CType(Me.NewRow,OutputFormat_tblRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OutputFormat_tblRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OutputFormat_tblRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OutputFormat_tblRowChanged(Me, New OutputFormat_tblRowChangeEvent(CType(e.Row,OutputFormat_tblRow), e.Action))
        End Sub
    End Class

    Partial Public Class DocTemplate_tblDataTable
        Inherits Global.System.Data.DataTable

        Private columnDocID As Global.System.Data.DataColumn
        Private columnDocTitle As Global.System.Data.DataColumn
        Private columnDocDesc As Global.System.Data.DataColumn
        Private columnDocLang As Global.System.Data.DataColumn
        Private columnCountryCode As Global.System.Data.DataColumn
        Private columnCategoryID As Global.System.Data.DataColumn
        Private columnDocTypeID As Global.System.Data.DataColumn
        Private columnRequestTypeID As Global.System.Data.DataColumn
        Private columnSecurityGroupID As Global.System.Data.DataColumn

        Public Event DocTemplate_tblRowChanged As DocTemplate_tblRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DocTemplate_tbl"
            Me.InitClass
        End Sub

        Public ReadOnly Property DocIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocID
            End Get
        End Property
        Public ReadOnly Property DocTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocTitle
            End Get
        End Property
        Public ReadOnly Property DocDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocDesc
            End Get
        End Property
        Public ReadOnly Property DocLangColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocLang
            End Get
        End Property
        Public ReadOnly Property CountryCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryCode
            End Get
        End Property
        Public ReadOnly Property CategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoryID
            End Get
        End Property
        Public ReadOnly Property DocTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocTypeID
            End Get
        End Property
        Public ReadOnly Property RequestTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequestTypeID
            End Get
        End Property
        Public ReadOnly Property SecurityGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurityGroupID
            End Get
        End Property

        Public Overloads Function AddDocTemplate_tblRow(ByVal DocID As Integer, ByVal DocTitle As String, ByVal DocDesc As String, ByVal DocLang As String, ByVal CountryCode As String, ByVal CategoryID As Integer, ByVal DocTypeID As Integer, ByVal RequestTypeID As Integer, ByVal SecurityGroupID As Integer) As DocTemplate_tblRow
            Dim rowDocTemplate_tblRow As DocTemplate_tblRow = CType(Me.NewRow,DocTemplate_tblRow)
            rowDocTemplate_tblRow.ItemArray = New Object() {DocID, DocTitle, DocDesc, DocLang, CountryCode, CategoryID, DocTypeID, RequestTypeID, SecurityGroupID}
            Me.Rows.Add(rowDocTemplate_tblRow)
            Return rowDocTemplate_tblRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocTemplate_tblDataTable = CType(MyBase.Clone,DocTemplate_tblDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocTemplate_tblDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnDocID = MyBase.Columns("DocID")
            Me.columnDocTitle = MyBase.Columns("DocTitle")
            Me.columnDocDesc = MyBase.Columns("DocDesc")
            Me.columnDocLang = MyBase.Columns("DocLang")
            Me.columnCountryCode = MyBase.Columns("CountryCode")
            Me.columnCategoryID = MyBase.Columns("CategoryID")
            Me.columnDocTypeID = MyBase.Columns("DocTypeID")
            Me.columnRequestTypeID = MyBase.Columns("RequestTypeID")
            Me.columnSecurityGroupID = MyBase.Columns("SecurityGroupID")
        End Sub

        Private Sub InitClass()
            Me.columnDocID = New Global.System.Data.DataColumn("DocID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocID)
            Me.columnDocTitle = New Global.System.Data.DataColumn("DocTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocTitle)
            Me.columnDocDesc = New Global.System.Data.DataColumn("DocDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocDesc)
            Me.columnDocLang = New Global.System.Data.DataColumn("DocLang", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocLang)
            Me.columnCountryCode = New Global.System.Data.DataColumn("CountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryCode)
            Me.columnCategoryID = New Global.System.Data.DataColumn("CategoryID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoryID)
            Me.columnDocTypeID = New Global.System.Data.DataColumn("DocTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocTypeID)
            Me.columnRequestTypeID = New Global.System.Data.DataColumn("RequestTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestTypeID)
            Me.columnSecurityGroupID = New Global.System.Data.DataColumn("SecurityGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityGroupID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint3", New Global.System.Data.DataColumn() {Me.columnDocID}, true))
            Me.columnDocID.AllowDBNull = false
        End Sub

        Public Function NewDocTemplate_tblRow() As DocTemplate_tblRow
            Return CType(Me.NewRow,DocTemplate_tblRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocTemplate_tblRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocTemplate_tblRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DocTemplate_tblRowChanged(Me, New DocTemplate_tblRowChangeEvent(CType(e.Row,DocTemplate_tblRow), e.Action))
        End Sub
    End Class

    Partial Public Class ExtTemplate_tblDataTable
        Inherits Global.System.Data.DataTable

        Private columnExtTemplateID As Global.System.Data.DataColumn
        Private columnDocID As Global.System.Data.DataColumn

        Public Event ExtTemplate_tblRowChanged As ExtTemplate_tblRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "ExtTemplate_tbl"
            Me.InitClass
        End Sub

        Public ReadOnly Property ExtTemplateIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtTemplateID
            End Get
        End Property
        Public ReadOnly Property DocIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocID
            End Get
        End Property

        Public Overloads Function AddExtTemplate_tblRow(ByVal ExtTemplateID As Integer, ByVal DocID As Integer) As ExtTemplate_tblRow
            Dim rowExtTemplate_tblRow As ExtTemplate_tblRow = CType(Me.NewRow,ExtTemplate_tblRow)
            rowExtTemplate_tblRow.ItemArray = New Object() {ExtTemplateID, DocID}
            Me.Rows.Add(rowExtTemplate_tblRow)
            Return rowExtTemplate_tblRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ExtTemplate_tblDataTable = CType(MyBase.Clone,ExtTemplate_tblDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ExtTemplate_tblDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnExtTemplateID = MyBase.Columns("ExtTemplateID")
            Me.columnDocID = MyBase.Columns("DocID")
        End Sub

        Private Sub InitClass()
            Me.columnExtTemplateID = New Global.System.Data.DataColumn("ExtTemplateID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtTemplateID)
            Me.columnDocID = New Global.System.Data.DataColumn("DocID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint4", New Global.System.Data.DataColumn() {Me.columnExtTemplateID}, true))
            Me.columnExtTemplateID.AllowDBNull = false
        End Sub

        Public Function NewExtTemplate_tblRow() As ExtTemplate_tblRow
            Return CType(Me.NewRow,ExtTemplate_tblRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ExtTemplate_tblRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ExtTemplate_tblRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ExtTemplate_tblRowChanged(Me, New ExtTemplate_tblRowChangeEvent(CType(e.Row,ExtTemplate_tblRow), e.Action))
        End Sub
    End Class

    Partial Public Class DocParamInfo_tblDataTable
        Inherits Global.System.Data.DataTable

        Private columnDocID As Global.System.Data.DataColumn
        Private columnParamName As Global.System.Data.DataColumn
        Private columnDBDataType As Global.System.Data.DataColumn
        Private columnDBTableName As Global.System.Data.DataColumn
        Private columnDBFieldName As Global.System.Data.DataColumn

        Public Event DocParamInfo_tblRowChanged As DocParamInfo_tblRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DocParamInfo_tbl"
            Me.InitClass
        End Sub

        Public ReadOnly Property DocIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocID
            End Get
        End Property
        Public ReadOnly Property ParamNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParamName
            End Get
        End Property
        Public ReadOnly Property DBDataTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDBDataType
            End Get
        End Property
        Public ReadOnly Property DBTableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDBTableName
            End Get
        End Property
        Public ReadOnly Property DBFieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDBFieldName
            End Get
        End Property

        Public Overloads Function AddDocParamInfo_tblRow(ByVal DocID As Integer, ByVal ParamName As String, ByVal DBDataType As Integer, ByVal DBTableName As String, ByVal DBFieldName As String) As DocParamInfo_tblRow
            Dim rowDocParamInfo_tblRow As DocParamInfo_tblRow = CType(Me.NewRow,DocParamInfo_tblRow)
            rowDocParamInfo_tblRow.ItemArray = New Object() {DocID, ParamName, DBDataType, DBTableName, DBFieldName}
            Me.Rows.Add(rowDocParamInfo_tblRow)
            Return rowDocParamInfo_tblRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocParamInfo_tblDataTable = CType(MyBase.Clone,DocParamInfo_tblDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocParamInfo_tblDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnDocID = MyBase.Columns("DocID")
            Me.columnParamName = MyBase.Columns("ParamName")
            Me.columnDBDataType = MyBase.Columns("DBDataType")
            Me.columnDBTableName = MyBase.Columns("DBTableName")
            Me.columnDBFieldName = MyBase.Columns("DBFieldName")
        End Sub

        Private Sub InitClass()
            Me.columnDocID = New Global.System.Data.DataColumn("DocID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocID)
            Me.columnParamName = New Global.System.Data.DataColumn("ParamName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParamName)
            Me.columnDBDataType = New Global.System.Data.DataColumn("DBDataType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBDataType)
            Me.columnDBTableName = New Global.System.Data.DataColumn("DBTableName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBTableName)
            Me.columnDBFieldName = New Global.System.Data.DataColumn("DBFieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBFieldName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint5", New Global.System.Data.DataColumn() {Me.columnDocID, Me.columnParamName}, true))
            Me.columnDocID.AllowDBNull = false
            Me.columnParamName.AllowDBNull = false
        End Sub

        Public Function NewDocParamInfo_tblRow() As DocParamInfo_tblRow
            Return CType(Me.NewRow,DocParamInfo_tblRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocParamInfo_tblRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocParamInfo_tblRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DocParamInfo_tblRowChanged(Me, New DocParamInfo_tblRowChangeEvent(CType(e.Row,DocParamInfo_tblRow), e.Action))
        End Sub
    End Class

    Partial Public Class ProcParamInfo_tblDataTable
        Inherits Global.System.Data.DataTable

        Private columnExtTemplateID As Global.System.Data.DataColumn
        Private columnParamName As Global.System.Data.DataColumn
        Private columnDBDataType As Global.System.Data.DataColumn
        Private columnDBTableName As Global.System.Data.DataColumn
        Private columnDBFieldName As Global.System.Data.DataColumn

        Public Event ProcParamInfo_tblRowChanged As ProcParamInfo_tblRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "ProcParamInfo_tbl"
            Me.InitClass
        End Sub

        Public ReadOnly Property ExtTemplateIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtTemplateID
            End Get
        End Property
        Public ReadOnly Property ParamNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParamName
            End Get
        End Property
        Public ReadOnly Property DBDataTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDBDataType
            End Get
        End Property
        Public ReadOnly Property DBTableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDBTableName
            End Get
        End Property
        Public ReadOnly Property DBFieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDBFieldName
            End Get
        End Property

        Public Overloads Function AddProcParamInfo_tblRow(ByVal ExtTemplateID As Integer, ByVal ParamName As String, ByVal DBDataType As Integer, ByVal DBTableName As String, ByVal DBFieldName As String) As ProcParamInfo_tblRow
            Dim rowProcParamInfo_tblRow As ProcParamInfo_tblRow = CType(Me.NewRow,ProcParamInfo_tblRow)
            rowProcParamInfo_tblRow.ItemArray = New Object() {ExtTemplateID, ParamName, DBDataType, DBTableName, DBFieldName}
            Me.Rows.Add(rowProcParamInfo_tblRow)
            Return rowProcParamInfo_tblRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProcParamInfo_tblDataTable = CType(MyBase.Clone,ProcParamInfo_tblDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProcParamInfo_tblDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnExtTemplateID = MyBase.Columns("ExtTemplateID")
            Me.columnParamName = MyBase.Columns("ParamName")
            Me.columnDBDataType = MyBase.Columns("DBDataType")
            Me.columnDBTableName = MyBase.Columns("DBTableName")
            Me.columnDBFieldName = MyBase.Columns("DBFieldName")
        End Sub

        Private Sub InitClass()
            Me.columnExtTemplateID = New Global.System.Data.DataColumn("ExtTemplateID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtTemplateID)
            Me.columnParamName = New Global.System.Data.DataColumn("ParamName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParamName)
            Me.columnDBDataType = New Global.System.Data.DataColumn("DBDataType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBDataType)
            Me.columnDBTableName = New Global.System.Data.DataColumn("DBTableName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBTableName)
            Me.columnDBFieldName = New Global.System.Data.DataColumn("DBFieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBFieldName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint6", New Global.System.Data.DataColumn() {Me.columnExtTemplateID, Me.columnParamName}, true))
            Me.columnExtTemplateID.AllowDBNull = false
            Me.columnParamName.AllowDBNull = false
        End Sub

        Public Function NewProcParamInfo_tblRow() As ProcParamInfo_tblRow
            Return CType(Me.NewRow,ProcParamInfo_tblRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProcParamInfo_tblRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProcParamInfo_tblRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ProcParamInfo_tblRowChanged(Me, New ProcParamInfo_tblRowChangeEvent(CType(e.Row,ProcParamInfo_tblRow), e.Action))
        End Sub
    End Class

    Partial Public Class Category_tblRow
        Inherits Global.System.Data.DataRow

        Private tableCategory_tbl As Category_tblDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCategory_tbl = CType(Me.Table,Category_tblDataTable)
        End Sub

        Public Property CategoryID() As Integer
            Get
                Return CType(Me(Me.tableCategory_tbl.CategoryIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCategory_tbl.CategoryIDColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableCategory_tbl.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableCategory_tbl.DescriptionColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class OutputFormat_tblRow
        Inherits Global.System.Data.DataRow

        Private tableOutputFormat_tbl As OutputFormat_tblDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOutputFormat_tbl = CType(Me.Table,OutputFormat_tblDataTable)
        End Sub

        Public Property OutputFormatID() As Integer
            Get
                Return CType(Me(Me.tableOutputFormat_tbl.OutputFormatIDColumn),Integer)
            End Get
            Set
                Me(Me.tableOutputFormat_tbl.OutputFormatIDColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableOutputFormat_tbl.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableOutputFormat_tbl.DescriptionColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class DocTemplate_tblRow
        Inherits Global.System.Data.DataRow

        Private tableDocTemplate_tbl As DocTemplate_tblDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocTemplate_tbl = CType(Me.Table,DocTemplate_tblDataTable)
        End Sub

        Public Property DocID() As Integer
            Get
                Return CType(Me(Me.tableDocTemplate_tbl.DocIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDocTemplate_tbl.DocIDColumn) = value
            End Set
        End Property
        Public Property DocTitle() As String
            Get
                Return CType(Me(Me.tableDocTemplate_tbl.DocTitleColumn),String)
            End Get
            Set
                Me(Me.tableDocTemplate_tbl.DocTitleColumn) = value
            End Set
        End Property
        Public Property DocDesc() As String
            Get
                Return CType(Me(Me.tableDocTemplate_tbl.DocDescColumn),String)
            End Get
            Set
                Me(Me.tableDocTemplate_tbl.DocDescColumn) = value
            End Set
        End Property
        Public Property DocLang() As String
            Get
                Return CType(Me(Me.tableDocTemplate_tbl.DocLangColumn),String)
            End Get
            Set
                Me(Me.tableDocTemplate_tbl.DocLangColumn) = value
            End Set
        End Property
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tableDocTemplate_tbl.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tableDocTemplate_tbl.CountryCodeColumn) = value
            End Set
        End Property
        Public Property CategoryID() As Integer
            Get
                Return CType(Me(Me.tableDocTemplate_tbl.CategoryIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDocTemplate_tbl.CategoryIDColumn) = value
            End Set
        End Property
        Public Property DocTypeID() As Integer
            Get
                Return CType(Me(Me.tableDocTemplate_tbl.DocTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDocTemplate_tbl.DocTypeIDColumn) = value
            End Set
        End Property
        Public Property RequestTypeID() As Integer
            Get
                Return CType(Me(Me.tableDocTemplate_tbl.RequestTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDocTemplate_tbl.RequestTypeIDColumn) = value
            End Set
        End Property
        Public Property SecurityGroupID() As Integer
            Get
                Return CType(Me(Me.tableDocTemplate_tbl.SecurityGroupIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDocTemplate_tbl.SecurityGroupIDColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class ExtTemplate_tblRow
        Inherits Global.System.Data.DataRow

        Private tableExtTemplate_tbl As ExtTemplate_tblDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableExtTemplate_tbl = CType(Me.Table,ExtTemplate_tblDataTable)
        End Sub

        Public Property ExtTemplateID() As Integer
            Get
                Return CType(Me(Me.tableExtTemplate_tbl.ExtTemplateIDColumn),Integer)
            End Get
            Set
                Me(Me.tableExtTemplate_tbl.ExtTemplateIDColumn) = value
            End Set
        End Property
        Public Property DocID() As Integer
            Get
                Return CType(Me(Me.tableExtTemplate_tbl.DocIDColumn),Integer)
            End Get
            Set
                Me(Me.tableExtTemplate_tbl.DocIDColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class DocParamInfo_tblRow
        Inherits Global.System.Data.DataRow

        Private tableDocParamInfo_tbl As DocParamInfo_tblDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocParamInfo_tbl = CType(Me.Table,DocParamInfo_tblDataTable)
        End Sub

        Public Property DocID() As Integer
            Get
                Return CType(Me(Me.tableDocParamInfo_tbl.DocIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDocParamInfo_tbl.DocIDColumn) = value
            End Set
        End Property
        Public Property ParamName() As String
            Get
                Return CType(Me(Me.tableDocParamInfo_tbl.ParamNameColumn),String)
            End Get
            Set
                Me(Me.tableDocParamInfo_tbl.ParamNameColumn) = value
            End Set
        End Property
        Public Property DBDataType() As Integer
            Get
                Return CType(Me(Me.tableDocParamInfo_tbl.DBDataTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableDocParamInfo_tbl.DBDataTypeColumn) = value
            End Set
        End Property
        Public Property DBTableName() As String
            Get
                Return CType(Me(Me.tableDocParamInfo_tbl.DBTableNameColumn),String)
            End Get
            Set
                Me(Me.tableDocParamInfo_tbl.DBTableNameColumn) = value
            End Set
        End Property
        Public Property DBFieldName() As String
            Get
                Return CType(Me(Me.tableDocParamInfo_tbl.DBFieldNameColumn),String)
            End Get
            Set
                Me(Me.tableDocParamInfo_tbl.DBFieldNameColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class ProcParamInfo_tblRow
        Inherits Global.System.Data.DataRow

        Private tableProcParamInfo_tbl As ProcParamInfo_tblDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProcParamInfo_tbl = CType(Me.Table,ProcParamInfo_tblDataTable)
        End Sub

        Public Property ExtTemplateID() As Integer
            Get
                Return CType(Me(Me.tableProcParamInfo_tbl.ExtTemplateIDColumn),Integer)
            End Get
            Set
                Me(Me.tableProcParamInfo_tbl.ExtTemplateIDColumn) = value
            End Set
        End Property
        Public Property ParamName() As String
            Get
                Return CType(Me(Me.tableProcParamInfo_tbl.ParamNameColumn),String)
            End Get
            Set
                Me(Me.tableProcParamInfo_tbl.ParamNameColumn) = value
            End Set
        End Property
        Public Property DBDataType() As Integer
            Get
                Return CType(Me(Me.tableProcParamInfo_tbl.DBDataTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableProcParamInfo_tbl.DBDataTypeColumn) = value
            End Set
        End Property
        Public Property DBTableName() As String
            Get
                Return CType(Me(Me.tableProcParamInfo_tbl.DBTableNameColumn),String)
            End Get
            Set
                Me(Me.tableProcParamInfo_tbl.DBTableNameColumn) = value
            End Set
        End Property
        Public Property DBFieldName() As String
            Get
                Return CType(Me(Me.tableProcParamInfo_tbl.DBFieldNameColumn),String)
            End Get
            Set
                Me(Me.tableProcParamInfo_tbl.DBFieldNameColumn) = value
            End Set
        End Property

    End Class

    Public Class Category_tblRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Category_tblRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Category_tblRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Category_tblRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class OutputFormat_tblRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As OutputFormat_tblRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As OutputFormat_tblRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As OutputFormat_tblRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class DocTemplate_tblRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DocTemplate_tblRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DocTemplate_tblRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DocTemplate_tblRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class ExtTemplate_tblRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ExtTemplate_tblRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ExtTemplate_tblRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ExtTemplate_tblRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class DocParamInfo_tblRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DocParamInfo_tblRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DocParamInfo_tblRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DocParamInfo_tblRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class ProcParamInfo_tblRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ProcParamInfo_tblRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ProcParamInfo_tblRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ProcParamInfo_tblRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
