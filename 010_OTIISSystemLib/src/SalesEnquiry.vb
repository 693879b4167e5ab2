Imports System.Drawing
Imports System.IO

Partial Friend Module SalesData

    ''' <summary>
    ''' Brings tables read on demand (enquiries, proposal items) into the loaded DataSet, keeping
    ''' local changes; skipped while the DataSet already holds rows of the site in the first table.
    ''' </summary>
    Friend Sub LoadSiteTables(ByVal SiteID As String, ByVal FirstTable As String, ByVal Read As Func(Of DataSet))
        ' Returns at once when any row of this site already sits in FirstTable, so a site's tables
        ' are read from the server once and later calls reuse what is loaded. A site with no rows
        ' in that table is read again on every call, since nothing marks it as done.
        If Rows(FirstTable, "SiteID=" & Q(SiteID)).Length > 0 Then Return
        ' The read is a delegate so each caller picks the server call, and it runs only after the
        ' check above has let the call through.
        Dim src As DataSet = Read()
        ' Constraint checks are off while tables are merged one by one, so a row whose related row
        ' arrives in a later table does not fail mid-merge. Turning them back on afterwards checks
        ' the whole DataSet at once.
        Sys.Data.EnforceConstraints = False
        For Each t As DataTable In src.Tables
            ' Tables in the read set that the loaded DataSet does not hold are passed over.
            Dim dst As DataTable = Tbl(t.TableName)
            If dst Is Nothing Then Continue For
            ' lookups loaded already (no key to match rows on) are not read in twice
            If dst.PrimaryKey.Length = 0 AndAlso Not dst.Columns.Contains("SiteID") AndAlso Not dst.Columns.Contains("EnquiryRefNo") AndAlso dst.Rows.Count > 0 Then Continue For
            ' preserveChanges True keeps the local current values of rows matched by primary key,
            ' so unsaved edits survive a reload. MissingSchemaAction.Ignore drops columns the
            ' loaded table lacks instead of adding them. A table without a primary key has the
            ' incoming rows appended, which is why loaded lookups are skipped above.
            dst.Merge(t, True, MissingSchemaAction.Ignore)
        Next
        Sys.Data.EnforceConstraints = True
    End Sub
End Module

