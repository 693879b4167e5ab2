' Members of ExtensionFreeTrialSiteDataSet that no other piece holds, in the generated style: the DataSet's
' constructor, table fields and properties, Clone, InitVars, InitClass and SchemaChanged, the row-change
' delegates and event classes of its tables, and the rest of their DataTables and rows.

Partial Public Class ExtensionFreeTrialSiteDataSet
    Private tabletblOfficePreApproval As tblOfficePreApprovalDataTable
    Private tableview_CityContent As view_CityContentDataTable
    Private tableview_CurrentSuiteStatus As view_CurrentSuiteStatusDataTable
    Private tableview_ExtensionFreeTrialCity As view_ExtensionFreeTrialCityDataTable
    Private tableview_ExtensionFreeTrialSite As view_ExtensionFreeTrialSiteDataTable
    Private tableview_SiteContent As view_SiteContentDataTable
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    Public ReadOnly Property tblOfficePreApproval() As tblOfficePreApprovalDataTable
        Get
            Return Me.tabletblOfficePreApproval
        End Get
    End Property
    Public ReadOnly Property view_CityContent() As view_CityContentDataTable
        Get
            Return Me.tableview_CityContent
        End Get
    End Property
    Public ReadOnly Property view_CurrentSuiteStatus() As view_CurrentSuiteStatusDataTable
        Get
            Return Me.tableview_CurrentSuiteStatus
        End Get
    End Property
    Public ReadOnly Property view_ExtensionFreeTrialCity() As view_ExtensionFreeTrialCityDataTable
        Get
            Return Me.tableview_ExtensionFreeTrialCity
        End Get
    End Property
    Public ReadOnly Property view_ExtensionFreeTrialSite() As view_ExtensionFreeTrialSiteDataTable
        Get
            Return Me.tableview_ExtensionFreeTrialSite
        End Get
    End Property
    Public ReadOnly Property view_SiteContent() As view_SiteContentDataTable
        Get
            Return Me.tableview_SiteContent
        End Get
    End Property
    Public Overrides Function Clone() As DataSet
        Dim cln As ExtensionFreeTrialSiteDataSet = CType(MyBase.Clone, ExtensionFreeTrialSiteDataSet)
        cln.InitVars
        Return cln
    End Function
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblOfficePreApproval = CType(MyBase.Tables("tblOfficePreApproval"), tblOfficePreApprovalDataTable)
        If initTable AndAlso Me.tabletblOfficePreApproval IsNot Nothing Then Me.tabletblOfficePreApproval.InitVars()
        Me.tableview_CityContent = CType(MyBase.Tables("view_CityContent"), view_CityContentDataTable)
        If initTable AndAlso Me.tableview_CityContent IsNot Nothing Then Me.tableview_CityContent.InitVars()
        Me.tableview_CurrentSuiteStatus = CType(MyBase.Tables("view_CurrentSuiteStatus"), view_CurrentSuiteStatusDataTable)
        If initTable AndAlso Me.tableview_CurrentSuiteStatus IsNot Nothing Then Me.tableview_CurrentSuiteStatus.InitVars()
        Me.tableview_ExtensionFreeTrialCity = CType(MyBase.Tables("view_ExtensionFreeTrialCity"), view_ExtensionFreeTrialCityDataTable)
        If initTable AndAlso Me.tableview_ExtensionFreeTrialCity IsNot Nothing Then Me.tableview_ExtensionFreeTrialCity.InitVars()
        Me.tableview_ExtensionFreeTrialSite = CType(MyBase.Tables("view_ExtensionFreeTrialSite"), view_ExtensionFreeTrialSiteDataTable)
        If initTable AndAlso Me.tableview_ExtensionFreeTrialSite IsNot Nothing Then Me.tableview_ExtensionFreeTrialSite.InitVars()
        Me.tableview_SiteContent = CType(MyBase.Tables("view_SiteContent"), view_SiteContentDataTable)
        If initTable AndAlso Me.tableview_SiteContent IsNot Nothing Then Me.tableview_SiteContent.InitVars()
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "ExtensionFreeTrialSiteDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ExtensionFreeTrialSiteDataSet.xsd"
        Me.EnforceConstraints = True
        Me.tabletblOfficePreApproval = New tblOfficePreApprovalDataTable()
        MyBase.Tables.Add(Me.tabletblOfficePreApproval)
        Me.tableview_CityContent = New view_CityContentDataTable()
        MyBase.Tables.Add(Me.tableview_CityContent)
        Me.tableview_CurrentSuiteStatus = New view_CurrentSuiteStatusDataTable()
        MyBase.Tables.Add(Me.tableview_CurrentSuiteStatus)
        Me.tableview_ExtensionFreeTrialCity = New view_ExtensionFreeTrialCityDataTable()
        MyBase.Tables.Add(Me.tableview_ExtensionFreeTrialCity)
        Me.tableview_ExtensionFreeTrialSite = New view_ExtensionFreeTrialSiteDataTable()
        MyBase.Tables.Add(Me.tableview_ExtensionFreeTrialSite)
        Me.tableview_SiteContent = New view_SiteContentDataTable()
        MyBase.Tables.Add(Me.tableview_SiteContent)
    End Sub
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then Me.InitVars()
    End Sub
    Public Delegate Sub tblOfficePreApprovalRowChangeEventHandler(ByVal sender As Object, ByVal e As tblOfficePreApprovalRowChangeEvent)
    Public Delegate Sub view_CityContentRowChangeEventHandler(ByVal sender As Object, ByVal e As view_CityContentRowChangeEvent)
    Public Delegate Sub view_CurrentSuiteStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As view_CurrentSuiteStatusRowChangeEvent)
    Public Delegate Sub view_ExtensionFreeTrialCityRowChangeEventHandler(ByVal sender As Object, ByVal e As view_ExtensionFreeTrialCityRowChangeEvent)
    Public Delegate Sub view_ExtensionFreeTrialSiteRowChangeEventHandler(ByVal sender As Object, ByVal e As view_ExtensionFreeTrialSiteRowChangeEvent)
    Public Delegate Sub view_SiteContentRowChangeEventHandler(ByVal sender As Object, ByVal e As view_SiteContentRowChangeEvent)

    Partial Public Class tblOfficePreApprovalRow
        Inherits DataRow
        Private tabletblOfficePreApproval As tblOfficePreApprovalDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblOfficePreApproval = CType(Me.Table, tblOfficePreApprovalDataTable)
        End Sub
    End Class

    Public Class tblOfficePreApprovalRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblOfficePreApprovalRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblOfficePreApprovalRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblOfficePreApprovalRow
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

    Partial Public Class view_CityContentDataTable
        Private Sub InitClass()
            Me.columnCityCode = MyBase.Columns.Add("CityCode", GetType(String))
            Me.columnLanguageCode = MyBase.Columns.Add("LanguageCode", GetType(Short))
            Me.columnCityName = MyBase.Columns.Add("CityName", GetType(String))
            Me.columnCountryName = MyBase.Columns.Add("CountryName", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCityCode, Me.columnLanguageCode}, True))
        End Sub
        Public Function Newview_CityContentRow() As view_CityContentRow
            Return CType(Me.NewRow, view_CityContentRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New view_CityContentRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_CityContentRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_CityContentRowChanged(Me, New view_CityContentRowChangeEvent(CType(e.Row, view_CityContentRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_CityContentRowChanging(Me, New view_CityContentRowChangeEvent(CType(e.Row, view_CityContentRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_CityContentRowDeleted(Me, New view_CityContentRowChangeEvent(CType(e.Row, view_CityContentRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_CityContentRowDeleting(Me, New view_CityContentRowChangeEvent(CType(e.Row, view_CityContentRow), e.Action))
        End Sub
    End Class

    Partial Public Class view_CityContentRow
        Inherits DataRow
        Private tableview_CityContent As view_CityContentDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_CityContent = CType(Me.Table, view_CityContentDataTable)
        End Sub
    End Class

    Public Class view_CityContentRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_CityContentRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_CityContentRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_CityContentRow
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

    Public Class view_CurrentSuiteStatusRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_CurrentSuiteStatusRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_CurrentSuiteStatusRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_CurrentSuiteStatusRow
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

    Partial Public Class view_ExtensionFreeTrialCityDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "view_ExtensionFreeTrialCity"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property CityCodeColumn() As DataColumn
            Get
                Return Me.columnCityCode
            End Get
        End Property
        Public ReadOnly Property CountryCodeColumn() As DataColumn
            Get
                Return Me.columnCountryCode
            End Get
        End Property
        Public ReadOnly Property CountryDescColumn() As DataColumn
            Get
                Return Me.columnCountryDesc
            End Get
        End Property
        Public ReadOnly Property CityDescColumn() As DataColumn
            Get
                Return Me.columnCityDesc
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_ExtensionFreeTrialCityRow
            Get
                Return CType(Me.Rows(index), view_ExtensionFreeTrialCityRow)
            End Get
        End Property
        Public Event view_ExtensionFreeTrialCityRowChanging As view_ExtensionFreeTrialCityRowChangeEventHandler
    End Class

    Public Class view_ExtensionFreeTrialCityRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_ExtensionFreeTrialCityRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_ExtensionFreeTrialCityRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_ExtensionFreeTrialCityRow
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

    Public Class view_ExtensionFreeTrialSiteRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_ExtensionFreeTrialSiteRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_ExtensionFreeTrialSiteRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_ExtensionFreeTrialSiteRow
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

    Partial Public Class view_SiteContentDataTable
        Private columnSiteID As DataColumn
        Private columnLanguageCode As DataColumn
        Private columnSiteName As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "view_SiteContent"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_SiteContentRow
            Get
                Return CType(Me.Rows(index), view_SiteContentRow)
            End Get
        End Property
        Public Event view_SiteContentRowChanging As view_SiteContentRowChangeEventHandler
        Public Event view_SiteContentRowChanged As view_SiteContentRowChangeEventHandler
        Public Event view_SiteContentRowDeleting As view_SiteContentRowChangeEventHandler
        Public Event view_SiteContentRowDeleted As view_SiteContentRowChangeEventHandler
        Public Overloads Sub Addview_SiteContentRow(ByVal row As view_SiteContentRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindBySiteIDLanguageCode(ByVal SiteID As String, ByVal LanguageCode As Integer) As view_SiteContentRow
            Return CType(Me.Rows.Find(New Object() {SiteID, LanguageCode}), view_SiteContentRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As view_SiteContentDataTable = CType(MyBase.Clone, view_SiteContentDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New view_SiteContentDataTable
        End Function
        Friend Sub InitVars()
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnLanguageCode = MyBase.Columns("LanguageCode")
            Me.columnSiteName = MyBase.Columns("SiteName")
        End Sub
        Private Sub InitClass()
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnLanguageCode = MyBase.Columns.Add("LanguageCode", GetType(Integer))
            Me.columnSiteName = MyBase.Columns.Add("SiteName", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSiteID, Me.columnLanguageCode}, True))
        End Sub
        Public Function Newview_SiteContentRow() As view_SiteContentRow
            Return CType(Me.NewRow, view_SiteContentRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New view_SiteContentRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_SiteContentRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_SiteContentRowChanged(Me, New view_SiteContentRowChangeEvent(CType(e.Row, view_SiteContentRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_SiteContentRowChanging(Me, New view_SiteContentRowChangeEvent(CType(e.Row, view_SiteContentRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_SiteContentRowDeleted(Me, New view_SiteContentRowChangeEvent(CType(e.Row, view_SiteContentRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_SiteContentRowDeleting(Me, New view_SiteContentRowChangeEvent(CType(e.Row, view_SiteContentRow), e.Action))
        End Sub
    End Class

    Partial Public Class view_SiteContentRow
        Inherits DataRow
        Private tableview_SiteContent As view_SiteContentDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_SiteContent = CType(Me.Table, view_SiteContentDataTable)
        End Sub
    End Class

    Public Class view_SiteContentRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_SiteContentRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_SiteContentRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_SiteContentRow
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
