Imports System.IO
Imports System.Web.Services.Protocols
Imports DocGenDBLib
Imports DocGenLib
Imports DocGenLib.DocGenWebReference

''' <summary>
''' DocGenSystem's jobs against the DocGen stand-in (stubs/DocGenServer), which the test run starts
''' with the store folder DOCGEN_STORE; the tests' app config points DocGenWebService at it (DOCGEN_URL).
''' The tests write their own templates into the store and use a site of their own, so earlier requests
''' in the store do not matter.
''' </summary>
Public Class DocGenLibTests
    ''' <summary>
    ''' A time-of-day stamp gives each test run its own site ID, for example "T143005123". The value
    ''' is computed once per run and shared by every test in the class. Invoices listed by Site and
    ''' Period can then only be the ones this run requested.
    ''' </summary>
    Private Shared ReadOnly Site As String = "T" & Now.ToString("HHmmssfff")
    Private Const Period As String = "202401"
    Private Const User As String = "xunit"

    ''' <summary>
    ''' Rewrites templates.xml in the store from scratch on every call. The template set is then
    ''' exactly the rows below, whatever an earlier test or run left. It returns a system for the
    ''' test user and country "SG".
    ''' </summary>
    Private Shared Function NewSystem() As DocGenSystem
        ' JobsClientTests locks on this same type around its own read and write of templates.xml.
        ' The lock stops the two writers from overwriting each other's file part-way through.
        SyncLock GetType(DocGenLibTests)
            ' Read before the first web-service client exists: under Mono, in the runner's app domain,
            ' AppSettings read empty once a SoapHttpClientProtocol has been created. DocGenLib keeps it.
            Assert.Equal(If(Environment.GetEnvironmentVariable("DOCGEN_URL"), "http://127.0.0.1:18080/DocGenServices.asmx"), DocGenSystem.DocGenWebServiceURL)
            ' Changes USERPROFILE for the whole process, not just this call. Every test that
            ' builds a system sees the same temp-based value.
            Environment.SetEnvironmentVariable("USERPROFILE", Path.Combine(Path.GetTempPath(), "docgen-tests"))
            ' The in-memory data holds four categories, one output format and five templates. Only
            ' four of those templates belong to country "SG"; 102 is the "MY" copy.
            Dim d As New DocGenData
            d.Category_tbl.AddCategory_tblRow(DocGenCategoryType.Enquiry, "Enquiry")
            d.Category_tbl.AddCategory_tblRow(DocGenCategoryType.Invoice, "Invoice")
            d.Category_tbl.AddCategory_tblRow(DocGenCategoryType.ReportBySiteAndPeriod, "Report by site and period")
            d.Category_tbl.AddCategory_tblRow(DocGenCategoryType.InvoicePreview, "Invoice preview")
            d.OutputFormat_tbl.AddOutputFormat_tblRow(DocGenExtensionType.pdf, "pdf")
            ' Templates 101 and 102 differ only in country. The country switch at the end of the
            ' first test relies on that: after the switch, 102 becomes the first template listed.
            d.DocTemplate_tbl.AddDocTemplate_tblRow(101, "Welcome letter", "Letter to a new client", "ENG", "SG", DocGenCategoryType.Enquiry, DocGenDocumentType.Letter, DocGenRequestType.Client, 1)
            d.DocTemplate_tbl.AddDocTemplate_tblRow(102, "Welcome letter", "Letter to a new client", "ENG", "MY", DocGenCategoryType.Enquiry, DocGenDocumentType.Letter, DocGenRequestType.Client, 1)
            d.DocTemplate_tbl.AddDocTemplate_tblRow(201, "Occupancy report", "Occupancy by site and period", "ENG", "SG", DocGenCategoryType.ReportBySiteAndPeriod, DocGenDocumentType.Report, DocGenRequestType.Report, 1)
            ' Template 301 takes its own @InvoiceNo parameter. Through the ExtTemplate row (ext 1
            ' → 301) and the two ProcParamInfo rows for ext 1, it is also linked to a procedure
            ' that takes site and period.
            d.DocTemplate_tbl.AddDocTemplate_tblRow(301, "Invoice", "Client invoice", "ENG", "SG", DocGenCategoryType.Invoice, DocGenDocumentType.Report, DocGenRequestType.Report, 1)
            d.DocTemplate_tbl.AddDocTemplate_tblRow(302, "Invoice preview", "Client invoice preview", "ENG", "SG", DocGenCategoryType.InvoicePreview, DocGenDocumentType.Report, DocGenRequestType.Report, 1)
            d.DocParamInfo_tbl.AddDocParamInfo_tblRow(101, DocGenSystem.ParamNameClientID, DocGenParamDBType.DocGenString, "tblClient", "ClientID")
            d.DocParamInfo_tbl.AddDocParamInfo_tblRow(201, DocGenSystem.ParamNameSiteID, DocGenParamDBType.DocGenString, "tblSite", "SiteID")
            d.DocParamInfo_tbl.AddDocParamInfo_tblRow(201, DocGenSystem.ParamNamePeriodCode, DocGenParamDBType.DocGenString, "tblAccountPeriod", "PeriodCode")
            d.DocParamInfo_tbl.AddDocParamInfo_tblRow(301, "@InvoiceNo", DocGenParamDBType.DocGenString, "tblInvoice", "InvoiceNo")
            d.ExtTemplate_tbl.AddExtTemplate_tblRow(1, 301)
            ' The ProcParamInfo rows are added in this order, so PeriodCode is index 1 of ext 1.
            ' The first test reads that index.
            d.ProcParamInfo_tbl.AddProcParamInfo_tblRow(1, DocGenSystem.ParamNameSiteID, DocGenParamDBType.DocGenString, "tblSite", "SiteID")
            d.ProcParamInfo_tbl.AddProcParamInfo_tblRow(1, DocGenSystem.ParamNamePeriodCode, DocGenParamDBType.DocGenString, "tblAccountPeriod", "PeriodCode")
            Dim store As String = If(Environment.GetEnvironmentVariable("DOCGEN_STORE"), "/tmp/docgen-store")
            Directory.CreateDirectory(store)
            ' The file is written with its schema. The J080 test in JobsClientTests reads it back
            ' with IgnoreSchema, adds template 1801 when missing and writes it again.
            d.WriteXml(Path.Combine(store, "templates.xml"), XmlWriteMode.WriteSchema)
            Return New DocGenSystem(User, "SG")
        End SyncLock
    End Function

    ''' <summary>
    ''' Builds one name/value parameter of the web reference's own type, as the request calls
    ''' expect.
    ''' </summary>
    Private Shared Function Prm(ByVal name As String, ByVal value As String) As DGParameter
        Dim p As New DGParameter
        p.Param = name
        p.ParamValue = value
        Return p
    End Function

    ''' <summary>
    ''' Linear search by DocumentID over the templates the system lists for its current country.
    ''' Returns Nothing when the ID is absent.
    ''' </summary>
    Private Shared Function Template(ByVal sys As DocGenSystem, ByVal docID As Integer) As DocTemplate
        For i As Integer = 0 To sys.DocTemplateCount - 1
            If sys.GetDocTemplate(i).DocumentID = docID Then Return sys.GetDocTemplate(i)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Looks the request up among today's requests of the test user, comparing IDs as strings.
    ''' Returns Nothing when the request is not listed, so a failed assertion shows Nothing rather
    ''' than a wrong status.
    ''' </summary>
    Private Shared Function StatusOf(ByVal sys As DocGenSystem, ByVal requestID As String) As String
        For Each r As DataRowView In sys.GetRequestStatusView(User, Today)
            If CStr(r("RequestID")) = requestID Then Return CStr(r("Status"))
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub ListsTemplatesByCategoryLanguageAndCountry()
        Dim sys As DocGenSystem = NewSystem()
        ' Five templates were written but only four match the system's country "SG"; all four
        ' categories are listed.
        Assert.Equal(4, sys.DocTemplateCount)
        Assert.Equal(4, sys.CategoryCount)
        ' Of the SG templates, only 101 has request type Client.
        Assert.Equal(1, sys.GetAllDocTemplates("ENG", DocGenRequestType.Client, "SG").Count)
        Assert.Equal(1, sys.GetAllDocTemplates(DocGenCategoryType.Enquiry, "ENG", DocGenRequestType.AutoOnly, "SG").Count)
        Assert.Equal("Occupancy report", sys.GetAllReportTemplates("Occ", "ENG", DocGenRequestType.Report)(0)("DocTitle"))
        ' Adding the ArrayList {2} as a further filter leaves no template for the same title
        ' search that just found one.
        Assert.Equal(0, sys.GetAllReportTemplates("Occ", "ENG", DocGenRequestType.Report, New ArrayList From {2}).Count)
        Assert.Equal(1, sys.GetAllInvoiceTemplates("SG", "ENG").Count)
        Assert.Equal(1, sys.GetAllInvoicePreviewTemplates("SG", "ENG").Count)
        Dim report As DocTemplate = Template(sys, 201)
        Assert.Equal(DocGenCategoryType.ReportBySiteAndPeriod, report.Category.CategoryID)
        ' Template 201 has two parameters, returned in the order they were added: SiteID comes
        ' before PeriodCode.
        Assert.Equal(2, report.DocParamInfoCount)
        Assert.Equal(DocGenSystem.ParamNameSiteID, report.GetDocParamInfo(0).ParamName)
        ' GetExtTemplate(0) is ext 1; its parameter at index 1 is the PeriodCode row, whose
        ' database field is "PeriodCode".
        Assert.Equal("PeriodCode", Template(sys, 301).GetExtTemplate(0).GetProcParamInfo(1).DBFieldName)
        ' Setting CountryCode changes which templates the system lists. Afterwards the first
        ' template listed is the "MY" copy, 102.
        sys.CountryCode = "MY"
        Assert.Equal(102, sys.GetDocTemplate(0).DocumentID)
    End Sub

    <Fact>
    Public Sub ServicePassword_IsNotBuiltIntoTheLibrary()
        Dim docGenLib As Reflection.Assembly = GetType(DocGenSystem).Assembly
        ' The password is a non-public shared field, so it is read through reflection on the
        ' library assembly.
        Dim password As String = CStr(docGenLib.GetType("DocGenLib.Global").GetField("WEBSERVICECREDENTIALPASSWORD", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).GetValue(Nothing))
        Assert.NotEmpty(password)
        ' Strings are kept in the assembly as UTF-16; Latin-1 reads each byte as one character.
        Dim latin1 As Text.Encoding = Text.Encoding.GetEncoding(28591)
        ' The password is encoded as UTF-16 bytes, and both those bytes and the assembly file are
        ' read with the same one-byte-per-character encoding. A plain substring search then finds
        ' the password only if it appears verbatim in the file.
        Assert.DoesNotContain(latin1.GetString(Text.Encoding.Unicode.GetBytes(password)), File.ReadAllText(docGenLib.Location, latin1))
    End Sub

    <Fact>
    Public Sub RequestDocument_IsCompletedInTheRequestList()
        Dim sys As DocGenSystem = NewSystem()
        ' The request ID comes back as a string holding a positive number; StatusOf compares it as
        ' text.
        Dim requestID As String = sys.RequestDocument(101, User, "C001", "Welcome aboard", Now, "Acme Pte Ltd")
        Assert.True(CInt(requestID) > 0)
        Assert.Equal("Completed", StatusOf(sys, requestID))
    End Sub

    <Fact>
    Public Sub RequestReport_IsCompletedInTheRequestList()
        Dim sys As DocGenSystem = NewSystem()
        Dim report As DocTemplate = Template(sys, 201)
        ' The report is requested as xls even though the template store lists only a pdf output
        ' format.
        Dim requestID As String = sys.RequestReport(User, report.DocumentTitle, report.DocumentID, Now, _
            New DGParameter() {Prm(DocGenSystem.ParamNameSiteID, Site), Prm(DocGenSystem.ParamNamePeriodCode, Period)}, DocGenExtensionType.xls)
        Assert.Equal("Completed", StatusOf(sys, requestID))
        ' No request has this number, so nothing is downloaded.
        Assert.Equal(0, sys.RetrieveDocuments(-1))
    End Sub

    <Fact>
    Public Sub BatchReport_IsPendingUntilCancelled()
        Dim sys As DocGenSystem = NewSystem()
        ' The batch request uses Site & "B". That keeps it apart from the invoices that later
        ' tests list for Site and Period and expect to find exactly once.
        Dim requestID As String = sys.RequestBatchReport(User, "Invoice", 301, Now, _
            New DGParameter() {Prm(DocGenSystem.ParamNameSiteID, Site & "B"), Prm(DocGenSystem.ParamNamePeriodCode, Period)})
        ' A batch request stays in the batch status view while it is pending.
        Assert.Contains(requestID, sys.GetBatchRequestStatusView().Cast(Of DataRowView).Select(Function(r) CStr(r("RequestID"))))
        ' The assertion uses >= because other requests, from this or parallel tests, may be queued
        ' too.
        Assert.True(sys.CurrentNoOfJob >= 1)
        ' Cancelling takes the request out of the batch view. It also leaves the request in the
        ' general request list with status "Cancelled".
        sys.CancelBatchReport(CInt(requestID))
        Assert.DoesNotContain(requestID, sys.GetBatchRequestStatusView().Cast(Of DataRowView).Select(Function(r) CStr(r("RequestID"))))
        Assert.Equal("Cancelled", StatusOf(sys, requestID))
    End Sub

    <Fact>
    Public Sub CompletedInvoice_IsListedAndRetrievedIntoTheInvoiceFolder()
        Dim sys As DocGenSystem = NewSystem()
        Dim invoice As DocTemplate = Template(sys, 301)
        ' The invoice number Site & "-0001" is unique to this run, so the completed-invoice list
        ' for Site and Period holds exactly this one row.
        sys.RequestReport(User, invoice.DocumentTitle, invoice.DocumentID, Now, _
            New DGParameter() {Prm(DocGenSystem.ParamNameSiteID, Site), Prm(DocGenSystem.ParamNamePeriodCode, Period), Prm("@InvoiceNo", Site & "-0001")})
        Dim list As DataView = sys.GetCompletedInvoiceList(Site, Period)
        Assert.Equal(1, list.Count)
        Assert.Equal(Site & "-0001", list(0)("InvoiceNo"))
        ' The path returned is built from template ID, language, invoice number and the pdf
        ' extension, for example "301-ENG-T143005123-0001.pdf".
        Dim file As String = sys.RetrieveInvoice(CInt(list(0)("JobID")), CStr(list(0)("InvoiceNo")), Site, Period, invoice, True)
        Assert.EndsWith("301-ENG-" & Site & "-0001.pdf", file)
        ' The retrieved file is plain text holding the template line and one line per parameter,
        ' so its content can be checked with Contains.
        Dim text As String = IO.File.ReadAllText(file)
        Assert.Contains("Template: 301 Invoice", text)
        Assert.Contains("@InvoiceNo = " & Site & "-0001", text)
    End Sub

    <Fact>
    Public Sub CompletedPreviewInvoice_IsListedAndRetrievedIntoThePreviewFolder()
        Dim sys As DocGenSystem = NewSystem()
        Dim preview As DocTemplate = Template(sys, 302)
        sys.RequestReport(User, preview.DocumentTitle, preview.DocumentID, Now, _
            New DGParameter() {Prm(DocGenSystem.ParamNameSiteID, Site), Prm(DocGenSystem.ParamNamePeriodCode, Period), Prm("@InvoiceNo", Site & "-0002")})
        Dim list As DataView = sys.GetCompletedPreviewInvoiceList(Site, Period)
        Assert.Equal(1, list.Count)
        Dim file As String = sys.RetrievePreviewInvoice(CInt(list(0)("JobID")), CStr(list(0)("InvoiceNo")), Site, Period, preview, True)
        ' Preview files take a "PREV-" prefix before the same template-language-invoice name
        ' pattern.
        Assert.EndsWith("PREV-302-ENG-" & Site & "-0002.pdf", file)
        Assert.Contains("Template: 302 Invoice preview", IO.File.ReadAllText(file))
    End Sub

    <Fact>
    Public Sub UnknownTemplate_IsRefusedByTheService()
        Dim sys As DocGenSystem = NewSystem()
        ' An unknown template ID comes back from the service as a SoapException. ThrowsAny also
        ' accepts subclasses of it.
        Assert.ThrowsAny(Of SoapException)(Function() sys.RequestDocument(99999, User, "C001", "", Now, "Acme Pte Ltd"))
        Assert.ThrowsAny(Of SoapException)(Function() sys.RequestReport(User, "None", 99999, Now, New DGParameter() {}))
    End Sub
End Class
