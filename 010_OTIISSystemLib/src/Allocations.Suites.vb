' Suites, their leases and the suites in use (tblSuite, tblLease, tblActiveSuite).

Partial Public Class Suite

    Friend Shared Function Find(ByVal SiteID As String, ByVal SuiteNo As Object) As Suite
        If Not IsNumeric(SuiteNo) Then Return Nothing
        Dim r As DataRow = FirstRow("tblSuite", "SiteID=" & Q(SiteID) & " AND SuiteNo=" & CInt(SuiteNo))
        If r Is Nothing Then Return Nothing
        Return New Suite(r)
    End Function

    Friend ReadOnly Property SiteID() As String
        Get
            Return GetStr("SiteID")
        End Get
    End Property

    Friend Function Filter() As String
        Return "SiteID=" & Q(SiteID) & " AND SuiteNo=" & CInt(SuiteNo)
    End Function

    Public Overrides Function ToString() As String
        Return SuiteNo & " - " & Description
    End Function

    ''' <summary>The monthly list price (RentPrice).</summary>
    Public Property UnitPrice() As Decimal
        Get
            Return [Get]("RentPrice")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("RentPrice", Value)
        End Set
    End Property

    Public ReadOnly Property MontlyPrice() As Decimal
        Get
            Return UnitPrice
        End Get
    End Property

    ''' <summary>The suite's rent item of the site (the site's suite item when the suite names none).</summary>
    Friend ReadOnly Property Item() As AvailableItem
        Get
            Dim i As AvailableItem = AvailableItem.Find(SiteID, [Get]("ItemID"))
            If i Is Nothing Then i = Sys.GetSite(SiteID).GetAvailableItemByType(OTIISItemType.Suite)
            Return i
        End Get
    End Property

    Public ReadOnly Property ChargeUnit() As OTIISChargeUnit
        Get
            If Item Is Nothing OrElse Item.ItemPrice Is Nothing OrElse Item.ChargeUnit Is Nothing Then Return OTIISChargeUnit.Monthly
            Return Item.ChargeUnit.UnitCode
        End Get
    End Property

    Public Function GetActiveSuite() As ActiveSuite
        Dim r As DataRow = FirstRow("tblActiveSuite", Filter())
        If r Is Nothing Then Return Nothing
        Return New ActiveSuite(r)
    End Function

    ''' <summary>Occupied or on hold (tblActiveSuite holds it).</summary>
    Public ReadOnly Property IsInUse() As Boolean
        Get
            Return GetActiveSuite() IsNot Nothing
        End Get
    End Property

    ''' <summary>The client that occupies the suite, Nothing when it is free.</summary>
    Public ReadOnly Property Client() As Client
        Get
            If GetActiveSuite() Is Nothing Then Return Nothing
            Return GetActiveSuite.Client
        End Get
    End Property

    ''' <summary>A lease of the suite runs today or later.</summary>
    Public ReadOnly Property IsOnLease() As Boolean
        Get
            Return GetLease(OTIISServerTime.Date) IsNot Nothing
        End Get
    End Property

    ''' <summary>A lease of the suite that runs on StartDate or after it.</summary>
    Public Function GetLease(ByVal StartDate As Date) As Lease
        Return FindLease("(Enddate IS NULL OR Enddate >= " & Q(StartDate.Date) & ")")
    End Function

    ''' <summary>A lease of the suite that overlaps StartDate..EndDate.</summary>
    Public Function GetLease(ByVal StartDate As Date, ByVal EndDate As Date) As Lease
        Return FindLease("StartDate <= " & Q(EndDate.Date) & " AND (Enddate IS NULL OR Enddate >= " & Q(StartDate.Date) & ")")
    End Function

    Private Function FindLease(ByVal Period As String) As Lease
        Dim r As DataRow = FirstRow("tblLease", Filter() & " AND Terminated=False AND " & Period)
        If r Is Nothing Then Return Nothing
        Return New Lease(r)
    End Function

    ''' <summary>Puts the suite in use by the client (tblActiveSuite), to be reviewed on DateToReview.</summary>
    Public Function AllocateActiveSuite(ByVal Client As Client, ByVal DateToReview As Date) As ActiveSuite
        Dim r As DataRow = NewRow("tblActiveSuite")
        r("SuiteNo") = CInt(SuiteNo)
        r("SiteID") = SiteID
        r("ClientID") = Client.ClientID
        r("Createdby") = Sys.Username
        r("DateCreated") = OTIISServerTime
        r("DateToReview") = DateToReview.Date
        r("ReviewCount") = 0
        AddRow(r)
        [Set]("OnLeaseTo", Client.ClientCode)
        Return New ActiveSuite(r)
    End Function