Partial Public Class EnquiryBook

    ''' <summary>
    ''' Narrows every detail table to this enquiry's rows. The number is not quoted, so an unsaved
    ''' enquiry gives a negative filter such as "EnquiryRefNo=-1".
    ''' </summary>
    Private ReadOnly Property RefFilter() As String
        Get
            Return "EnquiryRefNo=" & EnquiryRefNo
        End Get
    End Property

    Public Property Position() As String
        Get
            Return GetStr("PositionTitle")
        End Get
        Set(ByVal Value As String)
            [Set]("PositionTitle", Value)
        End Set
    End Property

    Public Property DriverLicenceIssueDate() As Date
        Get
            ' An empty stored value reads as Today rather than failing a date conversion. IIf is a
            ' function, so both branches are evaluated and [Get] runs even when the value is
            ' empty; only its result is then unused.
            Return IIf(GetStr("DLIssueDate").Length = 0, Today, [Get]("DLIssueDate"))
        End Get
        Set(ByVal Value As Date)
            ' Stored as year-month-day text, so any time of day in the value is dropped.
            [Set]("DLIssueDate", Value.ToString("yyyy-MM-dd"))
        End Set
    End Property

    Public Property DriverLicenceIssuePlace() As String
        Get
            Return GetStr("DLIssuePlace")
        End Get
        Set(ByVal Value As String)
            [Set]("DLIssuePlace", Value)
        End Set
    End Property

    Public Property PassportIssueDate() As Date
        Get
            Return IIf(GetStr("PPIssueDate").Length = 0, Today, [Get]("PPIssueDate"))
        End Get
        Set(ByVal Value As Date)
            [Set]("PPIssueDate", Value.ToString("yyyy-MM-dd"))
        End Set
    End Property

    Public Property PassportIssuePlace() As String
        Get
            Return GetStr("PPIssuePlace")
        End Get
        Set(ByVal Value As String)
            [Set]("PPIssuePlace", Value)
        End Set
    End Property

    ''' <summary>True once the enquiry has been saved and has its number from the server.</summary>
    Public ReadOnly Property IsExistOnServer() As Boolean
        Get
            ' All three tests are needed. A new enquiry has a negative number (see
            ' Site.GetNewEnquiryBookObject), is Detached until AddEnquiryBook and Added until the
            ' changes are accepted after a save. Only a positive number on a row past those states
            ' counts as saved.
            Return EnquiryRefNo > 0 AndAlso _Row.RowState <> DataRowState.Added AndAlso _Row.RowState <> DataRowState.Detached
        End Get
    End Property

    ''' <summary>The company logo kept for the enquiry (tblEnquiryImage); setting it writes it at once.</summary>
    Public Property CompanyLogo() As Image
        Get
            ' Reads from the server on every get; nothing is cached on the object.
            Dim t As DataTable = Sys.DB.GetImageLogoForEnquiry(EnquiryRefNo).Tables("tblEnquiryImage")
            ' No stored row, or a row with a null image, gives Nothing.
            If t.Rows.Count = 0 OrElse t.Rows(0).IsNull("CompanyLogo") Then Return Nothing
            Return Image.FromStream(New MemoryStream(CType(t.Rows(0)("CompanyLogo"), Byte())))
        End Get
        Set(ByVal Value As Image)
            Dim ms As New MemoryStream
            ' Re-encoded as PNG whatever format the image came in, so the stored bytes are always
            ' PNG.
            Value.Save(ms, Imaging.ImageFormat.Png)
            ' Written to the server straight away under the current enquiry number, outside the
            ' DataSet's own save.
            Sys.DB.SaveImage(EnquiryRefNo, ms.ToArray())
        End Set
    End Property

    ''' <summary>Removes the enquiry and its details from the data (a new one is only dropped).</summary>
    Public Sub Delete()
        ' The detail rows are deleted before the enquiry row, while that row is still readable and
        ' RefFilter can be built from its number.
        For Each name As String In New String() {"tblFollowUpItem", "tblEnquiryBook_SuiteSelection", "tblEnquiryBook_SuiteDeal", "tblEnquiryBook_ValueAdd"}
            ' Rows gives an array, so deleting inside the loop does not disturb the enumeration.
            ' Rows still in the Added state are removed outright by Delete.
            For Each r As DataRow In Rows(name, RefFilter)
                r.Delete()
            Next
        Next
        ' DataRow.Delete throws on a row that was never added to its table. For that reason an
        ' enquiry made by GetNewEnquiryBookObject but never passed to AddEnquiryBook is only
        ' dropped, not deleted.
        If _Row.RowState <> DataRowState.Detached Then _Row.Delete()
    End Sub

#Region "Follow-up items"

    Public Function GetAllFollowUpItem() As DataView
        ' Newest action date first; GetFollowUpItem indexes into this same order.
        Return View("tblFollowUpItem", RefFilter, "ActionDate DESC")
    End Function

    Public Function GetFollowUpItem(ByVal Index As Integer) As FollowUpItem
        ' The view is rebuilt on each call, so Index refers to the current sorted order. An index
        ' outside 0 to Count-1 throws.
        Return New FollowUpItem(GetAllFollowUpItem()(Index).Row)
    End Function

    Public Sub AddFollowUpItem(ByVal ActionItem As String, ByVal ActionDate As Date, ByVal IsActionItem As Boolean)
        Dim r As DataRow = NewRow("tblFollowUpItem")
        r("EnquiryRefNo") = EnquiryRefNo
        ' The line reference is computed from the LineRef values in this enquiry's rows only, so
        ' line numbers are counted per enquiry.
        r("LineRef") = NextID("tblFollowUpItem", "LineRef", RefFilter)
        r("ActionItem") = ActionItem
        r("ActionDate") = ActionDate
        r("IsActionItem") = IsActionItem
        r("Completed") = False
        ' Uses the server's time rather than the local clock.
        r("DateCreated") = OTIISSystem.ServerTime
        r("CreatedBy") = Sys.Username
        AddRow(r)
    End Sub

#End Region

#Region "Suites proposed"

    Private Function SelectionRows() As DataRow()
        ' The same filter and sort as GetAllSuiteSelection, so an index into that view picks the
        ' same suite here as in GetSuiteSelection(Index).
        Return Rows("tblEnquiryBook_SuiteSelection", RefFilter, "OptionNo, SuiteNo")
    End Function

    Public Function GetAllSuiteSelection() As DataView
        Return View("tblEnquiryBook_SuiteSelection", RefFilter, "OptionNo, SuiteNo")
    End Function

    Public ReadOnly Property SuiteSelectionCount() As Integer
        Get
            Return SelectionRows().Length
        End Get
    End Property

    Public ReadOnly Property NoOfSelectedSuite() As Integer
        Get
            ' Another name for SuiteSelectionCount.
            Return SuiteSelectionCount
        End Get
    End Property

    Public Function GetSuiteSelection(ByVal Index As Integer) As EnquiryBookSuiteSelection
        Return New EnquiryBookSuiteSelection(SelectionRows()(Index))
    End Function

    Public Function GetSuiteSelection(ByVal SuiteNo As String) As EnquiryBookSuiteSelection
        ' This overload takes the suite number as text and CInt converts it, so non-numeric text
        ' throws. Passing an Integer picks the index overload above, not this one.
        Dim r As DataRow = FirstRow("tblEnquiryBook_SuiteSelection", AndFilter(RefFilter, "SuiteNo=" & CInt(SuiteNo)))
        If r Is Nothing Then Return Nothing
        Return New EnquiryBookSuiteSelection(r)
    End Function

    ''' <summary>A suite proposed: an external-view suite goes in option 1, an internal one in option 2.</summary>
    Public Sub AddSuiteSelection(ByVal Suite As Suite)
        Dim r As DataRow = NewRow("tblEnquiryBook_SuiteSelection")
        r("EnquiryRefNo") = EnquiryRefNo
        r("SuiteNo") = CInt(Suite.SuiteNo)
        r("SiteID") = Suite.Row("SiteID")
        ' Copies the enquiry's ApproxStartDate as it is now; changing that date later does not
        ' update suites already added.
        r("StartDate") = ApproxStartDate
        r("UseInProposal") = True
        ' A suite with ExternalView True gets option 1, and any other suite gets option 2. The
        ' result is cast to Short to match the column.
        r("OptionNo") = CShort(IIf(CBool(Suite.Row("ExternalView")), 1, 2))
        AddRow(r)
    End Sub

    Public Sub RemoveSuiteSelection(ByVal SuiteNo As Integer)
        ' Every matching row is removed, including duplicates of the same suite.
        For Each r As DataRow In Rows("tblEnquiryBook_SuiteSelection", AndFilter(RefFilter, "SuiteNo=" & SuiteNo))
            r.Delete()
        Next
    End Sub

    ''' <summary>The proposal option shown first: 2 only when all suites proposed are of option 2.</summary>
    Public ReadOnly Property DefaultOptionNo() As Integer
        Get
            ' With selections in options {2, 2} the result is 2; with {1, 2} it is 1; with no
            ' selections it is also 1.
            If SelectionRows().Length > 0 AndAlso Rows("tblEnquiryBook_SuiteSelection", AndFilter(RefFilter, "OptionNo=1")).Length = 0 Then Return 2
            Return 1
        End Get
    End Property

    ''' <summary>
    ''' Maps this enquiry's selections of one option to their rows in tblSuite, matched on site and
    ''' suite number. A selection whose suite is not loaded is left out, so it adds nothing to price
    ''' or capacity.
    ''' </summary>
    Private Function SuitesOfOption(ByVal OptionNo As Integer) As List(Of DataRow)
        Dim l As New List(Of DataRow)
        For Each s As DataRow In Rows("tblEnquiryBook_SuiteSelection", AndFilter(RefFilter, "OptionNo=" & OptionNo))
            Dim suite As DataRow = FirstRow("tblSuite", "SiteID=" & Q(s("SiteID")) & " AND SuiteNo=" & s("SuiteNo"))
            If suite IsNot Nothing Then l.Add(suite)
        Next
        Return l
    End Function

    Private Function RentListPrice(ByVal OptionNo As Integer) As Decimal
        Dim total As Decimal = 0
        For Each s As DataRow In SuitesOfOption(OptionNo)
            ' Adds up the list rents of the option's suites; for example, suites at 1000 and 1500
            ' give 2500.
            total += CDec(NullIf(s("RentPrice")))
        Next
        Return total
    End Function

    Private Function TotalCapacity(ByVal OptionNo As Integer) As Integer
        Dim total As Integer = 0
        For Each s As DataRow In SuitesOfOption(OptionNo)
            total += CInt(NullIf(s("Capacity")))
        Next
        Return total
    End Function

    ''' <summary>The monthly rent over the whole term after the deals: each period pays its rate of the list price.</summary>
    Private Function RentCostPerMonth(ByVal OptionNo As Integer) As Decimal
        ' With no deal periods the list price is returned unchanged, which also keeps the division
        ' below away from zero.
        If TotalMonth = 0 Then Return RentListPrice(OptionNo)
        Dim total As Decimal = 0
        ' The deal rows are not filtered by option, so every option is priced with the same
        ' periods and rates.
        For Each d As DataRow In Rows("tblEnquiryBook_SuiteDeal", RefFilter)
            ' Each period weights the list price by its months and rate. For example, a list price
            ' of 2000 with 3 months at 0.5 and 9 months at 1 gives 3000 + 18000 = 21000.
            total += RentListPrice(OptionNo) * CInt(d("DealMonth")) * CDec(d("DealRate"))
        Next
        ' Averaged over TotalMonth and rounded to cents (Decimal.Round rounds halves to even). In
        ' the example above, 21000 / 12 gives 1750.
        Return Decimal.Round(total / TotalMonth, 2)
    End Function

    Public ReadOnly Property RentListPrice1() As Decimal
        Get
            Return RentListPrice(1)
        End Get
    End Property

    Public ReadOnly Property RentListPrice2() As Decimal
        Get
            Return RentListPrice(2)
        End Get
    End Property

    Public ReadOnly Property RentCostPerMonth1() As Decimal
        Get
            Return RentCostPerMonth(1)
        End Get
    End Property

    Public ReadOnly Property RentCostPerMonth2() As Decimal
        Get
            Return RentCostPerMonth(2)
        End Get
    End Property

    Public ReadOnly Property TotalCapacity1() As Integer
        Get
            Return TotalCapacity(1)
        End Get
    End Property

    Public ReadOnly Property TotalCapacity2() As Integer
        Get
            Return TotalCapacity(2)
        End Get
    End Property

    ''' <summary>The monthly cost of an option: its rent after deals and the value-added items at list price.</summary>
    Public Function GetTotalAmortisedCost(ByVal OptionNo As Integer) As Decimal
        Dim total As Decimal = RentCostPerMonth(OptionNo)
        ' The value-added items are not filtered by option, so the same amount is added to every
        ' option's total.
        For Each v As DataRow In Rows("tblEnquiryBook_ValueAdd", RefFilter)
            ' Uses ListPrice, not the Price column, times Qty. For example, 1750 plus 2 chairs at
            ' 40 gives 1830.
            total += CDec(NullIf(v("ListPrice"))) * CInt(NullIf(v("Qty")))
        Next
        Return total
    End Function

