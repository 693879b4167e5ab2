''' <summary>
''' A client (tblClient) with its payment option, bank account, credit card, guarantor,
''' travelling site and addresses (tblClientPaymentOption, tblClientBankAccount, ...).
''' </summary>
Partial Public Class Client
    Inherits OTIISObject

    ''' <summary>
    ''' Wraps a typed tblClient row. The Friend overload below takes an untyped DataRow, so lookups
    ''' such as Find can build a Client from a row found by a filter.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblClientRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' Shared lookup by key. It builds "ClientID=" plus Q of the id, takes the first matching
    ''' tblClient row and returns Nothing when none matches, so callers must check the result before
    ''' use.
    ''' </summary>
    Friend Shared Function Find(ByVal ClientID As Object) As Client
        Dim r As DataRow = FirstRow("tblClient", "ClientID=" & Q(ClientID))
        If r Is Nothing Then Return Nothing
        Return New Client(r)
    End Function

    ''' <summary>
    ''' Filter expression selecting this client's rows in any table keyed by ClientID. GetAddress,
    ''' ContactRows, GetPrimaryContact, SubClientRows and GetSubClient extend it with " AND ..."
    ''' clauses.
    ''' </summary>
    Friend Function Filter() As String
        Return "ClientID=" & Q(ClientID)
    End Function

    ''' <summary>
    ''' Read-only here because it is the value Filter and every detail lookup by ClientID depend on.
    ''' Changing it would separate the client from its addresses, contacts and detail rows.
    ''' </summary>
    Public ReadOnly Property ClientID() As String
        Get
            Return GetStr("ClientID")
        End Get
    End Property

    Public Property ClientCode() As String
        Get
            Return GetStr("ClientCode")
        End Get
        Set(ByVal Value As String)
            [Set]("ClientCode", Value)
        End Set
    End Property

    Public Property CompanyName() As String
        Get
            Return GetStr("CompanyName")
        End Get
        Set(ByVal Value As String)
            [Set]("CompanyName", Value)
        End Set
    End Property

    Public Property AltCompanyName() As String
        Get
            Return GetStr("AltCompanyName")
        End Get
        Set(ByVal Value As String)
            [Set]("AltCompanyName", Value)
        End Set
    End Property

    Public Property Phone() As String
        Get
            Return GetStr("Phone")
        End Get
        Set(ByVal Value As String)
            [Set]("Phone", Value)
        End Set
    End Property

    Public Property Fax() As String
        Get
            Return GetStr("Fax")
        End Get
        Set(ByVal Value As String)
            [Set]("Fax", Value)
        End Set
    End Property

    Public Property Email() As String
        Get
            Return GetStr("Email")
        End Get
        Set(ByVal Value As String)
            [Set]("Email", Value)
        End Set
    End Property

    ''' <summary>
    ''' The column read and written is ContacMobile, spelled differently from the property and from
    ''' Contact's ContactMobile column. Any change must keep the column name as it stands in the
    ''' table.
    ''' </summary>
    Public Property ContactMobile() As String
        Get
            Return GetStr("ContacMobile")
        End Get
        Set(ByVal Value As String)
            [Set]("ContacMobile", Value)
        End Set
    End Property

    Public Property WebAddress() As String
        Get
            Return GetStr("WebAddress")
        End Get
        Set(ByVal Value As String)
            [Set]("WebAddress", Value)
        End Set
    End Property

    Public Property PostCode() As String
        Get
            Return GetStr("PostCode")
        End Get
        Set(ByVal Value As String)
            [Set]("PostCode", Value)
        End Set
    End Property

    Public Property RegisteredNumber() As String
        Get
            Return GetStr("RegisteredNumber")
        End Get
        Set(ByVal Value As String)
            [Set]("RegisteredNumber", Value)
        End Set
    End Property

    Public Property ScratchPad() As String
        Get
            Return GetStr("ScratchPad")
        End Get
        Set(ByVal Value As String)
            [Set]("ScratchPad", Value)
        End Set
    End Property

    ''' <summary>
    ''' Stored on the client's tblClientCreditCard row rather than on tblClient, so it shares that
    ''' detail row with the card fields further down. The getter and setter reach it through
    ''' GetDetail and SetDetail, with ClientID as the key column.
    ''' </summary>
    Public Property StateCode() As String
        Get
            Return GetDetail("tblClientCreditCard", "ClientID", "StateCode")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientCreditCard", "ClientID", "StateCode", Value)
        End Set
    End Property

    ''' <summary>
    ''' Kept in the CountryCode column of tblClientCreditCard, the same detail row as StateCode and
    ''' the card fields.
    ''' </summary>
    Public Property ISOCountryCode() As String
        Get
            Return GetDetail("tblClientCreditCard", "ClientID", "CountryCode")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientCreditCard", "ClientID", "CountryCode", Value)
        End Set
    End Property

    Public Property WithHoldingID() As String
        Get
            Return GetStr("WithholdingID")
        End Get
        Set(ByVal Value As String)
            [Set]("WithholdingID", Value)
        End Set
    End Property

    ''' <summary>
    ''' The untyped value from [Get] is converted implicitly to Integer on return. The Boolean and
    ''' Decimal properties below work the same way.
    ''' </summary>
    Public Property AffinityRate() As Integer
        Get
            Return [Get]("AffinityRate")
        End Get
        Set(ByVal Value As Integer)
            [Set]("AffinityRate", Value)
        End Set
    End Property

    Public Property Suspend() As Boolean
        Get
            Return [Get]("Suspend")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("Suspend", Value)
        End Set
    End Property

    Public Property Terminated() As Boolean
        Get
            Return [Get]("Terminated")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("Terminated", Value)
        End Set
    End Property

    Public Property TaxExempt() As Boolean
        Get
            Return [Get]("TaxExempt")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("TaxExempt", Value)
        End Set
    End Property

    Public Property ExcludeInterest() As Boolean
        Get
            Return [Get]("ExcludeInterest")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("ExcludeInterest", Value)
        End Set
    End Property

    Public Property LoyaltyCredit() As Decimal
        Get
            Return [Get]("LoyaltyCredit")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("LoyaltyCredit", Value)
        End Set
    End Property

    ''' <summary>
    ''' Read-only and taken from the LastUpdated column, not from a column named after the property.
    ''' </summary>
    Public ReadOnly Property DateLastModified() As Date
        Get
            Return [Get]("LastUpdated")
        End Get
    End Property

    ''' <summary>
    ''' First of the payment-option fields, all held in the client's tblClientPaymentOption row
    ''' found by ClientID. DebitDay, the two amounts, Notes, Activated and PaymentCode share that
    ''' row.
    ''' </summary>
    Public Property DebitDay() As Integer
        Get
            Return GetDetail("tblClientPaymentOption", "ClientID", "DebitDay")
        End Get
        Set(ByVal Value As Integer)
            SetDetail("tblClientPaymentOption", "ClientID", "DebitDay", Value)
        End Set
    End Property

    Public Property PayInvoiceAmount() As Decimal
        Get
            Return GetDetail("tblClientPaymentOption", "ClientID", "PayInvoiceAmt")
        End Get
        Set(ByVal Value As Decimal)
            SetDetail("tblClientPaymentOption", "ClientID", "PayInvoiceAmt", Value)
        End Set
    End Property

    Public Property ProposedAmount() As Decimal
        Get
            Return GetDetail("tblClientPaymentOption", "ClientID", "ProposedAmount")
        End Get
        Set(ByVal Value As Decimal)
            SetDetail("tblClientPaymentOption", "ClientID", "ProposedAmount", Value)
        End Set
    End Property

    Public Property PaymentNotes() As String
        Get
            Return GetDetail("tblClientPaymentOption", "ClientID", "Notes")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientPaymentOption", "ClientID", "Notes", Value)
        End Set
    End Property

    ''' <summary>
    ''' Maps to the Activated column. HasCurrentPaymentOption needs this flag to be true and
    ''' PaymentType to be found.
    ''' </summary>
    Public Property ActivatePaymentOption() As Boolean
        Get
            Return GetDetail("tblClientPaymentOption", "ClientID", "Activated")
        End Get
        Set(ByVal Value As Boolean)
            SetDetail("tblClientPaymentOption", "ClientID", "Activated", Value)
        End Set
    End Property

    ''' <summary>
    ''' The bank account fields live in tblClientBankAccount, in a detail row located by the
    ''' ClientID column.
    ''' </summary>
    Public Property AccountName() As String
        Get
            Return GetDetail("tblClientBankAccount", "ClientID", "AccountName")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientBankAccount", "ClientID", "AccountName", Value)
        End Set
    End Property

    Public Property BankAccountNo() As String
        Get
            Return GetDetail("tblClientBankAccount", "ClientID", "BankAccountNo")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientBankAccount", "ClientID", "BankAccountNo", Value)
        End Set
    End Property

    Public Property BankBSB() As String
        Get
            Return GetDetail("tblClientBankAccount", "ClientID", "BankBSB")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientBankAccount", "ClientID", "BankBSB", Value)
        End Set
    End Property

    Public Property BankName() As String
        Get
            Return GetDetail("tblClientBankAccount", "ClientID", "BankName")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientBankAccount", "ClientID", "BankName", Value)
        End Set
    End Property

    Public Property Guichet() As String
        Get
            Return GetDetail("tblClientBankAccount", "ClientID", "Guichet")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientBankAccount", "ClientID", "Guichet", Value)
        End Set
    End Property

    Public Property CardID() As String
        Get
            Return GetDetail("tblClientCreditCard", "ClientID", "CardID")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientCreditCard", "ClientID", "CardID", Value)
        End Set
    End Property

    ''' <summary>
    ''' If(..., String.Empty) turns a Nothing from GetDetail into an empty string, so callers can
    ''' test the result's Length without a null check. The setter writes the value unchanged.
    ''' </summary>
    Public Property CardNumber() As String
        Get
            Return CStr(If(GetDetail("tblClientCreditCard", "ClientID", "CardNumber"), String.Empty))
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientCreditCard", "ClientID", "CardNumber", Value)
        End Set
    End Property

    Public Property CreditCardHolder() As String
        Get
            Return GetDetail("tblClientCreditCard", "ClientID", "CardHolder")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientCreditCard", "ClientID", "CardHolder", Value)
        End Set
    End Property

    ''' <summary>
    ''' Same empty-string fallback as CardNumber. The expiry is read and written as text, not as a
    ''' Date.
    ''' </summary>
    Public Property CreditCardExpiryDate() As String
        Get
            Return CStr(If(GetDetail("tblClientCreditCard", "ClientID", "ExpiryDate"), String.Empty))
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientCreditCard", "ClientID", "ExpiryDate", Value)
        End Set
    End Property

    Public Property CCPostCode() As String
        Get
            Return GetDetail("tblClientCreditCard", "ClientID", "PostCode")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientCreditCard", "ClientID", "PostCode", Value)
        End Set
    End Property

    ''' <summary>
    ''' The guarantor and identity-document fields share the client's tblClientGuarantor row.
    ''' </summary>
    Public Property GuarantorName() As String
        Get
            Return GetDetail("tblClientGuarantor", "ClientID", "GuarantorName")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientGuarantor", "ClientID", "GuarantorName", Value)
        End Set
    End Property

    Public Property AltGuarantorName() As String
        Get
            Return GetDetail("tblClientGuarantor", "ClientID", "AltGuarantorName")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientGuarantor", "ClientID", "AltGuarantorName", Value)
        End Set
    End Property

    Public Property GuarantorAddress() As String
        Get
            Return GetDetail("tblClientGuarantor", "ClientID", "GuarantorAddress")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientGuarantor", "ClientID", "GuarantorAddress", Value)
        End Set
    End Property

    Public Property AltGuarantorAddress() As String
        Get
            Return GetDetail("tblClientGuarantor", "ClientID", "AltGuarantorAddress")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientGuarantor", "ClientID", "AltGuarantorAddress", Value)
        End Set
    End Property

    Public Property GuarantorContactNo() As String
        Get
            Return GetDetail("tblClientGuarantor", "ClientID", "GuarantorContactNo")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientGuarantor", "ClientID", "GuarantorContactNo", Value)
        End Set
    End Property

    ''' <summary>
    ''' The property is spelled Licence while the column is DriverLicenseNo; both are used as they
    ''' stand.
    ''' </summary>
    Public Property DriverLicenceNo() As String
        Get
            Return GetDetail("tblClientGuarantor", "ClientID", "DriverLicenseNo")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientGuarantor", "ClientID", "DriverLicenseNo", Value)
        End Set
    End Property

    ''' <summary>
    ''' Because of the fallback, a returned value equal to Today may mean that no DLIssueDate is
    ''' stored at all. PassportIssueDate below behaves the same.
    ''' </summary>
    Public Property DriverLicenceIssueDate() As Date
        Get
            Return If(GetDetail("tblClientGuarantor", "ClientID", "DLIssueDate"), Today) ' today when not recorded, as for enquiries
        End Get
        Set(ByVal Value As Date)
            SetDetail("tblClientGuarantor", "ClientID", "DLIssueDate", Value)
        End Set
    End Property

    Public Property DriverLicenceIssuePlace() As String
        Get
            Return GetDetail("tblClientGuarantor", "ClientID", "DLIssuePlace")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientGuarantor", "ClientID", "DLIssuePlace", Value)
        End Set
    End Property

    Public Property PassportNo() As String
        Get
            Return GetDetail("tblClientGuarantor", "ClientID", "PassportNo")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientGuarantor", "ClientID", "PassportNo", Value)
        End Set
    End Property

    Public Property PassportIssueDate() As Date
        Get
            Return If(GetDetail("tblClientGuarantor", "ClientID", "PPIssueDate"), Today) ' today when not recorded, as for enquiries
        End Get
        Set(ByVal Value As Date)
            SetDetail("tblClientGuarantor", "ClientID", "PPIssueDate", Value)
        End Set
    End Property

    Public Property PassportIssuePlace() As String
        Get
            Return GetDetail("tblClientGuarantor", "ClientID", "PPIssuePlace")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientGuarantor", "ClientID", "PPIssuePlace", Value)
        End Set
    End Property

    ''' <summary>
    ''' Resolves the stored ClientType value against tblClientType and returns Nothing when no type
    ''' row matches. The setter stores CInt(Value.ID), so passing Nothing raises a
    ''' NullReferenceException.
    ''' </summary>
    Public Property ClientType() As ClientType
        Get
            Dim r As DataRow = FirstRow("tblClientType", "ClientType=" & Q([Get]("ClientType")))
            If r Is Nothing Then Return Nothing
            Return New ClientType(r)
        End Get
        Set(ByVal Value As ClientType)
            [Set]("ClientType", CInt(Value.ID))
        End Set
    End Property

    ''' <summary>
    ''' Delegates the lookup of the stored DefaultLanguage value to OTIISSystem.GetLanguageByID. The
    ''' setter reads Value.LanguageID, so it needs a non-Nothing language.
    ''' </summary>
    Public Property DefaultLanguage() As Language
        Get
            Return OTIISSystem.GetLanguageByID([Get]("DefaultLanguage"))
        End Get
        Set(ByVal Value As Language)
            [Set]("DefaultLanguage", Value.LanguageID)
        End Set
    End Property

    ''' <summary>
    ''' Read-only. The DefaultSite code is resolved through OTIISSystem.GetSite, and this class has
    ''' no setter for it.
    ''' </summary>
    Public ReadOnly Property DefaultSite() As Site
        Get
            Return OTIISSystem.GetSite(GetStr("DefaultSite"))
        End Get
    End Property

    Public Property Department() As Department
        Get
            ' the client's department is kept in tblClientDepartment
            Dim r As DataRow = FirstRow("tblDepartment", "DepartmentCode=" & Q(GetDetail("tblClientDepartment", "ClientID", "DepartmentCode")))
            If r Is Nothing Then r = FirstRow("tblDepartment", "IsDefault=True") ' none chosen yet: the default one
            ' Nothing comes back only when the client's department code matches no row and no
            ' department is flagged IsDefault.
            If r Is Nothing Then Return Nothing
            Return New Department(r)
        End Get
        Set(ByVal Value As Department)
            ' Unlike the other detail setters, this one writes the column on the row returned by
            ' DetailRow (called with True) and then calls Stamp on that row, instead of going
            ' through SetDetail.
            Dim r As DataRow = DetailRow("tblClientDepartment", "ClientID", True)
            r("DepartmentCode") = Value.DepartmentCode
            Stamp(r)
        End Set
    End Property

    Public Property PaymentType() As PaymentType
        Get
            ' The client's PaymentCode comes from its tblClientPaymentOption row and is matched
            ' against tblPaymentType. No matching row gives Nothing, which also makes
            ' HasCurrentPaymentOption false.
            Dim r As DataRow = FirstRow("tblPaymentType", "PaymentCode=" & Q(GetDetail("tblClientPaymentOption", "ClientID", "PaymentCode")))
            If r Is Nothing Then Return Nothing
            Return New PaymentType(r)
        End Get
        Set(ByVal Value As PaymentType)
            SetDetail("tblClientPaymentOption", "ClientID", "PaymentCode", Value.PaymentCode)
        End Set
    End Property

    Public ReadOnly Property HasCurrentPaymentOption() As Boolean
        Get
            ' AndAlso reads the Activated flag only after a payment type row was found. For
            ' example, an activated option whose PaymentCode has no tblPaymentType row still
            ' yields False.
            Return PaymentType IsNot Nothing AndAlso ActivatePaymentOption
        End Get
    End Property

    Public Property CreditCardType() As CreditCardType
        Get
            ' The CardTypeID on the client's card row is looked up in tblCreditCard. The setter
            ' stores Value.CardTypeID back on the card row.
            Dim r As DataRow = FirstRow("tblCreditCard", "CardTypeID=" & Q(GetDetail("tblClientCreditCard", "ClientID", "CardTypeID")))
            If r Is Nothing Then Return Nothing
            Return New CreditCardType(r)
        End Get
        Set(ByVal Value As CreditCardType)
            SetDetail("tblClientCreditCard", "ClientID", "CardTypeID", Value.CardTypeID)
        End Set
    End Property

    ''' <summary>The company logo kept as an image file in the client's scratch folder (tblClient.CompanyLogo).</summary>
    Public Property CompanyLogo() As Image
        Get
            ' The column holds raw image bytes. A Nothing value gives no image; otherwise the
            ' bytes are wrapped in a MemoryStream and decoded by Image.FromStream.
            Dim bytes As Object = [Get]("CompanyLogo")
            If bytes Is Nothing Then Return Nothing
            Return Image.FromStream(New IO.MemoryStream(CType(bytes, Byte())))
        End Get
        Set(ByVal Value As Image)
            ' Setting Nothing clears the column. Any other image is re-encoded as PNG before
            ' storing, so the stored bytes are PNG whatever format the image came from.
            If Value Is Nothing Then
                [Set]("CompanyLogo", Nothing)
            Else
                ' ToArray copies the whole stream content, whatever the stream position is after
                ' Save.
                Dim ms As New IO.MemoryStream
                Value.Save(ms, Imaging.ImageFormat.Png)
                [Set]("CompanyLogo", ms.ToArray())
            End If
        End Set
    End Property

