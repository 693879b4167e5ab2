Imports System.Data.SqlClient
Imports OTIISSystemLib

''' Jobs J093-J122 (extensions, suites, internet, hot desks, bookings, virtual office) through the calls
''' the client's forms make, against the database the test run starts (admin / admin, site SYD01).
''' Each test makes its own clients (codes T<job>A, T<job>B), item and suite/extension/VLAN, and removes them.
Public Class JobsIJKLTests
    ''' <summary>
    ''' Connection string from the test run's application settings. Every direct SQL statement in
    ''' the class opens its own connection with it, separate from the connections the OTIISSystem
    ''' objects use.
    ''' </summary>
    Private Shared ReadOnly Conn As String = Configuration.ConfigurationManager.AppSettings("ConnectionString")

    Private Shared Function Scalar(ByVal Sql As String, ByVal ParamArray Values As Object()) As Object
        Using cn As New SqlConnection(Conn), cmd As New SqlCommand(Sql, cn)
            ' AddWithValue takes the parameter's SQL type from the value, so callers choose the
            ' .NET type on purpose. For job "J101", CInt(Job.Substring(1)) passes the integer 101
            ' for a tax code or suite number, while Job.Substring(1) passes the string "101" for
            ' an extension number.
            For i As Integer = 0 To Values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Tables whose rows for a test client are deleted by ClientID in Remove, in this order.
    ''' tblContact, tblAddress and tblClient come last, so the client row is removed after the rows
    ''' that carry its ID.
    ''' </summary>
    Private Shared ReadOnly ClientTables As String() = {"tblLease", "tblActiveSuite", "tblExtensionAllocation", "tblActiveExtension", "tblVLANAllocation", "tblActiveVLAN", "tblRecurringAllocation", "tblRecurringCharge", "tblClientDepartment", "tblNetbillingInfo", "tblPINCode", "tblLoyaltyCreditTransaction", "tblDiskUsageCustomRate", "tblVirtualOfficeAllocation", "tblVirtualSalesActive", "tblVirtualSales", "tblContact", "tblAddress", "tblClient"}

    ''' Two clients, an item of the given type (price 100) on SYD01, extension <job number> and VLAN <last two digits>
