Imports OTIISDBLib.ProposedTenancyDataSetTableAdapters

''' <summary>
''' A proposed tenancy (the tenancy agreement offered to a prospect): its tblProposedTenancy row
''' and, in the same ProposedTenancyDataSet, its head office, guarantor, bank details, deal,
''' commercial references, suites with their rent allocations and initial invoice. Read and
''' written through the ProposedTenancyDataSet table adapters.
''' </summary>
Partial Public Class ProposedTenancy

    Private ReadOnly Property Data() As ProposedTenancyDataSet
        Get
            ' The dataset that owns the tenancy row. CreateNew and Load both put the row in a
            ' ProposedTenancyDataSet, and every part (head office, bank, deal, references, suites,
            ' allocations, invoice and its items) lives in a table of that same dataset, so all
            ' part accessors below reach their rows through here.
            Return CType(_Row.Table.DataSet, ProposedTenancyDataSet)
        End Get
    End Property

    ''' <summary>A new proposal of the prospect at the site.</summary>
    Friend Shared Function CreateNew(ByVal ProspectID As Integer, ByVal SiteID As String, ByVal LanguageID As Integer) As ProposedTenancy
        ' One dataset per proposal: the part tables hold only this proposal's rows, which is what
        ' lets Part take the first row of a table and the collection methods select without a
        ' filter.
        Dim ds As New ProposedTenancyDataSet
        ' Constraint checking is off so that rows can be added to the dataset's tables without
        ' their unique and relation constraints being checked while the proposal is built up.
        ds.EnforceConstraints = False
        Dim r As DataRow = ds.tblProposedTenancy.NewRow()
        r("ProspectID") = ProspectID
        r("SiteID") = SiteID
        r("LanguageID") = LanguageID
        ' Start and move-in dates default to today's date; the caller changes them as needed.
        r("StartDate") = Today
        r("MoveInDate") = Today
        ds.tblProposedTenancy.Rows.Add(r)
        ' Nothing is written yet: the row stays Added until SaveThisProposedTenancy, which writes
        ' it first and then stamps the saved number onto every part.
        Return New ProposedTenancy(r)
    End Function

    ''' <summary>A saved proposal with all its parts.</summary>
    Friend Shared Function Load(ByVal TenancyProposalNo As Integer) As ProposedTenancy
        ' All tables are filled by the same proposal number into one dataset, so each part table
        ' holds only this proposal's rows.
        Dim ds As New ProposedTenancyDataSet
        ' Off while filling, so the tables can be filled one by one without their constraints
        ' being checked against each other.
        ds.EnforceConstraints = False
        Call New tblProposedTenancyTableAdapter().FillByTenancyProposalNo(ds.tblProposedTenancy, TenancyProposalNo)
        Call New tblProposedTenancyHOAddressTableAdapter().FillByTenancyProposalNo(ds.tblProposedTenancyHOAddress, TenancyProposalNo)
        Call New tblProposedTenancyGuarantorTableAdapter().FillByTenancyProposalNo(ds.tblProposedTenancyGuarantor, TenancyProposalNo)
        Call New tblProposedTenancyBankDetailTableAdapter().FillByTenancyProposalNo(ds.tblProposedTenancyBankDetail, TenancyProposalNo)
        Call New tblProposedTenancyDealTableAdapter().FillByTenancyProposalNo(ds.tblProposedTenancyDeal, TenancyProposalNo)
        Call New tblProposedTenancyCommercialReferenceTableAdapter().FillByTenancyProposalNo(ds.tblProposedTenancyCommercialReference, TenancyProposalNo)
        Call New tblProposedTenancySuiteTableAdapter().FillByTenancyProposalNo(ds.tblProposedTenancySuite, TenancyProposalNo)
        Call New tblProposedTenancySuiteAllocationTableAdapter().FillByTenancyProposalNo(ds.tblProposedTenancySuiteAllocation, TenancyProposalNo)
        Call New tblProposedTenancyInvoiceTableAdapter().FillByTenancyProposalNo(ds.tblProposedTenancyInvoice, TenancyProposalNo)
        Call New tblProposedTenancyInvoiceItemTableAdapter().FillByTenancyProposalNo(ds.tblProposedTenancyInvoiceItem, TenancyProposalNo)
        ' An unknown number gives Nothing, after all the fills have run.
        If ds.tblProposedTenancy.Rows.Count = 0 Then Return Nothing
        Return New ProposedTenancy(ds.tblProposedTenancy.Rows(0))
    End Function

    ''' <summary>The one row of a part of the proposal, made when missing.</summary>
    Private Function Part(ByVal TableName As String) As DataRow
        ' Part gives single-row parts (head office, guarantor, bank, deal, invoice) their row,
        ' creating it on first use.
        Dim t As DataTable = Data.Tables(TableName)
        ' Select() with no arguments skips deleted rows; since the table holds only this
        ' proposal's rows, the first current row is the part.
        Dim rows As DataRow() = t.Select()
        If rows.Length > 0 Then Return rows(0)
        ' When missing, a row keyed to this tenancy is added, so even reading a part (for example
        ' BankName) adds a row, and the next save inserts it.
        Dim r As DataRow = t.NewRow()
        r("TenancyProposalNo") = _Row("TenancyProposalNo")
        t.Rows.Add(r)
        Return r
    End Function

    ''' <summary>
    ''' Bank reads a bank-detail column as text, with a null column read as an empty string. For
    ''' example, a proposal with no bank row gets an empty one from Part, and BankName then returns
    ''' "".
    ''' </summary>
    Private Function Bank(ByVal Column As String) As String
        Dim r As DataRow = Part("tblProposedTenancyBankDetail")
        If r.IsNull(Column) Then Return String.Empty
        Return CStr(r(Column))
    End Function

    Friend Property ProposalNo() As Integer
        Get
            Return [Get]("ProposalNo")
        End Get
        Set(ByVal Value As Integer)
            [Set]("ProposalNo", Value)
        End Set
    End Property

    Public ReadOnly Property LanguageCode() As Integer
        Get
            Return [Get]("LanguageID")
        End Get
    End Property

    ''' <summary>
    ''' Kept in the VisitorsChair column.
    ''' </summary>
    Public Property VisitorsChar() As Integer
        Get
            Return [Get]("VisitorsChair")
        End Get
        Set(ByVal Value As Integer)
            [Set]("VisitorsChair", Value)
        End Set
    End Property

    ''' <summary>
    ''' Each call makes a new wrapper over the same row, so edits through one wrapper are seen
    ''' through any other; the head-office row is created by Part if missing.
    ''' </summary>
    Public ReadOnly Property HeadOffice() As ProposedTenancyHeadOffice
        Get
            Return New ProposedTenancyHeadOffice(Part("tblProposedTenancyHOAddress"))
        End Get
    End Property

    ''' <summary>
    ''' A new wrapper on each call over the single guarantor row, which Part creates if missing.
    ''' </summary>
    Public ReadOnly Property Guarantor() As ProposedTenancyGuarantor
        Get
            Return New ProposedTenancyGuarantor(Part("tblProposedTenancyGuarantor"))
        End Get
    End Property

    ''' <summary>
    ''' A new wrapper on each call over the single deal row; FirstTerm, SecondTerm and ThirdTerm
    ''' read through it too, so reading them can create the deal row.
    ''' </summary>
    Public ReadOnly Property Deal() As ProposedTenancyDeal
        Get
            Return New ProposedTenancyDeal(Part("tblProposedTenancyDeal"))
        End Get
    End Property

    ''' <summary>
    ''' A new wrapper on each call over the single invoice row; SaveThisProposedTenancy reads this
    ''' before anything else, so every saved proposal gets an invoice row.
    ''' </summary>
    Public ReadOnly Property InitialInvoice() As ProposedTenancyInovice
        Get
            Return New ProposedTenancyInovice(Part("tblProposedTenancyInvoice"))
        End Get
    End Property

    ''' <summary>
    ''' The three term properties read the deal's DiscountTerm1 to DiscountTerm3 through Deal.
    ''' </summary>
    Public ReadOnly Property FirstTerm() As Integer
        Get
            Return Deal.DiscountTerm1
        End Get
    End Property

    Public ReadOnly Property SecondTerm() As Integer
        Get
            Return Deal.DiscountTerm2
        End Get
    End Property

    Public ReadOnly Property ThirdTerm() As Integer
        Get
            Return Deal.DiscountTerm3
        End Get
    End Property

#Region "Bank details"

    ''' <summary>
    ''' Each bank setter goes through Part, so the first one set creates the bank-detail row; the
    ''' getters go through Bank and show a null as "".
    ''' </summary>
    Public Property BankName() As String
        Get
            Return Bank("BankName")
        End Get
        Set(ByVal Value As String)
            Part("tblProposedTenancyBankDetail")("BankName") = Value
        End Set
    End Property

    Public Property BranchNo() As String
        Get
            Return Bank("BranchNo")
        End Get
        Set(ByVal Value As String)
            Part("tblProposedTenancyBankDetail")("BranchNo") = Value
        End Set
    End Property

    Public Property AccountName() As String
        Get
            Return Bank("AccountName")
        End Get
        Set(ByVal Value As String)
            Part("tblProposedTenancyBankDetail")("AccountName") = Value
        End Set
    End Property

    Public Property AccountNo() As String
        Get
            Return Bank("AccountNo")
        End Get
        Set(ByVal Value As String)
            Part("tblProposedTenancyBankDetail")("AccountNo") = Value
        End Set
    End Property

    Public Property SwiftCode() As String
        Get
            Return Bank("SwiftCode")
        End Get
        Set(ByVal Value As String)
            Part("tblProposedTenancyBankDetail")("SwiftCode") = Value
        End Set
    End Property

    Public Property IBAN() As String
        Get
            Return Bank("IBAN")
        End Get
        Set(ByVal Value As String)
            Part("tblProposedTenancyBankDetail")("IBAN") = Value
        End Set
    End Property

    Public Property StartDateOfDebit() As Date
        Get
            If IsStartDateOfDebitNull() Then Return Today ' no direct debit: a date the wizard's picker shows unticked
            ' Reached only when the column holds a date.
            Return NullIf(Part("tblProposedTenancyBankDetail")("StartDateOfDebit"))
        End Get
        Set(ByVal Value As Date)
            Part("tblProposedTenancyBankDetail")("StartDateOfDebit") = Value
        End Set
    End Property

    ''' <summary>
    ''' Lets callers tell a stored start date from the getter's fallback to today's date, which
    ''' looks the same.
    ''' </summary>
    Public Function IsStartDateOfDebitNull() As Boolean
        Return Part("tblProposedTenancyBankDetail").IsNull("StartDateOfDebit")
    End Function

    ''' <summary>No direct debit: the start date is cleared.</summary>
    Public Sub SetNOStartDateofDebit()
        ' DBNull makes the column null, so IsStartDateOfDebitNull then returns True and the getter
        ' falls back to today's date.
        Part("tblProposedTenancyBankDetail")("StartDateOfDebit") = DBNull.Value
    End Sub

