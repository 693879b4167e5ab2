' Virtual office memberships (tblVirtualOfficeAllocation) and the virtual office sales records
' (tblVirtualSalesActive, ended into tblVirtualSales), with the monthly package count per client.

''' <summary>A reason a virtual office sale ended (tblVirtualTerminationCode).</summary>
Public Class VirtualTerminationCode
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub
End Class

Partial Public Class VirtualSalesActive

    Public Property Item() As AvailableItem
        Get
            Return AvailableItem.Find(GetStr("SiteID"), [Get]("ItemID"))
        End Get
        Set(ByVal Value As AvailableItem)
            [Set]("ItemID", Value.ItemID)
            [Set]("ItemCode", Value.ItemCode)
            Stamp(_Row)
        End Set
    End Property

    ''' <summary>Ends the sale on TerminateDate: it is kept in the sales records (tblVirtualSales).</summary>
    Public Sub Terminate(ByVal TerminateDate As Date)
        ' Ending a sale moves it: a new tblVirtualSales row takes the client, item, site, sales
        ' date and quantity, and the active row is deleted only after that row is added.
        Dim r As DataRow = NewRow("tblVirtualSales")
        For Each c As String In New String() {"ClientID", "ItemID", "SiteID", "SalesDate", "Qty"}
            r(c) = _Row(c)
        Next
        ' Only the date part is kept, so ending a sale at any time of day records the same
        ' termination date.
        r("TerminationDate") = TerminateDate.Date
        r("Code") = 0 ' no termination reason chosen
        r("Notes") = String.Empty
        r("Createdby") = Sys.Username
        r("DateCreated") = OTIISServerTime
        Stamp(r)
        AddRow(r)
        _Row.Delete()
    End Sub

    ''' <summary>
    ''' Delete drops the active sale without writing a tblVirtualSales row, unlike Terminate.
    ''' </summary>
    Public Sub Delete()
        _Row.Delete()
    End Sub
End Class

Partial Public Class Client

    ''' <summary>
    ''' Every membership query of the client goes through this, so terminated memberships are never
    ''' counted; Extra narrows the rows further and is empty by default.
    ''' </summary>
    Private Function VirtualRows(Optional ByVal Extra As String = "") As DataRow()
        Return Rows("tblVirtualOfficeAllocation", AndFilter(Filter(), "Terminated=False", Extra))
    End Function

    Public ReadOnly Property VirtualMembershipCount() As Integer
        Get
            Return VirtualRows().Length
        End Get
    End Property

    Public ReadOnly Property HasOngoingVirtualMembership() As Boolean
        Get
            ' A membership is ongoing when it has no end date or ends today or later, so one
            ' ending today still counts for the whole of that day.
            Return VirtualRows("(Enddate IS NULL OR Enddate >= " & Q(OTIISServerTime.Date) & ")").Length > 0
        End Get
    End Property

    ''' <summary>The number of the client's memberships of the item.</summary>
    Public Function HasVirtualAllocation(ByVal ItemID As String) As Integer
        ' Returns a count rather than a flag: 0 means none, 2 means two unterminated memberships
        ' of the item.
        Return VirtualRows("ItemID=" & Q(ItemID)).Length
    End Function

    ''' <summary>The client's memberships; with ShowTerminated the ended ones are read from the database too.</summary>
    Public Function GetAllVirtualOfficeAllocation(Optional ByVal ShowTerminated As Boolean = False) As DataView
        ' Ended memberships are not in the loaded data until this merge reads them for the client;
        ' after it they stay loaded, and calls without ShowTerminated still leave them out through
        ' Terminated=False.
        If ShowTerminated Then MergeRows(Sys.DB.GetPastVirtualOfficeAllocations(ClientID))
        Return View("tblVirtualOfficeAllocation", AndFilter(Filter(), IIf(ShowTerminated, "", "Terminated=False")), "ItemCode, StartDate")
    End Function

    Public Function CreateVirtualMemberShip(ByVal Item As AvailableItem, ByVal StartDate As Date, ByVal Price As Decimal, ByVal ListPrice As Decimal, ByVal Note As String, ByVal AcceptMarkUp As Boolean) As VirtualOfficeAllocation
        Return AddMembership(Item, StartDate, Nothing, Price, ListPrice, Note, AcceptMarkUp)
    End Function

    Public Function CreateVirtualMemberShip(ByVal Item As AvailableItem, ByVal StartDate As Date, ByVal EndDate As Date, ByVal Price As Decimal, ByVal ListPrice As Decimal, ByVal Note As String, ByVal AcceptMarkUp As Boolean) As VirtualOfficeAllocation
        Return AddMembership(Item, StartDate, EndDate, Price, ListPrice, Note, AcceptMarkUp)
    End Function

    ''' <summary>The membership of the first month (StartDate to a day before the same day next month), charged pro rata.</summary>
    Public Function CreateFirstMonthVirtualMemberShip(ByVal Item As AvailableItem, ByVal StartDate As Date, ByVal Price As Decimal, ByVal ListPrice As Decimal, ByVal Note As String) As VirtualOfficeAllocation
        ' The end is the day before the same date next month, e.g. a start on 15 Mar ends on 14
        ' Apr; markup is not accepted for this first month.
        Dim a As VirtualOfficeAllocation = AddMembership(Item, StartDate, StartDate.AddMonths(1).AddDays(-1), Price, ListPrice, Note, False)
        a.FirstMonthProrata = True
        Return a
    End Function

    ''' <summary>
    ''' EndDate is an Object so the open-ended overload can pass Nothing; a new membership's loyalty
    ''' credit rate starts at 0.
    ''' </summary>
    Private Function AddMembership(ByVal Item As AvailableItem, ByVal StartDate As Date, ByVal EndDate As Object, ByVal Price As Decimal, ByVal ListPrice As Decimal, ByVal Note As String, ByVal AcceptMarkUp As Boolean) As VirtualOfficeAllocation
        Dim r As DataRow = Allocation.NewAllocationRow("tblVirtualOfficeAllocation", Me, Item, StartDate, EndDate, Price, ListPrice, Note)
        r("AcceptMarkup") = AcceptMarkUp
        r("LoyaltyCreditRate") = 0
        Return New VirtualOfficeAllocation(AddRow(r))
    End Function

    Private Function SalesRows(Optional ByVal Extra As String = "") As DataRow()
        Return Rows("tblVirtualSalesActive", AndFilter(Filter(), Extra))
    End Function

    Public ReadOnly Property VirtualsalesActiveCount() As Integer
        Get
            Return SalesRows().Length
        End Get
    End Property

    Public Function GetActiveVirtualSales(ByVal ItemID As String) As VirtualSalesActive
        ' Only the first matching row is returned; the result is Nothing when the client has no
        ' active sale of the item.
        Dim r As DataRow() = SalesRows("ItemID=" & Q(ItemID))
        If r.Length = 0 Then Return Nothing
        Return New VirtualSalesActive(r(0))
    End Function

    ''' <summary>Records a sale of Qty of the virtual office item on SalesDate (added to the client's ongoing sale of it).</summary>
    Public Function AddNewVirtualSales(ByVal Item As AvailableItem, ByVal Qty As Integer, ByVal SalesDate As Date) As VirtualSalesActive
        ' An active sale of the item absorbs the new quantity: a sale of 2 followed by one of 3
        ' leaves one row with Qty 5 and its first SalesDate, so SalesDate is used only for a new
        ' row.
        Dim s As VirtualSalesActive = GetActiveVirtualSales(Item.ItemID)
        If s IsNot Nothing Then
            s.Qty += Qty
            OTIISObject.Stamp(s.Row)
            Return s
        End If
        Dim r As DataRow = NewRow("tblVirtualSalesActive")
        r("ClientID") = ClientID
        r("ItemID") = Item.ItemID
        r("ItemCode") = Item.ItemCode
        ' A new sale takes the site the user is working at, from Sys.CurrentSite.
        r("SiteID") = Sys.CurrentSite.SiteID
        r("SalesDate") = SalesDate.Date
        r("Qty") = Qty
        r("Createdby") = Sys.Username
        r("DateCreated") = OTIISServerTime
        OTIISObject.Stamp(r)
        Return New VirtualSalesActive(AddRow(r))
    End Function

    Public Sub TerminateAllVirtualSales(ByVal TerminateDate As Date)
        ' SalesRows returns an array built before the loop, so Terminate deleting each row does
        ' not disturb the iteration.
        For Each r As DataRow In SalesRows()
            Call New VirtualSalesActive(r).Terminate(TerminateDate)
        Next
    End Sub
End Class

Partial Public Class Site

    ''' <summary>The memberships of the site; with ShowTerminated the ended ones are read from the database too.</summary>
    Public Function GetAllVirtualOfficeAllocation(ByVal ShowTerminated As Boolean) As DataView
        If ShowTerminated Then MergeRows(Sys.DB.GetPastVirtualOfficeAllocationsBySite(SiteID))
        Return View("tblVirtualOfficeAllocation", AndFilter(SiteFilter(), IIf(ShowTerminated, "", "Terminated=False")), "ClientCode, StartDate")
    End Function

    Public Function GetAllVirtualSales() As DataView
        Return SalesView("")
    End Function

    Public Function GetAllVirtualSales(ByVal ItemID As String) As DataView
        Return SalesView("ItemID=" & Q(ItemID))
    End Function

    ''' <summary>The ongoing sales made on FromDate or after it.</summary>
    Public Function GetAllVirtualSales(ByVal FromDate As Date) As DataView
        ' Only the date part of FromDate is used and the bound is inclusive, so sales dated that
        ' day are listed.
        Return SalesView("SalesDate >= " & Q(FromDate.Date))
    End Function

    Public Function GetAllVirtualSales(ByVal FromDate As Date, ByVal ItemID As String) As DataView
        Return SalesView("SalesDate >= " & Q(FromDate.Date) & " AND ItemID=" & Q(ItemID))
    End Function

    Private Function SalesView(ByVal Filter As String) As DataView
        ' Every overload lists only this site's active sales, newest sales date first.
        Return View("tblVirtualSalesActive", AndFilter(SiteFilter(), Filter), "SalesDate DESC")
    End Function

    ''' <summary>
    ''' Counts, for the open period, each client's memberships per virtual office item that run in
    ''' the period (tblVirtualPackageCount); counts of closed periods stay.
    ''' </summary>
    Public Sub ProcessVirtualOfficePackageCount()
        ' Without an open account period nothing is counted or changed.
        Dim p As AccountPeriod = GetOpenPeriod()
        If p Is Nothing Then Return
        Dim Counts As New Dictionary(Of String, Integer)
        ' A membership runs in the period when it starts by the period's end and has no end or
        ' ends on or after the period's start; one from 20 Jan with no end counts for a January
        ' period, one ended 31 Dec does not.
        For Each r As DataRow In Rows("tblVirtualOfficeAllocation", SiteFilter() & " AND Terminated=False AND StartDate <= " & Q(p.EndDate) & " AND (Enddate IS NULL OR Enddate >= " & Q(p.StartDate) & ")")
            ' The key joins client and item with a tab and is split on the tab below; two running
            ' memberships of one item for a client give a count of 2.
            Dim k As String = r("ClientID") & vbTab & r("ItemID")
            Counts(k) = If(Counts.ContainsKey(k), Counts(k), 0) + 1
        Next
        ' Open-period counts whose client and item no longer have a running membership are
        ' removed; closed counts are not touched.
        For Each r As DataRow In Rows("tblVirtualPackageCount", SiteFilter() & " AND PeriodCode=" & Q(p.PeriodCode) & " AND Closed=False")
            If Not Counts.ContainsKey(r("ClientID") & vbTab & r("ItemID")) Then r.Delete()
        Next
        For Each k As KeyValuePair(Of String, Integer) In Counts
            Dim ids As String() = k.Key.Split(vbTab)
            ' The existing count is looked up by period, client and item alone; when it is closed
            ' its Qty is left as it is.
            Dim r As DataRow = FirstRow("tblVirtualPackageCount", "PeriodCode=" & Q(p.PeriodCode) & " AND ClientID=" & Q(ids(0)) & " AND ItemID=" & Q(ids(1)))
            If r Is Nothing Then
                r = NewRow("tblVirtualPackageCount")
                r("PeriodCode") = p.PeriodCode
                r("ClientID") = ids(0)
                r("ItemID") = ids(1)
                r("SiteID") = SiteID
                r("Closed") = False
                AddRow(r)
            End If
            If Not CBool(r("Closed")) Then r("Qty") = k.Value
        Next
    End Sub
End Class

Partial Public Class OTIISSystem

    ''' <summary>The client's current memberships (on any site).</summary>
    Public Function GetCurrentVirtualOfficeAllocations(ByVal ClientID As String) As DataView
        Return View("tblVirtualOfficeAllocation", "ClientID=" & Q(ClientID) & " AND Terminated=False", "StartDate")
    End Function
End Class
