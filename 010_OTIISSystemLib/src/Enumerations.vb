' The codes of the lookup tables (tblItemType, tblChargeType, tblClientType, ...) as the client
' names them. Names that callers use for the same code share its value.

Public Enum OTIISItemType
    ''' <summary>
    ''' Each name on a line stands for the same stored code, so comparing a value with any of them
    ''' gives the same result. When ToString or Enum.GetName is given a shared code, .NET does not
    ''' say which of its names it returns, so no code should rely on the name that comes back.
    ''' </summary>
    Suite = 1 : SuiteRent = 1 : RentItem = 1 : RentalItem = 1
    Extension = 2 : ExtensionItem = 2 : Phone = 2 : PhoneLine = 2 : PhonesAndFax = 2
    VLAN = 3 : Internet = 3
    VirtualOffice = 4 : Virtual = 4 : VirtualItem = 4 : VOItem = 4
    Deposit = 5 : DepositItem = 5 : SecurityDepoist = 5 : Suite_Deposit = 5
    ''' <summary>
    ''' OneOff here is item code 6, while OTIISChargeType.OneOff is 2, so the enum name must always
    ''' be written with it.
    ''' </summary>
    OneOff = 6 : Miscellaneous = 6
    OutGoing = 7 : OTIISOutgoing = 7
    SmartOffice = 8
    BizLite = 9
    VPN = 10 : OTIISIPVPNAccess = 10
    OTIISIPAccess = 11
    InterceptNo = 12
    CourierCharge = 13
    SERVICECHARGE = 14
    LoyaltyProduct = 15 : LoyaltyCreditProduct = 15
    DedicatedDeskItem = 16
    FOOD = 17
    Session = 18
    Card = 19
    SmartServeOfficeSolution = 20
    SmartOfficeDataConnection = 21
    SmartOfficePOTSConnection = 22
    SmartOfficeOtherItems = 23
    SmartOfficeSubscriptionItems = 24
    VirtualOfficeCoworking = 25
End Enum

Public Enum OTIISChargeType
    Recurring = 1 : OTIISRecurring = 1
    ''' <summary>
    ''' Single is a Visual Basic keyword, so it needs brackets to be used as a member name. All six
    ''' names here store 2.
    ''' </summary>
    OneOff = 2 : Onetime = 2 : [Single] = 2 : Individual = 2 : OTIISTransaction = 2 : Charge = 2
    ''' <summary>
    ''' Consumable and Consumption are the same charge type as ChargeByUnit, not separate types.
    ''' </summary>
    ChargeByUnit = 3 : CHARGE_BY_UNIT = 3 : Consumable = 3 : Consumption = 3
End Enum

Public Enum OTIISChargeUnit
    Daily = 1
    Weekly = 2
    Monthly = 3
End Enum

Public Enum OTIISClientType
    ''' <summary>
    ''' This enum has no member for 4 or 11. A stored 4 still casts to OTIISClientType, but
    ''' Enum.IsDefined returns False for it and ToString gives "4".
    ''' </summary>
    Normal = 1 : Client = 1 : ClientClient = 1 : Normal_Lease = 1 : Normal_Office = 1 : Office = 1 : eStandardOffices = 1
    ' the client set-up wizard names the client who leases a suite SmartOffice and Floor too
    SmartOffice = 1 : Floor = 1
    Virtual = 2 : VirtualClient = 2 : ClientWithVirtualOffice = 2
    ''' <summary>
    ''' Hottdesk is spelled this way, and callers must use this spelling.
    ''' </summary>
    Hottdesk = 3
    Reseller = 5 : ClientReseller = 5
    ClientInHouse = 6
    Corporate = 7
    RegionalOffice = 8
    ConferenceClient = 9
    External = 10
    Normal_NoApplication = 12
End Enum

Public Enum OTIISPeriodStatus
    Updatable = 1
    osOpen = 2
    osClosing = 3
    osClosed = 4
End Enum

Public Enum OTIISJournalType
    ''' <summary>
    ''' CreditNote is 1 here but 6 in OTIISTransactionType, so a value from one enum must not be
    ''' cast to the other.
    ''' </summary>
    CreditNote = 1
    SecurityDepositTransfer = 2
End Enum

Public Enum OTIISPaymentMethod
    CreditCard = 1 : Credit = 1
    PDS = 2
    VisaON = 3
End Enum

Public Enum OTIISTransactionType
    Task = 1 : TaskRecord = 1
    RecurringCharge = 2
    CallDetailRecord = 3
    InternetUsage = 4
    CourierTransaction = 5
    CreditNote = 6 : Credit = 6
End Enum

Public Enum OTIISExternalTransType
    ''' <summary>
    ''' Call is a keyword, so it needs brackets. Internet is 2 here but 3 in OTIISItemType.
    ''' </summary>
    CallBilling = 1 : [Call] = 1
    InternetBilling = 2 : Internet = 2
