' GlobalClientLinkDataSet: the typed DataSet of the table view_GlobalClientLink, with its rows and row-change
' events, in the generated style.

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class GlobalClientLinkDataSet
    Inherits Global.System.Data.DataSet
    Private tableview_GlobalClientLink As view_GlobalClientLinkDataTable
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    Public ReadOnly Property view_GlobalClientLink() As view_GlobalClientLinkDataTable
        Get
            Return Me.tableview_GlobalClientLink
        End Get
    End Property
    Public Overrides Function Clone() As DataSet
        Dim cln As GlobalClientLinkDataSet = CType(MyBase.Clone, GlobalClientLinkDataSet)
        cln.InitVars
        Return cln
    End Function
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableview_GlobalClientLink = CType(MyBase.Tables("view_GlobalClientLink"), view_GlobalClientLinkDataTable)
        If initTable AndAlso Me.tableview_GlobalClientLink IsNot Nothing Then Me.tableview_GlobalClientLink.InitVars()
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "GlobalClientLinkDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/GlobalClientLinkDataSet.xsd"
        Me.EnforceConstraints = True
        Me.tableview_GlobalClientLink = New view_GlobalClientLinkDataTable()
        MyBase.Tables.Add(Me.tableview_GlobalClientLink)
    End Sub
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then Me.InitVars()
    End Sub
    Public Delegate Sub view_GlobalClientLinkRowChangeEventHandler(ByVal sender As Object, ByVal e As view_GlobalClientLinkRowChangeEvent)

    <Global.System.Serializable()>  _
    Partial Public Class view_GlobalClientLinkDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnGlobalID As DataColumn
        Private columnClientID As DataColumn
        Private columnSiteID As DataColumn
        Private columnSiteName As DataColumn
        Private columnCompanyName As DataColumn
        Private columnClientTypeName As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "view_GlobalClientLink"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property GlobalIDColumn() As DataColumn
            Get
                Return Me.columnGlobalID
            End Get
        End Property
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property SiteNameColumn() As DataColumn
            Get
                Return Me.columnSiteName
            End Get
        End Property
        Public ReadOnly Property CompanyNameColumn() As DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        Public ReadOnly Property ClientTypeNameColumn() As DataColumn
            Get
                Return Me.columnClientTypeName
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_GlobalClientLinkRow
            Get
                Return CType(Me.Rows(index), view_GlobalClientLinkRow)
            End Get
        End Property
        Public Event view_GlobalClientLinkRowChanging As view_GlobalClientLinkRowChangeEventHandler
        Public Event view_GlobalClientLinkRowChanged As view_GlobalClientLinkRowChangeEventHandler
        Public Event view_GlobalClientLinkRowDeleting As view_GlobalClientLinkRowChangeEventHandler
        Public Event view_GlobalClientLinkRowDeleted As view_GlobalClientLinkRowChangeEventHandler
        Public Overloads Sub Addview_GlobalClientLinkRow(ByVal row As view_GlobalClientLinkRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByGlobalIDClientID(ByVal GlobalID As Integer, ByVal ClientID As String) As view_GlobalClientLinkRow
            Return CType(Me.Rows.Find(New Object() {GlobalID, ClientID}), view_GlobalClientLinkRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As view_GlobalClientLinkDataTable = CType(MyBase.Clone, view_GlobalClientLinkDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New view_GlobalClientLinkDataTable
        End Function
        Friend Sub InitVars()
            Me.columnGlobalID = MyBase.Columns("GlobalID")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnSiteName = MyBase.Columns("SiteName")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnClientTypeName = MyBase.Columns("ClientTypeName")
        End Sub
        Private Sub InitClass()
            Me.columnGlobalID = MyBase.Columns.Add("GlobalID", GetType(Integer))
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnSiteName = MyBase.Columns.Add("SiteName", GetType(String))
            Me.columnCompanyName = MyBase.Columns.Add("CompanyName", GetType(String))
            Me.columnClientTypeName = MyBase.Columns.Add("ClientTypeName", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnGlobalID, Me.columnClientID}, True))
        End Sub
        Public Function Newview_GlobalClientLinkRow() As view_GlobalClientLinkRow
            Return CType(Me.NewRow, view_GlobalClientLinkRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New view_GlobalClientLinkRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_GlobalClientLinkRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_GlobalClientLinkRowChanged(Me, New view_GlobalClientLinkRowChangeEvent(CType(e.Row, view_GlobalClientLinkRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_GlobalClientLinkRowChanging(Me, New view_GlobalClientLinkRowChangeEvent(CType(e.Row, view_GlobalClientLinkRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_GlobalClientLinkRowDeleted(Me, New view_GlobalClientLinkRowChangeEvent(CType(e.Row, view_GlobalClientLinkRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_GlobalClientLinkRowDeleting(Me, New view_GlobalClientLinkRowChangeEvent(CType(e.Row, view_GlobalClientLinkRow), e.Action))
        End Sub
        Public Sub Removeview_GlobalClientLinkRow(ByVal row As view_GlobalClientLinkRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class view_GlobalClientLinkRow
        Inherits DataRow
        Private tableview_GlobalClientLink As view_GlobalClientLinkDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_GlobalClientLink = CType(Me.Table, view_GlobalClientLinkDataTable)
        End Sub
        Public Property GlobalID() As Integer
            Get
                Return CType(Me(Me.tableview_GlobalClientLink.GlobalIDColumn), Integer)
            End Get
            Set
                Me(Me.tableview_GlobalClientLink.GlobalIDColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tableview_GlobalClientLink.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tableview_GlobalClientLink.ClientIDColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tableview_GlobalClientLink.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tableview_GlobalClientLink.SiteIDColumn) = value
            End Set
        End Property
        Public Property SiteName() As String
            Get
                Return CType(Me(Me.tableview_GlobalClientLink.SiteNameColumn), String)
            End Get
            Set
                Me(Me.tableview_GlobalClientLink.SiteNameColumn) = value
            End Set
        End Property
        Public Property CompanyName() As String
            Get
                Return CType(Me(Me.tableview_GlobalClientLink.CompanyNameColumn), String)
            End Get
            Set
                Me(Me.tableview_GlobalClientLink.CompanyNameColumn) = value
            End Set
        End Property
        Public Property ClientTypeName() As String
            Get
                Return CType(Me(Me.tableview_GlobalClientLink.ClientTypeNameColumn), String)
            End Get
            Set
                Me(Me.tableview_GlobalClientLink.ClientTypeNameColumn) = value
            End Set
        End Property
    End Class

    Public Class view_GlobalClientLinkRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_GlobalClientLinkRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_GlobalClientLinkRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_GlobalClientLinkRow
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
