''' <summary>
''' A stand-in for the DocGen web service (DocGenServices.asmx), not the service itself. It answers on
''' 127.0.0.1 the SOAP 1.1 calls that DocGenLib's proxy DocGenServices makes, keeps its templates
''' (templates.xml, a DocGenData) and its job requests (requests.xml) in a store folder, and, as a
''' stand-in for the renderer, writes for each job a plain text document naming the template and
''' listing the parameters, which DownLoadFileByteStream returns. Batch requests (CreateJobRequest)
''' stay Pending for a delay, so that they can be listed and cancelled, and are then rendered.
''' Arguments: URL prefix (http://127.0.0.1:18080/), store folder, batch delay in seconds (30).
''' </summary>
Module DocGenServer
    Private Const NS As String = "http://tempuri.org/DocGenServices/DocGenServices"
    Private Const SoapNS As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const StatusPending As Integer = 5
    Private Const StatusCompleted As Integer = 6
    Private Const StatusCancelled As Integer = 7
    Private Const DocGenExtensionPdf As Integer = 5

    Private Store As String
    Private BatchDelay As TimeSpan

    Sub Main(ByVal args() As String)
        Store = Path.GetFullPath(args(1))
        BatchDelay = TimeSpan.FromSeconds(If(args.Length > 2, CDbl(args(2)), 30))
        Directory.CreateDirectory(Path.Combine(Store, "jobs"))
        Dim listener As New Net.HttpListener
        listener.Prefixes.Add(args(0))
        listener.Start()
        Console.WriteLine("DocGen stand-in listening on " & args(0) & " with store " & Store)
        Do
            Dim ctx As Net.HttpListenerContext = listener.GetContext()
            Try
                Answer(ctx)
            Catch ex As Exception
                Console.WriteLine(ex.ToString)
            Finally
                ctx.Response.Close()
            End Try
        Loop
    End Sub

    Private Sub Answer(ByVal ctx As Net.HttpListenerContext)
        If ctx.Request.HttpMethod <> "POST" Then
            Send(ctx, 200, "text/plain", Text.Encoding.UTF8.GetBytes("DocGen stand-in" & vbLf))
            Return
        End If
        Dim op As String = "?"
        Dim ms As New MemoryStream
        Dim w As XmlWriter = XmlWriter.Create(ms, New XmlWriterSettings With {.Encoding = New Text.UTF8Encoding(False)})
        w.WriteStartElement("soap", "Envelope", SoapNS)
        w.WriteStartElement("soap", "Body", SoapNS)
        Try
            Dim doc As New XmlDocument
            doc.Load(ctx.Request.InputStream)
            ' The call is chosen by the local name of the first element inside the SOAP Body, and
            ' the SOAPAction header is never read. An ASP.NET .asmx service by default routes on
            ' the SOAPAction header instead, so a request whose header and body name different
            ' calls is answered here by the body's call.
            Dim callElement As XmlElement = CType(doc.GetElementsByTagName("Body", SoapNS)(0).FirstChild, XmlElement)
            op = callElement.LocalName
            ProcessQueue()
            Dim result As Object = Invoke(op, callElement)
            w.WriteStartElement(op & "Response", NS)
            If TypeOf result Is DataSet Then
                w.WriteStartElement(op & "Result", NS)
                CType(result, DataSet).WriteXmlSchema(w)
                CType(result, DataSet).WriteXml(w, XmlWriteMode.DiffGram)
                w.WriteEndElement()
            ElseIf TypeOf result Is Byte() Then
                w.WriteStartElement(op & "Result", NS)
                w.WriteBase64(CType(result, Byte()), 0, CType(result, Byte()).Length)
                w.WriteEndElement()
            ElseIf result IsNot Nothing Then
                w.WriteElementString(op & "Result", NS, CStr(result))
            End If
            w.WriteEndElement()
            w.Close()
            Send(ctx, 200, "text/xml; charset=utf-8", ms.ToArray)
        Catch ex As Exception
            ' Any refusal goes back as a SOAP fault, which the client sees as a SoapException.
            ms = New MemoryStream
            w = XmlWriter.Create(ms, New XmlWriterSettings With {.Encoding = New Text.UTF8Encoding(False)})
            w.WriteStartElement("soap", "Envelope", SoapNS)
            w.WriteStartElement("soap", "Body", SoapNS)
            w.WriteStartElement("soap", "Fault", SoapNS)
            w.WriteElementString("faultcode", "soap:Server")
            w.WriteElementString("faultstring", ex.Message)
            w.WriteElementString("detail", "")
            w.Close()
            Console.WriteLine(op & ": " & ex.Message)
            Send(ctx, 500, "text/xml; charset=utf-8", ms.ToArray)
        End Try
    End Sub

    Private Sub Send(ByVal ctx As Net.HttpListenerContext, ByVal status As Integer, ByVal contentType As String, ByVal body() As Byte)
        ctx.Response.StatusCode = status
        ctx.Response.ContentType = contentType
        ctx.Response.ContentLength64 = body.Length
        ctx.Response.OutputStream.Write(body, 0, body.Length)
    End Sub

    Private Function Arg(ByVal c As XmlElement, ByVal name As String) As String
        Dim e As XmlNode = c.Item(name, NS)
        Return If(e Is Nothing, Nothing, e.InnerText)
    End Function

    Private Function Invoke(ByVal op As String, ByVal c As XmlElement) As Object
        Select Case op
            Case "GetFullDataset"
                Return LoadTemplates()
            Case "GetFullDatasetByCountry"
                Dim data As DocGenData = LoadTemplates()
                For Each t As DocGenData.DocTemplate_tblRow In data.DocTemplate_tbl.Select("CountryCode <> '" & Arg(c, "countryCode").Replace("'", "''") & "'")
                    t.Delete()
                Next
                data.AcceptChanges()
                Return data
            Case "RequestDocumentJob"
                Return AddRequest(c, New DataRow() {}, DocGenExtensionPdf, False)
            Case "RequestReportJob", "CreateJobRequest"
                Dim prms As New List(Of DataRow)
                Dim p As XmlElement = c.Item("reqParamValue", NS)
                If p IsNot Nothing Then
                    For Each dg As XmlElement In p.GetElementsByTagName("DGParameter", NS)
                        Dim r As DataRow = Requests.Tables("Param").NewRow
                        r("Param") = Arg(dg, "Param")
                        r("ParamValue") = Arg(dg, "ParamValue")
                        prms.Add(r)
                    Next
                End If
                ' The client may add a synchronous flag (128) to the format; only the format is kept.
                Return AddRequest(c, prms.ToArray, CInt(Arg(c, "outputFormat")) And 127, op = "CreateJobRequest")
            Case "CancelJobRequest"
                Dim r As DataRow = Requests.Tables("Request").Rows.Find(CInt(Arg(c, "reqID")))
                If r Is Nothing Then Throw New ArgumentException("Unknown request: " & Arg(c, "reqID"))
                If CInt(r("StatusID")) = StatusPending Then r("StatusID") = StatusCancelled
                SaveRequests()
                Return Nothing
            Case "GetRequestViewByFromDate"
                Return RequestView(Arg(c, "userName"), Date.ParseExact(Arg(c, "fromDate"), "yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture))
            Case "DownLoadFileByteStream"
                Dim f As String = JobFile(CInt(Arg(c, "jobID")))
                Return If(File.Exists(f), File.ReadAllBytes(f), Nothing)
            Case "GetClientInvoice"
                Return InvoiceList("InvoiceRptJob_v", 4, 5, Arg(c, "siteID"), Arg(c, "periodCode"))
            Case "GetClientPreviewInvoice"
                Return InvoiceList("PreviewInvoiceRptJob_v", 12, 13, Arg(c, "siteID"), Arg(c, "periodCode"))
        End Select
        Throw New NotSupportedException(op & " is not answered by the DocGen stand-in.")
    End Function

    Private Function LoadTemplates() As DocGenData
        Dim data As New DocGenData
        Dim f As String = Path.Combine(Store, "templates.xml")
        If File.Exists(f) Then data.ReadXml(f, XmlReadMode.IgnoreSchema)
        data.AcceptChanges()
        Return data
    End Function

    Private _Requests As DataSet
    ''' <summary>
    ''' Job requests (one job per request, JobID = RequestID) and their parameters, kept in requests.xml.
    ''' </summary>
    Private ReadOnly Property Requests() As DataSet
        Get
            If _Requests Is Nothing Then
                _Requests = New DataSet("DocGenRequests")
                Dim t As DataTable = _Requests.Tables.Add("Request")
                For Each col As String In "RequestID UserName ClientID ClientName DocID DocTitle CategoryID DateCreated Received OutputFormat Batch StatusID FreeText".Split(" "c)
                    t.Columns.Add(col, If(col.EndsWith("ID") AndAlso Not col.StartsWith("Client") OrElse col = "OutputFormat", GetType(Integer), _
                                      If(col = "DateCreated" OrElse col = "Received", GetType(Date), If(col = "Batch", GetType(Boolean), GetType(String)))))
                Next
                t.PrimaryKey = New DataColumn() {t.Columns("RequestID")}
                Dim p As DataTable = _Requests.Tables.Add("Param")
                p.Columns.Add("RequestID", GetType(Integer))
                p.Columns.Add("Param")
                p.Columns.Add("ParamValue")
                _Requests.Relations.Add("Request-Param", t.Columns("RequestID"), p.Columns("RequestID"))
                Dim f As String = Path.Combine(Store, "requests.xml")
                If File.Exists(f) Then _Requests.ReadXml(f, XmlReadMode.IgnoreSchema)
            End If
            Return _Requests
        End Get
    End Property

    Private Sub SaveRequests()
        Requests.AcceptChanges()
        Requests.WriteXml(Path.Combine(Store, "requests.xml"), XmlWriteMode.IgnoreSchema)
    End Sub

    Private Function JobFile(ByVal JobID As Integer) As String
        Return Path.Combine(Store, "jobs", JobID & ".txt")
    End Function

    ''' <summary>
    ''' Records a request for a known template and renders it at once, or leaves a batch request Pending.
    ''' </summary>
    Private Function AddRequest(ByVal c As XmlElement, ByVal prms() As DataRow, ByVal outputFormat As Integer, ByVal batch As Boolean) As Integer
        Dim docID As Integer = CInt(Arg(c, "docID"))
        Dim tpl As DocGenData.DocTemplate_tblRow = CType(LoadTemplates().DocTemplate_tbl.Rows.Find(docID), DocGenData.DocTemplate_tblRow)
        If tpl Is Nothing Then Throw New ArgumentException("Unknown template: DocID " & docID & " is not in the DocGen template store.")
        Dim t As DataTable = Requests.Tables("Request")
        Dim r As DataRow = t.NewRow
        r("RequestID") = If(t.Rows.Count = 0, 1, CInt(t.Compute("Max(RequestID)", "")) + 1)
        r("UserName") = Arg(c, "userName")
        r("ClientID") = Arg(c, "clientID")
        r("ClientName") = Arg(c, "clientName")
        r("DocID") = docID
        r("DocTitle") = tpl.DocTitle
        r("CategoryID") = tpl.CategoryID
        r("DateCreated") = XmlConvert.ToDateTime(Arg(c, "requestedTime"), XmlDateTimeSerializationMode.Local)
        r("Received") = Now
        r("OutputFormat") = outputFormat
        r("Batch") = batch
        r("StatusID") = StatusPending
        r("FreeText") = Arg(c, "freeText")
        t.Rows.Add(r)
        For Each p As DataRow In prms
            p("RequestID") = r("RequestID")
            Requests.Tables("Param").Rows.Add(p)
        Next
        If Not batch Then Render(r)
        SaveRequests()
        Return CInt(r("RequestID"))
    End Function

    Private Sub ProcessQueue()
        For Each r As DataRow In Requests.Tables("Request").Select("StatusID = " & StatusPending)
            If Now - CDate(r("Received")) >= BatchDelay Then Render(r)
        Next
        SaveRequests()
    End Sub

    ''' <summary>
    ''' The renderer's stand-in: a plain document that names the template and lists what it was given.
    ''' </summary>
    Private Sub Render(ByVal r As DataRow)
        Dim sb As New Text.StringBuilder
        sb.AppendLine("DocGen stand-in document (not rendered by the real DocGen service)")
        sb.AppendLine("Template: " & CStr(r("DocID")) & " " & CStr(r("DocTitle")) & " (category " & CStr(r("CategoryID")) & ")")
        sb.AppendLine("Request: " & CStr(r("RequestID")) & " by " & CStr(r("UserName")) & " at " & CDate(r("DateCreated")).ToString("yyyy-MM-dd HH:mm:ss"))
        sb.AppendLine("Client ID: " & CStr(If(r("ClientID"), "")))
        sb.AppendLine("Client name: " & CStr(If(r("ClientName"), "")))
        If Not IsDBNull(r("FreeText")) Then sb.AppendLine("Free text: " & CStr(r("FreeText")))
        sb.AppendLine("Parameters:")
        For Each p As DataRow In r.GetChildRows("Request-Param")
            sb.AppendLine("  " & CStr(p("Param")) & " = " & CStr(If(p("ParamValue"), "")))
        Next
        File.WriteAllText(JobFile(CInt(r("RequestID"))), sb.ToString)
        r("StatusID") = StatusCompleted
    End Sub

    Private Function RequestView(ByVal userName As String, ByVal fromDate As Date) As DataSet
        Dim ds As New DataSet("RequestView")
        Dim req As DataTable = ds.Tables.Add("JobRequest_v")
        For Each col As String In "RequestID Otiisuser ClientName DocTitle DateCreated Status StatusID FileExt OutputFormat".Split(" "c)
            req.Columns.Add(col, If(col.EndsWith("ID") OrElse col = "OutputFormat", GetType(Integer), If(col = "DateCreated", GetType(Date), GetType(String))))
        Next
        Dim job As DataTable = ds.Tables.Add("Completed_pending_job_v")
        job.Columns.Add("JobID", GetType(Integer))
        job.Columns.Add("RequestID", GetType(Integer))
        job.Columns.Add("CategoryID", GetType(Integer))
        ds.Relations.Add("JobRequest_v-Completed_pending_job_v", req.Columns("RequestID"), job.Columns("RequestID"))
        Dim pend As DataTable = ds.Tables.Add("PendingJobView_v")
        pend.Columns.Add("NoOfJob", GetType(Integer))
        pend.Rows.Add(Requests.Tables("Request").Select("StatusID = " & StatusPending).Length)
        For Each r As DataRow In Requests.Tables("Request").Select("", "RequestID")
            If String.Compare(CStr(r("UserName")), userName, True) = 0 AndAlso CDate(r("DateCreated")).Date >= fromDate Then
                Dim status As Integer = CInt(r("StatusID"))
                req.Rows.Add(r("RequestID"), r("UserName"), r("ClientName"), r("DocTitle"), r("DateCreated"), _
                             If(status = StatusPending, "Pending", If(status = StatusCompleted, "Completed", "Cancelled")), status, _
                             If(CInt(r("OutputFormat")) = 4, "xls", If(CInt(r("OutputFormat")) = 3, "doc", "pdf")), r("OutputFormat"))
                If status = StatusCompleted Then job.Rows.Add(r("RequestID"), r("RequestID"), r("CategoryID"))
            End If
        Next
        ds.AcceptChanges()
        Return ds
    End Function

    ''' <summary>
    ''' Completed jobs of the two invoice categories whose parameters name this site and period. The
    ''' invoice number is the job's InvoiceNo parameter, or the job number when it has none (a job
    ''' given only an InvoiceNo counts for the site and period its number ends with: ClientID & PeriodCode).
    ''' </summary>
    Private Function InvoiceList(ByVal tableName As String, ByVal cat1 As Integer, ByVal cat2 As Integer, ByVal siteID As String, ByVal periodCode As String) As DataSet
        Dim ds As New DataSet("InvoiceView")
        Dim t As DataTable = ds.Tables.Add(tableName)
        For Each col As String In "JobID DocID InvoiceNo SiteID PeriodCode ClientID".Split(" "c)
            t.Columns.Add(col, If(col = "JobID" OrElse col = "DocID", GetType(Integer), GetType(String)))
        Next
        For Each r As DataRow In Requests.Tables("Request").Select("StatusID = " & StatusCompleted & " AND CategoryID IN (" & cat1 & ", " & cat2 & ")", "RequestID")
            Dim p As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each pr As DataRow In r.GetChildRows("Request-Param")
                p(CStr(pr("Param")).TrimStart("@"c)) = CStr(If(pr("ParamValue"), ""))
            Next
            If Not p.ContainsKey("SiteID") AndAlso p.ContainsKey("InvoiceNo") AndAlso p("InvoiceNo").EndsWith(siteID & periodCode) Then p("SiteID") = siteID : p("PeriodCode") = periodCode
            If p.ContainsKey("SiteID") AndAlso p("SiteID") = siteID AndAlso p.ContainsKey("PeriodCode") AndAlso p("PeriodCode") = periodCode Then
                t.Rows.Add(r("RequestID"), r("DocID"), If(p.ContainsKey("InvoiceNo"), p("InvoiceNo"), CStr(r("RequestID"))), siteID, periodCode, r("ClientID"))
            End If
        Next
        ds.AcceptChanges()
        Return ds
    End Function

End Module
