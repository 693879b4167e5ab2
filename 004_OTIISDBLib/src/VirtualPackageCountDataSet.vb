' VirtualPackageCountDataSet: the typed DataSet of the table view_PreviousVirtualPackageCountFactor, with its
' rows and row-change events, in the generated style.

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class VirtualPackageCountDataSet
    Inherits Global.System.Data.DataSet
    Private tableview_PreviousVirtualPackageCountFactor As view_PreviousVirtualPackageCountFactorDataTable
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    Public ReadOnly Property view_PreviousVirtualPackageCountFactor() As view_PreviousVirtualPackageCountFactorDataTable
        Get
            Return Me.tableview_PreviousVirtualPackageCountFactor
        End Get
    End Property
    Public Overrides Function Clone() As DataSet
        Dim cln As VirtualPackageCountDataSet = CType(MyBase.Clone, VirtualPackageCountDataSet)
        cln.InitVars
        Return cln
    End Function
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableview_PreviousVirtualPackageCountFactor = CType(MyBase.Tables("view_PreviousVirtualPackageCountFactor"), view_PreviousVirtualPackageCountFactorDataTable)
        If initTable AndAlso Me.tableview_PreviousVirtualPackageCountFactor IsNot Nothing Then Me.tableview_PreviousVirtualPackageCountFactor.InitVars()
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "VirtualPackageCountDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/VirtualPackageCountDataSet.xsd"
        Me.EnforceConstraints = True
        Me.tableview_PreviousVirtualPackageCountFactor = New view_PreviousVirtualPackageCountFactorDataTable()
        MyBase.Tables.Add(Me.tableview_PreviousVirtualPackageCountFactor)
    End Sub
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then Me.InitVars()
    End Sub
    Public Delegate Sub view_PreviousVirtualPackageCountFactorRowChangeEventHandler(ByVal sender As Object, ByVal e As view_PreviousVirtualPackageCountFactorRowChangeEvent)

    <Global.System.Serializable()>  _
    Partial Public Class view_PreviousVirtualPackageCountFactorDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnSiteID As DataColumn
        Private columnClientID As DataColumn
        Private columnPackagePeriod As DataColumn
        Private columnCurrentFactor As DataColumn
        Private columnPreviousFactor As DataColumn
        Private columnStatusID As DataColumn
        Private columnPeriodCode As DataColumn
        Private columnClosed As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "view_PreviousVirtualPackageCountFactor"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_PreviousVirtualPackageCountFactorRow
            Get
                Return CType(Me.Rows(index), view_PreviousVirtualPackageCountFactorRow)
            End Get
        End Property
        Public Event view_PreviousVirtualPackageCountFactorRowChanging As view_PreviousVirtualPackageCountFactorRowChangeEventHandler
        Public Event view_PreviousVirtualPackageCountFactorRowChanged As view_PreviousVirtualPackageCountFactorRowChangeEventHandler
        Public Event view_PreviousVirtualPackageCountFactorRowDeleting As view_PreviousVirtualPackageCountFactorRowChangeEventHandler
        Public Event view_PreviousVirtualPackageCountFactorRowDeleted As view_PreviousVirtualPackageCountFactorRowChangeEventHandler
        Public Overloads Sub Addview_PreviousVirtualPackageCountFactorRow(ByVal row As view_PreviousVirtualPackageCountFactorRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByClientIDPeriodCode(ByVal ClientID As String, ByVal PeriodCode As String) As view_PreviousVirtualPackageCountFactorRow
            Return CType(Me.Rows.Find(New Object() {ClientID, PeriodCode}), view_PreviousVirtualPackageCountFactorRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As view_PreviousVirtualPackageCountFactorDataTable = CType(MyBase.Clone, view_PreviousVirtualPackageCountFactorDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New view_PreviousVirtualPackageCountFactorDataTable
        End Function
        Friend Sub InitVars()
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnPackagePeriod = MyBase.Columns("PackagePeriod")
            Me.columnCurrentFactor = MyBase.Columns("CurrentFactor")
            Me.columnPreviousFactor = MyBase.Columns("PreviousFactor")
            Me.columnStatusID = MyBase.Columns("StatusID")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
            Me.columnClosed = MyBase.Columns("Closed")
        End Sub
        Private Sub InitClass()
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnPackagePeriod = MyBase.Columns.Add("PackagePeriod", GetType(Date))
            Me.columnCurrentFactor = MyBase.Columns.Add("CurrentFactor", GetType(Short))
            Me.columnPreviousFactor = MyBase.Columns.Add("PreviousFactor", GetType(Short))
            Me.columnStatusID = MyBase.Columns.Add("StatusID", GetType(Short))
            Me.columnPeriodCode = MyBase.Columns.Add("PeriodCode", GetType(String))
            Me.columnClosed = MyBase.Columns.Add("Closed", GetType(Short))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnClientID, Me.columnPeriodCode}, True))
        End Sub
        Public Function Newview_PreviousVirtualPackageCountFactorRow() As view_PreviousVirtualPackageCountFactorRow
            Return CType(Me.NewRow, view_PreviousVirtualPackageCountFactorRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New view_PreviousVirtualPackageCountFactorRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_PreviousVirtualPackageCountFactorRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_PreviousVirtualPackageCountFactorRowChanged(Me, New view_PreviousVirtualPackageCountFactorRowChangeEvent(CType(e.Row, view_PreviousVirtualPackageCountFactorRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_PreviousVirtualPackageCountFactorRowChanging(Me, New view_PreviousVirtualPackageCountFactorRowChangeEvent(CType(e.Row, view_PreviousVirtualPackageCountFactorRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_PreviousVirtualPackageCountFactorRowDeleted(Me, New view_PreviousVirtualPackageCountFactorRowChangeEvent(CType(e.Row, view_PreviousVirtualPackageCountFactorRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_PreviousVirtualPackageCountFactorRowDeleting(Me, New view_PreviousVirtualPackageCountFactorRowChangeEvent(CType(e.Row, view_PreviousVirtualPackageCountFactorRow), e.Action))
        End Sub
    End Class

    Partial Public Class view_PreviousVirtualPackageCountFactorRow
        Inherits DataRow
        Private tableview_PreviousVirtualPackageCountFactor As view_PreviousVirtualPackageCountFactorDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_PreviousVirtualPackageCountFactor = CType(Me.Table, view_PreviousVirtualPackageCountFactorDataTable)
        End Sub
    End Class

    Public Class view_PreviousVirtualPackageCountFactorRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_PreviousVirtualPackageCountFactorRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_PreviousVirtualPackageCountFactorRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_PreviousVirtualPackageCountFactorRow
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