#End Region

#Region "Commercial references"

    Private Function ReferenceRows() As DataRow()
        ' The current references sorted by RefNo; deleted rows are left out, so after
        ' RemoveAllCommercialReference the count is 0.
        Return Data.tblProposedTenancyCommercialReference.Select("", "RefNo")
    End Function

    Public Sub AddCommercialReference(ByVal CompanyName As String, ByVal ContactName As String, ByVal ContactNumber As String)
        Dim r As DataRow = Data.tblProposedTenancyCommercialReference.NewRow()
        r("TenancyProposalNo") = _Row("TenancyProposalNo")
        ' Numbers run from 1 over the current references: with three present the new one gets 4,
        ' and after removing all the next gets 1. Deleted rows keep their old numbers only until
        ' the save, which drops them before inserting.
        r("RefNo") = ReferenceRows().Length + 1
        r("CompanyName") = CompanyName
        r("ContactName") = ContactName
        r("PhoneNo") = ContactNumber
        Data.tblProposedTenancyCommercialReference.Rows.Add(r)
    End Sub

    Public Sub RemoveAllCommercialReference()
        For Each r As DataRow In ReferenceRows()
            ' A row added since the last save is removed outright; a loaded row is only marked
            ' Deleted, so the save's delete-all then covers it.
            r.Delete()
        Next
    End Sub

    Public ReadOnly Property CommercialReferenceCount() As Integer
        Get
            ' Deleted references are not counted.
            Return ReferenceRows().Length
        End Get
    End Property

    ''' <summary>The reference numbered from 1.</summary>
    Public Function GetCommericalReference(ByVal No As Integer) As ProposedTenancyCommericalReference
        ' No runs from 1 to CommercialReferenceCount in RefNo order; 0 or a number above the count
        ' raises IndexOutOfRangeException.
        Return New ProposedTenancyCommericalReference(ReferenceRows()(No - 1))
    End Function

#End Region

#Region "Suites and rent"

    Public Function GetAllSelectedSuites() As ArrayList
        Dim l As New ArrayList
        ' Current suites in SuiteNo order, each wrapped over its own row.
        For Each r As DataRow In Data.tblProposedTenancySuite.Select("", "SuiteNo")
            l.Add(New ProposedTenancySuite(r))
        Next
        Return l
    End Function

    Public Function AddSuite(ByVal ListPrice As Decimal, ByVal Outgoing As Decimal, ByVal SuiteNo As Integer) As ProposedTenancySuite
        Dim r As DataRow = Data.tblProposedTenancySuite.NewRow()
        ' The row is stamped with the tenancy's number as it stands now; for a proposal not yet
        ' saved the save overwrites it with the saved number.
        r("TenancyProposalNo") = _Row("TenancyProposalNo")
        r("SuiteNo") = SuiteNo
        r("ListPrice") = ListPrice
        r("Outgoing") = Outgoing
        Data.tblProposedTenancySuite.Rows.Add(r)
        Return New ProposedTenancySuite(r)
    End Function

    ''' <summary>Removes the suites and their rent allocations.</summary>
    Public Sub RemoveAllSuite()
        ' The allocations go before the suites they belong to, the child rows before their
        ' parents.
        For Each r As DataRow In Data.tblProposedTenancySuiteAllocation.Select()
            r.Delete()
        Next
        For Each r As DataRow In Data.tblProposedTenancySuite.Select()
            r.Delete()
        Next
    End Sub

    Public Function GetAllSuiteAllocations() As ArrayList
        Dim l As New ArrayList
        ' Sorted by suite, then by start date within each suite.
        For Each r As DataRow In Data.tblProposedTenancySuiteAllocation.Select("", "SuiteNo, StartDate")
            l.Add(New ProposedTenancySuiteAllocation(r))
        Next
        Return l
    End Function

    ''' <summary>True when a rent allocation runs without end (the rent after the terms).</summary>
    Public ReadOnly Property HasOngoingTerm() As Boolean
        Get
            ' An allocation with a null end date is the open-ended rent that AddSuiteAllocation
            ' without an end date creates.
            Return Data.tblProposedTenancySuiteAllocation.Select("EndDate IS NULL").Length > 0
        End Get
    End Property

    ''' <summary>
    ''' The rent of the tenancy period by period, all suites together, for the agreement: each line
    ''' a period with its dates and monthly rent. The open-ended rent after the terms is shown only
    ''' with ShowRenewPlan.
    ''' </summary>
    Public Function GetSuiteAllocationsSummary(ByVal ShowRenewPlan As Boolean) As ArrayList
        ' The allocations of all suites are grouped by start date: starts sums the prices per
        ' start date in date order, and ends keeps the end date of the first allocation seen with
        ' that start.
        Dim l As New ArrayList
        Dim starts As New SortedDictionary(Of Date, Decimal)
        Dim ends As New Dictionary(Of Date, Object)
        For Each r As DataRow In Data.tblProposedTenancySuiteAllocation.Select()
            Dim d As Date = CDate(r("StartDate"))
            ' In a single-line If every statement after Then belongs to it, so both the total and
            ' the end date are set only when a start date is first met; later allocations with the
            ' same start add their price but keep that end.
            If Not starts.ContainsKey(d) Then starts(d) = 0 : ends(d) = r("EndDate")
            ' Example: suite 1 at 1000 from date A to B and 1200 from C on, suite 2 at 500 from A
            ' to B and 600 from C on, give A: 1500 ending B, and C: 1800 with no end.
            starts(d) += CDec(r("Price"))
        Next
        Dim i As Integer = 1
        For Each p As KeyValuePair(Of Date, Decimal) In starts
            ' A DBNull end marks the open-ended period; it is listed only with ShowRenewPlan and
            ' takes no period number.
            If ends(p.Key) Is DBNull.Value Then
                If ShowRenewPlan Then l.Add(New ProposedTenancyRentLine("From " & p.Key.ToShortDateString, p.Value, "Rent renewal"))
            Else
                ' Periods with an end are numbered from 1 in date order; in the example above the
                ' first line is "A - B" at 1500 as "Period 1", and with ShowRenewPlan "From C" at
                ' 1800 follows as "Rent renewal". Dates are written in the current culture's short
                ' format.
                l.Add(New ProposedTenancyRentLine(p.Key.ToShortDateString & " - " & CDate(ends(p.Key)).ToShortDateString, p.Value, "Period " & i))
                i += 1
            End If
        Next
        Return l
    End Function

    Public ReadOnly Property TotalListPrice() As Decimal
        Get
            ' SUM over no rows gives DBNull, which is read as 0; TotalOutgoing does the same.
            Dim o As Object = Data.tblProposedTenancySuite.Compute("SUM(ListPrice)", "")
            Return CDec(IIf(o Is DBNull.Value, 0D, o))
        End Get
    End Property

    Public ReadOnly Property TotalOutgoing() As Decimal
        Get
            Dim o As Object = Data.tblProposedTenancySuite.Compute("SUM(Outgoing)", "")
            Return CDec(IIf(o Is DBNull.Value, 0D, o))
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Writes the proposal: the tenancy first (a new one gets its number), then each part; the
    ''' references, suites, allocations and invoice lines replace those stored before.
    ''' </summary>
    Public Sub SaveThisProposedTenancy()
        ' The totals are worked out first so the invoice row is written with the totals of the
        ' current items; this also creates the invoice row if missing.
        InitialInvoice.UpdateTotals()
        Dim ds As ProposedTenancyDataSet = Data
        ' The tenancy row is written before any part so that a new proposal has its number before
        ' the parts are stamped with it.
        Call New tblProposedTenancyTableAdapter().Update(ds.tblProposedTenancy)
        ' The number the tenancy row holds after its update, which every part row must carry.
        Dim No As Integer = CInt(_Row("TenancyProposalNo"))
        For Each t As DataTable In ds.Tables
            ' Every table keyed by the proposal number except the tenancy itself; view_ tables are
            ' lists only and are left alone.
            If t.Columns.Contains("TenancyProposalNo") AndAlso Not t Is ds.tblProposedTenancy AndAlso Not t.TableName.StartsWith("view_") Then
                ' Deleted rows are left out, since their values cannot be read or set.
                For Each r As DataRow In t.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Unchanged)
                    ' Only rows with a different number are changed, so unchanged parts are not
                    ' marked Modified and written again for nothing.
                    If Not r("TenancyProposalNo").Equals(No) Then r("TenancyProposalNo") = No
                Next
            End If
        Next
        ' The single-row parts are written through their adapters: new rows inserted, changed rows
        ' updated.
        Call New tblProposedTenancyHOAddressTableAdapter().Update(ds.tblProposedTenancyHOAddress)
        Call New tblProposedTenancyGuarantorTableAdapter().Update(ds.tblProposedTenancyGuarantor)
        Call New tblProposedTenancyBankDetailTableAdapter().Update(ds.tblProposedTenancyBankDetail)
        Call New tblProposedTenancyDealTableAdapter().Update(ds.tblProposedTenancyDeal)
        Call New tblProposedTenancyInvoiceTableAdapter().Update(ds.tblProposedTenancyInvoice)
        ' The repeating parts are replaced: their stored rows are deleted by proposal number, then
        ' every current row is inserted again through AsNew.
        Call New tblProposedTenancyCommercialReferenceTableAdapter().DeleteAllProposedTenancyCommercialReferenceByTenancyProposalNo(No)
        Call New tblProposedTenancyCommercialReferenceTableAdapter().Update(AsNew(ds.tblProposedTenancyCommercialReference))
        ' Allocations are deleted before the suites and inserted after them, so the stored
        ' allocations always have their suite rows.
        Call New tblProposedTenancySuiteAllocationTableAdapter().DeleteAllProposedTenancySuiteAllocationByTenancyProposalNo(No)
        Call New tblProposedTenancySuiteTableAdapter().DeleteAllProposedTenancySuiteByTenancyProposalNo(No)
        Call New tblProposedTenancySuiteTableAdapter().Update(AsNew(ds.tblProposedTenancySuite))
        Call New tblProposedTenancySuiteAllocationTableAdapter().Update(AsNew(ds.tblProposedTenancySuiteAllocation))
        ' Invoice items are replaced the same way, after the invoice row itself has been written.
        Call New tblProposedTenancyInvoiceItemTableAdapter().DeleteAllProposedTenancyInvoiceItemByTenancyProposalNo(No)
        Call New tblProposedTenancyInvoiceItemTableAdapter().Update(AsNew(ds.tblProposedTenancyInvoiceItem))
        ' Everything now matches the database, so the next save starts from unchanged rows.
        ds.AcceptChanges()
    End Sub

    ''' <summary>The current rows of a table marked as new, to be inserted again.</summary>
    Private Shared Function AsNew(Of T As DataTable)(ByVal Table As T) As T
        ' AcceptChanges first: it drops deleted rows and makes the others Unchanged, and SetAdded
        ' works only on Unchanged rows. Example: two loaded references, both removed and one
        ' added, leave one row, which is then inserted.
        Table.AcceptChanges()
        For Each r As DataRow In Table.Rows
            ' Each remaining row is marked Added, so the adapter's Update inserts it even if it
            ' was loaded and never changed.
            r.SetAdded()
        Next
        Return Table
    End Function
End Class

''' <summary>A line of the rent schedule of a proposed tenancy, as the agreement preview lists it.</summary>
Public Class ProposedTenancyRentLine
    Private _Header As String
    Private _Price As Decimal
    Private _Description As String

    Friend Sub New(ByVal Header As String, ByVal Price As Decimal, ByVal Description As String)
        _Header = Header
        _Price = Price
        _Description = Description
    End Sub

    ''' <summary>
    ''' The period text of the line: "start - end" for a period, "From start" for the open-ended
    ''' rent.
    ''' </summary>
    Public ReadOnly Property PreviewProposedTenancyColHeader() As String
        Get
            Return _Header
        End Get
    End Property

    Public ReadOnly Property PreviewProposedTenancyColSpace() As String
        Get
            ' Always an empty string.
            Return String.Empty
        End Get
    End Property

    Public ReadOnly Property Price() As Decimal
        Get
            Return _Price
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return _Description
        End Get
    End Property
