''' <summary>
''' The set-up of a new office client prepared in the office client wizard before the client
''' exists: its contacts and the extensions, internet, recurring charges, one-off charges and
''' first invoice proposed for it. Only tblProposedTransaction is typed; the other tables are
''' plain tables of the set.
''' </summary>
Partial Public Class ProposedContactDataSet
    Inherits DataSet

    ''' <summary>
    ''' The typed table instance, created once in the constructor and added to the set, so the
    ''' tblProposedTransaction property and Tables("tblProposedTransaction") return the same object.
    ''' </summary>
    Private tabletblProposedTransaction As tblProposedTransactionDataTable

    ''' <summary>
    ''' Builds the whole proposal schema in one go: the typed transaction table first, then five
    ''' plain tables through AddTable. Every table must exist here, since ProposedContactView
    ''' reaches each one by name and gets no table that is missing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "ProposedContactDataSet"
        Me.tabletblProposedTransaction = New tblProposedTransactionDataTable()
        MyBase.Tables.Add(Me.tabletblProposedTransaction)
        ' ContactIndex is the only link between a contact and its extension rows in
        ' tblProposedExtensionAllocation. No DataRelation is defined, so the two tables are joined
        ' by "ContactIndex=n" filters in Select.
        AddTable("tblProposedContact", "ContactIndex:Int32", "Title", "Firstname", "Lastname", "Email", "Phone", "Mobile", "ExtensionNo", "IsPrimary:Boolean")
        AddTable("tblProposedExtensionAllocation", "ContactIndex:Int32", "ExtensionNo", "ItemID", "ItemCode", "StartDate:DateTime", "EndDate:DateTime", "Price:Decimal", "AcceptMarkUp:Boolean", "IsObretroConnect:Boolean", "IsFax:Boolean")
        ' EndDate is left DBNull for an allocation without end. ProposedPeriodCharge.IsCurrent
        ' reads that null as ongoing.
        AddTable("tblProposedVLANAllocation", "VLAN", "ItemID", "ItemCode", "StartDate:DateTime", "EndDate:DateTime", "Price:Decimal", "ListPrice:Decimal", "Qty:Int32", "Note", "FirstMonthProrata:Boolean")
        AddTable("tblProposedRecurringAllocation", "ItemID", "ItemCode", "StartDate:DateTime", "EndDate:DateTime", "Price:Decimal", "ListPrice:Decimal", "Qty:Int32", "Note", "AcceptMarkUp:Boolean")
        AddTable("tblProposedInvoice", "ItemID", "ItemCode", "ItemName", "Description", "UnitPrice:Decimal", "Qty:Int32", "Price:Decimal", "TaxRate:Decimal", "DisplayQty:Boolean", "LanguageID:Int32")
    End Sub

    ''' <summary>A plain table of the set; each column given as "Name" (text) or "Name:Type".</summary>
    Private Sub AddTable(ByVal TableName As String, ByVal ParamArray Columns As String())
        Dim t As DataTable = MyBase.Tables.Add(TableName)
        For Each c As String In Columns
            ' Splits a spec such as "Price:Decimal" into {"Price", "Decimal"}. A spec such as
            ' "Title" has no colon and yields a single part.
            Dim p As String() = c.Split(":"c)
            ' The type name is prefixed with "System.", so "DateTime" becomes System.DateTime, and
            ' only core type names resolve. IIf evaluates both branches, so for "Title"
            ' Type.GetType("System.Title") still runs. It returns Nothing, which is discarded
            ' because p.Length = 1 picks String.
            t.Columns.Add(p(0), IIf(p.Length = 1, GetType(String), Type.GetType("System." & p(p.Length - 1))))
        Next
    End Sub

    Public ReadOnly Property tblProposedTransaction() As tblProposedTransactionDataTable
        Get
            Return Me.tabletblProposedTransaction
        End Get
    End Property

    ''' <summary>
    ''' The signature of the typed row-changed event raised by tblProposedTransactionDataTable.
    ''' </summary>
    Public Delegate Sub tblProposedTransactionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProposedTransactionRowChangeEvent)

    Partial Public Class tblProposedTransactionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Raised after every row change on the table, carrying the row already cast to
        ''' tblProposedTransactionRow.
        ''' </summary>
        Public Event tblProposedTransactionRowChanged As tblProposedTransactionRowChangeEventHandler

        ''' <summary>
        ''' The columns are added in code, not read from a schema. Price, ListPrice, Cost and
        ''' TotalPrice are Decimal, Qty is Integer and TransDate is Date, so values written through
        ''' ProposedView.Add are converted to these types.
        ''' </summary>
        Public Sub New()
            MyBase.New("tblProposedTransaction")
            For Each c As String In New String() {"ItemID", "ItemCode", "ActivityCode", "Note"}
                Me.Columns.Add(c, GetType(String))
            Next
            For Each c As String In New String() {"Price", "ListPrice", "Cost", "TotalPrice"}
                Me.Columns.Add(c, GetType(Decimal))
            Next
            Me.Columns.Add("Qty", GetType(Integer))
            Me.Columns.Add("TransDate", GetType(Date))
        End Sub

        ''' <summary>
        ''' Enumerating the table yields the objects in its Rows collection in their stored order.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The cast holds because NewRow builds rows through the NewRowFromBuilder override below.
        ''' </summary>
        Public Function NewtblProposedTransactionRow() As tblProposedTransactionRow
            Return CType(Me.NewRow, tblProposedTransactionRow)
        End Function

        ''' <summary>
        ''' Called by DataTable for every new row, including rows made by a plain
        ''' Tables("tblProposedTransaction").NewRow(). This is why the CType to
        ''' tblProposedTransactionRow in GetAllProposedTransactionsList succeeds.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblProposedTransactionRow(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row class this table holds, matching NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblProposedTransactionRow)
        End Function

        ''' <summary>
        ''' Calls the base first, so ordinary RowChanged handlers run before the typed event.
        ''' e.Action reports whether the row was added, changed or deleted.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblProposedTransactionRowChanged(Me, New tblProposedTransactionRowChangeEvent(CType(e.Row, tblProposedTransactionRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblProposedTransactionRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so typed rows come only from the table's builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    ''' <summary>
    ''' Event data pairing the changed typed row with the DataRowAction of the change.
    ''' </summary>
    Public Class tblProposedTransactionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProposedTransactionRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblProposedTransactionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblProposedTransactionRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