#End Region

#Region "Deals (rent rate per period)"

    Public Function GetEnquiryBookSuiteDeal(ByVal PeriodOrderNo As Integer) As EnquiryBookSuiteDeal
        ' When several rows share a period number, the first one found is returned.
        Dim r As DataRow = FirstRow("tblEnquiryBook_SuiteDeal", AndFilter(RefFilter, "PeriodOrderNo=" & PeriodOrderNo))
        If r Is Nothing Then Return Nothing
        Return New EnquiryBookSuiteDeal(r)
    End Function

    ''' <summary>
    ''' Nothing checks for an existing row with the same PeriodOrderNo. Adding one twice makes two
    ''' rows, and TotalMonth and RentCostPerMonth count both.
    ''' </summary>
    Public Sub AddEnquiryBookSuiteDeal(ByVal PeriodOrderNo As Integer, ByVal DealMonth As Integer, ByVal DealRate As Decimal)
        Dim r As DataRow = NewRow("tblEnquiryBook_SuiteDeal")
        r("EnquiryRefNo") = EnquiryRefNo
        r("PeriodOrderNo") = PeriodOrderNo
        r("DealMonth") = DealMonth
        r("DealRate") = DealRate
        AddRow(r)
    End Sub

    Public Sub RemoveEnquiryBookSuiteDeal(ByVal PeriodOrderNo As Integer)
        For Each r As DataRow In Rows("tblEnquiryBook_SuiteDeal", AndFilter(RefFilter, "PeriodOrderNo=" & PeriodOrderNo))
            r.Delete()
        Next
    End Sub

    ''' <summary>The number of deal periods.</summary>
    Public ReadOnly Property DefaultBreakDown() As Integer
        Get
            ' A count of this enquiry's deal rows, one per period.
            Return Rows("tblEnquiryBook_SuiteDeal", RefFilter).Length
        End Get
    End Property

    ''' <summary>The months of all deal periods together.</summary>
    Public ReadOnly Property TotalMonth() As Integer
        Get
            Dim total As Integer = 0
            For Each r As DataRow In Rows("tblEnquiryBook_SuiteDeal", RefFilter)
                ' Each deal row needs a DealMonth value, since CInt of a null throws here.
                ' RentCostPerMonth depends on this total.
                total += CInt(r("DealMonth"))
            Next
            Return total
        End Get
    End Property

