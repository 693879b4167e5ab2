''' <summary>
''' Declares the integer codes used for document categories, document kinds, output formats,
''' parameter data types, request statuses and request types. Many members are second names for an
''' existing value, so both names compare equal and convert to the same integer. When a value has
''' more than one name, ToString and Enum.GetName may return any of them, so store and compare the
''' integer rather than the name text.
''' </summary>
Public Enum DocGenCategoryType
    Enquiry = 1
    Proposal = 2
    Lease = 3
    Invoice = 4
    InvoiceDetails = 5
    ReportBySiteAndPeriod = 6
    ReportBySiteAndDateRange = 7
    ReportBySite = 8
    ReportByActivityAndSiteAndDateRange = 9
    ReportByClientAndPeriodRange = 10
    ReportBySiteAndCurrentPeriod = 11
    InvoicePreview = 12
    InvoiceDetailPreview = 13
    ReportByUsernameAndDateRange = 14
    ReportByLanguageCode = 15
    ManagementReport9 = 16
    ReportByItem = 17
    ReportByCountryAndPeriod = 18
    InternetUsageReport = 19
    ReportByActivityAndSiteAndPeriod = 20
    ItemChargeReportbyDate = 21
    ItemChargeReportbyPeriod = 22
    ReportByClient = 23
    ReportByClientAndDate = 24
    ReportByClientAndPeriod = 25
    InternetUsageByVLAN = 26
    InternetUsageViewReport = 27
    InternetDailyUsageReport = 28
    InternetDailyUsageAllLocationReport = 29
    ReportByCountryAndDateRange = 30
    ReportBySiteAndCreditCard = 31
    ReportByClientAndCurrentPeriod = 32
    ReportByPeriodOnly = 33
    ReportBySiteAndPeriodRange = 34
    ReportBySiteAndUsername = 35
    ReportByCurrencyAndPeriod = 36
    ReportByCountryAndPeriodRangeAndItem = 37
    ReportByLocationOnly = 38
    ReportBySiteAndPeriodAndUsername = 39
    ReportByUsernameAndPeriod = 40
    ReportByCityAndPeriod = 41
    ReportByActivityAndClientAndPeriodRange = 42
    ReportByLocationAndVLANAndDateRange = 43
    ReportByCountryAndCurrency = 44
    ReportByCountry = 45
    ReportByCountryAndPeriodRange = 46
    NoParameters = 47
    ReportByCountryAndRanking = 48
    ReportByActivityGroup = 49
    ReportBySiteAndClientTypeAndPeriod = 50
    ReportBySiteAndFuturePeriod = 51
    ReportByCountryAndPeriodAndClientType = 52
    ReportByAllCountryAndPeriod = 53
    ReportByCountryAndCreditCardAndDateRange = 54
    ReportByDate = 55
    ''' <summary>
    ''' Values 56 and 57 have no member, so casting either to this enum still compiles but
    ''' Enum.IsDefined returns False for it.
    ''' </summary>
    ReportByCountryAndActivityAndItemAndPeriod = 58
    TenancyAgreementProposal = 59
    ReportByGlobalIDAndPeriodRange = 60
    ReportBySiteEnquiryStatusClientTypeAndDateRange = 61
    ReportByCountryEnquiryStatusClientTypeAndDateRange = 62
    ''' <summary>
    ''' Value 63 is skipped, so this member is 64 and not the next number in sequence.
    ''' </summary>
    ReportByGlobalIDPeriodAndCurrency = 64
    ReportBySiteAndDate = 65
    ReportByCountryAndDate = 66
    ReportBySiteAndClientTypeAndStatusAndDateAndAssignTo = 67
    ReportByProspect = 68
    ' Names the client reads for the categories above.
    AgreementTerminationLetter = TenancyAgreementProposal
    ''' <summary>
    ''' Every name from here down to ReportVOAgreement reuses an earlier value, for example
    ''' InvoiceBatch = InvoiceDetails = 5, so a Select Case branch written for one name also catches
    ''' the other.
    ''' </summary>
    InvoiceBatch = InvoiceDetails
    InvoiceBatchPreview = InvoiceDetailPreview
    ReportByActivity = ReportByActivityGroup
    ReportByCurrency = ReportByCurrencyAndPeriod
    ReportByLanguage = ReportByLanguageCode
    ReportByLocation = ReportByLocationOnly
    ReportByPeriod = ReportByPeriodOnly
    ReportBySiteAndClientType = ReportBySiteAndClientTypeAndPeriod
    ReportBySiteAndPeriodCode = ReportBySiteAndPeriod
    ReportBySiteAndFuturePeriodCode = ReportBySiteAndFuturePeriod
    ReportBySiteAndDateRangeAndUsername = ReportBySiteAndUsername
    ReportBySiteAndOpenPeriod = ReportBySiteAndCurrentPeriod
    ReportBySiteAndDateRangeAndClientTypeAndEnquriryStatus = ReportBySiteEnquiryStatusClientTypeAndDateRange
    ReportBySiteAndDateAndClientTypeAndEnquriryStatusAndAssignTo = ReportBySiteAndClientTypeAndStatusAndDateAndAssignTo
    ReportByCountryAndPeriodCode = ReportByCountryAndPeriod
    ReportByCountryAndPeriodRangeAndItemCharge = ReportByCountryAndPeriodRangeAndItem
    ReportByCountryAndActivityItemAndPeriod = ReportByCountryAndActivityAndItemAndPeriod
    ReportByCountryAndDateRangeAndClientTypeAndEnquriryStatus = ReportByCountryEnquiryStatusClientTypeAndDateRange
    ReportByCountryAndDateAndAssignTo = ReportByCountryAndDate
    ReportByClientOnly = ReportByClient
    ReportByClientAndDateRange = ReportByClientAndDate
    InvoiceReportByClientAndOpenPeriod = ReportByClientAndCurrentPeriod
    ReportByCurrentUserAndDateRange = ReportByUsernameAndDateRange
    ReportByCurrentUserAndOpenPeriod = ReportByUsernameAndPeriod
    ReportByItemAndDateRange = ItemChargeReportbyDate
    ReportByItemAndPeriod = ItemChargeReportbyPeriod
    ''' <summary>
    ''' Takes the value 42 of ReportByActivityAndClientAndPeriodRange, not the value of either
    ''' item-charge member above it.
    ''' </summary>
    ReportByItemAndPeriodRange = ReportByActivityAndClientAndPeriodRange
    ReportByInternetSummaryBillingPeriod = InternetUsageReport
    ReportByLocationAndBillingPeriod = InternetUsageViewReport
    ReportByInternetUsageDetail = InternetUsageByVLAN
    ReportByInternetDailyUsage = InternetDailyUsageReport
    ReportByInternetDailyUsageAllLocation = InternetDailyUsageAllLocationReport
    ReportByVlanAndLocationAndDateRange = ReportByLocationAndVLANAndDateRange
    ReportVOAgreement = ReportByProspect
    ' Categories with no number above.
    ContractDocument = 69
    ''' <summary>
    ''' ContractDocument and the four names below continue from 69, right after ReportByProspect =
    ''' 68, so none of them clashes with an earlier value; 74 is the next unused number.
    ''' </summary>
    EventDocument = 70
    ExpatMovementDocument = 71
    InvoiceReportBySiteAndOpenPeriod = 72
    ReportByActivityItem = 73
End Enum

''' <summary>
''' Only two kinds exist, 1 and 2, and DocGenDocumentType reuses them under other names.
''' </summary>
Public Enum DocGenDocType
    Document = 1
    Report = 2
