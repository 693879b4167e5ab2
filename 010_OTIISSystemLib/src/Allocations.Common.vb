''' <summary>
''' Base of the allocations billed by period (lease, extension, VLAN, recurring charge, virtual
''' office, hot-desk package and service): item, dates, prices, an open end (no end date: the
''' allocation is current) and the credit back of what was billed past a new end date.
''' </summary>
Public MustInherit Class Allocation
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Overridable ReadOnly Property Client() As Client
        Get
            Return Client.Find([Get]("ClientID"))
        End Get
    End Property

    Public Property StartDate() As Date
        Get
            Return [Get]("StartDate")
        End Get
        Set(ByVal Value As Date)
            [Set]("StartDate", Value)
        End Set
    End Property

    ''' <summary>The column is Enddate or EndDate by table; the lookup ignores case.</summary>
    Public Property EndDate() As Date
        Get
            Return [Get]("EndDate")
        End Get
        Set(ByVal Value As Date)
            [Set]("EndDate", Value)
        End Set
    End Property

    ''' <summary>Current: ongoing, with no end date.</summary>
    Public ReadOnly Property IsCurrent() As Boolean
        Get
            Return _Row.IsNull("EndDate")
        End Get
    End Property

    Public Sub SetAsCurrent()
        [Set]("EndDate", Nothing)
        Stamp(_Row)
    End Sub

    Public Property LastDateBilled() As Date
        Get
            Return [Get]("LastDateBilled")
        End Get
        Set(ByVal Value As Date)
            [Set]("LastDateBilled", Value)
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

    Public Property Price() As Decimal
        Get
            Return [Get]("Price")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("Price", Value)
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

    Public Property Terminated() As Boolean
        Get
            Return [Get]("Terminated")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("Terminated", Value)
        End Set
    End Property

    ''' <summary>The first month is charged pro rata (ReverseProrata); the end date then stays fixed.</summary>
    Public Property FirstMonthProrata() As Boolean
        Get
            Return [Get]("ReverseProrata")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("ReverseProrata", Value)
            Stamp(_Row)
        End Set
    End Property

    Friend Overridable ReadOnly Property SiteID() As String
        Get
            Return GetStr("SiteID")
        End Get
    End Property

    ''' <summary>The charged item of the site; setting it also keeps the row's item code.</summary>
    Friend Overridable ReadOnly Property ItemID() As Object
        Get
            Return [Get]("ItemID")
        End Get
    End Property

    Public Property Item() As AvailableItem
        Get
            Return AvailableItem.Find(SiteID, ItemID)
        End Get
        Set(ByVal Value As AvailableItem)
            [Set]("ItemID", Value.ItemID)
            If _Row.Table.Columns.Contains("ItemCode") Then [Set]("ItemCode", Value.ItemCode)
            Stamp(_Row)
        End Set
    End Property

    Public ReadOnly Property ItemCode() As String
        Get
            If Item Is Nothing Then Return String.Empty
            Return Item.ItemCode
        End Get
    End Property

    Public ReadOnly Property ItemName() As String
        Get
            If Item Is Nothing Then Return String.Empty
            Return Item.ItemName
        End Get
    End Property

    ''' <summary>The unit the allocation is billed by (its own, else its item's).</summary>
    Public ReadOnly Property ChargeUnit() As OTIISChargeUnit
        Get
            If _Row.Table.Columns.Contains("ChargeUnit") AndAlso Not _Row.IsNull("ChargeUnit") Then Return CType(_Row("ChargeUnit"), OTIISChargeUnit)
            If Item Is Nothing OrElse Item.ItemPrice Is Nothing OrElse Item.ChargeUnit Is Nothing Then Return OTIISChargeUnit.Monthly
            Return Item.ChargeUnit.UnitCode
        End Get
    End Property

    ''' <summary>How many units are billed each period.</summary>
    Friend Overridable ReadOnly Property BilledQty() As Integer
        Get
            Return 1
        End Get
    End Property

    Public Sub UpdateAuditData()
        Stamp(_Row)
    End Sub

    Public Overridable Sub Delete()
        _Row.Delete()
    End Sub

    ''' <summary>
    ''' When billing ran past EndDate, credits the client the pro rata price of the days from the
    ''' day after EndDate to LastDateBilled (a credit note) and moves LastDateBilled back.
    ''' </summary>
    Public Sub CreditBack(ByVal EndDate As Date)
        If _Row.IsNull("LastDateBilled") OrElse LastDateBilled <= EndDate Then Return
        Dim Amount As Decimal = ProRata(Price * BilledQty, EndDate.AddDays(1), LastDateBilled)
        If Amount > 0 Then
            Client.AddCreditNote(Item, OTIISServerTime.Date, Amount, 0, 0, 0, 0, "Credit back " & ItemCode & " " & EndDate.AddDays(1).ToShortDateString & " - " & LastDateBilled.ToShortDateString)
        End If
        LastDateBilled = EndDate
        Stamp(_Row)
    End Sub

    ''' <summary>Ends the allocation on EndDate (crediting back what was billed past it) and marks it terminated.</summary>
    Friend Sub Terminate(ByVal EndDate As Date)
        If IsCurrent OrElse Me.EndDate > EndDate Then Me.EndDate = EndDate
        CreditBack(Me.EndDate)
        Terminated = True
        Stamp(_Row)
    End Sub

    ''' <summary>A monthly price for the days From..To, each month counted by its own length.</summary>
    Friend Shared Function ProRata(ByVal MonthlyPrice As Decimal, ByVal From As Date, ByVal [To] As Date) As Decimal
        Dim Total As Decimal = 0
        Dim d As Date = From.Date
        While d <= [To].Date
            Dim MonthEnd As Date = New Date(d.Year, d.Month, 1).AddMonths(1).AddDays(-1)
            Dim Last As Date = IIf(MonthEnd < [To].Date, MonthEnd, [To].Date)
            Total += MonthlyPrice * ((Last - d).Days + 1) / Date.DaysInMonth(d.Year, d.Month)
            d = Last.AddDays(1)
        End While
        Return Decimal.Round(Total, 2)
    End Function

    ''' <summary>A new allocation row of TableName for the client and item, from StartDate to EndDate (Nothing: ongoing).</summary>
    Friend Shared Function NewAllocationRow(ByVal TableName As String, ByVal Client As Client, ByVal Item As AvailableItem, ByVal StartDate As Date, ByVal EndDate As Object, ByVal Price As Decimal, ByVal ListPrice As Decimal, ByVal Note As String) As DataRow
        Dim r As DataRow = NewRow(TableName)
        Dim Cols As DataColumnCollection = r.Table.Columns
        If Client IsNot Nothing Then
            r("ClientID") = Client.ClientID
            If Cols.Contains("ClientCode") Then r("ClientCode") = Client.ClientCode
        End If
        r("SiteID") = Sys.CurrentSite.SiteID
        If Item IsNot Nothing Then
            r("ItemID") = Item.ItemID
            If Cols.Contains("ItemCode") Then r("ItemCode") = Item.ItemCode
            If Cols.Contains("ItemType") Then r("ItemType") = CInt(Item.ItemType)
            If Cols.Contains("ChargeUnit") AndAlso Item.ItemPrice IsNot Nothing AndAlso Item.ChargeUnit IsNot Nothing Then r("ChargeUnit") = CInt(Item.ChargeUnit.UnitCode)
        End If
        r("StartDate") = StartDate.Date
        If EndDate IsNot Nothing Then r("EndDate") = CDate(EndDate).Date
        If Cols.Contains("LastDateBilled") Then r("LastDateBilled") = StartDate.Date.AddDays(-1) ' nothing billed yet
        r("Price") = Price
        r("ListPrice") = ListPrice
        If Cols.Contains("Note") Then r("Note") = IIf(Note Is Nothing, String.Empty, Note)
        For Each c As String In New String() {"ReverseProrata", "ProrataPaid", "Terminated", "AcceptMarkup"}
            If Cols.Contains(c) Then r(c) = False
        Next
        For Each c As String In New String() {"CreatedBy", "UpdatedBy"}
            If Cols.Contains(c) Then r(c) = Sys.Username
        Next
        For Each c As String In New String() {"DateCreated", "LastUpdated", "DateRegistered"}
            If Cols.Contains(c) Then r(c) = OTIISServerTime
        Next
        Return r
    End Function
End Class

''' <summary>Data of the allocations read on demand.</summary>
Friend Module AllocationData

    ''' <summary>Adds rows read from the database (past allocations...) to the loaded tables, keeping local changes.</summary>
    Friend Sub MergeRows(ByVal Source As DataSet)
        Sys.Data.Merge(Source, True, MissingSchemaAction.Ignore)
    End Sub

    ''' <summary>Gives a new row the next key of Column, unless the table numbers it itself.</summary>
    Friend Sub NewKey(ByVal Row As DataRow, ByVal Column As String)
        If Not Row.Table.Columns(Column).AutoIncrement Then Row(Column) = NextID(Row.Table.TableName, Column)
    End Sub

    Friend Function FindContact(ByVal ClientID As Object, ByVal ContactNo As Object) As Contact
        Dim r As DataRow = FirstRow("tblContact", "ClientID=" & Q(NullIf(ClientID)) & " AND ContactNo=" & Q(NullIf(ContactNo)))
        If r Is Nothing Then Return Nothing
        Return New Contact(r)
    End Function
End Module
