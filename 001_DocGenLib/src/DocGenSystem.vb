' Wraps the document-generation data and web service. It filters the locally loaded template,
' category and output-format tables into read-only views or lists. It submits letter, report and
' batch jobs to the web service and saves finished files into folders under the user profile.
' Construction stores the username in [Global] and loads data for one country code; setting
' CountryCode to a different code reloads it, and the report filters read that current value. Each
' request routine calls DisposeService in its Finally block. RetrieveDocuments walks the request
' dataset filled by LoadRequestList, while invoice downloads use job IDs from lists the service
' returns.
Imports DocGenDBLib
Imports System.IO
Imports System.Web.Services.Protocols
Imports DocGenLib.DocGenWebReference


Public Class DocGenSystem

    Public Const ParamNameSiteID As String = "@SiteID"
    Public Const ParamNameCountryCode As String = "@CountryCode"
    Public Const ParamNamePeriodCode As String = "@PeriodCode"
    Public Const ParamNameLocationCode As String = "@Bu"
    Public Const ParamNameFromDate As String = "@fromDate"
    Public Const ParamNameToDate As String = "@toDate"
    Public Const ParamNameDateFrom As String = "@fromDate"
    Public Const ParamNameDateTo As String = "@toDate"
    Public Const ParamNameDate As String = "@Date"
    Public Const ParamNameFromPeriod As String = "@fromPeriod"
    Public Const ParamNametoPeriod As String = "@toPeriod"
    Public Const ParamNameClientID As String = "@clientID"
    Public Const ParamNameActivityID As String = "@ActivityID"
    Public Const ParamNameItemID As String = "@ItemID"
    Public Const ParamNameuserName As String = "@userName"
    Public Const ParamNameUsernameID As String = "@Username"
    Public Const ParamNameLanguageID As String = "@languageID"
    Public Const ParamNameOverride As String = "@Override"
    Public Const ParamNameTimeMarkUp As String = "@TimeMarkUp"
    Public Const ParamNameMegMarkUp As String = "@MegMarkUp"
    Public Const ParamNameVLAN As String = "@VLAN"
    Public Const ParamNameCardTypeID As String = "@CardTypeID"
    Public Const ParamNameCityCode As String = "@CityCode"
    Public Const ParamNameCurrencyCode As String = "@CurrencyCode"
    Public Const ParamNameTopN As String = "@TopN"
    Public Const ParamNameClientType As String = "@ClientType"
    Public Const ParamNameTenancyProposalNo As String = "@TenancyProposalNo"
    Public Const ParamNameGlobalID As String = "@GlobalID"
    Public Const ParamNameEnquiryStatus As String = "@EnquiryStatus"
    Public Const ParamNameAssignTo As String = "@AssignTo"
    Public Const ParamNameProspectID As String = "@ProspectID"

    ''' <summary>
    ''' Row count of the loaded template table; valid indexes for GetDocTemplate run from 0 to this
    ''' value minus 1.
    ''' </summary>
    Public ReadOnly Property DocTemplateCount() As Integer
        Get
            Return OTIISDocGenData.DocTemplate_tbl.Rows.Count
        End Get
    End Property

    ''' <summary>
    ''' Row count of the loaded category table, giving the upper bound for GetCategory's index.
    ''' </summary>
    Public ReadOnly Property CategoryCount() As Integer
        Get
            Return OTIISDocGenData.Category_tbl.Rows.Count
        End Get
    End Property

    ''' <summary>
    ''' Row count of the loaded output-format table, giving the upper bound for GetOutputFormat's
    ''' index.
    ''' </summary>
    Public ReadOnly Property DocOutputFormatCount() As Integer
        Get
            Return OTIISDocGenData.OutputFormat_tbl.Rows.Count
        End Get
    End Property

    Public Shared ReadOnly Property DocGenWebServiceURL() As String
        Get
            Return WebServiceDisco
        End Get
    End Property

    Public ReadOnly Property CurrentNoOfJob() As Integer
        Get
            Return NoOfCurrentJob
        End Get
    End Property

    ''' <summary>
    ''' Holds the country code whose data is currently loaded; the report template filters read it
    ''' through the CountryCode property.
    ''' </summary>
    Private _CountryCode As String
    Public Property CountryCode() As String
        Get
            Return _CountryCode
        End Get
        Set(ByVal Value As String)
            ' The comparison ignores case and surrounding spaces, so "ab " against "AB" causes no
            ' reload and the stored value keeps its old spelling. Only a real change triggers
            ' LoadData.
            If Value.ToUpper.Trim <> _CountryCode.ToUpper.Trim Then
                _CountryCode = Value
                LoadData(_CountryCode)
            End If
        End Set
    End Property

    Public Sub New(ByVal Username As String, ByVal CountryCode As String)
        ' Username is written to the shared [Global] member, so it applies to every instance, not
        ' just this one.
        [Global].Username = Username
        ' The field is set directly rather than through the property, so LoadData runs exactly
        ' once here with no comparison.
        _CountryCode = CountryCode
        LoadData(CountryCode)
    End Sub

    Public Function GetDocTemplate(ByVal idx As Integer) As DocTemplate
        ' Wraps the row at position idx in a DocTemplate; an index outside the table's rows throws
        ' from the Rows indexer.
        Return New DocTemplate(CType(OTIISDocGenData.DocTemplate_tbl.Rows(idx), DocGenData.DocTemplate_tblRow))
    End Function

    ''' <summary>
    ''' Returns a read-only live view of every letter template, with no filter on country, language
    ''' or request type.
    ''' </summary>
    Public Function GetAllDocTemplates() As DataView
        Dim v As DataView = New DataView(OTIISDocGenData.DocTemplate_tbl)
        v.AllowDelete = False
        v.AllowEdit = False
        v.AllowNew = False
        v.RowFilter = "DocTypeID = " & DocGenDocumentType.Letter
        Return v
    End Function

    ''' <summary>
    ''' Letter templates matching the request type, language and country; the enum is concatenated
    ''' as its numeric value in the filter expression.
    ''' </summary>
    Public Function GetAllDocTemplates(ByVal LangCode As String, ByVal RequestType As DocGenRequestType, ByVal CountryCode As String) As DataView
        Dim v As DataView = New DataView(OTIISDocGenData.DocTemplate_tbl)
        v.AllowDelete = False
        v.AllowEdit = False
        v.AllowNew = False
        v.RowFilter = "RequestTypeID=" & RequestType & " AND DocTypeID =" & DocGenDocumentType.Letter & _
                        " AND DocLang ='" & LangCode & "' AND CountryCode='" & CountryCode & "'"
        Return v
    End Function

    ''' <summary>
    ''' Letter templates for one category, request type and country, in any language.
    ''' </summary>
    Public Function GetAllDocTemplates(ByVal CategoryID As Integer, ByVal RequestType As DocGenRequestType, ByVal CountryCode As String) As DataView
        Dim v As DataView = New DataView(OTIISDocGenData.DocTemplate_tbl)
        v.AllowDelete = False
        v.AllowEdit = False
        v.AllowNew = False
        v.RowFilter = "RequestTypeID=" & RequestType & " AND CategoryID=" & CategoryID & " AND DocTypeID = " & DocGenDocumentType.Letter & " AND CountryCode='" & CountryCode & "'"
        Return v
    End Function

    ''' <summary>
    ''' Combines category, language, request type and country on top of the letter document type.
    ''' </summary>
    Public Function GetAllDocTemplates(ByVal CategoryID As Integer, ByVal LangCode As String, _
                    ByVal RequestType As DocGenRequestType, ByVal CountryCode As String) As DataView
        Dim v As DataView = New DataView(OTIISDocGenData.DocTemplate_tbl)
        v.AllowDelete = False
        v.AllowEdit = False
        v.AllowNew = False
        v.RowFilter = "RequestTypeID=" & RequestType & " AND CategoryID=" & CategoryID & _
                        " AND DocLang='" & LangCode & "' AND DocTypeID=" & DocGenDocumentType.Letter & _
                        " AND CountryCode='" & CountryCode & "'"
        Return v
    End Function

    ''' <summary>
    ''' Report templates whose title starts with Criteria. Single quotes in Criteria are doubled, so
    ''' "it's" becomes "it''s" inside the quoted filter literal. The four invoice categories are
    ''' excluded so that they only appear through the invoice lookups. The country comes from the
    ''' current CountryCode property, not a parameter.
    ''' </summary>
    Public Function GetAllReportTemplates(ByVal Criteria As String, ByVal LangCode As String, _
                    ByVal RequestType As DocGenRequestType) As DataView
        Dim v As DataView = New DataView(OTIISDocGenData.DocTemplate_tbl)
        v.AllowDelete = False
        v.AllowEdit = False
        v.AllowNew = False
        v.RowFilter = "Not CategoryID in (" & DocGenCategoryType.Invoice & ", " & DocGenCategoryType.InvoiceDetails & _
                        ", " & DocGenCategoryType.InvoiceDetailPreview & ", " & DocGenCategoryType.InvoicePreview & _
                        ") AND RequestTypeID=" & RequestType & " AND CountryCode='" & CountryCode & "' AND DocLang='" & LangCode & _
                        "' AND DocTypeID=" & DocGenDocumentType.Report & " AND DocTitle Like '" & Replace(Criteria, "'", "''") & "%'"
        v.Sort = "DocTitle"
        Return v
    End Function

    ''' <summary>
    ''' Unlike the overload above, the title match is a contains-match ('%Criteria%'). The filter is
    ''' also prefixed with a security-group clause built from ReportAccessible.
    ''' </summary>
    Public Function GetAllReportTemplates(ByVal Criteria As String, ByVal LangCode As String, _
                    ByVal RequestType As DocGenRequestType, ByVal ReportAccessible As ArrayList) As DataView
        Dim v As DataView = New DataView(OTIISDocGenData.DocTemplate_tbl)
        v.AllowDelete = False
        v.AllowEdit = False
        v.AllowNew = False
        ' GetReportFilter always ends its output with " AND ", so its result joins directly onto
        ' the "Not CategoryID in" clause.
        v.RowFilter = GetReportFilter(ReportAccessible) & _
                        " Not CategoryID in (" & DocGenCategoryType.Invoice & ", " & DocGenCategoryType.InvoiceDetails & _
                        ", " & DocGenCategoryType.InvoiceDetailPreview & ", " & DocGenCategoryType.InvoicePreview & _
                        ") AND RequestTypeID=" & RequestType & " AND CountryCode='" & CountryCode & "' AND DocLang='" & LangCode & _
                        "' AND DocTypeID=" & DocGenDocumentType.Report & " AND DocTitle Like '%" & Replace(Criteria, "'", "''") & "%'"
        v.Sort = "DocTitle"
        Return v
    End Function

    ''' <summary>
    ''' Builds the security-group clause. Each ID is cast to Integer, so items in the list must
    ''' convert to Integer or the cast throws. An empty list limits the view to rows whose
    ''' SecurityGroupID is -1.
    ''' </summary>
    Private Function GetReportFilter(ByVal ReportAccessible As ArrayList) As String
        Dim strFilter As String
        If ReportAccessible.Count = 0 Then
            strFilter = "SecurityGroupID = -1 AND "
        Else
            Dim i As Integer
            Dim strReportSecurityGroup As String = "SecurityGroupID in ("

            For i = 0 To ReportAccessible.Count - 1
                strReportSecurityGroup &= "'" & CType(ReportAccessible.Item(i), Integer) & "', "
            Next
            ' Trims the trailing ", " left by the loop. For IDs 3 and 7, the loop yields
            ' "SecurityGroupID in ('3', '7', ", trimming gives "SecurityGroupID in ('3', '7'", and
            ' the result is "SecurityGroupID in ('3', '7') AND ".
            strFilter = Left(strReportSecurityGroup, strReportSecurityGroup.Length - 2) & ") AND "
        End If
        Return strFilter
    End Function

    ''' <summary>
    ''' Final invoice templates: the Invoice and InvoiceDetails categories, restricted to
    ''' report-type documents for the given country and language.
    ''' </summary>
    Public Function GetAllInvoiceTemplates(ByVal CountryCode As String, ByVal LangCode As String) As DataView
        Dim v As DataView = New DataView(OTIISDocGenData.DocTemplate_tbl)
        v.AllowDelete = False
        v.AllowEdit = False
        v.AllowNew = False
        v.RowFilter = "CategoryID in (" & DocGenCategoryType.Invoice & ", " & DocGenCategoryType.InvoiceDetails & _
                        ") AND CountryCode='" & CountryCode & "' AND DocLang='" & LangCode & _
                        "' AND DocTypeID=" & DocGenDocumentType.Report
        Return v
    End Function

    ''' <summary>
    ''' Preview counterparts of GetAllInvoiceTemplates, covering the InvoiceDetailPreview and
    ''' InvoicePreview categories.
    ''' </summary>
    Public Function GetAllInvoicePreviewTemplates(ByVal CountryCode As String, ByVal LangCode As String) As DataView
        Dim v As DataView = New DataView(OTIISDocGenData.DocTemplate_tbl)
        v.AllowDelete = False
        v.AllowEdit = False
        v.AllowNew = False
        v.RowFilter = "CategoryID in (" & DocGenCategoryType.InvoiceDetailPreview & ", " & DocGenCategoryType.InvoicePreview & _
                        ") AND CountryCode='" & CountryCode & "' AND DocLang='" & LangCode & _
                        "' AND DocTypeID=" & DocGenDocumentType.Report
        Return v
    End Function

    ''' <summary>
    ''' Builds a list of DocTemplate objects instead of a view. Language is compared ignoring case
    ''' and surrounding spaces, but the country code must match exactly.
    ''' </summary>
    Public Function GetAllTenancyAgreementTemplates(ByVal CountryCode As String, ByVal LangCode As String) As ArrayList
        Dim v As ArrayList = New ArrayList()
        Dim di As DocGenData.DocTemplate_tblRow

        ' Select() with no arguments returns every row of the table, which the loop then tests one
        ' by one.
        For Each di In OTIISDocGenData.DocTemplate_tbl.Select()
            If di.CategoryID = DocGenCategoryType.AgreementTerminationLetter AndAlso _
                di.DocLang.ToUpper.Trim = LangCode.ToUpper.Trim AndAlso _
                di.CountryCode = CountryCode Then
                v.Add(New DocTemplate(di))
            End If
        Next

        Return v
    End Function

    ''' <summary>
    ''' Same category and country test as the overload above, but templates of every language are
    ''' included.
    ''' </summary>
    Public Function GetAllTenancyAgreementTemplates(ByVal CountryCode As String) As ArrayList
        Dim v As ArrayList = New ArrayList()
        Dim di As DocGenData.DocTemplate_tblRow

        For Each di In OTIISDocGenData.DocTemplate_tbl.Select()
            If di.CategoryID = DocGenCategoryType.AgreementTerminationLetter AndAlso _
                di.CountryCode = CountryCode Then
                v.Add(New DocTemplate(di))
            End If
        Next

        Return v
    End Function


    Public Function GetCategory(ByVal idx As Integer) As Category
        ' No category for no selection (-1): frmRequestEnquiryDocument.LoadView then shows every category.
        If idx < 0 Then Return Nothing
        ' Any negative index returns Nothing through the check above; non-negative indexes past
        ' the last row throw from the Rows indexer.
        Return New Category(CType(OTIISDocGenData.Category_tbl.Rows(idx), DocGenData.Category_tblRow))
    End Function

    Public Function GetOutputFormat(ByVal idx As Integer) As DocGenOutputFormat
        ' Wraps the output-format row at idx; the valid range is 0 to DocOutputFormatCount minus
        ' 1.
        Return New DocGenOutputFormat(CType(OTIISDocGenData.OutputFormat_tbl.Rows(idx), DocGenData.OutputFormat_tblRow))
    End Function


