' Recurring charges of items (tblRecurringAllocation), the global mark-up of the recurring
' allocations of a site, and the termination of all of a client's allocations.

''' <summary>An allocation billed every period (extension, recurring item, Smart Office, virtual office, hot desk).</summary>
Public Interface IRecurringAllocation
End Interface

Partial Public Class Allocation
    Implements IRecurringAllocation
End Class

Partial Public Class RecurringAllocation

    Friend Overrides ReadOnly Property BilledQty() As Integer
        Get
            Return Math.Max(Qty, 1)
        End Get
    End Property
End Class

''' <summary>
''' The items of a site's current recurring allocations, each with its current price, a mark-up
''' % and the new price it gives, and an Apply mark (tblRecurringItemView).
''' </summary>
Public Class RecurringItemView
    Inherits OTIISDataView

    ''' <summary>Allocation tables by kind, in the order of the filter's check boxes.</summary>
    Friend Shared ReadOnly Tables As String()() = {
        New String() {CInt(OTIISRecurringType.ExtensionAllocation), "tblExtensionAllocation"},
        New String() {CInt(OTIISRecurringType.HotDeskClientPackage), "tblHottdeskClientPackageActive"},
        New String() {CInt(OTIISRecurringType.SmartOfficeClientPackage), "tblVLANAllocation"},
        New String() {CInt(OTIISRecurringType.VirtualOfficeAllocation), "tblVirtualOfficeAllocation"},
        New String() {CInt(OTIISRecurringType.RecurringAllocation), "tblRecurringAllocation"}}

    Friend Sub New(ByVal Site As Site, ByVal MarkUp As Decimal)
        MyBase.New(MakeTable(Site), "", "ItemCode")
        UpdateMarkUpPrice(MarkUp)
        Table.AcceptChanges()
    End Sub

    Private Shared Function MakeTable(ByVal Site As Site) As DataTable
        Dim t As New DataTable("tblRecurringItemView")
        t.Columns.Add("RecurringType", GetType(Integer))
        t.Columns.Add("ItemID", GetType(String))
        t.Columns.Add("ItemCode", GetType(String))
        t.Columns.Add("ItemName", GetType(String))
        t.Columns.Add("CurrentPrice", GetType(Decimal))
        t.Columns.Add("MarkUpValue", GetType(Decimal))
        t.Columns.Add("NewPrice", GetType(Decimal))
        t.Columns.Add("Apply", GetType(Boolean))
        t.PrimaryKey = New DataColumn() {t.Columns("RecurringType"), t.Columns("ItemID")}
        For Each k As String() In Tables
            For Each r As DataRow In Rows(k(1), "SiteID=" & Q(Site.SiteID) & " AND EndDate IS NULL")
                Dim Item As AvailableItem = AvailableItem.Find(Site.SiteID, r("ItemID"))
                If Item Is Nothing OrElse t.Rows.Find(New Object() {CInt(k(0)), Item.ItemID}) IsNot Nothing Then Continue For
                t.Rows.Add(CInt(k(0)), Item.ItemID, Item.ItemCode, Item.ItemName, Item.CurrentPrice(), 0D, Item.CurrentPrice(), False)
            Next
        Next
        Return t
    End Function

    ''' <summary>Shows only the kinds of allocation ticked.</summary>
    Public Sub SetRowFilter(ByVal Extension As Boolean, ByVal Hottdesk As Boolean, ByVal SmartOffice As Boolean, ByVal Virtual As Boolean, ByVal Recurring As Boolean)
        Dim Ticked As Boolean() = {Extension, Hottdesk, SmartOffice, Virtual, Recurring}
        Dim Kinds As New List(Of String)
        For i As Integer = 0 To Tables.Length - 1
            If Ticked(i) Then Kinds.Add(Tables(i)(0))
        Next
        RowFilter = IIf(Kinds.Count = 0, "RecurringType IS NULL", "RecurringType IN (" & String.Join(",", Kinds.ToArray()) & ")")
    End Sub

    ''' <summary>Sets the mark-up % of every item and its new price: the current price plus the mark-up.</summary>
    Public Sub UpdateMarkUpPrice(ByVal MarkUp As Decimal)
        For Each r As DataRow In Table.Rows
            r("MarkUpValue") = MarkUp
            r("NewPrice") = Sys.CurrentSite.CalculateDecimalVal(CDec(r("CurrentPrice")) * (1 + MarkUp / 100))
        Next
    End Sub

    Public Sub ApplyAll()
        For Each v As DataRowView In Me
            v.Row("Apply") = True
        Next
    End Sub

    Public Sub ResetAll()
        For Each r As DataRow In Table.Rows
            r("Apply") = False
        Next
    End Sub

    Public ReadOnly Property SelectedRowCount() As Integer
        Get
            Return Table.Select("Apply=True").Length
        End Get
    End Property

    Public Function GetRecurringMarkUpItem(ByVal Index As Integer) As RecurringMarkUpItem
        Return New RecurringMarkUpItem(RowAt(Index))
    End Function
End Class