End Class

Partial Public Class ActiveSuite

    Public ReadOnly Property Client() As Client
        Get
            Return Client.Find(ClientID)
        End Get
    End Property

    Public ReadOnly Property Suite() As Suite
        Get
            Return Suite.Find(GetStr("SiteID"), [Get]("SuiteNo"))
        End Get
    End Property

    ''' <summary>
    ''' Frees the suite. With EndLease the client's current leases of the suite end on ReleaseDate;
    ''' with CreditBack what was billed past that day is credited back.
    ''' </summary>
    Public Sub Release(ByVal ReleaseDate As Date, ByVal EndLease As Boolean, ByVal CreditBack As Boolean)
        Dim s As Suite = Suite
        If EndLease Then
            For Each r As DataRow In Rows("tblLease", s.Filter() & " AND ClientID=" & Q(ClientID) & " AND Terminated=False AND (Enddate IS NULL OR Enddate > " & Q(ReleaseDate.Date) & ")")
                Dim l As New Lease(r)
                l.EndDate = ReleaseDate.Date
                If CreditBack Then l.CreditBack(ReleaseDate.Date)
                l.UpdateAuditData()
            Next
        End If
        If s IsNot Nothing Then s.Row("OnLeaseTo") = DBNull.Value
        _Row.Delete()
    End Sub
End Class

Partial Public Class Lease

    Public ReadOnly Property Suite() As Suite
        Get
            Return Suite.Find(SiteID, [Get]("SuiteNo"))
        End Get
    End Property

    ''' <summary>The agreed rent (Price); ListPrice is the suite's list price at the time.</summary>
    Public Property OriginalRentPrice() As Decimal
        Get
            Return Price
        End Get
        Set(ByVal Value As Decimal)
            Price = Value
        End Set
    End Property

    Private Function ActiveSuiteRow() As DataRow
        Return FirstRow("tblActiveSuite", "SiteID=" & Q(SiteID) & " AND SuiteNo=" & Q([Get]("SuiteNo")) & " AND ClientID=" & Q([Get]("ClientID")))
    End Function

    ''' <summary>The suite is in use by the lease's client.</summary>
    Public ReadOnly Property HasActiveSuite() As Boolean
        Get
            Return ActiveSuiteRow() IsNot Nothing
        End Get
    End Property

    ''' <summary>The review date of the client's use of the suite.</summary>
    Public Property DateToReview() As Date
        Get
            Dim r As DataRow = ActiveSuiteRow()
            If r Is Nothing OrElse r.IsNull("DateToReview") Then Return StartDate.AddMonths(6)
            Return r("DateToReview")
        End Get
        Set(ByVal Value As Date)
            Dim r As DataRow = ActiveSuiteRow()
            If r IsNot Nothing Then r("DateToReview") = Value.Date
        End Set
    End Property

    ''' <summary>Counts one more rent review of the suite in use.</summary>
    Public Sub UpdateReviewCount()
        Dim r As DataRow = ActiveSuiteRow()
        If r Is Nothing Then Return
        r("ReviewCount") = IIf(r.IsNull("ReviewCount"), 0, r("ReviewCount")) + 1
    End Sub
End Class

