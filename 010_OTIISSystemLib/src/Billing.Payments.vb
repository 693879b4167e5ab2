Imports System.Data.SqlClient

''' <summary>
''' The state of a card payment request (view_CreditCardPayment / tblCreditCardPayment): the
''' request is queued in the database (tblCreditCardPaymentQueue) for the payment processor, which
''' writes back the result code and any merchant error.
''' </summary>
Public Class CreditCardPaymentResult

    Private _Row As DataRow

    Friend Sub New(ByVal Row As DataRow)
        _Row = Row
    End Sub

    Private Function Text(ByVal Column As String) As String
        If Not _Row.Table.Columns.Contains(Column) OrElse _Row.IsNull(Column) Then Return String.Empty
        Return CStr(_Row(Column))
    End Function

    Public ReadOnly Property OrderNumber() As Integer
        Get
            Return CInt(_Row("OrderNumber"))
        End Get
    End Property

    Public ReadOnly Property ResultCode() As CreditCardPaymentResultType
        Get
            If _Row.IsNull("ResultCode") Then Return CreditCardPaymentResultType.UnProcessed
            Return CType(_Row("ResultCode"), CreditCardPaymentResultType)
        End Get
    End Property

    Public ReadOnly Property MerchantErrorCode() As String
        Get
            Return Text("MerchantErrorCode")
        End Get
    End Property

    Public ReadOnly Property MerchantErrorMsg() As String
        Get
            Return Text("MerchantErrorMsg")
        End Get
    End Property
End Class

''' <summary>The result of a card payment made at the counter for a sale.</summary>
Public Class CreditCardPaymentView
    Inherits CreditCardPaymentResult

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub
End Class

''' <summary>Card payment requests of the site between two dates (view_CreditCardPayment), filtered by card, result and transaction type.</summary>
Public Class BatchCreditCardPaymentView
    Inherits OTIISDataView

    Private _CardTypeID As Integer, _Result As Integer, _TransType As Integer

    Friend Sub New(ByVal Table As DataTable, ByVal CreditCard As CreditCardType, ByVal Result As CreditCardPaymentResultType, ByVal TransType As CreditCardPaymentTransactionType)
        MyBase.New(Table, "", "DateCreated DESC")
        If CreditCard IsNot Nothing Then _CardTypeID = CreditCard.CardTypeID
        _Result = Result
        _TransType = TransType
    End Sub

    Public Sub RefreshRowFilter()
        RowFilter = AndFilter(IIf(_CardTypeID = 0, "", "CardTypeID=" & _CardTypeID), IIf(_Result = 0, "", "ResultCode=" & _Result), IIf(_TransType = 0, "", "TransactionTypeID=" & _TransType))
    End Sub

    Public Function GetCreditCardPaymentResult(ByVal Index As Integer) As CreditCardPaymentResult
        Return New CreditCardPaymentResult(Me(Index).Row)
    End Function

    ''' <summary>Cancels a request the processor has not taken yet: it leaves the queue and is removed.</summary>
    Public Sub DeleteCreditCardPaymentResult(ByVal Index As Integer)
        Dim order As Integer = CInt(Me(Index)("OrderNumber"))
        CardPayments.Execute("DELETE FROM tblCreditCardPaymentQueue WHERE OrderNumber=@OrderNumber; DELETE FROM tblCreditCardPaymentReceiptBreakDown WHERE OrderNumber=@OrderNumber; DELETE FROM tblCreditCardPayment WHERE OrderNumber=@OrderNumber AND (ResultCode IS NULL OR ResultCode=" & CInt(CreditCardPaymentResultType.Submitted) & ")", "@OrderNumber", order)
        Me(Index).Row.Delete()
        Table.AcceptChanges()
    End Sub
End Class