''' <summary>An item of the mark-up list (a row of RecurringItemView).</summary>
Public Class RecurringMarkUpItem
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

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

    Public ReadOnly Property CurrentPrice() As Decimal
        Get
            Return [Get]("CurrentPrice")
        End Get
    End Property

    Public Property NewPrice() As Decimal
        Get
            Return [Get]("NewPrice")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("NewPrice", Value)
        End Set
    End Property

    Public Property Apply() As Boolean
        Get
            Return [Get]("Apply")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("Apply", Value)
        End Set
    End Property

    Public ReadOnly Property RecurringAllocationType() As OTIISRecurringType
        Get
            Return CType([Get]("RecurringType"), OTIISRecurringType)
        End Get
    End Property

    Private ReadOnly Property TableName() As String
        Get
            For Each k As String() In RecurringItemView.Tables
                If CInt(k(0)) = CInt(RecurringAllocationType) Then Return k(1)
            Next
            Return Nothing
        End Get
    End Property

    ''' <summary>The current allocations of the item of this kind on the site.</summary>
    Public Function GetAllRecurringAllocation() As DataView
        Return View(TableName, "SiteID=" & Q(Sys.CurrentSite.SiteID) & " AND ItemID=" & Q(GetStr("ItemID")) & " AND EndDate IS NULL", "ClientID")
    End Function

    Public Function GetIRecurringAllocation(ByVal Row As DataRow) As IRecurringAllocation
        Select Case RecurringAllocationType
            Case OTIISRecurringType.ExtensionAllocation : Return New ExtensionAllocation(Row)
            Case OTIISRecurringType.HotDeskClientPackage : Return New HottdeskClientPackageActive(Row)
            Case OTIISRecurringType.SmartOfficeClientPackage : Return New SmartOffice(Row)
            Case OTIISRecurringType.VirtualOfficeAllocation : Return New VirtualOfficeAllocation(Row)
            Case Else : Return New RecurringAllocation(Row)
        End Select
    End Function
End Class