''' <summary>The suites of a site (tblSuite; OnLeaseTo names the client each one is in use by).</summary>
Public Class SuiteView
    Inherits OTIISDataView

    Friend Sub New(ByVal SiteID As String, ByVal ActiveOnly As Boolean)
        MyBase.New("tblSuite", AndFilter("SiteID=" & Q(SiteID), If(ActiveOnly, "Active=True", "")), "SuiteNo")
    End Sub

    Public Function GetSuite(ByVal Index As Integer) As Suite
        If Index < 0 OrElse Index >= Count Then Return Nothing
        Return New Suite(RowAt(Index))
    End Function
End Class

Partial Public Class Site

    Private Function SuiteRows() As DataRow()
        Return Rows("tblSuite", "SiteID=" & Q(SiteID), "SuiteNo")
    End Function

    Public ReadOnly Property SuiteCount() As Integer
        Get
            Return SuiteRows().Length
        End Get
    End Property

    ''' <summary>The suites in suite number order.</summary>
    Public Function GetSuite(ByVal Index As Integer) As Suite
        Return New Suite(SuiteRows()(Index))
    End Function

    Public Function GetSuite(ByVal SuiteNo As String) As Suite
        Return Suite.Find(SiteID, SuiteNo)
    End Function

    Public Function GetAllSuites() As SuiteView
        Return New SuiteView(SiteID, False)
    End Function

    ''' <summary>The active suites, each with the client it is on lease to.</summary>
    Public Function GetAllSuitesWithActiveStatus() As SuiteView
        Return New SuiteView(SiteID, True)
    End Function

    Public Function AddSuite(ByVal SuiteNo As String, ByVal Description As String, ByVal FeasibilityPrice As Decimal, ByVal ListPrice As Decimal, ByVal Outgoing As Decimal, ByVal Active As Boolean) As Suite
        Dim r As DataRow = NewRow("tblSuite")
        r("SuiteNo") = CInt(SuiteNo)
        r("SiteID") = SiteID
        r("Description") = Description
        r("FeasibilityPrice") = FeasibilityPrice
        r("RentPrice") = ListPrice
        r("Outgoing") = Outgoing
        r("Active") = Active
        r("ExternalView") = False
        r("AcceptMarkUp") = True
        r("MarkUp") = 0
        r("Capacity") = 0
        r("SquareMetre") = 0
        Dim Item As AvailableItem = GetAvailableItemByType(OTIISItemType.Suite)
        If Item IsNot Nothing Then r("ItemID") = Item.ItemID
        Return New Suite(AddRow(r))
    End Function

    ''' <summary>Sets the mark-up % of the suites (only those that accept one, with OnlyAcceptMarkUp) and their list price: feasibility price plus mark-up.</summary>
    Public Sub ApplyGlobalMarkUp(ByVal MarkUp As Decimal, ByVal OnlyAcceptMarkUp As Boolean)
        For Each r As DataRow In SuiteRows()
            If OnlyAcceptMarkUp AndAlso Not (Not r.IsNull("AcceptMarkUp") AndAlso CBool(r("AcceptMarkUp"))) Then Continue For
            r("MarkUp") = MarkUp
            r("RentPrice") = CalculateDecimalVal(IIf(r.IsNull("FeasibilityPrice"), 0D, r("FeasibilityPrice")) * (1 + MarkUp / 100))
        Next
    End Sub

    ''' <summary>The leases of the site; with ShowTerminated the ended ones are read from the database too.</summary>
    Public Function GetAllSuiteAllocations(Optional ByVal ShowTerminated As Boolean = False) As DataView
        If ShowTerminated Then MergeRows(Sys.DB.GetPastLeasesBySite(SiteID))
        Return View("tblLease", AndFilter("SiteID=" & Q(SiteID), IIf(ShowTerminated, "", "Terminated=False")), "SuiteNo, StartDate")
    End Function

    Public Function GetAllActiveSuites() As DataView
        Return View("tblActiveSuite", "SiteID=" & Q(SiteID), "SuiteNo")
    End Function

    ''' <summary>The occupied suites (in use by a client), by review date.</summary>
    Public Function GetAllActiveSuitesForReview() As DataView
        Return View("tblActiveSuite", "SiteID=" & Q(SiteID) & " AND ClientID IS NOT NULL", "DateToReview")
    End Function
End Class