#End Region

#Region "Value-added items (furniture, connections)"

    Private Function ValueAddQty(ByVal ItemType As OTIISProposalItemType) As Integer
        ' A kind with no row yet reads as quantity 0.
        Dim r As DataRow = FirstRow("tblEnquiryBook_ValueAdd", AndFilter(RefFilter, "ProposalItemType=" & CInt(ItemType)))
        If r Is Nothing Then Return 0
        Return CInt(NullIf(r("Qty")))
    End Function

    ''' <summary>Sets the quantity of a value-added item, at the site's item for that kind and its current price.</summary>
    Private Sub SetValueAddQty(ByVal ItemType As OTIISProposalItemType, ByVal Qty As Integer)
        Dim r As DataRow = FirstRow("tblEnquiryBook_ValueAdd", AndFilter(RefFilter, "ProposalItemType=" & CInt(ItemType)))
        ' The first time a kind gets a quantity, a row is made for it. This needs the site to have
        ' an item set for that kind, since GetProposalItem returns Nothing otherwise and p is used
        ' without a check.
        If r Is Nothing Then
            Dim p As ProposalItem = OTIISSystem.GetSite(GetStr("SiteID")).GetProposalItem(ItemType)
            r = NewRow("tblEnquiryBook_ValueAdd")
            r("EnquiryRefNo") = EnquiryRefNo
            r("ProposalItemType") = CInt(ItemType)
            r("ItemID") = p.ItemID
            ' Both prices are copied from the site's item at that moment. Later price changes on
            ' the site do not reach this row, and GetTotalAmortisedCost keeps using the stored
            ' ListPrice.
            r("ListPrice") = p.ListPrice
            r("Price") = p.ListPrice
            AddRow(r)
        End If
        ' Set after AddRow, so the row is already in the table. Setting 0 keeps the row with a
        ' zero quantity rather than removing it.
        r("Qty") = Qty
    End Sub

    Public Function GetValuAddListPrice(ByVal ItemType As OTIISProposalItemType) As Decimal
        Dim r As DataRow = FirstRow("tblEnquiryBook_ValueAdd", AndFilter(RefFilter, "ProposalItemType=" & CInt(ItemType)))
        ' An item already on the enquiry reports the price it was stored with.
        If r IsNot Nothing Then Return CDec(NullIf(r("ListPrice")))
        Dim p As ProposalItem = OTIISSystem.GetSite(GetStr("SiteID")).GetProposalItem(ItemType)
        ' Gives 0 when the site has no item linked to this kind.
        If p Is Nothing Then Return 0
        Return p.ListPrice
    End Function

    Public Property NoOfExecutiveChair() As Integer
        Get
            Return ValueAddQty(OTIISProposalItemType.ExecutiveChair)
        End Get
        Set(ByVal Value As Integer)
            SetValueAddQty(OTIISProposalItemType.ExecutiveChair, Value)
        End Set
    End Property

    Public Property NoOfExecutiveDesk() As Integer
        Get
            Return ValueAddQty(OTIISProposalItemType.ExecutiveDesk)
        End Get
        Set(ByVal Value As Integer)
            SetValueAddQty(OTIISProposalItemType.ExecutiveDesk, Value)
        End Set
    End Property

    Public Property NoOfVisitorChair() As Integer
        Get
            Return ValueAddQty(OTIISProposalItemType.VisitorChairs)
        End Get
        Set(ByVal Value As Integer)
            SetValueAddQty(OTIISProposalItemType.VisitorChairs, Value)
        End Set
    End Property

    Public Property NoOfCabinet() As Integer
        Get
            Return ValueAddQty(OTIISProposalItemType.FilingCabinet)
        End Get
        Set(ByVal Value As Integer)
            SetValueAddQty(OTIISProposalItemType.FilingCabinet, Value)
        End Set
    End Property

    Public Property NoOfHottdesk() As Integer
        Get
            Return ValueAddQty(OTIISProposalItemType.HotDeskStorage)
        End Get
        Set(ByVal Value As Integer)
            SetValueAddQty(OTIISProposalItemType.HotDeskStorage, Value)
        End Set
    End Property

    Public Property NoOfExtension() As Integer
        Get
            Return ValueAddQty(OTIISProposalItemType.PhoneConnection)
        End Get
        Set(ByVal Value As Integer)
            SetValueAddQty(OTIISProposalItemType.PhoneConnection, Value)
        End Set
    End Property

    Public Property NoOfSmartOffice() As Integer
        Get
            Return ValueAddQty(OTIISProposalItemType.SmartOffice)
        End Get
        Set(ByVal Value As Integer)
            SetValueAddQty(OTIISProposalItemType.SmartOffice, Value)
        End Set
    End Property

#End Region
End Class

''' <summary>The rent rate of one period of an enquiry's deal (tblEnquiryBook_SuiteDeal); the rate is a fraction of the list price.</summary>
Public Class EnquiryBookSuiteDeal
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property DealMonth() As Integer
        Get
            Return [Get]("DealMonth")
        End Get
        Set(ByVal Value As Integer)
            [Set]("DealMonth", Value)
        End Set
    End Property

    Public Property DealRate() As Decimal
        Get
            Return [Get]("DealRate")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("DealRate", Value)
        End Set
    End Property