#Region "Travel"

    ''' <summary>The site the client is travelling to (tblClientOnTravel), Nothing when at home.</summary>
    Public Property TravellingSite() As Site
        Get
            ' A Nothing SiteID means the client is not travelling. Otherwise the id is converted
            ' to text and resolved through OTIISSystem.GetSite.
            Dim id As Object = GetDetail("tblClientOnTravel", "ClientID", "SiteID")
            If id Is Nothing Then Return Nothing
            Return OTIISSystem.GetSite(CStr(id))
        End Get
        Set(ByVal Value As Site)
            ' The setter reads Value.SiteID, so it cannot take Nothing. ResetTravellingSite is the
            ' member here that clears travel.
            SetDetail("tblClientOnTravel", "ClientID", "SiteID", Value.SiteID)
        End Set
    End Property

    Public ReadOnly Property OnTravel() As Boolean
        Get
            ' True whenever TravellingSite returns an object, and it repeats the full detail and
            ' site lookup on each read.
            Return TravellingSite IsNot Nothing
        End Get
    End Property

    Public Sub ResetTravellingSite()
        ' The row is fetched without the True argument Department passes. Delete marks an existing
        ' row for removal, or drops a row that was only added and never accepted, and with no row
        ' nothing happens.
        Dim r As DataRow = DetailRow("tblClientOnTravel", "ClientID")
        If r IsNot Nothing Then r.Delete()
    End Sub

#End Region

#Region "Addresses"

    ''' <summary>
    ''' AddressType codes stored in tblAddress. GetAddress finds one address per client per code,
    ''' and only code 1 is marked IsPrimary when an address is created.
    ''' </summary>
    Friend Const ADDRPRIMARY As Integer = 1
    Friend Const ADDRINVOICE As Integer = 2
    Friend Const ADDRMAILFORWARDING As Integer = 3
    Friend Const ADDRCREDITCARD As Integer = 4

    ''' <summary>The client's address of the type, made when missing if Create.</summary>
    Friend Function GetAddress(ByVal AddressType As Integer, ByVal Create As Boolean) As Address
        ' Only the first row of a type is used, so extra rows with the same AddressType for a
        ' client are never returned by this method.
        Dim r As DataRow = FirstRow("tblAddress", Filter() & " AND AddressType=" & AddressType)
        If r Is Nothing Then
            If Not Create Then Return Nothing
            ' The new row gets the next AddressNo within this client's addresses, from NextID over
            ' the client's filter, and an empty AddressLine1. It is then added to the table at
            ' once.
            r = NewRow("tblAddress")
            r("ClientID") = ClientID
            r("AddressType") = AddressType
            r("AddressNo") = NextID("tblAddress", "AddressNo", Filter())
            ' Example: GetAddress(ADDRINVOICE, True) on a client with no invoice address creates
            ' AddressType 2 with IsPrimary False. Only ADDRPRIMARY gives True.
            r("IsPrimary") = (AddressType = ADDRPRIMARY)
            r("AddressLine1") = String.Empty
            AddRow(r)
        End If
        Return New Address(r)
    End Function

    Public ReadOnly Property PrimaryAddress() As Address
        Get
            ' Passes Create False, so a client without a primary address gets Nothing here.
            ' AddPrimaryAddress is the public way in this class to create one.
            Return GetAddress(ADDRPRIMARY, False)
        End Get
    End Property

    Public ReadOnly Property InvoiceAddress() As Address
        Get
            ' Create is True, so just reading this property adds an empty invoice address row when
            ' the client has none. MailForwardingAddress below behaves the same.
            Return GetAddress(ADDRINVOICE, True)
        End Get
    End Property

    Public ReadOnly Property MailForwardingAddress() As Address
        Get
            Return GetAddress(ADDRMAILFORWARDING, True)
        End Get
    End Property

    Public Sub AddPrimaryAddress(ByVal AddressLine1 As String, ByVal AddressLine2 As String, ByVal AddressLine3 As String, ByVal AltAddressLine1 As String, ByVal AltAddressLine2 As String, ByVal AltAddressLine3 As String, ByVal PostCode As String)
        ' Gets or creates the primary address and overwrites its six line fields and PostCode.
        ' ContactName, Email and Fax on an existing address are left as they were.
        With GetAddress(ADDRPRIMARY, True)
            .AddressLine1 = AddressLine1
            .AddressLine2 = AddressLine2
            .AddressLine3 = AddressLine3
            .AltAddressLine1 = AltAddressLine1
            .AltAddressLine2 = AltAddressLine2
            .AltAddressLine3 = AltAddressLine3
            .PostCode = PostCode
        End With
    End Sub