Partial Public Class Client

    Private Function LeaseRows(Optional ByVal Extra As String = "") As DataRow()
        Return Rows("tblLease", AndFilter(Filter(), "Terminated=False", Extra))
    End Function

    ''' <summary>The client's leases; with ShowTerminated the ended ones are read from the database too.</summary>
    Public Function GetAllLeases(Optional ByVal ShowTerminated As Boolean = False) As DataView
        If ShowTerminated Then MergeRows(Sys.DB.GetPastLeases(ClientID))
        Return View("tblLease", AndFilter(Filter(), IIf(ShowTerminated, "", "Terminated=False")), "SuiteNo, StartDate")
    End Function

    Public ReadOnly Property LeaseCount() As Integer
        Get
            Return LeaseRows().Length
        End Get
    End Property

    Public ReadOnly Property HasOngoingSuiteAllocation() As Boolean
        Get
            Return LeaseRows("(Enddate IS NULL OR Enddate >= " & Q(OTIISServerTime.Date) & ")").Length > 0
        End Get
    End Property

    Public ReadOnly Property ActiveSuiteCount() As Integer
        Get
            Return Rows("tblActiveSuite", Filter()).Length
        End Get
    End Property

    ''' <summary>The lease of the suite in use that starts last.</summary>
    Public Function GetLatestLease(ByVal ActiveSuite As ActiveSuite) As Lease
        Dim r As DataRow() = LeaseRows("SiteID=" & Q(ActiveSuite.Row("SiteID")) & " AND SuiteNo=" & Q(ActiveSuite.Row("SuiteNo")))
        If r.Length = 0 Then Return Nothing
        Return New Lease(r.OrderBy(Function(x) CDate(x("StartDate"))).Last())
    End Function

    ''' <summary>An ongoing lease of the suite from StartDate; the suite is put in use by the client, to be reviewed on RenewDate.</summary>
    Public Function CreateNewlease(ByVal Suite As Suite, ByVal StartDate As Date, ByVal Rent As Decimal, ByVal ListPrice As Decimal, ByVal RenewDate As Date, ByVal Note As String) As Lease
        Return AddLease(Suite, StartDate, Nothing, Rent, ListPrice, RenewDate, Note)
    End Function

    Public Function CreateNewlease(ByVal Suite As Suite, ByVal StartDate As Date, ByVal EndDate As Date, ByVal Rent As Decimal, ByVal ListPrice As Decimal, ByVal RenewDate As Date, ByVal Note As String) As Lease
        Return AddLease(Suite, StartDate, EndDate, Rent, ListPrice, RenewDate, Note)
    End Function

    ''' <summary>The lease of the first month (StartDate to a day before the same day next month), charged pro rata.</summary>
    Public Function CreateFirstMonthLease(ByVal Suite As Suite, ByVal StartDate As Date, ByVal Rent As Decimal, ByVal ListPrice As Decimal, ByVal RenewDate As Date) As Lease
        Dim l As Lease = AddLease(Suite, StartDate, StartDate.AddMonths(1).AddDays(-1), Rent, ListPrice, RenewDate, "First Month Charge")
        l.FirstMonthProrata = True
        Return l
    End Function

    Private Function AddLease(ByVal Suite As Suite, ByVal StartDate As Date, ByVal EndDate As Object, ByVal Rent As Decimal, ByVal ListPrice As Decimal, ByVal RenewDate As Date, ByVal Note As String) As Lease
        Dim r As DataRow = Allocation.NewAllocationRow("tblLease", Me, Suite.Item, StartDate, EndDate, Rent, ListPrice, Note)
        r("SiteID") = Suite.SiteID
        r("SuiteNo") = CInt(Suite.SuiteNo)
        AddRow(r)
        Dim a As ActiveSuite = Suite.GetActiveSuite()
        If a Is Nothing Then
            Suite.AllocateActiveSuite(Me, RenewDate)
        ElseIf a.ClientID = ClientID Then
            a.DateToReview = RenewDate.Date
        End If
        Return New Lease(r)
    End Function

    ''' <summary>Frees every suite in use by the client; its leases end on ReleaseDate.</summary>
    Public Sub ReleaseAllActiveSuites(ByVal ReleaseDate As Date)
        For Each r As DataRow In Rows("tblActiveSuite", Filter())
            Call New ActiveSuite(r).Release(ReleaseDate, True, True)
        Next
    End Sub
End Class

Partial Public Class OTIISSystem

    ''' <summary>The client's current leases (on any site).</summary>
    Public Function GetCurrentSuiteAllocations(ByVal ClientID As String) As DataView
        Return View("tblLease", "ClientID=" & Q(ClientID) & " AND Terminated=False", "StartDate")
    End Function
End Class