End Class

''' <summary>A suite proposed in an enquiry (tblEnquiryBook_SuiteSelection).</summary>
Public Class EnquiryBookSuiteSelection
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property Suite() As Suite
        Get
            ' The suite row is looked up afresh on each get, matched on the selection's site and
            ' suite number.
            Return New Suite(FirstRow("tblSuite", "SiteID=" & Q(GetStr("SiteID")) & " AND SuiteNo=" & [Get]("SuiteNo")))
        End Get
    End Property
End Class

Partial Public Class FollowUpItem

    ''' <summary>Records who changed the item; a prospect's item is written to the web database at once.</summary>
    Public Sub UpdateAuditData()
        ' The audit fields are set for every table this item may come from, but only prospect
        ' items are written at once.
        _Row("UpdatedBy") = Sys.Username
        _Row("LastUpdated") = OTIISSystem.ServerTime
        If _Row.Table.TableName = "tblProspectFollowUpItem" Then
            ' Prospect items keep their text in FollowUpItem, so ActionItem is copied into that
            ' column first.
            _Row("FollowUpItem") = _Row("ActionItem")
            ' The parameters are positional: the values after the statement must stay in the same
            ' order as @p0 to @p7.
            SalesExecute("UPDATE " & WebDB & "tblProspectFollowUpItem SET FollowUpItem=@p0, ActionDate=@p1, Completed=@p2, IsActionItem=@p3, UpdatedBy=@p4, LastUpdated=@p5 WHERE ProspectID=@p6 AND LineRefNo=@p7", _
                _Row("ActionItem"), _Row("ActionDate"), _Row("Completed"), _Row("IsActionItem"), _Row("UpdatedBy"), _Row("LastUpdated"), _Row("ProspectID"), _Row("LineRefNo"))
            ' The row is marked unchanged after the direct write, so a later save of the DataSet
            ' does not write it again.
            _Row.AcceptChanges()
        End If
    End Sub
End Class