''' of its location, made for the test Job; old ones removed first.
    Private Shared Function Setup(ByVal Job As String, ByVal ItemType As OTIISItemType) As OTIISSystem
        ' Clears whatever an earlier run of the same job left behind, for example after a failed
        ' test, so the fixed keys inserted below do not collide with old rows.
        Remove(Job)
        ' The charge chain is keyed by the job code itself: an invoice group, an activity group
        ' pointing at it, and an item pointing at the activity, each with the ID Job (for example
        ' "J104").
        Scalar("INSERT INTO tblInvoiceGroup (InvoiceID, InvoiceGroup, Description) VALUES (@p0, @p0, 'Test')", Job)
        Scalar("INSERT INTO tblActivityGroup (ActivityID, Code, Description, InvoiceID) VALUES (@p0, @p0, 'Test', @p0)", Job)
        ' The item type is passed as its integer value. It decides which kind of allocation the
        ' test item stands for, and each test passes the type its forms need.
        Scalar("INSERT INTO tblItemMaster (ItemID, ItemCode, ItemName, ActivityID, ChargeType, ItemType, Discount, TaskTimer, LoyaltyCredit) VALUES (@p0, @p0, 'Test item', @p0, 1, @p1, 0, 0, 0)", Job, CInt(ItemType))
        ' The tax code is the job's digits, so "J101" gives 101. The rate of 10 is effective from
        ' 2000-01-01, so it already applies on the dates the tests use.
        Scalar("INSERT INTO tblTax (TaxCode, Name, CountryCode, TaxLevel) VALUES (@p0, 'GST', 'AU', 1)", CInt(Job.Substring(1)))
        Scalar("INSERT INTO tblTaxRate (TaxRate, DateEffective, Mutiphier, CountryCode, TaxLevel, TaxCode) VALUES (10, '2000-01-01', 1, 'AU', 1, @p0)", CInt(Job.Substring(1)))
        ' Base price 100 in AU under that tax code with ChargeUnit 3.
        ' J119_WizardDepositFollowsTheEnteredWeeklyPrice changes the ChargeUnit afterwards.
        Scalar("INSERT INTO tblItemPrice (ItemID, CountryCode, BasePrice, TaxCode, ChargeUnit, LoyaltyCreditRate) VALUES (@p0, 'AU', 100, @p1, 3, 0)", Job, CInt(Job.Substring(1)))
        ' Makes the item available at SYD01, which is what site.GetAvailableItemByCode and
        ' GetAvailableItem later find.
        Scalar("INSERT INTO tblAvailableItem (ItemID, CountryCode, SiteID) VALUES (@p0, 'AU', 'SYD01')", Job)
        ' The extension number is the job's digits as a string at location SY1, keeping the
        ' leading zero. "J093" gives "093", the value the extension tests look up.
        Scalar("INSERT INTO tblExtension (ExtensionNo, LocationCode, Active, IsInterceptNo) VALUES (@p0, 'SY1', 1, 0)", Job.Substring(1))
        ' The VLAN is the last two characters of the job code: "J104" gives "04" and "J106" gives
        ' "06".
        Scalar("INSERT INTO tblVLAN (VLAN, LocationCode) VALUES (@p0, 'SY1')", Job.Substring(2))
        ' Logs in as admin. The system is created after all the inserts above, so the objects it
        ' reads from the database include the new item, extension and VLAN.
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        ' For job "J101" the codes are "TJ101A" and "TJ101B". Every test finds its clients again
        ' by these codes.
        For Each code As String In New String() {"T" & Job & "A", "T" & Job & "B"}
            ' as frmClient's OK button, then File > Save
            Dim c As Client = theSystem.CurrentSite.GetNewClientObject(code)
            ' The company name becomes "Test TJ098A" and so on. J098 expects exactly this text
            ' back as the organisation name registered for the client.
            c.CompanyName = "Test " & code
            ' Both clients get the first language and client type 0. The J121 search later filters
            ' on GetClientType(0), which is why it finds both clients.
            c.DefaultLanguage = theSystem.Languages(0)
            c.ClientType = theSystem.GetClientType(0)
            theSystem.CurrentSite.AddClient(c)
        Next
        ' A single save writes both clients. Before this call they exist only in the system's
        ' memory.
        theSystem.SaveChanges()
        ' The caller gets the logged-in system that already holds both saved clients.
        Return theSystem
    End Function

    ''' <summary>
    ''' Undoes Setup and the allocations made by the tests. It runs without error when nothing
    ''' exists: a client that was never saved is skipped, and every delete by key simply matches no
    ''' rows.
    ''' </summary>
    Private Shared Sub Remove(ByVal Job As String)
        For Each code As String In New String() {"T" & Job & "A", "T" & Job & "B"}
            ' ExecuteScalar returns Nothing when the code matches no client, and the next line
            ' then skips to the other code.
            Dim id As Object = Scalar("SELECT ClientID FROM tblClient WHERE ClientCode=@p0", code)
            If id Is Nothing Then Continue For
            ' Each table in ClientTables is deleted in turn by the client's ID. The table name is
            ' joined into the SQL text, and only the ID is a parameter.
            For Each t As String In ClientTables
                Scalar("DELETE FROM " & t & " WHERE ClientID=@p0", id)
            Next
        Next
        ' Keys follow Setup's derivations: suite number 101 and extension "101" for "J101", VLAN
        ' "01". Active extension and VLAN rows go before their master rows.
        Scalar("DELETE FROM tblSuite WHERE SuiteNo=@p0 AND SiteID='SYD01'", CInt(Job.Substring(1)))
        Scalar("DELETE FROM tblActiveExtension WHERE ExtensionNo=@p0 AND LocationCode='SY1'", Job.Substring(1))
        Scalar("DELETE FROM tblExtension WHERE ExtensionNo=@p0 AND LocationCode='SY1'", Job.Substring(1))
        Scalar("DELETE FROM tblActiveVLAN WHERE VLAN=@p0 AND LocationCode='SY1'", Job.Substring(2))
        Scalar("DELETE FROM tblVLAN WHERE VLAN=@p0 AND LocationCode='SY1'", Job.Substring(2))
        ' Item rows are deleted in the reverse order of creation: availability and price first,
        ' then the item master they refer to.
        For Each t As String In New String() {"tblAvailableItem", "tblItemPrice", "tblItemMaster"}
            Scalar("DELETE FROM " & t & " WHERE ItemID=@p0", Job)
        Next
        ' The tax rate goes before its tax, and the activity group before the invoice group, so
        ' Setup's chain is unwound from its end.
        Scalar("DELETE FROM tblTaxRate WHERE TaxCode=@p0", CInt(Job.Substring(1)))
        Scalar("DELETE FROM tblTax WHERE TaxCode=@p0", CInt(Job.Substring(1)))
        Scalar("DELETE FROM tblActivityGroup WHERE ActivityID=@p0", Job)
        Scalar("DELETE FROM tblInvoiceGroup WHERE InvoiceID=@p0", Job)
    End Sub

    <Fact>
    Public Sub J101_J102_SuiteLeaseIsSavedTheSuiteIsRefusedToAnotherClientAndReleased()
        ' Setup with the Suite item type. It also creates extension "101" and VLAN "01", which
        ' this test does not use.
        Dim theSystem As OTIISSystem = Setup("J101", OTIISItemType.Suite)
        Try
            Dim site As Site = theSystem.CurrentSite
            ' Adds suite "101" at SYD01 with its three amounts, and saves it before any lease is
            ' created on it.
            site.AddSuite("101", "Test suite", 800D, 1000D, 0D, True)
            theSystem.SaveChanges()
            Dim a As Client = site.GetClientByCode("TJ101A"), b As Client = site.GetClientByCode("TJ101B")
            Dim s As Suite = site.GetSuite("101")
            ' Both leases start at the beginning of the site's open period, and later dates are
            ' offsets from this one.
            Dim start As Date = site.GetOpenPeriod.StartDate
            ' as frmAllocateSuite: pro rata first month and continuous charge, then File > Save
            Assert.Null(s.Client)
            ' A first-month lease and a continuing lease from the next month, both at 900, using
            ' the suite's unit price as the list price and a review date six months on. Together
            ' they give two tblLease rows for client A.
            a.CreateFirstMonthLease(s, start, 900D, s.UnitPrice, start.AddMonths(6))
            a.CreateNewlease(s, start.AddMonths(1), 900D, s.UnitPrice, start.AddMonths(6), "Rent")
            theSystem.SaveChanges()
            ' A second system reads everything back from the database, so the assertions check
            ' what was saved rather than the first system's objects in memory.
            Dim again As New OTIISSystem("admin", "admin", False)
            s = again.CurrentSite.GetSuite("101")
            Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM tblLease WHERE SuiteNo=101 AND ClientID=@p0", a.ClientID)))
            ' Both leases also appear in the site-wide allocation list, filtered to suite 101.
            Assert.Equal(2, again.CurrentSite.GetAllSuiteAllocations().ToTable().Select("SuiteNo=101").Length)
            ' frmAllocateSuite refuses the suite to the other client: it is occupied by TJ101A
            Assert.Equal("TJ101A", s.Client.ClientCode)
            ' EqualTo compares the suite's occupant with client B and finds them different, which
            ' is the condition under which the allocation form refuses B.
            Assert.False(s.Client.EqualTo(again.CurrentSite.GetClientByCode("TJ101B")))
            ' J102: frmActiveSuite releases it; the leases end on the release day
            s.GetActiveSuite().Release(start.AddMonths(2), True, False)
            again.SaveChanges()
            ' After the release is saved, no active-suite row remains for suite 101.
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblActiveSuite WHERE SuiteNo=101")))
            ' A third system, loaded after that save, sees suite 101 without a client.
            Assert.Null(New OTIISSystem("admin", "admin", False).CurrentSite.GetSuite("101").Client)
        Finally
            ' Runs even when an assertion fails, so the job's rows never remain for the next run.
            Remove("J101")
        End Try
    End Sub

    <Fact>
    Public Sub J093_J094_ExtensionAllocationIsSavedRefusedToAnotherClientAndKeptInUse()
        ' Setup with the Extension item type creates extension "093" at SY1 and the item "J093".
        Dim theSystem As OTIISSystem = Setup("J093", OTIISItemType.Extension)
        Try
            Dim site As Site = theSystem.CurrentSite
            Dim a As Client = site.GetClientByCode("TJ093A")
            ' Extensions are allocated to a contact rather than to the client. The client is
            ' reached later through the contact's Client property.
            Dim k As Contact = a.GetNewContactObject
            k.Firstname = "Ann"
            k.Lastname = "Lee"
            a.AddContact(k)
            ' The contact is saved before the extension is allocated to it.
            theSystem.SaveChanges()
            Dim x As Extension = site.Location.GetExtension("093")
            Dim item As AvailableItem = site.GetAvailableItemByCode("J093")
            Dim start As Date = site.GetOpenPeriod.StartDate
            ' as frmAllocateExtension: first month pro rata and continuous charge, then File > Save
            Assert.True(x.IsAvailableOnServer)
            ' The first month at 50, then a continuing allocation from the following month, gives
            ' two tblExtensionAllocation rows for client A.
            site.AllocateExtensionForFirstMonth(item, k, x, start, 50D, "First month", False, False)
            site.AllocateExtension(item, k, x, start.AddMonths(1), 50D, "Phone", False, False, False)
            ' The department is set in the same pending changes and written by the same save. The
            ' next line reads it back from tblClientDepartment.
            k.Client.Department = theSystem.GetDepartment(0)
            theSystem.SaveChanges()
            Assert.Equal(theSystem.GetDepartment(0).DepartmentCode, CStr(Scalar("SELECT DepartmentCode FROM tblClientDepartment WHERE ClientID=@p0", a.ClientID)))
            Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM tblExtensionAllocation WHERE Extension='093' AND ClientID=@p0", a.ClientID)))
            Dim again As New OTIISSystem("admin", "admin", False)
            ' The extension is reloaded from the new system. Its Contact and the contact's Client
            ' show who holds it after the reload.
            x = again.CurrentSite.Location.GetExtension("093")
            Assert.Equal(2, again.CurrentSite.GetAllExtensionAllocation(False).ToTable().Select("Extension='093'").Length)
            ' frmAllocateExtension refuses it to the other client: taken by TJ093A, not free on the server
            Assert.Equal("TJ093A", x.Contact.Client.ClientCode)
            Assert.NotEqual(again.CurrentSite.GetClientByCode("TJ093B").ClientID, x.Contact.Client.ClientID)
            ' Once allocated, the extension is no longer available on the server.
            Assert.False(x.IsAvailableOnServer)
            ' J094: frmSelectActiveExtension lists it in use and will not release it while the allocation runs
            Dim v As ActiveExtensionView = again.CurrentSite.GetAllActiveExtensionsByExtNo("093")
            Assert.Equal(1, v.Count)
            Assert.True(v.GetActiveExtension(0).HasOngoingAllocation)
        Finally
            Remove("J093")
        End Try
    End Sub

    <Fact>
    Public Sub J104_J105_SmartOfficeAllocationIsSavedTheVLANRefusedToAnotherClientAndReleased()
        ' Setup("J104") creates VLAN "04" at SY1 and the SmartOffice item "J104".
        Dim theSystem As OTIISSystem = Setup("J104", OTIISItemType.SmartOffice)
        Try
            Dim site As Site = theSystem.CurrentSite
            Dim a As Client = site.GetClientByCode("TJ104A")
            Dim v As VLAN = site.GetVLAN("04")
            Dim item As AvailableItem = site.GetAvailableItemByCode("J104")
            Dim start As Date = site.GetOpenPeriod.StartDate
            ' as frmAllocateSmartOffice: first month pro rata and continuous charge, then File > Save
            Assert.Null(v.GetActiveVLAN)
            ' The first-month charge and the continuing connection from the next month use the
            ' same amounts 80 and 100 and the same values 1, 2 and 1. They produce two
            ' tblVLANAllocation rows.
            a.AddSmartOfficeForFirstMonth(v, item, start, 80D, 100D, 1, 2, 1, "First Month Charge")
            a.AddSmartOfficeConnection(v, item, start.AddMonths(1), 80D, 100D, 1, 2, 1, "Internet", False)
            theSystem.SaveChanges()
            Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM tblVLANAllocation WHERE VLAN='04' AND ClientID=@p0", a.ClientID)))
            Dim again As New OTIISSystem("admin", "admin", False)
            v = again.CurrentSite.GetVLAN("04")
            ' frmAllocateSmartOffice refuses it to the other client: the VLAN is in use by TJ104A
            Assert.Equal(a.ClientID, v.GetActiveVLAN.ClientID)
            Assert.NotEqual(again.CurrentSite.GetClientByCode("TJ104B").ClientID, v.GetActiveVLAN.ClientID)
            ' Both saved connections count toward the client's connections on VLAN "04".
            Assert.Equal(2, again.CurrentSite.GetClientByCode("TJ104A").GetNoOfConnectionOnVLAN("04"))
            ' J105: frmSelectActiveVLAN releases it, then File > Save
            Dim view As DataView = again.CurrentSite.GetAllActiveVLANs
            Dim held As ActiveVLAN = Nothing
            For i As Integer = 0 To view.Count - 1
                If CStr(view(i)("VLAN")) = "04" Then held = New ActiveVLAN(CType(view(i).Row, OTIISDBLib.OTIISDataSet.tblActiveVLANRow))
            Next
            ' Released on the last day of the open period. After the save, no tblActiveVLAN row
            ' remains for "04" at SY1.
            held.Release(again.CurrentSite.GetOpenPeriod.EndDate, False)
            again.SaveChanges()
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblActiveVLAN WHERE VLAN='04' AND LocationCode='SY1'")))
        Finally
            Remove("J104")
        End Try
    End Sub

    <Fact>
    Public Sub J112_J113_J118_ResourceIsAddedChargedBookedRefusedTwiceMovedAndCancelled()
        ' Any leftover resource type 118 is deleted before it is inserted again. This lets the
        ' insert succeed after a failed earlier run.
        Scalar("DELETE FROM tblResourceType WHERE ResourceTypeID=118")
        Scalar("INSERT INTO tblResourceType (ResourceTypeID, Description, SecretaryService) VALUES (118, 'Room', 0)")
        ' The OneOff item "J118" is used both as the room's charge item and, later, as its
        ' after-hours item.
        Dim theSystem As OTIISSystem = Setup("J118", OTIISItemType.OneOff)
        Try
            Dim site As Site = theSystem.CurrentSite
            ' Resources are loaded before the room is added. They are loaded again after the save,
            ' so that Find sees the stored room.
            site.LoadResource()
            ' J112, as frmResource: a bookable room charged by the unit, then File > Save
            Dim item As AvailableItem = site.GetAvailableItemByCode("J118")
            ' The room is active, charged by item J118, and uses the last resource type in the
            ' system's list. The Nothing arguments leave the other optional settings empty.
            site.AddResource("Room J118", theSystem.GetResourceType(theSystem.ResourceTypeCount - 1), OTIISResourceStatus.Active, item, Nothing, Nothing, Nothing, Nothing, Nothing, True)
            theSystem.SaveChanges()
            site.LoadResource()
            Dim room As Resource = site.Resources.Find(Function(x) x.Description = "Room J118")
            ' J113, as frmBookingAfterHourCharge: the after-hours charge item set in the resource grid, then File > Save
            Dim rv As DataView = site.GetAllResource()
            For i As Integer = 0 To rv.Count - 1
                If CStr(rv(i)("ResourceName")) = "Room J118" Then rv(i)("ItemIDAfterHour") = "J118"
            Next
            theSystem.SaveChanges()
            Assert.Equal("J118", CStr(Scalar("SELECT ItemIDAfterHour FROM tblResource WHERE ResourceName='Room J118'")))
            ' J118, as frmBookingView: 10:00-11:00 for a member of staff
            Dim day As Date = site.GetOpenPeriod.EndDate.Date
            Dim user As User = theSystem.CurrentUser
            ' Books 10:00 to 11:00 for the current user, with "admin" passed as the other name.
            theSystem.AddBooking(site.AddBookingView(room, user, day.AddHours(10), day.AddHours(11), "Meeting"), user.Username, "admin", False, False)
            ' the same slot again is refused
            Assert.Throws(Of ElmeZo.ResourceAlreadyBookedException)(Sub() theSystem.AddBooking(site.AddBookingView(room, user, day.AddHours(10.5), day.AddHours(11.5), "Twice"), user.Username, "admin", False, False))
            ' After the refused request, the day still has exactly one booking view, the one at
            ' 10:00.
            Dim v As BookingView = CType(site.GetAllBookingView(day)(0), BookingView)
            Assert.Single(site.GetAllBookingView(day))
            Assert.Equal(day.AddHours(10), v.StartTime)
            ' moved on the calendar to 11:00-12:00, then cancelled
            theSystem.UpdateBooking(v.RefNo, day.AddHours(11), day.AddHours(12), "Moved", False, "admin")
            v = CType(site.GetAllBookingView(day)(0), BookingView)
            Assert.Equal(day.AddHours(12), v.EndTime)
            Assert.Equal("Moved", v.Comments)
            ' Deleting by RefNo, with the view and the day, leaves the day empty.
            theSystem.DeleteBooking(v.RefNo, v, day, "admin")
            Assert.Empty(site.GetAllBookingView(day))
        Finally
            ' Booking summary rows refer to the room's ResourceID, so they are deleted before the
            ' room, and the room before its type.
            Scalar("DELETE FROM tblBookingSummary WHERE ResourceID IN (SELECT ResourceID FROM tblResource WHERE ResourceName='Room J118')")
            Scalar("DELETE FROM tblResource WHERE ResourceName='Room J118'")
            Scalar("DELETE FROM tblResourceType WHERE ResourceTypeID=118")
            Remove("J118")
        End Try
    End Sub

    <Fact>
    Public Sub J103_RentReviewEndsTheLeaseAndStartsOneAtTheNewRent()
        Dim theSystem As OTIISSystem = Setup("J103", OTIISItemType.Suite)
        Try
            Dim site As Site = theSystem.CurrentSite
            ' Suite "103" and its lease are added in memory and written by a single save.
            site.AddSuite("103", "Test suite", 800D, 1000D, 0D, True)
            Dim a As Client = site.GetClientByCode("TJ103A")
            Dim start As Date = site.GetOpenPeriod.StartDate
            ' Lease at 900 with list price 1000 from the open period's start, with the review date
            ' six months later.
            a.CreateNewlease(site.GetSuite("103"), start, 900D, 1000D, start.AddMonths(6), "Rent")
            theSystem.SaveChanges()
            ' as frmReviewLease's Apply: the open lease ends the day before the increase
            Dim again As New OTIISSystem("admin", "admin", False)
            a = again.CurrentSite.GetClientByCode("TJ103A")
            ' Through a fresh system, the client's latest lease on the suite's active allocation,
            ' which is the one under review.
            Dim l As Lease = a.GetLatestLease(again.CurrentSite.GetSuite("103").GetActiveSuite)
            ' The increase falls one month after the review date, and the old lease ends the day
            ' before. A review date on the 15th puts the increase on the 15th of the next month
            ' and the end on the 14th.
            Dim increase As Date = l.DateToReview.AddMonths(1)
            l.EndDate = increase.AddDays(-1)
            ' The new lease carries the raised price of 990 and keeps the old list price, with its
            ' own review six months after the increase.
            l.Client.CreateNewlease(l.Suite, increase, 990D, l.ListPrice, increase.AddMonths(6), "Review")
            ' After this single review, the active suite's ReviewCount is checked as 1.
            l.UpdateReviewCount()
            again.SaveChanges()
            ' The running lease is the one without an end date. The ended lease is found by its
            ' old price of 900.
            Assert.Equal(990D, CDec(Scalar("SELECT Price FROM tblLease WHERE SuiteNo=103 AND Enddate IS NULL AND ClientID=@p0", a.ClientID)))
            Assert.Equal(increase.AddDays(-1), CDate(Scalar("SELECT Enddate FROM tblLease WHERE SuiteNo=103 AND Price=900 AND ClientID=@p0", a.ClientID)))
            Assert.Equal(1, CInt(Scalar("SELECT ReviewCount FROM tblActiveSuite WHERE SuiteNo=103")))
        Finally
            Remove("J103")
        End Try
    End Sub

    <Fact>
    Public Sub J106_J110_J121_BillingRatePINCodeAndLoyaltyPointsAreSaved()
        ' Setup("J106") creates VLAN "06", which the net billing information below is attached to.
        Dim theSystem As OTIISSystem = Setup("J106", OTIISItemType.SmartOffice)
        Try
            Dim site As Site = theSystem.CurrentSite
            Dim a As Client = site.GetClientByCode("TJ106A")
            Dim k As Contact = a.GetNewContactObject
            k.Firstname = "Ann"
            k.Lastname = "Lee"
            a.AddContact(k)
            ' J106 (frmNetbillingInfo), J110 (frmPINCode), J121 (frmLoyaltyCredit), then File > Save
            a.AddNetBillingInfo(site.GetVLAN("06"), 0.5D, 0.1D, 100, 2, 1)
            ' PIN "1234" for the contact at the current site. The reload reads it back from
            ' tblPINCode.
            k.AddPINCode("1234", "55", site.SiteID, False)
            ' 25 loyalty points recorded in the open period for client A.
            site.AddLoyaltyCreditPoint(25D, site.GetOpenPeriod.PeriodCode, a, "Welcome")
            ' The contact, net billing, PIN and points are all written by this single save.
            theSystem.SaveChanges()
            Dim again As New OTIISSystem("admin", "admin", False)
            a = again.CurrentSite.GetClientByCode("TJ106A")
            Assert.Equal(1, again.CurrentSite.GetAllNetBillingInfo().ToTable().Select("VLANNo='06'").Length)
            ' The client looks up its billing by VLAN number and location code, here "06" at SY1.
            Assert.Equal(0.5D, a.GetNetBillingInfo("06", "SY1").ChargePerMB)
            Assert.Equal("1234", CStr(Scalar("SELECT PINCode FROM tblPINCode WHERE ClientID=@p0", a.ClientID)))
            ' With a single transaction, the sum of amounts and the client's LoyaltyCredit are
            ' both 25.
            Assert.Equal(25D, CDec(Scalar("SELECT SUM(Amount) FROM tblLoyaltyCreditTransaction WHERE ClientID=@p0", a.ClientID)))
            Assert.Equal(25D, a.LoyaltyCredit)
        Finally
            Remove("J106")
        End Try
    End Sub

    <Fact>
    Public Sub J114_WeeklyAndHolidayBookingRulesAreSaved()
        ' Works on the existing SYD01 site without Setup, and creates no clients.
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        ' This date supplies the date part of Monday's opening time and the date of the holiday
        ' rule.
        Dim day As Date = theSystem.CurrentSite.GetOpenPeriod.EndDate.Date
        ' Removes any holiday rule a failed earlier run left behind with the same note.
        Scalar("DELETE FROM tblBookingHolidayRule WHERE SiteID='SYD01' AND Note='J114'")
        Try
            ' as frmSelectBookingRule's OK (Monday opens 07:30) and frmBookingRule (a holiday), then File > Save
            theSystem.CurrentSite.GetBookingRule(DayOfWeek.Monday).OpenTime = day.AddHours(7.5)
            theSystem.CurrentSite.AddBookingHolidayRule(day, "J114")
            theSystem.SaveChanges()
            Dim again As New OTIISSystem("admin", "admin", False)
            Assert.Equal(7, again.CurrentSite.GetBookingRule(DayOfWeek.Monday).OpenTime.Hour)
            Assert.Equal(30, again.CurrentSite.GetBookingRule(DayOfWeek.Monday).OpenTime.Minute)
            ' Sunday is not set by this test. Its closed-all-day flag comes from the weekly rules
            ' the site already reads.
            Assert.True(again.CurrentSite.GetBookingRule(DayOfWeek.Sunday).CloseAllDay)
            Assert.Equal("J114", again.CurrentSite.GetBookingHolidayRule(day).Note)
        Finally
            Scalar("DELETE FROM tblBookingHolidayRule WHERE SiteID='SYD01' AND Note='J114'")
            ' Deletes every weekly rule of SYD01, not only Monday's.
            Scalar("DELETE FROM tblBookingWeeklyRule WHERE SiteID='SYD01'")
        End Try
    End Sub

    <Fact>
    Public Sub J116_CustomDiskUsageRateIsSavedListedAndRemoved()
        Dim theSystem As OTIISSystem = Setup("J116", OTIISItemType.OneOff)
        Try
            ' as frmDiskUsageClient's OK, then File > Save
            Dim a As Client = theSystem.CurrentSite.GetClientByCode("TJ116A")
            ' Custom rate 2.5 and complimentary amount 100, as the form's OK sets them. Both are
            ' written by the next save.
            a.DiskUsageCustomRate = 2.5D
            a.DiskUsageCompliment = 100
            theSystem.SaveChanges()
            Dim again As New OTIISSystem("admin", "admin", False)
            ' The first column of each listed row is passed to GetClient. Rows for which GetClient
            ' returns Nothing are skipped.
            Dim v As DataView = again.CurrentSite.GetAllClientsWithDiskUsageDeal()
            Dim found As Client = Nothing
            For i As Integer = 0 To v.Count - 1
                Dim c As Client = again.CurrentSite.GetClient(v(i).Row.Item(0))
                ' If TJ116A were not listed, found would stay Nothing, and the following assertion
                ' would throw.
                If c IsNot Nothing AndAlso c.ClientCode = "TJ116A" Then found = c
            Next
            Assert.Equal(2.5D, found.DiskUsageCustomRate)
            Assert.Equal(100, found.DiskUsageCompliment)
            ' frmSelectDiskUsageClient's Delete
            found.RemoveDiskUsageCustomDeal()
            again.SaveChanges()
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblDiskUsageCustomRate WHERE ClientID=@p0", a.ClientID)))
        Finally
            Remove("J116")
        End Try
    End Sub

    <Fact>
    Public Sub J119_J120_VirtualOfficeMembershipAndSalesRecordAreSaved()
        Dim theSystem As OTIISSystem = Setup("J119", OTIISItemType.VirtualOffice)
        Try
            Dim site As Site = theSystem.CurrentSite
            Dim a As Client = site.GetClientByCode("TJ119A")
            Dim item As AvailableItem = site.GetAvailableItemByCode("J119")
            Dim start As Date = site.GetOpenPeriod.StartDate
            ' as frmVirtualSetUpWizard (first month free), with a new sales record, then File > Save
            a.CreateFirstMonthVirtualMemberShip(item, start, 0D, 100D, "First Month Charge")
            a.CreateVirtualMemberShip(item, start.AddMonths(1), 90D, 100D, "", False)
            ' No active sales record exists before one is added.
            Assert.Null(a.GetActiveVirtualSales(item.ItemID))
            ' A new sales record for the item, with 1 and the start date, as the wizard would
            ' enter them.
            a.AddNewVirtualSales(item, 1, start)
            theSystem.SaveChanges()
            Dim again As New OTIISSystem("admin", "admin", False)
            a = again.CurrentSite.GetClientByCode("TJ119A")
            Assert.Equal(2, a.GetAllVirtualOfficeAllocation(False).Count)
            ' The site-wide list filtered by the client's ID, quoted as a string, must also show
            ' both allocations.
            Assert.Equal(2, again.CurrentSite.GetAllVirtualOfficeAllocation(False).ToTable().Select("ClientID='" & a.ClientID & "'").Length)
            ' Active sales are looked up by item ID, and Setup makes the item ID equal to the job
            ' code "J119".
            Assert.NotNull(a.GetActiveVirtualSales("J119"))
            ' J120: listed by frmSelectVirtualSales, ended by frmTerminateVirtualSales, then File > Save
            Assert.Equal(1, again.CurrentSite.GetAllVirtualSales("J119").Count)
            ' Terminated one day after the start. A system loaded after the save then finds no
            ' active sales record.
            a.GetActiveVirtualSales("J119").Terminate(start.AddDays(1))
            again.SaveChanges()
            Assert.Null(New OTIISSystem("admin", "admin", False).CurrentSite.GetClientByCode("TJ119A").GetActiveVirtualSales("J119"))
        Finally
            Remove("J119")
        End Try
    End Sub

    <Fact>
    Public Sub J119_WizardDepositFollowsTheEnteredWeeklyPrice()
        ' Its returned system is not used. The test logs in again below, after changing the price.
        Setup("J119", OTIISItemType.VirtualOffice)
        ' Changes the price's ChargeUnit from the 3 that Setup writes to 2, the weekly item the
        ' test describes. The system created next reads the changed row.
        Scalar("UPDATE tblItemPrice SET ChargeUnit=2 WHERE ItemID='J119'")
        Try
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            ' The forms reach the system through a non-public static property _theSystem of
            ' VelveTia.Globals. Setting it by reflection makes the wizard work on this test's
            ' system.
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            ' The forms' controls and methods used here are non-public instance members, so they
            ' are looked up with these flags.
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Dim deposit As String = Nothing
            ' frmSelectVirtualOfficeAllocation's New: the weekly item at 70 a week, then Next to the one-month deposit
            Using w As New VelveTia.frmVirtualSetUpWizard
                ' Returns a form control by property name through reflection.
                Dim ctl As Func(Of String, Control) = Function(n) CType(w.GetType().GetProperty(n, f).GetValue(w), Control)
                ' The handler runs when the wizard is shown. It picks item "J119", enters a weekly
                ' price of 70, reads the deposit the wizard computes, and closes the form.
                AddHandler w.Shown, Sub()
                                        CType(ctl("cboVirtualItem"), ComboBox).SelectedItem = "J119"
                                        ctl("txtVirtualPrice").Text = "70"
                                        deposit = ctl("txtTotalDeposit").Text
                                        w.Close()
                                    End Sub
                ' Opens the wizard for client TJ119A through its non-public ShowWizard, as the
                ' selection form's New button does.
                w.GetType().GetMethod("ShowWizard", f).Invoke(w, New Object() {theSystem.CurrentSite.GetClientByCode("TJ119A")})
            End Using
            ' The deposit is compared as the text the wizard displays, with two decimal places.
            Assert.Equal("304.17", deposit)
        Finally
            Remove("J119")
        End Try
    End Sub

    ''' As the virtual office wizard's payment page with Direct Debit and the bank filled in, then Create and File > Save.
    <Fact>
    Public Sub J119_WizardDirectDebitSetsThePaymentType()
        Setup("J119", OTIISItemType.VirtualOffice)
        Try
            ' Logs in again after Setup and hands this system to the forms through Globals.
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Using w As New VelveTia.frmVirtualSetUpWizard
                Dim ctl As Func(Of String, Control) = Function(n) CType(w.GetType().GetProperty(n, f).GetValue(w), Control)
                AddHandler w.Shown, Sub()
                                        ' Index 1 in the payment list is taken as Direct Debit,
                                        ' which is stored as PaymentCode "DD". The bank name, BSB,
                                        ' account name and account number are then filled in.
                                        CType(ctl("cboPayment"), ComboBox).SelectedIndex = 1
                                        ctl("txtBankName").Text = "Bank" : ctl("txtBSBNumber").Text = "062000"
                                        ctl("txtAccountName").Text = "Ann Lee" : ctl("txtAccountNo").Text = "1234"
                                        ' UpdatePaymentOption is invoked directly to apply the
                                        ' payment page's values to the client before the wizard
                                        ' closes.
                                        w.GetType().GetMethod("UpdatePaymentOption", f).Invoke(w, Nothing)
                                        w.Close()
                                    End Sub
                w.GetType().GetMethod("ShowWizard", f).Invoke(w, New Object() {theSystem.CurrentSite.GetClientByCode("TJ119A")})
            End Using
            ' The save writes the payment option. In these tables the client's ID is its code
            ' followed by the site ID, hence 'TJ119ASYD01'.
            theSystem.SaveChanges()
            Assert.Equal("DD", CStr(Scalar("SELECT PaymentCode FROM tblClientPaymentOption WHERE ClientID='TJ119ASYD01'")))
        Finally
            ' The payment option and bank account tables are not in ClientTables, so their rows
            ' are deleted here before Remove.
            Scalar("DELETE FROM tblClientPaymentOption WHERE ClientID='TJ119ASYD01'")
            Scalar("DELETE FROM tblClientBankAccount WHERE ClientID='TJ119ASYD01'")
            Remove("J119")
        End Try
    End Sub

    <Fact>
    Public Sub J095_TeamExtensionIsAllocatedAndHeld()
        ' Any leftover team T095 is deleted, then the team is inserted on department GENERAL,
        ' starting 2000-01-01.
        Scalar("DELETE FROM tblCBSClient WHERE SiteID='SYD01' AND CBSCode='T095'")
        Scalar("INSERT INTO tblCBSClient (DepartmentCode, StartDate, SiteID, CBSCode, OrgName) VALUES ('GENERAL', '2000-01-01', 'SYD01', 'T095', 'Team')")
        ' Setup runs after the team insert, so the system it logs in with loads the team.
        Dim theSystem As OTIISSystem = Setup("J095", OTIISItemType.Extension)
        Try
            Dim site As Site = theSystem.CurrentSite
            Dim team As CBSClient = Nothing
            ' The team is searched by CBS code in the site's list. If it is missing, team stays
            ' Nothing.
            For i As Integer = 0 To site.CBSTeamCount - 1
                If site.GetCBSClient(i).CBSCode = "T095" Then team = site.GetCBSClient(i)
            Next
            ' as frmCBSTeamAllocation's OK, then File > Save
            site.AddCBSTeamAllocation(site.Location.GetExtension("095"), team, "Reception", site.GetOpenPeriod.StartDate)
            theSystem.SaveChanges()
            Dim again As New OTIISSystem("admin", "admin", False)
            Assert.True(again.CurrentSite.Location.GetExtension("095").IsUsedForCBS)
            Assert.Equal(1, again.CurrentSite.GetAllCBSTeamAllocations().ToTable().Select("ExtensionNo='095'").Length)
            ' The extension's active row has no ClientID, because the team holds it and not a
            ' client.
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblActiveExtension WHERE ExtensionNo='095' AND ClientID IS NULL")))
        Finally
            ' The team allocation and the team are deleted before Remove deletes the extension.
            Scalar("DELETE FROM tblCBSTeamAllocation WHERE ExtensionNo='095'")
            Scalar("DELETE FROM tblCBSClient WHERE SiteID='SYD01' AND CBSCode='T095'")
            Remove("J095")
        End Try
    End Sub

    <Fact>
    Public Sub J111_TeamMemberIsAddedAndRemoved()
        ' Clears leftovers, inserts task timer group 111 and puts admin in it. This makes
        ' CanUseTaskTimer true for the user the system logs in as.
        Scalar("DELETE FROM tblObretroTeam WHERE SiteID='SYD01' AND Username='admin'")
        Scalar("INSERT INTO tblTaskTimerGroup (GroupID, Title, Description) VALUES (111, 'J111', 'Reception')")
        Scalar("UPDATE tblUser SET GroupID=111 WHERE Username='admin'")
        Try
            ' frmObretroTeam offers users of a task timer group; as its OK and frmSelectObretroTeam's Remove, each followed by File > Save
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Assert.True(theSystem.CurrentUser.CanUseTaskTimer)
            ' Adds admin as a team member with an email and "201". The save writes the row to
            ' tblObretroTeam.
            theSystem.CurrentSite.AddObretroTeam(theSystem.CurrentUser, "admin@localhost", "201")
            theSystem.SaveChanges()
            Dim again As New OTIISSystem("admin", "admin", False)
            Assert.Equal("admin@localhost", CStr(Scalar("SELECT Email FROM tblObretroTeam WHERE SiteID='SYD01' AND Username='admin'")))
            ' The member is found again by username in a fresh system and then removed through the
            ' site.
            Dim team As ObretroTeam = again.CurrentSite.GetObretroTeam("admin")
            Assert.Equal(1, again.CurrentSite.GetAllObretroTeam().Count)
            again.CurrentSite.RemoveObretroTeam(team)
            again.SaveChanges()
            ' No team row at all remains at SYD01 after the removal is saved.
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblObretroTeam WHERE SiteID='SYD01'")))
        Finally
            Scalar("DELETE FROM tblObretroTeam WHERE SiteID='SYD01' AND Username='admin'")
            ' Sets admin's GroupID back to NULL and deletes the group.
            Scalar("UPDATE tblUser SET GroupID=NULL WHERE Username='admin'")
            Scalar("DELETE FROM tblTaskTimerGroup WHERE GroupID=111")
        End Try
    End Sub
    ' Needs the phone-system stand-in (stubs/PhoneSystem) at the AppSettings CallManagerService and SmsGatewayService.
    <Fact>
    Public Sub J096_J100_VirtualPhoneIsRegisteredSetAndCleared_J117_SMSIsSent()
        ' Extension "096" from Setup. The site is fetched before the Try because the Finally uses
        ' it.
        Dim theSystem As OTIISSystem = Setup("J096", OTIISItemType.Extension)
        Dim site As Site = theSystem.CurrentSite
        Try
            ' J096 frmRegisterPhone, J099 frmDial1, J100 frmCallForward, then J097 frmSelectPhone's Clear
            site.RegisterVirtualPhone("096")
            Assert.True(site.IsVirtualPhoneRegistered("096"))
            site.UpdateDial1("096", "0291234567")
            site.SetCallForwardAll("096", "0400000000")
            Assert.Equal("0291234567", site.GetDial1("096"))
            Assert.Equal("0400000000", site.GetCallForward("096"))
            ' J117 frmSMS
            Dim text As String = "J117 " & Guid.NewGuid().ToString("N")
            site.SendSMS("0400000117", text)
            ' The message is embedded in a quoted filter. The GUID's "N" format is 32 hex digits,
            ' so the text contains no quote.
            Assert.Equal(1, site.GetAllSMS().ToTable().Select("Message='" & text & "'").Length)
        Finally
            ' Removes the phone only if it is registered, then asserts that it is gone, inside the
            ' Finally block.
            If site.IsVirtualPhoneRegistered("096") Then site.RemovePhone(site.Location.GetExtension("096"))
            Assert.False(site.IsVirtualPhoneRegistered("096"))
            Remove("J096")
        End Try
    End Sub

    ''' As Activate Account on an online application holding extension 097, then Register on the phone dialog it
    ''' opens: the phone and the WorkSmart record are registered from the application.
    <Fact>
    Public Sub J096_ExtensionOfAnActivatedApplicationIsRegistered()
        ' Setup("J097") creates extension "097", which the application below holds.
        Dim theSystem As OTIISSystem = Setup("J097", OTIISItemType.Extension)
        Dim site As Site = theSystem.CurrentSite
        ' Inserts the online application into tblProspectClient of the TELTELIN_WEB database, with
        ' extension "097" and creation time now. This puts it inside the search's range of one
        ' month back to tomorrow.
        Scalar("INSERT INTO [TELTELIN_WEB].dbo.tblProspectClient (CompanyName, AltCompanyName, FirstName, AltFirstName, LastName, AltLastName, Email, Username, SiteID, LanguageID, DateCreated, RowGuid, ExtensionNo) VALUES ('Test J097', 'Test J097', 'Ann', 'Ann', 'Lee', 'Lee', 'ann@localhost', 'tj097.ann', 'SYD01', 1, @p0, @p1, '097')", Date.Now, Guid.NewGuid.ToString)
        Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
        Try
            ' The first row found for the company name, wrapped as a VirtualApplication.
            Dim app As New VirtualApplication(CType(site.GetAllVOProspects("Test J097", Today.AddMonths(-1), Today.AddDays(1))(0).Row, OTIISDBLib.VOProsectClientDataSet.view_NewVOProspectClientRow))
            ' Register, Yes to the question and OK to the message; a dialog left open is closed, so that the test goes on to fail
            Using frm As New VelveTia.frmRegisterPhone, t As New Timer With {.Interval = 300}
                AddHandler t.Tick, Sub()
                                       For Each m As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToArray()
                                           m.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Yes" OrElse b.Text.Replace("&", "") = "OK").PerformClick()
                                       Next
                                   End Sub
                ' On Shown, the timer starts and btnOK is clicked. A dialog that did not end with
                ' OK is closed, so the asserts run.
                AddHandler frm.Shown, Sub()
                                          t.Start()
                                          CType(frm.GetType().GetProperty("btnOK", f).GetValue(frm), Button).PerformClick()
                                          If frm.DialogResult <> DialogResult.OK Then frm.Close()
                                      End Sub
                ' Picks the ShowRegisteredPhone overload that takes a VirtualApplication by its
                ' parameter types.
                frm.GetType().GetMethod("ShowRegisteredPhone", f, Nothing, New Type() {GetType(VirtualApplication)}, Nothing).Invoke(frm, New Object() {app})
            End Using
            Assert.True(site.IsVirtualPhoneRegistered("097"))
            ' The organisation name comes from the application's company name, "Test J097".
            Assert.Equal("Test J097", site.GetWorkSmartOrgData("097").OrgName)
        Finally
            If site.IsVirtualPhoneRegistered("097") Then site.RemovePhone(site.Location.GetExtension("097"))
            ' WorkSmart data is removed even when registration failed, and the application row is
            ' deleted by its username.
            site.RemoveWorkSmartData("097")
            Scalar("DELETE FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj097.ann'")
            Remove("J097")
        End Try
    End Sub

    <Fact>
    Public Sub J108_J109_J115_CredentialIsCreatedFoundAndAHotDeskPackageAddedAndTerminated()
        ' The package row is inserted before Setup. Remove does not touch tblHottdeskPackage, so
        ' Setup's clean-up leaves the row in place.
        Scalar("INSERT INTO tblHottdeskPackage (Description, ItemID, DefaultPackage, DefaultCompUnit, Status, CountryCode) VALUES ('J108 package', 'J108', 0, 0, 1, 'AU')")
        Dim theSystem As OTIISSystem = Setup("J108", OTIISItemType.OneOff)
        Try
            Dim site As Site = theSystem.CurrentSite
            Dim a As Client = site.GetClientByCode("TJ108A")
            Dim k As Contact = a.GetNewContactObject
            k.Firstname = "Ann"
            k.Lastname = "Lee"
            a.AddContact(k)
            ' The contact is saved before its credential is created.
            theSystem.SaveChanges()
            ' J109, as frmContact: the contact's personal credential, then File > Save
            k.CreatePersonalCredential("tj108a.ann", True)
            theSystem.SaveChanges()
            Assert.Equal("tj108a.ann", CStr(Scalar("SELECT Username FROM tblClientCredential WHERE ClientID=@p0", a.ClientID)))
            ' J115: frmSearchClientCredential finds it
            Assert.True(theSystem.SearchClientCredential("tj108a").Count >= 1)
            ' J108, as frmAddHottdeskClientPackage, then File > Save
            Dim p As HottdeskPackage = Nothing
            ' The package is found by its item ID. If it is missing, p stays Nothing.
            For i As Integer = 0 To site.HottdeskPackageCount - 1
                If site.GetHottdeskPackage(i).ItemID = "J108" Then p = site.GetHottdeskPackage(i)
            Next
            ' Active package from the open period's start at 50, saved and counted by username.
            k.AddHottdeskClientPackageActive(p, site.GetOpenPeriod.StartDate, 50D)
            theSystem.SaveChanges()
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblHottdeskClientPackageActive WHERE HottdeskUsername='tj108a.ann'")))
            ' frmSelectHottdeskPackageActive's Terminate
            Dim again As New OTIISSystem("admin", "admin", False)
            Dim v As DataView = again.CurrentSite.GetAllHottdeskClientPacakgeActive("HottdeskUsername='tj108a.ann'")
            ' The active package is wrapped from its typed row in a fresh system and terminated at
            ' the open period's end. After the save, the active row is gone and one terminated
            ' package row remains.
            Call New HottdeskClientPackageActive(CType(v(0).Row, OTIISDBLib.OTIISDataSet.tblHottdeskClientPackageActiveRow)).TerminatePackage(again.CurrentSite.GetOpenPeriod.EndDate)
            again.SaveChanges()
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblHottdeskClientPackageActive WHERE HottdeskUsername='tj108a.ann'")))
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblHottdeskClientPackage WHERE HottdeskUsername='tj108a.ann' AND `Terminated`=1")))
        Finally
            ' The package rows, credentials and package are deleted before Remove clears the
            ' clients.
            Scalar("DELETE FROM tblHottdeskClientPackage WHERE HottdeskUsername='tj108a.ann'")
            Scalar("DELETE FROM tblHottdeskClientPackageActive WHERE HottdeskUsername='tj108a.ann'")
            Scalar("DELETE FROM tblClientCredential WHERE Username='tj108a.ann'")
            Scalar("DELETE FROM tblPersonalCredential WHERE Username='tj108a.ann'")
            Scalar("DELETE FROM tblHottdeskPackage WHERE ItemID='J108'")
            Remove("J108")
        End Try
    End Sub

    <Fact>
    Public Sub J107_WirelessAccountIsFoundAndItsNamesAreSaved()
        Dim theSystem As OTIISSystem = Setup("J107", OTIISItemType.SmartOffice)
        ' Fetched before the Try because the Finally deletes by this client's ID.
        Dim a As Client = theSystem.CurrentSite.GetClientByCode("TJ107A")
        Try
            Dim k As Contact = a.GetNewContactObject
            k.Firstname = "Ann"
            k.Lastname = "Lee"
            a.AddContact(k)
            ' The contact is saved first, so its ContactNo exists for the rows written next.
            theSystem.SaveChanges()
            ' the wireless account and its user name, as the online sign-up writes them
            Scalar("INSERT INTO tblWirelessUser (ClientID, ContactNo, ServiceType, DateCreated, Createdby, LastUpdated, Updatedby) VALUES (@p0, @p1, 8, @p2, 'web', @p2, 'web')", a.ClientID, k.ContactNo, Date.Now)
            ' The personal credential comes first, then the client credential linking that
            ' username to the contact.
            Scalar("INSERT INTO tblPersonalCredential (Username, Password, Active, DateCreated, Createdby, LastUpdated, Updatedby) VALUES ('tj107a.ann', 'x', 1, @p0, 'web', @p0, 'web')", Date.Now)
            Scalar("INSERT INTO tblClientCredential (ClientID, ContactNo, Username, DateCreated, Createdby, LastUpdated, Updatedby) VALUES (@p0, @p1, 'tj107a.ann', @p2, 'web', @p2, 'web')", a.ClientID, k.ContactNo, Date.Now)
            ' frmSelectWirelessUser searches by client, frmWirelessUser's OK, then File > Save
            Dim again As New OTIISSystem("admin", "admin", False)
            ' A fresh system, so the rows written directly by SQL are read.
            Dim v As WirelessUserView = again.CurrentSite.GetAllWilressUserAccount
            v.SetRowFilter("ClientID") = "TJ107A"
            Assert.Equal(1, v.Count)
            ' The single listed account, whose username comes from the linked credential.
            Dim u As WirelessUser = v.GetWirelessUser(0)
            Assert.Equal("tj107a.ann", u.Username)
            Assert.Equal("Smart Office", u.ServiceTypeDesc)
            ' Name changes made through the wireless user are saved to the contact's row in
            ' tblContact.
            u.Firstname = "Anne"
            u.AltLastname = "Li"
            again.SaveChanges()
            Assert.Equal("Anne", CStr(Scalar("SELECT Firstname FROM tblContact WHERE ClientID=@p0", a.ClientID)))
            Assert.Equal("Li", CStr(Scalar("SELECT AltLastname FROM tblContact WHERE ClientID=@p0", a.ClientID)))
        Finally
            Scalar("DELETE FROM tblClientCredential WHERE ClientID=@p0", a.ClientID)
            Scalar("DELETE FROM tblPersonalCredential WHERE Username='tj107a.ann'")
            Scalar("DELETE FROM tblWirelessUser WHERE ClientID=@p0", a.ClientID)
            Remove("J107")
        End Try
    End Sub

    <Fact>
    Public Sub J122_OnlineApplicationIsFoundActivatedMadeAClientAndDeleted()
        ' There is no Setup here, so leftovers of client TJ122A are removed first.
        Remove("J122")
        ' The application and an inactive credential (Active 0) for its username.
        Scalar("INSERT INTO [TELTELIN_WEB].dbo.tblProspectClient (CompanyName, FirstName, LastName, Email, Username, SiteID, LanguageID, DateCreated, RowGuid) VALUES ('Test J122', 'Ann', 'Lee', 'ann@localhost', 'tj122.ann', 'SYD01', 1, @p0, @p1)", Date.Now, Guid.NewGuid.ToString)
        Scalar("INSERT INTO tblPersonalCredential (Username, Password, Active, DateCreated, Createdby, LastUpdated, Updatedby) VALUES ('tj122.ann', 'x', 0, @p0, 'web', @p0, 'web')", Date.Now)
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Dim site As Site = theSystem.CurrentSite
        ' Find builds a new VirtualApplication from a fresh search on each call, so flags such as
        ' IsActivated reflect the current database.
        Dim Find As Func(Of VirtualApplication) = Function() New VirtualApplication(CType(site.GetAllVOProspects("Test J122", Today.AddMonths(-1), Today.AddDays(1))(0).Row, OTIISDBLib.VOProsectClientDataSet.view_NewVOProspectClientRow))
        Try
            ' frmSelectOnlineSaleProspect: search, Activate Account
            Dim app As VirtualApplication = Find()
            Assert.False(app.IsActivated)
            ' ActivateProspect returns True, and the re-read application reports itself activated
            ' but not yet a client.
            Assert.True(site.ActivateProspect(app))
            app = Find()
            Assert.True(app.IsActivated)
            Assert.False(app.IsClientAlready)
            ' frmOnlineVirtualSetUpWizard: the client, its primary contact with the applicant's account, then File > Save
            Dim c As Client = site.GetNewClientObject("TJ122A")
            c.CompanyName = app.CompanyName
            ' The client's language comes from the application's LanguageID, and its client type
            ' is the virtual one.
            c.DefaultLanguage = theSystem.GetLanguageByID(app.LanguageID)
            c.ClientType = theSystem.GetClientType(ClientType.Virtual)
            site.AddClient(c)
            Dim k As Contact = c.GetNewContactObject
            k.Firstname = app.Firstname
            k.Lastname = app.Lastname
            c.AddContact(k)
            ' Links the primary contact to the applicant's existing credential. After the save,
            ' tblClientCredential holds "tj122.ann" for the new client.
            c.GetPrimaryContact.UpdateProspectPersonalCredential(app)
            ' Records the new client's ID on the application, so that a later search reports it as
            ' a client already.
            app.ClientID = c.ClientID
            theSystem.SaveChanges()
            Assert.Equal("tj122.ann", CStr(Scalar("SELECT Username FROM tblClientCredential WHERE ClientID=@p0", c.ClientID)))
            ' listed again, it is a client already; Delete takes it off the list
            app = Find()
            Assert.True(app.IsClientAlready)
            ' Delete takes the application off the list, and the same search then returns no rows.
            app.Delete()
            Assert.Equal(0, site.GetAllVOProspects("Test J122", Today.AddMonths(-1), Today.AddDays(1)).Count)
        Finally
            ' The deleted-prospect and client-creation rows are found through the prospect's ID.
            ' They are deleted while the prospect row still exists for the subquery.
            Scalar("DELETE FROM tblVirtualOfficeProspectDeleted WHERE ProspectID IN (SELECT ProspectID FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj122.ann')")
            Scalar("DELETE FROM tblVirtualOfficeClientCreation WHERE ProspectID IN (SELECT ProspectID FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj122.ann')")
            Scalar("DELETE FROM tblClientCredential WHERE Username='tj122.ann'")
            Scalar("DELETE FROM tblPersonalCredential WHERE Username='tj122.ann'")
            Scalar("DELETE FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj122.ann'")
            Remove("J122")
        End Try
    End Sub

    ' Needs the WorkSmart stand-in (stubs/WorkSmart) at the AppSetting WorkSmartService.
    <Fact>
    Public Sub J098_WorkSmartDashboardShowsAndUpdatesTheRegisteredExtension()
        Dim theSystem As OTIISSystem = Setup("J098", OTIISItemType.Extension)
        Dim site As Site = theSystem.CurrentSite
        Try
            ' The contact is added but not saved. It is only passed to the registration.
            Dim k As Contact = site.GetClientByCode("TJ098A").GetNewContactObject
            k.Firstname = "Ann"
            k.Lastname = "Lee"
            site.GetClientByCode("TJ098A").AddContact(k)
            ' Starts from an extension that WorkSmart does not know.
            site.RemoveWorkSmartData("098")
            ' frmDashboard on an extension WorkSmart does not know: blank, not registered
            Dim org As WSOrganisation = site.GetWorkSmartOrgData("098")
            ' For an unknown extension, the returned organisation reports that it does not exist
            ' and has an empty name.
            Assert.False(org.IsExitsInWS)
            Assert.Equal("", org.OrgName)
            ' registered (frmRegisterPhone), then frmDashboard shows it; Update writes the scratch pad
            site.RegisterVirtualClientWithWorkSmart("098", k, "Answer as Test", "")
            org = site.GetWorkSmartOrgData("098")
            Assert.True(org.IsExitsInWS)
            ' The organisation name is the client's company name from Setup, and the contact's
            ' name is first name and last name.
            Assert.Equal("Test TJ098A", org.OrgName)
            Assert.Equal("Ann Lee", org.GetWSContact(0).Name)
            org.ScratchPad = "Answer as Test Co"
            ' CommitChanges writes the changed scratch pad, and a fresh lookup returns it.
            org.CommitChanges()
            Assert.Equal("Answer as Test Co", site.GetWorkSmartOrgData("098").ScratchPad)
        Finally
            site.RemoveWorkSmartData("098")
            Remove("J098")
        End Try
    End Sub

    <Fact>
    Public Sub J101_ASuiteLeasedMeanwhileOnAnotherWorkstationIsRefusedOnSave()
        ' Setup("J102") gives suite number 102 in Remove, matching the suite added here.
        Dim theSystem As OTIISSystem = Setup("J102", OTIISItemType.Suite)
        Try
            Dim site As Site = theSystem.CurrentSite
            site.AddSuite("102", "Test suite", 800D, 1000D, 0D, True)
            theSystem.SaveChanges()
            Dim start As Date = site.GetOpenPeriod.StartDate
            ' frmAllocateSuite leases the free suite 102 to TJ102A ...
            site.GetClientByCode("TJ102A").CreateNewlease(site.GetSuite("102"), start, 900D, 1000D, start.AddMonths(6), "Rent")
            ' ... while another workstation has put it in use by TJ102B
            Scalar("INSERT INTO tblActiveSuite (SuiteNo, SiteID, ClientID, Createdby, DateCreated, DateToReview, ReviewCount) VALUES (102, 'SYD01', @p0, 'other', @p1, @p1, 0)", site.GetClientByCode("TJ102B").ClientID, start)
            ' File > Save is refused; frmMain's save drops the refused lease and the rest saves
            Dim ex As ElmeZo.SuiteInUseException = Assert.Throws(Of ElmeZo.SuiteInUseException)(Sub() theSystem.SaveChanges())
            theSystem.RemoveInvalidLease(ex.SiteID, CStr(ex.SuiteNo))
            theSystem.SaveChanges()
            Dim again As New OTIISSystem("admin", "admin", False)
            Assert.Equal("TJ102B", again.CurrentSite.GetSuite("102").Client.ClientCode)
            ' No lease of suite 102 was stored, and the suite stays with client B.
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblLease WHERE SuiteNo=102 AND SiteID='SYD01'")))
        Finally
            Remove("J102")
        End Try
    End Sub

    <Fact>
    Public Sub J109_J115_J118_CredentialScreensOpenAndTheSearchListsUsersOfEveryClientType()
        ' frmMain's Obretro Online Account and Global User Search, and frmBookingView's user search, make these forms
        Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' Both forms are created without being shown. Their grids' second table style must map to
        ' the named views.
        Using a As New VelveTia.frmSelectHottdeskUser, b As New VelveTia.frmSearchClientCredential
            Assert.Equal("tblContactView", CType(a.GetType().GetProperty("dgHottdeskUser", f).GetValue(a), DataGrid).TableStyles(1).MappingName)
            Assert.Equal("tblObretroCredentialView", CType(b.GetType().GetProperty("dgClientCredential", f).GetValue(b), DataGrid).TableStyles(1).MappingName)
        End Using
        Dim theSystem As OTIISSystem = Setup("J115", OTIISItemType.OneOff)
        Try
            ' For each client, the contact is saved before its credential is created. The save
            ' after the loop writes both credentials.
            For Each code As String In New String() {"TJ115A", "TJ115B"}
                Dim k As Contact = theSystem.CurrentSite.GetClientByCode(code).GetNewContactObject
                k.Firstname = "Ann"
                k.Lastname = "Lee"
                theSystem.CurrentSite.GetClientByCode(code).AddContact(k)
                theSystem.SaveChanges()
                k.CreatePersonalCredential(code.ToLower & ".ann", True)
            Next
            theSystem.SaveChanges()
            ' frmSearchClientCredential's search, then its ApplyFilter with "- Show All -" sites and client types
            Dim v As ClientCredentialView = theSystem.SearchClientCredential("tj115")
            v.RefreshRowFilter()
            Assert.Equal(2, v.Count)
        Finally
            Scalar("DELETE FROM tblClientCredential WHERE Username LIKE 'tj115%'")
            Scalar("DELETE FROM tblPersonalCredential WHERE Username LIKE 'tj115%'")
            Remove("J115")
        End Try
    End Sub

    <Fact>
    Public Sub J112_ARoomSavedActiveIsOfferedForBookingAndAnInactiveOneIsNot()
        ' Leftover resource type 112 is deleted and the type inserted again before the system logs
        ' in.
        Scalar("DELETE FROM tblResourceType WHERE ResourceTypeID=112")
        Scalar("INSERT INTO tblResourceType (ResourceTypeID, Description, SecretaryService) VALUES (112, 'Room', 0)")
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Dim site As Site = theSystem.CurrentSite
        Try
            ' as frmResource's OK: its status list's index (0 Active, 1 Inactive) is the status; then File > Save
            For i As Integer = 0 To 1
                site.AddResource("Room J112 " & i, theSystem.GetResourceType(theSystem.ResourceTypeCount - 1), CType(i, OTIISResourceStatus), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False)
            Next
            theSystem.SaveChanges()
            ' Reloads the resources, so Find sees the stored statuses.
            site.LoadResource()
            ' frmSelectBookingView offers READY rooms, INACTIVE ones only when asked to
            Assert.Equal(CInt(OTIISResourceStatus.READY), site.Resources.Find(Function(x) x.Description = "Room J112 0").Status)
            Assert.Equal(CInt(OTIISResourceStatus.INACTIVE), site.Resources.Find(Function(x) x.Description = "Room J112 1").Status)
        Finally
            ' Deletes both rooms by their name prefix, then the type.
            Scalar("DELETE FROM tblResource WHERE ResourceName LIKE 'Room J112%'")
            Scalar("DELETE FROM tblResourceType WHERE ResourceTypeID=112")
        End Try
    End Sub

    <Fact>
    Public Sub J121_LoyaltyCreditsAreListedByClientTypeAndAlternativeName()
        Dim theSystem As OTIISSystem = Setup("J121", OTIISItemType.OneOff)
        Try
            ' Sets each test client's alternative name to its code, so the search below can match
            ' on it.
            Scalar("UPDATE tblClient SET AltCompanyName=ClientCode WHERE ClientCode LIKE 'TJ121%'")
            ' as frmSelectLoyaltyCreditPoint's search by alternative company name and client type
            Dim v As DataView = theSystem.CurrentSite.GetAllLoyaltyCreditPoint("AltCompanyName Like 'TJ121%' AND ClientType=" & CInt(theSystem.GetClientType(0).ID))
            Assert.Equal(2, v.Count)
        Finally
            Remove("J121")
        End Try
    End Sub

    ''' As View Loyalty Credit's double-click on a client: its point transactions open, and not Add Points as well.
    <Fact>
    Public Sub J121_DoubleClickOnAClientOpensOnlyItsTransactions()
        Dim theSystem As OTIISSystem = Setup("J121", OTIISItemType.OneOff)
        Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
        Try
            ' An MDI parent holds the selection form, so any form the double-click opens shows up
            ' among main.MdiChildren.
            Using main As New Form With {.IsMdiContainer = True}, form As New VelveTia.frmSelectLoyaltyCreditPoint
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                main.Show()
                form.MdiParent = main
                ' Loads the list, chooses search type 0, enters "TJ121A" and clicks Search, as the
                ' user would before double-clicking.
                form.GetType().GetMethod("ShowAllLoyaltyCreditPoints", f).Invoke(form, Nothing)
                CType(ctl("cboType"), ComboBox).SelectedIndex = 0
                CType(ctl("txtCriteria"), TextBox).Text = "TJ121A"
                CType(ctl("btnSearch"), Button).PerformClick()
                ' OnDoubleClick is a protected method of Control, so it is invoked on the grid
                ' through reflection.
                GetType(Control).GetMethod("OnDoubleClick", f).Invoke(ctl("dgLoyaltyCredit"), New Object() {EventArgs.Empty})
                ' Besides the selection form, exactly one child must be open, and it must be the
                ' transaction form.
                Assert.Equal(New String() {"frmSelectLoyaltyCreditTransaction"}, main.MdiChildren.Where(Function(x) x IsNot form).Select(Function(x) x.GetType().Name).ToArray())
            End Using
        Finally
            Remove("J121")
        End Try
    End Sub

    <Fact>
    Public Sub J122_CreateClientOpensTheWizardOnTheApplication()
        Dim theSystem As OTIISSystem = Setup("J122", OTIISItemType.Extension)
        ' Sets up an application holding extension "122". Its payment details use card type 9122
        ' and its purchase uses order number 9122, so the Finally can delete them by that number.
        Scalar("INSERT INTO [TELTELIN_WEB].dbo.tblProspectClient (CompanyName, FirstName, LastName, Email, Phone, Username, SiteID, LanguageID, DateCreated, RowGuid, ExtensionNo) VALUES ('Test J122W', 'Ann', 'Lee', 'ann@localhost', '0290000000', 'tj122w.ann', 'SYD01', 1, @p0, @p1, '122')", Date.Now, Guid.NewGuid.ToString)
        Scalar("INSERT INTO [TELTELIN_WEB].dbo.tblProspectPaymentDetails (ProspectID, CardTypeID, CardHolder, ExpiryDate) SELECT ProspectID, 9122, 'Ann Lee', '12/30' FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj122w.ann'")
        Scalar("INSERT INTO tblCreditCard (CardTypeID, Name) VALUES (9122, 'Visa')")
        Scalar("INSERT INTO tblExtensionPool (ExtensionNo, LocationCode) VALUES ('122', 'SY1')")
        ' The active extension row for "122" carries the application's ProspectID. This is what
        ' makes the extension held for the application.
        Scalar("INSERT INTO tblActiveExtension (ExtensionNo, LocationCode, Createdby, DateCreated, SiteID, VOProspectID) SELECT '122', 'SY1', 'web', @p0, 'SYD01', ProspectID FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj122w.ann'", Date.Now)
        Scalar("INSERT INTO [TELTELIN_WEB].dbo.tblOnlinePurchase (ProspectID, SiteID, CurrencyCode, LanguageID, Amount, OrderNo, DateCreated) SELECT ProspectID, 'SYD01', 'AUD', 1, 100, 9122, @p0 FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj122w.ann'", Date.Now)
        Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
        Try
            ' frmSelectOnlineSaleProspect's Create Client on the application, then the wizard's Next
            Dim app As New VirtualApplication(CType(theSystem.CurrentSite.GetAllVOProspects("Test J122W", Today.AddMonths(-1), Today.AddDays(1))(0).Row, OTIISDBLib.VOProsectClientDataSet.view_NewVOProspectClientRow))
            Dim shown As String = Nothing
            Using w As New VelveTia.frmOnlineVirtualSetUpWizard
                Dim ctl As Func(Of String, Control) = Function(n) CType(w.GetType().GetProperty(n, f).GetValue(w), Control)
                AddHandler w.Shown, Sub()
                                        ' On Shown, Next is clicked, and the selected tab, the
                                        ' client code, the first name and the extension are joined
                                        ' with "|".
                                        CType(ctl("btnNext"), Button).PerformClick()
                                        shown = CType(ctl("TabControl1"), TabControl).SelectedTab.Text & "|" & ctl("txtCode").Text & "|" & ctl("txtFirstname").Text & "|" & ctl("txtExtension").Text
                                        w.Close()
                                    End Sub
                w.GetType().GetMethod("ShowWizard", f).Invoke(w, New Object() {app})
            End Using
            ' The wizard shows the Client tab with code "TESTJ1", the applicant's first name and
            ' extension 122.
            Assert.Equal("Client|TESTJ1|Ann|122", shown)
            ' the wizard's Create Client gives the extension held for the application to the primary contact, then File > Save
            Dim k As Contact = theSystem.CurrentSite.GetClientByCode("TJ122A").GetNewContactObject
            k.Client.AddContact(k)
            Dim x As Extension = theSystem.CurrentSite.Location.GetExtension("122")
            ' Releases the extension from the application to the new contact, then allocates it
            ' with item J122 from today at 30.
            x.ReleaseProspect(k)
            x.AllocateExtension(theSystem.CurrentSite.GetAvailableItem("J122"), k, Today, 30, 30, "", False, False, False)
            theSystem.SaveChanges()
            ' After the save, the application reports its extension as activated.
            Assert.True(app.IsExtensionActivated)
            ' the wizard's Create Client ends telling the extensions left in the site's online pool
            Assert.Equal(1, New OTIISSystem("admin", "admin", False).CurrentSite.ExtensionPoolCount)
        Finally
            Scalar("DELETE FROM tblExtensionPool WHERE ExtensionNo='122'")
            Scalar("DELETE FROM [TELTELIN_WEB].dbo.tblOnlinePurchase WHERE OrderNo=9122")
            Scalar("DELETE FROM [TELTELIN_WEB].dbo.tblProspectPaymentDetails WHERE CardTypeID=9122")
            Scalar("DELETE FROM tblCreditCard WHERE CardTypeID=9122")
            Scalar("DELETE FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj122w.ann'")
            Remove("J122")
        End Try
    End Sub

    <Fact>
    Public Sub J122_CreateClientGivesTheExtensionReservedFromThePool()
        Dim theSystem As OTIISSystem = Setup("J122", OTIISItemType.Extension)
        Scalar("INSERT INTO [TELTELIN_WEB].dbo.tblProspectClient (CompanyName, FirstName, LastName, Email, Username, SiteID, LanguageID, DateCreated, RowGuid) VALUES ('Test J122P', 'Bob', 'Lee', 'bob@localhost', 'tj122p.bob', 'SYD01', 1, @p0, @p1)", Date.Now, Guid.NewGuid.ToString)
        ' Puts extension "122" in the online pool and saves it before the application is loaded.
        theSystem.CurrentSite.Location.GetExtension("122").ExtensionPool = True
        theSystem.SaveChanges()
        Try
            ' the wizard's extension page reserves one of the site's online pool for the application that holds none
            Dim app As New VirtualApplication(CType(theSystem.CurrentSite.GetAllVOProspects("Test J122P", Today.AddMonths(-1), Today.AddDays(1))(0).Row, OTIISDBLib.VOProsectClientDataSet.view_NewVOProspectClientRow))
            ' Loading the active extension reserves "122" for an application that held none. The
            ' pool count drops to 0, and the application's row shows "122".
            app.LoadActiveExtension()
            Assert.Equal("122", app.GetExtension())
            Assert.Equal(0, theSystem.CurrentSite.ExtensionPoolCount)
            Assert.Equal("122", CStr(theSystem.CurrentSite.GetAllVOProspects("Test J122P", Today.AddMonths(-1), Today.AddDays(1))(0)("ExtensionNo")))
            ' its Create Client gives it to the primary contact (Finish takes it as the application's), then File > Save
            Dim k As Contact = theSystem.CurrentSite.GetClientByCode("TJ122A").GetNewContactObject
            k.Client.AddContact(k)
            Dim x As Extension = theSystem.CurrentSite.Location.GetExtension("122")
            x.ReleaseProspect(k)
            x.AllocateExtension(theSystem.CurrentSite.GetAvailableItem("J122"), k, Today, 30, 30, "", False, False, False)
            ' After the allocation, the extension still carries the application's ProspectID.
            Assert.Equal(app.ProspectID, x.VOProspectID)
            theSystem.SaveChanges()
            Assert.True(app.IsExtensionActivated)
        Finally
            Scalar("DELETE FROM tblExtensionPool WHERE ExtensionNo='122'")
            Scalar("DELETE FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj122p.bob'")
            Remove("J122")
        End Try
    End Sub

    <Fact>
    Public Sub J101_ALeaseEditedIntoAnotherClientsLeaseOfTheSuiteIsRefused()
        Dim theSystem As OTIISSystem = Setup("J101", OTIISItemType.Suite)
        Try
            Dim site As Site = theSystem.CurrentSite
            site.AddSuite("101", "Test suite", 800D, 1000D, 0D, True)
            theSystem.SaveChanges()
            Dim start As Date = site.GetOpenPeriod.StartDate
            ' as frmAllocateSuite: TJ101B leases suite 101 for months 4 to 6, then TJ101A for months 1 and 2, each then File > Save
            site.GetClientByCode("TJ101B").CreateNewlease(site.GetSuite("101"), start.AddMonths(3), start.AddMonths(6).AddDays(-1), 900D, 1000D, start.AddMonths(6), "Rent")
            theSystem.SaveChanges()
            site.GetClientByCode("TJ101A").CreateNewlease(site.GetSuite("101"), start, start.AddMonths(2).AddDays(-1), 900D, 1000D, start.AddMonths(2), "Rent")
            theSystem.SaveChanges()
            ' A fresh system, passed to the forms through Globals, loads both saved leases.
            theSystem = New OTIISSystem("admin", "admin", False)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Dim a As Client = theSystem.CurrentSite.GetClientByCode("TJ101A")
            ' frmClient's View Lease on TJ101A's lease: its end moved into TJ101B's months, then OK and File > Save
            Dim shown As String
            Using form As New VelveTia.frmLease
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                ' Opens client A's first lease in the lease form.
                form.GetType().GetMethod("ShowLease", f).Invoke(form, New Object() {New Lease(CType(a.GetAllLeases()(0).Row, OTIISDBLib.OTIISDataSet.tblLeaseRow))})
                ' Moves the end to four months after the start, inside client B's months. OK then
                ' leaves the refusal message in the status bar.
                CType(ctl("dtpEnd"), DateTimePicker).Value = start.AddMonths(4)
                CType(ctl("btnOK"), Button).PerformClick()
                shown = CType(ctl("StatusBarPanel1"), StatusBarPanel).Text
            End Using
            theSystem.SaveChanges()
            Assert.Equal("The Suite is allocated for the requested period and cannot be generated", shown)
            ' The saved end date is unchanged at the day before two months after the start.
            Assert.Equal(start.AddMonths(2).AddDays(-1), CDate(Scalar("SELECT EndDate FROM tblLease WHERE SuiteNo=101 AND ClientID=@p0", a.ClientID)))
        Finally
            Remove("J101")
        End Try
    End Sub

    <Fact>
    Public Sub J101_AFixedTermAllocationKeepsItsEndWhenItsStartIsMoved()
        Dim theSystem As OTIISSystem = Setup("J101", OTIISItemType.Suite)
        Try
            theSystem.CurrentSite.AddSuite("101", "Test suite", 800D, 1000D, 0D, True)
            theSystem.SaveChanges()
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Dim a As Client = theSystem.CurrentSite.GetClientByCode("TJ101A")
            ' frmClient's Allocate Suite: suite 101, no continuous charge, no first month charge, the end three months
            ' on, then the start a day later; OK and File > Save
            Dim start As Date, last As Date
            Using form As New VelveTia.frmAllocateSuite
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                ' Shows the suites available to client A. The grid row for suite 101 is found by
                ' its position in the grid's SuiteView.
                form.GetType().GetMethod("ShowAvailableSuite", f).Invoke(form, New Object() {a})
                Dim grid As DataGrid = CType(ctl("dgSuite"), DataGrid)
                Dim suites As SuiteView = CType(grid.DataSource, SuiteView)
                For i As Integer = 0 To suites.Count - 1
                    If suites.GetSuite(i).SuiteNo = "101" Then grid.CurrentRowIndex = i
                Next
                ' No continuous charge and no first-month charge.
                CType(ctl("chkCurrentLease"), CheckBox).Checked = False
                CType(ctl("rbtnYes"), RadioButton).Checked = False
                CType(ctl("rbtnNo"), RadioButton).Checked = True
                Dim dtpStart As DateTimePicker = CType(ctl("dtpStart"), DateTimePicker)
                ' The end is set first, at three months from the form's start less a day. The
                ' start then moves one day later, and the saved lease must keep that end.
                last = dtpStart.Value.Date.AddMonths(3).AddDays(-1)
                CType(ctl("dtpEnd"), DateTimePicker).Value = last
                dtpStart.Value = dtpStart.Value.AddDays(1)
                start = dtpStart.Value.Date
                CType(ctl("btnOK"), Button).PerformClick()
            End Using
            theSystem.SaveChanges()
            Assert.Equal(start, CDate(Scalar("SELECT StartDate FROM tblLease WHERE SuiteNo=101 AND ClientID=@p0", a.ClientID)))
            Assert.Equal(last, CDate(Scalar("SELECT EndDate FROM tblLease WHERE SuiteNo=101 AND ClientID=@p0", a.ClientID)))
        Finally
            Remove("J101")
        End Try
    End Sub

    <Fact>
    Public Sub J108_ActivePackagesSearchedByUsernameStayThatUsersAfterTheStatusIsChanged()
        Scalar("INSERT INTO tblHottdeskPackage (Description, ItemID, DefaultPackage, DefaultCompUnit, Status, CountryCode) VALUES ('J108 package', 'J108', 0, 0, 1, 'AU')")
        Dim theSystem As OTIISSystem = Setup("J108", OTIISItemType.OneOff)
        Try
            Dim site As Site = theSystem.CurrentSite
            Dim p As HottdeskPackage = Nothing
            For i As Integer = 0 To site.HottdeskPackageCount - 1
                If site.GetHottdeskPackage(i).ItemID = "J108" Then p = site.GetHottdeskPackage(i)
            Next
            ' as frmContact and frmAddHottdeskClientPackage: a contact of each client gets an account and an active
            ' package, each then File > Save
            For Each code As String In New String() {"TJ108A", "TJ108B"}
                Dim k As Contact = site.GetClientByCode(code).GetNewContactObject
                k.Firstname = "Ann"
                k.Lastname = "Lee"
                site.GetClientByCode(code).AddContact(k)
                theSystem.SaveChanges()
                k.CreatePersonalCredential(code.ToLower & ".ann", True)
                theSystem.SaveChanges()
                k.AddHottdeskClientPackageActive(p, site.GetOpenPeriod.StartDate, 50D)
                theSystem.SaveChanges()
            Next
            ' frmMain's Hottdesk Package Allocation: search the username tj108a.ann, then Status "Allocation Only" and
            ' back to "Active"
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Dim listed As New List(Of String)
            Using form As New VelveTia.frmSelectHottdeskPackageActive
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                ' The parameterless overload of ShowClientPackageActive, chosen by passing
                ' Type.EmptyTypes.
                form.GetType().GetMethod("ShowClientPackageActive", f, Nothing, Type.EmptyTypes, Nothing).Invoke(form, Nothing)
                CType(ctl("txtCriteria"), TextBox).Text = "tj108a.ann"
                CType(ctl("btnSearch"), Button).PerformClick()
                ' Switches the status to index 1 and back to 0. The grid must still list only the
                ' searched user's package.
                CType(ctl("cboStatus"), ComboBox).SelectedIndex = 1
                CType(ctl("cboStatus"), ComboBox).SelectedIndex = 0
                For Each r As DataRowView In CType(CType(ctl("dgHottdeskPackage"), DataGrid).DataSource, DataView)
                    listed.Add(CStr(r("HottdeskUsername")))
                Next
            End Using
            Assert.Equal(New String() {"tj108a.ann"}, listed.ToArray())
        Finally
            ' Deletes the packages and credentials of both test users.
            For Each t As String In New String() {"tblHottdeskClientPackage", "tblHottdeskClientPackageActive"}
                Scalar("DELETE FROM " & t & " WHERE HottdeskUsername IN ('tj108a.ann', 'tj108b.ann')")
            Next
            For Each t As String In New String() {"tblClientCredential", "tblPersonalCredential"}
                Scalar("DELETE FROM " & t & " WHERE Username IN ('tj108a.ann', 'tj108b.ann')")
            Next
            Scalar("DELETE FROM tblHottdeskPackage WHERE ItemID='J108'")
            Remove("J108")
        End Try
    End Sub

    ''' As frmSelectOnlineBookingView's right click on a booking after a right click on a Saturday (closed) slot.
    <Fact>
    Public Sub J118_BookingMenuOpensAfterAClosedDaySlotWasClicked()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
        Using form As New VelveTia.frmSelectOnlineBookingView
            ' The form is not shown. Its private fields are set directly instead.
            Dim t As Type = form.GetType(), ct As Reflection.FieldInfo = t.GetField("CurrentType", f)
            t.GetField("_Site", f).SetValue(form, theSystem.CurrentSite)
            ' The selected slot is a Saturday at 10:00, which the test describes as a closed day.
            t.GetField("_SelectedTimeSlot", f).SetValue(form, New Date(2030, 1, 5, 10, 0, 0))
            ' CurrentType is set to UpdateNormalBooking, parsed by name from the field's own enum
            ' type.
            ct.SetValue(form, [Enum].Parse(ct.FieldType, "UpdateNormalBooking"))
            ' Builds the menu, then calls the Opening handler with no sender. The booking menu is
            ' expected to have two items.
            t.GetMethod("CreateRightClickMenu", f).Invoke(form, Nothing)
            t.GetMethod("cms_Opening", f).Invoke(form, New Object() {Nothing, New ComponentModel.CancelEventArgs})
            Assert.Equal(2, CType(t.GetField("BookingContextMenuStrip", f).GetValue(form), ContextMenuStrip).Items.Count)
        End Using
    End Sub
End Class