''' <summary>Writing card payment requests to the database for the payment processor.</summary>
Friend Module CardPayments

    Friend Function Execute(ByVal Sql As String, ByVal ParamArray NameValues As Object()) As Object
        Using conn As New SqlConnection(OTIISSystem.ConnectionString)
            Dim cmd As New SqlCommand(Sql, conn)
            For i As Integer = 0 To NameValues.Length - 1 Step 2
                cmd.Parameters.AddWithValue(CStr(NameValues(i)), IIf(NameValues(i + 1) Is Nothing, DBNull.Value, NameValues(i + 1)))
            Next
            conn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Friend Function Read(ByVal Sql As String, ByVal ParamArray NameValues As Object()) As DataTable
        Using conn As New SqlConnection(OTIISSystem.ConnectionString)
            Dim cmd As New SqlCommand(Sql, conn)
            For i As Integer = 0 To NameValues.Length - 1 Step 2
                cmd.Parameters.AddWithValue(CStr(NameValues(i)), NameValues(i + 1))
            Next
            Dim t As New DataTable("view_CreditCardPayment")
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(t)
            Return t
        End Using
    End Function

    ''' <summary>Queues a payment of the amount by the card for the client (Nothing for a sale without client) and returns its state.</summary>
    Friend Function Submit(ByVal Site As Site, ByVal Client As Client, ByVal CardTypeID As Object, ByVal CardNumber As String, ByVal NameOnCard As String, ByVal CVC As String, ByVal ExpiryYear As String, ByVal ExpiryMonth As String, ByVal Amount As Decimal, ByVal TransType As CreditCardPaymentTransactionType, Optional ByVal Batch As Boolean = False) As DataRow
        Dim now As Date = OTIISSystem.ServerTime
        Dim period As AccountPeriod = Site.GetOpenPeriod
        Dim order As Object = Execute("INSERT INTO tblCreditCardPayment (AccountName, CardNumber, ExpiryYear, ExpiryMonth, PaymentAmount, CVC, ClientIP, CurrencyCode, PaymentDate, PaymentTime, ResultCode, CardTypeID, InvoiceNo, SiteID, ClientCode, PeriodCode, TransactionTypeID) " & _
            "VALUES (@AccountName, @CardNumber, @ExpiryYear, @ExpiryMonth, @PaymentAmount, @CVC, @ClientIP, @CurrencyCode, @PaymentDate, @PaymentTime, @ResultCode, @CardTypeID, @InvoiceNo, @SiteID, @ClientCode, @PeriodCode, @TransactionTypeID); SELECT SCOPE_IDENTITY()", _
            "@AccountName", NameOnCard, "@CardNumber", CardNumber, "@ExpiryYear", CInt(Val(ExpiryYear)), "@ExpiryMonth", CInt(Val(ExpiryMonth)), _
            "@PaymentAmount", Amount, "@CVC", CVC, "@ClientIP", Net.Dns.GetHostName(), "@CurrencyCode", Site.Country.CurrencyCode, _
            "@PaymentDate", now.ToString("yyyyMMdd"), "@PaymentTime", now.ToString("HHmmss"), "@ResultCode", CInt(CreditCardPaymentResultType.Submitted), _
            "@CardTypeID", CardTypeID, "@InvoiceNo", If(Client Is Nothing, Nothing, Client.ClientID & period.GetPreviousPeriod(1).PeriodCode), _
            "@SiteID", Site.SiteID, "@ClientCode", If(Client Is Nothing, Nothing, Client.ClientCode), "@PeriodCode", period.PeriodCode, "@TransactionTypeID", CInt(TransType))
        Execute("INSERT INTO tblCreditCardPaymentQueue (OrderNumber) VALUES (@OrderNumber)", "@OrderNumber", CInt(order))
        If Not Batch Then Charge(CInt(order), CardNumber, ExpiryYear, ExpiryMonth, CVC, Amount, Site.Country.CurrencyCode, TransType)
        Return Read("SELECT * FROM tblCreditCardPayment WHERE OrderNumber=@OrderNumber", "@OrderNumber", CInt(order)).Rows(0)
    End Function

    ''' <summary>
    ''' A payment made at once goes to the payment gateway (AppSetting PaymentGatewayService): its answer
    ''' is written to the request, which leaves the queue. Without the setting it waits in the queue.
    ''' </summary>
    Private Sub Charge(ByVal Order As Integer, ByVal CardNumber As String, ByVal ExpiryYear As String, ByVal ExpiryMonth As String, ByVal CVC As String, ByVal Amount As Decimal, ByVal Currency As String, ByVal TransType As CreditCardPaymentTransactionType)
        Dim url As String = OTIISSystem.PaymentGatewayUrl
        If String.IsNullOrEmpty(url) Then Return
        Dim request As New Specialized.NameValueCollection
        request.Add("OrderNumber", CStr(Order)) : request.Add("CardNumber", CardNumber) : request.Add("Expiry", ExpiryYear & ExpiryMonth)
        request.Add("CVC", CVC) : request.Add("Amount", Amount.ToString(Globalization.CultureInfo.InvariantCulture)) : request.Add("Currency", Currency)
        request.Add("TransactionType", CStr(CInt(TransType)))
        Dim answer As New Dictionary(Of String, String)
        Using wc As New Net.WebClient
            ' form fields, read without System.Web (under Mono it resets the program's AppSettings)
            For Each field As String In Text.Encoding.ASCII.GetString(wc.UploadValues(url.TrimEnd("/"c) & "/pay", request)).Split("&"c)
                Dim kv As String() = field.Split("="c)
                answer(kv(0)) = Uri.UnescapeDataString(kv(kv.Length - 1).Replace("+", " "))
            Next
        End Using
        Execute("UPDATE tblCreditCardPayment SET ResultCode=@ResultCode, MerchantErrorCode=@MerchantErrorCode, MerchantErrorMsg=@MerchantErrorMsg WHERE OrderNumber=@OrderNumber; DELETE FROM tblCreditCardPaymentQueue WHERE OrderNumber=@OrderNumber", _
            "@ResultCode", CInt(answer("ResultCode")), "@MerchantErrorCode", answer("MerchantErrorCode"), "@MerchantErrorMsg", answer("MerchantErrorMsg"), "@OrderNumber", Order)
    End Sub
