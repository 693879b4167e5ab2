' SignUpOnlineItemDataSet: the typed DataSet of the tables stp_GetVOProductPriceByCity and view_SiteSetUpFee,
' with their rows and row-change events, in the generated style.

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class SignUpOnlineItemDataSet
    Inherits Global.System.Data.DataSet
    Private tablestp_GetVOProductPriceByCity As stp_GetVOProductPriceByCityDataTable
    Private tableview_SiteSetUpFee As view_SiteSetUpFeeDataTable
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    Public ReadOnly Property stp_GetVOProductPriceByCity() As stp_GetVOProductPriceByCityDataTable
        Get
            Return Me.tablestp_GetVOProductPriceByCity
        End Get
    End Property
    Public ReadOnly Property view_SiteSetUpFee() As view_SiteSetUpFeeDataTable
        Get
            Return Me.tableview_SiteSetUpFee
        End Get
    End Property
    Public Overrides Function Clone() As DataSet
        Dim cln As SignUpOnlineItemDataSet = CType(MyBase.Clone, SignUpOnlineItemDataSet)
        cln.InitVars
        Return cln
    End Function
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablestp_GetVOProductPriceByCity = CType(MyBase.Tables("stp_GetVOProductPriceByCity"), stp_GetVOProductPriceByCityDataTable)
        If initTable AndAlso Me.tablestp_GetVOProductPriceByCity IsNot Nothing Then Me.tablestp_GetVOProductPriceByCity.InitVars()
        Me.tableview_SiteSetUpFee = CType(MyBase.Tables("view_SiteSetUpFee"), view_SiteSetUpFeeDataTable)
        If initTable AndAlso Me.tableview_SiteSetUpFee IsNot Nothing Then Me.tableview_SiteSetUpFee.InitVars()
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "SignUpOnlineItemDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SignUpOnlineItemDataSet.xsd"
        Me.EnforceConstraints = True
        Me.tablestp_GetVOProductPriceByCity = New stp_GetVOProductPriceByCityDataTable()
        MyBase.Tables.Add(Me.tablestp_GetVOProductPriceByCity)
        Me.tableview_SiteSetUpFee = New view_SiteSetUpFeeDataTable()
        MyBase.Tables.Add(Me.tableview_SiteSetUpFee)
    End Sub
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then Me.InitVars()
    End Sub
    Public Delegate Sub stp_GetVOProductPriceByCityRowChangeEventHandler(ByVal sender As Object, ByVal e As stp_GetVOProductPriceByCityRowChangeEvent)
    Public Delegate Sub view_SiteSetUpFeeRowChangeEventHandler(ByVal sender As Object, ByVal e As view_SiteSetUpFeeRowChangeEvent)

    <Global.System.Serializable()>  _
    Partial Public Class stp_GetVOProductPriceByCityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnSiteID As DataColumn
        Private columnItemID As DataColumn
        Private columnPrice As DataColumn
        Private columnPriceUSD As DataColumn
        Private columnExchangeRate As DataColumn
        Private columnExchangeRate_USD As DataColumn
        Private columnDiscountRate As DataColumn
        Private columnDiscountPeriod As DataColumn
        Private columnNotes As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "stp_GetVOProductPriceByCity"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As stp_GetVOProductPriceByCityRow
            Get
                Return CType(Me.Rows(index), stp_GetVOProductPriceByCityRow)
            End Get
        End Property
        Public Event stp_GetVOProductPriceByCityRowChanging As stp_GetVOProductPriceByCityRowChangeEventHandler
        Public Event stp_GetVOProductPriceByCityRowChanged As stp_GetVOProductPriceByCityRowChangeEventHandler
        Public Event stp_GetVOProductPriceByCityRowDeleting As stp_GetVOProductPriceByCityRowChangeEventHandler
        Public Event stp_GetVOProductPriceByCityRowDeleted As stp_GetVOProductPriceByCityRowChangeEventHandler
        Public Overloads Sub Addstp_GetVOProductPriceByCityRow(ByVal row As stp_GetVOProductPriceByCityRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindBySiteIDItemID(ByVal SiteID As String, ByVal ItemID As String) As stp_GetVOProductPriceByCityRow
            Return CType(Me.Rows.Find(New Object() {SiteID, ItemID}), stp_GetVOProductPriceByCityRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As stp_GetVOProductPriceByCityDataTable = CType(MyBase.Clone, stp_GetVOProductPriceByCityDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New stp_GetVOProductPriceByCityDataTable
        End Function
        Friend Sub InitVars()
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnPriceUSD = MyBase.Columns("PriceUSD")
            Me.columnExchangeRate = MyBase.Columns("ExchangeRate")
            Me.columnExchangeRate_USD = MyBase.Columns("ExchangeRate_USD")
            Me.columnDiscountRate = MyBase.Columns("DiscountRate")
            Me.columnDiscountPeriod = MyBase.Columns("DiscountPeriod")
            Me.columnNotes = MyBase.Columns("Notes")
        End Sub
        Private Sub InitClass()
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnItemID = MyBase.Columns.Add("ItemID", GetType(String))
            Me.columnPrice = MyBase.Columns.Add("Price", GetType(Decimal))
            Me.columnPriceUSD = MyBase.Columns.Add("PriceUSD", GetType(Decimal))
            Me.columnExchangeRate = MyBase.Columns.Add("ExchangeRate", GetType(Decimal))
            Me.columnExchangeRate_USD = MyBase.Columns.Add("ExchangeRate_USD", GetType(Decimal))
            Me.columnDiscountRate = MyBase.Columns.Add("DiscountRate", GetType(Decimal))
            Me.columnDiscountPeriod = MyBase.Columns.Add("DiscountPeriod", GetType(Integer))
            Me.columnNotes = MyBase.Columns.Add("Notes", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSiteID, Me.columnItemID}, True))
        End Sub
        Public Function Newstp_GetVOProductPriceByCityRow() As stp_GetVOProductPriceByCityRow
            Return CType(Me.NewRow, stp_GetVOProductPriceByCityRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New stp_GetVOProductPriceByCityRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(stp_GetVOProductPriceByCityRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent stp_GetVOProductPriceByCityRowChanged(Me, New stp_GetVOProductPriceByCityRowChangeEvent(CType(e.Row, stp_GetVOProductPriceByCityRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent stp_GetVOProductPriceByCityRowChanging(Me, New stp_GetVOProductPriceByCityRowChangeEvent(CType(e.Row, stp_GetVOProductPriceByCityRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent stp_GetVOProductPriceByCityRowDeleted(Me, New stp_GetVOProductPriceByCityRowChangeEvent(CType(e.Row, stp_GetVOProductPriceByCityRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent stp_GetVOProductPriceByCityRowDeleting(Me, New stp_GetVOProductPriceByCityRowChangeEvent(CType(e.Row, stp_GetVOProductPriceByCityRow), e.Action))
        End Sub
    End Class

    Partial Public Class stp_GetVOProductPriceByCityRow
        Inherits DataRow
        Private tablestp_GetVOProductPriceByCity As stp_GetVOProductPriceByCityDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablestp_GetVOProductPriceByCity = CType(Me.Table, stp_GetVOProductPriceByCityDataTable)
        End Sub
    End Class

    Public Class stp_GetVOProductPriceByCityRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As stp_GetVOProductPriceByCityRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As stp_GetVOProductPriceByCityRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As stp_GetVOProductPriceByCityRow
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

    <Global.System.Serializable()>  _
    Partial Public Class view_SiteSetUpFeeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnSiteID As DataColumn
        Private columnItemID As DataColumn
        Private columnSetUpTypeID As DataColumn
        Private columnCityCode As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "view_SiteSetUpFee"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_SiteSetUpFeeRow
            Get
                Return CType(Me.Rows(index), view_SiteSetUpFeeRow)
            End Get
        End Property
        Public Event view_SiteSetUpFeeRowChanging As view_SiteSetUpFeeRowChangeEventHandler
        Public Event view_SiteSetUpFeeRowChanged As view_SiteSetUpFeeRowChangeEventHandler
        Public Event view_SiteSetUpFeeRowDeleting As view_SiteSetUpFeeRowChangeEventHandler
        Public Event view_SiteSetUpFeeRowDeleted As view_SiteSetUpFeeRowChangeEventHandler
        Public Overloads Sub Addview_SiteSetUpFeeRow(ByVal row As view_SiteSetUpFeeRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindBySiteIDSetUpTypeID(ByVal SiteID As String, ByVal SetUpTypeID As Integer) As view_SiteSetUpFeeRow
            Return CType(Me.Rows.Find(New Object() {SiteID, SetUpTypeID}), view_SiteSetUpFeeRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As view_SiteSetUpFeeDataTable = CType(MyBase.Clone, view_SiteSetUpFeeDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New view_SiteSetUpFeeDataTable
        End Function
        Friend Sub InitVars()
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnSetUpTypeID = MyBase.Columns("SetUpTypeID")
            Me.columnCityCode = MyBase.Columns("CityCode")
        End Sub
        Private Sub InitClass()
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnItemID = MyBase.Columns.Add("ItemID", GetType(String))
            Me.columnSetUpTypeID = MyBase.Columns.Add("SetUpTypeID", GetType(Integer))
            Me.columnCityCode = MyBase.Columns.Add("CityCode", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSiteID, Me.columnSetUpTypeID}, True))
        End Sub
        Public Function Newview_SiteSetUpFeeRow() As view_SiteSetUpFeeRow
            Return CType(Me.NewRow, view_SiteSetUpFeeRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New view_SiteSetUpFeeRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_SiteSetUpFeeRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_SiteSetUpFeeRowChanged(Me, New view_SiteSetUpFeeRowChangeEvent(CType(e.Row, view_SiteSetUpFeeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_SiteSetUpFeeRowChanging(Me, New view_SiteSetUpFeeRowChangeEvent(CType(e.Row, view_SiteSetUpFeeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_SiteSetUpFeeRowDeleted(Me, New view_SiteSetUpFeeRowChangeEvent(CType(e.Row, view_SiteSetUpFeeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_SiteSetUpFeeRowDeleting(Me, New view_SiteSetUpFeeRowChangeEvent(CType(e.Row, view_SiteSetUpFeeRow), e.Action))
        End Sub
    End Class

    Partial Public Class view_SiteSetUpFeeRow
        Inherits DataRow
        Private tableview_SiteSetUpFee As view_SiteSetUpFeeDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_SiteSetUpFee = CType(Me.Table, view_SiteSetUpFeeDataTable)
        End Sub
    End Class

    Public Class view_SiteSetUpFeeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_SiteSetUpFeeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_SiteSetUpFeeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_SiteSetUpFeeRow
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
