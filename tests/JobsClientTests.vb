Imports System.Data.SqlClient
Imports OTIISSystemLib

''' Jobs J081-J092 (clients and addresses) through the calls the client's forms make, against the
''' database the test run starts (setup user admin / admin, site SYD01).
Public Class JobsClientTests
    ''' <summary>
    ''' Connection string for the direct SQL in Scalar. The tests use it to set up rows and to check
    ''' what the library stored, without going through the library.
    ''' </summary>
    Private Shared ReadOnly Conn As String = Configuration.ConfigurationManager.AppSettings("ConnectionString")
    ' Read before the first web-service client exists (see DocGenLibTests); DocGenLib keeps it.
    Private Shared ReadOnly DocGenUrl As String = DocGenLib.DocGenSystem.DocGenWebServiceURL
    ''' <summary>
    ''' Base address of the payment gateway service; the card test appends "approve" to it.
    ''' </summary>
    Private Shared ReadOnly Gateway As String = Configuration.ConfigurationManager.AppSettings("PaymentGatewayService")

    Private Shared Function Scalar(ByVal Sql As String, ByVal ParamArray Values As Object()) As Object
        Using cn As New SqlConnection(Conn), cmd As New SqlCommand(Sql, cn)
            For i As Integer = 0 To Values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Deletes a client and the rows that refer to it by ClientID. tblClient comes last in the
    ''' list, after every table keyed on the client. An unknown code returns at once.
    ''' </summary>
    Private Shared Sub Remove(ByVal ClientCode As String)
        Dim id As Object = Scalar("SELECT ClientID FROM tblClient WHERE ClientCode=@p0", ClientCode)
        If id Is Nothing Then Return
        For Each t As String In New String() {"tblVirtualOfficeAllocation", "tblVirtualSalesActive", "tblVirtualPackageCount", "tblCurrentTransaction", "tblLease", "tblActiveSuite", "tblDepositBilled", "tblClientTaxNumber", "tblClientCredential", "tblVCLSContact", "tblContact", "tblAddress", "tblClient"}
            ' Only the table name is concatenated, and it comes from the fixed list above; the
            ' ClientID is bound as a parameter.
            Scalar("DELETE FROM " & t & " WHERE ClientID=@p0", id)
        Next
    End Sub

    ''' Items of SYD01 (item code, item type, monthly price, ...) in their own invoice group, activity (Code) and tax, as the Tools item screens make them.
    Private Shared Sub AddItems(ByVal Code As String, ByVal Tax As Integer, ByVal ParamArray Items As Object())
        ' Clears any rows left by an earlier failed run first, so the inserts below do not collide
        ' with existing keys.
        RemoveItems(Code, Tax)
        ' The same Code serves as invoice group ID and name, and as activity group ID and Code,
        ' with the activity linked to that invoice group.
        Scalar("INSERT INTO tblInvoiceGroup (InvoiceID, InvoiceGroup, Description) VALUES (@p0, @p0, 'Test')", Code)
        Scalar("INSERT INTO tblActivityGroup (ActivityID, Code, Description, InvoiceID) VALUES (@p0, @p0, 'Test', @p0)", Code)
        ' The tax code is registered for AU with a 10 rate effective since the start of 2000, so
        ' it applies to any test date.
        Scalar("INSERT INTO tblTax (TaxCode, Name, CountryCode, TaxLevel) VALUES (@p0, 'GST', 'AU', 1)", Tax)
        Scalar("INSERT INTO tblTaxRate (TaxRate, DateEffective, Mutiphier, CountryCode, TaxLevel, TaxCode) VALUES (10, '2000-01-01', 1, 'AU', 1, @p0)", Tax)
        ' Items come in triples of item code, item type and base price. For example "TJ82V", 4,
        ' 200 makes item TJ82V of type 4 priced 200. A count that is not a multiple of three runs
        ' past the array's end.
        For i As Integer = 0 To Items.Length - 1 Step 3
            Scalar("INSERT INTO tblItemMaster (ItemID, ItemCode, ItemName, ActivityID, ChargeType, ItemType, Discount, TaskTimer, LoyaltyCredit) VALUES (@p0, @p0, @p0, @p1, 1, @p2, 0, 0, 0)", Items(i), Code, Items(i + 1))
            Scalar("INSERT INTO tblItemPrice (ItemID, CountryCode, BasePrice, TaxCode, ChargeUnit, LoyaltyCreditRate) VALUES (@p0, 'AU', @p1, @p2, 3, 0)", Items(i), Items(i + 2), Tax)
            ' Each item is made available at SYD01 for AU, which is where the site-level item
            ' lookups search.
            Scalar("INSERT INTO tblAvailableItem (ItemID, CountryCode, SiteID) VALUES (@p0, 'AU', 'SYD01')", Items(i))
        Next
    End Sub

    ''' <summary>
    ''' Dependent rows go first, found through the items of the activity. Then come the items
    ''' themselves, the activity and invoice groups, and the tax rate before its tax.
    ''' </summary>
    Private Shared Sub RemoveItems(ByVal Code As String, ByVal Tax As Integer)
        For Each t As String In New String() {"tblProposalItem", "tblSiteSetUpFee", "tblAvailableItem", "tblItemPrice"}
            Scalar("DELETE FROM " & t & " WHERE ItemID IN (SELECT ItemID FROM tblItemMaster WHERE ActivityID=@p0)", Code)
        Next
        Scalar("DELETE FROM tblItemMaster WHERE ActivityID=@p0", Code)
        Scalar("DELETE FROM tblActivityGroup WHERE ActivityID=@p0", Code) : Scalar("DELETE FROM tblInvoiceGroup WHERE InvoiceID=@p0", Code)
        Scalar("DELETE FROM tblTaxRate WHERE TaxCode=@p0", Tax) : Scalar("DELETE FROM tblTax WHERE TaxCode=@p0", Tax)
    End Sub

    ''' As frmClient's OK button: new client, its primary contact and address, then File > Save.
    Private Shared Function AddClient(ByVal theSystem As OTIISSystem, ByVal Code As String) As Client
        ' The client gets its fields before AddClient puts it into the site. The contact and
        ' address are added after that. A single SaveChanges then writes the client, contact and
        ' address together.
        Dim c As Client = theSystem.CurrentSite.GetNewClientObject(Code)
        c.CompanyName = "Test " & Code
        c.DefaultLanguage = theSystem.Languages(0)
        c.ClientType = theSystem.GetClientType(0)
        theSystem.CurrentSite.AddClient(c)
        Dim k As Contact = c.GetNewContactObject
        k.Firstname = "Ann"
        k.Lastname = "Lee"
        c.AddContact(k)
        ' The last argument is the post code, "2000", which the J081 test reads back.
        c.AddPrimaryAddress("1 George St", "Sydney", "", "", "", "", "2000")
        theSystem.SaveChanges()
        Return c
    End Function

    <Fact>
    Public Sub J081_AddedClientIsFoundAfterSaveAndRefreshAndItsCodeIsRefusedAgain()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        ' Removes any client left from an earlier failed run before adding the same code again.
        Remove("TJ081A")
        Try
            AddClient(theSystem, "TJ081A")
            ' Refresh reloads SYD01 from the database, so the lookup below reads stored values
            ' rather than the object just built.
            theSystem.Refresh("SYD01", True)
            Dim c As Client = theSystem.CurrentSite.GetClientByCode("TJ081A")
            Assert.Equal("Test TJ081A", c.CompanyName)
            Assert.Equal("Ann", c.GetPrimaryContact.Firstname)
            Assert.Equal("2000", c.PrimaryAddress.PostCode)
            Assert.True(theSystem.CurrentSite.IsClientExisting("TJ081A"))
            ' Exactly one contact row, so the save wrote the primary contact once.
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblContact k JOIN tblClient c ON c.ClientID=k.ClientID WHERE c.ClientCode=@p0", "TJ081A")))
        Finally
            Remove("TJ081A")
        End Try
    End Sub

    <Fact>
    Public Sub J086_ArchivingAClientWithNothingActiveIsSaved()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Remove("TJ086A")
        Try
            AddClient(theSystem, "TJ086A")
            Dim v As ArchiveClientView = theSystem.CurrentSite.GetArchivedClientList
            ' ShowOnlyTerminated is turned off so that a client that is not yet terminated can be
            ' found and archived. Criteria only takes effect after RefreshFilter.
            v.ShowOnlyTerminated = False
            v.Criteria = "TJ086A"
            v.RefreshFilter()
            Assert.Equal(1, v.Count)
            Dim c As Client = v.GetClient(0)
            ' A client with no active suite or extension is the case this test archives.
            Assert.Equal(0, c.ActiveSuiteCount)
            Assert.Equal(0, c.ActiveExtensionCount)
            ' Setting the view's Terminated cell marks the view changed. UpdateChanges writes it
            ' on its own, without SaveChanges.
            v.Item(0)("Terminated") = True
            Assert.True(v.HasChanges)
            v.UpdateChanges()
            Assert.True(CBool(Scalar("SELECT Terminated FROM tblClient WHERE ClientCode=@p0", "TJ086A")))
        Finally
            Remove("TJ086A")
        End Try
    End Sub

    <Fact>
    Public Sub J091_J092_EditedAddressIsSavedAndExported()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Remove("TJ091A")
        Dim file As String = IO.Path.GetTempFileName()
        Try
            Dim c As Client = AddClient(theSystem, "TJ091A")
            ' The address is edited on the client object already saved. A second SaveChanges
            ' writes it as an update.
            c.PrimaryAddress.AddressLine1 = "9 Pitt St"
            theSystem.SaveChanges()
            Assert.Equal("9 Pitt St", CStr(Scalar("SELECT a.AddressLine1 FROM tblAddress a JOIN tblClient c ON c.ClientID=a.ClientID WHERE c.ClientCode=@p0", "TJ091A")))
            ' Tab is used as the delimiter. The assertion wraps the value in tabs so that "9 Pitt
            ' St" must be a whole field of the export.
            theSystem.CurrentSite.GenerateAddressMasterFile(file, vbTab)
            Assert.Contains(vbTab & "9 Pitt St" & vbTab, IO.File.ReadAllText(file))
        Finally
            Remove("TJ091A")
            ' GetTempFileName creates the file, so it is deleted here whether or not the test
            ' passed.
            IO.File.Delete(file)
        End Try
    End Sub

    ''' As frmClientSetUpWizard.FiniliseWizard for a client without suite, extension or hot desk,
    ''' twice, then File > Save.
    <Fact>
    Public Sub J082_WizardClientsWithContactCredentialAndAddressAreSaved()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Dim codes As String() = {"TJ082A", "TJ082B"}
        For Each code As String In codes
            Remove(code)
        Next
        Try
            For Each code As String In codes
                Dim c As Client = theSystem.CurrentSite.GetNewClientObject(code)
                c.CompanyName = "Wizard " & code
                c.AltCompanyName = c.CompanyName
                c.DefaultLanguage = theSystem.Languages(0)
                ' Client type index 1, where AddClient uses index 0.
                c.ClientType = theSystem.GetClientType(1)
                theSystem.CurrentSite.AddClient(c)
                Dim k As Contact = c.GetNewContactObject()
                k.Firstname = "Wiz"
                k.Email = code.ToLower & "@example.test"
                c.AddContact(k)
                ' Called after AddContact, since it takes the contact number the client has just
                ' assigned. It writes the username that is checked in tblClientCredential.
                Contact.AssociateUserNameWithContact(c.ClientID, k.ContactNo, code.ToLower, k.Email)
                c.AddPrimaryAddress("2 Pitt St", "", "", "", "", "", "2000")
                ' Runs after each client, as the wizard does on each finish. The clients are then
                ' written by one SaveChanges for both.
                theSystem.CurrentSite.ProcessVirtualOfficePackageCount()
            Next
            theSystem.SaveChanges()
            ' Reloading SYD01 makes the checks below read what was stored.
            theSystem.Refresh("SYD01", True)
            For Each code As String In codes
                Dim c As Client = theSystem.CurrentSite.GetClientByCode(code)
                Assert.Equal("Wizard " & code, c.CompanyName)
                Assert.Equal("Wiz", c.GetPrimaryContact.Firstname)
                Assert.Equal(code.ToLower, CStr(Scalar("SELECT Username FROM tblClientCredential WHERE ClientID=@p0", c.ClientID)))
            Next
        Finally
            For Each code As String In codes
                ' Credentials are also deleted by username, which clears rows whose client was
                ' already removed in an earlier run.
                Scalar("DELETE FROM tblClientCredential WHERE Username=@p0", code.ToLower)
                Remove(code)
            Next
        End Try
    End Sub

    ''' As frmClient's OK button on an opened client (the note, tax number and rate it leaves editable)
    ''' and frmContact's OK button for its primary contact, then File > Save.
    <Fact>
    Public Sub J081_EditedClientAndItsContactAreSaved()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Remove("TJ081B")
        Try
            Dim c As Client = AddClient(theSystem, "TJ081B")
            ' Several fields of a saved client and its primary contact are edited and then written
            ' together by one SaveChanges.
            c.ScratchPad = "Edited"
            c.TaxNumber = "TAX-081"
            c.AffinityRate = 5
            c.GetPrimaryContact.ContactMobile = "0411 081 081"
            c.GetPrimaryContact.PositionTitle = "Director"
            theSystem.SaveChanges()
            Assert.Equal("Edited", CStr(Scalar("SELECT ScratchPad FROM tblClient WHERE ClientCode=@p0", "TJ081B")))
            ' The tax number is stored in tblClientTaxNumber as TaxFileNumber, not on the client
            ' row.
            Assert.Equal("TAX-081", CStr(Scalar("SELECT TaxFileNumber FROM tblClientTaxNumber WHERE ClientID=@p0", c.ClientID)))
            Assert.Equal("Director", CStr(Scalar("SELECT PositionTitle FROM tblContact WHERE ClientID=@p0", c.ClientID)))
            ' The mobile number is checked after a reload, through the object model rather than
            ' SQL.
            theSystem.Refresh("SYD01", True)
            Assert.Equal("0411 081 081", theSystem.CurrentSite.GetClientByCode("TJ081B").GetPrimaryContact.ContactMobile)
        Finally
            Remove("TJ081B")
        End Try
    End Sub

    ''' As frmClientSetUpWizard.FiniliseWizard driven twice: a virtual client (membership at half price
    ''' for two months, virtual sales, set-up fee) and an office client (suite lease from a mid-month
    ''' start, deposit), each followed by File > Save (the second updates the package count).
    <Fact>
    Public Sub J082_J090_WizardVirtualAndOfficeClientsAreSavedWithMembershipLeaseAndDeposit()
        ' The same cleanup runs before the test and in Finally: both clients, suite 828, then the
        ' TJ82 items and tax 882.
        Dim Clean = Sub()
                        Remove("TJ082V") : Remove("TJ082O")
                        Scalar("DELETE FROM tblSuite WHERE SiteID='SYD01' AND SuiteNo=828")
                        RemoveItems("TJ82", 882)
                    End Sub
        Clean()
        Try
            ' Four items: TJ82V (type 4, 200), TJ82F (type 6, 99), TJ82D (type 5, 0) and TJ82S
            ' (type 1, 1000).
            AddItems("TJ82", 882, "TJ82V", 4, 200, "TJ82F", 6, 99, "TJ82D", 5, 0, "TJ82S", 1, 1000)
            ' TJ82F becomes SYD01's set-up fee of type 1. The set-up fee lookup further down
            ' returns it, and its price of 99 is the billed amount checked at the end.
            Scalar("INSERT INTO tblSiteSetUpFee (SiteID, ItemID, SetUpTypeID) VALUES ('SYD01', 'TJ82F', 1)")
            ' The system is built only after the items and fee exist, and the site-level lookups
            ' below go through it.
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim Site As Site = theSystem.CurrentSite
            ' The suite is saved on its own first, before any lease refers to it.
            Dim s As Suite = Site.AddSuite("828", "Suite J082", 1000D, 1100D, 0D, True)
            theSystem.SaveChanges()
            ' Start is the 15th of the current month, a mid-month start.
            Dim start As Date = New Date(Today.Year, Today.Month, 15)
            For Each code As String In New String() {"TJ082V", "TJ082O"}
                Dim c As Client = Site.GetNewClientObject(code)
                c.CompanyName = "Wizard " & code
                c.AltCompanyName = c.CompanyName
                c.DefaultLanguage = theSystem.Languages(0)
                ' The virtual client takes client type 1 and the office client type 0.
                c.ClientType = theSystem.GetClientType(If(code = "TJ082V", 1, 0))
                Site.AddClient(c)
                c.ActivatePaymentOption = False
                Dim k As Contact = c.GetNewContactObject()
                k.Firstname = "Wiz"
                k.Email = code.ToLower & "@example.test"
                c.AddContact(k)
                Contact.AssociateUserNameWithContact(c.ClientID, k.ContactNo, code.ToLower, k.Email)
                c.AddPrimaryAddress("2 Pitt St", "", "", "", "", "", "2000")
                If code = "TJ082V" Then
                    Dim vo As AvailableItem = Site.GetAvailableItem("TJ82V")
                    ' Three allocations are made: the first month, the second month at the same
                    ' half price, and full price with no end. With a start on the 15th of month M,
                    ' the second runs from the 15th of M+1 to the 14th of M+2 and the third from
                    ' the 15th of M+2. The check counts three rows.
                    c.CreateFirstMonthVirtualMemberShip(vo, start, 100D, 200D, "Half Price for First 2 Month")
                    c.CreateVirtualMemberShip(vo, start.AddMonths(1), start.AddMonths(2).AddDays(-1), 100D, 200D, "Half Price for First 2 Month", False)
                    c.CreateVirtualMemberShip(vo, start.AddMonths(2), 200D, 200D, "", False)
                    c.AddNewVirtualSales(vo, 1, start)
                    Dim fee As AvailableItem = Site.GetSetUpFeeItem(OTIISSetUpFeeType.VirtualOfficeSetUpFee)
                    ' The fee's CurrentPrice(0) is TJ82F's 99, the BillingAmount checked later.
                    Site.AddTransaction(fee, c, 1, fee.CurrentPrice(0), start, "Set up fee", "")
                Else
                    ' The first-month lease and the following lease both end the day before six
                    ' months from start. The check expects two lease rows for suite 828.
                    c.CreateFirstMonthLease(s, start, 1100D, 1100D, start.AddMonths(6).AddDays(-1))
                    c.CreateNewlease(s, start.AddMonths(1), 1100D, 1100D, start.AddMonths(6).AddDays(-1), "")
                    c.AddDepositBilled(Site.GetAvailableItem("TJ82D"), 1100D, start, "")
                End If
                ' Each client is saved right after its wizard steps, so the second save runs after
                ' the package count has been reprocessed again.
                Site.ProcessVirtualOfficePackageCount()
                theSystem.SaveChanges()
            Next
            Dim v As String = Site.GetClientByCode("TJ082V").ClientID, o As String = Site.GetClientByCode("TJ082O").ClientID
            ' Three allocations for the virtual client, as created above.
            Assert.Equal(3, CInt(Scalar("SELECT COUNT(*) FROM tblVirtualOfficeAllocation WHERE ClientID=@p0", v)))
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblVirtualSalesActive WHERE ClientID=@p0", v)))
            Assert.Equal(99D, CDec(Scalar("SELECT BillingAmount FROM tblCurrentTransaction WHERE ClientID=@p0", v)))
            Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM tblLease WHERE ClientID=@p0 AND SuiteNo=828", o)))
            ' Suite 828 is active for the office client only.
            Assert.Equal(o, CStr(Scalar("SELECT ClientID FROM tblActiveSuite WHERE SuiteNo=828 AND SiteID='SYD01'")))
            Assert.Equal(1100D, CDec(Scalar("SELECT BilledAmt FROM tblDepositBilled WHERE ClientID=@p0", o)))
            Assert.Equal("tj082o", CStr(Scalar("SELECT Username FROM tblClientCredential WHERE ClientID=@p0", o)))
            ' J090: View Contact (VCLS) finds the new contact's credential and its entry in the contact list
            Dim cred As ClientCredentialView = New OTIISSystem("admin", "admin", False).SearchClientCredential("tj082o")
            Assert.Equal(1, cred.Count)
            Assert.NotNull(cred.GetContact(0).MyVCLSContact)
        Finally
            Clean()
        End Try
    End Sub

    ''' As frmSelectWebEnquiry: the internet leads of a domain of the site's country in a date range, searched by name.
    <Fact>
    Public Sub J078_InternetLeadOfTheDomainIsListedAndFound()
        ' Removes this test's enquiry and domain before setup, enquiries before their domain.
        Scalar("DELETE FROM tblWebEnquiry WHERE DomainCode='78'") : Scalar("DELETE FROM tblWebDomain WHERE DomainCode='78'")
        Try
            Scalar("INSERT INTO tblWebDomain (DomainCode, URL, CountryCode, Active) VALUES ('78', 'www.j078.test', 'AU', 1)")
            ' DateCreated is now, so the enquiry falls inside the yesterday-to-today range
            ' searched below.
            Scalar("INSERT INTO tblWebEnquiry (Firstname, Lastname, CompanyName, PhoneNo, Email, EnquiryTypeID, DomainCode, DateCreated, Comments) VALUES ('Lee', 'Lead', 'Lead J078', '0290007801', 'lee@j078.test', '1', '78', @p0, 'Need an office')", Date.Now)
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            ' The domain list is read when the system is built, so the system is created after the
            ' insert.
            Assert.Contains(theSystem.WebDomains, Function(d) d.URL = "www.j078.test" AndAlso d.CountryCode = "AU")
            ' The domain is stored as the text '78' but passed here as the number 78. The last
            ' argument is the name searched.
            Dim v As DataView = theSystem.GetAllWebEnquiry(78, Today.AddDays(-1), Today, Nothing, "Lead J078")
            Assert.Equal(1, v.Count)
            Assert.Equal("lee@j078.test", CStr(v(0)("Email")))
            ' A name that matches nothing returns no rows, so the name filter really applies.
            Assert.Equal(0, theSystem.GetAllWebEnquiry(78, Today.AddDays(-1), Today, Nothing, "Nobody").Count)
        Finally
            Scalar("DELETE FROM tblWebEnquiry WHERE DomainCode='78'") : Scalar("DELETE FROM tblWebDomain WHERE DomainCode='78'")
        End Try
    End Sub

    ''' As frmSelectDeliveryOption's Apply (Email and Itemised ticked) and frmSelectClient's mark-up grid, then File > Save.
    <Fact>
    Public Sub J085_J087_DeliveryOptionAndMarkUpTickAreSaved()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Remove("TJ085A")
        Try
            Dim c As Client = AddClient(theSystem, "TJ085A")
            ' The delivery option list is filtered to the one client.
            Dim d As DeliveryOptionView = theSystem.CurrentSite.GetAllDeliveryOptinos()
            d.SetRowFilter("TJ085A")
            Assert.Equal(1, d.Count)
            ' The view's edit is written by UpdateChanges. The mark-up tick below is written
            ' instead by SaveChanges.
            d(0)("Email") = True
            d(0)("Itemised") = True
            Assert.True(d.HasChanges)
            d.UpdateChanges()
            Dim m As DataView = theSystem.CurrentSite.GetAllClientList("ClientCode Like 'TJ085A%'")
            ' The view is made editable before its row is changed; DataView refuses edits while
            ' AllowEdit is False.
            m.AllowEdit = True
            m(0)("AcceptMarkUp") = True
            theSystem.SaveChanges()
            ' One option row for the client, joined to the method named 'Email' and flagged
            ' itemised.
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblDeliveryOption o JOIN tblDeliveryMethod m ON m.DeliveryCode=o.DeliveryCode WHERE o.ClientID=@p0 AND m.Name='Email' AND o.Itemised=1", c.ClientID)))
            Assert.True(CBool(Scalar("SELECT AcceptMarkUp FROM tblClient WHERE ClientID=@p0", c.ClientID)))
        Finally
            ' tblDeliveryOption is not in Remove's list, so the client's options are deleted
            ' before it.
            Scalar("DELETE FROM tblDeliveryOption WHERE ClientID=(SELECT ClientID FROM tblClient WHERE ClientCode='TJ085A')")
            Remove("TJ085A")
        End Try
    End Sub

    ''' As frmTerminateClient's OK (release the suites: Yes, terminate: Yes) for a client with a suite lease, then File > Save.
    <Fact>
    Public Sub J083_TerminationEndsTheLeaseAndReleasesTheSuite()
        Remove("TJ083A")
        Scalar("DELETE FROM tblSuite WHERE SiteID='SYD01' AND SuiteNo=883")
        Try
            AddItems("TJ83", 883, "TJ83S", 1, 1000)
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim c As Client = AddClient(theSystem, "TJ083A")
            Dim s As Suite = theSystem.CurrentSite.AddSuite("883", "Suite J083", 1000D, 1000D, 0D, True)
            ' The lease starts on the 1st of this month and runs six months.
            Dim start As Date = New Date(Today.Year, Today.Month, 1)
            c.CreateNewlease(s, start, 1000D, 1000D, start.AddMonths(6), "")
            theSystem.SaveChanges()
            ' A new system reloads the saved client and lease before the termination.
            theSystem = New OTIISSystem("admin", "admin", False)
            c = theSystem.CurrentSite.GetClientByCode("TJ083A")
            ' The last day of the month after start: with a start on the 1st of month M, ends is
            ' the last day of M+1.
            Dim ends As Date = start.AddMonths(2).AddDays(-1)
            ' Suites are released first and recurring allocations terminated after, both at the
            ' same end date. One SaveChanges writes both.
            c.ReleaseAllActiveSuites(ends)
            c.TerminateRecurringAllocation(ends, Today)
            theSystem.SaveChanges()
            ' The lease's end date is set to ends, and suite 883 has no active row left.
            Assert.Equal(ends, CDate(Scalar("SELECT EndDate FROM tblLease WHERE ClientID=@p0 AND SuiteNo=883", c.ClientID)))
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblActiveSuite WHERE SuiteNo=883 AND SiteID='SYD01'")))
        Finally
            Remove("TJ083A")
            Scalar("DELETE FROM tblSuite WHERE SiteID='SYD01' AND SuiteNo=883")
            RemoveItems("TJ83", 883)
        End Try
    End Sub

    ''' As frmSelectOpportunity (list of the site, virtual type) and frmSelectExtensionFreeTrials, for an
    ''' opportunity made on the web site with a free-trial extension.
    <Fact>
    Public Sub J076_J079_OpportunityAndItsFreeTrialAreListed()
        ' Free-trial rows in the other database are deleted before the prospect they belong to.
        Dim Clean = Sub()
                        Scalar("DELETE FROM [TELTELIN_WEB].dbo.tblExtensionFreeTrialClient WHERE ExtensionNo='8076'")
                        Scalar("DELETE FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj076.ann'")
                    End Sub
        Clean()
        Try
            ' The prospect has ClientTypeID 2. The search finds it as VIRTUAL_OFFICE and not as
            ' SERVICED_OFFICE.
            Scalar("INSERT INTO [TELTELIN_WEB].dbo.tblProspectClient (CompanyName, AltCompanyName, FirstName, LastName, Email, Username, SiteID, LanguageID, DateCreated, ClientTypeID, Status) VALUES ('Test J076', 'Test J076', 'Ann', 'Lee', 'ann@j076.test', 'tj076.ann', 'SYD01', 1, @p0, 2, 1)", Date.Now)
            ' ProspectID is assigned by the database, so it is read back by the unique username.
            Dim id As Integer = CInt(Scalar("SELECT ProspectID FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj076.ann'"))
            ' The free trial is linked to the prospect by ProspectID and expires 14 days from
            ' today.
            Scalar("INSERT INTO [TELTELIN_WEB].dbo.tblExtensionFreeTrialClient (ProspectID, ExtensionNo, SiteID, StatusID, DateExpired, DateCreated) VALUES (@p0, '8076', 'SYD01', 1, @p1, @p2)", id, Today.AddDays(14), Date.Now)
            Dim Site As Site = New OTIISSystem("admin", "admin", False).CurrentSite
            Dim v As ProspectView = Site.GetAllProspects("Test J076", Today.AddDays(-1), Today.AddDays(1), OTIISEnquiryType.VIRTUAL_OFFICE)
            Assert.Equal(1, v.Count)
            Assert.Equal("tj076.ann", CStr(v(0)("Username")))
            Assert.Equal(0, Site.GetAllProspects("Test J076", Today.AddDays(-1), Today.AddDays(1), OTIISEnquiryType.SERVICED_OFFICE).Count)
            Dim t As DataView = Site.GetAllExtensionFreeTrials()
            ' Other prospects' free trials may be listed, so the view is narrowed to this prospect
            ' before row 0 is read.
            t.RowFilter = "ProspectID=" & id
            Assert.Equal("8076", CStr(t(0)("ExtensionNo")))
        Finally
            Clean()
        End Try
    End Sub

    ''' As View Opportunities, Select: frmProspect's ShowEdit, the company name changed and the details
    ''' saved (UpdateProspect): the name typed is stored.
    <Fact>
    Public Sub J076_EditedOpportunityIsSavedWithTheNameTyped()
        Dim Clean = Sub() Scalar("DELETE FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj076.edit'")
        Clean()
        Try
            Scalar("INSERT INTO [TELTELIN_WEB].dbo.tblProspectClient (CompanyName, AltCompanyName, FirstName, LastName, Email, Username, SiteID, LanguageID, DateCreated, ClientTypeID, Status) VALUES ('Test J076e', 'Test J076e', 'Ann', 'Lee', 'ann@j076.test', 'tj076.edit', 'SYD01', 1, @p0, 2, 1)", Date.Now)
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            ' Puts this system into the forms assembly's non-public shared _theSystem, which the
            ' forms read instead of building their own.
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Dim v As ProspectView = theSystem.CurrentSite.GetAllProspects("Test J076e", Today.AddDays(-1), Today.AddDays(1), OTIISEnquiryType.VIRTUAL_OFFICE)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            ' The timer closes any message box every 300 ms so that a box raised during the save
            ' cannot stop the test. The Shown handler types the name, saves and closes the form.
            Using frm As New VelveTia.frmProspect, t As New Timer With {.Interval = 300}
                AddHandler t.Tick, Sub()
                                       ' ToArray takes a copy, because closing a form changes
                                       ' OpenForms while it is being walked.
                                       For Each m As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToArray()
                                           m.Close()
                                       Next
                                   End Sub
                AddHandler frm.Shown, Sub()
                                          ' Form controls are reached as non-public instance
                                          ' properties through reflection.
                                          CType(frm.GetType().GetProperty("txtCompanyName", f).GetValue(frm), TextBox).Text = "Test J076e Pty"
                                          frm.GetType().GetMethod("UpdateProspect", f).Invoke(frm, Nothing)
                                          frm.Close()
                                      End Sub
                t.Start()
                ' ShowEdit takes a Prospect built from the search view's row, cast to its typed
                ' row.
                frm.GetType().GetMethod("ShowEdit", f).Invoke(frm, New Object() {New Prospect(CType(v(0).Row, OTIISDBLib.ExtensionFreeTrialDataSet.view_AllProspectRow))})
            End Using
            Assert.Equal("Test J076e Pty", CStr(Scalar("SELECT CompanyName FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj076.edit'")))
        Finally
            Clean()
        End Try
    End Sub

    ''' As frmProposalItem's OK for the Phone Connection type, then File > Save; and frmSelectProposalItem's Reset.
    <Fact>
    Public Sub J077_ProposalItemTypeIsLinkedToAnItemAndReset()
        ' Clears any items left from an earlier run before AddItems.
        RemoveItems("TJ077", 877)
        Try
            AddItems("TJ077", 877, "TJ077", 2, 50)
            ' Removes SYD01's current link for proposal item type 6 so the list starts without it.
            Scalar("DELETE FROM tblProposalItem WHERE SiteID='SYD01' AND ProposalItemType=6")
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim v As ProposalItemView = theSystem.CurrentSite.GetAllProposalItems()
            ' The list has seven entries. Index 5 is stored under ProposalItemType 6 and is the
            ' PhoneConnection entry, as the next checks confirm.
            Assert.Equal(7, v.Count)
            v.GetProposalItem(5).SetItem(theSystem.GetItemMasterByCode("TJ077"))
            theSystem.SaveChanges()
            Assert.Equal("TJ077", CStr(Scalar("SELECT ItemID FROM tblProposalItem WHERE SiteID='SYD01' AND ProposalItemType=6")))
            Assert.Equal("TJ077", theSystem.CurrentSite.GetProposalItem(OTIISProposalItemType.PhoneConnection).ItemCode)
            ' Reset is called on a freshly fetched list, and the save that follows deletes the
            ' type 6 row.
            theSystem.CurrentSite.GetAllProposalItems().GetProposalItem(5).Reset()
            theSystem.SaveChanges()
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblProposalItem WHERE SiteID='SYD01' AND ProposalItemType=6")))
        Finally
            RemoveItems("TJ077", 877)
        End Try
    End Sub

    ''' As frmGlobalClientSearch's Search (all sites) and View, which lists the found client's allocations.
    <Fact>
    Public Sub J088_GlobalSearchFindsTheClientAndItsAllocations()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Remove("TJ088A")
        Try
            AddClient(theSystem, "TJ088A")
            ' A new system runs the search across all sites and reads the client from the
            ' database.
            Dim v As ClientGlobalListView = New OTIISSystem("admin", "admin", False).GetGlobalClientList("TJ088A")
            Assert.Equal(1, v.Count)
            Assert.Equal("SYD01", CStr(v(0)("SiteID")))
            Dim c As Client = v.GetClient(0)
            Assert.Equal("Test TJ088A", c.CompanyName)
            Assert.Equal(0, c.LeaseCount)
        Finally
            Remove("TJ088A")
        End Try
    End Sub

    ''' As frmSetTravellingSite's OK for a client travelling to another site, then its Reset in
    ''' frmSelectTravellingClient, each followed by File > Save.
    <Fact>
    Public Sub J084_TravellingSiteIsChangedAndReset()
        Dim Clean = Sub()
                        ' Travel rows go before the client and the extra site: those pointing at
                        ' the test site, and the one of the test client.
                        Scalar("DELETE FROM tblClientOnTravel WHERE SiteID='TJ084' OR ClientID=(SELECT ClientID FROM tblClient WHERE ClientCode='TJ084A')")
                        Remove("TJ084A")
                        Scalar("DELETE FROM tblSite WHERE SiteID='TJ084'")
                    End Sub
        Clean()
        Try
            ' A second site is inserted straight into the database to act as the client's
            ' travelling site.
            Scalar("INSERT INTO tblSite (SiteID, SiteName, Description, LocationCode, SiteType, AddressLine1, PostCode, CompanyID, HottdeskCode, TaxOnTotal, TaxRate, CallBilling, InternetBilling, AccountSummary, CallBillingLimit, InternetBillingLimit, HottdeskVersion, ReportType, WorkstationPackagesEnabled) " &
                   "VALUES ('TJ084', 'Test 084', 'Test', 'SY1', 1, 'Street', '2000', 'HQ', 'T84', 0, 10, 0, 0, 1, 0, 0, 2, 1, 0)")
            ' The client is made by a separate system. Its ClientID is kept for the direct SQL
            ' below.
            Dim id As String = AddClient(New OTIISSystem("admin", "admin", False), "TJ084A").ClientID
            Scalar("INSERT INTO tblClientOnTravel (ClientID, SiteID, LastUpdated, Updatedby) VALUES (@p0, 'TJ084', @p1, 'admin')", id, Date.Now)
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            ' The ClientID is text, so the row filter quotes it.
            Dim v As ClientOnTravelView = theSystem.CurrentSite.GetAllClientOnTravel(False)
            v.RowFilter = "ClientID='" & id & "'"
            Dim c As Client = v.GetClient(0)
            Assert.Equal("TJ084", c.TravellingSite.SiteID)
            ' Setting the travelling site back to the current site updates the existing travel row
            ' to SYD01 when saved.
            c.TravellingSite = theSystem.CurrentSite
            theSystem.SaveChanges()
            Assert.Equal("SYD01", CStr(Scalar("SELECT SiteID FROM tblClientOnTravel WHERE ClientID=@p0", id)))
            ' The reset deletes the travel row on save, and the client is no longer on travel.
            c.ResetTravellingSite()
            theSystem.SaveChanges()
            Assert.False(c.OnTravel)
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblClientOnTravel WHERE ClientID=@p0", id)))
        Finally
            Clean()
        End Try
    End Sub

    ''' As frmClient's check of a new client code (ValidateEntry: IsClientExisting) for a code another user
    ''' saved meanwhile (written straight to the database here), and File > Save refusing the same code (ClientAlreadyExistException, as frmMain's SaveData).
    <Fact>
    Public Sub J081_DuplicateClientCodeIsRefusedByTheCheckAndOnSave()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Remove("TJ081D")
        Try
            ' The same system reports the code as new and then as existing once another writer has
            ' inserted it. IsClientExisting therefore reads the database rather than the objects
            ' in memory.
            Assert.False(theSystem.CurrentSite.IsClientExisting("TJ081D"))
            ' The ClientID is the code followed by the site ID, "TJ081D" + "SYD01". Other tests
            ' build IDs such as 'TJ081CSYD01' the same way.
            Scalar("INSERT INTO tblClient (ClientID, ClientCode, CompanyName, DefaultSite, ClientType, DefaultLanguage) VALUES ('TJ081DSYD01', 'TJ081D', 'Test TJ081D', 'SYD01', 1, 1)")
            Assert.True(theSystem.CurrentSite.IsClientExisting("TJ081D"))
            Dim c As Client = theSystem.CurrentSite.GetNewClientObject("TJ081D")
            c.CompanyName = "Same code"
            c.DefaultLanguage = theSystem.Languages(0)
            c.ClientType = theSystem.GetClientType(0)
            theSystem.CurrentSite.AddClient(c)
            ' The save refuses the duplicate with an exception carrying the pending client's ID.
            ' RemoveInvalidEntry then drops that row, leaving nothing unsaved.
            Dim ex As ElmeZo.ClientAlreadyExistException = Assert.Throws(Of ElmeZo.ClientAlreadyExistException)(Sub() theSystem.SaveChanges())
            theSystem.RemoveInvalidEntry("tblClient", "ClientID", ex.ClientID)
            Assert.False(theSystem.HasChanges)
            ' The row inserted directly is left as it was.
            Assert.Equal("Test TJ081D", CStr(Scalar("SELECT CompanyName FROM tblClient WHERE ClientCode=@p0", "TJ081D")))
        Finally
            Remove("TJ081D")
        End Try
    End Sub

    ''' As frmGlobalClient's OK (new global client) and File > Save, then frmGlobalClientLinkView's Add
    ''' (the client found with frmSearchClient) and Remove.
    <Fact>
    Public Sub J089_ClientIsLinkedToAGlobalClientListedAndRemoved()
        Dim Clean = Sub()
                        ' Links are deleted by their global client before the global client
                        ' itself.
                        Scalar("DELETE FROM tblGlobalClientLink WHERE GlobalID IN (SELECT GlobalID FROM tblGlobalClient WHERE Description='Global J089')")
                        Scalar("DELETE FROM tblGlobalClient WHERE Description='Global J089'")
                        Remove("TJ089A")
                    End Sub
        Clean()
        Try
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim c As Client = AddClient(theSystem, "TJ089A")
            ' The global client is saved and then reloaded through a new system before any link is
            ' added.
            theSystem.AddGlobalClient("Global J089", False)
            theSystem.SaveChanges()
            theSystem = New OTIISSystem("admin", "admin", False)
            Dim v As DataView = theSystem.GetAllGlobalClients()
            v.RowFilter = "Description='Global J089'"
            Assert.Equal(1, v.Count)
            Dim g As GlobalClient = theSystem.GetGlobalClients(CStr(v(0)("GlobalID")))
            ' No SaveChanges follows. The database check at the end shows that adding and removing
            ' links on a saved global client reaches the database directly.
            Assert.Equal(1, g.AddGlobalClientLink(c).Count)
            Dim links As DataView = g.GetAllGlobalClientLink()
            Assert.Equal("Test TJ089A", CStr(links(0)("CompanyName")))
            Assert.Equal("SYD01", CStr(links(0)("SiteID")))
            ' The link is removed through a GlobalClientLink built from the listed row. No link
            ' then remains, in memory or in the database.
            Assert.Equal(0, g.RemoveGlobalClientLink(New GlobalClientLink(CType(links(0).Row, OTIISDBLib.GlobalClientLinkDataSet.view_GlobalClientLinkRow))).Count)
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblGlobalClientLink WHERE ClientID=@p0", c.ClientID)))
        Finally
            Clean()
        End Try
    End Sub

    ''' As frmProposedTenancyWizard's Confirm for an office opportunity (one suite for 12 months, no direct
    ''' debit), then frmSelectProposedTenancy's list and Request Document: the tenancy-agreement request
    ''' reaches the DocGen stand-in with the proposal number.
    <Fact>
    Public Sub J080_ProposedTenancyIsSavedListedAndItsAgreementRequested()
        Dim Clean = Sub()
                        ' Child tables of the proposed tenancy are cleared first, by the proposal
                        ' numbers of this company. Then come the tenancy, the prospect, the suite
                        ' and the items.
                        For Each t As String In New String() {"tblProposedTenancySuiteAllocation", "tblProposedTenancySuite", "tblProposedTenancyInvoiceItem", "tblProposedTenancyInvoice", "tblProposedTenancyDeal", "tblProposedTenancyBankDetail", "tblProposedTenancyHOAddress", "tblProposedTenancyGuarantor", "tblProposedTenancyCommercialReference"}
                            Scalar("DELETE FROM " & t & " WHERE TenancyProposalNo IN (SELECT TenancyProposalNo FROM tblProposedTenancy WHERE CompanyName='Test J080')")
                        Next
                        Scalar("DELETE FROM tblProposedTenancy WHERE CompanyName='Test J080'")
                        Scalar("DELETE FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj080.ann'")
                        Scalar("DELETE FROM tblSuite WHERE SiteID='SYD01' AND SuiteNo=880")
                        RemoveItems("TJ80", 880)
                    End Sub
        Clean()
        Try
            AddItems("TJ80", 880, "TJ80S", 1, 1000)
            ' This prospect has ClientTypeID 1, and it is found with SERVICED_OFFICE below.
            Scalar("INSERT INTO [TELTELIN_WEB].dbo.tblProspectClient (CompanyName, AltCompanyName, FirstName, LastName, Email, Username, SiteID, LanguageID, DateCreated, ClientTypeID, Status) VALUES ('Test J080', 'Test J080', 'Ann', 'Lee', 'ann@j080.test', 'tj080.ann', 'SYD01', 1, @p0, 1, 1)", Date.Now)
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim Site As Site = theSystem.CurrentSite
            ' The suite is saved before the tenancy's allocation refers to suite 880.
            Site.AddSuite("880", "Suite J080", 1100D, 1000D, 0D, True)
            theSystem.SaveChanges()
            Dim p As ProspectView = Site.GetAllProspects("Test J080", Today.AddDays(-1), Today.AddDays(1), OTIISEnquiryType.SERVICED_OFFICE)
            Dim t As ProposedTenancy = New Prospect(CType(p(0).Row, OTIISDBLib.ExtensionFreeTrialDataSet.view_AllProspectRow)).GetNewProposedTenancy(Nothing)
            t.CompanyName = "Test J080"
            t.PhoneNo = "0290000800"
            t.Mobile = ""
            t.Email = "ann@j080.test"
            ' The tenancy is set to have no direct debit start date, as for no direct debit.
            t.SetNOStartDateofDebit()
            t.StartDate = Today
            t.MoveInDate = Today
            t.InitialTerm = 12
            t.NoticePeriod = 2
            t.NoOfPeople = 2
            ' Twelve months from today up to the day before the same date a year later, at 1000,
            ' the price checked below.
            t.AddSuite(1000D, 0D, 880).AddSuiteAllocation(Today, Today.AddMonths(12).AddDays(-1), 1000D)
            t.InitialInvoice.SecurityDeposit = 2000D
            t.InitialInvoice.SecurityDepositTerm = 2
            t.InitialInvoice.AddInvoiceItem(Site.GetAvailableItem("TJ80S"), 1000D, 1, "Suite 880", 1, False)
            t.Deal.DiscountTerm1 = 12
            t.Deal.RentRenewPlanCode = 3
            ' The tenancy is saved without SaveChanges, and saving assigns the TenancyProposalNo
            ' compared below.
            t.SaveThisProposedTenancy()
            ' The list is read through a new system, so it shows what was stored.
            Dim v As ProposedTenancyView = New OTIISSystem("admin", "admin", False).CurrentSite.GetAllProposedTenancy(Today.AddDays(-1), Today.AddDays(1), "Test J080")
            Assert.Equal(1, v.Count)
            Dim no As Integer = v.GetProposedTenancy(0).TenancyProposalNo
            Assert.Equal(no, t.TenancyProposalNo)
            Assert.Equal(1000D, CDec(Scalar("SELECT Price FROM tblProposedTenancySuiteAllocation WHERE TenancyProposalNo=@p0", no)))
            ' the tenancy-agreement template of the country and language, and Request Document with its proposal-number parameter
            Dim store As String = If(Environment.GetEnvironmentVariable("DOCGEN_STORE"), "/tmp/docgen-store"), requestNo As Integer
            ' Held across the read, the write and the request. Without it, a NewSystem call in
            ' DocGenLibTests could rewrite templates.xml without template 1801 before the request
            ' runs.
            SyncLock GetType(DocGenLibTests)
                Dim f As String = IO.Path.Combine(store, "templates.xml"), d As New DocGenDBLib.DocGenData
                ' The file may not exist yet. If it does, it is read into the typed data set's own
                ' schema.
                If IO.File.Exists(f) Then d.ReadXml(f, XmlReadMode.IgnoreSchema)
                ' Template 1801 and its category are added only when missing, so a store already
                ' holding them is written once at most.
                If d.DocTemplate_tbl.Select("DocID=1801").Length = 0 Then
                    If d.Category_tbl.Select("CategoryID=" & DocGenLib.DocGenCategoryType.TenancyAgreementProposal).Length = 0 Then d.Category_tbl.AddCategory_tblRow(DocGenLib.DocGenCategoryType.TenancyAgreementProposal, "Tenancy agreement")
                    d.DocTemplate_tbl.AddDocTemplate_tblRow(1801, "Tenancy agreement", "Tenancy agreement proposal", "ENG", "AU", DocGenLib.DocGenCategoryType.TenancyAgreementProposal, DocGenLib.DocGenDocumentType.Letter, DocGenLib.DocGenRequestType.Report, 1)
                    d.DocParamInfo_tbl.AddDocParamInfo_tblRow(1801, DocGenLib.DocGenSystem.ParamNameTenancyProposalNo, DocGenLib.DocGenParamDBType.DocGenInteger, "tblProposedTenancy", "TenancyProposalNo")
                    IO.Directory.CreateDirectory(store)
                    d.WriteXml(f, XmlWriteMode.WriteSchema)
                End If
                Dim sys As New DocGenLib.DocGenSystem("admin", "AU")
                ' First throws when template 1801 is not among the AU/ENG tenancy-agreement
                ' templates.
                Dim doc As DocGenLib.DocTemplate = sys.GetAllTenancyAgreementTemplates("AU", "ENG").Cast(Of DocGenLib.DocTemplate).First(Function(x) x.DocumentID = 1801)
                Dim prm As New DocGenLib.DocGenWebReference.DGParameter
                prm.Param = doc.GetDocParamInfo(0).ParamName
                prm.ParamValue = CStr(no)
                ' Requested as a WORD document. The request number names the job file the service
                ' writes.
                requestNo = sys.RequestReport("admin", doc.DocumentTitle, doc.DocumentID, Now, New DocGenLib.DocGenWebReference.DGParameter() {prm}, DocGenLib.DocGenExtensionType.WORD)
            End SyncLock
            ' The service writes each request to jobs/<request number>.txt in the store, with one
            ' line per parameter.
            Dim job As String = IO.File.ReadAllText(IO.Path.Combine(store, "jobs", requestNo & ".txt"))
            Assert.Contains("@TenancyProposalNo = " & no, job)
        Finally
            Clean()
        End Try
    End Sub

    ''' As frmSelectProposedTenancy's Search: the form sets the language (- View All - or English)
    ''' after each search, and the list keeps to the search text.
    <Fact>
    Public Sub J080_ProposedTenancyListKeepsItsSearchTextWithTheLanguage()
        Dim Clean = Sub()
                        ' LIKE removes both tenancies, SA and SB, made by this test.
                        Scalar("DELETE FROM tblProposedTenancy WHERE CompanyName LIKE 'Test J080S%'")
                        Scalar("DELETE FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj080s'")
                    End Sub
        Clean()
        Try
            Scalar("INSERT INTO [TELTELIN_WEB].dbo.tblProspectClient (CompanyName, FirstName, LastName, Username, SiteID, LanguageID, DateCreated, ClientTypeID, Status) VALUES ('Test J080S', 'Ann', 'Lee', 'tj080s', 'SYD01', 1, @p0, 1, 1)", Date.Now)
            For Each n As String In New String() {"Test J080SA", "Test J080SB"}
                ' Each tenancy takes its ProspectID from the prospect row by INSERT...SELECT. Two
                ' are made so the search text has one to exclude.
                Scalar("INSERT INTO tblProposedTenancy (ProspectID, SiteID, CompanyName, PhoneNo, Mobile, Email, LanguageID) SELECT ProspectID, 'SYD01', @p0, '', '', '', 1 FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj080s'", n)
            Next
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim v As ProposedTenancyView = theSystem.CurrentSite.GetAllProposedTenancy(Today.AddDays(-1), Today.AddDays(1), "Test J080SB")
            ' The language is set first to Nothing, then to the first language. After each setting
            ' the list must still hold SB only.
            For Each l As Language In New Language() {Nothing, theSystem.Languages(0)}
                v.Language = l
                Assert.Equal(1, v.Count)
                Assert.Equal("Test J080SB", CStr(v(0)("CompanyName")))
            Next
        Finally
            Clean()
        End Try
    End Sub

    ''' As frmSelectContact's View: frmVCLSContact opens for a contact with its VCLS record and for one without.
    <Fact>
    Public Sub J090_ViewContactOpensWithAndWithoutVCLSRecord()
        Remove("TJ090A")
        Try
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim c As Client = AddClient(theSystem, "TJ090A")
            ' A second contact is saved, so the client has contacts 0 and 1.
            Dim k As Contact = c.GetNewContactObject
            k.Firstname = "Bob"
            c.AddContact(k)
            theSystem.SaveChanges()
            ' Deleting the second contact's VCLS row leaves one contact with a record and one
            ' without.
            Scalar("DELETE FROM tblVCLSContact WHERE ClientID=@p0 AND ContactNo=@p1", c.ClientID, k.ContactNo)
            theSystem = New OTIISSystem("admin", "admin", False)
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            c = theSystem.CurrentSite.GetClientByCode("TJ090A")
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            For i As Integer = 0 To 1
                Using frm As New VelveTia.frmVCLSContact
                    ' ShowContact leaves the form visible, so the checks run on the open form.
                    frm.GetType().GetMethod("ShowContact", f).Invoke(frm, New Object() {c.GetContact(i)})
                    Assert.True(frm.Visible)
                    Assert.Equal(If(i = 0, "Ann", "Bob"), CType(frm.GetType().GetProperty("txtFirstname", f).GetValue(frm), TextBox).Text)
                End Using
            Next
        Finally
            Remove("TJ090A")
        End Try
    End Sub

    ''' As View Contact (VCLS)'s Remove and OK for a contact without a photo and one with a photo,
    ''' then File > Save: the note and the active flag are stored and the photo is cleared.
    <Fact>
    Public Sub J090_OKWithoutAPhotoStoresNoteAndActiveAndClearsThePhoto()
        Remove("TJ090B")
        Try
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim c As Client = AddClient(theSystem, "TJ090B")
            Dim k As Contact = c.GetNewContactObject
            k.Firstname = "Bob"
            c.AddContact(k)
            ' The second contact gets a 4 by 4 image as its photo, saved with the client.
            k.MyVCLSContact.VCLSContactImage = New Drawing.Bitmap(4, 4)
            theSystem.SaveChanges()
            theSystem = New OTIISSystem("admin", "admin", False)
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            c = theSystem.CurrentSite.GetClientByCode("TJ090B")
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            ' Counts the message boxes the timer closes; the test expects none.
            Dim messages As Integer = 0
            For i As Integer = 0 To 1
                Using frm As New VelveTia.frmVCLSContact, t As New Timer With {.Interval = 300}
                    Dim ctl As Func(Of String, Object) = Function(n) frm.GetType().GetProperty(n, f).GetValue(frm)
                    AddHandler t.Tick, Sub()
                                           For Each m As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToArray()
                                               messages += 1 : m.Close()
                                           Next
                                       End Sub
                    t.Start()
                    frm.GetType().GetMethod("ShowContact", f).Invoke(frm, New Object() {c.GetContact(i)})
                    ' Remove, the active tick, a note and OK are done for each contact, with and
                    ' without a photo.
                    CType(ctl("btnVCLSRemove"), Button).PerformClick()
                    CType(ctl("chkVCLSActive"), CheckBox).Checked = True
                    CType(ctl("rtxtMessage"), RichTextBox).Text = "Note J090 " & i
                    CType(ctl("btnOK"), Button).PerformClick()
                End Using
            Next
            ' One SaveChanges writes both contacts' VCLS changes.
            theSystem.SaveChanges()
            Assert.Equal(0, messages)
            ' The pattern 'Note J090 _' matches "Note J090 0" and "Note J090 1". Two rows, both
            ' active and both without a photo.
            Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM tblVCLSContact WHERE ClientID=@p0 AND Active=1 AND Note LIKE 'Note J090 _' AND ContactPhoto IS NULL", c.ClientID)))
        Finally
            Remove("TJ090B")
        End Try
    End Sub

    ''' As frmGlobalClient's OK (new global client), frmGlobalClientLinkView's Add for two clients
    ''' before File > Save, then View Global Client's links.
    <Fact>
    Public Sub J089_ClientsLinkedToANewGlobalClientAreSavedWithIt()
        Dim Clean = Sub()
                        ' Links are deleted by the two clients' IDs before the global client and
                        ' the clients.
                        Scalar("DELETE FROM tblGlobalClientLink WHERE ClientID IN (SELECT ClientID FROM tblClient WHERE ClientCode IN ('TJ089B', 'TJ089C'))")
                        Scalar("DELETE FROM tblGlobalClient WHERE Description='Global J089N'")
                        Remove("TJ089B") : Remove("TJ089C")
                    End Sub
        Clean()
        Try
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim b As Client = AddClient(theSystem, "TJ089B"), c As Client = AddClient(theSystem, "TJ089C")
            theSystem.AddGlobalClient("Global J089N", False)
            Dim v As DataView = theSystem.GetAllGlobalClients()
            v.RowFilter = "Description='Global J089N'"
            Dim g As GlobalClient = theSystem.GetGlobalClients(CStr(v(0)("GlobalID")))
            ' Both links are added while the global client is still unsaved. A single SaveChanges
            ' writes the global client with them.
            g.AddGlobalClientLink(b)
            g.AddGlobalClientLink(c)
            theSystem.SaveChanges()
            theSystem = New OTIISSystem("admin", "admin", False)
            v = theSystem.GetAllGlobalClients()
            v.RowFilter = "Description='Global J089N'"
            Dim links As DataView = theSystem.GetGlobalClients(CStr(v(0)("GlobalID"))).GetAllGlobalClientLink()
            ' Sorting by name makes the comparison independent of the order the rows come back in.
            links.Sort = "CompanyName"
            Assert.Equal(New String() {"Test TJ089B", "Test TJ089C"}, links.Cast(Of DataRowView).Select(Function(r) CStr(r("CompanyName"))).ToArray())
        Finally
            Clean()
        End Try
    End Sub

    ''' As frmGlobalClientLinkView's Add of one client to two saved global clients: the client keeps both links.
    <Fact>
    Public Sub J089_ClientLinkedToTwoSavedGlobalClientsKeepsBothLinks()
        Dim Clean = Sub()
                        Scalar("DELETE FROM tblGlobalClientLink WHERE ClientID IN (SELECT ClientID FROM tblClient WHERE ClientCode='TJ089D')")
                        Scalar("DELETE FROM tblGlobalClient WHERE Description LIKE 'Global J089S%'")
                        Remove("TJ089D")
                    End Sub
        Clean()
        Try
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim c As Client = AddClient(theSystem, "TJ089D")
            ' Both global clients are saved, and then reloaded by a new system before linking.
            theSystem.AddGlobalClient("Global J089S1", False) : theSystem.AddGlobalClient("Global J089S2", False)
            theSystem.SaveChanges()
            theSystem = New OTIISSystem("admin", "admin", False)
            Dim v As DataView = theSystem.GetAllGlobalClients()
            v.RowFilter = "Description LIKE 'Global J089S%'"
            Dim ids As String() = v.Cast(Of DataRowView).Select(Function(r) CStr(r("GlobalID"))).ToArray()
            ' The same client is linked to each of the two saved global clients.
            For Each id As String In ids : theSystem.GetGlobalClients(id).AddGlobalClientLink(c) : Next
            ' Two rows: the second link did not replace the first.
            Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM tblGlobalClientLink WHERE ClientID=@p0", c.ClientID)))
        Finally
            Clean()
        End Try
    End Sub

    ''' As Finish of the Client Set Up Wizard after Create Client gave the new client the extension in
    ''' its box: the wizard closes without a message (a refused Finish is closed after the message).
    <Fact>
    Public Sub J082_WizardFinishClosesWithTheNewClientsExtension()
        Dim Clean = Sub()
                        ' The active extension row goes before the extension itself.
                        Scalar("DELETE FROM tblActiveExtension WHERE ExtensionNo='0882' AND LocationCode='SY1'")
                        Scalar("DELETE FROM tblExtension WHERE ExtensionNo='0882' AND LocationCode='SY1'")
                        Remove("TJ082E")
                    End Sub
        Clean()
        Try
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim c As Client = AddClient(theSystem, "TJ082E")
            ' Extension 0882 is given to the new client directly in the database. Refresh then
            ' makes the system see it before the wizard opens.
            Scalar("INSERT INTO tblExtension (ExtensionNo, LocationCode, Active, IsInterceptNo) VALUES ('0882', 'SY1', 1, 0)")
            Scalar("INSERT INTO tblActiveExtension (ExtensionNo, LocationCode, ClientID, SiteID, ContactNo) VALUES ('0882', 'SY1', @p0, 'SYD01', 1)", c.ClientID)
            theSystem.Refresh("SYD01", True)
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Dim messages As Integer = 0
            Using w As New VelveTia.frmClientSetUpWizard, t As New Timer With {.Interval = 300}
                Dim ctl As Func(Of String, Object) = Function(n) w.GetType().GetProperty(n, f).GetValue(w)
                AddHandler t.Tick, Sub()
                                       ' Once any message has appeared, the next tick clears the
                                       ' extension and closes the wizard, so a refused Finish
                                       ' cannot leave the test waiting. The count then fails the
                                       ' final check.
                                       If messages > 0 Then CType(ctl("txtExtension"), TextBox).Text = "" : w.Close()
                                       For Each m As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToArray()
                                           messages += 1 : m.Close()
                                       Next
                                   End Sub
                AddHandler w.Shown, Sub()
                                        CType(ctl("TabControl1"), TabControl).TabPages.AddRange(New TabPage() {CType(ctl("tbpExtension"), TabPage), CType(ctl("tbpEnd"), TabPage)}) ' the pages passed
                                        ' The end page is selected before Next is clicked, so the
                                        ' click acts as Finish.
                                        CType(ctl("TabControl1"), TabControl).SelectedTab = CType(ctl("tbpEnd"), TabPage)
                                        CType(ctl("txtExtension"), TextBox).Text = "0882"
                                        t.Start()
                                        CType(ctl("btnNext"), Button).PerformClick()
                                    End Sub
                ' Type.EmptyTypes selects the ShowForm overload that takes no arguments.
                w.GetType().GetMethod("ShowForm", f, Nothing, Type.EmptyTypes, Nothing).Invoke(w, Nothing)
            End Using
            Assert.Equal(0, messages)
        Finally
            Clean()
        End Try
    End Sub

    ''' As View Client's Payment tab (the card number without spaces, the expiry's length) and the
    ''' virtual office wizard (the expiry's length) read a client with no card on file: one with
    ''' nothing on file and one with a direct-debit option only.
    <Fact>
    Public Sub J081_J119_ClientWithoutACardOnFileHasAnEmptyCardNumberAndExpiry()
        Dim Clean = Sub()
                        ' Payment rows are deleted by the IDs the two codes produce, code +
                        ' "SYD01", then the test payment type, then the clients.
                        For Each t As String In New String() {"tblClientPaymentOption", "tblClientBankAccount", "tblClientCreditCard"}
                            Scalar("DELETE FROM " & t & " WHERE ClientID IN ('TJ081CSYD01', 'TJ081DSYD01')")
                        Next
                        Scalar("DELETE FROM tblPaymentType WHERE PaymentCode='D8'")
                        Remove("TJ081C") : Remove("TJ081D")
                    End Sub
        Clean()
        ' The payment type is inserted before Try, and the Finally cleanup removes it.
        Scalar("INSERT INTO tblPaymentType (PaymentCode, Description) VALUES ('D8', 'Test direct debit')")
        Try
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            AddClient(theSystem, "TJ081C")
            Dim d As Client = AddClient(theSystem, "TJ081D")
            ' The second client gets only direct-debit details, no card.
            d.PaymentType = theSystem.GetPaymentType("D8")
            d.AccountName = "Ann Lee" : d.BankBSB = "062000" : d.BankAccountNo = "1234"
            theSystem.SaveChanges()
            theSystem = New OTIISSystem("admin", "admin", False)
            For Each code As String In New String() {"TJ081C", "TJ081D"}
                Dim c As Client = theSystem.CurrentSite.GetClientByCode(code)
                ' Both clients give an empty card number and a zero-length expiry. Length would
                ' throw if the expiry were Nothing, so the check also proves it is a string.
                Assert.Equal(String.Empty, c.CardNumberNoSpace)
                Assert.Equal(0, c.CreditCardExpiryDate.Length)
            Next
        Finally
            Clean()
        End Try
    End Sub

    ''' As the Payment tab's Create (frmClient.btnCreate_Click): frmClientProfile opens with the card on file, its
    ''' expiry (stored as MMYY) shown as MM/YY, and opens empty for a client with no card on file.
    <Fact>
    Public Sub J081_CreateProfileOpensWithTheExpiryOnFile()
        Dim Clean = Sub()
                        Scalar("DELETE FROM tblClientCreditCard WHERE ClientID IN ('TJ081ESYD01', 'TJ081FSYD01')")
                        Remove("TJ081E") : Remove("TJ081F")
                    End Sub
        Clean()
        Try
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            ' The expiry is stored as MMYY "0929". The form is expected to show it as "09/29".
            AddClient(theSystem, "TJ081E").CreditCardExpiryDate = "0929"
            AddClient(theSystem, "TJ081F")
            theSystem.SaveChanges()
            theSystem = New OTIISSystem("admin", "admin", False)
            For Each c As String() In New String()() {New String() {"TJ081E", "09/29"}, New String() {"TJ081F", ""}}
                Using f As New VelveTia.frmClientProfile
                    Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                    ' The form is loaded through its private field and LoadClient(True) without
                    ' being shown.
                    GetType(VelveTia.frmClientProfile).GetField("_Client", flags).SetValue(f, theSystem.CurrentSite.GetClientByCode(c(0)))
                    GetType(VelveTia.frmClientProfile).GetMethod("LoadClient", flags).Invoke(f, New Object() {True})
                    ' Controls.Find searches child containers too, since txtExpiry sits inside the
                    ' form's nested controls.
                    Assert.Equal(c(1), f.Controls.Find("txtExpiry", True)(0).Text)
                End Using
            Next
        Finally
            Clean()
        End Try
    End Sub

    ''' As frmClientProfile's OK for the Payment tab's Create: a card the gateway declines is not registered (the form shows
    ''' the gateway's message), an approved card's authorisation is stored as the client's token.
    <Fact>
    Public Sub J081_CreateProfileRegistersOnlyAnApprovedCard()
        Const card As String = "4000000000000817"
        Dim Clean = Sub()
                        Scalar("DELETE FROM tblClientCreditCardToken WHERE ClientID='TJ081TSYD01'")
                        ' Queued payments are deleted through their payment rows' order numbers
                        ' before the payment rows themselves.
                        Scalar("DELETE FROM tblCreditCardPaymentQueue WHERE OrderNumber IN (SELECT OrderNumber FROM tblCreditCardPayment WHERE ClientCode='TJ081T')")
                        Scalar("DELETE FROM tblCreditCardPayment WHERE ClientCode='TJ081T'")
                        Remove("TJ081T")
                    End Sub
        Clean()
        Try
            Dim c As Client = AddClient(New OTIISSystem("admin", "admin", False), "TJ081T")
            ' The first attempt is declined and throws with the gateway's message. No token is
            ' kept, in memory or in the database.
            Dim ex As ApplicationException = Assert.Throws(Of ApplicationException)(Sub() c.CreateClientProfile("Ann Lee", card, Today.AddYears(2), "1 George St", "2000"))
            Assert.Equal("Do not honour", ex.Message)
            Assert.False(c.HasToken)
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblClientCreditCardToken WHERE ClientID='TJ081TSYD01'")))
            Using wc As New Net.WebClient
                ' Posting the card number to the gateway's approve address makes the same call
                ' succeed afterwards.
                wc.UploadValues(Gateway & "approve", New Specialized.NameValueCollection From {{"CardNumber", card}})
            End Using
            c.CreateClientProfile("Ann Lee", card, Today.AddYears(2), "1 George St", "2000")
            Assert.True(c.HasToken)
        Finally
            Using wc As New Net.WebClient
                ' The Finally sends DELETE for the same card, so the approval does not carry into
                ' later runs.
                wc.UploadString(Gateway & "approve?CardNumber=" & card, "DELETE", "")
            End Using
            Clean()
        End Try
    End Sub

    ''' As frmClient's OK with Apply Payment ticked (ValidateEntry): the card holder's country is asked only where the
    ''' Payment tab lists the countries (a non-PCI site) and the site's country has states to check the post code against.
    <Fact>
    Public Sub J081_PaymentCountryIsAskedOnlyAtANonPCISiteWhoseCountryHasStates()
        Dim clean As Action = Sub()
                                  Scalar("DELETE FROM tblState WHERE CountryCode='AU' AND StateCode='TJ81'")
                                  Scalar("DELETE FROM tblNonPCICountry WHERE CountryCode='AU'")
                              End Sub
        clean()
        Try
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            ' With no non-PCI row, AU counts as a PCI country and no ISO country is asked for.
            Assert.True(theSystem.CurrentSite.Country.IsPCICountry)
            Assert.False(theSystem.IsISOCountryRequired("AUD"))
            Scalar("INSERT INTO tblNonPCICountry (CountryCode) VALUES ('AU')")
            ' A new system is needed to see the inserted non-PCI row. AU still has no states, so
            ' the country is still not asked for.
            theSystem = New OTIISSystem("admin", "admin", False)
            Assert.False(theSystem.CurrentSite.Country.IsPCICountry)
            Assert.False(theSystem.IsISOCountryRequired("AUD"))
            Scalar("INSERT INTO tblState (CountryCode, StateCode, StateName) VALUES ('AU', 'TJ81', 'Test state')")
            ' Only with both a non-PCI country and a state does the country become required.
            Assert.True(New OTIISSystem("admin", "admin", False).IsISOCountryRequired("AUD"))
        Finally
            clean()
        End Try
    End Sub

    ''' As frmClient's Payment tab (UpdatePaymentOption), OK and File > Save, then the client opened again
    ''' (LoadPaymentOption): Apply Payment shows as it was saved, unticked and ticked.
    <Fact>
    Public Sub J081_ApplyPaymentShowsAsItWasSaved()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Remove("TJ081P")
        Try
            AddClient(theSystem, "TJ081P")
            ' Each pass reads the client from the current system, saves, and replaces the system.
            ' The check and the next pass therefore read what was stored.
            For Each apply As Boolean In New Boolean() {False, True}
                Dim c As Client = theSystem.CurrentSite.GetClientByCode("TJ081P")
                c.ActivatePaymentOption = apply
                c.PaymentType = theSystem.GetPaymentType(0)
                c.ProposedAmount = 150D
                theSystem.SaveChanges()
                theSystem = New OTIISSystem("admin", "admin", False)
                Assert.Equal(apply, theSystem.CurrentSite.GetClientByCode("TJ081P").HasCurrentPaymentOption)
            Next
        Finally
            Scalar("DELETE FROM tblClientPaymentOption WHERE ClientID IN (SELECT ClientID FROM tblClient WHERE ClientCode='TJ081P')")
            Remove("TJ081P")
        End Try
    End Sub

    ''' As frmClient's Payment tab at a non-PCI site (UpdateClientCreditCard, then LoadState when opened again): the card
    ''' holder's country and state are saved with the card and shown again.
    <Fact>
    Public Sub J081_CardHoldersStateIsSavedWithTheCard()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Remove("TJ081S")
        Try
            Dim c As Client = AddClient(theSystem, "TJ081S")
            ' Setting the country and state makes the save write a card row with the state.
            c.ISOCountryCode = "AU"
            c.StateCode = "NSW"
            theSystem.SaveChanges()
            Assert.Equal("NSW", CStr(Scalar("SELECT StateCode FROM tblClientCreditCard WHERE ClientID=@p0", c.ClientID)))
            Assert.Equal("NSW", New OTIISSystem("admin", "admin", False).CurrentSite.GetClientByCode("TJ081S").StateCode)
        Finally
            ' tblClientCreditCard is not in Remove's list, so it is cleared here first.
            Scalar("DELETE FROM tblClientCreditCard WHERE ClientID IN (SELECT ClientID FROM tblClient WHERE ClientCode='TJ081S')")
            Remove("TJ081S")
        End Try
    End Sub

    ''' As frmClient's Payment tab for a client whose second contact takes the payments: the first contact is chosen
    ''' in Payment Contact, OK and File > Save; the client opened again shows the first contact, the only one stored.
    <Fact>
    Public Sub J081_ChosenPaymentContactReplacesTheOldOne()
        Remove("TJ081K")
        Try
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Dim c As Client = AddClient(theSystem, "TJ081K")
            Dim k As Contact = c.GetNewContactObject
            k.Firstname = "Bob"
            k.Lastname = "Ray"
            c.AddContact(k)
            ' The second contact becomes the payment contact and is saved.
            k.IsPaymentContact = True
            theSystem.SaveChanges()
            ' The primary contact's number is kept for the final checks.
            Dim ann As Integer = c.GetPrimaryContact.ContactNo
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Dim ctl As Func(Of Form, String, Object) = Function(frm, n) frm.GetType().GetProperty(n, f).GetValue(frm)
            ' Each call builds a new system and hands it to the forms, then opens the client on
            ' its payment tab. The lambda assigns the outer theSystem, so the SaveChanges after
            ' the form acts on the system the form used.
            Dim Open = Function() As VelveTia.frmClient
                           theSystem = New OTIISSystem("admin", "admin", False)
                           Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
                           Dim frm As New VelveTia.frmClient
                           frm.GetType().GetMethod("ShowEdit", f).Invoke(frm, New Object() {theSystem.CurrentSite.GetClientByCode("TJ081K")})
                           CType(ctl(frm, "TabControl1"), TabControl).SelectedTab = CType(ctl(frm, "tbpPayment"), TabPage)
                           Return frm
                       End Function
            Using frm As VelveTia.frmClient = Open()
                ' The saved payment contact is shown first.
                Assert.Equal("Bob Ray", CType(ctl(frm, "cboPaymentContact"), ComboBox).Text)
                ' Index 0 picks the primary contact, whose number is expected to be stored.
                CType(ctl(frm, "cboPaymentContact"), ComboBox).SelectedIndex = 0
                CType(ctl(frm, "txtContactPhone"), TextBox).Text = "02 9000 0081"
                CType(ctl(frm, "btnOK"), Button).PerformClick()
            End Using
            theSystem.SaveChanges()
            ' One row only, so the new choice replaced the old contact instead of adding to it.
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblClientPaymentContact WHERE ClientID=@p0", c.ClientID)))
            Assert.Equal(ann, CInt(Scalar("SELECT ContactNo FROM tblClientPaymentContact WHERE ClientID=@p0", c.ClientID)))
            Using frm As VelveTia.frmClient = Open()
                Assert.Equal("Ann Lee", CType(ctl(frm, "cboPaymentContact"), ComboBox).Text)
            End Using
        Finally
            Scalar("DELETE FROM tblClientPaymentContact WHERE ClientID IN (SELECT ClientID FROM tblClient WHERE ClientCode='TJ081K')")
            Remove("TJ081K")
        End Try
    End Sub

    ''' As View Archived Client (frmSelectArchivedClient) opened twice in one session: each time the archived client
    ''' is listed.
    <Fact>
    Public Sub J086_ArchivedClientIsListedEachTimeTheViewIsOpened()
        Remove("TJ086B")
        Try
            AddClient(New OTIISSystem("admin", "admin", False), "TJ086B")
            ' The client is archived directly in the database.
            Scalar("UPDATE tblClient SET Terminated=1 WHERE ClientCode='TJ086B'")
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            ' The same system fetches the archived list twice; the second fetch must still find
            ' the client.
            For i As Integer = 0 To 1
                Dim v As ArchiveClientView = theSystem.CurrentSite.GetArchivedClientList
                v.Criteria = "TJ086B"
                v.RefreshFilter()
                Assert.Equal(1, v.Count)
            Next
        Finally
            Remove("TJ086B")
        End Try
    End Sub

    ''' As the Client Set Up Wizard for a virtual client with a hot desk, the deal defined manually as 20% off for 3 months
    ''' from the 1st: Create Client, Finish and File > Save give the hot desk the discount for three months, full price after.
    <Fact>
    Public Sub J082_WizardHotDeskDiscountLastsTheChosenMonths()
        Dim Clean = Sub()
                        Scalar("DELETE FROM tblHottdeskClientPackage WHERE HottdeskUsername='tj082h'")
                        Scalar("DELETE FROM tblHottdeskClientPackageActive WHERE HottdeskUsername='tj082h'")
                        Scalar("DELETE FROM tblClientCredential WHERE Username='tj082h'")
                        Scalar("DELETE FROM tblPersonalCredential WHERE Username='tj082h'")
                        Scalar("DELETE FROM tblClientPaymentOption WHERE ClientID='TJ082HSYD01'")
                        Scalar("DELETE FROM tblHottdeskPackage WHERE ItemID='TJ8HD'")
                        Remove("TJ082H")
                        RemoveItems("TJ8H", 884)
                    End Sub
        Clean()
        Try
            ' Three items: TJ8HV (type 4, 200), TJ8HD (type 18, 100) and TJ8HF (type 6, 99).
            AddItems("TJ8H", 884, "TJ8HV", 4, 200, "TJ8HD", 18, 100, "TJ8HF", 6, 99)
            Scalar("INSERT INTO tblSiteSetUpFee (SiteID, ItemID, SetUpTypeID) VALUES ('SYD01', 'TJ8HF', 1)")
            ' The hot-desk package is built on TJ8HD, whose base price 100 is the full price
            ' checked at the end.
            Scalar("INSERT INTO tblHottdeskPackage (Description, ItemID, DefaultPackage, DefaultCompUnit, Status, CountryCode) VALUES ('J082 package', 'TJ8HD', 1, 0, 1, 'AU')")
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            ' Start is the 1st of this month.
            Dim start As New Date(Today.Year, Today.Month, 1)
            Dim messages As Integer = 0
            Using w As New VelveTia.frmClientSetUpWizard, t As New Timer With {.Interval = 300}
                Dim ctl As Func(Of String, Object) = Function(n) w.GetType().GetProperty(n, f).GetValue(w)
                AddHandler t.Tick, Sub()
                                       For Each m As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToArray()
                                           messages += 1 : m.Close()
                                       Next
                                   End Sub
                AddHandler w.Shown, Sub()
                                        ' The text boxes are filled in from name/value pairs.
                                        For Each b As String() In New String()() {New String() {"txtCode", "TJ082H"}, New String() {"txtCompanyName", "Wizard TJ082H"}, New String() {"txtFirstname", "Hot"}, New String() {"txtLastname", "Desk"}, New String() {"txtCredentialUsername", "tj082h"}}
                                            CType(ctl(b(0)), TextBox).Text = b(1)
                                        Next
                                        CType(ctl("cboClientType"), ComboBox).SelectedIndex = 1 ' Virtual
                                        CType(ctl("cboVirtualItem"), ComboBox).SelectedItem = "TJ8HV"
                                        CType(ctl("dtpVirtualStart"), DateTimePicker).Value = start
                                        CType(ctl("rbtnManual"), RadioButton).Checked = True
                                        ' 20 off for 3 months takes 100 down to 80. With a start
                                        ' on the 1st of month M, the package rows at 80 end on the
                                        ' last day of M+2, and the active package at 100 starts on
                                        ' the 1st of M+3.
                                        CType(ctl("txtDiscount"), TextBox).Text = "20"
                                        CType(ctl("cboDiscountMonth"), ComboBox).SelectedItem = 3
                                        CType(ctl("TabControl1"), TabControl).TabPages.Add(CType(ctl("tbpEnd"), TabPage)) ' the pages passed
                                        CType(ctl("TabControl1"), TabControl).SelectedTab = CType(ctl("tbpEnd"), TabPage)
                                        t.Start()
                                        ' Create Client comes before Next. Next acts as Finish
                                        ' because the end page is selected.
                                        CType(ctl("btnCreateClient"), Button).PerformClick()
                                        CType(ctl("btnNext"), Button).PerformClick()
                                    End Sub
                w.GetType().GetMethod("ShowForm", f, Nothing, Type.EmptyTypes, Nothing).Invoke(w, Nothing)
            End Using
            Assert.Equal(0, messages)
            theSystem.SaveChanges()
            ' MAX picks the last of the discounted rows, in case the three months are stored as
            ' more than one row.
            Assert.Equal(start.AddMonths(3).AddDays(-1), CDate(Scalar("SELECT MAX(EndDate) FROM tblHottdeskClientPackage WHERE HottdeskUsername='tj082h' AND Price=80")))
            Assert.Equal(start.AddMonths(3), CDate(Scalar("SELECT StartDate FROM tblHottdeskClientPackageActive WHERE HottdeskUsername='tj082h' AND Price=100")))
        Finally
            Clean()
        End Try
    End Sub

    ''' As the Office Client Set Up Wizard's internet page with a tenancy proposing one IP access: a VLAN picked through
    ''' the search, then another picked to correct it, leaves the proposal's internet item once, on the VLAN picked last.
    <Fact>
    Public Sub J082_OfficeWizardRepickedVLANKeepsTheProposedInternetOnce()
        Dim Clean = Sub()
                        ' The test VLANs are deleted along with the items.
                        Scalar("DELETE FROM tblVLAN WHERE LocationCode='SY1' AND VLAN IN ('885', '886')")
                        RemoveItems("TJ8V", 885)
                    End Sub
        Clean()
        Try
            AddItems("TJ8V", 885, "TJ8VI", 11, 50)
            ' Both VLANs are at location SY1, in one insert.
            Scalar("INSERT INTO tblVLAN (VLAN, LocationCode) VALUES ('885', 'SY1'), ('886', 'SY1')")
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            ' A tenancy is made through the non-public shared CreateNew, without an opportunity.
            Dim t As ProposedTenancy = CType(GetType(ProposedTenancy).GetMethod("CreateNew", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, New Object() {0, "SYD01", 1}), ProposedTenancy)
            t.InitialInvoice.AddInvoiceItem(theSystem.CurrentSite.GetAvailableItem("TJ8VI"), 50D, 1, "Internet", 1, False)
            Using w As New VelveTia.frmOfficeClientSetupWizard
                ' The wizard is given the tenancy through its private field. Its internet item is
                ' the one the VLAN picks act on.
                w.GetType().GetField("_SelectedTenancy", f).SetValue(w, t)
                For Each vlan As String In New String() {"885", "886"}
                    CType(w.GetType().GetProperty("txtVLAN", f).GetValue(w), TextBox).Text = vlan
                    ' Each pick loads the tenancy's items again for the VLAN in the box. The
                    ' second pick must move the item, not add a copy.
                    w.GetType().GetMethod("LoadItemFromTenancy", f).Invoke(w, Nothing) ' as SearchVLAN after the pick
                Next
                ' One allocation only, on 886, the VLAN picked last.
                Dim l As ArrayList = CType(w.GetType().GetProperty("ProposedContactList", f).GetValue(w), ProposedContactView).GetAllProposedVLANAllocationList
                Assert.Equal(1, l.Count)
                Assert.Equal("886", CType(l(0), ProposedVLANAllocation).VLAN.VLAN)
            End Using
        Finally
            Clean()
        End Try
    End Sub

    ''' As the Office Client Set Up Wizard without an opportunity or tenancy at a non-PCI site: a card with expiry month 03
    ''' on the Payment page, Create and Finish, then File > Save store the expiry as 03 and the year's last two digits.
    <Fact>
    Public Sub J082_J083_OfficeWizardStoresTheCardExpiryMonthChosen()
        Dim Clean = Sub()
                        ' Card, payment option and client go first, then the test card type and
                        ' the non-PCI row, which puts AU back to PCI.
                        Scalar("DELETE FROM tblClientCreditCard WHERE ClientID='TJ083XSYD01'")
                        Scalar("DELETE FROM tblClientPaymentOption WHERE ClientID='TJ083XSYD01'")
                        Remove("TJ083X")
                        Scalar("DELETE FROM tblCreditCard WHERE CardTypeID=83")
                        Scalar("DELETE FROM tblNonPCICountry WHERE CountryCode='AU'")
                    End Sub
        Clean()
        Try
            ' AU is made non-PCI for this test before the system and wizard are built.
            Scalar("INSERT INTO tblNonPCICountry (CountryCode) VALUES ('AU')")
            Scalar("INSERT INTO tblCreditCard (CardTypeID, Name) VALUES (83, 'Test card')")
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Dim year As String
            Using w As New VelveTia.frmOfficeClientSetupWizard
                Dim ctl As Func(Of String, Object) = Function(n) w.GetType().GetProperty(n, f).GetValue(w)
                Dim [Next] As Action = Sub() CType(ctl("btnNext"), Button).PerformClick()
                ' Type.EmptyTypes selects the ShowWizard overload that takes no arguments.
                w.GetType().GetMethod("ShowWizard", f, Nothing, Type.EmptyTypes, Nothing).Invoke(w, Nothing)
                CType(ctl("rbtnNoProspect"), RadioButton).Checked = True
                [Next]() : [Next]() ' the tenancy page, then the client page
                CType(ctl("txtClientCode"), TextBox).Text = "TJ083X"
                CType(ctl("txtCompanyName"), TextBox).Text = "Office TJ083X"
                CType(ctl("txtAddressLine1"), TextBox).Text = "3 Pitt St"
                ' The wizard is moved straight to the activation-fee page. The Next that follows
                ' goes on to the payment page.
                w.GetType().GetProperty("CurrentPage", f).SetValue(w, ctl("tbpActivationFee")) ' the contact, internet, recurring and fee pages passed
                [Next]()
                CType(ctl("chkReceipt"), CheckBox).Checked = False
                CType(ctl("chkApplyPayment"), CheckBox).Checked = True
                CType(ctl("cboPaymentType"), ComboBox).SelectedItem = "Credit card"
                CType(ctl("txtAmount"), TextBox).Text = "100"
                CType(ctl("txtCardNumber"), TextBox).Text = "4111111111111111"
                CType(ctl("txtCardHolder"), TextBox).Text = "Ann Lee"
                CType(ctl("cboMonth"), ComboBox).SelectedItem = "03"
                ' The year at index 1 is kept as text. The stored expiry is "03" plus its last two
                ' characters: a year text "YYYY" gives "03YY".
                CType(ctl("cboYear"), ComboBox).SelectedIndex = 1
                year = CStr(CType(ctl("cboYear"), ComboBox).SelectedItem)
                [Next]()
                ' Assert.Same checks that Next reached the confirm page rather than staying on a
                ' page that refused the input.
                Assert.Same(ctl("tbpConfirm"), CType(ctl("tbcOfficeClientSetUp"), TabControl).SelectedTab)
                ' Create and then Next finish the wizard. The card is written to the database only
                ' at the SaveChanges after the form is gone.
                CType(ctl("btnCreate"), Button).PerformClick()
                [Next]()
            End Using
            theSystem.SaveChanges()
            Assert.Equal("03" & year.Substring(2), CStr(Scalar("SELECT ExpiryDate FROM tblClientCreditCard WHERE ClientID='TJ083XSYD01'")))
        Finally
            Clean()
        End Try
    End Sub
End Class
