Imports System.Data.SqlClient

''' <summary>
''' An online virtual office application (a row of view_NewVOProspectClient) with its order, the
''' items bought, the discount, the card paid with and the extension held for it, read from the
''' database (GetVOProspectDataSetByProspectID).
''' </summary>
Public Class VirtualApplication
    Inherits OTIISObject

    ''' <summary>
    ''' The related order, purchase, discount and payment tables, read from the database on first
    ''' use by Data and kept for the object's life, so later changes in the database are not seen by
    ''' this object.
    ''' </summary>
    Private _Data As VOProsectClientDataSet

    Public Sub New(ByVal Row As VOProsectClientDataSet.view_NewVOProspectClientRow)
        MyBase.New(Row)
    End Sub

    Private ReadOnly Property Data() As VOProsectClientDataSet
        Get
            If _Data Is Nothing Then _Data = CType(Sys.DB.GetVOProspectDataSetByProspectID(ProspectID), VOProsectClientDataSet)
            Return _Data
        End Get
    End Property

    ''' <summary>
    ''' Order, Payment and Discount each use only the first row of their table, and are Nothing when
    ''' that table is empty.
    ''' </summary>
    Private Function First(ByVal Table As DataTable) As DataRow
        If Table.Rows.Count = 0 Then Return Nothing
        Return Table.Rows(0)
    End Function

    Private ReadOnly Property Order() As DataRow
        Get
            Return First(Data.view_VOProspectOnlinePurchase)
        End Get
    End Property

    Private ReadOnly Property Payment() As DataRow
        Get
            Return First(Data.view_VOProspectPaymentDetails)
        End Get
    End Property

    ''' <summary>
    ''' A missing order or an empty column reads as 0, so the amounts and GetTax can still be
    ''' computed for an application without an order.
    ''' </summary>
    Private Function OrderValue(ByVal Column As String) As Decimal
        If Order Is Nothing OrElse Order.IsNull(Column) Then Return 0D
        Return CDec(Order(Column))
    End Function

    Private Function PaymentText(ByVal Column As String) As String
        If Payment Is Nothing OrElse Payment.IsNull(Column) Then Return String.Empty
        Return CStr(Payment(Column))
    End Function

    Public ReadOnly Property ProspectID() As Integer
        Get
            Return [Get]("ProspectID")
        End Get
    End Property

    Public ReadOnly Property CompanyName() As String
        Get
            Return GetStr("CompanyName")
        End Get
    End Property

    Public ReadOnly Property AltCompanyName() As String
        Get
            Return GetStr("AltCompanyName")
        End Get
    End Property

    Public ReadOnly Property Salutation() As String
        Get
            Return GetStr("Salutation")
        End Get
    End Property

    Public ReadOnly Property Firstname() As String
        Get
            Return GetStr("FirstName")
        End Get
    End Property

    Public ReadOnly Property Lastname() As String
        Get
            Return GetStr("LastName")
        End Get
    End Property

    Public ReadOnly Property Email() As String
        Get
            Return GetStr("Email")
        End Get
    End Property

    Public ReadOnly Property Phone() As String
        Get
            Return GetStr("Phone")
        End Get
    End Property

    Public ReadOnly Property Mobile() As String
        Get
            Return GetStr("Mobile")
        End Get
    End Property

    ''' <summary>The street address (first address line).</summary>
    Public ReadOnly Property Address() As String
        Get
            Return GetStr("AddressLine1")
        End Get
    End Property

    Public ReadOnly Property City() As String
        Get
            ' The application keeps the city in its second address line and the country in the
            ' third.
            Return GetStr("AddressLine2")
        End Get
    End Property

    Public ReadOnly Property Country() As String
        Get
            Return GetStr("AddressLine3")
        End Get
    End Property

    Public ReadOnly Property PostCode() As String
        Get
            Return GetStr("PostCode")
        End Get
    End Property

    Public ReadOnly Property LanguageID() As Integer
        Get
            Return [Get]("LanguageID")
        End Get
    End Property

    Public ReadOnly Property ExtensionNo() As String
        Get
            Return GetStr("ExtensionNo")
        End Get
    End Property

    ''' <summary>The client made from the application; setting it records the link (tblVirtualOfficeClientCreation), saved with the data.</summary>
    Public Property ClientID() As String
        Get
            Return GetStr("ClientID")
        End Get
        Set(ByVal Value As String)
            ' Each assignment both stores the client on the application row and adds its own link
            ' row, so assigning twice leaves two link rows.
            [Set]("ClientID", Value)
            Dim r As DataRow = NewRow("tblVirtualOfficeClientCreation")
            r("ProspectID") = ProspectID
            r("ClientID") = Value
            r("DateCreated") = OTIISSystem.ServerTime
            r("CreatedBy") = Sys.Username
            AddRow(r)
        End Set
    End Property

    Public ReadOnly Property IsClientAlready() As Boolean
        Get
            ' An empty ClientID means no client has been made from the application yet.
            Return ClientID.Length > 0
        End Get
    End Property

    ''' <summary>The applicant activated the online account.</summary>
    Public ReadOnly Property IsActivated() As Boolean
        Get
            Return [Get]("Activated")
        End Get
    End Property

    ''' <summary>A client code from the company name: its first six letters and digits.</summary>
    Public ReadOnly Property ProspectiveClientCode() As String
        Get
            ' Keeps letters and digits below code 128, in upper case, up to six: "Acme & Co. Ltd"
            ' gives ACME, skips the space, ampersand and space, then takes CO, making ACMECO; a
            ' name with none of these characters gives an empty code.
            Dim code As New Text.StringBuilder
            For Each c As Char In CompanyName.ToUpper
                If Char.IsLetterOrDigit(c) AndAlso c < ChrW(128) AndAlso code.Length < 6 Then code.Append(c)
            Next
            Return code.ToString
        End Get
    End Property

    ''' <summary>The items bought (view_VOProspectPurchaseItem).</summary>
    Public ReadOnly Property AllPurcharses() As List(Of OnlinePurchase)
        Get
            ' Each read builds the list anew from the purchased item rows.
            Return Wrap(Data.view_VOProspectPurchaseItem.Select(), Function(r) New OnlinePurchase(r))
        End Get
    End Property

    Public ReadOnly Property OrderNo() As Integer
        Get
            ' Without an order or order number this is 0, and NoeteForReceipt then reads "Order No
            ' 0".
            If Order Is Nothing OrElse Order.IsNull("OrderNo") Then Return 0
            Return CInt(Order("OrderNo"))
        End Get
    End Property

    Public ReadOnly Property PaymentDate() As Date
        Get
            ' Without a payment date this returns Nothing, which for a Date is its default value
            ' rather than a null.
            If Order Is Nothing OrElse Order.IsNull("PaymentDate") Then Return Nothing
            Return CDate(Order("PaymentDate"))
        End Get
    End Property

    ''' <summary>The amount paid online for the whole order.</summary>
    Public ReadOnly Property AmountPaid() As Decimal
        Get
            Return OrderValue("Amount")
        End Get
    End Property

    Public ReadOnly Property Deposit() As Decimal
        Get
            Return OrderValue("Deposit")
        End Get
    End Property

    Public ReadOnly Property SetUpFee() As Decimal
        Get
            Return OrderValue("SetUpFee")
        End Get
    End Property

    ''' <summary>The items' prices (the first month).</summary>
    Public ReadOnly Property SubTotal() As Decimal
        Get
            ' Sums each purchased item's price; with no items the total is 0.
            Dim Total As Decimal = 0
            For Each p As OnlinePurchase In AllPurcharses
                Total += p.Price
            Next
            Return Total
        End Get
    End Property

    ''' <summary>The tax paid: the amount paid less the items, the deposit and the set-up fee.</summary>
    Public Function GetTax() As Decimal
        ' The tax is what remains of the payment: paid 1300, items 1000, deposit 100 and set-up
        ' fee 50 give a tax of 150; without an order the paid amount, deposit and fee are all 0.
        Return AmountPaid - SubTotal - Deposit - SetUpFee
    End Function

    Private ReadOnly Property Discount() As DataRow
        Get
            Return First(Data.view_VOProspectPurchaseDiscount)
        End Get
    End Property

    ''' <summary>The discount as a fraction (0.25: 25% off), 0 without a discount.</summary>
    Public Function GetDiscountRate() As Decimal
        ' A missing discount row or rate means no discount.
        If Discount Is Nothing OrElse Discount.IsNull("DiscountRate") Then Return 0D
        Return CDec(Discount("DiscountRate"))
    End Function

    ''' <summary>The discounted months.</summary>
    Public Function GetDiscountPeriod() As Integer
        If Discount Is Nothing OrElse Discount.IsNull("NoOfMonth") Then Return 0
        Return CInt(Discount("NoOfMonth"))
    End Function

    ''' <summary>The hot-desk part of the co-working items bought, at list price.</summary>
    Public Function GetTotalHottdeskPrice() As Decimal
        Dim Total As Decimal = 0
        For Each p As OnlinePurchase In AllPurcharses
            Total += p.HottdeskPrice
        Next
        Return Total
    End Function

    ''' <summary>The same during the discounted months.</summary>
    Public Function GetTotalHottdeskDiscountPrice() As Decimal
        ' At a rate of 0.25 a hot-desk total of 400 becomes 300 before the site's
        ' CalculateDecimalVal is applied; without a discount the full total is passed on.
        Return Sys.CurrentSite.CalculateDecimalVal(GetTotalHottdeskPrice() * (1 - GetDiscountRate()))
    End Function

    Public ReadOnly Property CardHolder() As String
        Get
            Return PaymentText("CardHolder")
        End Get
    End Property

    Public ReadOnly Property CreditCardNumber() As String
        Get
            Return PaymentText("CardNumber")
        End Get
    End Property

    Public ReadOnly Property CardVerifyNo() As String
        Get
            Return PaymentText("CardVerifyNo")
        End Get
    End Property

    Public ReadOnly Property CreditCardType() As CreditCardType
        Get
            ' Without payment details no card type is looked up; otherwise it comes from
            ' tblCreditCard by the payment's CardTypeID and is Nothing when none matches.
            If Payment Is Nothing Then Return Nothing
            Dim r As DataRow = FirstRow("tblCreditCard", "CardTypeID=" & Q(NullIf(Payment("CardTypeID"))))
            If r Is Nothing Then Return Nothing
            Return New CreditCardType(r)
        End Get
    End Property

    ''' <summary>The card's expiry as given online (MM/YY).</summary>
    Public ReadOnly Property ExpiryDate() As String
        Get
            Return PaymentText("ExpiryDate")
        End Get
    End Property

    Public ReadOnly Property ExpiryMonth() As String
        Get
            ' The slash is removed first, so MM/YY becomes MMYY and the first two characters give
            ' the month; the same split works when the slash was left out.
            Return Left(ExpiryDate.Replace("/", ""), 2)
        End Get
    End Property

    Public ReadOnly Property ExpiryYear() As String
        Get
            ' The last two characters of MMYY give the year.
            Return Right(ExpiryDate.Replace("/", ""), 2)
        End Get
    End Property

    Public ReadOnly Property NoeteForReceipt() As String
        Get
            Return "Online Sales - Order No " & OrderNo
        End Get
    End Property

    ''' <summary>The extension of the application; one of the site's online pool is reserved for it when it has none yet.</summary>
    Public Function GetExtension() As String
        ' An extension is reserved only the first time; later calls return the stored number. The
        ' steps run in order: the database reservation returns the number, LoadActiveExtension
        ' brings in the held row so its location can be read, and the pool rows of that number and
        ' location are then taken out of the loaded data.
        If ExtensionNo.Length = 0 Then
            [Set]("ExtensionNo", Sys.DB.ReserveExtensionBySite(GetStr("SiteID"), ProspectID)) : LoadActiveExtension()
            Dim held As DataRow = FirstRow("tblActiveExtension", "ExtensionNo=" & Q(ExtensionNo) & " AND VOProspectID=" & ProspectID)
            For Each r As DataRow In Rows("tblExtensionPool", "ExtensionNo=" & Q(ExtensionNo) & " AND LocationCode=" & Q(CStr(held("LocationCode"))))
                ' Rows.Remove takes the row out of the table instead of marking it deleted, so no
                ' deletion of it is sent when the data is saved.
                r.Table.Rows.Remove(r) ' the reservation took it out of the pool
            Next
        End If
        Return ExtensionNo
    End Function

    Public ReadOnly Property IsExtensionAssigned() As Boolean
        Get
            Return ExtensionNo.Length > 0
        End Get
    End Property

    ''' <summary>The extension held for the application is in use by the client made from it.</summary>
    Public ReadOnly Property IsExtensionActivated() As Boolean
        Get
            ' An extension counts as activated when its held row for this application carries a
            ' client.
            Return FirstRow("tblActiveExtension", "ExtensionNo=" & Q(ExtensionNo) & " AND VOProspectID=" & ProspectID & " AND ClientID IS NOT NULL") IsNot Nothing
        End Get
    End Property

    ''' <summary>Reads the extensions held for the application (tblActiveExtension) into the loaded data.</summary>
    Public Sub LoadActiveExtension()
        ' Clone copies only the table's columns, giving an empty table of the same shape to fill.
        Dim t As DataTable = Tbl("tblActiveExtension").Clone()
        Dim cmd As New SqlCommand("SELECT * FROM tblActiveExtension WHERE VOProspectID=@ProspectID", New SqlConnection(OTIISSystem.ConnectionString))
        cmd.Parameters.AddWithValue("@ProspectID", ProspectID)
        ' The adapter opens the connection for the fill and closes it again afterwards.
        Call New SqlDataAdapter(cmd).Fill(t)
        Dim ds As New DataSet
        ds.Tables.Add(t)
        ' MergeRows takes a DataSet, so the filled table is put in one first; merging adds the
        ' application's held extensions to the loaded tblActiveExtension.
        MergeRows(ds)
    End Sub

    ''' <summary>Deletes the application in the database.</summary>
    Public Sub Delete()
        ' The database delete runs first, with the current user's name; the loaded row is then
        ' deleted as well.
        Sys.DB.DeleteVirtualOfficeProspectClient(ProspectID, Sys.Username)
        _Row.Delete()
    End Sub
End Class
