''' <summary>
''' A stand-in for the WorkSmart call-answering service, not the service itself. It keeps, per
''' extension, the organisation record that OTIISSystemLib's WSOrganisation reads and writes: a
''' DataSet "WorkSmart" with the tables Organisation (ExtensionNo, OrgName, ScratchPad) and Contact
''' (ExtNo, Firstname, Surname, Home, Mobile, Notes, IsChargableContact), as XML on 127.0.0.1:
''' GET org/{extension} answers it with its schema (empty tables when none is kept), POST stores
''' the DataSet XML sent, DELETE removes it. Arguments: URL prefix (http://127.0.0.1:18083/), store folder.
''' </summary>
Module WorkSmartServer
    Private Store As String

    Sub Main(ByVal args() As String)
        Store = Path.GetFullPath(args(1))
        Directory.CreateDirectory(Store)
        Console.WriteLine("WorkSmart stand-in listening on " & args(0) & " with store " & Store)
        HttpStandIn.Serve(args(0), AddressOf Answer)
    End Sub

    Private Function NewData() As DataSet
        Dim ds As New DataSet("WorkSmart")
        Dim org As DataTable = ds.Tables.Add("Organisation")
        For Each c As String In New String() {"ExtensionNo", "OrgName", "ScratchPad"}
            org.Columns.Add(c, GetType(String))
        Next
        Dim con As DataTable = ds.Tables.Add("Contact")
        For Each c As String In New String() {"ExtNo", "Firstname", "Surname", "Home", "Mobile", "Notes"}
            con.Columns.Add(c, GetType(String))
        Next
        con.Columns.Add("IsChargableContact", GetType(Boolean))
        Return ds
    End Function

    Private Sub Answer(ByVal ctx As Net.HttpListenerContext)
        Dim segments As String() = ctx.Request.Url.AbsolutePath.Trim("/"c).Split("/"c)
        If segments.Length <> 2 OrElse segments(0) <> "org" Then
            ctx.Response.StatusCode = 404
            Return
        End If
        Dim file As String = Path.Combine(Store, Uri.UnescapeDataString(segments(1)).Replace(Path.DirectorySeparatorChar, "_"c) & ".xml")
        Dim ds As DataSet = NewData()
        Select Case ctx.Request.HttpMethod
            Case "GET"
                If IO.File.Exists(file) Then ds.ReadXml(file, XmlReadMode.IgnoreSchema)
                ctx.Response.ContentType = "text/xml"
                ds.WriteXml(ctx.Response.OutputStream, XmlWriteMode.WriteSchema)
            Case "POST"
                ds.ReadXml(ctx.Request.InputStream, XmlReadMode.IgnoreSchema)
                ds.WriteXml(file)
            Case "DELETE"
                If IO.File.Exists(file) Then IO.File.Delete(file)
            Case Else
                ctx.Response.StatusCode = 405
        End Select
    End Sub
End Module
