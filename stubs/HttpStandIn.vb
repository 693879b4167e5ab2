''' <summary>
''' The request loop of the HTTP stand-ins (PaymentGateway, PhoneSystem, WorkSmart), linked into each:
''' every request on the URL prefix is answered by Answer; a failure is logged and answered 500.
''' </summary>
Friend Module HttpStandIn
    Friend Sub Serve(ByVal Prefix As String, ByVal Answer As Action(Of Net.HttpListenerContext))
        Dim listener As New Net.HttpListener
        listener.Prefixes.Add(Prefix)
        listener.Start()
        Do
            Dim ctx As Net.HttpListenerContext = listener.GetContext()
            Try
                Answer(ctx)
            Catch ex As Exception
                Console.WriteLine(ex.ToString)
                ctx.Response.StatusCode = 500
            Finally
                ctx.Response.Close()
            End Try
        Loop
    End Sub
End Module
