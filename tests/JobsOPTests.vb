Imports System.Data.SqlClient
Imports System.IO
Imports DocGenDBLib
Imports DocGenLib
Imports DocGenLib.DocGenWebReference
Imports OTIISSystemLib

''' Jobs J149-J168 (preview invoices, month end, invoices, journals, documents and reports) through the
''' calls the client's forms make, against the database and DocGen stand-in the test run starts (admin /
''' admin). The month end runs on a site of its own (TS154), so the other tests keep SYD01's open period.
Public Class JobsOPTests
    Private Shared ReadOnly Conn As String = Configuration.ConfigurationManager.AppSettings("ConnectionString")
    ' Read before the first web-service client exists (see DocGenLibTests); DocGenLib keeps it.
    Private Shared ReadOnly DocGenUrl As String = DocGenSystem.DocGenWebServiceURL

    Private Shared Function Scalar(ByVal Sql As String, ByVal ParamArray Values As Object()) As Object
        Using cn As New SqlConnection(Conn), cmd As New SqlCommand(Sql, cn)
            For i As Integer = 0 To Values.Length - 1
                ' AddWithValue takes the SQL type from each value's .NET type, so Today or Now
                ' goes as a date and an Integer id goes as an int.
                cmd.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' The program's DocGenSystem (Globals.DocGenSystem) over the stand-in's store, holding this class's
    ''' Australian templates beside whatever the store has; written under the lock DocGenLibTests writes under.
    Friend Shared Function NewDocGen(ByVal theSystem As OTIISSystem) As DocGenSystem
        ' The lock is held across the read, the check and the write, so two tests cannot both find
        ' the templates missing and both append them.
        SyncLock GetType(DocGenLibTests)
            ' The store folder comes from DOCGEN_STORE, or else the default path. The tests that
            ' read job files, and JobText, use the same rule, so they all look in one folder.
            Dim store As String = If(Environment.GetEnvironmentVariable("DOCGEN_STORE"), "/tmp/docgen-store")
            Dim f As String = Path.Combine(store, "templates.xml")
            Dim d As New DocGenData
            ' With no file, d stays empty and the first run seeds every row below. IgnoreSchema
            ' reads the rows into DocGenData's own typed tables.
            If File.Exists(f) Then d.ReadXml(f, XmlReadMode.IgnoreSchema)
            ' DocID 1501 is the marker that seeding has happened. All the rows below go in with
            ' one write, so when 1501 is present none of them is added again.
            If d.DocTemplate_tbl.Select("DocID=1501").Length = 0 Then
                ' Category IDs are the enum values cast to Integer, each named by its enum
                ' member's ToString. Only missing categories are added, so categories already in
                ' the store stay as they are.
                For Each c As Integer In New Integer() {DocGenCategoryType.Enquiry, DocGenCategoryType.ReportBySiteAndPeriod, DocGenCategoryType.Invoice, DocGenCategoryType.InvoicePreview, DocGenCategoryType.ReportByLocationAndVLANAndDateRange}
                    If d.Category_tbl.Select("CategoryID=" & c).Length = 0 Then d.Category_tbl.AddCategory_tblRow(c, CType(c, DocGenCategoryType).ToString)
                Next
                ' Each template row gets language "ENG", country "AU", a category, a document type
                ' and a request type. The lookups in the tests filter on these, so they must match
                ' what the tests pass.
                d.DocTemplate_tbl.AddDocTemplate_tblRow(1641, "Site notice", "Notice to all tenants", "ENG", "AU", DocGenCategoryType.Enquiry, DocGenDocumentType.Letter, DocGenRequestType.SiteDocument, 1)
                d.DocTemplate_tbl.AddDocTemplate_tblRow(1671, "Occupancy report", "Occupancy by site and period", "ENG", "AU", DocGenCategoryType.ReportBySiteAndPeriod, DocGenDocumentType.Report, DocGenRequestType.Report, 1)
                d.DocTemplate_tbl.AddDocTemplate_tblRow(1672, "VLAN usage report", "Internet usage by location, VLAN and date", "ENG", "AU", DocGenCategoryType.ReportByLocationAndVLANAndDateRange, DocGenDocumentType.Report, DocGenRequestType.Report, 1)
                ' The VLAN report's six parameters all map to tblInternetUsage. Each DB field is
                ' the parameter name without its leading @; e.g. "@MegMarkUp" gives "MegMarkUp".
                For Each p As String In New String() {"@MegMarkUp", "@TimeMarkUp", "@VLAN", "@Bu", "@fromDate", "@toDate"}
                    d.DocParamInfo_tbl.AddDocParamInfo_tblRow(1672, p, DocGenParamDBType.DocGenString, "tblInternetUsage", p.Substring(1))
                Next
                d.DocTemplate_tbl.AddDocTemplate_tblRow(1561, "Invoice", "Client invoice", "ENG", "AU", DocGenCategoryType.Invoice, DocGenDocumentType.Report, DocGenRequestType.Report, 1)
                ' Report 1671 takes its site and period under DocGenSystem's own parameter-name
                ' constants. J167 and J168 pass the same names through Prm.
                d.DocParamInfo_tbl.AddDocParamInfo_tblRow(1671, DocGenSystem.ParamNameSiteID, DocGenParamDBType.DocGenString, "tblSite", "SiteID")
                d.DocParamInfo_tbl.AddDocParamInfo_tblRow(1671, DocGenSystem.ParamNamePeriodCode, DocGenParamDBType.DocGenString, "tblAccountPeriod", "PeriodCode")
                ' Invoice template 1561 has a single document parameter, which J156 reads back as
                ' GetDocParamInfo(0).
                d.DocParamInfo_tbl.AddDocParamInfo_tblRow(1561, "@InvoiceNo", DocGenParamDBType.DocGenString, "tblInvoice", "InvoiceNo")
                d.DocTemplate_tbl.AddDocTemplate_tblRow(1501, "Invoice preview", "Client invoice preview", "ENG", "AU", DocGenCategoryType.InvoicePreview, DocGenDocumentType.Report, DocGenRequestType.Report, 1)
                d.DocParamInfo_tbl.AddDocParamInfo_tblRow(1501, "@InvoiceNo", DocGenParamDBType.DocGenString, "tblInvoicePreview", "InvoiceNo")
                d.DocTemplate_tbl.AddDocTemplate_tblRow(1621, "Client letter", "Letter to a client", "ENG", "AU", DocGenCategoryType.Enquiry, DocGenDocumentType.Letter, DocGenRequestType.Client, 1)
                d.DocTemplate_tbl.AddDocTemplate_tblRow(1631, "Enquiry letter", "Reply to an enquiry", "ENG", "AU", DocGenCategoryType.Enquiry, DocGenDocumentType.Letter, DocGenRequestType.Enquiry, 1)
                ' Ties 1561 to an extended template. Its two procedure parameters, SiteID and
                ' PeriodCode, are what J156 walks through GetExtTemplate(0).
                d.ExtTemplate_tbl.AddExtTemplate_tblRow(1561, 1561)
                d.ProcParamInfo_tbl.AddProcParamInfo_tblRow(1561, DocGenSystem.ParamNameSiteID, DocGenParamDBType.DocGenString, "tblSite", "SiteID")
                d.ProcParamInfo_tbl.AddProcParamInfo_tblRow(1561, DocGenSystem.ParamNamePeriodCode, DocGenParamDBType.DocGenString, "tblAccountPeriod", "PeriodCode")
                ' On a first run the folder may not exist yet, and CreateDirectory does nothing
                ' when it does. WriteSchema stores the schema with the rows, so a later ReadXml
                ' rebuilds the same tables.
                Directory.CreateDirectory(store)
                d.WriteXml(f, XmlWriteMode.WriteSchema)
            End If
            ' The system is created only after the store holds the templates, from the logged-in
            ' user's name and the current site's country code.
            Return New DocGenSystem(theSystem.CurrentUser.Username, theSystem.CurrentSite.Country.CountryCode)
        End SyncLock
    End Function

    ''' <summary>
    ''' Builds one DocGen request parameter from a name and a value. Every value here is passed as
    ''' text, period codes and invoice numbers included.
    ''' </summary>
    Private Shared Function Prm(ByVal name As String, ByVal value As String) As DGParameter
        Dim p As New DGParameter
        p.Param = name
        p.ParamValue = value
        Return p
    End Function

    ''' <summary>
    ''' Scans admin's request-status list for today and returns the Status of the row whose
    ''' RequestID matches, or Nothing when no row matches. An unlisted request therefore fails
    ''' Assert.Equal("Completed", …) with a null instead of throwing.
    ''' </summary>
    Private Shared Function StatusOf(ByVal sys As DocGenSystem, ByVal requestID As String) As String
        For Each r As DataRowView In sys.GetRequestStatusView("admin", Today)
            If CStr(r("RequestID")) = requestID Then Return CStr(r("Status"))
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Site document: an English site-notice template is found for the current country, requested
    ''' for the current site with free text, and reported completed.
    ''' </summary>
    <Fact>
    Public Sub J164_SiteDocumentIsListedForTheSiteAndRequested()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Dim sys As DocGenSystem = NewDocGen(theSystem)
        ' as frmRequestSiteDocument: the site list (active sites of the user's country), the templates, Request
        Assert.True(theSystem.CurrentUser.GetAllocatedSite(0).ActiveSite)
        ' Among the seeded templates, "Site notice" (1641) is the one with request type
        ' SiteDocument.
        Dim v As DataView = sys.GetAllDocTemplates("ENG", DocGenRequestType.SiteDocument, theSystem.CurrentSite.Country.CountryCode)
        Dim doc As DocTemplate = Nothing
        ' The template is picked by its title. If no row has that title, doc stays Nothing and the
        ' RequestDocument call below throws on doc.DocumentID.
        For Each r As DataRowView In v
            If CStr(r("DocTitle")) = "Site notice" Then doc = New DocTemplate(CType(r.Row, DocGenData.DocTemplate_tblRow))
        Next
        ' The returned request number is what StatusOf compares against RequestID.
        Dim requestNo As String = sys.RequestDocument(doc.DocumentID, "admin", theSystem.CurrentSite.SiteID, "Lift closed", OTIISSystemLib.Globals.OTIISServerTime)
        ' The status is checked at once, with no wait, so the request must be finished by the time
        ' RequestDocument returns.
        Assert.Equal("Completed", StatusOf(sys, requestNo))
    End Sub

    ''' <summary>
    ''' Report request: the occupancy report must be reachable by the user's groups, and its site
    ''' and period parameters must reach the rendered job.
    ''' </summary>
    <Fact>
    Public Sub J167_ReportOpenToTheUsersGroupIsRequestedWithItsParameters()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Dim sys As DocGenSystem = NewDocGen(theSystem)
        ' as frmRequestReport's search, then frmReportBySiteAndPeriod's OK
        Dim v As DataView = sys.GetAllReportTemplates("Occupancy", "ENG", DocGenRequestType.Report, theSystem.CurrentUser.GetReportAccessible())
        Assert.Contains(1671, v.Cast(Of DataRowView).Select(Function(r) CInt(r("DocID"))))
        ' The period comes from the current site's open period, while the site parameter below is
        ' fixed to SYD01.
        Dim period As String = theSystem.CurrentSite.GetOpenPeriod.PeriodCode
        Dim requestNo As String = sys.RequestReport("admin", "Occupancy report", 1671, Now, _
            New DGParameter() {Prm(DocGenSystem.ParamNameSiteID, "SYD01"), Prm(DocGenSystem.ParamNamePeriodCode, period)}, DocGenExtensionType.doc)
        Assert.Equal("Completed", StatusOf(sys, requestNo))
        ' the stand-in's rendering of the job, which Download File fetches
        Dim store As String = If(Environment.GetEnvironmentVariable("DOCGEN_STORE"), "/tmp/docgen-store")
        ' The job file under the store's jobs folder lists each parameter as "name = value".
        ' Finding the period there unchanged shows the parameters were passed through.
        Assert.Contains("@PeriodCode = " & period, File.ReadAllText(Path.Combine(store, "jobs", requestNo & ".txt")))
    End Sub

    ''' As frmRequestReport's Request on a VLAN usage report on a machine whose decimal separator is a
    ''' comma: frmReportByLocationAndVLANAndDate's OK with its default mark-up (shown "1,32"), and the
    ''' mark-ups reach the job as 1.32.
    <Fact>
    Public Sub J167_VLANReportIsRequestedWithTheMarkUpShownUnderACommaCulture()
        ' The existing comment says what this test drives. The steps below run the real dialog
        ' under a German culture and then check the job file.
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Dim sys As DocGenSystem = NewDocGen(theSystem)
        ' Non-public instance members: the forms' controls and the manager's constructor and
        ' Params property are reached only this way.
        Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' Sets the client assembly's private shared _theSystem, so the dialog and the manager
        ' built below work with this logged-in system.
        Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
        ' Reads a form's control by name. Controls declared WithEvents compile to properties,
        ' which is why GetProperty finds them.
        Dim ctl As Func(Of Form, String, Control) = Function(frm, n) CType(frm.GetType().GetProperty(n, f).GetValue(frm), Control)
        ' The VLAN usage template is the one seeded as 1672; v(0) below takes the first match.
        Dim v As DataView = sys.GetAllReportTemplates("VLAN usage", "ENG", DocGenRequestType.Report, theSystem.CurrentUser.GetReportAccessible())
        ' The culture is saved so the Finally block can restore it for the tests that run after
        ' this one.
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Dim shown As String = Nothing, manager As Object
        ' de-DE uses a comma as its decimal separator. A mark-up of 1.32 therefore shows as
        ' "1,32", and "1,32" parses back to 1.32 under this culture.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            ' OK on the dialog; one still open after OK is closed, so that the test goes on to fail
            Using t As New Timer With {.Interval = 200, .Enabled = True}
                AddHandler t.Tick, Sub()
                                       For Each frm As Form In Application.OpenForms.OfType(Of VelveTia.frmReportByLocationAndVLANAndDate).ToArray()
                                           ' The first tick reads the mark-up and clicks OK. On
                                           ' any later tick shown is already set, so a dialog
                                           ' still open is closed instead of clicked again.
                                           If shown IsNot Nothing Then frm.Close() : Continue For
                                           shown = ctl(frm, "txtMarkUp").Text
                                           CType(ctl(frm, "btnOK"), Button).PerformClick()
                                       Next
                                   End Sub
                ' NonPublic binding reaches the manager's non-public constructor, which takes a
                ' DocTemplate. The call returns only after the dialog has gone, so manager's
                ' Params then hold what OK built.
                manager = Activator.CreateInstance(Type.GetType("VelveTia.ReportRequestManager, VelveTia"), f, Nothing, New Object() {New DocTemplate(CType(v(0).Row, DocGenData.DocTemplate_tblRow))}, Nothing)
            End Using
        Finally
            ' The culture is restored before the request is sent. The mark-ups in Params are
            ' therefore the values fixed while de-DE was in force.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        ' The dialog's default mark-up, formatted under de-DE.
        Assert.Equal("1,32", shown)
        ' Params is read through its non-public property and sent exactly as the dialog built it.
        Dim requestNo As String = sys.RequestReport("admin", "VLAN usage report", 1672, Now, CType(manager.GetType().GetProperty("Params", f).GetValue(manager), DGParameter()), DocGenExtensionType.doc)
        Dim store As String = If(Environment.GetEnvironmentVariable("DOCGEN_STORE"), "/tmp/docgen-store")
        Dim job As String() = File.ReadAllLines(Path.Combine(store, "jobs", requestNo & ".txt"))
        ' Only the two mark-up lines are compared, trimmed and in file order. "1.32" in both means
        ' the values were written with a point even though the dialog ran under a comma culture.
        Assert.Equal(New String() {"@MegMarkUp = 1.32", "@TimeMarkUp = 1.32"}, job.Where(Function(l) l.Contains("MarkUp = ")).Select(Function(l) l.Trim()).ToArray())
    End Sub

    ''' <summary>
    ''' Batch request: an occupancy report is queued, appears in the batch list, and after
    ''' cancelling leaves that list and shows as Cancelled.
    ''' </summary>
    <Fact>
    Public Sub J168_PendingBatchRequestIsListedAndCancelled()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Dim sys As DocGenSystem = NewDocGen(theSystem)
        ' as frmRequestInvoice's batch request, then frmBatchRequestView's list and Cancel Request
        Dim requestNo As String = sys.RequestBatchReport("admin", "Occupancy report", 1671, Now, _
            New DGParameter() {Prm(DocGenSystem.ParamNameSiteID, "SYD01"), Prm(DocGenSystem.ParamNamePeriodCode, theSystem.CurrentSite.GetOpenPeriod.PeriodCode)})
        ' A batch request is queued rather than run at once, so it appears in the batch status
        ' list under its request number.
        Assert.Contains(requestNo, sys.GetBatchRequestStatusView().Cast(Of DataRowView).Select(Function(r) CStr(r("RequestID"))))
        ' The job count includes at least this request; other pending jobs may raise it.
        Assert.True(sys.CurrentNoOfJob >= 1)
        ' CancelBatchReport takes the request number as an Integer, so the text id must parse as
        ' one.
        sys.CancelBatchReport(CInt(requestNo))
        Assert.DoesNotContain(requestNo, sys.GetBatchRequestStatusView().Cast(Of DataRowView).Select(Function(r) CStr(r("RequestID"))))
        ' Once cancelled, the request leaves the batch list but stays in today's request list with
        ' status "Cancelled".
        Assert.Equal("Cancelled", StatusOf(sys, requestNo))
    End Sub

    ''' Site TS154 (a copy of SYD01 with SYD01's open period), admin allocated to it, an item of price 100 (10% tax).
    Private Shared Sub SetupSite()
        ' Leftovers from an earlier aborted run are cleared first, because every key inserted
        ' below is fixed and would clash on a second insert.
        RemoveSite()
        ' TS154 gets a site tax rate of 10. Call and internet billing are off; J155 switches call
        ' billing on for its own run.
        Scalar("INSERT INTO tblSite (SiteID, SiteName, Description, LocationCode, SiteType, AddressLine1, PostCode, CompanyID, HottdeskCode, TaxOnTotal, TaxRate, CallBilling, InternetBilling, AccountSummary, CallBillingLimit, InternetBillingLimit, HottdeskVersion, ReportType, WorkstationPackagesEnabled) " & _
               "VALUES ('TS154', 'Test 154', 'Test', 'SY1', 1, 'Street', '2000', 'HQ', 'T54', 0, 10, 0, 0, 1, 0, 0, 2, 1, 0)")
        ' Copies every SYD01 period with status 2, the status this file treats as open.
        ' TransCloseDate takes EndDate and Processed starts at 0, so the close in J154 has a whole
        ' open period to process.
        Scalar("INSERT INTO tblAccountPeriod (PeriodCode, SiteID, StartDate, EndDate, TransStartDate, TransCloseDate, RecStartDate, RecEndDate, PeriodStatus, Processed) " & _
               "SELECT PeriodCode, 'TS154', StartDate, EndDate, TransStartDate, EndDate, RecStartDate, RecEndDate, 2, 0 FROM tblAccountPeriod WHERE SiteID='SYD01' AND PeriodStatus=2")
        ' Admin gets TS154 among its allocated sites; every test here switches to that site with
        ' Refresh.
        Scalar("INSERT INTO tblUserOnSite (Username, SiteID) VALUES ('admin', 'TS154')")
        ' The item chain runs from invoice group to activity group to item master. Each is keyed
        ' 'J154' and points to the one before it.
        Scalar("INSERT INTO tblInvoiceGroup (InvoiceID, InvoiceGroup, Description) VALUES ('J154', 'J154', 'Test')")
        Scalar("INSERT INTO tblActivityGroup (ActivityID, Code, Description, InvoiceID) VALUES ('J154', 'J154', 'Test', 'J154')")
        Scalar("INSERT INTO tblItemMaster (ItemID, ItemCode, ItemName, ActivityID, ChargeType, ItemType, Discount, TaskTimer, LoyaltyCredit) VALUES ('J154', 'J154', 'Test item', 'J154', 0, 0, 0, 0, 0)")
        ' Tax code 154 at rate 10, effective long before any period. The price of 100 therefore
        ' carries 10 tax, so one unit invoices at 110.
        Scalar("INSERT INTO tblTax (TaxCode, Name, CountryCode, TaxLevel) VALUES (154, 'GST', 'AU', 1)")
        Scalar("INSERT INTO tblTaxRate (TaxRate, DateEffective, Mutiphier, CountryCode, TaxLevel, TaxCode) VALUES (10, '2000-01-01', 1, 'AU', 1, 154)")
        ' Base price 100 in AU under tax code 154. tblAvailableItem then offers the item at TS154
        ' only.
        Scalar("INSERT INTO tblItemPrice (ItemID, CountryCode, BasePrice, TaxCode, ChargeUnit, LoyaltyCreditRate) VALUES ('J154', 'AU', 100, 154, 3, 0)")
        Scalar("INSERT INTO tblAvailableItem (ItemID, CountryCode, SiteID) VALUES ('J154', 'AU', 'TS154')")
    End Sub

    ''' Every row of site TS154, of its clients, receipts, journals and invoices, in every table keyed so.
    Private Shared Sub RemoveSite()
        ' Maps each base table of the schema to its key columns among SiteID, ClientID, ReceiptNo,
        ' JournalNo and InvoiceNo. tblClient is left out because the deletes below use it to find
        ' TS154's clients.
        Dim cols As New Dictionary(Of String, List(Of String))
        Using cn As New SqlConnection(Conn), cmd As New SqlCommand("SELECT c.TABLE_NAME, c.COLUMN_NAME FROM INFORMATION_SCHEMA.COLUMNS c JOIN INFORMATION_SCHEMA.TABLES t ON t.TABLE_SCHEMA=c.TABLE_SCHEMA AND t.TABLE_NAME=c.TABLE_NAME " & _
                "WHERE c.TABLE_SCHEMA='TELTELIN_OTIIS' AND t.TABLE_TYPE='BASE TABLE' AND c.COLUMN_NAME IN ('SiteID', 'ClientID', 'ReceiptNo', 'JournalNo', 'InvoiceNo') AND c.TABLE_NAME<>'tblClient'", cn)
            cn.Open()
            ' Each row is one table-column pair, so a table with several key columns collects all
            ' of them in its list.
            Using r As SqlDataReader = cmd.ExecuteReader()
                While r.Read()
                    If Not cols.ContainsKey(r.GetString(0)) Then cols(r.GetString(0)) = New List(Of String)
                    cols(r.GetString(0)).Add(r.GetString(1))
                End While
            End Using
        End Using
        ' allocations first, by the receipts, journals and invoices of the site
        For Each t As KeyValuePair(Of String, List(Of String)) In cols.Where(Function(x) Not x.Value.Contains("SiteID") AndAlso Not x.Value.Contains("ClientID"))
            For Each key As String In New String() {"ReceiptNo", "JournalNo"}
                If Not t.Value.Contains(key) Then Continue For
                ' Builds one subquery per site-keyed table that holds the key, joined with UNION.
                ' E.g. for ReceiptNo with a single site-keyed table X holding it, the delete is
                ' DELETE FROM t WHERE ReceiptNo IN (SELECT ReceiptNo FROM X WHERE SiteID='TS154').
                Dim parents As String() = cols.Where(Function(x) x.Value.Contains(key) AndAlso x.Value.Contains("SiteID")).Select(Function(x) "SELECT " & key & " FROM " & x.Key & " WHERE SiteID='TS154'").ToArray
                ' With no site-keyed parent for the key there is nothing to match, so the delete
                ' is skipped.
                If parents.Length > 0 Then Scalar("DELETE FROM " & t.Key & " WHERE " & key & " IN (" & String.Join(" UNION ", parents) & ")")
            Next
            ' Rows keyed only by invoice number are matched by "TS154" appearing anywhere in that
            ' number.
            If t.Value.Contains("InvoiceNo") Then Scalar("DELETE FROM " & t.Key & " WHERE InvoiceNo LIKE '%TS154%'")
        Next
        ' Then every collected table is handled by client and by site. The ClientID subquery needs
        ' tblClient's rows, so tblClient is emptied only after this loop.
        For Each t As KeyValuePair(Of String, List(Of String)) In cols
            If t.Value.Contains("ClientID") Then Scalar("DELETE FROM " & t.Key & " WHERE ClientID IN (SELECT ClientID FROM tblClient WHERE DefaultSite='TS154')")
            If t.Value.Contains("SiteID") Then Scalar("DELETE FROM " & t.Key & " WHERE SiteID='TS154'")
        Next
        Scalar("DELETE FROM tblClient WHERE DefaultSite='TS154'")
        Scalar("DELETE FROM tblUserOnSite WHERE SiteID='TS154'")
        ' The item's rows go in child-to-master order, because the available-item and price rows
        ' refer to the item master.
        For Each t As String In New String() {"tblAvailableItem", "tblItemPrice", "tblItemMaster"}
            Scalar("DELETE FROM " & t & " WHERE ItemID='J154'")
        Next
        ' Rate before tax and activity before invoice group: each child row is deleted ahead of
        ' the row it refers to.
        Scalar("DELETE FROM tblTaxRate WHERE TaxCode=154")
        Scalar("DELETE FROM tblTax WHERE TaxCode=154")
        Scalar("DELETE FROM tblActivityGroup WHERE ActivityID='J154'")
        Scalar("DELETE FROM tblInvoiceGroup WHERE InvoiceID='J154'")
    End Sub

    ''' <summary>
    ''' Preview and month end on TS154: two charged clients give two previews, and the close stores
    ''' their invoices, closes the period and opens the next.
    ''' </summary>
    <Fact>
    Public Sub J149_J154_PreviewListsBothClientsAndTheCloseOpensTheNextPeriod()
        SetupSite()
        Try
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            ' as the site change, then two clients (frmClient's OK), a charge each and a receipt, File > Save
            theSystem.Refresh("TS154", False)
            Dim site As Site = theSystem.CurrentSite
            For Each code As String In New String() {"T154A", "T154B"}
                ' One new client per code. Language and client type take the first entry of each
                ' list, which is enough for AddClient and the save.
                Dim c As Client = site.GetNewClientObject(code)
                c.CompanyName = "Test " & code
                c.DefaultLanguage = theSystem.Languages(0)
                c.ClientType = theSystem.GetClientType(0)
                site.AddClient(c)
            Next
            ' Save, then Refresh, so that GetClientByCode and the charges below work on the stored
            ' clients.
            theSystem.SaveChanges()
            theSystem.Refresh("TS154", False)
            site = theSystem.CurrentSite
            Dim period As AccountPeriod = site.GetOpenPeriod
            Dim item As AvailableItem = site.GetAvailableItemByCode("J154")
            Assert.NotNull(site.GetClientByCode("T154A"))
            Assert.NotNull(item)
            ' Two units of the 100 item for T154A and one for T154B, both dated on the period's
            ' last day. The subtotals come to 200 and 100.
            site.AddTransaction(item, site.GetClientByCode("T154A"), 2, item.CurrentPrice, period.EndDate, "Two", "R1", "")
            site.AddTransaction(item, site.GetClientByCode("T154B"), 1, item.CurrentPrice, period.EndDate, "One", "R2", "")
            ' A receipt of 50 with 50 in its next amount argument as well. The close check below
            ' expects it to be valid.
            site.GetClientByCode("T154A").AddReceipt(period, period.EndDate, 50D, "Paid", 50D, 0D, 0D, 0D, OTIISPaymentMethod.PDS, "")
            theSystem.SaveChanges()
            theSystem.Refresh("TS154", False)
            site = theSystem.CurrentSite
            ' J149: as frmSelectPreviewInvoice's Generate
            site.GeneratePreviewInvoices(False)
            Dim v As DataView = site.GetAllInvoicePreviews("")
            ' Two previews, one per charged client.
            Assert.Equal(2, v.Count)
            ' The subtotals are sorted so the check does not depend on row order: 100 for T154B
            ' and 200 for T154A.
            Assert.Equal(New Decimal() {100D, 200D}, v.Cast(Of DataRowView).Select(Function(r) CDec(r("SubTotal"))).OrderBy(Function(x) x).ToArray)
            ' 10% of 100 plus 10% of 200 gives 30.
            Assert.Equal(30D, v.Cast(Of DataRowView).Sum(Function(r) CDec(r("Tax"))))
            ' J154: as frmMain's Close Period after frmClosePeriod answers Yes
            Assert.Null(site.GetInValidReceipt)
            ' Read again so the period codes below refer to the period being closed.
            period = site.GetOpenPeriod
            site.CloseAccountingPeriod()
            ' The closed period moves to status 4.
            Assert.Equal(4, CInt(Scalar("SELECT PeriodStatus FROM tblAccountPeriod WHERE SiteID='TS154' AND PeriodCode=@p0", period.PeriodCode)))
            ' The next period's code is the month after the closed period's end day, formatted
            ' yyyyMM. That period must be among the copied ones and must now have status 2.
            Assert.Equal(2, CInt(Scalar("SELECT PeriodStatus FROM tblAccountPeriod WHERE SiteID='TS154' AND PeriodCode=@p0", period.EndDate.AddDays(1).ToString("yyyyMM"))))
            ' The closed period's invoices sum to 200 + 100 plus 20 + 10 tax, which is 330.
            Assert.Equal(330D, CDec(Scalar("SELECT SUM(SubTotal + Tax) FROM tblInvoice WHERE SiteID='TS154' AND PeriodCode=@p0", period.PeriodCode)))
            ' The close leaves the site with no current transactions.
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblCurrentTransaction WHERE SiteID='TS154'")))
        Finally
            RemoveSite()
        End Try
    End Sub

    ''' <summary>
    ''' Journals: a fully allocated journal saves and passes the close check, and a journal
    ''' allocated short makes GetInValidJournal return it.
    ''' </summary>
    <Fact>
    Public Sub J160_JournalPostsAndOneAllocatedShortIsFoundByTheCloseCheck()
        SetupSite()
        Try
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            theSystem.Refresh("TS154", False)
            Dim c As Client = theSystem.CurrentSite.GetNewClientObject("T160A")
            c.CompanyName = "Test T160A"
            c.DefaultLanguage = theSystem.Languages(0)
            c.ClientType = theSystem.GetClientType(0)
            theSystem.CurrentSite.AddClient(c)
            theSystem.SaveChanges()
            theSystem.Refresh("TS154", False)
            Dim site As Site = theSystem.CurrentSite
            Dim period As AccountPeriod = site.GetOpenPeriod
            ' as frmJournal's OK in add mode, then File > Save
            site.GetClientByCode("T160A").AddJournal(period, period.EndDate, 30D, "Adjust", 30D, 0D, 0D, 0D, 0D, theSystem.GetJournalType(0).JournalTypeID)
            theSystem.SaveChanges()
            ' Only this journal is stored, so AmountPaid sums to 30.
            Assert.Equal(30D, CDec(Scalar("SELECT SUM(AmountPaid) FROM tblJournal WHERE SiteID='TS154'")))
            Assert.Null(site.GetInValidJournal)
            ' allocated short: frmMain's Close Period refuses (CheckInvalidJournal)
            site.GetClientByCode("T160A").AddJournal(period, period.EndDate, 30D, "Short", 10D, 0D, 0D, 0D, 0D, theSystem.GetJournalType(0).JournalTypeID)
            Assert.NotNull(site.GetInValidJournal)
        Finally
            RemoveSite()
        End Try
    End Sub

    ''' <summary>
    ''' Invoice round trip on the current site: request invoice template 1561, find it in the
    ''' completed list, download it, and print it to the print-to-file queue.
    ''' </summary>
    <Fact>
    Public Sub J156_J157_InvoiceIsRequestedListedDownloadedIntoTheInvoiceFolderAndPrinted()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Dim sys As DocGenSystem = NewDocGen(theSystem)
        ' Runs on the current site and its open period, not on TS154.
        Dim site As String = theSystem.CurrentSite.SiteID
        Dim period As String = theSystem.CurrentSite.GetOpenPeriod.PeriodCode
        ' A timestamp to the millisecond makes the number new on each run, so the Single below
        ' finds exactly one row.
        Dim invoiceNo As String = "J156" & Now.ToString("HHmmssfff")
        ' as frmRequestInvoice: the template, its InvoiceNo parameter and its procedures' SiteID and PeriodCode
        Dim v As DataView = sys.GetAllInvoiceTemplates(theSystem.CurrentSite.Country.CountryCode, "ENG")
        ' The seeded invoice template 1561. First throws if it is missing.
        Dim inv As DocTemplate = (From r As DataRowView In v Where CInt(r("DocID")) = 1561 Select New DocTemplate(CType(r.Row, DocGenData.DocTemplate_tblRow))).First
        Dim prms As New List(Of DGParameter) From {Prm(inv.GetDocParamInfo(0).ParamName, invoiceNo)}
        ' The seeded extended template has two procedure parameters. Any parameter whose field is
        ' not SiteID gets the period code.
        For j As Integer = 0 To inv.GetExtTemplate(0).ProcParamInfoCount - 1
            Dim pi As ProcParamInfo = inv.GetExtTemplate(0).GetProcParamInfo(j)
            prms.Add(Prm(pi.ParamName, If(pi.DBFieldName = "SiteID", site, period)))
        Next
        Dim requestNo As String = sys.RequestReport("admin", inv.DocumentTitle, inv.DocumentID, Now, prms.ToArray, DocGenExtensionType.XML)
        Assert.Equal("Completed", StatusOf(sys, requestNo))
        ' as frmPrintInvoice's list and Download
        Dim row As DataRowView = sys.GetCompletedInvoiceList(site, period).Cast(Of DataRowView).Single(Function(r) CStr(r("InvoiceNo")) = invoiceNo)
        ' Downloads the job into the invoice folder and returns the file's path. The last argument
        ' is True here and in J151.
        Dim f As String = sys.RetrieveInvoice(CInt(row("JobID")), invoiceNo, site, period, inv, True)
        Assert.True(File.Exists(f))
        Assert.Contains("@InvoiceNo = " & invoiceNo, File.ReadAllText(f))
        ' as frmPrintInvoice's Print on the default printer: the job reaches the print-to-file queue
        Dim prn As String = Path.Combine(Environment.GetEnvironmentVariable("PRINT_QUEUE_DIR"), "otiis.prn")
        File.Delete(prn)
        Using frm As New VelveTia.frmPrintInvoice
            Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            ' chkPause and PrintDoc are both non-public. The box is unticked before PrintDoc runs
            ' on the downloaded file.
            CType(GetType(VelveTia.frmPrintInvoice).GetProperty("chkPause", flags).GetValue(frm), Windows.Forms.CheckBox).Checked = False
            GetType(VelveTia.frmPrintInvoice).GetMethod("PrintDoc", flags).Invoke(frm, New Object() {f})
        End Using
        ' Polls up to 50 times at 200 ms, about ten seconds, because the file may appear only
        ' after PrintDoc returns.
        For i As Integer = 1 To 50
            If File.Exists(prn) AndAlso File.ReadAllText(prn).Contains(invoiceNo) Then Exit For
            Threading.Thread.Sleep(200)
        Next
        ' If the wait ran out, this fails and shows what the file holds.
        Assert.Contains("@InvoiceNo = " & invoiceNo, File.ReadAllText(prn))
        File.Delete(f)
    End Sub

    ''' Site TS154 as the current site, with client Code and a saved charge of 100 in the open period.
    Private Shared Function SiteWithClient(ByVal Code As String) As OTIISSystem
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        ' SetupSite must have run first: both the switch to TS154 and item J154 depend on it.
        theSystem.Refresh("TS154", False)
        Dim c As Client = theSystem.CurrentSite.GetNewClientObject(Code)
        c.CompanyName = "Test " & Code
        c.DefaultLanguage = theSystem.Languages(0)
        c.ClientType = theSystem.GetClientType(0)
        theSystem.CurrentSite.AddClient(c)
        theSystem.SaveChanges()
        theSystem.Refresh("TS154", False)
        Dim site As Site = theSystem.CurrentSite
        Dim item As AvailableItem = site.GetAvailableItemByCode("J154")
        ' One unit of the 100 item dated on the open period's end. Each client therefore has 100
        ' plus 10 tax, 110, to invoice.
        site.AddTransaction(item, site.GetClientByCode(Code), 1, item.CurrentPrice, site.GetOpenPeriod.EndDate, "One", "R1", "")
        theSystem.SaveChanges()
        ' The returned system's site holds the saved client and charge.
        theSystem.Refresh("TS154", False)
        Return theSystem
    End Function

    ''' <summary>
    ''' Reads a request's job file from the store's jobs folder, found the same way NewDocGen finds
    ''' the store.
    ''' </summary>
    Private Shared Function JobText(ByVal requestNo As String) As String
        Return File.ReadAllText(Path.Combine(If(Environment.GetEnvironmentVariable("DOCGEN_STORE"), "/tmp/docgen-store"), "jobs", requestNo & ".txt"))
    End Function

    ''' <summary>
    ''' Preview invoice by number: build the previews, request template 1501 with the client's
    ''' preview number, and find and download the result.
    ''' </summary>
    <Fact>
    Public Sub J150_J151_PreviewInvoiceRequestedByItsNumberIsListedAndDownloaded()
        SetupSite()
        Try
            Dim theSystem As OTIISSystem = SiteWithClient("T150AA")
            Dim site As Site = theSystem.CurrentSite
            Dim period As String = site.GetOpenPeriod.PeriodCode
            ' frmRequestInvoicePreview: load the preview data, the client's invoice number, the template
            site.GeneratePreviewInvoices(True)
            Dim no As String = site.GetClientByCode("T150AA").GetInvoicePreview(0).InvoiceNo
            Dim sys As DocGenSystem = NewDocGen(theSystem)
            ' The first invoice-preview template for the site's country in English. The seeded one
            ' is 1501, with its single @InvoiceNo parameter.
            Dim prev As New DocTemplate(CType(sys.GetAllInvoicePreviewTemplates(site.Country.CountryCode, "ENG")(0).Row, DocGenData.DocTemplate_tblRow))
            ' PDF output, with the preview's number as the only parameter.
            Dim requestNo As String = sys.RequestReport("admin", prev.DocumentTitle, prev.DocumentID, Now, New DGParameter() {Prm(prev.GetDocParamInfo(0).ParamName, no)}, DocGenExtensionType.PDF)
            Assert.Equal("Completed", StatusOf(sys, requestNo))
            ' frmPrintInvoice's preview list and Download
            Dim row As DataRowView = sys.GetCompletedPreviewInvoiceList("TS154", period).Cast(Of DataRowView).Single(Function(r) CStr(r("JobID")) = requestNo)
            Assert.Equal(no, CStr(row("InvoiceNo")))
            ' Retrieval by job id, invoice number, site and period returns the downloaded file's
            ' path.
            Dim f As String = sys.RetrievePreviewInvoice(CInt(row("JobID")), no, "TS154", period, prev, True)
            Assert.Contains("@InvoiceNo = " & no, File.ReadAllText(f))
            File.Delete(f)
        Finally
            RemoveSite()
        End Try
    End Sub

    ''' As Request Preview Invoice with Batch Invoice request chosen, then Request: the preview template is
    ''' requested as a batch, left pending for the queue.
    <Fact>
    Public Sub J150_PreviewInvoicesAreRequestedAsABatch()
        SetupSite()
        Try
            Dim theSystem As OTIISSystem = SiteWithClient("T150AB")
            theSystem.CurrentSite.GeneratePreviewInvoices(True)
            Dim sys As DocGenSystem = NewDocGen(theSystem)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            ' Both private shared members of Globals are set, so the form works with this system
            ' and this DocGenSystem.
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Type.GetType("VelveTia.Globals, VelveTia").GetField("_DocGenSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, sys)
            ' the message box telling the request number is closed
            Using main As New Form With {.IsMdiContainer = True}, frm As New VelveTia.frmRequestInvoicePreview, t As New Timer With {.Interval = 200, .Enabled = True}
                Dim ctl As Func(Of String, Object) = Function(n) frm.GetType().GetProperty(n, f).GetValue(frm)
                AddHandler t.Tick, Sub() Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList.ForEach(Sub(x) x.Close())
                main.Show()
                frm.MdiParent = main
                ' Loads the preview list that the form's Request works from.
                frm.GetType().GetMethod("ShowInvoicePreviewList", f).Invoke(frm, Nothing)
                ' The combo box's item text selects batch mode.
                CType(ctl("cboReportRequest"), ComboBox).SelectedItem = "Batch Invoice request"
                CType(ctl("btnRequest"), Button).PerformClick()
            End Using
            ' Collects the pending batch requests titled "Invoice preview" and cancels each one
            ' before the count is asserted, so none stay queued if the assertion fails.
            Dim pending As String() = sys.GetBatchRequestStatusView().Cast(Of DataRowView).Where(Function(r) CStr(r("DocTitle")) = "Invoice preview").Select(Function(r) CStr(r("RequestID"))).ToArray()
            For Each requestNo As String In pending
                sys.CancelBatchReport(CInt(requestNo))
            Next
            ' Exactly one batch request for the site's previews.
            Assert.Single(pending)
        Finally
            RemoveSite()
        End Try
    End Sub

    ''' <summary>
    ''' Comments on a stored preview: the variation view filtered to variations shows the 100
    ''' charge, and the comment, approver and outstanding texts set through the views are found in
    ''' their tables.
    ''' </summary>
    <Fact>
    Public Sub J152_J153_VariationAndOutstandingCommentsAreKeptOnThePreviewInvoice()
        SetupSite()
        Try
            Dim theSystem As OTIISSystem = SiteWithClient("T152AA")
            Dim site As Site = theSystem.CurrentSite
            ' Builds the previews and then stores them, so the comment views below work on stored
            ' rows.
            site.GeneratePreviewInvoices(False)
            theSystem.SaveChanges()
            ' frmSelectVariation, then frmVariation's OK
            Dim v As VariationSummaryView = site.GetVariationCommentsSummary()
            ' Only previews with a variation are shown. The one client's charge of 100 gives a
            ' single row with Variation 100.
            v.VariationOnlyFilter = True
            Assert.Equal(100D, CDec(v.Cast(Of DataRowView).Single()("Variation")))
            ' The setters write through to their tables at once: the queries below run with no
            ' SaveChanges in between.
            v.GetInvoicePreview(0).Comments = "New work"
            v.GetInvoicePreview(0).SnrComments = "Approved"
            ' frmSelectOutstanding (all clients), then frmOutstanding's OK
            Dim o As OutstandingSummaryView = site.GetOutstandingCommentsSummary()
            o.FilterOnlyWithBalance = False
            Assert.Equal(1, o.Count)
            o.GetInvoicePreview(0).CommentsOutstanding = "Pays late"
            ' Each comment table holds the text for TS154. Scalar returns the first row only.
            Assert.Equal("New work", CStr(Scalar("SELECT Comments FROM tblComments WHERE SiteID='TS154'")))
            Assert.Equal("Approved", CStr(Scalar("SELECT SnrComments FROM tblCommentsSnr WHERE SiteID='TS154'")))
            Assert.Equal("Pays late", CStr(Scalar("SELECT Comments FROM tblCommentsOutstanding WHERE SiteID='TS154'")))
            ' A new summary reads the approver comment back.
            Assert.Equal("Approved", site.GetVariationCommentsSummary().GetInvoicePreview(0).SnrComments)
        Finally
            RemoveSite()
        End Try
    End Sub

    ''' <summary>
    ''' Two clients' comments set on stored previews must be listed again after a reload and after a
    ''' new log-in, and a further save must not add rows.
    ''' </summary>
    <Fact>
    Public Sub J152_J153_CommentScreensOpenedFirstAfterLogInOrSave_ListTheStoredPreviews()
        SetupSite()
        Try
            ' The first call saves T152BA with its charge. The second returns a system that holds
            ' both clients.
            SiteWithClient("T152BA")
            Dim theSystem As OTIISSystem = SiteWithClient("T152BB")
            ' J149 (View Preview Data), File > Save, then the comments of both clients
            theSystem.CurrentSite.GeneratePreviewInvoices(True)
            theSystem.SaveChanges()
            Dim v As VariationSummaryView = theSystem.CurrentSite.GetVariationCommentsSummary()
            Dim o As OutstandingSummaryView = theSystem.CurrentSite.GetOutstandingCommentsSummary()
            ' Rows 0 and 1 of each view, one per client. Each comment names its own row's client
            ' code, so a mix-up shows in the asserts.
            For i As Integer = 0 To 1
                v.GetInvoicePreview(i).Comments = "Variation " & CStr(v(i)("ClientCode"))
                o.GetInvoicePreview(i).CommentsOutstanding = "Outstanding " & CStr(o(i)("ClientCode"))
            Next
            ' frmSelectVariation and frmSelectOutstanding opened first after the reload of a File > Save, and after a new log-in
            theSystem.Refresh("TS154", False)
            Dim fresh As New OTIISSystem("admin", "admin", False)
            fresh.Refresh("TS154", False)
            For Each sys As OTIISSystem In New OTIISSystem() {theSystem, fresh}
                Assert.Equal(New String() {"T152BA: Variation T152BA 100", "T152BB: Variation T152BB 100"},
                             sys.CurrentSite.GetVariationCommentsSummary().Cast(Of DataRowView).Select(Function(r) r("ClientCode") & ": " & r("Comments") & " " & CDec(r("ThisMonth")).ToString("0")).ToArray)
                Assert.Equal(New String() {"T152BA: Outstanding T152BA", "T152BB: Outstanding T152BB"},
                             sys.CurrentSite.GetOutstandingCommentsSummary().Cast(Of DataRowView).Select(Function(r) r("ClientCode") & ": " & r("Comments")).ToArray)
            Next
            ' the next File > Save keeps one stored preview per client
            theSystem.SaveChanges()
            ' Saving again keeps two stored previews and two outstanding comments, one per client.
            Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM tblInvoicePreview WHERE SiteID='TS154'")))
            Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM tblCommentsOutstanding WHERE SiteID='TS154'")))
        Finally
            RemoveSite()
        End Try
    End Sub

    ''' <summary>
    ''' frmVariation keeps the item chosen for one client when Next Client moves on.
    ''' </summary>
    <Fact>
    Public Sub J152_NextClientKeepsTheChosenItemInTheGrid()
        SetupSite()
        ' A second item, J152 at 50, available at TS154 but charged to no client. Only its
        ' available-item row carries the site, so the Finally block deletes its price and master
        ' rows itself after RemoveSite.
        Scalar("INSERT INTO tblItemMaster (ItemID, ItemCode, ItemName, ActivityID, ChargeType, ItemType, Discount, TaskTimer, LoyaltyCredit) VALUES ('J152', 'J152', 'Other item', 'J154', 0, 0, 0, 0, 0)")
        Scalar("INSERT INTO tblItemPrice (ItemID, CountryCode, BasePrice, TaxCode, ChargeUnit, LoyaltyCreditRate) VALUES ('J152', 'AU', 50, 154, 3, 0)")
        Scalar("INSERT INTO tblAvailableItem (ItemID, CountryCode, SiteID) VALUES ('J152', 'AU', 'TS154')")
        Try
            SiteWithClient("T152DA")
            Dim theSystem As OTIISSystem = SiteWithClient("T152DB")
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Dim v As VariationSummaryView = theSystem.CurrentSite.GetVariationCommentsSummary()
            ' frmVariation on the first client, item J152 (no lines) chosen, then Next Client
            Using frm As New VelveTia.frmVariation
                Dim ctl As Func(Of String, Control) = Function(n) CType(frm.GetType().GetProperty(n, f).GetValue(frm), Control)
                ' GetMethod with parameter types picks the overload taking the view, the row index
                ' and the preview. Row 0 is the first client.
                frm.GetType().GetMethod("ShowPreviewTransactions", f, Nothing, New Type() {GetType(VariationSummaryView), GetType(Integer), GetType(InvoicePreview)}, Nothing).Invoke(frm, New Object() {v, 0, v.GetInvoicePreview(0)})
                ' J152 is chosen, an item with no lines for any client.
                CType(ctl("cboItem"), ComboBox).SelectedItem = "J152"
                CType(ctl("btnNext"), Button).PerformClick()
                ' An empty grid means the next client's view is still filtered on J152, the item
                ' chosen before Next.
                Assert.Equal(0, CType(CType(ctl("dgPreview"), DataGrid).DataSource, DataView).Count)
            End Using
        Finally
            RemoveSite()
            ' Price and master rows are deleted after RemoveSite, which has already removed the
            ' site's available-item row for J152.
            Scalar("DELETE FROM tblItemPrice WHERE ItemID='J152'")
            Scalar("DELETE FROM tblItemMaster WHERE ItemID='J152'")
        End Try
    End Sub

    ''' <summary>
    ''' Comments set before any preview is stored must be saved and listed again after a new log-in.
    ''' </summary>
    <Fact>
    Public Sub J152_J153_CommentsOnAPreviewNotYetStoredAreKeptAfterLogIn()
        SetupSite()
        Try
            SiteWithClient("T152CA")
            Dim theSystem As OTIISSystem = SiteWithClient("T152CB")
            ' No preview is stored yet: SiteWithClient saves only clients and charges.
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblInvoicePreview WHERE SiteID='TS154'")))
            ' the period's first sitting (the preview built, not stored): frmVariation's and frmOutstanding's OK, File > Save
            Dim v As VariationSummaryView = theSystem.CurrentSite.GetVariationCommentsSummary()
            Dim o As OutstandingSummaryView = theSystem.CurrentSite.GetOutstandingCommentsSummary()
            For i As Integer = 0 To 1
                ' The variation comment is keyed by item code J154, the item both clients are
                ' charged.
                v.GetInvoicePreview(i).CommentsVariation("J154") = "Variation " & CStr(v(i)("ClientCode"))
                o.GetInvoicePreview(i).CommentsOutstanding = "Outstanding " & CStr(o(i)("ClientCode"))
            Next
            ' Saved before the new log-in below reads the comments.
            theSystem.SaveChanges()
            ' a new log-in
            Dim fresh As New OTIISSystem("admin", "admin", False)
            fresh.Refresh("TS154", False)
            v = fresh.CurrentSite.GetVariationCommentsSummary()
            ' Select's index overload pairs each row with the preview at the same position.
            Assert.Equal(New String() {"T152CA: Variation T152CA", "T152CB: Variation T152CB"},
                         v.Cast(Of DataRowView).Select(Function(r, i) r("ClientCode") & ": " & v.GetInvoicePreview(i).GetCommentsForVariation("J154")).ToArray)
            Assert.Equal(New String() {"T152CA: Outstanding T152CA", "T152CB: Outstanding T152CB"},
                         fresh.CurrentSite.GetOutstandingCommentsSummary().Cast(Of DataRowView).Select(Function(r) r("ClientCode") & ": " & r("Comments")).ToArray)
            ' In the LIKE pattern, _ stands for one character, so it matches both clients'
            ' comments.
            Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM tblCommentsVariation WHERE SiteID='TS154' AND Comments LIKE 'Variation T152C_'")))
            Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM tblCommentsOutstanding WHERE SiteID='TS154' AND Comments LIKE 'Outstanding T152C_'")))
        Finally
            RemoveSite()
        End Try
    End Sub

    ''' <summary>
    ''' Imported call charge: a call-billing row inserted for TS154 is listed, lies within the
    ''' site's limit, and is deleted on save.
    ''' </summary>
    <Fact>
    Public Sub J155_ImportedCallChargeIsListedAndDeleted()
        SetupSite()
        Try
            ' Call billing is switched on, with a limit of 1000, before SiteWithClient loads the
            ' site.
            Scalar("UPDATE tblSite SET CallBilling=1, CallBillingLimit=1000 WHERE SiteID='TS154'")
            Dim theSystem As OTIISSystem = SiteWithClient("T155AA")
            ' An imported call charge of 12.5 dated today for T155AA, whose ClientID is the code
            ' followed by the site ID.
            Scalar("INSERT INTO tblCallBillingTransaction (ClientID, ClientCode, SiteID, ItemID, ItemCode, TransDate, ChargeAmount, Description, Createdby, DateEntered, Updatedby, LastUpdated, Department) " & _
                   "VALUES ('T155AATS154', 'T155AA', 'TS154', 'J154', 'J154', @p0, 12.5, 'Call', 'import', @p0, 'import', @p0, 'ADMIN')", Today)
            ' Refresh loads the row, which was inserted outside the system.
            theSystem.Refresh("TS154", False)
            Dim site As Site = theSystem.CurrentSite
            Assert.True(site.ChargeCallBilling)
            ' frmSelectExternalTransaction (Call): the site's rows, Delete, then File > Save
            Dim v As DataView = site.GetAllCallBililngTransaction()
            v.RowFilter = "SiteID='TS154'"
            Dim t As New CallBillingTransaction(CType(v.Cast(Of DataRowView).Single().Row, OTIISDBLib.OTIISDataSet.tblCallBillingTransactionRow))
            ' 12.5 is within the limit of 1000.
            Assert.True(t.BillingAmount <= site.CallTransactionLimit)
            ' The table is empty only after SaveChanges, which the count below checks.
            t.Delete()
            theSystem.SaveChanges()
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblCallBillingTransaction WHERE SiteID='TS154'")))
        Finally
            RemoveSite()
        End Try
    End Sub

    ''' <summary>
    ''' Closed-period invoice: after the close, the closed period sorts second, and the stored
    ''' invoice and its delivery option load. The invoice number fits the download-name test, and
    ''' the paid invoice goes to the archive.
    ''' </summary>
    <Fact>
    Public Sub J158_J159_J161_ClosedPeriodInvoiceIsFoundForSortingThenArchived()
        SetupSite()
        Try
            Dim theSystem As OTIISSystem = SiteWithClient("T158AA")
            Dim site As Site = theSystem.CurrentSite
            Dim period As String = site.GetOpenPeriod.PeriodCode
            ' Previews, then the close, which turns the charge into a stored invoice of 110.
            site.GeneratePreviewInvoices(False)
            site.CloseAccountingPeriod()
            ' A delivery option for the client, inserted after the close and loaded by the refresh
            ' and by LoadDeliveryOptions.
            Scalar("INSERT INTO tblDeliveryOption (ClientID, DeliveryCode, Itemised) VALUES ('T158AATS154', 1, 0)")
            theSystem.Refresh("TS154", False)
            site = theSystem.CurrentSite
            ' J158: frmSelectPeriod lists the closed period after the open one; SortInvoice finds the
            ' client's downloaded invoice (<DocID>-<Lang>-<InvoiceNo>.pdf) by ClientID & PeriodCode
            Dim periods As New ArrayList
            ' Every account period of the site, sorted by AccountPeriod's own comparison.
            For i As Integer = 0 To site.AccountPeriodCount - 1
                periods.Add(site.GetAccountPeriod(i))
            Next
            periods.Sort()
            ' After sorting, the closed period is second, behind the period the close opened.
            Assert.Equal(period, CType(periods(1), AccountPeriod).PeriodCode)
            site.LoadDeliveryOptions()
            Dim c As Client = site.GetClientByCode("T158AA")
            ' The close left one invoice, and the insert left one delivery option.
            Assert.Equal(1, c.InvoiceCount)
            Assert.Equal(1, c.DeliveryCount)
            ' A downloaded invoice's file name: DocID 1561, language and the stored invoice
            ' number, ending in ".pdf".
            Dim name As String = "1561-ENG-" & CStr(Scalar("SELECT InvoiceNo FROM tblInvoice WHERE SiteID='TS154'")) & ".pdf"
            ' Right(name, 21) keeps the last 21 characters; dropping ".pdf" with Left 17 leaves
            ' the invoice number's last 17. They must be the ClientID, 11 characters ("T158AA"
            ' plus "TS154"), followed by the six-character period code.
            Assert.Equal(c.ClientID & period, Left(Right(name, 21), 17))
            ' J159 and J161: a paid invoice older than two years is archived
            Scalar("UPDATE tblInvoice SET InvoiceDate='2020-01-31', BalanceRemaining=0 WHERE SiteID='TS154'")
            site.ArchiveInvoiceData()
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblInvoice_Archive WHERE SiteID='TS154'")))
            ' The row goes back into tblInvoice with the same columns in the same order, so
            ' ArchiveData is tested on the same invoice.
            Scalar("INSERT INTO tblInvoice SELECT * FROM tblInvoice_Archive WHERE SiteID='TS154'")
            Scalar("DELETE FROM tblInvoice_Archive WHERE SiteID='TS154'")
            site.ArchiveData()
            ' ArchiveData also moves the invoice to tblInvoice_Archive.
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblInvoice WHERE SiteID='TS154'")))
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblInvoice_Archive WHERE SiteID='TS154'")))
        Finally
            RemoveSite()
        End Try
    End Sub

    ''' <summary>
    ''' Client document: the client letter is requested with a client ID and free text, and both
    ''' appear in the job.
    ''' </summary>
    <Fact>
    Public Sub J162_ClientDocumentIsRequestedWithTheClientAndFreeText()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Dim sys As DocGenSystem = NewDocGen(theSystem)
        ' frmRequestDocument: the client templates of the category and language, then Request
        Dim v As DataView = sys.GetAllDocTemplates(DocGenCategoryType.Enquiry, "ENG", DocGenRequestType.AutoOnly, theSystem.CurrentSite.Country.CountryCode)
        Dim doc As New DocTemplate(CType(v.Cast(Of DataRowView).Single(Function(r) CInt(r("DocID")) = 1621).Row, DocGenData.DocTemplate_tblRow))
        ' The client ID is client code T162AA followed by site SYD01. The last argument is the
        ' name passed with the request.
        Dim requestNo As String = sys.RequestDocument(doc.DocumentID, "admin", "T162AASYD01", "Lease renewal due", OTIISSystemLib.Globals.OTIISServerTime, "Test T162")
        Assert.Equal("Completed", StatusOf(sys, requestNo))
        ' The job file labels the client ID and the free text on lines of their own.
        Assert.Contains("Client ID: T162AASYD01", JobText(requestNo))
        Assert.Contains("Free text: Lease renewal due", JobText(requestNo))
    End Sub

    ''' <summary>
    ''' Enquiry document: a TS154 enquiry is looked up by its reference, and the enquiry letter is
    ''' requested for it with its company name.
    ''' </summary>
    <Fact>
    Public Sub J163_EnquiryDocumentIsRequestedForTheEnquiryBook()
        SetupSite()
        Try
            ' An enquiry for TS154 dated now. The table assigns its reference number.
            Scalar("INSERT INTO tblEnquiryBook (SiteID, EnquiryDate, FirstName, LastName, CompanyName, Phone, NoOfPeople, TypeOfBusiness, EnquiryStatus, DateCreated, CreatedBy, UpdatedBy, LastUpdated, AddressLine1) " & _
                   "VALUES ('TS154', @p0, 'Ann', 'Lee', 'Prospect 163', '0299990163', 2, 1, 1, @p0, 'admin', 'admin', @p0, '1 George St')", Now)
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            theSystem.Refresh("TS154", False)
            Dim sys As DocGenSystem = NewDocGen(theSystem)
            ' frmRequestEnquiryDocument: its first LoadView runs with no category chosen (-1), then the
            ' enquiry is looked up by its reference and the document requested
            Assert.Null(sys.GetCategory(-1))
            ' The highest reference at TS154 is the enquiry just inserted, because SetupSite
            ' emptied the site.
            Dim e As EnquiryBook = theSystem.CurrentSite.GetEnquiryBook(CStr(Scalar("SELECT MAX(EnquiryRefNo) FROM tblEnquiryBook WHERE SiteID='TS154'")))
            ' The country is written out as "AU". 1631 is the seeded enquiry letter.
            Dim doc As DataRowView = sys.GetAllDocTemplates("ENG", DocGenRequestType.EnquiryBook, "AU").Cast(Of DataRowView).Single(Function(r) CInt(r("DocID")) = 1631)
            ' The enquiry's reference number goes in the client-ID place, and its company name
            ' goes last, which the job shows as "Client name".
            Dim requestNo As String = sys.RequestDocument(CInt(doc("DocID")), "admin", CStr(e.EnquiryRefNo), "Thanks", OTIISSystemLib.Globals.OTIISServerTime, e.CompanyName)
            Assert.Equal("Completed", StatusOf(sys, requestNo))
            Assert.Contains("Client name: Prospect 163", JobText(requestNo))
        Finally
            RemoveSite()
        End Try
    End Sub

    ''' <summary>
    ''' DT manual item: a new master item is set to J154 for TS154, copied to SYD01, and reset for
    ''' TS154.
    ''' </summary>
    <Fact>
    Public Sub J165_J166_DTManualItemIsSetForTheSiteCopiedToAnotherAndReset()
        SetupSite()
        ' A master row belonging to no site. Its DTItemID is read back as the highest for this
        ' description.
        Scalar("INSERT INTO tblDTManualItemMaster (Description) VALUES ('T165 typing')")
        Dim id As Integer = CInt(Scalar("SELECT MAX(DTItemID) FROM tblDTManualItemMaster WHERE Description='T165 typing'"))
        Try
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            theSystem.Refresh("TS154", False)
            Dim site As Site = theSystem.CurrentSite
            ' frmSelectDTManualItem lists the merge field unset; frmDTManualItem's OK sets it; File > Save
            Dim v As DTManualItemView = site.GetAllDTManualItem()
            ' The row position of the new master item in the site's view.
            Dim i As Integer = v.Cast(Of DataRowView).ToList.FindIndex(Function(r) CInt(r("DTItemID")) = id)
            ' Nothing, because the site has no item set for this master row yet.
            Assert.Null(v.GetDTManualItem(i))
            site.UpdateDTManualItem(CInt(v.GetDTManualItemMaster(i).DTItemID), site.GetAvailableItemByCode("J154"), Nothing, False)
            theSystem.SaveChanges()
            Assert.Equal("J154", CStr(Scalar("SELECT ItemID FROM tblDTManualItem WHERE SiteID='TS154' AND DTItemID=@p0", id)))
            ' J166: frmCopyAvailableItem copies the site's items to SYD01
            site.CopyDTManualItem("SYD01")
            Assert.Equal("J154", CStr(Scalar("SELECT ItemID FROM tblDTManualItem WHERE SiteID='SYD01' AND DTItemID=@p0", id)))
            ' Reset removes it from the site
            site.GetAllDTManualItem().RemoveDTManualItem(i)
            theSystem.SaveChanges()
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblDTManualItem WHERE SiteID='TS154'")))
        Finally
            ' Removes this item's settings at every site, the SYD01 copy included, then the master
            ' row, and finally the site.
            Scalar("DELETE FROM tblDTManualItem WHERE DTItemID=@p0", id)
            Scalar("DELETE FROM tblDTManualItemMaster WHERE DTItemID=@p0", id)
            RemoveSite()
        End Try
    End Sub

    ''' <summary>
    ''' Deposits: a billed deposit opens for editing with its notes, and the view and refund screens
    ''' both open on the held deposit of 400.
    ''' </summary>
    <Fact>
    Public Sub J145_J146_J147_BilledDepositIsEditableAndHeldDepositsOpenForViewAndRefund()
        SetupSite()
        Try
            Dim theSystem As OTIISSystem = SiteWithClient("T145AA")
            Dim c As Client = theSystem.CurrentSite.GetClientByCode("T145AA")
            ' A billed deposit of 500 on J154, dated on the open period's end with the note
            ' "Deposit", then saved.
            c.AddDepositBilled(theSystem.CurrentSite.GetAvailableItemByCode("J154"), 500D, theSystem.CurrentSite.GetOpenPeriod.EndDate, "Deposit")
            theSystem.SaveChanges()
            ' A held deposit of 400 inserted directly, dated with the server's current time.
            Scalar("INSERT INTO tblSecurityDeposit (ClientID, ClientCode, ItemID, ItemCode, SiteID, BilledAmt, DatePaid, AmtHeld, PeriodCode, BillingDate, DateCreated, Createdby, LastUpdated, Updatedby) " & _
                   "VALUES (@p0, 'T145AA', 'J154', 'J154', 'TS154', 400, NOW(), 400, DATE_FORMAT(NOW(), '%Y%m'), NOW(), NOW(), 'admin', NOW(), 'admin')", c.ClientID)
            ' Refresh loads both deposits.
            theSystem.Refresh("TS154", False)
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, theSystem)
            Dim ctl As Func(Of Form, String, Object) = Function(frm, n) frm.GetType().GetProperty(n, f).GetValue(frm)
            ' a refusal's message box is closed, so that the test goes on to fail
            Using t As New Timer With {.Interval = 200, .Enabled = True}, bill As New VelveTia.frmSelectDepositBilled
                ' Closes every modal form, such as a refusal's message box, so the test reaches
                ' its asserts.
                AddHandler t.Tick, Sub() Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList.ForEach(Sub(x) x.Close())
                ' Bill Security Deposit, then Edit on the bill
                bill.GetType().GetMethod("ShowAdd", f).Invoke(bill, Nothing)
                ' Selects the first bill before Edit.
                CType(ctl(bill, "dgDepositBilled"), DataGrid).CurrentRowIndex = 0
                bill.GetType().GetMethod("btnEdit_Click", f).Invoke(bill, New Object() {Nothing, EventArgs.Empty})
                ' The status bar and the notes show that Edit opened on the billed deposit.
                Assert.Equal("Edit Security Deposit", CType(ctl(bill, "StatusBarPanel1"), StatusBarPanel).Text)
                Assert.Equal("Deposit", CType(ctl(bill, "txtNotes"), TextBox).Text)
            End Using
            ' View Security Deposit Held and Refund Security Deposit open on the first deposit
            For Each show As String In New String() {"ShowSecurityDeposit", "ShowSecurityDepositForRefund"}
                Using held As New VelveTia.frmSelectSecurityDepositHeld
                    held.GetType().GetMethod(show, f).Invoke(held, Nothing)
                    Assert.Equal("T145AA", CType(ctl(held, "txtClient"), TextBox).Text)
                    ' The text box is parsed with CDec under the current culture.
                    Assert.Equal(400D, CDec(CType(ctl(held, "txtHeld"), TextBox).Text))
                End Using
            Next
        Finally
            RemoveSite()
        End Try
    End Sub

    ''' <summary>
    ''' The approver comment on outstanding is written to its table and read back after a preview
    ''' comment is set.
    ''' </summary>
    <Fact>
    Public Sub J153_ApproverCommentOnOutstandingIsKept()
        SetupSite()
        Try
            Dim theSystem As OTIISSystem = SiteWithClient("T153AA")
            Dim site As Site = theSystem.CurrentSite
            site.GeneratePreviewInvoices(False)
            theSystem.SaveChanges()
            ' a comment on the preview (frmVariation's OK), then frmOutstanding's OK with only the approver comment changed
            Dim o As OutstandingSummaryView = site.GetOutstandingCommentsSummary()
            o.FilterOnlyWithBalance = False
            ' A preview comment is set first, then only the approver comment for outstanding.
            o.GetInvoicePreview(0).Comments = "New work"
            o.GetInvoicePreview(0).SnrCommentsOustanding = "Call first"
            ' Written at once: the query runs with no save.
            Assert.Equal("Call first", CStr(Scalar("SELECT Comments FROM tblCommentsOutstandingSnr WHERE SiteID='TS154'")))
            ' A new summary reads it back.
            Assert.Equal("Call first", site.GetOutstandingCommentsSummary().GetInvoicePreview(0).SnrCommentsOustanding)
        Finally
            RemoveSite()
        End Try
    End Sub

    ''' <summary>
    ''' A client with no payment option: the outstanding form shows "N/A", saves a payment note, and
    ''' shows that note again on reopening.
    ''' </summary>
    <Fact>
    Public Sub J153_ClientWithoutPaymentOptionOpensAgainAfterItsPaymentNoteIsSaved()
        SetupSite()
        Try
            Dim theSystem As OTIISSystem = SiteWithClient("T153AB")
            theSystem.CurrentSite.GeneratePreviewInvoices(False)
            theSystem.SaveChanges()
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Dim ctl As Func(Of Form, String, Control) = Function(frm, n) CType(frm.GetType().GetProperty(n, f).GetValue(frm), Control)
            ' View Comments for Outstanding: the client selected in frmSelectOutstanding
            Dim show As Action(Of Form) = Sub(frm)
                                              Dim o As OutstandingSummaryView = theSystem.CurrentSite.GetOutstandingCommentsSummary()
                                              o.FilterOnlyWithBalance = False
                                              frm.GetType().GetMethod("ShowOutstandingComments", f, Nothing, New Type() {GetType(OutstandingSummaryView), GetType(Integer)}, Nothing).Invoke(frm, New Object() {o, 0})
                                          End Sub
            ' a payment note, OK, File > Save
            Using frm As New VelveTia.frmOutstanding
                show(frm)
                ' "N/A" because the client has no payment option.
                Assert.Equal("N/A", ctl(frm, "txtPaymentMethod").Text)
                ctl(frm, "txtPaymentNote").Text = "Pays by cheque"
                ' The OK handler is invoked directly with a null sender.
                frm.GetType().GetMethod("btnOK_Click", f).Invoke(frm, New Object() {Nothing, EventArgs.Empty})
            End Using
            theSystem.SaveChanges()
            ' The note is stored in the client's payment-option row, found through ClientID.
            Assert.Equal("Pays by cheque", CStr(Scalar("SELECT o.Notes FROM tblClientPaymentOption o JOIN tblClient c ON c.ClientID=o.ClientID WHERE c.ClientCode='T153AB'")))
            ' the client selected again
            Using frm As New VelveTia.frmOutstanding
                show(frm)
                ' Reopened on a new summary: still no payment method, and the note is kept.
                Assert.Equal("N/A", ctl(frm, "txtPaymentMethod").Text)
                Assert.Equal("Pays by cheque", ctl(frm, "txtPaymentNote").Text)
            End Using
        Finally
            RemoveSite()
        End Try
    End Sub

    ''' <summary>
    ''' The outstanding list's payment column shows a client's payment type only when the client's
    ''' payment option is activated.
    ''' </summary>
    <Fact>
    Public Sub J153_OutstandingListShowsThePaymentTypeOnlyWhenItsOptionIsActivated()
        SetupSite()
        Try
            SiteWithClient("T153CA")
            Dim theSystem As OTIISSystem = SiteWithClient("T153CB")
            ' frmClient's payment page: credit card, Apply Payment ticked for T153CB only, then File > Save
            For Each code As String In New String() {"T153CA", "T153CB"}
                Dim c As Client = theSystem.CurrentSite.GetClientByCode(code)
                ' Both clients get payment type CC.
                c.PaymentType = theSystem.GetPaymentType("CC")
                ' Only T153CB has the option activated.
                c.ActivatePaymentOption = (code = "T153CB")
            Next
            theSystem.SaveChanges()
            ' frmSelectOutstanding's PM column
            Dim o As OutstandingSummaryView = theSystem.CurrentSite.GetOutstandingCommentsSummary()
            o.FilterOnlyWithBalance = False
            ' PaymentCode is empty for T153CA, so only the activated client shows "CC".
            Assert.Equal(New String() {"T153CA: ", "T153CB: CC"}, o.Cast(Of DataRowView).Select(Function(r) r("ClientCode") & ": " & r("PaymentCode").ToString).ToArray)
        Finally
            RemoveSite()
        End Try
    End Sub

    ''' <summary>
    ''' A credit journal on last period's invoice lowers the current balance, the 30-day balance,
    ''' the outstanding list and the preview's balance carried forward.
    ''' </summary>
    <Fact>
    Public Sub J160_CreditJournalLowersTheOutstandingBalances()
        SetupSite()
        Try
            Dim theSystem As OTIISSystem = SiteWithClient("T160AA")
            ' The close turns the 100 charge plus 10 tax into an invoice of 110 and opens the next
            ' period.
            theSystem.CurrentSite.CloseAccountingPeriod()
            theSystem.Refresh("TS154", False)
            Dim site As Site = theSystem.CurrentSite
            Dim period As AccountPeriod = site.GetOpenPeriod
            Dim c As Client = site.GetClientByCode("T160AA")
            ' frmJournal's OK: -50 on last period's invoice of 110
            c.AddJournal(period, period.EndDate, -50D, "Credit", 0D, -50D, 0D, 0D, 0D, theSystem.GetJournalType(0).JournalTypeID)
            ' 110 - 50 leaves 60 outstanding.
            Assert.Equal(60D, c.GetCurrentOutStandingBalance)
            ' The same 60 sits in the 30-day balance of the period before the open one, the period
            ' that holds the invoice.
            Assert.Equal(60D, c.GetOutStandingBalance(period.GetPreviousPeriod(1), OutStandingType.eDays30))
            ' the preview and the outstanding list
            site.GeneratePreviewInvoices(False)
            Dim o As OutstandingSummaryView = site.GetOutstandingCommentsSummary()
            Assert.Equal(60D, CDec(o(0)("BalanceRemaining")))
            Assert.Equal(60D, o.GetInvoicePreview(0).BalanceForwardTo)
        Finally
            RemoveSite()
        End Try
    End Sub
End Class
