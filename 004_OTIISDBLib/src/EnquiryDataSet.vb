' EnquiryDataSet: the typed DataSet of the tables tblEnquiry, tblEnquiry_SuiteSelection, tblEnquiry_SuiteDeal
' and tblEnquiry_ValueAdd, with their rows and row-change events, in the generated style.

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class EnquiryDataSet
    Inherits Global.System.Data.DataSet
    Private tabletblEnquiry As tblEnquiryDataTable
    Private tabletblEnquiry_SuiteSelection As tblEnquiry_SuiteSelectionDataTable
    Private tabletblEnquiry_SuiteDeal As tblEnquiry_SuiteDealDataTable
    Private tabletblEnquiry_ValueAdd As tblEnquiry_ValueAddDataTable
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    Public ReadOnly Property tblEnquiry() As tblEnquiryDataTable
        Get
            Return Me.tabletblEnquiry
        End Get
    End Property
    Public ReadOnly Property tblEnquiry_SuiteSelection() As tblEnquiry_SuiteSelectionDataTable
        Get
            Return Me.tabletblEnquiry_SuiteSelection
        End Get
    End Property
    Public ReadOnly Property tblEnquiry_SuiteDeal() As tblEnquiry_SuiteDealDataTable
        Get
            Return Me.tabletblEnquiry_SuiteDeal
        End Get
    End Property
    Public ReadOnly Property tblEnquiry_ValueAdd() As tblEnquiry_ValueAddDataTable
        Get
            Return Me.tabletblEnquiry_ValueAdd
        End Get
    End Property
    Public Overrides Function Clone() As DataSet
        Dim cln As EnquiryDataSet = CType(MyBase.Clone, EnquiryDataSet)
        cln.InitVars
        Return cln
    End Function
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblEnquiry = CType(MyBase.Tables("tblEnquiry"), tblEnquiryDataTable)
        If initTable AndAlso Me.tabletblEnquiry IsNot Nothing Then Me.tabletblEnquiry.InitVars()
        Me.tabletblEnquiry_SuiteSelection = CType(MyBase.Tables("tblEnquiry_SuiteSelection"), tblEnquiry_SuiteSelectionDataTable)
        If initTable AndAlso Me.tabletblEnquiry_SuiteSelection IsNot Nothing Then Me.tabletblEnquiry_SuiteSelection.InitVars()
        Me.tabletblEnquiry_SuiteDeal = CType(MyBase.Tables("tblEnquiry_SuiteDeal"), tblEnquiry_SuiteDealDataTable)
        If initTable AndAlso Me.tabletblEnquiry_SuiteDeal IsNot Nothing Then Me.tabletblEnquiry_SuiteDeal.InitVars()
        Me.tabletblEnquiry_ValueAdd = CType(MyBase.Tables("tblEnquiry_ValueAdd"), tblEnquiry_ValueAddDataTable)
        If initTable AndAlso Me.tabletblEnquiry_ValueAdd IsNot Nothing Then Me.tabletblEnquiry_ValueAdd.InitVars()
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "EnquiryDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EnquiryDataSet.xsd"
        Me.EnforceConstraints = True
        Me.tabletblEnquiry = New tblEnquiryDataTable()
        MyBase.Tables.Add(Me.tabletblEnquiry)
        Me.tabletblEnquiry_SuiteSelection = New tblEnquiry_SuiteSelectionDataTable()
        MyBase.Tables.Add(Me.tabletblEnquiry_SuiteSelection)
        Me.tabletblEnquiry_SuiteDeal = New tblEnquiry_SuiteDealDataTable()
        MyBase.Tables.Add(Me.tabletblEnquiry_SuiteDeal)
        Me.tabletblEnquiry_ValueAdd = New tblEnquiry_ValueAddDataTable()
        MyBase.Tables.Add(Me.tabletblEnquiry_ValueAdd)
    End Sub
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then Me.InitVars()
    End Sub
    Public Delegate Sub tblEnquiryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEnquiryRowChangeEvent)
    Public Delegate Sub tblEnquiry_SuiteSelectionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEnquiry_SuiteSelectionRowChangeEvent)
    Public Delegate Sub tblEnquiry_SuiteDealRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEnquiry_SuiteDealRowChangeEvent)
    Public Delegate Sub tblEnquiry_ValueAddRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEnquiry_ValueAddRowChangeEvent)

    <Global.System.Serializable()>  _
    Partial Public Class tblEnquiryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnEnquiryNo As DataColumn
        Private columnFirstname As DataColumn
        Private columnLastname As DataColumn
        Private columnCompanyName As DataColumn
        Private columnPhoneNo As DataColumn
        Private columnNote As DataColumn
        Private columnCityCode As DataColumn
        Private columnStatus As DataColumn
        Private columnEnquiryType As DataColumn
        Private columnEnquirySource As DataColumn
        Private columnCreatedby As DataColumn
        Private columnDateCreated As DataColumn
        Private columnUpdatedby As DataColumn
        Private columnLastUpdated As DataColumn
        Private columnHasEnquiryBook As DataColumn
        Private columnDateEnquiryBookCreated As DataColumn
        Private columnTitle As DataColumn
        Private columnAppointDate As DataColumn
        Private columnFaxNo As DataColumn
        Private columnEmail As DataColumn
        Private columnAddressLine1 As DataColumn
        Private columnAddressLine2 As DataColumn
        Private columnAddressLine3 As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEnquiry"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblEnquiryRow
            Get
                Return CType(Me.Rows(index), tblEnquiryRow)
            End Get
        End Property
        Public Event tblEnquiryRowChanging As tblEnquiryRowChangeEventHandler
        Public Event tblEnquiryRowChanged As tblEnquiryRowChangeEventHandler
        Public Event tblEnquiryRowDeleting As tblEnquiryRowChangeEventHandler
        Public Event tblEnquiryRowDeleted As tblEnquiryRowChangeEventHandler
        Public Overloads Sub AddtblEnquiryRow(ByVal row As tblEnquiryRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByEnquiryNo(ByVal EnquiryNo As Integer) As tblEnquiryRow
            Return CType(Me.Rows.Find(New Object() {EnquiryNo}), tblEnquiryRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblEnquiryDataTable = CType(MyBase.Clone, tblEnquiryDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblEnquiryDataTable
        End Function
        Friend Sub InitVars()
            Me.columnEnquiryNo = MyBase.Columns("EnquiryNo")
            Me.columnFirstname = MyBase.Columns("Firstname")
            Me.columnLastname = MyBase.Columns("Lastname")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnPhoneNo = MyBase.Columns("PhoneNo")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnCityCode = MyBase.Columns("CityCode")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnEnquiryType = MyBase.Columns("EnquiryType")
            Me.columnEnquirySource = MyBase.Columns("EnquirySource")
            Me.columnCreatedby = MyBase.Columns("Createdby")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnUpdatedby = MyBase.Columns("Updatedby")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnHasEnquiryBook = MyBase.Columns("HasEnquiryBook")
            Me.columnDateEnquiryBookCreated = MyBase.Columns("DateEnquiryBookCreated")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnAppointDate = MyBase.Columns("AppointDate")
            Me.columnFaxNo = MyBase.Columns("FaxNo")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnAddressLine1 = MyBase.Columns("AddressLine1")
            Me.columnAddressLine2 = MyBase.Columns("AddressLine2")
            Me.columnAddressLine3 = MyBase.Columns("AddressLine3")
        End Sub
        Private Sub InitClass()
            Me.columnEnquiryNo = MyBase.Columns.Add("EnquiryNo", GetType(Integer))
            Me.columnFirstname = MyBase.Columns.Add("Firstname", GetType(String))
            Me.columnLastname = MyBase.Columns.Add("Lastname", GetType(String))
            Me.columnCompanyName = MyBase.Columns.Add("CompanyName", GetType(String))
            Me.columnPhoneNo = MyBase.Columns.Add("PhoneNo", GetType(String))
            Me.columnNote = MyBase.Columns.Add("Note", GetType(String))
            Me.columnCityCode = MyBase.Columns.Add("CityCode", GetType(String))
            Me.columnStatus = MyBase.Columns.Add("Status", GetType(Integer))
            Me.columnEnquiryType = MyBase.Columns.Add("EnquiryType", GetType(Integer))
            Me.columnEnquirySource = MyBase.Columns.Add("EnquirySource", GetType(Integer))
            Me.columnCreatedby = MyBase.Columns.Add("Createdby", GetType(String))
            Me.columnDateCreated = MyBase.Columns.Add("DateCreated", GetType(Date))
            Me.columnUpdatedby = MyBase.Columns.Add("Updatedby", GetType(String))
            Me.columnLastUpdated = MyBase.Columns.Add("LastUpdated", GetType(Date))
            Me.columnHasEnquiryBook = MyBase.Columns.Add("HasEnquiryBook", GetType(Boolean))
            Me.columnDateEnquiryBookCreated = MyBase.Columns.Add("DateEnquiryBookCreated", GetType(Date))
            Me.columnTitle = MyBase.Columns.Add("Title", GetType(String))
            Me.columnAppointDate = MyBase.Columns.Add("AppointDate", GetType(Date))
            Me.columnFaxNo = MyBase.Columns.Add("FaxNo", GetType(String))
            Me.columnEmail = MyBase.Columns.Add("Email", GetType(String))
            Me.columnAddressLine1 = MyBase.Columns.Add("AddressLine1", GetType(String))
            Me.columnAddressLine2 = MyBase.Columns.Add("AddressLine2", GetType(String))
            Me.columnAddressLine3 = MyBase.Columns.Add("AddressLine3", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEnquiryNo}, True))
            Me.columnEnquiryNo.AutoIncrement = True
            Me.columnEnquiryNo.AutoIncrementSeed = -1
            Me.columnEnquiryNo.AutoIncrementStep = -1
        End Sub
        Public Function NewtblEnquiryRow() As tblEnquiryRow
            Return CType(Me.NewRow, tblEnquiryRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblEnquiryRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEnquiryRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblEnquiryRowChanged(Me, New tblEnquiryRowChangeEvent(CType(e.Row, tblEnquiryRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblEnquiryRowChanging(Me, New tblEnquiryRowChangeEvent(CType(e.Row, tblEnquiryRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblEnquiryRowDeleted(Me, New tblEnquiryRowChangeEvent(CType(e.Row, tblEnquiryRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblEnquiryRowDeleting(Me, New tblEnquiryRowChangeEvent(CType(e.Row, tblEnquiryRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblEnquiryRow
        Inherits DataRow
        Private tabletblEnquiry As tblEnquiryDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEnquiry = CType(Me.Table, tblEnquiryDataTable)
        End Sub
    End Class

    Public Class tblEnquiryRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblEnquiryRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblEnquiryRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblEnquiryRow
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
    Partial Public Class tblEnquiry_SuiteSelectionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnEnquiryNo As DataColumn
        Private columnSiteID As DataColumn
        Private columnSuiteNo As DataColumn
        Private columnStartDate As DataColumn
        Private columnCapacity As DataColumn
        Private columnExternalView As DataColumn
        Private columnListPrice As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEnquiry_SuiteSelection"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblEnquiry_SuiteSelectionRow
            Get
                Return CType(Me.Rows(index), tblEnquiry_SuiteSelectionRow)
            End Get
        End Property
        Public Event tblEnquiry_SuiteSelectionRowChanging As tblEnquiry_SuiteSelectionRowChangeEventHandler
        Public Event tblEnquiry_SuiteSelectionRowChanged As tblEnquiry_SuiteSelectionRowChangeEventHandler
        Public Event tblEnquiry_SuiteSelectionRowDeleting As tblEnquiry_SuiteSelectionRowChangeEventHandler
        Public Event tblEnquiry_SuiteSelectionRowDeleted As tblEnquiry_SuiteSelectionRowChangeEventHandler
        Public Overloads Sub AddtblEnquiry_SuiteSelectionRow(ByVal row As tblEnquiry_SuiteSelectionRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByEnquiryNoSiteIDSuiteNo(ByVal EnquiryNo As Integer, ByVal SiteID As String, ByVal SuiteNo As Integer) As tblEnquiry_SuiteSelectionRow
            Return CType(Me.Rows.Find(New Object() {EnquiryNo, SiteID, SuiteNo}), tblEnquiry_SuiteSelectionRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblEnquiry_SuiteSelectionDataTable = CType(MyBase.Clone, tblEnquiry_SuiteSelectionDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblEnquiry_SuiteSelectionDataTable
        End Function
        Friend Sub InitVars()
            Me.columnEnquiryNo = MyBase.Columns("EnquiryNo")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnSuiteNo = MyBase.Columns("SuiteNo")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnCapacity = MyBase.Columns("Capacity")
            Me.columnExternalView = MyBase.Columns("ExternalView")
            Me.columnListPrice = MyBase.Columns("ListPrice")
        End Sub
        Private Sub InitClass()
            Me.columnEnquiryNo = MyBase.Columns.Add("EnquiryNo", GetType(Integer))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnSuiteNo = MyBase.Columns.Add("SuiteNo", GetType(Integer))
            Me.columnStartDate = MyBase.Columns.Add("StartDate", GetType(Date))
            Me.columnCapacity = MyBase.Columns.Add("Capacity", GetType(Short))
            Me.columnExternalView = MyBase.Columns.Add("ExternalView", GetType(Boolean))
            Me.columnListPrice = MyBase.Columns.Add("ListPrice", GetType(Decimal))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEnquiryNo, Me.columnSiteID, Me.columnSuiteNo}, True))
        End Sub
        Public Function NewtblEnquiry_SuiteSelectionRow() As tblEnquiry_SuiteSelectionRow
            Return CType(Me.NewRow, tblEnquiry_SuiteSelectionRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblEnquiry_SuiteSelectionRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEnquiry_SuiteSelectionRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblEnquiry_SuiteSelectionRowChanged(Me, New tblEnquiry_SuiteSelectionRowChangeEvent(CType(e.Row, tblEnquiry_SuiteSelectionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblEnquiry_SuiteSelectionRowChanging(Me, New tblEnquiry_SuiteSelectionRowChangeEvent(CType(e.Row, tblEnquiry_SuiteSelectionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblEnquiry_SuiteSelectionRowDeleted(Me, New tblEnquiry_SuiteSelectionRowChangeEvent(CType(e.Row, tblEnquiry_SuiteSelectionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblEnquiry_SuiteSelectionRowDeleting(Me, New tblEnquiry_SuiteSelectionRowChangeEvent(CType(e.Row, tblEnquiry_SuiteSelectionRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblEnquiry_SuiteSelectionRow
        Inherits DataRow
        Private tabletblEnquiry_SuiteSelection As tblEnquiry_SuiteSelectionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEnquiry_SuiteSelection = CType(Me.Table, tblEnquiry_SuiteSelectionDataTable)
        End Sub
    End Class

    Public Class tblEnquiry_SuiteSelectionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblEnquiry_SuiteSelectionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblEnquiry_SuiteSelectionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblEnquiry_SuiteSelectionRow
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
    Partial Public Class tblEnquiry_SuiteDealDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnEnquiryNo As DataColumn
        Private columnPeriodOrderIdx As DataColumn
        Private columnDealMonths As DataColumn
        Private columnDealRate As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEnquiry_SuiteDeal"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblEnquiry_SuiteDealRow
            Get
                Return CType(Me.Rows(index), tblEnquiry_SuiteDealRow)
            End Get
        End Property
        Public Event tblEnquiry_SuiteDealRowChanging As tblEnquiry_SuiteDealRowChangeEventHandler
        Public Event tblEnquiry_SuiteDealRowChanged As tblEnquiry_SuiteDealRowChangeEventHandler
        Public Event tblEnquiry_SuiteDealRowDeleting As tblEnquiry_SuiteDealRowChangeEventHandler
        Public Event tblEnquiry_SuiteDealRowDeleted As tblEnquiry_SuiteDealRowChangeEventHandler
        Public Overloads Sub AddtblEnquiry_SuiteDealRow(ByVal row As tblEnquiry_SuiteDealRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByEnquiryNo(ByVal EnquiryNo As Integer) As tblEnquiry_SuiteDealRow
            Return CType(Me.Rows.Find(New Object() {EnquiryNo}), tblEnquiry_SuiteDealRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblEnquiry_SuiteDealDataTable = CType(MyBase.Clone, tblEnquiry_SuiteDealDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblEnquiry_SuiteDealDataTable
        End Function
        Friend Sub InitVars()
            Me.columnEnquiryNo = MyBase.Columns("EnquiryNo")
            Me.columnPeriodOrderIdx = MyBase.Columns("PeriodOrderIdx")
            Me.columnDealMonths = MyBase.Columns("DealMonths")
            Me.columnDealRate = MyBase.Columns("DealRate")
        End Sub
        Private Sub InitClass()
            Me.columnEnquiryNo = MyBase.Columns.Add("EnquiryNo", GetType(Integer))
            Me.columnPeriodOrderIdx = MyBase.Columns.Add("PeriodOrderIdx", GetType(Integer))
            Me.columnDealMonths = MyBase.Columns.Add("DealMonths", GetType(Integer))
            Me.columnDealRate = MyBase.Columns.Add("DealRate", GetType(Decimal))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEnquiryNo}, True))
        End Sub
        Public Function NewtblEnquiry_SuiteDealRow() As tblEnquiry_SuiteDealRow
            Return CType(Me.NewRow, tblEnquiry_SuiteDealRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblEnquiry_SuiteDealRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEnquiry_SuiteDealRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblEnquiry_SuiteDealRowChanged(Me, New tblEnquiry_SuiteDealRowChangeEvent(CType(e.Row, tblEnquiry_SuiteDealRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblEnquiry_SuiteDealRowChanging(Me, New tblEnquiry_SuiteDealRowChangeEvent(CType(e.Row, tblEnquiry_SuiteDealRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblEnquiry_SuiteDealRowDeleted(Me, New tblEnquiry_SuiteDealRowChangeEvent(CType(e.Row, tblEnquiry_SuiteDealRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblEnquiry_SuiteDealRowDeleting(Me, New tblEnquiry_SuiteDealRowChangeEvent(CType(e.Row, tblEnquiry_SuiteDealRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblEnquiry_SuiteDealRow
        Inherits DataRow
        Private tabletblEnquiry_SuiteDeal As tblEnquiry_SuiteDealDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEnquiry_SuiteDeal = CType(Me.Table, tblEnquiry_SuiteDealDataTable)
        End Sub
    End Class

    Public Class tblEnquiry_SuiteDealRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblEnquiry_SuiteDealRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblEnquiry_SuiteDealRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblEnquiry_SuiteDealRow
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
    Partial Public Class tblEnquiry_ValueAddDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnEnquiryNo As DataColumn
        Private columnProposedItemType As DataColumn
        Private columnQty As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEnquiry_ValueAdd"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblEnquiry_ValueAddRow
            Get
                Return CType(Me.Rows(index), tblEnquiry_ValueAddRow)
            End Get
        End Property
        Public Event tblEnquiry_ValueAddRowChanging As tblEnquiry_ValueAddRowChangeEventHandler
        Public Event tblEnquiry_ValueAddRowChanged As tblEnquiry_ValueAddRowChangeEventHandler
        Public Event tblEnquiry_ValueAddRowDeleting As tblEnquiry_ValueAddRowChangeEventHandler
        Public Event tblEnquiry_ValueAddRowDeleted As tblEnquiry_ValueAddRowChangeEventHandler
        Public Overloads Sub AddtblEnquiry_ValueAddRow(ByVal row As tblEnquiry_ValueAddRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByEnquiryNo(ByVal EnquiryNo As Integer) As tblEnquiry_ValueAddRow
            Return CType(Me.Rows.Find(New Object() {EnquiryNo}), tblEnquiry_ValueAddRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblEnquiry_ValueAddDataTable = CType(MyBase.Clone, tblEnquiry_ValueAddDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblEnquiry_ValueAddDataTable
        End Function
        Friend Sub InitVars()
            Me.columnEnquiryNo = MyBase.Columns("EnquiryNo")
            Me.columnProposedItemType = MyBase.Columns("ProposedItemType")
            Me.columnQty = MyBase.Columns("Qty")
        End Sub
        Private Sub InitClass()
            Me.columnEnquiryNo = MyBase.Columns.Add("EnquiryNo", GetType(Integer))
            Me.columnProposedItemType = MyBase.Columns.Add("ProposedItemType", GetType(Integer))
            Me.columnQty = MyBase.Columns.Add("Qty", GetType(Integer))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEnquiryNo}, True))
        End Sub
        Public Function NewtblEnquiry_ValueAddRow() As tblEnquiry_ValueAddRow
            Return CType(Me.NewRow, tblEnquiry_ValueAddRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblEnquiry_ValueAddRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEnquiry_ValueAddRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblEnquiry_ValueAddRowChanged(Me, New tblEnquiry_ValueAddRowChangeEvent(CType(e.Row, tblEnquiry_ValueAddRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblEnquiry_ValueAddRowChanging(Me, New tblEnquiry_ValueAddRowChangeEvent(CType(e.Row, tblEnquiry_ValueAddRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblEnquiry_ValueAddRowDeleted(Me, New tblEnquiry_ValueAddRowChangeEvent(CType(e.Row, tblEnquiry_ValueAddRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblEnquiry_ValueAddRowDeleting(Me, New tblEnquiry_ValueAddRowChangeEvent(CType(e.Row, tblEnquiry_ValueAddRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblEnquiry_ValueAddRow
        Inherits DataRow
        Private tabletblEnquiry_ValueAdd As tblEnquiry_ValueAddDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEnquiry_ValueAdd = CType(Me.Table, tblEnquiry_ValueAddDataTable)
        End Sub
    End Class

    Public Class tblEnquiry_ValueAddRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblEnquiry_ValueAddRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblEnquiry_ValueAddRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblEnquiry_ValueAddRow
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