End Class

''' <summary>An address part of a proposal (head office, guarantor) with its common fields.</summary>
Public MustInherit Class ProposedTenancyAddress
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property CompanyName() As String
        Get
            Return GetStr("CompanyName")
        End Get
        Set(ByVal Value As String)
            [Set]("CompanyName", Value)
        End Set
    End Property

    Public Property AddressLine1() As String
        Get
            Return GetStr("AddressLine1")
        End Get
        Set(ByVal Value As String)
            [Set]("AddressLine1", Value)
        End Set
    End Property

    Public Property AddressLine2() As String
        Get
            Return GetStr("AddressLine2")
        End Get
        Set(ByVal Value As String)
            [Set]("AddressLine2", Value)
        End Set
    End Property

    Public Property AddressLine3() As String
        Get
            Return GetStr("AddressLine3")
        End Get
        Set(ByVal Value As String)
            [Set]("AddressLine3", Value)
        End Set
    End Property

    Public Property PostCode() As String
        Get
            Return GetStr("PostCode")
        End Get
        Set(ByVal Value As String)
            [Set]("PostCode", Value)
        End Set
    End Property

    Public Property PhoneNo() As String
        Get
            Return GetStr("PhoneNo")
        End Get
        Set(ByVal Value As String)
            [Set]("PhoneNo", Value)
        End Set
    End Property

    Public Property Email() As String
        Get
            Return GetStr("Email")
        End Get
        Set(ByVal Value As String)
            [Set]("Email", Value)
        End Set
    End Property
End Class

''' <summary>The tenant's head office (tblProposedTenancyHOAddress).</summary>
Public Class ProposedTenancyHeadOffice
    Inherits ProposedTenancyAddress

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property ContactName() As String
        Get
            Return GetStr("ContactName")
        End Get
        Set(ByVal Value As String)
            [Set]("ContactName", Value)
        End Set
    End Property
