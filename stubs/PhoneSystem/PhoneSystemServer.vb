''' <summary>
''' A stand-in for the sites' phone system, not the system itself: the call manager that holds the
''' phones (directory numbers) of the extensions, and the SMS gateway. It keeps what
''' OTIISSystemLib's PhoneSystem reads and writes, as DataSets in XML on 127.0.0.1:
''' GET phone/{extension} answers the DataSet CallManager (table Phone: ExtensionNo, SiteID,
''' Description, Dial1, CallForwardAll, SharedLines; no row when the number is not configured),
''' POST stores the DataSet sent, DELETE removes it (409 Conflict while SharedLines > 0);
''' GET sms/{site} answers the DataSet SmsGateway (table SMS: SiteID, MobileNo, Message, SentBy,
''' DateSent) of the messages sent, POST sms/{site} "sends" the messages sent (keeps them).
''' Arguments: URL prefix (http://127.0.0.1:18084/), store folder.
''' </summary>
Module PhoneSystemServer
    Private Store As String

    Sub Main(ByVal args() As String)
        Store = Path.GetFullPath(args(1))
        Directory.CreateDirectory(Store)
        Console.WriteLine("Phone system stand-in listening on " & args(0) & " with store " & Store)
        HttpStandIn.Serve(args(0), AddressOf Answer)
    End Sub

    Private Function NewData(ByVal Kind As String) As DataSet
        Dim ds As DataSet
        Dim t As DataTable
        If Kind = "phone" Then
            ds = New DataSet("CallManager")
            t = ds.Tables.Add("Phone")
            For Each c As String In New String() {"ExtensionNo", "SiteID", "Description", "Dial1", "CallForwardAll"}
                t.Columns.Add(c, GetType(String))
            Next
            t.Columns.Add("SharedLines", GetType(Integer))
        Else
            ds = New DataSet("SmsGateway")
            t = ds.Tables.Add("SMS")
            For Each c As String In New String() {"SiteID", "MobileNo", "Message", "SentBy"}
                t.Columns.Add(c, GetType(String))
            Next
            t.Columns.Add("DateSent", GetType(Date))
        End If
        Return ds
    End Function

    Private Sub Answer(ByVal ctx As Net.HttpListenerContext)
        Dim segments As String() = ctx.Request.Url.AbsolutePath.Trim("/"c).Split("/"c)
        If segments.Length <> 2 OrElse (segments(0) <> "phone" AndAlso segments(0) <> "sms") Then
            ctx.Response.StatusCode = 404
            Return
        End If
        Dim file As String = Path.Combine(Store, segments(0) & "-" & Uri.UnescapeDataString(segments(1)).Replace(Path.DirectorySeparatorChar, "_"c) & ".xml")
        Dim ds As DataSet = NewData(segments(0))
        If IO.File.Exists(file) Then ds.ReadXml(file, XmlReadMode.IgnoreSchema)
        Select Case ctx.Request.HttpMethod
            Case "GET"
                ctx.Response.ContentType = "text/xml"
                ds.WriteXml(ctx.Response.OutputStream, XmlWriteMode.WriteSchema)
            Case "POST"
                Dim sent As DataSet = NewData(segments(0))
                sent.ReadXml(ctx.Request.InputStream, XmlReadMode.IgnoreSchema)
                If segments(0) = "phone" Then
                    sent.WriteXml(file)
                Else
                    ds.Merge(sent)
                    ds.WriteXml(file)
                End If
            Case "DELETE"
                Dim t As DataTable = ds.Tables(0)
                If t.Rows.Count > 0 AndAlso Not t.Rows(0).IsNull("SharedLines") AndAlso CInt(t.Rows(0)("SharedLines")) > 0 Then
                    ctx.Response.StatusCode = 409
                ElseIf IO.File.Exists(file) Then
                    IO.File.Delete(file)
                End If
            Case Else
                ctx.Response.StatusCode = 405
        End Select
    End Sub
End Module