#End Region

#Region "Contacts and sub-clients"

    ''' <summary>
    ''' Queried again on every call and sorted by ContactNo, so ContactCount and GetContact agree on
    ''' order only as long as no contact is added between the calls.
    ''' </summary>
    Private Function ContactRows() As DataRow()
        Return Rows("tblContact", Filter(), "ContactNo")
    End Function

    Public ReadOnly Property ContactCount() As Integer
        Get
            Return ContactRows().Length
        End Get
    End Property

    Public Function GetContact(ByVal Index As Integer) As Contact
        ' Index is zero-based into the rows sorted by ContactNo. An Index outside 0 to
        ' ContactCount - 1 raises IndexOutOfRangeException.
        Return New Contact(ContactRows()(Index))
    End Function

    ''' <summary>A new contact of the client, added to the DataSet by AddContact.</summary>
    Public Function GetNewContactObject() As Contact
        ' The row comes from NewRow but is not added here. It stays detached until AddContact,
        ' with its ContactNo taken from NextID over this client's contacts and PrimaryContact
        ' False.
        Dim r As DataRow = NewRow("tblContact")
        r("ClientID") = ClientID
        r("ContactNo") = NextID("tblContact", "ContactNo", Filter())
        r("PrimaryContact") = False
        Return New Contact(r)
    End Function

    ''' <summary>
    ''' Meant for an object from GetNewContactObject. It sets the primary flag when needed, adds a
    ''' detached row once and makes sure the contact has a tblVCLSContact row.
    ''' </summary>
    Public Sub AddContact(ByVal Contact As Contact)
        ' The first contact of a client without a primary one becomes primary (frmContact shows -YES-).
        If GetPrimaryContact() Is Nothing Then Contact._Row("PrimaryContact") = True
        ' Only a detached row is added, so passing a contact that is already in the table does not
        ' add it twice. The primary check above still runs for such a contact and can mark it
        ' primary.
        If Contact._Row.RowState = DataRowState.Detached Then AddRow(Contact._Row)
        ' each contact has its entry in the virtual contact list, which frmContact's OK writes and View Contact shows
        If Contact.MyVCLSContact Is Nothing Then
            ' The new virtual contact list row starts inactive with ContactPhotoVer 0 and carries
            ' the same ClientID and ContactNo as the contact.
            Dim v As DataRow = NewRow("tblVCLSContact")
            v("ClientID") = ClientID : v("ContactNo") = Contact._Row("ContactNo") : v("Active") = False : v("ContactPhotoVer") = 0
            AddRow(v)
        End If
    End Sub

    Public Function GetPrimaryContact() As Contact
        ' The PrimaryContact flag on tblContact is checked first. The tblClientPrimaryContact link
        ' row is used only when no contact carries the flag, to find the contact by its ContactNo.
        Dim r As DataRow = FirstRow("tblContact", Filter() & " AND PrimaryContact=True")
        If r Is Nothing Then
            Dim link As DataRow = FirstRow("tblClientPrimaryContact", Filter())
            If link IsNot Nothing Then r = FirstRow("tblContact", Filter() & " AND ContactNo=" & Q(link("ContactNo")))
        End If
        ' Nothing both when no link row exists and when the linked ContactNo has no tblContact
        ' row.
        If r Is Nothing Then Return Nothing
        Return New Contact(r)
    End Function

    ''' <summary>
    ''' Sorted by SubClientCode, the same order GetAllSubClients uses.
    ''' </summary>
    Private Function SubClientRows() As DataRow()
        Return Rows("tblSubClient", Filter(), "SubClientCode")
    End Function

    Public ReadOnly Property SubClientCount() As Integer
        Get
            Return SubClientRows().Length
        End Get
    End Property

    Public Function GetSubClient(ByVal SubClientCode As String) As SubClient
        ' Matches on this client's filter plus the code, so the same SubClientCode under another
        ' client is not returned. No match gives Nothing.
        Dim r As DataRow = FirstRow("tblSubClient", Filter() & " AND SubClientCode=" & Q(SubClientCode))
        If r Is Nothing Then Return Nothing
        Return New SubClient(r)
    End Function

    Public Function GetAllSubClients() As DataView
        ' Returns a DataView over tblSubClient, filtered to this client and sorted by
        ' SubClientCode, instead of wrapped SubClient objects.
        Return View("tblSubClient", Filter(), "SubClientCode")
    End Function