End Class

''' <summary>The guarantor of the tenancy and the identity document seen (tblProposedTenancyGuarantor).</summary>
Public Class ProposedTenancyGuarantor
    Inherits ProposedTenancyAddress

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property IDNumber() As String
        Get
            Return GetStr("IDNumber")
        End Get
        Set(ByVal Value As String)
            [Set]("IDNumber", Value)
        End Set
    End Property

    Public Property DateIssued() As Date
        Get
            Return [Get]("DateIssued")
        End Get
        Set(ByVal Value As Date)
            [Set]("DateIssued", Value)
        End Set
    End Property

    Public Property IssuingState() As String
        Get
            Return GetStr("IssuingState")
        End Get
        Set(ByVal Value As String)
            [Set]("IssuingState", Value)
        End Set
    End Property

    ''' <summary>
    ''' Stored as an integer; the setter converts the enum with CInt and the getter converts the
    ''' stored value back.
    ''' </summary>
    Public Property TypeOfID() As GuarantorDocumentType
        Get
            Return [Get]("TypeOfID")
        End Get
        Set(ByVal Value As GuarantorDocumentType)
            [Set]("TypeOfID", CInt(Value))
        End Set
    End Property
End Class

''' <summary>The rent deal of the tenancy: up to three discounted periods and the renewal plan (tblProposedTenancyDeal).</summary>
Public Class ProposedTenancyDeal
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property AuthCode() As String
        Get
            Return GetStr("AuthCode")
        End Get
        Set(ByVal Value As String)
            [Set]("AuthCode", Value)
        End Set
    End Property

    ''' <summary>
    ''' Kept in the deal's Comments column.
    ''' </summary>
    Public Property DealComments() As String
        Get
            Return GetStr("Comments")
        End Get
        Set(ByVal Value As String)
            [Set]("Comments", Value)
        End Set
    End Property

    Public Property DiscountTerm1() As Integer
        Get
            Return [Get]("DiscountTerm1")
        End Get
        Set(ByVal Value As Integer)
            [Set]("DiscountTerm1", Value)
        End Set
    End Property

    Public Property DiscountTerm2() As Integer
        Get
            Return [Get]("DiscountTerm2")
        End Get
        Set(ByVal Value As Integer)
            [Set]("DiscountTerm2", Value)
        End Set
    End Property

    Public Property DiscountTerm3() As Integer
        Get
            Return [Get]("DiscountTerm3")
        End Get
        Set(ByVal Value As Integer)
            [Set]("DiscountTerm3", Value)
        End Set
    End Property

    Public Property DiscountRate1() As Decimal
        Get
            Return [Get]("DiscountRate1")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("DiscountRate1", Value)
        End Set
    End Property

    Public Property DiscountRate2() As Decimal
        Get
            Return [Get]("DiscountRate2")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("DiscountRate2", Value)
        End Set
    End Property

    Public Property DiscountRate3() As Decimal
        Get
            Return [Get]("DiscountRate3")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("DiscountRate3", Value)
        End Set
    End Property

    ''' <summary>
    ''' Passed by callers as the flag of GetSuiteAllocationsSummary decides whether the open-ended
    ''' rent is listed.
    ''' </summary>
    Public Property ShowRenewPlan() As Boolean
        Get
            Return [Get]("ShowRenewPlan")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("ShowRenewPlan", Value)
        End Set
    End Property

    ''' <summary>1 rent up by Percentage, 2 rent as DealDefined, 3 up to list price, 4 up to feasibility price.</summary>
    Public Property RentRenewPlanCode() As Integer
        Get
            Return [Get]("RentRenewPlanCode")
        End Get
        Set(ByVal Value As Integer)
            [Set]("RentRenewPlanCode", Value)
        End Set
    End Property

    Public Property Percentage() As Decimal
        Get
            Return [Get]("Percentage")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("Percentage", Value)
        End Set
    End Property

    Public Property DealDefined() As Decimal
        Get
            Return [Get]("DealDefined")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("DealDefined", Value)
        End Set
    End Property
End Class

