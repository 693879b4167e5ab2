' FullExtensionDataSet: the typed DataSet of the table view_FullExtensionNumber, with its rows and row-change
' events, in the generated style.

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class FullExtensionDataSet
    Inherits Global.System.Data.DataSet
    Private tableview_FullExtensionNumber As view_FullExtensionNumberDataTable
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    Public ReadOnly Property view_FullExtensionNumber() As view_FullExtensionNumberDataTable
        Get
            Return Me.tableview_FullExtensionNumber
        End Get
    End Property
    Public Overrides Function Clone() As DataSet
        Dim cln As FullExtensionDataSet = CType(MyBase.Clone, FullExtensionDataSet)
        cln.InitVars
        Return cln
    End Function
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableview_FullExtensionNumber = CType(MyBase.Tables("view_FullExtensionNumber"), view_FullExtensionNumberDataTable)
        If initTable AndAlso Me.tableview_FullExtensionNumber IsNot Nothing Then Me.tableview_FullExtensionNumber.InitVars()
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "FullExtensionDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/FullExtensionDataSet.xsd"
        Me.EnforceConstraints = True
        Me.tableview_FullExtensionNumber = New view_FullExtensionNumberDataTable()
        MyBase.Tables.Add(Me.tableview_FullExtensionNumber)
    End Sub
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then Me.InitVars()
    End Sub
    Public Delegate Sub view_FullExtensionNumberRowChangeEventHandler(ByVal sender As Object, ByVal e As view_FullExtensionNumberRowChangeEvent)

    <Global.System.Serializable()>  _
    Partial Public Class view_FullExtensionNumberDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnExtensionNo As DataColumn
        Private columnLocationCode As DataColumn
        Private columnSiteID As DataColumn
        Private columnExtensionPrefix As DataColumn
        Private columnCountryPrefix As DataColumn
        Private columnAreaPrefix As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "view_FullExtensionNumber"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_FullExtensionNumberRow
            Get
                Return CType(Me.Rows(index), view_FullExtensionNumberRow)
            End Get
        End Property
        Public Event view_FullExtensionNumberRowChanging As view_FullExtensionNumberRowChangeEventHandler
        Public Event view_FullExtensionNumberRowChanged As view_FullExtensionNumberRowChangeEventHandler
        Public Event view_FullExtensionNumberRowDeleting As view_FullExtensionNumberRowChangeEventHandler
        Public Event view_FullExtensionNumberRowDeleted As view_FullExtensionNumberRowChangeEventHandler
        Public Overloads Sub Addview_FullExtensionNumberRow(ByVal row As view_FullExtensionNumberRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByExtensionNoLocationCode(ByVal ExtensionNo As String, ByVal LocationCode As String) As view_FullExtensionNumberRow
            Return CType(Me.Rows.Find(New Object() {ExtensionNo, LocationCode}), view_FullExtensionNumberRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As view_FullExtensionNumberDataTable = CType(MyBase.Clone, view_FullExtensionNumberDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New view_FullExtensionNumberDataTable
        End Function
        Friend Sub InitVars()
            Me.columnExtensionNo = MyBase.Columns("ExtensionNo")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnExtensionPrefix = MyBase.Columns("ExtensionPrefix")
            Me.columnCountryPrefix = MyBase.Columns("CountryPrefix")
            Me.columnAreaPrefix = MyBase.Columns("AreaPrefix")
        End Sub
        Private Sub InitClass()
            Me.columnExtensionNo = MyBase.Columns.Add("ExtensionNo", GetType(String))
            Me.columnLocationCode = MyBase.Columns.Add("LocationCode", GetType(String))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnExtensionPrefix = MyBase.Columns.Add("ExtensionPrefix", GetType(String))
            Me.columnCountryPrefix = MyBase.Columns.Add("CountryPrefix", GetType(String))
            Me.columnAreaPrefix = MyBase.Columns.Add("AreaPrefix", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnExtensionNo, Me.columnLocationCode}, True))
        End Sub
        Public Function Newview_FullExtensionNumberRow() As view_FullExtensionNumberRow
            Return CType(Me.NewRow, view_FullExtensionNumberRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New view_FullExtensionNumberRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_FullExtensionNumberRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_FullExtensionNumberRowChanged(Me, New view_FullExtensionNumberRowChangeEvent(CType(e.Row, view_FullExtensionNumberRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_FullExtensionNumberRowChanging(Me, New view_FullExtensionNumberRowChangeEvent(CType(e.Row, view_FullExtensionNumberRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_FullExtensionNumberRowDeleted(Me, New view_FullExtensionNumberRowChangeEvent(CType(e.Row, view_FullExtensionNumberRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_FullExtensionNumberRowDeleting(Me, New view_FullExtensionNumberRowChangeEvent(CType(e.Row, view_FullExtensionNumberRow), e.Action))
        End Sub
    End Class

    Partial Public Class view_FullExtensionNumberRow
        Inherits DataRow
        Private tableview_FullExtensionNumber As view_FullExtensionNumberDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_FullExtensionNumber = CType(Me.Table, view_FullExtensionNumberDataTable)
        End Sub
    End Class

    Public Class view_FullExtensionNumberRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_FullExtensionNumberRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_FullExtensionNumberRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_FullExtensionNumberRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
