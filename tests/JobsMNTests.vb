Imports System.Data.SqlClient
Imports OTIISSystemLib

''' Jobs J123-J148 (charges, recurring charges, receipts, credit notes, deposits) through the calls
''' the client's forms make, against the database the test run starts (admin / admin, site SYD01).
''' Each test makes its own client and item (codes ending in the job number) and removes them.
Public Class JobsMNTests
    ''' <summary>
    ''' Connection string read once from the app config key ConnectionString. Every direct SQL call
    ''' in the class opens its own connection with it, apart from the OTIISSystem sessions the tests
    ''' create, so rows written here are visible to a session only if that session is made
    ''' afterwards.
    ''' </summary>
    Private Shared ReadOnly Conn As String = Configuration.ConfigurationManager.AppSettings("ConnectionString")

    ''' <summary>
    ''' Runs one SQL statement and returns the first column of the first row, or Nothing when no row
    ''' comes back. It serves lookups and also INSERT, UPDATE and DELETE statements, whose result
    ''' the callers ignore.
    ''' </summary>
    Private Shared Function Scalar(ByVal Sql As String, ByVal ParamArray Values As Object()) As Object
        Using cn As New SqlConnection(Conn), cmd As New SqlCommand(Sql, cn)
            ' Values are bound by position: the first argument becomes @p0, the second @p1, and so
            ' on, so the SQL must name them in that order. AddWithValue takes each parameter's
            ' type from the value passed, for example the string "J123" or the integer 9123.
            For i As Integer = 0 To Values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            ' The connection is opened only after the parameters are in place. Using closes it on
            ' return or on an exception, so no connection outlives one call.
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Tables keyed by ClientID that Remove empties for the test client, in this order. Charges,
    ''' recurring data, receipts, credit notes and deposits come first, then contact and address,
    ''' and tblClient last, so the client row goes after the rows that name it.
    ''' </summary>
    Private Shared ReadOnly ClientTables As String() = {"tblCurrentTransaction", "tblRecurringCharge", "tblRecurringAllocation", "tblReceipt", "tblCreditNote", "tblDepositBilled", "tblSecurityDeposit", "tblContact", "tblAddress", "tblClient"}

    ''' A client and an item of price 100 (10% tax) on SYD01, made for the test Job; old ones removed first.
    Private Shared Function Setup(ByVal Job As String) As OTIISSystem
        ' Removing first clears rows left by an earlier run of the same job that stopped before
        ' its Finally, so the inserts below start with no rows for this job.
        Remove(Job)
        ' The job string is used as the invoice group ID and code, the activity ID and code, and
        ' the item ID and code. For "J123" every one of these is "J123", which is why tests look
        ' the item up by the job string.
        Scalar("INSERT INTO tblInvoiceGroup (InvoiceID, InvoiceGroup, Description) VALUES (@p0, @p0, 'Test')", Job)
        Scalar("INSERT INTO tblActivityGroup (ActivityID, Code, Description, InvoiceID) VALUES (@p0, @p0, 'Test', @p0)", Job)
        ' Several tests later change ItemType on this row with UPDATE when they need a suite,
        ' deposit or courier item; the row made here starts with ItemType 0 and TaskTimer 0.
        Scalar("INSERT INTO tblItemMaster (ItemID, ItemCode, ItemName, ActivityID, ChargeType, ItemType, Discount, TaskTimer, LoyaltyCredit) VALUES (@p0, @p0, 'Test item', @p0, 3, 0, 0, 0, 0)", Job)
        ' The tax code comes from TaxCode(Job), for example 9123 for J123. With the rate row below
        ' it gives the 10% tax the tests check, such as 25 on 250 of charges.
        Scalar("INSERT INTO tblTax (TaxCode, Name, CountryCode, TaxLevel) VALUES (@p0, 'GST', 'AU', 1)", TaxCode(Job))
        Scalar("INSERT INTO tblTaxRate (TaxRate, DateEffective, Mutiphier, CountryCode, TaxLevel, TaxCode) VALUES (10, '2000-01-01', 1, 'AU', 1, @p0)", TaxCode(Job))
        ' One unit of the item costs 100 in country AU under the job's tax code, so a single unit
        ' bills 100 plus 10 tax.
        Scalar("INSERT INTO tblItemPrice (ItemID, CountryCode, BasePrice, TaxCode, ChargeUnit, LoyaltyCreditRate) VALUES (@p0, 'AU', 100, @p1, 3, 0)", Job, TaxCode(Job))
        ' Offering the item at SYD01 is what lets GetAvailableItemByCode and
        ' GetAvailableItemByType find it on the current site.
        Scalar("INSERT INTO tblAvailableItem (ItemID, CountryCode, SiteID) VALUES (@p0, 'AU', 'SYD01')", Job)
        ' The session is created only after all the inserts, so it loads the new item, its price
        ' and its tax. It logs in as admin with False as the third argument.
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        ' as frmClient's OK button, then File > Save
        Dim c As Client = theSystem.CurrentSite.GetNewClientObject("T" & Job & "A")
        ' The client code is "T" & Job & "A", for example TJ123A; every test and Remove find the
        ' client by that code. Its language and client type are the first ones the session loaded.
        c.CompanyName = "Test " & Job
        c.DefaultLanguage = theSystem.Languages(0)
        c.ClientType = theSystem.GetClientType(0)
        ' AddClient only stages the client in the session. SaveChanges writes it, and only after
        ' that can Remove find its ClientID by code.
        theSystem.CurrentSite.AddClient(c)
        theSystem.SaveChanges()
        ' The returned session already holds the new client. Tests either work on it directly or
        ' make a new session so that values are read from the database.
        Return theSystem
    End Function

    ''' <summary>
    ''' Maps a job such as "J123" to 9000 plus its digits, 9123. The job must be one character
    ''' followed by digits, or CInt throws. Setup and Remove both call it, so both act on the same
    ''' tax rows.
    ''' </summary>
    Private Shared Function TaxCode(ByVal Job As String) As Integer
        Return 9000 + CInt(Job.Substring(1))
    End Function

    ''' <summary>
    ''' Undoes Setup for a job and can be called when nothing exists. With no client row, the
    ''' ClientID lookup returns Nothing and only the item, tax and group rows are deleted.
    ''' </summary>
    Private Shared Sub Remove(ByVal Job As String)
        Dim id As Object = Scalar("SELECT ClientID FROM tblClient WHERE ClientCode=@p0", "T" & Job & "A")
        If id IsNot Nothing Then
            ' Allocation rows are found through their receipt or credit note, so they must go
            ' before tblReceipt and tblCreditNote are emptied in the loop below. After that, these
            ' subqueries would match nothing and the allocations would stay.
            Scalar("DELETE FROM tblReceiptAllocation WHERE ReceiptNo IN (SELECT ReceiptNo FROM tblReceipt WHERE ClientID=@p0)", id)
            Scalar("DELETE FROM tblCreditNoteAllocation WHERE CreditNoteID IN (SELECT CreditNoteID FROM tblCreditNote WHERE ClientID=@p0)", id)
            For Each t As String In ClientTables
                ' The table name comes from the fixed ClientTables array and is joined into the
                ' text because a table name cannot be a parameter; only the ClientID is bound.
                Scalar("DELETE FROM " & t & " WHERE ClientID=@p0", id)
            Next
        End If
        ' Item rows are keyed by the job string as ItemID. Availability and price are deleted
        ' first and the master row last.
        For Each t As String In New String() {"tblAvailableItem", "tblItemPrice", "tblItemMaster"}
            Scalar("DELETE FROM " & t & " WHERE ItemID=@p0", Job)
        Next
        ' Tax rates go before the tax they belong to, and the activity group goes before the
        ' invoice group it names through InvoiceID. This is the reverse of Setup's insert order.
        Scalar("DELETE FROM tblTaxRate WHERE TaxCode=@p0", TaxCode(Job))
        Scalar("DELETE FROM tblTax WHERE TaxCode=@p0", TaxCode(Job))
        Scalar("DELETE FROM tblActivityGroup WHERE ActivityID=@p0", Job)
        Scalar("DELETE FROM tblInvoiceGroup WHERE InvoiceID=@p0", Job)
    End Sub

    ''' <summary>
    ''' Two charges are entered on the last day of the open period, one at the item's price and one
    ''' at a given price. A fresh session must list both, with their billed total and tax stored.
    ''' </summary>
    <Fact>
    Public Sub J123_ChargesEnteredAreSavedWithTaxAndListedForTheDay()
        ' Setup's session enters and saves the charges. A second session reads them back, so the
        ' check covers what was written rather than what one session holds in memory.
        Dim theSystem As OTIISSystem = Setup("J123")
        Try
            Dim site As Site = theSystem.CurrentSite
            Dim item As AvailableItem = site.GetAvailableItemByCode("J123")
            Dim c As Client = site.GetClientByCode("TJ123A")
            ' The open period's end date is the charge date. The enquiry below, from that day to
            ' the same day, therefore covers both charges.
            Dim day As Date = site.GetOpenPeriod.EndDate
            ' as frmTransaction's AddTransaction: two charges, then File > Save
            site.AddTransaction(item, c, 2, item.CurrentPrice, day, "Two", "R1", "")
            ' The second charge passes 50 as its unit price instead of the item's 100. The billing
            ' sum is 2 × 100 + 1 × 50 = 250, and tax at 10% is 25.
            site.AddTransaction(item, c, 1, 50D, day, "One", "R2", "")
            theSystem.SaveChanges()
            Dim again As New OTIISSystem("admin", "admin", False)
            Dim v As DataView = again.CurrentSite.GetAllCurrentTransactions("TJ123A", day, day)
            Assert.Equal(2, v.Count)
            Assert.Equal(250D, CDec(Scalar("SELECT SUM(BillingAmount) FROM tblCurrentTransaction WHERE ClientCode='TJ123A'")))
            Assert.Equal(25D, CDec(Scalar("SELECT SUM(Tax) FROM tblCurrentTransaction WHERE ClientCode='TJ123A'")))
            ' frmSearch's grid is a non-public property, so it is read by reflection with the
            ' NonPublic and Instance flags. The check is on the mapping name of its tenth table
            ' style.
            Using f As New VelveTia.frmSearch ' frmTransaction's client, sub-client and item search
                Assert.Equal("tblVLAN", CType(f.GetType().GetProperty("DataGrid1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), DataGrid).TableStyles(9).MappingName)
            End Using
        Finally
            ' Remove in Finally runs whether or not an assertion fails, and deletes the charges
            ' together with the client.
            Remove("J123")
        End Try
    End Sub
    ''' <summary>
    ''' Recurring charges are processed twice for the same period. Exactly one charge of 100 must
    ''' remain for the client's single allocation, a later unrelated save must keep it, and it must
    ''' be listed when filtered by activity.
    ''' </summary>
    <Fact>
    Public Sub J129_ProcessingRecurringChargesChargesTheRecurringItemOnce()
        Dim theSystem As OTIISSystem = Setup("J129")
        Try
            Dim site As Site = theSystem.CurrentSite
            Dim c As Client = site.GetClientByCode("TJ129A")
            Dim period As AccountPeriod = site.GetOpenPeriod
            ' The allocation starts a month before the period's recurring start date, at price 100
            ' and quantity 1, so it is already running when the period's charges are processed.
            c.CreateRecurringAllocation(site.GetAvailableItemByCode("J129"), period.RecStartDate.AddMonths(-1), 100D, 100D, 1, "Rent", False)
            theSystem.SaveChanges()
            ' as Process Recurring Charge, twice, then File > Save with frmMain's reload: the second run replaces the first
            For i As Integer = 1 To 2
                ' Each pass first removes the period's recurring charges and then creates them
                ' again. After two passes there is one charge per allocation, not two.
                site.RemoveRecurringCharge()
                site.ProcessRecurringCharge()
                theSystem.SaveChanges()
                ' When the system asks for a reload after saving, Refresh is called for the same
                ' site, as the main window does. The site is then taken again from CurrentSite, so
                ' the next pass and later calls use the reloaded site.
                If theSystem.RefreshAfterSave Then theSystem.Refresh(site.SiteID, False)
                site = theSystem.CurrentSite
            Next
            ' View Recurring Charge in a new session
            Dim v As DataView = New OTIISSystem("admin", "admin", False).CurrentSite.GetAllRecurringCharge("ClientCode='TJ129A'")
            ' There is one charge, with BillingAmount 100: quantity 1 at price 100.
            Assert.Equal(1, v.Count)
            Assert.Equal(100D, CDec(v(0)("BillingAmount")))
            ' a later save of another change keeps them
            site.AddTransaction(site.GetAvailableItemByCode("J129"), site.GetClientByCode("TJ129A"), 1, 5D, period.EndDate, "Other", "")
            ' Saving an unrelated charge of 5 must not add or remove recurring charges. The query
            ' counts the period's rows and expects 1.
            theSystem.SaveChanges()
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblRecurringCharge WHERE ClientCode='TJ129A' AND PeriodCode=@p0", period.PeriodCode)))
            ' J130: View Recurring Charge filtered by the activity
            Assert.Equal(1, site.GetAllRecurringCharge(theSystem.GetActivityGroupByCode("J129")).Count)
        Finally
            Remove("J129")
        End Try
    End Sub

    ''' <summary>
    ''' A receipt of 80 paid wholly to the current invoice gives the client a balance of −80.
    ''' Dishonouring it brings the balance back to 0, and the dishonour is saved.
    ''' </summary>
    <Fact>
    Public Sub J134_ReceiptLowersTheBalanceUntilItIsDishonoured()
        Dim theSystem As OTIISSystem = Setup("J134")
        Try
            Dim c As Client = theSystem.CurrentSite.GetClientByCode("TJ134A")
            Dim period As AccountPeriod = theSystem.CurrentSite.GetOpenPeriod
            ' as frmReceipt's OK button in add mode (all to the current invoice)
            c.AddReceipt(period, period.EndDate, 80D, "Paid", 80D, 0D, 0D, 0D, OTIISPaymentMethod.PDS, "")
            ' Only the receipt is saved here; the client has no charges, so the balance below
            ' comes from the receipt alone.
            theSystem.SaveChanges()
            ' The second session both reads the receipt back and dishonours it. Its SaveChanges at
            ' the end is what writes the Dishonoured flag.
            Dim sys2 As New OTIISSystem("admin", "admin", False)
            Dim again As Client = sys2.CurrentSite.GetClientByCode("TJ134A")
            Assert.Equal(1, again.ReceiptCount)
            ' With nothing charged, the 80 paid to the current invoice leaves the balance at −80,
            ' a credit.
            Assert.Equal(-80D, again.GetCurrentOutStandingBalance)
            ' The receipt's allocation rows sum to the full 80 because all of it was given to the
            ' current invoice.
            Assert.Equal(80D, CDec(Scalar("SELECT SUM(a.AllocatedAmt) FROM tblReceiptAllocation a JOIN tblReceipt r ON r.ReceiptNo=a.ReceiptNo WHERE r.ClientCode='TJ134A'")))
            ' frmDishonourReceipt: the receipt no longer pays anything
            again.GetAllReceiptsToDishonour.GetReceipt(0).Dishonour(Date.Today, "Bounced")
            ' The balance is read before saving, so it shows that dishonouring changes the loaded
            ' client at once by taking the 80 back out.
            Assert.Equal(0D, again.GetCurrentOutStandingBalance)
            sys2.SaveChanges()
            ' The Dishonoured column is read directly after sys2's save.
            Assert.True(CBool(Scalar("SELECT Dishonoured FROM tblReceipt WHERE ClientCode='TJ134A'")))
        Finally
            Remove("J134")
        End Try
    End Sub

    ''' <summary>
    ''' A credit note of 40 net takes 10% tax, so 4. Edited through frmCreditNote to a gross of 88,
    ''' it is stored as net 80 and tax 8, that is 88 / 1.1 and 88 − 80.
    ''' </summary>
    <Fact>
    Public Sub J143_CreditNoteIsSavedWithTaxAndListedForTheClient()
        Dim theSystem As OTIISSystem = Setup("J143")
        Try
            Dim c As Client = theSystem.CurrentSite.GetClientByCode("TJ143A")
            Dim period As AccountPeriod = theSystem.CurrentSite.GetOpenPeriod
            ' as frmCreditNote's OK button in add mode
            c.AddCreditNote(theSystem.CurrentSite.GetAvailableItemByCode("J143"), period.EndDate, 40D, 40D, 0D, 0D, 0D, "Refund")
            ' The note is written before the session is replaced, so the second session reads it
            ' from the database.
            theSystem.SaveChanges()
            theSystem = New OTIISSystem("admin", "admin", False)
            Dim again As Client = theSystem.CurrentSite.GetClientByCode("TJ143A")
            Assert.Equal(1, again.CreditNoteCount)
            ' Tax is 10% of the net 40 under the item's tax code, so 4.
            Assert.Equal(4D, CDec(again.GetAllCurrentCreditNote()(0)("Tax")))
            ' View Credit Note, Select: frmCreditNote's ShowEdit, a gross of 88, OK, File > Save
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            ' The form's members are non-public and are reached by reflection. The session is
            ' first placed in the private static _theSystem property of VelveTia.Globals, before
            ' the form is built.
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Using form As New VelveTia.frmCreditNote
                ' ctl returns a named non-public property of the form; here it is used to get the
                ' form's controls.
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                ' ShowEdit receives a CreditNote built from the row that the fresh session listed.
                form.GetType().GetMethod("ShowEdit", f).Invoke(form, New Object() {New CreditNote(again.GetAllCurrentCreditNote()(0).Row)})
                CType(ctl("txtGrossAmt"), TextBox).Text = "88"
                ' Setting Text does not raise Validating, which needs a change of focus. The
                ' handler is called directly, with no sender and a new CancelEventArgs, so the
                ' form works from the new gross as it would when the user leaves the box.
                form.GetType().GetMethod("txtGrossAmt_Validating", f).Invoke(form, New Object() {Nothing, New ComponentModel.CancelEventArgs})
                ' PerformClick runs the OK button's Click handler, as a user's click would.
                CType(ctl("btnOK"), Button).PerformClick()
            End Using
            ' theSystem is the session placed in Globals, so its save writes what the form
            ' changed.
            theSystem.SaveChanges()
            ' ROUND to two places and CONCAT give one string to compare, holding net 80 and tax 8
            ' from a gross of 88.
            Assert.Equal("80.00 8.00", CStr(Scalar("SELECT CONCAT(ROUND(NetAmount, 2), ' ', ROUND(Tax, 2)) FROM tblCreditNote WHERE ClientCode='TJ143A'")))
        Finally
            Remove("J143")
        End Try
    End Sub
    ''' <summary>
    ''' A charge of 30 saved on the open period's last day is found by a date-range enquiry in a new
    ''' session. It is not a travelling charge, and it is deleted.
    ''' </summary>
    <Fact>
    Public Sub J127_EnquiryFindsTheClientsChargeAndDeletesIt()
        Dim theSystem As OTIISSystem = Setup("J127")
        Try
            Dim site As Site = theSystem.CurrentSite
            Dim day As Date = site.GetOpenPeriod.EndDate
            ' Quantity 1 at 30.
            site.AddTransaction(site.GetAvailableItemByCode("J127"), site.GetClientByCode("TJ127A"), 1, 30D, day, "Copy", "", "")
            theSystem.SaveChanges()
            ' after the save the main window reloads the data; then, as frmSelectTransaction: filter
            ' by client and dates, Delete, and File > Save
            Assert.True(theSystem.RefreshAfterSave)
            ' A new session plays the part of the reload that RefreshAfterSave asks for, so the
            ' enquiry reads the saved row.
            theSystem = New OTIISSystem("admin", "admin", False)
            ' The range starts the day before the charge date, so the charge falls inside it.
            Dim v As DataView = theSystem.CurrentSite.GetAllCurrentTransactions("TJ127A", day.AddDays(-1), day)
            Assert.Equal(1, v.Count)
            ' The enquiry's row is cast to the typed tblCurrentTransactionRow so that a
            ' Transaction can be built from it.
            Dim t As New Transaction(CType(v(0).Row, OTIISDBLib.OTIISDataSet.tblCurrentTransactionRow))
            Assert.False(t.IsTravellingTransaction)
            ' Delete only marks the charge. It leaves the database at SaveChanges, after which the
            ' count by client code is 0.
            t.Delete()
            theSystem.SaveChanges()
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblCurrentTransaction WHERE ClientCode='TJ127A'")))
        Finally
            Remove("J127")
        End Try
    End Sub

    ''' <summary>
    ''' A refund entered as a receipt of −25 raises the client's balance to 25, and the receipt is
    ''' stored with AmountPaid −25.
    ''' </summary>
    <Fact>
    Public Sub J135_RefundIsANegativeReceiptRaisingTheBalance()
        Dim theSystem As OTIISSystem = Setup("J135")
        Try
            Dim c As Client = theSystem.CurrentSite.GetClientByCode("TJ135A")
            Dim period As AccountPeriod = theSystem.CurrentSite.GetOpenPeriod
            ' as frmRefundReceipt's OK button (cheque, no service charge)
            c.AddNegativeReceipt(period, period.EndDate, -25D, "Refund", OTIISPaymentMethod.PDS, OutStandingType.Current, 0D)
            ' After the save the client is read through a new session, so the balance comes from
            ' the stored receipt.
            theSystem.SaveChanges()
            Dim again As Client = New OTIISSystem("admin", "admin", False).CurrentSite.GetClientByCode("TJ135A")
            ' With no charges, the negative receipt of −25 leaves the client owing 25.
            Assert.Equal(25D, again.GetCurrentOutStandingBalance)
            Assert.Equal(-25D, CDec(Scalar("SELECT AmountPaid FROM tblReceipt WHERE ClientCode='TJ135A'")))
        Finally
            Remove("J135")
        End Try
    End Sub

    ''' <summary>
    ''' A deposit of 400 is already held. A new deposit of 500 is billed and 100 is refunded from
    ''' the held amount, so 500 stays owed and 400 − 100 = 300 is held.
    ''' </summary>
    <Fact>
    Public Sub J145_J146_J147_DepositBilledHeldAndRefunded()
        ' Setup's session is not kept. The held deposit is inserted by SQL afterwards, so a
        ' session made after the insert is needed to load it.
        Setup("J145")
        Try
            ' a deposit of 400 paid and held
            Scalar("INSERT INTO tblSecurityDeposit (ClientID, ClientCode, ItemID, ItemCode, SiteID, BilledAmt, DatePaid, AmtHeld, PeriodCode, BillingDate, DateCreated, Createdby, LastUpdated, Updatedby) " &
                   "SELECT ClientID, ClientCode, 'J145', 'J145', 'SYD01', 400, NOW(), 400, DATE_FORMAT(NOW(), '%Y%m'), NOW(), NOW(), 'admin', NOW(), 'admin' FROM tblClient WHERE ClientCode='TJ145A'")
            ' Created after the insert, so the client's held deposit of 400 is in this session.
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim c As Client = theSystem.CurrentSite.GetClientByCode("TJ145A")
            Dim item As AvailableItem = theSystem.CurrentSite.GetAvailableItemByCode("J145")
            Dim day As Date = theSystem.CurrentSite.GetOpenPeriod.EndDate
            ' frmSelectDepositBilled's add, then frmManageDepositAmt's refund
            c.AddDepositBilled(item, 500D, day, "Deposit")
            ' The 500 billed is unpaid before any save.
            Assert.Equal(500D, c.CurrentUnpaidDeposit)
            ' The refund of 100 comes out of the deposit held, not out of the 500 billed; that is
            ' why OwingAmt stays 500 below.
            c.AddDepositRefund(item, 100D, day, "Refund")
            theSystem.SaveChanges()
            Dim again As New OTIISSystem("admin", "admin", False)
            Assert.Equal(500D, CDec(Scalar("SELECT OwingAmt FROM tblDepositBilled WHERE ClientCode='TJ145A'")))
            ' Held 400 less the refund of 100.
            Assert.Equal(300D, again.CurrentSite.GetClientByCode("TJ145A").CurrentSecurityDepositHeld)
            ' View Security Deposit Held lists both movements
            Dim v As SecurityDepositHeldView = again.CurrentSite.GetSecurityDepositHeldView
            ' The view's total matches the client's held amount, 300.
            Assert.Equal(300D, v.TotalAmount)
        Finally
            Remove("J145")
        End Try
    End Sub

    ''' <summary>
    ''' A client's loyalty credit of 50 is turned into a credit note. All of it is used up: the
    ''' client's credit becomes 0 and the note records 50.
    ''' </summary>
    <Fact>
    Public Sub J144_LoyaltyCreditTurnedIntoACreditNoteIsUsedUp()
        Setup("J144")
        Try
            ' The job's item becomes a suite item, so GetAvailableItemByType(Suite) below finds
            ' it.
            Scalar("UPDATE tblItemMaster SET ItemType=@p0 WHERE ItemID='J144'", CInt(OTIISItemType.Suite))
            ' The credit is written straight to the client row. The session made next loads it.
            Scalar("UPDATE tblClient SET LoyaltyCredit=50 WHERE ClientCode='TJ144A'")
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim c As Client = theSystem.CurrentSite.GetClientByCode("TJ144A")
            ' as frmTransferLoyaltyCredit's OK button: the whole credit, on the site's suite item
            c.AddCreditNote(theSystem.CurrentSite.GetAvailableItemByType(OTIISItemType.Suite), theSystem.CurrentSite.GetOpenPeriod.EndDate, 50D, 55D, 0D, 0D, 0D, "Loyalty", 50D)
            ' The note is 50 net and 55 gross at the item's 10% tax; its last argument, 50, is the
            ' loyalty credit it uses.
            theSystem.SaveChanges()
            Assert.Equal(0D, CDec(Scalar("SELECT LoyaltyCredit FROM tblClient WHERE ClientCode='TJ144A'")))
            Assert.Equal(50D, CDec(Scalar("SELECT LoyaltyCredit FROM tblCreditNote WHERE ClientCode='TJ144A'")))
        Finally
            Remove("J144")
        End Try
    End Sub
    ''' <summary>
    ''' Batch entry adds one charge of three units at 10 for each picked client, so each is billed
    ''' 30. Here the list holds only the test client.
    ''' </summary>
    <Fact>
    Public Sub J126_BatchChargeAddsOneChargePerClient()
        Dim theSystem As OTIISSystem = Setup("J126")
        Try
            Dim site As Site = theSystem.CurrentSite
            Dim c As Client = site.GetClientByCode("TJ126A")
            ' as frmBatchTransactionEntry: one AddTransaction per client picked
            For Each id As String In New String() {c.ClientID}
                ' Each client is fetched by its ID, as the batch form does; 3 × 10 = 30 under
                ' reference B1, which the query uses to find the row.
                site.AddTransaction(site.GetAvailableItemByCode("J126"), site.GetClient(id), 3, 10D, site.GetOpenPeriod.EndDate, "Batch", "B1")
            Next
            theSystem.SaveChanges()
            ' The query selects the charge by reference B1, so only this batch charge is read.
            Assert.Equal(30D, CDec(Scalar("SELECT BillingAmount FROM tblCurrentTransaction WHERE ClientCode='TJ126A' AND ReferenceNo='B1'")))
        Finally
            Remove("J126")
        End Try
    End Sub
    ''' <summary>
    ''' A client invoiced 300 in each of the three periods before the open one, with no deposit
    ''' held, is proposed a deposit of 300. The deposit is billed when the client is ticked and the
    ''' changes are applied.
    ''' </summary>
    <Fact>
    Public Sub J148_ClientBilledMoreThanItsDepositIsProposedAndBilledTheIncrease()
        ' Setup's session is used only to read the open period; its earlier periods give the
        ' invoice periods below.
        Dim open As AccountPeriod = Setup("J148").CurrentSite.GetOpenPeriod
        ' Read before Try so that Finally can delete the invoices by ClientID.
        Dim id As Object = Scalar("SELECT ClientID FROM tblClient WHERE ClientCode='TJ148A'")
        Try
            ' The job's item becomes a deposit item for the billed deposit.
            Scalar("UPDATE tblItemMaster SET ItemType=@p0 WHERE ItemID='J148'", CInt(OTIISItemType.Deposit))
            ' invoices of 300 in each of the three periods before the open one, no deposit held
            For k As Integer = 1 To 3
                ' GetPreviousPeriod(k) for k = 1, 2 and 3 gives the three periods. Invoice numbers
                ' TJ148A-1 to TJ148A-3 keep the rows apart, and all of them are removed by
                ' ClientID afterwards.
                Scalar("INSERT INTO tblInvoice (InvoiceNo, ClientID, PeriodCode, SiteID, SubTotal, Tax, GrandTotal, BalanceRemaining, LoyaltyCredit, BalanceForwarded, LessReceipt, InvoiceDate, BalanceForwardTo, WithHeldTax, DepositBilled, Createdby, DateCreated, Journal, DepositRepaid, ReceiptFromDeposit, DepositHeld) " &
                       "VALUES (@p0, @p1, @p2, 'SYD01', 300, 0, 300, 0, 0, 0, 0, NOW(), 0, 0, 0, 'admin', NOW(), 0, 0, 0, 0)", "TJ148A-" & k, id, open.GetPreviousPeriod(k).PeriodCode)
            Next
            ' Made after the invoices are inserted, so the proposal is worked out from them.
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            ' as frmSelectDepositIncrease: the list, tick the client, Apply All, File > Save
            Dim v As DepositIncreaseView = theSystem.CurrentSite.GetDepositIncreaseView
            ' The view lists every client, so it is narrowed to the test client before its first
            ' row is read.
            v.RowFilter = "ClientCode='TJ148A'"
            Assert.Equal(1, v.Count)
            Assert.Equal(300D, CDec(v(0)("ProposedAmt")))
            ' Setting Bill marks the row as the form's tick does. UpdateChanges, with an empty
            ' note, stages the billing, and SaveChanges writes it.
            v(0)("Bill") = True
            v.UpdateChanges("")
            theSystem.SaveChanges()
            Assert.Equal(300D, CDec(Scalar("SELECT BilledAmt FROM tblDepositBilled WHERE ClientCode='TJ148A'")))
        Finally
            ' Invoices are not among the tables Remove empties, so they are deleted here first.
            Scalar("DELETE FROM tblInvoice WHERE ClientID=@p0", id)
            Remove("J148")
        End Try
    End Sub
    ''' <summary>
    ''' A card payment that the gateway declines is still recorded with its amount, but no receipt
    ''' is created.
    ''' </summary>
    <Fact>
    Public Sub J139_CardPaymentIsQueuedAndNotApproved()
        Setup("J139")
        Try
            ' Card type 9139 exists only for this test and is removed in Finally.
            Scalar("INSERT INTO tblCreditCard (CardTypeID, Name) VALUES (9139, 'Test card')")
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            ' First throws if the session did not load card type 9139, which is why the session is
            ' made after the insert.
            Dim card As CreditCardType = theSystem.CreditCards.Cast(Of CreditCardType).First(Function(k) k.CardTypeID = 9139)
            ' as frmCreditCardPayment's OK button: the gateway (stand-in) declines the card, so nothing is paid
            Dim cp As CreditCardPaymentResult = theSystem.CurrentSite.GetClientByCode("TJ139A").MakeCreditCardPayment(card, "4111111111111111", "Ann Lee", "123", "30", "12", 20D)
            ' The result code is anything other than Success, and the next checks show what was
            ' and was not stored.
            Assert.NotEqual(CreditCardPaymentResultType.Success, cp.ResultCode)
            ' The payment row is found by the order number in the result.
            Assert.Equal(20D, CDec(Scalar("SELECT PaymentAmount FROM tblCreditCardPayment WHERE OrderNumber=@p0", cp.OrderNumber)))
            ' A declined payment leaves no receipt for the client.
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblReceipt WHERE ClientCode='TJ139A'")))
        Finally
            ' Queue rows are found through their payment rows, so they are deleted before
            ' tblCreditCardPayment.
            Scalar("DELETE FROM tblCreditCardPaymentQueue WHERE OrderNumber IN (SELECT OrderNumber FROM tblCreditCardPayment WHERE ClientCode='TJ139A')")
            Scalar("DELETE FROM tblCreditCardPayment WHERE ClientCode='TJ139A'")
            Scalar("DELETE FROM tblCreditCard WHERE CardTypeID=9139")
            Remove("J139")
        End Try
    End Sub

    ''' Two charges, a receipt allocated to them, a credit note, a card payment the gateway
    ''' declines, a receipt amount frmReceipt refuses; saved and read back with the client's balance.
    <Fact>
    Public Sub J134_J139_J143_ChargesReceiptCreditNoteAndDeclinedCardGiveTheBalance()
        ' Job J190 is used, although the name cites other jobs; the client TJ190A, the item J190
        ' and tax code 9190 all follow from it.
        Dim theSystem As OTIISSystem = Setup("J190")
        ' Base address of the payment gateway. "approve" is added to it to change how the gateway
        ' answers for a card.
        Dim gateway As String = Configuration.ConfigurationManager.AppSettings("PaymentGatewayService")
        Try
            ' Card type 9190 is inserted before a new session is made, so that session's
            ' CreditCards contains it.
            Scalar("INSERT INTO tblCreditCard (CardTypeID, Name) VALUES (9190, 'Test card')")
            ' Replaces Setup's session so the card type inserted just above is loaded.
            theSystem = New OTIISSystem("admin", "admin", False)
            Dim site As Site = theSystem.CurrentSite
            Dim c As Client = site.GetClientByCode("TJ190A")
            Dim item As AvailableItem = site.GetAvailableItemByCode("J190")
            Dim period As AccountPeriod = site.GetOpenPeriod
            ' Two charges of 100 and 50, each with 10% tax: 150 billed plus 15 tax, 165.
            site.AddTransaction(item, c, 1, 100D, period.EndDate, "One", "", "")
            site.AddTransaction(item, c, 1, 50D, period.EndDate, "Two", "", "")
            ' frmReceipt (all 150 to the current invoice) and frmCreditNote
            c.AddReceipt(period, period.EndDate, 150D, "Paid", 150D, 0D, 0D, 0D, OTIISPaymentMethod.PDS, "")
            ' A credit note of 20 is added on top of the receipt of 150; together they make the
            ' −170 checked at the end.
            c.AddCreditNote(item, period.EndDate, 20D, 20D, 0D, 0D, 0D, "Credit")
            ' frmCreditCardPayment: the gateway declines the card (no receipt) until this test approves it
            Dim card As CreditCardType = theSystem.CreditCards.Cast(Of CreditCardType).First(Function(k) k.CardTypeID = 9190)
            ' The first attempt is declined, and the result carries merchant error code "05" as
            ' the gateway returned it.
            Dim cp As CreditCardPaymentResult = c.MakeCreditCardPayment(card, "4000000000000002", "Ann Lee", "123", "30", "12", 40D)
            Assert.Equal(CreditCardPaymentResultType.Declined, cp.ResultCode)
            Assert.Equal("05", cp.MerchantErrorCode)
            ' Posting the card number to the approve address makes the gateway accept that card,
            ' so the same call then succeeds. Finally removes the approval with a DELETE, so later
            ' runs start declined again.
            Using wc As New Net.WebClient
                wc.UploadValues(gateway & "approve", New Specialized.NameValueCollection From {{"CardNumber", "4000000000000002"}})
            End Using
            Assert.Equal(CreditCardPaymentResultType.Success, c.MakeCreditCardPayment(card, "4000000000000002", "Ann Lee", "123", "30", "12", 40D).ResultCode)
            ' frmReceipt refuses a receipt of nothing
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            ' The session is placed in Globals before frmReceipt is built, as for every form
            ' driven by reflection here.
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Using form As New VelveTia.frmReceipt
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                ' ShowAdd opens the form in add mode. The client code is then typed and validated,
                ' and a net amount of 0 is entered.
                form.GetType().GetMethod("ShowAdd", f).Invoke(form, Nothing)
                CType(ctl("txtClient"), TextBox).Text = "TJ190A"
                form.GetType().GetMethod("txtClient_Validating", f).Invoke(form, New Object() {Nothing, New ComponentModel.CancelEventArgs})
                CType(ctl("txtNetAmount"), TextBox).Text = "0"
                ' OK is refused and the form puts its message in the status bar, so no second
                ' receipt is added and the receipt count below stays 1.
                CType(ctl("btnOK"), Button).PerformClick()
                Assert.Equal("Net Amount cannot be negative or zero value", CType(ctl("StatusBarPanel1"), StatusBarPanel).Text)
            End Using
            ' This save writes the charges, the receipt and the credit note staged earlier in the
            ' session.
            theSystem.SaveChanges()
            Dim again As Client = New OTIISSystem("admin", "admin", False).CurrentSite.GetClientByCode("TJ190A")
            Assert.Equal(1, again.ReceiptCount)
            Assert.Equal(1, again.CreditNoteCount)
            ' 150 billed plus 15 tax.
            Assert.Equal(165D, CDec(Scalar("SELECT SUM(BillingAmount + Tax) FROM tblCurrentTransaction WHERE ClientCode='TJ190A'")))
            ' nothing invoiced yet: what the receipt and the credit note pay to the current invoice
            Assert.Equal(-170D, again.GetCurrentOutStandingBalance)
        Finally
            ' Runs even when an assertion fails, and removes the card's approval on the gateway.
            Using wc As New Net.WebClient
                wc.UploadString(gateway & "approve?CardNumber=4000000000000002", "DELETE", "")
            End Using
            Scalar("DELETE FROM tblCreditCardPaymentQueue WHERE OrderNumber IN (SELECT OrderNumber FROM tblCreditCardPayment WHERE ClientCode='TJ190A')")
            Scalar("DELETE FROM tblCreditCardPayment WHERE ClientCode='TJ190A'")
            Scalar("DELETE FROM tblCreditCard WHERE CardTypeID=9190")
            Remove("J190")
        End Try
    End Sub

    ''' <summary>
    ''' A client of another site, TJ125, charged at SYD01 as a travelling client, is billed 2 × 30 =
    ''' 60 on a row with SiteID TJ125 and TravellingSiteID SYD01. It then appears in the travelling
    ''' list.
    ''' </summary>
    <Fact>
    Public Sub J125_TravellingClientOfAnotherSiteIsChargedForItsHomeSite()
        ' Setup provides the item at SYD01; its own client is not used.
        Setup("J125")
        ' The home site is inserted straight into tblSite before any session, so the sessions
        ' below load it. Finally deletes it after the client and the charge that refer to it.
        Scalar("INSERT INTO tblSite (SiteID, SiteName, Description, LocationCode, SiteType, AddressLine1, PostCode, CompanyID, HottdeskCode, TaxOnTotal, TaxRate, CallBilling, InternetBilling, AccountSummary, CallBillingLimit, InternetBillingLimit, HottdeskVersion, ReportType, WorkstationPackagesEnabled) " &
               "VALUES ('TJ125', 'Test 125', 'Test', 'SY1', 1, 'Street', '2000', 'HQ', 'T25', 0, 10, 0, 0, 1, 0, 0, 2, 1, 0)")
        Try
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            ' home finds site TJ125 among the session's sites by index, and First throws if it is
            ' missing. It takes the session as an argument because each new session has its own
            ' Site objects.
            Dim home As Func(Of OTIISSystem, Site) = Function(s) Enumerable.Range(0, s.SiteCount).Select(Function(i) s.GetSite(i)).First(Function(x) x.SiteID = "TJ125")
            ' The visiting client is created on site TJ125 with code TJ125B. Remove does not reach
            ' that code, so Finally deletes the client and its charges by code.
            Dim c As Client = home(theSystem).GetNewClientObject("TJ125B")
            c.CompanyName = "Visitor" : c.DefaultLanguage = theSystem.Languages(0) : c.ClientType = theSystem.GetClientType(0)
            home(theSystem).AddClient(c)
            theSystem.SaveChanges()
            ' a new session, as frmTravellingClientTransaction: the travel site, the client code, item, qty and price
            theSystem = New OTIISSystem("admin", "admin", False)
            ' The current site is SYD01, where the visit is charged.
            Dim site As Site = theSystem.CurrentSite
            ' The item belongs to the current site and the client to the home site; quantity 2 at
            ' 30.
            site.AddTravellingClientTransaction(site.GetAvailableItemByCode("J125"), home(theSystem).GetClientByCode("TJ125B"), 2, 30D, site.GetOpenPeriod.EndDate, "Visit", "")
            theSystem.SaveChanges()
            ' ROUND with no places gives 60 as a whole number, and CONCAT joins the home site, the
            ' site charging, and the amount.
            Assert.Equal("TJ125 SYD01 60", CStr(Scalar("SELECT CONCAT(SiteID, ' ', TravellingSiteID, ' ', ROUND(BillingAmount)) FROM tblCurrentTransaction WHERE ClientCode='TJ125B'")))
            Assert.Equal(1, New OTIISSystem("admin", "admin", False).CurrentSite.GetAllTravellingClientTransactions().Count)
        Finally
            ' The charge and the client are deleted before the site they belong to.
            Scalar("DELETE FROM tblCurrentTransaction WHERE ClientCode='TJ125B'")
            Scalar("DELETE FROM tblClient WHERE ClientCode='TJ125B'")
            Scalar("DELETE FROM tblSite WHERE SiteID='TJ125'")
            Remove("J125")
        End Try
    End Sub

    ''' <summary>
    ''' A courier charge is priced from the courier's zone and weight matrix: street price 20 ×
    ''' charge offset 1.5 × surcharge 1.1 = 33. The 1.1 reads back as a surcharge rate of 10.
    ''' </summary>
    <Fact>
    Public Sub J124_CourierChargeIsPricedFromTheMatrix()
        ' Deletes courier 9124's prices, zones, weights and courier row in that order, so the rows
        ' that name the courier go before it.
        Dim clean As Action = Sub()
                                  For Each t As String In New String() {"tblCourierPrice", "tblCourierZone", "tblCourierWeight", "tblCourier"}
                                      Scalar("DELETE FROM " & t & " WHERE CourierCode=9124")
                                  Next
                              End Sub
        ' Run before inserting, to clear rows from an earlier run that stopped early, and again in
        ' Finally.
        clean()
        Setup("J124")
        ' The job's item becomes a courier-charge item, so GetAvailableItemByType finds it.
        Scalar("UPDATE tblItemMaster SET ItemType=@p0 WHERE ItemID='J124'", CInt(OTIISItemType.CourierCharge))
        ' ChargeOffset 1.5 is one factor of the price.
        Scalar("INSERT INTO tblCourier (CourierCode, Name, CountryCode, ChargeOffset) VALUES (9124, 'Test courier', 'AU', 1.5)")
        Scalar("INSERT INTO tblCourierZone (CourierCode, ZoneCode, Description) VALUES (9124, 'A', 'City')")
        Scalar("INSERT INTO tblCourierWeight (CourierCode, Weight, Description) VALUES (9124, 2, 'Up to 2 kg')")
        ' Price 20 for zone A and weight 2 is the only cell in the matrix, so index 0 of the zones
        ' and weights selects it.
        Scalar("INSERT INTO tblCourierPrice (CourierCode, ZoneCode, Weight, StreetPrice) VALUES (9124, 'A', 2, 20)")
        Try
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim site As Site = theSystem.CurrentSite
            ' as frmCourierTransaction: courier, zone, weight and a 10% surcharge, passed as 1.1; 20 x 1.5 x 1.1
            Dim k As Courier = Enumerable.Range(0, theSystem.CourierCount).Select(Function(i) theSystem.GetCourier(i)).First(Function(x) x.CourierCode = 9124)
            ' GetChargePrice gives the 33 on its own, before any charge is added.
            Assert.Equal(33D, k.GetChargePrice(k.GetCourierZone(0), k.GetCourierWeight(0), 1.1D))
            ' This AddTransaction overload takes the courier, zone, weight and surcharge in place
            ' of a unit price; quantity 1 under reference C1.
            site.AddTransaction(site.GetAvailableItemByType(OTIISItemType.CourierCharge), site.GetClientByCode("TJ124A"), 1, site.GetOpenPeriod.EndDate, "Parcel", k, k.GetCourierZone(0), k.GetCourierWeight(0), 1.1D, "C1")
            theSystem.SaveChanges()
            ' The stored charge has the same 33 as the price check.
            Assert.Equal(33D, CDec(Scalar("SELECT BillingAmount FROM tblCurrentTransaction WHERE ClientCode='TJ124A' AND CourierCode=9124")))
            Dim again As Site = New OTIISSystem("admin", "admin", False).CurrentSite
            ' Courier charges are listed by the client's ID rather than its code.
            Dim v As DataView = again.GetAllCourierTransactions(again.GetClientByCode("TJ124A").ClientID)
            Assert.Equal(1, v.Count)
            ' its Edit puts the surcharge in the percent box
            Assert.Equal(10D, New Transaction(v(0).Row).SurchargeRate)
        Finally
            ' Runs the same deletes as before Setup, then Remove handles the job's own rows.
            clean()
            Remove("J124")
        End Try
    End Sub

    ''' <summary>
    ''' Of a client's two charges, only the one tied to a booking number is listed as a booking
    ''' charge. Changing its quantity from 2 to 3 bills 75, and deleting it leaves the other charge.
    ''' </summary>
    <Fact>
    Public Sub J128_BookingChargeIsListedEditedAndDeleted()
        Dim theSystem As OTIISSystem = Setup("J128")
        Try
            Dim site As Site = theSystem.CurrentSite
            Dim day As Date = site.GetOpenPeriod.EndDate
            ' 2 × 25 = 50, the Room charge, which is tied to a booking below.
            site.AddTransaction(site.GetAvailableItemByCode("J128"), site.GetClientByCode("TJ128A"), 2, 25D, day, "Room", "")
            ' 1 × 5, the Other charge, which is never tied to a booking.
            site.AddTransaction(site.GetAvailableItemByCode("J128"), site.GetClientByCode("TJ128A"), 1, 5D, day, "Other", "")
            theSystem.SaveChanges()
            ' the booking's charge (as a booking of the resource views leaves it)
            Scalar("UPDATE tblCurrentTransaction SET BookingNo=9128 WHERE ClientCode='TJ128A' AND Description='Room'")
            ' A new session is made after the booking number is set by SQL, so the charge is
            ' loaded with it.
            theSystem = New OTIISSystem("admin", "admin", False)
            ' as frmSelectBookingTransaction: filter by client and dates, then frmUpdateTransaction's OK
            Dim v As DataView = theSystem.CurrentSite.GetAllBookingTransactions("TJ128A", day.AddDays(-1), day)
            ' Only the Room charge carries a booking number, so the list holds one row.
            Assert.Equal(1, v.Count)
            ' The Transaction wraps the listed row. A change to UnitQty on it is written by the
            ' session's SaveChanges.
            Dim t As New Transaction(v(0).Row)
            ' 3 × 25 = 75.
            t.UnitQty = 3
            theSystem.SaveChanges()
            Assert.Equal(75D, CDec(Scalar("SELECT BillingAmount FROM tblCurrentTransaction WHERE BookingNo=9128")))
            ' Delete, File > Save
            t.Delete()
            ' The delete is written here, after which only the Other charge is left.
            theSystem.SaveChanges()
            ' Only Other remains, so a single Description is read.
            Assert.Equal("Other", CStr(Scalar("SELECT Description FROM tblCurrentTransaction WHERE ClientCode='TJ128A'")))
        Finally
            Remove("J128")
        End Try
    End Sub

    ''' <summary>
    ''' A timed task of 20 minutes is billed as 2 units, 200 plus 20 tax. Edited to 3 units it bills
    ''' 300, and once deleted it is gone.
    ''' </summary>
    <Fact>
    Public Sub J132_J133_TimedTaskIsBilledInUnitsListedEditedAndDeleted()
        Dim theSystem As OTIISSystem = Setup("J132")
        Try
            Dim site As Site = theSystem.CurrentSite
            ' frmTaskTimer: New, client and item, Start, Stop after 20 minutes (two 15-minute units), Close Task, Save
            Dim t As Task = theSystem.CurrentUser.GetNewTaskObject(site)
            ' The task's client and item are the job's, so the item's price of 100 and 10% tax set
            ' the amounts below.
            t.Client = site.GetClientByCode("TJ132A")
            t.Item = site.GetAvailableItemByCode("J132")
            ' One start time is used for every step, so the elapsed time is exactly 20 minutes.
            Dim t0 As Date = Now
            t.Start(t0)
            ' The task is paused at 20 minutes and then completed at the same moment, so no
            ' further time is added.
            t.Pause(t0.AddMinutes(20))
            t.Description = "Typing"
            t.CompleteTask(t0.AddMinutes(20))
            theSystem.SaveChanges()
            ' 2 units × 100 = 200, and tax at 10% is 20.
            Assert.Equal("2 200 20", CStr(Scalar("SELECT CONCAT(Unit, ' ', ROUND(BillingAmt), ' ', ROUND(Tax)) FROM tblTaskRecord WHERE ClientCode='TJ132A'")))
            ' J133 View Task Records: filter by client and user, frmTaskRecord's OK, then Delete
            theSystem = New OTIISSystem("admin", "admin", False)
            ' The site is taken from the new session, so the list and the record below are read
            ' from the database.
            site = theSystem.CurrentSite
            ' Lists records for the client and user admin from yesterday to today, with 0 and
            ' Nothing for the other filters.
            Dim v As DataView = site.GetAllTaskRecords(0, site.GetClientByCode("TJ132A"), Nothing, "admin", Today.AddDays(-1), Today)
            Assert.Equal(1, v.Count)
            ' The record is loaded by the ID in the listed row.
            Dim r As TaskRecord = site.GetTaskRecord(CInt(v(0)("TaskRecordID")))
            ' 3 units × 100 = 300.
            r.Unit = 3
            theSystem.SaveChanges()
            Assert.Equal(300D, CDec(Scalar("SELECT BillingAmt FROM tblTaskRecord WHERE ClientCode='TJ132A'")))
            r.Delete()
            theSystem.SaveChanges()
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblTaskRecord WHERE ClientCode='TJ132A'")))
        Finally
            ' Task records are not in ClientTables, so they are deleted here before Remove.
            Scalar("DELETE FROM tblTaskRecord WHERE ClientCode='TJ132A'")
            Remove("J132")
        End Try
    End Sub

    ''' J133: frmTaskRecord (Edit), another task-timer item typed and left (Validating), then Cancel.
    <Fact>
    Public Sub J133_CancelledItemChangeLeavesTheTaskRecordsItem()
        ' Setup's session creates and saves the task; a second session then edits it through the
        ' form.
        Dim theSystem As OTIISSystem = Setup("J133")
        Try
            ' A second item, J133B, under the same activity and with TaskTimer 1, is offered at
            ' SYD01 so it can be typed in the form. Finally deletes both of its rows.
            Scalar("INSERT INTO tblItemMaster (ItemID, ItemCode, ItemName, ActivityID, ChargeType, ItemType, Discount, TaskTimer, LoyaltyCredit) VALUES ('J133B', 'J133B', 'Other item', 'J133', 3, 0, 0, 1, 0)")
            Scalar("INSERT INTO tblAvailableItem (ItemID, CountryCode, SiteID) VALUES ('J133B', 'AU', 'SYD01')")
            Dim t As Task = theSystem.CurrentUser.GetNewTaskObject(theSystem.CurrentSite)
            t.Client = theSystem.CurrentSite.GetClientByCode("TJ133A")
            t.Item = theSystem.CurrentSite.GetAvailableItemByCode("J133")
            ' The task runs from start to completion over 20 minutes of its own clock.
            t.Start(Now) : t.Pause(Now.AddMinutes(20)) : t.CompleteTask(Now.AddMinutes(20))
            theSystem.SaveChanges()
            ' Made after the save, so the task record is read from the database.
            theSystem = New OTIISSystem("admin", "admin", False)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            ' The record's ID is found by SQL from the client code.
            Dim r As TaskRecord = theSystem.CurrentSite.GetTaskRecord(CInt(Scalar("SELECT TaskRecordID FROM tblTaskRecord WHERE ClientCode='TJ133A'")))
            Using form As New VelveTia.frmTaskRecord
                ' ShowEdit opens the form on this record object; the assertion later reads the
                ' same object.
                form.GetType().GetMethod("ShowEdit", f).Invoke(form, New Object() {r})
                CType(form.GetType().GetProperty("txtItemCode", f).GetValue(form), TextBox).Text = "J133B"
                ' The Validating handler is called directly because setting Text does not raise
                ' it; the typed code is J133B.
                form.GetType().GetMethod("txtItem_Validating", f).Invoke(form, New Object() {Nothing, New System.ComponentModel.CancelEventArgs()})
                ' Cancel is pressed after the item change, with no OK.
                CType(form.GetType().GetProperty("btnCancel", f).GetValue(form), Button).PerformClick()
            End Using
            ' The record passed to the form still has item J133.
            Assert.Equal("J133", r.ItemCode)
        Finally
            Scalar("DELETE FROM tblTaskRecord WHERE ClientCode='TJ133A'")
            Scalar("DELETE FROM tblAvailableItem WHERE ItemID='J133B'")
            Scalar("DELETE FROM tblItemMaster WHERE ItemID='J133B'")
            Remove("J133")
        End Try
    End Sub

    ''' <summary>
    ''' Marking up a running recurring allocation of 100 by 10% from the recurring start date ends
    ''' the old allocation on the day before that date and starts a new one at 110.
    ''' </summary>
    <Fact>
    Public Sub J131_GlobalMarkUpEndsTheAllocationAndGoesOnAtTheNewPrice()
        Dim theSystem As OTIISSystem = Setup("J131")
        Try
            Dim site As Site = theSystem.CurrentSite
            Dim period As AccountPeriod = site.GetOpenPeriod
            ' The allocation starts two months before RecStartDate at price 100 and quantity 1,
            ' with True as its last argument.
            site.GetClientByCode("TJ131A").CreateRecurringAllocation(site.GetAvailableItemByCode("J131"), period.RecStartDate.AddMonths(-2), 100D, 100D, 1, "Rent", True)
            theSystem.SaveChanges()
            ' AcceptMarkUp is set on the client by SQL, and a new session is then made so it is
            ' loaded.
            Scalar("UPDATE tblClient SET AcceptMarkUp=1 WHERE ClientCode='TJ131A'")
            ' Mark Up for Recurring Items: 10% from the recurring start, Select All, Apply
            theSystem = New OTIISSystem("admin", "admin", False)
            site = theSystem.CurrentSite
            ' 10 is the percentage: 100 × 1.1 = 110.
            Dim v As RecurringItemView = site.GetAllMarkUpRecurringItem(10D)
            v.RowFilter = "ItemCode='J131'"
            Assert.Equal(110D, CDec(v(0)("NewPrice")))
            ' ApplyAll marks every row in the view to be marked up.
            v.ApplyAll()
            ' The markup takes effect from RecStartDate; the False argument is passed as the form
            ' does.
            site.ProcesGlobalMarkUp(v, False, period.RecStartDate)
            theSystem.SaveChanges()
            ' The new open allocation, starting on RecStartDate, is at 110.
            Assert.Equal(110D, CDec(Scalar("SELECT Price FROM tblRecurringAllocation WHERE ClientCode='TJ131A' AND EndDate IS NULL AND StartDate=@p0", period.RecStartDate)))
            ' The old allocation at 100 ends one day before RecStartDate.
            Assert.Equal(period.RecStartDate.AddDays(-1), CDate(Scalar("SELECT EndDate FROM tblRecurringAllocation WHERE ClientCode='TJ131A' AND Price=100")))
        Finally
            Remove("J131")
        End Try
    End Sub

    ''' <summary>
    ''' A client with payment type Z6 and a proposed amount of 120 appears in the comma-delimited
    ''' proposed payment file. The line holds the client code, account name, BSB and account number
    ''' joined together, an empty field, and the amount.
    ''' </summary>
    <Fact>
    Public Sub J136_ProposedPaymentFileListsTheClientsBankAndAmount()
        ' Deletes the payment option and bank account of the fixed ClientID 'TJ136ASYD01', and
        ' payment type Z6.
        Dim clean As Action = Sub()
                                  Scalar("DELETE FROM tblClientPaymentOption WHERE ClientID='TJ136ASYD01'")
                                  Scalar("DELETE FROM tblClientBankAccount WHERE ClientID='TJ136ASYD01'")
                                  Scalar("DELETE FROM tblPaymentType WHERE PaymentCode='Z6'")
                              End Sub
        ' Run first to clear rows from an earlier run, and again in Finally.
        clean()
        ' Inserted before Setup, so Setup's session loads Z6 and GetPaymentType finds it.
        Scalar("INSERT INTO tblPaymentType (PaymentCode, Description) VALUES ('Z6', 'Test debit')")
        Dim theSystem As OTIISSystem = Setup("J136")
        ' GetTempFileName creates an empty file and returns its path. The export writes to it, and
        ' Finally deletes it.
        Dim f As String = IO.Path.GetTempFileName()
        Try
            ' frmClient's payment page with Apply Payment ticked, then File > Save
            Dim c As Client = theSystem.CurrentSite.GetClientByCode("TJ136A")
            ' Turns on the payment option and sets its type, amount and bank details; all of them
            ' are written by one save.
            c.ActivatePaymentOption = True
            c.PaymentType = theSystem.GetPaymentType("Z6")
            c.ProposedAmount = 120D
            c.AccountName = "Ann Lee" : c.BankBSB = "062000" : c.BankAccountNo = "1234"
            theSystem.SaveChanges()
            ' a new session: Export Proposed Payment, comma-delimited
            theSystem = New OTIISSystem("admin", "admin", False)
            ' The account number is read back from a fresh session.
            Assert.Equal("1234", theSystem.CurrentSite.GetClientByCode("TJ136A").BankAccountNo)
            ' Exports only clients with payment code Z6, using a comma as separator; the expiry
            ' format is passed as the form passes it.
            theSystem.CurrentSite.GenerateProposedPaymentFile(f, Text.Encoding.UTF8, ",", OTIISExpiryDateFormat.dtMMYY, "Z6")
            ' BSB and account number appear joined with no separator, the empty field follows, and
            ' the amount is 120.00. Trim removes the line ending.
            Assert.Equal("TJ136A,Ann Lee,0620001234,,120.00", IO.File.ReadAllText(f).Trim)
        Finally
            IO.File.Delete(f)
            clean()
            Remove("J136")
        End Try
    End Sub

    ''' <summary>
    ''' A client with a withholding ID owes 110 on last period's invoice, 10 of it withheld. A batch
    ''' receipt of 10 for the withheld tax leaves 100 owing.
    ''' </summary>
    <Fact>
    Public Sub J138_BatchWithHoldingTaxReceiptPaysTheWithheldTax()
        ' Setup's session is used only for the open period.
        Dim open As AccountPeriod = Setup("J138").CurrentSite.GetOpenPeriod
        Dim id As Object = Scalar("SELECT ClientID FROM tblClient WHERE ClientCode='TJ138A'")
        Try
            ' The withholding tax row, together with the client's ID below, is what makes the
            ' client show in the withholding view.
            Scalar("INSERT INTO tblWithHoldingTax (TaxCode, Name, Description, CountryCode, TaxLevel) VALUES (9138, 'WHT', 'Test', 'AU', 1)")
            ' WithholdingID W138 gives the client a tax ID, so the client passes the
            ' ShowOnlyClientWithTaxID filter.
            Scalar("UPDATE tblClient SET WithholdingID='W138' WHERE ClientID=@p0", id)
            ' last period's invoice of 110 of which the client withheld 10
            Scalar("INSERT INTO tblInvoice (InvoiceNo, ClientID, PeriodCode, SiteID, SubTotal, Tax, GrandTotal, BalanceRemaining, LoyaltyCredit, BalanceForwarded, LessReceipt, InvoiceDate, BalanceForwardTo, WithHeldTax, DepositBilled, Createdby, DateCreated, Journal, DepositRepaid, ReceiptFromDeposit, DepositHeld) " &
                   "VALUES ('TJ138A-1', @p0, @p1, 'SYD01', 100, 10, 110, 110, 0, 0, 0, NOW(), 110, 10, 0, 'admin', NOW(), 0, 0, 0, 0)", id, open.GetPreviousPeriod(1).PeriodCode)
            ' Made after the inserts. The assertion that follows checks that the site applies
            ' withholding tax at all.
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Assert.True(theSystem.CurrentSite.ApplyWithHoldingTax)
            ' as frmBatchWithHoldingReceipt: clients with a tax ID, tick the client and its amount, Submit, File > Save
            Dim v As ClientWithHoldingTaxView = theSystem.CurrentSite.GetClientWithHoldingTaxView
            ' Shows only clients with a tax ID. SetRowFilter builds that filter, and the client
            ' clause is appended with AND so both apply.
            v.ShowOnlyClientWithTaxID = True
            v.SetRowFilter()
            v.RowFilter &= " AND ClientCode='TJ138A'"
            ' The view shows 10, the WithHeldTax on the invoice.
            Assert.Equal(10D, CDec(v(0)("WithHoldingTax")))
            ' The row is approved with 10 to allocate; UpdateChanges, with code WHT and the open
            ' period's end date, makes the receipt.
            v(0)("Approved") = True
            v(0)("AmountToAllocate") = 10D
            v.UpdateChanges("WHT", open.EndDate)
            theSystem.SaveChanges()
            Assert.Equal(10D, CDec(Scalar("SELECT AmountPaid FROM tblReceipt WHERE ClientID=@p0", id)))
            ' 110 owed less the 10 received leaves 100.
            Assert.Equal(100D, New OTIISSystem("admin", "admin", False).CurrentSite.GetClientByCode("TJ138A").GetCurrentOutStandingBalance)
        Finally
            ' Invoice and withholding tax rows are not reached by Remove, so they are deleted
            ' here.
            Scalar("DELETE FROM tblInvoice WHERE ClientID=@p0", id)
            Scalar("DELETE FROM tblWithHoldingTax WHERE TaxCode=9138")
            Remove("J138")
        End Try
    End Sub

    ''' <summary>
    ''' A client who pays by card and owes 200 is picked in batch card processing. The payment is
    ''' queued at 200, listed as Submitted, and its request is cancelled.
    ''' </summary>
    <Fact>
    Public Sub J141_J142_BatchCardPaymentIsQueuedListedAndCancelled()
        Dim open As AccountPeriod = Setup("J141").CurrentSite.GetOpenPeriod
        Dim id As Object = Scalar("SELECT ClientID FROM tblClient WHERE ClientCode='TJ141A'")
        ' ownCC is True only when no CC payment type exists before the test. The test then inserts
        ' the type and removes it at the end, and leaves an existing row alone.
        Dim ownCC As Boolean = CInt(Scalar("SELECT COUNT(*) FROM tblPaymentType WHERE PaymentCode='CC'")) = 0
        Try
            If ownCC Then Scalar("INSERT INTO tblPaymentType (PaymentCode, Description) VALUES ('CC', 'Credit card')")
            ' Card type 9141 is used only by this test.
            Scalar("INSERT INTO tblCreditCard (CardTypeID, Name) VALUES (9141, 'Test card')")
            ' An invoice of 200 from last period, all of it remaining, gives the client the
            ' balance that batch processing proposes.
            Scalar("INSERT INTO tblInvoice (InvoiceNo, ClientID, PeriodCode, SiteID, SubTotal, Tax, GrandTotal, BalanceRemaining, LoyaltyCredit, BalanceForwarded, LessReceipt, InvoiceDate, BalanceForwardTo, WithHeldTax, DepositBilled, Createdby, DateCreated, Journal, DepositRepaid, ReceiptFromDeposit, DepositHeld) " &
                   "VALUES ('TJ141A-1', @p0, @p1, 'SYD01', 200, 0, 200, 200, 0, 0, 0, NOW(), 200, 0, 0, 'admin', NOW(), 0, 0, 0, 0)", id, open.GetPreviousPeriod(1).PeriodCode)
            ' the client pays by card (frmClient), File > Save
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            ' The client's card details are set and saved in this session.
            Dim c As Client = theSystem.CurrentSite.GetClientByCode("TJ141A")
            c.PaymentType = theSystem.GetPaymentType("CC")
            c.CreditCardType = theSystem.CreditCards.Cast(Of CreditCardType).First(Function(k) k.CardTypeID = 9141)
            c.CardNumber = "4111111111111111" : c.CreditCardHolder = "Ann Lee" : c.CreditCardExpiryDate = "12/30"
            theSystem.SaveChanges()
            ' Batch Credit Card Processing: all clients selected with their balance, Post Batch Payment
            theSystem = New OTIISSystem("admin", "admin", False)
            ' A new session reads the client's saved card details.
            Dim site As Site = theSystem.CurrentSite
            ' The batch view is filled with card-paying clients; PaymentCode CC is set before
            ' selecting.
            Dim v As BatchReceiptView = site.GetBatchReceiptView(True)
            v.PaymentCode = "CC"
            ' SelectAll picks every client, as the form does. The RowFilter then narrows the view
            ' to the test client's row so it can be checked.
            v.SelectAll()
            v.RowFilter = "ClientCode='TJ141A'"
            ' AmountToAllocate is the client's balance of 200.
            Assert.Equal(200D, CDec(v(0)("AmountToAllocate")))
            ' The view's card payments are added to the site and lodged. This writes a queue row
            ' joined to a payment of 200 for the client.
            site.AddCreditCardPayment(v.AddCreditCardPayment)
            site.LodgeBatchCreditCardPayment()
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblCreditCardPaymentQueue q JOIN tblCreditCardPayment p ON p.OrderNumber=q.OrderNumber WHERE p.ClientCode='TJ141A' AND p.PaymentAmount=200")))
            ' J142 View CC Payment Result, as it opens on "Batch Credit Card Processing" (index 2), result "Submitted"
            ' (index 5): the request waits for processing; Cancel Request removes it
            Dim r As BatchCreditCardPaymentView = site.GetProcessedCreditCardPayment(Today.AddDays(-1), Today, Nothing, 5, 2)
            ' RefreshRowFilter sets the view's filter, and the client clause is then appended.
            r.RefreshRowFilter()
            r.RowFilter &= " AND ClientCode='TJ141A'"
            Assert.Equal(CreditCardPaymentResultType.Submitted, r.GetCreditCardPaymentResult(0).ResultCode)
            ' The request is cancelled through the view. The next check reads the database with no
            ' SaveChanges in between and expects no payment rows left.
            r.DeleteCreditCardPaymentResult(0)
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblCreditCardPayment WHERE ClientCode='TJ141A'")))
        Finally
            ' Cleanup order is queue, payment, client card, payment option, invoices, card type,
            ' then the CC type only if the test added it.
            Scalar("DELETE FROM tblCreditCardPaymentQueue WHERE OrderNumber IN (SELECT OrderNumber FROM tblCreditCardPayment WHERE ClientCode='TJ141A')")
            Scalar("DELETE FROM tblCreditCardPayment WHERE ClientCode='TJ141A'")
            Scalar("DELETE FROM tblClientCreditCard WHERE ClientID=@p0", id)
            Scalar("DELETE FROM tblClientPaymentOption WHERE ClientID=@p0", id)
            Scalar("DELETE FROM tblInvoice WHERE ClientID=@p0", id)
            Scalar("DELETE FROM tblCreditCard WHERE CardTypeID=9141")
            If ownCC Then Scalar("DELETE FROM tblPaymentType WHERE PaymentCode='CC'")
            Remove("J141")
        End Try
    End Sub

    ''' <summary>
    ''' A card payment made at SYD01 for a new client is listed under the New Client CC Payment type
    ''' and not under Online Sales.
    ''' </summary>
    <Fact>
    Public Sub J142_NewClientCardPaymentIsListedAsNewClientCCPayment()
        ' No Setup is needed, because the payment has no client; only a card type is inserted.
        Scalar("INSERT INTO tblCreditCard (CardTypeID, Name) VALUES (9142, 'Test card')")
        Try
            ' Made after the insert, so CreditCards contains card type 9142.
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim site As Site = theSystem.CurrentSite
            Dim type As CreditCardType = theSystem.CreditCards.Cast(Of CreditCardType).First(Function(k) k.CardTypeID = 9142)
            ' New Client CC Payment's Make Payment on SYD01, a PCI-country site (frmMakePayment.ProcessPCI)
            Dim order As Integer = site.MakeManualSalePayment(type, "4000000000000142", "Ann Lee", "123", "2030", "12", 99D, "Ann", "Lee", "1 George St", "Sydney", "ann@localhost", Nothing, Nothing, "2000", "Test J142").OrderNumber
            ' View CC Payment Result: listed under "New Client CC Payment" (index 4), not under "Online Sales" (index 1)
            For Each t As Integer In New Integer() {1, 4}
                ' Each transaction-type index gets its own view, with 0 as the result index.
                Dim r As BatchCreditCardPaymentView = site.GetProcessedCreditCardPayment(Today.AddDays(-1), Today, Nothing, 0, t)
                r.RefreshRowFilter()
                ' Filtering on the order number alone picks out this payment.
                r.RowFilter &= " AND OrderNumber=" & order
                ' Expects a count of 1 for index 4 and 0 for index 1.
                Assert.Equal(If(t = 4, 1, 0), r.Count)
            Next
        Finally
            ' Rows are found through card type 9142 because the payment has no client code; user
            ' details and queue rows go before the payment.
            Scalar("DELETE FROM tblCreditCardPaymentUserDetails WHERE OrderNumber IN (SELECT OrderNumber FROM tblCreditCardPayment WHERE CardTypeID=9142)")
            Scalar("DELETE FROM tblCreditCardPaymentQueue WHERE OrderNumber IN (SELECT OrderNumber FROM tblCreditCardPayment WHERE CardTypeID=9142)")
            Scalar("DELETE FROM tblCreditCardPayment WHERE CardTypeID=9142")
            Scalar("DELETE FROM tblCreditCard WHERE CardTypeID=9142")
        End Try
    End Sub

    ''' <summary>
    ''' A client owing 200 on last period's invoice is ticked in the batch receipt. The client gets
    ''' a receipt of 200 and then owes 0.
    ''' </summary>
    <Fact>
    Public Sub J137_BatchReceiptPaysTheApprovedClientsBalance()
        ' Setup's session is used only for the open period.
        Dim open As AccountPeriod = Setup("J137").CurrentSite.GetOpenPeriod
        Dim id As Object = Scalar("SELECT ClientID FROM tblClient WHERE ClientCode='TJ137A'")
        Try
            ' An invoice of 200 from last period, all of it remaining.
            Scalar("INSERT INTO tblInvoice (InvoiceNo, ClientID, PeriodCode, SiteID, SubTotal, Tax, GrandTotal, BalanceRemaining, LoyaltyCredit, BalanceForwarded, LessReceipt, InvoiceDate, BalanceForwardTo, WithHeldTax, DepositBilled, Createdby, DateCreated, Journal, DepositRepaid, ReceiptFromDeposit, DepositHeld) " &
                   "VALUES ('TJ137A-1', @p0, @p1, 'SYD01', 200, 0, 200, 200, 0, 0, 0, NOW(), 200, 0, 0, 'admin', NOW(), 0, 0, 0, 0)", id, open.GetPreviousPeriod(1).PeriodCode)
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            ' as frmBatchReceipt: tick the client (its balance is proposed), OK, File > Save
            Dim v As BatchReceiptView = theSystem.CurrentSite.GetBatchReceiptView(False)
            ' Narrows the view to the test client so that row 0 is that client's row.
            v.RowFilter = "ClientCode='TJ137A'"
            v(0)("Approved") = True
            ' UpdateAmountToAllocate fills the ticked row's amount from its balance, 200, and
            ' GetTotalAllocated sums it.
            v.UpdateAmountToAllocate()
            Assert.Equal(200D, v.GetTotalAllocated())
            ' The payment code is set before AddReceipts, which dates the receipts at the open
            ' period's end.
            v.PaymentCode = "DD"
            v.AddReceipts(open.EndDate, "Batch")
            theSystem.SaveChanges()
            ' The stored receipt is for 200.
            Assert.Equal(200D, CDec(Scalar("SELECT AmountPaid FROM tblReceipt WHERE ClientID=@p0", id)))
            ' 200 owed less 200 received.
            Assert.Equal(0D, New OTIISSystem("admin", "admin", False).CurrentSite.GetClientByCode("TJ137A").GetCurrentOutStandingBalance)
        Finally
            Scalar("DELETE FROM tblInvoice WHERE ClientID=@p0", id)
            Remove("J137")
        End Try
    End Sub

    ''' <summary>
    ''' A sign-up card payment is declined until the gateway is told to approve the card. The
    ''' prospect saved afterwards keeps the paid order number in the web database.
    ''' </summary>
    <Fact>
    Public Sub J140_SignUpPaymentIsDeclinedUntilApprovedThenTheProspectKeepsTheOrder()
        ' The same card number is used for both payments, for the approval and for its removal.
        Const card As String = "4000000000000140"
        Dim gateway As String = Configuration.ConfigurationManager.AppSettings("PaymentGatewayService")
        Scalar("INSERT INTO tblCreditCard (CardTypeID, Name) VALUES (9140, 'Test card')")
        Try
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim site As Site = theSystem.CurrentSite
            Dim type As CreditCardType = theSystem.CreditCards.Cast(Of CreditCardType).First(Function(k) k.CardTypeID = 9140)
            ' frmMakePayment's Make Payment (non-PCI): a result other than Success is shown (DisplayErrorMessage) and nothing else happens
            Dim pay As Func(Of CreditCardPaymentResult) = Function() site.MakeCreditCardPaymentWithClientDetails(type, card, "Ann Lee", "123", "2030", "12", 99D, "Ann", "Lee", "1 George St", "Sydney", "ann@localhost", Nothing, Nothing, "2000", CreditCardPaymentTransactionType.NewClient)
            ' pay makes a new payment on each call, so the two calls create two orders; only the
            ' second order's number is kept.
            Assert.Equal(CreditCardPaymentResultType.Declined, pay().ResultCode)
            Using wc As New Net.WebClient
                wc.UploadValues(gateway & "approve", New Specialized.NameValueCollection From {{"CardNumber", card}})
            End Using
            Dim cp As CreditCardPaymentResult = pay()
            Assert.Equal(CreditCardPaymentResultType.Success, cp.ResultCode)
            ' then SignUpProspect: the prospect with the paid order
            Dim p As VOProspect = site.GetNewOTIISProspectObject()
            ' The prospect takes the session's first language and the details of the approved
            ' payment.
            p.Language = theSystem.Languages(0)
            p.AltFirstName = "Ann" : p.AltLastName = "Lee" : p.AltCompanyName = "Test J140" : p.Email = "ann@localhost"
            p.ProvisionUsername = "tj140.ann" : p.NameOnCard = "Ann Lee" : p.CardNumber = card : p.CreditCardType = type : p.ExpiryDate = "1230"
            ' The order number and amount come from the approved result.
            p.Amount = 99D : p.OrderNo = cp.OrderNumber : p.PaymentDate = Today
            ' Update writes the prospect and its purchase to the web database, after which
            ' ProspectID is available for the query.
            p.Update()
            ' The purchase row found by the prospect's ID carries the approved order number.
            Assert.Equal(cp.OrderNumber, CInt(Scalar("SELECT OrderNo FROM [TELTELIN_WEB].dbo.tblOnlinePurchase WHERE ProspectID=@p0", p.ProspectID)))
        Finally
            ' Always removes the card's approval, even after a failed assertion.
            Using wc As New Net.WebClient
                wc.UploadString(gateway & "approve?CardNumber=" & card, "DELETE", "")
            End Using
            ' The prospect's purchase and payment rows are found through its username and deleted
            ' before the prospect row.
            For Each t As String In New String() {"tblOnlinePurchase", "tblProspectPaymentDetails"}
                Scalar("DELETE FROM [TELTELIN_WEB].dbo." & t & " WHERE ProspectID IN (SELECT ProspectID FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj140.ann')")
            Next
            Scalar("DELETE FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj140.ann'")
            ' Payment rows are found through card type 9140.
            Scalar("DELETE FROM tblCreditCardPaymentUserDetails WHERE OrderNumber IN (SELECT OrderNumber FROM tblCreditCardPayment WHERE CardTypeID=9140)")
            Scalar("DELETE FROM tblCreditCardPaymentQueue WHERE OrderNumber IN (SELECT OrderNumber FROM tblCreditCardPayment WHERE CardTypeID=9140)")
            Scalar("DELETE FROM tblCreditCardPayment WHERE CardTypeID=9140")
            Scalar("DELETE FROM tblCreditCard WHERE CardTypeID=9140")
        End Try
    End Sub

    ''' <summary>
    ''' Saving a prospect and sending its activation e-mail produces one mail. The mail has the
    ''' site's address as sender and the prospect's as recipient, and it holds the greeting, the
    ''' username, and the activation link.
    ''' </summary>
    <Fact>
    Public Sub J140_ActivationEmailReachesTheMailServer()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Dim site As Site = theSystem.CurrentSite
        ' The site's e-mail address becomes the sender checked below.
        site.Email = "sydney@localhost"
        Dim p As VOProspect = site.GetNewOTIISProspectObject()
        p.Language = theSystem.Languages(0)
        p.AltFirstName = "Bea" : p.AltLastName = "Lee" : p.AltCompanyName = "Test J140" : p.Email = "bea@localhost" : p.ProvisionUsername = "tj140.bea"
        Try
            ' frmMakePayment's SignUpProspect: the prospect is written, then the activation e-mail is sent
            p.Update()
            ' Update gives the ProspectID for which the mail is sent, in the prospect's language.
            site.SendActivationEmail(p.ProspectID, p.Language.LanguageID)
            ' the mail server stand-in that tests/run.sh starts writes each mail to MAIL_DIR
            Dim link As String = "http://127.0.0.1:18082/activate?id=" & Scalar("SELECT RowGuid FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE ProspectID=@p0", p.ProspectID).ToString
            ' Every .eml file in the directory named by MAIL_DIR is read. Single requires exactly
            ' one of them to contain this prospect's link, so a missing or repeated mail fails the
            ' test.
            Dim mail As String = IO.Directory.GetFiles(Environment.GetEnvironmentVariable("MAIL_DIR"), "*.eml").Select(Function(f) IO.File.ReadAllText(f)).Single(Function(m) m.Contains(link))
            Assert.Contains("FROM:<sydney@localhost>", mail)
            Assert.Contains("TO:<bea@localhost>", mail)
            Assert.Contains("Subject: Sydney - Account activation", mail)
            Assert.Contains("Dear Bea,", mail)
            Assert.Contains("Your account tj140.bea at Sydney is ready.", mail)
        Finally
            ' Only the prospect row is written by this test, so only it is deleted.
            Scalar("DELETE FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj140.bea'")
        End Try
    End Sub

    ''' <summary>
    ''' A guarantor name and passport number set on a client are saved, read back after a new
    ''' log-in, and edited in place. The stored row then holds the new name with the old passport
    ''' number.
    ''' </summary>
    <Fact>
    Public Sub J081_J082_ClientGuarantorIsReadWithTheSiteAndEditedInPlace()
        Dim theSystem As OTIISSystem = Setup("J981")
        Try
            ' as frmOfficeClientSetupWizard's UpdateGuarantor (frmClient's Load/UpdateGuarantor read and
            ' write the same, but frmClient removes its Guarantor tab in every mode), then File > Save;
            ' read and edited again after a new log-in
            Dim c As Client = theSystem.CurrentSite.GetClientByCode("TJ981A")
            ' Both values are staged on the client and written by one save.
            c.GuarantorName = "Gus Lee" : c.PassportNo = "P1"
            theSystem.SaveChanges()
            ' A new log-in, so the guarantor is read from the database.
            theSystem = New OTIISSystem("admin", "admin", False)
            c = theSystem.CurrentSite.GetClientByCode("TJ981A")
            Assert.Equal("Gus Lee", c.GuarantorName)
            ' Only the name changes; the passport number stays P1.
            c.GuarantorName = "Gia Lee"
            theSystem.SaveChanges()
            Assert.Equal("Gia Lee P1", CStr(Scalar("SELECT CONCAT(GuarantorName, ' ', PassportNo) FROM tblClientGuarantor WHERE ClientID=@p0", c.ClientID)))
        Finally
            ' Guarantor rows are not in ClientTables, so they are deleted through the client code
            ' before Remove.
            Scalar("DELETE FROM tblClientGuarantor WHERE ClientID IN (SELECT ClientID FROM tblClient WHERE ClientCode='TJ981A')")
            Remove("J981")
        End Try
    End Sub

    ''' <summary>
    ''' Choosing the Recurring charge type in the transactions enquiry binds the grid to the
    ''' recurring charges table.
    ''' </summary>
    <Fact>
    Public Sub J127_TransactionsEnquiryListsTheChargesOfTheTypeChosen()
        Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' No Setup is needed; a fresh session is placed in Globals before the form is built.
        Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, New OTIISSystem("admin", "admin", False))
        ' Transactions Enquiry, charge type "Recurring"
        Using form As New VelveTia.frmSelectTransaction
            ' ctl returns a named non-public property of the form.
            Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
            ' ShowTransactions opens the enquiry as the menu does.
            form.GetType().GetMethod("ShowTransactions", f).Invoke(form, Nothing)
            Dim types As ComboBox = CType(ctl("cboChargeType"), ComboBox)
            ' IndexOf finds the Recurring entry, and setting SelectedIndex raises the combo's
            ' change event as a user's pick would.
            types.SelectedIndex = types.Items.IndexOf("Recurring")
            ' The grid's DataSource is a DataView, and the name of its table is checked.
            Assert.Equal("tblRecurringCharge", CType(CType(ctl("dgTransaction"), DataGrid).DataSource, DataView).Table.TableName)
        End Using
    End Sub

    ''' Transactions Enquiry for a client with a charge and a recurring charge, charge type
    ''' "Recurring", F6 on the recurring row: the charge's description is not changed.
    <Fact>
    Public Sub J127_F6OnARecurringChargeLeavesTheChargesDescription()
        ' Job J927 gives client TJ927A and item J927.
        Dim theSystem As OTIISSystem = Setup("J927")
        Try
            Dim site As Site = theSystem.CurrentSite
            ' An ordinary charge of 30 dated today with description Copy, whose description the
            ' test later checks is unchanged.
            site.AddTransaction(site.GetAvailableItemByCode("J927"), site.GetClientByCode("TJ927A"), 1, 30D, Today, "Copy", "", "")
            theSystem.SaveChanges()
            ' A recurring charge of 100 in the open period, inserted by SQL with the job string as
            ' its item, activity and invoice IDs and codes.
            Scalar("INSERT INTO tblRecurringCharge (ItemID, ItemCode, ActivityID, ActivityCode, InvoiceID, InvoiceCode, ClientID, ClientCode, Unitqty, UnitCharge, BillingAmount, Note, SiteID, PeriodCode, CreatedBy, DateCreated, UpdatedBy, LastUpdated) " &
                   "SELECT 'J927', 'J927', 'J927', 'J927', 'J927', 'J927', ClientID, ClientCode, 1, 100, 100, 'Rent', 'SYD01', @p0, 'admin', NOW(), 'admin', NOW() FROM tblClient WHERE ClientCode='TJ927A'", site.GetOpenPeriod.PeriodCode)
            ' Made after the insert, so it loads both the charge and the recurring charge.
            theSystem = New OTIISSystem("admin", "admin", False)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            ' A Windows Forms timer ticks every 300 ms. Its handler fills in and confirms any open
            ' frmDescription, so if F6 opens that dialog modally, the dialog's message loop runs
            ' the tick and the test goes on without a user.
            Using form As New VelveTia.frmSelectTransaction, t As New Timer With {.Interval = 300}
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                AddHandler t.Tick, Sub()
                                       ' ToArray copies the list before OK is clicked, because
                                       ' closing a dialog changes Application.OpenForms.
                                       For Each d As Form In Application.OpenForms.OfType(Of VelveTia.frmDescription).ToArray()
                                           CType(d.GetType().GetProperty("txtDescription", f).GetValue(d), TextBox).Text = "Changed"
                                           CType(d.GetType().GetProperty("btnOK", f).GetValue(d), Button).PerformClick()
                                       Next
                                   End Sub
                ' Started before the form is driven, so it is already running when a dialog
                ' appears.
                t.Start()
                form.GetType().GetMethod("ShowTransactions", f).Invoke(form, Nothing)
                CType(ctl("txtClient"), TextBox).Text = "TJ927A"
                form.GetType().GetMethod("txtClient_Validating", f).Invoke(form, New Object() {Nothing, New ComponentModel.CancelEventArgs})
                Dim types As ComboBox = CType(ctl("cboChargeType"), ComboBox)
                types.SelectedIndex = types.Items.IndexOf("Recurring")
                ' Row 0 is the client's only recurring row.
                CType(ctl("dgTransaction"), DataGrid).CurrentRowIndex = 0
                ' The KeyDown handler is invoked directly with F6.
                form.GetType().GetMethod("dgTransaction_KeyDown", f).Invoke(form, New Object() {Nothing, New KeyEventArgs(Keys.F6)})
            End Using
            ' The ordinary charge still reads Copy, even though any description dialog was given
            ' the text Changed.
            Assert.Equal("Copy", CStr(theSystem.CurrentSite.GetAllCurrentTransactions("TJ927A", Today, Today)(0)("Description")))
        Finally
            Remove("J927")
        End Try
    End Sub

    ''' Edit Receipt on a receipt of 100 paying 60 of the current invoice and 40 of the deposit billed,
    ''' for a client owing 200 on an invoice over 90 days old: frmReceipt adds the 60 back to the
    ''' current invoice, leaves the 90-day box at 0, and OK keeps the split.
    <Fact>
    Public Sub J134_EditedReceiptShowsItsCurrentAndDepositAllocationsAsStored()
        ' Setup's session is used only for the open period.
        Dim open As AccountPeriod = Setup("J934").CurrentSite.GetOpenPeriod
        Dim id As Object = Scalar("SELECT ClientID FROM tblClient WHERE ClientCode='TJ934A'")
        Try
            ' Payment method 3 and card type 9934 are inserted for this test; Finally removes
            ' them.
            Scalar("INSERT INTO tblPaymentMethod (PaymentCode, Name) VALUES (3, 'Cheque')")
            Scalar("INSERT INTO tblCreditCard (CardTypeID, Name) VALUES (9934, 'Test card')")
            ' 200 owed on an invoice three periods back.
            Scalar("INSERT INTO tblInvoice (InvoiceNo, ClientID, PeriodCode, SiteID, SubTotal, Tax, GrandTotal, BalanceRemaining, LoyaltyCredit, BalanceForwarded, LessReceipt, InvoiceDate, BalanceForwardTo, WithHeldTax, DepositBilled, Createdby, DateCreated, Journal, DepositRepaid, ReceiptFromDeposit, DepositHeld) " &
                   "VALUES ('TJ934A-3', @p0, @p1, 'SYD01', 200, 0, 200, 200, 0, 0, 0, NOW(), 200, 0, 0, 'admin', NOW(), 0, 0, 0, 0)", id, open.GetPreviousPeriod(3).PeriodCode)
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim c As Client = theSystem.CurrentSite.GetClientByCode("TJ934A")
            ' A deposit of 40 is billed.
            c.AddDepositBilled(theSystem.CurrentSite.GetAvailableItemByCode("J934"), 40D, open.EndDate, "Deposit")
            ' A receipt of 100, of which 60 goes to the current invoice.
            c.AddReceipt(open, open.EndDate, 100D, "Paid", 60D, 0D, 0D, 0D, OTIISPaymentMethod.VisaON, "")
            ' The remaining 40 is allocated to the deposit billed.
            c.GetAllReceipts.GetReceipt(0).UpdateAllocatedDepositAmt(40D)
            theSystem.SaveChanges()
            ' Edit Receipt, Select: frmReceipt's ShowEdit, OK, File > Save
            theSystem = New OTIISSystem("admin", "admin", False)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Using form As New VelveTia.frmReceipt
                ' amt reads a named non-public text box and parses its text as a decimal.
                Dim amt As Func(Of String, Decimal) = Function(n) CDec(CType(form.GetType().GetProperty(n, f).GetValue(form), TextBox).Text)
                ' ShowEdit receives the receipt as a fresh session loaded it.
                form.GetType().GetMethod("ShowEdit", f).Invoke(form, New Object() {theSystem.CurrentSite.GetClientByCode("TJ934A").GetAllReceipts.GetReceipt(0)})
                ' Invoice balance 200, allocated 60, new balance 200 − 60 = 140, 0 in the 90-day
                ' box, and 40 to the deposit.
                Assert.Equal({200D, 60D, 140D, 0D, 40D}, {amt("txtIvBalance"), amt("txtAllocated"), amt("txtNewBalance"), amt("txtAllocated90"), amt("txtAllocatedDep")})
                CType(form.GetType().GetProperty("btnOK", f).GetValue(form), Button).PerformClick()
                ' OK closes the form, which leaves it disposed.
                Assert.True(form.IsDisposed)
            End Using
            theSystem.SaveChanges()
            ' A nested subquery sums the deposit receipt rows beside the current allocation,
            ' giving 60 and 40.
            Assert.Equal("60.00 40.00", CStr(Scalar("SELECT CONCAT(ROUND(SUM(a.AllocatedAmt), 2), ' ', ROUND((SELECT SUM(AllocatedAmt) FROM tblDepositReceipt d JOIN tblReceipt r ON r.ReceiptNo=d.ReceiptNo WHERE r.ClientID=@p0), 2)) FROM tblReceiptAllocation a JOIN tblReceipt r ON r.ReceiptNo=a.ReceiptNo WHERE r.ClientID=@p0", id)))
        Finally
            ' Deposit receipt rows are found through the receipts and deleted before Remove
            ' deletes the receipts.
            Scalar("DELETE FROM tblDepositReceipt WHERE ReceiptNo IN (SELECT ReceiptNo FROM tblReceipt WHERE ClientID=@p0)", id)
            Scalar("DELETE FROM tblInvoice WHERE ClientID=@p0", id)
            Scalar("DELETE FROM tblCreditCard WHERE CardTypeID=9934")
            Scalar("DELETE FROM tblPaymentMethod WHERE PaymentCode=3")
            Remove("J934")
        End Try
    End Sub

    ''' View Credit Note, Select on a note of 100 net at 10% tax whose gross 110 is all allocated to the
    ''' current invoice, for a client owing 200 on an invoice over 90 days old: frmCreditNote keeps the
    ''' stored split on opening and on leaving Gross, and adds the 110 back to the current invoice.
    <Fact>
    Public Sub J143_EditedCreditNoteKeepsItsStoredAllocations()
        ' Setup's session is used only for the open period.
        Dim open As AccountPeriod = Setup("J943").CurrentSite.GetOpenPeriod
        Dim id As Object = Scalar("SELECT ClientID FROM tblClient WHERE ClientCode='TJ943A'")
        Try
            Scalar("INSERT INTO tblInvoice (InvoiceNo, ClientID, PeriodCode, SiteID, SubTotal, Tax, GrandTotal, BalanceRemaining, LoyaltyCredit, BalanceForwarded, LessReceipt, InvoiceDate, BalanceForwardTo, WithHeldTax, DepositBilled, Createdby, DateCreated, Journal, DepositRepaid, ReceiptFromDeposit, DepositHeld) " &
                   "VALUES ('TJ943A-3', @p0, @p1, 'SYD01', 200, 0, 200, 200, 0, 0, 0, NOW(), 200, 0, 0, 'admin', NOW(), 0, 0, 0, 0)", id, open.GetPreviousPeriod(3).PeriodCode)
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            ' A note of 100 net and 110 gross, all of it allocated to the current invoice.
            theSystem.CurrentSite.GetClientByCode("TJ943A").AddCreditNote(theSystem.CurrentSite.GetAvailableItemByCode("J943"), open.EndDate, 100D, 110D, 0D, 0D, 0D, "Refund")
            theSystem.SaveChanges()
            theSystem = New OTIISSystem("admin", "admin", False)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Using form As New VelveTia.frmCreditNote
                Dim amt As Func(Of String, Decimal) = Function(n) CDec(CType(form.GetType().GetProperty(n, f).GetValue(form), TextBox).Text)
                ' ShowEdit receives a CreditNote built from the listed row of a fresh session.
                form.GetType().GetMethod("ShowEdit", f).Invoke(form, New Object() {New CreditNote(theSystem.CurrentSite.GetClientByCode("TJ943A").GetAllCurrentCreditNote()(0).Row)})
                ' Invoice balance 200, allocated 110, and 0 in the 90-day box.
                Assert.Equal({200D, 110D, 0D}, {amt("txtIvBalance"), amt("txtAllocated"), amt("txtAllocated90")})
                ' Leaving Gross with no change must keep the split.
                form.GetType().GetMethod("txtGrossAmt_Validating", f).Invoke(form, New Object() {Nothing, New ComponentModel.CancelEventArgs})
                Assert.Equal({110D, 0D}, {amt("txtAllocated"), amt("txtAllocated90")})
            End Using
        Finally
            ' Invoices are deleted here because Remove does not reach them.
            Scalar("DELETE FROM tblInvoice WHERE ClientID=@p0", id)
            Remove("J943")
        End Try
    End Sub

    ''' Enter Credit Note for an item of 10% tax and 5% withholding tax: a gross of 105 is net 100
    ''' plus 10 tax less 5 withheld, so OK stores a net of 100 with 105 allocated, and the note
    ''' opened for edit shows both again.
    <Fact>
    Public Sub J143_CreditNoteGrossLessWithheldTaxKeepsItsNet()
        ' Setup's session is not used; a new session is made after the withholding tax is added.
        Setup("J944")
        Try
            ' A 5% withholding tax is attached to the item's price below.
            Scalar("INSERT INTO tblWithHoldingTax (TaxCode, Name, Description, CountryCode, TaxLevel) VALUES (9944, 'WHT', 'Test', 'AU', 1)")
            Scalar("INSERT INTO tblWithHoldingTaxRate (TaxRate, DateEffective, Mutiphier, CountryCode, TaxLevel, TaxCode) VALUES (5, '2000-01-01', 1, 'AU', 1, 9944)")
            ' With this set, a gross of 105 means net 100 plus 10 tax less 5 withheld.
            Scalar("UPDATE tblItemPrice SET WithHoldingTax=9944 WHERE ItemID='J944'")
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Using form As New VelveTia.frmCreditNote
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                form.GetType().GetMethod("ShowAdd", f).Invoke(form, Nothing)
                ' Each pair is typed into its box, and then that box's handler, named after the
                ' box plus "_Validating", is called: client, item, then gross 105.
                For Each b As String() In New String()() {New String() {"txtClient", "TJ944A"}, New String() {"txtItem", "J944"}, New String() {"txtGrossAmt", "105"}}
                    CType(ctl(b(0)), TextBox).Text = b(1)
                    form.GetType().GetMethod(b(0) & "_Validating", f).Invoke(form, New Object() {Nothing, New ComponentModel.CancelEventArgs})
                Next
                CType(ctl("txtNotes"), TextBox).Text = "Refund"
                ' OK stores the note in the session, and the save below writes it.
                CType(ctl("btnOK"), Button).PerformClick()
            End Using
            theSystem.SaveChanges()
            ' Net 100, with 105 allocated in total.
            Assert.Equal("100.00 105.00", CStr(Scalar("SELECT CONCAT(ROUND(NetAmount, 2), ' ', ROUND((SELECT SUM(AllocatedAmt) FROM tblCreditNoteAllocation a WHERE a.CreditNoteID=n.CreditNoteID), 2)) FROM tblCreditNote n WHERE ClientCode='TJ944A'")))
            theSystem = New OTIISSystem("admin", "admin", False)
            ' The new session is placed in Globals before the second form is built.
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Using form As New VelveTia.frmCreditNote
                Dim amt As Func(Of String, Decimal) = Function(n) CDec(CType(form.GetType().GetProperty(n, f).GetValue(form), TextBox).Text)
                form.GetType().GetMethod("ShowEdit", f).Invoke(form, New Object() {New CreditNote(theSystem.CurrentSite.GetClientByCode("TJ944A").GetAllCurrentCreditNote()(0).Row)})
                ' The edit form shows net 100 and gross 105 again.
                Assert.Equal({100D, 105D}, {amt("txtNetAmount"), amt("txtGrossAmt")})
            End Using
        Finally
            Scalar("DELETE FROM tblWithHoldingTaxRate WHERE TaxCode=9944")
            Scalar("DELETE FROM tblWithHoldingTax WHERE TaxCode=9944")
            Remove("J944")
        End Try
    End Sub

    ''' Propose Deposit Increase: the client ticked, a note typed, Apply, File > Save bills the
    ''' increase with the note.
    <Fact>
    Public Sub J148_DepositIncreaseAppliedIsBilledWithTheNoteTyped()
        ' Setup's session is used only for the open period.
        Dim open As AccountPeriod = Setup("J948").CurrentSite.GetOpenPeriod
        Dim id As Object = Scalar("SELECT ClientID FROM tblClient WHERE ClientCode='TJ948A'")
        Try
            ' The job's item becomes a deposit item.
            Scalar("UPDATE tblItemMaster SET ItemType=@p0 WHERE ItemID='J948'", CInt(OTIISItemType.Deposit))
            For k As Integer = 1 To 3
                ' Invoices of 300 in each of the three previous periods.
                Scalar("INSERT INTO tblInvoice (InvoiceNo, ClientID, PeriodCode, SiteID, SubTotal, Tax, GrandTotal, BalanceRemaining, LoyaltyCredit, BalanceForwarded, LessReceipt, InvoiceDate, BalanceForwardTo, WithHeldTax, DepositBilled, Createdby, DateCreated, Journal, DepositRepaid, ReceiptFromDeposit, DepositHeld) " &
                       "VALUES (@p0, @p1, @p2, 'SYD01', 300, 0, 300, 0, 0, 0, 0, NOW(), 0, 0, 0, 'admin', NOW(), 0, 0, 0, 0)", "TJ948A-" & k, id, open.GetPreviousPeriod(k).PeriodCode)
            Next
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Using form As New VelveTia.frmSelectDepositIncrease
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                ' ShowDepositIncreaseView fills the form's list.
                form.GetType().GetMethod("ShowDepositIncreaseView", f).Invoke(form, Nothing)
                CType(ctl("txtCriteria"), TextBox).Text = "TJ948A"
                ' Search narrows the list to the client code typed.
                CType(ctl("btnSearch"), Button).PerformClick()
                ' The grid's DataSource is the deposit increase view, and its first row is ticked
                ' for billing.
                CType(CType(ctl("dgDepositList"), DataGrid).DataSource, DepositIncreaseView)(0)("Bill") = True
                CType(ctl("txtNote"), TextBox).Text = "March top-up"
                ' Apply stages the billing with the note typed, and the save below writes it.
                CType(ctl("btnApply"), Button).PerformClick()
            End Using
            theSystem.SaveChanges()
            ' Billed 300, with the note text.
            Assert.Equal("300.00 March top-up", CStr(Scalar("SELECT CONCAT(ROUND(BilledAmt, 2), ' ', Note) FROM tblDepositBilled WHERE ClientCode='TJ948A'")))
        Finally
            Scalar("DELETE FROM tblInvoice WHERE ClientID=@p0", id)
            Remove("J948")
        End Try
    End Sub

    ''' frmTransaction's activity search with "A*1" typed: the dialog opens on the activity whose code
    ''' starts with those characters, and Select picks it.
    <Fact>
    Public Sub J123_ActivitySearchFindsACodeWithAStar()
        ' Setup's session is not used; a new session is placed in Globals below.
        Setup("J923")
        Try
            ' The activity code is changed to one starting with the characters A*1, the star
            ' included.
            Scalar("UPDATE tblActivityGroup SET Code='A*1J923' WHERE ActivityID='J923'")
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, New OTIISSystem("admin", "admin", False))
            Using form As New VelveTia.frmSearchActivity
                ' Runs once the dialog is showing: it clicks Select, and closes the form if the
                ' result is not OK, so ShowActivityDiaglog always returns.
                AddHandler form.Shown, Sub()
                                           CType(form.GetType().GetProperty("btnSelect", f).GetValue(form), Button).PerformClick()
                                           If form.DialogResult <> DialogResult.OK Then form.Close()
                                       End Sub
                ' "A*1" is passed as the typed search text.
                form.GetType().GetMethod("ShowActivityDiaglog", f).Invoke(form, New Object() {"A*1"})
                ' The form's ActivityGroup property holds the activity that was selected.
                Assert.Equal("A*1J923", CType(form.GetType().GetProperty("ActivityGroup", f).GetValue(form), ActivityGroup).ActivityCode)
            End Using
        Finally
            Remove("J923")
        End Try
    End Sub

    ''' View Receipt: the client code typed and cleared, the grid sorted by Amount (largest first),
    ''' Select on the top row: the largest receipt is opened for editing.
    <Fact>
    Public Sub J134_SelectOpensTheReceiptShownInTheSortedList()
        ' Replaced below by a session made after the payment method and card type are inserted.
        Dim theSystem As OTIISSystem = Setup("J935")
        Try
            Scalar("INSERT INTO tblPaymentMethod (PaymentCode, Name) VALUES (3, 'Cheque')")
            Scalar("INSERT INTO tblCreditCard (CardTypeID, Name) VALUES (9935, 'Test card')")
            theSystem = New OTIISSystem("admin", "admin", False)
            Dim open As AccountPeriod = theSystem.CurrentSite.GetOpenPeriod
            Dim c As Client = theSystem.CurrentSite.GetClientByCode("TJ935A")
            ' The largest receipt, 9999, dated the day before the period's end; the receipt of 1
            ' on the end date is the latest.
            c.AddReceipt(open, open.EndDate.AddDays(-1), 9999D, "Largest", OTIISPaymentMethod.VisaON)
            c.AddReceipt(open, open.EndDate, 1D, "Latest", OTIISPaymentMethod.VisaON)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Using form As New VelveTia.frmSelectReceipt
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                form.GetType().GetMethod("ShowAllCurrentReceipt", f).Invoke(form, Nothing)
                CType(ctl("txtClient"), TextBox).Text = "T"
                ' The client box is typed into and then cleared, so its text changes twice.
                CType(ctl("txtClient"), TextBox).Text = ""
                Dim grid As DataGrid = CType(ctl("dgReceipt"), DataGrid)
                ' Sorting the grid's DataView by AmountPaid descending puts the receipt of 9999
                ' first, though it is not the latest.
                CType(grid.DataSource, DataView).Sort = "AmountPaid DESC"
                grid.CurrentRowIndex = 0
                ' Select opens frmReceipt, which the form keeps in its non-public frmReceipt
                ' property.
                CType(ctl("btnSelect"), Button).PerformClick()
                ' The Using block disposes the edit form after its notes are checked.
                Using edit As Form = CType(ctl("frmReceipt"), Form)
                    Assert.Equal("Largest", CType(edit.GetType().GetProperty("txtNotes", f).GetValue(edit), TextBox).Text)
                End Using
            End Using
        Finally
            ' Card type and payment method rows are deleted before Remove.
            Scalar("DELETE FROM tblCreditCard WHERE CardTypeID=9935")
            Scalar("DELETE FROM tblPaymentMethod WHERE PaymentCode=3")
            Remove("J935")
        End Try
    End Sub
End Class
