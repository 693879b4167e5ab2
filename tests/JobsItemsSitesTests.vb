Imports System.Data.SqlClient
Imports OTIISSystemLib

''' Jobs J016-J046 (items, prices, organisation, sites, products) through the calls the client's
''' forms make, against the database the test run starts (setup user admin / admin, site SYD01).
Public Class JobsItemsSitesTests
    ''' <summary>
    ''' Read once when the class is first used and shared by every Scalar call, so each test and its
    ''' cleanup reach the same database as the OTIISSystem sessions the tests build.
    ''' </summary>
    Private Shared ReadOnly Conn As String = Configuration.ConfigurationManager.AppSettings("ConnectionString")

    Private Shared Function Scalar(ByVal Sql As String, ByVal ParamArray Values As Object()) As Object
        Using cn As New SqlConnection(Conn), cmd As New SqlCommand(Sql, cn)
            ' Parameter names come only from the index, so the SQL must spell them @p0, @p1 and so
            ' on in the same order. With no values the statement runs unparameterised, as the
            ' fixed DELETEs do.
            For i As Integer = 0 To Values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            ' The connection is opened only after every parameter is bound. The Using block closes
            ' it even when the statement throws, so a failing assertion query leaves no connection
            ' open.
            cn.Open()
            ' ExecuteScalar gives Nothing when no row comes back, which RemoveItem relies on. It
            ' gives DBNull.Value for a NULL cell, which the VLAN test compares against. For INSERT
            ' and DELETE the result is ignored.
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' As frmInvoiceGroup, frmActivityGroup and frmItemMaster's OK buttons, then File > Save.
    Private Shared Function AddItem(ByVal theSystem As OTIISSystem, ByVal Code As String) As ItemMaster
        ' One code names the invoice group, the activity group and the item, so RemoveItem can
        ' find all three by it later. The activity group is tied to the invoice group at the last
        ' index, the place this helper takes the group it just added to hold.
        theSystem.AddInvoiceGroup(Code, "Invoice group " & Code)
        ' The activity group is then looked up again by the same code, so the item joins the group
        ' made here and not an older one.
        theSystem.AddActivityGroup(Code, "Activity " & Code, theSystem.GetInvoiceGroup(theSystem.InvoiceGroupCount - 1))
        Dim Item As ItemMaster = theSystem.GetNewItemMasterObject()
        Item.ItemCode = Code
        Item.ItemName = "Item " & Code
        Item.ActivityGroup = theSystem.GetActivityGroupByCode(Code)
        ' The item takes whatever charge type sits first in the session's list. No test here
        ' asserts on it.
        Item.ChargeType = theSystem.GetChargeType(0)
        ' Item fields are set before AddItemMaster. Fields that callers set after this call, such
        ' as ItemName or ItemType, reach the database only through their own later SaveChanges.
        theSystem.AddItemMaster(Item)
        ' A single SaveChanges stores the groups and the item together. Callers read ItemID only
        ' after this, when the saved row exists.
        theSystem.SaveChanges()
        Return Item
    End Function

    ''' <summary>
    ''' Cleanup keyed on the code AddItem used. It is run before a test as well as in its Finally,
    ''' so rows left by an aborted run cannot clash with the codes a test adds.
    ''' </summary>
    Private Shared Sub RemoveItem(ByVal Code As String)
        Dim id As Object = Scalar("SELECT ItemID FROM tblItemMaster WHERE ItemCode=@p0", Code)
        ' No item row gives Nothing, as on a first run, and the per-item deletes are skipped.
        If id IsNot Nothing Then
            ' Rows keyed on the item's ItemID in the site and price tables go before the item's
            ' own row in tblItemMaster.
            For Each t As String In New String() {"tblAvailableItem", "tblItemPrice", "tblItemMaster"}
                Scalar("DELETE FROM " & t & " WHERE ItemID=@p0", id)
            Next
        End If
        ' The groups are removed even when no item exists. RemoveItem("TJ19E") therefore clears an
        ' activity group that never got an item.
        Scalar("DELETE FROM tblActivityGroup WHERE Code=@p0", Code)
        Scalar("DELETE FROM tblInvoiceGroup WHERE InvoiceGroup=@p0", Code)
    End Sub

    <Fact>
    Public Sub J016_J018_GroupsAndItemSavedAreReadBack()
        ' Each test opens its own OTIISSystem as the setup user, so no session state carries over
        ' from one test to the next.
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        ' This test reads back through Refresh in the same session rather than through a new
        ' OTIISSystem.
        RemoveItem("TJ018")
        Try
            AddItem(theSystem, "TJ018")
            theSystem.Refresh("SYD01", False)
            Dim Item As ItemMaster = theSystem.GetItemMasterByCode("TJ018")
            Assert.Equal("Item TJ018", Item.ItemName)
            Assert.Equal("TJ018", Item.ActivityGroup.ActivityCode)
            Assert.Equal("Activity TJ018", theSystem.GetActivityGroupByCode("TJ018").Description)
            ' Exactly one item is expected under the new activity group when GetAllItemMaster is
            ' given an empty argument.
            Assert.Equal(1, theSystem.GetActivityGroupByCode("TJ018").GetAllItemMaster("").Count)
        Finally
            RemoveItem("TJ018")
        End Try
    End Sub

    ''' As frmAddItemPrice (tax exempt, monthly) and frmAllocateItemOnSite's Apply, each followed by File > Save.
    <Fact>
    Public Sub J019_J020_PriceAndSiteAllocationAreSaved()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        RemoveItem("TJ019")
        Try
            ' ItemID is read from the object AddItem returns, after AddItem's own save.
            Dim ID As String = AddItem(theSystem, "TJ019").ItemID
            ' Prices are held per country; this one is for AU, at 12.5 per month.
            theSystem.GetCountry("AU").AddItemPrice(ID, 12.5D, OTIISChargeUnit.Monthly)
            theSystem.SaveChanges()
            ' The site's offset of 1.2 scales the AU base price for SYD01.
            theSystem.CurrentSite.SetUpAvailableItem(theSystem.GetItemMasterByCode("TJ019"), 1.2D)
            theSystem.SaveChanges()
            theSystem.Refresh("SYD01", False)
            Assert.Equal(12.5D, theSystem.GetItemMasterByCode("TJ019").GetItemPrice("AU").BasePrice)
            ' The enum value is checked as stored: the row for Monthly must hold 3 in ChargeUnit.
            Assert.Equal(3, CInt(Scalar("SELECT ChargeUnit FROM tblItemPrice WHERE ItemID=@p0", ID)))
            Dim a As AvailableItem = theSystem.CurrentSite.GetAvailableItem(ID)
            Assert.Equal(1.2D, a.OffSet)
            ' The site price is the base price times the offset, 12.5 × 1.2 = 15.
            Assert.Equal(15D, a.CurrentPrice())
            ' Taking the item off the site and saving must delete its tblAvailableItem row, so the
            ' count drops to zero.
            theSystem.CurrentSite.RemoveAvailableItem(ID)
            theSystem.SaveChanges()
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblAvailableItem WHERE ItemID=@p0", ID)))
        Finally
            RemoveItem("TJ019")
        End Try
    End Sub

    ''' As frmItemPrice (Edit): a base price typed with a thousands separator, OK, then File > Save.
    <Fact>
    Public Sub J019_BasePriceTypedWithAThousandsSeparatorIsSavedWhole()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        RemoveItem("TJ19P")
        Try
            Dim ID As String = AddItem(theSystem, "TJ19P").ItemID
            theSystem.GetCountry("AU").AddItemPrice(ID, 10D, OTIISChargeUnit.Monthly)
            theSystem.SaveChanges()
            ' A fresh session loads the price just saved, so the form edits a stored row rather
            ' than one still pending.
            theSystem = New OTIISSystem("admin", "admin", False)
            ' Reflection flags for the forms' non-public instance members, meaning their controls
            ' and Show methods.
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            ' The form is given this session by setting the non-public shared _theSystem property
            ' of VelveTia.Globals, before the form is built.
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Using form As New VelveTia.frmItemPrice
                ' Reads a form control by its property name. A misspelt name makes GetProperty
                ' return Nothing and the call throw NullReferenceException.
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                ' ShowEdit is called directly with the AU price, so the form loads that price
                ' without being shown on screen. Anything it throws arrives wrapped in a
                ' TargetInvocationException.
                form.GetType().GetMethod("ShowEdit", f).Invoke(form, New Object() {theSystem.GetCountry("AU").GetItemPrice(ID)})
                ' A parse that stops at the first comma, as Val does, would yield 1. The assertion
                ' below requires all of 1250.75.
                CType(ctl("txtBasePrice"), TextBox).Text = "1,250.75"
                CType(ctl("btnOK"), Button).PerformClick()
            End Using
            ' The save comes after the form is disposed, as File > Save would come after the
            ' dialog closes.
            theSystem.SaveChanges()
            ' The value is read straight from the table, so it shows what was stored and not what
            ' the in-memory price object holds.
            Assert.Equal(1250.75D, CDec(Scalar("SELECT BasePrice FROM tblItemPrice WHERE CountryCode='AU' AND ItemID=@p0", ID)))
        Finally
            RemoveItem("TJ19P")
        End Try
    End Sub

    ''' As frmTax and frmTaxRate for Australia (a first tax with only a rate to come, a second one in force),
    ''' then frmAddItemPrice (Add) with the tax its list shows, OK, then File > Save.
    <Fact>
    Public Sub J019_J036_NewPriceIsSavedWithTheTaxTheFormShows()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        ' One cleanup serves both before and after the test. Rates are deleted before their taxes,
        ' and both tax codes go each time.
        Dim Clean As Action = Sub()
                                  RemoveItem("TJ19T")
                                  Scalar("DELETE FROM tblTaxRate WHERE CountryCode='AU' AND TaxCode IN (9191, 9192)")
                                  Scalar("DELETE FROM tblTax WHERE CountryCode='AU' AND TaxCode IN (9191, 9192)")
                              End Sub
        Clean()
        Try
            Dim AU As Country = theSystem.GetCountry("AU")
            ' Tax 9191 gets only a rate that starts a month from today, so on the day of the run
            ' it has no rate in force.
            AU.AddTax(9191, "Levy", "Levy to come", 1, False)
            AU.GetTax("9191").AddNewTaxRate(Today.AddMonths(1), 12D, 1, 1)
            ' The first tax is saved on its own, before the second is added.
            theSystem.SaveChanges()
            AU.AddTax(9192, "GST", "GST", 1, False)
            ' Tax 9192 has a rate that began a year ago, so it is in force today at 10.
            AU.GetTax("9192").AddNewTaxRate(Today.AddYears(-1), 10D, 1, 1)
            Dim ID As String = AddItem(theSystem, "TJ19T").ItemID ' its File > Save also saves the second tax
            ' A new session reads both taxes from the database before the form fills its lists.
            theSystem = New OTIISSystem("admin", "admin", False)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Using form As New VelveTia.frmAddItemPrice
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                form.GetType().GetMethod("ShowAdd", f).Invoke(form, New Object() {theSystem.GetItemMasterByCode("TJ19T")})
                Dim cboCountry As ComboBox = CType(ctl("cboCountry"), ComboBox), cboTax As ComboBox = CType(ctl("cboTax"), ComboBox)
                ' The country is chosen by its display text, as a user picks it. The form's
                ' handler for that selection is what fills cboTax.
                cboCountry.SelectedIndex = cboCountry.Items.IndexOf("Australia")
                ' Only one tax may be offered, which leaves out 9191 with its rate still to come.
                Assert.Equal(1, cboTax.Items.Count)
                ' The entry's text joins the tax name, the word Currently and the rate in force.
                Assert.StartsWith("GST Currently 10", cboTax.Text)
                ' An 80 base price is typed; the test checks the tax saved with it, not the
                ' amount.
                CType(ctl("txtBasePrice"), TextBox).Text = "80"
                CType(ctl("btnOK"), Button).PerformClick()
            End Using
            theSystem.SaveChanges()
            ' The stored price must carry tax code 9192, the one the list showed.
            Assert.Equal(9192, CInt(Scalar("SELECT TaxCode FROM tblItemPrice WHERE CountryCode='AU' AND ItemID=@p0", ID)))
        Finally
            Clean()
        End Try
    End Sub

    ''' As frmAllocateItemOnSite on site SYD01: an item moved to the site's list and back again, OK, then File > Save.
    <Fact>
    Public Sub J020_SiteKeepsItsItemsWhenAnItemIsMovedToItAndBack()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        RemoveItem("TJ20A") : RemoveItem("TJ20Z")
        Try
            ' Two items are added, each with its own save inside AddItem.
            Dim Zeta As ItemMaster = AddItem(theSystem, "TJ20Z"), Alpha As ItemMaster = AddItem(theSystem, "TJ20A")
            ' The names are changed after AddItem's save and are stored by the save further down.
            ' The form's lists show these names, and the test finds its items by them.
            Zeta.ItemName = "Zeta J020" : Alpha.ItemName = "Alpha J020"
            theSystem.GetCountry("AU").AddItemPrice(Zeta.ItemID, 10D, OTIISChargeUnit.Monthly)
            theSystem.GetCountry("AU").AddItemPrice(Alpha.ItemID, 10D, OTIISChargeUnit.Monthly)
            ' Only Zeta starts on site SYD01; Alpha is on the AU price list but not on the site.
            theSystem.CurrentSite.SetUpAvailableItem(Zeta, 1D)
            theSystem.SaveChanges()
            ' A new session, so the form works from the stored allocation.
            theSystem = New OTIISSystem("admin", "admin", False)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Using form As New VelveTia.frmAllocateItemOnSite
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                form.GetType().GetMethod("ShowEdit", f).Invoke(form, New Object() {theSystem.CurrentSite})
                Dim LstItem As ListBox = CType(ctl("LstItem"), ListBox), LstAvailableItem As ListBox = CType(ctl("LstAvailableItem"), ListBox)
                ' IndexOf returns -1 for a missing name, and setting SelectedIndex to -1 clears
                ' the selection. The button click would then act on no item.
                LstItem.SelectedIndex = LstItem.Items.IndexOf("Alpha J020")
                ' Alpha is moved into the site's list and then straight back, leaving the site as
                ' it started.
                CType(ctl("btnForward"), Button).PerformClick()
                LstAvailableItem.SelectedIndex = LstAvailableItem.Items.IndexOf("Alpha J020")
                CType(ctl("btnBack"), Button).PerformClick()
                ' OK commits the form's lists to the session; the save below then writes them.
                CType(ctl("btnOK"), Button).PerformClick()
            End Using
            theSystem.SaveChanges()
            ' Zeta, which was never touched, must keep its row. Alpha must have none.
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblAvailableItem WHERE SiteID='SYD01' AND ItemID=@p0", Zeta.ItemID)))
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblAvailableItem WHERE SiteID='SYD01' AND ItemID=@p0", Alpha.ItemID)))
        Finally
            RemoveItem("TJ20A") : RemoveItem("TJ20Z")
        End Try
    End Sub

    ''' <summary>
    ''' Removes a location with everything this file attaches to it. The available-item rows are
    ''' found through tblSite, so they must go before the sites themselves. The location's two side
    ''' tables are cleared before tblLocation, and the company last by name.
    ''' </summary>
    Private Shared Sub RemoveSite(ByVal LocationCode As String, ByVal CompanyName As String)
        Scalar("DELETE FROM tblAvailableItem WHERE SiteID IN (SELECT SiteID FROM tblSite WHERE LocationCode=@p0)", LocationCode)
        Scalar("DELETE FROM tblSite WHERE LocationCode=@p0", LocationCode)
        For Each t As String In New String() {"tblLocationPhoneInfo", "tblLocationIBSSetting", "tblLocation"}
            Scalar("DELETE FROM " & t & " WHERE LocationCode=@p0", LocationCode)
        Next
        Scalar("DELETE FROM tblCompany WHERE Name=@p0", CompanyName)
    End Sub

    ''' As frmTeltelinCompany, frmLocation and frmSite in Add mode, then File > Save; then Copy Item to Site.
    <Fact>
    Public Sub J025_J026_J030_J023_NewCompanyLocationAndSiteTakeCopiedItems()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        ' Both site and item are cleared before the test, so a run that failed halfway starts from
        ' nothing.
        RemoveSite("TJ3", "Company TJ025")
        RemoveItem("TJ023")
        Try
            Dim Company As Company = theSystem.GetNewCompanyObject()
            With Company ' the form sets each of its fields, empty or not
                .CompanyName = "Company TJ025" : .RegisteredName = "TJ025 Pty Ltd" : .RegisteredNumber = "" : .WebPage = "" : .Email = ""
                .Phone = "" : .Fax = "" : .BankAccountNo = "" : .BankAccoutName = "" : .AddressLine1 = "" : .AddressLine2 = "" : .AddressLine3 = ""
                .PostCode = "" : .AltName = "" : .AltAddressLine1 = "" : .AltAddressLine2 = "" : .AltAddressLine3 = "" : .AltRegisteredName = ""
            End With
            ' The company takes the first language and the first currency the session holds.
            Company.DefaultLanguage = CType(theSystem.Languages.Item(0), Language)
            Company.Currency = theSystem.GetCurrency(0)
            theSystem.AddCompany(Company)
            ' The new location goes under the first city of Australia.
            Dim City As City = theSystem.GetCountry("AU").GetCity(0)
            City.AddLocation("TJ3", "Location TJ026")
            With City.GetLocation("TJ3") ' as frmLocation's OK
                .ContactPhone = "02 9999 0000" : .CountryPrefix = "61" : .MinimumMBPerDay = 5D : .ProxyURL = "http://127.0.0.1:3128/"
            End With
            ' The site is created from its location and tied to the new company before its fields
            ' are set.
            Dim Site As Site = City.GetLocation("TJ3").GetNewSiteObject(Company)
            With Site ' the form sets each of its fields, empty or not
                .SiteName = "Site TJ030" : .Description = "" : .WebPage = "" : .Email = "" : .Phone = "" : .Fax = "" : .PostCode = "2000"
                .AddressLine1 = "2 George St" : .AddressLine2 = "" : .AddressLine3 = "" : .AltSiteName = "" : .AltAddressLine1 = "" : .AltAddressLine2 = ""
                .AltAddressLine3 = "" : .AltDescription = "" : .BankName = "" : .AltBankName = "" : .AccountName = "" : .AltAccountName = "" : .BranchName = ""
                .AltBranchName = "" : .BranchNumber = "" : .AccountType = "" : .AltAccountType = "" : .BSBNumber = "" : .AccountNo = "" : .SwiftCode = ""
                .MerchantID = "" : .InvoiceNote = "" : .AltInvoiceNote = "" : .TerminalID = "" : .ReportType = OTIISSiteReportType.Company : .WorkstationPackagesEnabled = False
                .ActiveSite = True : .ChargeCallBilling = False : .ChargeInternetBilling = False : .CallTransactionLimit = 0 : .InternetUsageTransactionLimit = 0 : .HottdeskVersion = 2
            End With
            ' The first site type is used.
            Site.SiteType = theSystem.GetSiteType(0)
            ' The site is added only after all its fields are set.
            City.GetLocation("TJ3").AddSite(Site)
            Dim ID As String = AddItem(theSystem, "TJ023").ItemID
            ' The item is put on the current site, SYD01, so that it can be copied from there.
            theSystem.CurrentSite.SetUpAvailableItem(theSystem.GetItemMasterByCode("TJ023"), 1D)
            ' One save stores company, location, site and the item allocation together.
            theSystem.SaveChanges()
            ' The new site's ID is read only after the save.
            Dim NewSiteID As String = Site.SiteID
            ' The new ID is expected to begin with SYD, like the current site's.
            Assert.StartsWith("SYD", NewSiteID)
            ' Copies the current site's available items, the new TJ023 row among them, onto the
            ' new site. The copy is saved on its own below.
            theSystem.CurrentSite.CopyAvailableItem(NewSiteID)
            theSystem.SaveChanges()
            theSystem.Refresh("SYD01", False)
            ' The site and its company are read back by ID after Refresh.
            Assert.Equal("Site TJ030", theSystem.GetSite(NewSiteID).SiteName)
            Assert.Equal("Company TJ025", theSystem.GetSite(NewSiteID).Company.CompanyName)
            ' One location edit lands in three tables: ProxyURL in tblLocation, the prefix in
            ' tblLocationPhoneInfo, and the MB minimum in tblLocationIBSSetting. These are the
            ' same tables RemoveSite clears.
            Assert.Equal("http://127.0.0.1:3128/", Scalar("SELECT ProxyURL FROM tblLocation WHERE LocationCode='TJ3'"))
            Assert.Equal("61", Scalar("SELECT CountryPrefix FROM tblLocationPhoneInfo WHERE LocationCode='TJ3'"))
            Assert.Equal(5D, CDec(Scalar("SELECT MinMBPerDay FROM tblLocationIBSSetting WHERE LocationCode='TJ3'")))
            ' Exactly one row must link the copied item to the new site.
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblAvailableItem WHERE SiteID=@p0 AND ItemID=@p1", NewSiteID, ID)))
        Finally
            RemoveSite("TJ3", "Company TJ025")
            RemoveItem("TJ023")
        End Try
    End Sub

    ''' As frmSuite (Add) and frmSuiteMarkUp on site SYD01, each followed by File > Save.
    <Fact>
    Public Sub J034_SuiteAddedAndMarkedUpIsSaved()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        ' The suite number is cleared first, so AddSuite never meets a row left by an earlier run.
        Scalar("DELETE FROM tblSuite WHERE SiteID='SYD01' AND SuiteNo=934")
        Try
            ' The suite is added and saved before the mark-up, so the mark-up works on a stored
            ' suite.
            theSystem.CurrentSite.AddSuite("934", "Suite J034", 1000D, 1100D, 50D, True)
            theSystem.SaveChanges()
            ' A 20% mark-up applied to the whole site.
            theSystem.CurrentSite.ApplyGlobalMarkUp(20D, True)
            theSystem.SaveChanges()
            theSystem.Refresh("SYD01", False)
            Dim s As Suite = theSystem.CurrentSite.GetSuite("934")
            Assert.Equal("Suite J034", s.Description)
            ' 1200 is 1000 plus 20% of 1000. The same figure must be in the object after Refresh
            ' and in the RentPrice column.
            Assert.Equal(1200D, s.UnitPrice)
            Assert.Equal(1200D, CDec(Scalar("SELECT RentPrice FROM tblSuite WHERE SiteID='SYD01' AND SuiteNo=934")))
        Finally
            Scalar("DELETE FROM tblSuite WHERE SiteID='SYD01' AND SuiteNo=934")
        End Try
    End Sub

    ''' As frmAddExtension (Add Range) and frmExtension on location SY1, then File > Save; and frmVLANList's Import.
    <Fact>
    Public Sub J041_J043_ExtensionRangeIsSavedAndVLANListIsImported()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        ' The pattern '941_' matches any four-character number from 9410 to 9419, which covers
        ' every extension this test adds.
        Scalar("DELETE FROM tblExtension WHERE LocationCode='SY1' AND ExtensionNo LIKE '941_'")
        Scalar("DELETE FROM tblVLAN WHERE LocationCode='SY1' AND VLAN='943'")
        Try
            Dim Location As Location = theSystem.CurrentSite.Location
            ' The range includes both ends, so 9410 to 9412 gives three extensions, as the count
            ' below expects.
            Location.AddExtensionRange("9410", "9412")
            ' One extension of the range is turned off before the save; the table must then hold 0
            ' in Active for it.
            Location.GetExtension("9411").Active = False
            theSystem.SaveChanges()
            Assert.Equal(3, CInt(Scalar("SELECT COUNT(*) FROM tblExtension WHERE LocationCode='SY1' AND ExtensionNo LIKE '941_'")))
            Assert.Equal(0, CInt(Scalar("SELECT Active FROM tblExtension WHERE LocationCode='SY1' AND ExtensionNo='9411'")))
            ' This VLAN row is written to the table directly, outside the session. LoadVLANList
            ' comes after the insert so that the row is in the list.
            Scalar("INSERT INTO tblVLAN (LocationCode, VLAN, AllocatedTo) VALUES ('SY1', '943', 'TST01')")
            Location.LoadVLANList()
            Dim VLANs As DataView = Location.GetAllVLANs()
            ' Filtering the view to the one VLAN leaves a single row when the load picked it up.
            VLANs.RowFilter = "VLAN='943'"
            Assert.Equal(1, VLANs.Count)
            ' The VLAN object is built from the row in the view.
            Dim theVLAN As New VLAN(VLANs(0).Row)
            Assert.False(theVLAN.IsVLANActiveOnOtherSite())
            ' Releasing the VLAN and saving must leave AllocatedTo as NULL, which Scalar returns
            ' as DBNull.Value.
            theVLAN.RemoveActiveVLAN()
            theSystem.SaveChanges()
            Assert.Equal(DBNull.Value, Scalar("SELECT AllocatedTo FROM tblVLAN WHERE LocationCode='SY1' AND VLAN='943'"))
        Finally
            Scalar("DELETE FROM tblExtension WHERE LocationCode='SY1' AND ExtensionNo LIKE '941_'")
            Scalar("DELETE FROM tblVLAN WHERE LocationCode='SY1' AND VLAN='943'")
        End Try
    End Sub

    ''' As frmCountry (Add), frmCity (Add), frmTaskTimerGroup, frmStandardCode / frmStandardDescription and frmSiteEmail, then File > Save.
    <Fact>
    Public Sub J028_J029_J032_J044_J046_CodeTablesAreSaved()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        ' Cleanup covers every code table this test touches. Standard descriptions go before their
        ' standard code.
        Dim Clean As Action = Sub()
                                  For Each Sql As String In New String() {"DELETE FROM tblCity WHERE Description='City J029'", "DELETE FROM tblCountry WHERE CountryCode='ZJ'",
                                      "DELETE FROM tblTaskTimerGroup WHERE Title='Group J044'", "DELETE FROM tblStandardDescription WHERE StandardCode='CODEJ046'",
                                      "DELETE FROM tblStandardCode WHERE StandardCode='CODEJ046'", "DELETE FROM tblSiteEmail WHERE Email='j032@localhost'"}
                                      Scalar(Sql)
                                  Next
                              End Sub
        Clean()
        Try
            ' The country is added with the first language's ID.
            theSystem.AddCountry("ZJ", "Country J028", True, "AUD", theSystem.Languages(0).LanguageID, "en-AU")
            theSystem.GetCountry("AU").AddCity("City J029")
            theSystem.AddTaskTimerGroup("Group J044", "Typing team")
            theSystem.AddStandardCode("CODEJ046")
            ' The description is stored against a language, a country and the value 2.
            theSystem.GetStandardCode("CODEJ046").AddStandardDescription(theSystem.Languages(0), theSystem.GetCountry("AU"), "Typing per page", 2)
            ' The address is stored under the value 1, and the same value is used to read it back.
            theSystem.CurrentSite.AddEmail(1, "j032@localhost")
            theSystem.SaveChanges()
            theSystem.Refresh("SYD01", False)
            Assert.Equal("Country J028", theSystem.GetCountry("ZJ").Description)
            ' The city must appear exactly once under AU by the name given.
            Assert.True(theSystem.GetCountry("AU").GetAllCties("City J029").Count = 1, "city")
            ' The group list is turned into a table so it can be filtered by title.
            Assert.True(theSystem.GetAllTaskTimerGroups().ToTable().Select("Title='Group J044'").Length = 1, "group")
            ' The same code, language value and country used when adding must find exactly one
            ' description.
            Assert.Equal(1, theSystem.GetAllStandardDescription("CODEJ046", 1, "AU").Count)
            ' Exactly one address is expected under 1 for the current site, so SYD01 must have no
            ' other address stored there.
            Assert.Equal(1, theSystem.CurrentSite.GetAllEmailList(1).Count)
        Finally
            Clean()
        End Try
    End Sub

    ''' As frmDefaultInvoiceItem (Add, twice) for Australia, then File > Save.
    <Fact>
    Public Sub J024_DefaultInvoiceItemsAreSavedInOrder()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        RemoveItem("TJ024")
        Try
            Dim ID As String = AddItem(theSystem, "TJ024").ItemID
            ' The view lists Australia's default items, and the new item is added through it.
            Dim View As ProposedTenancyDefaultItemView = theSystem.GetAllDefaultProposedTenancyDefaultItems("AU")
            ' The item is added with a quantity of 2; the flag True is passed as given.
            View.AddDefaultItem(ID, 2, True)
            theSystem.SaveChanges()
            Assert.Equal(2, CInt(Scalar("SELECT DefaultQty FROM tblProposedTenancyDefaultItem WHERE CountryCode='AU' AND ItemID=@p0", ID)))
            ' A fresh view for AU must count exactly one default item, so no other default items
            ' for AU may exist.
            Assert.Equal(1, theSystem.GetAllDefaultProposedTenancyDefaultItems("AU").Count)
        Finally
            ' This row is deleted by looking the item up by code, so it must run before RemoveItem
            ' deletes the item.
            Scalar("DELETE FROM tblProposedTenancyDefaultItem WHERE ItemID=(SELECT ItemID FROM tblItemMaster WHERE ItemCode='TJ024')")
            RemoveItem("TJ024")
        End Try
    End Sub

    ''' As frmItemOnSite (offset), frmItemPriceList (load, Generate CSV) and frmTaskTimerOffset (Add).
    <Fact>
    Public Sub J021_J022_J045_OffsetPriceListAndTaskTimerOffset()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        RemoveItem("TJ022")
        Scalar("DELETE FROM tblTaskTimerGroup WHERE Title='Group J045'")
        ' A Guid in "N" format makes the temp file name unique, so parallel or repeated runs never
        ' share a file.
        Dim FileName As String = IO.Path.Combine(IO.Path.GetTempPath(), "J022_" & Guid.NewGuid().ToString("N") & ".csv")
        Try
            Dim ID As String = AddItem(theSystem, "TJ022").ItemID
            theSystem.GetCountry("AU").AddItemPrice(ID, 10D, OTIISChargeUnit.Monthly)
            theSystem.CurrentSite.SetUpAvailableItem(theSystem.GetItemMasterByCode("TJ022"), 1D)
            ' The group is added and saved here, and later found again by its title.
            theSystem.AddTaskTimerGroup("Group J045", "")
            theSystem.SaveChanges()
            Dim Avail As AvailableItemView = theSystem.GetAllAvailableItems()
            ' Filtering by the item alone must leave its single allocation, on SYD01.
            Avail.SetRowItemFilter(theSystem.GetItemMasterByCode("TJ022"), Nothing)
            Assert.Equal(1, Avail.Count)
            ' Filtering by country alone is not checked. The next call narrows the view to the
            ' item in AU, so row 0 is its allocation.
            Avail.SetRowItemFilter(Nothing, theSystem.GetCountry("AU"))
            Avail.SetRowItemFilter(theSystem.GetItemMasterByCode("TJ022"), theSystem.GetCountry("AU"))
            Avail.GetAvailableItem(0).OffSet = 1.5D
            ' Update passes the changed row back to the view before the save.
            Avail.Update(Avail.GetAvailableItem(0))
            theSystem.SaveChanges()
            Assert.Equal(1.5D, CDec(Scalar("SELECT OffSet FROM tblAvailableItem WHERE SiteID='SYD01' AND ItemID=@p0", ID)))
            Dim View As DataView = theSystem.GetItemPriceListView(theSystem.CurrentSite)
            ' The price list takes the AU base price times the site offset, 10 × 1.5 = 15.
            Assert.Equal(15D, CDec(View.ToTable().Select("ItemCode='TJ022'")(0)("CurrentPrice")))
            ' The file is written with a tab between fields; the test checks only that the item
            ' code appears in it.
            theSystem.CurrentSite.GenerateItemPriceListFile(FileName, True, vbTab)
            Assert.Contains("TJ022", IO.File.ReadAllText(FileName))
            theSystem.Refresh("SYD01", False)
            ' The group is looked up again after Refresh. FindIndex gives -1 if the title is
            ' missing.
            Dim g As Integer = theSystem.TaskTimerGroups.FindIndex(Function(x) x.Title = "Group J045")
            theSystem.GetCountry("AU").AddTaskTimerOffSet(theSystem.GetItemMasterByCode("TJ022"), theSystem.GetTaskTimerGroup(g), 0.8D)
            theSystem.SaveChanges()
            ' The offset row is checked by item only, so this item must have no other task-timer
            ' offset.
            Assert.Equal(0.8D, CDec(Scalar("SELECT OffSet FROM tblTaskTimerOffset WHERE ItemID=@p0", ID)))
        Finally
            ' These rows are found through the item's code, so they go before RemoveItem.
            Scalar("DELETE FROM tblTaskTimerOffset WHERE ItemID=(SELECT ItemID FROM tblItemMaster WHERE ItemCode='TJ022')")
            Scalar("DELETE FROM tblTaskTimerGroup WHERE Title='Group J045'")
            RemoveItem("TJ022")
            ' File.Delete does not throw when the file was never written, so cleanup also works
            ' after an early failure.
            IO.File.Delete(FileName)
        End Try
    End Sub

    ''' As frmTaskTimerGroup (Add, twice) and frmTaskTimerOffset (Add for each new group), then one File > Save.
    <Fact>
    Public Sub J045_OffsetsOfNewGroupsTakeTheirSavedGroupID()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        RemoveItem("TJ045")
        Try
            Dim Item As ItemMaster = AddItem(theSystem, "TJ045")
            ' Both groups and their offsets are added without a save in between, so neither group
            ' has a stored ID yet when its offset is made.
            For Each Title As String In New String() {"Group J045a", "Group J045b"}
                theSystem.AddTaskTimerGroup(Title, "")
                ' The lambda finds the group just added by its title. A title ending in a gets
                ' 0.7; the other gets 1.3.
                theSystem.GetCountry("AU").AddTaskTimerOffSet(Item, theSystem.GetTaskTimerGroup(theSystem.TaskTimerGroups.FindIndex(Function(x) x.Title = Title)), If(Title.EndsWith("a"), 0.7D, 1.3D))
            Next
            theSystem.SaveChanges()
            ' The join on GroupID checks that each offset was stored under the ID its own group
            ' received in the same save.
            Assert.Equal(0.7D, CDec(Scalar("SELECT o.OffSet FROM tblTaskTimerOffSet o JOIN tblTaskTimerGroup g ON g.GroupID=o.GroupID WHERE g.Title='Group J045a' AND o.ItemID=@p0", Item.ItemID)))
            Assert.Equal(1.3D, CDec(Scalar("SELECT o.OffSet FROM tblTaskTimerOffSet o JOIN tblTaskTimerGroup g ON g.GroupID=o.GroupID WHERE g.Title='Group J045b' AND o.ItemID=@p0", Item.ItemID)))
        Finally
            Scalar("DELETE FROM tblTaskTimerOffSet WHERE ItemID=(SELECT ItemID FROM tblItemMaster WHERE ItemCode='TJ045')")
            ' The pattern 'Group J045_' needs one character after J045. It matches a and b but not
            ' the 'Group J045' of the earlier test.
            Scalar("DELETE FROM tblTaskTimerGroup WHERE Title LIKE 'Group J045_'")
            RemoveItem("TJ045")
        End Try
    End Sub

    ''' As frmVirtualOffice (Add) and frmSelectExtensionPool's Reserve and Remove, each followed by File > Save.
    <Fact>
    Public Sub J035_J042_VirtualOfficeItemAndExtensionPool()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        RemoveItem("TJ035")
        ' The pool row is cleared before the extension it names.
        Scalar("DELETE FROM tblExtensionPool WHERE LocationCode='SY1' AND ExtensionNo='9420'")
        Scalar("DELETE FROM tblExtension WHERE LocationCode='SY1' AND ExtensionNo='9420'")
        Try
            ' ItemType is set after AddItem's save and is stored by the save below.
            AddItem(theSystem, "TJ035").ItemType = OTIISItemType.VirtualOffice
            ' A range with the same start and end adds exactly one extension.
            theSystem.CurrentSite.Location.AddExtensionRange("9420", "9420")
            theSystem.SaveChanges()
            ' Looking the item up by its code among virtual-office items must find one row.
            Assert.Equal(1, theSystem.GetAllVirtualOfficeItemView("TJ035").Count)
            ' Setting ExtensionPool and saving must insert the pool row. Setting it back to False
            ' and saving must delete it again.
            theSystem.CurrentSite.Location.GetExtension("9420").ExtensionPool = True
            theSystem.SaveChanges()
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblExtensionPool WHERE LocationCode='SY1' AND ExtensionNo='9420'")))
            Assert.True(theSystem.CurrentSite.Location.GetExtension("9420").IsInPool)
            theSystem.CurrentSite.Location.GetExtension("9420").ExtensionPool = False
            theSystem.SaveChanges()
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblExtensionPool WHERE LocationCode='SY1' AND ExtensionNo='9420'")))
        Finally
            RemoveItem("TJ035")
            Scalar("DELETE FROM tblExtensionPool WHERE LocationCode='SY1' AND ExtensionNo='9420'")
            Scalar("DELETE FROM tblExtension WHERE LocationCode='SY1' AND ExtensionNo='9420'")
        End Try
    End Sub

    ''' As frmVirtualOfficePromotion (New, site SYD01) and frmSiteContent (site name in a language), then File > Save.
    <Fact>
    Public Sub J033_J039_PromotionAndSiteContentAreSaved()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        RemoveItem("TJ039")
        ' The site name for language code 1 is cleared so the save stores a fresh row.
        Scalar("DELETE FROM tblSiteContent WHERE SiteID='SYD01' AND LanguageCode=1")
        Try
            Dim ID As String = AddItem(theSystem, "TJ039").ItemID
            ' The promotion ties site, item and country together with a period of 3 and a value of
            ' 25.
            theSystem.GetCountry("AU").AddVirtualOfficePromotion(theSystem.CurrentSite, theSystem.GetItemMasterByCode("TJ039"), 3, 25D, True, "Three months")
            ' The site name is set through the system, not through the site object, and is stored
            ' by the same save.
            theSystem.UpdateSiteName("SYD01", 1, "Sydney CBD")
            theSystem.SaveChanges()
            Assert.Equal(3, CInt(Scalar("SELECT DiscountPeriod FROM tblVirtualOfficePromotion WHERE SiteID='SYD01' AND ItemID=@p0", ID)))
            Assert.Equal("Sydney CBD", Scalar("SELECT SiteName FROM tblSiteContent WHERE SiteID='SYD01' AND LanguageCode=1"))
        Finally
            Scalar("DELETE FROM tblVirtualOfficePromotion WHERE ItemID=(SELECT ItemID FROM tblItemMaster WHERE ItemCode='TJ039')")
            Scalar("DELETE FROM tblSiteContent WHERE SiteID='SYD01' AND LanguageCode=1")
            RemoveItem("TJ039")
        End Try
    End Sub

    ''' As frmAllocateAvailableItem: tick every site of Australia for the item, Apply Changes, File > Save.
    <Fact>
    Public Sub J020_AllocationViewTicksAreApplied()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        RemoveItem("TJ020")
        Try
            Dim ID As String = AddItem(theSystem, "TJ020").ItemID
            ' Available items are loaded before the allocation view is built from them.
            theSystem.LoadAvailableItems()
            Dim View As AvailableItemAllocationView = theSystem.GetAllItemAllocations(theSystem.GetItemMasterByCode("TJ020"))
            ' Choosing AU must leave one row, so SYD01 is the only AU site the view lists.
            View.Country = theSystem.GetCountry("AU")
            Assert.Equal(1, View.Count)
            View.SelectAll()
            ' Ticks change nothing until ApplyChanges; the save then stores the allocation.
            View.ApplyChanges()
            theSystem.SaveChanges()
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblAvailableItem WHERE SiteID='SYD01' AND ItemID=@p0", ID)))
        Finally
            RemoveItem("TJ020")
        End Try
    End Sub

    ''' As frmLocalMarket's OK on location SY1 then File > Save; and frmAccoutPeriodStatus for the open period.
    <Fact>
    Public Sub J027_J031_LocalMarketIsSavedAndPeriodStatusCounts()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        ' These counts are checked before anything is changed, for the period now open at SYD01.
        Dim Period As String = theSystem.CurrentSite.GetOpenPeriod.PeriodCode
        ' One open AU period and no closed one are expected for that code.
        Assert.Equal(1, theSystem.GetNoOfOpenPeriod(Period, "AU"))
        Assert.Equal(0, theSystem.GetNoOfClosedPeriod(Period))
        Assert.Equal(1, theSystem.GetAccountPeriodStatus(Period).Count)
        ' The market row is deleted, so the save below must create it rather than update it.
        Scalar("DELETE FROM tblOfficeMarket WHERE LocationCode='SY1'")
        Try
            With theSystem.CurrentSite.Location
                ' The deposit goes through the location's own FormatDecimalValue, as the form
                ' passes typed text; the other figures are plain numbers.
                .SecurityDeposit = .FormatDecimalValue("2000") : .InternetPrice = 60 : .LeaseRisk = "Low" : .MinOfficeSize = 10
                .MonthlyRent = 900 : .OfficeFitOut = 5000 : .PhonePrice = 40 : .ReceptionistSalary = 50000 : .SecretarySalary = 55000
            End With
            theSystem.SaveChanges()
            Assert.Equal("Low", Scalar("SELECT LeaseRisk FROM tblOfficeMarket WHERE LocationCode='SY1'"))
            Assert.Equal(900D, CDec(Scalar("SELECT MonthlyRent FROM tblOfficeMarket WHERE LocationCode='SY1'")))
        Finally
            Scalar("DELETE FROM tblOfficeMarket WHERE LocationCode='SY1'")
        End Try
    End Sub

    ''' As frmSelectVirtualSetUpFee (Virtual Office, Australia) and frmVirtualSetUpFee's OK on site SYD01, then File > Save.
    <Fact>
    Public Sub J040_SetUpFeeIsListedAndSet()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        RemoveItem("TJ040")
        Try
            Dim ID As String = AddItem(theSystem, "TJ040").ItemID
            ' The price is added with Nothing for the charge unit.
            theSystem.GetCountry("AU").AddItemPrice(ID, 100D, Nothing)
            theSystem.CurrentSite.SetUpAvailableItem(theSystem.GetItemMasterByCode("TJ040"), 1D)
            theSystem.SaveChanges()
            ' Linking the item to SYD01 under set-up type 1 is written straight to the table,
            ' after the save, so the view below reads it from there.
            Scalar("INSERT INTO tblSiteSetUpFee (SiteID, SetUpTypeID, ItemID) VALUES ('SYD01', 1, @p0)", ID)
            Dim View As SetUpFeeItemView = theSystem.GetAllVirtualOfficeSetUpFees()
            ' With the country set, no city chosen, and LoadFilter called, the view shows every AU
            ' site's fee.
            View.SelectedCountry = theSystem.GetCountry("AU")
            View.SelectedCity = Nothing
            View.LoadFilter()
            ' The fee listed for SYD01 is the item's base price, 100, at its offset of 1.
            Assert.Equal(100D, CDec(View.ToTable().Select("SiteID='SYD01'")(0)("Price")))
            ' Setting the fee to 150 is stored as an offset on the available item, 150 / 100 =
            ' 1.5, not as a new price.
            theSystem.CurrentSite.SetSetUpFee(OTIISSetUpFeeType.VirtualOfficeSetUpFee, 150D)
            theSystem.SaveChanges()
            Assert.Equal(1.5D, CDec(Scalar("SELECT OffSet FROM tblAvailableItem WHERE SiteID='SYD01' AND ItemID=@p0", ID)))
        Finally
            Scalar("DELETE FROM tblSiteSetUpFee WHERE ItemID=(SELECT ItemID FROM tblItemMaster WHERE ItemCode='TJ040')")
            RemoveItem("TJ040")
        End Try
    End Sub

    ''' As frmInvoiceGroup (Add, twice), File > Save; then frmInvoiceGroup (Edit) in a new session, File > Save.
    <Fact>
    Public Sub J017_InvoiceGroupsAreAddedEditedAndReadBack()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        ' Nothing is cleared first; the Finally removes both groups.
        Try
            theSystem.AddInvoiceGroup("TJ17A", "Group J017 A")
            theSystem.AddInvoiceGroup("TJ17B", "Group J017 B")
            theSystem.SaveChanges()
            ' A new session, so the edit is made to groups loaded from the table.
            theSystem = New OTIISSystem("admin", "admin", False)
            ' The group is found by walking the list by index and comparing codes.
            For i As Integer = 0 To theSystem.InvoiceGroupCount - 1
                If theSystem.GetInvoiceGroup(i).InvoiceCode = "TJ17B" Then theSystem.GetInvoiceGroup(i).Description = "Group J017 B edited"
            Next
            theSystem.SaveChanges()
            ' TJ17A must still exist once, untouched by the edit to TJ17B.
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblInvoiceGroup WHERE InvoiceGroup='TJ17A'")))
            Assert.Equal("Group J017 B edited", Scalar("SELECT Description FROM tblInvoiceGroup WHERE InvoiceGroup='TJ17B'"))
        Finally
            Scalar("DELETE FROM tblInvoiceGroup WHERE InvoiceGroup IN ('TJ17A', 'TJ17B')")
        End Try
    End Sub

    ''' As frmSetUpVirtualOffice: frmAddItemPrice (Add, tax exempt) then frmItemPrice (Edit), each followed by File > Save.
    <Fact>
    Public Sub J036_VirtualOfficeBasePriceIsAddedThenEdited()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        RemoveItem("TJ036")
        Try
            Dim ID As String = AddItem(theSystem, "TJ036").ItemID
            Assert.Null(theSystem.GetCountry("AU").GetItemPrice(ID)) ' the form's check that the item has no price there yet
            ' The price carries a loyalty credit of 5 along with its base and unit.
            theSystem.GetCountry("AU").AddItemPriceWithLoyaltyCredit(ID, 99.5D, OTIISChargeUnit.Monthly, 5D)
            theSystem.SaveChanges()
            ' The price is read back in a new session and then edited there.
            theSystem = New OTIISSystem("admin", "admin", False)
            Assert.Equal(99.5D, theSystem.GetCountry("AU").GetItemPrice(ID).BasePrice)
            ' Changing BasePrice on the loaded object and saving must update the stored row.
            theSystem.GetCountry("AU").GetItemPrice(ID).BasePrice = 105D
            theSystem.SaveChanges()
            Assert.Equal(105D, CDec(Scalar("SELECT BasePrice FROM tblItemPrice WHERE CountryCode='AU' AND ItemID=@p0", ID)))
        Finally
            RemoveItem("TJ036")
        End Try
    End Sub

    ''' As frmSelectVirtualOfficeProduct (search) and frmSelectVirtualOfficePackage's Select with frmVirtualOfficePackage's OK, then File > Save.
    <Fact>
    Public Sub J037_J038_OnlineProductIsListedAndPackageIsEdited()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        RemoveItem("TJ037") : RemoveItem("TJ038")
        Try
            ' The type is set after each AddItem's save; one save below stores both.
            AddItem(theSystem, "TJ037").ItemType = OTIISItemType.VirtualOffice
            AddItem(theSystem, "TJ038").ItemType = OTIISItemType.VirtualOffice
            theSystem.SaveChanges()
            Dim Product As String = theSystem.GetItemMasterByCode("TJ037").ItemID, Package As String = theSystem.GetItemMasterByCode("TJ038").ItemID
            ' The product row and the package link are written straight to the tables, after the
            ' save.
            Scalar("INSERT INTO tblVirtualOfficeProduct (ItemID, Description) VALUES (@p0, 'Online J037')", Product)
            Scalar("INSERT INTO tblVirtualOfficePackagedItem (PackageID, ItemID) VALUES (@p0, @p1)", Package, Product)
            ' A new session builds its product and package views after those inserts, so they
            ' include them.
            theSystem = New OTIISSystem("admin", "admin", False)
            Dim Products As VirtualOfficeProductView = theSystem.GetAllVirtualOfficeProducts()
            ' The product is searched for by its description, not its code.
            Products.Criteria = "Online J037"
            Assert.Equal(1, Products.Count)
            Dim Packages As VirtualOfficePackageView = theSystem.GetAllVirtualOfficePackages()
            ' The package is found by its ItemCode column, and that row index is used to get the
            ' package object.
            For i As Integer = 0 To Packages.Count - 1
                If CStr(Packages(i)("ItemCode")) = "TJ038" Then
                    Packages.GetVirtualOfficePackage(i).Description = "Package J038"
                    Packages.GetVirtualOfficePackage(i).Active = True
                End If
            Next
            theSystem.SaveChanges()
            ' The package description ends up in tblItemMaster, and the tblVirtualOfficePackage
            ' row must exist.
            Assert.Equal("Package J038", Scalar("SELECT Description FROM tblItemMaster WHERE ItemID=@p0", Package))
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblVirtualOfficePackage WHERE ItemID=@p0", Package)))
        Finally
            ' Each of the three tables is cleared through the items' codes, so this must run
            ' before RemoveItem.
            For Each t As String In New String() {"tblVirtualOfficePackage", "tblVirtualOfficePackagedItem", "tblVirtualOfficeProduct"}
                Scalar("DELETE FROM " & t & " WHERE ItemID IN (SELECT ItemID FROM tblItemMaster WHERE ItemCode IN ('TJ037', 'TJ038'))")
            Next
            RemoveItem("TJ037") : RemoveItem("TJ038")
        End Try
    End Sub

    ''' As frmLocation's OK (Add), File > Save; then frmLocation's OK (Edit) in a new session, File > Save.
    <Fact>
    Public Sub J026_LocationPhoneFaxAndChargesAreSaved()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Scalar("DELETE FROM tblLocation WHERE LocationCode='TJ6'")
        Try
            ' The location goes under the first city of Australia in both sessions.
            theSystem.GetCountry("AU").GetCity(0).AddLocation("TJ6", "Location J026")
            With theSystem.GetCountry("AU").GetCity(0).GetLocation("TJ6")
                .DefaultChargePerMB = 0.5D : .DefaultChargePerMin = 0.2D : .DefaultComplementary = 100D : .DefaultChargeType = OTIISNetBillingType.Voluntary
                .ContactPhone = "02 9999 0026" : .ContactFax = "02 9999 0027"
            End With
            theSystem.SaveChanges()
            ' The second session edits the stored location and checks the first session's values
            ' on the way.
            theSystem = New OTIISSystem("admin", "admin", False)
            With theSystem.GetCountry("AU").GetCity(0).GetLocation("TJ6")
                Assert.Equal("02 9999 0026", .ContactPhone)
                Assert.Equal(OTIISNetBillingType.Voluntary, .DefaultChargeType)
                ' Only the per-minute charge and the fax change in this edit.
                .DefaultChargePerMin = 0.3D : .ContactFax = "02 9999 0028"
            End With
            theSystem.SaveChanges()
            Assert.Equal(0.3D, CDec(Scalar("SELECT DefaultChargePerMin FROM tblLocation WHERE LocationCode='TJ6'")))
            ' The complimentary amount set in the first session must survive an edit that did not
            ' touch it.
            Assert.Equal(100, CInt(Scalar("SELECT Complementary FROM tblLocation WHERE LocationCode='TJ6'")))
            ' The fax typed on the form is stored in the Fax column.
            Assert.Equal("02 9999 0028", Scalar("SELECT Fax FROM tblLocation WHERE LocationCode='TJ6'"))
        Finally
            Scalar("DELETE FROM tblLocation WHERE LocationCode='TJ6'")
        End Try
    End Sub

    ''' As frmSelectLocation's Select into frmLocalMarket (shown, then OK) for two locations, then File > Save.
    <Fact>
    Public Sub J027_StoredLocalMarketIsShownAndEdited()
        ' Cleanup removes the market rows of both locations and the location TJ7 it inserted.
        Dim Clean As Action = Sub()
                                  Scalar("DELETE FROM tblOfficeMarket WHERE LocationCode IN ('SY1', 'TJ7')")
                                  Scalar("DELETE FROM tblLocation WHERE LocationCode='TJ7'")
                              End Sub
        Clean()
        Try
            ' The location is inserted straight into the table, under the SYD city code, before
            ' any session exists.
            Scalar("INSERT INTO tblLocation (LocationCode, Description, CityCode) VALUES ('TJ7', 'Location J027', 'SYD')")
            For Each Rent As Decimal In New Decimal() {900D, 950D} ' stored in one session, shown and edited in the next
                Dim theSystem As New OTIISSystem("admin", "admin", False)
                ' Each pass lists the AU locations with an empty argument.
                Dim View As DataView = theSystem.GetCountry("AU").GetAllLocations("")
                For i As Integer = 0 To View.Count - 1
                    ' Each location object is built over its table row, as frmLocalMarket does.
                    Dim Location As New Location(CType(View(i).Row, OTIISDBLib.OTIISDataSet.tblLocationRow))
                    ' The first pass stores 900 + i and the second expects it back. The index i
                    ' must therefore name the same location in both passes.
                    If Rent = 950D Then Assert.Equal(900D + i, Location.MonthlyRent) ' as frmLocalMarket shows it
                    ' Row 0 stores 900 then 950, and row 1 stores 901 then 951. The checks below
                    ' need SY1 at index 0 and TJ7 at index 1.
                    Location.MonthlyRent = Rent + i ' as its OK
                Next
                theSystem.SaveChanges()
            Next
            Assert.Equal(950D, CDec(Scalar("SELECT MonthlyRent FROM tblOfficeMarket WHERE LocationCode='SY1'")))
            Assert.Equal(951D, CDec(Scalar("SELECT MonthlyRent FROM tblOfficeMarket WHERE LocationCode='TJ7'")))
        Finally
            Clean()
        End Try
    End Sub

    ''' As frmSite's OK (Add) twice on location SY1, spaces left blank, Hottdesk 2.7 and a service split rate, then File > Save.
    <Fact>
    Public Sub J030_SitesWithBlankSpacesAndSplitRateAreSaved()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        ' Split rates are found through the site names, so they go before the sites.
        Dim Clean As Action = Sub()
                                  Scalar("DELETE FROM tblServiceItemSplitRate WHERE SiteID IN (SELECT SiteID FROM tblSite WHERE SiteName LIKE 'Site J030%')")
                                  Scalar("DELETE FROM tblSite WHERE SiteName LIKE 'Site J030%'")
                                  RemoveItem("TJ030")
                              End Sub
        Clean()
        Try
            Dim ID As String = AddItem(theSystem, "TJ030").ItemID
            For Each Name As String In New String() {"Site J030 A", "Site J030 B"}
                ' Each new site shares the current site's location and company.
                Dim Site As Site = theSystem.CurrentSite.Location.GetNewSiteObject(theSystem.CurrentSite.Company)
                With Site ' the form sets each of its fields: these, and the others the table requires
                    ' Val("2.7") gives the Double 2.7, stored as the Hottdesk version and read
                    ' back as 2.7. The spaces are set to empty text, which must read back as
                    ' empty.
                    .SiteName = Name : .ObretroSpace = "" : .CommonSpace = "" : .HottdeskVersion = Val("2.7") : .AddressLine1 = "2 George St" : .ReportType = OTIISSiteReportType.Company
                    .ActiveSite = True : .ChargeCallBilling = False : .ChargeInternetBilling = False : .CallTransactionLimit = 0 : .InternetUsageTransactionLimit = 0 : .WorkstationPackagesEnabled = False
                End With
                Site.SiteType = theSystem.GetSiteType(0)
                theSystem.CurrentSite.Location.AddSite(Site)
                ' The split rate is added after the site joins its location, with Val("30") giving
                ' 30.
                Site.AddServiceItemSplitRate(ID, Val("30"))
            Next
            theSystem.SaveChanges()
            ' One split-rate row per new site, so two in all with rate 30.
            Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM tblServiceItemSplitRate WHERE ItemID=@p0 AND ServiceSplitRate=30", ID)))
            theSystem.Refresh("SYD01", False)
            ' The saved site is found by name among the location's sites after Refresh.
            Dim Saved As Site = theSystem.CurrentSite.Location.Sites.Find(Function(x) x.SiteName = "Site J030 B")
            Assert.Equal(2.7D, Saved.HottdeskVersion)
            Assert.Equal("", Saved.ObretroSpace)
            ' The split rate reads back as the code of the item it refers to.
            Assert.Equal("TJ030", Saved.ServiceSplitItemCode)
        Finally
            Clean()
        End Try
    End Sub

    ''' As frmSite (Edit) of SYD01: limits typed with a thousands separator, then OK.
    <Fact>
    Public Sub J030_LimitsTypedWithAThousandsSeparatorAreTakenWhole()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        ' This test never calls SaveChanges, so the changed limits stay in this session and
        ' nothing needs cleaning.
        Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
        Using form As New VelveTia.frmSite
            Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
            form.GetType().GetMethod("ShowEdit", f).Invoke(form, New Object() {theSystem.CurrentSite})
            ' "1,500.50" must become 1500.5, and "2,000" must become 2000.
            CType(ctl("txtCallLimit"), TextBox).Text = "1,500.50"
            CType(ctl("txtNetLimit"), TextBox).Text = "2,000"
            CType(ctl("btnOK"), Button).PerformClick()
        End Using
        Assert.Equal(1500.5D, theSystem.CurrentSite.CallTransactionLimit)
        Assert.Equal(2000D, theSystem.CurrentSite.InternetUsageTransactionLimit)
    End Sub

    ''' As frmSelectSiteContent: rows stored before the session, listed for Australia and for - View All -.
    <Fact>
    Public Sub J033_StoredSiteContentIsListed()
        ' The pattern '% J033' matches any site name ending in " J033", which covers both rows
        ' inserted here.
        Scalar("DELETE FROM tblSiteContent WHERE SiteName LIKE '% J033'")
        Try
            ' Both rows are stored before the session is built. One belongs to SYD01 and one to
            ' ZZZ01.
            Scalar("INSERT INTO tblSiteContent (SiteID, LanguageCode, SiteName) VALUES ('SYD01', 1, 'Sydney J033'), ('ZZZ01', 1, 'Elsewhere J033')")
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            ' Limited to Australia, only the SYD01 row is found; with no country, both are.
            Assert.Equal(1, theSystem.GetAllSiteContents(1, theSystem.GetCountry("AU"), "J033").Count)
            Assert.Equal(2, theSystem.GetAllSiteContents(1, Nothing, "J033").Count)
        Finally
            Scalar("DELETE FROM tblSiteContent WHERE SiteName LIKE '% J033'")
        End Try
    End Sub

    ''' As frmAltDescription's OK (late bound, as the form calls it) on the group and item of frmSelectInvoiceGroup,
    ''' frmSelectActivityGroup and frmSelectItemMaster, then File > Save; read back as the form shows it in a new session.
    <Fact>
    Public Sub J016_J017_J018_AltDescriptionsAreSavedAndShown()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        RemoveItem("TJ016")
        Try
            ' Both are declared As Object, so SetAltDescription and GetAltDescription are bound
            ' only at run time, the way the form calls them.
            Dim Item As Object = AddItem(theSystem, "TJ016"), Activity As Object = theSystem.GetActivityGroupByCode("TJ016")
            ' All three alternative descriptions use language code 1 and are stored by one save.
            Item.SetAltDescription(1, "Article J018") : Activity.SetAltDescription(1, "Activite J016") : Activity.InvoiceGroup.SetAltDescription(1, "Facture J017")
            theSystem.SaveChanges()
            ' The values are read back in a new session, as the form would show them.
            theSystem = New OTIISSystem("admin", "admin", False)
            Item = theSystem.GetItemMasterByCode("TJ016") : Activity = theSystem.GetActivityGroupByCode("TJ016")
            Assert.Equal("Article J018", Item.GetAltDescription(1))
            Assert.Equal("Activite J016", Activity.GetAltDescription(1))
            Assert.Equal("Facture J017", Activity.InvoiceGroup.GetAltDescription(1))
        Finally
            ' The dictionary rows are found through the codes of their item and groups, so they
            ' must go before RemoveItem.
            Scalar("DELETE FROM tblDictionary WHERE ItemID=(SELECT ItemID FROM tblItemMaster WHERE ItemCode='TJ016')")
            Scalar("DELETE FROM tblDictionary_Activity WHERE ActivityID=(SELECT ActivityID FROM tblActivityGroup WHERE Code='TJ016')")
            Scalar("DELETE FROM tblDictionary_Invoice WHERE InvoiceID=(SELECT InvoiceID FROM tblInvoiceGroup WHERE InvoiceGroup='TJ016')")
            RemoveItem("TJ016")
        End Try
    End Sub

    ''' As frmSelectItemPrice, frmSelectAvailableItem / frmSelectRecurringCharge (groups, items), frmAllocateItemOnSite
    ''' and frmSelectBillingData sort their lists of two or more (ArrayList.Sort) before they fill their combos.
    <Fact>
    Public Sub J019_J020_J021_J063_J129_ListsOfTwoAreSorted()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        RemoveItem("TJ21A") : RemoveItem("TJ21B")
        Try
            ' The two codes differ only in their last letter, so in each pair A's object is
            ' expected to sort first.
            Dim A As ItemMaster = AddItem(theSystem, "TJ21A"), B As ItemMaster = AddItem(theSystem, "TJ21B")
            For Each Item As ItemMaster In New ItemMaster() {A, B}
                theSystem.GetCountry("AU").AddItemPrice(Item.ItemID, 10D, OTIISChargeUnit.Monthly)
                theSystem.CurrentSite.SetUpAvailableItem(Item, 1D)
            Next
            Dim Location As Location = theSystem.CurrentSite.Location
            ' Billing periods 209901 and 209902 are added for sorting only. Nothing after them is
            ' saved, so neither they nor the prices reach the table.
            Location.AddBillingPeriod("209901", 0D, 0D) : Location.AddBillingPeriod("209902", 0D, 0D)
            ' Each pair holds the object expected first, then the other. For the billing periods
            ' 209902 is expected first.
            For Each Pair As Object() In New Object()() {New Object() {A, B}, New Object() {A.ActivityGroup, B.ActivityGroup},
                    New Object() {A.GetItemPrice("AU"), B.GetItemPrice("AU")}, New Object() {theSystem.CurrentSite.GetAvailableItem(A.ItemID), theSystem.CurrentSite.GetAvailableItem(B.ItemID)},
                    New Object() {Location.GetBillingPeriod("209902"), Location.GetBillingPeriod("209901")}}
                ' The list is built in reverse order, so a Sort that leaves it unchanged fails the
                ' check.
                Dim List As New ArrayList(New Object() {Pair(1), Pair(0)})
                ' ArrayList.Sort compares elements through IComparable and throws
                ' InvalidOperationException if a type does not implement it.
                List.Sort()
                ' Assert.Same checks the very object, not an equal one.
                Assert.Same(Pair(0), List(0))
            Next
        Finally
            RemoveItem("TJ21A") : RemoveItem("TJ21B")
        End Try
    End Sub

    ''' As frmSelectTaskTimerGroup's Select: frmTaskTimerGroup edits the group's description and OK, then File > Save.
    <Fact>
    Public Sub J044_TaskTimerGroupIsEdited()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Scalar("DELETE FROM tblTaskTimerGroup WHERE Title='Group J044E'")
        Try
            theSystem.AddTaskTimerGroup("Group J044E", "")
            theSystem.SaveChanges()
            ' Refresh before the form lets its list be searched for the saved group by title.
            theSystem.Refresh("SYD01", False)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Using form As New VelveTia.frmTaskTimerGroup
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                form.GetType().GetMethod("ShowEdit", f).Invoke(form, New Object() {theSystem.TaskTimerGroups.Find(Function(g) g.Title = "Group J044E")})
                CType(ctl("txtDescription"), TextBox).Text = "Typing team"
                CType(ctl("btnOK"), Button).PerformClick()
                ' An empty message label means OK raised no complaint about the group.
                Assert.Equal("", CType(ctl("lblMsg"), Label).Text)
            End Using
            theSystem.SaveChanges()
            Assert.Equal("Typing team", Scalar("SELECT Description FROM tblTaskTimerGroup WHERE Title='Group J044E'"))
        Finally
            Scalar("DELETE FROM tblTaskTimerGroup WHERE Title='Group J044E'")
        End Try
    End Sub

    ''' As frmSelectUser's Allocate User: frmAllocateUser for a user other than the logged-in one shows the site
    ''' allocated to it ticked; Clear All and OK, then File > Save.
    <Fact>
    Public Sub J072_AnotherUsersSiteIsShownAndRemoved()
        ' The user's site rows are deleted before the user.
        Scalar("DELETE FROM tblUserOnSite WHERE Username='tj072'") : Scalar("DELETE FROM tblUser WHERE Username='tj072'")
        Try
            ' The new user copies every listed column of the admin row except the name and
            ' IsAdmin, which is set to 0.
            Scalar("INSERT INTO tblUser (Username, Firstname, Lastname, Title, Status, SecurityGroup, Password, DefaultLanguage, DailyTarget, LastPasswordChange, IsAdmin, Email, SiteID) " &
                   "SELECT 'tj072', Firstname, Lastname, Title, Status, SecurityGroup, Password, DefaultLanguage, DailyTarget, LastPasswordChange, 0, Email, SiteID FROM tblUser WHERE Username='admin'")
            ' The user is allocated to SYD01 before the session is opened, so the session reads
            ' it.
            Scalar("INSERT INTO tblUserOnSite (Username, SiteID) VALUES ('tj072', 'SYD01')")
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Using form As New VelveTia.frmAllocateUser
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                ' The form is opened for the other user, not the logged-in one.
                form.GetType().GetMethod("ShowEdit", f).Invoke(form, New Object() {theSystem.GetUser("tj072")})
                ' The first ticked entry must read "Sydney", the text the list gives SYD01.
                Assert.Equal("Sydney", CType(ctl("clstAllocatedSite"), CheckedListBox).CheckedItems(0))
                ' Clear All unticks every site, and OK passes that to the session. The save must
                ' then leave no row.
                CType(ctl("btnClearAll"), Button).PerformClick()
                CType(ctl("btnOK"), Button).PerformClick()
            End Using
            theSystem.SaveChanges()
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblUserOnSite WHERE Username='tj072'")))
        Finally
            Scalar("DELETE FROM tblUserOnSite WHERE Username='tj072'") : Scalar("DELETE FROM tblUser WHERE Username='tj072'")
        End Try
    End Sub

    ''' As frmSelectItemMaster (Virtual Office > Edit Virtual Office): a code typed in the search box, then Search.
    <Fact>
    Public Sub J035_VirtualOfficeSearchShowsOnlyMatchingItems()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        RemoveItem("TJ35A") : RemoveItem("TJ35B")
        Try
            AddItem(theSystem, "TJ35A").ItemType = OTIISItemType.VirtualOffice
            AddItem(theSystem, "TJ35B").ItemType = OTIISItemType.VirtualOffice
            theSystem.SaveChanges()
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Using form As New VelveTia.frmSelectItemMaster
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                ' The form is filled with every virtual-office item before the search narrows it.
                form.GetType().GetMethod("ShowAllVirtualOfficeItems", f).Invoke(form, Nothing)
                CType(ctl("txtCriteria"), TextBox).Text = "TJ35B"
                CType(ctl("btnSearch"), Button).PerformClick()
                ' The grid's DataSource is taken as a DataView, so its count is the number of rows
                ' shown.
                Dim v As DataView = CType(CType(ctl("dgItemMaster"), DataGrid).DataSource, DataView)
                ' TJ35A shares the prefix TJ35 but must be left out of the results.
                Assert.Equal(1, v.Count)
                Assert.Equal("TJ35B", v(0)("ItemCode"))
            End Using
        Finally
            RemoveItem("TJ35A") : RemoveItem("TJ35B")
        End Try
    End Sub

    ''' As frmSelectItemPrice: an activity group with an item chosen, then one without items.
    <Fact>
    Public Sub J019_GroupWithoutItemsLeavesNoItemSelected()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        RemoveItem("TJ19I") : RemoveItem("TJ19E")
        Try
            AddItem(theSystem, "TJ19I")
            ' The second activity group shares TJ19I's invoice group and has no items.
            theSystem.AddActivityGroup("TJ19E", "Activity TJ19E", theSystem.GetActivityGroupByCode("TJ19I").InvoiceGroup)
            theSystem.SaveChanges()
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Using form As New VelveTia.frmSelectItemPrice
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                ' ShowItemPrice fills the activity combo; its entries are the group codes.
                form.GetType().GetMethod("ShowItemPrice", f).Invoke(form, Nothing)
                Dim cbo As ComboBox = CType(ctl("cboActivityGroup"), ComboBox)
                ' A group with an item shows that item's name.
                cbo.SelectedIndex = cbo.Items.IndexOf("TJ19I")
                Assert.Equal("Item TJ19I", CType(ctl("txtItemName"), TextBox).Text)
                cbo.SelectedIndex = cbo.Items.IndexOf("TJ19E")
                ' Switching to the empty group must clear the name box and set the form's
                ' non-public _ItemMaster field to Nothing, so no item from the earlier group stays
                ' selected.
                Assert.Equal("", CType(ctl("txtItemName"), TextBox).Text)
                Assert.Null(form.GetType().GetField("_ItemMaster", f).GetValue(form))
            End Using
        Finally
            RemoveItem("TJ19I") : RemoveItem("TJ19E")
        End Try
    End Sub
End Class