#End Region

End Class

''' <summary>A sub-client (a department or person billed under a client) (tblSubClient).</summary>
Partial Public Class SubClient
    Inherits OTIISObject

    ''' <summary>
    ''' Same pattern as Client: the public constructor takes the typed row, the Friend one any
    ''' DataRow, as Client.GetSubClient uses.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblSubClientRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property SubClientCode() As String
        Get
            Return GetStr("SubClientCode")
        End Get
        Set(ByVal Value As String)
            [Set]("SubClientCode", Value)
        End Set
    End Property

    Public Property SubClientName() As String
        Get
            Return GetStr("SubClientName")
        End Get
        Set(ByVal Value As String)
            [Set]("SubClientName", Value)
        End Set
    End Property
End Class

''' <summary>An address of a client (tblAddress): primary, invoice or mail forwarding.</summary>
Partial Public Class Address
    Inherits OTIISObject

    ''' <summary>
    ''' Only a Friend constructor exists, so outside code obtains Address objects through Client's
    ''' address members.
    ''' </summary>
    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property AddressLine1() As String
        Get
            Return GetStr("AddressLine1")
        End Get
        Set(ByVal Value As String)
            [Set]("AddressLine1", Value)
        End Set
    End Property

    Public Property AddressLine2() As String
        Get
            Return GetStr("AddressLine2")
        End Get
        Set(ByVal Value As String)
            [Set]("AddressLine2", Value)
        End Set
    End Property

    Public Property AddressLine3() As String
        Get
            Return GetStr("AddressLine3")
        End Get
        Set(ByVal Value As String)
            [Set]("AddressLine3", Value)
        End Set
    End Property

    Public Property AltAddressLine1() As String
        Get
            Return GetStr("AltAddressLine1")
        End Get
        Set(ByVal Value As String)
            [Set]("AltAddressLine1", Value)
        End Set
    End Property

    Public Property AltAddressLine2() As String
        Get
            Return GetStr("AltAddressLine2")
        End Get
        Set(ByVal Value As String)
            [Set]("AltAddressLine2", Value)
        End Set
    End Property

    Public Property AltAddressLine3() As String
        Get
            Return GetStr("AltAddressLine3")
        End Get
        Set(ByVal Value As String)
            [Set]("AltAddressLine3", Value)
        End Set
    End Property

    Public Property PostCode() As String
        Get
            Return GetStr("PostCode")
        End Get
        Set(ByVal Value As String)
            [Set]("PostCode", Value)
        End Set
    End Property

    Public Property ContactName() As String
        Get
            Return GetStr("ContactName")
        End Get
        Set(ByVal Value As String)
            [Set]("ContactName", Value)
        End Set
    End Property

    Public Property AltContactName() As String
        Get
            Return GetStr("AltContactName")
        End Get
        Set(ByVal Value As String)
            [Set]("AltContactName", Value)
        End Set
    End Property

    Public Property Email() As String
        Get
            Return GetStr("Email")
        End Get
        Set(ByVal Value As String)
            [Set]("Email", Value)
        End Set
    End Property

    Public Property Fax() As String
        Get
            Return GetStr("Fax")
        End Get
        Set(ByVal Value As String)
            [Set]("Fax", Value)
        End Set
    End Property
End Class

''' <summary>A contact person of a client (tblContact).</summary>
Partial Public Class Contact
    Inherits OTIISObject

    ''' <summary>
    ''' Public constructor for a typed tblContactRow. The Friend overload is what Client uses when
    ''' wrapping rows it found or created.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblContactRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' Read-only. Together with ClientID it forms the Key() filter for the ID-check and
    ''' payment-contact rows.
    ''' </summary>
    Public ReadOnly Property ContactNo() As Integer
        Get
            Return [Get]("ContactNo")
        End Get
    End Property

    Public Property Title() As String
        Get
            Return GetStr("Title")
        End Get
        Set(ByVal Value As String)
            [Set]("Title", Value)
        End Set
    End Property

    Public Property Firstname() As String
        Get
            Return GetStr("Firstname")
        End Get
        Set(ByVal Value As String)
            [Set]("Firstname", Value)
        End Set
    End Property

    Public Property Lastname() As String
        Get
            Return GetStr("Lastname")
        End Get
        Set(ByVal Value As String)
            [Set]("Lastname", Value)
        End Set
    End Property

    Public Property AltFirstName() As String
        Get
            Return GetStr("AltFirstname")
        End Get
        Set(ByVal Value As String)
            [Set]("AltFirstname", Value)
        End Set
    End Property

    Public Property AltLastName() As String
        Get
            Return GetStr("AltLastname")
        End Get
        Set(ByVal Value As String)
            [Set]("AltLastname", Value)
        End Set
    End Property

    Public Property PositionTitle() As String
        Get
            Return GetStr("PositionTitle")
        End Get
        Set(ByVal Value As String)
            [Set]("PositionTitle", Value)
        End Set
    End Property

    Public Property ContactPhone() As String
        Get
            Return GetStr("ContactPhone")
        End Get
        Set(ByVal Value As String)
            [Set]("ContactPhone", Value)
        End Set
    End Property

    Public Property ContactMobile() As String
        Get
            Return GetStr("ContactMobile")
        End Get
        Set(ByVal Value As String)
            [Set]("ContactMobile", Value)
        End Set
    End Property

    ''' <summary>
    ''' The property is Email but the column is ContactEmail. HasValidEmail tests this same value.
    ''' </summary>
    Public Property Email() As String
        Get
            Return GetStr("ContactEmail")
        End Get
        Set(ByVal Value As String)
            [Set]("ContactEmail", Value)
        End Set
    End Property

    Public Property Note() As String
        Get
            Return GetStr("Note")
        End Get
        Set(ByVal Value As String)
            [Set]("Note", Value)
        End Set
    End Property

    Public Property HottdeskID() As String
        Get
            Return GetStr("HottdeskID")
        End Get
        Set(ByVal Value As String)
            [Set]("HottdeskID", Value)
        End Set
    End Property

    Public Property UMS() As String
        Get
            Return GetStr("UMS")
        End Get
        Set(ByVal Value As String)
            [Set]("UMS", Value)
        End Set
    End Property

    ''' <summary>
    ''' GetPrimaryContact takes the first row with this flag set, so when several contacts of a
    ''' client are flagged only one of them is returned.
    ''' </summary>
    Public Property IsPrimaryContact() As Boolean
        Get
            Return [Get]("PrimaryContact")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("PrimaryContact", Value)
        End Set
    End Property

    Public ReadOnly Property Client() As Client
        Get
            ' Looks the owning client up again through Client.Find on each read, so it returns
            ' Nothing if no tblClient row has this ClientID.
            Return Client.Find([Get]("ClientID"))
        End Get
    End Property

    Public ReadOnly Property FullName() As String
        Get
            ' Example: Firstname "Ann" and an empty Lastname give "Ann " before Trim and "Ann"
            ' after it. Both empty give an empty string.
            Return (Firstname & " " & Lastname).Trim
        End Get
    End Property

    Public ReadOnly Property HasValidEmail() As Boolean
        Get
            ' The Length test runs first, and AndAlso skips the regular expression for an empty
            ' address, returning False.
            Return Email.Length > 0 AndAlso Text.RegularExpressions.Regex.IsMatch(Email, ValbeRel.TELTELIN_REGEX.REGEX_EMAIL)
        End Get
    End Property

    Private Function Key() As String
        ' Combines ClientID and ContactNo into one filter. IsIDChecked and IsPaymentContact use it
        ' to find this contact's row in their link tables.
        Return "ClientID=" & Q([Get]("ClientID")) & " AND ContactNo=" & Q([Get]("ContactNo"))
    End Function

    ''' <summary>The contact's identity has been checked (tblContactIDCheck).</summary>
    Public Property IsIDChecked() As Boolean
        Get
            ' True exactly when a tblContactIDCheck row exists for this contact; no column of that
            ' row is read.
            Return FirstRow("tblContactIDCheck", Key()) IsNot Nothing
        End Get
        Set(ByVal Value As Boolean)
            Dim r As DataRow = FirstRow("tblContactIDCheck", Key())
            ' Only the two state changes act. True with no row creates and stamps one, and False
            ' with a row deletes it; setting the current value again changes nothing.
            If Value AndAlso r Is Nothing Then
                r = NewRow("tblContactIDCheck")
                r("ClientID") = _Row("ClientID")
                r("ContactNo") = _Row("ContactNo")
                AddRow(r)
                ' Stamp runs after AddRow and only on the new ID-check row. The payment-contact
                ' rows below are not stamped.
                Stamp(r)
            ElseIf Not Value AndAlso r IsNot Nothing Then
                r.Delete()
            End If
        End Set
    End Property

    ''' <summary>The contact receives the payment reminders (tblClientPaymentContact).</summary>
    Public Property IsPaymentContact() As Boolean
        Get
            ' The presence of a tblClientPaymentContact row matching Key() is the whole flag.
            Return FirstRow("tblClientPaymentContact", Key()) IsNot Nothing
        End Get
        Set(ByVal Value As Boolean)
            Dim r As DataRow = FirstRow("tblClientPaymentContact", Key())
            ' Same create-or-delete logic as IsIDChecked but without the Stamp call, and repeating
            ' the current value does nothing.
            If Value AndAlso r Is Nothing Then
                r = NewRow("tblClientPaymentContact")
                r("ClientID") = _Row("ClientID")
                r("ContactNo") = _Row("ContactNo")
                AddRow(r)
            ElseIf Not Value AndAlso r IsNot Nothing Then
                r.Delete()
            End If
        End Set
    End Property
End Class