Partial Public Class Site

    Public Function GetAllMarkUpRecurringItem(ByVal MarkUp As Decimal) As RecurringItemView
        Return New RecurringItemView(Me, MarkUp)
    End Function

    ''' <summary>Clients of the site that take no mark-up (AcceptMarkUp off).</summary>
    Public ReadOnly Property NoofClientExempt() As Integer
        Get
            Return Rows("tblClient", "DefaultSite=" & Q(SiteID) & " AND AcceptMarkUp=False").Length
        End Get
    End Property

    ''' <summary>
    ''' Marks up the current allocations of the items applied: each one that accepts a mark-up, of a
    ''' client that accepts one, ends the day before MarkUpDate and goes on from MarkUpDate at the
    ''' marked-up price (the item's new price when it paid the list price). With ExcludeDeal the
    ''' allocations priced below the list price are left as they are.
    ''' </summary>
    Public Sub ProcesGlobalMarkUp(ByVal View As RecurringItemView, ByVal ExcludeDeal As Boolean, ByVal MarkUpDate As Date)
        For Each i As DataRow In View.Table.Select("Apply=True")
            Dim Item As New RecurringMarkUpItem(i)
            For Each v As DataRowView In Item.GetAllRecurringAllocation()
                Dim r As DataRow = v.Row
                If r.Table.Columns.Contains("AcceptMarkup") AndAlso Not (Not r.IsNull("AcceptMarkup") AndAlso CBool(r("AcceptMarkup"))) Then Continue For
                Dim c As Client = Client.Find(NullIf(r("ClientID")))
                If c Is Nothing OrElse Not (Not c.Row.IsNull("AcceptMarkUp") AndAlso CBool(c.Row("AcceptMarkUp"))) Then Continue For
                Dim Price As Decimal = IIf(r.IsNull("Price"), 0D, r("Price"))
                Dim IsDeal As Boolean = Price < Item.CurrentPrice
                If IsDeal AndAlso ExcludeDeal Then Continue For
                If CDate(r("StartDate")) >= MarkUpDate Then Continue For
                Dim n As DataRow = r.Table.NewRow()
                Dim values As Object() = r.ItemArray
                For Each col As DataColumn In r.Table.Columns
                    If col.AutoIncrement Then values(col.Ordinal) = Nothing ' a new number
                Next
                n.ItemArray = values
                n("StartDate") = MarkUpDate.Date
                n("Price") = IIf(IsDeal, CalculateDecimalVal(Price * Item.NewPrice / IIf(Item.CurrentPrice = 0, 1, Item.CurrentPrice)), Item.NewPrice)
                n("ListPrice") = Item.NewPrice
                If r.Table.Columns.Contains("ReverseProrata") Then n("ReverseProrata") = False
                r("EndDate") = MarkUpDate.AddDays(-1).Date
                If r.Table.TableName = "tblHottdeskClientPackageActive" Then
                    ' one active row per user and package: the active row takes the new price and the ended period is kept as an allocation
                    Dim h As DataRow = NewRow("tblHottdeskClientPackage")
                    For Each col As DataColumn In h.Table.Columns
                        If r.Table.Columns.Contains(col.ColumnName) AndAlso Not col.AutoIncrement Then h(col) = r(col.ColumnName)
                    Next
                    h("Terminated") = False
                    AddRow(h)
                    r.ItemArray = n.ItemArray
                Else
                    AddRow(n)
                End If
                OTIISObject.Stamp(r)
            Next
        Next
    End Sub
End Class

Partial Public Class Client

    Private Function RecurringRows(Optional ByVal Extra As String = "") As DataRow()
        Return Rows("tblRecurringAllocation", AndFilter(Filter(), "Terminated=False", Extra))
    End Function

    Public ReadOnly Property RecurringAllocationCount() As Integer
        Get
            Return RecurringRows().Length
        End Get
    End Property

    Public ReadOnly Property HasOnGoingRecurringAllocation() As Boolean
        Get
            Return RecurringRows("(Enddate IS NULL OR Enddate >= " & Q(OTIISServerTime.Date) & ")").Length > 0
        End Get
    End Property

    ''' <summary>The client's recurring charges; with ShowTerminated the ended ones are read from the database too.</summary>
    Public Function GetAllRecurringAllocation(Optional ByVal ShowTerminated As Boolean = False) As DataView
        If ShowTerminated Then MergeRows(Sys.DB.GetPastRecurringAllocations(ClientID))
        Return View("tblRecurringAllocation", AndFilter(Filter(), IIf(ShowTerminated, "", "Terminated=False")), "ItemCode, StartDate")
    End Function

    Public Function CreateRecurringAllocation(ByVal Item As AvailableItem, ByVal StartDate As Date, ByVal Price As Decimal, ByVal ListPrice As Decimal, ByVal Qty As Integer, ByVal Note As String, ByVal AcceptMarkUp As Boolean) As RecurringAllocation
        Return AddRecurring(Item, StartDate, Nothing, Price, ListPrice, Qty, Note, AcceptMarkUp)
    End Function

    Public Function CreateRecurringAllocation(ByVal Item As AvailableItem, ByVal StartDate As Date, ByVal EndDate As Date, ByVal Price As Decimal, ByVal ListPrice As Decimal, ByVal Qty As Integer, ByVal Note As String, ByVal AcceptMarkUp As Boolean) As RecurringAllocation
        Return AddRecurring(Item, StartDate, EndDate, Price, ListPrice, Qty, Note, AcceptMarkUp)
    End Function

    ''' <summary>The charge of the first month (StartDate to a day before the same day next month), pro rata.</summary>
    Public Function CreateFirstMonthRecurringAllocation(ByVal Item As AvailableItem, ByVal StartDate As Date, ByVal Price As Decimal, ByVal ListPrice As Decimal, ByVal Qty As Integer, ByVal Note As String) As RecurringAllocation
        Dim a As RecurringAllocation = AddRecurring(Item, StartDate, StartDate.AddMonths(1).AddDays(-1), Price, ListPrice, Qty, Note, False)
        a.FirstMonthProrata = True
        Return a
    End Function

    Private Function AddRecurring(ByVal Item As AvailableItem, ByVal StartDate As Date, ByVal EndDate As Object, ByVal Price As Decimal, ByVal ListPrice As Decimal, ByVal Qty As Integer, ByVal Note As String, ByVal AcceptMarkUp As Boolean) As RecurringAllocation
        Dim r As DataRow = Allocation.NewAllocationRow("tblRecurringAllocation", Me, Item, StartDate, EndDate, Price, ListPrice, Note)
        r("Qty") = Qty
        r("AcceptMarkup") = AcceptMarkUp
        Return New RecurringAllocation(AddRow(r))
    End Function

    ''' <summary>
    ''' Ends every ongoing allocation of the client (leases, extensions, Smart Office, recurring
    ''' charges, virtual office, hot-desk packages) on TerminateDate and marks it terminated; what was
    ''' billed past that day is credited back.
    ''' </summary>
    Public Sub TerminateRecurringAllocation(ByVal TerminateDate As Date, ByVal ServerDate As Date)
        Dim Kinds As New Dictionary(Of String, Func(Of DataRow, Allocation)) From {
            {"tblLease", Function(r) New Lease(r)}, {"tblExtensionAllocation", Function(r) New ExtensionAllocation(r)},
            {"tblVLANAllocation", Function(r) New SmartOffice(r)}, {"tblRecurringAllocation", Function(r) New RecurringAllocation(r)},
            {"tblVirtualOfficeAllocation", Function(r) New VirtualOfficeAllocation(r)}}
        For Each k As KeyValuePair(Of String, Func(Of DataRow, Allocation)) In Kinds
            For Each r As DataRow In Rows(k.Key, Filter() & " AND Terminated=False AND (Enddate IS NULL OR Enddate >= " & Q(TerminateDate.Date) & ")")
                k.Value(r).Terminate(TerminateDate.Date)
            Next
        Next
        For Each r As DataRow In Rows("tblHottdeskClientPackageActive", Filter())
            Call New HottdeskClientPackageActive(r).TerminatePackage(TerminateDate.Date)
        Next
    End Sub
End Class