''' <summary>
''' The contacts proposed for a new office client (a view over tblProposedContact of its own
''' ProposedContactDataSet), with the rest of the proposed set-up kept in the same set.
''' </summary>
Public Class ProposedContactView
    Inherits OTIISDataView

    ''' <summary>
    ''' Holds the ProposedContact objects alongside the tblProposedContact rows. A contact's
    ''' ContactIndex is the list count at the moment it was added, so the first contact gets 0 and
    ''' the second gets 1.
    ''' </summary>
    Private _Contacts As New ArrayList

    Public Sub New()
        ' Each view owns a new ProposedContactDataSet. Proposals of one view never share rows with
        ' another view, and all other proposal tables are reached through this set.
        MyBase.New(New ProposedContactDataSet().Tables("tblProposedContact"), "", "ContactIndex")
    End Sub

    ''' <summary>
    ''' The set that owns the viewed contact table, and so every proposal table. ProposedContact
    ''' uses it to reach the extension rows.
    ''' </summary>
    Friend ReadOnly Property Data() As DataSet
        Get
            Return Table.DataSet
        End Get
    End Property

    ''' <summary>
    ''' Takes alternating name and value arguments, for example ("ItemID", id, "Qty", 2). The row is
    ''' added at once, and columns not named keep DBNull. An odd argument count fails on
    ''' NameValues(i + 1).
    ''' </summary>
    Private Function Add(ByVal TableName As String, ByVal ParamArray NameValues As Object()) As DataRow
        Dim r As DataRow = Data.Tables(TableName).NewRow()
        For i As Integer = 0 To NameValues.Length - 1 Step 2
            ' A Nothing value is stored as DBNull.Value, so a Note passed as Nothing reads back as
            ' a null column.
            r(CStr(NameValues(i))) = IIf(NameValues(i + 1) Is Nothing, DBNull.Value, NameValues(i + 1))
        Next
        ' For tblProposedTransaction this Rows.Add raises tblProposedTransactionRowChanged with
        ' the Add action.
        Data.Tables(TableName).Rows.Add(r)
        Return r
    End Function

    ''' <summary>
    ''' Wraps each row in an object made by Make. The resulting list holds objects over the live
    ''' rows, so setters on them write straight into the set.
    ''' </summary>
    Private Function List(ByVal TableName As String, ByVal Make As Func(Of DataRow, Object)) As ArrayList
        Dim l As New ArrayList
        ' Select() with no filter returns only current rows. A deleted row is skipped instead of
        ' being wrapped and later failing on access.
        For Each r As DataRow In Data.Tables(TableName).Select()
            l.Add(Make(r))
        Next
        Return l
    End Function

#Region "Contacts"

    ''' <summary>
    ''' Returns the view's own list, not a copy, so adding or removing through the result changes
    ''' the view's contacts.
    ''' </summary>
    Public Function GetProposedContactList() As ArrayList
        Return _Contacts
    End Function

    ''' <summary>Adds a contact; a new client starts on StartDate (or today) for Term months.</summary>
    Public Sub AddProposedContact(ByVal Contact As ProposedContact, ByVal StartDate As Object, ByVal Term As Integer)
        ' The contact row is created holding only ContactIndex, and Attach then copies the
        ' contact's details into it. When StartDate is Nothing, the server's date is used.
        Contact.Attach(Me, Add("tblProposedContact", "ContactIndex", _Contacts.Count), CDate(IIf(StartDate Is Nothing, OTIISSystem.ServerTime.Date, StartDate)), Term)
        _Contacts.Add(Contact)
    End Sub

    Public Sub RemoveProposedContact(ByVal Index As Integer)
        ' Index is a position in this view. Its ContactIndex value is used to pick the
        ' ProposedContact out of _Contacts.
        Dim c As ProposedContact = CType(_Contacts(CInt(RowAt(Index)("ContactIndex"))), ProposedContact)
        ' The contact's extension rows are deleted first, while c.Index can still be read from the
        ' contact's row, which is deleted on the next step.
        For Each r As DataRow In Data.Tables("tblProposedExtensionAllocation").Select("ContactIndex=" & c.Index)
            r.Delete()
        Next
        ' A row that was only added and never accepted is removed from the table outright by
        ' Delete.
        c.Row.Delete()
        _Contacts.Remove(c)
    End Sub

    ''' <summary>
    ''' Contacts keep their ExtensionNo. Calling UpdateExtensionAllocationList on each contact
    ''' proposes their extensions again.
    ''' </summary>
    Public Sub ClearProposedExtensionAllocation()
        Data.Tables("tblProposedExtensionAllocation").Clear()
    End Sub

    Public Function GetAllProposedExtensionAllocationList() As ArrayList
        Return List("tblProposedExtensionAllocation", Function(r) New ProposedExtensionAllocation(r))
    End Function

    ''' <summary>
    ''' Called only from ProposedContact.UpdateExtensionAllocationList. It stores the contact's
    ''' current ContactIndex and ExtensionNo with the item.
    ''' </summary>
    Friend Sub AddExtensionAllocation(ByVal Contact As ProposedContact, ByVal Item As AvailableItem, ByVal StartDate As Date, ByVal Price As Decimal)
        ' EndDate is not given, so the extension runs without end. Mark-up is accepted, and the
        ' connect and fax flags start False.
        Add("tblProposedExtensionAllocation", "ContactIndex", Contact.Index, "ExtensionNo", Contact.ExtensionNo, "ItemID", Item.ItemID, "ItemCode", Item.ItemCode, "StartDate", StartDate, "Price", Price, "AcceptMarkUp", True, "IsObretroConnect", False, "IsFax", False)
    End Sub

#End Region

#Region "Internet (VLAN)"

    Public Function GetAllProposedVLANAllocation() As DataView
        Return New DataView(Data.Tables("tblProposedVLANAllocation"))
    End Function

    Public Function GetAllProposedVLANAllocationList() As ArrayList
        Return List("tblProposedVLANAllocation", Function(r) New ProposedVLANAllocation(r))
    End Function

    ''' <summary>A period of a deal on a VLAN, charged at DealPrice; the first period may be charged pro rata.</summary>
    Public Sub AddProposedVLANAllocation(ByVal VLAN As VLAN, ByVal Item As AvailableItem, ByVal StartDate As Date, ByVal EndDate As Date, ByVal DealPrice As Decimal, ByVal PeriodPrice As Decimal, ByVal ListPrice As Decimal, ByVal Qty As Integer, ByVal Note As String, Optional ByVal FirstMonthProrata As Boolean = False)
        ' A DealPrice of zero falls back to PeriodPrice. With DealPrice 0 and PeriodPrice 150 the
        ' row stores 150; with DealPrice 120 it stores 120.
        Add("tblProposedVLANAllocation", "VLAN", VLAN.VLAN, "ItemID", Item.ItemID, "ItemCode", Item.ItemCode, "StartDate", StartDate, "EndDate", EndDate, "Price", IIf(DealPrice = 0D, PeriodPrice, DealPrice), "ListPrice", ListPrice, "Qty", Qty, "Note", Note, "FirstMonthProrata", FirstMonthProrata)
    End Sub

    ''' <summary>An allocation without end.</summary>
    Public Sub AddProposedVLANAllocation(ByVal VLAN As VLAN, ByVal Item As AvailableItem, ByVal StartDate As Date, ByVal Price As Decimal, ByVal ListPrice As Decimal, ByVal Qty As Integer, ByVal Note As String, ByVal FirstMonthProrata As Boolean)
        ' EndDate is not written, so the row stays ongoing.
        Add("tblProposedVLANAllocation", "VLAN", VLAN.VLAN, "ItemID", Item.ItemID, "ItemCode", Item.ItemCode, "StartDate", StartDate, "Price", Price, "ListPrice", ListPrice, "Qty", Qty, "Note", Note, "FirstMonthProrata", FirstMonthProrata)
    End Sub

    ''' <summary>The last allocation added runs on without end.</summary>
    Public Sub ChangeLastRowToOngoing()
        Dim t As DataTable = Data.Tables("tblProposedVLANAllocation")
        ' Takes the last row of the Rows collection, so the table must hold at least one row.
        ' Clearing EndDate turns that period into one without end.
        t.Rows(t.Rows.Count - 1)("EndDate") = DBNull.Value
    End Sub

#End Region

#Region "Recurring charges"

    Public Function GetAllProposedRecurringAllocation() As DataView
        Return New DataView(Data.Tables("tblProposedRecurringAllocation"))
    End Function

    Public Function GetAllProposedRecurringAllocationList() As ArrayList
        Return List("tblProposedRecurringAllocation", Function(r) New ProposedRecurringAllocation(r))
    End Function

    Public Sub AddProposedRecurringCharge(ByVal Item As AvailableItem, ByVal StartDate As Date, ByVal Price As Decimal, ByVal ListPrice As Decimal, ByVal Qty As Integer, ByVal Note As String, ByVal AcceptMarkUp As Boolean)
        Add("tblProposedRecurringAllocation", "ItemID", Item.ItemID, "ItemCode", Item.ItemCode, "StartDate", StartDate, "Price", Price, "ListPrice", ListPrice, "Qty", Qty, "Note", Note, "AcceptMarkUp", AcceptMarkUp)
    End Sub

    Public Sub AddProposedRecurringCharge(ByVal Item As AvailableItem, ByVal StartDate As Date, ByVal EndDate As Date, ByVal Price As Decimal, ByVal ListPrice As Decimal, ByVal Qty As Integer, ByVal Note As String, ByVal AcceptMarkUp As Boolean)
        Add("tblProposedRecurringAllocation", "ItemID", Item.ItemID, "ItemCode", Item.ItemCode, "StartDate", StartDate, "EndDate", EndDate, "Price", Price, "ListPrice", ListPrice, "Qty", Qty, "Note", Note, "AcceptMarkUp", AcceptMarkUp)
    End Sub

    ''' <summary>A charge for the first month only.</summary>
    Public Sub AddFirstMonthProposedRecurringCharge(ByVal Item As AvailableItem, ByVal StartDate As Date, ByVal Price As Decimal, ByVal ListPrice As Decimal, ByVal Qty As Integer, ByVal Note As String, ByVal AcceptMarkUp As Boolean)
        ' The charge ends the day before the same day of the next month, so a start on day 15 ends
        ' on day 14. AddMonths clamps to the month's last day, so a start on day 31 before a
        ' 28-day month ends on day 27.
        AddProposedRecurringCharge(Item, StartDate, StartDate.AddMonths(1).AddDays(-1), Price, ListPrice, Qty, Note, AcceptMarkUp)
    End Sub

#End Region

#Region "One-off charges"

    Public Function GetAllProposedTransactions() As DataView
        Return New DataView(Data.Tables("tblProposedTransaction"))
    End Function

    Public Function GetAllProposedTransactionsList() As ArrayList
        Return List("tblProposedTransaction", Function(r) New ProposedTransaction(CType(r, ProposedContactDataSet.tblProposedTransactionRow)))
    End Function

    Public Sub AddProposedTransaction(ByVal Item As AvailableItem, ByVal Price As Decimal, ByVal Qty As Integer, ByVal Note As String, ByVal TransDate As Date)
        ' ListPrice is the item's current price, whatever Price is charged. TotalPrice is worked
        ' out once here, so Price 25 with Qty 3 stores 75. Cost stays DBNull.
        Add("tblProposedTransaction", "ItemID", Item.ItemID, "ItemCode", Item.ItemCode, "ActivityCode", Item.ActivityCode, "Price", Price, "ListPrice", Item.CurrentPrice(), "TotalPrice", Price * Qty, "Qty", Qty, "Note", Note, "TransDate", TransDate)
    End Sub

#End Region

#Region "First invoice"

    Public Function GetProposedInvoice() As DataView
        Return New DataView(Data.Tables("tblProposedInvoice"))
    End Function

    Public Sub ClearProposedInvoice()
        Data.Tables("tblProposedInvoice").Clear()
    End Sub

    ''' <summary>A line of the first invoice at the item's tax rate of today, named in the language given.</summary>
    Public Sub AddProposedInvoiceItem(ByVal Item As AvailableItem, ByVal UnitPrice As Decimal, ByVal Qty As Integer, ByVal Description As String, ByVal DisplayQty As Boolean, ByVal LanguageID As Integer)
        ' Price is UnitPrice × Qty, for example 40 × 2 = 80. TaxRate is looked up for the local
        ' date Today and stored as a percentage.
        Add("tblProposedInvoice", "ItemID", Item.ItemID, "ItemCode", Item.ItemCode, "ItemName", Item.AltItemName(LanguageID), "Description", Description, "UnitPrice", UnitPrice, "Qty", Qty, "Price", UnitPrice * Qty, "TaxRate", Item.TaxRate(Today), "DisplayQty", DisplayQty, "LanguageID", LanguageID)
    End Sub

    Public ReadOnly Property SubTotal() As Decimal
        Get
            ' Compute returns DBNull when the table has no rows. This gives the 0 on the next
            ' line.
            Dim o As Object = Data.Tables("tblProposedInvoice").Compute("SUM(Price)", "")
            Return CDec(IIf(o Is DBNull.Value, 0D, o))
        End Get
    End Property

    Public ReadOnly Property TotalTax() As Decimal
        Get
            Dim total As Decimal = 0
            For Each r As DataRow In Data.Tables("tblProposedInvoice").Select()
                ' Tax is worked out per line from the stored percentage. A line of 80 at rate 7.5
                ' adds 6.
                total += CDec(r("Price")) * CDec(r("TaxRate")) / 100
            Next
            ' Rounding happens once, on the total, with Decimal.Round's default to-even rule. A
            ' total of 9.99975 becomes 10.00, and 0.125 becomes 0.12.
            Return Decimal.Round(total, 2)
        End Get
    End Property

#End Region
End Class

''' <summary>A contact proposed for a new client, with the extension to give them.</summary>
Public Class ProposedContact
    Private _View As ProposedContactView
    ''' <summary>
    ''' Nothing until AddProposedContact attaches the contact. Before then the setters only keep
    ''' values in the fields.
    ''' </summary>
    Private _Row As DataRow
    Private _StartDate As Date
    Private _Term As Integer
    ''' <summary>
    ''' The Alt names and PositionTitle are not columns of tblProposedContact, so they live only in
    ''' this object and Sync never copies them.
    ''' </summary>
    Private _Title, _Firstname, _Lastname, _AltFirstname, _AltLastname, _PositionTitle, _Email, _Phone, _Mobile, _ExtensionNo As String
    Private _IsPrimary, _CheckID, _ExtSkip As Boolean

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Links the contact to its row and records the client's start date and term. Sync then pushes
    ''' any details already set into the new row.
    ''' </summary>
    Friend Sub Attach(ByVal View As ProposedContactView, ByVal Row As DataRow, ByVal StartDate As Date, ByVal Term As Integer)
        _View = View
        _Row = Row
        _StartDate = StartDate
        _Term = Term
        ' Details set before the contact was added reach the row here.
        Sync()
    End Sub

    Friend ReadOnly Property Row() As DataRow
        Get
            Return _Row
        End Get
    End Property

    ''' <summary>
    ''' Read from the row, so it is valid only after Attach.
    ''' </summary>
    Friend ReadOnly Property Index() As Integer
        Get
            Return _Row("ContactIndex")
        End Get
    End Property

    ''' <summary>Shows the changed details in the view's grid.</summary>
    Private Sub Sync()
        ' Before Attach there is no row. The setters then only update the fields.
        If _Row Is Nothing Then Return
        _Row("Title") = _Title : _Row("Firstname") = _Firstname : _Row("Lastname") = _Lastname
        _Row("Email") = _Email : _Row("Phone") = _Phone : _Row("Mobile") = _Mobile
        _Row("ExtensionNo") = _ExtensionNo : _Row("IsPrimary") = _IsPrimary
    End Sub

    Public Property Title() As String
        Get
            Return _Title
        End Get
        Set(ByVal Value As String)
            _Title = Value : Sync()
        End Set
    End Property

    Public Property Firstname() As String
        Get
            Return _Firstname
        End Get
        Set(ByVal Value As String)
            _Firstname = Value : Sync()
        End Set
    End Property

    Public Property Lastname() As String
        Get
            Return _Lastname
        End Get
        Set(ByVal Value As String)
            _Lastname = Value : Sync()
        End Set
    End Property

    Public Property AltFirstname() As String
        Get
            Return _AltFirstname
        End Get
        Set(ByVal Value As String)
            _AltFirstname = Value
        End Set
    End Property

    Public Property AltLastname() As String
        Get
            Return _AltLastname
        End Get
        Set(ByVal Value As String)
            _AltLastname = Value
        End Set
    End Property

    Public Property PositionTitle() As String
        Get
            Return _PositionTitle
        End Get
        Set(ByVal Value As String)
            _PositionTitle = Value
        End Set
    End Property

    Public Property Email() As String
        Get
            Return _Email
        End Get
        Set(ByVal Value As String)
            _Email = Value : Sync()
        End Set
    End Property

    Public Property Phone() As String
        Get
            Return _Phone
        End Get
        Set(ByVal Value As String)
            _Phone = Value : Sync()
        End Set
    End Property

    Public Property Mobile() As String
        Get
            Return _Mobile
        End Get
        Set(ByVal Value As String)
            _Mobile = Value : Sync()
        End Set
    End Property

    Public Property IsPrimary() As Boolean
        Get
            Return _IsPrimary
        End Get
        Set(ByVal Value As Boolean)
            _IsPrimary = Value : Sync()
        End Set
    End Property

    ''' <summary>The contact's identity was checked.</summary>
    Public Property CheckID() As Boolean
        Get
            Return _CheckID
        End Get
        Set(ByVal Value As Boolean)
            _CheckID = Value
        End Set
    End Property

    ''' <summary>The contact gets no extension.</summary>
    Public Property ExtSkip() As Boolean
        Get
            Return _ExtSkip
        End Get
        Set(ByVal Value As Boolean)
            _ExtSkip = Value
        End Set
    End Property

    Public Property ExtensionNo() As String
        Get
            Return _ExtensionNo
        End Get
        Set(ByVal Value As String)
            _ExtensionNo = Value : Sync()
        End Set
    End Property

    Public Function GetProposedExtensionAllocationList() As ArrayList
        Dim l As New ArrayList
        ' Select with a filter returns only current rows whose ContactIndex equals this contact's
        ' index.
        For Each r As DataRow In _View.Data.Tables("tblProposedExtensionAllocation").Select("ContactIndex=" & Index)
            l.Add(New ProposedExtensionAllocation(r))
        Next
        Return l
    End Function

    ''' <summary>Proposes the contact's extension from the client's start, at the site's extension item and its price.</summary>
    Public Sub UpdateExtensionAllocationList()
        ' Earlier proposals for this contact are deleted first, so repeated calls leave at most
        ' one extension row.
        For Each r As DataRow In _View.Data.Tables("tblProposedExtensionAllocation").Select("ContactIndex=" & Index)
            r.Delete()
        Next
        ' An ExtSkip contact, or a contact with an empty ExtensionNo, ends with no extension row
        ' at all.
        If _ExtSkip OrElse String.IsNullOrEmpty(_ExtensionNo) Then Return
        Dim item As AvailableItem = Sys.CurrentSite.GetAvailableItemByType(OTIISItemType.Extension)
        ' The price is the extension item's current price at the time of the call, and the start
        ' is the date given in Attach.
        _View.AddExtensionAllocation(Me, item, _StartDate, item.CurrentPrice())
    End Sub
End Class

''' <summary>An extension proposed for a contact (a row of tblProposedExtensionAllocation).</summary>
Public Class ProposedExtensionAllocation
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property ExtensionNo() As String
        Get
            Return GetStr("ExtensionNo")
        End Get
    End Property

    Public ReadOnly Property ItemID() As String
        Get
            Return GetStr("ItemID")
        End Get
    End Property

    ''' <summary>
    ''' Looked up on the current site by the stored ItemID each time it is read.
    ''' </summary>
    Public ReadOnly Property ExtItem() As AvailableItem
        Get
            Return Sys.CurrentSite.GetAvailableItem(ItemID)
        End Get
    End Property

    Public ReadOnly Property StartDate() As Date
        Get
            Return [Get]("StartDate")
        End Get
    End Property

    Public ReadOnly Property EndDate() As Date
        Get
            Return [Get]("EndDate")
        End Get
    End Property

    Public ReadOnly Property IsEndDateNothing() As Boolean
        Get
            ' Rows made by AddExtensionAllocation never set EndDate, so this is True for them.
            Return _Row.IsNull("EndDate")
        End Get
    End Property

    Public ReadOnly Property Price() As Decimal
        Get
            Return [Get]("Price")
        End Get
    End Property

    Public ReadOnly Property AcceptMarkUp() As Boolean
        Get
            Return [Get]("AcceptMarkUp")
        End Get
    End Property

    Public ReadOnly Property IsObretroConnect() As Boolean
        Get
            Return [Get]("IsObretroConnect")
        End Get
    End Property

    Public ReadOnly Property IsFax() As Boolean
        Get
            Return [Get]("IsFax")
        End Get
    End Property
End Class

''' <summary>A charge proposed for a new client (a row of one of the proposal tables): item, price, quantity and note.</summary>
Public MustInherit Class ProposedCharge
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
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

    Public Property Price() As Decimal
        Get
            Return [Get]("Price")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("Price", Value)
        End Set
    End Property

    Public Property ListPrice() As Decimal
        Get
            Return [Get]("ListPrice")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("ListPrice", Value)
        End Set
    End Property

    Public Property Qty() As Integer
        Get
            Return [Get]("Qty")
        End Get
        Set(ByVal Value As Integer)
            [Set]("Qty", Value)
        End Set
    End Property

    Public Property Note() As String
        Get
            Return GetStr("Note")
        End Get
        Set(ByVal Value As String)
            [Set]("Note", Value)
        End Set
    End Property

    Public Sub Delete()
        ' Rows added in the wizard are removed from their table by Delete, so the List methods no
        ' longer return them.
        _Row.Delete()
    End Sub
End Class

''' <summary>A charge proposed for a period: from StartDate to EndDate, or ongoing without one.</summary>
Public MustInherit Class ProposedPeriodCharge
    Inherits ProposedCharge

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property StartDate() As Date
        Get
            Return [Get]("StartDate")
        End Get
        Set(ByVal Value As Date)
            [Set]("StartDate", Value)
        End Set
    End Property

    Public Property EndDate() As Date
        Get
            Return [Get]("EndDate")
        End Get
        Set(ByVal Value As Date)
            [Set]("EndDate", Value)
        End Set
    End Property

    ''' <summary>Ongoing: no end date; setting it True clears the end date.</summary>
    Public Property IsCurrent() As Boolean
        Get
            Return _Row.IsNull("EndDate")
        End Get
        Set(ByVal Value As Boolean)
            ' Setting False changes nothing. The row stays ongoing until EndDate is set.
            If Value Then _Row("EndDate") = DBNull.Value
        End Set
    End Property
End Class

''' <summary>A recurring charge proposed for a new client (a row of tblProposedRecurringAllocation).</summary>
Public Class ProposedRecurringAllocation
    Inherits ProposedPeriodCharge

    Public Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property AcceptMarkUp() As Boolean
        Get
            Return [Get]("AcceptMarkUp")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("AcceptMarkUp", Value)
        End Set
    End Property
End Class

''' <summary>Internet on a VLAN proposed for a new client (a row of tblProposedVLANAllocation).</summary>
Public Class ProposedVLANAllocation
    Inherits ProposedPeriodCharge

    Public Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property VLAN() As VLAN
        Get
            ' The VLAN is found on the current site from the VLAN text stored in the row.
            Return Sys.CurrentSite.GetVLAN(GetStr("VLAN"))
        End Get
    End Property

    Public ReadOnly Property Item() As AvailableItem
        Get
            Return Sys.CurrentSite.GetAvailableItem(ItemID)
        End Get
    End Property

    ''' <summary>The first month is charged pro rata.</summary>
    Public Property FirstMonthProrata() As Boolean
        Get
            Return [Get]("FirstMonthProrata")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("FirstMonthProrata", Value)
        End Set
    End Property
End Class

''' <summary>A one-off charge proposed for a new client (a row of tblProposedTransaction).</summary>
Public Class ProposedTransaction
    Inherits ProposedCharge

    Public Sub New(ByVal Row As ProposedContactDataSet.tblProposedTransactionRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property ActivityCode() As String
        Get
            Return GetStr("ActivityCode")
        End Get
    End Property

    Public WriteOnly Property Item() As AvailableItem
        Set(ByVal Value As AvailableItem)
            ' Only the item columns change. Price, ListPrice and TotalPrice keep their values.
            _Row("ItemID") = Value.ItemID
            _Row("ItemCode") = Value.ItemCode
            _Row("ActivityCode") = Value.ActivityCode
        End Set
    End Property

    ''' <summary>The base cost of a mark-up item.</summary>
    Public Property Cost() As Decimal
        Get
            Return [Get]("Cost")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("Cost", Value)
        End Set
    End Property

    ''' <summary>
    ''' Stored, not derived. Setting Price or Qty leaves TotalPrice as it was.
    ''' </summary>
    Public Property TotalPrice() As Decimal
        Get
            Return [Get]("TotalPrice")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("TotalPrice", Value)
        End Set
    End Property

    Public Property TransDate() As Date
        Get
            Return [Get]("TransDate")
        End Get
        Set(ByVal Value As Date)
            [Set]("TransDate", Value)
        End Set
    End Property
End Class

''' <summary>An item of a virtual-office package proposed to a client, with quantity and price.</summary>
Public Class ProposedVirtualPackage
    ''' <summary>
    ''' A plain object not backed by any row. The item is fixed at construction, while Qty and Price
    ''' can change.
    ''' </summary>
    Private _Item As AvailableItem
    Private _Qty As Integer
    Private _Price As Decimal

    Public Sub New(ByVal Item As AvailableItem, ByVal Qty As Integer, ByVal Price As Decimal)
        _Item = Item
        _Qty = Qty
        _Price = Price
    End Sub

    Public ReadOnly Property Item() As AvailableItem
        Get
            Return _Item
        End Get
    End Property

    ''' <summary>
    ''' Read through the item on every call, so it follows the AvailableItem given to the
    ''' constructor.
    ''' </summary>
    Public ReadOnly Property ItemCode() As String
        Get
            Return _Item.ItemCode
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return _Item.ItemName
        End Get
    End Property

    Public Property Qty() As Integer
        Get
            Return _Qty
        End Get
        Set(ByVal Value As Integer)
            _Qty = Value
        End Set
    End Property

    Public Property Price() As Decimal
        Get
            Return _Price
        End Get
        Set(ByVal Value As Decimal)
            _Price = Value
        End Set
    End Property
End Class