End Module

Partial Public Class Client

    ''' <summary>Pays the amount by the card given (queued for the payment processor).</summary>
    Public Function MakeCreditCardPayment(ByVal CardType As CreditCardType, ByVal CardNumber As String, ByVal NameOnCard As String, ByVal CardID As String, ByVal Year As String, ByVal Month As String, ByVal Amount As Decimal) As CreditCardPaymentResult
        Return New CreditCardPaymentResult(Submit(DefaultSite, Me, CardType.CardTypeID, CardNumber, NameOnCard, CardID, Year, Month, Amount, CreditCardPaymentTransactionType.CurrentClient))
    End Function

    ''' <summary>Pays the amount with the client's stored card token (hosted payment; the step-up page is the processor's).</summary>
    Public Function MakeHostedCreditCardPayment(ByVal Amount As Decimal, ByVal StepUpUrl As String) As CreditCardPaymentResult
        Dim token As DataRow = FirstRow("tblClientCreditCardToken", Filter())
        If token Is Nothing Then Throw New ApplicationException("No card token is stored for " & ClientCode)
        Dim expiry As String = CStr(NullIf(token("CardExpDate")) & "")
        Return New CreditCardPaymentResult(Submit(DefaultSite, Me, Nothing, CStr(token("Token")), CreditCardHolder, Nothing, Right(expiry, 2), Left(expiry, 2), Amount, CreditCardPaymentTransactionType.CurrentClient))
    End Function
End Class