''' <summary>A commercial reference given by the tenant (tblProposedTenancyCommercialReference).</summary>
Public Class ProposedTenancyCommericalReference
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property CompanyName() As String
        Get
            Return GetStr("CompanyName")
        End Get
    End Property

    Public ReadOnly Property ContactName() As String
        Get
            Return GetStr("ContactName")
        End Get
    End Property

    Public ReadOnly Property ContactNumber() As String
        Get
            Return GetStr("PhoneNo")
        End Get
    End Property
End Class

''' <summary>The initial invoice of the tenancy: deposit and charges before moving in (tblProposedTenancyInvoice and its items).</summary>
Public Class ProposedTenancyInovice
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Private ReadOnly Property Items() As ProposedTenancyDataSet.tblProposedTenancyInvoiceItemDataTable
        Get
            ' The items table of the dataset that holds the invoice row; after Load it holds only
            ' this proposal's lines.
            Return CType(_Row.Table.DataSet, ProposedTenancyDataSet).tblProposedTenancyInvoiceItem
        End Get
    End Property

    Public Property SecurityDeposit() As Decimal
        Get
            Return [Get]("SecurityDeposit")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("SecurityDeposit", Value)
        End Set
    End Property

    ''' <summary>The deposit in months of rent.</summary>
    Public Property SecurityDepositTerm() As Integer
        Get
            Return [Get]("SecurityDepositTerm")
        End Get
        Set(ByVal Value As Integer)
            [Set]("SecurityDepositTerm", Value)
        End Set
    End Property

    Public ReadOnly Property InvoiceItems() As ArrayList
        Get
            Dim l As New ArrayList
            ' Lines in OrderIndex order, deleted ones left out.
            For Each r As DataRow In Items.Select("", "OrderIndex")
                l.Add(New ProposedTenancyInvoiceItem(r))
            Next
            Return l
        End Get
    End Property

    ''' <summary>The items of one charge type (OTIISChargeType).</summary>
    Public Function GetInvoiceItems(ByVal ChargeType As Integer) As ArrayList
        Dim l As New ArrayList
        For Each i As ProposedTenancyInvoiceItem In InvoiceItems
            ' Lines whose item the current site doesn't have are left out of every charge type.
            If i.Item IsNot Nothing AndAlso CInt(i.Item.ChargeType) = ChargeType Then l.Add(i)
        Next
        Return l
    End Function

    Public ReadOnly Property RecurringItems() As ArrayList
        Get
            Return GetInvoiceItems(OTIISChargeType.Recurring)
        End Get
    End Property

    Public Sub RemoveAllInvoiceItem()
        ' The totals are not worked out again here; SaveThisProposedTenancy calls UpdateTotals
        ' before it writes.
        For Each r As DataRow In Items.Select()
            r.Delete()
        Next
    End Sub

    ''' <summary>A line at the item's tax rates of today.</summary>
    Public Sub AddInvoiceItem(ByVal Item As AvailableItem, ByVal UnitPrice As Decimal, ByVal Qty As Integer, ByVal Description As String, ByVal OrderIndex As Integer, ByVal DisplayQty As Boolean)
        Dim r As DataRow = Items.NewRow()
        r("TenancyProposalNo") = _Row("TenancyProposalNo")
        ' LineItemNo takes the same number as OrderIndex.
        r("LineItemNo") = OrderIndex
        r("OrderIndex") = OrderIndex
        r("ItemID") = Item.ItemID
        r("UnitPrice") = UnitPrice
        r("Qty") = Qty
        r("Notes") = Description
        r("DisplayQty") = DisplayQty
        ' The item's tax rate as of today is kept on the line, so later changes of the rate don't
        ' change this line.
        r("TaxRate") = Item.TaxRate(Today)
        r("ServiceTaxRate") = 0D
        Items.Rows.Add(r)
        ' Keeps SubTotal, Tax and GrandTotal current after each line added.
        UpdateTotals()
    End Sub

    Public ReadOnly Property SubTotal() As Decimal
        Get
            Return [Get]("SubTotal")
        End Get
    End Property

    Public ReadOnly Property Tax() As Decimal
        Get
            Return [Get]("Tax")
        End Get
    End Property

    Public ReadOnly Property GrandTotal() As Decimal
        Get
            Return [Get]("GrandTotal")
        End Get
    End Property

    ''' <summary>Sums the lines: sub total, tax at each line's rate, and with the deposit the grand total.</summary>
    Friend Sub UpdateTotals()
        ' Each line is UnitPrice × Qty; tax is summed unrounded per line at its own rate and
        ' rounded to 2 places once, at the end.
        Dim sub_ As Decimal = 0, tax_ As Decimal = 0
        ' Current lines only, so deleted lines count for nothing.
        For Each r As DataRow In Items.Select()
            Dim price As Decimal = CDec(r("UnitPrice")) * CInt(r("Qty"))
            sub_ += price
            ' A null TaxRate goes through NullIf before the conversion.
            tax_ += price * CDec(NullIf(r("TaxRate"))) / 100
        Next
        _Row("SubTotal") = sub_
        _Row("Tax") = Decimal.Round(tax_, 2)
        _Row("ServiceTax") = 0D
        ' The grand total adds the security deposit to the sub total and the rounded tax; with a
        ' sub total of 19.99, tax 1.50 and deposit 500 it is 521.49.
        _Row("GrandTotal") = sub_ + Decimal.Round(tax_, 2) + SecurityDeposit
    End Sub
End Class

Partial Public Class ProposedTenancyInvoiceItem

    Public ReadOnly Property Item() As AvailableItem
        Get
            ' Looked up at the current site on each access; Nothing when the site has no item with
            ' this ID.
            Return Sys.CurrentSite.GetAvailableItem(ItemID)
        End Get
    End Property

    Public ReadOnly Property ItemName() As String
        Get
            ' No item at the site gives an empty name.
            If Item Is Nothing Then Return String.Empty
            Return Item.ItemName
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("Notes")
        End Get
    End Property

    Public ReadOnly Property QtyDesc() As String
        Get
            ' Empty when the quantity is not to be shown.
            Return IIf(DisplayQty, CStr(Qty), String.Empty)
        End Get
    End Property

    Public ReadOnly Property Price() As Decimal
        Get
            ' Worked out on each read; not a stored column.
            Return UnitPrice * Qty
        End Get
    End Property
End Class

Partial Public Class ProposedTenancySuite

    Private Function NewAllocation(ByVal StartDate As Date, ByVal Price As Decimal) As DataRow
        ' The allocation table of the same dataset as the suite row.
        Dim t As DataTable = _Row.Table.DataSet.Tables("tblProposedTenancySuiteAllocation")
        Dim r As DataRow = t.NewRow()
        r("TenancyProposalNo") = _Row("TenancyProposalNo")
        r("SuiteNo") = SuiteNo
        ' RefNo numbers this suite's current allocations from 1: a suite with two allocations
        ' gives the new one 3. SuiteNo is put into the filter as a number.
        r("RefNo") = t.Select("SuiteNo=" & SuiteNo).Length + 1
        r("StartDate") = StartDate
        r("Price") = Price
        t.Rows.Add(r)
        Return r
    End Function

    ''' <summary>The rent from StartDate on, without end.</summary>
    Public Sub AddSuiteAllocation(ByVal StartDate As Date, ByVal Price As Decimal)
        ' No end date: the allocation is the open-ended rent counted by HasOngoingTerm and listed
        ' as the renewal line.
        NewAllocation(StartDate, Price)
    End Sub

    Public Sub AddSuiteAllocation(ByVal StartDate As Date, ByVal EndDate As Date, ByVal Price As Decimal)
        ' The end date is set on the row just added, which makes it a numbered period in the
        ' summary.
        NewAllocation(StartDate, Price)("EndDate") = EndDate
    End Sub
End Class

Partial Public Class ProposedTenancySuiteAllocation

    Public ReadOnly Property IsOngoing() As Boolean
        Get
            ' Open-ended when the end date is null.
            Return _Row.IsNull("EndDate")
        End Get
    End Property

    ''' <summary>The list price of the suite the rent is for.</summary>
    Public ReadOnly Property ListPrice() As Decimal
        Get
            ' The suite row of the same dataset with this SuiteNo; 0 when there is none.
            Dim s As DataRow() = _Row.Table.DataSet.Tables("tblProposedTenancySuite").Select("SuiteNo=" & SuiteNo)
            If s.Length = 0 Then Return 0
            Return CDec(s(0)("ListPrice"))
        End Get
    End Property
End Class