Partial Public Class ProposalItem
    ''' <summary>
    ''' Raised by SetItem and Reset once the view row has been updated.
    ''' </summary>
    Public Event ProposalItemUpdated()

    Public ReadOnly Property ItemType() As OTIISProposalItemType
        Get
            Return [Get]("ProposalItemType")
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("Description")
        End Get
    End Property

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

    Public ReadOnly Property ListPrice() As Decimal
        Get
            ' Read live from the site's item each time rather than from this row.
            ' GetAllProposalItems fills ItemID only when the site can supply that item, and
            ' GetProposalItem returns only rows with an ItemID, so items reached that way have
            ' one.
            Return OTIISSystem.GetSite(GetStr("SiteID")).GetAvailableItem(ItemID).CurrentPrice()
        End Get
    End Property

    Private Function ItemRow() As DataRow
        ' Finds the stored link row in tblProposalItem, which is separate from the view row this
        ' object wraps.
        Return FirstRow("tblProposalItem", "SiteID=" & Q(GetStr("SiteID")) & " AND ProposalItemType=" & CInt(ItemType))
    End Function

    ''' <summary>Links the item kind to an item of the site.</summary>
    Public Sub SetItem(ByVal Item As ItemMaster)
        ' The stored link is created when it is missing, then both it and the view row get the new
        ' item. That way the view shows the change without being rebuilt.
        Dim r As DataRow = ItemRow()
        If r Is Nothing Then
            r = NewRow("tblProposalItem")
            r("ProposalItemType") = CInt(ItemType)
            r("SiteID") = GetStr("SiteID")
            AddRow(r)
        End If
        r("ItemID") = Item.ItemID
        _Row("ItemID") = Item.ItemID
        _Row("ItemCode") = Item.ItemCode
        _Row("ItemName") = Item.ItemName
        RaiseEvent ProposalItemUpdated()
    End Sub

    ''' <summary>Removes the link of the item kind to an item.</summary>
    Public Sub Reset()
        Dim r As DataRow = ItemRow()
        ' Deletes the stored link if there is one; the view row's item columns are cleared either
        ' way.
        If r IsNot Nothing Then r.Delete()
        For Each c As String In New String() {"ItemID", "ItemCode", "ItemName"}
            _Row(c) = DBNull.Value
        Next
        RaiseEvent ProposalItemUpdated()
    End Sub
End Class

''' <summary>Every kind of proposal item with the item of the site it stands for (table tblProposalItemView).</summary>
Public Class ProposalItemView
    Inherits OTIISDataView

    Friend Sub New(ByVal Table As DataTable)
        ' No filter, and rows are sorted by item kind, which is the order GetProposalItem(Index)
        ' follows.
        MyBase.New(Table, "", "ProposalItemType")
    End Sub

    Public Function GetProposalItem(ByVal Index As Integer) As ProposalItem
        Return New ProposalItem(RowAt(Index))
    End Function
End Class

Partial Public Class ProspectEnquirySource

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("EnquirySourceDescription")
        End Get
    End Property

    Public ReadOnly Property GetProspectEnquirySoruceDetailList() As List(Of ProspectEnquirySourceDetail)
        Get
            ' The list is rebuilt from the table on every get, in detail-ID order.
            Return Wrap(Rows("tblProspectEnquirySourceDetail", "EnquirySourceID=" & EnquirySourceID, "EnquirySourceDetailID"), Function(r) New ProspectEnquirySourceDetail(r))
        End Get
    End Property

    Public ReadOnly Property HasDetail() As Boolean
        Get
            ' Builds the whole detail list just to test whether it is empty.
            Return GetProspectEnquirySoruceDetailList.Count > 0
        End Get
    End Property
End Class

Partial Public Class ProspectEnquirySourceDetail

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("EnquirySourceDescription")
        End Get
    End Property
End Class

''' <summary>An enquiry made on a web site (view_WebEnquiry): an internet lead.</summary>
Public Class WebEnquiry
    Inherits OTIISObject

    Public Sub New(ByVal Row As WebEnquiryDataSet.view_WebEnquiryRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property RefNo() As Integer
        Get
            Return [Get]("RefNo")
        End Get
    End Property

    Public ReadOnly Property Title() As String
        Get
            Return GetStr("Title")
        End Get
    End Property

    Public ReadOnly Property Firstname() As String
        Get
            Return GetStr("Firstname")
        End Get
    End Property

    Public ReadOnly Property Lastname() As String
        Get
            Return GetStr("Lastname")
        End Get
    End Property

    Public ReadOnly Property CompanyName() As String
        Get
            Return GetStr("CompanyName")
        End Get
    End Property

    Public ReadOnly Property PhoneNo() As String
        Get
            Return GetStr("PhoneNo")
        End Get
    End Property

    Public ReadOnly Property Email() As String
        Get
            Return GetStr("Email")
        End Get
    End Property

    Public ReadOnly Property Commetns() As String
        Get
            Return GetStr("Comments")
        End Get
    End Property

    Public ReadOnly Property EnquiryDate() As Date
        Get
            Return [Get]("DateCreated")
        End Get
    End Property

    Public ReadOnly Property EnquiryTypeID() As Integer
        Get
            ' Val reads only the leading number of the text, so empty or non-numeric text gives 0.
            Return Val(GetStr("EnquiryTypeID"))
        End Get
    End Property

    Public ReadOnly Property ContactMethod() As OTIISContactMethodType
        Get
            ' The parsed number is cast straight to the enum; text such as "2" becomes member 2
            ' and empty text becomes 0.
            Return CInt(Val(GetStr("ContactMethod")))
        End Get
    End Property

    Public ReadOnly Property DomainCode() As Integer
        Get
            Return Val(GetStr("DomainCode"))
        End Get
    End Property

    Public ReadOnly Property MyInterest() As OTIISEnquiryType
        Get
            Return CInt(Val(GetStr("MyInterestType")))
        End Get
    End Property

    Public ReadOnly Property LocationToTour() As String
        Get
            Return GetStr("LocationToTour")
        End Get
    End Property

    Public ReadOnly Property HasBookTour() As Boolean
        Get
            Return [Get]("TourDate") IsNot Nothing
        End Get
    End Property

    ''' <summary>The tour asked for: its date with the hour and minute given.</summary>
    Public ReadOnly Property BookTourDateTime() As Date
        Get
            ' The tour day's own time is dropped and the asked-for hour and minute are added. For
            ' example, TourHour "14" and TourMin "30" give that day at 14:30; empty text adds 0.
            Return CDate([Get]("TourDate")).Date.AddHours(Val(GetStr("TourHour"))).AddMinutes(Val(GetStr("TourMin")))
        End Get
    End Property

    Private Function Detail(ByVal TableName As String) As DataView
        ' Each call reads the whole enquiry from the server again, so the two detail views come
        ' from separate reads.
        Return New DataView(Sys.DB.GetWebEnquiry(RefNo).Tables(TableName))
    End Function

    Public Function GetAllMyLocations() As DataView
        Return Detail("view_WebEnquiryMyLocation")
    End Function

    Public Function GetAllMyProducts() As DataView
        Return Detail("view_WebEnquiryMyProduct")
    End Function