#Region "Document Generation Routines"
    ''' <summary>
    ''' Submits a letter job for a site with an empty client name and returns the request ID from
    ''' the service. The last argument is the requested date formatted as four-digit year plus
    ''' two-digit month and day; for example, month 3 becomes "03".
    ''' </summary>
    Public Function RequestDocument(ByVal DocID As Integer, ByVal Username As String, ByVal SiteID As String, _
                                    ByVal FreeText As String, ByVal RequestedTime As Date) As String
        Try
            Dim reqid As String = CStr(MyWebService.RequestDocumentJob(Username, SiteID, String.Empty, DocID, FreeText, _
                                                        RequestedTime, Format(RequestedTime.Year, "0000") & _
                                                        Format(RequestedTime.Month, "00") & _
                                                        Format(RequestedTime.Day, "00")))
            ' The ID is logged only after the service call returns, so failed calls leave no entry
            ' in the request log.
            LogRequestID(reqid, Username, RequestedTime)
            Return reqid
        Catch SoapEx As SoapException
            ' SOAP faults go to the daily error log before being rethrown. Other exceptions are
            ' rethrown without being logged.
            LogError(Username, RequestedTime, SoapEx.ToString)
            Throw SoapEx
        Catch ex As Exception
            Throw ex
        Finally
            ' DisposeService runs on success and on failure alike, so the service is released
            ' after each request.
            DisposeService()
        End Try
    End Function

    ''' <summary>
    ''' Same as the site overload, but passes a client ID and client name in those slots of the
    ''' service call.
    ''' </summary>
    Public Function RequestDocument(ByVal DocID As Integer, ByVal Username As String, ByVal ClientID As String, _
                                ByVal FreeText As String, ByVal RequestedTime As Date, ByVal ClientName As String) As String
        Try
            Dim reqid As String = CStr(MyWebService.RequestDocumentJob(Username, ClientID, ClientName, DocID, FreeText, _
                                                        RequestedTime, Format(RequestedTime.Year, "0000") & _
                                                        Format(RequestedTime.Month, "00") & _
                                                        Format(RequestedTime.Day, "00")))
            LogRequestID(reqid, Username, RequestedTime)
            Return reqid
        Catch SoapEx As SoapException
            LogError(Username, RequestedTime, SoapEx.ToString)
            Throw SoapEx
        Catch ex As Exception
            Throw ex
        Finally
            DisposeService()
        End Try
    End Function

    ''' <summary>
    ''' Sends the enquiry reference number as a string in the client slot. This overload has no
    ''' SOAP-specific catch, so its failures are not written to the error log.
    ''' </summary>
    Public Function RequestDocument(ByVal DocID As Integer, ByVal Username As String, ByVal EnquryRefNo As Integer, _
                                    ByVal FreeText As String, ByVal RequestedTime As Date, ByVal ClientName As String) As String
        Try
            Dim reqid As String = CStr(MyWebService.RequestDocumentJob(Username, CStr(EnquryRefNo), ClientName, DocID, FreeText, _
                                                       RequestedTime, Format(RequestedTime.Year, "0000") & _
                                                       Format(RequestedTime.Month, "00") & _
                                                       Format(RequestedTime.Day, "00")))
            LogRequestID(reqid, Username, RequestedTime)
            Return reqid
        Catch ex As Exception
            Throw ex
        Finally
            DisposeService()
        End Try
    End Function

    ''' <summary>
    ''' Appends one line to a daily file named from the requested date's yyyyMMdd digits plus
    ''' "DOCGENLOG.log". AppendText creates the file on first use. Any IO error propagates to the
    ''' calling request routine.
    ''' </summary>
    Private Sub LogRequestID(ByVal REQUESTID As String, ByVal Username As String, ByVal RequestedTime As Date)
        Dim sw As StreamWriter = Nothing
        Try
            Dim fi As New FileInfo(GetLogFilePath() & "\" & Format(RequestedTime.Year, "0000") & Format(RequestedTime.Month, "00") & Format(RequestedTime.Day, "00") & "DOCGENLOG.log")
            sw = fi.AppendText()
            sw.WriteLine("REQUESTED TIME:" & RequestedTime.ToString & " | REQUEST ID:" & REQUESTID & " | USER:" & Username)
        Finally
            If Not sw Is Nothing Then
                sw.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Writes a two-line entry to the same-day file ending in "DOCGENERR.log": the time and user
    ''' first, then the full exception text.
    ''' </summary>
    Private Sub LogError(ByVal Username As String, ByVal RequestedTime As Date, ByVal Message As String)
        Dim sw As StreamWriter = Nothing
        Try
            Dim fi As New FileInfo(GetLogFilePath() & "\" & Format(RequestedTime.Year, "0000") & Format(RequestedTime.Month, "00") & Format(RequestedTime.Day, "00") & "DOCGENERR.log")
            sw = fi.AppendText()
            sw.WriteLine("REQUESTED TIME:" & RequestedTime.ToString & " | USER:" & Username)
            sw.WriteLine("ERROR:" & Message)

        Finally
            If Not sw Is Nothing Then
                sw.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Submits a report job with parameter values and an output type, which defaults to pdf. The
    ''' extension enum is passed through CByte, so its numeric value must lie in 0–255 or an
    ''' overflow exception is raised.
    ''' </summary>
    Public Function RequestReport(ByVal Username As String, ByVal ReportName As String, ByVal DocID As Integer, _
                                ByVal RequestedTime As Date, ByVal reqParamValue() As DGParameter, _
                                Optional ByVal ExtensionType As DocGenExtensionType = DocGenExtensionType.pdf) As String
        Dim retVal As String = String.Empty
        Try
            retVal = CStr(MyWebService.RequestReportJob(Username, String.Empty, ReportName, DocID, _
                                                    RequestedTime, Format(RequestedTime.Year, "0000") & _
                                                    Format(RequestedTime.Month, "00") & _
                                                    Format(RequestedTime.Day, "00"), reqParamValue, CByte(ExtensionType)))
            LogRequestID(retVal, Username, RequestedTime)
            Return retVal
        Catch ex As Exception
            ' If the service call itself threw, retVal is still String.Empty, so the logged line
            ' carries an empty request ID.
            LogRequestID(retVal, Username, RequestedTime)
            Throw ex
        Finally
            DisposeService()
        End Try
    End Function

    ''' <summary>
    ''' Batch variant that sends the job through CreateJobRequest. The output type is fixed to pdf,
    ''' and an empty string is sent in the second argument slot.
    ''' </summary>
    Public Function RequestBatchReport(ByVal Username As String, ByVal ReportName As String, ByVal DocID As Integer, _
                            ByVal RequestedTime As Date, ByVal reqParamValue() As DGParameter) As String

        Dim ExtensionType As DocGenExtensionType = DocGenExtensionType.pdf
        Dim retVal As String

        Try
            retVal = CStr(MyWebService.CreateJobRequest(Username, _
                                           "", ReportName, DocID, RequestedTime, Format(RequestedTime.Year, "0000") & _
                                           Format(RequestedTime.Month, "00") & _
                                           Format(RequestedTime.Day, "00"), reqParamValue, CByte(ExtensionType)))
            LogRequestID(retVal, Username, RequestedTime)
            Return retVal

        Catch ex As Exception
            Throw ex
        Finally
            DisposeService()
        End Try
    End Function

    ''' <summary>
    ''' Asks the service to cancel the job with this request ID, releasing the service afterwards
    ''' whatever the outcome.
    ''' </summary>
    Public Sub CancelBatchReport(ByVal RequestID As Integer)
        Try
            MyWebService.CancelJobRequest(RequestID)
        Catch ex As Exception
            Throw ex
        Finally
            DisposeService()
        End Try
    End Sub
#End Region


#Region "Document Status Routines"
    Public Function GetBatchRequestStatusView() As DataView
        ' Disposes the shared request dataset and then reloads it with today's date, before
        ' building the view over its JobRequest_v table.
        OTIISDocGenRequestData.Dispose()
        LoadRequestList(Today)
        Dim myView As DataView = New DataView(OTIISDocGenRequestData.Tables("JobRequest_v"))
        myView.AllowNew = False
        myView.AllowEdit = False
        myView.AllowDelete = False
        ' Only pending requests are shown, newest first by RequestID.
        myView.RowFilter = "Status='Pending'"
        myView.Sort = "RequestID DESC"

        Return myView
    End Function

    ''' <summary>
    ''' Returns a read-only view over a new, empty table named like the real one, so a grid can be
    ''' bound before any request data is loaded.
    ''' </summary>
    Public Function GetDefaultRequestStatusView() As DataView
        Dim myView As DataView = New DataView(New DataTable("JobRequest_v"))
        myView.AllowNew = False
        myView.AllowEdit = False
        myView.AllowDelete = False
        myView.Sort = "RequestID DESC"
        Return myView
    End Function

    ''' <summary>
    ''' Reloads the request list from DateFrom and returns every row of JobRequest_v, newest first;
    ''' no status filter is applied here.
    ''' </summary>
    Public Function GetRequestStatusView(ByVal Username As String, ByVal DateFrom As Date) As DataView
        LoadRequestList(DateFrom)

        Dim myView As DataView = New DataView(OTIISDocGenRequestData.Tables("JobRequest_v"))
        myView.AllowNew = False
        myView.AllowEdit = False
        myView.AllowDelete = False
        myView.Sort = "RequestID DESC"
        Return myView
    End Function

    ''' <summary>
    ''' Finds the request row with this RequestID and processes each child row under the
    ''' "JobRequest_v-Completed_pending_job_v" relation. The folder comes from each job's category
    ''' and the extension from the parent row's OutputFormat. The return value counts the jobs
    ''' processed, including those already on disk. A failure on any job stops the loop by
    ''' propagating.
    ''' </summary>
    Public Function RetrieveDocuments(ByVal RequestID As Integer) As Integer
        Dim dr As DataRow
        Dim pendingJob As DataRow
        Dim NoOfDocDownloaded As Integer
        For Each dr In OTIISDocGenRequestData.Tables("JobRequest_v").Rows
            If CType(dr("RequestID"), Integer) = RequestID Then
                For Each pendingJob In dr.GetChildRows("JobRequest_v-Completed_pending_job_v")
                    RetrieveDocument(GetFilePath(CType(pendingJob("CategoryID"), DocGenCategoryType)), CType(pendingJob("JobID"), Integer), _
                                        CType(dr("OutputFormat"), DocGenExtensionType))
                    NoOfDocDownloaded += 1
                Next
            End If
        Next
        Return NoOfDocDownloaded
    End Function

    ''' <summary>
    ''' Contract, event and expat-movement documents go into a subfolder named after the enum
    ''' member's name. Every other category shares the report folder. The directory constants are
    ''' appended straight to USERPROFILE with no separator added here. The folder is created if it
    ''' is missing.
    ''' </summary>
    Private Function GetFilePath(ByVal CategoryID As DocGenCategoryType) As String
        Dim docFolder As DirectoryInfo
        Select Case CategoryID
            Case DocGenCategoryType.ContractDocument, _
                 DocGenCategoryType.EventDocument, _
                 DocGenCategoryType.ExpatMovementDocument
                docFolder = New DirectoryInfo(Environment.GetEnvironmentVariable("USERPROFILE") & OTIISDocDirectory & "\" & CategoryID.ToString)
            Case Else
                docFolder = New DirectoryInfo(Environment.GetEnvironmentVariable("USERPROFILE") & OTIISReportDirectory)
        End Select

        If Not docFolder.Exists Then
            docFolder.Create()
        End If
        Return docFolder.FullName
    End Function


    ''' <summary>
    ''' Resolves the log folder under USERPROFILE and creates it on first use, so LogRequestID and
    ''' LogError can always open their files.
    ''' </summary>
    Private Function GetLogFilePath() As String
        Dim docFolder As DirectoryInfo
        docFolder = New DirectoryInfo(Environment.GetEnvironmentVariable("USERPROFILE") & LogFileDirectory)

        If Not docFolder.Exists Then
            docFolder.Create()
        End If
        Return docFolder.FullName
    End Function


    ''' <summary>
    ''' Saves a job's file as "&lt;JobID&gt;.&lt;extension&gt;" in FilePath and opens it with the
    ''' program associated with that file type.
    ''' </summary>
    Private Sub RetrieveDocument(ByVal FilePath As String, ByVal JobID As Integer, ByVal Extension As DocGenExtensionType)
        Dim fs As FileStream = Nothing
        Dim bw As BinaryWriter = Nothing
        Dim ExtensionString As String = "." & Extension.ToString

        Try
            ' A file already on disk is opened directly, which skips the download.
            If File.Exists(FilePath & "\" & JobID & ExtensionString) Then
                Process.Start(FilePath & "\" & JobID & ExtensionString)
                Exit Sub
            End If
            Dim reportData As Byte() = MyWebService.DownLoadFileByteStream(JobID)
            If reportData Is Nothing Then
                ' A Nothing byte array means the server has no file for this job, and it is
                ' reported as FileNotFoundException.
                Throw New FileNotFoundException("Could not retrive file from Server...")
            Else
                ' CreateNew throws if the file already exists; the check above normally rules that
                ' out.
                fs = New FileStream(FilePath & "\" & JobID & ExtensionString, FileMode.CreateNew)
                bw = New BinaryWriter(fs)
                bw.Write(reportData)
                bw.Close()
            End If
            Process.Start(FilePath & "\" & JobID & ExtensionString)
        Catch ex As Exception
            ' On any failure the stream is closed before the delete, because the file cannot be
            ' removed while it is still open. A partly written file therefore never stays behind
            ' to be opened later as if complete.
            If Not fs Is Nothing Then
                fs.Close()
            End If
            If File.Exists(FilePath & "\" & JobID & ExtensionString) Then
                File.Delete(FilePath & "\" & JobID & ExtensionString)
            End If
            Throw ex
        Finally
            If Not bw Is Nothing Then
                bw.Close()
            End If
            If Not fs Is Nothing Then
                fs.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Lists the preview invoice jobs the service returns for a site and period, sorted by invoice
    ''' number and read-only.
    ''' </summary>
    Public Function GetCompletedPreviewInvoiceList(ByVal SiteID As String, ByVal PeriodCode As String) As DataView
        Dim ds As DataSet = MyWebService.GetClientPreviewInvoice(SiteID, PeriodCode)
        Dim v As DataView = New DataView(ds.Tables("PreviewInvoiceRptJob_v"))
        v.AllowDelete = False
        v.AllowEdit = False
        v.AllowNew = False
        v.Sort = "InvoiceNo"
        Return v
    End Function

    ''' <summary>
    ''' Builds the preview folder USERPROFILE +
    ''' OTIISPreviewDirectory\SiteID\PeriodCode\Language\SubFolder. For example, site "S1", period
    ''' "P01", language "EN" and the InvoicePreview category give ...\S1\P01\EN\PreviewSummary. The
    ''' folder is created if it is missing.
    ''' </summary>
    Private Function GetPreviewInvoiceFilePath(ByVal PeriodCode As String, ByVal SiteID As String, _
                     ByVal DocTemp As DocTemplate) As String
        Dim prevInvoiceFolder As DirectoryInfo
        Dim SubFolder As String

        If DocTemp.Category.CategoryID = DocGenCategoryType.InvoicePreview Then
            SubFolder = "PreviewSummary"
        ElseIf DocTemp.Category.CategoryID = DocGenCategoryType.InvoiceDetailPreview Then
            SubFolder = "PreviewDetails"
        Else
            SubFolder = "Preview"
        End If

        prevInvoiceFolder = _
            New DirectoryInfo(Environment.GetEnvironmentVariable("USERPROFILE") & _
                OTIISPreviewDirectory & "\" & SiteID & "\" & PeriodCode & "\" & DocTemp.LanguageCode & "\" & SubFolder)

        If Not prevInvoiceFolder.Exists Then
            prevInvoiceFolder.Create()
        End If
        Return prevInvoiceFolder.FullName
    End Function

    ''' <summary>
    ''' Shared opening line of the error text used when an invoice download fails.
    ''' </summary>
    Private Const ErrMessagePart As String = "Invoice file could not be found on Server. " & vbNewLine
    Public Function RetrievePreviewInvoice(ByVal JobID As Integer, ByVal InvoiceNo As String, _
                        ByVal SiteID As String, ByVal PeriodCode As String, _
                        ByVal DocTemplate As DocTemplate, ByVal DeletePrevious As Boolean) As String
        Dim fs As FileStream = Nothing
        Dim bw As BinaryWriter = Nothing
        Dim FilePath As String = GetPreviewInvoiceFilePath(PeriodCode, SiteID, DocTemplate)
        ' The file name starts with a backslash because it is appended straight to the folder
        ' path. For DocumentID 12, language "EN" and invoice "A100", the name is
        ' "\PREV-12-EN-A100.pdf".
        Dim FileName As String = "\PREV-" & DocTemplate.DocumentID & "-" & DocTemplate.LanguageCode & "-" & InvoiceNo & "." & DocGenExtensionType.pdf.ToString
        ' The error text is the shared opening line, then a 65-dash rule, the invoice number and
        ' template title, and a closing rule.
        Dim ErrMsg As String = ErrMessagePart & New String("-"c, 65) & vbNewLine & _
                        "Invoice No:" & InvoiceNo & "  Invoice Template:" & DocTemplate.DocumentTitle & _
                        vbNewLine & New String("-"c, 65)
        Try
            If File.Exists(FilePath & FileName) Then
                ' An existing file is returned as-is unless DeletePrevious is set, in which case
                ' it is removed and downloaded again.
                If DeletePrevious Then
                    File.Delete(FilePath & FileName)
                Else
                    Return FilePath & FileName
                End If
            End If

            Dim reportData As Byte() = MyWebService.DownLoadFileByteStream(JobID)
            If reportData Is Nothing Then
                Throw New Exception(ErrMsg)
            Else
                fs = New FileStream(FilePath & FileName, FileMode.CreateNew)
                bw = New BinaryWriter(fs)
                bw.Write(reportData)
            End If
            ' The path is returned from inside the Try block. The Finally block still closes the
            ' writer and stream before the caller receives the path, so the file is complete by
            ' then.
            Return FilePath & FileName
        Catch SoapEx As SoapException
            ' SOAP faults are reported as FileNotFoundException carrying the invoice details.
            Throw New FileNotFoundException(ErrMsg)
        Catch ex As Exception
            If Not fs Is Nothing Then
                fs.Close()
            End If
            ' Any other failure removes the partly written file so that a later call does not
            ' return it from the existing-file check.
            If File.Exists(FilePath & FileName) Then
                File.Delete(FilePath & FileName)
            End If
            Throw ex
        Finally
            If Not bw Is Nothing Then
                bw.Close()
            End If
            If Not fs Is Nothing Then
                fs.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Lists the final invoice jobs for a site and period from the service's InvoiceRptJob_v table,
    ''' sorted by invoice number.
    ''' </summary>
    Public Function GetCompletedInvoiceList(ByVal SiteID As String, ByVal PeriodCode As String) As DataView
        Dim ds As DataSet = MyWebService.GetClientInvoice(SiteID, PeriodCode)
        Dim v As DataView = New DataView(ds.Tables("InvoiceRptJob_v"))
        v.AllowDelete = False
        v.AllowEdit = False
        v.AllowNew = False
        v.Sort = "InvoiceNo"
        Return v
    End Function

    ''' <summary>
    ''' Same folder layout as the preview path but under InvoiceFileDirectory. Here the Invoice
    ''' category maps to "Summary", InvoiceDetails to "Details", and anything else to "UnknownType".
    ''' </summary>
    Private Function GetInvoiceFilePath(ByVal PeriodCode As String, ByVal SiteID As String, _
                                ByVal DocTemp As DocTemplate) As String
        Dim invoiceFolder As DirectoryInfo
        Dim SubFolder As String

        If DocTemp.Category.CategoryID = DocGenCategoryType.Invoice Then
            SubFolder = "Summary"
        ElseIf DocTemp.Category.CategoryID = DocGenCategoryType.InvoiceDetails Then
            SubFolder = "Details"
        Else
            SubFolder = "UnknownType"
        End If

        invoiceFolder = _
            New DirectoryInfo(Environment.GetEnvironmentVariable("USERPROFILE") & _
            InvoiceFileDirectory & "\" & SiteID & "\" & PeriodCode & "\" & DocTemp.LanguageCode & "\" & SubFolder)
        If Not invoiceFolder.Exists Then
            invoiceFolder.Create()
        End If
        Return invoiceFolder.FullName
    End Function

    ''' <summary>
    ''' Downloads a final invoice with the same caching, DeletePrevious and cleanup rules as
    ''' RetrievePreviewInvoice. The file name has no "PREV-" prefix, for example "\12-EN-A100.pdf".
    ''' </summary>
    Public Function RetrieveInvoice(ByVal JobID As Integer, ByVal InvoiceNo As String, _
                    ByVal SiteID As String, ByVal PeriodCode As String, _
                    ByVal DocTemplate As DocTemplate, ByVal DeletePrevious As Boolean) As String
        Dim fs As FileStream = Nothing
        Dim bw As BinaryWriter = Nothing
        Dim FilePath As String = GetInvoiceFilePath(PeriodCode, SiteID, DocTemplate)
        Dim FileName As String = "\" & DocTemplate.DocumentID & _
                        "-" & DocTemplate.LanguageCode & "-" & InvoiceNo & "." & DocGenExtensionType.pdf.ToString
        Dim ErrMsg As String = ErrMessagePart & New String("-"c, 65) & vbNewLine & _
                        "Invoice No:" & InvoiceNo & "  Invoice Template:" & DocTemplate.DocumentTitle & _
                        vbNewLine & New String("-"c, 65)
        Try
            ' When DeletePrevious is False, the cached file is reused without contacting the
            ' service.
            If File.Exists(FilePath & FileName) Then
                If DeletePrevious Then
                    File.Delete(FilePath & FileName)
                Else
                    Return FilePath & FileName
                End If
            End If

            Dim reportData As Byte() = MyWebService.DownLoadFileByteStream(JobID)
            If reportData Is Nothing Then
                Throw New Exception(ErrMsg)
            Else
                fs = New FileStream(FilePath & FileName, FileMode.CreateNew)
                bw = New BinaryWriter(fs)
                bw.Write(reportData)
            End If
            Return FilePath & FileName
        Catch SoapEx As SoapException
            ' A SOAP fault is thrown before any file is created, so no cleanup is needed on this
            ' path.
            Throw New FileNotFoundException(ErrMsg)
        Catch ex As Exception
            If Not fs Is Nothing Then
                fs.Close()
            End If
            ' Deletes a partial invoice file left by a failed write before rethrowing.
            If File.Exists(FilePath & FileName) Then
                File.Delete(FilePath & FileName)
            End If
            Throw ex
        Finally
            If Not bw Is Nothing Then
                bw.Close()
            End If
            If Not fs Is Nothing Then
                fs.Close()
            End If
        End Try
    End Function
#End Region

End Class
