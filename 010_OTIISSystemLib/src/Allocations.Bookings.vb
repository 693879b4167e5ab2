Imports System.Data.SqlClient

' Bookable resources of a site, its booking rules (opening hours per weekday, holiday closings)
' and the bookings, which go to the database at once (tblBookingSummary, through OTIISDB).

Partial Public Class Resource
    Implements IComparable

    ''' <summary>Resources sort by name.</summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
        ' Casts obj to Resource, so comparing with any other type throws InvalidCastException.
        ' String.Compare then orders the two by Description, which reads the ResourceName column.
        Return String.Compare(Description, CType(obj, Resource).Description)
    End Function

    ''' <summary>
    ''' Friend, because BookingView.Create and HasCurrentBooking need the key as an Integer, while
    ''' callers outside the library get the string form below.
    ''' </summary>
    Friend ReadOnly Property ResourceID() As Integer
        Get
            Return [Get]("ResourceID")
        End Get
    End Property

    Public ReadOnly Property ResourceIDDesc() As String
        Get
            Return CStr(ResourceID)
        End Get
    End Property

    Public Property Description() As String
        Get
            Return GetStr("ResourceName")
        End Get
        Set(ByVal Value As String)
            [Set]("ResourceName", Value)
        End Set
    End Property

    Public Property ResourceType() As ResourceType
        Get
            ' The type is looked up through Sys.GetResourceTypeByID on every read. The result is
            ' Nothing when no tblResourceType row matches, so callers must check it, as
            ' IsSecretaryService does.
            Return Sys.GetResourceTypeByID([Get]("ResourceTypeID"))
        End Get
        Set(ByVal Value As ResourceType)
            ' Only the type's id is stored. A Nothing Value throws NullReferenceException here.
            [Set]("ResourceTypeID", Value.ResourceTypeID)
        End Set
    End Property

    ''' <summary>A member of the site's team offered as a resource.</summary>
    Public ReadOnly Property IsSecretaryService() As Boolean
        Get
            ' A non-empty Username column alone is enough, whatever the type says. The Nothing
            ' check stops SecretaryService from being read on a missing type; note the
            ' ResourceType getter runs its lookup twice here.
            Return GetStr("Username").Length > 0 OrElse (ResourceType IsNot Nothing AndAlso ResourceType.SecretaryService)
        End Get
    End Property

    ''' <summary>Bookings of the resource from now on exist in the database.</summary>
    Public ReadOnly Property HasCurrentBooking() As Boolean
        Get
            ' Asks the database through Sys.DB on every read instead of the loaded tables, so the
            ' answer includes bookings made elsewhere.
            Return Sys.DB.GetCurrentBookingCount(ResourceID) > 0
        End Get
    End Property

    ''' <summary>Walk-in bookings paid at once need a unit price.</summary>
    Public ReadOnly Property IsResourceAvaibleforCasualBooking() As Boolean
        Get
            ' A walk-in charge is priced from the unit item, so a resource without one, or a
            ' secretary-service resource, is never offered for casual booking.
            Return Not IsSecretaryService AndAlso UnitItem IsNot Nothing
        End Get
    End Property

    ''' <summary>
    ''' Resolves the item id held in Column within this resource's site. The helpers below turn a
    ''' Nothing result into an empty string or zero.
    ''' </summary>
    Private Function ItemOf(ByVal Column As String) As AvailableItem
        Return AvailableItem.Find(GetStr("SiteID"), [Get](Column))
    End Function

    Private Sub SetItem(ByVal Column As String, ByVal Item As AvailableItem)
        ' Nothing clears the column. Otherwise only the ItemID is stored, and code, name and price
        ' are read back through ItemOf each time.
        If Item Is Nothing Then [Set](Column, Nothing) Else [Set](Column, Item.ItemID)
    End Sub

    ''' <summary>
    ''' CodeOf, ItemNameOf and PriceOf let every rate property below answer String.Empty or 0D for
    ''' an unset rate instead of dereferencing Nothing.
    ''' </summary>
    Private Function CodeOf(ByVal Item As AvailableItem) As String
        If Item Is Nothing Then Return String.Empty
        Return Item.ItemCode
    End Function

    Private Function ItemNameOf(ByVal Item As AvailableItem) As String
        If Item Is Nothing Then Return String.Empty
        Return Item.ItemName
    End Function

    Private Function PriceOf(ByVal Item As AvailableItem) As Decimal
        If Item Is Nothing Then Return 0D
        ' The current price is asked for on each read and is not cached, so a later price change
        ' shows at once.
        Return Item.CurrentPrice()
    End Function

    Private ReadOnly Property UnitItem() As AvailableItem
        Get
            Return ItemOf("ItemIDUnit")
        End Get
    End Property

    Public ReadOnly Property UnitItemID() As String
        Get
            ' The raw ItemIDUnit column as text, with no lookup. It can be non-empty while
            ' UnitItemCode is empty, when AvailableItem.Find resolves no item for it.
            Return GetStr("ItemIDUnit")
        End Get
    End Property

    Public ReadOnly Property UnitItemCode() As String
        Get
            Return CodeOf(UnitItem)
        End Get
    End Property

    Public ReadOnly Property UnitItemName() As String
        Get
            Return ItemNameOf(UnitItem)
        End Get
    End Property

    Public ReadOnly Property UnitItemPrice() As Decimal
        Get
            Return PriceOf(UnitItem)
        End Get
    End Property

    Public WriteOnly Property SetUnitItem() As AvailableItem
        Set(ByVal Value As AvailableItem)
            SetItem("ItemIDUnit", Value)
        End Set
    End Property

    ''' <summary>
    ''' Each rate keeps its own column (ItemIDFlatRate, ItemIDWeekEnd, ItemIDAfterHour,
    ''' ItemIDAfterMin, ItemIDComp), and each of its code, name and price properties repeats the
    ''' item lookup.
    ''' </summary>
    Public ReadOnly Property FlatRateItemCode() As String
        Get
            Return CodeOf(ItemOf("ItemIDFlatRate"))
        End Get
    End Property

    Public ReadOnly Property FlatRateItemName() As String
        Get
            Return ItemNameOf(ItemOf("ItemIDFlatRate"))
        End Get
    End Property

    Public ReadOnly Property FlatRateItemPrice() As Decimal
        Get
            Return PriceOf(ItemOf("ItemIDFlatRate"))
        End Get
    End Property

    Public WriteOnly Property SetFlatRateItem() As AvailableItem
        Set(ByVal Value As AvailableItem)
            SetItem("ItemIDFlatRate", Value)
        End Set
    End Property

    Public ReadOnly Property WeekEndRateItemCode() As String
        Get
            Return CodeOf(ItemOf("ItemIDWeekEnd"))
        End Get
    End Property

    Public ReadOnly Property WeekEndRateItemName() As String
        Get
            Return ItemNameOf(ItemOf("ItemIDWeekEnd"))
        End Get
    End Property

    Public ReadOnly Property WeekEndRateItemPrice() As Decimal
        Get
            Return PriceOf(ItemOf("ItemIDWeekEnd"))
        End Get
    End Property

    Public WriteOnly Property SetWeekEndRateItem() As AvailableItem
        Set(ByVal Value As AvailableItem)
            SetItem("ItemIDWeekEnd", Value)
        End Set
    End Property

    Public ReadOnly Property AfterHourRateItemCode() As String
        Get
            Return CodeOf(ItemOf("ItemIDAfterHour"))
        End Get
    End Property

    Public ReadOnly Property AfterHourRateItemName() As String
        Get
            Return ItemNameOf(ItemOf("ItemIDAfterHour"))
        End Get
    End Property

    Public ReadOnly Property AfterHourRateItemPrice() As Decimal
        Get
            Return PriceOf(ItemOf("ItemIDAfterHour"))
        End Get
    End Property

    Public WriteOnly Property SetAfterHourRateItem() As AvailableItem
        Set(ByVal Value As AvailableItem)
            SetItem("ItemIDAfterHour", Value)
        End Set
    End Property

    Public ReadOnly Property AfterMinuteRateItemCode() As String
        Get
            Return CodeOf(ItemOf("ItemIDAfterMin"))
        End Get
    End Property

    Public ReadOnly Property AfterMinuteRateItemName() As String
        Get
            Return ItemNameOf(ItemOf("ItemIDAfterMin"))
        End Get
    End Property

    Public ReadOnly Property AfterMinuteRateItemPrice() As Decimal
        Get
            Return PriceOf(ItemOf("ItemIDAfterMin"))
        End Get
    End Property

    Public WriteOnly Property SetAfterMinuteRateItem() As AvailableItem
        Set(ByVal Value As AvailableItem)
            SetItem("ItemIDAfterMin", Value)
        End Set
    End Property

    ''' <summary>
    ''' The complimentary item has a code and a name but no price property.
    ''' </summary>
    Public ReadOnly Property CompItemCode() As String
        Get
            Return CodeOf(ItemOf("ItemIDComp"))
        End Get
    End Property

    Public ReadOnly Property CompItemName() As String
        Get
            Return ItemNameOf(ItemOf("ItemIDComp"))
        End Get
    End Property

    Public WriteOnly Property SetCompItem() As AvailableItem
        Set(ByVal Value As AvailableItem)
            SetItem("ItemIDComp", Value)
        End Set
    End Property
End Class

Partial Public Class BookingWeeklyRule

    ''' <summary>
    ''' Only the time of day matters. The Hour and Minute columns are put on today's server date,
    ''' and a null column counts as 0. For example, OpenHour 8 with OpenMinute null gives today at
    ''' 08:00.
    ''' </summary>
    Private Function TimeOf(ByVal Prefix As String) As Date
        Dim d As Date = OTIISServerTime.Date
        Return New Date(d.Year, d.Month, d.Day, CInt(IIf(_Row.IsNull(Prefix & "Hour"), 0, _Row(Prefix & "Hour"))), CInt(IIf(_Row.IsNull(Prefix & "Minute"), 0, _Row(Prefix & "Minute"))), 0)
    End Function

    Private Sub SetTimeOf(ByVal Prefix As String, ByVal Value As Date)
        ' Stores hour and minute as Short; the date part, seconds and milliseconds of Value are
        ' dropped.
        [Set](Prefix & "Hour", CShort(Value.Hour))
        [Set](Prefix & "Minute", CShort(Value.Minute))
    End Sub

    Public Property OpenTime() As Date
        Get
            Return TimeOf("Open")
        End Get
        Set(ByVal Value As Date)
            SetTimeOf("Open", Value)
        End Set
    End Property

    ''' <summary>From this time on the after-hour rate applies.</summary>
    Public Property AfterTime() As Date
        Get
            ' IsAfterHour compares a booking's end with this time, not with CloseTime.
            Return TimeOf("After")
        End Get
        Set(ByVal Value As Date)
            SetTimeOf("After", Value)
        End Set
    End Property

    Public Property CloseTime() As Date
        Get
            Return TimeOf("Close")
        End Get
        Set(ByVal Value As Date)
            SetTimeOf("Close", Value)
        End Set
    End Property

    ''' <summary>A booking from Hour:Minute for Duration runs (partly) outside the opening hours before the after-hour time, or on a closed day.</summary>
    Public Function IsAfterHour(ByVal Hour As Integer, ByVal Minute As Integer, ByVal Duration As TimeSpan) As Boolean
        ' A day closed all day makes every booking after-hour, whatever the times.
        If CloseAllDay Then Return True
        ' Everything is compared in minutes since midnight. With Open 08:30 (510) and After 18:00
        ' (1080): a 09:00 start for 60 minutes gives 540 and 600, so not after-hour. A 17:30 start
        ' for 45 minutes ends at 1095 > 1080, so after-hour. A booking that ends exactly at 18:00
        ' is not after-hour, because the test is strict.
        Dim StartMin As Integer = Hour * 60 + Minute
        Return StartMin < OpenTime.Hour * 60 + OpenTime.Minute OrElse StartMin + Duration.TotalMinutes > AfterTime.Hour * 60 + AfterTime.Minute
    End Function
End Class

Partial Public Class BookingHolidayRule

    Public Property CloseDate() As Date
        Get
            ' Rebuilds the date from three columns. A combination that is no real day, such as
            ' month 2 day 30, makes the Date constructor throw ArgumentOutOfRangeException.
            Return New Date(CInt([Get]("CloseYear")), CInt([Get]("CloseMonth")), CInt([Get]("CloseDay")))
        End Get
        Set(ByVal Value As Date)
            ' Split into Short parts so that BookingHolidayRuleView can filter on CloseYear and
            ' CloseMonth; the time of day is dropped.
            [Set]("CloseYear", CShort(Value.Year))
            [Set]("CloseMonth", CShort(Value.Month))
            [Set]("CloseDay", CShort(Value.Day))
        End Set
    End Property
End Class

''' <summary>A booking of a resource (a row of tblBookingSummary: the date as yyyyMMdd, the times as HHmm).</summary>
Public Class BookingView
    Inherits OTIISObject

    ''' <summary>
    ''' Wraps either a copy read from the database (GetAllBookingView) or a new row from Create that
    ''' was never added to a table.
    ''' </summary>
    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property RefNo() As Integer
        Get
            Return [Get]("RefNo")
        End Get
    End Property

    Public ReadOnly Property ResourceID() As String
        Get
            Return GetStr("ResourceID")
        End Get
    End Property

    ''' <summary>The online user the booking is for.</summary>
    Public ReadOnly Property Username() As String
        Get
            Return GetStr("Username")
        End Get
    End Property

    ''' <summary>The client's name, else the name held in the booking's description line.</summary>
    Public ReadOnly Property CompanyName() As String
        Get
            ' Bookings for staff and prospects are created with a DBNull ClientID, so they find no
            ' client and fall back to the Username column.
            Dim c As Client = Client.Find([Get]("ClientID"))
            If c IsNot Nothing Then Return c.CompanyName
            Return Username
        End Get
    End Property

    Public ReadOnly Property Comments() As String
        Get
            Return GetStr("Description")
        End Get
    End Property

    ''' <summary>
    ''' Parses the stored text: the year from the first four characters of BookingDate, the month
    ''' from characters 5–6, the day from the last two; the hour from the first two of the HHmm
    ''' column, the minute from its last two. "0930" gives 09:30. This relies on the four-digit
    ''' times written by Create and UpdateBooking.
    ''' </summary>
    Private Function TimeOf(ByVal Column As String) As Date
        Dim d As String = GetStr("BookingDate")
        Dim t As String = GetStr(Column)
        Return New Date(CInt(Left(d, 4)), CInt(Mid(d, 5, 2)), CInt(Right(d, 2)), CInt(Left(t, 2)), CInt(Right(t, 2)), 0)
    End Function

    Public ReadOnly Property StartTime() As Date
        Get
            Return TimeOf("StartTime")
        End Get
    End Property

    Public ReadOnly Property EndTime() As Date
        Get
            Return TimeOf("EndTime")
        End Get
    End Property

    Public ReadOnly Property BookingTimeDescription() As String
        Get
            ' For example, "09:30 - 11:00"; the day is not shown.
            Return StartTime.ToString("HH:mm") & " - " & EndTime.ToString("HH:mm")
        End Get
    End Property

    Public ReadOnly Property IsComplimentary() As Boolean
        Get
            ' A null ComplimentUnit counts as not complimentary.
            Return Not _Row.IsNull("ComplimentUnit") AndAlso CInt(_Row("ComplimentUnit")) > 0
        End Get
    End Property

    ''' <summary>Not over yet: it may still be moved or cancelled.</summary>
    Public ReadOnly Property IsCurrent() As Boolean
        Get
            ' Measured against the server clock. A booking that ends exactly now is no longer
            ' current.
            Return EndTime > OTIISServerTime
        End Get
    End Property

    ''' <summary>Paid at booking time: a charge was recorded with the booking's number.</summary>
    Public ReadOnly Property IsCasualBooking() As Boolean
        Get
            ' Searches only the loaded tblCurrentTransaction rows. SaveCasualBookingTransaction
            ' adds its row there, with BookingNo set to the number AddCasualBooking returned.
            Return FirstRow("tblCurrentTransaction", "BookingNo=" & RefNo) IsNot Nothing
        End Get
    End Property

    ''' <summary>
    ''' Builds an unsaved tblBookingSummary row that is not added to the table.
    ''' OTIISSystem.AddBooking and AddCasualBooking read its columns and write the booking through
    ''' the database. Only StartTime's date is kept, so EndTime must fall on the same day; from
    ''' EndTime only HHmm is stored.
    ''' </summary>
    Friend Shared Function Create(ByVal Resource As Resource, ByVal ClientID As Object, ByVal Username As String, ByVal StartTime As Date, ByVal EndTime As Date, ByVal Comments As String) As BookingView
        Dim r As DataRow = NewRow("tblBookingSummary")
        r("ResourceID") = Resource.ResourceID
        r("SiteID") = Resource.Row("SiteID")
        ' A missing client is stored as DBNull, which CompanyName and the ClientID property read
        ' back as no client.
        r("ClientID") = IIf(ClientID Is Nothing, DBNull.Value, ClientID)
        r("Username") = Username
        r("BookingDate") = StartTime.ToString("yyyyMMdd")
        r("StartTime") = StartTime.ToString("HHmm")
        r("EndTime") = EndTime.ToString("HHmm")
        r("Description") = Comments
        ' Saturday and Sunday starts are flagged here. AddBooking ORs this flag with its own
        ' IsWeekEnd argument, so the caller can add the flag but never clear it.
        r("WeekEnd") = StartTime.DayOfWeek = DayOfWeek.Saturday OrElse StartTime.DayOfWeek = DayOfWeek.Sunday
        Return New BookingView(r)
    End Function

    Friend ReadOnly Property ClientID() As String
        Get
            Return GetStr("ClientID")
        End Get
    End Property
End Class

''' <summary>Holiday closings of a site (tblBookingHolidayRule) for a month.</summary>
Partial Public Class BookingHolidayRuleView

    ''' <summary>
    ''' The view's first RowFilter, kept on the first call so that later calls replace the year and
    ''' month part instead of stacking conditions. Asking for month 3 and then month 4 leaves only
    ''' "CloseMonth=4".
    ''' </summary>
    Private _SiteFilter As String

    Public Sub SetRowItemFilter(ByVal Year As Integer, ByVal Month As Integer)
        If _SiteFilter Is Nothing Then _SiteFilter = RowFilter
        RowFilter = _SiteFilter & " AND CloseYear=" & Year & " AND CloseMonth=" & Month
    End Sub

    Public Sub Remove(ByVal Index As Integer)
        ' DataRow.Delete only marks a stored row as deleted, to be removed when changes are saved;
        ' a row that was never saved leaves the table at once.
        RowAt(Index).Delete()
    End Sub
End Class

Partial Public Class Site

    Public Function GetAllResource(ByVal ResourceType As ResourceType) As DataView
        ' Resources of this site and of one type, sorted by ResourceName. A Nothing ResourceType
        ' throws.
        Return View("tblResource", SiteFilter() & " AND ResourceTypeID=" & ResourceType.ResourceTypeID, "ResourceName")
    End Function

    ''' <summary>The bookings of the site on the day, read from the database (cancelled ones left out).</summary>
    Public Function GetAllBookingView(ByVal Day As Date) As ArrayList
        Dim l As New ArrayList
        ' Clone copies the schema but no rows. The bookings are read into this detached table,
        ' never merged into the loaded data, and no edit to them is saved.
        Dim t As DataTable = Tbl("tblBookingSummary").Clone()
        ' read only: staff bookings have no client, new ones no update stamp yet
        For Each c As DataColumn In t.Columns
            c.AllowDBNull = True
        Next
        ' Parameterised query. The date is matched as the yyyyMMdd text that Create writes, and
        ' rows with Canceledby set (cancelled bookings) are skipped. Fill opens the closed
        ' connection itself and closes it again.
        Dim cmd As New SqlCommand("SELECT * FROM tblBookingSummary WHERE SiteID=@SiteID AND BookingDate=@BookingDate AND Canceledby IS NULL", New SqlConnection(OTIISSystem.ConnectionString))
        cmd.Parameters.AddWithValue("@SiteID", SiteID)
        cmd.Parameters.AddWithValue("@BookingDate", Day.ToString("yyyyMMdd"))
        ' BeginLoadData suspends notifications, index upkeep and constraints while Fill loads the
        ' rows.
        t.BeginLoadData()
        Call New SqlDataAdapter(cmd).Fill(t)
        t.EndLoadData()
        For Each r As DataRow In t.Rows
            l.Add(New BookingView(r))
        Next
        Return l
    End Function

    ''' <summary>A new booking of the resource for a client's contact, to be made with theSystem.AddBooking.</summary>
    Public Function AddBookingView(ByVal Resource As Resource, ByVal Contact As Contact, ByVal StartTime As Date, ByVal EndTime As Date, ByVal Comments As String) As BookingView
        ' Bills the contact's client and records the contact's online username. A contact without
        ' a Client throws.
        Return BookingView.Create(Resource, Contact.Client.ClientID, Contact.CredentialUsername, StartTime, EndTime, Comments)
    End Function

    ''' <summary>A booking for a member of staff (under the user's online name).</summary>
    Public Function AddBookingView(ByVal Resource As Resource, ByVal User As User, ByVal StartTime As Date, ByVal EndTime As Date, ByVal Comments As String) As BookingView
        ' A staff member with a tblObretroCredential row (matched on OTIISUsername) is booked
        ' under that row's Username; otherwise under the staff username itself. No client is set.
        Dim r As DataRow = FirstRow("tblObretroCredential", "OTIISUsername=" & Q(User.Username))
        Return BookingView.Create(Resource, Nothing, If(r Is Nothing, User.Username, CStr(r("Username"))), StartTime, EndTime, Comments)
    End Function

    ''' <summary>A booking for a prospect's online account.</summary>
    Public Function AddBookingView(ByVal Resource As Resource, ByVal Prospect As ProspectUser, ByVal StartTime As Date, ByVal EndTime As Date, ByVal Comments As String) As BookingView
        ' Passing Prospect through Object makes Username resolve by late binding at run time.
        Dim p As Object = Prospect
        Return BookingView.Create(Resource, Nothing, CStr(p.Username), StartTime, EndTime, Comments)
    End Function
End Class

Partial Public Class OTIISSystem

    Friend Function GetResourceTypeByID(ByVal ResourceTypeID As Object) As ResourceType
        ' Nothing when no tblResourceType row matches, which Resource.ResourceType passes on.
        Dim r As DataRow = FirstRow("tblResourceType", "ResourceTypeID=" & Q(NullIf(ResourceTypeID)))
        If r Is Nothing Then Return Nothing
        Return New ResourceType(r)
    End Function

    ''' <summary>Makes the booking in the database; a booked slot raises ElmeZo.ResourceAlreadyBookedException.</summary>
    Public Sub AddBooking(ByVal Booking As BookingView, ByVal BookedBy As String, ByVal IsComplimentary As Boolean, ByVal IsWeekEnd As Boolean)
        ' Books under the username stored in the booking itself.
        AddBooking(Booking, Booking.Username, BookedBy, IsComplimentary, IsWeekEnd)
    End Sub

    Public Sub AddBooking(ByVal Booking As BookingView, ByVal Username As String, ByVal BookedBy As String, ByVal IsComplimentary As Boolean, ByVal IsWeekEnd As Boolean)
        Dim r As DataRow = Booking.Row
        ' Reads the text columns set by Create. The weekend flag is the caller's IsWeekEnd ORed
        ' with the row's WeekEnd.
        _DB.AddBooking(CInt(r("ResourceID")), Username, CStr(r("BookingDate")), CStr(r("StartTime")), CStr(r("EndTime")), Booking.Comments, IsComplimentary, Booking.ClientID, CStr(r("SiteID")), BookedBy, IsWeekEnd Or CBool(r("WeekEnd")))
    End Sub

    ''' <summary>Makes a walk-in booking and returns its number.</summary>
    Public Function AddCasualBooking(ByVal Booking As BookingView, ByVal BookedBy As String, ByVal IsComplimentary As Boolean, ByVal IsWeekEnd As Boolean) As Integer
        Dim r As DataRow = Booking.Row
        ' Same arguments as AddBooking. The returned number is what SaveCasualBookingTransaction
        ' takes as BookingNo and what IsCasualBooking matches.
        Return _DB.AddCasualBooking(CInt(r("ResourceID")), Booking.Username, CStr(r("BookingDate")), CStr(r("StartTime")), CStr(r("EndTime")), Booking.Comments, IsComplimentary, Booking.ClientID, CStr(r("SiteID")), BookedBy, IsWeekEnd Or CBool(r("WeekEnd")))
    End Function

    ''' <summary>Moves the booking to StartTime..EndTime (same day).</summary>
    Public Sub UpdateBooking(ByVal RefNo As Integer, ByVal StartTime As Date, ByVal EndTime As Date, ByVal Comments As String, ByVal IsComplimentary As Boolean, ByVal BookedBy As String)
        ' Only HHmm times are sent, never a date, so a moved booking stays on its day.
        _DB.UpdateBooking(RefNo, StartTime.ToString("HHmm"), EndTime.ToString("HHmm"), Comments, IsComplimentary, BookedBy)
    End Sub

    ''' <summary>Cancels the booking, recording how many minutes before its start it was cancelled.</summary>
    Public Sub DeleteBooking(ByVal RefNo As Integer, ByVal Booking As BookingView, ByVal CancelTime As Date, ByVal CanceledBy As String)
        ' The minutes from cancellation to start. A start at 10:00 cancelled at 08:30 gives 90; a
        ' cancellation after the start gives a negative number.
        _DB.DeleteBooking(RefNo, CanceledBy, CInt(Booking.StartTime.Subtract(CancelTime).TotalMinutes), CancelTime)
    End Sub

    ''' <summary>Records and saves at once the charge of a walk-in booking (tblCurrentTransaction, BookingNo = the booking).</summary>
    Public Sub SaveCasualBookingTransaction(ByVal ClientID As String, ByVal ClientCode As String, ByVal SiteID As String, ByVal ItemID As String, ByVal ItemCode As String, ByVal TransDate As Date, ByVal Amount As Decimal, ByVal Description As String, ByVal CreatedBy As String, ByVal UpdatedBy As String, ByVal BookingNo As Integer, ByVal IsComplimentary As Boolean, ByVal ChargeTax As Boolean)
        ' The item must exist in the site; a Nothing item throws at ActivityID below.
        Dim Item As AvailableItem = AvailableItem.Find(SiteID, ItemID)
        Dim r As DataRow = NewRow("tblCurrentTransaction")
        r("ClientID") = ClientID
        r("ClientCode") = ClientCode
        r("SiteID") = SiteID
        r("ItemID") = ItemID
        r("ItemCode") = ItemCode
        r("ActivityID") = Item.ActivityID
        r("ActivityCode") = Item.ActivityCode
        r("TransDate") = TransDate
        r("UnitQty") = 1
        ' A complimentary booking is charged 0 whatever Amount is, and BillingAmount copies
        ' UnitCharge.
        r("UnitCharge") = IIf(IsComplimentary, 0D, Amount)
        r("BillingAmount") = r("UnitCharge")
        ' Tax is UnitCharge × TaxRate(TransDate) / 100, rounded by the site's CalculateDecimalVal;
        ' 50 at a 10 rate gives 5. IIf evaluates both branches, so the tax is worked out even when
        ' ChargeTax is False.
        r("Tax") = IIf(ChargeTax, Sys.CurrentSite.CalculateDecimalVal(CDec(r("UnitCharge")) * Item.TaxRate(TransDate) / 100), 0D)
        r("Description") = Description
        r("Createdby") = CreatedBy
        r("DateEntered") = OTIISServerTime
        r("Updatedby") = UpdatedBy
        r("LastUpdated") = OTIISServerTime
        r("BookingNo") = BookingNo
        r("Status") = 0
        AddRow(r)
        ' Copies the row into a separate DataSet with a cloned schema, so SaveBookingTransactions
        ' receives this one transaction and no other pending change.
        Dim changes As New DataSet
        changes.Tables.Add(Tbl("tblCurrentTransaction").Clone())
        ' ImportRow keeps the Added row state, so the copy is saved as an insert.
        changes.Tables(0).ImportRow(r)
        _DB.SaveBookingTransactions(changes)
        ' After the save, the loaded row is marked unchanged so that a later general save does not
        ' insert it again. If the save throws, this line is not reached and the row stays Added.
        r.AcceptChanges()
    End Sub
End Class