Partial Public Class Client

    ''' <summary>The client holds a card token (a tokenization service profile).</summary>
    Public ReadOnly Property HasToken() As Boolean
        Get
            Dim r As DataRow = FirstRow("tblClientCreditCardToken", Filter())
            Return r IsNot Nothing AndAlso CStr(NullIf(r("Token")) & "").Length > 0
        End Get
    End Property

    ''' <summary>Reads the client's token again from the database.</summary>
    Public Sub ReloadToken()
        For Each r As DataRow In Rows("tblClientCreditCardToken", Filter())
            r.Table.Rows.Remove(r)
        Next
        Sys.LoadTables(Sys.DB.GetClientCreditCardToken(ClientID), True)
    End Sub

    Public Sub RemoveEmptyClientCreditCardTokenRow()
        For Each r As DataRow In Rows("tblClientCreditCardToken", Filter())
            If CStr(NullIf(r("Token")) & "").Length = 0 Then r.Delete()
        Next
    End Sub

    ''' <summary>Registers the card with the processor (an authorisation request without amount); its order number is the client's token.</summary>
    Public Sub CreateClientProfile(ByVal CardHolder As String, ByVal CardNumber As String, ByVal Expiry As Date, ByVal Address As String, ByVal PostCode As String)
        Dim r As DataRow = Submit(DefaultSite, Me, Nothing, CardNumber, CardHolder, Nothing, Expiry.ToString("yy"), Expiry.ToString("MM"), 0D, CreditCardPaymentTransactionType.Authorisation)
        Dim result As New CreditCardPaymentResult(r)
        If result.ResultCode <> CreditCardPaymentResultType.Approved Then Throw New ApplicationException(result.MerchantErrorMsg)
        CreditCardHolder = CardHolder
        CreditCardAddress.AddressLine1 = Address
        CCPostCode = PostCode
        SaveToken(CStr(r("OrderNumber")), Expiry.ToString("MMyy"))
    End Sub

    ''' <summary>The new card replaces the registered one.</summary>
    Public Sub UpdateClientProfile(ByVal CardHolder As String, ByVal CardNumber As String, ByVal Expiry As Date, ByVal Address As String, ByVal PostCode As String)
        CreateClientProfile(CardHolder, CardNumber, Expiry, Address, PostCode)
    End Sub

    ''' <summary>The token of the card the online applicant paid its order with.</summary>
    Public Sub CreateClientProfileFromPaymentHistory(ByVal ProspectID As Integer)
        Dim orders As DataTable = CType(Sys.DB.GetVOProspectDataSetByProspectID(ProspectID), VOProsectClientDataSet).view_VOProspectOnlinePurchase
        If orders.Rows.Count = 0 OrElse orders.Rows(0).IsNull("OrderNo") Then Throw New ApplicationException("No paid order for prospect " & ProspectID)
        Dim p As DataRow = Read("SELECT * FROM tblCreditCardPayment WHERE OrderNumber=@OrderNumber", "@OrderNumber", CInt(orders.Rows(0)("OrderNo"))).Rows(0)
        SaveToken(CStr(p("OrderNumber")), CInt(p("ExpiryMonth")).ToString("00") & (CInt(p("ExpiryYear")) Mod 100).ToString("00"))
    End Sub

    Private Sub SaveToken(ByVal Token As String, ByVal CardExpDate As String)
        Sys.DB.SaveClientCreditCardToken(ClientID, Token, CardExpDate)
        ReloadToken()
    End Sub
End Class

Partial Public Class OTIISSystem

    ''' <summary>Records that the user viewed the client's card number (tblCreditCardAccessHistory).</summary>
    Public Sub RecordCreditCard(ByVal ClientID As String)
        _DB.RecordCCAccessHistory(_Username, ClientID)
    End Sub
End Class