''' <summary>Proposed tenancies (view_ProposedTenancy), narrowed to a language when one is set.</summary>
Public Class ProposedTenancyView
    Inherits OTIISDataView

    Private _Criteria As String

    ''' <summary>
    ''' Listed newest first, by TenancyProposalNo descending.
    ''' </summary>
    Friend Sub New(ByVal Table As DataTable, Optional ByVal Criteria As String = "")
        MyBase.New(Table, Criteria, "TenancyProposalNo DESC")
        ' The search criteria are kept so the language filter is added to them instead of
        ' replacing them.
        _Criteria = Criteria
    End Sub

    ''' <summary>Narrows the list to a language (Nothing: all), within the search criteria.</summary>
    Public WriteOnly Property Language() As Language
        Set(ByVal Value As Language)
            ' IIf evaluates both of its values, so the inner If keeps Value.LanguageID from being
            ' read when Value is Nothing.
            RowFilter = AndFilter(_Criteria, IIf(Value Is Nothing, "", "LanguageID=" & If(Value Is Nothing, 0, Value.LanguageID)))
        End Set
    End Property

    Public Function GetProposedTenancy(ByVal Index As Integer) As ProposedTenancy
        ' Loads the whole proposal from the database on each call; changes to the object returned
        ' are not seen in this list.
        Return ProposedTenancy.Load(CInt(RowAt(Index)("TenancyProposalNo")))
    End Function
End Class

''' <summary>A suite chosen for a proposal, with its prices (a row of the SuiteSelectionView table).</summary>
Public Class ProposedTenancySelectedSuite
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property SuiteNo() As String
        Get
            Return GetStr("SuiteNo")
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("Description")
        End Get
    End Property

    Public ReadOnly Property Capacity() As Integer
        Get
            Return [Get]("Capacity")
        End Get
    End Property

    Public ReadOnly Property ExternalView() As Boolean
        Get
            Return [Get]("ExternalView")
        End Get
    End Property

    Public ReadOnly Property FeasibilityPrice() As Decimal
        Get
            Return [Get]("FeasibilityPrice")
        End Get
    End Property

    Public Property ListPrice() As Decimal
        Get
            ' Kept in the RentPrice column of the selection copy.
            Return [Get]("RentPrice")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("RentPrice", Value)
        End Set
    End Property

    Public Property Outgoing() As Decimal
        Get
            Return [Get]("Outgoing")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("Outgoing", Value)
        End Set
    End Property
End Class

''' <summary>The suites chosen in a wizard: copies of the site's tblSuite rows, shown in a grid (table tblSuite).</summary>
Public Class SuiteSelectionView
    Inherits OTIISDataView

    Public Sub New()
        ' Clone copies the columns of the site's suite table and no rows, so the selection starts
        ' empty and its rows are separate from the site's.
        MyBase.New(Tbl("tblSuite").Clone(), "", "")
    End Sub

    Public Sub AddSuite(ByVal Suite As Suite)
        ' ImportRow copies the row's values into the selection.
        Table.ImportRow(Suite.Row)
    End Sub

    ''' <summary>A suite of a saved proposal, at the prices proposed.</summary>
    Public Sub AddSuite(ByVal Site As Site, ByVal TenancySuite As ProposedTenancySuite)
        Table.ImportRow(Site.GetSuite(TenancySuite.SuiteNo).Row)
        ' ImportRow appends, so the last row is the one just imported.
        Dim r As DataRow = Table.Rows(Table.Rows.Count - 1)
        ' The proposed prices replace the site's prices in the copy only.
        r("RentPrice") = TenancySuite.Row("ListPrice")
        r("Outgoing") = TenancySuite.Row("Outgoing")
    End Sub

    Public Sub RemoveSuite(ByVal Index As Integer)
        ' The row is marked deleted and AcceptChanges then removes it, so Count drops and later
        ' indexes move down by one.
        RowAt(Index).Delete()
        Table.AcceptChanges()
    End Sub

    Public Sub ClearSuites()
        ' Clear removes every row, leaving the columns.
        Table.Clear()
    End Sub

    Public Function HasSuite(ByVal SuiteNo As String) As Boolean
        ' The suite number is compared as a number; text that is not a number makes CInt throw.
        Return Table.Select("SuiteNo=" & CInt(SuiteNo)).Length > 0
    End Function

    Public Function GetSuite(ByVal Index As Integer) As Suite
        ' Wraps the row of the selection copy, with the prices set here, not the site's own row.
        Return New Suite(RowAt(Index))
    End Function

    Public Function GetSelectedSuite(ByVal Index As Integer) As ProposedTenancySelectedSuite
        Return New ProposedTenancySelectedSuite(RowAt(Index))
    End Function
End Class