End Class

''' <summary>A kind of web enquiry.</summary>
Public Class WebEnquiryType
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property EnquiryTypeID() As Integer
        Get
            Return [Get]("EnquiryType") ' tblEnquiryType keys its rows by EnquiryType
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("Description")
        End Get
    End Property
End Class

''' <summary>A web site that takes enquiries, per country.</summary>
Public Class WebDomain
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property DomainCode() As Integer
        Get
            Return [Get]("DomainCode")
        End Get
    End Property

    Public ReadOnly Property CountryCode() As String
        Get
            Return GetStr("CountryCode")
        End Get
    End Property

    Public ReadOnly Property URL() As String
        Get
            Return GetStr("URL")
        End Get
    End Property
End Class

Partial Public Class Site

    Private Sub LoadEnquiries()
        ' tblEnquiryBook is the table that decides whether the site's enquiry data is already
        ' loaded; every enquiry method of the site calls this first.
        LoadSiteTables(SiteID, "tblEnquiryBook", Function() Sys.DB.GetAllEnquiryBookData(SiteID))
    End Sub

    ''' <summary>A new enquiry of the site, not yet in the data (AddEnquiryBook adds it); new ones count down from -1.</summary>
    Public Function GetNewEnquiryBookObject() As EnquiryBook
        LoadEnquiries()
        ' Unsaved enquiries are numbered -1, -2 and so on, so they never clash with the positive
        ' numbers from the server and IsExistOnServer can tell them apart. Testing the step first
        ' makes the switch happen once.
        Dim c As DataColumn = Tbl("tblEnquiryBook").Columns("EnquiryRefNo")
        If c.AutoIncrementStep > 0 Then
            c.AutoIncrementSeed = -1
            c.AutoIncrementStep = -1
        End If
        ' The new row is Detached and not in the table until AddEnquiryBook is called.
        Dim r As DataRow = NewRow("tblEnquiryBook")
        r("SiteID") = SiteID
        r("EnquiryDate") = OTIISSystem.ServerTime
        r("DateCreated") = OTIISSystem.ServerTime
        r("CreatedBy") = Sys.Username
        Return New EnquiryBook(r)
    End Function

    Public Sub AddEnquiryBook(ByVal Enquiry As EnquiryBook)
        AddRow(Enquiry.Row)
    End Sub

    Public Function GetAllEnquiryBook() As DataView
        LoadEnquiries()
        ' Highest numbers first, so unsaved enquiries with negative numbers come last.
        Return View("tblEnquiryBook", "SiteID=" & Q(SiteID), "EnquiryRefNo DESC")
    End Function

    Public Function GetEnquiryBook(ByVal EnquiryRefNo As String) As EnquiryBook
        LoadEnquiries()
        ' Text that is not a number becomes 0, which matches no row and gives Nothing. The search
        ' covers the whole table, not only this site's rows.
        Dim r As DataRow = FirstRow("tblEnquiryBook", "EnquiryRefNo=" & CInt(Val(EnquiryRefNo)))
        If r Is Nothing Then Return Nothing
        Return New EnquiryBook(r)
    End Function

    ''' <summary>Each kind of proposal item with the site's item for it (table tblProposalItemView).</summary>
    Public Function GetAllProposalItems() As ProposalItemView
        LoadSiteTables(SiteID, "tblProposalItem", Function() Sys.DB.GetAllProposalItems(SiteID))
        ' A new, separate table is built on every call, so edits made through the returned view
        ' stay out of the DataSet.
        Dim t As New DataTable("tblProposalItemView")
        For Each c As String In New String() {"SiteID", "Description", "ItemID", "ItemCode", "ItemName"}
            t.Columns.Add(c, GetType(String))
        Next
        t.Columns.Add("ProposalItemType", GetType(Integer))
        For Each k As DataRow In Rows("tblProposalItemType", "", "ProposalItemType")
            ' Rows.Add fills values by column position, so SiteID and Description must stay the
            ' first two columns added above.
            Dim r As DataRow = t.Rows.Add(SiteID, k("Description"))
            r("ProposalItemType") = k("ProposalItemType")
            Dim p As DataRow = FirstRow("tblProposalItem", "SiteID=" & Q(SiteID) & " AND ProposalItemType=" & k("ProposalItemType"))
            ' The item columns are filled only when a link exists and the site can supply that
            ' item; otherwise the row keeps only the kind.
            If p IsNot Nothing AndAlso Not p.IsNull("ItemID") AndAlso GetAvailableItem(CStr(p("ItemID"))) IsNot Nothing Then
                r("ItemID") = p("ItemID")
                r("ItemCode") = GetAvailableItem(CStr(p("ItemID"))).ItemCode
                r("ItemName") = GetAvailableItem(CStr(p("ItemID"))).ItemName
            End If
        Next
        ' Marks the built rows as unchanged before they are handed out.
        t.AcceptChanges()
        Return New ProposalItemView(t)
    End Function

    ''' <summary>The site's item for a kind of proposal item, Nothing when none is set.</summary>
    Public Function GetProposalItem(ByVal ItemType As OTIISProposalItemType) As ProposalItem
        Dim v As ProposalItemView = GetAllProposalItems()
        For i As Integer = 0 To v.Count - 1
            ' Returns the first row of the wanted kind that has an item set; a kind with no item
            ' gives Nothing.
            If CInt(v(i)("ProposalItemType")) = CInt(ItemType) AndAlso Not IsDBNull(v(i)("ItemID")) Then Return v.GetProposalItem(i)
        Next
        Return Nothing
    End Function
End Class

Partial Public Class OTIISSystem
    Private _WebEnquiryBase As DataSet

    ''' <summary>The web domains and enquiry types (OTIISDB.GetWebEnquiryBaseData), read once.</summary>
    Private ReadOnly Property WebEnquiryBase() As DataSet
        Get
            ' Read on the first use only and kept for the life of this instance; it is never
            ' refreshed.
            If _WebEnquiryBase Is Nothing Then _WebEnquiryBase = _DB.GetWebEnquiryBaseData()
            Return _WebEnquiryBase
        End Get
    End Property

    Public ReadOnly Property WebDomains() As List(Of WebDomain)
        Get
            ' An empty filter selects every row, sorted by domain code.
            Return Wrap(WebEnquiryBase.Tables("tblWebDomain").Select("", "DomainCode"), Function(r) New WebDomain(r))
        End Get
    End Property

    Public Function GetWebDomain(ByVal DomainCode As Integer) As WebDomain
        ' Builds a fresh list and returns Nothing when no domain has the code.
        Return WebDomains.Find(Function(d) d.DomainCode = DomainCode)
    End Function

    Public ReadOnly Property WebEnquiryTypes() As List(Of WebEnquiryType)
        Get
            Return Wrap(WebEnquiryBase.Tables("tblEnquiryType").Select("", "EnquiryType"), Function(r) New WebEnquiryType(r))
        End Get
    End Property

    ''' <summary>Web enquiries of a domain in a date range, narrowed to an enquiry type (unless Nothing) and a text.</summary>
    Public Function GetAllWebEnquiry(ByVal DomainCode As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal EnquiryType As WebEnquiryType, ByVal Criteria As String) As DataView
        ' The rows read from the server are copied into a new typed table, so each row can be
        ' wrapped as a WebEnquiry.
        Dim t As DataTable = CopyTypedRows(New WebEnquiryDataSet().view_WebEnquiry, _DB.GetAllWebEnquiry(DomainCode, DateFrom, DateTo).Tables("view_WebEnquiry"))
        Dim typeFilter As String = String.Empty
        ' The type is matched as quoted text, which fits WebEnquiry.EnquiryTypeID parsing that
        ' column with Val.
        If EnquiryType IsNot Nothing Then typeFilter = "EnquiryTypeID=" & Q(CStr(EnquiryType.EnquiryTypeID))
        ' The type filter and the text search over name, company, email and phone are combined
        ' into one filter, with the newest enquiries first.
        Return New DataView(t, AndFilter(typeFilter, LikeFilter(Criteria, "Firstname", "Lastname", "CompanyName", "Email", "PhoneNo")), "DateCreated DESC", DataViewRowState.CurrentRows)
    End Function
End Class

Partial Public Class OTIISSystem

    Public ReadOnly Property EnquiryStatusList() As List(Of EnquiryStatus)
        Get
            ' Sorted by the status column, and GetEnquiryStatus indexes into this same order.
            Return Wrap(Rows("tblEnquiryStatus", "", "EnquiryStatus"), Function(r) New EnquiryStatus(r))
        End Get
    End Property

    Public ReadOnly Property EnquiryStatusCount() As Integer
        Get
            Return EnquiryStatusList.Count
        End Get
    End Property

    Public Function GetEnquiryStatus(ByVal Index As Integer) As EnquiryStatus
        Return EnquiryStatusList(Index)
    End Function

    Public ReadOnly Property EnquirySourceCount() As Integer
        Get
            ' Counts every row without a filter, so it matches the range of indexes
            ' GetEnquirySource accepts.
            Return Rows("tblEnquirySource").Length
        End Get
    End Property

    Public Function GetEnquirySource(ByVal Index As Integer) As EnquirySource
        ' The index refers to the sorted order, and a new wrapper is made on each call.
        Return New EnquirySource(Rows("tblEnquirySource", "", "EnquirySource")(Index))
    End Function

    Public ReadOnly Property BusinessTypeList() As List(Of BusinesssType)
        Get
            ' Sorted by description.
            Return Wrap(Rows("tblTypeOfBusiness", "", "Description"), Function(r) New BusinesssType(r))
        End Get
    End Property
End Class