Partial Public Class Site

    Private _PendingCardPayments As New List(Of Object())

    ''' <summary>Adds card payment requests (client and amount rows) with each client's stored card, sent by LodgeBatchCreditCardPayment.</summary>
    Public Sub AddCreditCardPayment(ByVal Requests As DataTable)
        For Each r As DataRow In Requests.Rows
            Dim c As Client = Client.Find(r("ClientID"))
            Dim expiry As String = New String(c.CreditCardExpiryDate.Where(AddressOf Char.IsDigit).ToArray())
            _PendingCardPayments.Add(New Object() {c, GetDetailValue("tblClientCreditCard", c, "CardTypeID"), c.CardNumber, c.CreditCardHolder, Right(expiry, 2), Left(expiry, 2), CDec(r("AmountToAllocate"))})
        Next
    End Sub

    ''' <summary>Adds card payment requests paid with each client's card token (countries whose payments are hosted).</summary>
    Public Sub AddGlobalCreditCardPayment(ByVal Requests As DataTable)
        For Each r As DataRow In Requests.Rows
            Dim c As Client = Client.Find(r("ClientID"))
            Dim token As DataRow = FirstRow("tblClientCreditCardToken", c.Filter())
            If token Is Nothing Then Continue For
            Dim expiry As String = CStr(NullIf(token("CardExpDate")) & "")
            _PendingCardPayments.Add(New Object() {c, Nothing, CStr(token("Token")), c.CreditCardHolder, Right(expiry, 2), Left(expiry, 2), CDec(r("AmountToAllocate"))})
        Next
    End Sub

    Private Shared Function GetDetailValue(ByVal Table As String, ByVal Client As Client, ByVal Column As String) As Object
        Dim r As DataRow = FirstRow(Table, Client.Filter())
        If r Is Nothing Then Return Nothing
        Return NullIf(r(Column))
    End Function

    ''' <summary>Queues the requests added for the payment processor.</summary>
    Public Sub LodgeBatchCreditCardPayment()
        For Each p As Object() In _PendingCardPayments
            Submit(Me, CType(p(0), Client), p(1), CStr(p(2)), CStr(p(3)), Nothing, CStr(p(4)), CStr(p(5)), CDec(p(6)), CreditCardPaymentTransactionType.Batch, True)
        Next
        ClearCreditCardPayment()
    End Sub

    Public Sub LodgeGlobalBatchCreditCardPayment()
        LodgeBatchCreditCardPayment()
    End Sub

    Public Sub ClearCreditCardPayment()
        _PendingCardPayments.Clear()
    End Sub

    ''' <summary>The site's card payment requests made between the dates.</summary>
    Public Function GetProcessedCreditCardPayment(ByVal FromDate As Date, ByVal ToDate As Date, ByVal CreditCard As CreditCardType, ByVal Result As CreditCardPaymentResultType, ByVal TransType As CreditCardPaymentTransactionType) As BatchCreditCardPaymentView
        Dim t As DataTable = Read("SELECT * FROM view_CreditCardPayment WHERE SiteID=@SiteID AND DateCreated>=@FromDate AND DateCreated<@ToDate", "@SiteID", SiteID, "@FromDate", FromDate.Date, "@ToDate", ToDate.Date.AddDays(1))
        Return New BatchCreditCardPaymentView(t, CreditCard, Result, TransType)
    End Function

    ''' <summary>A card payment of a new client (sign-up): the request with the card holder's details.</summary>
    Public Function MakeCreditCardPaymentWithClientDetails(ByVal CardType As CreditCardType, ByVal CardNumber As String, ByVal NameOnCard As String, ByVal CVC As String, ByVal Year As String, ByVal Month As String, ByVal Amount As Decimal, _
            ByVal FirstName As String, ByVal LastName As String, ByVal AddressLine1 As String, ByVal AddressLine2 As String, ByVal Email As String, ByVal ISOCountry As ISOCountry, ByVal State As State, ByVal PostCode As String, ByVal TransType As CreditCardPaymentTransactionType) As CreditCardPaymentResult
        Dim r As DataRow = Submit(Me, Nothing, CardType.CardTypeID, CardNumber, NameOnCard, CVC, Year, Month, Amount, TransType)
        Execute("INSERT INTO tblCreditCardPaymentUserDetails (OrderNumber, FirstName, LastName, AddressLine1, AddressLine2, AddressLine3, PostCode, Email, DateCreated, StateCode) VALUES (@OrderNumber, @FirstName, @LastName, @AddressLine1, @AddressLine2, @AddressLine3, @PostCode, @Email, @DateCreated, @StateCode)", _
            "@OrderNumber", r("OrderNumber"), "@FirstName", FirstName, "@LastName", LastName, "@AddressLine1", AddressLine1, "@AddressLine2", AddressLine2, _
            "@AddressLine3", If(ISOCountry Is Nothing, Nothing, ISOCountry.CountryCode), "@PostCode", PostCode, "@Email", Email, "@DateCreated", OTIISSystem.ServerTime, _
            "@StateCode", If(State Is Nothing, Nothing, State.StateCode))
        Return New CreditCardPaymentResult(r)
    End Function

    ''' <summary>A card payment of a sale made at the counter, with the buyer's details.</summary>
    Public Function MakeManualSalePayment(ByVal CardType As CreditCardType, ByVal CardNumber As String, ByVal NameOnCard As String, ByVal CVC As String, ByVal Year As String, ByVal Month As String, ByVal Amount As Decimal, _
            ByVal FirstName As String, ByVal LastName As String, ByVal AddressLine1 As String, ByVal AddressLine2 As String, ByVal Email As String, ByVal ISOCountry As ISOCountry, ByVal State As State, ByVal PostCode As String, ByVal CompanyName As String) As CreditCardPaymentView
        Dim result As CreditCardPaymentResult = MakeCreditCardPaymentWithClientDetails(CardType, CardNumber, NameOnCard, CVC, Year, Month, Amount, FirstName, LastName, AddressLine1, AddressLine2, Email, ISOCountry, State, PostCode, CreditCardPaymentTransactionType.NewClient)
        Return New CreditCardPaymentView(Read("SELECT * FROM tblCreditCardPayment WHERE OrderNumber=@OrderNumber", "@OrderNumber", result.OrderNumber).Rows(0))
    End Function
End Class

