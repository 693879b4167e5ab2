' Members of ProposedTenancyDataSet that no other piece holds, in the generated style: the DataSet's InitClass
' and SchemaChanged, the row-change delegates and event classes of its tables, and the rest of their
' DataTables and rows.

Partial Public Class ProposedTenancyDataSet
    Private Sub InitClass()
        Me.DataSetName = "ProposedTenancyDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ProposedTenancyDataSet.xsd"
        Me.EnforceConstraints = True
        Me.tabletblProposedTenancy = New tblProposedTenancyDataTable()
        MyBase.Tables.Add(Me.tabletblProposedTenancy)
        Me.tabletblProposedTenancyBankDetail = New tblProposedTenancyBankDetailDataTable()
        MyBase.Tables.Add(Me.tabletblProposedTenancyBankDetail)
        Me.tabletblProposedTenancyCommercialReference = New tblProposedTenancyCommercialReferenceDataTable()
        MyBase.Tables.Add(Me.tabletblProposedTenancyCommercialReference)
        Me.tabletblProposedTenancyDeal = New tblProposedTenancyDealDataTable()
        MyBase.Tables.Add(Me.tabletblProposedTenancyDeal)
        Me.tabletblProposedTenancyDefaultItem = New tblProposedTenancyDefaultItemDataTable()
        MyBase.Tables.Add(Me.tabletblProposedTenancyDefaultItem)
        Me.tabletblProposedTenancyGuarantor = New tblProposedTenancyGuarantorDataTable()
        MyBase.Tables.Add(Me.tabletblProposedTenancyGuarantor)
        Me.tabletblProposedTenancyHOAddress = New tblProposedTenancyHOAddressDataTable()
        MyBase.Tables.Add(Me.tabletblProposedTenancyHOAddress)
        Me.tabletblProposedTenancyInvoice = New tblProposedTenancyInvoiceDataTable()
        MyBase.Tables.Add(Me.tabletblProposedTenancyInvoice)
        Me.tabletblProposedTenancyInvoiceItem = New tblProposedTenancyInvoiceItemDataTable()
        MyBase.Tables.Add(Me.tabletblProposedTenancyInvoiceItem)
        Me.tabletblProposedTenancySuite = New tblProposedTenancySuiteDataTable()
        MyBase.Tables.Add(Me.tabletblProposedTenancySuite)
        Me.tabletblProposedTenancySuiteAllocation = New tblProposedTenancySuiteAllocationDataTable()
        MyBase.Tables.Add(Me.tabletblProposedTenancySuiteAllocation)
        Me.tableview_ProposedTenancy = New view_ProposedTenancyDataTable()
        MyBase.Tables.Add(Me.tableview_ProposedTenancy)
        Me.tableview_ProposedTenancyDefaultItem = New view_ProposedTenancyDefaultItemDataTable()
        MyBase.Tables.Add(Me.tableview_ProposedTenancyDefaultItem)
        Me.tableview_ProspectOnlineProposal = New view_ProspectOnlineProposalDataTable()
        MyBase.Tables.Add(Me.tableview_ProspectOnlineProposal)
        Me.relationFK_tblProposedTenancy_tblProposedTenancyCommercialReference = New DataRelation("FK_tblProposedTenancy_tblProposedTenancyCommercialReference", New DataColumn() {Me.tabletblProposedTenancy.TenancyProposalNoColumn}, New DataColumn() {Me.tabletblProposedTenancyCommercialReference.TenancyProposalNoColumn}, False)
        Me.Relations.Add(Me.relationFK_tblProposedTenancy_tblProposedTenancyCommercialReference)
        Me.relationtblProposedTenancy_tblProposedTenancyGuarantor = New DataRelation("tblProposedTenancy_tblProposedTenancyGuarantor", New DataColumn() {Me.tabletblProposedTenancy.TenancyProposalNoColumn}, New DataColumn() {Me.tabletblProposedTenancyGuarantor.TenancyProposalNoColumn}, False)
        Me.Relations.Add(Me.relationtblProposedTenancy_tblProposedTenancyGuarantor)
        Me.relationFK_tblProposedTenancy_tblProposedTenancyInvoice = New DataRelation("FK_tblProposedTenancy_tblProposedTenancyInvoice", New DataColumn() {Me.tabletblProposedTenancy.TenancyProposalNoColumn}, New DataColumn() {Me.tabletblProposedTenancyInvoice.TenancyProposalNoColumn}, False)
        Me.Relations.Add(Me.relationFK_tblProposedTenancy_tblProposedTenancyInvoice)
        Me.relationtblProposedTenancyInvoice_tblProposedTenancyInvoiceItem = New DataRelation("tblProposedTenancyInvoice_tblProposedTenancyInvoiceItem", New DataColumn() {Me.tabletblProposedTenancyInvoice.TenancyProposalNoColumn}, New DataColumn() {Me.tabletblProposedTenancyInvoiceItem.TenancyProposalNoColumn}, False)
        Me.Relations.Add(Me.relationtblProposedTenancyInvoice_tblProposedTenancyInvoiceItem)
        Me.relationFK_tblProposedTenancy_tblProposedTenancySuite = New DataRelation("FK_tblProposedTenancy_tblProposedTenancySuite", New DataColumn() {Me.tabletblProposedTenancy.TenancyProposalNoColumn}, New DataColumn() {Me.tabletblProposedTenancySuite.TenancyProposalNoColumn}, False)
        Me.Relations.Add(Me.relationFK_tblProposedTenancy_tblProposedTenancySuite)
        Me.relationFK_tblProposedTenancySuite_tblProposedTenancySuiteAllocation = New DataRelation("FK_tblProposedTenancySuite_tblProposedTenancySuiteAllocation", New DataColumn() {Me.tabletblProposedTenancySuite.TenancyProposalNoColumn, Me.tabletblProposedTenancySuite.SuiteNoColumn}, New DataColumn() {Me.tabletblProposedTenancySuiteAllocation.TenancyProposalNoColumn, Me.tabletblProposedTenancySuiteAllocation.SuiteNoColumn}, False)
        Me.Relations.Add(Me.relationFK_tblProposedTenancySuite_tblProposedTenancySuiteAllocation)
        Me.relationFK_tblProposedTenancy_tblProposedTenancyHOAddress = New DataRelation("FK_tblProposedTenancy_tblProposedTenancyHOAddress", New DataColumn() {Me.tabletblProposedTenancy.TenancyProposalNoColumn}, New DataColumn() {Me.tabletblProposedTenancyHOAddress.TenancyProposalNoColumn}, False)
        Me.Relations.Add(Me.relationFK_tblProposedTenancy_tblProposedTenancyHOAddress)
        Me.relationFK_tblProposedTenancy_tblProposedTenancyDeal = New DataRelation("FK_tblProposedTenancy_tblProposedTenancyDeal", New DataColumn() {Me.tabletblProposedTenancy.TenancyProposalNoColumn}, New DataColumn() {Me.tabletblProposedTenancyDeal.TenancyProposalNoColumn}, False)
        Me.Relations.Add(Me.relationFK_tblProposedTenancy_tblProposedTenancyDeal)
        Me.relationFK_tblProposedTenancy_tblProposedTenancyBankDetail = New DataRelation("FK_tblProposedTenancy_tblProposedTenancyBankDetail", New DataColumn() {Me.tabletblProposedTenancy.TenancyProposalNoColumn}, New DataColumn() {Me.tabletblProposedTenancyBankDetail.TenancyProposalNoColumn}, False)
        Me.Relations.Add(Me.relationFK_tblProposedTenancy_tblProposedTenancyBankDetail)
    End Sub
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then Me.InitVars()
    End Sub
    Public Delegate Sub tblProposedTenancyRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProposedTenancyRowChangeEvent)
    Public Delegate Sub tblProposedTenancyBankDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProposedTenancyBankDetailRowChangeEvent)
    Public Delegate Sub tblProposedTenancyCommercialReferenceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProposedTenancyCommercialReferenceRowChangeEvent)
    Public Delegate Sub tblProposedTenancyDealRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProposedTenancyDealRowChangeEvent)
    Public Delegate Sub tblProposedTenancyDefaultItemRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProposedTenancyDefaultItemRowChangeEvent)
    Public Delegate Sub tblProposedTenancyGuarantorRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProposedTenancyGuarantorRowChangeEvent)
    Public Delegate Sub tblProposedTenancyHOAddressRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProposedTenancyHOAddressRowChangeEvent)
    Public Delegate Sub tblProposedTenancyInvoiceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProposedTenancyInvoiceRowChangeEvent)
    Public Delegate Sub tblProposedTenancyInvoiceItemRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProposedTenancyInvoiceItemRowChangeEvent)
    Public Delegate Sub tblProposedTenancySuiteRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProposedTenancySuiteRowChangeEvent)
    Public Delegate Sub tblProposedTenancySuiteAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProposedTenancySuiteAllocationRowChangeEvent)
    Public Delegate Sub view_ProposedTenancyRowChangeEventHandler(ByVal sender As Object, ByVal e As view_ProposedTenancyRowChangeEvent)
    Public Delegate Sub view_ProposedTenancyDefaultItemRowChangeEventHandler(ByVal sender As Object, ByVal e As view_ProposedTenancyDefaultItemRowChangeEvent)
    Public Delegate Sub view_ProspectOnlineProposalRowChangeEventHandler(ByVal sender As Object, ByVal e As view_ProspectOnlineProposalRowChangeEvent)

    Partial Public Class tblProposedTenancyDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblProposedTenancy"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property TenancyProposalNoColumn() As DataColumn
            Get
                Return Me.columnTenancyProposalNo
            End Get
        End Property
        Public ReadOnly Property ProspectIDColumn() As DataColumn
            Get
                Return Me.columnProspectID
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property CompanyNameColumn() As DataColumn
            Get
                Return Me.columnCompanyName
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
        Public ReadOnly Property PostCodeColumn() As DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        Public ReadOnly Property PhoneNoColumn() As DataColumn
            Get
                Return Me.columnPhoneNo
            End Get
        End Property
        Public ReadOnly Property MobileColumn() As DataColumn
            Get
                Return Me.columnMobile
            End Get
        End Property
        Public ReadOnly Property EmailColumn() As DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        Public ReadOnly Property StartDateColumn() As DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        Public ReadOnly Property MoveInDateColumn() As DataColumn
            Get
                Return Me.columnMoveInDate
            End Get
        End Property
        Public ReadOnly Property InitialTermColumn() As DataColumn
            Get
                Return Me.columnInitialTerm
            End Get
        End Property
        Public ReadOnly Property NoticePeriodColumn() As DataColumn
            Get
                Return Me.columnNoticePeriod
            End Get
        End Property
        Public ReadOnly Property CommentColumn() As DataColumn
            Get
                Return Me.columnComment
            End Get
        End Property
        Public ReadOnly Property NoOfPeopleColumn() As DataColumn
            Get
                Return Me.columnNoOfPeople
            End Get
        End Property
        Public ReadOnly Property ProposalNoColumn() As DataColumn
            Get
                Return Me.columnProposalNo
            End Get
        End Property
        Public ReadOnly Property LanguageIDColumn() As DataColumn
            Get
                Return Me.columnLanguageID
            End Get
        End Property
        Public ReadOnly Property ExecutiveDeskColumn() As DataColumn
            Get
                Return Me.columnExecutiveDesk
            End Get
        End Property
        Public ReadOnly Property ExecutiveChairColumn() As DataColumn
            Get
                Return Me.columnExecutiveChair
            End Get
        End Property
        Public ReadOnly Property VisitorsChairColumn() As DataColumn
            Get
                Return Me.columnVisitorsChair
            End Get
        End Property
        Public ReadOnly Property CabinetColumn() As DataColumn
            Get
                Return Me.columnCabinet
            End Get
        End Property
        Public ReadOnly Property BusinessRegNumberColumn() As DataColumn
            Get
                Return Me.columnBusinessRegNumber
            End Get
        End Property
        Public ReadOnly Property WebAddressColumn() As DataColumn
            Get
                Return Me.columnWebAddress
            End Get
        End Property
    End Class

    Public Class tblProposedTenancyRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProposedTenancyRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblProposedTenancyRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblProposedTenancyRow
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

    Partial Public Class tblProposedTenancyBankDetailRow
        Inherits DataRow
        Private tabletblProposedTenancyBankDetail As tblProposedTenancyBankDetailDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProposedTenancyBankDetail = CType(Me.Table, tblProposedTenancyBankDetailDataTable)
        End Sub
        Public Function IsAccountNameNull() As Boolean
            Return Me.IsNull(Me.tabletblProposedTenancyBankDetail.AccountNameColumn)
        End Function
        Public Function IsStartDateOfDebitNull() As Boolean
            Return Me.IsNull(Me.tabletblProposedTenancyBankDetail.StartDateOfDebitColumn)
        End Function
    End Class

    Public Class tblProposedTenancyBankDetailRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProposedTenancyBankDetailRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblProposedTenancyBankDetailRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblProposedTenancyBankDetailRow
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

    Partial Public Class tblProposedTenancyCommercialReferenceDataTable
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property TenancyProposalNoColumn() As DataColumn
            Get
                Return Me.columnTenancyProposalNo
            End Get
        End Property
        Public ReadOnly Property RefNoColumn() As DataColumn
            Get
                Return Me.columnRefNo
            End Get
        End Property
        Public ReadOnly Property ContactNameColumn() As DataColumn
            Get
                Return Me.columnContactName
            End Get
        End Property
        Public ReadOnly Property CompanyNameColumn() As DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        Public ReadOnly Property PhoneNoColumn() As DataColumn
            Get
                Return Me.columnPhoneNo
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblProposedTenancyCommercialReferenceRow
            Get
                Return CType(Me.Rows(index), tblProposedTenancyCommercialReferenceRow)
            End Get
        End Property
        Public Event tblProposedTenancyCommercialReferenceRowChanging As tblProposedTenancyCommercialReferenceRowChangeEventHandler
        Public Event tblProposedTenancyCommercialReferenceRowChanged As tblProposedTenancyCommercialReferenceRowChangeEventHandler
        Public Event tblProposedTenancyCommercialReferenceRowDeleting As tblProposedTenancyCommercialReferenceRowChangeEventHandler
        Public Event tblProposedTenancyCommercialReferenceRowDeleted As tblProposedTenancyCommercialReferenceRowChangeEventHandler
        Public Overloads Sub AddtblProposedTenancyCommercialReferenceRow(ByVal row As tblProposedTenancyCommercialReferenceRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByTenancyProposalNoRefNo(ByVal TenancyProposalNo As Integer, ByVal RefNo As Integer) As tblProposedTenancyCommercialReferenceRow
            Return CType(Me.Rows.Find(New Object() {TenancyProposalNo, RefNo}), tblProposedTenancyCommercialReferenceRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblProposedTenancyCommercialReferenceDataTable = CType(MyBase.Clone, tblProposedTenancyCommercialReferenceDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblProposedTenancyCommercialReferenceDataTable
        End Function
        Friend Sub InitVars()
            Me.columnTenancyProposalNo = MyBase.Columns("TenancyProposalNo")
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnContactName = MyBase.Columns("ContactName")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnPhoneNo = MyBase.Columns("PhoneNo")
        End Sub
        Private Sub InitClass()
            Me.columnTenancyProposalNo = MyBase.Columns.Add("TenancyProposalNo", GetType(Integer))
            Me.columnRefNo = MyBase.Columns.Add("RefNo", GetType(Integer))
            Me.columnContactName = MyBase.Columns.Add("ContactName", GetType(String))
            Me.columnCompanyName = MyBase.Columns.Add("CompanyName", GetType(String))
            Me.columnPhoneNo = MyBase.Columns.Add("PhoneNo", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnTenancyProposalNo, Me.columnRefNo}, True))
        End Sub
        Public Function NewtblProposedTenancyCommercialReferenceRow() As tblProposedTenancyCommercialReferenceRow
            Return CType(Me.NewRow, tblProposedTenancyCommercialReferenceRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblProposedTenancyCommercialReferenceRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblProposedTenancyCommercialReferenceRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblProposedTenancyCommercialReferenceRowChanged(Me, New tblProposedTenancyCommercialReferenceRowChangeEvent(CType(e.Row, tblProposedTenancyCommercialReferenceRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblProposedTenancyCommercialReferenceRowChanging(Me, New tblProposedTenancyCommercialReferenceRowChangeEvent(CType(e.Row, tblProposedTenancyCommercialReferenceRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblProposedTenancyCommercialReferenceRowDeleted(Me, New tblProposedTenancyCommercialReferenceRowChangeEvent(CType(e.Row, tblProposedTenancyCommercialReferenceRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblProposedTenancyCommercialReferenceRowDeleting(Me, New tblProposedTenancyCommercialReferenceRowChangeEvent(CType(e.Row, tblProposedTenancyCommercialReferenceRow), e.Action))
        End Sub
    End Class

    Public Class tblProposedTenancyCommercialReferenceRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProposedTenancyCommercialReferenceRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblProposedTenancyCommercialReferenceRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblProposedTenancyCommercialReferenceRow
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

    Partial Public Class tblProposedTenancyDealRow
        Inherits DataRow
        Private tabletblProposedTenancyDeal As tblProposedTenancyDealDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProposedTenancyDeal = CType(Me.Table, tblProposedTenancyDealDataTable)
        End Sub
    End Class

    Public Class tblProposedTenancyDealRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProposedTenancyDealRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblProposedTenancyDealRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblProposedTenancyDealRow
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

    Partial Public Class tblProposedTenancyDefaultItemRow
        Inherits DataRow
        Private tabletblProposedTenancyDefaultItem As tblProposedTenancyDefaultItemDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProposedTenancyDefaultItem = CType(Me.Table, tblProposedTenancyDefaultItemDataTable)
        End Sub
    End Class

    Public Class tblProposedTenancyDefaultItemRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProposedTenancyDefaultItemRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblProposedTenancyDefaultItemRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblProposedTenancyDefaultItemRow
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

    Partial Public Class tblProposedTenancyGuarantorDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblProposedTenancyGuarantor"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property TenancyProposalNoColumn() As DataColumn
            Get
                Return Me.columnTenancyProposalNo
            End Get
        End Property
    End Class

    Partial Public Class tblProposedTenancyGuarantorRow
        Inherits DataRow
        Private tabletblProposedTenancyGuarantor As tblProposedTenancyGuarantorDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProposedTenancyGuarantor = CType(Me.Table, tblProposedTenancyGuarantorDataTable)
        End Sub
    End Class

    Public Class tblProposedTenancyGuarantorRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProposedTenancyGuarantorRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblProposedTenancyGuarantorRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblProposedTenancyGuarantorRow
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

    Partial Public Class tblProposedTenancyHOAddressDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblProposedTenancyHOAddress"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property TenancyProposalNoColumn() As DataColumn
            Get
                Return Me.columnTenancyProposalNo
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblProposedTenancyHOAddressRow
            Get
                Return CType(Me.Rows(index), tblProposedTenancyHOAddressRow)
            End Get
        End Property
        Public Event tblProposedTenancyHOAddressRowChanging As tblProposedTenancyHOAddressRowChangeEventHandler
        Public Event tblProposedTenancyHOAddressRowChanged As tblProposedTenancyHOAddressRowChangeEventHandler
        Public Event tblProposedTenancyHOAddressRowDeleting As tblProposedTenancyHOAddressRowChangeEventHandler
        Public Event tblProposedTenancyHOAddressRowDeleted As tblProposedTenancyHOAddressRowChangeEventHandler
        Public Overloads Sub AddtblProposedTenancyHOAddressRow(ByVal row As tblProposedTenancyHOAddressRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByTenancyProposalNo(ByVal TenancyProposalNo As Integer) As tblProposedTenancyHOAddressRow
            Return CType(Me.Rows.Find(New Object() {TenancyProposalNo}), tblProposedTenancyHOAddressRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblProposedTenancyHOAddressDataTable = CType(MyBase.Clone, tblProposedTenancyHOAddressDataTable)
            cln.InitVars
            Return cln
        End Function
    End Class

    Partial Public Class tblProposedTenancyHOAddressRow
        Inherits DataRow
        Private tabletblProposedTenancyHOAddress As tblProposedTenancyHOAddressDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProposedTenancyHOAddress = CType(Me.Table, tblProposedTenancyHOAddressDataTable)
        End Sub
    End Class

    Public Class tblProposedTenancyHOAddressRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProposedTenancyHOAddressRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblProposedTenancyHOAddressRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblProposedTenancyHOAddressRow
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

    Partial Public Class tblProposedTenancyInvoiceDataTable
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblProposedTenancyInvoiceRow
            Get
                Return CType(Me.Rows(index), tblProposedTenancyInvoiceRow)
            End Get
        End Property
        Public Event tblProposedTenancyInvoiceRowChanging As tblProposedTenancyInvoiceRowChangeEventHandler
        Public Event tblProposedTenancyInvoiceRowChanged As tblProposedTenancyInvoiceRowChangeEventHandler
        Public Event tblProposedTenancyInvoiceRowDeleting As tblProposedTenancyInvoiceRowChangeEventHandler
        Public Event tblProposedTenancyInvoiceRowDeleted As tblProposedTenancyInvoiceRowChangeEventHandler
        Public Overloads Sub AddtblProposedTenancyInvoiceRow(ByVal row As tblProposedTenancyInvoiceRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByTenancyProposalNo(ByVal TenancyProposalNo As Integer) As tblProposedTenancyInvoiceRow
            Return CType(Me.Rows.Find(New Object() {TenancyProposalNo}), tblProposedTenancyInvoiceRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblProposedTenancyInvoiceDataTable = CType(MyBase.Clone, tblProposedTenancyInvoiceDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblProposedTenancyInvoiceDataTable
        End Function
        Friend Sub InitVars()
            Me.columnTenancyProposalNo = MyBase.Columns("TenancyProposalNo")
            Me.columnSubTotal = MyBase.Columns("SubTotal")
            Me.columnTax = MyBase.Columns("Tax")
            Me.columnSecurityDeposit = MyBase.Columns("SecurityDeposit")
            Me.columnGrandTotal = MyBase.Columns("GrandTotal")
            Me.columnServiceTax = MyBase.Columns("ServiceTax")
            Me.columnSecurityDepositTerm = MyBase.Columns("SecurityDepositTerm")
        End Sub
        Private Sub InitClass()
            Me.columnTenancyProposalNo = MyBase.Columns.Add("TenancyProposalNo", GetType(Integer))
            Me.columnSubTotal = MyBase.Columns.Add("SubTotal", GetType(Decimal))
            Me.columnTax = MyBase.Columns.Add("Tax", GetType(Decimal))
            Me.columnSecurityDeposit = MyBase.Columns.Add("SecurityDeposit", GetType(Decimal))
            Me.columnGrandTotal = MyBase.Columns.Add("GrandTotal", GetType(Decimal))
            Me.columnServiceTax = MyBase.Columns.Add("ServiceTax", GetType(Decimal))
            Me.columnSecurityDepositTerm = MyBase.Columns.Add("SecurityDepositTerm", GetType(Integer))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnTenancyProposalNo}, True))
        End Sub
        Public Function NewtblProposedTenancyInvoiceRow() As tblProposedTenancyInvoiceRow
            Return CType(Me.NewRow, tblProposedTenancyInvoiceRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblProposedTenancyInvoiceRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblProposedTenancyInvoiceRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblProposedTenancyInvoiceRowChanged(Me, New tblProposedTenancyInvoiceRowChangeEvent(CType(e.Row, tblProposedTenancyInvoiceRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblProposedTenancyInvoiceRowChanging(Me, New tblProposedTenancyInvoiceRowChangeEvent(CType(e.Row, tblProposedTenancyInvoiceRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblProposedTenancyInvoiceRowDeleted(Me, New tblProposedTenancyInvoiceRowChangeEvent(CType(e.Row, tblProposedTenancyInvoiceRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblProposedTenancyInvoiceRowDeleting(Me, New tblProposedTenancyInvoiceRowChangeEvent(CType(e.Row, tblProposedTenancyInvoiceRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblProposedTenancyInvoiceRow
        Inherits DataRow
        Private tabletblProposedTenancyInvoice As tblProposedTenancyInvoiceDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProposedTenancyInvoice = CType(Me.Table, tblProposedTenancyInvoiceDataTable)
        End Sub
    End Class

    Public Class tblProposedTenancyInvoiceRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProposedTenancyInvoiceRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblProposedTenancyInvoiceRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblProposedTenancyInvoiceRow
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

    Partial Public Class tblProposedTenancyInvoiceItemDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblProposedTenancyInvoiceItem"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property TenancyProposalNoColumn() As DataColumn
            Get
                Return Me.columnTenancyProposalNo
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblProposedTenancyInvoiceItemRow
            Get
                Return CType(Me.Rows(index), tblProposedTenancyInvoiceItemRow)
            End Get
        End Property
    End Class

    Partial Public Class tblProposedTenancyInvoiceItemRow
        Inherits DataRow
        Private tabletblProposedTenancyInvoiceItem As tblProposedTenancyInvoiceItemDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProposedTenancyInvoiceItem = CType(Me.Table, tblProposedTenancyInvoiceItemDataTable)
        End Sub
    End Class

    Public Class tblProposedTenancyInvoiceItemRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProposedTenancyInvoiceItemRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblProposedTenancyInvoiceItemRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblProposedTenancyInvoiceItemRow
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

    Partial Public Class tblProposedTenancySuiteRow
        Inherits DataRow
        Private tabletblProposedTenancySuite As tblProposedTenancySuiteDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProposedTenancySuite = CType(Me.Table, tblProposedTenancySuiteDataTable)
        End Sub
    End Class

    Public Class tblProposedTenancySuiteRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProposedTenancySuiteRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblProposedTenancySuiteRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblProposedTenancySuiteRow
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

    Partial Public Class tblProposedTenancySuiteAllocationRow
        Inherits DataRow
        Private tabletblProposedTenancySuiteAllocation As tblProposedTenancySuiteAllocationDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProposedTenancySuiteAllocation = CType(Me.Table, tblProposedTenancySuiteAllocationDataTable)
        End Sub
    End Class

    Public Class tblProposedTenancySuiteAllocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProposedTenancySuiteAllocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblProposedTenancySuiteAllocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblProposedTenancySuiteAllocationRow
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

    Partial Public Class view_ProposedTenancyRow
        Inherits DataRow
        Private tableview_ProposedTenancy As view_ProposedTenancyDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_ProposedTenancy = CType(Me.Table, view_ProposedTenancyDataTable)
        End Sub
    End Class

    Public Class view_ProposedTenancyRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_ProposedTenancyRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_ProposedTenancyRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_ProposedTenancyRow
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

    Partial Public Class view_ProposedTenancyDefaultItemDataTable
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As view_ProposedTenancyDefaultItemDataTable = CType(MyBase.Clone, view_ProposedTenancyDefaultItemDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New view_ProposedTenancyDefaultItemDataTable
        End Function
        Friend Sub InitVars()
            Me.columnCountryCode = MyBase.Columns("CountryCode")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnItemCode = MyBase.Columns("ItemCode")
            Me.columnItemName = MyBase.Columns("ItemName")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnChargeType = MyBase.Columns("ChargeType")
            Me.columnOrderIndex = MyBase.Columns("OrderIndex")
            Me.columnPerPerson = MyBase.Columns("PerPerson")
        End Sub
        Private Sub InitClass()
            Me.columnCountryCode = MyBase.Columns.Add("CountryCode", GetType(String))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnItemID = MyBase.Columns.Add("ItemID", GetType(String))
            Me.columnItemCode = MyBase.Columns.Add("ItemCode", GetType(String))
            Me.columnItemName = MyBase.Columns.Add("ItemName", GetType(String))
            Me.columnPrice = MyBase.Columns.Add("Price", GetType(Decimal))
            Me.columnChargeType = MyBase.Columns.Add("ChargeType", GetType(Integer))
            Me.columnOrderIndex = MyBase.Columns.Add("OrderIndex", GetType(Integer))
            Me.columnPerPerson = MyBase.Columns.Add("PerPerson", GetType(Boolean))
        End Sub
        Public Function Newview_ProposedTenancyDefaultItemRow() As view_ProposedTenancyDefaultItemRow
            Return CType(Me.NewRow, view_ProposedTenancyDefaultItemRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New view_ProposedTenancyDefaultItemRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_ProposedTenancyDefaultItemRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_ProposedTenancyDefaultItemRowChanged(Me, New view_ProposedTenancyDefaultItemRowChangeEvent(CType(e.Row, view_ProposedTenancyDefaultItemRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_ProposedTenancyDefaultItemRowChanging(Me, New view_ProposedTenancyDefaultItemRowChangeEvent(CType(e.Row, view_ProposedTenancyDefaultItemRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_ProposedTenancyDefaultItemRowDeleted(Me, New view_ProposedTenancyDefaultItemRowChangeEvent(CType(e.Row, view_ProposedTenancyDefaultItemRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_ProposedTenancyDefaultItemRowDeleting(Me, New view_ProposedTenancyDefaultItemRowChangeEvent(CType(e.Row, view_ProposedTenancyDefaultItemRow), e.Action))
        End Sub
    End Class

    Partial Public Class view_ProposedTenancyDefaultItemRow
        Inherits DataRow
        Private tableview_ProposedTenancyDefaultItem As view_ProposedTenancyDefaultItemDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_ProposedTenancyDefaultItem = CType(Me.Table, view_ProposedTenancyDefaultItemDataTable)
        End Sub
    End Class

    Public Class view_ProposedTenancyDefaultItemRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_ProposedTenancyDefaultItemRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_ProposedTenancyDefaultItemRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_ProposedTenancyDefaultItemRow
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

    Partial Public Class view_ProspectOnlineProposalRow
        Inherits DataRow
        Private tableview_ProspectOnlineProposal As view_ProspectOnlineProposalDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_ProspectOnlineProposal = CType(Me.Table, view_ProspectOnlineProposalDataTable)
        End Sub
        Public Property ProspectID() As Integer
            Get
                Return CType(Me(Me.tableview_ProspectOnlineProposal.ProspectIDColumn), Integer)
            End Get
            Set
                Me(Me.tableview_ProspectOnlineProposal.ProspectIDColumn) = value
            End Set
        End Property
        Public Property ProposalNo() As Integer
            Get
                Return CType(Me(Me.tableview_ProspectOnlineProposal.ProposalNoColumn), Integer)
            End Get
            Set
                Me(Me.tableview_ProspectOnlineProposal.ProposalNoColumn) = value
            End Set
        End Property
        Public Property SiteName() As String
            Get
                Return CType(Me(Me.tableview_ProspectOnlineProposal.SiteNameColumn), String)
            End Get
            Set
                Me(Me.tableview_ProspectOnlineProposal.SiteNameColumn) = value
            End Set
        End Property
        Public Property Term() As Integer
            Get
                Return CType(Me(Me.tableview_ProspectOnlineProposal.TermColumn), Integer)
            End Get
            Set
                Me(Me.tableview_ProspectOnlineProposal.TermColumn) = value
            End Set
        End Property
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tableview_ProspectOnlineProposal.DateCreatedColumn), Date)
            End Get
            Set
                Me(Me.tableview_ProspectOnlineProposal.DateCreatedColumn) = value
            End Set
        End Property
        Public Property SuiteNo() As Integer
            Get
                Return CType(Me(Me.tableview_ProspectOnlineProposal.SuiteNoColumn), Integer)
            End Get
            Set
                Me(Me.tableview_ProspectOnlineProposal.SuiteNoColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tableview_ProspectOnlineProposal.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tableview_ProspectOnlineProposal.SiteIDColumn) = value
            End Set
        End Property
        Public Property DiscountTerm() As Integer
            Get
                Return CType(Me(Me.tableview_ProspectOnlineProposal.DiscountTermColumn), Integer)
            End Get
            Set
                Me(Me.tableview_ProspectOnlineProposal.DiscountTermColumn) = value
            End Set
        End Property
        Public Property DiscountRate() As Decimal
            Get
                Return CType(Me(Me.tableview_ProspectOnlineProposal.DiscountRateColumn), Decimal)
            End Get
            Set
                Me(Me.tableview_ProspectOnlineProposal.DiscountRateColumn) = value
            End Set
        End Property
        Public Property NoOfPeople() As Integer
            Get
                Return CType(Me(Me.tableview_ProspectOnlineProposal.NoOfPeopleColumn), Integer)
            End Get
            Set
                Me(Me.tableview_ProspectOnlineProposal.NoOfPeopleColumn) = value
            End Set
        End Property
        Public Property AuthCode() As String
            Get
                Return CType(Me(Me.tableview_ProspectOnlineProposal.AuthCodeColumn), String)
            End Get
            Set
                Me(Me.tableview_ProspectOnlineProposal.AuthCodeColumn) = value
            End Set
        End Property
    End Class

    Public Class view_ProspectOnlineProposalRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_ProspectOnlineProposalRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_ProspectOnlineProposalRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_ProspectOnlineProposalRow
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
