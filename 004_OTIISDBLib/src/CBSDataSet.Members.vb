' Members of CBSDataSet that no other piece holds, in the generated style: the DataSet's constructor, table
' fields and properties and Clone, the row-change delegates and event classes of its tables, and the rest of
' their DataTables and rows.

Partial Public Class CBSDataSet
    Private tabletblAccountPeriod As tblAccountPeriodDataTable
    Private tabletblActivityGroup As tblActivityGroupDataTable
    Private tabletblCBSBillCode As tblCBSBillCodeDataTable
    Private tabletblCBSClient As tblCBSClientDataTable
    Private tabletblCBSTeamAllocation As tblCBSTeamAllocationDataTable
    Private tabletblCBSTeamMaster As tblCBSTeamMasterDataTable
    Private tabletblCBSVariationData As tblCBSVariationDataDataTable
    Private tabletblCallBillingTransaction As tblCallBillingTransactionDataTable
    Private tabletblCity As tblCityDataTable
    Private tabletblClient As tblClientDataTable
    Private tabletblClientDepartment As tblClientDepartmentDataTable
    Private tabletblCompany As tblCompanyDataTable
    Private tabletblContact As tblContactDataTable
    Private tabletblCountry As tblCountryDataTable
    Private tabletblCreditNote As tblCreditNoteDataTable
    Private tabletblCreditNoteAllocation As tblCreditNoteAllocationDataTable
    Private tabletblDepartment As tblDepartmentDataTable
    Private tabletblExtension As tblExtensionDataTable
    Private tabletblExtensionAllocation As tblExtensionAllocationDataTable
    Private tabletblExtensionDivert As tblExtensionDivertDataTable
    Private tabletblInvoiceGroup As tblInvoiceGroupDataTable
    Private tabletblItemMaster As tblItemMasterDataTable
    Private tabletblLocation As tblLocationDataTable
    Private tabletblSite As tblSiteDataTable
    Private tabletblTax As tblTaxDataTable
    Private tabletblTaxRate As tblTaxRateDataTable
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    Public ReadOnly Property tblAccountPeriod() As tblAccountPeriodDataTable
        Get
            Return Me.tabletblAccountPeriod
        End Get
    End Property
    Public ReadOnly Property tblActivityGroup() As tblActivityGroupDataTable
        Get
            Return Me.tabletblActivityGroup
        End Get
    End Property
    Public ReadOnly Property tblCBSBillCode() As tblCBSBillCodeDataTable
        Get
            Return Me.tabletblCBSBillCode
        End Get
    End Property
    Public ReadOnly Property tblCBSClient() As tblCBSClientDataTable
        Get
            Return Me.tabletblCBSClient
        End Get
    End Property
    Public ReadOnly Property tblCBSTeamAllocation() As tblCBSTeamAllocationDataTable
        Get
            Return Me.tabletblCBSTeamAllocation
        End Get
    End Property
    Public ReadOnly Property tblCBSTeamMaster() As tblCBSTeamMasterDataTable
        Get
            Return Me.tabletblCBSTeamMaster
        End Get
    End Property
    Public ReadOnly Property tblCBSVariationData() As tblCBSVariationDataDataTable
        Get
            Return Me.tabletblCBSVariationData
        End Get
    End Property
    Public ReadOnly Property tblCallBillingTransaction() As tblCallBillingTransactionDataTable
        Get
            Return Me.tabletblCallBillingTransaction
        End Get
    End Property
    Public ReadOnly Property tblCity() As tblCityDataTable
        Get
            Return Me.tabletblCity
        End Get
    End Property
    Public ReadOnly Property tblClient() As tblClientDataTable
        Get
            Return Me.tabletblClient
        End Get
    End Property
    Public ReadOnly Property tblClientDepartment() As tblClientDepartmentDataTable
        Get
            Return Me.tabletblClientDepartment
        End Get
    End Property
    Public ReadOnly Property tblCompany() As tblCompanyDataTable
        Get
            Return Me.tabletblCompany
        End Get
    End Property
    Public ReadOnly Property tblContact() As tblContactDataTable
        Get
            Return Me.tabletblContact
        End Get
    End Property
    Public ReadOnly Property tblCountry() As tblCountryDataTable
        Get
            Return Me.tabletblCountry
        End Get
    End Property
    Public ReadOnly Property tblCreditNote() As tblCreditNoteDataTable
        Get
            Return Me.tabletblCreditNote
        End Get
    End Property
    Public ReadOnly Property tblCreditNoteAllocation() As tblCreditNoteAllocationDataTable
        Get
            Return Me.tabletblCreditNoteAllocation
        End Get
    End Property
    Public ReadOnly Property tblDepartment() As tblDepartmentDataTable
        Get
            Return Me.tabletblDepartment
        End Get
    End Property
    Public ReadOnly Property tblExtension() As tblExtensionDataTable
        Get
            Return Me.tabletblExtension
        End Get
    End Property
    Public ReadOnly Property tblExtensionAllocation() As tblExtensionAllocationDataTable
        Get
            Return Me.tabletblExtensionAllocation
        End Get
    End Property
    Public ReadOnly Property tblExtensionDivert() As tblExtensionDivertDataTable
        Get
            Return Me.tabletblExtensionDivert
        End Get
    End Property
    Public ReadOnly Property tblInvoiceGroup() As tblInvoiceGroupDataTable
        Get
            Return Me.tabletblInvoiceGroup
        End Get
    End Property
    Public ReadOnly Property tblItemMaster() As tblItemMasterDataTable
        Get
            Return Me.tabletblItemMaster
        End Get
    End Property
    Public ReadOnly Property tblLocation() As tblLocationDataTable
        Get
            Return Me.tabletblLocation
        End Get
    End Property
    Public ReadOnly Property tblSite() As tblSiteDataTable
        Get
            Return Me.tabletblSite
        End Get
    End Property
    Public ReadOnly Property tblTax() As tblTaxDataTable
        Get
            Return Me.tabletblTax
        End Get
    End Property
    Public ReadOnly Property tblTaxRate() As tblTaxRateDataTable
        Get
            Return Me.tabletblTaxRate
        End Get
    End Property
    Public Overrides Function Clone() As DataSet
        Dim cln As CBSDataSet = CType(MyBase.Clone, CBSDataSet)
        cln.InitVars
        Return cln
    End Function
    Public Delegate Sub tblAccountPeriodRowChangeEventHandler(ByVal sender As Object, ByVal e As tblAccountPeriodRowChangeEvent)
    Public Delegate Sub tblActivityGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As tblActivityGroupRowChangeEvent)
    Public Delegate Sub tblCBSBillCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCBSBillCodeRowChangeEvent)
    Public Delegate Sub tblCBSClientRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCBSClientRowChangeEvent)
    Public Delegate Sub tblCBSTeamAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCBSTeamAllocationRowChangeEvent)
    Public Delegate Sub tblCBSTeamMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCBSTeamMasterRowChangeEvent)
    Public Delegate Sub tblCBSVariationDataRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCBSVariationDataRowChangeEvent)
    Public Delegate Sub tblCallBillingTransactionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCallBillingTransactionRowChangeEvent)
    Public Delegate Sub tblCityRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCityRowChangeEvent)
    Public Delegate Sub tblClientRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientRowChangeEvent)
    Public Delegate Sub tblClientDepartmentRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientDepartmentRowChangeEvent)
    Public Delegate Sub tblCompanyRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCompanyRowChangeEvent)
    Public Delegate Sub tblContactRowChangeEventHandler(ByVal sender As Object, ByVal e As tblContactRowChangeEvent)
    Public Delegate Sub tblCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCountryRowChangeEvent)
    Public Delegate Sub tblCreditNoteRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCreditNoteRowChangeEvent)
    Public Delegate Sub tblCreditNoteAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCreditNoteAllocationRowChangeEvent)
    Public Delegate Sub tblDepartmentRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDepartmentRowChangeEvent)
    Public Delegate Sub tblExtensionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionRowChangeEvent)
    Public Delegate Sub tblExtensionAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionAllocationRowChangeEvent)
    Public Delegate Sub tblExtensionDivertRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionDivertRowChangeEvent)
    Public Delegate Sub tblInvoiceGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As tblInvoiceGroupRowChangeEvent)
    Public Delegate Sub tblItemMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As tblItemMasterRowChangeEvent)
    Public Delegate Sub tblLocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLocationRowChangeEvent)
    Public Delegate Sub tblSiteRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSiteRowChangeEvent)
    Public Delegate Sub tblTaxRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTaxRowChangeEvent)
    Public Delegate Sub tblTaxRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTaxRateRowChangeEvent)

    Partial Public Class tblAccountPeriodRow
        Inherits DataRow
        Private tabletblAccountPeriod As tblAccountPeriodDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblAccountPeriod = CType(Me.Table, tblAccountPeriodDataTable)
        End Sub
    End Class

    Public Class tblAccountPeriodRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblAccountPeriodRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblAccountPeriodRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblAccountPeriodRow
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

    Partial Public Class tblActivityGroupRow
        Inherits DataRow
        Private tabletblActivityGroup As tblActivityGroupDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblActivityGroup = CType(Me.Table, tblActivityGroupDataTable)
        End Sub
    End Class

    Public Class tblActivityGroupRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblActivityGroupRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblActivityGroupRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblActivityGroupRow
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

    Partial Public Class tblCBSBillCodeDataTable
        Private Sub InitClass()
            Me.columnCBSBillCode = MyBase.Columns.Add("CBSBillCode", GetType(Integer))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCBSBillCode}, True))
        End Sub
        Public Function NewtblCBSBillCodeRow() As tblCBSBillCodeRow
            Return CType(Me.NewRow, tblCBSBillCodeRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblCBSBillCodeRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCBSBillCodeRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCBSBillCodeRowChanged(Me, New tblCBSBillCodeRowChangeEvent(CType(e.Row, tblCBSBillCodeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCBSBillCodeRowChanging(Me, New tblCBSBillCodeRowChangeEvent(CType(e.Row, tblCBSBillCodeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCBSBillCodeRowDeleted(Me, New tblCBSBillCodeRowChangeEvent(CType(e.Row, tblCBSBillCodeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCBSBillCodeRowDeleting(Me, New tblCBSBillCodeRowChangeEvent(CType(e.Row, tblCBSBillCodeRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblCBSBillCodeRow
        Inherits DataRow
        Private tabletblCBSBillCode As tblCBSBillCodeDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCBSBillCode = CType(Me.Table, tblCBSBillCodeDataTable)
        End Sub
    End Class

    Public Class tblCBSBillCodeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCBSBillCodeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCBSBillCodeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCBSBillCodeRow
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

    Partial Public Class tblCBSClientDataTable
        Private columnDepartmentCode As DataColumn
        Private columnStartDate As DataColumn
        Private columnSiteID As DataColumn
        Private columnContactNo As DataColumn
        Private columnCBSCode As DataColumn
        Private columnOrgName As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCBSClient"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCBSClientRow
            Get
                Return CType(Me.Rows(index), tblCBSClientRow)
            End Get
        End Property
        Public Event tblCBSClientRowChanging As tblCBSClientRowChangeEventHandler
        Public Event tblCBSClientRowChanged As tblCBSClientRowChangeEventHandler
        Public Event tblCBSClientRowDeleting As tblCBSClientRowChangeEventHandler
        Public Event tblCBSClientRowDeleted As tblCBSClientRowChangeEventHandler
        Public Overloads Sub AddtblCBSClientRow(ByVal row As tblCBSClientRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByCBSCodeSiteID(ByVal CBSCode As String, ByVal SiteID As String) As tblCBSClientRow
            Return CType(Me.Rows.Find(New Object() {CBSCode, SiteID}), tblCBSClientRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblCBSClientDataTable = CType(MyBase.Clone, tblCBSClientDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblCBSClientDataTable
        End Function
        Friend Sub InitVars()
            Me.columnDepartmentCode = MyBase.Columns("DepartmentCode")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnContactNo = MyBase.Columns("ContactNo")
            Me.columnCBSCode = MyBase.Columns("CBSCode")
            Me.columnOrgName = MyBase.Columns("OrgName")
        End Sub
        Private Sub InitClass()
            Me.columnDepartmentCode = MyBase.Columns.Add("DepartmentCode", GetType(String))
            Me.columnStartDate = MyBase.Columns.Add("StartDate", GetType(Date))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnContactNo = MyBase.Columns.Add("ContactNo", GetType(Integer))
            Me.columnCBSCode = MyBase.Columns.Add("CBSCode", GetType(String))
            Me.columnOrgName = MyBase.Columns.Add("OrgName", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCBSCode, Me.columnSiteID}, True))
        End Sub
        Public Function NewtblCBSClientRow() As tblCBSClientRow
            Return CType(Me.NewRow, tblCBSClientRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblCBSClientRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCBSClientRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCBSClientRowChanged(Me, New tblCBSClientRowChangeEvent(CType(e.Row, tblCBSClientRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCBSClientRowChanging(Me, New tblCBSClientRowChangeEvent(CType(e.Row, tblCBSClientRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCBSClientRowDeleted(Me, New tblCBSClientRowChangeEvent(CType(e.Row, tblCBSClientRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCBSClientRowDeleting(Me, New tblCBSClientRowChangeEvent(CType(e.Row, tblCBSClientRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblCBSClientRow
        Inherits DataRow
        Private tabletblCBSClient As tblCBSClientDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCBSClient = CType(Me.Table, tblCBSClientDataTable)
        End Sub
    End Class

    Public Class tblCBSClientRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCBSClientRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCBSClientRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCBSClientRow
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

    Partial Public Class tblCBSTeamAllocationRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCBSTeamAllocation = CType(Me.Table, tblCBSTeamAllocationDataTable)
        End Sub
    End Class

    Public Class tblCBSTeamAllocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCBSTeamAllocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCBSTeamAllocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCBSTeamAllocationRow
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
    Partial Public Class tblCBSTeamMasterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnCBSTeamID As DataColumn
        Private columnDepartmentCode As DataColumn
        Private columnOrgName As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCBSTeamMaster"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property CBSTeamIDColumn() As DataColumn
            Get
                Return Me.columnCBSTeamID
            End Get
        End Property
        Public ReadOnly Property DepartmentCodeColumn() As DataColumn
            Get
                Return Me.columnDepartmentCode
            End Get
        End Property
        Public ReadOnly Property OrgNameColumn() As DataColumn
            Get
                Return Me.columnOrgName
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCBSTeamMasterRow
            Get
                Return CType(Me.Rows(index), tblCBSTeamMasterRow)
            End Get
        End Property
        Public Event tblCBSTeamMasterRowChanging As tblCBSTeamMasterRowChangeEventHandler
        Public Event tblCBSTeamMasterRowChanged As tblCBSTeamMasterRowChangeEventHandler
        Public Event tblCBSTeamMasterRowDeleting As tblCBSTeamMasterRowChangeEventHandler
        Public Event tblCBSTeamMasterRowDeleted As tblCBSTeamMasterRowChangeEventHandler
        Public Overloads Sub AddtblCBSTeamMasterRow(ByVal row As tblCBSTeamMasterRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByCBSTeamID(ByVal CBSTeamID As String) As tblCBSTeamMasterRow
            Return CType(Me.Rows.Find(New Object() {CBSTeamID}), tblCBSTeamMasterRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblCBSTeamMasterDataTable = CType(MyBase.Clone, tblCBSTeamMasterDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblCBSTeamMasterDataTable
        End Function
        Friend Sub InitVars()
            Me.columnCBSTeamID = MyBase.Columns("CBSTeamID")
            Me.columnDepartmentCode = MyBase.Columns("DepartmentCode")
            Me.columnOrgName = MyBase.Columns("OrgName")
        End Sub
        Private Sub InitClass()
            Me.columnCBSTeamID = MyBase.Columns.Add("CBSTeamID", GetType(String))
            Me.columnDepartmentCode = MyBase.Columns.Add("DepartmentCode", GetType(String))
            Me.columnOrgName = MyBase.Columns.Add("OrgName", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCBSTeamID}, True))
        End Sub
        Public Function NewtblCBSTeamMasterRow() As tblCBSTeamMasterRow
            Return CType(Me.NewRow, tblCBSTeamMasterRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblCBSTeamMasterRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCBSTeamMasterRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCBSTeamMasterRowChanged(Me, New tblCBSTeamMasterRowChangeEvent(CType(e.Row, tblCBSTeamMasterRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCBSTeamMasterRowChanging(Me, New tblCBSTeamMasterRowChangeEvent(CType(e.Row, tblCBSTeamMasterRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCBSTeamMasterRowDeleted(Me, New tblCBSTeamMasterRowChangeEvent(CType(e.Row, tblCBSTeamMasterRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCBSTeamMasterRowDeleting(Me, New tblCBSTeamMasterRowChangeEvent(CType(e.Row, tblCBSTeamMasterRow), e.Action))
        End Sub
    End Class

    Public Class tblCBSTeamMasterRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCBSTeamMasterRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCBSTeamMasterRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCBSTeamMasterRow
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

    Partial Public Class tblCBSVariationDataDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCBSVariationData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property PeriodCodeColumn() As DataColumn
            Get
                Return Me.columnPeriodCode
            End Get
        End Property
        Public ReadOnly Property CBSBillCodeColumn() As DataColumn
            Get
                Return Me.columnCBSBillCode
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCBSVariationDataRow
            Get
                Return CType(Me.Rows(index), tblCBSVariationDataRow)
            End Get
        End Property
    End Class

    Public Class tblCBSVariationDataRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCBSVariationDataRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCBSVariationDataRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCBSVariationDataRow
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

    Partial Public Class tblCallBillingTransactionRow
        Inherits DataRow
        Private tabletblCallBillingTransaction As tblCallBillingTransactionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCallBillingTransaction = CType(Me.Table, tblCallBillingTransactionDataTable)
        End Sub
    End Class

    Public Class tblCallBillingTransactionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCallBillingTransactionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCallBillingTransactionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCallBillingTransactionRow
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

    Partial Public Class tblCityDataTable
        Public Overrides Function Clone() As DataTable
            Dim cln As tblCityDataTable = CType(MyBase.Clone, tblCityDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblCityDataTable
        End Function
        Friend Sub InitVars()
            Me.columnCityCode = MyBase.Columns("CityCode")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCountryCode = MyBase.Columns("CountryCode")
            Me.columnTaxRegionCode = MyBase.Columns("TaxRegionCode")
        End Sub
        Private Sub InitClass()
            Me.columnCityCode = MyBase.Columns.Add("CityCode", GetType(String))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
            Me.columnCountryCode = MyBase.Columns.Add("CountryCode", GetType(String))
            Me.columnTaxRegionCode = MyBase.Columns.Add("TaxRegionCode", GetType(Integer))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCityCode}, True))
        End Sub
        Public Function NewtblCityRow() As tblCityRow
            Return CType(Me.NewRow, tblCityRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblCityRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCityRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCityRowChanged(Me, New tblCityRowChangeEvent(CType(e.Row, tblCityRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCityRowChanging(Me, New tblCityRowChangeEvent(CType(e.Row, tblCityRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCityRowDeleted(Me, New tblCityRowChangeEvent(CType(e.Row, tblCityRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCityRowDeleting(Me, New tblCityRowChangeEvent(CType(e.Row, tblCityRow), e.Action))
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

    Partial Public Class tblClientDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClient"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property ClientCodeColumn() As DataColumn
            Get
                Return Me.columnClientCode
            End Get
        End Property
        Public ReadOnly Property CompanyNameColumn() As DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        Public ReadOnly Property AltCompanyNameColumn() As DataColumn
            Get
                Return Me.columnAltCompanyName
            End Get
        End Property
        Public ReadOnly Property RegisteredNumberColumn() As DataColumn
            Get
                Return Me.columnRegisteredNumber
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
        Public ReadOnly Property ContacMobileColumn() As DataColumn
            Get
                Return Me.columnContacMobile
            End Get
        End Property
        Public ReadOnly Property EmailColumn() As DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        Public ReadOnly Property WebAddressColumn() As DataColumn
            Get
                Return Me.columnWebAddress
            End Get
        End Property
        Public ReadOnly Property DefaultSiteColumn() As DataColumn
            Get
                Return Me.columnDefaultSite
            End Get
        End Property
        Public ReadOnly Property CurrentSiteColumn() As DataColumn
            Get
                Return Me.columnCurrentSite
            End Get
        End Property
        Public ReadOnly Property DefaultLanguageColumn() As DataColumn
            Get
                Return Me.columnDefaultLanguage
            End Get
        End Property
        Public ReadOnly Property ClientTypeColumn() As DataColumn
            Get
                Return Me.columnClientType
            End Get
        End Property
        Public ReadOnly Property PostCodeColumn() As DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        Public ReadOnly Property ScratchPadColumn() As DataColumn
            Get
                Return Me.columnScratchPad
            End Get
        End Property
        Public ReadOnly Property WorkSmartOrgIDColumn() As DataColumn
            Get
                Return Me.columnWorkSmartOrgID
            End Get
        End Property
        Public ReadOnly Property ExcludeInterestColumn() As DataColumn
            Get
                Return Me.columnExcludeInterest
            End Get
        End Property
        Public ReadOnly Property LoyaltyCreditColumn() As DataColumn
            Get
                Return Me.columnLoyaltyCredit
            End Get
        End Property
        Public ReadOnly Property AffinityRateColumn() As DataColumn
            Get
                Return Me.columnAffinityRate
            End Get
        End Property
        Public ReadOnly Property WithholdingIDColumn() As DataColumn
            Get
                Return Me.columnWithholdingID
            End Get
        End Property
        Public ReadOnly Property SuspendColumn() As DataColumn
            Get
                Return Me.columnSuspend
            End Get
        End Property
        Public ReadOnly Property TerminatedColumn() As DataColumn
            Get
                Return Me.columnTerminated
            End Get
        End Property
        Public ReadOnly Property AcceptMarkUpColumn() As DataColumn
            Get
                Return Me.columnAcceptMarkUp
            End Get
        End Property
        Public ReadOnly Property DateCreatedColumn() As DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        Public ReadOnly Property CreatedbyColumn() As DataColumn
            Get
                Return Me.columnCreatedby
            End Get
        End Property
        Public ReadOnly Property LastUpdatedColumn() As DataColumn
            Get
                Return Me.columnLastUpdated
            End Get
        End Property
        Public ReadOnly Property UpdatedbyColumn() As DataColumn
            Get
                Return Me.columnUpdatedby
            End Get
        End Property
        Public ReadOnly Property MaxChargeCapColumn() As DataColumn
            Get
                Return Me.columnMaxChargeCap
            End Get
        End Property
        Public ReadOnly Property UsageCapColumn() As DataColumn
            Get
                Return Me.columnUsageCap
            End Get
        End Property
        Public ReadOnly Property DepartmentCodeColumn() As DataColumn
            Get
                Return Me.columnDepartmentCode
            End Get
        End Property
        Public ReadOnly Property ClientIndexNoColumn() As DataColumn
            Get
                Return Me.columnClientIndexNo
            End Get
        End Property
        Public ReadOnly Property TaxExemptColumn() As DataColumn
            Get
                Return Me.columnTaxExempt
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblClientRow
            Get
                Return CType(Me.Rows(index), tblClientRow)
            End Get
        End Property
        Public Event tblClientRowChanging As tblClientRowChangeEventHandler
        Public Event tblClientRowChanged As tblClientRowChangeEventHandler
        Public Event tblClientRowDeleting As tblClientRowChangeEventHandler
        Public Event tblClientRowDeleted As tblClientRowChangeEventHandler
        Public Overloads Sub AddtblClientRow(ByVal row As tblClientRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Public Class tblClientRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientRow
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

    Partial Public Class tblClientDepartmentDataTable
        Public Event tblClientDepartmentRowDeleted As tblClientDepartmentRowChangeEventHandler
        Public Overloads Sub AddtblClientDepartmentRow(ByVal row As tblClientDepartmentRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByClientID(ByVal ClientID As String) As tblClientDepartmentRow
            Return CType(Me.Rows.Find(New Object() {ClientID}), tblClientDepartmentRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblClientDepartmentDataTable = CType(MyBase.Clone, tblClientDepartmentDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblClientDepartmentDataTable
        End Function
        Friend Sub InitVars()
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnDepartmentCode = MyBase.Columns("DepartmentCode")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnCreatedby = MyBase.Columns("Createdby")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnUpdatedby = MyBase.Columns("Updatedby")
        End Sub
        Private Sub InitClass()
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnDepartmentCode = MyBase.Columns.Add("DepartmentCode", GetType(String))
            Me.columnDateCreated = MyBase.Columns.Add("DateCreated", GetType(Date))
            Me.columnCreatedby = MyBase.Columns.Add("Createdby", GetType(String))
            Me.columnLastUpdated = MyBase.Columns.Add("LastUpdated", GetType(Date))
            Me.columnUpdatedby = MyBase.Columns.Add("Updatedby", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnClientID}, True))
        End Sub
        Public Function NewtblClientDepartmentRow() As tblClientDepartmentRow
            Return CType(Me.NewRow, tblClientDepartmentRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblClientDepartmentRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClientDepartmentRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblClientDepartmentRowChanged(Me, New tblClientDepartmentRowChangeEvent(CType(e.Row, tblClientDepartmentRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblClientDepartmentRowChanging(Me, New tblClientDepartmentRowChangeEvent(CType(e.Row, tblClientDepartmentRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblClientDepartmentRowDeleted(Me, New tblClientDepartmentRowChangeEvent(CType(e.Row, tblClientDepartmentRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblClientDepartmentRowDeleting(Me, New tblClientDepartmentRowChangeEvent(CType(e.Row, tblClientDepartmentRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblClientDepartmentRow
        Inherits DataRow
        Private tabletblClientDepartment As tblClientDepartmentDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientDepartment = CType(Me.Table, tblClientDepartmentDataTable)
        End Sub
    End Class

    Public Class tblClientDepartmentRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientDepartmentRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientDepartmentRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientDepartmentRow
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

    Partial Public Class tblCompanyDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCompany"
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
        Public ReadOnly Property AccountNameColumn() As DataColumn
            Get
                Return Me.columnAccountName
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCompanyRow
            Get
                Return CType(Me.Rows(index), tblCompanyRow)
            End Get
        End Property
        Public Event tblCompanyRowChanging As tblCompanyRowChangeEventHandler
        Public Event tblCompanyRowChanged As tblCompanyRowChangeEventHandler
        Public Event tblCompanyRowDeleting As tblCompanyRowChangeEventHandler
    End Class

    Partial Public Class tblCompanyRow
        Inherits DataRow
        Private tabletblCompany As tblCompanyDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCompany = CType(Me.Table, tblCompanyDataTable)
        End Sub
        Public Function IsCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblCompany.CurrencyCodeColumn)
        End Function
        Public Function IsAccountNameNull() As Boolean
            Return Me.IsNull(Me.tabletblCompany.AccountNameColumn)
        End Function
    End Class

    Public Class tblCompanyRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCompanyRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCompanyRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCompanyRow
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

    Partial Public Class tblContactDataTable
        Public Event tblContactRowDeleting As tblContactRowChangeEventHandler
        Public Event tblContactRowDeleted As tblContactRowChangeEventHandler
        Public Overloads Sub AddtblContactRow(ByVal row As tblContactRow)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblContactDataTable = CType(MyBase.Clone, tblContactDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblContactDataTable
        End Function
        Friend Sub InitVars()
            Me.columnContactNo = MyBase.Columns("ContactNo")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnFirstname = MyBase.Columns("Firstname")
            Me.columnLastname = MyBase.Columns("Lastname")
            Me.columnAltFirstname = MyBase.Columns("AltFirstname")
            Me.columnAltLastname = MyBase.Columns("AltLastname")
            Me.columnContactPhone = MyBase.Columns("ContactPhone")
            Me.columnContactMobile = MyBase.Columns("ContactMobile")
            Me.columnContactEmail = MyBase.Columns("ContactEmail")
            Me.columnHottdeskID = MyBase.Columns("HottdeskID")
            Me.columnWorkSmartID = MyBase.Columns("WorkSmartID")
            Me.columnPrimaryContact = MyBase.Columns("PrimaryContact")
            Me.columnExtension = MyBase.Columns("Extension")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnUMS = MyBase.Columns("UMS")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnPositionTitle = MyBase.Columns("PositionTitle")
        End Sub
        Private Sub InitClass()
            Me.columnContactNo = MyBase.Columns.Add("ContactNo", GetType(Integer))
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnFirstname = MyBase.Columns.Add("Firstname", GetType(String))
            Me.columnLastname = MyBase.Columns.Add("Lastname", GetType(String))
            Me.columnAltFirstname = MyBase.Columns.Add("AltFirstname", GetType(String))
            Me.columnAltLastname = MyBase.Columns.Add("AltLastname", GetType(String))
            Me.columnContactPhone = MyBase.Columns.Add("ContactPhone", GetType(String))
            Me.columnContactMobile = MyBase.Columns.Add("ContactMobile", GetType(String))
            Me.columnContactEmail = MyBase.Columns.Add("ContactEmail", GetType(String))
            Me.columnHottdeskID = MyBase.Columns.Add("HottdeskID", GetType(String))
            Me.columnWorkSmartID = MyBase.Columns.Add("WorkSmartID", GetType(Integer))
            Me.columnPrimaryContact = MyBase.Columns.Add("PrimaryContact", GetType(Boolean))
            Me.columnExtension = MyBase.Columns.Add("Extension", GetType(String))
            Me.columnNote = MyBase.Columns.Add("Note", GetType(String))
            Me.columnUMS = MyBase.Columns.Add("UMS", GetType(String))
            Me.columnTitle = MyBase.Columns.Add("Title", GetType(String))
            Me.columnPositionTitle = MyBase.Columns.Add("PositionTitle", GetType(String))
        End Sub
        Public Function NewtblContactRow() As tblContactRow
            Return CType(Me.NewRow, tblContactRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblContactRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblContactRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblContactRowChanged(Me, New tblContactRowChangeEvent(CType(e.Row, tblContactRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblContactRowChanging(Me, New tblContactRowChangeEvent(CType(e.Row, tblContactRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblContactRowDeleted(Me, New tblContactRowChangeEvent(CType(e.Row, tblContactRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblContactRowDeleting(Me, New tblContactRowChangeEvent(CType(e.Row, tblContactRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblContactRow
        Inherits DataRow
        Private tabletblContact As tblContactDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblContact = CType(Me.Table, tblContactDataTable)
        End Sub
    End Class

    Public Class tblContactRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblContactRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblContactRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblContactRow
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

    Partial Public Class tblCreditNoteDataTable
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblCreditNoteRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCreditNoteRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCreditNoteRowChanged(Me, New tblCreditNoteRowChangeEvent(CType(e.Row, tblCreditNoteRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCreditNoteRowChanging(Me, New tblCreditNoteRowChangeEvent(CType(e.Row, tblCreditNoteRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCreditNoteRowDeleted(Me, New tblCreditNoteRowChangeEvent(CType(e.Row, tblCreditNoteRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCreditNoteRowDeleting(Me, New tblCreditNoteRowChangeEvent(CType(e.Row, tblCreditNoteRow), e.Action))
        End Sub
        Public Sub RemovetblCreditNoteRow(ByVal row As tblCreditNoteRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblCreditNoteRow
        Inherits DataRow
        Private tabletblCreditNote As tblCreditNoteDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCreditNote = CType(Me.Table, tblCreditNoteDataTable)
        End Sub
        Public Property CreditNoteID() As Integer
            Get
                Return CType(Me(Me.tabletblCreditNote.CreditNoteIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblCreditNote.CreditNoteIDColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblCreditNote.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblCreditNote.ClientIDColumn) = value
            End Set
        End Property
        Public Property ClientCode() As String
            Get
                Return CType(Me(Me.tabletblCreditNote.ClientCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblCreditNote.ClientCodeColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblCreditNote.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblCreditNote.SiteIDColumn) = value
            End Set
        End Property
        Public Property ActivityID() As String
            Get
                Return CType(Me(Me.tabletblCreditNote.ActivityIDColumn), String)
            End Get
            Set
                Me(Me.tabletblCreditNote.ActivityIDColumn) = value
            End Set
        End Property
        Public Property ActivityCode() As String
            Get
                Return CType(Me(Me.tabletblCreditNote.ActivityCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblCreditNote.ActivityCodeColumn) = value
            End Set
        End Property
        Public Property InvoiceID() As String
            Get
                Return CType(Me(Me.tabletblCreditNote.InvoiceIDColumn), String)
            End Get
            Set
                Me(Me.tabletblCreditNote.InvoiceIDColumn) = value
            End Set
        End Property
        Public Property InvoiceGroup() As String
            Get
                Return CType(Me(Me.tabletblCreditNote.InvoiceGroupColumn), String)
            End Get
            Set
                Me(Me.tabletblCreditNote.InvoiceGroupColumn) = value
            End Set
        End Property
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblCreditNote.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tabletblCreditNote.ItemIDColumn) = value
            End Set
        End Property
        Public Property ItemCode() As String
            Get
                Return CType(Me(Me.tabletblCreditNote.ItemCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblCreditNote.ItemCodeColumn) = value
            End Set
        End Property
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblCreditNote.PeriodCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblCreditNote.PeriodCodeColumn) = value
            End Set
        End Property
        Public Property TransDate() As Date
            Get
                Return CType(Me(Me.tabletblCreditNote.TransDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblCreditNote.TransDateColumn) = value
            End Set
        End Property
        Public Property NetAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblCreditNote.NetAmountColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblCreditNote.NetAmountColumn) = value
            End Set
        End Property
        Public Property Tax() As Decimal
            Get
                Return CType(Me(Me.tabletblCreditNote.TaxColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblCreditNote.TaxColumn) = value
            End Set
        End Property
        Public Property WithHeldTax() As Decimal
            Get
                Return CType(Me(Me.tabletblCreditNote.WithHeldTaxColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblCreditNote.WithHeldTaxColumn) = value
            End Set
        End Property
        Public Property Notes() As String
            Get
                Return CType(Me(Me.tabletblCreditNote.NotesColumn), String)
            End Get
            Set
                Me(Me.tabletblCreditNote.NotesColumn) = value
            End Set
        End Property
        Public Property Createdby() As String
            Get
                Return CType(Me(Me.tabletblCreditNote.CreatedbyColumn), String)
            End Get
            Set
                Me(Me.tabletblCreditNote.CreatedbyColumn) = value
            End Set
        End Property
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblCreditNote.DateCreatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblCreditNote.DateCreatedColumn) = value
            End Set
        End Property
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblCreditNote.UpdatedByColumn), String)
            End Get
            Set
                Me(Me.tabletblCreditNote.UpdatedByColumn) = value
            End Set
        End Property
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblCreditNote.LastUpdatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblCreditNote.LastUpdatedColumn) = value
            End Set
        End Property
        Public Property LoyaltyCredit() As Decimal
            Get
                Return CType(Me(Me.tabletblCreditNote.LoyaltyCreditColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblCreditNote.LoyaltyCreditColumn) = value
            End Set
        End Property
    End Class

    Public Class tblCreditNoteRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCreditNoteRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCreditNoteRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCreditNoteRow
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
    Partial Public Class tblCreditNoteAllocationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnCreditNoteID As DataColumn
        Private columnAllocatedAmt As DataColumn
        Private columnInvoiceNo As DataColumn
        Private columnPeriodCode As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCreditNoteAllocation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property CreditNoteIDColumn() As DataColumn
            Get
                Return Me.columnCreditNoteID
            End Get
        End Property
        Public ReadOnly Property AllocatedAmtColumn() As DataColumn
            Get
                Return Me.columnAllocatedAmt
            End Get
        End Property
        Public ReadOnly Property InvoiceNoColumn() As DataColumn
            Get
                Return Me.columnInvoiceNo
            End Get
        End Property
        Public ReadOnly Property PeriodCodeColumn() As DataColumn
            Get
                Return Me.columnPeriodCode
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCreditNoteAllocationRow
            Get
                Return CType(Me.Rows(index), tblCreditNoteAllocationRow)
            End Get
        End Property
        Public Event tblCreditNoteAllocationRowChanging As tblCreditNoteAllocationRowChangeEventHandler
        Public Event tblCreditNoteAllocationRowChanged As tblCreditNoteAllocationRowChangeEventHandler
        Public Event tblCreditNoteAllocationRowDeleting As tblCreditNoteAllocationRowChangeEventHandler
        Public Event tblCreditNoteAllocationRowDeleted As tblCreditNoteAllocationRowChangeEventHandler
        Public Overloads Sub AddtblCreditNoteAllocationRow(ByVal row As tblCreditNoteAllocationRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByCreditNoteIDPeriodCode(ByVal CreditNoteID As Integer, ByVal PeriodCode As String) As tblCreditNoteAllocationRow
            Return CType(Me.Rows.Find(New Object() {CreditNoteID, PeriodCode}), tblCreditNoteAllocationRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblCreditNoteAllocationDataTable = CType(MyBase.Clone, tblCreditNoteAllocationDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblCreditNoteAllocationDataTable
        End Function
        Friend Sub InitVars()
            Me.columnCreditNoteID = MyBase.Columns("CreditNoteID")
            Me.columnAllocatedAmt = MyBase.Columns("AllocatedAmt")
            Me.columnInvoiceNo = MyBase.Columns("InvoiceNo")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
        End Sub
        Private Sub InitClass()
            Me.columnCreditNoteID = MyBase.Columns.Add("CreditNoteID", GetType(Integer))
            Me.columnAllocatedAmt = MyBase.Columns.Add("AllocatedAmt", GetType(Decimal))
            Me.columnInvoiceNo = MyBase.Columns.Add("InvoiceNo", GetType(String))
            Me.columnPeriodCode = MyBase.Columns.Add("PeriodCode", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCreditNoteID, Me.columnPeriodCode}, True))
        End Sub
        Public Function NewtblCreditNoteAllocationRow() As tblCreditNoteAllocationRow
            Return CType(Me.NewRow, tblCreditNoteAllocationRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblCreditNoteAllocationRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCreditNoteAllocationRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCreditNoteAllocationRowChanged(Me, New tblCreditNoteAllocationRowChangeEvent(CType(e.Row, tblCreditNoteAllocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCreditNoteAllocationRowChanging(Me, New tblCreditNoteAllocationRowChangeEvent(CType(e.Row, tblCreditNoteAllocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCreditNoteAllocationRowDeleted(Me, New tblCreditNoteAllocationRowChangeEvent(CType(e.Row, tblCreditNoteAllocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCreditNoteAllocationRowDeleting(Me, New tblCreditNoteAllocationRowChangeEvent(CType(e.Row, tblCreditNoteAllocationRow), e.Action))
        End Sub
        Public Sub RemovetblCreditNoteAllocationRow(ByVal row As tblCreditNoteAllocationRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblCreditNoteAllocationRow
        Inherits DataRow
        Private tabletblCreditNoteAllocation As tblCreditNoteAllocationDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCreditNoteAllocation = CType(Me.Table, tblCreditNoteAllocationDataTable)
        End Sub
        Public Property CreditNoteID() As Integer
            Get
                Return CType(Me(Me.tabletblCreditNoteAllocation.CreditNoteIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblCreditNoteAllocation.CreditNoteIDColumn) = value
            End Set
        End Property
        Public Property AllocatedAmt() As Decimal
            Get
                Return CType(Me(Me.tabletblCreditNoteAllocation.AllocatedAmtColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblCreditNoteAllocation.AllocatedAmtColumn) = value
            End Set
        End Property
        Public Property InvoiceNo() As String
            Get
                Return CType(Me(Me.tabletblCreditNoteAllocation.InvoiceNoColumn), String)
            End Get
            Set
                Me(Me.tabletblCreditNoteAllocation.InvoiceNoColumn) = value
            End Set
        End Property
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblCreditNoteAllocation.PeriodCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblCreditNoteAllocation.PeriodCodeColumn) = value
            End Set
        End Property
    End Class

    Public Class tblCreditNoteAllocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCreditNoteAllocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCreditNoteAllocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCreditNoteAllocationRow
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

    Partial Public Class tblDepartmentRow
        Inherits DataRow
        Private tabletblDepartment As tblDepartmentDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDepartment = CType(Me.Table, tblDepartmentDataTable)
        End Sub
    End Class

    Public Class tblDepartmentRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblDepartmentRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblDepartmentRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblDepartmentRow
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

    Partial Public Class tblExtensionRow
        Inherits DataRow
        Private tabletblExtension As tblExtensionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtension = CType(Me.Table, tblExtensionDataTable)
        End Sub
    End Class

    Public Class tblExtensionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblExtensionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblExtensionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblExtensionRow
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

    Partial Public Class tblExtensionAllocationDataTable
        Implements Global.System.Collections.IEnumerable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblExtensionAllocation"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblExtensionAllocationRow
            Get
                Return CType(Me.Rows(index), tblExtensionAllocationRow)
            End Get
        End Property
        Public Event tblExtensionAllocationRowChanging As tblExtensionAllocationRowChangeEventHandler
        Public Event tblExtensionAllocationRowChanged As tblExtensionAllocationRowChangeEventHandler
        Public Event tblExtensionAllocationRowDeleting As tblExtensionAllocationRowChangeEventHandler
        Public Event tblExtensionAllocationRowDeleted As tblExtensionAllocationRowChangeEventHandler
        Public Overloads Sub AddtblExtensionAllocationRow(ByVal row As tblExtensionAllocationRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByExtensionRefNo(ByVal ExtensionRefNo As Integer) As tblExtensionAllocationRow
            Return CType(Me.Rows.Find(New Object() {ExtensionRefNo}), tblExtensionAllocationRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblExtensionAllocationDataTable = CType(MyBase.Clone, tblExtensionAllocationDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblExtensionAllocationDataTable
        End Function
        Friend Sub InitVars()
            Me.columnExtension = MyBase.Columns("Extension")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnExtensionRefNo = MyBase.Columns("ExtensionRefNo")
            Me.columnContactNo = MyBase.Columns("ContactNo")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnClientCode = MyBase.Columns("ClientCode")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnListPrice = MyBase.Columns("ListPrice")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEnddate = MyBase.Columns("Enddate")
            Me.columnIsIntercept = MyBase.Columns("IsIntercept")
            Me.columnOrgID = MyBase.Columns("OrgID")
            Me.columnChargeUnit = MyBase.Columns("ChargeUnit")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnUpdatedBy = MyBase.Columns("UpdatedBy")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnReverseProrata = MyBase.Columns("ReverseProrata")
            Me.columnProrataPaid = MyBase.Columns("ProrataPaid")
            Me.columnTerminated = MyBase.Columns("Terminated")
            Me.columnLastDateBilled = MyBase.Columns("LastDateBilled")
            Me.columnAcceptMarkup = MyBase.Columns("AcceptMarkup")
            Me.columnIsObretroConnect = MyBase.Columns("IsObretroConnect")
            Me.columnIsFax = MyBase.Columns("IsFax")
        End Sub
    End Class

    Partial Public Class tblExtensionAllocationRow
        Inherits DataRow
        Private tabletblExtensionAllocation As tblExtensionAllocationDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionAllocation = CType(Me.Table, tblExtensionAllocationDataTable)
        End Sub
    End Class

    Public Class tblExtensionAllocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblExtensionAllocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblExtensionAllocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblExtensionAllocationRow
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

    Partial Public Class tblExtensionDivertRow
        Inherits DataRow
        Private tabletblExtensionDivert As tblExtensionDivertDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionDivert = CType(Me.Table, tblExtensionDivertDataTable)
        End Sub
    End Class

    Public Class tblExtensionDivertRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblExtensionDivertRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblExtensionDivertRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblExtensionDivertRow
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

    Partial Public Class tblInvoiceGroupRow
        Inherits DataRow
        Private tabletblInvoiceGroup As tblInvoiceGroupDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblInvoiceGroup = CType(Me.Table, tblInvoiceGroupDataTable)
        End Sub
    End Class

    Public Class tblInvoiceGroupRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblInvoiceGroupRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblInvoiceGroupRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblInvoiceGroupRow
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

    Partial Public Class tblItemMasterDataTable
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblItemMasterRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblItemMasterRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblItemMasterRowChanged(Me, New tblItemMasterRowChangeEvent(CType(e.Row, tblItemMasterRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblItemMasterRowChanging(Me, New tblItemMasterRowChangeEvent(CType(e.Row, tblItemMasterRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblItemMasterRowDeleted(Me, New tblItemMasterRowChangeEvent(CType(e.Row, tblItemMasterRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblItemMasterRowDeleting(Me, New tblItemMasterRowChangeEvent(CType(e.Row, tblItemMasterRow), e.Action))
        End Sub
        Public Sub RemovetblItemMasterRow(ByVal row As tblItemMasterRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblItemMasterRow
        Inherits DataRow
        Private tabletblItemMaster As tblItemMasterDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblItemMaster = CType(Me.Table, tblItemMasterDataTable)
        End Sub
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblItemMaster.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tabletblItemMaster.ItemIDColumn) = value
            End Set
        End Property
        Public Property ItemCode() As String
            Get
                Return CType(Me(Me.tabletblItemMaster.ItemCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblItemMaster.ItemCodeColumn) = value
            End Set
        End Property
        Public Property ItemName() As String
            Get
                Return CType(Me(Me.tabletblItemMaster.ItemNameColumn), String)
            End Get
            Set
                Me(Me.tabletblItemMaster.ItemNameColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblItemMaster.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblItemMaster.DescriptionColumn) = value
            End Set
        End Property
        Public Property ActivityID() As String
            Get
                Return CType(Me(Me.tabletblItemMaster.ActivityIDColumn), String)
            End Get
            Set
                Me(Me.tabletblItemMaster.ActivityIDColumn) = value
            End Set
        End Property
        Public Property ChargeType() As Integer
            Get
                Return CType(Me(Me.tabletblItemMaster.ChargeTypeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblItemMaster.ChargeTypeColumn) = value
            End Set
        End Property
        Public Property ItemType() As Integer
            Get
                Return CType(Me(Me.tabletblItemMaster.ItemTypeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblItemMaster.ItemTypeColumn) = value
            End Set
        End Property
        Public Property Discount() As Boolean
            Get
                Return CType(Me(Me.tabletblItemMaster.DiscountColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblItemMaster.DiscountColumn) = value
            End Set
        End Property
        Public Property TaskTimer() As Boolean
            Get
                Return CType(Me(Me.tabletblItemMaster.TaskTimerColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblItemMaster.TaskTimerColumn) = value
            End Set
        End Property
        Public Property LoyaltyCredit() As Boolean
            Get
                Return CType(Me(Me.tabletblItemMaster.LoyaltyCreditColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblItemMaster.LoyaltyCreditColumn) = value
            End Set
        End Property
    End Class

    Public Class tblItemMasterRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblItemMasterRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblItemMasterRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblItemMasterRow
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
    Partial Public Class tblLocationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnAltDescription As DataColumn
        Private columnProxyURL As DataColumn
        Private columnLocationCode As DataColumn
        Private columnDescription As DataColumn
        Private columnCityCode As DataColumn
        Private columnDefaultChargePerMin As DataColumn
        Private columnDefaultChargePerMB As DataColumn
        Private columnComplementary As DataColumn
        Private columnChargeType As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblLocation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property AltDescriptionColumn() As DataColumn
            Get
                Return Me.columnAltDescription
            End Get
        End Property
        Public ReadOnly Property ProxyURLColumn() As DataColumn
            Get
                Return Me.columnProxyURL
            End Get
        End Property
        Public ReadOnly Property LocationCodeColumn() As DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property CityCodeColumn() As DataColumn
            Get
                Return Me.columnCityCode
            End Get
        End Property
        Public ReadOnly Property DefaultChargePerMinColumn() As DataColumn
            Get
                Return Me.columnDefaultChargePerMin
            End Get
        End Property
        Public ReadOnly Property DefaultChargePerMBColumn() As DataColumn
            Get
                Return Me.columnDefaultChargePerMB
            End Get
        End Property
        Public ReadOnly Property ComplementaryColumn() As DataColumn
            Get
                Return Me.columnComplementary
            End Get
        End Property
        Public ReadOnly Property ChargeTypeColumn() As DataColumn
            Get
                Return Me.columnChargeType
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblLocationRow
            Get
                Return CType(Me.Rows(index), tblLocationRow)
            End Get
        End Property
        Public Event tblLocationRowChanging As tblLocationRowChangeEventHandler
        Public Event tblLocationRowChanged As tblLocationRowChangeEventHandler
        Public Event tblLocationRowDeleting As tblLocationRowChangeEventHandler
        Public Event tblLocationRowDeleted As tblLocationRowChangeEventHandler
        Public Overloads Sub AddtblLocationRow(ByVal row As tblLocationRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByLocationCode(ByVal LocationCode As String) As tblLocationRow
            Return CType(Me.Rows.Find(New Object() {LocationCode}), tblLocationRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblLocationDataTable = CType(MyBase.Clone, tblLocationDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblLocationDataTable
        End Function
        Friend Sub InitVars()
            Me.columnAltDescription = MyBase.Columns("AltDescription")
            Me.columnProxyURL = MyBase.Columns("ProxyURL")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCityCode = MyBase.Columns("CityCode")
            Me.columnDefaultChargePerMin = MyBase.Columns("DefaultChargePerMin")
            Me.columnDefaultChargePerMB = MyBase.Columns("DefaultChargePerMB")
            Me.columnComplementary = MyBase.Columns("Complementary")
            Me.columnChargeType = MyBase.Columns("ChargeType")
        End Sub
        Private Sub InitClass()
            Me.columnAltDescription = MyBase.Columns.Add("AltDescription", GetType(String))
            Me.columnProxyURL = MyBase.Columns.Add("ProxyURL", GetType(String))
            Me.columnLocationCode = MyBase.Columns.Add("LocationCode", GetType(String))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
            Me.columnCityCode = MyBase.Columns.Add("CityCode", GetType(String))
            Me.columnDefaultChargePerMin = MyBase.Columns.Add("DefaultChargePerMin", GetType(Decimal))
            Me.columnDefaultChargePerMB = MyBase.Columns.Add("DefaultChargePerMB", GetType(Decimal))
            Me.columnComplementary = MyBase.Columns.Add("Complementary", GetType(Integer))
            Me.columnChargeType = MyBase.Columns.Add("ChargeType", GetType(Integer))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnLocationCode}, True))
        End Sub
        Public Function NewtblLocationRow() As tblLocationRow
            Return CType(Me.NewRow, tblLocationRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblLocationRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblLocationRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblLocationRowChanged(Me, New tblLocationRowChangeEvent(CType(e.Row, tblLocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblLocationRowChanging(Me, New tblLocationRowChangeEvent(CType(e.Row, tblLocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblLocationRowDeleted(Me, New tblLocationRowChangeEvent(CType(e.Row, tblLocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblLocationRowDeleting(Me, New tblLocationRowChangeEvent(CType(e.Row, tblLocationRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblLocationRow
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

    Partial Public Class tblSiteDataTable
        Private columnSiteID As DataColumn
        Private columnSiteName As DataColumn
        Private columnAltSiteName As DataColumn
        Private columnDescription As DataColumn
        Private columnAltDescription As DataColumn
        Private columnPhone As DataColumn
        Private columnFax As DataColumn
        Private columnWebPage As DataColumn
        Private columnEmail As DataColumn
        Private columnLocationCode As DataColumn
        Private columnSiteType As DataColumn
        Private columnAddressLine1 As DataColumn
        Private columnAddressLine2 As DataColumn
        Private columnAddressLine3 As DataColumn
        Private columnAltAddressLine1 As DataColumn
        Private columnAltAddressLine2 As DataColumn
        Private columnAltAddressLine3 As DataColumn
        Private columnPostCode As DataColumn
        Private columnCompanyID As DataColumn
        Private columnHottdeskCode As DataColumn
        Private columnTaxOnTotal As DataColumn
        Private columnTaxRate As DataColumn
        Private columnAccountName As DataColumn
        Private columnAltAccountName As DataColumn
        Private columnBranchName As DataColumn
        Private columnAltBranchName As DataColumn
        Private columnBranchNumber As DataColumn
        Private columnAccountType As DataColumn
        Private columnAltAccountType As DataColumn
        Private columnBSBNumber As DataColumn
        Private columnAccountNo As DataColumn
        Private columnSwiftCode As DataColumn
        Private columnObretroSpace As DataColumn
        Private columnCommonSpace As DataColumn
        Private columnBankName As DataColumn
        Private columnAltBankName As DataColumn
        Private columnCallBilling As DataColumn
        Private columnInternetBilling As DataColumn
        Private columnAccountSummary As DataColumn
        Private columnCallBillingLimit As DataColumn
        Private columnInternetBillingLimit As DataColumn
        Private columnHottdeskVersion As DataColumn
        Private columnMerchantID As DataColumn
        Private columnTerminalID As DataColumn
        Private columnInvoiceNote As DataColumn
        Private columnAltInvoiceNote As DataColumn
        Private columnReportType As DataColumn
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
        Public ReadOnly Property HottdeskVersionColumn() As DataColumn
            Get
                Return Me.columnHottdeskVersion
            End Get
        End Property
        Public ReadOnly Property MerchantIDColumn() As DataColumn
            Get
                Return Me.columnMerchantID
            End Get
        End Property
        Public ReadOnly Property TerminalIDColumn() As DataColumn
            Get
                Return Me.columnTerminalID
            End Get
        End Property
        Public ReadOnly Property InvoiceNoteColumn() As DataColumn
            Get
                Return Me.columnInvoiceNote
            End Get
        End Property
        Public ReadOnly Property AltInvoiceNoteColumn() As DataColumn
            Get
                Return Me.columnAltInvoiceNote
            End Get
        End Property
        Public ReadOnly Property ReportTypeColumn() As DataColumn
            Get
                Return Me.columnReportType
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSiteRow
            Get
                Return CType(Me.Rows(index), tblSiteRow)
            End Get
        End Property
        Public Event tblSiteRowChanging As tblSiteRowChangeEventHandler
        Public Event tblSiteRowChanged As tblSiteRowChangeEventHandler
        Public Event tblSiteRowDeleting As tblSiteRowChangeEventHandler
        Public Event tblSiteRowDeleted As tblSiteRowChangeEventHandler
        Public Overloads Sub AddtblSiteRow(ByVal row As tblSiteRow)
            Me.Rows.Add(row)
        End Sub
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
        Public Property HottdeskVersion() As Decimal
            Get
                Return CType(Me(Me.tabletblSite.HottdeskVersionColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblSite.HottdeskVersionColumn) = value
            End Set
        End Property
        Public Property MerchantID() As String
            Get
                Return CType(Me(Me.tabletblSite.MerchantIDColumn), String)
            End Get
            Set
                Me(Me.tabletblSite.MerchantIDColumn) = value
            End Set
        End Property
        Public Property TerminalID() As String
            Get
                Return CType(Me(Me.tabletblSite.TerminalIDColumn), String)
            End Get
            Set
                Me(Me.tabletblSite.TerminalIDColumn) = value
            End Set
        End Property
        Public Property InvoiceNote() As String
            Get
                Return CType(Me(Me.tabletblSite.InvoiceNoteColumn), String)
            End Get
            Set
                Me(Me.tabletblSite.InvoiceNoteColumn) = value
            End Set
        End Property
        Public Property AltInvoiceNote() As String
            Get
                Return CType(Me(Me.tabletblSite.AltInvoiceNoteColumn), String)
            End Get
            Set
                Me(Me.tabletblSite.AltInvoiceNoteColumn) = value
            End Set
        End Property
        Public Property ReportType() As Integer
            Get
                Return CType(Me(Me.tabletblSite.ReportTypeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblSite.ReportTypeColumn) = value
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

    Partial Public Class tblTaxRow
        Inherits DataRow
        Private tabletblTax As tblTaxDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTax = CType(Me.Table, tblTaxDataTable)
        End Sub
    End Class

    Public Class tblTaxRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblTaxRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblTaxRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblTaxRow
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

    Partial Public Class tblTaxRateRow
        Inherits DataRow
        Private tabletblTaxRate As tblTaxRateDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTaxRate = CType(Me.Table, tblTaxRateDataTable)
        End Sub
    End Class

    Public Class tblTaxRateRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblTaxRateRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblTaxRateRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblTaxRateRow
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