''' <summary>A line of the initial invoice being prepared in the tenancy wizard (a row of its line view).</summary>
Public Class ProposedTenancyInvoiceLineViewItem
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>Works out the line's price and quantity text after a change.</summary>
    Private Sub Recalculate()
        ' Price and QtyDesc are derived columns, kept in step by every setter that changes what
        ' they come from; SubTotal and TotalTax of the line view sum Price. Example: UnitPrice 250
        ' and Qty 3 give Price 750.
        _Row("Price") = UnitPrice * Qty
        _Row("QtyDesc") = IIf(DisplayQty, CStr(Qty), String.Empty)
    End Sub

    Public ReadOnly Property ItemID() As String
        Get
            Return GetStr("ItemID")
        End Get
    End Property

    Public ReadOnly Property ItemCode() As String
        Get
            Return GetStr("ItemCode")
        End Get
    End Property

    Public ReadOnly Property ItemName() As String
        Get
            Return GetStr("ItemName")
        End Get
    End Property

    Public ReadOnly Property LanguageID() As Integer
        Get
            Return [Get]("LanguageID")
        End Get
    End Property

    ''' <summary>
    ''' Setting the item copies its ID, code, name and today's tax rate into the line; it does not
    ''' work out Price again.
    ''' </summary>
    Public WriteOnly Property Item() As AvailableItem
        Set(ByVal Value As AvailableItem)
            _Row("ItemID") = Value.ItemID
            _Row("ItemCode") = Value.ItemCode
            ' The name in the line's language, so LanguageID must be set before the item;
            ' AddInvoiceItem sets it first.
            _Row("ItemName") = Value.AltItemName(LanguageID)
            _Row("TaxRate") = Value.TaxRate(Today)
        End Set
    End Property

    Public Property Description() As String
        Get
            Return GetStr("Description")
        End Get
        Set(ByVal Value As String)
            [Set]("Description", Value)
        End Set
    End Property

    Public Property UnitPrice() As Decimal
        Get
            Return [Get]("UnitPrice")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("UnitPrice", Value)
            ' UnitPrice, Qty and DisplayQty each call Recalculate after their change.
            Recalculate()
        End Set
    End Property

    Public Property Qty() As Integer
        Get
            Return [Get]("Qty")
        End Get
        Set(ByVal Value As Integer)
            [Set]("Qty", Value)
            Recalculate()
        End Set
    End Property

    Public Property DisplayQty() As Boolean
        Get
            Return [Get]("DisplayQty")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("DisplayQty", Value)
            Recalculate()
        End Set
    End Property
End Class

''' <summary>
''' The lines of the initial invoice shown in the tenancy wizard, in one language (table
''' tblProposedTenancyInvoiceLineView): the suites' rent and outgoings first, then the other items.
''' </summary>
Public Class ProposedTenancyInvoiceLineView
    Inherits OTIISDataView

    Private _Language As Language

    Public Sub New(ByVal Language As Language)
        ' A table of its own for each view, sorted by OrderIndex.
        MyBase.New(NewTable(), "", "OrderIndex")
        _Language = Language
    End Sub

    Private Shared Function NewTable() As DataTable
        Dim t As New DataTable("tblProposedTenancyInvoiceLineView")
        For Each c As String In New String() {"ItemID", "ItemCode", "ItemName", "Description", "QtyDesc"}
            t.Columns.Add(c, GetType(String))
        Next
        For Each c As String In New String() {"UnitPrice", "Price", "TaxRate"}
            t.Columns.Add(c, GetType(Decimal))
        Next
        t.Columns.Add("Qty", GetType(Integer))
        t.Columns.Add("OrderIndex", GetType(Integer))
        t.Columns.Add("LanguageID", GetType(Integer))
        t.Columns.Add("DisplayQty", GetType(Boolean))
        Return t
    End Function

    Public ReadOnly Property MyLanguage() As Language
        Get
            Return _Language
        End Get
    End Property

    Public Sub AddInvoiceItem(ByVal Item As AvailableItem, ByVal UnitPrice As Decimal, ByVal Qty As Integer, ByVal Description As String, ByVal DisplayQty As Boolean)
        Dim r As DataRow = Table.NewRow()
        r("OrderIndex") = Table.Rows.Count + 1
        ' The language is set before the item, whose name is taken in this language.
        r("LanguageID") = _Language.LanguageID
        r("Description") = Description
        r("UnitPrice") = UnitPrice
        r("Qty") = Qty
        r("DisplayQty") = DisplayQty
        Table.Rows.Add(r)
        Dim line As New ProposedTenancyInvoiceLineViewItem(r)
        ' The item is set only after the row is in the table; setting Qty then runs Recalculate,
        ' which fills Price and QtyDesc.
        line.Item = Item
        line.Qty = Qty
    End Sub

    Public Function GetItem(ByVal Index As Integer) As ProposedTenancyInvoiceLineViewItem
        Return New ProposedTenancyInvoiceLineViewItem(RowAt(Index))
    End Function

    Public Sub RemoveItem(ByVal Index As Integer)
        RowAt(Index).Delete()
        ' AcceptChanges removes the deleted row at once, so Count and the later indexes shift.
        Table.AcceptChanges()
    End Sub

    ''' <summary>The items standing for the suites: the site's rent, outgoing and service split-rate items.</summary>
    Private Function IsSuiteItem(ByVal ItemID As Object) As Boolean
        ' A suite line is one whose item is the current site's rent or outgoing item, or its
        ' service split-rate item; IDs are compared as text.
        For Each t As OTIISItemType In New OTIISItemType() {OTIISItemType.RentItem, OTIISItemType.OutGoing}
            Dim i As AvailableItem = Sys.CurrentSite.GetAvailableItemByType(t)
            If i IsNot Nothing AndAlso i.ItemID = CStr(ItemID) Then Return True
        Next
        Dim split As ServiceItemSplitRate = Sys.CurrentSite.GetServiceItemSplitRate
        Return split IsNot Nothing AndAlso split.ItemID = CStr(ItemID)
    End Function

    Public Sub RemoveAllSuiteItem()
        ' Select returns a copy of the rows, so deleting inside the loop does not disturb it;
        ' AcceptChanges then removes them from the table.
        For Each r As DataRow In Table.Select()
            If IsSuiteItem(r("ItemID")) Then r.Delete()
        Next
        Table.AcceptChanges()
    End Sub

    ''' <summary>Numbers the lines again: the suite lines first, then the others in their order.</summary>
    Public Sub ReorderItems()
        Dim i As Integer = 1
        ' Two passes over the lines in their old order: suite lines are numbered in the first, the
        ' others in the second. Example: service 1, rent 2, outgoing 3, other 4 become rent 1,
        ' outgoing 2, service 3, other 4.
        For Each suite As Boolean In New Boolean() {True, False}
            For Each r As DataRow In Table.Select("", "OrderIndex")
                If IsSuiteItem(r("ItemID")) = suite Then r("OrderIndex") = i : i += 1
            Next
        Next
    End Sub

    ''' <summary>Sets the number of people as the quantity of the items billed per person.</summary>
    Public Sub SetQuantityOfPerPersonItems(ByVal NoOfPeople As Integer)
        For i As Integer = 0 To Count - 1
            ' A new wrapper is made for each read; setting Qty runs Recalculate, and since
            ' OrderIndex is untouched the indexes stay the same through the loop.
            If Sys.CurrentSite.IsPerPersonBillingItem(GetItem(i).ItemID) Then GetItem(i).Qty = NoOfPeople
        Next
    End Sub

    Public ReadOnly Property SubTotal() As Decimal
        Get
            ' SUM over no lines gives DBNull, which is read as 0.
            Dim o As Object = Table.Compute("SUM(Price)", "")
            Return CDec(IIf(o Is DBNull.Value, 0D, o))
        End Get
    End Property

    Public ReadOnly Property TotalTax() As Decimal
        Get
            Dim total As Decimal = 0
            For Each r As DataRow In Table.Select()
                ' Tax is summed unrounded per line and rounded to 2 places once, as UpdateTotals
                ' does for a saved invoice.
                total += CDec(r("Price")) * CDec(NullIf(r("TaxRate"))) / 100
            Next
            Return Decimal.Round(total, 2)
        End Get
    End Property
End Class

''' <summary>An item put on every initial invoice of the country's proposals (tblProposedTenancyDefaultItem), as listed in its view.</summary>
Public Class ProposedTenancyDefaultInvoiceItem
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property OrderIndex() As Integer
        Get
            Return [Get]("OrderIndex")
        End Get
    End Property

    Public ReadOnly Property ItemCode() As String
        Get
            Return GetStr("ItemCode")
        End Get
    End Property

    ''' <summary>
    ''' Read from the view's Description column, which holds the item name.
    ''' </summary>
    Public ReadOnly Property ItemName() As String
        Get
            Return GetStr("Description")
        End Get
    End Property

    Public WriteOnly Property Item() As ItemMaster
        Set(ByVal Value As ItemMaster)
            _Row("ItemID") = Value.ItemID
            _Row("ItemCode") = Value.ItemCode
            _Row("Description") = Value.ItemName
        End Set
    End Property

    Public Property DefaultQty() As Integer
        Get
            ' The view's Qty column, filled from the stored DefaultQty.
            Return [Get]("Qty")
        End Get
        Set(ByVal Value As Integer)
            [Set]("Qty", Value)
        End Set
    End Property

    Public Property IsPerPerson() As Boolean
        Get
            Return [Get]("PerPerson")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("PerPerson", Value)
        End Set
    End Property
End Class