End Enum

Public Enum OTIISNetBillingType
    Fixed = 1
    Voluntary = 2
    CallBilling = 3
    IPCamaraBilling = 4
End Enum

Public Enum OTIISLanguage
    ENG = 1 : English = 1 ' ToString gives the language code (frmSelectProposedTenancy matches templates by it)
End Enum

Public Enum OTIISContactMethodType
    Email = 1
End Enum

''' <summary>Card type IDs; a class of constants so that importing it brings AMEX/DINERS but not Enum.Format.</summary>
Public NotInheritable Class OTIISCreditCardType
    ''' <summary>
    ''' These are Integer constants, not enum members. A Select Case on the stored ID matches either
    ''' name of a pair.
    ''' </summary>
    Public Const AmericanExpress As Integer = 1, AMEX As Integer = 1
    Public Const DinersClub As Integer = 2, DINERS As Integer = 2
End Class

Public Enum OTIISExpiryDateFormat
    dtMMYY = 1
    dtMMYY_NoDash = 2
    dtYYMM = 3
    dtYYMM_NoDash = 4
End Enum

Public Enum OTIISEnquiryType
    SERVICED_OFFICE = 1
    VIRTUAL_OFFICE = 2
End Enum

Public Enum OTIISEnquiryStatus
    Submitted = 1
End Enum

Public Enum OTIISPackageStatus
    ''' <summary>
    ''' Inactive is 0, the default value, so a package status that was never set reads as Inactive.
    ''' </summary>
    Inactive = 0
    Active = 1
End Enum

Public Enum OTIISProposalItemType
    ExecutiveDesk = 1
    ExecutiveChair = 2
    VisitorChairs = 3
    FilingCabinet = 4
    HotDeskStorage = 5
    PhoneConnection = 6
    SmartOffice = 7
End Enum

Public Enum OTIISRecurringType
    RecurringAllocation = 1
    ExtensionAllocation = 2
    VirtualOfficeAllocation = 3
    HotDeskClientPackage = 4
    SmartOfficeClientPackage = 5
End Enum

Public Enum OTIISResourceStatus
    Inactive = 1 : Unavailable = 1 : Offline = 1
    ''' <summary>
    ''' Active is 0, so a resource status that was never set reads as Active. Deleted is declared
    ''' after NEW_, but each member's value is explicit, so the order of the lines does not change
    ''' any value.
    ''' </summary>
    Active = 0 : Available = 0 : Bookable = 0 : READY = 0
    NEW_ = 3
    Deleted = 2
End Enum

Public Enum OTIISResourceType
    SecretaryService = 1 : SECRETARIALSERVICES = 1
End Enum

Public Enum OTIISSetUpFeeType
    VirtualOfficeSetUpFee = 1
    CoworkingSetUpFee = 2
    SFSuiteOff = 3
    MeetingRoom = 4
    SecretaryService = 5
End Enum

Public Enum OTIISSiteReportType
    Company = 1
    Franchise = 2
End Enum

Public Enum OTIISSiteType
    VirtualOffice = 2
    ChineseMedicinesCentre = 3
    Physio = 4
End Enum

Public Enum OTIISMode
    AddAddress = 1
    EditClient = 2
End Enum

Public Enum OTIISOfficeSetupWizardMode
    ' the office client wizard's index into its page lists (0: with the suite page, 1: without)
    ProspectOnly = 0
    WithoutTenancy = 1
End Enum

Public Enum OutStandingType
    ''' <summary>
    ''' Current is 0, the default. Later buckets rise by one, so Days60 (2) compares greater than
    ''' Days30 (1).
    ''' </summary>
    Current = 0
    Days30 = 1 : Within30days = 1 : eDays30 = 1
    Days60 = 2 : Within60days = 2 : eDays60 = 2
    Day90over = 3 : Over90days = 3 : eDays90 = 3
End Enum

Public Enum TaskTimerStatus
    Active = 1
    Paused = 2
    Finished = 3
End Enum

Public Enum CreditCardPaymentResultType
    Approved = 1 : Success = 1 : PaymentTransactionSuccessful = 1
    Declined = 2 : PaymentTransationDeclined = 2
    ''' <summary>
    ''' Error is a keyword, so it is bracketed.
    ''' </summary>
    Failed = 3 : [Error] = 3 : PaymentTransationFailed = 3
    Unknown = 4
    Submitted = 5
    UnProcessed = 6
    Rejected = 7 : PaymentTransationRejected = 7
End Enum

Public Enum CreditCardPaymentTransactionType
    Sale = 1
    Batch = 2
    CurrentClient = 3
    NewClient = 4
    ''' <summary>
    ''' Authorisation is the only type here with a comment saying it carries no amount.
    ''' </summary>
    Authorisation = 5 'a card registered for a token profile, no amount
End Enum

Public Enum GuarantorDocumentType
    Passport = 1
    DrivingLicence = 2
End Enum
