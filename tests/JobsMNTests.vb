Imports System.Data.SqlClient
Imports OTIISSystemLib

''' Jobs J123-J148 (charges, recurring charges, receipts, credit notes, deposits) through the calls
''' the client's forms make, against the database the test run starts (admin / admin, site SYD01).
''' Each test makes its own client and item (codes ending in the job number) and removes them.
Public Class JobsMNTests
    Private Shared ReadOnly Conn As String = Configuration.ConfigurationManager.AppSettings("ConnectionString")

    Private Shared Function Scalar(ByVal Sql As String, ByVal ParamArray Values As Object()) As Object
        Using cn As New SqlConnection(Conn), cmd As New SqlCommand(Sql, cn)
            For i As Integer = 0 To Values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared ReadOnly ClientTables As String() = {"tblCurrentTransaction", "tblRecurringCharge", "tblRecurringAllocation", "tblReceipt", "tblCreditNote", "tblDepositBilled", "tblSecurityDeposit", "tblContact", "tblAddress", "tblClient"}

    ''' A client and an item of price 100 (10% tax) on SYD01, made for the test Job; old ones removed first.
    Private Shared Function Setup(ByVal Job As String) As OTIISSystem
        Remove(Job)
        Scalar("INSERT INTO tblInvoiceGroup (InvoiceID, InvoiceGroup, Description) VALUES (@p0, @p0, 'Test')", Job)
        Scalar("INSERT INTO tblActivityGroup (ActivityID, Code, Description, InvoiceID) VALUES (@p0, @p0, 'Test', @p0)", Job)
        Scalar("INSERT INTO tblItemMaster (ItemID, ItemCode, ItemName, ActivityID, ChargeType, ItemType, Discount, TaskTimer, LoyaltyCredit) VALUES (@p0, @p0, 'Test item', @p0, 3, 0, 0, 0, 0)", Job)
        Scalar("INSERT INTO tblTax (TaxCode, Name, CountryCode, TaxLevel) VALUES (@p0, 'GST', 'AU', 1)", TaxCode(Job))
        Scalar("INSERT INTO tblTaxRate (TaxRate, DateEffective, Mutiphier, CountryCode, TaxLevel, TaxCode) VALUES (10, '2000-01-01', 1, 'AU', 1, @p0)", TaxCode(Job))
        Scalar("INSERT INTO tblItemPrice (ItemID, CountryCode, BasePrice, TaxCode, ChargeUnit, LoyaltyCreditRate) VALUES (@p0, 'AU', 100, @p1, 3, 0)", Job, TaxCode(Job))
        Scalar("INSERT INTO tblAvailableItem (ItemID, CountryCode, SiteID) VALUES (@p0, 'AU', 'SYD01')", Job)
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        ' as frmClient's OK button, then File > Save
        Dim c As Client = theSystem.CurrentSite.GetNewClientObject("T" & Job & "A")
        c.CompanyName = "Test " & Job
        c.DefaultLanguage = theSystem.Languages(0)
        c.ClientType = theSystem.GetClientType(0)
        theSystem.CurrentSite.AddClient(c)
        theSystem.SaveChanges()
        Return theSystem
    End Function

    Private Shared Function TaxCode(ByVal Job As String) As Integer
        Return 9000 + CInt(Job.Substring(1))
    End Function

    Private Shared Sub Remove(ByVal Job As String)
        Dim id As Object = Scalar("SELECT ClientID FROM tblClient WHERE ClientCode=@p0", "T" & Job & "A")
        If id IsNot Nothing Then
            Scalar("DELETE FROM tblReceiptAllocation WHERE ReceiptNo IN (SELECT ReceiptNo FROM tblReceipt WHERE ClientID=@p0)", id)
            Scalar("DELETE FROM tblCreditNoteAllocation WHERE CreditNoteID IN (SELECT CreditNoteID FROM tblCreditNote WHERE ClientID=@p0)", id)
            For Each t As String In ClientTables
                Scalar("DELETE FROM " & t & " WHERE ClientID=@p0", id)
            Next
        End If
        For Each t As String In New String() {"tblAvailableItem", "tblItemPrice", "tblItemMaster"}
            Scalar("DELETE FROM " & t & " WHERE ItemID=@p0", Job)
        Next
        Scalar("DELETE FROM tblTaxRate WHERE TaxCode=@p0", TaxCode(Job))
        Scalar("DELETE FROM tblTax WHERE TaxCode=@p0", TaxCode(Job))
        Scalar("DELETE FROM tblActivityGroup WHERE ActivityID=@p0", Job)
        Scalar("DELETE FROM tblInvoiceGroup WHERE InvoiceID=@p0", Job)
    End Sub

    <Fact>
    Public Sub J123_ChargesEnteredAreSavedWithTaxAndListedForTheDay()
        Dim theSystem As OTIISSystem = Setup("J123")
        Try
            Dim site As Site = theSystem.CurrentSite
            Dim item As AvailableItem = site.GetAvailableItemByCode("J123")
            Dim c As Client = site.GetClientByCode("TJ123A")
            Dim day As Date = site.GetOpenPeriod.EndDate
            ' as frmTransaction's AddTransaction: two charges, then File > Save
            site.AddTransaction(item, c, 2, item.CurrentPrice, day, "Two", "R1", "")
            site.AddTransaction(item, c, 1, 50D, day, "One", "R2", "")
            theSystem.SaveChanges()
            Dim again As New OTIISSystem("admin", "admin", False)
            Dim v As DataView = again.CurrentSite.GetAllCurrentTransactions("TJ123A", day, day)
            Assert.Equal(2, v.Count)
            Assert.Equal(250D, CDec(Scalar("SELECT SUM(BillingAmount) FROM tblCurrentTransaction WHERE ClientCode='TJ123A'")))
            Assert.Equal(25D, CDec(Scalar("SELECT SUM(Tax) FROM tblCurrentTransaction WHERE ClientCode='TJ123A'")))
        Finally
            Remove("J123")
        End Try
    End Sub
    <Fact>
    Public Sub J129_ProcessingRecurringChargesChargesTheRecurringItemOnce()
        Dim theSystem As OTIISSystem = Setup("J129")
        Try
            Dim site As Site = theSystem.CurrentSite
            Dim c As Client = site.GetClientByCode("TJ129A")
            Dim period As AccountPeriod = site.GetOpenPeriod
            c.CreateRecurringAllocation(site.GetAvailableItemByCode("J129"), period.RecStartDate.AddMonths(-1), 100D, 100D, 1, "Rent", False)
            theSystem.SaveChanges()
            ' as Process Recurring Charge, twice: the second run replaces the first
            For i As Integer = 1 To 2
                site.RemoveRecurringCharge()
                site.ProcessRecurringCharge()
                theSystem.SaveChanges()
            Next
            ' the list the form shows after processing (the database's log-in data set does not read them back)
            Dim v As DataView = site.GetAllRecurringCharge("ClientCode='TJ129A'")
            Assert.Equal(1, v.Count)
            Assert.Equal(100D, CDec(v(0)("BillingAmount")))
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblRecurringCharge WHERE ClientCode='TJ129A' AND PeriodCode=@p0", period.PeriodCode)))
            ' J130: View Recurring Charge filtered by the activity
            Assert.Equal(1, site.GetAllRecurringCharge(theSystem.GetActivityGroupByCode("J129")).Count)
        Finally
            Remove("J129")
        End Try
    End Sub

    <Fact>
    Public Sub J134_ReceiptLowersTheBalanceUntilItIsDishonoured()
        Dim theSystem As OTIISSystem = Setup("J134")
        Try
            Dim c As Client = theSystem.CurrentSite.GetClientByCode("TJ134A")
            Dim period As AccountPeriod = theSystem.CurrentSite.GetOpenPeriod
            ' as frmReceipt's OK button in add mode (all to the current invoice)
            c.AddReceipt(period, period.EndDate, 80D, "Paid", 80D, 0D, 0D, 0D, OTIISPaymentMethod.PDS, "")
            theSystem.SaveChanges()
            Dim sys2 As New OTIISSystem("admin", "admin", False)
            Dim again As Client = sys2.CurrentSite.GetClientByCode("TJ134A")
            Assert.Equal(1, again.ReceiptCount)
            Assert.Equal(-80D, again.GetCurrentOutStandingBalance)
            Assert.Equal(80D, CDec(Scalar("SELECT SUM(a.AllocatedAmt) FROM tblReceiptAllocation a JOIN tblReceipt r ON r.ReceiptNo=a.ReceiptNo WHERE r.ClientCode='TJ134A'")))
            ' frmDishonourReceipt: the receipt no longer pays anything
            again.GetAllReceiptsToDishonour.GetReceipt(0).Dishonour(Date.Today, "Bounced")
            Assert.Equal(0D, again.GetCurrentOutStandingBalance)
            sys2.SaveChanges()
            Assert.True(CBool(Scalar("SELECT Dishonoured FROM tblReceipt WHERE ClientCode='TJ134A'")))
        Finally
            Remove("J134")
        End Try
    End Sub

    <Fact>
    Public Sub J143_CreditNoteIsSavedWithTaxAndListedForTheClient()
        Dim theSystem As OTIISSystem = Setup("J143")
        Try
            Dim c As Client = theSystem.CurrentSite.GetClientByCode("TJ143A")
            Dim period As AccountPeriod = theSystem.CurrentSite.GetOpenPeriod
            ' as frmCreditNote's OK button in add mode
            c.AddCreditNote(theSystem.CurrentSite.GetAvailableItemByCode("J143"), period.EndDate, 40D, 40D, 0D, 0D, 0D, "Refund")
            theSystem.SaveChanges()
            Dim again As Client = New OTIISSystem("admin", "admin", False).CurrentSite.GetClientByCode("TJ143A")
            Assert.Equal(1, again.CreditNoteCount)
            Assert.Equal(4D, CDec(again.GetAllCurrentCreditNote()(0)("Tax")))
        Finally
            Remove("J143")
        End Try
    End Sub
    <Fact>
    Public Sub J127_EnquiryFindsTheClientsChargeAndDeletesIt()
        Dim theSystem As OTIISSystem = Setup("J127")
        Try
            Dim site As Site = theSystem.CurrentSite
            Dim day As Date = site.GetOpenPeriod.EndDate
            site.AddTransaction(site.GetAvailableItemByCode("J127"), site.GetClientByCode("TJ127A"), 1, 30D, day, "Copy", "", "")
            theSystem.SaveChanges()
            ' after the save the main window reloads the data; then, as frmSelectTransaction: filter
            ' by client and dates, Delete, and File > Save
            Assert.True(theSystem.RefreshAfterSave)
            theSystem = New OTIISSystem("admin", "admin", False)
            Dim v As DataView = theSystem.CurrentSite.GetAllCurrentTransactions("TJ127A", day.AddDays(-1), day)
            Assert.Equal(1, v.Count)
            Dim t As New Transaction(CType(v(0).Row, OTIISDBLib.OTIISDataSet.tblCurrentTransactionRow))
            Assert.False(t.IsTravellingTransaction)
            t.Delete()
            theSystem.SaveChanges()
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblCurrentTransaction WHERE ClientCode='TJ127A'")))
        Finally
            Remove("J127")
        End Try
    End Sub

    <Fact>
    Public Sub J135_RefundIsANegativeReceiptRaisingTheBalance()
        Dim theSystem As OTIISSystem = Setup("J135")
        Try
            Dim c As Client = theSystem.CurrentSite.GetClientByCode("TJ135A")
            Dim period As AccountPeriod = theSystem.CurrentSite.GetOpenPeriod
            ' as frmRefundReceipt's OK button (cheque, no service charge)
            c.AddNegativeReceipt(period, period.EndDate, -25D, "Refund", OTIISPaymentMethod.PDS, OutStandingType.Current, 0D)
            theSystem.SaveChanges()
            Dim again As Client = New OTIISSystem("admin", "admin", False).CurrentSite.GetClientByCode("TJ135A")
            Assert.Equal(25D, again.GetCurrentOutStandingBalance)
            Assert.Equal(-25D, CDec(Scalar("SELECT AmountPaid FROM tblReceipt WHERE ClientCode='TJ135A'")))
        Finally
            Remove("J135")
        End Try
    End Sub

    <Fact>
    Public Sub J145_J146_J147_DepositBilledHeldAndRefunded()
        Setup("J145")
        Try
            ' a deposit of 400 paid and held
            Scalar("INSERT INTO tblSecurityDeposit (ClientID, ClientCode, ItemID, ItemCode, SiteID, BilledAmt, DatePaid, AmtHeld, PeriodCode, BillingDate, DateCreated, Createdby, LastUpdated, Updatedby) " &
                   "SELECT ClientID, ClientCode, 'J145', 'J145', 'SYD01', 400, NOW(), 400, DATE_FORMAT(NOW(), '%Y%m'), NOW(), NOW(), 'admin', NOW(), 'admin' FROM tblClient WHERE ClientCode='TJ145A'")
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim c As Client = theSystem.CurrentSite.GetClientByCode("TJ145A")
            Dim item As AvailableItem = theSystem.CurrentSite.GetAvailableItemByCode("J145")
            Dim day As Date = theSystem.CurrentSite.GetOpenPeriod.EndDate
            ' frmSelectDepositBilled's add, then frmManageDepositAmt's refund
            c.AddDepositBilled(item, 500D, day, "Deposit")
            Assert.Equal(500D, c.CurrentUnpaidDeposit)
            c.AddDepositRefund(item, 100D, day, "Refund")
            theSystem.SaveChanges()
            Dim again As New OTIISSystem("admin", "admin", False)
            Assert.Equal(500D, CDec(Scalar("SELECT OwingAmt FROM tblDepositBilled WHERE ClientCode='TJ145A'")))
            Assert.Equal(300D, again.CurrentSite.GetClientByCode("TJ145A").CurrentSecurityDepositHeld)
            ' View Security Deposit Held lists both movements
            Dim v As SecurityDepositHeldView = again.CurrentSite.GetSecurityDepositHeldView
            Assert.Equal(300D, v.TotalAmount)
        Finally
            Remove("J145")
        End Try
    End Sub

    <Fact>
    Public Sub J144_LoyaltyCreditTurnedIntoACreditNoteIsUsedUp()
        Setup("J144")
        Try
            Scalar("UPDATE tblItemMaster SET ItemType=@p0 WHERE ItemID='J144'", CInt(OTIISItemType.Suite))
            Scalar("UPDATE tblClient SET LoyaltyCredit=50 WHERE ClientCode='TJ144A'")
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim c As Client = theSystem.CurrentSite.GetClientByCode("TJ144A")
            ' as frmTransferLoyaltyCredit's OK button: the whole credit, on the site's suite item
            c.AddCreditNote(theSystem.CurrentSite.GetAvailableItemByType(OTIISItemType.Suite), theSystem.CurrentSite.GetOpenPeriod.EndDate, 50D, 55D, 0D, 0D, 0D, "Loyalty", 50D)
            theSystem.SaveChanges()
            Assert.Equal(0D, CDec(Scalar("SELECT LoyaltyCredit FROM tblClient WHERE ClientCode='TJ144A'")))
            Assert.Equal(50D, CDec(Scalar("SELECT LoyaltyCredit FROM tblCreditNote WHERE ClientCode='TJ144A'")))
        Finally
            Remove("J144")
        End Try
    End Sub
    <Fact>
    Public Sub J126_BatchChargeAddsOneChargePerClient()
        Dim theSystem As OTIISSystem = Setup("J126")
        Try
            Dim site As Site = theSystem.CurrentSite
            Dim c As Client = site.GetClientByCode("TJ126A")
            ' as frmBatchTransactionEntry: one AddTransaction per client picked
            For Each id As String In New String() {c.ClientID}
                site.AddTransaction(site.GetAvailableItemByCode("J126"), site.GetClient(id), 3, 10D, site.GetOpenPeriod.EndDate, "Batch", "B1")
            Next
            theSystem.SaveChanges()
            Assert.Equal(30D, CDec(Scalar("SELECT BillingAmount FROM tblCurrentTransaction WHERE ClientCode='TJ126A' AND ReferenceNo='B1'")))
        Finally
            Remove("J126")
        End Try
    End Sub
    <Fact>
    Public Sub J148_ClientBilledMoreThanItsDepositIsProposedAndBilledTheIncrease()
        Dim open As AccountPeriod = Setup("J148").CurrentSite.GetOpenPeriod
        Dim id As Object = Scalar("SELECT ClientID FROM tblClient WHERE ClientCode='TJ148A'")
        Try
            Scalar("UPDATE tblItemMaster SET ItemType=@p0 WHERE ItemID='J148'", CInt(OTIISItemType.Deposit))
            ' invoices of 300 in each of the three periods before the open one, no deposit held
            For k As Integer = 1 To 3
                Scalar("INSERT INTO tblInvoice (InvoiceNo, ClientID, PeriodCode, SiteID, SubTotal, Tax, GrandTotal, BalanceRemaining, LoyaltyCredit, BalanceForwarded, LessReceipt, InvoiceDate, BalanceForwardTo, WithHeldTax, DepositBilled, Createdby, DateCreated, Journal, DepositRepaid, ReceiptFromDeposit, DepositHeld) " &
                       "VALUES (@p0, @p1, @p2, 'SYD01', 300, 0, 300, 0, 0, 0, 0, NOW(), 0, 0, 0, 'admin', NOW(), 0, 0, 0, 0)", "TJ148A-" & k, id, open.GetPreviousPeriod(k).PeriodCode)
            Next
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            ' as frmSelectDepositIncrease: the list, tick the client, Apply All, File > Save
            Dim v As DepositIncreaseView = theSystem.CurrentSite.GetDepositIncreaseView
            v.RowFilter = "ClientCode='TJ148A'"
            Assert.Equal(1, v.Count)
            Assert.Equal(300D, CDec(v(0)("ProposedAmt")))
            v(0)("Bill") = True
            v.UpdateChanges("")
            theSystem.SaveChanges()
            Assert.Equal(300D, CDec(Scalar("SELECT BilledAmt FROM tblDepositBilled WHERE ClientCode='TJ148A'")))
        Finally
            Scalar("DELETE FROM tblInvoice WHERE ClientID=@p0", id)
            Remove("J148")
        End Try
    End Sub
    <Fact>
    Public Sub J139_CardPaymentIsQueuedAndNotApproved()
        Setup("J139")
        Try
            Scalar("INSERT INTO tblCreditCard (CardTypeID, Name) VALUES (9139, 'Test card')")
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim card As CreditCardType = theSystem.CreditCards.Cast(Of CreditCardType).First(Function(k) k.CardTypeID = 9139)
            ' as frmCreditCardPayment's OK button: no payment processor answers, so it stays unpaid
            Dim cp As CreditCardPaymentResult = theSystem.CurrentSite.GetClientByCode("TJ139A").MakeCreditCardPayment(card, "4111111111111111", "Ann Lee", "123", "30", "12", 20D)
            Assert.NotEqual(CreditCardPaymentResultType.Success, cp.ResultCode)
            Assert.Equal(20D, CDec(Scalar("SELECT PaymentAmount FROM tblCreditCardPayment WHERE OrderNumber=@p0", cp.OrderNumber)))
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblReceipt WHERE ClientCode='TJ139A'")))
        Finally
            Scalar("DELETE FROM tblCreditCardPaymentQueue WHERE OrderNumber IN (SELECT OrderNumber FROM tblCreditCardPayment WHERE ClientCode='TJ139A')")
            Scalar("DELETE FROM tblCreditCardPayment WHERE ClientCode='TJ139A'")
            Scalar("DELETE FROM tblCreditCard WHERE CardTypeID=9139")
            Remove("J139")
        End Try
    End Sub
End Class