''' <summary>
''' The default initial-invoice items of a country (table tblProposedTenancyDefaultItemView, over
''' tblProposedTenancyDefaultItem of the loaded data, which SaveChanges writes).
''' </summary>
Public Class ProposedTenancyDefaultItemView
    Inherits OTIISDataView

    Private _CountryCode As String

    Friend Sub New(ByVal CountryCode As String)
        ' The view has a table of its own; the stored items sit in the shared
        ' tblProposedTenancyDefaultItem table, and CountryCode copies them in.
        MyBase.New(New DataTable("tblProposedTenancyDefaultItemView"), "", "")
        For Each c As String In New String() {"ItemID", "ItemCode", "Description"}
            Table.Columns.Add(c, GetType(String))
        Next
        Table.Columns.Add("Qty", GetType(Integer))
        Table.Columns.Add("OrderIndex", GetType(Integer))
        Table.Columns.Add("PerPerson", GetType(Boolean))
        ' The sort is set before the country, whose setter fills the table.
        Sort = "OrderIndex"
        ' Setting the property, not the field, fills the list with the country's items.
        Me.CountryCode = CountryCode
    End Sub

    Friend Shared Function DefaultItemRows(ByVal CountryCode As String) As DataRow()
        ' The country's items are fetched from the database only when none of them are in the
        ' shared table; a country with no stored items is fetched again on each call.
        If Rows("tblProposedTenancyDefaultItem", "CountryCode=" & Q(CountryCode)).Length = 0 Then
            Dim t As New ProposedTenancyDataSet.tblProposedTenancyDefaultItemDataTable
            Call New tblProposedTenancyDefaultItemTableAdapter().FillByCountryCode(t, CountryCode)
            ' Merging with preserveChanges True keeps local edits not yet saved; columns the
            ' shared table lacks are ignored.
            Tbl("tblProposedTenancyDefaultItem").Merge(t, True, MissingSchemaAction.Ignore)
        End If
        Return Rows("tblProposedTenancyDefaultItem", "CountryCode=" & Q(CountryCode), "OrderIndex")
    End Function

    ''' <summary>The country whose items are listed; setting it lists them again.</summary>
    Public Property CountryCode() As String
        Get
            Return _CountryCode
        End Get
        Set(ByVal Value As String)
            ' Every edit below ends by setting this again, rebuilding the list from the shared
            ' rows.
            _CountryCode = Value
            Table.Clear()
            For Each r As DataRow In DefaultItemRows(Value)
                ' An item the master list doesn't have shows an empty code and name.
                Dim m As ItemMaster = ItemMaster.Find(r("ItemID"))
                ' Values go in column order: ItemID, ItemCode, Description, Qty, OrderIndex,
                ' PerPerson.
                Table.Rows.Add(r("ItemID"), If(m Is Nothing, "", m.ItemCode), If(m Is Nothing, "", m.ItemName), r("DefaultQty"), r("OrderIndex"), r("PerPerson"))
            Next
            ' The copies are marked unchanged; only the shared table's rows are written.
            Table.AcceptChanges()
        End Set
    End Property

    Public Function GetItem(ByVal Index As Integer) As ProposedTenancyDefaultInvoiceItem
        Return New ProposedTenancyDefaultInvoiceItem(RowAt(Index))
    End Function

    Public Function GetItem(ByVal ItemID As String) As ProposedTenancyDefaultInvoiceItem
        ' The first row with this item ID; Nothing when the item is not listed.
        Dim r As DataRow() = Table.Select("ItemID=" & Q(ItemID))
        If r.Length = 0 Then Return Nothing
        Return New ProposedTenancyDefaultInvoiceItem(r(0))
    End Function

    Public Sub AddDefaultItem(ByVal ItemID As String, ByVal DefaultQty As Integer, ByVal PerPerson As Boolean)
        Dim r As DataRow = NewRow("tblProposedTenancyDefaultItem")
        r("CountryCode") = _CountryCode
        r("ItemID") = ItemID
        r("DefaultQty") = DefaultQty
        ' The order number is taken from the country's rows; it is what RemoveItem and
        ' UpdateItemByOrderIndex find the stored row by.
        r("OrderIndex") = NextID("tblProposedTenancyDefaultItem", "OrderIndex", "CountryCode=" & Q(_CountryCode))
        r("PerPerson") = PerPerson
        AddRow(r)
        ' Lists the country's items again so the new one shows.
        CountryCode = _CountryCode
    End Sub

    Public Sub RemoveItem(ByVal Index As Integer)
        ' The stored row is found by country and the order number of the listed row; the list is
        ' then rebuilt without it.
        FirstRow("tblProposedTenancyDefaultItem", "CountryCode=" & Q(_CountryCode) & " AND OrderIndex=" & RowAt(Index)("OrderIndex")).Delete()
        CountryCode = _CountryCode
    End Sub

    ''' <summary>Writes an edited item back to the country's item of the same order number.</summary>
    Public Sub UpdateItemByOrderIndex(ByVal Item As ProposedTenancyDefaultInvoiceItem)
        ' Finds the stored row by country and the item's order number; the order number itself is
        ' not changed.
        Dim r As DataRow = FirstRow("tblProposedTenancyDefaultItem", "CountryCode=" & Q(_CountryCode) & " AND OrderIndex=" & Item.OrderIndex)
        r("ItemID") = Item.Row("ItemID")
        r("DefaultQty") = Item.DefaultQty
        r("PerPerson") = Item.IsPerPerson
        CountryCode = _CountryCode
    End Sub
End Class

Partial Public Class Site

    ''' <summary>The site's proposed tenancies created in the date range, narrowed by a text.</summary>
    Public Function GetAllProposedTenancy(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal Criteria As String) As ProposedTenancyView
        Dim ds As New ProposedTenancyDataSet
        ' The end of the range is the last second of DateTo's day: the date plus one day minus one
        ' second, so proposals created at any time on that day are included.
        Call New view_ProposedTenancyTableAdapter().FillBySiteAndDate(ds.view_ProposedTenancy, SiteID, DateFrom.Date, DateTo.Date.AddDays(1).AddSeconds(-1))
        ' The criteria text is matched against these columns, and ProposedTenancyView keeps it so
        ' a language filter can be added.
        Return New ProposedTenancyView(ds.view_ProposedTenancy, LikeFilter(Criteria, "TenancyProposalNo", "CompanyName", "Firstname", "Lastname", "Username", "Mobile"))
    End Function

    ''' <summary>The site's items for the default initial-invoice items of its country, in their order.</summary>
    Public Function GetAllDefaultProposedTenancyDefaultItems() As ArrayList
        Dim l As New ArrayList
        ' Items the site doesn't have are left out, so the list can be shorter than the country's
        ' item list.
        For Each r As DataRow In ProposedTenancyDefaultItemView.DefaultItemRows(Country.CountryCode)
            Dim i As AvailableItem = GetAvailableItem(CStr(r("ItemID")))
            If i IsNot Nothing Then l.Add(i)
        Next
        Return l
    End Function

    ''' <summary>True when the item is billed per person on the country's initial invoices.</summary>
    Public Function IsPerPersonBillingItem(ByVal ItemID As String) As Boolean
        For Each r As DataRow In ProposedTenancyDefaultItemView.DefaultItemRows(Country.CountryCode)
            ' The first row with the item decides; an item not in the country's list is not billed
            ' per person.
            If CStr(r("ItemID")) = ItemID Then Return CBool(r("PerPerson"))
        Next
        Return False
    End Function
End Class

Partial Public Class OTIISSystem

    Public Function GetAllDefaultProposedTenancyDefaultItems(ByVal CountryCode As String) As ProposedTenancyDefaultItemView
        Return New ProposedTenancyDefaultItemView(CountryCode)
    End Function
End Class

Partial Public Class Client

    ''' <summary>Records that the client signed the proposed tenancy (tblTenancyAgreementSigned), saved with the data.</summary>
    Public Sub SignNewTenancyAgreement(ByVal Tenancy As ProposedTenancy, ByVal SignedDate As Date, ByVal ReviewDate As Date)
        Dim r As DataRow = NewRow("tblTenancyAgreementSigned")
        r("TenancyProposalNo") = Tenancy.TenancyProposalNo
        r("ClientID") = ClientID
        r("StartDate") = Tenancy.StartDate
        ' The end date is the day before the start date's monthly anniversary: a start on the 1st
        ' with an initial term of 12 ends on the last day of the twelfth month.
        r("EndDate") = Tenancy.StartDate.AddMonths(Tenancy.InitialTerm).AddDays(-1)
        r("SignedDate") = SignedDate
        r("ReviewDate") = ReviewDate
        r("InitialTerm") = Tenancy.InitialTerm
        AddRow(r)
    End Sub

    ''' <summary>Records the seller of a new office sale and the commission (tblOfficeClientSeller).</summary>
    Public Sub AddNewOfficeClientSeller(ByVal Username As String, ByVal DateOfSale As Date, ByVal CommissionAmount As String, ByVal CommissionPaidTo As String)
        Dim r As DataRow = NewRow("tblOfficeClientSeller")
        r("ClientID") = ClientID
        r("Username") = Username
        r("DateOfSale") = DateOfSale
        r("TypeOfSale") = 1 'a new sale
        ' Val reads the leading number of the text with a period as decimal point: "12.5" gives
        ' 12.5, text without a number gives 0.
        r("CommissionAmount") = Val(CommissionAmount)
        r("CommissionPaidTo") = CommissionPaidTo
        AddRow(r)
    End Sub
End Class