End Enum

''' <summary>
''' The name DocGenSystem filters templates by: a letter is a document.
''' </summary>
Public Enum DocGenDocumentType
    ''' <summary>
    ''' Taking the values from DocGenDocType keeps the two enums numerically in step: Letter is 1
    ''' and Report is 2, so converting through the integer maps Letter to Document.
    ''' </summary>
    Letter = DocGenDocType.Document
    Report = DocGenDocType.Report
End Enum

''' <summary>
''' The format codes 3, 4, 5 and 13 all lie below bit 7, so Sync = 128 can be combined with any of
''' them without a clash: pdf Or Sync gives 133, and 133 And Not Sync gives back 5.
''' </summary>
Public Enum DocGenExtensionType
    pdf = 5
    xls = 4
    doc = 3
    ''' <summary>
    ''' WORD is a second name for doc and also has the value 3.
    ''' </summary>
    WORD = doc
    xml = 13
    ' Flag added to a format for a synchronous request.
    Sync = 128
End Enum

''' <summary>
''' The codes are not contiguous (2, 4, 5, 8, 22), so they cannot serve as indexes into an array of
''' types.
''' </summary>
Public Enum DocGenParamDBType
    DocGenBoolean = 2
    DocGenDateTime = 4
    DocGenDecimal = 5
    DocGenInteger = 8
    DocGenString = 22
End Enum

''' <summary>
''' Only two statuses are named; any other integer cast to this type compiles but matches neither
''' member.
''' </summary>
Public Enum DocGenRequestStatus
    Pending = 5
    Completed = 6
End Enum

Public Enum DocGenRequestType
    Client = 1
    Enquiry = 2
    Site = 3
    Report = 4
    ''' <summary>
    ''' AutoOnly, EnquiryBook and SiteDocument are aliases carrying the values 1, 2 and 3 of Client,
    ''' Enquiry and Site.
    ''' </summary>
    AutoOnly = Client
    EnquiryBook = Enquiry
    SiteDocument = Site
End Enum