''' <summary>The reply of a card issuer asking for the holder's step-up authentication (3-D Secure) of an order.</summary>
Public Class CreditCardPayment3DSecurePayerAuthEnrolReply
    Public Property OrderNumber() As Integer
End Class

Partial Public Class Site

    ''' <summary>A card payment of a client's booking without a receipt; EnrolReply is set when the issuer asks for step-up authentication.</summary>
    Public Function MakeOneOffPaymentWithNoReceipt(ByVal Client As Client, ByVal CardType As CreditCardType, ByVal CardNumber As String, ByVal CVC As String, ByVal Year As String, ByVal Month As String, ByVal Amount As Decimal, ByVal ISOCountry As ISOCountry, ByVal State As State, ByVal PostCode As String, ByRef EnrolReply As CreditCardPayment3DSecurePayerAuthEnrolReply) As CreditCardPaymentView
        EnrolReply = Nothing
        Return New CreditCardPaymentView(Submit(Me, Client, CardType.CardTypeID, CardNumber, Client.CreditCardHolder, CVC, Year, Month, Amount, CreditCardPaymentTransactionType.Sale))
    End Function

    ''' <summary>Completes a payment after the holder's step-up authentication: the order is queued again for the processor.</summary>
    Public Function CheckValidationAndMakePayment(ByVal OrderNumber As Integer, ByVal Client As Client, ByVal ISOCountry As ISOCountry, ByVal State As State, ByVal PostCode As String, ByVal CardType As CreditCardType, ByVal CardNumber As String, ByVal CVC As String, ByVal Year As String, ByVal Month As String, ByVal WithReceipt As Boolean, ByVal Note As String) As CreditCardPaymentView
        Execute("INSERT INTO tblCreditCardPaymentQueue (OrderNumber) VALUES (@OrderNumber)", "@OrderNumber", OrderNumber)
        Return New CreditCardPaymentView(Read("SELECT * FROM tblCreditCardPayment WHERE OrderNumber=@OrderNumber", "@OrderNumber", OrderNumber).Rows(0))
    End Function

    ''' <summary>A card payment of a client with the card holder's address; the result codes of the requests made.</summary>
    Public Function MakeCreditCardPaymentWithClientDetails(ByVal Client As Client, ByVal CardType As CreditCardType, ByVal CardNumber As String, ByVal NameOnCard As String, ByVal CVC As String, ByVal Year As String, ByVal Month As String, ByVal Amount As Decimal, ByVal ISOCountry As ISOCountry, ByVal State As State, ByVal PostCode As String) As CreditCardPaymentResultType()
        Dim r As New CreditCardPaymentResult(Submit(Me, Client, CardType.CardTypeID, CardNumber, NameOnCard, CVC, Year, Month, Amount, CreditCardPaymentTransactionType.Sale))
        Return New CreditCardPaymentResultType() {r.ResultCode}
    End Function
End Class

Partial Public Class Receipt

    ''' <summary>Removes the receipt with what it paid.</summary>
    Public Sub Delete()
        For Each t As String In New String() {"tblReceiptAllocation", "tblDepositReceipt"}
            If Tbl(t) Is Nothing Then Continue For
            For Each r As DataRow In Rows(t, "ReceiptNo=" & ReceiptNo)
                r.Delete()
            Next
        Next
        _Row.Delete()
    End Sub
End Class

Partial Public Class Client

    ''' <summary>A charge of the item to the client on the date (first charges of a new client).</summary>
    Public Sub AddCurrentTransaction(ByVal Item As AvailableItem, ByVal Price As Decimal, ByVal Qty As Integer, ByVal Note As String, ByVal TransDate As Date)
        DefaultSite.AddTransaction(Item, Me, Qty, Price, TransDate, Note, String.Empty)
    End Sub

    ''' <summary>What the client owed on its last invoice.</summary>
    Public ReadOnly Property GrandTotalAsOfLastMonth() As Decimal
        Get
            Dim inv As Invoice = GetInvoice(DefaultSite.GetOpenPeriod.GetPreviousPeriod(1))
            If inv Is Nothing OrElse inv._Row.IsNull("BalanceForwardTo") Then Return 0D
            Return CDec(inv._Row("BalanceForwardTo"))
        End Get
    End Property

    ''' <summary>The security deposit held as shown on the client's last invoice.</summary>
    Public ReadOnly Property SecurityDepositAsOfLastMonth() As Decimal
        Get
            Dim inv As Invoice = GetInvoice(DefaultSite.GetOpenPeriod.GetPreviousPeriod(1))
            If inv Is Nothing OrElse inv._Row.IsNull("DepositHeld") Then Return 0D
            Return CDec(inv._Row("DepositHeld"))
        End Get
    End Property
End Class

