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
                cmd.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' The program's DocGenSystem (Globals.DocGenSystem) over the stand-in's store, holding this class's
    ''' Australian templates beside whatever the store has; written under the lock DocGenLibTests writes under.
    Private Shared Function NewDocGen(ByVal theSystem As OTIISSystem) As DocGenSystem
        SyncLock GetType(DocGenLibTests)
            Dim store As String = If(Environment.GetEnvironmentVariable("DOCGEN_STORE"), "/tmp/docgen-store")
            Dim f As String = Path.Combine(store, "templates.xml")
            Dim d As New DocGenData
            If File.Exists(f) Then d.ReadXml(f, XmlReadMode.IgnoreSchema)
            If d.ExtTemplate_tbl.Select("ExtTemplateID=1561").Length = 0 Then
                For Each c As Integer In New Integer() {DocGenCategoryType.Enquiry, DocGenCategoryType.ReportBySiteAndPeriod, DocGenCategoryType.Invoice}
                    If d.Category_tbl.Select("CategoryID=" & c).Length = 0 Then d.Category_tbl.AddCategory_tblRow(c, CType(c, DocGenCategoryType).ToString)
                Next
                d.DocTemplate_tbl.AddDocTemplate_tblRow(1641, "Site notice", "Notice to all tenants", "ENG", "AU", DocGenCategoryType.Enquiry, DocGenDocumentType.Letter, DocGenRequestType.SiteDocument, 1)
                d.DocTemplate_tbl.AddDocTemplate_tblRow(1671, "Occupancy report", "Occupancy by site and period", "ENG", "AU", DocGenCategoryType.ReportBySiteAndPeriod, DocGenDocumentType.Report, DocGenRequestType.Report, 1)
                d.DocTemplate_tbl.AddDocTemplate_tblRow(1561, "Invoice", "Client invoice", "ENG", "AU", DocGenCategoryType.Invoice, DocGenDocumentType.Report, DocGenRequestType.Report, 1)
                d.DocParamInfo_tbl.AddDocParamInfo_tblRow(1671, DocGenSystem.ParamNameSiteID, DocGenParamDBType.DocGenString, "tblSite", "SiteID")
                d.DocParamInfo_tbl.AddDocParamInfo_tblRow(1671, DocGenSystem.ParamNamePeriodCode, DocGenParamDBType.DocGenString, "tblAccountPeriod", "PeriodCode")
                d.DocParamInfo_tbl.AddDocParamInfo_tblRow(1561, "@InvoiceNo", DocGenParamDBType.DocGenString, "tblInvoice", "InvoiceNo")
                d.ExtTemplate_tbl.AddExtTemplate_tblRow(1561, 1561)
                d.ProcParamInfo_tbl.AddProcParamInfo_tblRow(1561, DocGenSystem.ParamNameSiteID, DocGenParamDBType.DocGenString, "tblSite", "SiteID")
                d.ProcParamInfo_tbl.AddProcParamInfo_tblRow(1561, DocGenSystem.ParamNamePeriodCode, DocGenParamDBType.DocGenString, "tblAccountPeriod", "PeriodCode")
                Directory.CreateDirectory(store)
                d.WriteXml(f, XmlWriteMode.WriteSchema)
            End If
            Return New DocGenSystem(theSystem.CurrentUser.Username, theSystem.CurrentSite.Country.CountryCode)
        End SyncLock
    End Function

    Private Shared Function Prm(ByVal name As String, ByVal value As String) As DGParameter
        Dim p As New DGParameter
        p.Param = name
        p.ParamValue = value
        Return p
    End Function

    Private Shared Function StatusOf(ByVal sys As DocGenSystem, ByVal requestID As String) As String
        For Each r As DataRowView In sys.GetRequestStatusView("admin", Today)
            If CStr(r("RequestID")) = requestID Then Return CStr(r("Status"))
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub J164_SiteDocumentIsListedForTheSiteAndRequested()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Dim sys As DocGenSystem = NewDocGen(theSystem)
        ' as frmRequestSiteDocument: the site list (active sites of the user's country), the templates, Request
        Assert.True(theSystem.CurrentUser.GetAllocatedSite(0).ActiveSite)
        Dim v As DataView = sys.GetAllDocTemplates("ENG", DocGenRequestType.SiteDocument, theSystem.CurrentSite.Country.CountryCode)
        Dim doc As DocTemplate = Nothing
        For Each r As DataRowView In v
            If CStr(r("DocTitle")) = "Site notice" Then doc = New DocTemplate(CType(r.Row, DocGenData.DocTemplate_tblRow))
        Next
        Dim requestNo As String = sys.RequestDocument(doc.DocumentID, "admin", theSystem.CurrentSite.SiteID, "Lift closed", OTIISSystemLib.Globals.OTIISServerTime)
        Assert.Equal("Completed", StatusOf(sys, requestNo))
    End Sub

    <Fact>
    Public Sub J167_ReportOpenToTheUsersGroupIsRequestedWithItsParameters()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Dim sys As DocGenSystem = NewDocGen(theSystem)
        ' as frmRequestReport's search, then frmReportBySiteAndPeriod's OK
        Dim v As DataView = sys.GetAllReportTemplates("Occupancy", "ENG", DocGenRequestType.Report, theSystem.CurrentUser.GetReportAccessible())
        Assert.Contains(1671, v.Cast(Of DataRowView).Select(Function(r) CInt(r("DocID"))))
        Dim period As String = theSystem.CurrentSite.GetOpenPeriod.PeriodCode
        Dim requestNo As String = sys.RequestReport("admin", "Occupancy report", 1671, Now, _
            New DGParameter() {Prm(DocGenSystem.ParamNameSiteID, "SYD01"), Prm(DocGenSystem.ParamNamePeriodCode, period)}, DocGenExtensionType.doc)
        Assert.Equal("Completed", StatusOf(sys, requestNo))
        ' the stand-in's rendering of the job, which Download File fetches
        Dim store As String = If(Environment.GetEnvironmentVariable("DOCGEN_STORE"), "/tmp/docgen-store")
        Assert.Contains("@PeriodCode = " & period, File.ReadAllText(Path.Combine(store, "jobs", requestNo & ".txt")))
    End Sub

    ''' Site TS154 (a copy of SYD01 with SYD01's open period), admin allocated to it, an item of price 100 (10% tax).
    Private Shared Sub SetupSite()
        RemoveSite()
        Scalar("INSERT INTO tblSite (SiteID, SiteName, Description, LocationCode, SiteType, AddressLine1, PostCode, CompanyID, HottdeskCode, TaxOnTotal, TaxRate, CallBilling, InternetBilling, AccountSummary, CallBillingLimit, InternetBillingLimit, HottdeskVersion, ReportType, WorkstationPackagesEnabled) " & _
               "VALUES ('TS154', 'Test 154', 'Test', 'SY1', 1, 'Street', '2000', 'HQ', 'T54', 0, 10, 0, 0, 1, 0, 0, 2, 1, 0)")
        Scalar("INSERT INTO tblAccountPeriod (PeriodCode, SiteID, StartDate, EndDate, TransStartDate, TransCloseDate, RecStartDate, RecEndDate, PeriodStatus, Processed) " & _
               "SELECT PeriodCode, 'TS154', StartDate, EndDate, TransStartDate, EndDate, RecStartDate, RecEndDate, 2, 0 FROM tblAccountPeriod WHERE SiteID='SYD01' AND PeriodStatus=2")
        Scalar("INSERT INTO tblUserOnSite (Username, SiteID) VALUES ('admin', 'TS154')")
        Scalar("INSERT INTO tblInvoiceGroup (InvoiceID, InvoiceGroup, Description) VALUES ('J154', 'J154', 'Test')")
        Scalar("INSERT INTO tblActivityGroup (ActivityID, Code, Description, InvoiceID) VALUES ('J154', 'J154', 'Test', 'J154')")
        Scalar("INSERT INTO tblItemMaster (ItemID, ItemCode, ItemName, ActivityID, ChargeType, ItemType, Discount, TaskTimer, LoyaltyCredit) VALUES ('J154', 'J154', 'Test item', 'J154', 0, 0, 0, 0, 0)")
        Scalar("INSERT INTO tblTax (TaxCode, Name, CountryCode, TaxLevel) VALUES (154, 'GST', 'AU', 1)")
        Scalar("INSERT INTO tblTaxRate (TaxRate, DateEffective, Mutiphier, CountryCode, TaxLevel, TaxCode) VALUES (10, '2000-01-01', 1, 'AU', 1, 154)")
        Scalar("INSERT INTO tblItemPrice (ItemID, CountryCode, BasePrice, TaxCode, ChargeUnit, LoyaltyCreditRate) VALUES ('J154', 'AU', 100, 154, 3, 0)")
        Scalar("INSERT INTO tblAvailableItem (ItemID, CountryCode, SiteID) VALUES ('J154', 'AU', 'TS154')")
    End Sub

    ''' Every row of site TS154, of its clients, receipts, journals and invoices, in every table keyed so.
    Private Shared Sub RemoveSite()
        Dim cols As New Dictionary(Of String, List(Of String))
        Using cn As New SqlConnection(Conn), cmd As New SqlCommand("SELECT c.TABLE_NAME, c.COLUMN_NAME FROM INFORMATION_SCHEMA.COLUMNS c JOIN INFORMATION_SCHEMA.TABLES t ON t.TABLE_SCHEMA=c.TABLE_SCHEMA AND t.TABLE_NAME=c.TABLE_NAME " & _
                "WHERE c.TABLE_SCHEMA='TELTELIN_OTIIS' AND t.TABLE_TYPE='BASE TABLE' AND c.COLUMN_NAME IN ('SiteID', 'ClientID', 'ReceiptNo', 'JournalNo', 'InvoiceNo') AND c.TABLE_NAME<>'tblClient'", cn)
            cn.Open()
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
                Dim parents As String() = cols.Where(Function(x) x.Value.Contains(key) AndAlso x.Value.Contains("SiteID")).Select(Function(x) "SELECT " & key & " FROM " & x.Key & " WHERE SiteID='TS154'").ToArray
                If parents.Length > 0 Then Scalar("DELETE FROM " & t.Key & " WHERE " & key & " IN (" & String.Join(" UNION ", parents) & ")")
            Next
            If t.Value.Contains("InvoiceNo") Then Scalar("DELETE FROM " & t.Key & " WHERE InvoiceNo LIKE 'TS154%'")
        Next
        For Each t As KeyValuePair(Of String, List(Of String)) In cols
            If t.Value.Contains("ClientID") Then Scalar("DELETE FROM " & t.Key & " WHERE ClientID IN (SELECT ClientID FROM tblClient WHERE DefaultSite='TS154')")
            If t.Value.Contains("SiteID") Then Scalar("DELETE FROM " & t.Key & " WHERE SiteID='TS154'")
        Next
        Scalar("DELETE FROM tblClient WHERE DefaultSite='TS154'")
        Scalar("DELETE FROM tblUserOnSite WHERE SiteID='TS154'")
        For Each t As String In New String() {"tblAvailableItem", "tblItemPrice", "tblItemMaster"}
            Scalar("DELETE FROM " & t & " WHERE ItemID='J154'")
        Next
        Scalar("DELETE FROM tblTaxRate WHERE TaxCode=154")
        Scalar("DELETE FROM tblTax WHERE TaxCode=154")
        Scalar("DELETE FROM tblActivityGroup WHERE ActivityID='J154'")
        Scalar("DELETE FROM tblInvoiceGroup WHERE InvoiceID='J154'")
    End Sub

    <Fact>
    Public Sub J149_J154_PreviewListsBothClientsAndTheCloseOpensTheNextPeriod()
        SetupSite()
        Try
            Dim theSystem As New OTIISSystem("admin", "admin", False)
            ' as the site change, then two clients (frmClient's OK), a charge each and a receipt, File > Save
            theSystem.Refresh("TS154", False)
            Dim site As Site = theSystem.CurrentSite
            For Each code As String In New String() {"T154A", "T154B"}
                Dim c As Client = site.GetNewClientObject(code)
                c.CompanyName = "Test " & code
                c.DefaultLanguage = theSystem.Languages(0)
                c.ClientType = theSystem.GetClientType(0)
                site.AddClient(c)
            Next
            theSystem.SaveChanges()
            theSystem.Refresh("TS154", False)
            site = theSystem.CurrentSite
            Dim period As AccountPeriod = site.GetOpenPeriod
            Dim item As AvailableItem = site.GetAvailableItemByCode("J154")
            Assert.NotNull(site.GetClientByCode("T154A"))
            Assert.NotNull(item)
            site.AddTransaction(item, site.GetClientByCode("T154A"), 2, item.CurrentPrice, period.EndDate, "Two", "R1", "")
            site.AddTransaction(item, site.GetClientByCode("T154B"), 1, item.CurrentPrice, period.EndDate, "One", "R2", "")
            site.GetClientByCode("T154A").AddReceipt(period, period.EndDate, 50D, "Paid", 50D, 0D, 0D, 0D, OTIISPaymentMethod.PDS, "")
            theSystem.SaveChanges()
            theSystem.Refresh("TS154", False)
            site = theSystem.CurrentSite
            ' J149: as frmSelectPreviewInvoice's Generate
            site.GeneratePreviewInvoices(False)
            Dim v As DataView = site.GetAllInvoicePreviews("")
            Assert.Equal(2, v.Count)
            Assert.Equal(New Decimal() {100D, 200D}, v.Cast(Of DataRowView).Select(Function(r) CDec(r("SubTotal"))).OrderBy(Function(x) x).ToArray)
            Assert.Equal(30D, v.Cast(Of DataRowView).Sum(Function(r) CDec(r("Tax"))))
            ' J154: as frmMain's Close Period after frmClosePeriod answers Yes
            Assert.Null(site.GetInValidReceipt)
            period = site.GetOpenPeriod
            site.CloseAccountingPeriod()
            Assert.Equal(4, CInt(Scalar("SELECT PeriodStatus FROM tblAccountPeriod WHERE SiteID='TS154' AND PeriodCode=@p0", period.PeriodCode)))
            Assert.Equal(2, CInt(Scalar("SELECT PeriodStatus FROM tblAccountPeriod WHERE SiteID='TS154' AND PeriodCode=@p0", period.EndDate.AddDays(1).ToString("yyyyMM"))))
            Assert.Equal(330D, CDec(Scalar("SELECT SUM(SubTotal + Tax) FROM tblInvoice WHERE SiteID='TS154' AND PeriodCode=@p0", period.PeriodCode)))
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblCurrentTransaction WHERE SiteID='TS154'")))
        Finally
            RemoveSite()
        End Try
    End Sub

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
            Assert.Equal(30D, CDec(Scalar("SELECT SUM(AmountPaid) FROM tblJournal WHERE SiteID='TS154'")))
            Assert.Null(site.GetInValidJournal)
            ' allocated short: frmMain's Close Period refuses (CheckInvalidJournal)
            site.GetClientByCode("T160A").AddJournal(period, period.EndDate, 30D, "Short", 10D, 0D, 0D, 0D, 0D, theSystem.GetJournalType(0).JournalTypeID)
            Assert.NotNull(site.GetInValidJournal)
        Finally
            RemoveSite()
        End Try
    End Sub

    <Fact>
    Public Sub J156_J157_InvoiceIsRequestedListedAndDownloadedIntoTheInvoiceFolder()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Dim sys As DocGenSystem = NewDocGen(theSystem)
        Dim site As String = theSystem.CurrentSite.SiteID
        Dim period As String = theSystem.CurrentSite.GetOpenPeriod.PeriodCode
        Dim invoiceNo As String = "J156" & Now.ToString("HHmmssfff")
        ' as frmRequestInvoice: the template, its InvoiceNo parameter and its procedures' SiteID and PeriodCode
        Dim v As DataView = sys.GetAllInvoiceTemplates(theSystem.CurrentSite.Country.CountryCode, "ENG")
        Dim inv As DocTemplate = (From r As DataRowView In v Where CInt(r("DocID")) = 1561 Select New DocTemplate(CType(r.Row, DocGenData.DocTemplate_tblRow))).First
        Dim prms As New List(Of DGParameter) From {Prm(inv.GetDocParamInfo(0).ParamName, invoiceNo)}
        For j As Integer = 0 To inv.GetExtTemplate(0).ProcParamInfoCount - 1
            Dim pi As ProcParamInfo = inv.GetExtTemplate(0).GetProcParamInfo(j)
            prms.Add(Prm(pi.ParamName, If(pi.DBFieldName = "SiteID", site, period)))
        Next
        Dim requestNo As String = sys.RequestReport("admin", inv.DocumentTitle, inv.DocumentID, Now, prms.ToArray, DocGenExtensionType.XML)
        Assert.Equal("Completed", StatusOf(sys, requestNo))
        ' as frmPrintInvoice's list and Download
        Dim row As DataRowView = sys.GetCompletedInvoiceList(site, period).Cast(Of DataRowView).Single(Function(r) CStr(r("InvoiceNo")) = invoiceNo)
        Dim f As String = sys.RetrieveInvoice(CInt(row("JobID")), invoiceNo, site, period, inv, True)
        Assert.True(File.Exists(f))
        Assert.Contains("@InvoiceNo = " & invoiceNo, File.ReadAllText(f))
        File.Delete(f)
    End Sub
End Class
