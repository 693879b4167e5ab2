''' <summary>
''' A stand-in for the mail server, not a mail server: it takes mail by SMTP on 127.0.0.1 and
''' writes each one as it came (envelope lines MAIL FROM / RCPT TO, then the message) to
''' DIR/1.eml, DIR/2.eml, ... It sends nothing on. Arguments: DIR and port (25).
''' </summary>
Module MailServer
    Sub Main(ByVal args() As String)
        Dim dir As String = args(0), count As Integer = 0
        IO.Directory.CreateDirectory(dir)
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, If(args.Length > 1, CInt(args(1)), 25))
        listener.Start()
        Console.WriteLine("Mail server stand-in writing mail to " & dir)
        Do
            Using client As Net.Sockets.TcpClient = listener.AcceptTcpClient(), s As Net.Sockets.NetworkStream = client.GetStream()
                Dim r As New IO.StreamReader(s), w As New IO.StreamWriter(s) With {.AutoFlush = True, .NewLine = vbCrLf}
                Dim mail As New Text.StringBuilder
                w.WriteLine("220 localhost stand-in")
                Try
                    Do
                        Dim line As String = r.ReadLine()
                        If line Is Nothing OrElse line.ToUpper.StartsWith("QUIT") Then w.WriteLine("221 Bye") : Exit Do
                        If line.ToUpper.StartsWith("DATA") Then
                            w.WriteLine("354 End with <CRLF>.<CRLF>")
                            line = r.ReadLine()
                            Do Until line = "."
                                mail.AppendLine(If(line.StartsWith(".."), line.Substring(1), line))
                                line = r.ReadLine()
                            Loop
                            count += 1
                            IO.File.WriteAllText(IO.Path.Combine(dir, count & ".eml"), mail.ToString)
                            Console.WriteLine("mail " & count)
                            mail.Clear()
                        ElseIf line.ToUpper.StartsWith("MAIL") OrElse line.ToUpper.StartsWith("RCPT") Then
                            mail.AppendLine(line)
                        End If
                        w.WriteLine(If(line.ToUpper.StartsWith("EHLO") OrElse line.ToUpper.StartsWith("HELO"), "250 localhost", "250 OK"))
                    Loop
                Catch ex As IO.IOException
                    Console.WriteLine(ex.Message)
                End Try
            End Using
        Loop
    End Sub
End Module
