''' <summary>
''' A stand-in for the card-payment gateway, not the gateway itself. POST pay (form fields
''' OrderNumber, CardNumber, Amount, ...) answers in form fields ResultCode, MerchantErrorCode and
''' MerchantErrorMsg (result codes of OTIISSystemLib's CreditCardPaymentResultType): every payment is
''' declined (2, "05 Do not honour") unless its card number was approved before by POST approve
''' (field CardNumber); DELETE approve?CardNumber=... withdraws that. A payment of no positive amount
''' is rejected (7). Argument: URL prefix (http://127.0.0.1:18085/).
''' </summary>
Module PaymentGatewayServer
    Private ReadOnly Approved As New HashSet(Of String)

    Sub Main(ByVal args() As String)
        Console.WriteLine("Payment gateway stand-in listening on " & args(0))
        HttpStandIn.Serve(args(0), AddressOf Answer)
    End Sub

    Private Sub Answer(ByVal ctx As Net.HttpListenerContext)
        Dim fields As Specialized.NameValueCollection = ctx.Request.QueryString
        If ctx.Request.HttpMethod = "POST" Then
            Using r As New IO.StreamReader(ctx.Request.InputStream)
                fields = Web.HttpUtility.ParseQueryString(r.ReadToEnd())
            End Using
        End If
        Dim card As String = fields("CardNumber") & ""
        Dim reply As String = ""
        Select Case ctx.Request.HttpMethod & " " & ctx.Request.Url.AbsolutePath.Trim("/"c)
            Case "POST approve"
                SyncLock Approved : Approved.Add(card) : End SyncLock
            Case "DELETE approve"
                SyncLock Approved : Approved.Remove(card) : End SyncLock
            Case "POST pay"
                Dim amount As Decimal
                Decimal.TryParse(fields("Amount"), Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, amount)
                SyncLock Approved
                    If amount <= 0 AndAlso fields("TransactionType") <> "5" Then
                        reply = "ResultCode=7&MerchantErrorCode=13&MerchantErrorMsg=Invalid+amount"
                    ElseIf Approved.Contains(card) Then
                        reply = "ResultCode=1&MerchantErrorCode=&MerchantErrorMsg="
                    Else
                        reply = "ResultCode=2&MerchantErrorCode=05&MerchantErrorMsg=Do+not+honour"
                    End If
                End SyncLock
                Console.WriteLine("order " & fields("OrderNumber") & " amount " & amount & ": " & reply)
            Case Else
                ctx.Response.StatusCode = 404
        End Select
        Dim bytes As Byte() = Text.Encoding.ASCII.GetBytes(reply)
        ctx.Response.ContentType = "application/x-www-form-urlencoded"
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
    End Sub
End Module
