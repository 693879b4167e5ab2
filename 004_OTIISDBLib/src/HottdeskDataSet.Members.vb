' Members of HottdeskDataSet that no other piece holds, in the generated style: the DataSet's constructor,
' table fields and properties and Clone, the row-change delegates and event classes of its tables, and the
' rest of their DataTables and rows.

Partial Public Class HottdeskDataSet
    Private tabletblBookingActiveView As tblBookingActiveViewDataTable
    Private tabletblBookingHolidayRule As tblBookingHolidayRuleDataTable
    Private tabletblBookingItemAvailable As tblBookingItemAvailableDataTable
    Private tabletblBookingItemMaster As tblBookingItemMasterDataTable
    Private tabletblBookingWeeklyRule As tblBookingWeeklyRuleDataTable
    Private tabletblCity As tblCityDataTable
    Private tabletblCountry As tblCountryDataTable
    Private tabletblHottdeskClientPackageActive As tblHottdeskClientPackageActiveDataTable
    Private tabletblHottdeskPackage As tblHottdeskPackageDataTable
    Private tabletblHottdeskService As tblHottdeskServiceDataTable
    Private tabletblHottdeskServiceAvailability As tblHottdeskServiceAvailabilityDataTable
    Private tabletblLanguage As tblLanguageDataTable
    Private tabletblLocation As tblLocationDataTable
    Private tabletblLocationPhoneInfo As tblLocationPhoneInfoDataTable
    Private tabletblObretroTeam As tblObretroTeamDataTable
    Private tabletblOfficePortal As tblOfficePortalDataTable
    Private tabletblResource As tblResourceDataTable
    Private tabletblResourceType As tblResourceTypeDataTable
    Private tabletblSite As tblSiteDataTable
    Private tabletblTaskTimerGroup As tblTaskTimerGroupDataTable
    Private tableview_HottdeskPackage As view_HottdeskPackageDataTable
    Private tableview_HottdeskService As view_HottdeskServiceDataTable
    Private tabletblHottdeskServiceOnPackage As tblHottdeskServiceOnPackageDataTable
    Private tabletblObretroTeamMessage As tblObretroTeamMessageDataTable
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    Public ReadOnly Property tblBookingActiveView() As tblBookingActiveViewDataTable
        Get
            Return Me.tabletblBookingActiveView
        End Get
    End Property
    Public ReadOnly Property tblBookingHolidayRule() As tblBookingHolidayRuleDataTable
        Get
            Return Me.tabletblBookingHolidayRule
        End Get
    End Property
    Public ReadOnly Property tblBookingItemAvailable() As tblBookingItemAvailableDataTable
        Get
            Return Me.tabletblBookingItemAvailable
        End Get
    End Property
    Public ReadOnly Property tblBookingItemMaster() As tblBookingItemMasterDataTable
        Get
            Return Me.tabletblBookingItemMaster
        End Get
    End Property
    Public ReadOnly Property tblBookingWeeklyRule() As tblBookingWeeklyRuleDataTable
        Get
            Return Me.tabletblBookingWeeklyRule
        End Get
    End Property
    Public ReadOnly Property tblCity() As tblCityDataTable
        Get
            Return Me.tabletblCity
        End Get
    End Property
    Public ReadOnly Property tblCountry() As tblCountryDataTable
        Get
            Return Me.tabletblCountry
        End Get
    End Property
    Public ReadOnly Property tblHottdeskClientPackageActive() As tblHottdeskClientPackageActiveDataTable
        Get
            Return Me.tabletblHottdeskClientPackageActive
        End Get
    End Property
    Public ReadOnly Property tblHottdeskPackage() As tblHottdeskPackageDataTable
        Get
            Return Me.tabletblHottdeskPackage
        End Get
    End Property
    Public ReadOnly Property tblHottdeskService() As tblHottdeskServiceDataTable
        Get
            Return Me.tabletblHottdeskService
        End Get
    End Property
    Public ReadOnly Property tblHottdeskServiceAvailability() As tblHottdeskServiceAvailabilityDataTable
        Get
            Return Me.tabletblHottdeskServiceAvailability
        End Get
    End Property
    Public ReadOnly Property tblLanguage() As tblLanguageDataTable
        Get
            Return Me.tabletblLanguage
        End Get
    End Property
    Public ReadOnly Property tblLocation() As tblLocationDataTable
        Get
            Return Me.tabletblLocation
        End Get
    End Property
    Public ReadOnly Property tblLocationPhoneInfo() As tblLocationPhoneInfoDataTable
        Get
            Return Me.tabletblLocationPhoneInfo
        End Get
    End Property
    Public ReadOnly Property tblObretroTeam() As tblObretroTeamDataTable
        Get
            Return Me.tabletblObretroTeam
        End Get
    End Property
    Public ReadOnly Property tblOfficePortal() As tblOfficePortalDataTable
        Get
            Return Me.tabletblOfficePortal
        End Get
    End Property
    Public ReadOnly Property tblResource() As tblResourceDataTable
        Get
            Return Me.tabletblResource
        End Get
    End Property
    Public ReadOnly Property tblResourceType() As tblResourceTypeDataTable
        Get
            Return Me.tabletblResourceType
        End Get
    End Property
    Public ReadOnly Property tblSite() As tblSiteDataTable
        Get
            Return Me.tabletblSite
        End Get
    End Property
    Public ReadOnly Property tblTaskTimerGroup() As tblTaskTimerGroupDataTable
        Get
            Return Me.tabletblTaskTimerGroup
        End Get
    End Property
    Public ReadOnly Property view_HottdeskPackage() As view_HottdeskPackageDataTable
        Get
            Return Me.tableview_HottdeskPackage
        End Get
    End Property
    Public ReadOnly Property view_HottdeskService() As view_HottdeskServiceDataTable
        Get
            Return Me.tableview_HottdeskService
        End Get
    End Property
    Public ReadOnly Property tblHottdeskServiceOnPackage() As tblHottdeskServiceOnPackageDataTable
        Get
            Return Me.tabletblHottdeskServiceOnPackage
        End Get
    End Property
    Public ReadOnly Property tblObretroTeamMessage() As tblObretroTeamMessageDataTable
        Get
            Return Me.tabletblObretroTeamMessage
        End Get
    End Property
    Public Overrides Function Clone() As DataSet
        Dim cln As HottdeskDataSet = CType(MyBase.Clone, HottdeskDataSet)
        cln.InitVars
        Return cln
    End Function
    Public Delegate Sub tblBookingActiveViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBookingActiveViewRowChangeEvent)
    Public Delegate Sub tblBookingHolidayRuleRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBookingHolidayRuleRowChangeEvent)
    Public Delegate Sub tblBookingItemAvailableRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBookingItemAvailableRowChangeEvent)
    Public Delegate Sub tblBookingItemMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBookingItemMasterRowChangeEvent)
    Public Delegate Sub tblBookingWeeklyRuleRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBookingWeeklyRuleRowChangeEvent)
    Public Delegate Sub tblCityRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCityRowChangeEvent)
    Public Delegate Sub tblCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCountryRowChangeEvent)
    Public Delegate Sub tblHottdeskClientPackageActiveRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHottdeskClientPackageActiveRowChangeEvent)
    Public Delegate Sub tblHottdeskPackageRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHottdeskPackageRowChangeEvent)
    Public Delegate Sub tblHottdeskServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHottdeskServiceRowChangeEvent)
    Public Delegate Sub tblHottdeskServiceAvailabilityRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHottdeskServiceAvailabilityRowChangeEvent)
    Public Delegate Sub tblLanguageRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLanguageRowChangeEvent)
    Public Delegate Sub tblLocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLocationRowChangeEvent)
    Public Delegate Sub tblLocationPhoneInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLocationPhoneInfoRowChangeEvent)
    Public Delegate Sub tblObretroTeamRowChangeEventHandler(ByVal sender As Object, ByVal e As tblObretroTeamRowChangeEvent)
    Public Delegate Sub tblOfficePortalRowChangeEventHandler(ByVal sender As Object, ByVal e As tblOfficePortalRowChangeEvent)
    Public Delegate Sub tblResourceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblResourceRowChangeEvent)
    Public Delegate Sub tblResourceTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblResourceTypeRowChangeEvent)
    Public Delegate Sub tblSiteRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSiteRowChangeEvent)
    Public Delegate Sub tblTaskTimerGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTaskTimerGroupRowChangeEvent)
    Public Delegate Sub view_HottdeskPackageRowChangeEventHandler(ByVal sender As Object, ByVal e As view_HottdeskPackageRowChangeEvent)
    Public Delegate Sub view_HottdeskServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As view_HottdeskServiceRowChangeEvent)
    Public Delegate Sub tblHottdeskServiceOnPackageRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHottdeskServiceOnPackageRowChangeEvent)
    Public Delegate Sub tblObretroTeamMessageRowChangeEventHandler(ByVal sender As Object, ByVal e As tblObretroTeamMessageRowChangeEvent)

    Partial Public Class tblBookingActiveViewDataTable
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblBookingActiveViewDataTable = CType(MyBase.Clone, tblBookingActiveViewDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblBookingActiveViewDataTable
        End Function
        Friend Sub InitVars()
            Me.columnResourceType = MyBase.Columns("ResourceType")
            Me.columnResourceID = MyBase.Columns("ResourceID")
            Me.columnYear_b = MyBase.Columns("Year_b")
            Me.columnMonth_b = MyBase.Columns("Month_b")
            Me.columnDay_b = MyBase.Columns("Day_b")
            Me.columnHour_b = MyBase.Columns("Hour_b")
            Me.columnMinute_b = MyBase.Columns("Minute_b")
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnUsername = MyBase.Columns("Username")
        End Sub
        Private Sub InitClass()
            Me.columnResourceType = MyBase.Columns.Add("ResourceType", GetType(String))
            Me.columnResourceID = MyBase.Columns.Add("ResourceID", GetType(Integer))
            Me.columnYear_b = MyBase.Columns.Add("Year_b", GetType(String))
            Me.columnMonth_b = MyBase.Columns.Add("Month_b", GetType(String))
            Me.columnDay_b = MyBase.Columns.Add("Day_b", GetType(String))
            Me.columnHour_b = MyBase.Columns.Add("Hour_b", GetType(String))
            Me.columnMinute_b = MyBase.Columns.Add("Minute_b", GetType(String))
            Me.columnRefNo = MyBase.Columns.Add("RefNo", GetType(Integer))
            Me.columnUsername = MyBase.Columns.Add("Username", GetType(String))
        End Sub
        Public Function NewtblBookingActiveViewRow() As tblBookingActiveViewRow
            Return CType(Me.NewRow, tblBookingActiveViewRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblBookingActiveViewRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBookingActiveViewRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblBookingActiveViewRowChanged(Me, New tblBookingActiveViewRowChangeEvent(CType(e.Row, tblBookingActiveViewRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblBookingActiveViewRowChanging(Me, New tblBookingActiveViewRowChangeEvent(CType(e.Row, tblBookingActiveViewRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblBookingActiveViewRowDeleted(Me, New tblBookingActiveViewRowChangeEvent(CType(e.Row, tblBookingActiveViewRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblBookingActiveViewRowDeleting(Me, New tblBookingActiveViewRowChangeEvent(CType(e.Row, tblBookingActiveViewRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblBookingActiveViewRow
        Inherits DataRow
        Private tabletblBookingActiveView As tblBookingActiveViewDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBookingActiveView = CType(Me.Table, tblBookingActiveViewDataTable)
        End Sub
    End Class

    Public Class tblBookingActiveViewRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblBookingActiveViewRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblBookingActiveViewRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblBookingActiveViewRow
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

    Partial Public Class tblBookingHolidayRuleRow
        Inherits DataRow
        Private tabletblBookingHolidayRule As tblBookingHolidayRuleDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBookingHolidayRule = CType(Me.Table, tblBookingHolidayRuleDataTable)
        End Sub
    End Class

    Public Class tblBookingHolidayRuleRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblBookingHolidayRuleRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblBookingHolidayRuleRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblBookingHolidayRuleRow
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

    Partial Public Class tblBookingItemAvailableRow
        Inherits DataRow
        Private tabletblBookingItemAvailable As tblBookingItemAvailableDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBookingItemAvailable = CType(Me.Table, tblBookingItemAvailableDataTable)
        End Sub
    End Class

    Public Class tblBookingItemAvailableRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblBookingItemAvailableRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblBookingItemAvailableRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblBookingItemAvailableRow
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

    Partial Public Class tblBookingItemMasterDataTable
        Public Event tblBookingItemMasterRowDeleted As tblBookingItemMasterRowChangeEventHandler
        Public Overloads Sub AddtblBookingItemMasterRow(ByVal row As tblBookingItemMasterRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByBookingItemID(ByVal BookingItemID As Integer) As tblBookingItemMasterRow
            Return CType(Me.Rows.Find(New Object() {BookingItemID}), tblBookingItemMasterRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblBookingItemMasterDataTable = CType(MyBase.Clone, tblBookingItemMasterDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblBookingItemMasterDataTable
        End Function
        Friend Sub InitVars()
            Me.columnBookingItemID = MyBase.Columns("BookingItemID")
            Me.columnItemName = MyBase.Columns("ItemName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnFlatRateCharge = MyBase.Columns("FlatRateCharge")
        End Sub
        Private Sub InitClass()
            Me.columnBookingItemID = MyBase.Columns.Add("BookingItemID", GetType(Integer))
            Me.columnItemName = MyBase.Columns.Add("ItemName", GetType(String))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
            Me.columnFlatRateCharge = MyBase.Columns.Add("FlatRateCharge", GetType(Boolean))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnBookingItemID}, True))
            Me.columnBookingItemID.AutoIncrement = True
            Me.columnBookingItemID.AutoIncrementSeed = -1
            Me.columnBookingItemID.AutoIncrementStep = -1
        End Sub
        Public Function NewtblBookingItemMasterRow() As tblBookingItemMasterRow
            Return CType(Me.NewRow, tblBookingItemMasterRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblBookingItemMasterRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBookingItemMasterRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblBookingItemMasterRowChanged(Me, New tblBookingItemMasterRowChangeEvent(CType(e.Row, tblBookingItemMasterRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblBookingItemMasterRowChanging(Me, New tblBookingItemMasterRowChangeEvent(CType(e.Row, tblBookingItemMasterRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblBookingItemMasterRowDeleted(Me, New tblBookingItemMasterRowChangeEvent(CType(e.Row, tblBookingItemMasterRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblBookingItemMasterRowDeleting(Me, New tblBookingItemMasterRowChangeEvent(CType(e.Row, tblBookingItemMasterRow), e.Action))
        End Sub
        Public Sub RemovetblBookingItemMasterRow(ByVal row As tblBookingItemMasterRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblBookingItemMasterRow
        Inherits DataRow
        Private tabletblBookingItemMaster As tblBookingItemMasterDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBookingItemMaster = CType(Me.Table, tblBookingItemMasterDataTable)
        End Sub
        Public Property BookingItemID() As Integer
            Get
                Return CType(Me(Me.tabletblBookingItemMaster.BookingItemIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblBookingItemMaster.BookingItemIDColumn) = value
            End Set
        End Property
        Public Property ItemName() As String
            Get
                Return CType(Me(Me.tabletblBookingItemMaster.ItemNameColumn), String)
            End Get
            Set
                Me(Me.tabletblBookingItemMaster.ItemNameColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblBookingItemMaster.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblBookingItemMaster.DescriptionColumn) = value
            End Set
        End Property
        Public Property FlatRateCharge() As Boolean
            Get
                Return CType(Me(Me.tabletblBookingItemMaster.FlatRateChargeColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblBookingItemMaster.FlatRateChargeColumn) = value
            End Set
        End Property
    End Class

    Public Class tblBookingItemMasterRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblBookingItemMasterRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblBookingItemMasterRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblBookingItemMasterRow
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

    Partial Public Class tblBookingWeeklyRuleDataTable
        Implements Global.System.Collections.IEnumerable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBookingWeeklyRule"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblBookingWeeklyRuleRow
            Get
                Return CType(Me.Rows(index), tblBookingWeeklyRuleRow)
            End Get
        End Property
        Public Event tblBookingWeeklyRuleRowChanging As tblBookingWeeklyRuleRowChangeEventHandler
        Public Event tblBookingWeeklyRuleRowChanged As tblBookingWeeklyRuleRowChangeEventHandler
        Public Event tblBookingWeeklyRuleRowDeleting As tblBookingWeeklyRuleRowChangeEventHandler
        Public Event tblBookingWeeklyRuleRowDeleted As tblBookingWeeklyRuleRowChangeEventHandler
        Public Overloads Sub AddtblBookingWeeklyRuleRow(ByVal row As tblBookingWeeklyRuleRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindBySiteIDDayOfWeek(ByVal SiteID As String, ByVal DayOfWeek As Short) As tblBookingWeeklyRuleRow
            Return CType(Me.Rows.Find(New Object() {SiteID, DayOfWeek}), tblBookingWeeklyRuleRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblBookingWeeklyRuleDataTable = CType(MyBase.Clone, tblBookingWeeklyRuleDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblBookingWeeklyRuleDataTable
        End Function
    End Class

    Partial Public Class tblBookingWeeklyRuleRow
        Inherits DataRow
        Private tabletblBookingWeeklyRule As tblBookingWeeklyRuleDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBookingWeeklyRule = CType(Me.Table, tblBookingWeeklyRuleDataTable)
        End Sub
    End Class

    Public Class tblBookingWeeklyRuleRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblBookingWeeklyRuleRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblBookingWeeklyRuleRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblBookingWeeklyRuleRow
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

    Partial Public Class tblCityRow
        Inherits DataRow
        Private tabletblCity As tblCityDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCity = CType(Me.Table, tblCityDataTable)
        End Sub
    End Class

    Public Class tblCityRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCityRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCityRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCityRow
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

    Partial Public Class tblCountryDataTable
        Private columnCountryCode As DataColumn
        Private columnDescription As DataColumn
        Private columnTaxOn As DataColumn
        Private columnCurrencyCode As DataColumn
        Private columnInterestRate As DataColumn
        Private columnCalcDay As DataColumn
        Private columnCultureCode As DataColumn
        Private columnTSPriceCalcFactor As DataColumn
        Private columnPortalCode As DataColumn
        Private columnDefaultLanguage As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCountry"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property CurrencyCodeColumn() As DataColumn
            Get
                Return Me.columnCurrencyCode
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCountryRow
            Get
                Return CType(Me.Rows(index), tblCountryRow)
            End Get
        End Property
        Public Event tblCountryRowChanging As tblCountryRowChangeEventHandler
        Public Event tblCountryRowChanged As tblCountryRowChangeEventHandler
        Public Event tblCountryRowDeleting As tblCountryRowChangeEventHandler
        Public Event tblCountryRowDeleted As tblCountryRowChangeEventHandler
        Public Overloads Sub AddtblCountryRow(ByVal row As tblCountryRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByCountryCode(ByVal CountryCode As String) As tblCountryRow
            Return CType(Me.Rows.Find(New Object() {CountryCode}), tblCountryRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblCountryDataTable = CType(MyBase.Clone, tblCountryDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblCountryDataTable
        End Function
        Friend Sub InitVars()
            Me.columnCountryCode = MyBase.Columns("CountryCode")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnTaxOn = MyBase.Columns("TaxOn")
            Me.columnCurrencyCode = MyBase.Columns("CurrencyCode")
            Me.columnInterestRate = MyBase.Columns("InterestRate")
            Me.columnCalcDay = MyBase.Columns("CalcDay")
            Me.columnCultureCode = MyBase.Columns("CultureCode")
            Me.columnTSPriceCalcFactor = MyBase.Columns("TSPriceCalcFactor")
            Me.columnPortalCode = MyBase.Columns("PortalCode")
            Me.columnDefaultLanguage = MyBase.Columns("DefaultLanguage")
        End Sub
        Private Sub InitClass()
            Me.columnCountryCode = MyBase.Columns.Add("CountryCode", GetType(String))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
            Me.columnTaxOn = MyBase.Columns.Add("TaxOn", GetType(Boolean))
            Me.columnCurrencyCode = MyBase.Columns.Add("CurrencyCode", GetType(String))
            Me.columnInterestRate = MyBase.Columns.Add("InterestRate", GetType(Double))
            Me.columnCalcDay = MyBase.Columns.Add("CalcDay", GetType(Integer))
            Me.columnCultureCode = MyBase.Columns.Add("CultureCode", GetType(String))
            Me.columnTSPriceCalcFactor = MyBase.Columns.Add("TSPriceCalcFactor", GetType(Decimal))
            Me.columnPortalCode = MyBase.Columns.Add("PortalCode", GetType(Integer))
            Me.columnDefaultLanguage = MyBase.Columns.Add("DefaultLanguage", GetType(Integer))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCountryCode}, True))
        End Sub
        Public Function NewtblCountryRow() As tblCountryRow
            Return CType(Me.NewRow, tblCountryRow)
        End Function
    End Class

    Partial Public Class tblCountryRow
        Inherits DataRow
        Private tabletblCountry As tblCountryDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCountry = CType(Me.Table, tblCountryDataTable)
        End Sub
        Public Function IsCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblCountry.CurrencyCodeColumn)
        End Function
    End Class

    Public Class tblCountryRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCountryRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCountryRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCountryRow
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

    Partial Public Class tblHottdeskClientPackageActiveRow
        Inherits DataRow
        Private tabletblHottdeskClientPackageActive As tblHottdeskClientPackageActiveDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHottdeskClientPackageActive = CType(Me.Table, tblHottdeskClientPackageActiveDataTable)
        End Sub
        Public Property HottdeskUsername() As String
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.HottdeskUsernameColumn), String)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.HottdeskUsernameColumn) = value
            End Set
        End Property
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.PackageIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.PackageIDColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.ClientIDColumn) = value
            End Set
        End Property
        Public Property ContactNo() As Integer
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.ContactNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.ContactNoColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.SiteIDColumn) = value
            End Set
        End Property
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.ItemIDColumn) = value
            End Set
        End Property
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.StartDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.StartDateColumn) = value
            End Set
        End Property
        Public Property LastDateBilled() As Date
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.LastDateBilledColumn), Date)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.LastDateBilledColumn) = value
            End Set
        End Property
        Public Property OverridePrice() As Boolean
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.OverridePriceColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.OverridePriceColumn) = value
            End Set
        End Property
        Public Property ListPrice() As Decimal
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.ListPriceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.ListPriceColumn) = value
            End Set
        End Property
        Public Property Price() As Decimal
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.PriceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.PriceColumn) = value
            End Set
        End Property
        Public Property DateRegistered() As Date
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.DateRegisteredColumn), Date)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.DateRegisteredColumn) = value
            End Set
        End Property
    End Class

    Public Class tblHottdeskClientPackageActiveRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblHottdeskClientPackageActiveRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblHottdeskClientPackageActiveRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblHottdeskClientPackageActiveRow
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

    Partial Public Class tblHottdeskPackageRow
        Inherits DataRow
        Private tabletblHottdeskPackage As tblHottdeskPackageDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHottdeskPackage = CType(Me.Table, tblHottdeskPackageDataTable)
        End Sub
    End Class

    Public Class tblHottdeskPackageRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblHottdeskPackageRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblHottdeskPackageRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblHottdeskPackageRow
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

    Partial Public Class tblHottdeskServiceRow
        Inherits DataRow
        Private tabletblHottdeskService As tblHottdeskServiceDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHottdeskService = CType(Me.Table, tblHottdeskServiceDataTable)
        End Sub
    End Class

    Public Class tblHottdeskServiceRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblHottdeskServiceRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblHottdeskServiceRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblHottdeskServiceRow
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

    Partial Public Class tblHottdeskServiceAvailabilityDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHottdeskServiceAvailability"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblHottdeskServiceAvailabilityRow
            Get
                Return CType(Me.Rows(index), tblHottdeskServiceAvailabilityRow)
            End Get
        End Property
        Public Event tblHottdeskServiceAvailabilityRowChanging As tblHottdeskServiceAvailabilityRowChangeEventHandler
    End Class

    Partial Public Class tblHottdeskServiceAvailabilityRow
        Inherits DataRow
        Private tabletblHottdeskServiceAvailability As tblHottdeskServiceAvailabilityDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHottdeskServiceAvailability = CType(Me.Table, tblHottdeskServiceAvailabilityDataTable)
        End Sub
    End Class

    Public Class tblHottdeskServiceAvailabilityRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblHottdeskServiceAvailabilityRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblHottdeskServiceAvailabilityRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblHottdeskServiceAvailabilityRow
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

    Partial Public Class tblLanguageDataTable
        Public Event tblLanguageRowDeleted As tblLanguageRowChangeEventHandler
        Public Overloads Sub AddtblLanguageRow(ByVal row As tblLanguageRow)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblLanguageDataTable = CType(MyBase.Clone, tblLanguageDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblLanguageDataTable
        End Function
        Friend Sub InitVars()
            Me.columnLanguageID = MyBase.Columns("LanguageID")
            Me.columnLanguageCode = MyBase.Columns("LanguageCode")
            Me.columnLanguageName = MyBase.Columns("LanguageName")
            Me.columnNameDescending = MyBase.Columns("NameDescending")
        End Sub
        Private Sub InitClass()
            Me.columnLanguageID = MyBase.Columns.Add("LanguageID", GetType(Integer))
            Me.columnLanguageCode = MyBase.Columns.Add("LanguageCode", GetType(Integer))
            Me.columnLanguageName = MyBase.Columns.Add("LanguageName", GetType(String))
            Me.columnNameDescending = MyBase.Columns.Add("NameDescending", GetType(Boolean))
        End Sub
        Public Function NewtblLanguageRow() As tblLanguageRow
            Return CType(Me.NewRow, tblLanguageRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblLanguageRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblLanguageRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblLanguageRowChanged(Me, New tblLanguageRowChangeEvent(CType(e.Row, tblLanguageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblLanguageRowChanging(Me, New tblLanguageRowChangeEvent(CType(e.Row, tblLanguageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblLanguageRowDeleted(Me, New tblLanguageRowChangeEvent(CType(e.Row, tblLanguageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblLanguageRowDeleting(Me, New tblLanguageRowChangeEvent(CType(e.Row, tblLanguageRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblLanguageRow
        Inherits DataRow
        Private tabletblLanguage As tblLanguageDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLanguage = CType(Me.Table, tblLanguageDataTable)
        End Sub
    End Class

    Public Class tblLanguageRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblLanguageRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblLanguageRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblLanguageRow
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

    Partial Public Class tblLocationRow
        Inherits DataRow
        Private tabletblLocation As tblLocationDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocation = CType(Me.Table, tblLocationDataTable)
        End Sub
    End Class

    Public Class tblLocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblLocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblLocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblLocationRow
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

    Partial Public Class tblLocationPhoneInfoDataTable
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblLocationPhoneInfoRowDeleted(Me, New tblLocationPhoneInfoRowChangeEvent(CType(e.Row, tblLocationPhoneInfoRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblLocationPhoneInfoRowDeleting(Me, New tblLocationPhoneInfoRowChangeEvent(CType(e.Row, tblLocationPhoneInfoRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblLocationPhoneInfoRow
        Inherits DataRow
        Private tabletblLocationPhoneInfo As tblLocationPhoneInfoDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocationPhoneInfo = CType(Me.Table, tblLocationPhoneInfoDataTable)
        End Sub
    End Class

    Public Class tblLocationPhoneInfoRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblLocationPhoneInfoRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblLocationPhoneInfoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblLocationPhoneInfoRow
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

    Partial Public Class tblObretroTeamDataTable
        Public Event tblObretroTeamRowDeleted As tblObretroTeamRowChangeEventHandler
        Public Overloads Sub AddtblObretroTeamRow(ByVal row As tblObretroTeamRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByUsernameSiteID(ByVal Username As String, ByVal SiteID As String) As tblObretroTeamRow
            Return CType(Me.Rows.Find(New Object() {Username, SiteID}), tblObretroTeamRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblObretroTeamDataTable = CType(MyBase.Clone, tblObretroTeamDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblObretroTeamDataTable
        End Function
        Friend Sub InitVars()
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnFirstname = MyBase.Columns("Firstname")
            Me.columnLastname = MyBase.Columns("Lastname")
            Me.columnAltFirstname = MyBase.Columns("AltFirstname")
            Me.columnAltLastname = MyBase.Columns("AltLastname")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnExtension = MyBase.Columns("Extension")
            Me.columnGroupID = MyBase.Columns("GroupID")
        End Sub
        Private Sub InitClass()
            Me.columnUsername = MyBase.Columns.Add("Username", GetType(String))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnFirstname = MyBase.Columns.Add("Firstname", GetType(String))
            Me.columnLastname = MyBase.Columns.Add("Lastname", GetType(String))
            Me.columnAltFirstname = MyBase.Columns.Add("AltFirstname", GetType(String))
            Me.columnAltLastname = MyBase.Columns.Add("AltLastname", GetType(String))
            Me.columnEmail = MyBase.Columns.Add("Email", GetType(String))
            Me.columnExtension = MyBase.Columns.Add("Extension", GetType(String))
            Me.columnGroupID = MyBase.Columns.Add("GroupID", GetType(Integer))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnUsername, Me.columnSiteID}, True))
        End Sub
        Public Function NewtblObretroTeamRow() As tblObretroTeamRow
            Return CType(Me.NewRow, tblObretroTeamRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblObretroTeamRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblObretroTeamRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblObretroTeamRowChanged(Me, New tblObretroTeamRowChangeEvent(CType(e.Row, tblObretroTeamRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblObretroTeamRowChanging(Me, New tblObretroTeamRowChangeEvent(CType(e.Row, tblObretroTeamRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblObretroTeamRowDeleted(Me, New tblObretroTeamRowChangeEvent(CType(e.Row, tblObretroTeamRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblObretroTeamRowDeleting(Me, New tblObretroTeamRowChangeEvent(CType(e.Row, tblObretroTeamRow), e.Action))
        End Sub
        Public Sub RemovetblObretroTeamRow(ByVal row As tblObretroTeamRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Public Class tblObretroTeamRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblObretroTeamRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblObretroTeamRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblObretroTeamRow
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

    Partial Public Class tblOfficePortalRow
        Inherits DataRow
        Private tabletblOfficePortal As tblOfficePortalDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblOfficePortal = CType(Me.Table, tblOfficePortalDataTable)
        End Sub
    End Class

    Public Class tblOfficePortalRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblOfficePortalRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblOfficePortalRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblOfficePortalRow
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

    Partial Public Class tblResourceDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblResource"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblResourceRow
            Get
                Return CType(Me.Rows(index), tblResourceRow)
            End Get
        End Property
        Public Event tblResourceRowChanging As tblResourceRowChangeEventHandler
        Public Event tblResourceRowChanged As tblResourceRowChangeEventHandler
        Public Event tblResourceRowDeleting As tblResourceRowChangeEventHandler
        Public Event tblResourceRowDeleted As tblResourceRowChangeEventHandler
        Public Overloads Sub AddtblResourceRow(ByVal row As tblResourceRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByResourceID(ByVal ResourceID As Integer) As tblResourceRow
            Return CType(Me.Rows.Find(New Object() {ResourceID}), tblResourceRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblResourceDataTable = CType(MyBase.Clone, tblResourceDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblResourceDataTable
        End Function
    End Class

    Partial Public Class tblResourceRow
        Inherits DataRow
        Private tabletblResource As tblResourceDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblResource = CType(Me.Table, tblResourceDataTable)
        End Sub
    End Class

    Public Class tblResourceRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblResourceRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblResourceRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblResourceRow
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

    Partial Public Class tblResourceTypeDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblResourceType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property ResourceTypeIDColumn() As DataColumn
            Get
                Return Me.columnResourceTypeID
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property SecretaryServiceColumn() As DataColumn
            Get
                Return Me.columnSecretaryService
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class

    Public Class tblResourceTypeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblResourceTypeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblResourceTypeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblResourceTypeRow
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

    Partial Public Class tblSiteDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSite"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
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
        Public ReadOnly Property AltSiteNameColumn() As DataColumn
            Get
                Return Me.columnAltSiteName
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property AltDescriptionColumn() As DataColumn
            Get
                Return Me.columnAltDescription
            End Get
        End Property
        Public ReadOnly Property PhoneColumn() As DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        Public ReadOnly Property FaxColumn() As DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        Public ReadOnly Property WebPageColumn() As DataColumn
            Get
                Return Me.columnWebPage
            End Get
        End Property
        Public ReadOnly Property EmailColumn() As DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        Public ReadOnly Property LocationCodeColumn() As DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        Public ReadOnly Property SiteTypeColumn() As DataColumn
            Get
                Return Me.columnSiteType
            End Get
        End Property
        Public ReadOnly Property AddressLine1Column() As DataColumn
            Get
                Return Me.columnAddressLine1
            End Get
        End Property
        Public ReadOnly Property AddressLine2Column() As DataColumn
            Get
                Return Me.columnAddressLine2
            End Get
        End Property
        Public ReadOnly Property AddressLine3Column() As DataColumn
            Get
                Return Me.columnAddressLine3
            End Get
        End Property
        Public ReadOnly Property AltAddressLine1Column() As DataColumn
            Get
                Return Me.columnAltAddressLine1
            End Get
        End Property
        Public ReadOnly Property AltAddressLine2Column() As DataColumn
            Get
                Return Me.columnAltAddressLine2
            End Get
        End Property
        Public ReadOnly Property AltAddressLine3Column() As DataColumn
            Get
                Return Me.columnAltAddressLine3
            End Get
        End Property
        Public ReadOnly Property PostCodeColumn() As DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        Public ReadOnly Property CompanyIDColumn() As DataColumn
            Get
                Return Me.columnCompanyID
            End Get
        End Property
        Public ReadOnly Property HottdeskCodeColumn() As DataColumn
            Get
                Return Me.columnHottdeskCode
            End Get
        End Property
        Public ReadOnly Property TaxOnTotalColumn() As DataColumn
            Get
                Return Me.columnTaxOnTotal
            End Get
        End Property
        Public ReadOnly Property TaxRateColumn() As DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property
        Public ReadOnly Property AccountNameColumn() As DataColumn
            Get
                Return Me.columnAccountName
            End Get
        End Property
        Public ReadOnly Property AltAccountNameColumn() As DataColumn
            Get
                Return Me.columnAltAccountName
            End Get
        End Property
        Public ReadOnly Property BranchNameColumn() As DataColumn
            Get
                Return Me.columnBranchName
            End Get
        End Property
        Public ReadOnly Property AltBranchNameColumn() As DataColumn
            Get
                Return Me.columnAltBranchName
            End Get
        End Property
        Public ReadOnly Property BranchNumberColumn() As DataColumn
            Get
                Return Me.columnBranchNumber
            End Get
        End Property
        Public ReadOnly Property AccountTypeColumn() As DataColumn
            Get
                Return Me.columnAccountType
            End Get
        End Property
        Public ReadOnly Property AltAccountTypeColumn() As DataColumn
            Get
                Return Me.columnAltAccountType
            End Get
        End Property
        Public ReadOnly Property BSBNumberColumn() As DataColumn
            Get
                Return Me.columnBSBNumber
            End Get
        End Property
        Public ReadOnly Property AccountNoColumn() As DataColumn
            Get
                Return Me.columnAccountNo
            End Get
        End Property
        Public ReadOnly Property SwiftCodeColumn() As DataColumn
            Get
                Return Me.columnSwiftCode
            End Get
        End Property
        Public ReadOnly Property ObretroSpaceColumn() As DataColumn
            Get
                Return Me.columnObretroSpace
            End Get
        End Property
        Public ReadOnly Property CommonSpaceColumn() As DataColumn
            Get
                Return Me.columnCommonSpace
            End Get
        End Property
        Public ReadOnly Property BankNameColumn() As DataColumn
            Get
                Return Me.columnBankName
            End Get
        End Property
        Public ReadOnly Property AltBankNameColumn() As DataColumn
            Get
                Return Me.columnAltBankName
            End Get
        End Property
        Public ReadOnly Property CallBillingColumn() As DataColumn
            Get
                Return Me.columnCallBilling
            End Get
        End Property
        Public ReadOnly Property InternetBillingColumn() As DataColumn
            Get
                Return Me.columnInternetBilling
            End Get
        End Property
        Public ReadOnly Property AccountSummaryColumn() As DataColumn
            Get
                Return Me.columnAccountSummary
            End Get
        End Property
        Public ReadOnly Property CallBillingLimitColumn() As DataColumn
            Get
                Return Me.columnCallBillingLimit
            End Get
        End Property
        Public ReadOnly Property InternetBillingLimitColumn() As DataColumn
            Get
                Return Me.columnInternetBillingLimit
            End Get
        End Property
    End Class

    Partial Public Class tblSiteRow
        Public Property BankName() As String
            Get
                Return CType(Me(Me.tabletblSite.BankNameColumn), String)
            End Get
            Set
                Me(Me.tabletblSite.BankNameColumn) = value
            End Set
        End Property
        Public Property AltBankName() As String
            Get
                Return CType(Me(Me.tabletblSite.AltBankNameColumn), String)
            End Get
            Set
                Me(Me.tabletblSite.AltBankNameColumn) = value
            End Set
        End Property
        Public Property CallBilling() As Boolean
            Get
                Return CType(Me(Me.tabletblSite.CallBillingColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblSite.CallBillingColumn) = value
            End Set
        End Property
        Public Property InternetBilling() As Boolean
            Get
                Return CType(Me(Me.tabletblSite.InternetBillingColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblSite.InternetBillingColumn) = value
            End Set
        End Property
        Public Property AccountSummary() As Boolean
            Get
                Return CType(Me(Me.tabletblSite.AccountSummaryColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblSite.AccountSummaryColumn) = value
            End Set
        End Property
        Public Property CallBillingLimit() As Decimal
            Get
                Return CType(Me(Me.tabletblSite.CallBillingLimitColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblSite.CallBillingLimitColumn) = value
            End Set
        End Property
        Public Property InternetBillingLimit() As Decimal
            Get
                Return CType(Me(Me.tabletblSite.InternetBillingLimitColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblSite.InternetBillingLimitColumn) = value
            End Set
        End Property
        Public Function IsAccountNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.AccountNameColumn)
        End Function
    End Class

    Public Class tblSiteRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSiteRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblSiteRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSiteRow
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

    Partial Public Class tblTaskTimerGroupRow
        Inherits DataRow
        Private tabletblTaskTimerGroup As tblTaskTimerGroupDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTaskTimerGroup = CType(Me.Table, tblTaskTimerGroupDataTable)
        End Sub
        Public Property GroupID() As Integer
            Get
                Return CType(Me(Me.tabletblTaskTimerGroup.GroupIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblTaskTimerGroup.GroupIDColumn) = value
            End Set
        End Property
        Public Property Title() As String
            Get
                Return CType(Me(Me.tabletblTaskTimerGroup.TitleColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskTimerGroup.TitleColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblTaskTimerGroup.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskTimerGroup.DescriptionColumn) = value
            End Set
        End Property
    End Class

    Public Class tblTaskTimerGroupRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblTaskTimerGroupRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblTaskTimerGroupRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblTaskTimerGroupRow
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

    Partial Public Class view_HottdeskPackageRow
        Inherits DataRow
        Private tableview_HottdeskPackage As view_HottdeskPackageDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_HottdeskPackage = CType(Me.Table, view_HottdeskPackageDataTable)
        End Sub
    End Class

    Public Class view_HottdeskPackageRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_HottdeskPackageRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_HottdeskPackageRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_HottdeskPackageRow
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

    Partial Public Class view_HottdeskServiceRow
        Inherits DataRow
        Private tableview_HottdeskService As view_HottdeskServiceDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_HottdeskService = CType(Me.Table, view_HottdeskServiceDataTable)
        End Sub
        Public Property ServiceID() As Integer
            Get
                Return CType(Me(Me.tableview_HottdeskService.ServiceIDColumn), Integer)
            End Get
            Set
                Me(Me.tableview_HottdeskService.ServiceIDColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableview_HottdeskService.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tableview_HottdeskService.DescriptionColumn) = value
            End Set
        End Property
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tableview_HottdeskService.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tableview_HottdeskService.ItemIDColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tableview_HottdeskService.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tableview_HottdeskService.SiteIDColumn) = value
            End Set
        End Property
        Public Property Price() As Decimal
            Get
                Return CType(Me(Me.tableview_HottdeskService.PriceColumn), Decimal)
            End Get
            Set
                Me(Me.tableview_HottdeskService.PriceColumn) = value
            End Set
        End Property
        Public Property CurrencyCode() As String
            Get
                Return CType(Me(Me.tableview_HottdeskService.CurrencyCodeColumn), String)
            End Get
            Set
                Me(Me.tableview_HottdeskService.CurrencyCodeColumn) = value
            End Set
        End Property
        Public Function IsCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tableview_HottdeskService.CurrencyCodeColumn)
        End Function
    End Class

    Public Class view_HottdeskServiceRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_HottdeskServiceRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_HottdeskServiceRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_HottdeskServiceRow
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
    Partial Public Class tblHottdeskServiceOnPackageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnPackageID As DataColumn
        Private columnServiceID As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHottdeskServiceOnPackage"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblHottdeskServiceOnPackageRow
            Get
                Return CType(Me.Rows(index), tblHottdeskServiceOnPackageRow)
            End Get
        End Property
        Public Event tblHottdeskServiceOnPackageRowChanging As tblHottdeskServiceOnPackageRowChangeEventHandler
        Public Event tblHottdeskServiceOnPackageRowChanged As tblHottdeskServiceOnPackageRowChangeEventHandler
        Public Event tblHottdeskServiceOnPackageRowDeleting As tblHottdeskServiceOnPackageRowChangeEventHandler
        Public Event tblHottdeskServiceOnPackageRowDeleted As tblHottdeskServiceOnPackageRowChangeEventHandler
        Public Overloads Sub AddtblHottdeskServiceOnPackageRow(ByVal row As tblHottdeskServiceOnPackageRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByPackageIDServiceID(ByVal PackageID As Integer, ByVal ServiceID As Integer) As tblHottdeskServiceOnPackageRow
            Return CType(Me.Rows.Find(New Object() {PackageID, ServiceID}), tblHottdeskServiceOnPackageRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblHottdeskServiceOnPackageDataTable = CType(MyBase.Clone, tblHottdeskServiceOnPackageDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblHottdeskServiceOnPackageDataTable
        End Function
        Friend Sub InitVars()
            Me.columnPackageID = MyBase.Columns("PackageID")
            Me.columnServiceID = MyBase.Columns("ServiceID")
        End Sub
        Private Sub InitClass()
            Me.columnPackageID = MyBase.Columns.Add("PackageID", GetType(Integer))
            Me.columnServiceID = MyBase.Columns.Add("ServiceID", GetType(Integer))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnPackageID, Me.columnServiceID}, True))
        End Sub
        Public Function NewtblHottdeskServiceOnPackageRow() As tblHottdeskServiceOnPackageRow
            Return CType(Me.NewRow, tblHottdeskServiceOnPackageRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblHottdeskServiceOnPackageRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblHottdeskServiceOnPackageRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblHottdeskServiceOnPackageRowChanged(Me, New tblHottdeskServiceOnPackageRowChangeEvent(CType(e.Row, tblHottdeskServiceOnPackageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblHottdeskServiceOnPackageRowChanging(Me, New tblHottdeskServiceOnPackageRowChangeEvent(CType(e.Row, tblHottdeskServiceOnPackageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblHottdeskServiceOnPackageRowDeleted(Me, New tblHottdeskServiceOnPackageRowChangeEvent(CType(e.Row, tblHottdeskServiceOnPackageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblHottdeskServiceOnPackageRowDeleting(Me, New tblHottdeskServiceOnPackageRowChangeEvent(CType(e.Row, tblHottdeskServiceOnPackageRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblHottdeskServiceOnPackageRow
        Inherits DataRow
        Private tabletblHottdeskServiceOnPackage As tblHottdeskServiceOnPackageDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHottdeskServiceOnPackage = CType(Me.Table, tblHottdeskServiceOnPackageDataTable)
        End Sub
    End Class

    Public Class tblHottdeskServiceOnPackageRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblHottdeskServiceOnPackageRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblHottdeskServiceOnPackageRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblHottdeskServiceOnPackageRow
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
    Partial Public Class tblObretroTeamMessageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnUsername As DataColumn
        Private columnMessage As DataColumn
        Private columnAltMessage As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblObretroTeamMessage"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblObretroTeamMessageRow
            Get
                Return CType(Me.Rows(index), tblObretroTeamMessageRow)
            End Get
        End Property
        Public Event tblObretroTeamMessageRowChanging As tblObretroTeamMessageRowChangeEventHandler
        Public Event tblObretroTeamMessageRowChanged As tblObretroTeamMessageRowChangeEventHandler
        Public Event tblObretroTeamMessageRowDeleting As tblObretroTeamMessageRowChangeEventHandler
        Public Event tblObretroTeamMessageRowDeleted As tblObretroTeamMessageRowChangeEventHandler
        Public Overloads Sub AddtblObretroTeamMessageRow(ByVal row As tblObretroTeamMessageRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByUsername(ByVal Username As String) As tblObretroTeamMessageRow
            Return CType(Me.Rows.Find(New Object() {Username}), tblObretroTeamMessageRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblObretroTeamMessageDataTable = CType(MyBase.Clone, tblObretroTeamMessageDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblObretroTeamMessageDataTable
        End Function
        Friend Sub InitVars()
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnMessage = MyBase.Columns("Message")
            Me.columnAltMessage = MyBase.Columns("AltMessage")
        End Sub
        Private Sub InitClass()
            Me.columnUsername = MyBase.Columns.Add("Username", GetType(String))
            Me.columnMessage = MyBase.Columns.Add("Message", GetType(String))
            Me.columnAltMessage = MyBase.Columns.Add("AltMessage", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnUsername}, True))
        End Sub
        Public Function NewtblObretroTeamMessageRow() As tblObretroTeamMessageRow
            Return CType(Me.NewRow, tblObretroTeamMessageRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblObretroTeamMessageRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblObretroTeamMessageRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblObretroTeamMessageRowChanged(Me, New tblObretroTeamMessageRowChangeEvent(CType(e.Row, tblObretroTeamMessageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblObretroTeamMessageRowChanging(Me, New tblObretroTeamMessageRowChangeEvent(CType(e.Row, tblObretroTeamMessageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblObretroTeamMessageRowDeleted(Me, New tblObretroTeamMessageRowChangeEvent(CType(e.Row, tblObretroTeamMessageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblObretroTeamMessageRowDeleting(Me, New tblObretroTeamMessageRowChangeEvent(CType(e.Row, tblObretroTeamMessageRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblObretroTeamMessageRow
        Inherits DataRow
        Private tabletblObretroTeamMessage As tblObretroTeamMessageDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblObretroTeamMessage = CType(Me.Table, tblObretroTeamMessageDataTable)
        End Sub
    End Class

    Public Class tblObretroTeamMessageRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblObretroTeamMessageRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblObretroTeamMessageRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblObretroTeamMessageRow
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
