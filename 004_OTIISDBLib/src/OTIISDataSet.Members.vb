' Members of OTIISDataSet that no other piece holds, in the generated style: the DataSet's table
' properties, Clone, InitVars() and SchemaChanged, most of the row-change delegates, the event classes
' of its tables, and the rest of their DataTables and rows.

Partial Public Class OTIISDataSet
    Public ReadOnly Property tblAccountPeriod() As tblAccountPeriodDataTable
        Get
            Return Me.tabletblAccountPeriod
        End Get
    End Property
    Public ReadOnly Property tblActiveExtension() As tblActiveExtensionDataTable
        Get
            Return Me.tabletblActiveExtension
        End Get
    End Property
    Public ReadOnly Property tblActiveSuite() As tblActiveSuiteDataTable
        Get
            Return Me.tabletblActiveSuite
        End Get
    End Property
    Public ReadOnly Property tblActiveVLAN() As tblActiveVLANDataTable
        Get
            Return Me.tabletblActiveVLAN
        End Get
    End Property
    Public ReadOnly Property tblActivityGroup() As tblActivityGroupDataTable
        Get
            Return Me.tabletblActivityGroup
        End Get
    End Property
    Public ReadOnly Property tblAddress() As tblAddressDataTable
        Get
            Return Me.tabletblAddress
        End Get
    End Property
    Public ReadOnly Property tblAffinityRate() As tblAffinityRateDataTable
        Get
            Return Me.tabletblAffinityRate
        End Get
    End Property
    Public ReadOnly Property tblAvailableItem() As tblAvailableItemDataTable
        Get
            Return Me.tabletblAvailableItem
        End Get
    End Property
    Public ReadOnly Property tblBillingPeriod() As tblBillingPeriodDataTable
        Get
            Return Me.tabletblBillingPeriod
        End Get
    End Property
    Public ReadOnly Property tblBookingAfterHourRule() As tblBookingAfterHourRuleDataTable
        Get
            Return Me.tabletblBookingAfterHourRule
        End Get
    End Property
    Public ReadOnly Property tblBookingHolidayRule() As tblBookingHolidayRuleDataTable
        Get
            Return Me.tabletblBookingHolidayRule
        End Get
    End Property
    Public ReadOnly Property tblBookingItemAvailable() As tblBookingItemAvailableDataTable
        Get
            Return Me.tabletblBookingItemAvailable
        End Get
    End Property
    Public ReadOnly Property tblBookingItemMaster() As tblBookingItemMasterDataTable
        Get
            Return Me.tabletblBookingItemMaster
        End Get
    End Property
    Public ReadOnly Property tblBookingItemSummary() As tblBookingItemSummaryDataTable
        Get
            Return Me.tabletblBookingItemSummary
        End Get
    End Property
    Public ReadOnly Property tblBookingSummary() As tblBookingSummaryDataTable
        Get
            Return Me.tabletblBookingSummary
        End Get
    End Property
    Public ReadOnly Property tblBookingWeeklyRule() As tblBookingWeeklyRuleDataTable
        Get
            Return Me.tabletblBookingWeeklyRule
        End Get
    End Property
    Public ReadOnly Property tblCBSBillCode() As tblCBSBillCodeDataTable
        Get
            Return Me.tabletblCBSBillCode
        End Get
    End Property
    Public ReadOnly Property tblCBSClient() As tblCBSClientDataTable
        Get
            Return Me.tabletblCBSClient
        End Get
    End Property
    Public ReadOnly Property tblCBSTeamAllocation() As tblCBSTeamAllocationDataTable
        Get
            Return Me.tabletblCBSTeamAllocation
        End Get
    End Property
    Public ReadOnly Property tblCBSTeamMaster() As tblCBSTeamMasterDataTable
        Get
            Return Me.tabletblCBSTeamMaster
        End Get
    End Property
    Public ReadOnly Property tblCBSVariationData() As tblCBSVariationDataDataTable
        Get
            Return Me.tabletblCBSVariationData
        End Get
    End Property
    Public ReadOnly Property tblCallBillingTransaction() As tblCallBillingTransactionDataTable
        Get
            Return Me.tabletblCallBillingTransaction
        End Get
    End Property
    Public ReadOnly Property tblChargeType() As tblChargeTypeDataTable
        Get
            Return Me.tabletblChargeType
        End Get
    End Property
    Public ReadOnly Property tblChargeUnit() As tblChargeUnitDataTable
        Get
            Return Me.tabletblChargeUnit
        End Get
    End Property
    Public ReadOnly Property tblCity() As tblCityDataTable
        Get
            Return Me.tabletblCity
        End Get
    End Property
    Public ReadOnly Property tblClient() As tblClientDataTable
        Get
            Return Me.tabletblClient
        End Get
    End Property
    Public ReadOnly Property tblClientBadDebt() As tblClientBadDebtDataTable
        Get
            Return Me.tabletblClientBadDebt
        End Get
    End Property
    Public ReadOnly Property tblClientBankAccount() As tblClientBankAccountDataTable
        Get
            Return Me.tabletblClientBankAccount
        End Get
    End Property
    Public ReadOnly Property tblClientBenefit() As tblClientBenefitDataTable
        Get
            Return Me.tabletblClientBenefit
        End Get
    End Property
    Public ReadOnly Property tblClientCredential() As tblClientCredentialDataTable
        Get
            Return Me.tabletblClientCredential
        End Get
    End Property
    Public ReadOnly Property tblClientCreditCard() As tblClientCreditCardDataTable
        Get
            Return Me.tabletblClientCreditCard
        End Get
    End Property
    Public ReadOnly Property tblClientCreditCardToken() As tblClientCreditCardTokenDataTable
        Get
            Return Me.tabletblClientCreditCardToken
        End Get
    End Property
    Public ReadOnly Property tblClientDepartment() As tblClientDepartmentDataTable
        Get
            Return Me.tabletblClientDepartment
        End Get
    End Property
    Public ReadOnly Property tblClientGuarantor() As tblClientGuarantorDataTable
        Get
            Return Me.tabletblClientGuarantor
        End Get
    End Property
    Public ReadOnly Property tblClientInvoiceInfo() As tblClientInvoiceInfoDataTable
        Get
            Return Me.tabletblClientInvoiceInfo
        End Get
    End Property
    Public ReadOnly Property tblClientOnTravel() As tblClientOnTravelDataTable
        Get
            Return Me.tabletblClientOnTravel
        End Get
    End Property
    Public ReadOnly Property tblClientPaymentContact() As tblClientPaymentContactDataTable
        Get
            Return Me.tabletblClientPaymentContact
        End Get
    End Property
    Public ReadOnly Property tblClientPaymentOption() As tblClientPaymentOptionDataTable
        Get
            Return Me.tabletblClientPaymentOption
        End Get
    End Property
    Public ReadOnly Property tblClientPrimaryContact() As tblClientPrimaryContactDataTable
        Get
            Return Me.tabletblClientPrimaryContact
        End Get
    End Property
    Public ReadOnly Property tblClientTaxNumber() As tblClientTaxNumberDataTable
        Get
            Return Me.tabletblClientTaxNumber
        End Get
    End Property
    Public ReadOnly Property tblClientType() As tblClientTypeDataTable
        Get
            Return Me.tabletblClientType
        End Get
    End Property
    Public ReadOnly Property tblClientWorkstationPackagesEnrollment() As tblClientWorkstationPackagesEnrollmentDataTable
        Get
            Return Me.tabletblClientWorkstationPackagesEnrollment
        End Get
    End Property
    Public ReadOnly Property tblClosedCallBillingTransaction() As tblClosedCallBillingTransactionDataTable
        Get
            Return Me.tabletblClosedCallBillingTransaction
        End Get
    End Property
    Public ReadOnly Property tblClosedCreditNote() As tblClosedCreditNoteDataTable
        Get
            Return Me.tabletblClosedCreditNote
        End Get
    End Property
    Public ReadOnly Property tblClosedCreditNoteAllocation() As tblClosedCreditNoteAllocationDataTable
        Get
            Return Me.tabletblClosedCreditNoteAllocation
        End Get
    End Property
    Public ReadOnly Property tblClosedDepositBilled() As tblClosedDepositBilledDataTable
        Get
            Return Me.tabletblClosedDepositBilled
        End Get
    End Property
    Public ReadOnly Property tblClosedDepositJournal() As tblClosedDepositJournalDataTable
        Get
            Return Me.tabletblClosedDepositJournal
        End Get
    End Property
    Public ReadOnly Property tblClosedDepositReceipt() As tblClosedDepositReceiptDataTable
        Get
            Return Me.tabletblClosedDepositReceipt
        End Get
    End Property
    Public ReadOnly Property tblClosedExtensionAllocation() As tblClosedExtensionAllocationDataTable
        Get
            Return Me.tabletblClosedExtensionAllocation
        End Get
    End Property
    Public ReadOnly Property tblClosedExternalTransaction() As tblClosedExternalTransactionDataTable
        Get
            Return Me.tabletblClosedExternalTransaction
        End Get
    End Property
    Public ReadOnly Property tblClosedJournal() As tblClosedJournalDataTable
        Get
            Return Me.tabletblClosedJournal
        End Get
    End Property
    Public ReadOnly Property tblClosedJournalAllocation() As tblClosedJournalAllocationDataTable
        Get
            Return Me.tabletblClosedJournalAllocation
        End Get
    End Property
    Public ReadOnly Property tblClosedLease() As tblClosedLeaseDataTable
        Get
            Return Me.tabletblClosedLease
        End Get
    End Property
    Public ReadOnly Property tblClosedReceipt() As tblClosedReceiptDataTable
        Get
            Return Me.tabletblClosedReceipt
        End Get
    End Property
    Public ReadOnly Property tblClosedReceiptAllocation() As tblClosedReceiptAllocationDataTable
        Get
            Return Me.tabletblClosedReceiptAllocation
        End Get
    End Property
    Public ReadOnly Property tblClosedRecurringCharge() As tblClosedRecurringChargeDataTable
        Get
            Return Me.tabletblClosedRecurringCharge
        End Get
    End Property
    Public ReadOnly Property tblClosedTaskRecord() As tblClosedTaskRecordDataTable
        Get
            Return Me.tabletblClosedTaskRecord
        End Get
    End Property
    Public ReadOnly Property tblClosedTaxTransaction() As tblClosedTaxTransactionDataTable
        Get
            Return Me.tabletblClosedTaxTransaction
        End Get
    End Property
    Public ReadOnly Property tblClosedTransaction() As tblClosedTransactionDataTable
        Get
            Return Me.tabletblClosedTransaction
        End Get
    End Property
    Public ReadOnly Property tblComments() As tblCommentsDataTable
        Get
            Return Me.tabletblComments
        End Get
    End Property
    Public ReadOnly Property tblCommentsOutstanding() As tblCommentsOutstandingDataTable
        Get
            Return Me.tabletblCommentsOutstanding
        End Get
    End Property
    Public ReadOnly Property tblCommentsOutstandingSnr() As tblCommentsOutstandingSnrDataTable
        Get
            Return Me.tabletblCommentsOutstandingSnr
        End Get
    End Property
    Public ReadOnly Property tblCommentsSnr() As tblCommentsSnrDataTable
        Get
            Return Me.tabletblCommentsSnr
        End Get
    End Property
    Public ReadOnly Property tblCommentsVariation() As tblCommentsVariationDataTable
        Get
            Return Me.tabletblCommentsVariation
        End Get
    End Property
    Public ReadOnly Property tblCommentsVariationSnr() As tblCommentsVariationSnrDataTable
        Get
            Return Me.tabletblCommentsVariationSnr
        End Get
    End Property
    Public ReadOnly Property tblCompany() As tblCompanyDataTable
        Get
            Return Me.tabletblCompany
        End Get
    End Property
    Public ReadOnly Property tblContact() As tblContactDataTable
        Get
            Return Me.tabletblContact
        End Get
    End Property
    Public ReadOnly Property tblContactIDCheck() As tblContactIDCheckDataTable
        Get
            Return Me.tabletblContactIDCheck
        End Get
    End Property
    Public ReadOnly Property tblCountry() As tblCountryDataTable
        Get
            Return Me.tabletblCountry
        End Get
    End Property
    Public ReadOnly Property tblCourier() As tblCourierDataTable
        Get
            Return Me.tabletblCourier
        End Get
    End Property
    Public ReadOnly Property tblCourierPrice() As tblCourierPriceDataTable
        Get
            Return Me.tabletblCourierPrice
        End Get
    End Property
    Public ReadOnly Property tblCourierWeight() As tblCourierWeightDataTable
        Get
            Return Me.tabletblCourierWeight
        End Get
    End Property
    Public ReadOnly Property tblCourierZone() As tblCourierZoneDataTable
        Get
            Return Me.tabletblCourierZone
        End Get
    End Property
    Public ReadOnly Property tblCreditCard() As tblCreditCardDataTable
        Get
            Return Me.tabletblCreditCard
        End Get
    End Property
    Public ReadOnly Property tblCreditNote() As tblCreditNoteDataTable
        Get
            Return Me.tabletblCreditNote
        End Get
    End Property
    Public ReadOnly Property tblCreditNoteAllocation() As tblCreditNoteAllocationDataTable
        Get
            Return Me.tabletblCreditNoteAllocation
        End Get
    End Property
    Public ReadOnly Property tblCreditNoteJournal() As tblCreditNoteJournalDataTable
        Get
            Return Me.tabletblCreditNoteJournal
        End Get
    End Property
    Public ReadOnly Property tblCurrency() As tblCurrencyDataTable
        Get
            Return Me.tabletblCurrency
        End Get
    End Property
    Public ReadOnly Property tblCurrentTransaction() As tblCurrentTransactionDataTable
        Get
            Return Me.tabletblCurrentTransaction
        End Get
    End Property
    Public ReadOnly Property tblDTManualItem() As tblDTManualItemDataTable
        Get
            Return Me.tabletblDTManualItem
        End Get
    End Property
    Public ReadOnly Property tblDTManualItemMaster() As tblDTManualItemMasterDataTable
        Get
            Return Me.tabletblDTManualItemMaster
        End Get
    End Property
    Public ReadOnly Property tblDeliveryMethod() As tblDeliveryMethodDataTable
        Get
            Return Me.tabletblDeliveryMethod
        End Get
    End Property
    Public ReadOnly Property tblDeliveryOption() As tblDeliveryOptionDataTable
        Get
            Return Me.tabletblDeliveryOption
        End Get
    End Property
    Public ReadOnly Property tblDepartment() As tblDepartmentDataTable
        Get
            Return Me.tabletblDepartment
        End Get
    End Property
    Public ReadOnly Property tblDepositBilled() As tblDepositBilledDataTable
        Get
            Return Me.tabletblDepositBilled
        End Get
    End Property
    Public ReadOnly Property tblDepositJournal() As tblDepositJournalDataTable
        Get
            Return Me.tabletblDepositJournal
        End Get
    End Property
    Public ReadOnly Property tblDepositReceipt() As tblDepositReceiptDataTable
        Get
            Return Me.tabletblDepositReceipt
        End Get
    End Property
    Public ReadOnly Property tblDepositRefunded() As tblDepositRefundedDataTable
        Get
            Return Me.tabletblDepositRefunded
        End Get
    End Property
    Public ReadOnly Property tblDictionary() As tblDictionaryDataTable
        Get
            Return Me.tabletblDictionary
        End Get
    End Property
    Public ReadOnly Property tblDictionary_Activity() As tblDictionary_ActivityDataTable
        Get
            Return Me.tabletblDictionary_Activity
        End Get
    End Property
    Public ReadOnly Property tblDictionary_Invoice() As tblDictionary_InvoiceDataTable
        Get
            Return Me.tabletblDictionary_Invoice
        End Get
    End Property
    Public ReadOnly Property tblDiskUsageCustomRate() As tblDiskUsageCustomRateDataTable
        Get
            Return Me.tabletblDiskUsageCustomRate
        End Get
    End Property
    Public ReadOnly Property tblDiskUsageDefaultRate() As tblDiskUsageDefaultRateDataTable
        Get
            Return Me.tabletblDiskUsageDefaultRate
        End Get
    End Property
    Public ReadOnly Property tblDiskUsageVirtualPackageComp() As tblDiskUsageVirtualPackageCompDataTable
        Get
            Return Me.tabletblDiskUsageVirtualPackageComp
        End Get
    End Property
    Public ReadOnly Property tblEnquiryBook() As tblEnquiryBookDataTable
        Get
            Return Me.tabletblEnquiryBook
        End Get
    End Property
    Public ReadOnly Property tblEnquiryBook_SuiteDeal() As tblEnquiryBook_SuiteDealDataTable
        Get
            Return Me.tabletblEnquiryBook_SuiteDeal
        End Get
    End Property
    Public ReadOnly Property tblEnquiryBook_SuiteSelection() As tblEnquiryBook_SuiteSelectionDataTable
        Get
            Return Me.tabletblEnquiryBook_SuiteSelection
        End Get
    End Property
    Public ReadOnly Property tblEnquiryBook_ValueAdd() As tblEnquiryBook_ValueAddDataTable
        Get
            Return Me.tabletblEnquiryBook_ValueAdd
        End Get
    End Property
    Public ReadOnly Property tblEnquiryImage() As tblEnquiryImageDataTable
        Get
            Return Me.tabletblEnquiryImage
        End Get
    End Property
    Public ReadOnly Property tblEnquirySource() As tblEnquirySourceDataTable
        Get
            Return Me.tabletblEnquirySource
        End Get
    End Property
    Public ReadOnly Property tblEnquiryStatus() As tblEnquiryStatusDataTable
        Get
            Return Me.tabletblEnquiryStatus
        End Get
    End Property
    Public ReadOnly Property tblEnquiryType() As tblEnquiryTypeDataTable
        Get
            Return Me.tabletblEnquiryType
        End Get
    End Property
    Public ReadOnly Property tblExchangeRate() As tblExchangeRateDataTable
        Get
            Return Me.tabletblExchangeRate
        End Get
    End Property
    Public ReadOnly Property tblExchangeRateHistory() As tblExchangeRateHistoryDataTable
        Get
            Return Me.tabletblExchangeRateHistory
        End Get
    End Property
    Public ReadOnly Property tblExtension() As tblExtensionDataTable
        Get
            Return Me.tabletblExtension
        End Get
    End Property
    Public ReadOnly Property tblExtensionAllocation() As tblExtensionAllocationDataTable
        Get
            Return Me.tabletblExtensionAllocation
        End Get
    End Property
    Public ReadOnly Property tblExtensionAllocation_Deleted() As tblExtensionAllocation_DeletedDataTable
        Get
            Return Me.tabletblExtensionAllocation_Deleted
        End Get
    End Property
    Public ReadOnly Property tblExtensionDivert() As tblExtensionDivertDataTable
        Get
            Return Me.tabletblExtensionDivert
        End Get
    End Property
    Public ReadOnly Property tblExtensionPool() As tblExtensionPoolDataTable
        Get
            Return Me.tabletblExtensionPool
        End Get
    End Property
    Public ReadOnly Property tblExternalTransaction() As tblExternalTransactionDataTable
        Get
            Return Me.tabletblExternalTransaction
        End Get
    End Property
    Public ReadOnly Property tblFollowUpItem() As tblFollowUpItemDataTable
        Get
            Return Me.tabletblFollowUpItem
        End Get
    End Property
    Public ReadOnly Property tblGlobalClient() As tblGlobalClientDataTable
        Get
            Return Me.tabletblGlobalClient
        End Get
    End Property
    Public ReadOnly Property tblHottdeskAllocation() As tblHottdeskAllocationDataTable
        Get
            Return Me.tabletblHottdeskAllocation
        End Get
    End Property
    Public ReadOnly Property tblHottdeskAllocation_Deleted() As tblHottdeskAllocation_DeletedDataTable
        Get
            Return Me.tabletblHottdeskAllocation_Deleted
        End Get
    End Property
    Public ReadOnly Property tblHottdeskClientPackage() As tblHottdeskClientPackageDataTable
        Get
            Return Me.tabletblHottdeskClientPackage
        End Get
    End Property
    Public ReadOnly Property tblHottdeskClientPackageActive() As tblHottdeskClientPackageActiveDataTable
        Get
            Return Me.tabletblHottdeskClientPackageActive
        End Get
    End Property
    Public ReadOnly Property tblHottdeskClientService() As tblHottdeskClientServiceDataTable
        Get
            Return Me.tabletblHottdeskClientService
        End Get
    End Property
    Public ReadOnly Property tblHottdeskClientServiceActive() As tblHottdeskClientServiceActiveDataTable
        Get
            Return Me.tabletblHottdeskClientServiceActive
        End Get
    End Property
    Public ReadOnly Property tblHottdeskPackage() As tblHottdeskPackageDataTable
        Get
            Return Me.tabletblHottdeskPackage
        End Get
    End Property
    Public ReadOnly Property tblHottdeskService() As tblHottdeskServiceDataTable
        Get
            Return Me.tabletblHottdeskService
        End Get
    End Property
    Public ReadOnly Property tblHottdeskServiceAvailability() As tblHottdeskServiceAvailabilityDataTable
        Get
            Return Me.tabletblHottdeskServiceAvailability
        End Get
    End Property
    Public ReadOnly Property tblHottdeskServiceOnPackage() As tblHottdeskServiceOnPackageDataTable
        Get
            Return Me.tabletblHottdeskServiceOnPackage
        End Get
    End Property
    Public ReadOnly Property tblISOCountry() As tblISOCountryDataTable
        Get
            Return Me.tabletblISOCountry
        End Get
    End Property
    Public ReadOnly Property tblImage() As tblImageDataTable
        Get
            Return Me.tabletblImage
        End Get
    End Property
    Public ReadOnly Property tblInvoice() As tblInvoiceDataTable
        Get
            Return Me.tabletblInvoice
        End Get
    End Property
    Public ReadOnly Property tblInvoiceGroup() As tblInvoiceGroupDataTable
        Get
            Return Me.tabletblInvoiceGroup
        End Get
    End Property
    Public ReadOnly Property tblInvoiceLine() As tblInvoiceLineDataTable
        Get
            Return Me.tabletblInvoiceLine
        End Get
    End Property
    Public ReadOnly Property tblInvoiceLinePreview() As tblInvoiceLinePreviewDataTable
        Get
            Return Me.tabletblInvoiceLinePreview
        End Get
    End Property
    Public ReadOnly Property tblInvoicePreview() As tblInvoicePreviewDataTable
        Get
            Return Me.tabletblInvoicePreview
        End Get
    End Property
    Public ReadOnly Property tblItemMaster() As tblItemMasterDataTable
        Get
            Return Me.tabletblItemMaster
        End Get
    End Property
    Public ReadOnly Property tblItemPrice() As tblItemPriceDataTable
        Get
            Return Me.tabletblItemPrice
        End Get
    End Property
    Public ReadOnly Property tblItemType() As tblItemTypeDataTable
        Get
            Return Me.tabletblItemType
        End Get
    End Property
    Public ReadOnly Property tblJournal() As tblJournalDataTable
        Get
            Return Me.tabletblJournal
        End Get
    End Property
    Public ReadOnly Property tblJournalAllocation() As tblJournalAllocationDataTable
        Get
            Return Me.tabletblJournalAllocation
        End Get
    End Property
    Public ReadOnly Property tblJournalType() As tblJournalTypeDataTable
        Get
            Return Me.tabletblJournalType
        End Get
    End Property
    Public ReadOnly Property tblLanguage() As tblLanguageDataTable
        Get
            Return Me.tabletblLanguage
        End Get
    End Property
    Public ReadOnly Property tblLease() As tblLeaseDataTable
        Get
            Return Me.tabletblLease
        End Get
    End Property
    Public ReadOnly Property tblLease_Deleted() As tblLease_DeletedDataTable
        Get
            Return Me.tabletblLease_Deleted
        End Get
    End Property
    Public ReadOnly Property tblLocation() As tblLocationDataTable
        Get
            Return Me.tabletblLocation
        End Get
    End Property
    Public ReadOnly Property tblLocationIBSSetting() As tblLocationIBSSettingDataTable
        Get
            Return Me.tabletblLocationIBSSetting
        End Get
    End Property
    Public ReadOnly Property tblLocationPhoneInfo() As tblLocationPhoneInfoDataTable
        Get
            Return Me.tabletblLocationPhoneInfo
        End Get
    End Property
    Public ReadOnly Property tblLoyaltyCreditTransaction() As tblLoyaltyCreditTransactionDataTable
        Get
            Return Me.tabletblLoyaltyCreditTransaction
        End Get
    End Property
    Public ReadOnly Property tblMenuList1() As tblMenuList1DataTable
        Get
            Return Me.tabletblMenuList1
        End Get
    End Property
    Public ReadOnly Property tblMenuList2() As tblMenuList2DataTable
        Get
            Return Me.tabletblMenuList2
        End Get
    End Property
    Public ReadOnly Property tblMenuList3() As tblMenuList3DataTable
        Get
            Return Me.tabletblMenuList3
        End Get
    End Property
    Public ReadOnly Property tblNetbillingInfo() As tblNetbillingInfoDataTable
        Get
            Return Me.tabletblNetbillingInfo
        End Get
    End Property
    Public ReadOnly Property tblNonPCICountry() As tblNonPCICountryDataTable
        Get
            Return Me.tabletblNonPCICountry
        End Get
    End Property
    Public ReadOnly Property tblObretroCredential() As tblObretroCredentialDataTable
        Get
            Return Me.tabletblObretroCredential
        End Get
    End Property
    Public ReadOnly Property tblObretroTeam() As tblObretroTeamDataTable
        Get
            Return Me.tabletblObretroTeam
        End Get
    End Property
    Public ReadOnly Property tblObretroTeamMessage() As tblObretroTeamMessageDataTable
        Get
            Return Me.tabletblObretroTeamMessage
        End Get
    End Property
    Public ReadOnly Property tblOfficeClientSeller() As tblOfficeClientSellerDataTable
        Get
            Return Me.tabletblOfficeClientSeller
        End Get
    End Property
    Public ReadOnly Property tblOfficeMarket() As tblOfficeMarketDataTable
        Get
            Return Me.tabletblOfficeMarket
        End Get
    End Property
    Public ReadOnly Property tblOfficePreApproval() As tblOfficePreApprovalDataTable
        Get
            Return Me.tabletblOfficePreApproval
        End Get
    End Property
    Public ReadOnly Property tblPINCode() As tblPINCodeDataTable
        Get
            Return Me.tabletblPINCode
        End Get
    End Property
    Public ReadOnly Property tblPaymentGateway() As tblPaymentGatewayDataTable
        Get
            Return Me.tabletblPaymentGateway
        End Get
    End Property
    Public ReadOnly Property tblPaymentMerchant() As tblPaymentMerchantDataTable
        Get
            Return Me.tabletblPaymentMerchant
        End Get
    End Property
    Public ReadOnly Property tblPaymentMethod() As tblPaymentMethodDataTable
        Get
            Return Me.tabletblPaymentMethod
        End Get
    End Property
    Public ReadOnly Property tblPaymentType() As tblPaymentTypeDataTable
        Get
            Return Me.tabletblPaymentType
        End Get
    End Property
    Public ReadOnly Property tblPeriodStatus() As tblPeriodStatusDataTable
        Get
            Return Me.tabletblPeriodStatus
        End Get
    End Property
    Public ReadOnly Property tblPersonalCredential() As tblPersonalCredentialDataTable
        Get
            Return Me.tabletblPersonalCredential
        End Get
    End Property
    Public ReadOnly Property tblProposalItem() As tblProposalItemDataTable
        Get
            Return Me.tabletblProposalItem
        End Get
    End Property
    Public ReadOnly Property tblProposalItemType() As tblProposalItemTypeDataTable
        Get
            Return Me.tabletblProposalItemType
        End Get
    End Property
    Public ReadOnly Property tblProposedTenancyDefaultItem() As tblProposedTenancyDefaultItemDataTable
        Get
            Return Me.tabletblProposedTenancyDefaultItem
        End Get
    End Property
    Public ReadOnly Property tblProspectEnquirySource() As tblProspectEnquirySourceDataTable
        Get
            Return Me.tabletblProspectEnquirySource
        End Get
    End Property
    Public ReadOnly Property tblProspectEnquirySourceDetail() As tblProspectEnquirySourceDetailDataTable
        Get
            Return Me.tabletblProspectEnquirySourceDetail
        End Get
    End Property
    Public ReadOnly Property tblReceipt() As tblReceiptDataTable
        Get
            Return Me.tabletblReceipt
        End Get
    End Property
    Public ReadOnly Property tblReceiptAllocation() As tblReceiptAllocationDataTable
        Get
            Return Me.tabletblReceiptAllocation
        End Get
    End Property
    Public ReadOnly Property tblRecurringAllocation() As tblRecurringAllocationDataTable
        Get
            Return Me.tabletblRecurringAllocation
        End Get
    End Property
    Public ReadOnly Property tblRecurringAllocation_Deleted() As tblRecurringAllocation_DeletedDataTable
        Get
            Return Me.tabletblRecurringAllocation_Deleted
        End Get
    End Property
    Public ReadOnly Property tblRecurringCharge() As tblRecurringChargeDataTable
        Get
            Return Me.tabletblRecurringCharge
        End Get
    End Property
    Public ReadOnly Property tblRegionalItemTax() As tblRegionalItemTaxDataTable
        Get
            Return Me.tabletblRegionalItemTax
        End Get
    End Property
    Public ReadOnly Property tblRegionalTax() As tblRegionalTaxDataTable
        Get
            Return Me.tabletblRegionalTax
        End Get
    End Property
    Public ReadOnly Property tblRegionalTaxRate() As tblRegionalTaxRateDataTable
        Get
            Return Me.tabletblRegionalTaxRate
        End Get
    End Property
    Public ReadOnly Property tblReportCollection() As tblReportCollectionDataTable
        Get
            Return Me.tabletblReportCollection
        End Get
    End Property
    Public ReadOnly Property tblReportSecurityMatrix() As tblReportSecurityMatrixDataTable
        Get
            Return Me.tabletblReportSecurityMatrix
        End Get
    End Property
    Public ReadOnly Property tblResource() As tblResourceDataTable
        Get
            Return Me.tabletblResource
        End Get
    End Property
    Public ReadOnly Property tblResourceType() As tblResourceTypeDataTable
        Get
            Return Me.tabletblResourceType
        End Get
    End Property
    Public ReadOnly Property tblSecretaryService() As tblSecretaryServiceDataTable
        Get
            Return Me.tabletblSecretaryService
        End Get
    End Property
    Public ReadOnly Property tblSecurityDeposit() As tblSecurityDepositDataTable
        Get
            Return Me.tabletblSecurityDeposit
        End Get
    End Property
    Public ReadOnly Property tblSecurityGroup() As tblSecurityGroupDataTable
        Get
            Return Me.tabletblSecurityGroup
        End Get
    End Property
    Public ReadOnly Property tblSecurityMatrix1() As tblSecurityMatrix1DataTable
        Get
            Return Me.tabletblSecurityMatrix1
        End Get
    End Property
    Public ReadOnly Property tblSecurityMatrix2() As tblSecurityMatrix2DataTable
        Get
            Return Me.tabletblSecurityMatrix2
        End Get
    End Property
    Public ReadOnly Property tblSecurityMatrix3() As tblSecurityMatrix3DataTable
        Get
            Return Me.tabletblSecurityMatrix3
        End Get
    End Property
    Public ReadOnly Property tblServiceItemSplitRate() As tblServiceItemSplitRateDataTable
        Get
            Return Me.tabletblServiceItemSplitRate
        End Get
    End Property
    Public ReadOnly Property tblServiceTax() As tblServiceTaxDataTable
        Get
            Return Me.tabletblServiceTax
        End Get
    End Property
    Public ReadOnly Property tblServiceTaxRate() As tblServiceTaxRateDataTable
        Get
            Return Me.tabletblServiceTaxRate
        End Get
    End Property
    Public ReadOnly Property tblSite() As tblSiteDataTable
        Get
            Return Me.tabletblSite
        End Get
    End Property
    Public ReadOnly Property tblSiteCCGateway() As tblSiteCCGatewayDataTable
        Get
            Return Me.tabletblSiteCCGateway
        End Get
    End Property
    Public ReadOnly Property tblSiteContent() As tblSiteContentDataTable
        Get
            Return Me.tabletblSiteContent
        End Get
    End Property
    Public ReadOnly Property tblSiteEmail() As tblSiteEmailDataTable
        Get
            Return Me.tabletblSiteEmail
        End Get
    End Property
    Public ReadOnly Property tblSiteSetUpFee() As tblSiteSetUpFeeDataTable
        Get
            Return Me.tabletblSiteSetUpFee
        End Get
    End Property
    Public ReadOnly Property tblSiteType() As tblSiteTypeDataTable
        Get
            Return Me.tabletblSiteType
        End Get
    End Property
    Public ReadOnly Property tblSmartOfficeCount() As tblSmartOfficeCountDataTable
        Get
            Return Me.tabletblSmartOfficeCount
        End Get
    End Property
    Public ReadOnly Property tblSpaceMeasurement() As tblSpaceMeasurementDataTable
        Get
            Return Me.tabletblSpaceMeasurement
        End Get
    End Property
    Public ReadOnly Property tblStandardCode() As tblStandardCodeDataTable
        Get
            Return Me.tabletblStandardCode
        End Get
    End Property
    Public ReadOnly Property tblStandardDescription() As tblStandardDescriptionDataTable
        Get
            Return Me.tabletblStandardDescription
        End Get
    End Property
    Public ReadOnly Property tblState() As tblStateDataTable
        Get
            Return Me.tabletblState
        End Get
    End Property
    Public ReadOnly Property tblSubClient() As tblSubClientDataTable
        Get
            Return Me.tabletblSubClient
        End Get
    End Property
    Public ReadOnly Property tblSuite() As tblSuiteDataTable
        Get
            Return Me.tabletblSuite
        End Get
    End Property
    Public ReadOnly Property tblTaskRecord() As tblTaskRecordDataTable
        Get
            Return Me.tabletblTaskRecord
        End Get
    End Property
    Public ReadOnly Property tblTaskTimerGroup() As tblTaskTimerGroupDataTable
        Get
            Return Me.tabletblTaskTimerGroup
        End Get
    End Property
    Public ReadOnly Property tblTaskTimerOffSet() As tblTaskTimerOffSetDataTable
        Get
            Return Me.tabletblTaskTimerOffSet
        End Get
    End Property
    Public ReadOnly Property tblTax() As tblTaxDataTable
        Get
            Return Me.tabletblTax
        End Get
    End Property
    Public ReadOnly Property tblTaxRate() As tblTaxRateDataTable
        Get
            Return Me.tabletblTaxRate
        End Get
    End Property
    Public ReadOnly Property tblTaxRegion() As tblTaxRegionDataTable
        Get
            Return Me.tabletblTaxRegion
        End Get
    End Property
    Public ReadOnly Property tblTaxTransaction() As tblTaxTransactionDataTable
        Get
            Return Me.tabletblTaxTransaction
        End Get
    End Property
    Public ReadOnly Property tblTenancy() As tblTenancyDataTable
        Get
            Return Me.tabletblTenancy
        End Get
    End Property
    Public ReadOnly Property tblTenancyAgreementSigned() As tblTenancyAgreementSignedDataTable
        Get
            Return Me.tabletblTenancyAgreementSigned
        End Get
    End Property
    Public ReadOnly Property tblTypeOfBusiness() As tblTypeOfBusinessDataTable
        Get
            Return Me.tabletblTypeOfBusiness
        End Get
    End Property
    Public ReadOnly Property tblUser() As tblUserDataTable
        Get
            Return Me.tabletblUser
        End Get
    End Property
    Public ReadOnly Property tblUserOnSite() As tblUserOnSiteDataTable
        Get
            Return Me.tabletblUserOnSite
        End Get
    End Property
    Public ReadOnly Property tblVCLSContact() As tblVCLSContactDataTable
        Get
            Return Me.tabletblVCLSContact
        End Get
    End Property
    Public ReadOnly Property tblVLAN() As tblVLANDataTable
        Get
            Return Me.tabletblVLAN
        End Get
    End Property
    Public ReadOnly Property tblVLANAllocation() As tblVLANAllocationDataTable
        Get
            Return Me.tabletblVLANAllocation
        End Get
    End Property
    Public ReadOnly Property tblVLANAllocation_Deleted() As tblVLANAllocation_DeletedDataTable
        Get
            Return Me.tabletblVLANAllocation_Deleted
        End Get
    End Property
    Public ReadOnly Property tblVirtualOfficeAllocation() As tblVirtualOfficeAllocationDataTable
        Get
            Return Me.tabletblVirtualOfficeAllocation
        End Get
    End Property
    Public ReadOnly Property tblVirtualOfficeAllocation_Deleted() As tblVirtualOfficeAllocation_DeletedDataTable
        Get
            Return Me.tabletblVirtualOfficeAllocation_Deleted
        End Get
    End Property
    Public ReadOnly Property tblVirtualOfficeClientCreation() As tblVirtualOfficeClientCreationDataTable
        Get
            Return Me.tabletblVirtualOfficeClientCreation
        End Get
    End Property
    Public ReadOnly Property tblVirtualOfficePackage() As tblVirtualOfficePackageDataTable
        Get
            Return Me.tabletblVirtualOfficePackage
        End Get
    End Property
    Public ReadOnly Property tblVirtualOfficePackagedItem() As tblVirtualOfficePackagedItemDataTable
        Get
            Return Me.tabletblVirtualOfficePackagedItem
        End Get
    End Property
    Public ReadOnly Property tblVirtualOfficeProduct() As tblVirtualOfficeProductDataTable
        Get
            Return Me.tabletblVirtualOfficeProduct
        End Get
    End Property
    Public ReadOnly Property tblVirtualOfficePromotion() As tblVirtualOfficePromotionDataTable
        Get
            Return Me.tabletblVirtualOfficePromotion
        End Get
    End Property
    Public ReadOnly Property tblVirtualPackageCount() As tblVirtualPackageCountDataTable
        Get
            Return Me.tabletblVirtualPackageCount
        End Get
    End Property
    Public ReadOnly Property tblVirtualPackageCountFactor() As tblVirtualPackageCountFactorDataTable
        Get
            Return Me.tabletblVirtualPackageCountFactor
        End Get
    End Property
    Public ReadOnly Property tblVirtualPrimarySite() As tblVirtualPrimarySiteDataTable
        Get
            Return Me.tabletblVirtualPrimarySite
        End Get
    End Property
    Public ReadOnly Property tblVirtualSales() As tblVirtualSalesDataTable
        Get
            Return Me.tabletblVirtualSales
        End Get
    End Property
    Public ReadOnly Property tblVirtualSalesActive() As tblVirtualSalesActiveDataTable
        Get
            Return Me.tabletblVirtualSalesActive
        End Get
    End Property
    Public ReadOnly Property tblVirtualTerminationCode() As tblVirtualTerminationCodeDataTable
        Get
            Return Me.tabletblVirtualTerminationCode
        End Get
    End Property
    Public ReadOnly Property tblWallPort() As tblWallPortDataTable
        Get
            Return Me.tabletblWallPort
        End Get
    End Property
    Public ReadOnly Property tblWirelessUser() As tblWirelessUserDataTable
        Get
            Return Me.tabletblWirelessUser
        End Get
    End Property
    Public ReadOnly Property tblWithHoldingTax() As tblWithHoldingTaxDataTable
        Get
            Return Me.tabletblWithHoldingTax
        End Get
    End Property
    Public ReadOnly Property tblWithHoldingTaxRate() As tblWithHoldingTaxRateDataTable
        Get
            Return Me.tabletblWithHoldingTaxRate
        End Get
    End Property
    Public ReadOnly Property view_HottdeskV2User() As view_HottdeskV2UserDataTable
        Get
            Return Me.tableview_HottdeskV2User
        End Get
    End Property
    Public ReadOnly Property view_SecurityDeposit() As view_SecurityDepositDataTable
        Get
            Return Me.tableview_SecurityDeposit
        End Get
    End Property
    Public Overrides Function Clone() As DataSet
        Dim cln As OTIISDataSet = CType(MyBase.Clone, OTIISDataSet)
        cln.InitVars
        Return cln
    End Function
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then Me.InitVars()
    End Sub
    Public Delegate Sub tblAccountPeriodRowChangeEventHandler(ByVal sender As Object, ByVal e As tblAccountPeriodRowChangeEvent)
    Public Delegate Sub tblActiveExtensionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblActiveExtensionRowChangeEvent)
    Public Delegate Sub tblActiveSuiteRowChangeEventHandler(ByVal sender As Object, ByVal e As tblActiveSuiteRowChangeEvent)
    Public Delegate Sub tblActiveVLANRowChangeEventHandler(ByVal sender As Object, ByVal e As tblActiveVLANRowChangeEvent)
    Public Delegate Sub tblActivityGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As tblActivityGroupRowChangeEvent)
    Public Delegate Sub tblAddressRowChangeEventHandler(ByVal sender As Object, ByVal e As tblAddressRowChangeEvent)
    Public Delegate Sub tblAffinityRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblAffinityRateRowChangeEvent)
    Public Delegate Sub tblAvailableItemRowChangeEventHandler(ByVal sender As Object, ByVal e As tblAvailableItemRowChangeEvent)
    Public Delegate Sub tblBillingPeriodRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBillingPeriodRowChangeEvent)
    Public Delegate Sub tblBookingAfterHourRuleRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBookingAfterHourRuleRowChangeEvent)
    Public Delegate Sub tblBookingHolidayRuleRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBookingHolidayRuleRowChangeEvent)
    Public Delegate Sub tblBookingItemAvailableRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBookingItemAvailableRowChangeEvent)
    Public Delegate Sub tblBookingItemMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBookingItemMasterRowChangeEvent)
    Public Delegate Sub tblBookingItemSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBookingItemSummaryRowChangeEvent)
    Public Delegate Sub tblBookingSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBookingSummaryRowChangeEvent)
    Public Delegate Sub tblBookingWeeklyRuleRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBookingWeeklyRuleRowChangeEvent)
    Public Delegate Sub tblCBSBillCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCBSBillCodeRowChangeEvent)
    Public Delegate Sub tblCBSClientRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCBSClientRowChangeEvent)
    Public Delegate Sub tblCBSTeamAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCBSTeamAllocationRowChangeEvent)
    Public Delegate Sub tblCBSTeamMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCBSTeamMasterRowChangeEvent)
    Public Delegate Sub tblCBSVariationDataRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCBSVariationDataRowChangeEvent)
    Public Delegate Sub tblCallBillingTransactionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCallBillingTransactionRowChangeEvent)
    Public Delegate Sub tblChargeTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblChargeTypeRowChangeEvent)
    Public Delegate Sub tblChargeUnitRowChangeEventHandler(ByVal sender As Object, ByVal e As tblChargeUnitRowChangeEvent)
    Public Delegate Sub tblCityRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCityRowChangeEvent)
    Public Delegate Sub tblClientRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientRowChangeEvent)
    Public Delegate Sub tblClientBadDebtRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientBadDebtRowChangeEvent)
    Public Delegate Sub tblClientBankAccountRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientBankAccountRowChangeEvent)
    Public Delegate Sub tblClientBenefitRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientBenefitRowChangeEvent)
    Public Delegate Sub tblClientCredentialRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientCredentialRowChangeEvent)
    Public Delegate Sub tblClientCreditCardRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientCreditCardRowChangeEvent)
    Public Delegate Sub tblClientCreditCardTokenRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientCreditCardTokenRowChangeEvent)
    Public Delegate Sub tblClientDepartmentRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientDepartmentRowChangeEvent)
    Public Delegate Sub tblClientGuarantorRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientGuarantorRowChangeEvent)
    Public Delegate Sub tblClientInvoiceInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientInvoiceInfoRowChangeEvent)
    Public Delegate Sub tblClientOnTravelRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientOnTravelRowChangeEvent)
    Public Delegate Sub tblClientPaymentContactRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientPaymentContactRowChangeEvent)
    Public Delegate Sub tblClientPaymentOptionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientPaymentOptionRowChangeEvent)
    Public Delegate Sub tblClientPrimaryContactRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientPrimaryContactRowChangeEvent)
    Public Delegate Sub tblClientTaxNumberRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientTaxNumberRowChangeEvent)
    Public Delegate Sub tblClientTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientTypeRowChangeEvent)
    Public Delegate Sub tblClientWorkstationPackagesEnrollmentRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientWorkstationPackagesEnrollmentRowChangeEvent)
    Public Delegate Sub tblClosedCallBillingTransactionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClosedCallBillingTransactionRowChangeEvent)
    Public Delegate Sub tblClosedCreditNoteRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClosedCreditNoteRowChangeEvent)
    Public Delegate Sub tblClosedCreditNoteAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClosedCreditNoteAllocationRowChangeEvent)
    Public Delegate Sub tblClosedDepositBilledRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClosedDepositBilledRowChangeEvent)
    Public Delegate Sub tblClosedDepositJournalRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClosedDepositJournalRowChangeEvent)
    Public Delegate Sub tblClosedDepositReceiptRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClosedDepositReceiptRowChangeEvent)
    Public Delegate Sub tblClosedExtensionAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClosedExtensionAllocationRowChangeEvent)
    Public Delegate Sub tblClosedExternalTransactionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClosedExternalTransactionRowChangeEvent)
    Public Delegate Sub tblClosedJournalRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClosedJournalRowChangeEvent)
    Public Delegate Sub tblClosedJournalAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClosedJournalAllocationRowChangeEvent)
    Public Delegate Sub tblClosedLeaseRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClosedLeaseRowChangeEvent)
    Public Delegate Sub tblClosedReceiptRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClosedReceiptRowChangeEvent)
    Public Delegate Sub tblClosedReceiptAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClosedReceiptAllocationRowChangeEvent)
    Public Delegate Sub tblClosedRecurringChargeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClosedRecurringChargeRowChangeEvent)
    Public Delegate Sub tblClosedTaskRecordRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClosedTaskRecordRowChangeEvent)
    Public Delegate Sub tblClosedTaxTransactionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClosedTaxTransactionRowChangeEvent)
    Public Delegate Sub tblClosedTransactionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClosedTransactionRowChangeEvent)
    Public Delegate Sub tblCommentsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCommentsRowChangeEvent)
    Public Delegate Sub tblCommentsOutstandingRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCommentsOutstandingRowChangeEvent)
    Public Delegate Sub tblCommentsOutstandingSnrRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCommentsOutstandingSnrRowChangeEvent)
    Public Delegate Sub tblCommentsSnrRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCommentsSnrRowChangeEvent)
    Public Delegate Sub tblCommentsVariationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCommentsVariationRowChangeEvent)
    Public Delegate Sub tblCommentsVariationSnrRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCommentsVariationSnrRowChangeEvent)
    Public Delegate Sub tblCompanyRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCompanyRowChangeEvent)
    Public Delegate Sub tblContactRowChangeEventHandler(ByVal sender As Object, ByVal e As tblContactRowChangeEvent)
    Public Delegate Sub tblContactIDCheckRowChangeEventHandler(ByVal sender As Object, ByVal e As tblContactIDCheckRowChangeEvent)
    Public Delegate Sub tblCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCountryRowChangeEvent)
    Public Delegate Sub tblCourierRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCourierRowChangeEvent)
    Public Delegate Sub tblCourierPriceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCourierPriceRowChangeEvent)
    Public Delegate Sub tblCourierWeightRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCourierWeightRowChangeEvent)
    Public Delegate Sub tblCourierZoneRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCourierZoneRowChangeEvent)
    Public Delegate Sub tblCreditCardRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCreditCardRowChangeEvent)
    Public Delegate Sub tblCreditNoteRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCreditNoteRowChangeEvent)
    Public Delegate Sub tblCreditNoteAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCreditNoteAllocationRowChangeEvent)
    Public Delegate Sub tblCreditNoteJournalRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCreditNoteJournalRowChangeEvent)
    Public Delegate Sub tblCurrencyRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCurrencyRowChangeEvent)
    Public Delegate Sub tblCurrentTransactionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCurrentTransactionRowChangeEvent)
    Public Delegate Sub tblDTManualItemRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDTManualItemRowChangeEvent)
    Public Delegate Sub tblDTManualItemMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDTManualItemMasterRowChangeEvent)
    Public Delegate Sub tblDeliveryMethodRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDeliveryMethodRowChangeEvent)
    Public Delegate Sub tblDeliveryOptionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDeliveryOptionRowChangeEvent)
    Public Delegate Sub tblDepartmentRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDepartmentRowChangeEvent)
    Public Delegate Sub tblDepositBilledRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDepositBilledRowChangeEvent)
    Public Delegate Sub tblDepositJournalRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDepositJournalRowChangeEvent)
    Public Delegate Sub tblDepositReceiptRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDepositReceiptRowChangeEvent)
    Public Delegate Sub tblDepositRefundedRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDepositRefundedRowChangeEvent)
    Public Delegate Sub tblDictionaryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDictionaryRowChangeEvent)
    Public Delegate Sub tblDictionary_ActivityRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDictionary_ActivityRowChangeEvent)
    Public Delegate Sub tblDictionary_InvoiceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDictionary_InvoiceRowChangeEvent)
    Public Delegate Sub tblDiskUsageCustomRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDiskUsageCustomRateRowChangeEvent)
    Public Delegate Sub tblDiskUsageDefaultRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDiskUsageDefaultRateRowChangeEvent)
    Public Delegate Sub tblDiskUsageVirtualPackageCompRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDiskUsageVirtualPackageCompRowChangeEvent)
    Public Delegate Sub tblEnquiryBookRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEnquiryBookRowChangeEvent)
    Public Delegate Sub tblEnquiryBook_SuiteDealRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEnquiryBook_SuiteDealRowChangeEvent)
    Public Delegate Sub tblEnquiryBook_SuiteSelectionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEnquiryBook_SuiteSelectionRowChangeEvent)
    Public Delegate Sub tblEnquiryBook_ValueAddRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEnquiryBook_ValueAddRowChangeEvent)
    Public Delegate Sub tblEnquiryImageRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEnquiryImageRowChangeEvent)
    Public Delegate Sub tblEnquirySourceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEnquirySourceRowChangeEvent)
    Public Delegate Sub tblEnquiryStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEnquiryStatusRowChangeEvent)
    Public Delegate Sub tblEnquiryTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEnquiryTypeRowChangeEvent)
    Public Delegate Sub tblExchangeRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExchangeRateRowChangeEvent)
    Public Delegate Sub tblExchangeRateHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExchangeRateHistoryRowChangeEvent)
    Public Delegate Sub tblExtensionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionRowChangeEvent)
    Public Delegate Sub tblExtensionAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionAllocationRowChangeEvent)
    Public Delegate Sub tblExtensionAllocation_DeletedRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionAllocation_DeletedRowChangeEvent)
    Public Delegate Sub tblExtensionDivertRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionDivertRowChangeEvent)
    Public Delegate Sub tblExtensionPoolRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExtensionPoolRowChangeEvent)
    Public Delegate Sub tblExternalTransactionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExternalTransactionRowChangeEvent)
    Public Delegate Sub tblFollowUpItemRowChangeEventHandler(ByVal sender As Object, ByVal e As tblFollowUpItemRowChangeEvent)
    Public Delegate Sub tblGlobalClientRowChangeEventHandler(ByVal sender As Object, ByVal e As tblGlobalClientRowChangeEvent)
    Public Delegate Sub tblHottdeskAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHottdeskAllocationRowChangeEvent)
    Public Delegate Sub tblHottdeskAllocation_DeletedRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHottdeskAllocation_DeletedRowChangeEvent)
    Public Delegate Sub tblHottdeskClientPackageRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHottdeskClientPackageRowChangeEvent)
    Public Delegate Sub tblHottdeskClientPackageActiveRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHottdeskClientPackageActiveRowChangeEvent)
    Public Delegate Sub tblHottdeskClientServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHottdeskClientServiceRowChangeEvent)
    Public Delegate Sub tblHottdeskClientServiceActiveRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHottdeskClientServiceActiveRowChangeEvent)
    Public Delegate Sub tblHottdeskPackageRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHottdeskPackageRowChangeEvent)
    Public Delegate Sub tblHottdeskServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHottdeskServiceRowChangeEvent)
    Public Delegate Sub tblHottdeskServiceAvailabilityRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHottdeskServiceAvailabilityRowChangeEvent)
    Public Delegate Sub tblHottdeskServiceOnPackageRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHottdeskServiceOnPackageRowChangeEvent)
    Public Delegate Sub tblISOCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblISOCountryRowChangeEvent)
    Public Delegate Sub tblImageRowChangeEventHandler(ByVal sender As Object, ByVal e As tblImageRowChangeEvent)
    Public Delegate Sub tblInvoiceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblInvoiceRowChangeEvent)
    Public Delegate Sub tblInvoiceGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As tblInvoiceGroupRowChangeEvent)
    Public Delegate Sub tblInvoiceLineRowChangeEventHandler(ByVal sender As Object, ByVal e As tblInvoiceLineRowChangeEvent)
    Public Delegate Sub tblInvoiceLinePreviewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblInvoiceLinePreviewRowChangeEvent)
    Public Delegate Sub tblInvoicePreviewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblInvoicePreviewRowChangeEvent)
    Public Delegate Sub tblItemMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As tblItemMasterRowChangeEvent)
    Public Delegate Sub tblItemPriceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblItemPriceRowChangeEvent)
    Public Delegate Sub tblItemTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblItemTypeRowChangeEvent)
    Public Delegate Sub tblJournalRowChangeEventHandler(ByVal sender As Object, ByVal e As tblJournalRowChangeEvent)
    Public Delegate Sub tblJournalAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblJournalAllocationRowChangeEvent)
    Public Delegate Sub tblJournalTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblJournalTypeRowChangeEvent)
    Public Delegate Sub tblLanguageRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLanguageRowChangeEvent)
    Public Delegate Sub tblLeaseRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLeaseRowChangeEvent)
    Public Delegate Sub tblLease_DeletedRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLease_DeletedRowChangeEvent)
    Public Delegate Sub tblLocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLocationRowChangeEvent)
    Public Delegate Sub tblLocationIBSSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLocationIBSSettingRowChangeEvent)
    Public Delegate Sub tblLocationPhoneInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLocationPhoneInfoRowChangeEvent)
    Public Delegate Sub tblLoyaltyCreditTransactionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLoyaltyCreditTransactionRowChangeEvent)
    Public Delegate Sub tblMenuList1RowChangeEventHandler(ByVal sender As Object, ByVal e As tblMenuList1RowChangeEvent)
    Public Delegate Sub tblMenuList2RowChangeEventHandler(ByVal sender As Object, ByVal e As tblMenuList2RowChangeEvent)
    Public Delegate Sub tblMenuList3RowChangeEventHandler(ByVal sender As Object, ByVal e As tblMenuList3RowChangeEvent)
    Public Delegate Sub tblNetbillingInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNetbillingInfoRowChangeEvent)
    Public Delegate Sub tblNonPCICountryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNonPCICountryRowChangeEvent)
    Public Delegate Sub tblObretroCredentialRowChangeEventHandler(ByVal sender As Object, ByVal e As tblObretroCredentialRowChangeEvent)
    Public Delegate Sub tblObretroTeamRowChangeEventHandler(ByVal sender As Object, ByVal e As tblObretroTeamRowChangeEvent)
    Public Delegate Sub tblObretroTeamMessageRowChangeEventHandler(ByVal sender As Object, ByVal e As tblObretroTeamMessageRowChangeEvent)
    Public Delegate Sub tblOfficeClientSellerRowChangeEventHandler(ByVal sender As Object, ByVal e As tblOfficeClientSellerRowChangeEvent)
    Public Delegate Sub tblOfficeMarketRowChangeEventHandler(ByVal sender As Object, ByVal e As tblOfficeMarketRowChangeEvent)
    Public Delegate Sub tblOfficePreApprovalRowChangeEventHandler(ByVal sender As Object, ByVal e As tblOfficePreApprovalRowChangeEvent)
    Public Delegate Sub tblPINCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPINCodeRowChangeEvent)
    Public Delegate Sub tblPaymentGatewayRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPaymentGatewayRowChangeEvent)
    Public Delegate Sub tblPaymentMerchantRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPaymentMerchantRowChangeEvent)
    Public Delegate Sub tblPaymentMethodRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPaymentMethodRowChangeEvent)
    Public Delegate Sub tblPaymentTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPaymentTypeRowChangeEvent)
    Public Delegate Sub tblPeriodStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPeriodStatusRowChangeEvent)
    Public Delegate Sub tblPersonalCredentialRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPersonalCredentialRowChangeEvent)
    Public Delegate Sub tblProposalItemRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProposalItemRowChangeEvent)
    Public Delegate Sub tblProposalItemTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProposalItemTypeRowChangeEvent)
    Public Delegate Sub tblProposedTenancyDefaultItemRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProposedTenancyDefaultItemRowChangeEvent)
    Public Delegate Sub tblProspectEnquirySourceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProspectEnquirySourceRowChangeEvent)
    Public Delegate Sub tblProspectEnquirySourceDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProspectEnquirySourceDetailRowChangeEvent)
    Public Delegate Sub tblReceiptRowChangeEventHandler(ByVal sender As Object, ByVal e As tblReceiptRowChangeEvent)
    Public Delegate Sub tblReceiptAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblReceiptAllocationRowChangeEvent)
    Public Delegate Sub tblRecurringAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblRecurringAllocationRowChangeEvent)
    Public Delegate Sub tblRecurringAllocation_DeletedRowChangeEventHandler(ByVal sender As Object, ByVal e As tblRecurringAllocation_DeletedRowChangeEvent)
    Public Delegate Sub tblRecurringChargeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblRecurringChargeRowChangeEvent)
    Public Delegate Sub tblRegionalItemTaxRowChangeEventHandler(ByVal sender As Object, ByVal e As tblRegionalItemTaxRowChangeEvent)
    Public Delegate Sub tblRegionalTaxRowChangeEventHandler(ByVal sender As Object, ByVal e As tblRegionalTaxRowChangeEvent)
    Public Delegate Sub tblRegionalTaxRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblRegionalTaxRateRowChangeEvent)
    Public Delegate Sub tblReportCollectionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblReportCollectionRowChangeEvent)
    Public Delegate Sub tblReportSecurityMatrixRowChangeEventHandler(ByVal sender As Object, ByVal e As tblReportSecurityMatrixRowChangeEvent)
    Public Delegate Sub tblResourceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblResourceRowChangeEvent)
    Public Delegate Sub tblResourceTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblResourceTypeRowChangeEvent)
    Public Delegate Sub tblSecretaryServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSecretaryServiceRowChangeEvent)
    Public Delegate Sub tblSecurityDepositRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSecurityDepositRowChangeEvent)
    Public Delegate Sub tblSecurityGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSecurityGroupRowChangeEvent)
    Public Delegate Sub tblSecurityMatrix1RowChangeEventHandler(ByVal sender As Object, ByVal e As tblSecurityMatrix1RowChangeEvent)
    Public Delegate Sub tblSecurityMatrix2RowChangeEventHandler(ByVal sender As Object, ByVal e As tblSecurityMatrix2RowChangeEvent)
    Public Delegate Sub tblSecurityMatrix3RowChangeEventHandler(ByVal sender As Object, ByVal e As tblSecurityMatrix3RowChangeEvent)
    Public Delegate Sub tblServiceItemSplitRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblServiceItemSplitRateRowChangeEvent)
    Public Delegate Sub tblServiceTaxRowChangeEventHandler(ByVal sender As Object, ByVal e As tblServiceTaxRowChangeEvent)
    Public Delegate Sub tblServiceTaxRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblServiceTaxRateRowChangeEvent)
    Public Delegate Sub tblSiteRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSiteRowChangeEvent)
    Public Delegate Sub tblSiteCCGatewayRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSiteCCGatewayRowChangeEvent)
    Public Delegate Sub tblSiteContentRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSiteContentRowChangeEvent)
    Public Delegate Sub tblSiteEmailRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSiteEmailRowChangeEvent)
    Public Delegate Sub tblSiteSetUpFeeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSiteSetUpFeeRowChangeEvent)
    Public Delegate Sub tblSiteTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSiteTypeRowChangeEvent)
    Public Delegate Sub tblSmartOfficeCountRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSmartOfficeCountRowChangeEvent)
    Public Delegate Sub tblSpaceMeasurementRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSpaceMeasurementRowChangeEvent)
    Public Delegate Sub tblStandardCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblStandardCodeRowChangeEvent)
    Public Delegate Sub tblStandardDescriptionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblStandardDescriptionRowChangeEvent)
    Public Delegate Sub tblStateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblStateRowChangeEvent)
    Public Delegate Sub tblSubClientRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSubClientRowChangeEvent)
    Public Delegate Sub tblSuiteRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSuiteRowChangeEvent)
    Public Delegate Sub tblTaskRecordRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTaskRecordRowChangeEvent)
    Public Delegate Sub tblTaskTimerGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTaskTimerGroupRowChangeEvent)
    Public Delegate Sub tblTaskTimerOffSetRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTaskTimerOffSetRowChangeEvent)
    Public Delegate Sub tblTaxRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTaxRowChangeEvent)
    Public Delegate Sub tblTaxRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTaxRateRowChangeEvent)
    Public Delegate Sub tblTaxRegionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTaxRegionRowChangeEvent)
    Public Delegate Sub tblTaxTransactionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTaxTransactionRowChangeEvent)
    Public Delegate Sub tblTenancyRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTenancyRowChangeEvent)
    Public Delegate Sub tblTenancyAgreementSignedRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTenancyAgreementSignedRowChangeEvent)
    Public Delegate Sub tblTypeOfBusinessRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTypeOfBusinessRowChangeEvent)

    Partial Public Class tblAccountPeriodRow
        Inherits DataRow
        Private tabletblAccountPeriod As tblAccountPeriodDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblAccountPeriod = CType(Me.Table, tblAccountPeriodDataTable)
        End Sub
    End Class

    Public Class tblAccountPeriodRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblAccountPeriodRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblAccountPeriodRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblAccountPeriodRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblActiveExtensionDataTable
        Private columnExtensionNo As DataColumn
        Private columnLocationCode As DataColumn
        Private columnClientID As DataColumn
        Private columnExtensionRefNo As DataColumn
        Private columnCreatedby As DataColumn
        Private columnDateCreated As DataColumn
        Private columnSiteID As DataColumn
        Private columnContactNo As DataColumn
        Private columnVOProspectID As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblActiveExtension"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblActiveExtensionRow
            Get
                Return CType(Me.Rows(index), tblActiveExtensionRow)
            End Get
        End Property
        Public Event tblActiveExtensionRowChanging As tblActiveExtensionRowChangeEventHandler
        Public Event tblActiveExtensionRowChanged As tblActiveExtensionRowChangeEventHandler
        Public Event tblActiveExtensionRowDeleting As tblActiveExtensionRowChangeEventHandler
        Public Event tblActiveExtensionRowDeleted As tblActiveExtensionRowChangeEventHandler
        Public Overloads Sub AddtblActiveExtensionRow(ByVal row As tblActiveExtensionRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByExtensionNoLocationCode(ByVal ExtensionNo As String, ByVal LocationCode As String) As tblActiveExtensionRow
            Return CType(Me.Rows.Find(New Object() {ExtensionNo, LocationCode}), tblActiveExtensionRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblActiveExtensionDataTable = CType(MyBase.Clone, tblActiveExtensionDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblActiveExtensionDataTable
        End Function
        Friend Sub InitVars()
            Me.columnExtensionNo = MyBase.Columns("ExtensionNo")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnExtensionRefNo = MyBase.Columns("ExtensionRefNo")
            Me.columnCreatedby = MyBase.Columns("Createdby")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnContactNo = MyBase.Columns("ContactNo")
            Me.columnVOProspectID = MyBase.Columns("VOProspectID")
        End Sub
        Private Sub InitClass()
            Me.columnExtensionNo = MyBase.Columns.Add("ExtensionNo", GetType(String))
            Me.columnLocationCode = MyBase.Columns.Add("LocationCode", GetType(String))
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnExtensionRefNo = MyBase.Columns.Add("ExtensionRefNo", GetType(Integer))
            Me.columnCreatedby = MyBase.Columns.Add("Createdby", GetType(String))
            Me.columnDateCreated = MyBase.Columns.Add("DateCreated", GetType(Date))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnContactNo = MyBase.Columns.Add("ContactNo", GetType(Integer))
            Me.columnVOProspectID = MyBase.Columns.Add("VOProspectID", GetType(Integer))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnExtensionNo, Me.columnLocationCode}, True))
        End Sub
        Public Function NewtblActiveExtensionRow() As tblActiveExtensionRow
            Return CType(Me.NewRow, tblActiveExtensionRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblActiveExtensionRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblActiveExtensionRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblActiveExtensionRowChanged(Me, New tblActiveExtensionRowChangeEvent(CType(e.Row, tblActiveExtensionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblActiveExtensionRowChanging(Me, New tblActiveExtensionRowChangeEvent(CType(e.Row, tblActiveExtensionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblActiveExtensionRowDeleted(Me, New tblActiveExtensionRowChangeEvent(CType(e.Row, tblActiveExtensionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblActiveExtensionRowDeleting(Me, New tblActiveExtensionRowChangeEvent(CType(e.Row, tblActiveExtensionRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblActiveExtensionRow
        Inherits DataRow
        Private tabletblActiveExtension As tblActiveExtensionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblActiveExtension = CType(Me.Table, tblActiveExtensionDataTable)
        End Sub
    End Class

    Public Class tblActiveExtensionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblActiveExtensionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblActiveExtensionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblActiveExtensionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblActiveSuiteRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblActiveSuiteRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblActiveSuiteRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblActiveSuiteRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblActiveVLANDataTable
        Public Event tblActiveVLANRowChanged As tblActiveVLANRowChangeEventHandler
        Public Event tblActiveVLANRowDeleting As tblActiveVLANRowChangeEventHandler
        Public Event tblActiveVLANRowDeleted As tblActiveVLANRowChangeEventHandler
        Public Overloads Sub AddtblActiveVLANRow(ByVal row As tblActiveVLANRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByLocationCodeVLAN(ByVal LocationCode As String, ByVal VLAN As String) As tblActiveVLANRow
            Return CType(Me.Rows.Find(New Object() {LocationCode, VLAN}), tblActiveVLANRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblActiveVLANDataTable = CType(MyBase.Clone, tblActiveVLANDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblActiveVLANDataTable
        End Function
        Friend Sub InitVars()
            Me.columnVLAN = MyBase.Columns("VLAN")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnVLANRefNo = MyBase.Columns("VLANRefNo")
            Me.columnCreatedby = MyBase.Columns("Createdby")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnNoOfConnection = MyBase.Columns("NoOfConnection")
            Me.columnVPNConnection = MyBase.Columns("VPNConnection")
        End Sub
        Private Sub InitClass()
            Me.columnVLAN = MyBase.Columns.Add("VLAN", GetType(String))
            Me.columnLocationCode = MyBase.Columns.Add("LocationCode", GetType(String))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnVLANRefNo = MyBase.Columns.Add("VLANRefNo", GetType(Integer))
            Me.columnCreatedby = MyBase.Columns.Add("Createdby", GetType(String))
            Me.columnDateCreated = MyBase.Columns.Add("DateCreated", GetType(Date))
            Me.columnNoOfConnection = MyBase.Columns.Add("NoOfConnection", GetType(Integer))
            Me.columnVPNConnection = MyBase.Columns.Add("VPNConnection", GetType(Integer))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnLocationCode, Me.columnVLAN}, True))
        End Sub
        Public Function NewtblActiveVLANRow() As tblActiveVLANRow
            Return CType(Me.NewRow, tblActiveVLANRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblActiveVLANRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblActiveVLANRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblActiveVLANRowChanged(Me, New tblActiveVLANRowChangeEvent(CType(e.Row, tblActiveVLANRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblActiveVLANRowChanging(Me, New tblActiveVLANRowChangeEvent(CType(e.Row, tblActiveVLANRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblActiveVLANRowDeleted(Me, New tblActiveVLANRowChangeEvent(CType(e.Row, tblActiveVLANRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblActiveVLANRowDeleting(Me, New tblActiveVLANRowChangeEvent(CType(e.Row, tblActiveVLANRow), e.Action))
        End Sub
        Public Sub RemovetblActiveVLANRow(ByVal row As tblActiveVLANRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Public Class tblActiveVLANRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblActiveVLANRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblActiveVLANRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblActiveVLANRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblActivityGroupRow
        Inherits DataRow
        Private tabletblActivityGroup As tblActivityGroupDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblActivityGroup = CType(Me.Table, tblActivityGroupDataTable)
        End Sub
        Public Property ActivityID() As String
            Get
                Return CType(Me(Me.tabletblActivityGroup.ActivityIDColumn), String)
            End Get
            Set
                Me(Me.tabletblActivityGroup.ActivityIDColumn) = value
            End Set
        End Property
        Public Property Code() As String
            Get
                Return CType(Me(Me.tabletblActivityGroup.CodeColumn), String)
            End Get
            Set
                Me(Me.tabletblActivityGroup.CodeColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblActivityGroup.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblActivityGroup.DescriptionColumn) = value
            End Set
        End Property
        Public Property InvoiceID() As String
            Get
                Return CType(Me(Me.tabletblActivityGroup.InvoiceIDColumn), String)
            End Get
            Set
                Me(Me.tabletblActivityGroup.InvoiceIDColumn) = value
            End Set
        End Property
    End Class

    Public Class tblActivityGroupRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblActivityGroupRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblActivityGroupRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblActivityGroupRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblAddressDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblAddress"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property AddressNoColumn() As DataColumn
            Get
                Return Me.columnAddressNo
            End Get
        End Property
        Public ReadOnly Property AddressLine1Column() As DataColumn
            Get
                Return Me.columnAddressLine1
            End Get
        End Property
        Public ReadOnly Property AddressLine2Column() As DataColumn
            Get
                Return Me.columnAddressLine2
            End Get
        End Property
        Public ReadOnly Property AddressLine3Column() As DataColumn
            Get
                Return Me.columnAddressLine3
            End Get
        End Property
        Public ReadOnly Property AltAddressLine1Column() As DataColumn
            Get
                Return Me.columnAltAddressLine1
            End Get
        End Property
        Public ReadOnly Property AltAddressLine2Column() As DataColumn
            Get
                Return Me.columnAltAddressLine2
            End Get
        End Property
        Public ReadOnly Property AltAddressLine3Column() As DataColumn
            Get
                Return Me.columnAltAddressLine3
            End Get
        End Property
        Public ReadOnly Property PostCodeColumn() As DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        Public ReadOnly Property AddressTypeColumn() As DataColumn
            Get
                Return Me.columnAddressType
            End Get
        End Property
        Public ReadOnly Property IsPrimaryColumn() As DataColumn
            Get
                Return Me.columnIsPrimary
            End Get
        End Property
        Public ReadOnly Property ContactNameColumn() As DataColumn
            Get
                Return Me.columnContactName
            End Get
        End Property
        Public ReadOnly Property AltContactNameColumn() As DataColumn
            Get
                Return Me.columnAltContactName
            End Get
        End Property
        Public ReadOnly Property FaxColumn() As DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        Public ReadOnly Property EmailColumn() As DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblAddressRow
            Get
                Return CType(Me.Rows(index), tblAddressRow)
            End Get
        End Property
        Public Event tblAddressRowChanging As tblAddressRowChangeEventHandler
        Public Event tblAddressRowChanged As tblAddressRowChangeEventHandler
    End Class

    Public Class tblAddressRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblAddressRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblAddressRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblAddressRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblAffinityRateDataTable
        Private Sub InitClass()
            Me.columnAffinityCode = MyBase.Columns.Add("AffinityCode", GetType(Integer))
            Me.columnAffinityRate = MyBase.Columns.Add("AffinityRate", GetType(Integer))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnAffinityCode}, True))
        End Sub
        Public Function NewtblAffinityRateRow() As tblAffinityRateRow
            Return CType(Me.NewRow, tblAffinityRateRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblAffinityRateRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblAffinityRateRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblAffinityRateRowChanged(Me, New tblAffinityRateRowChangeEvent(CType(e.Row, tblAffinityRateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblAffinityRateRowChanging(Me, New tblAffinityRateRowChangeEvent(CType(e.Row, tblAffinityRateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblAffinityRateRowDeleted(Me, New tblAffinityRateRowChangeEvent(CType(e.Row, tblAffinityRateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblAffinityRateRowDeleting(Me, New tblAffinityRateRowChangeEvent(CType(e.Row, tblAffinityRateRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblAffinityRateRow
        Inherits DataRow
        Private tabletblAffinityRate As tblAffinityRateDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblAffinityRate = CType(Me.Table, tblAffinityRateDataTable)
        End Sub
    End Class

    Public Class tblAffinityRateRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblAffinityRateRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblAffinityRateRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblAffinityRateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblAvailableItemDataTable
        Public Event tblAvailableItemRowDeleted As tblAvailableItemRowChangeEventHandler
        Public Overloads Sub AddtblAvailableItemRow(ByVal row As tblAvailableItemRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByItemIDSiteID(ByVal ItemID As String, ByVal SiteID As String) As tblAvailableItemRow
            Return CType(Me.Rows.Find(New Object() {ItemID, SiteID}), tblAvailableItemRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblAvailableItemDataTable = CType(MyBase.Clone, tblAvailableItemDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblAvailableItemDataTable
        End Function
        Friend Sub InitVars()
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnCountryCode = MyBase.Columns("CountryCode")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnOffSet = MyBase.Columns("OffSet")
            Me.columnMarkUp = MyBase.Columns("MarkUp")
        End Sub
        Private Sub InitClass()
            Me.columnItemID = MyBase.Columns.Add("ItemID", GetType(String))
            Me.columnCountryCode = MyBase.Columns.Add("CountryCode", GetType(String))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnOffSet = MyBase.Columns.Add("OffSet", GetType(Decimal))
            Me.columnMarkUp = MyBase.Columns.Add("MarkUp", GetType(Decimal))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnItemID, Me.columnSiteID}, True))
        End Sub
        Public Function NewtblAvailableItemRow() As tblAvailableItemRow
            Return CType(Me.NewRow, tblAvailableItemRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblAvailableItemRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblAvailableItemRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblAvailableItemRowChanged(Me, New tblAvailableItemRowChangeEvent(CType(e.Row, tblAvailableItemRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblAvailableItemRowChanging(Me, New tblAvailableItemRowChangeEvent(CType(e.Row, tblAvailableItemRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblAvailableItemRowDeleted(Me, New tblAvailableItemRowChangeEvent(CType(e.Row, tblAvailableItemRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblAvailableItemRowDeleting(Me, New tblAvailableItemRowChangeEvent(CType(e.Row, tblAvailableItemRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblAvailableItemRow
        Inherits DataRow
        Private tabletblAvailableItem As tblAvailableItemDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblAvailableItem = CType(Me.Table, tblAvailableItemDataTable)
        End Sub
    End Class

    Public Class tblAvailableItemRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblAvailableItemRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblAvailableItemRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblAvailableItemRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblBillingPeriodDataTable
        Private columnPeriodCode As DataColumn
        Private columnLocationCode As DataColumn
        Private columnApproved As DataColumn
        Private columnPosted As DataColumn
        Private columnTimeMarkup As DataColumn
        Private columnMegMarkup As DataColumn
        Private columnDateFrom As DataColumn
        Private columnDateTo As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBillingPeriod"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property PeriodCodeColumn() As DataColumn
            Get
                Return Me.columnPeriodCode
            End Get
        End Property
        Public ReadOnly Property LocationCodeColumn() As DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        Public ReadOnly Property ApprovedColumn() As DataColumn
            Get
                Return Me.columnApproved
            End Get
        End Property
        Public ReadOnly Property PostedColumn() As DataColumn
            Get
                Return Me.columnPosted
            End Get
        End Property
        Public ReadOnly Property TimeMarkupColumn() As DataColumn
            Get
                Return Me.columnTimeMarkup
            End Get
        End Property
        Public ReadOnly Property MegMarkupColumn() As DataColumn
            Get
                Return Me.columnMegMarkup
            End Get
        End Property
        Public ReadOnly Property DateFromColumn() As DataColumn
            Get
                Return Me.columnDateFrom
            End Get
        End Property
        Public ReadOnly Property DateToColumn() As DataColumn
            Get
                Return Me.columnDateTo
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblBillingPeriodRow
            Get
                Return CType(Me.Rows(index), tblBillingPeriodRow)
            End Get
        End Property
        Public Event tblBillingPeriodRowChanging As tblBillingPeriodRowChangeEventHandler
        Public Event tblBillingPeriodRowChanged As tblBillingPeriodRowChangeEventHandler
        Public Event tblBillingPeriodRowDeleting As tblBillingPeriodRowChangeEventHandler
        Public Event tblBillingPeriodRowDeleted As tblBillingPeriodRowChangeEventHandler
        Public Overloads Sub AddtblBillingPeriodRow(ByVal row As tblBillingPeriodRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByLocationCodePeriodCode(ByVal LocationCode As String, ByVal PeriodCode As String) As tblBillingPeriodRow
            Return CType(Me.Rows.Find(New Object() {LocationCode, PeriodCode}), tblBillingPeriodRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblBillingPeriodDataTable = CType(MyBase.Clone, tblBillingPeriodDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblBillingPeriodDataTable
        End Function
        Friend Sub InitVars()
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnApproved = MyBase.Columns("Approved")
            Me.columnPosted = MyBase.Columns("Posted")
            Me.columnTimeMarkup = MyBase.Columns("TimeMarkup")
            Me.columnMegMarkup = MyBase.Columns("MegMarkup")
            Me.columnDateFrom = MyBase.Columns("DateFrom")
            Me.columnDateTo = MyBase.Columns("DateTo")
        End Sub
        Private Sub InitClass()
            Me.columnPeriodCode = MyBase.Columns.Add("PeriodCode", GetType(String))
            Me.columnLocationCode = MyBase.Columns.Add("LocationCode", GetType(String))
            Me.columnApproved = MyBase.Columns.Add("Approved", GetType(Boolean))
            Me.columnPosted = MyBase.Columns.Add("Posted", GetType(Boolean))
            Me.columnTimeMarkup = MyBase.Columns.Add("TimeMarkup", GetType(String))
            Me.columnMegMarkup = MyBase.Columns.Add("MegMarkup", GetType(String))
            Me.columnDateFrom = MyBase.Columns.Add("DateFrom", GetType(Date))
            Me.columnDateTo = MyBase.Columns.Add("DateTo", GetType(Date))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnLocationCode, Me.columnPeriodCode}, True))
        End Sub
        Public Function NewtblBillingPeriodRow() As tblBillingPeriodRow
            Return CType(Me.NewRow, tblBillingPeriodRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblBillingPeriodRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBillingPeriodRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblBillingPeriodRowChanged(Me, New tblBillingPeriodRowChangeEvent(CType(e.Row, tblBillingPeriodRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblBillingPeriodRowChanging(Me, New tblBillingPeriodRowChangeEvent(CType(e.Row, tblBillingPeriodRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblBillingPeriodRowDeleted(Me, New tblBillingPeriodRowChangeEvent(CType(e.Row, tblBillingPeriodRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblBillingPeriodRowDeleting(Me, New tblBillingPeriodRowChangeEvent(CType(e.Row, tblBillingPeriodRow), e.Action))
        End Sub
        Public Sub RemovetblBillingPeriodRow(ByVal row As tblBillingPeriodRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblBillingPeriodRow
        Inherits DataRow
        Private tabletblBillingPeriod As tblBillingPeriodDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBillingPeriod = CType(Me.Table, tblBillingPeriodDataTable)
        End Sub
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblBillingPeriod.PeriodCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblBillingPeriod.PeriodCodeColumn) = value
            End Set
        End Property
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblBillingPeriod.LocationCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblBillingPeriod.LocationCodeColumn) = value
            End Set
        End Property
        Public Property Approved() As Boolean
            Get
                Return CType(Me(Me.tabletblBillingPeriod.ApprovedColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblBillingPeriod.ApprovedColumn) = value
            End Set
        End Property
        Public Property Posted() As Boolean
            Get
                Return CType(Me(Me.tabletblBillingPeriod.PostedColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblBillingPeriod.PostedColumn) = value
            End Set
        End Property
        Public Property TimeMarkup() As String
            Get
                Return CType(Me(Me.tabletblBillingPeriod.TimeMarkupColumn), String)
            End Get
            Set
                Me(Me.tabletblBillingPeriod.TimeMarkupColumn) = value
            End Set
        End Property
        Public Property MegMarkup() As String
            Get
                Return CType(Me(Me.tabletblBillingPeriod.MegMarkupColumn), String)
            End Get
            Set
                Me(Me.tabletblBillingPeriod.MegMarkupColumn) = value
            End Set
        End Property
        Public Property DateFrom() As Date
            Get
                Return CType(Me(Me.tabletblBillingPeriod.DateFromColumn), Date)
            End Get
            Set
                Me(Me.tabletblBillingPeriod.DateFromColumn) = value
            End Set
        End Property
        Public Property DateTo() As Date
            Get
                Return CType(Me(Me.tabletblBillingPeriod.DateToColumn), Date)
            End Get
            Set
                Me(Me.tabletblBillingPeriod.DateToColumn) = value
            End Set
        End Property
    End Class

    Public Class tblBillingPeriodRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblBillingPeriodRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblBillingPeriodRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblBillingPeriodRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblBookingAfterHourRuleRow
        Inherits DataRow
        Private tabletblBookingAfterHourRule As tblBookingAfterHourRuleDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBookingAfterHourRule = CType(Me.Table, tblBookingAfterHourRuleDataTable)
        End Sub
    End Class

    Public Class tblBookingAfterHourRuleRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblBookingAfterHourRuleRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblBookingAfterHourRuleRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblBookingAfterHourRuleRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblBookingHolidayRuleRow
        Inherits DataRow
        Private tabletblBookingHolidayRule As tblBookingHolidayRuleDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBookingHolidayRule = CType(Me.Table, tblBookingHolidayRuleDataTable)
        End Sub
    End Class

    Public Class tblBookingHolidayRuleRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblBookingHolidayRuleRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblBookingHolidayRuleRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblBookingHolidayRuleRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblBookingItemAvailableDataTable
        Private columnBookingItemID As DataColumn
        Private columnSiteID As DataColumn
        Private columnResourceID As DataColumn
        Private columnItemIDUnit As DataColumn
        Private columnItemIDFlatRate As DataColumn
        Private columnItemIDWeekEnd As DataColumn
        Private columnItemIDAfterHour As DataColumn
        Private columnItemIDComp As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBookingItemAvailable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblBookingItemAvailableRow
            Get
                Return CType(Me.Rows(index), tblBookingItemAvailableRow)
            End Get
        End Property
        Public Event tblBookingItemAvailableRowChanging As tblBookingItemAvailableRowChangeEventHandler
        Public Event tblBookingItemAvailableRowChanged As tblBookingItemAvailableRowChangeEventHandler
        Public Event tblBookingItemAvailableRowDeleting As tblBookingItemAvailableRowChangeEventHandler
        Public Event tblBookingItemAvailableRowDeleted As tblBookingItemAvailableRowChangeEventHandler
        Public Overloads Sub AddtblBookingItemAvailableRow(ByVal row As tblBookingItemAvailableRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByBookingItemIDResourceID(ByVal BookingItemID As Integer, ByVal ResourceID As Integer) As tblBookingItemAvailableRow
            Return CType(Me.Rows.Find(New Object() {BookingItemID, ResourceID}), tblBookingItemAvailableRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblBookingItemAvailableDataTable = CType(MyBase.Clone, tblBookingItemAvailableDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblBookingItemAvailableDataTable
        End Function
        Friend Sub InitVars()
            Me.columnBookingItemID = MyBase.Columns("BookingItemID")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnResourceID = MyBase.Columns("ResourceID")
            Me.columnItemIDUnit = MyBase.Columns("ItemIDUnit")
            Me.columnItemIDFlatRate = MyBase.Columns("ItemIDFlatRate")
            Me.columnItemIDWeekEnd = MyBase.Columns("ItemIDWeekEnd")
            Me.columnItemIDAfterHour = MyBase.Columns("ItemIDAfterHour")
            Me.columnItemIDComp = MyBase.Columns("ItemIDComp")
        End Sub
        Private Sub InitClass()
            Me.columnBookingItemID = MyBase.Columns.Add("BookingItemID", GetType(Integer))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnResourceID = MyBase.Columns.Add("ResourceID", GetType(Integer))
            Me.columnItemIDUnit = MyBase.Columns.Add("ItemIDUnit", GetType(String))
            Me.columnItemIDFlatRate = MyBase.Columns.Add("ItemIDFlatRate", GetType(String))
            Me.columnItemIDWeekEnd = MyBase.Columns.Add("ItemIDWeekEnd", GetType(String))
            Me.columnItemIDAfterHour = MyBase.Columns.Add("ItemIDAfterHour", GetType(String))
            Me.columnItemIDComp = MyBase.Columns.Add("ItemIDComp", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnBookingItemID, Me.columnResourceID}, True))
        End Sub
        Public Function NewtblBookingItemAvailableRow() As tblBookingItemAvailableRow
            Return CType(Me.NewRow, tblBookingItemAvailableRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblBookingItemAvailableRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBookingItemAvailableRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblBookingItemAvailableRowChanged(Me, New tblBookingItemAvailableRowChangeEvent(CType(e.Row, tblBookingItemAvailableRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblBookingItemAvailableRowChanging(Me, New tblBookingItemAvailableRowChangeEvent(CType(e.Row, tblBookingItemAvailableRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblBookingItemAvailableRowDeleted(Me, New tblBookingItemAvailableRowChangeEvent(CType(e.Row, tblBookingItemAvailableRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblBookingItemAvailableRowDeleting(Me, New tblBookingItemAvailableRowChangeEvent(CType(e.Row, tblBookingItemAvailableRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblBookingItemAvailableRow
        Inherits DataRow
        Private tabletblBookingItemAvailable As tblBookingItemAvailableDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBookingItemAvailable = CType(Me.Table, tblBookingItemAvailableDataTable)
        End Sub
    End Class

    Public Class tblBookingItemAvailableRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblBookingItemAvailableRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblBookingItemAvailableRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblBookingItemAvailableRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblBookingItemMasterDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBookingItemMaster"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property BookingItemIDColumn() As DataColumn
            Get
                Return Me.columnBookingItemID
            End Get
        End Property
        Public ReadOnly Property ItemNameColumn() As DataColumn
            Get
                Return Me.columnItemName
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property FlatRateChargeColumn() As DataColumn
            Get
                Return Me.columnFlatRateCharge
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblBookingItemMasterRow
            Get
                Return CType(Me.Rows(index), tblBookingItemMasterRow)
            End Get
        End Property
    End Class

    Partial Public Class tblBookingItemMasterRow
        Inherits DataRow
        Private tabletblBookingItemMaster As tblBookingItemMasterDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBookingItemMaster = CType(Me.Table, tblBookingItemMasterDataTable)
        End Sub
        Public Property BookingItemID() As Integer
            Get
                Return CType(Me(Me.tabletblBookingItemMaster.BookingItemIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblBookingItemMaster.BookingItemIDColumn) = value
            End Set
        End Property
        Public Property ItemName() As String
            Get
                Return CType(Me(Me.tabletblBookingItemMaster.ItemNameColumn), String)
            End Get
            Set
                Me(Me.tabletblBookingItemMaster.ItemNameColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblBookingItemMaster.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblBookingItemMaster.DescriptionColumn) = value
            End Set
        End Property
        Public Property FlatRateCharge() As Boolean
            Get
                Return CType(Me(Me.tabletblBookingItemMaster.FlatRateChargeColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblBookingItemMaster.FlatRateChargeColumn) = value
            End Set
        End Property
    End Class

    Public Class tblBookingItemMasterRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblBookingItemMasterRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblBookingItemMasterRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblBookingItemMasterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblBookingItemSummaryRow
        Inherits DataRow
        Private tabletblBookingItemSummary As tblBookingItemSummaryDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBookingItemSummary = CType(Me.Table, tblBookingItemSummaryDataTable)
        End Sub
    End Class

    Public Class tblBookingItemSummaryRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblBookingItemSummaryRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblBookingItemSummaryRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblBookingItemSummaryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblBookingSummaryDataTable
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblBookingSummaryRowDeleting(Me, New tblBookingSummaryRowChangeEvent(CType(e.Row, tblBookingSummaryRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblBookingSummaryRow
        Inherits DataRow
        Private tabletblBookingSummary As tblBookingSummaryDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBookingSummary = CType(Me.Table, tblBookingSummaryDataTable)
        End Sub
    End Class

    Public Class tblBookingSummaryRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblBookingSummaryRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblBookingSummaryRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblBookingSummaryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblBookingWeeklyRuleRow
        Inherits DataRow
        Private tabletblBookingWeeklyRule As tblBookingWeeklyRuleDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBookingWeeklyRule = CType(Me.Table, tblBookingWeeklyRuleDataTable)
        End Sub
    End Class

    Public Class tblBookingWeeklyRuleRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblBookingWeeklyRuleRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblBookingWeeklyRuleRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblBookingWeeklyRuleRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCBSBillCodeRow
        Inherits DataRow
        Private tabletblCBSBillCode As tblCBSBillCodeDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCBSBillCode = CType(Me.Table, tblCBSBillCodeDataTable)
        End Sub
    End Class

    Public Class tblCBSBillCodeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCBSBillCodeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCBSBillCodeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCBSBillCodeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCBSClientRow
        Inherits DataRow
        Private tabletblCBSClient As tblCBSClientDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCBSClient = CType(Me.Table, tblCBSClientDataTable)
        End Sub
    End Class

    Public Class tblCBSClientRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCBSClientRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCBSClientRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCBSClientRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCBSTeamAllocationDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCBSTeamAllocation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property RefNoColumn() As DataColumn
            Get
                Return Me.columnRefNo
            End Get
        End Property
        Public ReadOnly Property LocationCodeColumn() As DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        Public ReadOnly Property ExtensionNoColumn() As DataColumn
            Get
                Return Me.columnExtensionNo
            End Get
        End Property
        Public ReadOnly Property CBSCodeColumn() As DataColumn
            Get
                Return Me.columnCBSCode
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property DepartmentCodeColumn() As DataColumn
            Get
                Return Me.columnDepartmentCode
            End Get
        End Property
        Public ReadOnly Property ContactNameColumn() As DataColumn
            Get
                Return Me.columnContactName
            End Get
        End Property
        Public ReadOnly Property StartDateColumn() As DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        Public ReadOnly Property EndDateColumn() As DataColumn
            Get
                Return Me.columnEndDate
            End Get
        End Property
        Public ReadOnly Property ContactNoColumn() As DataColumn
            Get
                Return Me.columnContactNo
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCBSTeamAllocationRow
            Get
                Return CType(Me.Rows(index), tblCBSTeamAllocationRow)
            End Get
        End Property
        Public Event tblCBSTeamAllocationRowChanging As tblCBSTeamAllocationRowChangeEventHandler
    End Class

    Partial Public Class tblCBSTeamAllocationRow
        Inherits DataRow
        Private tabletblCBSTeamAllocation As tblCBSTeamAllocationDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCBSTeamAllocation = CType(Me.Table, tblCBSTeamAllocationDataTable)
        End Sub
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tabletblCBSTeamAllocation.RefNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblCBSTeamAllocation.RefNoColumn) = value
            End Set
        End Property
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblCBSTeamAllocation.LocationCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblCBSTeamAllocation.LocationCodeColumn) = value
            End Set
        End Property
        Public Property ExtensionNo() As String
            Get
                Return CType(Me(Me.tabletblCBSTeamAllocation.ExtensionNoColumn), String)
            End Get
            Set
                Me(Me.tabletblCBSTeamAllocation.ExtensionNoColumn) = value
            End Set
        End Property
        Public Property CBSCode() As String
            Get
                Return CType(Me(Me.tabletblCBSTeamAllocation.CBSCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblCBSTeamAllocation.CBSCodeColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblCBSTeamAllocation.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblCBSTeamAllocation.SiteIDColumn) = value
            End Set
        End Property
        Public Property DepartmentCode() As String
            Get
                Return CType(Me(Me.tabletblCBSTeamAllocation.DepartmentCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblCBSTeamAllocation.DepartmentCodeColumn) = value
            End Set
        End Property
        Public Property ContactName() As String
            Get
                Return CType(Me(Me.tabletblCBSTeamAllocation.ContactNameColumn), String)
            End Get
            Set
                Me(Me.tabletblCBSTeamAllocation.ContactNameColumn) = value
            End Set
        End Property
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tabletblCBSTeamAllocation.StartDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblCBSTeamAllocation.StartDateColumn) = value
            End Set
        End Property
        Public Property EndDate() As Date
            Get
                Return CType(Me(Me.tabletblCBSTeamAllocation.EndDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblCBSTeamAllocation.EndDateColumn) = value
            End Set
        End Property
        Public Property ContactNo() As Integer
            Get
                Return CType(Me(Me.tabletblCBSTeamAllocation.ContactNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblCBSTeamAllocation.ContactNoColumn) = value
            End Set
        End Property
    End Class

    Public Class tblCBSTeamAllocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCBSTeamAllocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCBSTeamAllocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCBSTeamAllocationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCBSTeamMasterRow
        Inherits DataRow
        Private tabletblCBSTeamMaster As tblCBSTeamMasterDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCBSTeamMaster = CType(Me.Table, tblCBSTeamMasterDataTable)
        End Sub
    End Class

    Public Class tblCBSTeamMasterRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCBSTeamMasterRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCBSTeamMasterRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCBSTeamMasterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCBSVariationDataDataTable
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCBSVariationDataRow
            Get
                Return CType(Me.Rows(index), tblCBSVariationDataRow)
            End Get
        End Property
        Public Overloads Sub AddtblCBSVariationDataRow(ByVal row As tblCBSVariationDataRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByClientIDPeriodCode(ByVal ClientID As String, ByVal PeriodCode As String) As tblCBSVariationDataRow
            Return CType(Me.Rows.Find(New Object() {ClientID, PeriodCode}), tblCBSVariationDataRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblCBSVariationDataDataTable = CType(MyBase.Clone, tblCBSVariationDataDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblCBSVariationDataDataTable
        End Function
        Friend Sub InitVars()
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
            Me.columnCBSBillCode = MyBase.Columns("CBSBillCode")
        End Sub
        Private Sub InitClass()
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnPeriodCode = MyBase.Columns.Add("PeriodCode", GetType(String))
            Me.columnCBSBillCode = MyBase.Columns.Add("CBSBillCode", GetType(Integer))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnClientID, Me.columnPeriodCode}, True))
        End Sub
        Public Function NewtblCBSVariationDataRow() As tblCBSVariationDataRow
            Return CType(Me.NewRow, tblCBSVariationDataRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblCBSVariationDataRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCBSVariationDataRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCBSVariationDataRowChanged(Me, New tblCBSVariationDataRowChangeEvent(CType(e.Row, tblCBSVariationDataRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCBSVariationDataRowChanging(Me, New tblCBSVariationDataRowChangeEvent(CType(e.Row, tblCBSVariationDataRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCBSVariationDataRowDeleted(Me, New tblCBSVariationDataRowChangeEvent(CType(e.Row, tblCBSVariationDataRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCBSVariationDataRowDeleting(Me, New tblCBSVariationDataRowChangeEvent(CType(e.Row, tblCBSVariationDataRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblCBSVariationDataRow
        Inherits DataRow
        Private tabletblCBSVariationData As tblCBSVariationDataDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCBSVariationData = CType(Me.Table, tblCBSVariationDataDataTable)
        End Sub
    End Class

    Public Class tblCBSVariationDataRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCBSVariationDataRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCBSVariationDataRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCBSVariationDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCallBillingTransactionRow
        Inherits DataRow
        Private tabletblCallBillingTransaction As tblCallBillingTransactionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCallBillingTransaction = CType(Me.Table, tblCallBillingTransactionDataTable)
        End Sub
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tabletblCallBillingTransaction.RefNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblCallBillingTransaction.RefNoColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblCallBillingTransaction.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblCallBillingTransaction.ClientIDColumn) = value
            End Set
        End Property
        Public Property ClientCode() As String
            Get
                Return CType(Me(Me.tabletblCallBillingTransaction.ClientCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblCallBillingTransaction.ClientCodeColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblCallBillingTransaction.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblCallBillingTransaction.SiteIDColumn) = value
            End Set
        End Property
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblCallBillingTransaction.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tabletblCallBillingTransaction.ItemIDColumn) = value
            End Set
        End Property
        Public Property ItemCode() As String
            Get
                Return CType(Me(Me.tabletblCallBillingTransaction.ItemCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblCallBillingTransaction.ItemCodeColumn) = value
            End Set
        End Property
        Public Property TransDate() As Date
            Get
                Return CType(Me(Me.tabletblCallBillingTransaction.TransDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblCallBillingTransaction.TransDateColumn) = value
            End Set
        End Property
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblCallBillingTransaction.ChargeAmountColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblCallBillingTransaction.ChargeAmountColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblCallBillingTransaction.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblCallBillingTransaction.DescriptionColumn) = value
            End Set
        End Property
        Public Property Createdby() As String
            Get
                Return CType(Me(Me.tabletblCallBillingTransaction.CreatedbyColumn), String)
            End Get
            Set
                Me(Me.tabletblCallBillingTransaction.CreatedbyColumn) = value
            End Set
        End Property
        Public Property DateEntered() As Date
            Get
                Return CType(Me(Me.tabletblCallBillingTransaction.DateEnteredColumn), Date)
            End Get
            Set
                Me(Me.tabletblCallBillingTransaction.DateEnteredColumn) = value
            End Set
        End Property
        Public Property Updatedby() As String
            Get
                Return CType(Me(Me.tabletblCallBillingTransaction.UpdatedbyColumn), String)
            End Get
            Set
                Me(Me.tabletblCallBillingTransaction.UpdatedbyColumn) = value
            End Set
        End Property
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblCallBillingTransaction.LastUpdatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblCallBillingTransaction.LastUpdatedColumn) = value
            End Set
        End Property
        Public Property Department() As String
            Get
                Return CType(Me(Me.tabletblCallBillingTransaction.DepartmentColumn), String)
            End Get
            Set
                Me(Me.tabletblCallBillingTransaction.DepartmentColumn) = value
            End Set
        End Property
    End Class

    Public Class tblCallBillingTransactionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCallBillingTransactionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCallBillingTransactionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCallBillingTransactionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblChargeTypeRow
        Inherits DataRow
        Private tabletblChargeType As tblChargeTypeDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblChargeType = CType(Me.Table, tblChargeTypeDataTable)
        End Sub
    End Class

    Public Class tblChargeTypeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblChargeTypeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblChargeTypeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblChargeTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblChargeUnitRow
        Inherits DataRow
        Private tabletblChargeUnit As tblChargeUnitDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblChargeUnit = CType(Me.Table, tblChargeUnitDataTable)
        End Sub
    End Class

    Public Class tblChargeUnitRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblChargeUnitRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblChargeUnitRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblChargeUnitRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCityRow
        Inherits DataRow
        Private tabletblCity As tblCityDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCity = CType(Me.Table, tblCityDataTable)
        End Sub
        Public Property CityCode() As String
            Get
                Return CType(Me(Me.tabletblCity.CityCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblCity.CityCodeColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblCity.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblCity.DescriptionColumn) = value
            End Set
        End Property
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblCity.CountryCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblCity.CountryCodeColumn) = value
            End Set
        End Property
        Public Property TaxRegionCode() As Integer
            Get
                Return CType(Me(Me.tabletblCity.TaxRegionCodeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblCity.TaxRegionCodeColumn) = value
            End Set
        End Property
    End Class

    Public Class tblCityRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCityRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCityRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCityRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClientDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClient"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property ClientCodeColumn() As DataColumn
            Get
                Return Me.columnClientCode
            End Get
        End Property
        Public ReadOnly Property CompanyNameColumn() As DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        Public ReadOnly Property AltCompanyNameColumn() As DataColumn
            Get
                Return Me.columnAltCompanyName
            End Get
        End Property
        Public ReadOnly Property RegisteredNumberColumn() As DataColumn
            Get
                Return Me.columnRegisteredNumber
            End Get
        End Property
        Public ReadOnly Property PhoneColumn() As DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        Public ReadOnly Property FaxColumn() As DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        Public ReadOnly Property ContacMobileColumn() As DataColumn
            Get
                Return Me.columnContacMobile
            End Get
        End Property
        Public ReadOnly Property EmailColumn() As DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        Public ReadOnly Property WebAddressColumn() As DataColumn
            Get
                Return Me.columnWebAddress
            End Get
        End Property
        Public ReadOnly Property DefaultSiteColumn() As DataColumn
            Get
                Return Me.columnDefaultSite
            End Get
        End Property
        Public ReadOnly Property DefaultLanguageColumn() As DataColumn
            Get
                Return Me.columnDefaultLanguage
            End Get
        End Property
        Public ReadOnly Property ClientTypeColumn() As DataColumn
            Get
                Return Me.columnClientType
            End Get
        End Property
        Public ReadOnly Property PostCodeColumn() As DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        Public ReadOnly Property ScratchPadColumn() As DataColumn
            Get
                Return Me.columnScratchPad
            End Get
        End Property
        Public ReadOnly Property WorkSmartOrgIDColumn() As DataColumn
            Get
                Return Me.columnWorkSmartOrgID
            End Get
        End Property
        Public ReadOnly Property ExcludeInterestColumn() As DataColumn
            Get
                Return Me.columnExcludeInterest
            End Get
        End Property
        Public ReadOnly Property LoyaltyCreditColumn() As DataColumn
            Get
                Return Me.columnLoyaltyCredit
            End Get
        End Property
        Public ReadOnly Property AffinityRateColumn() As DataColumn
            Get
                Return Me.columnAffinityRate
            End Get
        End Property
        Public ReadOnly Property WithholdingIDColumn() As DataColumn
            Get
                Return Me.columnWithholdingID
            End Get
        End Property
        Public ReadOnly Property SuspendColumn() As DataColumn
            Get
                Return Me.columnSuspend
            End Get
        End Property
        Public ReadOnly Property TerminatedColumn() As DataColumn
            Get
                Return Me.columnTerminated
            End Get
        End Property
        Public ReadOnly Property DateCreatedColumn() As DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        Public ReadOnly Property CreatedbyColumn() As DataColumn
            Get
                Return Me.columnCreatedby
            End Get
        End Property
        Public ReadOnly Property LastUpdatedColumn() As DataColumn
            Get
                Return Me.columnLastUpdated
            End Get
        End Property
        Public ReadOnly Property UpdatedbyColumn() As DataColumn
            Get
                Return Me.columnUpdatedby
            End Get
        End Property
        Public ReadOnly Property MaxChargeCapColumn() As DataColumn
            Get
                Return Me.columnMaxChargeCap
            End Get
        End Property
        Public ReadOnly Property UsageCapColumn() As DataColumn
            Get
                Return Me.columnUsageCap
            End Get
        End Property
        Public ReadOnly Property AcceptMarkUpColumn() As DataColumn
            Get
                Return Me.columnAcceptMarkUp
            End Get
        End Property
        Public ReadOnly Property CurrentSiteColumn() As DataColumn
            Get
                Return Me.columnCurrentSite
            End Get
        End Property
        Public ReadOnly Property TaxExemptColumn() As DataColumn
            Get
                Return Me.columnTaxExempt
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblClientRow
            Get
                Return CType(Me.Rows(index), tblClientRow)
            End Get
        End Property
        Public Overloads Sub AddtblClientRow(ByVal row As tblClientRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByClientID(ByVal ClientID As String) As tblClientRow
            Return CType(Me.Rows.Find(New Object() {ClientID}), tblClientRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblClientDataTable = CType(MyBase.Clone, tblClientDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblClientDataTable
        End Function
        Friend Sub InitVars()
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnClientCode = MyBase.Columns("ClientCode")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnAltCompanyName = MyBase.Columns("AltCompanyName")
            Me.columnRegisteredNumber = MyBase.Columns("RegisteredNumber")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnContacMobile = MyBase.Columns("ContacMobile")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnWebAddress = MyBase.Columns("WebAddress")
            Me.columnDefaultSite = MyBase.Columns("DefaultSite")
            Me.columnDefaultLanguage = MyBase.Columns("DefaultLanguage")
            Me.columnClientType = MyBase.Columns("ClientType")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnScratchPad = MyBase.Columns("ScratchPad")
            Me.columnWorkSmartOrgID = MyBase.Columns("WorkSmartOrgID")
            Me.columnExcludeInterest = MyBase.Columns("ExcludeInterest")
            Me.columnLoyaltyCredit = MyBase.Columns("LoyaltyCredit")
            Me.columnAffinityRate = MyBase.Columns("AffinityRate")
            Me.columnWithholdingID = MyBase.Columns("WithholdingID")
            Me.columnSuspend = MyBase.Columns("Suspend")
            Me.columnTerminated = MyBase.Columns("Terminated")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnCreatedby = MyBase.Columns("Createdby")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnUpdatedby = MyBase.Columns("Updatedby")
            Me.columnMaxChargeCap = MyBase.Columns("MaxChargeCap")
            Me.columnUsageCap = MyBase.Columns("UsageCap")
            Me.columnAcceptMarkUp = MyBase.Columns("AcceptMarkUp")
            Me.columnCurrentSite = MyBase.Columns("CurrentSite")
            Me.columnTaxExempt = MyBase.Columns("TaxExempt")
        End Sub
    End Class

    Partial Public Class tblClientRow
        Public Property WorkSmartOrgID() As Integer
            Get
                Return CType(Me(Me.tabletblClient.WorkSmartOrgIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblClient.WorkSmartOrgIDColumn) = value
            End Set
        End Property
        Public Property ExcludeInterest() As Boolean
            Get
                Return CType(Me(Me.tabletblClient.ExcludeInterestColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblClient.ExcludeInterestColumn) = value
            End Set
        End Property
        Public Property LoyaltyCredit() As Decimal
            Get
                Return CType(Me(Me.tabletblClient.LoyaltyCreditColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblClient.LoyaltyCreditColumn) = value
            End Set
        End Property
        Public Property AffinityRate() As Integer
            Get
                Return CType(Me(Me.tabletblClient.AffinityRateColumn), Integer)
            End Get
            Set
                Me(Me.tabletblClient.AffinityRateColumn) = value
            End Set
        End Property
        Public Property WithholdingID() As String
            Get
                Return CType(Me(Me.tabletblClient.WithholdingIDColumn), String)
            End Get
            Set
                Me(Me.tabletblClient.WithholdingIDColumn) = value
            End Set
        End Property
        Public Property Suspend() As Boolean
            Get
                Return CType(Me(Me.tabletblClient.SuspendColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblClient.SuspendColumn) = value
            End Set
        End Property
        Public Property Terminated() As Boolean
            Get
                Return CType(Me(Me.tabletblClient.TerminatedColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblClient.TerminatedColumn) = value
            End Set
        End Property
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblClient.DateCreatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblClient.DateCreatedColumn) = value
            End Set
        End Property
        Public Property Createdby() As String
            Get
                Return CType(Me(Me.tabletblClient.CreatedbyColumn), String)
            End Get
            Set
                Me(Me.tabletblClient.CreatedbyColumn) = value
            End Set
        End Property
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblClient.LastUpdatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblClient.LastUpdatedColumn) = value
            End Set
        End Property
        Public Property Updatedby() As String
            Get
                Return CType(Me(Me.tabletblClient.UpdatedbyColumn), String)
            End Get
            Set
                Me(Me.tabletblClient.UpdatedbyColumn) = value
            End Set
        End Property
        Public Property MaxChargeCap() As Decimal
            Get
                Return CType(Me(Me.tabletblClient.MaxChargeCapColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblClient.MaxChargeCapColumn) = value
            End Set
        End Property
        Public Property UsageCap() As Integer
            Get
                Return CType(Me(Me.tabletblClient.UsageCapColumn), Integer)
            End Get
            Set
                Me(Me.tabletblClient.UsageCapColumn) = value
            End Set
        End Property
        Public Property AcceptMarkUp() As Boolean
            Get
                Return CType(Me(Me.tabletblClient.AcceptMarkUpColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblClient.AcceptMarkUpColumn) = value
            End Set
        End Property
        Public Property CurrentSite() As String
            Get
                Return CType(Me(Me.tabletblClient.CurrentSiteColumn), String)
            End Get
            Set
                Me(Me.tabletblClient.CurrentSiteColumn) = value
            End Set
        End Property
        Public Property TaxExempt() As Boolean
            Get
                Return CType(Me(Me.tabletblClient.TaxExemptColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblClient.TaxExemptColumn) = value
            End Set
        End Property
    End Class

    Public Class tblClientRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClientBadDebtDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClientBadDebt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblClientBadDebtRow
            Get
                Return CType(Me.Rows(index), tblClientBadDebtRow)
            End Get
        End Property
    End Class

    Partial Public Class tblClientBadDebtRow
        Inherits DataRow
        Private tabletblClientBadDebt As tblClientBadDebtDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientBadDebt = CType(Me.Table, tblClientBadDebtDataTable)
        End Sub
    End Class

    Public Class tblClientBadDebtRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientBadDebtRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientBadDebtRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientBadDebtRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClientBankAccountRow
        Public Function IsAccountNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClientBankAccount.AccountNameColumn)
        End Function
    End Class

    Public Class tblClientBankAccountRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientBankAccountRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientBankAccountRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientBankAccountRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClientBenefitDataTable
        Friend Sub InitVars()
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnBenefitCode = MyBase.Columns("BenefitCode")
        End Sub
        Private Sub InitClass()
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnBenefitCode = MyBase.Columns.Add("BenefitCode", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnClientID, Me.columnBenefitCode}, True))
        End Sub
        Public Function NewtblClientBenefitRow() As tblClientBenefitRow
            Return CType(Me.NewRow, tblClientBenefitRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblClientBenefitRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClientBenefitRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblClientBenefitRowChanged(Me, New tblClientBenefitRowChangeEvent(CType(e.Row, tblClientBenefitRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblClientBenefitRowChanging(Me, New tblClientBenefitRowChangeEvent(CType(e.Row, tblClientBenefitRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblClientBenefitRowDeleted(Me, New tblClientBenefitRowChangeEvent(CType(e.Row, tblClientBenefitRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblClientBenefitRowDeleting(Me, New tblClientBenefitRowChangeEvent(CType(e.Row, tblClientBenefitRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblClientBenefitRow
        Inherits DataRow
        Private tabletblClientBenefit As tblClientBenefitDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientBenefit = CType(Me.Table, tblClientBenefitDataTable)
        End Sub
    End Class

    Public Class tblClientBenefitRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientBenefitRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientBenefitRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientBenefitRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClientCredentialRow
        Inherits DataRow
        Private tabletblClientCredential As tblClientCredentialDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientCredential = CType(Me.Table, tblClientCredentialDataTable)
        End Sub
    End Class

    Public Class tblClientCredentialRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientCredentialRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientCredentialRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientCredentialRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClientCreditCardRow
        Inherits DataRow
        Private tabletblClientCreditCard As tblClientCreditCardDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientCreditCard = CType(Me.Table, tblClientCreditCardDataTable)
        End Sub
        Public Function IsCardNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblClientCreditCard.CardNumberColumn)
        End Function
    End Class

    Public Class tblClientCreditCardRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientCreditCardRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientCreditCardRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientCreditCardRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClientCreditCardTokenRow
        Inherits DataRow
        Private tabletblClientCreditCardToken As tblClientCreditCardTokenDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientCreditCardToken = CType(Me.Table, tblClientCreditCardTokenDataTable)
        End Sub
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblClientCreditCardToken.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblClientCreditCardToken.ClientIDColumn) = value
            End Set
        End Property
        Public Property Token() As String
            Get
                Return CType(Me(Me.tabletblClientCreditCardToken.TokenColumn), String)
            End Get
            Set
                Me(Me.tabletblClientCreditCardToken.TokenColumn) = value
            End Set
        End Property
        Public Property CardExpDate() As String
            Get
                Return CType(Me(Me.tabletblClientCreditCardToken.CardExpDateColumn), String)
            End Get
            Set
                Me(Me.tabletblClientCreditCardToken.CardExpDateColumn) = value
            End Set
        End Property
    End Class

    Public Class tblClientCreditCardTokenRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientCreditCardTokenRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientCreditCardTokenRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientCreditCardTokenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClientDepartmentRow
        Inherits DataRow
        Private tabletblClientDepartment As tblClientDepartmentDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientDepartment = CType(Me.Table, tblClientDepartmentDataTable)
        End Sub
    End Class

    Public Class tblClientDepartmentRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientDepartmentRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientDepartmentRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientDepartmentRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClientGuarantorRow
        Inherits DataRow
        Private tabletblClientGuarantor As tblClientGuarantorDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientGuarantor = CType(Me.Table, tblClientGuarantorDataTable)
        End Sub
    End Class

    Public Class tblClientGuarantorRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientGuarantorRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientGuarantorRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientGuarantorRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClientInvoiceInfoRow
        Inherits DataRow
        Private tabletblClientInvoiceInfo As tblClientInvoiceInfoDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientInvoiceInfo = CType(Me.Table, tblClientInvoiceInfoDataTable)
        End Sub
    End Class

    Public Class tblClientInvoiceInfoRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientInvoiceInfoRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientInvoiceInfoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientInvoiceInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClientOnTravelRow
        Inherits DataRow
        Private tabletblClientOnTravel As tblClientOnTravelDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientOnTravel = CType(Me.Table, tblClientOnTravelDataTable)
        End Sub
    End Class

    Public Class tblClientOnTravelRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientOnTravelRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientOnTravelRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientOnTravelRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClientPaymentContactDataTable
        Private columnClientID As DataColumn
        Private columnContactNo As DataColumn
        Private columnDateCreated As DataColumn
        Private columnCreatedby As DataColumn
        Private columnLastUpdated As DataColumn
        Private columnUpdatedby As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClientPaymentContact"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblClientPaymentContactRow
            Get
                Return CType(Me.Rows(index), tblClientPaymentContactRow)
            End Get
        End Property
        Public Event tblClientPaymentContactRowChanging As tblClientPaymentContactRowChangeEventHandler
        Public Event tblClientPaymentContactRowChanged As tblClientPaymentContactRowChangeEventHandler
        Public Event tblClientPaymentContactRowDeleting As tblClientPaymentContactRowChangeEventHandler
        Public Event tblClientPaymentContactRowDeleted As tblClientPaymentContactRowChangeEventHandler
        Public Overloads Sub AddtblClientPaymentContactRow(ByVal row As tblClientPaymentContactRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByClientIDContactNo(ByVal ClientID As String, ByVal ContactNo As Integer) As tblClientPaymentContactRow
            Return CType(Me.Rows.Find(New Object() {ClientID, ContactNo}), tblClientPaymentContactRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblClientPaymentContactDataTable = CType(MyBase.Clone, tblClientPaymentContactDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblClientPaymentContactDataTable
        End Function
        Friend Sub InitVars()
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnContactNo = MyBase.Columns("ContactNo")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnCreatedby = MyBase.Columns("Createdby")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnUpdatedby = MyBase.Columns("Updatedby")
        End Sub
        Private Sub InitClass()
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnContactNo = MyBase.Columns.Add("ContactNo", GetType(Integer))
            Me.columnDateCreated = MyBase.Columns.Add("DateCreated", GetType(Date))
            Me.columnCreatedby = MyBase.Columns.Add("Createdby", GetType(String))
            Me.columnLastUpdated = MyBase.Columns.Add("LastUpdated", GetType(Date))
            Me.columnUpdatedby = MyBase.Columns.Add("Updatedby", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnClientID, Me.columnContactNo}, True))
        End Sub
        Public Function NewtblClientPaymentContactRow() As tblClientPaymentContactRow
            Return CType(Me.NewRow, tblClientPaymentContactRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblClientPaymentContactRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClientPaymentContactRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblClientPaymentContactRowChanged(Me, New tblClientPaymentContactRowChangeEvent(CType(e.Row, tblClientPaymentContactRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblClientPaymentContactRowChanging(Me, New tblClientPaymentContactRowChangeEvent(CType(e.Row, tblClientPaymentContactRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblClientPaymentContactRowDeleted(Me, New tblClientPaymentContactRowChangeEvent(CType(e.Row, tblClientPaymentContactRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblClientPaymentContactRowDeleting(Me, New tblClientPaymentContactRowChangeEvent(CType(e.Row, tblClientPaymentContactRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblClientPaymentContactRow
        Inherits DataRow
        Private tabletblClientPaymentContact As tblClientPaymentContactDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientPaymentContact = CType(Me.Table, tblClientPaymentContactDataTable)
        End Sub
    End Class

    Public Class tblClientPaymentContactRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientPaymentContactRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientPaymentContactRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientPaymentContactRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClientPaymentOptionRow
        Inherits DataRow
        Private tabletblClientPaymentOption As tblClientPaymentOptionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientPaymentOption = CType(Me.Table, tblClientPaymentOptionDataTable)
        End Sub
    End Class

    Public Class tblClientPaymentOptionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientPaymentOptionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientPaymentOptionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientPaymentOptionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClientPrimaryContactRow
        Inherits DataRow
        Private tabletblClientPrimaryContact As tblClientPrimaryContactDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientPrimaryContact = CType(Me.Table, tblClientPrimaryContactDataTable)
        End Sub
    End Class

    Public Class tblClientPrimaryContactRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientPrimaryContactRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientPrimaryContactRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientPrimaryContactRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClientTaxNumberRow
        Inherits DataRow
        Private tabletblClientTaxNumber As tblClientTaxNumberDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientTaxNumber = CType(Me.Table, tblClientTaxNumberDataTable)
        End Sub
    End Class

    Public Class tblClientTaxNumberRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientTaxNumberRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientTaxNumberRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientTaxNumberRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClientTypeRow
        Inherits DataRow
        Private tabletblClientType As tblClientTypeDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientType = CType(Me.Table, tblClientTypeDataTable)
        End Sub
    End Class

    Public Class tblClientTypeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientTypeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientTypeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClientWorkstationPackagesEnrollmentRow
        Inherits DataRow
        Private tabletblClientWorkstationPackagesEnrollment As tblClientWorkstationPackagesEnrollmentDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClientWorkstationPackagesEnrollment = CType(Me.Table, tblClientWorkstationPackagesEnrollmentDataTable)
        End Sub
    End Class

    Public Class tblClientWorkstationPackagesEnrollmentRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientWorkstationPackagesEnrollmentRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientWorkstationPackagesEnrollmentRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientWorkstationPackagesEnrollmentRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClosedCallBillingTransactionDataTable
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblClosedCallBillingTransactionRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClosedCallBillingTransactionRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblClosedCallBillingTransactionRowChanged(Me, New tblClosedCallBillingTransactionRowChangeEvent(CType(e.Row, tblClosedCallBillingTransactionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblClosedCallBillingTransactionRowChanging(Me, New tblClosedCallBillingTransactionRowChangeEvent(CType(e.Row, tblClosedCallBillingTransactionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblClosedCallBillingTransactionRowDeleted(Me, New tblClosedCallBillingTransactionRowChangeEvent(CType(e.Row, tblClosedCallBillingTransactionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblClosedCallBillingTransactionRowDeleting(Me, New tblClosedCallBillingTransactionRowChangeEvent(CType(e.Row, tblClosedCallBillingTransactionRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblClosedCallBillingTransactionRow
        Inherits DataRow
        Private tabletblClosedCallBillingTransaction As tblClosedCallBillingTransactionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClosedCallBillingTransaction = CType(Me.Table, tblClosedCallBillingTransactionDataTable)
        End Sub
    End Class

    Public Class tblClosedCallBillingTransactionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClosedCallBillingTransactionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClosedCallBillingTransactionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClosedCallBillingTransactionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClosedCreditNoteRow
        Inherits DataRow
        Private tabletblClosedCreditNote As tblClosedCreditNoteDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClosedCreditNote = CType(Me.Table, tblClosedCreditNoteDataTable)
        End Sub
    End Class

    Public Class tblClosedCreditNoteRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClosedCreditNoteRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClosedCreditNoteRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClosedCreditNoteRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClosedCreditNoteAllocationRow
        Inherits DataRow
        Private tabletblClosedCreditNoteAllocation As tblClosedCreditNoteAllocationDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClosedCreditNoteAllocation = CType(Me.Table, tblClosedCreditNoteAllocationDataTable)
        End Sub
    End Class

    Public Class tblClosedCreditNoteAllocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClosedCreditNoteAllocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClosedCreditNoteAllocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClosedCreditNoteAllocationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClosedDepositBilledRow
        Inherits DataRow
        Private tabletblClosedDepositBilled As tblClosedDepositBilledDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClosedDepositBilled = CType(Me.Table, tblClosedDepositBilledDataTable)
        End Sub
    End Class

    Public Class tblClosedDepositBilledRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClosedDepositBilledRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClosedDepositBilledRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClosedDepositBilledRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClosedDepositJournalRow
        Inherits DataRow
        Private tabletblClosedDepositJournal As tblClosedDepositJournalDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClosedDepositJournal = CType(Me.Table, tblClosedDepositJournalDataTable)
        End Sub
    End Class

    Public Class tblClosedDepositJournalRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClosedDepositJournalRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClosedDepositJournalRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClosedDepositJournalRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblClosedDepositReceiptDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnReceiptNo As DataColumn
        Private columnAllocatedAmt As DataColumn
        Private columnInvoiceNo As DataColumn
        Private columnDepositNo As DataColumn
        Private columnClosedby As DataColumn
        Private columnClosedTime As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClosedDepositReceipt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblClosedDepositReceiptRow
            Get
                Return CType(Me.Rows(index), tblClosedDepositReceiptRow)
            End Get
        End Property
        Public Event tblClosedDepositReceiptRowChanging As tblClosedDepositReceiptRowChangeEventHandler
        Public Event tblClosedDepositReceiptRowChanged As tblClosedDepositReceiptRowChangeEventHandler
        Public Event tblClosedDepositReceiptRowDeleting As tblClosedDepositReceiptRowChangeEventHandler
        Public Event tblClosedDepositReceiptRowDeleted As tblClosedDepositReceiptRowChangeEventHandler
        Public Overloads Sub AddtblClosedDepositReceiptRow(ByVal row As tblClosedDepositReceiptRow)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblClosedDepositReceiptDataTable = CType(MyBase.Clone, tblClosedDepositReceiptDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblClosedDepositReceiptDataTable
        End Function
        Friend Sub InitVars()
            Me.columnReceiptNo = MyBase.Columns("ReceiptNo")
            Me.columnAllocatedAmt = MyBase.Columns("AllocatedAmt")
            Me.columnInvoiceNo = MyBase.Columns("InvoiceNo")
            Me.columnDepositNo = MyBase.Columns("DepositNo")
            Me.columnClosedby = MyBase.Columns("Closedby")
            Me.columnClosedTime = MyBase.Columns("ClosedTime")
        End Sub
        Private Sub InitClass()
            Me.columnReceiptNo = MyBase.Columns.Add("ReceiptNo", GetType(Integer))
            Me.columnAllocatedAmt = MyBase.Columns.Add("AllocatedAmt", GetType(Decimal))
            Me.columnInvoiceNo = MyBase.Columns.Add("InvoiceNo", GetType(String))
            Me.columnDepositNo = MyBase.Columns.Add("DepositNo", GetType(Integer))
            Me.columnClosedby = MyBase.Columns.Add("Closedby", GetType(String))
            Me.columnClosedTime = MyBase.Columns.Add("ClosedTime", GetType(Date))
        End Sub
        Public Function NewtblClosedDepositReceiptRow() As tblClosedDepositReceiptRow
            Return CType(Me.NewRow, tblClosedDepositReceiptRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblClosedDepositReceiptRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClosedDepositReceiptRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblClosedDepositReceiptRowChanged(Me, New tblClosedDepositReceiptRowChangeEvent(CType(e.Row, tblClosedDepositReceiptRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblClosedDepositReceiptRowChanging(Me, New tblClosedDepositReceiptRowChangeEvent(CType(e.Row, tblClosedDepositReceiptRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblClosedDepositReceiptRowDeleted(Me, New tblClosedDepositReceiptRowChangeEvent(CType(e.Row, tblClosedDepositReceiptRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblClosedDepositReceiptRowDeleting(Me, New tblClosedDepositReceiptRowChangeEvent(CType(e.Row, tblClosedDepositReceiptRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblClosedDepositReceiptRow
        Inherits DataRow
        Private tabletblClosedDepositReceipt As tblClosedDepositReceiptDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClosedDepositReceipt = CType(Me.Table, tblClosedDepositReceiptDataTable)
        End Sub
    End Class

    Public Class tblClosedDepositReceiptRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClosedDepositReceiptRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClosedDepositReceiptRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClosedDepositReceiptRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClosedExtensionAllocationDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClosedExtensionAllocation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
    End Class

    Partial Public Class tblClosedExtensionAllocationRow
        Inherits DataRow
        Private tabletblClosedExtensionAllocation As tblClosedExtensionAllocationDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClosedExtensionAllocation = CType(Me.Table, tblClosedExtensionAllocationDataTable)
        End Sub
    End Class

    Public Class tblClosedExtensionAllocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClosedExtensionAllocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClosedExtensionAllocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClosedExtensionAllocationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClosedExternalTransactionRow
        Inherits DataRow
        Private tabletblClosedExternalTransaction As tblClosedExternalTransactionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClosedExternalTransaction = CType(Me.Table, tblClosedExternalTransactionDataTable)
        End Sub
    End Class

    Public Class tblClosedExternalTransactionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClosedExternalTransactionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClosedExternalTransactionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClosedExternalTransactionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClosedJournalRow
        Inherits DataRow
        Private tabletblClosedJournal As tblClosedJournalDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClosedJournal = CType(Me.Table, tblClosedJournalDataTable)
        End Sub
    End Class

    Public Class tblClosedJournalRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClosedJournalRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClosedJournalRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClosedJournalRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblClosedJournalAllocationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnJournalNo As DataColumn
        Private columnAllocatedAmt As DataColumn
        Private columnInvoiceNo As DataColumn
        Private columnPeriodCode As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClosedJournalAllocation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblClosedJournalAllocationRow
            Get
                Return CType(Me.Rows(index), tblClosedJournalAllocationRow)
            End Get
        End Property
        Public Event tblClosedJournalAllocationRowChanging As tblClosedJournalAllocationRowChangeEventHandler
        Public Event tblClosedJournalAllocationRowChanged As tblClosedJournalAllocationRowChangeEventHandler
        Public Event tblClosedJournalAllocationRowDeleting As tblClosedJournalAllocationRowChangeEventHandler
        Public Event tblClosedJournalAllocationRowDeleted As tblClosedJournalAllocationRowChangeEventHandler
        Public Overloads Sub AddtblClosedJournalAllocationRow(ByVal row As tblClosedJournalAllocationRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByJournalNoPeriodCode(ByVal JournalNo As Integer, ByVal PeriodCode As String) As tblClosedJournalAllocationRow
            Return CType(Me.Rows.Find(New Object() {JournalNo, PeriodCode}), tblClosedJournalAllocationRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblClosedJournalAllocationDataTable = CType(MyBase.Clone, tblClosedJournalAllocationDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblClosedJournalAllocationDataTable
        End Function
        Friend Sub InitVars()
            Me.columnJournalNo = MyBase.Columns("JournalNo")
            Me.columnAllocatedAmt = MyBase.Columns("AllocatedAmt")
            Me.columnInvoiceNo = MyBase.Columns("InvoiceNo")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
        End Sub
        Private Sub InitClass()
            Me.columnJournalNo = MyBase.Columns.Add("JournalNo", GetType(Integer))
            Me.columnAllocatedAmt = MyBase.Columns.Add("AllocatedAmt", GetType(Decimal))
            Me.columnInvoiceNo = MyBase.Columns.Add("InvoiceNo", GetType(String))
            Me.columnPeriodCode = MyBase.Columns.Add("PeriodCode", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnJournalNo, Me.columnPeriodCode}, True))
        End Sub
        Public Function NewtblClosedJournalAllocationRow() As tblClosedJournalAllocationRow
            Return CType(Me.NewRow, tblClosedJournalAllocationRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblClosedJournalAllocationRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClosedJournalAllocationRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblClosedJournalAllocationRowChanged(Me, New tblClosedJournalAllocationRowChangeEvent(CType(e.Row, tblClosedJournalAllocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblClosedJournalAllocationRowChanging(Me, New tblClosedJournalAllocationRowChangeEvent(CType(e.Row, tblClosedJournalAllocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblClosedJournalAllocationRowDeleted(Me, New tblClosedJournalAllocationRowChangeEvent(CType(e.Row, tblClosedJournalAllocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblClosedJournalAllocationRowDeleting(Me, New tblClosedJournalAllocationRowChangeEvent(CType(e.Row, tblClosedJournalAllocationRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblClosedJournalAllocationRow
        Inherits DataRow
        Private tabletblClosedJournalAllocation As tblClosedJournalAllocationDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClosedJournalAllocation = CType(Me.Table, tblClosedJournalAllocationDataTable)
        End Sub
    End Class

    Public Class tblClosedJournalAllocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClosedJournalAllocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClosedJournalAllocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClosedJournalAllocationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClosedLeaseDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClosedLease"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property RefNoColumn() As DataColumn
            Get
                Return Me.columnRefNo
            End Get
        End Property
        Public ReadOnly Property SuiteNoColumn() As DataColumn
            Get
                Return Me.columnSuiteNo
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property ItemIDColumn() As DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        Public ReadOnly Property ListPriceColumn() As DataColumn
            Get
                Return Me.columnListPrice
            End Get
        End Property
        Public ReadOnly Property PriceColumn() As DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        Public ReadOnly Property StartDateColumn() As DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        Public ReadOnly Property EnddateColumn() As DataColumn
            Get
                Return Me.columnEnddate
            End Get
        End Property
        Public ReadOnly Property NoteColumn() As DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        Public ReadOnly Property ChargeUnitColumn() As DataColumn
            Get
                Return Me.columnChargeUnit
            End Get
        End Property
        Public ReadOnly Property CreatedByColumn() As DataColumn
            Get
                Return Me.columnCreatedBy
            End Get
        End Property
    End Class

    Partial Public Class tblClosedLeaseRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClosedLease = CType(Me.Table, tblClosedLeaseDataTable)
        End Sub
    End Class

    Public Class tblClosedLeaseRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClosedLeaseRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClosedLeaseRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClosedLeaseRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblClosedReceiptRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClosedReceiptRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClosedReceiptRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClosedReceiptRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClosedReceiptAllocationDataTable
        Public ReadOnly Property ReceiptNoColumn() As DataColumn
            Get
                Return Me.columnReceiptNo
            End Get
        End Property
        Public ReadOnly Property AllocatedAmtColumn() As DataColumn
            Get
                Return Me.columnAllocatedAmt
            End Get
        End Property
        Public ReadOnly Property InvoiceNoColumn() As DataColumn
            Get
                Return Me.columnInvoiceNo
            End Get
        End Property
        Public ReadOnly Property PeriodCodeColumn() As DataColumn
            Get
                Return Me.columnPeriodCode
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblClosedReceiptAllocationRow
            Get
                Return CType(Me.Rows(index), tblClosedReceiptAllocationRow)
            End Get
        End Property
        Public Event tblClosedReceiptAllocationRowChanging As tblClosedReceiptAllocationRowChangeEventHandler
        Public Event tblClosedReceiptAllocationRowChanged As tblClosedReceiptAllocationRowChangeEventHandler
        Public Event tblClosedReceiptAllocationRowDeleting As tblClosedReceiptAllocationRowChangeEventHandler
        Public Event tblClosedReceiptAllocationRowDeleted As tblClosedReceiptAllocationRowChangeEventHandler
        Public Overloads Sub AddtblClosedReceiptAllocationRow(ByVal row As tblClosedReceiptAllocationRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByPeriodCodeReceiptNo(ByVal PeriodCode As String, ByVal ReceiptNo As Integer) As tblClosedReceiptAllocationRow
            Return CType(Me.Rows.Find(New Object() {PeriodCode, ReceiptNo}), tblClosedReceiptAllocationRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblClosedReceiptAllocationDataTable = CType(MyBase.Clone, tblClosedReceiptAllocationDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblClosedReceiptAllocationDataTable
        End Function
        Friend Sub InitVars()
            Me.columnReceiptNo = MyBase.Columns("ReceiptNo")
            Me.columnAllocatedAmt = MyBase.Columns("AllocatedAmt")
            Me.columnInvoiceNo = MyBase.Columns("InvoiceNo")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
        End Sub
        Private Sub InitClass()
            Me.columnReceiptNo = MyBase.Columns.Add("ReceiptNo", GetType(Integer))
            Me.columnAllocatedAmt = MyBase.Columns.Add("AllocatedAmt", GetType(Decimal))
            Me.columnInvoiceNo = MyBase.Columns.Add("InvoiceNo", GetType(String))
            Me.columnPeriodCode = MyBase.Columns.Add("PeriodCode", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnPeriodCode, Me.columnReceiptNo}, True))
        End Sub
        Public Function NewtblClosedReceiptAllocationRow() As tblClosedReceiptAllocationRow
            Return CType(Me.NewRow, tblClosedReceiptAllocationRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblClosedReceiptAllocationRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClosedReceiptAllocationRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblClosedReceiptAllocationRowChanged(Me, New tblClosedReceiptAllocationRowChangeEvent(CType(e.Row, tblClosedReceiptAllocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblClosedReceiptAllocationRowChanging(Me, New tblClosedReceiptAllocationRowChangeEvent(CType(e.Row, tblClosedReceiptAllocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblClosedReceiptAllocationRowDeleted(Me, New tblClosedReceiptAllocationRowChangeEvent(CType(e.Row, tblClosedReceiptAllocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblClosedReceiptAllocationRowDeleting(Me, New tblClosedReceiptAllocationRowChangeEvent(CType(e.Row, tblClosedReceiptAllocationRow), e.Action))
        End Sub
    End Class

    Public Class tblClosedReceiptAllocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClosedReceiptAllocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClosedReceiptAllocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClosedReceiptAllocationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClosedRecurringChargeDataTable
        Implements Global.System.Collections.IEnumerable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClosedRecurringCharge"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblClosedRecurringChargeRow
            Get
                Return CType(Me.Rows(index), tblClosedRecurringChargeRow)
            End Get
        End Property
        Public Event tblClosedRecurringChargeRowChanging As tblClosedRecurringChargeRowChangeEventHandler
        Public Event tblClosedRecurringChargeRowChanged As tblClosedRecurringChargeRowChangeEventHandler
        Public Event tblClosedRecurringChargeRowDeleting As tblClosedRecurringChargeRowChangeEventHandler
        Public Event tblClosedRecurringChargeRowDeleted As tblClosedRecurringChargeRowChangeEventHandler
        Public Overloads Sub AddtblClosedRecurringChargeRow(ByVal row As tblClosedRecurringChargeRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByRefNo(ByVal RefNo As Integer) As tblClosedRecurringChargeRow
            Return CType(Me.Rows.Find(New Object() {RefNo}), tblClosedRecurringChargeRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblClosedRecurringChargeDataTable = CType(MyBase.Clone, tblClosedRecurringChargeDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblClosedRecurringChargeDataTable
        End Function
        Friend Sub InitVars()
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnItemCode = MyBase.Columns("ItemCode")
            Me.columnActivityCode = MyBase.Columns("ActivityCode")
            Me.columnActivityID = MyBase.Columns("ActivityID")
            Me.columnInvoiceID = MyBase.Columns("InvoiceID")
            Me.columnInvoiceCode = MyBase.Columns("InvoiceCode")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnClientCode = MyBase.Columns("ClientCode")
            Me.columnUnitqty = MyBase.Columns("Unitqty")
            Me.columnUnitCharge = MyBase.Columns("UnitCharge")
            Me.columnBillingAmount = MyBase.Columns("BillingAmount")
            Me.columnTax = MyBase.Columns("Tax")
            Me.columnWithHeldTax = MyBase.Columns("WithHeldTax")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnUpdatedBy = MyBase.Columns("UpdatedBy")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnClosedby = MyBase.Columns("Closedby")
            Me.columnClosedTime = MyBase.Columns("ClosedTime")
        End Sub
    End Class

    Partial Public Class tblClosedRecurringChargeRow
        Inherits DataRow
        Private tabletblClosedRecurringCharge As tblClosedRecurringChargeDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClosedRecurringCharge = CType(Me.Table, tblClosedRecurringChargeDataTable)
        End Sub
    End Class

    Public Class tblClosedRecurringChargeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClosedRecurringChargeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClosedRecurringChargeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClosedRecurringChargeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClosedTaskRecordRow
        Inherits DataRow
        Private tabletblClosedTaskRecord As tblClosedTaskRecordDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClosedTaskRecord = CType(Me.Table, tblClosedTaskRecordDataTable)
        End Sub
    End Class

    Public Class tblClosedTaskRecordRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClosedTaskRecordRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClosedTaskRecordRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClosedTaskRecordRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClosedTaxTransactionDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClosedTaxTransaction"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
    End Class

    Partial Public Class tblClosedTaxTransactionRow
        Inherits DataRow
        Private tabletblClosedTaxTransaction As tblClosedTaxTransactionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClosedTaxTransaction = CType(Me.Table, tblClosedTaxTransactionDataTable)
        End Sub
    End Class

    Public Class tblClosedTaxTransactionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClosedTaxTransactionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClosedTaxTransactionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClosedTaxTransactionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblClosedTransactionDataTable
        Private columnRefNo As DataColumn
        Private columnActivityID As DataColumn
        Private columnActivityCode As DataColumn
        Private columnInvoiceID As DataColumn
        Private columnInvoiceGroup As DataColumn
        Private columnClientID As DataColumn
        Private columnClientCode As DataColumn
        Private columnTransDate As DataColumn
        Private columnPeriodCode As DataColumn
        Private columnStatus As DataColumn
        Private columnUnitQty As DataColumn
        Private columnUnitCharge As DataColumn
        Private columnBillingAmount As DataColumn
        Private columnTax As DataColumn
        Private columnWithheldTax As DataColumn
        Private columnDescription As DataColumn
        Private columnCreatedby As DataColumn
        Private columnDateEntered As DataColumn
        Private columnUpdatedby As DataColumn
        Private columnLastUpdated As DataColumn
        Private columnClosedby As DataColumn
        Private columnClosedTime As DataColumn
        Private columnSiteID As DataColumn
        Private columnCompanyID As DataColumn
        Private columnItemID As DataColumn
        Private columnItemCode As DataColumn
        Private columnSubClientCode As DataColumn
        Private columnSubClientName As DataColumn
        Private columnTaskRecordID As DataColumn
        Private columnTravellingSiteID As DataColumn
        Private columnHomeCurrency As DataColumn
        Private columntrvCurrency As DataColumn
        Private columntrvUnitCharge As DataColumn
        Private columntrvTax As DataColumn
        Private columntrvTaxRate As DataColumn
        Private columntrvBillingAmount As DataColumn
        Private columnExchangeRate As DataColumn
        Private columnCost As DataColumn
        Private columnMarkUp As DataColumn
        Private columnReferenceNo As DataColumn
        Private columnCourierCode As DataColumn
        Private columnCourierZone As DataColumn
        Private columnCourierWeight As DataColumn
        Private columnBookingNo As DataColumn
        Private columnSurcharge As DataColumn
        Private columntrvServiceTax As DataColumn
        Private columntrvServiceTaxRate As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClosedTransaction"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property RefNoColumn() As DataColumn
            Get
                Return Me.columnRefNo
            End Get
        End Property
        Public ReadOnly Property ActivityIDColumn() As DataColumn
            Get
                Return Me.columnActivityID
            End Get
        End Property
        Public ReadOnly Property ActivityCodeColumn() As DataColumn
            Get
                Return Me.columnActivityCode
            End Get
        End Property
        Public ReadOnly Property InvoiceIDColumn() As DataColumn
            Get
                Return Me.columnInvoiceID
            End Get
        End Property
        Public ReadOnly Property InvoiceGroupColumn() As DataColumn
            Get
                Return Me.columnInvoiceGroup
            End Get
        End Property
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property ClientCodeColumn() As DataColumn
            Get
                Return Me.columnClientCode
            End Get
        End Property
        Public ReadOnly Property TransDateColumn() As DataColumn
            Get
                Return Me.columnTransDate
            End Get
        End Property
        Public ReadOnly Property PeriodCodeColumn() As DataColumn
            Get
                Return Me.columnPeriodCode
            End Get
        End Property
        Public ReadOnly Property StatusColumn() As DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        Public ReadOnly Property UnitQtyColumn() As DataColumn
            Get
                Return Me.columnUnitQty
            End Get
        End Property
        Public ReadOnly Property UnitChargeColumn() As DataColumn
            Get
                Return Me.columnUnitCharge
            End Get
        End Property
        Public ReadOnly Property BillingAmountColumn() As DataColumn
            Get
                Return Me.columnBillingAmount
            End Get
        End Property
        Public ReadOnly Property TaxColumn() As DataColumn
            Get
                Return Me.columnTax
            End Get
        End Property
        Public ReadOnly Property WithheldTaxColumn() As DataColumn
            Get
                Return Me.columnWithheldTax
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property CreatedbyColumn() As DataColumn
            Get
                Return Me.columnCreatedby
            End Get
        End Property
        Public ReadOnly Property DateEnteredColumn() As DataColumn
            Get
                Return Me.columnDateEntered
            End Get
        End Property
        Public ReadOnly Property UpdatedbyColumn() As DataColumn
            Get
                Return Me.columnUpdatedby
            End Get
        End Property
        Public ReadOnly Property LastUpdatedColumn() As DataColumn
            Get
                Return Me.columnLastUpdated
            End Get
        End Property
        Public ReadOnly Property ClosedbyColumn() As DataColumn
            Get
                Return Me.columnClosedby
            End Get
        End Property
        Public ReadOnly Property ClosedTimeColumn() As DataColumn
            Get
                Return Me.columnClosedTime
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property CompanyIDColumn() As DataColumn
            Get
                Return Me.columnCompanyID
            End Get
        End Property
        Public ReadOnly Property ItemIDColumn() As DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        Public ReadOnly Property ItemCodeColumn() As DataColumn
            Get
                Return Me.columnItemCode
            End Get
        End Property
        Public ReadOnly Property SubClientCodeColumn() As DataColumn
            Get
                Return Me.columnSubClientCode
            End Get
        End Property
        Public ReadOnly Property SubClientNameColumn() As DataColumn
            Get
                Return Me.columnSubClientName
            End Get
        End Property
        Public ReadOnly Property TaskRecordIDColumn() As DataColumn
            Get
                Return Me.columnTaskRecordID
            End Get
        End Property
        Public ReadOnly Property TravellingSiteIDColumn() As DataColumn
            Get
                Return Me.columnTravellingSiteID
            End Get
        End Property
        Public ReadOnly Property HomeCurrencyColumn() As DataColumn
            Get
                Return Me.columnHomeCurrency
            End Get
        End Property
        Public ReadOnly Property trvCurrencyColumn() As DataColumn
            Get
                Return Me.columntrvCurrency
            End Get
        End Property
        Public ReadOnly Property trvUnitChargeColumn() As DataColumn
            Get
                Return Me.columntrvUnitCharge
            End Get
        End Property
        Public ReadOnly Property trvTaxColumn() As DataColumn
            Get
                Return Me.columntrvTax
            End Get
        End Property
        Public ReadOnly Property trvTaxRateColumn() As DataColumn
            Get
                Return Me.columntrvTaxRate
            End Get
        End Property
        Public ReadOnly Property trvBillingAmountColumn() As DataColumn
            Get
                Return Me.columntrvBillingAmount
            End Get
        End Property
        Public ReadOnly Property ExchangeRateColumn() As DataColumn
            Get
                Return Me.columnExchangeRate
            End Get
        End Property
        Public ReadOnly Property CostColumn() As DataColumn
            Get
                Return Me.columnCost
            End Get
        End Property
        Public ReadOnly Property MarkUpColumn() As DataColumn
            Get
                Return Me.columnMarkUp
            End Get
        End Property
        Public ReadOnly Property ReferenceNoColumn() As DataColumn
            Get
                Return Me.columnReferenceNo
            End Get
        End Property
        Public ReadOnly Property CourierCodeColumn() As DataColumn
            Get
                Return Me.columnCourierCode
            End Get
        End Property
        Public ReadOnly Property CourierZoneColumn() As DataColumn
            Get
                Return Me.columnCourierZone
            End Get
        End Property
        Public ReadOnly Property CourierWeightColumn() As DataColumn
            Get
                Return Me.columnCourierWeight
            End Get
        End Property
        Public ReadOnly Property BookingNoColumn() As DataColumn
            Get
                Return Me.columnBookingNo
            End Get
        End Property
        Public ReadOnly Property SurchargeColumn() As DataColumn
            Get
                Return Me.columnSurcharge
            End Get
        End Property
        Public ReadOnly Property trvServiceTaxColumn() As DataColumn
            Get
                Return Me.columntrvServiceTax
            End Get
        End Property
        Public ReadOnly Property trvServiceTaxRateColumn() As DataColumn
            Get
                Return Me.columntrvServiceTaxRate
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblClosedTransactionRow
            Get
                Return CType(Me.Rows(index), tblClosedTransactionRow)
            End Get
        End Property
        Public Event tblClosedTransactionRowChanging As tblClosedTransactionRowChangeEventHandler
        Public Event tblClosedTransactionRowChanged As tblClosedTransactionRowChangeEventHandler
        Public Event tblClosedTransactionRowDeleting As tblClosedTransactionRowChangeEventHandler
        Public Event tblClosedTransactionRowDeleted As tblClosedTransactionRowChangeEventHandler
        Public Overloads Sub AddtblClosedTransactionRow(ByVal row As tblClosedTransactionRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByRefNo(ByVal RefNo As Integer) As tblClosedTransactionRow
            Return CType(Me.Rows.Find(New Object() {RefNo}), tblClosedTransactionRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblClosedTransactionDataTable = CType(MyBase.Clone, tblClosedTransactionDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblClosedTransactionDataTable
        End Function
    End Class

    Partial Public Class tblClosedTransactionRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClosedTransaction = CType(Me.Table, tblClosedTransactionDataTable)
        End Sub
    End Class

    Public Class tblClosedTransactionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClosedTransactionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClosedTransactionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClosedTransactionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCommentsRow
        Inherits DataRow
        Private tabletblComments As tblCommentsDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblComments = CType(Me.Table, tblCommentsDataTable)
        End Sub
    End Class

    Public Class tblCommentsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCommentsRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCommentsRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCommentsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCommentsOutstandingDataTable
        Public Event tblCommentsOutstandingRowDeleted As tblCommentsOutstandingRowChangeEventHandler
        Public Overloads Sub AddtblCommentsOutstandingRow(ByVal row As tblCommentsOutstandingRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByInvoiceNo(ByVal InvoiceNo As String) As tblCommentsOutstandingRow
            Return CType(Me.Rows.Find(New Object() {InvoiceNo}), tblCommentsOutstandingRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblCommentsOutstandingDataTable = CType(MyBase.Clone, tblCommentsOutstandingDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblCommentsOutstandingDataTable
        End Function
        Friend Sub InitVars()
            Me.columnInvoiceNo = MyBase.Columns("InvoiceNo")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnCreateby = MyBase.Columns("Createby")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnUpdatedby = MyBase.Columns("Updatedby")
            Me.columnClosed = MyBase.Columns("Closed")
        End Sub
        Private Sub InitClass()
            Me.columnInvoiceNo = MyBase.Columns.Add("InvoiceNo", GetType(String))
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnPeriodCode = MyBase.Columns.Add("PeriodCode", GetType(String))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnComments = MyBase.Columns.Add("Comments", GetType(String))
            Me.columnCreateby = MyBase.Columns.Add("Createby", GetType(String))
            Me.columnDateCreated = MyBase.Columns.Add("DateCreated", GetType(Date))
            Me.columnLastUpdated = MyBase.Columns.Add("LastUpdated", GetType(Date))
            Me.columnUpdatedby = MyBase.Columns.Add("Updatedby", GetType(String))
            Me.columnClosed = MyBase.Columns.Add("Closed", GetType(Boolean))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnInvoiceNo}, True))
        End Sub
        Public Function NewtblCommentsOutstandingRow() As tblCommentsOutstandingRow
            Return CType(Me.NewRow, tblCommentsOutstandingRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblCommentsOutstandingRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCommentsOutstandingRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCommentsOutstandingRowChanged(Me, New tblCommentsOutstandingRowChangeEvent(CType(e.Row, tblCommentsOutstandingRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCommentsOutstandingRowChanging(Me, New tblCommentsOutstandingRowChangeEvent(CType(e.Row, tblCommentsOutstandingRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCommentsOutstandingRowDeleted(Me, New tblCommentsOutstandingRowChangeEvent(CType(e.Row, tblCommentsOutstandingRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCommentsOutstandingRowDeleting(Me, New tblCommentsOutstandingRowChangeEvent(CType(e.Row, tblCommentsOutstandingRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblCommentsOutstandingRow
        Inherits DataRow
        Private tabletblCommentsOutstanding As tblCommentsOutstandingDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCommentsOutstanding = CType(Me.Table, tblCommentsOutstandingDataTable)
        End Sub
    End Class

    Public Class tblCommentsOutstandingRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCommentsOutstandingRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCommentsOutstandingRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCommentsOutstandingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCommentsOutstandingSnrRow
        Inherits DataRow
        Private tabletblCommentsOutstandingSnr As tblCommentsOutstandingSnrDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCommentsOutstandingSnr = CType(Me.Table, tblCommentsOutstandingSnrDataTable)
        End Sub
    End Class

    Public Class tblCommentsOutstandingSnrRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCommentsOutstandingSnrRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCommentsOutstandingSnrRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCommentsOutstandingSnrRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCommentsSnrDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCommentsSnr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
    End Class

    Partial Public Class tblCommentsSnrRow
        Inherits DataRow
        Private tabletblCommentsSnr As tblCommentsSnrDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCommentsSnr = CType(Me.Table, tblCommentsSnrDataTable)
        End Sub
    End Class

    Public Class tblCommentsSnrRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCommentsSnrRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCommentsSnrRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCommentsSnrRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCommentsVariationRow
        Inherits DataRow
        Private tabletblCommentsVariation As tblCommentsVariationDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCommentsVariation = CType(Me.Table, tblCommentsVariationDataTable)
        End Sub
    End Class

    Public Class tblCommentsVariationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCommentsVariationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCommentsVariationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCommentsVariationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCommentsVariationSnrDataTable
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCommentsVariationSnrRow
            Get
                Return CType(Me.Rows(index), tblCommentsVariationSnrRow)
            End Get
        End Property
        Public Overloads Sub AddtblCommentsVariationSnrRow(ByVal row As tblCommentsVariationSnrRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByActivityIDInvoiceNo(ByVal ActivityID As String, ByVal InvoiceNo As String) As tblCommentsVariationSnrRow
            Return CType(Me.Rows.Find(New Object() {ActivityID, InvoiceNo}), tblCommentsVariationSnrRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblCommentsVariationSnrDataTable = CType(MyBase.Clone, tblCommentsVariationSnrDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblCommentsVariationSnrDataTable
        End Function
        Friend Sub InitVars()
            Me.columnInvoiceNo = MyBase.Columns("InvoiceNo")
            Me.columnActivityID = MyBase.Columns("ActivityID")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnClosed = MyBase.Columns("Closed")
            Me.columnSnrComments = MyBase.Columns("SnrComments")
            Me.columnCreateby = MyBase.Columns("Createby")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnUpdatedby = MyBase.Columns("Updatedby")
        End Sub
        Private Sub InitClass()
            Me.columnInvoiceNo = MyBase.Columns.Add("InvoiceNo", GetType(String))
            Me.columnActivityID = MyBase.Columns.Add("ActivityID", GetType(String))
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnPeriodCode = MyBase.Columns.Add("PeriodCode", GetType(String))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnClosed = MyBase.Columns.Add("Closed", GetType(Boolean))
            Me.columnSnrComments = MyBase.Columns.Add("SnrComments", GetType(String))
            Me.columnCreateby = MyBase.Columns.Add("Createby", GetType(String))
            Me.columnDateCreated = MyBase.Columns.Add("DateCreated", GetType(Date))
            Me.columnLastUpdated = MyBase.Columns.Add("LastUpdated", GetType(Date))
            Me.columnUpdatedby = MyBase.Columns.Add("Updatedby", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnActivityID, Me.columnInvoiceNo}, True))
        End Sub
        Public Function NewtblCommentsVariationSnrRow() As tblCommentsVariationSnrRow
            Return CType(Me.NewRow, tblCommentsVariationSnrRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblCommentsVariationSnrRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCommentsVariationSnrRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCommentsVariationSnrRowChanged(Me, New tblCommentsVariationSnrRowChangeEvent(CType(e.Row, tblCommentsVariationSnrRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCommentsVariationSnrRowChanging(Me, New tblCommentsVariationSnrRowChangeEvent(CType(e.Row, tblCommentsVariationSnrRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCommentsVariationSnrRowDeleted(Me, New tblCommentsVariationSnrRowChangeEvent(CType(e.Row, tblCommentsVariationSnrRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCommentsVariationSnrRowDeleting(Me, New tblCommentsVariationSnrRowChangeEvent(CType(e.Row, tblCommentsVariationSnrRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblCommentsVariationSnrRow
        Inherits DataRow
        Private tabletblCommentsVariationSnr As tblCommentsVariationSnrDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCommentsVariationSnr = CType(Me.Table, tblCommentsVariationSnrDataTable)
        End Sub
    End Class

    Public Class tblCommentsVariationSnrRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCommentsVariationSnrRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCommentsVariationSnrRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCommentsVariationSnrRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCompanyDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCompany"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property CompanyIDColumn() As DataColumn
            Get
                Return Me.columnCompanyID
            End Get
        End Property
        Public ReadOnly Property NameColumn() As DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        Public ReadOnly Property AltNameColumn() As DataColumn
            Get
                Return Me.columnAltName
            End Get
        End Property
        Public ReadOnly Property RegisteredNameColumn() As DataColumn
            Get
                Return Me.columnRegisteredName
            End Get
        End Property
        Public ReadOnly Property RegisteredNumberColumn() As DataColumn
            Get
                Return Me.columnRegisteredNumber
            End Get
        End Property
        Public ReadOnly Property DefaultLanguageColumn() As DataColumn
            Get
                Return Me.columnDefaultLanguage
            End Get
        End Property
        Public ReadOnly Property WebPageColumn() As DataColumn
            Get
                Return Me.columnWebPage
            End Get
        End Property
        Public ReadOnly Property EmailColumn() As DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        Public ReadOnly Property PhoneColumn() As DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        Public ReadOnly Property FaxColumn() As DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        Public ReadOnly Property UnitCodeColumn() As DataColumn
            Get
                Return Me.columnUnitCode
            End Get
        End Property
        Public ReadOnly Property CurrencyCodeColumn() As DataColumn
            Get
                Return Me.columnCurrencyCode
            End Get
        End Property
        Public ReadOnly Property AccountNameColumn() As DataColumn
            Get
                Return Me.columnAccountName
            End Get
        End Property
        Public ReadOnly Property AccountNoColumn() As DataColumn
            Get
                Return Me.columnAccountNo
            End Get
        End Property
        Public ReadOnly Property AddressLine1Column() As DataColumn
            Get
                Return Me.columnAddressLine1
            End Get
        End Property
        Public ReadOnly Property AddressLine2Column() As DataColumn
            Get
                Return Me.columnAddressLine2
            End Get
        End Property
        Public ReadOnly Property AddressLine3Column() As DataColumn
            Get
                Return Me.columnAddressLine3
            End Get
        End Property
        Public ReadOnly Property AltAddressLine1Column() As DataColumn
            Get
                Return Me.columnAltAddressLine1
            End Get
        End Property
        Public ReadOnly Property AltAddressLine2Column() As DataColumn
            Get
                Return Me.columnAltAddressLine2
            End Get
        End Property
    End Class

    Partial Public Class tblCompanyRow
        Public Property AltAddressLine3() As String
            Get
                Return CType(Me(Me.tabletblCompany.AltAddressLine3Column), String)
            End Get
            Set
                Me(Me.tabletblCompany.AltAddressLine3Column) = value
            End Set
        End Property
        Public Property PostCode() As String
            Get
                Return CType(Me(Me.tabletblCompany.PostCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblCompany.PostCodeColumn) = value
            End Set
        End Property
        Public Property AltRegisteredName() As String
            Get
                Return CType(Me(Me.tabletblCompany.AltRegisteredNameColumn), String)
            End Get
            Set
                Me(Me.tabletblCompany.AltRegisteredNameColumn) = value
            End Set
        End Property
        Public Function IsCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblCompany.CurrencyCodeColumn)
        End Function
        Public Function IsAccountNameNull() As Boolean
            Return Me.IsNull(Me.tabletblCompany.AccountNameColumn)
        End Function
    End Class

    Public Class tblCompanyRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCompanyRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCompanyRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCompanyRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblContactRow
        Inherits DataRow
        Private tabletblContact As tblContactDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblContact = CType(Me.Table, tblContactDataTable)
        End Sub
        Public Property ContactNo() As Integer
            Get
                Return CType(Me(Me.tabletblContact.ContactNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblContact.ContactNoColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblContact.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblContact.ClientIDColumn) = value
            End Set
        End Property
        Public Property Firstname() As String
            Get
                Return CType(Me(Me.tabletblContact.FirstnameColumn), String)
            End Get
            Set
                Me(Me.tabletblContact.FirstnameColumn) = value
            End Set
        End Property
        Public Property Lastname() As String
            Get
                Return CType(Me(Me.tabletblContact.LastnameColumn), String)
            End Get
            Set
                Me(Me.tabletblContact.LastnameColumn) = value
            End Set
        End Property
        Public Property AltFirstname() As String
            Get
                Return CType(Me(Me.tabletblContact.AltFirstnameColumn), String)
            End Get
            Set
                Me(Me.tabletblContact.AltFirstnameColumn) = value
            End Set
        End Property
        Public Property AltLastname() As String
            Get
                Return CType(Me(Me.tabletblContact.AltLastnameColumn), String)
            End Get
            Set
                Me(Me.tabletblContact.AltLastnameColumn) = value
            End Set
        End Property
        Public Property ContactPhone() As String
            Get
                Return CType(Me(Me.tabletblContact.ContactPhoneColumn), String)
            End Get
            Set
                Me(Me.tabletblContact.ContactPhoneColumn) = value
            End Set
        End Property
        Public Property ContactMobile() As String
            Get
                Return CType(Me(Me.tabletblContact.ContactMobileColumn), String)
            End Get
            Set
                Me(Me.tabletblContact.ContactMobileColumn) = value
            End Set
        End Property
        Public Property ContactEmail() As String
            Get
                Return CType(Me(Me.tabletblContact.ContactEmailColumn), String)
            End Get
            Set
                Me(Me.tabletblContact.ContactEmailColumn) = value
            End Set
        End Property
        Public Property HottdeskID() As String
            Get
                Return CType(Me(Me.tabletblContact.HottdeskIDColumn), String)
            End Get
            Set
                Me(Me.tabletblContact.HottdeskIDColumn) = value
            End Set
        End Property
        Public Property WorkSmartID() As Integer
            Get
                Return CType(Me(Me.tabletblContact.WorkSmartIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblContact.WorkSmartIDColumn) = value
            End Set
        End Property
        Public Property PrimaryContact() As Boolean
            Get
                Return CType(Me(Me.tabletblContact.PrimaryContactColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblContact.PrimaryContactColumn) = value
            End Set
        End Property
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblContact.ExtensionColumn), String)
            End Get
            Set
                Me(Me.tabletblContact.ExtensionColumn) = value
            End Set
        End Property
        Public Property Note() As String
            Get
                Return CType(Me(Me.tabletblContact.NoteColumn), String)
            End Get
            Set
                Me(Me.tabletblContact.NoteColumn) = value
            End Set
        End Property
        Public Property UMS() As String
            Get
                Return CType(Me(Me.tabletblContact.UMSColumn), String)
            End Get
            Set
                Me(Me.tabletblContact.UMSColumn) = value
            End Set
        End Property
        Public Property Title() As String
            Get
                Return CType(Me(Me.tabletblContact.TitleColumn), String)
            End Get
            Set
                Me(Me.tabletblContact.TitleColumn) = value
            End Set
        End Property
        Public Property PositionTitle() As String
            Get
                Return CType(Me(Me.tabletblContact.PositionTitleColumn), String)
            End Get
            Set
                Me(Me.tabletblContact.PositionTitleColumn) = value
            End Set
        End Property
    End Class

    Public Class tblContactRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblContactRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblContactRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblContactRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblContactIDCheckDataTable
        Private Sub InitClass()
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnContactNo = MyBase.Columns.Add("ContactNo", GetType(Integer))
            Me.columnCreatedby = MyBase.Columns.Add("Createdby", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnClientID, Me.columnContactNo}, True))
        End Sub
        Public Function NewtblContactIDCheckRow() As tblContactIDCheckRow
            Return CType(Me.NewRow, tblContactIDCheckRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblContactIDCheckRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblContactIDCheckRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblContactIDCheckRowChanged(Me, New tblContactIDCheckRowChangeEvent(CType(e.Row, tblContactIDCheckRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblContactIDCheckRowChanging(Me, New tblContactIDCheckRowChangeEvent(CType(e.Row, tblContactIDCheckRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblContactIDCheckRowDeleted(Me, New tblContactIDCheckRowChangeEvent(CType(e.Row, tblContactIDCheckRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblContactIDCheckRowDeleting(Me, New tblContactIDCheckRowChangeEvent(CType(e.Row, tblContactIDCheckRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblContactIDCheckRow
        Inherits DataRow
        Private tabletblContactIDCheck As tblContactIDCheckDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblContactIDCheck = CType(Me.Table, tblContactIDCheckDataTable)
        End Sub
    End Class

    Public Class tblContactIDCheckRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblContactIDCheckRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblContactIDCheckRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblContactIDCheckRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCountryDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCountry"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property CurrencyCodeColumn() As DataColumn
            Get
                Return Me.columnCurrencyCode
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCountryRow
            Get
                Return CType(Me.Rows(index), tblCountryRow)
            End Get
        End Property
        Public Event tblCountryRowChanging As tblCountryRowChangeEventHandler
    End Class

    Partial Public Class tblCountryRow
        Inherits DataRow
        Private tabletblCountry As tblCountryDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCountry = CType(Me.Table, tblCountryDataTable)
        End Sub
        Public Function IsCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblCountry.CurrencyCodeColumn)
        End Function
    End Class

    Public Class tblCountryRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCountryRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCountryRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCountryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCourierRow
        Inherits DataRow
        Private tabletblCourier As tblCourierDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCourier = CType(Me.Table, tblCourierDataTable)
        End Sub
        Public Property CourierCode() As Integer
            Get
                Return CType(Me(Me.tabletblCourier.CourierCodeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblCourier.CourierCodeColumn) = value
            End Set
        End Property
        Public Property Name() As String
            Get
                Return CType(Me(Me.tabletblCourier.NameColumn), String)
            End Get
            Set
                Me(Me.tabletblCourier.NameColumn) = value
            End Set
        End Property
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblCourier.CountryCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblCourier.CountryCodeColumn) = value
            End Set
        End Property
        Public Property ChargeOffset() As Decimal
            Get
                Return CType(Me(Me.tabletblCourier.ChargeOffsetColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblCourier.ChargeOffsetColumn) = value
            End Set
        End Property
    End Class

    Public Class tblCourierRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCourierRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCourierRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCourierRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCourierPriceRow
        Inherits DataRow
        Private tabletblCourierPrice As tblCourierPriceDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCourierPrice = CType(Me.Table, tblCourierPriceDataTable)
        End Sub
    End Class

    Public Class tblCourierPriceRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCourierPriceRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCourierPriceRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCourierPriceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCourierWeightRow
        Inherits DataRow
        Private tabletblCourierWeight As tblCourierWeightDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCourierWeight = CType(Me.Table, tblCourierWeightDataTable)
        End Sub
        Public Property CourierCode() As Integer
            Get
                Return CType(Me(Me.tabletblCourierWeight.CourierCodeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblCourierWeight.CourierCodeColumn) = value
            End Set
        End Property
        Public Property Weight() As Decimal
            Get
                Return CType(Me(Me.tabletblCourierWeight.WeightColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblCourierWeight.WeightColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblCourierWeight.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblCourierWeight.DescriptionColumn) = value
            End Set
        End Property
    End Class

    Public Class tblCourierWeightRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCourierWeightRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCourierWeightRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCourierWeightRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCourierZoneDataTable
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property CourierCodeColumn() As DataColumn
            Get
                Return Me.columnCourierCode
            End Get
        End Property
        Public ReadOnly Property ZoneCodeColumn() As DataColumn
            Get
                Return Me.columnZoneCode
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCourierZoneRow
            Get
                Return CType(Me.Rows(index), tblCourierZoneRow)
            End Get
        End Property
        Public Overloads Sub AddtblCourierZoneRow(ByVal row As tblCourierZoneRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByCourierCodeZoneCode(ByVal CourierCode As Integer, ByVal ZoneCode As String) As tblCourierZoneRow
            Return CType(Me.Rows.Find(New Object() {CourierCode, ZoneCode}), tblCourierZoneRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblCourierZoneDataTable = CType(MyBase.Clone, tblCourierZoneDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblCourierZoneDataTable
        End Function
        Friend Sub InitVars()
            Me.columnCourierCode = MyBase.Columns("CourierCode")
            Me.columnZoneCode = MyBase.Columns("ZoneCode")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        Private Sub InitClass()
            Me.columnCourierCode = MyBase.Columns.Add("CourierCode", GetType(Integer))
            Me.columnZoneCode = MyBase.Columns.Add("ZoneCode", GetType(String))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCourierCode, Me.columnZoneCode}, True))
        End Sub
        Public Function NewtblCourierZoneRow() As tblCourierZoneRow
            Return CType(Me.NewRow, tblCourierZoneRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblCourierZoneRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCourierZoneRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCourierZoneRowChanged(Me, New tblCourierZoneRowChangeEvent(CType(e.Row, tblCourierZoneRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCourierZoneRowChanging(Me, New tblCourierZoneRowChangeEvent(CType(e.Row, tblCourierZoneRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCourierZoneRowDeleted(Me, New tblCourierZoneRowChangeEvent(CType(e.Row, tblCourierZoneRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCourierZoneRowDeleting(Me, New tblCourierZoneRowChangeEvent(CType(e.Row, tblCourierZoneRow), e.Action))
        End Sub
        Public Sub RemovetblCourierZoneRow(ByVal row As tblCourierZoneRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblCourierZoneRow
        Inherits DataRow
        Private tabletblCourierZone As tblCourierZoneDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCourierZone = CType(Me.Table, tblCourierZoneDataTable)
        End Sub
        Public Property CourierCode() As Integer
            Get
                Return CType(Me(Me.tabletblCourierZone.CourierCodeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblCourierZone.CourierCodeColumn) = value
            End Set
        End Property
        Public Property ZoneCode() As String
            Get
                Return CType(Me(Me.tabletblCourierZone.ZoneCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblCourierZone.ZoneCodeColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblCourierZone.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblCourierZone.DescriptionColumn) = value
            End Set
        End Property
    End Class

    Public Class tblCourierZoneRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCourierZoneRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCourierZoneRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCourierZoneRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblCreditCardDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnCardTypeID As DataColumn
        Private columnName As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCreditCard"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCreditCardRow
            Get
                Return CType(Me.Rows(index), tblCreditCardRow)
            End Get
        End Property
        Public Event tblCreditCardRowChanging As tblCreditCardRowChangeEventHandler
        Public Event tblCreditCardRowChanged As tblCreditCardRowChangeEventHandler
        Public Event tblCreditCardRowDeleting As tblCreditCardRowChangeEventHandler
        Public Event tblCreditCardRowDeleted As tblCreditCardRowChangeEventHandler
        Public Overloads Sub AddtblCreditCardRow(ByVal row As tblCreditCardRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByCardTypeID(ByVal CardTypeID As Integer) As tblCreditCardRow
            Return CType(Me.Rows.Find(New Object() {CardTypeID}), tblCreditCardRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblCreditCardDataTable = CType(MyBase.Clone, tblCreditCardDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblCreditCardDataTable
        End Function
        Friend Sub InitVars()
            Me.columnCardTypeID = MyBase.Columns("CardTypeID")
            Me.columnName = MyBase.Columns("Name")
        End Sub
        Private Sub InitClass()
            Me.columnCardTypeID = MyBase.Columns.Add("CardTypeID", GetType(Integer))
            Me.columnName = MyBase.Columns.Add("Name", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCardTypeID}, True))
        End Sub
        Public Function NewtblCreditCardRow() As tblCreditCardRow
            Return CType(Me.NewRow, tblCreditCardRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblCreditCardRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCreditCardRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCreditCardRowChanged(Me, New tblCreditCardRowChangeEvent(CType(e.Row, tblCreditCardRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCreditCardRowChanging(Me, New tblCreditCardRowChangeEvent(CType(e.Row, tblCreditCardRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCreditCardRowDeleted(Me, New tblCreditCardRowChangeEvent(CType(e.Row, tblCreditCardRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCreditCardRowDeleting(Me, New tblCreditCardRowChangeEvent(CType(e.Row, tblCreditCardRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblCreditCardRow
        Inherits DataRow
        Private tabletblCreditCard As tblCreditCardDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCreditCard = CType(Me.Table, tblCreditCardDataTable)
        End Sub
    End Class

    Public Class tblCreditCardRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCreditCardRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCreditCardRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCreditCardRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCreditNoteDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCreditNote"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCreditNoteRow
            Get
                Return CType(Me.Rows(index), tblCreditNoteRow)
            End Get
        End Property
        Public Event tblCreditNoteRowChanging As tblCreditNoteRowChangeEventHandler
        Public Event tblCreditNoteRowChanged As tblCreditNoteRowChangeEventHandler
        Public Event tblCreditNoteRowDeleting As tblCreditNoteRowChangeEventHandler
        Public Event tblCreditNoteRowDeleted As tblCreditNoteRowChangeEventHandler
        Public Overloads Sub AddtblCreditNoteRow(ByVal row As tblCreditNoteRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class tblCreditNoteRow
        Inherits DataRow
        Private tabletblCreditNote As tblCreditNoteDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCreditNote = CType(Me.Table, tblCreditNoteDataTable)
        End Sub
    End Class

    Public Class tblCreditNoteRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCreditNoteRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCreditNoteRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCreditNoteRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCreditNoteAllocationDataTable
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblCreditNoteAllocationDataTable
        End Function
        Friend Sub InitVars()
            Me.columnCreditNoteID = MyBase.Columns("CreditNoteID")
            Me.columnAllocatedAmt = MyBase.Columns("AllocatedAmt")
            Me.columnInvoiceNo = MyBase.Columns("InvoiceNo")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
        End Sub
        Private Sub InitClass()
            Me.columnCreditNoteID = MyBase.Columns.Add("CreditNoteID", GetType(Integer))
            Me.columnAllocatedAmt = MyBase.Columns.Add("AllocatedAmt", GetType(Decimal))
            Me.columnInvoiceNo = MyBase.Columns.Add("InvoiceNo", GetType(String))
            Me.columnPeriodCode = MyBase.Columns.Add("PeriodCode", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCreditNoteID, Me.columnPeriodCode}, True))
        End Sub
        Public Function NewtblCreditNoteAllocationRow() As tblCreditNoteAllocationRow
            Return CType(Me.NewRow, tblCreditNoteAllocationRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblCreditNoteAllocationRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCreditNoteAllocationRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCreditNoteAllocationRowChanged(Me, New tblCreditNoteAllocationRowChangeEvent(CType(e.Row, tblCreditNoteAllocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCreditNoteAllocationRowChanging(Me, New tblCreditNoteAllocationRowChangeEvent(CType(e.Row, tblCreditNoteAllocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCreditNoteAllocationRowDeleted(Me, New tblCreditNoteAllocationRowChangeEvent(CType(e.Row, tblCreditNoteAllocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCreditNoteAllocationRowDeleting(Me, New tblCreditNoteAllocationRowChangeEvent(CType(e.Row, tblCreditNoteAllocationRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblCreditNoteAllocationRow
        Inherits DataRow
        Private tabletblCreditNoteAllocation As tblCreditNoteAllocationDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCreditNoteAllocation = CType(Me.Table, tblCreditNoteAllocationDataTable)
        End Sub
    End Class

    Public Class tblCreditNoteAllocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCreditNoteAllocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCreditNoteAllocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCreditNoteAllocationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCreditNoteJournalRow
        Inherits DataRow
        Private tabletblCreditNoteJournal As tblCreditNoteJournalDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCreditNoteJournal = CType(Me.Table, tblCreditNoteJournalDataTable)
        End Sub
    End Class

    Public Class tblCreditNoteJournalRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCreditNoteJournalRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCreditNoteJournalRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCreditNoteJournalRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCurrencyRow
        Inherits DataRow
        Private tabletblCurrency As tblCurrencyDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCurrency = CType(Me.Table, tblCurrencyDataTable)
        End Sub
        Public Function IsCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblCurrency.CurrencyCodeColumn)
        End Function
    End Class

    Public Class tblCurrencyRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCurrencyRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCurrencyRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCurrencyRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCurrentTransactionDataTable
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property CompanyIDColumn() As DataColumn
            Get
                Return Me.columnCompanyID
            End Get
        End Property
        Public ReadOnly Property ItemIDColumn() As DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        Public ReadOnly Property ItemCodeColumn() As DataColumn
            Get
                Return Me.columnItemCode
            End Get
        End Property
        Public ReadOnly Property SubClientCodeColumn() As DataColumn
            Get
                Return Me.columnSubClientCode
            End Get
        End Property
        Public ReadOnly Property SubClientNameColumn() As DataColumn
            Get
                Return Me.columnSubClientName
            End Get
        End Property
        Public ReadOnly Property TaskRecordIDColumn() As DataColumn
            Get
                Return Me.columnTaskRecordID
            End Get
        End Property
        Public ReadOnly Property TravellingSiteIDColumn() As DataColumn
            Get
                Return Me.columnTravellingSiteID
            End Get
        End Property
        Public ReadOnly Property HomeCurrencyColumn() As DataColumn
            Get
                Return Me.columnHomeCurrency
            End Get
        End Property
        Public ReadOnly Property trvCurrencyColumn() As DataColumn
            Get
                Return Me.columntrvCurrency
            End Get
        End Property
        Public ReadOnly Property trvUnitChargeColumn() As DataColumn
            Get
                Return Me.columntrvUnitCharge
            End Get
        End Property
        Public ReadOnly Property trvTaxColumn() As DataColumn
            Get
                Return Me.columntrvTax
            End Get
        End Property
        Public ReadOnly Property trvTaxRateColumn() As DataColumn
            Get
                Return Me.columntrvTaxRate
            End Get
        End Property
        Public ReadOnly Property trvBillingAmountColumn() As DataColumn
            Get
                Return Me.columntrvBillingAmount
            End Get
        End Property
        Public ReadOnly Property ExchangeRateColumn() As DataColumn
            Get
                Return Me.columnExchangeRate
            End Get
        End Property
        Public ReadOnly Property CostColumn() As DataColumn
            Get
                Return Me.columnCost
            End Get
        End Property
        Public ReadOnly Property MarkUpColumn() As DataColumn
            Get
                Return Me.columnMarkUp
            End Get
        End Property
        Public ReadOnly Property ReferenceNoColumn() As DataColumn
            Get
                Return Me.columnReferenceNo
            End Get
        End Property
        Public ReadOnly Property CourierCodeColumn() As DataColumn
            Get
                Return Me.columnCourierCode
            End Get
        End Property
        Public ReadOnly Property CourierZoneColumn() As DataColumn
            Get
                Return Me.columnCourierZone
            End Get
        End Property
        Public ReadOnly Property CourierWeightColumn() As DataColumn
            Get
                Return Me.columnCourierWeight
            End Get
        End Property
        Public ReadOnly Property BookingNoColumn() As DataColumn
            Get
                Return Me.columnBookingNo
            End Get
        End Property
        Public ReadOnly Property SurchargeColumn() As DataColumn
            Get
                Return Me.columnSurcharge
            End Get
        End Property
        Public ReadOnly Property trvServiceTaxColumn() As DataColumn
            Get
                Return Me.columntrvServiceTax
            End Get
        End Property
        Public ReadOnly Property trvServiceTaxRateColumn() As DataColumn
            Get
                Return Me.columntrvServiceTaxRate
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCurrentTransactionRow
            Get
                Return CType(Me.Rows(index), tblCurrentTransactionRow)
            End Get
        End Property
        Public Overloads Sub AddtblCurrentTransactionRow(ByVal row As tblCurrentTransactionRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByRefNo(ByVal RefNo As Integer) As tblCurrentTransactionRow
            Return CType(Me.Rows.Find(New Object() {RefNo}), tblCurrentTransactionRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblCurrentTransactionDataTable = CType(MyBase.Clone, tblCurrentTransactionDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblCurrentTransactionDataTable
        End Function
        Friend Sub InitVars()
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnActivityID = MyBase.Columns("ActivityID")
            Me.columnActivityCode = MyBase.Columns("ActivityCode")
            Me.columnInvoiceID = MyBase.Columns("InvoiceID")
            Me.columnInvoiceGroup = MyBase.Columns("InvoiceGroup")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnClientCode = MyBase.Columns("ClientCode")
            Me.columnTransDate = MyBase.Columns("TransDate")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnUnitQty = MyBase.Columns("UnitQty")
            Me.columnUnitCharge = MyBase.Columns("UnitCharge")
            Me.columnBillingAmount = MyBase.Columns("BillingAmount")
            Me.columnTax = MyBase.Columns("Tax")
            Me.columnWithheldTax = MyBase.Columns("WithheldTax")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCreatedby = MyBase.Columns("Createdby")
            Me.columnDateEntered = MyBase.Columns("DateEntered")
            Me.columnUpdatedby = MyBase.Columns("Updatedby")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnClosedby = MyBase.Columns("Closedby")
            Me.columnClosedTime = MyBase.Columns("ClosedTime")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnCompanyID = MyBase.Columns("CompanyID")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnItemCode = MyBase.Columns("ItemCode")
            Me.columnSubClientCode = MyBase.Columns("SubClientCode")
            Me.columnSubClientName = MyBase.Columns("SubClientName")
            Me.columnTaskRecordID = MyBase.Columns("TaskRecordID")
            Me.columnTravellingSiteID = MyBase.Columns("TravellingSiteID")
            Me.columnHomeCurrency = MyBase.Columns("HomeCurrency")
            Me.columntrvCurrency = MyBase.Columns("trvCurrency")
            Me.columntrvUnitCharge = MyBase.Columns("trvUnitCharge")
            Me.columntrvTax = MyBase.Columns("trvTax")
            Me.columntrvTaxRate = MyBase.Columns("trvTaxRate")
            Me.columntrvBillingAmount = MyBase.Columns("trvBillingAmount")
            Me.columnExchangeRate = MyBase.Columns("ExchangeRate")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnMarkUp = MyBase.Columns("MarkUp")
            Me.columnReferenceNo = MyBase.Columns("ReferenceNo")
            Me.columnCourierCode = MyBase.Columns("CourierCode")
            Me.columnCourierZone = MyBase.Columns("CourierZone")
            Me.columnCourierWeight = MyBase.Columns("CourierWeight")
            Me.columnBookingNo = MyBase.Columns("BookingNo")
            Me.columnSurcharge = MyBase.Columns("Surcharge")
            Me.columntrvServiceTax = MyBase.Columns("trvServiceTax")
            Me.columntrvServiceTaxRate = MyBase.Columns("trvServiceTaxRate")
        End Sub
    End Class

    Partial Public Class tblCurrentTransactionRow
        Public Property Surcharge() As Decimal
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.SurchargeColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.SurchargeColumn) = value
            End Set
        End Property
        Public Property trvServiceTax() As Decimal
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.trvServiceTaxColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.trvServiceTaxColumn) = value
            End Set
        End Property
        Public Property trvServiceTaxRate() As Decimal
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.trvServiceTaxRateColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.trvServiceTaxRateColumn) = value
            End Set
        End Property
    End Class

    Public Class tblCurrentTransactionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCurrentTransactionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCurrentTransactionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCurrentTransactionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblDTManualItemRow
        Inherits DataRow
        Private tabletblDTManualItem As tblDTManualItemDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDTManualItem = CType(Me.Table, tblDTManualItemDataTable)
        End Sub
    End Class

    Public Class tblDTManualItemRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblDTManualItemRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblDTManualItemRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblDTManualItemRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblDTManualItemMasterRow
        Inherits DataRow
        Private tabletblDTManualItemMaster As tblDTManualItemMasterDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDTManualItemMaster = CType(Me.Table, tblDTManualItemMasterDataTable)
        End Sub
    End Class

    Public Class tblDTManualItemMasterRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblDTManualItemMasterRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblDTManualItemMasterRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblDTManualItemMasterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblDeliveryMethodDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnDeliveryCode As DataColumn
        Private columnName As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblDeliveryMethod"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblDeliveryMethodRow
            Get
                Return CType(Me.Rows(index), tblDeliveryMethodRow)
            End Get
        End Property
        Public Event tblDeliveryMethodRowChanging As tblDeliveryMethodRowChangeEventHandler
        Public Event tblDeliveryMethodRowChanged As tblDeliveryMethodRowChangeEventHandler
        Public Event tblDeliveryMethodRowDeleting As tblDeliveryMethodRowChangeEventHandler
        Public Event tblDeliveryMethodRowDeleted As tblDeliveryMethodRowChangeEventHandler
        Public Overloads Sub AddtblDeliveryMethodRow(ByVal row As tblDeliveryMethodRow)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblDeliveryMethodDataTable = CType(MyBase.Clone, tblDeliveryMethodDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblDeliveryMethodDataTable
        End Function
        Friend Sub InitVars()
            Me.columnDeliveryCode = MyBase.Columns("DeliveryCode")
            Me.columnName = MyBase.Columns("Name")
        End Sub
        Private Sub InitClass()
            Me.columnDeliveryCode = MyBase.Columns.Add("DeliveryCode", GetType(Integer))
            Me.columnName = MyBase.Columns.Add("Name", GetType(String))
        End Sub
        Public Function NewtblDeliveryMethodRow() As tblDeliveryMethodRow
            Return CType(Me.NewRow, tblDeliveryMethodRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblDeliveryMethodRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblDeliveryMethodRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblDeliveryMethodRowChanged(Me, New tblDeliveryMethodRowChangeEvent(CType(e.Row, tblDeliveryMethodRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblDeliveryMethodRowChanging(Me, New tblDeliveryMethodRowChangeEvent(CType(e.Row, tblDeliveryMethodRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblDeliveryMethodRowDeleted(Me, New tblDeliveryMethodRowChangeEvent(CType(e.Row, tblDeliveryMethodRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblDeliveryMethodRowDeleting(Me, New tblDeliveryMethodRowChangeEvent(CType(e.Row, tblDeliveryMethodRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblDeliveryMethodRow
        Inherits DataRow
        Private tabletblDeliveryMethod As tblDeliveryMethodDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDeliveryMethod = CType(Me.Table, tblDeliveryMethodDataTable)
        End Sub
    End Class

    Public Class tblDeliveryMethodRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblDeliveryMethodRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblDeliveryMethodRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblDeliveryMethodRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblDeliveryOptionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnClientID As DataColumn
        Private columnDeliveryCode As DataColumn
        Private columnItemised As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblDeliveryOption"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblDeliveryOptionRow
            Get
                Return CType(Me.Rows(index), tblDeliveryOptionRow)
            End Get
        End Property
        Public Event tblDeliveryOptionRowChanging As tblDeliveryOptionRowChangeEventHandler
        Public Event tblDeliveryOptionRowChanged As tblDeliveryOptionRowChangeEventHandler
        Public Event tblDeliveryOptionRowDeleting As tblDeliveryOptionRowChangeEventHandler
        Public Event tblDeliveryOptionRowDeleted As tblDeliveryOptionRowChangeEventHandler
        Public Overloads Sub AddtblDeliveryOptionRow(ByVal row As tblDeliveryOptionRow)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblDeliveryOptionDataTable = CType(MyBase.Clone, tblDeliveryOptionDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblDeliveryOptionDataTable
        End Function
        Friend Sub InitVars()
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnDeliveryCode = MyBase.Columns("DeliveryCode")
            Me.columnItemised = MyBase.Columns("Itemised")
        End Sub
        Private Sub InitClass()
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnDeliveryCode = MyBase.Columns.Add("DeliveryCode", GetType(Integer))
            Me.columnItemised = MyBase.Columns.Add("Itemised", GetType(Boolean))
        End Sub
        Public Function NewtblDeliveryOptionRow() As tblDeliveryOptionRow
            Return CType(Me.NewRow, tblDeliveryOptionRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblDeliveryOptionRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblDeliveryOptionRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblDeliveryOptionRowChanged(Me, New tblDeliveryOptionRowChangeEvent(CType(e.Row, tblDeliveryOptionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblDeliveryOptionRowChanging(Me, New tblDeliveryOptionRowChangeEvent(CType(e.Row, tblDeliveryOptionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblDeliveryOptionRowDeleted(Me, New tblDeliveryOptionRowChangeEvent(CType(e.Row, tblDeliveryOptionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblDeliveryOptionRowDeleting(Me, New tblDeliveryOptionRowChangeEvent(CType(e.Row, tblDeliveryOptionRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblDeliveryOptionRow
        Inherits DataRow
        Private tabletblDeliveryOption As tblDeliveryOptionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDeliveryOption = CType(Me.Table, tblDeliveryOptionDataTable)
        End Sub
    End Class

    Public Class tblDeliveryOptionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblDeliveryOptionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblDeliveryOptionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblDeliveryOptionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblDepartmentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnDepartmentCode As DataColumn
        Private columnDescription As DataColumn
        Private columnIsDefault As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblDepartment"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblDepartmentRow
            Get
                Return CType(Me.Rows(index), tblDepartmentRow)
            End Get
        End Property
        Public Event tblDepartmentRowChanging As tblDepartmentRowChangeEventHandler
        Public Event tblDepartmentRowChanged As tblDepartmentRowChangeEventHandler
        Public Event tblDepartmentRowDeleting As tblDepartmentRowChangeEventHandler
        Public Event tblDepartmentRowDeleted As tblDepartmentRowChangeEventHandler
        Public Overloads Sub AddtblDepartmentRow(ByVal row As tblDepartmentRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByDepartmentCode(ByVal DepartmentCode As String) As tblDepartmentRow
            Return CType(Me.Rows.Find(New Object() {DepartmentCode}), tblDepartmentRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblDepartmentDataTable = CType(MyBase.Clone, tblDepartmentDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblDepartmentDataTable
        End Function
        Friend Sub InitVars()
            Me.columnDepartmentCode = MyBase.Columns("DepartmentCode")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnIsDefault = MyBase.Columns("IsDefault")
        End Sub
        Private Sub InitClass()
            Me.columnDepartmentCode = MyBase.Columns.Add("DepartmentCode", GetType(String))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
            Me.columnIsDefault = MyBase.Columns.Add("IsDefault", GetType(Boolean))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnDepartmentCode}, True))
        End Sub
        Public Function NewtblDepartmentRow() As tblDepartmentRow
            Return CType(Me.NewRow, tblDepartmentRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblDepartmentRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblDepartmentRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblDepartmentRowChanged(Me, New tblDepartmentRowChangeEvent(CType(e.Row, tblDepartmentRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblDepartmentRowChanging(Me, New tblDepartmentRowChangeEvent(CType(e.Row, tblDepartmentRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblDepartmentRowDeleted(Me, New tblDepartmentRowChangeEvent(CType(e.Row, tblDepartmentRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblDepartmentRowDeleting(Me, New tblDepartmentRowChangeEvent(CType(e.Row, tblDepartmentRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblDepartmentRow
        Inherits DataRow
        Private tabletblDepartment As tblDepartmentDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDepartment = CType(Me.Table, tblDepartmentDataTable)
        End Sub
    End Class

    Public Class tblDepartmentRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblDepartmentRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblDepartmentRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblDepartmentRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblDepositBilledDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblDepositBilled"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property DepositBillNoColumn() As DataColumn
            Get
                Return Me.columnDepositBillNo
            End Get
        End Property
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property ClientCodeColumn() As DataColumn
            Get
                Return Me.columnClientCode
            End Get
        End Property
        Public ReadOnly Property ItemIDColumn() As DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        Public ReadOnly Property ItemCodeColumn() As DataColumn
            Get
                Return Me.columnItemCode
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property BilledAmtColumn() As DataColumn
            Get
                Return Me.columnBilledAmt
            End Get
        End Property
        Public ReadOnly Property PeriodCodeColumn() As DataColumn
            Get
                Return Me.columnPeriodCode
            End Get
        End Property
        Public ReadOnly Property BillingDateColumn() As DataColumn
            Get
                Return Me.columnBillingDate
            End Get
        End Property
        Public ReadOnly Property NoteColumn() As DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        Public ReadOnly Property PaidColumn() As DataColumn
            Get
                Return Me.columnPaid
            End Get
        End Property
        Public ReadOnly Property DateCreatedColumn() As DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        Public ReadOnly Property CreatedbyColumn() As DataColumn
            Get
                Return Me.columnCreatedby
            End Get
        End Property
        Public ReadOnly Property LastUpdatedColumn() As DataColumn
            Get
                Return Me.columnLastUpdated
            End Get
        End Property
        Public ReadOnly Property UpdatedbyColumn() As DataColumn
            Get
                Return Me.columnUpdatedby
            End Get
        End Property
        Public ReadOnly Property DepositNoColumn() As DataColumn
            Get
                Return Me.columnDepositNo
            End Get
        End Property
        Public ReadOnly Property OwingAmtColumn() As DataColumn
            Get
                Return Me.columnOwingAmt
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblDepositBilledRow
            Get
                Return CType(Me.Rows(index), tblDepositBilledRow)
            End Get
        End Property
        Public Event tblDepositBilledRowChanging As tblDepositBilledRowChangeEventHandler
        Public Event tblDepositBilledRowChanged As tblDepositBilledRowChangeEventHandler
    End Class

    Partial Public Class tblDepositBilledRow
        Inherits DataRow
        Private tabletblDepositBilled As tblDepositBilledDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDepositBilled = CType(Me.Table, tblDepositBilledDataTable)
        End Sub
        Public Property DepositBillNo() As Integer
            Get
                Return CType(Me(Me.tabletblDepositBilled.DepositBillNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblDepositBilled.DepositBillNoColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblDepositBilled.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblDepositBilled.ClientIDColumn) = value
            End Set
        End Property
        Public Property ClientCode() As String
            Get
                Return CType(Me(Me.tabletblDepositBilled.ClientCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblDepositBilled.ClientCodeColumn) = value
            End Set
        End Property
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblDepositBilled.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tabletblDepositBilled.ItemIDColumn) = value
            End Set
        End Property
        Public Property ItemCode() As String
            Get
                Return CType(Me(Me.tabletblDepositBilled.ItemCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblDepositBilled.ItemCodeColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblDepositBilled.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblDepositBilled.SiteIDColumn) = value
            End Set
        End Property
        Public Property BilledAmt() As Decimal
            Get
                Return CType(Me(Me.tabletblDepositBilled.BilledAmtColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblDepositBilled.BilledAmtColumn) = value
            End Set
        End Property
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblDepositBilled.PeriodCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblDepositBilled.PeriodCodeColumn) = value
            End Set
        End Property
        Public Property BillingDate() As Date
            Get
                Return CType(Me(Me.tabletblDepositBilled.BillingDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblDepositBilled.BillingDateColumn) = value
            End Set
        End Property
        Public Property Note() As String
            Get
                Return CType(Me(Me.tabletblDepositBilled.NoteColumn), String)
            End Get
            Set
                Me(Me.tabletblDepositBilled.NoteColumn) = value
            End Set
        End Property
        Public Property Paid() As Boolean
            Get
                Return CType(Me(Me.tabletblDepositBilled.PaidColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblDepositBilled.PaidColumn) = value
            End Set
        End Property
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblDepositBilled.DateCreatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblDepositBilled.DateCreatedColumn) = value
            End Set
        End Property
        Public Property Createdby() As String
            Get
                Return CType(Me(Me.tabletblDepositBilled.CreatedbyColumn), String)
            End Get
            Set
                Me(Me.tabletblDepositBilled.CreatedbyColumn) = value
            End Set
        End Property
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblDepositBilled.LastUpdatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblDepositBilled.LastUpdatedColumn) = value
            End Set
        End Property
        Public Property Updatedby() As String
            Get
                Return CType(Me(Me.tabletblDepositBilled.UpdatedbyColumn), String)
            End Get
            Set
                Me(Me.tabletblDepositBilled.UpdatedbyColumn) = value
            End Set
        End Property
        Public Property DepositNo() As Integer
            Get
                Return CType(Me(Me.tabletblDepositBilled.DepositNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblDepositBilled.DepositNoColumn) = value
            End Set
        End Property
        Public Property OwingAmt() As Decimal
            Get
                Return CType(Me(Me.tabletblDepositBilled.OwingAmtColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblDepositBilled.OwingAmtColumn) = value
            End Set
        End Property
    End Class

    Public Class tblDepositBilledRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblDepositBilledRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblDepositBilledRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblDepositBilledRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblDepositJournalRow
        Inherits DataRow
        Private tabletblDepositJournal As tblDepositJournalDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDepositJournal = CType(Me.Table, tblDepositJournalDataTable)
        End Sub
    End Class

    Public Class tblDepositJournalRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblDepositJournalRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblDepositJournalRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblDepositJournalRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblDepositReceiptDataTable
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblDepositReceiptDataTable = CType(MyBase.Clone, tblDepositReceiptDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblDepositReceiptDataTable
        End Function
        Friend Sub InitVars()
            Me.columnReceiptNo = MyBase.Columns("ReceiptNo")
            Me.columnAllocatedAmt = MyBase.Columns("AllocatedAmt")
            Me.columnInvoiceNo = MyBase.Columns("InvoiceNo")
            Me.columnDepositNo = MyBase.Columns("DepositNo")
        End Sub
        Private Sub InitClass()
            Me.columnReceiptNo = MyBase.Columns.Add("ReceiptNo", GetType(Integer))
            Me.columnAllocatedAmt = MyBase.Columns.Add("AllocatedAmt", GetType(Decimal))
            Me.columnInvoiceNo = MyBase.Columns.Add("InvoiceNo", GetType(String))
            Me.columnDepositNo = MyBase.Columns.Add("DepositNo", GetType(Integer))
        End Sub
        Public Function NewtblDepositReceiptRow() As tblDepositReceiptRow
            Return CType(Me.NewRow, tblDepositReceiptRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblDepositReceiptRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblDepositReceiptRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblDepositReceiptRowChanged(Me, New tblDepositReceiptRowChangeEvent(CType(e.Row, tblDepositReceiptRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblDepositReceiptRowChanging(Me, New tblDepositReceiptRowChangeEvent(CType(e.Row, tblDepositReceiptRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblDepositReceiptRowDeleted(Me, New tblDepositReceiptRowChangeEvent(CType(e.Row, tblDepositReceiptRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblDepositReceiptRowDeleting(Me, New tblDepositReceiptRowChangeEvent(CType(e.Row, tblDepositReceiptRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblDepositReceiptRow
        Inherits DataRow
        Private tabletblDepositReceipt As tblDepositReceiptDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDepositReceipt = CType(Me.Table, tblDepositReceiptDataTable)
        End Sub
    End Class

    Public Class tblDepositReceiptRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblDepositReceiptRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblDepositReceiptRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblDepositReceiptRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblDepositRefundedDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblDepositRefunded"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblDepositRefundedRow
            Get
                Return CType(Me.Rows(index), tblDepositRefundedRow)
            End Get
        End Property
        Public Event tblDepositRefundedRowChanging As tblDepositRefundedRowChangeEventHandler
        Public Event tblDepositRefundedRowChanged As tblDepositRefundedRowChangeEventHandler
        Public Event tblDepositRefundedRowDeleting As tblDepositRefundedRowChangeEventHandler
        Public Event tblDepositRefundedRowDeleted As tblDepositRefundedRowChangeEventHandler
        Public Overloads Sub AddtblDepositRefundedRow(ByVal row As tblDepositRefundedRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByRefundNo(ByVal RefundNo As Integer) As tblDepositRefundedRow
            Return CType(Me.Rows.Find(New Object() {RefundNo}), tblDepositRefundedRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblDepositRefundedDataTable = CType(MyBase.Clone, tblDepositRefundedDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblDepositRefundedDataTable
        End Function
        Friend Sub InitVars()
            Me.columnRefundNo = MyBase.Columns("RefundNo")
            Me.columnDepositNo = MyBase.Columns("DepositNo")
            Me.columnRefundAmt = MyBase.Columns("RefundAmt")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
            Me.columnRefundDate = MyBase.Columns("RefundDate")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnCreatedby = MyBase.Columns("Createdby")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnUpdatedby = MyBase.Columns("Updatedby")
            Me.columnRefundedby = MyBase.Columns("Refundedby")
            Me.columnRefundedTime = MyBase.Columns("RefundedTime")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnSiteID = MyBase.Columns("SiteID")
        End Sub
    End Class

    Partial Public Class tblDepositRefundedRow
        Inherits DataRow
        Private tabletblDepositRefunded As tblDepositRefundedDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDepositRefunded = CType(Me.Table, tblDepositRefundedDataTable)
        End Sub
    End Class

    Public Class tblDepositRefundedRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblDepositRefundedRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblDepositRefundedRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblDepositRefundedRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblDictionaryRow
        Inherits DataRow
        Private tabletblDictionary As tblDictionaryDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDictionary = CType(Me.Table, tblDictionaryDataTable)
        End Sub
    End Class

    Public Class tblDictionaryRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblDictionaryRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblDictionaryRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblDictionaryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblDictionary_ActivityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnActivityID As DataColumn
        Private columnLanguageID As DataColumn
        Private columnAltDescription As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblDictionary_Activity"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblDictionary_ActivityRow
            Get
                Return CType(Me.Rows(index), tblDictionary_ActivityRow)
            End Get
        End Property
        Public Event tblDictionary_ActivityRowChanging As tblDictionary_ActivityRowChangeEventHandler
        Public Event tblDictionary_ActivityRowChanged As tblDictionary_ActivityRowChangeEventHandler
        Public Event tblDictionary_ActivityRowDeleting As tblDictionary_ActivityRowChangeEventHandler
        Public Event tblDictionary_ActivityRowDeleted As tblDictionary_ActivityRowChangeEventHandler
        Public Overloads Sub AddtblDictionary_ActivityRow(ByVal row As tblDictionary_ActivityRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByActivityIDLanguageID(ByVal ActivityID As String, ByVal LanguageID As Integer) As tblDictionary_ActivityRow
            Return CType(Me.Rows.Find(New Object() {ActivityID, LanguageID}), tblDictionary_ActivityRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblDictionary_ActivityDataTable = CType(MyBase.Clone, tblDictionary_ActivityDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblDictionary_ActivityDataTable
        End Function
        Friend Sub InitVars()
            Me.columnActivityID = MyBase.Columns("ActivityID")
            Me.columnLanguageID = MyBase.Columns("LanguageID")
            Me.columnAltDescription = MyBase.Columns("AltDescription")
        End Sub
        Private Sub InitClass()
            Me.columnActivityID = MyBase.Columns.Add("ActivityID", GetType(String))
            Me.columnLanguageID = MyBase.Columns.Add("LanguageID", GetType(Integer))
            Me.columnAltDescription = MyBase.Columns.Add("AltDescription", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnActivityID, Me.columnLanguageID}, True))
        End Sub
        Public Function NewtblDictionary_ActivityRow() As tblDictionary_ActivityRow
            Return CType(Me.NewRow, tblDictionary_ActivityRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblDictionary_ActivityRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblDictionary_ActivityRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblDictionary_ActivityRowChanged(Me, New tblDictionary_ActivityRowChangeEvent(CType(e.Row, tblDictionary_ActivityRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblDictionary_ActivityRowChanging(Me, New tblDictionary_ActivityRowChangeEvent(CType(e.Row, tblDictionary_ActivityRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblDictionary_ActivityRowDeleted(Me, New tblDictionary_ActivityRowChangeEvent(CType(e.Row, tblDictionary_ActivityRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblDictionary_ActivityRowDeleting(Me, New tblDictionary_ActivityRowChangeEvent(CType(e.Row, tblDictionary_ActivityRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblDictionary_ActivityRow
        Inherits DataRow
        Private tabletblDictionary_Activity As tblDictionary_ActivityDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDictionary_Activity = CType(Me.Table, tblDictionary_ActivityDataTable)
        End Sub
    End Class

    Public Class tblDictionary_ActivityRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblDictionary_ActivityRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblDictionary_ActivityRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblDictionary_ActivityRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblDictionary_InvoiceDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblDictionary_Invoice"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblDictionary_InvoiceRow
            Get
                Return CType(Me.Rows(index), tblDictionary_InvoiceRow)
            End Get
        End Property
    End Class

    Partial Public Class tblDictionary_InvoiceRow
        Inherits DataRow
        Private tabletblDictionary_Invoice As tblDictionary_InvoiceDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDictionary_Invoice = CType(Me.Table, tblDictionary_InvoiceDataTable)
        End Sub
    End Class

    Public Class tblDictionary_InvoiceRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblDictionary_InvoiceRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblDictionary_InvoiceRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblDictionary_InvoiceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblDiskUsageCustomRateRow
        Inherits DataRow
        Private tabletblDiskUsageCustomRate As tblDiskUsageCustomRateDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDiskUsageCustomRate = CType(Me.Table, tblDiskUsageCustomRateDataTable)
        End Sub
    End Class

    Public Class tblDiskUsageCustomRateRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblDiskUsageCustomRateRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblDiskUsageCustomRateRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblDiskUsageCustomRateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblDiskUsageDefaultRateDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnSiteID As DataColumn
        Private columnItemID As DataColumn
        Private columnCompliment As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblDiskUsageDefaultRate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblDiskUsageDefaultRateRow
            Get
                Return CType(Me.Rows(index), tblDiskUsageDefaultRateRow)
            End Get
        End Property
        Public Event tblDiskUsageDefaultRateRowChanging As tblDiskUsageDefaultRateRowChangeEventHandler
        Public Event tblDiskUsageDefaultRateRowChanged As tblDiskUsageDefaultRateRowChangeEventHandler
        Public Event tblDiskUsageDefaultRateRowDeleting As tblDiskUsageDefaultRateRowChangeEventHandler
        Public Event tblDiskUsageDefaultRateRowDeleted As tblDiskUsageDefaultRateRowChangeEventHandler
        Public Overloads Sub AddtblDiskUsageDefaultRateRow(ByVal row As tblDiskUsageDefaultRateRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindBySiteID(ByVal SiteID As String) As tblDiskUsageDefaultRateRow
            Return CType(Me.Rows.Find(New Object() {SiteID}), tblDiskUsageDefaultRateRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblDiskUsageDefaultRateDataTable = CType(MyBase.Clone, tblDiskUsageDefaultRateDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblDiskUsageDefaultRateDataTable
        End Function
        Friend Sub InitVars()
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnCompliment = MyBase.Columns("Compliment")
        End Sub
        Private Sub InitClass()
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnItemID = MyBase.Columns.Add("ItemID", GetType(String))
            Me.columnCompliment = MyBase.Columns.Add("Compliment", GetType(Short))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSiteID}, True))
        End Sub
        Public Function NewtblDiskUsageDefaultRateRow() As tblDiskUsageDefaultRateRow
            Return CType(Me.NewRow, tblDiskUsageDefaultRateRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblDiskUsageDefaultRateRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblDiskUsageDefaultRateRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblDiskUsageDefaultRateRowChanged(Me, New tblDiskUsageDefaultRateRowChangeEvent(CType(e.Row, tblDiskUsageDefaultRateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblDiskUsageDefaultRateRowChanging(Me, New tblDiskUsageDefaultRateRowChangeEvent(CType(e.Row, tblDiskUsageDefaultRateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblDiskUsageDefaultRateRowDeleted(Me, New tblDiskUsageDefaultRateRowChangeEvent(CType(e.Row, tblDiskUsageDefaultRateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblDiskUsageDefaultRateRowDeleting(Me, New tblDiskUsageDefaultRateRowChangeEvent(CType(e.Row, tblDiskUsageDefaultRateRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblDiskUsageDefaultRateRow
        Inherits DataRow
        Private tabletblDiskUsageDefaultRate As tblDiskUsageDefaultRateDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDiskUsageDefaultRate = CType(Me.Table, tblDiskUsageDefaultRateDataTable)
        End Sub
    End Class

    Public Class tblDiskUsageDefaultRateRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblDiskUsageDefaultRateRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblDiskUsageDefaultRateRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblDiskUsageDefaultRateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblDiskUsageVirtualPackageCompDataTable
        Private Sub InitClass()
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnItemID = MyBase.Columns.Add("ItemID", GetType(String))
            Me.columnCompliment = MyBase.Columns.Add("Compliment", GetType(Short))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSiteID, Me.columnItemID}, True))
        End Sub
        Public Function NewtblDiskUsageVirtualPackageCompRow() As tblDiskUsageVirtualPackageCompRow
            Return CType(Me.NewRow, tblDiskUsageVirtualPackageCompRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblDiskUsageVirtualPackageCompRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblDiskUsageVirtualPackageCompRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblDiskUsageVirtualPackageCompRowChanged(Me, New tblDiskUsageVirtualPackageCompRowChangeEvent(CType(e.Row, tblDiskUsageVirtualPackageCompRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblDiskUsageVirtualPackageCompRowChanging(Me, New tblDiskUsageVirtualPackageCompRowChangeEvent(CType(e.Row, tblDiskUsageVirtualPackageCompRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblDiskUsageVirtualPackageCompRowDeleted(Me, New tblDiskUsageVirtualPackageCompRowChangeEvent(CType(e.Row, tblDiskUsageVirtualPackageCompRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblDiskUsageVirtualPackageCompRowDeleting(Me, New tblDiskUsageVirtualPackageCompRowChangeEvent(CType(e.Row, tblDiskUsageVirtualPackageCompRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblDiskUsageVirtualPackageCompRow
        Inherits DataRow
        Private tabletblDiskUsageVirtualPackageComp As tblDiskUsageVirtualPackageCompDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDiskUsageVirtualPackageComp = CType(Me.Table, tblDiskUsageVirtualPackageCompDataTable)
        End Sub
    End Class

    Public Class tblDiskUsageVirtualPackageCompRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblDiskUsageVirtualPackageCompRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblDiskUsageVirtualPackageCompRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblDiskUsageVirtualPackageCompRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblEnquiryBookDataTable
        Public ReadOnly Property AgentColumn() As DataColumn
            Get
                Return Me.columnAgent
            End Get
        End Property
        Public ReadOnly Property AdColumn() As DataColumn
            Get
                Return Me.columnAd
            End Get
        End Property
        Public ReadOnly Property AltCompanyNameColumn() As DataColumn
            Get
                Return Me.columnAltCompanyName
            End Get
        End Property
        Public ReadOnly Property AddressLine1Column() As DataColumn
            Get
                Return Me.columnAddressLine1
            End Get
        End Property
        Public ReadOnly Property AddressLine2Column() As DataColumn
            Get
                Return Me.columnAddressLine2
            End Get
        End Property
        Public ReadOnly Property AddressLine3Column() As DataColumn
            Get
                Return Me.columnAddressLine3
            End Get
        End Property
        Public ReadOnly Property AltAddressLine1Column() As DataColumn
            Get
                Return Me.columnAltAddressLine1
            End Get
        End Property
        Public ReadOnly Property AltAddressLine2Column() As DataColumn
            Get
                Return Me.columnAltAddressLine2
            End Get
        End Property
        Public ReadOnly Property AltAddressLine3Column() As DataColumn
            Get
                Return Me.columnAltAddressLine3
            End Get
        End Property
        Public ReadOnly Property PostCodeColumn() As DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        Public ReadOnly Property EnquiryStatusColumn() As DataColumn
            Get
                Return Me.columnEnquiryStatus
            End Get
        End Property
        Public ReadOnly Property DateCreatedColumn() As DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        Public ReadOnly Property CreatedByColumn() As DataColumn
            Get
                Return Me.columnCreatedBy
            End Get
        End Property
        Public ReadOnly Property UpdatedByColumn() As DataColumn
            Get
                Return Me.columnUpdatedBy
            End Get
        End Property
        Public ReadOnly Property LastUpdatedColumn() As DataColumn
            Get
                Return Me.columnLastUpdated
            End Get
        End Property
        Public ReadOnly Property Description1Column() As DataColumn
            Get
                Return Me.columnDescription1
            End Get
        End Property
        Public ReadOnly Property Description2Column() As DataColumn
            Get
                Return Me.columnDescription2
            End Get
        End Property
        Public ReadOnly Property GuarantorNameColumn() As DataColumn
            Get
                Return Me.columnGuarantorName
            End Get
        End Property
        Public ReadOnly Property AltGuarantorNameColumn() As DataColumn
            Get
                Return Me.columnAltGuarantorName
            End Get
        End Property
        Public ReadOnly Property GuarantorContactNoColumn() As DataColumn
            Get
                Return Me.columnGuarantorContactNo
            End Get
        End Property
        Public ReadOnly Property GuarantorAddressColumn() As DataColumn
            Get
                Return Me.columnGuarantorAddress
            End Get
        End Property
        Public ReadOnly Property AltGuarantorAddressColumn() As DataColumn
            Get
                Return Me.columnAltGuarantorAddress
            End Get
        End Property
        Public ReadOnly Property PassportNoColumn() As DataColumn
            Get
                Return Me.columnPassportNo
            End Get
        End Property
        Public ReadOnly Property DriverLicenceNoColumn() As DataColumn
            Get
                Return Me.columnDriverLicenceNo
            End Get
        End Property
        Public ReadOnly Property DLIssueDateColumn() As DataColumn
            Get
                Return Me.columnDLIssueDate
            End Get
        End Property
        Public ReadOnly Property DLIssuePlaceColumn() As DataColumn
            Get
                Return Me.columnDLIssuePlace
            End Get
        End Property
        Public ReadOnly Property PPIssueDateColumn() As DataColumn
            Get
                Return Me.columnPPIssueDate
            End Get
        End Property
        Public ReadOnly Property PPIssuePlaceColumn() As DataColumn
            Get
                Return Me.columnPPIssuePlace
            End Get
        End Property
        Public ReadOnly Property EnquiryNoColumn() As DataColumn
            Get
                Return Me.columnEnquiryNo
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblEnquiryBookRow
            Get
                Return CType(Me.Rows(index), tblEnquiryBookRow)
            End Get
        End Property
        Public Event tblEnquiryBookRowChanging As tblEnquiryBookRowChangeEventHandler
        Public Event tblEnquiryBookRowChanged As tblEnquiryBookRowChangeEventHandler
        Public Event tblEnquiryBookRowDeleting As tblEnquiryBookRowChangeEventHandler
        Public Event tblEnquiryBookRowDeleted As tblEnquiryBookRowChangeEventHandler
        Public Overloads Sub AddtblEnquiryBookRow(ByVal row As tblEnquiryBookRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByEnquiryRefNo(ByVal EnquiryRefNo As Integer) As tblEnquiryBookRow
            Return CType(Me.Rows.Find(New Object() {EnquiryRefNo}), tblEnquiryBookRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblEnquiryBookDataTable = CType(MyBase.Clone, tblEnquiryBookDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblEnquiryBookDataTable
        End Function
        Friend Sub InitVars()
            Me.columnEnquiryRefNo = MyBase.Columns("EnquiryRefNo")
            Me.columnEnquiryDate = MyBase.Columns("EnquiryDate")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnAltFirstname = MyBase.Columns("AltFirstname")
            Me.columnAltLastname = MyBase.Columns("AltLastname")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnPositionTitle = MyBase.Columns("PositionTitle")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnMobile = MyBase.Columns("Mobile")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnWebAddress = MyBase.Columns("WebAddress")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnEnquirySource = MyBase.Columns("EnquirySource")
            Me.columnEnquiryType = MyBase.Columns("EnquiryType")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnApproxStartDate = MyBase.Columns("ApproxStartDate")
            Me.columnNoOfPeople = MyBase.Columns("NoOfPeople")
            Me.columnTypeOfBusiness = MyBase.Columns("TypeOfBusiness")
            Me.columnReferredBy = MyBase.Columns("ReferredBy")
            Me.columnAgent = MyBase.Columns("Agent")
            Me.columnAd = MyBase.Columns("Ad")
            Me.columnAltCompanyName = MyBase.Columns("AltCompanyName")
            Me.columnAddressLine1 = MyBase.Columns("AddressLine1")
            Me.columnAddressLine2 = MyBase.Columns("AddressLine2")
            Me.columnAddressLine3 = MyBase.Columns("AddressLine3")
            Me.columnAltAddressLine1 = MyBase.Columns("AltAddressLine1")
            Me.columnAltAddressLine2 = MyBase.Columns("AltAddressLine2")
            Me.columnAltAddressLine3 = MyBase.Columns("AltAddressLine3")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnEnquiryStatus = MyBase.Columns("EnquiryStatus")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnUpdatedBy = MyBase.Columns("UpdatedBy")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnDescription1 = MyBase.Columns("Description1")
            Me.columnDescription2 = MyBase.Columns("Description2")
            Me.columnGuarantorName = MyBase.Columns("GuarantorName")
            Me.columnAltGuarantorName = MyBase.Columns("AltGuarantorName")
            Me.columnGuarantorContactNo = MyBase.Columns("GuarantorContactNo")
            Me.columnGuarantorAddress = MyBase.Columns("GuarantorAddress")
            Me.columnAltGuarantorAddress = MyBase.Columns("AltGuarantorAddress")
            Me.columnPassportNo = MyBase.Columns("PassportNo")
            Me.columnDriverLicenceNo = MyBase.Columns("DriverLicenceNo")
            Me.columnDLIssueDate = MyBase.Columns("DLIssueDate")
            Me.columnDLIssuePlace = MyBase.Columns("DLIssuePlace")
            Me.columnPPIssueDate = MyBase.Columns("PPIssueDate")
            Me.columnPPIssuePlace = MyBase.Columns("PPIssuePlace")
            Me.columnEnquiryNo = MyBase.Columns("EnquiryNo")
        End Sub
    End Class

    Partial Public Class tblEnquiryBookRow
        Public Property GuarantorContactNo() As String
            Get
                Return CType(Me(Me.tabletblEnquiryBook.GuarantorContactNoColumn), String)
            End Get
            Set
                Me(Me.tabletblEnquiryBook.GuarantorContactNoColumn) = value
            End Set
        End Property
        Public Property GuarantorAddress() As String
            Get
                Return CType(Me(Me.tabletblEnquiryBook.GuarantorAddressColumn), String)
            End Get
            Set
                Me(Me.tabletblEnquiryBook.GuarantorAddressColumn) = value
            End Set
        End Property
        Public Property AltGuarantorAddress() As String
            Get
                Return CType(Me(Me.tabletblEnquiryBook.AltGuarantorAddressColumn), String)
            End Get
            Set
                Me(Me.tabletblEnquiryBook.AltGuarantorAddressColumn) = value
            End Set
        End Property
        Public Property PassportNo() As String
            Get
                Return CType(Me(Me.tabletblEnquiryBook.PassportNoColumn), String)
            End Get
            Set
                Me(Me.tabletblEnquiryBook.PassportNoColumn) = value
            End Set
        End Property
        Public Property DriverLicenceNo() As String
            Get
                Return CType(Me(Me.tabletblEnquiryBook.DriverLicenceNoColumn), String)
            End Get
            Set
                Me(Me.tabletblEnquiryBook.DriverLicenceNoColumn) = value
            End Set
        End Property
        Public Property DLIssueDate() As String
            Get
                Return CType(Me(Me.tabletblEnquiryBook.DLIssueDateColumn), String)
            End Get
            Set
                Me(Me.tabletblEnquiryBook.DLIssueDateColumn) = value
            End Set
        End Property
        Public Property DLIssuePlace() As String
            Get
                Return CType(Me(Me.tabletblEnquiryBook.DLIssuePlaceColumn), String)
            End Get
            Set
                Me(Me.tabletblEnquiryBook.DLIssuePlaceColumn) = value
            End Set
        End Property
        Public Property PPIssueDate() As String
            Get
                Return CType(Me(Me.tabletblEnquiryBook.PPIssueDateColumn), String)
            End Get
            Set
                Me(Me.tabletblEnquiryBook.PPIssueDateColumn) = value
            End Set
        End Property
        Public Property PPIssuePlace() As String
            Get
                Return CType(Me(Me.tabletblEnquiryBook.PPIssuePlaceColumn), String)
            End Get
            Set
                Me(Me.tabletblEnquiryBook.PPIssuePlaceColumn) = value
            End Set
        End Property
        Public Property EnquiryNo() As Integer
            Get
                Return CType(Me(Me.tabletblEnquiryBook.EnquiryNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblEnquiryBook.EnquiryNoColumn) = value
            End Set
        End Property
    End Class

    Public Class tblEnquiryBookRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblEnquiryBookRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblEnquiryBookRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblEnquiryBookRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblEnquiryBook_SuiteDealRow
        Inherits DataRow
        Private tabletblEnquiryBook_SuiteDeal As tblEnquiryBook_SuiteDealDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEnquiryBook_SuiteDeal = CType(Me.Table, tblEnquiryBook_SuiteDealDataTable)
        End Sub
    End Class

    Public Class tblEnquiryBook_SuiteDealRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblEnquiryBook_SuiteDealRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblEnquiryBook_SuiteDealRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblEnquiryBook_SuiteDealRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblEnquiryBook_SuiteSelectionDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEnquiryBook_SuiteSelection"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class

    Partial Public Class tblEnquiryBook_SuiteSelectionRow
        Inherits DataRow
        Private tabletblEnquiryBook_SuiteSelection As tblEnquiryBook_SuiteSelectionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEnquiryBook_SuiteSelection = CType(Me.Table, tblEnquiryBook_SuiteSelectionDataTable)
        End Sub
    End Class

    Public Class tblEnquiryBook_SuiteSelectionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblEnquiryBook_SuiteSelectionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblEnquiryBook_SuiteSelectionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblEnquiryBook_SuiteSelectionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblEnquiryBook_ValueAddDataTable
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblEnquiryBook_ValueAddRow
            Get
                Return CType(Me.Rows(index), tblEnquiryBook_ValueAddRow)
            End Get
        End Property
        Public Event tblEnquiryBook_ValueAddRowChanging As tblEnquiryBook_ValueAddRowChangeEventHandler
        Public Event tblEnquiryBook_ValueAddRowChanged As tblEnquiryBook_ValueAddRowChangeEventHandler
        Public Event tblEnquiryBook_ValueAddRowDeleting As tblEnquiryBook_ValueAddRowChangeEventHandler
        Public Event tblEnquiryBook_ValueAddRowDeleted As tblEnquiryBook_ValueAddRowChangeEventHandler
        Public Overloads Sub AddtblEnquiryBook_ValueAddRow(ByVal row As tblEnquiryBook_ValueAddRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByEnquiryRefNoProposalItemType(ByVal EnquiryRefNo As Integer, ByVal ProposalItemType As Integer) As tblEnquiryBook_ValueAddRow
            Return CType(Me.Rows.Find(New Object() {EnquiryRefNo, ProposalItemType}), tblEnquiryBook_ValueAddRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblEnquiryBook_ValueAddDataTable = CType(MyBase.Clone, tblEnquiryBook_ValueAddDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblEnquiryBook_ValueAddDataTable
        End Function
        Friend Sub InitVars()
            Me.columnEnquiryRefNo = MyBase.Columns("EnquiryRefNo")
            Me.columnProposalItemType = MyBase.Columns("ProposalItemType")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnListPrice = MyBase.Columns("ListPrice")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnExtensionNo = MyBase.Columns("ExtensionNo")
            Me.columnVLAN = MyBase.Columns("VLAN")
        End Sub
        Private Sub InitClass()
            Me.columnEnquiryRefNo = MyBase.Columns.Add("EnquiryRefNo", GetType(Integer))
            Me.columnProposalItemType = MyBase.Columns.Add("ProposalItemType", GetType(Integer))
            Me.columnItemID = MyBase.Columns.Add("ItemID", GetType(String))
            Me.columnListPrice = MyBase.Columns.Add("ListPrice", GetType(Decimal))
            Me.columnPrice = MyBase.Columns.Add("Price", GetType(Decimal))
            Me.columnQty = MyBase.Columns.Add("Qty", GetType(Integer))
            Me.columnExtensionNo = MyBase.Columns.Add("ExtensionNo", GetType(String))
            Me.columnVLAN = MyBase.Columns.Add("VLAN", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEnquiryRefNo, Me.columnProposalItemType}, True))
        End Sub
        Public Function NewtblEnquiryBook_ValueAddRow() As tblEnquiryBook_ValueAddRow
            Return CType(Me.NewRow, tblEnquiryBook_ValueAddRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblEnquiryBook_ValueAddRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEnquiryBook_ValueAddRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblEnquiryBook_ValueAddRowChanged(Me, New tblEnquiryBook_ValueAddRowChangeEvent(CType(e.Row, tblEnquiryBook_ValueAddRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblEnquiryBook_ValueAddRowChanging(Me, New tblEnquiryBook_ValueAddRowChangeEvent(CType(e.Row, tblEnquiryBook_ValueAddRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblEnquiryBook_ValueAddRowDeleted(Me, New tblEnquiryBook_ValueAddRowChangeEvent(CType(e.Row, tblEnquiryBook_ValueAddRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblEnquiryBook_ValueAddRowDeleting(Me, New tblEnquiryBook_ValueAddRowChangeEvent(CType(e.Row, tblEnquiryBook_ValueAddRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblEnquiryBook_ValueAddRow
        Inherits DataRow
        Private tabletblEnquiryBook_ValueAdd As tblEnquiryBook_ValueAddDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEnquiryBook_ValueAdd = CType(Me.Table, tblEnquiryBook_ValueAddDataTable)
        End Sub
    End Class

    Public Class tblEnquiryBook_ValueAddRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblEnquiryBook_ValueAddRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblEnquiryBook_ValueAddRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblEnquiryBook_ValueAddRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblEnquiryImageDataTable
        Public Function FindByEnquiryRefNo(ByVal EnquiryRefNo As Integer) As tblEnquiryImageRow
            Return CType(Me.Rows.Find(New Object() {EnquiryRefNo}), tblEnquiryImageRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblEnquiryImageDataTable = CType(MyBase.Clone, tblEnquiryImageDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblEnquiryImageDataTable
        End Function
        Friend Sub InitVars()
            Me.columnEnquiryRefNo = MyBase.Columns("EnquiryRefNo")
            Me.columnCompanyLogo = MyBase.Columns("CompanyLogo")
        End Sub
        Private Sub InitClass()
            Me.columnEnquiryRefNo = MyBase.Columns.Add("EnquiryRefNo", GetType(Integer))
            Me.columnCompanyLogo = MyBase.Columns.Add("CompanyLogo", GetType(Byte()))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEnquiryRefNo}, True))
        End Sub
        Public Function NewtblEnquiryImageRow() As tblEnquiryImageRow
            Return CType(Me.NewRow, tblEnquiryImageRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblEnquiryImageRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEnquiryImageRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblEnquiryImageRowChanged(Me, New tblEnquiryImageRowChangeEvent(CType(e.Row, tblEnquiryImageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblEnquiryImageRowChanging(Me, New tblEnquiryImageRowChangeEvent(CType(e.Row, tblEnquiryImageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblEnquiryImageRowDeleted(Me, New tblEnquiryImageRowChangeEvent(CType(e.Row, tblEnquiryImageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblEnquiryImageRowDeleting(Me, New tblEnquiryImageRowChangeEvent(CType(e.Row, tblEnquiryImageRow), e.Action))
        End Sub
        Public Sub RemovetblEnquiryImageRow(ByVal row As tblEnquiryImageRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblEnquiryImageRow
        Inherits DataRow
        Private tabletblEnquiryImage As tblEnquiryImageDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEnquiryImage = CType(Me.Table, tblEnquiryImageDataTable)
        End Sub
        Public Property EnquiryRefNo() As Integer
            Get
                Return CType(Me(Me.tabletblEnquiryImage.EnquiryRefNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblEnquiryImage.EnquiryRefNoColumn) = value
            End Set
        End Property
        Public Property CompanyLogo() As Byte()
            Get
                Return CType(Me(Me.tabletblEnquiryImage.CompanyLogoColumn), Byte())
            End Get
            Set
                Me(Me.tabletblEnquiryImage.CompanyLogoColumn) = value
            End Set
        End Property
    End Class

    Public Class tblEnquiryImageRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblEnquiryImageRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblEnquiryImageRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblEnquiryImageRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblEnquirySourceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnEnquirySource As DataColumn
        Private columnDescription As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEnquirySource"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblEnquirySourceRow
            Get
                Return CType(Me.Rows(index), tblEnquirySourceRow)
            End Get
        End Property
        Public Event tblEnquirySourceRowChanging As tblEnquirySourceRowChangeEventHandler
        Public Event tblEnquirySourceRowChanged As tblEnquirySourceRowChangeEventHandler
        Public Event tblEnquirySourceRowDeleting As tblEnquirySourceRowChangeEventHandler
        Public Event tblEnquirySourceRowDeleted As tblEnquirySourceRowChangeEventHandler
        Public Overloads Sub AddtblEnquirySourceRow(ByVal row As tblEnquirySourceRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByEnquirySource(ByVal EnquirySource As Integer) As tblEnquirySourceRow
            Return CType(Me.Rows.Find(New Object() {EnquirySource}), tblEnquirySourceRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblEnquirySourceDataTable = CType(MyBase.Clone, tblEnquirySourceDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblEnquirySourceDataTable
        End Function
        Friend Sub InitVars()
            Me.columnEnquirySource = MyBase.Columns("EnquirySource")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        Private Sub InitClass()
            Me.columnEnquirySource = MyBase.Columns.Add("EnquirySource", GetType(Integer))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEnquirySource}, True))
            Me.columnEnquirySource.AutoIncrement = True
            Me.columnEnquirySource.AutoIncrementSeed = -1
            Me.columnEnquirySource.AutoIncrementStep = -1
        End Sub
        Public Function NewtblEnquirySourceRow() As tblEnquirySourceRow
            Return CType(Me.NewRow, tblEnquirySourceRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblEnquirySourceRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEnquirySourceRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblEnquirySourceRowChanged(Me, New tblEnquirySourceRowChangeEvent(CType(e.Row, tblEnquirySourceRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblEnquirySourceRowChanging(Me, New tblEnquirySourceRowChangeEvent(CType(e.Row, tblEnquirySourceRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblEnquirySourceRowDeleted(Me, New tblEnquirySourceRowChangeEvent(CType(e.Row, tblEnquirySourceRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblEnquirySourceRowDeleting(Me, New tblEnquirySourceRowChangeEvent(CType(e.Row, tblEnquirySourceRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblEnquirySourceRow
        Inherits DataRow
        Private tabletblEnquirySource As tblEnquirySourceDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEnquirySource = CType(Me.Table, tblEnquirySourceDataTable)
        End Sub
    End Class

    Public Class tblEnquirySourceRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblEnquirySourceRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblEnquirySourceRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblEnquirySourceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblEnquiryStatusDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnEnquiryStatus As DataColumn
        Private columnDescription As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEnquiryStatus"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblEnquiryStatusRow
            Get
                Return CType(Me.Rows(index), tblEnquiryStatusRow)
            End Get
        End Property
        Public Event tblEnquiryStatusRowChanging As tblEnquiryStatusRowChangeEventHandler
        Public Event tblEnquiryStatusRowChanged As tblEnquiryStatusRowChangeEventHandler
        Public Event tblEnquiryStatusRowDeleting As tblEnquiryStatusRowChangeEventHandler
        Public Event tblEnquiryStatusRowDeleted As tblEnquiryStatusRowChangeEventHandler
        Public Overloads Sub AddtblEnquiryStatusRow(ByVal row As tblEnquiryStatusRow)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblEnquiryStatusDataTable = CType(MyBase.Clone, tblEnquiryStatusDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblEnquiryStatusDataTable
        End Function
        Friend Sub InitVars()
            Me.columnEnquiryStatus = MyBase.Columns("EnquiryStatus")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        Private Sub InitClass()
            Me.columnEnquiryStatus = MyBase.Columns.Add("EnquiryStatus", GetType(String))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
        End Sub
        Public Function NewtblEnquiryStatusRow() As tblEnquiryStatusRow
            Return CType(Me.NewRow, tblEnquiryStatusRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblEnquiryStatusRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEnquiryStatusRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblEnquiryStatusRowChanged(Me, New tblEnquiryStatusRowChangeEvent(CType(e.Row, tblEnquiryStatusRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblEnquiryStatusRowChanging(Me, New tblEnquiryStatusRowChangeEvent(CType(e.Row, tblEnquiryStatusRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblEnquiryStatusRowDeleted(Me, New tblEnquiryStatusRowChangeEvent(CType(e.Row, tblEnquiryStatusRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblEnquiryStatusRowDeleting(Me, New tblEnquiryStatusRowChangeEvent(CType(e.Row, tblEnquiryStatusRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblEnquiryStatusRow
        Inherits DataRow
        Private tabletblEnquiryStatus As tblEnquiryStatusDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEnquiryStatus = CType(Me.Table, tblEnquiryStatusDataTable)
        End Sub
    End Class

    Public Class tblEnquiryStatusRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblEnquiryStatusRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblEnquiryStatusRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblEnquiryStatusRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblEnquiryTypeRow
        Inherits DataRow
        Private tabletblEnquiryType As tblEnquiryTypeDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEnquiryType = CType(Me.Table, tblEnquiryTypeDataTable)
        End Sub
    End Class

    Public Class tblEnquiryTypeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblEnquiryTypeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblEnquiryTypeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblEnquiryTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblExchangeRateDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblExchangeRate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property CurrencyCodeColumn() As DataColumn
            Get
                Return Me.columnCurrencyCode
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblExchangeRateRow
            Get
                Return CType(Me.Rows(index), tblExchangeRateRow)
            End Get
        End Property
    End Class

    Partial Public Class tblExchangeRateRow
        Inherits DataRow
        Private tabletblExchangeRate As tblExchangeRateDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExchangeRate = CType(Me.Table, tblExchangeRateDataTable)
        End Sub
        Public Function IsCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblExchangeRate.CurrencyCodeColumn)
        End Function
    End Class

    Public Class tblExchangeRateRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblExchangeRateRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblExchangeRateRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblExchangeRateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblExchangeRateHistoryRow
        Inherits DataRow
        Private tabletblExchangeRateHistory As tblExchangeRateHistoryDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExchangeRateHistory = CType(Me.Table, tblExchangeRateHistoryDataTable)
        End Sub
        Public Function IsCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblExchangeRateHistory.CurrencyCodeColumn)
        End Function
    End Class

    Public Class tblExchangeRateHistoryRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblExchangeRateHistoryRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblExchangeRateHistoryRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblExchangeRateHistoryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblExtensionDataTable
        Implements Global.System.Collections.IEnumerable
        Private columnExtensionNo As DataColumn
        Private columnLocationCode As DataColumn
        Private columnAllocatedTo As DataColumn
        Private columnIsInterceptNo As DataColumn
        Private columnItemID As DataColumn
        Private columnActive As DataColumn
        Private columnExtensionPrefix As DataColumn
        Private columnSiteID As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblExtension"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property ExtensionNoColumn() As DataColumn
            Get
                Return Me.columnExtensionNo
            End Get
        End Property
        Public ReadOnly Property LocationCodeColumn() As DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        Public ReadOnly Property AllocatedToColumn() As DataColumn
            Get
                Return Me.columnAllocatedTo
            End Get
        End Property
        Public ReadOnly Property IsInterceptNoColumn() As DataColumn
            Get
                Return Me.columnIsInterceptNo
            End Get
        End Property
        Public ReadOnly Property ItemIDColumn() As DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        Public ReadOnly Property ActiveColumn() As DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        Public ReadOnly Property ExtensionPrefixColumn() As DataColumn
            Get
                Return Me.columnExtensionPrefix
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblExtensionRow
            Get
                Return CType(Me.Rows(index), tblExtensionRow)
            End Get
        End Property
        Public Event tblExtensionRowChanging As tblExtensionRowChangeEventHandler
        Public Event tblExtensionRowChanged As tblExtensionRowChangeEventHandler
        Public Event tblExtensionRowDeleting As tblExtensionRowChangeEventHandler
        Public Event tblExtensionRowDeleted As tblExtensionRowChangeEventHandler
        Public Overloads Sub AddtblExtensionRow(ByVal row As tblExtensionRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByExtensionNoLocationCode(ByVal ExtensionNo As String, ByVal LocationCode As String) As tblExtensionRow
            Return CType(Me.Rows.Find(New Object() {ExtensionNo, LocationCode}), tblExtensionRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblExtensionDataTable = CType(MyBase.Clone, tblExtensionDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblExtensionDataTable
        End Function
        Friend Sub InitVars()
            Me.columnExtensionNo = MyBase.Columns("ExtensionNo")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnAllocatedTo = MyBase.Columns("AllocatedTo")
            Me.columnIsInterceptNo = MyBase.Columns("IsInterceptNo")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnExtensionPrefix = MyBase.Columns("ExtensionPrefix")
            Me.columnSiteID = MyBase.Columns("SiteID")
        End Sub
        Private Sub InitClass()
            Me.columnExtensionNo = MyBase.Columns.Add("ExtensionNo", GetType(String))
            Me.columnLocationCode = MyBase.Columns.Add("LocationCode", GetType(String))
            Me.columnAllocatedTo = MyBase.Columns.Add("AllocatedTo", GetType(String))
            Me.columnIsInterceptNo = MyBase.Columns.Add("IsInterceptNo", GetType(Boolean))
            Me.columnItemID = MyBase.Columns.Add("ItemID", GetType(String))
            Me.columnActive = MyBase.Columns.Add("Active", GetType(Boolean))
            Me.columnExtensionPrefix = MyBase.Columns.Add("ExtensionPrefix", GetType(String))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnExtensionNo, Me.columnLocationCode}, True))
        End Sub
        Public Function NewtblExtensionRow() As tblExtensionRow
            Return CType(Me.NewRow, tblExtensionRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblExtensionRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblExtensionRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblExtensionRowChanged(Me, New tblExtensionRowChangeEvent(CType(e.Row, tblExtensionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblExtensionRowChanging(Me, New tblExtensionRowChangeEvent(CType(e.Row, tblExtensionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblExtensionRowDeleted(Me, New tblExtensionRowChangeEvent(CType(e.Row, tblExtensionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblExtensionRowDeleting(Me, New tblExtensionRowChangeEvent(CType(e.Row, tblExtensionRow), e.Action))
        End Sub
        Public Sub RemovetblExtensionRow(ByVal row As tblExtensionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblExtensionRow
        Inherits DataRow
        Private tabletblExtension As tblExtensionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtension = CType(Me.Table, tblExtensionDataTable)
        End Sub
        Public Property ExtensionNo() As String
            Get
                Return CType(Me(Me.tabletblExtension.ExtensionNoColumn), String)
            End Get
            Set
                Me(Me.tabletblExtension.ExtensionNoColumn) = value
            End Set
        End Property
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtension.LocationCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblExtension.LocationCodeColumn) = value
            End Set
        End Property
        Public Property AllocatedTo() As String
            Get
                Return CType(Me(Me.tabletblExtension.AllocatedToColumn), String)
            End Get
            Set
                Me(Me.tabletblExtension.AllocatedToColumn) = value
            End Set
        End Property
        Public Property IsInterceptNo() As Boolean
            Get
                Return CType(Me(Me.tabletblExtension.IsInterceptNoColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblExtension.IsInterceptNoColumn) = value
            End Set
        End Property
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblExtension.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tabletblExtension.ItemIDColumn) = value
            End Set
        End Property
        Public Property Active() As Boolean
            Get
                Return CType(Me(Me.tabletblExtension.ActiveColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblExtension.ActiveColumn) = value
            End Set
        End Property
        Public Property ExtensionPrefix() As String
            Get
                Return CType(Me(Me.tabletblExtension.ExtensionPrefixColumn), String)
            End Get
            Set
                Me(Me.tabletblExtension.ExtensionPrefixColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtension.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblExtension.SiteIDColumn) = value
            End Set
        End Property
    End Class

    Public Class tblExtensionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblExtensionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblExtensionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblExtensionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblExtensionAllocationDataTable
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblExtensionAllocationRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblExtensionAllocationRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblExtensionAllocationRowChanged(Me, New tblExtensionAllocationRowChangeEvent(CType(e.Row, tblExtensionAllocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblExtensionAllocationRowChanging(Me, New tblExtensionAllocationRowChangeEvent(CType(e.Row, tblExtensionAllocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblExtensionAllocationRowDeleted(Me, New tblExtensionAllocationRowChangeEvent(CType(e.Row, tblExtensionAllocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblExtensionAllocationRowDeleting(Me, New tblExtensionAllocationRowChangeEvent(CType(e.Row, tblExtensionAllocationRow), e.Action))
        End Sub
        Public Sub RemovetblExtensionAllocationRow(ByVal row As tblExtensionAllocationRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblExtensionAllocationRow
        Inherits DataRow
        Private tabletblExtensionAllocation As tblExtensionAllocationDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionAllocation = CType(Me.Table, tblExtensionAllocationDataTable)
        End Sub
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.ExtensionColumn), String)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.ExtensionColumn) = value
            End Set
        End Property
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.LocationCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.LocationCodeColumn) = value
            End Set
        End Property
        Public Property ExtensionRefNo() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.ExtensionRefNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.ExtensionRefNoColumn) = value
            End Set
        End Property
        Public Property ContactNo() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.ContactNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.ContactNoColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.SiteIDColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.ClientIDColumn) = value
            End Set
        End Property
        Public Property ClientCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.ClientCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.ClientCodeColumn) = value
            End Set
        End Property
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.ItemIDColumn) = value
            End Set
        End Property
        Public Property ListPrice() As Decimal
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.ListPriceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.ListPriceColumn) = value
            End Set
        End Property
        Public Property Price() As Decimal
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.PriceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.PriceColumn) = value
            End Set
        End Property
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.StartDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.StartDateColumn) = value
            End Set
        End Property
        Public Property Enddate() As Date
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.EnddateColumn), Date)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.EnddateColumn) = value
            End Set
        End Property
        Public Property IsIntercept() As Boolean
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.IsInterceptColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.IsInterceptColumn) = value
            End Set
        End Property
        Public Property OrgID() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.OrgIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.OrgIDColumn) = value
            End Set
        End Property
        Public Property ChargeUnit() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.ChargeUnitColumn), Integer)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.ChargeUnitColumn) = value
            End Set
        End Property
        Public Property Note() As String
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.NoteColumn), String)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.NoteColumn) = value
            End Set
        End Property
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.CreatedByColumn), String)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.CreatedByColumn) = value
            End Set
        End Property
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.DateCreatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.DateCreatedColumn) = value
            End Set
        End Property
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.UpdatedByColumn), String)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.UpdatedByColumn) = value
            End Set
        End Property
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.LastUpdatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.LastUpdatedColumn) = value
            End Set
        End Property
        Public Property ReverseProrata() As Boolean
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.ReverseProrataColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.ReverseProrataColumn) = value
            End Set
        End Property
        Public Property ProrataPaid() As Boolean
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.ProrataPaidColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.ProrataPaidColumn) = value
            End Set
        End Property
        Public Property Terminated() As Boolean
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.TerminatedColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.TerminatedColumn) = value
            End Set
        End Property
        Public Property LastDateBilled() As Date
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.LastDateBilledColumn), Date)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.LastDateBilledColumn) = value
            End Set
        End Property
        Public Property AcceptMarkup() As Boolean
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.AcceptMarkupColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.AcceptMarkupColumn) = value
            End Set
        End Property
        Public Property IsObretroConnect() As Boolean
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.IsObretroConnectColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.IsObretroConnectColumn) = value
            End Set
        End Property
        Public Property IsFax() As Boolean
            Get
                Return CType(Me(Me.tabletblExtensionAllocation.IsFaxColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblExtensionAllocation.IsFaxColumn) = value
            End Set
        End Property
    End Class

    Public Class tblExtensionAllocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblExtensionAllocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblExtensionAllocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblExtensionAllocationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblExtensionAllocation_DeletedDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblExtensionAllocation_Deleted"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblExtensionAllocation_DeletedRow
            Get
                Return CType(Me.Rows(index), tblExtensionAllocation_DeletedRow)
            End Get
        End Property
        Public Overloads Sub AddtblExtensionAllocation_DeletedRow(ByVal row As tblExtensionAllocation_DeletedRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByExtensionRefNo(ByVal ExtensionRefNo As Integer) As tblExtensionAllocation_DeletedRow
            Return CType(Me.Rows.Find(New Object() {ExtensionRefNo}), tblExtensionAllocation_DeletedRow)
        End Function
    End Class

    Partial Public Class tblExtensionAllocation_DeletedRow
        Inherits DataRow
        Private tabletblExtensionAllocation_Deleted As tblExtensionAllocation_DeletedDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionAllocation_Deleted = CType(Me.Table, tblExtensionAllocation_DeletedDataTable)
        End Sub
    End Class

    Public Class tblExtensionAllocation_DeletedRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblExtensionAllocation_DeletedRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblExtensionAllocation_DeletedRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblExtensionAllocation_DeletedRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblExtensionDivertRow
        Inherits DataRow
        Private tabletblExtensionDivert As tblExtensionDivertDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionDivert = CType(Me.Table, tblExtensionDivertDataTable)
        End Sub
        Public Property ExtensionRefNo() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionDivert.ExtensionRefNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblExtensionDivert.ExtensionRefNoColumn) = value
            End Set
        End Property
        Public Property DivertNumber() As String
            Get
                Return CType(Me(Me.tabletblExtensionDivert.DivertNumberColumn), String)
            End Get
            Set
                Me(Me.tabletblExtensionDivert.DivertNumberColumn) = value
            End Set
        End Property
        Public Property ExtensionNo() As String
            Get
                Return CType(Me(Me.tabletblExtensionDivert.ExtensionNoColumn), String)
            End Get
            Set
                Me(Me.tabletblExtensionDivert.ExtensionNoColumn) = value
            End Set
        End Property
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblExtensionDivert.LocationCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblExtensionDivert.LocationCodeColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExtensionDivert.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblExtensionDivert.SiteIDColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExtensionDivert.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblExtensionDivert.ClientIDColumn) = value
            End Set
        End Property
        Public Property ContactNo() As Integer
            Get
                Return CType(Me(Me.tabletblExtensionDivert.ContactNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblExtensionDivert.ContactNoColumn) = value
            End Set
        End Property
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionDivert.DateCreatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblExtensionDivert.DateCreatedColumn) = value
            End Set
        End Property
        Public Property Createdby() As String
            Get
                Return CType(Me(Me.tabletblExtensionDivert.CreatedbyColumn), String)
            End Get
            Set
                Me(Me.tabletblExtensionDivert.CreatedbyColumn) = value
            End Set
        End Property
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblExtensionDivert.LastUpdatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblExtensionDivert.LastUpdatedColumn) = value
            End Set
        End Property
        Public Property Updatedby() As String
            Get
                Return CType(Me(Me.tabletblExtensionDivert.UpdatedbyColumn), String)
            End Get
            Set
                Me(Me.tabletblExtensionDivert.UpdatedbyColumn) = value
            End Set
        End Property
    End Class

    Public Class tblExtensionDivertRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblExtensionDivertRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblExtensionDivertRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblExtensionDivertRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblExtensionPoolDataTable
        Private Sub InitClass()
            Me.columnExtensionNo = MyBase.Columns.Add("ExtensionNo", GetType(String))
            Me.columnLocationCode = MyBase.Columns.Add("LocationCode", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnExtensionNo, Me.columnLocationCode}, True))
        End Sub
        Public Function NewtblExtensionPoolRow() As tblExtensionPoolRow
            Return CType(Me.NewRow, tblExtensionPoolRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblExtensionPoolRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblExtensionPoolRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblExtensionPoolRowChanged(Me, New tblExtensionPoolRowChangeEvent(CType(e.Row, tblExtensionPoolRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblExtensionPoolRowChanging(Me, New tblExtensionPoolRowChangeEvent(CType(e.Row, tblExtensionPoolRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblExtensionPoolRowDeleted(Me, New tblExtensionPoolRowChangeEvent(CType(e.Row, tblExtensionPoolRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblExtensionPoolRowDeleting(Me, New tblExtensionPoolRowChangeEvent(CType(e.Row, tblExtensionPoolRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblExtensionPoolRow
        Inherits DataRow
        Private tabletblExtensionPool As tblExtensionPoolDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExtensionPool = CType(Me.Table, tblExtensionPoolDataTable)
        End Sub
    End Class

    Public Class tblExtensionPoolRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblExtensionPoolRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblExtensionPoolRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblExtensionPoolRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblExternalTransactionRow
        Inherits DataRow
        Private tabletblExternalTransaction As tblExternalTransactionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExternalTransaction = CType(Me.Table, tblExternalTransactionDataTable)
        End Sub
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tabletblExternalTransaction.RefNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblExternalTransaction.RefNoColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblExternalTransaction.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblExternalTransaction.ClientIDColumn) = value
            End Set
        End Property
        Public Property ClientCode() As String
            Get
                Return CType(Me(Me.tabletblExternalTransaction.ClientCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblExternalTransaction.ClientCodeColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblExternalTransaction.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblExternalTransaction.SiteIDColumn) = value
            End Set
        End Property
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblExternalTransaction.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tabletblExternalTransaction.ItemIDColumn) = value
            End Set
        End Property
        Public Property ItemCode() As String
            Get
                Return CType(Me(Me.tabletblExternalTransaction.ItemCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblExternalTransaction.ItemCodeColumn) = value
            End Set
        End Property
        Public Property TransDate() As Date
            Get
                Return CType(Me(Me.tabletblExternalTransaction.TransDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblExternalTransaction.TransDateColumn) = value
            End Set
        End Property
        Public Property ChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblExternalTransaction.ChargeAmountColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblExternalTransaction.ChargeAmountColumn) = value
            End Set
        End Property
        Public Property Tax() As Decimal
            Get
                Return CType(Me(Me.tabletblExternalTransaction.TaxColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblExternalTransaction.TaxColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblExternalTransaction.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblExternalTransaction.DescriptionColumn) = value
            End Set
        End Property
        Public Property Createdby() As String
            Get
                Return CType(Me(Me.tabletblExternalTransaction.CreatedbyColumn), String)
            End Get
            Set
                Me(Me.tabletblExternalTransaction.CreatedbyColumn) = value
            End Set
        End Property
        Public Property DateEntered() As Date
            Get
                Return CType(Me(Me.tabletblExternalTransaction.DateEnteredColumn), Date)
            End Get
            Set
                Me(Me.tabletblExternalTransaction.DateEnteredColumn) = value
            End Set
        End Property
        Public Property Updatedby() As String
            Get
                Return CType(Me(Me.tabletblExternalTransaction.UpdatedbyColumn), String)
            End Get
            Set
                Me(Me.tabletblExternalTransaction.UpdatedbyColumn) = value
            End Set
        End Property
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblExternalTransaction.LastUpdatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblExternalTransaction.LastUpdatedColumn) = value
            End Set
        End Property
    End Class

    Public Class tblExternalTransactionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblExternalTransactionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblExternalTransactionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblExternalTransactionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblFollowUpItemRow
        Inherits DataRow
        Private tabletblFollowUpItem As tblFollowUpItemDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblFollowUpItem = CType(Me.Table, tblFollowUpItemDataTable)
        End Sub
    End Class

    Public Class tblFollowUpItemRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblFollowUpItemRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblFollowUpItemRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblFollowUpItemRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblGlobalClientDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblGlobalClient"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class

    Partial Public Class tblGlobalClientRow
        Inherits DataRow
        Private tabletblGlobalClient As tblGlobalClientDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblGlobalClient = CType(Me.Table, tblGlobalClientDataTable)
        End Sub
    End Class

    Public Class tblGlobalClientRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblGlobalClientRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblGlobalClientRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblGlobalClientRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblHottdeskAllocationDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHottdeskAllocation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblHottdeskAllocationRow
            Get
                Return CType(Me.Rows(index), tblHottdeskAllocationRow)
            End Get
        End Property
        Public Event tblHottdeskAllocationRowChanging As tblHottdeskAllocationRowChangeEventHandler
        Public Event tblHottdeskAllocationRowChanged As tblHottdeskAllocationRowChangeEventHandler
        Public Event tblHottdeskAllocationRowDeleting As tblHottdeskAllocationRowChangeEventHandler
        Public Event tblHottdeskAllocationRowDeleted As tblHottdeskAllocationRowChangeEventHandler
        Public Overloads Sub AddtblHottdeskAllocationRow(ByVal row As tblHottdeskAllocationRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByRefNo(ByVal RefNo As Integer) As tblHottdeskAllocationRow
            Return CType(Me.Rows.Find(New Object() {RefNo}), tblHottdeskAllocationRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblHottdeskAllocationDataTable = CType(MyBase.Clone, tblHottdeskAllocationDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblHottdeskAllocationDataTable
        End Function
        Friend Sub InitVars()
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnContactNo = MyBase.Columns("ContactNo")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnClientCode = MyBase.Columns("ClientCode")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnListPrice = MyBase.Columns("ListPrice")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEnddate = MyBase.Columns("Enddate")
            Me.columnChargeUnit = MyBase.Columns("ChargeUnit")
            Me.columnReverseProrata = MyBase.Columns("ReverseProrata")
            Me.columnProrataPaid = MyBase.Columns("ProrataPaid")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnUpdatedBy = MyBase.Columns("UpdatedBy")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnTerminated = MyBase.Columns("Terminated")
            Me.columnLastDateBilled = MyBase.Columns("LastDateBilled")
            Me.columnAcceptMarkup = MyBase.Columns("AcceptMarkup")
        End Sub
    End Class

    Partial Public Class tblHottdeskAllocationRow
        Inherits DataRow
        Private tabletblHottdeskAllocation As tblHottdeskAllocationDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHottdeskAllocation = CType(Me.Table, tblHottdeskAllocationDataTable)
        End Sub
    End Class

    Public Class tblHottdeskAllocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblHottdeskAllocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblHottdeskAllocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblHottdeskAllocationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblHottdeskAllocation_DeletedRow
        Inherits DataRow
        Private tabletblHottdeskAllocation_Deleted As tblHottdeskAllocation_DeletedDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHottdeskAllocation_Deleted = CType(Me.Table, tblHottdeskAllocation_DeletedDataTable)
        End Sub
    End Class

    Public Class tblHottdeskAllocation_DeletedRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblHottdeskAllocation_DeletedRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblHottdeskAllocation_DeletedRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblHottdeskAllocation_DeletedRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblHottdeskClientPackageRow
        Inherits DataRow
        Private tabletblHottdeskClientPackage As tblHottdeskClientPackageDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHottdeskClientPackage = CType(Me.Table, tblHottdeskClientPackageDataTable)
        End Sub
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackage.RefNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackage.RefNoColumn) = value
            End Set
        End Property
        Public Property HottdeskUsername() As String
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackage.HottdeskUsernameColumn), String)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackage.HottdeskUsernameColumn) = value
            End Set
        End Property
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackage.PackageIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackage.PackageIDColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackage.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackage.ClientIDColumn) = value
            End Set
        End Property
        Public Property ContactNo() As Integer
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackage.ContactNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackage.ContactNoColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackage.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackage.SiteIDColumn) = value
            End Set
        End Property
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackage.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackage.ItemIDColumn) = value
            End Set
        End Property
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackage.StartDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackage.StartDateColumn) = value
            End Set
        End Property
        Public Property EndDate() As Date
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackage.EndDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackage.EndDateColumn) = value
            End Set
        End Property
        Public Property LastDateBilled() As Date
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackage.LastDateBilledColumn), Date)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackage.LastDateBilledColumn) = value
            End Set
        End Property
        Public Property OverridePrice() As Boolean
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackage.OverridePriceColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackage.OverridePriceColumn) = value
            End Set
        End Property
        Public Property Price() As Decimal
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackage.PriceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackage.PriceColumn) = value
            End Set
        End Property
        Public Property ListPrice() As Decimal
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackage.ListPriceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackage.ListPriceColumn) = value
            End Set
        End Property
        Public Property Terminated() As Boolean
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackage.TerminatedColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackage.TerminatedColumn) = value
            End Set
        End Property
        Public Property DateRegistered() As Date
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackage.DateRegisteredColumn), Date)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackage.DateRegisteredColumn) = value
            End Set
        End Property
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackage.LastUpdatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackage.LastUpdatedColumn) = value
            End Set
        End Property
        Public Property AcceptMarkUp() As Boolean
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackage.AcceptMarkUpColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackage.AcceptMarkUpColumn) = value
            End Set
        End Property
        Public Property ReverseProrata() As Boolean
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackage.ReverseProrataColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackage.ReverseProrataColumn) = value
            End Set
        End Property
    End Class

    Public Class tblHottdeskClientPackageRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblHottdeskClientPackageRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblHottdeskClientPackageRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblHottdeskClientPackageRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblHottdeskClientPackageActiveDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHottdeskClientPackageActive"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property HottdeskUsernameColumn() As DataColumn
            Get
                Return Me.columnHottdeskUsername
            End Get
        End Property
        Public ReadOnly Property PackageIDColumn() As DataColumn
            Get
                Return Me.columnPackageID
            End Get
        End Property
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property ContactNoColumn() As DataColumn
            Get
                Return Me.columnContactNo
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property ItemIDColumn() As DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        Public ReadOnly Property StartDateColumn() As DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        Public ReadOnly Property LastDateBilledColumn() As DataColumn
            Get
                Return Me.columnLastDateBilled
            End Get
        End Property
        Public ReadOnly Property OverridePriceColumn() As DataColumn
            Get
                Return Me.columnOverridePrice
            End Get
        End Property
        Public ReadOnly Property ListPriceColumn() As DataColumn
            Get
                Return Me.columnListPrice
            End Get
        End Property
        Public ReadOnly Property PriceColumn() As DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        Public ReadOnly Property DateRegisteredColumn() As DataColumn
            Get
                Return Me.columnDateRegistered
            End Get
        End Property
        Public ReadOnly Property AcceptMarkUpColumn() As DataColumn
            Get
                Return Me.columnAcceptMarkUp
            End Get
        End Property
    End Class

    Partial Public Class tblHottdeskClientPackageActiveRow
        Inherits DataRow
        Private tabletblHottdeskClientPackageActive As tblHottdeskClientPackageActiveDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHottdeskClientPackageActive = CType(Me.Table, tblHottdeskClientPackageActiveDataTable)
        End Sub
        Public Property HottdeskUsername() As String
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.HottdeskUsernameColumn), String)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.HottdeskUsernameColumn) = value
            End Set
        End Property
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.PackageIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.PackageIDColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.ClientIDColumn) = value
            End Set
        End Property
        Public Property ContactNo() As Integer
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.ContactNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.ContactNoColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.SiteIDColumn) = value
            End Set
        End Property
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.ItemIDColumn) = value
            End Set
        End Property
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.StartDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.StartDateColumn) = value
            End Set
        End Property
        Public Property LastDateBilled() As Date
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.LastDateBilledColumn), Date)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.LastDateBilledColumn) = value
            End Set
        End Property
        Public Property OverridePrice() As Boolean
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.OverridePriceColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.OverridePriceColumn) = value
            End Set
        End Property
        Public Property ListPrice() As Decimal
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.ListPriceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.ListPriceColumn) = value
            End Set
        End Property
        Public Property Price() As Decimal
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.PriceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.PriceColumn) = value
            End Set
        End Property
        Public Property DateRegistered() As Date
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.DateRegisteredColumn), Date)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.DateRegisteredColumn) = value
            End Set
        End Property
        Public Property AcceptMarkUp() As Boolean
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.AcceptMarkUpColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.AcceptMarkUpColumn) = value
            End Set
        End Property
        Public Property ReverseProrata() As Boolean
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.ReverseProrataColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.ReverseProrataColumn) = value
            End Set
        End Property
        Public Property EndDate() As Date
            Get
                Return CType(Me(Me.tabletblHottdeskClientPackageActive.EndDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblHottdeskClientPackageActive.EndDateColumn) = value
            End Set
        End Property
    End Class

    Public Class tblHottdeskClientPackageActiveRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblHottdeskClientPackageActiveRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblHottdeskClientPackageActiveRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblHottdeskClientPackageActiveRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblHottdeskClientServiceRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblHottdeskClientServiceRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblHottdeskClientServiceRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblHottdeskClientServiceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblHottdeskClientServiceActiveRow
        Inherits DataRow
        Private tabletblHottdeskClientServiceActive As tblHottdeskClientServiceActiveDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHottdeskClientServiceActive = CType(Me.Table, tblHottdeskClientServiceActiveDataTable)
        End Sub
        Public Property ServiceID() As Integer
            Get
                Return CType(Me(Me.tabletblHottdeskClientServiceActive.ServiceIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblHottdeskClientServiceActive.ServiceIDColumn) = value
            End Set
        End Property
        Public Property Username() As String
            Get
                Return CType(Me(Me.tabletblHottdeskClientServiceActive.UsernameColumn), String)
            End Get
            Set
                Me(Me.tabletblHottdeskClientServiceActive.UsernameColumn) = value
            End Set
        End Property
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tabletblHottdeskClientServiceActive.StartDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblHottdeskClientServiceActive.StartDateColumn) = value
            End Set
        End Property
        Public Property EndDate() As Date
            Get
                Return CType(Me(Me.tabletblHottdeskClientServiceActive.EndDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblHottdeskClientServiceActive.EndDateColumn) = value
            End Set
        End Property
        Public Property LastDateBilled() As Date
            Get
                Return CType(Me(Me.tabletblHottdeskClientServiceActive.LastDateBilledColumn), Date)
            End Get
            Set
                Me(Me.tabletblHottdeskClientServiceActive.LastDateBilledColumn) = value
            End Set
        End Property
        Public Property ListPrice() As Decimal
            Get
                Return CType(Me(Me.tabletblHottdeskClientServiceActive.ListPriceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblHottdeskClientServiceActive.ListPriceColumn) = value
            End Set
        End Property
        Public Property Price() As Decimal
            Get
                Return CType(Me(Me.tabletblHottdeskClientServiceActive.PriceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblHottdeskClientServiceActive.PriceColumn) = value
            End Set
        End Property
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblHottdeskClientServiceActive.DateCreatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblHottdeskClientServiceActive.DateCreatedColumn) = value
            End Set
        End Property
        Public Property AcceptMarkUp() As Boolean
            Get
                Return CType(Me(Me.tabletblHottdeskClientServiceActive.AcceptMarkUpColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblHottdeskClientServiceActive.AcceptMarkUpColumn) = value
            End Set
        End Property
        Public Property ReverseProrata() As Boolean
            Get
                Return CType(Me(Me.tabletblHottdeskClientServiceActive.ReverseProrataColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblHottdeskClientServiceActive.ReverseProrataColumn) = value
            End Set
        End Property
    End Class

    Public Class tblHottdeskClientServiceActiveRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblHottdeskClientServiceActiveRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblHottdeskClientServiceActiveRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblHottdeskClientServiceActiveRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblHottdeskPackageDataTable
        Implements Global.System.Collections.IEnumerable
        Private columnPackageID As DataColumn
        Private columnDescription As DataColumn
        Private columnItemID As DataColumn
        Private columnDefaultPackage As DataColumn
        Private columnDefaultCompUnit As DataColumn
        Private columnStatus As DataColumn
        Private columnCountryCode As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHottdeskPackage"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property PackageIDColumn() As DataColumn
            Get
                Return Me.columnPackageID
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property ItemIDColumn() As DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        Public ReadOnly Property DefaultPackageColumn() As DataColumn
            Get
                Return Me.columnDefaultPackage
            End Get
        End Property
        Public ReadOnly Property DefaultCompUnitColumn() As DataColumn
            Get
                Return Me.columnDefaultCompUnit
            End Get
        End Property
        Public ReadOnly Property StatusColumn() As DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        Public ReadOnly Property CountryCodeColumn() As DataColumn
            Get
                Return Me.columnCountryCode
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblHottdeskPackageRow
            Get
                Return CType(Me.Rows(index), tblHottdeskPackageRow)
            End Get
        End Property
        Public Event tblHottdeskPackageRowChanging As tblHottdeskPackageRowChangeEventHandler
        Public Event tblHottdeskPackageRowChanged As tblHottdeskPackageRowChangeEventHandler
        Public Event tblHottdeskPackageRowDeleting As tblHottdeskPackageRowChangeEventHandler
        Public Event tblHottdeskPackageRowDeleted As tblHottdeskPackageRowChangeEventHandler
        Public Overloads Sub AddtblHottdeskPackageRow(ByVal row As tblHottdeskPackageRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByPackageID(ByVal PackageID As Integer) As tblHottdeskPackageRow
            Return CType(Me.Rows.Find(New Object() {PackageID}), tblHottdeskPackageRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblHottdeskPackageDataTable = CType(MyBase.Clone, tblHottdeskPackageDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblHottdeskPackageDataTable
        End Function
        Friend Sub InitVars()
            Me.columnPackageID = MyBase.Columns("PackageID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnDefaultPackage = MyBase.Columns("DefaultPackage")
            Me.columnDefaultCompUnit = MyBase.Columns("DefaultCompUnit")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnCountryCode = MyBase.Columns("CountryCode")
        End Sub
        Private Sub InitClass()
            Me.columnPackageID = MyBase.Columns.Add("PackageID", GetType(Integer))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
            Me.columnItemID = MyBase.Columns.Add("ItemID", GetType(String))
            Me.columnDefaultPackage = MyBase.Columns.Add("DefaultPackage", GetType(Boolean))
            Me.columnDefaultCompUnit = MyBase.Columns.Add("DefaultCompUnit", GetType(Integer))
            Me.columnStatus = MyBase.Columns.Add("Status", GetType(Integer))
            Me.columnCountryCode = MyBase.Columns.Add("CountryCode", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnPackageID}, True))
            Me.columnPackageID.AutoIncrement = True
            Me.columnPackageID.AutoIncrementSeed = -1
            Me.columnPackageID.AutoIncrementStep = -1
        End Sub
        Public Function NewtblHottdeskPackageRow() As tblHottdeskPackageRow
            Return CType(Me.NewRow, tblHottdeskPackageRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblHottdeskPackageRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblHottdeskPackageRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblHottdeskPackageRowChanged(Me, New tblHottdeskPackageRowChangeEvent(CType(e.Row, tblHottdeskPackageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblHottdeskPackageRowChanging(Me, New tblHottdeskPackageRowChangeEvent(CType(e.Row, tblHottdeskPackageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblHottdeskPackageRowDeleted(Me, New tblHottdeskPackageRowChangeEvent(CType(e.Row, tblHottdeskPackageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblHottdeskPackageRowDeleting(Me, New tblHottdeskPackageRowChangeEvent(CType(e.Row, tblHottdeskPackageRow), e.Action))
        End Sub
        Public Sub RemovetblHottdeskPackageRow(ByVal row As tblHottdeskPackageRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblHottdeskPackageRow
        Inherits DataRow
        Private tabletblHottdeskPackage As tblHottdeskPackageDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHottdeskPackage = CType(Me.Table, tblHottdeskPackageDataTable)
        End Sub
        Public Property PackageID() As Integer
            Get
                Return CType(Me(Me.tabletblHottdeskPackage.PackageIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblHottdeskPackage.PackageIDColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblHottdeskPackage.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblHottdeskPackage.DescriptionColumn) = value
            End Set
        End Property
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblHottdeskPackage.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tabletblHottdeskPackage.ItemIDColumn) = value
            End Set
        End Property
        Public Property DefaultPackage() As Boolean
            Get
                Return CType(Me(Me.tabletblHottdeskPackage.DefaultPackageColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblHottdeskPackage.DefaultPackageColumn) = value
            End Set
        End Property
        Public Property DefaultCompUnit() As Integer
            Get
                Return CType(Me(Me.tabletblHottdeskPackage.DefaultCompUnitColumn), Integer)
            End Get
            Set
                Me(Me.tabletblHottdeskPackage.DefaultCompUnitColumn) = value
            End Set
        End Property
        Public Property Status() As Integer
            Get
                Return CType(Me(Me.tabletblHottdeskPackage.StatusColumn), Integer)
            End Get
            Set
                Me(Me.tabletblHottdeskPackage.StatusColumn) = value
            End Set
        End Property
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblHottdeskPackage.CountryCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblHottdeskPackage.CountryCodeColumn) = value
            End Set
        End Property
    End Class

    Public Class tblHottdeskPackageRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblHottdeskPackageRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblHottdeskPackageRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblHottdeskPackageRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblHottdeskServiceRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblHottdeskServiceRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblHottdeskServiceRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblHottdeskServiceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblHottdeskServiceAvailabilityRow
        Inherits DataRow
        Private tabletblHottdeskServiceAvailability As tblHottdeskServiceAvailabilityDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHottdeskServiceAvailability = CType(Me.Table, tblHottdeskServiceAvailabilityDataTable)
        End Sub
    End Class

    Public Class tblHottdeskServiceAvailabilityRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblHottdeskServiceAvailabilityRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblHottdeskServiceAvailabilityRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblHottdeskServiceAvailabilityRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblHottdeskServiceOnPackageDataTable
        Implements Global.System.Collections.IEnumerable
        Private columnPackageID As DataColumn
        Private columnServiceID As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHottdeskServiceOnPackage"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblHottdeskServiceOnPackageRow
            Get
                Return CType(Me.Rows(index), tblHottdeskServiceOnPackageRow)
            End Get
        End Property
        Public Event tblHottdeskServiceOnPackageRowChanging As tblHottdeskServiceOnPackageRowChangeEventHandler
        Public Event tblHottdeskServiceOnPackageRowChanged As tblHottdeskServiceOnPackageRowChangeEventHandler
        Public Event tblHottdeskServiceOnPackageRowDeleting As tblHottdeskServiceOnPackageRowChangeEventHandler
        Public Event tblHottdeskServiceOnPackageRowDeleted As tblHottdeskServiceOnPackageRowChangeEventHandler
        Public Overloads Sub AddtblHottdeskServiceOnPackageRow(ByVal row As tblHottdeskServiceOnPackageRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByPackageIDServiceID(ByVal PackageID As Integer, ByVal ServiceID As Integer) As tblHottdeskServiceOnPackageRow
            Return CType(Me.Rows.Find(New Object() {PackageID, ServiceID}), tblHottdeskServiceOnPackageRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblHottdeskServiceOnPackageDataTable = CType(MyBase.Clone, tblHottdeskServiceOnPackageDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblHottdeskServiceOnPackageDataTable
        End Function
        Friend Sub InitVars()
            Me.columnPackageID = MyBase.Columns("PackageID")
            Me.columnServiceID = MyBase.Columns("ServiceID")
        End Sub
        Private Sub InitClass()
            Me.columnPackageID = MyBase.Columns.Add("PackageID", GetType(Integer))
            Me.columnServiceID = MyBase.Columns.Add("ServiceID", GetType(Integer))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnPackageID, Me.columnServiceID}, True))
        End Sub
        Public Function NewtblHottdeskServiceOnPackageRow() As tblHottdeskServiceOnPackageRow
            Return CType(Me.NewRow, tblHottdeskServiceOnPackageRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblHottdeskServiceOnPackageRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblHottdeskServiceOnPackageRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblHottdeskServiceOnPackageRowChanged(Me, New tblHottdeskServiceOnPackageRowChangeEvent(CType(e.Row, tblHottdeskServiceOnPackageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblHottdeskServiceOnPackageRowChanging(Me, New tblHottdeskServiceOnPackageRowChangeEvent(CType(e.Row, tblHottdeskServiceOnPackageRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblHottdeskServiceOnPackageRow
        Inherits DataRow
        Private tabletblHottdeskServiceOnPackage As tblHottdeskServiceOnPackageDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHottdeskServiceOnPackage = CType(Me.Table, tblHottdeskServiceOnPackageDataTable)
        End Sub
    End Class

    Public Class tblHottdeskServiceOnPackageRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblHottdeskServiceOnPackageRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblHottdeskServiceOnPackageRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblHottdeskServiceOnPackageRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblISOCountryRow
        Inherits DataRow
        Private tabletblISOCountry As tblISOCountryDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblISOCountry = CType(Me.Table, tblISOCountryDataTable)
        End Sub
    End Class

    Public Class tblISOCountryRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblISOCountryRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblISOCountryRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblISOCountryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblImageRow
        Inherits DataRow
        Private tabletblImage As tblImageDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblImage = CType(Me.Table, tblImageDataTable)
        End Sub
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblImage.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblImage.ClientIDColumn) = value
            End Set
        End Property
        Public Property CompanyLogo() As Byte()
            Get
                Return CType(Me(Me.tabletblImage.CompanyLogoColumn), Byte())
            End Get
            Set
                Me(Me.tabletblImage.CompanyLogoColumn) = value
            End Set
        End Property
    End Class

    Public Class tblImageRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblImageRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblImageRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblImageRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblInvoiceRow
        Inherits DataRow
        Private tabletblInvoice As tblInvoiceDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblInvoice = CType(Me.Table, tblInvoiceDataTable)
        End Sub
    End Class

    Public Class tblInvoiceRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblInvoiceRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblInvoiceRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblInvoiceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblInvoiceGroupRow
        Inherits DataRow
        Private tabletblInvoiceGroup As tblInvoiceGroupDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblInvoiceGroup = CType(Me.Table, tblInvoiceGroupDataTable)
        End Sub
        Public Property InvoiceID() As String
            Get
                Return CType(Me(Me.tabletblInvoiceGroup.InvoiceIDColumn), String)
            End Get
            Set
                Me(Me.tabletblInvoiceGroup.InvoiceIDColumn) = value
            End Set
        End Property
        Public Property InvoiceGroup() As String
            Get
                Return CType(Me(Me.tabletblInvoiceGroup.InvoiceGroupColumn), String)
            End Get
            Set
                Me(Me.tabletblInvoiceGroup.InvoiceGroupColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblInvoiceGroup.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblInvoiceGroup.DescriptionColumn) = value
            End Set
        End Property
    End Class

    Public Class tblInvoiceGroupRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblInvoiceGroupRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblInvoiceGroupRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblInvoiceGroupRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblInvoiceLineDataTable
        Private columnInvoiceNo As DataColumn
        Private columnInvoiceLineNo As DataColumn
        Private columnActivityID As DataColumn
        Private columnActivityCode As DataColumn
        Private columnInvoiceID As DataColumn
        Private columnInvoiceCode As DataColumn
        Private columnItemID As DataColumn
        Private columnTransDate As DataColumn
        Private columnPeriodCode As DataColumn
        Private columnUnitQty As DataColumn
        Private columnUnitCharge As DataColumn
        Private columnBillingAmount As DataColumn
        Private columnTax As DataColumn
        Private columnWithheldTax As DataColumn
        Private columnTaxRate As DataColumn
        Private columnWithHeldTaxRate As DataColumn
        Private columnDescription As DataColumn
        Private columnSubClientCode As DataColumn
        Private columnSubClientName As DataColumn
        Private columnTravellingSiteID As DataColumn
        Private columnHomeCurrency As DataColumn
        Private columntrvCurrency As DataColumn
        Private columntrvUnitCharge As DataColumn
        Private columntrvBillingAmount As DataColumn
        Private columntrvTax As DataColumn
        Private columntrvTaxRate As DataColumn
        Private columnExchangeRate As DataColumn
        Private columnCreatedby As DataColumn
        Private columnDateEntered As DataColumn
        Private columnUpdatedby As DataColumn
        Private columnLastUpdated As DataColumn
        Private columnSiteID As DataColumn
        Private columnClientID As DataColumn
        Private columntrvServiceTaxRate As DataColumn
        Private columntrvServiceTax As DataColumn
        Private columnServiceTaxRate As DataColumn
        Private columnServiceTax As DataColumn
        Private columnTransactionType As DataColumn
        Private columnTransactionNo As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblInvoiceLine"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblInvoiceLineRow
            Get
                Return CType(Me.Rows(index), tblInvoiceLineRow)
            End Get
        End Property
        Public Event tblInvoiceLineRowChanging As tblInvoiceLineRowChangeEventHandler
        Public Event tblInvoiceLineRowChanged As tblInvoiceLineRowChangeEventHandler
        Public Event tblInvoiceLineRowDeleting As tblInvoiceLineRowChangeEventHandler
        Public Event tblInvoiceLineRowDeleted As tblInvoiceLineRowChangeEventHandler
        Public Overloads Sub AddtblInvoiceLineRow(ByVal row As tblInvoiceLineRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class tblInvoiceLineRow
        Inherits DataRow
        Private tabletblInvoiceLine As tblInvoiceLineDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblInvoiceLine = CType(Me.Table, tblInvoiceLineDataTable)
        End Sub
    End Class

    Public Class tblInvoiceLineRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblInvoiceLineRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblInvoiceLineRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblInvoiceLineRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblInvoiceLinePreviewDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblInvoiceLinePreview"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property InvoiceNoColumn() As DataColumn
            Get
                Return Me.columnInvoiceNo
            End Get
        End Property
        Public ReadOnly Property InvoiceLineNoColumn() As DataColumn
            Get
                Return Me.columnInvoiceLineNo
            End Get
        End Property
        Public ReadOnly Property ActivityIDColumn() As DataColumn
            Get
                Return Me.columnActivityID
            End Get
        End Property
        Public ReadOnly Property ActivityCodeColumn() As DataColumn
            Get
                Return Me.columnActivityCode
            End Get
        End Property
        Public ReadOnly Property InvoiceIDColumn() As DataColumn
            Get
                Return Me.columnInvoiceID
            End Get
        End Property
        Public ReadOnly Property InvoiceCodeColumn() As DataColumn
            Get
                Return Me.columnInvoiceCode
            End Get
        End Property
        Public ReadOnly Property ItemIDColumn() As DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        Public ReadOnly Property TransDateColumn() As DataColumn
            Get
                Return Me.columnTransDate
            End Get
        End Property
        Public ReadOnly Property PeriodCodeColumn() As DataColumn
            Get
                Return Me.columnPeriodCode
            End Get
        End Property
        Public ReadOnly Property UnitQtyColumn() As DataColumn
            Get
                Return Me.columnUnitQty
            End Get
        End Property
        Public ReadOnly Property UnitChargeColumn() As DataColumn
            Get
                Return Me.columnUnitCharge
            End Get
        End Property
        Public ReadOnly Property BillingAmountColumn() As DataColumn
            Get
                Return Me.columnBillingAmount
            End Get
        End Property
        Public ReadOnly Property TaxColumn() As DataColumn
            Get
                Return Me.columnTax
            End Get
        End Property
        Public ReadOnly Property WithheldTaxColumn() As DataColumn
            Get
                Return Me.columnWithheldTax
            End Get
        End Property
        Public ReadOnly Property TaxRateColumn() As DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property
        Public ReadOnly Property WithHeldTaxRateColumn() As DataColumn
            Get
                Return Me.columnWithHeldTaxRate
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property SubClientCodeColumn() As DataColumn
            Get
                Return Me.columnSubClientCode
            End Get
        End Property
        Public ReadOnly Property SubClientNameColumn() As DataColumn
            Get
                Return Me.columnSubClientName
            End Get
        End Property
        Public ReadOnly Property TravellingSiteIDColumn() As DataColumn
            Get
                Return Me.columnTravellingSiteID
            End Get
        End Property
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblInvoiceLinePreviewRowDeleted(Me, New tblInvoiceLinePreviewRowChangeEvent(CType(e.Row, tblInvoiceLinePreviewRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblInvoiceLinePreviewRowDeleting(Me, New tblInvoiceLinePreviewRowChangeEvent(CType(e.Row, tblInvoiceLinePreviewRow), e.Action))
        End Sub
        Public Sub RemovetblInvoiceLinePreviewRow(ByVal row As tblInvoiceLinePreviewRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblInvoiceLinePreviewRow
        Public Property TransactionType() As Integer
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.TransactionTypeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.TransactionTypeColumn) = value
            End Set
        End Property
        Public Property ServiceTax() As Integer
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.ServiceTaxColumn), Integer)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.ServiceTaxColumn) = value
            End Set
        End Property
        Public Property ServiceTaxRate() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.ServiceTaxRateColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.ServiceTaxRateColumn) = value
            End Set
        End Property
        Public Property trvServiceTax() As Integer
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.trvServiceTaxColumn), Integer)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.trvServiceTaxColumn) = value
            End Set
        End Property
        Public Property trvServiceTaxRate() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.trvServiceTaxRateColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.trvServiceTaxRateColumn) = value
            End Set
        End Property
    End Class

    Public Class tblInvoiceLinePreviewRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblInvoiceLinePreviewRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblInvoiceLinePreviewRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblInvoiceLinePreviewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblInvoicePreviewRow
        Inherits DataRow
        Private tabletblInvoicePreview As tblInvoicePreviewDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblInvoicePreview = CType(Me.Table, tblInvoicePreviewDataTable)
        End Sub
        Public Property InvoiceNo() As String
            Get
                Return CType(Me(Me.tabletblInvoicePreview.InvoiceNoColumn), String)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.InvoiceNoColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblInvoicePreview.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.ClientIDColumn) = value
            End Set
        End Property
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblInvoicePreview.PeriodCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.PeriodCodeColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblInvoicePreview.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.SiteIDColumn) = value
            End Set
        End Property
        Public Property SubTotal() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoicePreview.SubTotalColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.SubTotalColumn) = value
            End Set
        End Property
        Public Property Tax() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoicePreview.TaxColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.TaxColumn) = value
            End Set
        End Property
        Public Property GrandTotal() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoicePreview.GrandTotalColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.GrandTotalColumn) = value
            End Set
        End Property
        Public Property BalanceRemaining() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoicePreview.BalanceRemainingColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.BalanceRemainingColumn) = value
            End Set
        End Property
        Public Property LoyaltyCredit() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoicePreview.LoyaltyCreditColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.LoyaltyCreditColumn) = value
            End Set
        End Property
        Public Property BalanceForwarded() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoicePreview.BalanceForwardedColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.BalanceForwardedColumn) = value
            End Set
        End Property
        Public Property LessReceipt() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoicePreview.LessReceiptColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.LessReceiptColumn) = value
            End Set
        End Property
        Public Property InvoiceDate() As Date
            Get
                Return CType(Me(Me.tabletblInvoicePreview.InvoiceDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.InvoiceDateColumn) = value
            End Set
        End Property
        Public Property BalanceForwardTo() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoicePreview.BalanceForwardToColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.BalanceForwardToColumn) = value
            End Set
        End Property
        Public Property WithHeldTax() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoicePreview.WithHeldTaxColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.WithHeldTaxColumn) = value
            End Set
        End Property
        Public Property DepositBilled() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoicePreview.DepositBilledColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.DepositBilledColumn) = value
            End Set
        End Property
        Public Property Createdby() As String
            Get
                Return CType(Me(Me.tabletblInvoicePreview.CreatedbyColumn), String)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.CreatedbyColumn) = value
            End Set
        End Property
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblInvoicePreview.DateCreatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.DateCreatedColumn) = value
            End Set
        End Property
        Public Property Journal() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoicePreview.JournalColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.JournalColumn) = value
            End Set
        End Property
        Public Property DepositRepaid() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoicePreview.DepositRepaidColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.DepositRepaidColumn) = value
            End Set
        End Property
        Public Property ReceiptFromDeposit() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoicePreview.ReceiptFromDepositColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.ReceiptFromDepositColumn) = value
            End Set
        End Property
        Public Property AgingBalance() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoicePreview.AgingBalanceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.AgingBalanceColumn) = value
            End Set
        End Property
        Public Property AgingBalance60() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoicePreview.AgingBalance60Column), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.AgingBalance60Column) = value
            End Set
        End Property
        Public Property AgingBalance90() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoicePreview.AgingBalance90Column), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.AgingBalance90Column) = value
            End Set
        End Property
        Public Property DepositHeld() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoicePreview.DepositHeldColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.DepositHeldColumn) = value
            End Set
        End Property
        Public Property DepositOutstanding() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoicePreview.DepositOutstandingColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.DepositOutstandingColumn) = value
            End Set
        End Property
        Public Property ServiceTax() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoicePreview.ServiceTaxColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblInvoicePreview.ServiceTaxColumn) = value
            End Set
        End Property
    End Class

    Public Class tblInvoicePreviewRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblInvoicePreviewRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblInvoicePreviewRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblInvoicePreviewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblItemMasterRow
        Inherits DataRow
        Private tabletblItemMaster As tblItemMasterDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblItemMaster = CType(Me.Table, tblItemMasterDataTable)
        End Sub
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblItemMaster.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tabletblItemMaster.ItemIDColumn) = value
            End Set
        End Property
        Public Property ItemCode() As String
            Get
                Return CType(Me(Me.tabletblItemMaster.ItemCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblItemMaster.ItemCodeColumn) = value
            End Set
        End Property
        Public Property ItemName() As String
            Get
                Return CType(Me(Me.tabletblItemMaster.ItemNameColumn), String)
            End Get
            Set
                Me(Me.tabletblItemMaster.ItemNameColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblItemMaster.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblItemMaster.DescriptionColumn) = value
            End Set
        End Property
        Public Property ActivityID() As String
            Get
                Return CType(Me(Me.tabletblItemMaster.ActivityIDColumn), String)
            End Get
            Set
                Me(Me.tabletblItemMaster.ActivityIDColumn) = value
            End Set
        End Property
        Public Property ChargeType() As Integer
            Get
                Return CType(Me(Me.tabletblItemMaster.ChargeTypeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblItemMaster.ChargeTypeColumn) = value
            End Set
        End Property
        Public Property ItemType() As Integer
            Get
                Return CType(Me(Me.tabletblItemMaster.ItemTypeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblItemMaster.ItemTypeColumn) = value
            End Set
        End Property
        Public Property Discount() As Boolean
            Get
                Return CType(Me(Me.tabletblItemMaster.DiscountColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblItemMaster.DiscountColumn) = value
            End Set
        End Property
        Public Property TaskTimer() As Boolean
            Get
                Return CType(Me(Me.tabletblItemMaster.TaskTimerColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblItemMaster.TaskTimerColumn) = value
            End Set
        End Property
        Public Property LoyaltyCredit() As Boolean
            Get
                Return CType(Me(Me.tabletblItemMaster.LoyaltyCreditColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblItemMaster.LoyaltyCreditColumn) = value
            End Set
        End Property
    End Class

    Public Class tblItemMasterRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblItemMasterRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblItemMasterRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblItemMasterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblItemPriceRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblItemPrice = CType(Me.Table, tblItemPriceDataTable)
        End Sub
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblItemPrice.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tabletblItemPrice.ItemIDColumn) = value
            End Set
        End Property
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblItemPrice.CountryCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblItemPrice.CountryCodeColumn) = value
            End Set
        End Property
        Public Property BasePrice() As Decimal
            Get
                Return CType(Me(Me.tabletblItemPrice.BasePriceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblItemPrice.BasePriceColumn) = value
            End Set
        End Property
        Public Property TaxCode() As Integer
            Get
                Return CType(Me(Me.tabletblItemPrice.TaxCodeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblItemPrice.TaxCodeColumn) = value
            End Set
        End Property
        Public Property WithHoldingTax() As Integer
            Get
                Return CType(Me(Me.tabletblItemPrice.WithHoldingTaxColumn), Integer)
            End Get
            Set
                Me(Me.tabletblItemPrice.WithHoldingTaxColumn) = value
            End Set
        End Property
    End Class

    Public Class tblItemPriceRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblItemPriceRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblItemPriceRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblItemPriceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblItemTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnItemType As DataColumn
        Private columnDescription As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblItemType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblItemTypeRow
            Get
                Return CType(Me.Rows(index), tblItemTypeRow)
            End Get
        End Property
        Public Event tblItemTypeRowChanging As tblItemTypeRowChangeEventHandler
        Public Event tblItemTypeRowChanged As tblItemTypeRowChangeEventHandler
        Public Event tblItemTypeRowDeleting As tblItemTypeRowChangeEventHandler
        Public Event tblItemTypeRowDeleted As tblItemTypeRowChangeEventHandler
        Public Overloads Sub AddtblItemTypeRow(ByVal row As tblItemTypeRow)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblItemTypeDataTable = CType(MyBase.Clone, tblItemTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblItemTypeDataTable
        End Function
        Friend Sub InitVars()
            Me.columnItemType = MyBase.Columns("ItemType")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        Private Sub InitClass()
            Me.columnItemType = MyBase.Columns.Add("ItemType", GetType(Integer))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
        End Sub
        Public Function NewtblItemTypeRow() As tblItemTypeRow
            Return CType(Me.NewRow, tblItemTypeRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblItemTypeRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblItemTypeRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblItemTypeRowChanged(Me, New tblItemTypeRowChangeEvent(CType(e.Row, tblItemTypeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblItemTypeRowChanging(Me, New tblItemTypeRowChangeEvent(CType(e.Row, tblItemTypeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblItemTypeRowDeleted(Me, New tblItemTypeRowChangeEvent(CType(e.Row, tblItemTypeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblItemTypeRowDeleting(Me, New tblItemTypeRowChangeEvent(CType(e.Row, tblItemTypeRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblItemTypeRow
        Inherits DataRow
        Private tabletblItemType As tblItemTypeDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblItemType = CType(Me.Table, tblItemTypeDataTable)
        End Sub
    End Class

    Public Class tblItemTypeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblItemTypeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblItemTypeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblItemTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblJournalDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblJournal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property JournalNoColumn() As DataColumn
            Get
                Return Me.columnJournalNo
            End Get
        End Property
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property ClientCodeColumn() As DataColumn
            Get
                Return Me.columnClientCode
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property PeriodCodeColumn() As DataColumn
            Get
                Return Me.columnPeriodCode
            End Get
        End Property
        Public ReadOnly Property ReceiptDateColumn() As DataColumn
            Get
                Return Me.columnReceiptDate
            End Get
        End Property
        Public ReadOnly Property AmountPaidColumn() As DataColumn
            Get
                Return Me.columnAmountPaid
            End Get
        End Property
        Public ReadOnly Property NotesColumn() As DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        Public ReadOnly Property CreatedbyColumn() As DataColumn
            Get
                Return Me.columnCreatedby
            End Get
        End Property
        Public ReadOnly Property DateCreatedColumn() As DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        Public ReadOnly Property UpdatedByColumn() As DataColumn
            Get
                Return Me.columnUpdatedBy
            End Get
        End Property
    End Class

    Partial Public Class tblJournalRow
        Inherits DataRow
        Private tabletblJournal As tblJournalDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblJournal = CType(Me.Table, tblJournalDataTable)
        End Sub
        Public Property JournalNo() As Integer
            Get
                Return CType(Me(Me.tabletblJournal.JournalNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblJournal.JournalNoColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblJournal.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblJournal.ClientIDColumn) = value
            End Set
        End Property
        Public Property ClientCode() As String
            Get
                Return CType(Me(Me.tabletblJournal.ClientCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblJournal.ClientCodeColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblJournal.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblJournal.SiteIDColumn) = value
            End Set
        End Property
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblJournal.PeriodCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblJournal.PeriodCodeColumn) = value
            End Set
        End Property
        Public Property ReceiptDate() As Date
            Get
                Return CType(Me(Me.tabletblJournal.ReceiptDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblJournal.ReceiptDateColumn) = value
            End Set
        End Property
        Public Property AmountPaid() As Decimal
            Get
                Return CType(Me(Me.tabletblJournal.AmountPaidColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblJournal.AmountPaidColumn) = value
            End Set
        End Property
        Public Property Notes() As String
            Get
                Return CType(Me(Me.tabletblJournal.NotesColumn), String)
            End Get
            Set
                Me(Me.tabletblJournal.NotesColumn) = value
            End Set
        End Property
        Public Property Createdby() As String
            Get
                Return CType(Me(Me.tabletblJournal.CreatedbyColumn), String)
            End Get
            Set
                Me(Me.tabletblJournal.CreatedbyColumn) = value
            End Set
        End Property
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblJournal.DateCreatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblJournal.DateCreatedColumn) = value
            End Set
        End Property
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblJournal.UpdatedByColumn), String)
            End Get
            Set
                Me(Me.tabletblJournal.UpdatedByColumn) = value
            End Set
        End Property
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblJournal.LastUpdatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblJournal.LastUpdatedColumn) = value
            End Set
        End Property
        Public Property JournalType() As Integer
            Get
                Return CType(Me(Me.tabletblJournal.JournalTypeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblJournal.JournalTypeColumn) = value
            End Set
        End Property
    End Class

    Public Class tblJournalRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblJournalRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblJournalRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblJournalRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblJournalAllocationRow
        Inherits DataRow
        Private tabletblJournalAllocation As tblJournalAllocationDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblJournalAllocation = CType(Me.Table, tblJournalAllocationDataTable)
        End Sub
    End Class

    Public Class tblJournalAllocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblJournalAllocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblJournalAllocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblJournalAllocationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblJournalTypeDataTable
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblJournalTypeRowChanged(Me, New tblJournalTypeRowChangeEvent(CType(e.Row, tblJournalTypeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblJournalTypeRowChanging(Me, New tblJournalTypeRowChangeEvent(CType(e.Row, tblJournalTypeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblJournalTypeRowDeleted(Me, New tblJournalTypeRowChangeEvent(CType(e.Row, tblJournalTypeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblJournalTypeRowDeleting(Me, New tblJournalTypeRowChangeEvent(CType(e.Row, tblJournalTypeRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblJournalTypeRow
        Inherits DataRow
        Private tabletblJournalType As tblJournalTypeDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblJournalType = CType(Me.Table, tblJournalTypeDataTable)
        End Sub
    End Class

    Public Class tblJournalTypeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblJournalTypeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblJournalTypeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblJournalTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblLanguageRow
        Inherits DataRow
        Private tabletblLanguage As tblLanguageDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLanguage = CType(Me.Table, tblLanguageDataTable)
        End Sub
    End Class

    Public Class tblLanguageRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblLanguageRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblLanguageRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblLanguageRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblLeaseDataTable
        Implements Global.System.Collections.IEnumerable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblLease"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property RefNoColumn() As DataColumn
            Get
                Return Me.columnRefNo
            End Get
        End Property
        Public ReadOnly Property SuiteNoColumn() As DataColumn
            Get
                Return Me.columnSuiteNo
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property ItemIDColumn() As DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        Public ReadOnly Property ListPriceColumn() As DataColumn
            Get
                Return Me.columnListPrice
            End Get
        End Property
        Public ReadOnly Property PriceColumn() As DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        Public ReadOnly Property StartDateColumn() As DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        Public ReadOnly Property EnddateColumn() As DataColumn
            Get
                Return Me.columnEnddate
            End Get
        End Property
        Public ReadOnly Property NoteColumn() As DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        Public ReadOnly Property ChargeUnitColumn() As DataColumn
            Get
                Return Me.columnChargeUnit
            End Get
        End Property
        Public ReadOnly Property CreatedByColumn() As DataColumn
            Get
                Return Me.columnCreatedBy
            End Get
        End Property
        Public ReadOnly Property DateCreatedColumn() As DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        Public ReadOnly Property UpdatedByColumn() As DataColumn
            Get
                Return Me.columnUpdatedBy
            End Get
        End Property
        Public ReadOnly Property LastUpdatedColumn() As DataColumn
            Get
                Return Me.columnLastUpdated
            End Get
        End Property
        Public ReadOnly Property ReverseProrataColumn() As DataColumn
            Get
                Return Me.columnReverseProrata
            End Get
        End Property
        Public ReadOnly Property ProrataPaidColumn() As DataColumn
            Get
                Return Me.columnProrataPaid
            End Get
        End Property
        Public ReadOnly Property TerminatedColumn() As DataColumn
            Get
                Return Me.columnTerminated
            End Get
        End Property
        Public ReadOnly Property LastDateBilledColumn() As DataColumn
            Get
                Return Me.columnLastDateBilled
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblLeaseRow
            Get
                Return CType(Me.Rows(index), tblLeaseRow)
            End Get
        End Property
        Public Event tblLeaseRowChanging As tblLeaseRowChangeEventHandler
        Public Event tblLeaseRowChanged As tblLeaseRowChangeEventHandler
        Public Event tblLeaseRowDeleting As tblLeaseRowChangeEventHandler
        Public Event tblLeaseRowDeleted As tblLeaseRowChangeEventHandler
        Public Overloads Sub AddtblLeaseRow(ByVal row As tblLeaseRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByRefNo(ByVal RefNo As Integer) As tblLeaseRow
            Return CType(Me.Rows.Find(New Object() {RefNo}), tblLeaseRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblLeaseDataTable = CType(MyBase.Clone, tblLeaseDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblLeaseDataTable
        End Function
        Friend Sub InitVars()
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnSuiteNo = MyBase.Columns("SuiteNo")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnListPrice = MyBase.Columns("ListPrice")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEnddate = MyBase.Columns("Enddate")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnChargeUnit = MyBase.Columns("ChargeUnit")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnUpdatedBy = MyBase.Columns("UpdatedBy")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnReverseProrata = MyBase.Columns("ReverseProrata")
            Me.columnProrataPaid = MyBase.Columns("ProrataPaid")
            Me.columnTerminated = MyBase.Columns("Terminated")
            Me.columnLastDateBilled = MyBase.Columns("LastDateBilled")
        End Sub
    End Class

    Partial Public Class tblLeaseRow
        Inherits DataRow
        Private tabletblLease As tblLeaseDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLease = CType(Me.Table, tblLeaseDataTable)
        End Sub
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tabletblLease.RefNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblLease.RefNoColumn) = value
            End Set
        End Property
        Public Property SuiteNo() As Integer
            Get
                Return CType(Me(Me.tabletblLease.SuiteNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblLease.SuiteNoColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblLease.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblLease.SiteIDColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblLease.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblLease.ClientIDColumn) = value
            End Set
        End Property
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblLease.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tabletblLease.ItemIDColumn) = value
            End Set
        End Property
        Public Property ListPrice() As Decimal
            Get
                Return CType(Me(Me.tabletblLease.ListPriceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblLease.ListPriceColumn) = value
            End Set
        End Property
        Public Property Price() As Decimal
            Get
                Return CType(Me(Me.tabletblLease.PriceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblLease.PriceColumn) = value
            End Set
        End Property
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tabletblLease.StartDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblLease.StartDateColumn) = value
            End Set
        End Property
        Public Property Enddate() As Date
            Get
                Return CType(Me(Me.tabletblLease.EnddateColumn), Date)
            End Get
            Set
                Me(Me.tabletblLease.EnddateColumn) = value
            End Set
        End Property
        Public Property Note() As String
            Get
                Return CType(Me(Me.tabletblLease.NoteColumn), String)
            End Get
            Set
                Me(Me.tabletblLease.NoteColumn) = value
            End Set
        End Property
        Public Property ChargeUnit() As Integer
            Get
                Return CType(Me(Me.tabletblLease.ChargeUnitColumn), Integer)
            End Get
            Set
                Me(Me.tabletblLease.ChargeUnitColumn) = value
            End Set
        End Property
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblLease.CreatedByColumn), String)
            End Get
            Set
                Me(Me.tabletblLease.CreatedByColumn) = value
            End Set
        End Property
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblLease.DateCreatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblLease.DateCreatedColumn) = value
            End Set
        End Property
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblLease.UpdatedByColumn), String)
            End Get
            Set
                Me(Me.tabletblLease.UpdatedByColumn) = value
            End Set
        End Property
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblLease.LastUpdatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblLease.LastUpdatedColumn) = value
            End Set
        End Property
        Public Property ReverseProrata() As Boolean
            Get
                Return CType(Me(Me.tabletblLease.ReverseProrataColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblLease.ReverseProrataColumn) = value
            End Set
        End Property
        Public Property ProrataPaid() As Boolean
            Get
                Return CType(Me(Me.tabletblLease.ProrataPaidColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblLease.ProrataPaidColumn) = value
            End Set
        End Property
        Public Property Terminated() As Boolean
            Get
                Return CType(Me(Me.tabletblLease.TerminatedColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblLease.TerminatedColumn) = value
            End Set
        End Property
        Public Property LastDateBilled() As Date
            Get
                Return CType(Me(Me.tabletblLease.LastDateBilledColumn), Date)
            End Get
            Set
                Me(Me.tabletblLease.LastDateBilledColumn) = value
            End Set
        End Property
    End Class

    Public Class tblLeaseRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblLeaseRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblLeaseRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblLeaseRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblLease_DeletedRow
        Inherits DataRow
        Private tabletblLease_Deleted As tblLease_DeletedDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLease_Deleted = CType(Me.Table, tblLease_DeletedDataTable)
        End Sub
    End Class

    Public Class tblLease_DeletedRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblLease_DeletedRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblLease_DeletedRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblLease_DeletedRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblLocationDataTable
        Public ReadOnly Property LocationCodeColumn() As DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property CityCodeColumn() As DataColumn
            Get
                Return Me.columnCityCode
            End Get
        End Property
        Public ReadOnly Property ProxyURLColumn() As DataColumn
            Get
                Return Me.columnProxyURL
            End Get
        End Property
        Public ReadOnly Property AltDescriptionColumn() As DataColumn
            Get
                Return Me.columnAltDescription
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblLocationRow
            Get
                Return CType(Me.Rows(index), tblLocationRow)
            End Get
        End Property
        Public Event tblLocationRowChanging As tblLocationRowChangeEventHandler
        Public Event tblLocationRowChanged As tblLocationRowChangeEventHandler
        Public Event tblLocationRowDeleting As tblLocationRowChangeEventHandler
        Public Event tblLocationRowDeleted As tblLocationRowChangeEventHandler
        Public Overloads Sub AddtblLocationRow(ByVal row As tblLocationRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByLocationCode(ByVal LocationCode As String) As tblLocationRow
            Return CType(Me.Rows.Find(New Object() {LocationCode}), tblLocationRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblLocationDataTable = CType(MyBase.Clone, tblLocationDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblLocationDataTable
        End Function
        Friend Sub InitVars()
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCityCode = MyBase.Columns("CityCode")
            Me.columnProxyURL = MyBase.Columns("ProxyURL")
            Me.columnAltDescription = MyBase.Columns("AltDescription")
        End Sub
        Private Sub InitClass()
            Me.columnLocationCode = MyBase.Columns.Add("LocationCode", GetType(String))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
            Me.columnCityCode = MyBase.Columns.Add("CityCode", GetType(String))
            Me.columnProxyURL = MyBase.Columns.Add("ProxyURL", GetType(String))
            Me.columnAltDescription = MyBase.Columns.Add("AltDescription", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnLocationCode}, True))
        End Sub
        Public Function NewtblLocationRow() As tblLocationRow
            Return CType(Me.NewRow, tblLocationRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblLocationRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblLocationRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblLocationRowChanged(Me, New tblLocationRowChangeEvent(CType(e.Row, tblLocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblLocationRowChanging(Me, New tblLocationRowChangeEvent(CType(e.Row, tblLocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblLocationRowDeleted(Me, New tblLocationRowChangeEvent(CType(e.Row, tblLocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblLocationRowDeleting(Me, New tblLocationRowChangeEvent(CType(e.Row, tblLocationRow), e.Action))
        End Sub
        Public Sub RemovetblLocationRow(ByVal row As tblLocationRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Public Class tblLocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblLocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblLocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblLocationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblLocationIBSSettingRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocationIBSSetting = CType(Me.Table, tblLocationIBSSettingDataTable)
        End Sub
    End Class

    Public Class tblLocationIBSSettingRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblLocationIBSSettingRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblLocationIBSSettingRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblLocationIBSSettingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblLocationPhoneInfoRow
        Inherits DataRow
        Private tabletblLocationPhoneInfo As tblLocationPhoneInfoDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocationPhoneInfo = CType(Me.Table, tblLocationPhoneInfoDataTable)
        End Sub
    End Class

    Public Class tblLocationPhoneInfoRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblLocationPhoneInfoRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblLocationPhoneInfoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblLocationPhoneInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblLoyaltyCreditTransactionDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblLoyaltyCreditTransaction"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblLoyaltyCreditTransactionRow
            Get
                Return CType(Me.Rows(index), tblLoyaltyCreditTransactionRow)
            End Get
        End Property
        Public Event tblLoyaltyCreditTransactionRowChanging As tblLoyaltyCreditTransactionRowChangeEventHandler
        Public Event tblLoyaltyCreditTransactionRowChanged As tblLoyaltyCreditTransactionRowChangeEventHandler
    End Class

    Partial Public Class tblLoyaltyCreditTransactionRow
        Inherits DataRow
        Private tabletblLoyaltyCreditTransaction As tblLoyaltyCreditTransactionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLoyaltyCreditTransaction = CType(Me.Table, tblLoyaltyCreditTransactionDataTable)
        End Sub
    End Class

    Public Class tblLoyaltyCreditTransactionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblLoyaltyCreditTransactionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblLoyaltyCreditTransactionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblLoyaltyCreditTransactionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblMenuList1Row
        Inherits DataRow
        Private tabletblMenuList1 As tblMenuList1DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMenuList1 = CType(Me.Table, tblMenuList1DataTable)
        End Sub
    End Class

    Public Class tblMenuList1RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblMenuList1Row
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblMenuList1Row, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblMenuList1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblMenuList2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnMenuList1Index As DataColumn
        Private columnMenuList2Index As DataColumn
        Private columnMenuName As DataColumn
        Private columnTagOnToolBar As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMenuList2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblMenuList2Row
            Get
                Return CType(Me.Rows(index), tblMenuList2Row)
            End Get
        End Property
        Public Event tblMenuList2RowChanging As tblMenuList2RowChangeEventHandler
        Public Event tblMenuList2RowChanged As tblMenuList2RowChangeEventHandler
        Public Event tblMenuList2RowDeleting As tblMenuList2RowChangeEventHandler
        Public Event tblMenuList2RowDeleted As tblMenuList2RowChangeEventHandler
        Public Overloads Sub AddtblMenuList2Row(ByVal row As tblMenuList2Row)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblMenuList2DataTable = CType(MyBase.Clone, tblMenuList2DataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblMenuList2DataTable
        End Function
        Friend Sub InitVars()
            Me.columnMenuList1Index = MyBase.Columns("MenuList1Index")
            Me.columnMenuList2Index = MyBase.Columns("MenuList2Index")
            Me.columnMenuName = MyBase.Columns("MenuName")
            Me.columnTagOnToolBar = MyBase.Columns("TagOnToolBar")
        End Sub
        Private Sub InitClass()
            Me.columnMenuList1Index = MyBase.Columns.Add("MenuList1Index", GetType(Integer))
            Me.columnMenuList2Index = MyBase.Columns.Add("MenuList2Index", GetType(Integer))
            Me.columnMenuName = MyBase.Columns.Add("MenuName", GetType(String))
            Me.columnTagOnToolBar = MyBase.Columns.Add("TagOnToolBar", GetType(String))
        End Sub
        Public Function NewtblMenuList2Row() As tblMenuList2Row
            Return CType(Me.NewRow, tblMenuList2Row)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblMenuList2Row(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMenuList2Row)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblMenuList2RowChanged(Me, New tblMenuList2RowChangeEvent(CType(e.Row, tblMenuList2Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblMenuList2RowChanging(Me, New tblMenuList2RowChangeEvent(CType(e.Row, tblMenuList2Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblMenuList2RowDeleted(Me, New tblMenuList2RowChangeEvent(CType(e.Row, tblMenuList2Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblMenuList2RowDeleting(Me, New tblMenuList2RowChangeEvent(CType(e.Row, tblMenuList2Row), e.Action))
        End Sub
    End Class

    Partial Public Class tblMenuList2Row
        Inherits DataRow
        Private tabletblMenuList2 As tblMenuList2DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMenuList2 = CType(Me.Table, tblMenuList2DataTable)
        End Sub
    End Class

    Public Class tblMenuList2RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblMenuList2Row
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblMenuList2Row, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblMenuList2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblMenuList3DataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMenuList3"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class

    Partial Public Class tblMenuList3Row
        Inherits DataRow
        Private tabletblMenuList3 As tblMenuList3DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMenuList3 = CType(Me.Table, tblMenuList3DataTable)
        End Sub
    End Class

    Public Class tblMenuList3RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblMenuList3Row
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblMenuList3Row, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblMenuList3Row
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblNetbillingInfoRow
        Inherits DataRow
        Private tabletblNetbillingInfo As tblNetbillingInfoDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNetbillingInfo = CType(Me.Table, tblNetbillingInfoDataTable)
        End Sub
        Public Property VLANNo() As String
            Get
                Return CType(Me(Me.tabletblNetbillingInfo.VLANNoColumn), String)
            End Get
            Set
                Me(Me.tabletblNetbillingInfo.VLANNoColumn) = value
            End Set
        End Property
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblNetbillingInfo.LocationCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblNetbillingInfo.LocationCodeColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblNetbillingInfo.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblNetbillingInfo.SiteIDColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblNetbillingInfo.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblNetbillingInfo.ClientIDColumn) = value
            End Set
        End Property
        Public Property NoOfConnection() As Integer
            Get
                Return CType(Me(Me.tabletblNetbillingInfo.NoOfConnectionColumn), Integer)
            End Get
            Set
                Me(Me.tabletblNetbillingInfo.NoOfConnectionColumn) = value
            End Set
        End Property
        Public Property ChargePerMin() As Decimal
            Get
                Return CType(Me(Me.tabletblNetbillingInfo.ChargePerMinColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblNetbillingInfo.ChargePerMinColumn) = value
            End Set
        End Property
        Public Property ChargePerMB() As Decimal
            Get
                Return CType(Me(Me.tabletblNetbillingInfo.ChargePerMBColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblNetbillingInfo.ChargePerMBColumn) = value
            End Set
        End Property
        Public Property Complementary() As Integer
            Get
                Return CType(Me(Me.tabletblNetbillingInfo.ComplementaryColumn), Integer)
            End Get
            Set
                Me(Me.tabletblNetbillingInfo.ComplementaryColumn) = value
            End Set
        End Property
        Public Property ChargeType() As Integer
            Get
                Return CType(Me(Me.tabletblNetbillingInfo.ChargeTypeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblNetbillingInfo.ChargeTypeColumn) = value
            End Set
        End Property
        Public Property VPNConnection() As Integer
            Get
                Return CType(Me(Me.tabletblNetbillingInfo.VPNConnectionColumn), Integer)
            End Get
            Set
                Me(Me.tabletblNetbillingInfo.VPNConnectionColumn) = value
            End Set
        End Property
        Public Property DateTerminated() As Date
            Get
                Return CType(Me(Me.tabletblNetbillingInfo.DateTerminatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblNetbillingInfo.DateTerminatedColumn) = value
            End Set
        End Property
    End Class

    Public Class tblNetbillingInfoRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblNetbillingInfoRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblNetbillingInfoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblNetbillingInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblNonPCICountryRow
        Inherits DataRow
        Private tabletblNonPCICountry As tblNonPCICountryDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNonPCICountry = CType(Me.Table, tblNonPCICountryDataTable)
        End Sub
    End Class

    Public Class tblNonPCICountryRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblNonPCICountryRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblNonPCICountryRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblNonPCICountryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblObretroCredentialDataTable
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblObretroCredentialRowChanged(Me, New tblObretroCredentialRowChangeEvent(CType(e.Row, tblObretroCredentialRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblObretroCredentialRowChanging(Me, New tblObretroCredentialRowChangeEvent(CType(e.Row, tblObretroCredentialRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblObretroCredentialRowDeleted(Me, New tblObretroCredentialRowChangeEvent(CType(e.Row, tblObretroCredentialRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblObretroCredentialRowDeleting(Me, New tblObretroCredentialRowChangeEvent(CType(e.Row, tblObretroCredentialRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblObretroCredentialRow
        Inherits DataRow
        Private tabletblObretroCredential As tblObretroCredentialDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblObretroCredential = CType(Me.Table, tblObretroCredentialDataTable)
        End Sub
    End Class

    Public Class tblObretroCredentialRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblObretroCredentialRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblObretroCredentialRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblObretroCredentialRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblObretroTeamRow
        Inherits DataRow
        Private tabletblObretroTeam As tblObretroTeamDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblObretroTeam = CType(Me.Table, tblObretroTeamDataTable)
        End Sub
        Public Property Username() As String
            Get
                Return CType(Me(Me.tabletblObretroTeam.UsernameColumn), String)
            End Get
            Set
                Me(Me.tabletblObretroTeam.UsernameColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblObretroTeam.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblObretroTeam.SiteIDColumn) = value
            End Set
        End Property
        Public Property Firstname() As String
            Get
                Return CType(Me(Me.tabletblObretroTeam.FirstnameColumn), String)
            End Get
            Set
                Me(Me.tabletblObretroTeam.FirstnameColumn) = value
            End Set
        End Property
        Public Property Lastname() As String
            Get
                Return CType(Me(Me.tabletblObretroTeam.LastnameColumn), String)
            End Get
            Set
                Me(Me.tabletblObretroTeam.LastnameColumn) = value
            End Set
        End Property
        Public Property AltFirstname() As String
            Get
                Return CType(Me(Me.tabletblObretroTeam.AltFirstnameColumn), String)
            End Get
            Set
                Me(Me.tabletblObretroTeam.AltFirstnameColumn) = value
            End Set
        End Property
        Public Property AltLastname() As String
            Get
                Return CType(Me(Me.tabletblObretroTeam.AltLastnameColumn), String)
            End Get
            Set
                Me(Me.tabletblObretroTeam.AltLastnameColumn) = value
            End Set
        End Property
        Public Property Email() As String
            Get
                Return CType(Me(Me.tabletblObretroTeam.EmailColumn), String)
            End Get
            Set
                Me(Me.tabletblObretroTeam.EmailColumn) = value
            End Set
        End Property
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tabletblObretroTeam.ExtensionColumn), String)
            End Get
            Set
                Me(Me.tabletblObretroTeam.ExtensionColumn) = value
            End Set
        End Property
        Public Property GroupID() As Integer
            Get
                Return CType(Me(Me.tabletblObretroTeam.GroupIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblObretroTeam.GroupIDColumn) = value
            End Set
        End Property
    End Class

    Public Class tblObretroTeamRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblObretroTeamRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblObretroTeamRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblObretroTeamRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblObretroTeamMessageRow
        Inherits DataRow
        Private tabletblObretroTeamMessage As tblObretroTeamMessageDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblObretroTeamMessage = CType(Me.Table, tblObretroTeamMessageDataTable)
        End Sub
    End Class

    Public Class tblObretroTeamMessageRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblObretroTeamMessageRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblObretroTeamMessageRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblObretroTeamMessageRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblOfficeClientSellerDataTable
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblOfficeClientSellerRow
            Get
                Return CType(Me.Rows(index), tblOfficeClientSellerRow)
            End Get
        End Property
        Public Overloads Sub AddtblOfficeClientSellerRow(ByVal row As tblOfficeClientSellerRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByClientID(ByVal ClientID As String) As tblOfficeClientSellerRow
            Return CType(Me.Rows.Find(New Object() {ClientID}), tblOfficeClientSellerRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblOfficeClientSellerDataTable = CType(MyBase.Clone, tblOfficeClientSellerDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblOfficeClientSellerDataTable
        End Function
        Friend Sub InitVars()
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnDateOfSale = MyBase.Columns("DateOfSale")
            Me.columnTypeOfSale = MyBase.Columns("TypeOfSale")
            Me.columnCommissionAmount = MyBase.Columns("CommissionAmount")
            Me.columnCommissionPaidTo = MyBase.Columns("CommissionPaidTo")
        End Sub
        Private Sub InitClass()
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnUsername = MyBase.Columns.Add("Username", GetType(String))
            Me.columnDateOfSale = MyBase.Columns.Add("DateOfSale", GetType(Date))
            Me.columnTypeOfSale = MyBase.Columns.Add("TypeOfSale", GetType(Integer))
            Me.columnCommissionAmount = MyBase.Columns.Add("CommissionAmount", GetType(Decimal))
            Me.columnCommissionPaidTo = MyBase.Columns.Add("CommissionPaidTo", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnClientID}, True))
        End Sub
        Public Function NewtblOfficeClientSellerRow() As tblOfficeClientSellerRow
            Return CType(Me.NewRow, tblOfficeClientSellerRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblOfficeClientSellerRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblOfficeClientSellerRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblOfficeClientSellerRowChanged(Me, New tblOfficeClientSellerRowChangeEvent(CType(e.Row, tblOfficeClientSellerRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblOfficeClientSellerRowChanging(Me, New tblOfficeClientSellerRowChangeEvent(CType(e.Row, tblOfficeClientSellerRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblOfficeClientSellerRowDeleted(Me, New tblOfficeClientSellerRowChangeEvent(CType(e.Row, tblOfficeClientSellerRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblOfficeClientSellerRowDeleting(Me, New tblOfficeClientSellerRowChangeEvent(CType(e.Row, tblOfficeClientSellerRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblOfficeClientSellerRow
        Inherits DataRow
        Private tabletblOfficeClientSeller As tblOfficeClientSellerDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblOfficeClientSeller = CType(Me.Table, tblOfficeClientSellerDataTable)
        End Sub
    End Class

    Public Class tblOfficeClientSellerRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblOfficeClientSellerRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblOfficeClientSellerRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblOfficeClientSellerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblOfficeMarketRow
        Inherits DataRow
        Private tabletblOfficeMarket As tblOfficeMarketDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblOfficeMarket = CType(Me.Table, tblOfficeMarketDataTable)
        End Sub
    End Class

    Public Class tblOfficeMarketRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblOfficeMarketRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblOfficeMarketRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblOfficeMarketRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblOfficePreApprovalRow
        Inherits DataRow
        Private tabletblOfficePreApproval As tblOfficePreApprovalDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblOfficePreApproval = CType(Me.Table, tblOfficePreApprovalDataTable)
        End Sub
    End Class

    Public Class tblOfficePreApprovalRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblOfficePreApprovalRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblOfficePreApprovalRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblOfficePreApprovalRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblPINCodeDataTable
        Public Overloads Sub AddtblPINCodeRow(ByVal row As tblPINCodeRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByClientIDContactNoSiteID(ByVal ClientID As String, ByVal ContactNo As Integer, ByVal SiteID As String) As tblPINCodeRow
            Return CType(Me.Rows.Find(New Object() {ClientID, ContactNo, SiteID}), tblPINCodeRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblPINCodeDataTable = CType(MyBase.Clone, tblPINCodeDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblPINCodeDataTable
        End Function
        Friend Sub InitVars()
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnPINCode = MyBase.Columns("PINCode")
            Me.columnContactNo = MyBase.Columns("ContactNo")
            Me.columnSharedByOther = MyBase.Columns("SharedByOther")
            Me.columnFAXCode = MyBase.Columns("FAXCode")
        End Sub
        Private Sub InitClass()
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnPINCode = MyBase.Columns.Add("PINCode", GetType(String))
            Me.columnContactNo = MyBase.Columns.Add("ContactNo", GetType(Integer))
            Me.columnSharedByOther = MyBase.Columns.Add("SharedByOther", GetType(Boolean))
            Me.columnFAXCode = MyBase.Columns.Add("FAXCode", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnClientID, Me.columnContactNo, Me.columnSiteID}, True))
        End Sub
        Public Function NewtblPINCodeRow() As tblPINCodeRow
            Return CType(Me.NewRow, tblPINCodeRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblPINCodeRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPINCodeRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblPINCodeRowChanged(Me, New tblPINCodeRowChangeEvent(CType(e.Row, tblPINCodeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblPINCodeRowChanging(Me, New tblPINCodeRowChangeEvent(CType(e.Row, tblPINCodeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblPINCodeRowDeleted(Me, New tblPINCodeRowChangeEvent(CType(e.Row, tblPINCodeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblPINCodeRowDeleting(Me, New tblPINCodeRowChangeEvent(CType(e.Row, tblPINCodeRow), e.Action))
        End Sub
        Public Sub RemovetblPINCodeRow(ByVal row As tblPINCodeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblPINCodeRow
        Inherits DataRow
        Private tabletblPINCode As tblPINCodeDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPINCode = CType(Me.Table, tblPINCodeDataTable)
        End Sub
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblPINCode.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblPINCode.ClientIDColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblPINCode.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblPINCode.SiteIDColumn) = value
            End Set
        End Property
        Public Property PINCode() As String
            Get
                Return CType(Me(Me.tabletblPINCode.PINCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblPINCode.PINCodeColumn) = value
            End Set
        End Property
        Public Property ContactNo() As Integer
            Get
                Return CType(Me(Me.tabletblPINCode.ContactNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblPINCode.ContactNoColumn) = value
            End Set
        End Property
        Public Property SharedByOther() As Boolean
            Get
                Return CType(Me(Me.tabletblPINCode.SharedByOtherColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblPINCode.SharedByOtherColumn) = value
            End Set
        End Property
        Public Property FAXCode() As String
            Get
                Return CType(Me(Me.tabletblPINCode.FAXCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblPINCode.FAXCodeColumn) = value
            End Set
        End Property
    End Class

    Public Class tblPINCodeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblPINCodeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblPINCodeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblPINCodeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblPaymentGatewayDataTable
        Private columnCurrencyCode As DataColumn
        Private columnCreditCardID As DataColumn
        Private columnMerchantID As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPaymentGateway"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property CurrencyCodeColumn() As DataColumn
            Get
                Return Me.columnCurrencyCode
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPaymentGatewayRow
            Get
                Return CType(Me.Rows(index), tblPaymentGatewayRow)
            End Get
        End Property
        Public Event tblPaymentGatewayRowChanging As tblPaymentGatewayRowChangeEventHandler
        Public Event tblPaymentGatewayRowChanged As tblPaymentGatewayRowChangeEventHandler
        Public Event tblPaymentGatewayRowDeleting As tblPaymentGatewayRowChangeEventHandler
        Public Event tblPaymentGatewayRowDeleted As tblPaymentGatewayRowChangeEventHandler
        Public Overloads Sub AddtblPaymentGatewayRow(ByVal row As tblPaymentGatewayRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByCurrencyCodeCreditCardID(ByVal CurrencyCode As String, ByVal CreditCardID As Integer) As tblPaymentGatewayRow
            Return CType(Me.Rows.Find(New Object() {CurrencyCode, CreditCardID}), tblPaymentGatewayRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblPaymentGatewayDataTable = CType(MyBase.Clone, tblPaymentGatewayDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblPaymentGatewayDataTable
        End Function
        Friend Sub InitVars()
            Me.columnCurrencyCode = MyBase.Columns("CurrencyCode")
            Me.columnCreditCardID = MyBase.Columns("CreditCardID")
            Me.columnMerchantID = MyBase.Columns("MerchantID")
        End Sub
        Private Sub InitClass()
            Me.columnCurrencyCode = MyBase.Columns.Add("CurrencyCode", GetType(String))
            Me.columnCreditCardID = MyBase.Columns.Add("CreditCardID", GetType(Integer))
            Me.columnMerchantID = MyBase.Columns.Add("MerchantID", GetType(Integer))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCurrencyCode, Me.columnCreditCardID}, True))
        End Sub
        Public Function NewtblPaymentGatewayRow() As tblPaymentGatewayRow
            Return CType(Me.NewRow, tblPaymentGatewayRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblPaymentGatewayRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPaymentGatewayRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblPaymentGatewayRowChanged(Me, New tblPaymentGatewayRowChangeEvent(CType(e.Row, tblPaymentGatewayRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblPaymentGatewayRow
        Inherits DataRow
        Private tabletblPaymentGateway As tblPaymentGatewayDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPaymentGateway = CType(Me.Table, tblPaymentGatewayDataTable)
        End Sub
        Public Function IsCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblPaymentGateway.CurrencyCodeColumn)
        End Function
    End Class

    Public Class tblPaymentGatewayRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblPaymentGatewayRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblPaymentGatewayRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblPaymentGatewayRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblPaymentMerchantRow
        Inherits DataRow
        Private tabletblPaymentMerchant As tblPaymentMerchantDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPaymentMerchant = CType(Me.Table, tblPaymentMerchantDataTable)
        End Sub
    End Class

    Public Class tblPaymentMerchantRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblPaymentMerchantRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblPaymentMerchantRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblPaymentMerchantRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblPaymentMethodDataTable
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPaymentMethodRow
            Get
                Return CType(Me.Rows(index), tblPaymentMethodRow)
            End Get
        End Property
        Public Overloads Sub AddtblPaymentMethodRow(ByVal row As tblPaymentMethodRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByPaymentCode(ByVal PaymentCode As Integer) As tblPaymentMethodRow
            Return CType(Me.Rows.Find(New Object() {PaymentCode}), tblPaymentMethodRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblPaymentMethodDataTable = CType(MyBase.Clone, tblPaymentMethodDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblPaymentMethodDataTable
        End Function
        Friend Sub InitVars()
            Me.columnPaymentCode = MyBase.Columns("PaymentCode")
            Me.columnName = MyBase.Columns("Name")
        End Sub
        Private Sub InitClass()
            Me.columnPaymentCode = MyBase.Columns.Add("PaymentCode", GetType(Integer))
            Me.columnName = MyBase.Columns.Add("Name", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnPaymentCode}, True))
        End Sub
        Public Function NewtblPaymentMethodRow() As tblPaymentMethodRow
            Return CType(Me.NewRow, tblPaymentMethodRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblPaymentMethodRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPaymentMethodRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblPaymentMethodRowChanged(Me, New tblPaymentMethodRowChangeEvent(CType(e.Row, tblPaymentMethodRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblPaymentMethodRowChanging(Me, New tblPaymentMethodRowChangeEvent(CType(e.Row, tblPaymentMethodRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblPaymentMethodRowDeleted(Me, New tblPaymentMethodRowChangeEvent(CType(e.Row, tblPaymentMethodRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblPaymentMethodRowDeleting(Me, New tblPaymentMethodRowChangeEvent(CType(e.Row, tblPaymentMethodRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblPaymentMethodRow
        Inherits DataRow
        Private tabletblPaymentMethod As tblPaymentMethodDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPaymentMethod = CType(Me.Table, tblPaymentMethodDataTable)
        End Sub
    End Class

    Public Class tblPaymentMethodRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblPaymentMethodRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblPaymentMethodRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblPaymentMethodRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblPaymentTypeRow
        Inherits DataRow
        Private tabletblPaymentType As tblPaymentTypeDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPaymentType = CType(Me.Table, tblPaymentTypeDataTable)
        End Sub
    End Class

    Public Class tblPaymentTypeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblPaymentTypeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblPaymentTypeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblPaymentTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblPeriodStatusRow
        Inherits DataRow
        Private tabletblPeriodStatus As tblPeriodStatusDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPeriodStatus = CType(Me.Table, tblPeriodStatusDataTable)
        End Sub
    End Class

    Public Class tblPeriodStatusRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblPeriodStatusRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblPeriodStatusRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblPeriodStatusRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblPersonalCredentialDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPersonalCredential"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPersonalCredentialRow
            Get
                Return CType(Me.Rows(index), tblPersonalCredentialRow)
            End Get
        End Property
        Public Event tblPersonalCredentialRowChanging As tblPersonalCredentialRowChangeEventHandler
    End Class

    Partial Public Class tblPersonalCredentialRow
        Inherits DataRow
        Private tabletblPersonalCredential As tblPersonalCredentialDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPersonalCredential = CType(Me.Table, tblPersonalCredentialDataTable)
        End Sub
    End Class

    Public Class tblPersonalCredentialRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblPersonalCredentialRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblPersonalCredentialRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblPersonalCredentialRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblProposalItemDataTable
        Private columnProposalItemType As DataColumn
        Private columnSiteID As DataColumn
        Private columnItemID As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblProposalItem"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblProposalItemRow
            Get
                Return CType(Me.Rows(index), tblProposalItemRow)
            End Get
        End Property
        Public Event tblProposalItemRowChanging As tblProposalItemRowChangeEventHandler
        Public Event tblProposalItemRowChanged As tblProposalItemRowChangeEventHandler
        Public Event tblProposalItemRowDeleting As tblProposalItemRowChangeEventHandler
        Public Event tblProposalItemRowDeleted As tblProposalItemRowChangeEventHandler
        Public Overloads Sub AddtblProposalItemRow(ByVal row As tblProposalItemRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByProposalItemTypeSiteID(ByVal ProposalItemType As Integer, ByVal SiteID As String) As tblProposalItemRow
            Return CType(Me.Rows.Find(New Object() {ProposalItemType, SiteID}), tblProposalItemRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblProposalItemDataTable = CType(MyBase.Clone, tblProposalItemDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblProposalItemDataTable
        End Function
        Friend Sub InitVars()
            Me.columnProposalItemType = MyBase.Columns("ProposalItemType")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnItemID = MyBase.Columns("ItemID")
        End Sub
        Private Sub InitClass()
            Me.columnProposalItemType = MyBase.Columns.Add("ProposalItemType", GetType(Integer))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnItemID = MyBase.Columns.Add("ItemID", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnProposalItemType, Me.columnSiteID}, True))
        End Sub
        Public Function NewtblProposalItemRow() As tblProposalItemRow
            Return CType(Me.NewRow, tblProposalItemRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblProposalItemRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblProposalItemRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblProposalItemRowChanged(Me, New tblProposalItemRowChangeEvent(CType(e.Row, tblProposalItemRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblProposalItemRowChanging(Me, New tblProposalItemRowChangeEvent(CType(e.Row, tblProposalItemRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblProposalItemRowDeleted(Me, New tblProposalItemRowChangeEvent(CType(e.Row, tblProposalItemRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblProposalItemRowDeleting(Me, New tblProposalItemRowChangeEvent(CType(e.Row, tblProposalItemRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblProposalItemRow
        Inherits DataRow
        Private tabletblProposalItem As tblProposalItemDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProposalItem = CType(Me.Table, tblProposalItemDataTable)
        End Sub
    End Class

    Public Class tblProposalItemRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProposalItemRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblProposalItemRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblProposalItemRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblProposalItemTypeDataTable
        Public Function FindByProposalItemType(ByVal ProposalItemType As Integer) As tblProposalItemTypeRow
            Return CType(Me.Rows.Find(New Object() {ProposalItemType}), tblProposalItemTypeRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblProposalItemTypeDataTable = CType(MyBase.Clone, tblProposalItemTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblProposalItemTypeDataTable
        End Function
        Friend Sub InitVars()
            Me.columnProposalItemType = MyBase.Columns("ProposalItemType")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        Private Sub InitClass()
            Me.columnProposalItemType = MyBase.Columns.Add("ProposalItemType", GetType(Integer))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnProposalItemType}, True))
        End Sub
        Public Function NewtblProposalItemTypeRow() As tblProposalItemTypeRow
            Return CType(Me.NewRow, tblProposalItemTypeRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblProposalItemTypeRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblProposalItemTypeRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblProposalItemTypeRowChanged(Me, New tblProposalItemTypeRowChangeEvent(CType(e.Row, tblProposalItemTypeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblProposalItemTypeRowChanging(Me, New tblProposalItemTypeRowChangeEvent(CType(e.Row, tblProposalItemTypeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblProposalItemTypeRowDeleted(Me, New tblProposalItemTypeRowChangeEvent(CType(e.Row, tblProposalItemTypeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblProposalItemTypeRowDeleting(Me, New tblProposalItemTypeRowChangeEvent(CType(e.Row, tblProposalItemTypeRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblProposalItemTypeRow
        Inherits DataRow
        Private tabletblProposalItemType As tblProposalItemTypeDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProposalItemType = CType(Me.Table, tblProposalItemTypeDataTable)
        End Sub
    End Class

    Public Class tblProposalItemTypeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProposalItemTypeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblProposalItemTypeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblProposalItemTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblProposedTenancyDefaultItemDataTable
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblProposedTenancyDefaultItemRow
            Get
                Return CType(Me.Rows(index), tblProposedTenancyDefaultItemRow)
            End Get
        End Property
        Public Event tblProposedTenancyDefaultItemRowChanging As tblProposedTenancyDefaultItemRowChangeEventHandler
        Public Event tblProposedTenancyDefaultItemRowChanged As tblProposedTenancyDefaultItemRowChangeEventHandler
        Public Event tblProposedTenancyDefaultItemRowDeleting As tblProposedTenancyDefaultItemRowChangeEventHandler
        Public Event tblProposedTenancyDefaultItemRowDeleted As tblProposedTenancyDefaultItemRowChangeEventHandler
        Public Overloads Sub AddtblProposedTenancyDefaultItemRow(ByVal row As tblProposedTenancyDefaultItemRow)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblProposedTenancyDefaultItemDataTable = CType(MyBase.Clone, tblProposedTenancyDefaultItemDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblProposedTenancyDefaultItemDataTable
        End Function
        Friend Sub InitVars()
            Me.columnCountryCode = MyBase.Columns("CountryCode")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnDefaultQty = MyBase.Columns("DefaultQty")
            Me.columnOrderIndex = MyBase.Columns("OrderIndex")
            Me.columnPerPerson = MyBase.Columns("PerPerson")
        End Sub
        Private Sub InitClass()
            Me.columnCountryCode = MyBase.Columns.Add("CountryCode", GetType(String))
            Me.columnItemID = MyBase.Columns.Add("ItemID", GetType(String))
            Me.columnDefaultQty = MyBase.Columns.Add("DefaultQty", GetType(Integer))
            Me.columnOrderIndex = MyBase.Columns.Add("OrderIndex", GetType(Integer))
            Me.columnPerPerson = MyBase.Columns.Add("PerPerson", GetType(Boolean))
        End Sub
        Public Function NewtblProposedTenancyDefaultItemRow() As tblProposedTenancyDefaultItemRow
            Return CType(Me.NewRow, tblProposedTenancyDefaultItemRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblProposedTenancyDefaultItemRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblProposedTenancyDefaultItemRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblProposedTenancyDefaultItemRowChanged(Me, New tblProposedTenancyDefaultItemRowChangeEvent(CType(e.Row, tblProposedTenancyDefaultItemRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblProposedTenancyDefaultItemRowChanging(Me, New tblProposedTenancyDefaultItemRowChangeEvent(CType(e.Row, tblProposedTenancyDefaultItemRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblProposedTenancyDefaultItemRowDeleted(Me, New tblProposedTenancyDefaultItemRowChangeEvent(CType(e.Row, tblProposedTenancyDefaultItemRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblProposedTenancyDefaultItemRowDeleting(Me, New tblProposedTenancyDefaultItemRowChangeEvent(CType(e.Row, tblProposedTenancyDefaultItemRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblProposedTenancyDefaultItemRow
        Inherits DataRow
        Private tabletblProposedTenancyDefaultItem As tblProposedTenancyDefaultItemDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProposedTenancyDefaultItem = CType(Me.Table, tblProposedTenancyDefaultItemDataTable)
        End Sub
    End Class

    Public Class tblProposedTenancyDefaultItemRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProposedTenancyDefaultItemRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblProposedTenancyDefaultItemRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblProposedTenancyDefaultItemRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblProspectEnquirySourceDataTable
        Public Overrides Function Clone() As DataTable
            Dim cln As tblProspectEnquirySourceDataTable = CType(MyBase.Clone, tblProspectEnquirySourceDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblProspectEnquirySourceDataTable
        End Function
        Friend Sub InitVars()
            Me.columnEnquirySourceID = MyBase.Columns("EnquirySourceID")
            Me.columnEnquirySourceDescription = MyBase.Columns("EnquirySourceDescription")
        End Sub
        Private Sub InitClass()
            Me.columnEnquirySourceID = MyBase.Columns.Add("EnquirySourceID", GetType(Integer))
            Me.columnEnquirySourceDescription = MyBase.Columns.Add("EnquirySourceDescription", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEnquirySourceID}, True))
        End Sub
        Public Function NewtblProspectEnquirySourceRow() As tblProspectEnquirySourceRow
            Return CType(Me.NewRow, tblProspectEnquirySourceRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblProspectEnquirySourceRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblProspectEnquirySourceRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblProspectEnquirySourceRowChanged(Me, New tblProspectEnquirySourceRowChangeEvent(CType(e.Row, tblProspectEnquirySourceRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblProspectEnquirySourceRowChanging(Me, New tblProspectEnquirySourceRowChangeEvent(CType(e.Row, tblProspectEnquirySourceRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblProspectEnquirySourceRowDeleted(Me, New tblProspectEnquirySourceRowChangeEvent(CType(e.Row, tblProspectEnquirySourceRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblProspectEnquirySourceRowDeleting(Me, New tblProspectEnquirySourceRowChangeEvent(CType(e.Row, tblProspectEnquirySourceRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblProspectEnquirySourceRow
        Inherits DataRow
        Private tabletblProspectEnquirySource As tblProspectEnquirySourceDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProspectEnquirySource = CType(Me.Table, tblProspectEnquirySourceDataTable)
        End Sub
    End Class

    Public Class tblProspectEnquirySourceRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProspectEnquirySourceRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblProspectEnquirySourceRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblProspectEnquirySourceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblProspectEnquirySourceDetailDataTable
        Private columnEnquirySourceID As DataColumn
        Private columnEnquirySourceDetailID As DataColumn
        Private columnEnquirySourceDescription As DataColumn
        Private columnDetailAvailable As DataColumn
        Private columnDetailRequired As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblProspectEnquirySourceDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblProspectEnquirySourceDetailRow
            Get
                Return CType(Me.Rows(index), tblProspectEnquirySourceDetailRow)
            End Get
        End Property
        Public Event tblProspectEnquirySourceDetailRowChanging As tblProspectEnquirySourceDetailRowChangeEventHandler
        Public Event tblProspectEnquirySourceDetailRowChanged As tblProspectEnquirySourceDetailRowChangeEventHandler
        Public Overloads Sub AddtblProspectEnquirySourceDetailRow(ByVal row As tblProspectEnquirySourceDetailRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByEnquirySourceIDEnquirySourceDetailID(ByVal EnquirySourceID As Integer, ByVal EnquirySourceDetailID As Integer) As tblProspectEnquirySourceDetailRow
            Return CType(Me.Rows.Find(New Object() {EnquirySourceID, EnquirySourceDetailID}), tblProspectEnquirySourceDetailRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblProspectEnquirySourceDetailDataTable = CType(MyBase.Clone, tblProspectEnquirySourceDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblProspectEnquirySourceDetailDataTable
        End Function
        Friend Sub InitVars()
            Me.columnEnquirySourceID = MyBase.Columns("EnquirySourceID")
            Me.columnEnquirySourceDetailID = MyBase.Columns("EnquirySourceDetailID")
            Me.columnEnquirySourceDescription = MyBase.Columns("EnquirySourceDescription")
            Me.columnDetailAvailable = MyBase.Columns("DetailAvailable")
            Me.columnDetailRequired = MyBase.Columns("DetailRequired")
        End Sub
        Private Sub InitClass()
            Me.columnEnquirySourceID = MyBase.Columns.Add("EnquirySourceID", GetType(Integer))
            Me.columnEnquirySourceDetailID = MyBase.Columns.Add("EnquirySourceDetailID", GetType(Integer))
            Me.columnEnquirySourceDescription = MyBase.Columns.Add("EnquirySourceDescription", GetType(String))
            Me.columnDetailAvailable = MyBase.Columns.Add("DetailAvailable", GetType(Boolean))
            Me.columnDetailRequired = MyBase.Columns.Add("DetailRequired", GetType(Boolean))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEnquirySourceID, Me.columnEnquirySourceDetailID}, True))
        End Sub
        Public Function NewtblProspectEnquirySourceDetailRow() As tblProspectEnquirySourceDetailRow
            Return CType(Me.NewRow, tblProspectEnquirySourceDetailRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblProspectEnquirySourceDetailRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblProspectEnquirySourceDetailRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblProspectEnquirySourceDetailRowChanged(Me, New tblProspectEnquirySourceDetailRowChangeEvent(CType(e.Row, tblProspectEnquirySourceDetailRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblProspectEnquirySourceDetailRowChanging(Me, New tblProspectEnquirySourceDetailRowChangeEvent(CType(e.Row, tblProspectEnquirySourceDetailRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblProspectEnquirySourceDetailRow
        Inherits DataRow
        Private tabletblProspectEnquirySourceDetail As tblProspectEnquirySourceDetailDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProspectEnquirySourceDetail = CType(Me.Table, tblProspectEnquirySourceDetailDataTable)
        End Sub
    End Class

    Public Class tblProspectEnquirySourceDetailRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProspectEnquirySourceDetailRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblProspectEnquirySourceDetailRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblProspectEnquirySourceDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblReceiptRow
        Inherits DataRow
        Private tabletblReceipt As tblReceiptDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblReceipt = CType(Me.Table, tblReceiptDataTable)
        End Sub
    End Class

    Public Class tblReceiptRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblReceiptRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblReceiptRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblReceiptRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblReceiptAllocationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnReceiptNo As DataColumn
        Private columnAllocatedAmt As DataColumn
        Private columnInvoiceNo As DataColumn
        Private columnPeriodCode As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblReceiptAllocation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblReceiptAllocationRow
            Get
                Return CType(Me.Rows(index), tblReceiptAllocationRow)
            End Get
        End Property
        Public Event tblReceiptAllocationRowChanging As tblReceiptAllocationRowChangeEventHandler
        Public Event tblReceiptAllocationRowChanged As tblReceiptAllocationRowChangeEventHandler
        Public Event tblReceiptAllocationRowDeleting As tblReceiptAllocationRowChangeEventHandler
        Public Event tblReceiptAllocationRowDeleted As tblReceiptAllocationRowChangeEventHandler
        Public Overloads Sub AddtblReceiptAllocationRow(ByVal row As tblReceiptAllocationRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByPeriodCodeReceiptNo(ByVal PeriodCode As String, ByVal ReceiptNo As Integer) As tblReceiptAllocationRow
            Return CType(Me.Rows.Find(New Object() {PeriodCode, ReceiptNo}), tblReceiptAllocationRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblReceiptAllocationDataTable = CType(MyBase.Clone, tblReceiptAllocationDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblReceiptAllocationDataTable
        End Function
        Friend Sub InitVars()
            Me.columnReceiptNo = MyBase.Columns("ReceiptNo")
            Me.columnAllocatedAmt = MyBase.Columns("AllocatedAmt")
            Me.columnInvoiceNo = MyBase.Columns("InvoiceNo")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
        End Sub
        Private Sub InitClass()
            Me.columnReceiptNo = MyBase.Columns.Add("ReceiptNo", GetType(Integer))
            Me.columnAllocatedAmt = MyBase.Columns.Add("AllocatedAmt", GetType(Decimal))
            Me.columnInvoiceNo = MyBase.Columns.Add("InvoiceNo", GetType(String))
            Me.columnPeriodCode = MyBase.Columns.Add("PeriodCode", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnPeriodCode, Me.columnReceiptNo}, True))
        End Sub
        Public Function NewtblReceiptAllocationRow() As tblReceiptAllocationRow
            Return CType(Me.NewRow, tblReceiptAllocationRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblReceiptAllocationRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblReceiptAllocationRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblReceiptAllocationRowChanged(Me, New tblReceiptAllocationRowChangeEvent(CType(e.Row, tblReceiptAllocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblReceiptAllocationRowChanging(Me, New tblReceiptAllocationRowChangeEvent(CType(e.Row, tblReceiptAllocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblReceiptAllocationRowDeleted(Me, New tblReceiptAllocationRowChangeEvent(CType(e.Row, tblReceiptAllocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblReceiptAllocationRowDeleting(Me, New tblReceiptAllocationRowChangeEvent(CType(e.Row, tblReceiptAllocationRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblReceiptAllocationRow
        Inherits DataRow
        Private tabletblReceiptAllocation As tblReceiptAllocationDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblReceiptAllocation = CType(Me.Table, tblReceiptAllocationDataTable)
        End Sub
    End Class

    Public Class tblReceiptAllocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblReceiptAllocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblReceiptAllocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblReceiptAllocationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblRecurringAllocationDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblRecurringAllocation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property RefNoColumn() As DataColumn
            Get
                Return Me.columnRefNo
            End Get
        End Property
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property ItemIDColumn() As DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        Public ReadOnly Property ItemCodeColumn() As DataColumn
            Get
                Return Me.columnItemCode
            End Get
        End Property
        Public ReadOnly Property ItemTypeColumn() As DataColumn
            Get
                Return Me.columnItemType
            End Get
        End Property
        Public ReadOnly Property ListPriceColumn() As DataColumn
            Get
                Return Me.columnListPrice
            End Get
        End Property
        Public ReadOnly Property PriceColumn() As DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        Public ReadOnly Property QtyColumn() As DataColumn
            Get
                Return Me.columnQty
            End Get
        End Property
        Public ReadOnly Property StartDateColumn() As DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        Public ReadOnly Property EnddateColumn() As DataColumn
            Get
                Return Me.columnEnddate
            End Get
        End Property
        Public ReadOnly Property NoteColumn() As DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        Public ReadOnly Property CreatedByColumn() As DataColumn
            Get
                Return Me.columnCreatedBy
            End Get
        End Property
        Public ReadOnly Property DateCreatedColumn() As DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        Public ReadOnly Property UpdatedByColumn() As DataColumn
            Get
                Return Me.columnUpdatedBy
            End Get
        End Property
        Public ReadOnly Property LastUpdatedColumn() As DataColumn
            Get
                Return Me.columnLastUpdated
            End Get
        End Property
        Public ReadOnly Property ChargeUnitColumn() As DataColumn
            Get
                Return Me.columnChargeUnit
            End Get
        End Property
        Public ReadOnly Property ReverseProrataColumn() As DataColumn
            Get
                Return Me.columnReverseProrata
            End Get
        End Property
        Public ReadOnly Property ProrataPaidColumn() As DataColumn
            Get
                Return Me.columnProrataPaid
            End Get
        End Property
        Public ReadOnly Property TerminatedColumn() As DataColumn
            Get
                Return Me.columnTerminated
            End Get
        End Property
        Public ReadOnly Property LastDateBilledColumn() As DataColumn
            Get
                Return Me.columnLastDateBilled
            End Get
        End Property
        Public ReadOnly Property AcceptMarkupColumn() As DataColumn
            Get
                Return Me.columnAcceptMarkup
            End Get
        End Property
        Public ReadOnly Property ClientCodeColumn() As DataColumn
            Get
                Return Me.columnClientCode
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblRecurringAllocationRow
            Get
                Return CType(Me.Rows(index), tblRecurringAllocationRow)
            End Get
        End Property
        Public Event tblRecurringAllocationRowChanging As tblRecurringAllocationRowChangeEventHandler
        Public Event tblRecurringAllocationRowChanged As tblRecurringAllocationRowChangeEventHandler
        Public Event tblRecurringAllocationRowDeleting As tblRecurringAllocationRowChangeEventHandler
    End Class

    Partial Public Class tblRecurringAllocationRow
        Inherits DataRow
        Private tabletblRecurringAllocation As tblRecurringAllocationDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblRecurringAllocation = CType(Me.Table, tblRecurringAllocationDataTable)
        End Sub
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.RefNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.RefNoColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.ClientIDColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.SiteIDColumn) = value
            End Set
        End Property
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.ItemIDColumn) = value
            End Set
        End Property
        Public Property ItemCode() As String
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.ItemCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.ItemCodeColumn) = value
            End Set
        End Property
        Public Property ItemType() As Integer
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.ItemTypeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.ItemTypeColumn) = value
            End Set
        End Property
        Public Property ListPrice() As Decimal
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.ListPriceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.ListPriceColumn) = value
            End Set
        End Property
        Public Property Price() As Decimal
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.PriceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.PriceColumn) = value
            End Set
        End Property
        Public Property Qty() As Integer
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.QtyColumn), Integer)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.QtyColumn) = value
            End Set
        End Property
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.StartDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.StartDateColumn) = value
            End Set
        End Property
        Public Property Enddate() As Date
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.EnddateColumn), Date)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.EnddateColumn) = value
            End Set
        End Property
        Public Property Note() As String
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.NoteColumn), String)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.NoteColumn) = value
            End Set
        End Property
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.CreatedByColumn), String)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.CreatedByColumn) = value
            End Set
        End Property
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.DateCreatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.DateCreatedColumn) = value
            End Set
        End Property
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.UpdatedByColumn), String)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.UpdatedByColumn) = value
            End Set
        End Property
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.LastUpdatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.LastUpdatedColumn) = value
            End Set
        End Property
        Public Property ChargeUnit() As Integer
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.ChargeUnitColumn), Integer)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.ChargeUnitColumn) = value
            End Set
        End Property
        Public Property ReverseProrata() As Boolean
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.ReverseProrataColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.ReverseProrataColumn) = value
            End Set
        End Property
        Public Property ProrataPaid() As Boolean
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.ProrataPaidColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.ProrataPaidColumn) = value
            End Set
        End Property
        Public Property Terminated() As Boolean
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.TerminatedColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.TerminatedColumn) = value
            End Set
        End Property
        Public Property LastDateBilled() As Date
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.LastDateBilledColumn), Date)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.LastDateBilledColumn) = value
            End Set
        End Property
        Public Property AcceptMarkup() As Boolean
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.AcceptMarkupColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.AcceptMarkupColumn) = value
            End Set
        End Property
        Public Property ClientCode() As String
            Get
                Return CType(Me(Me.tabletblRecurringAllocation.ClientCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblRecurringAllocation.ClientCodeColumn) = value
            End Set
        End Property
    End Class

    Public Class tblRecurringAllocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblRecurringAllocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblRecurringAllocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblRecurringAllocationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblRecurringAllocation_DeletedDataTable
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblRecurringAllocation_DeletedRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblRecurringAllocation_DeletedRowChanged(Me, New tblRecurringAllocation_DeletedRowChangeEvent(CType(e.Row, tblRecurringAllocation_DeletedRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblRecurringAllocation_DeletedRowChanging(Me, New tblRecurringAllocation_DeletedRowChangeEvent(CType(e.Row, tblRecurringAllocation_DeletedRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblRecurringAllocation_DeletedRowDeleted(Me, New tblRecurringAllocation_DeletedRowChangeEvent(CType(e.Row, tblRecurringAllocation_DeletedRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblRecurringAllocation_DeletedRowDeleting(Me, New tblRecurringAllocation_DeletedRowChangeEvent(CType(e.Row, tblRecurringAllocation_DeletedRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblRecurringAllocation_DeletedRow
        Inherits DataRow
        Private tabletblRecurringAllocation_Deleted As tblRecurringAllocation_DeletedDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblRecurringAllocation_Deleted = CType(Me.Table, tblRecurringAllocation_DeletedDataTable)
        End Sub
    End Class

    Public Class tblRecurringAllocation_DeletedRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblRecurringAllocation_DeletedRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblRecurringAllocation_DeletedRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblRecurringAllocation_DeletedRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblRecurringChargeDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblRecurringCharge"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
    End Class

    Partial Public Class tblRecurringChargeRow
        Inherits DataRow
        Private tabletblRecurringCharge As tblRecurringChargeDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblRecurringCharge = CType(Me.Table, tblRecurringChargeDataTable)
        End Sub
    End Class

    Public Class tblRecurringChargeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblRecurringChargeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblRecurringChargeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblRecurringChargeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblRegionalItemTaxRow
        Inherits DataRow
        Private tabletblRegionalItemTax As tblRegionalItemTaxDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblRegionalItemTax = CType(Me.Table, tblRegionalItemTaxDataTable)
        End Sub
    End Class

    Public Class tblRegionalItemTaxRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblRegionalItemTaxRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblRegionalItemTaxRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblRegionalItemTaxRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblRegionalTaxRow
        Inherits DataRow
        Private tabletblRegionalTax As tblRegionalTaxDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblRegionalTax = CType(Me.Table, tblRegionalTaxDataTable)
        End Sub
    End Class

    Public Class tblRegionalTaxRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblRegionalTaxRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblRegionalTaxRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblRegionalTaxRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblRegionalTaxRateDataTable
        Private columnTaxRateRef As DataColumn
        Private columnTaxRate As DataColumn
        Private columnDateEffective As DataColumn
        Private columnDateEnd As DataColumn
        Private columnTaxCode As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblRegionalTaxRate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblRegionalTaxRateRow
            Get
                Return CType(Me.Rows(index), tblRegionalTaxRateRow)
            End Get
        End Property
        Public Event tblRegionalTaxRateRowChanging As tblRegionalTaxRateRowChangeEventHandler
        Public Event tblRegionalTaxRateRowChanged As tblRegionalTaxRateRowChangeEventHandler
        Public Event tblRegionalTaxRateRowDeleting As tblRegionalTaxRateRowChangeEventHandler
        Public Event tblRegionalTaxRateRowDeleted As tblRegionalTaxRateRowChangeEventHandler
        Public Overloads Sub AddtblRegionalTaxRateRow(ByVal row As tblRegionalTaxRateRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByTaxRateRef(ByVal TaxRateRef As Integer) As tblRegionalTaxRateRow
            Return CType(Me.Rows.Find(New Object() {TaxRateRef}), tblRegionalTaxRateRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblRegionalTaxRateDataTable = CType(MyBase.Clone, tblRegionalTaxRateDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblRegionalTaxRateDataTable
        End Function
        Friend Sub InitVars()
            Me.columnTaxRateRef = MyBase.Columns("TaxRateRef")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnDateEffective = MyBase.Columns("DateEffective")
            Me.columnDateEnd = MyBase.Columns("DateEnd")
            Me.columnTaxCode = MyBase.Columns("TaxCode")
        End Sub
        Private Sub InitClass()
            Me.columnTaxRateRef = MyBase.Columns.Add("TaxRateRef", GetType(Integer))
            Me.columnTaxRate = MyBase.Columns.Add("TaxRate", GetType(Decimal))
            Me.columnDateEffective = MyBase.Columns.Add("DateEffective", GetType(Date))
            Me.columnDateEnd = MyBase.Columns.Add("DateEnd", GetType(Date))
            Me.columnTaxCode = MyBase.Columns.Add("TaxCode", GetType(Integer))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnTaxRateRef}, True))
            Me.columnTaxRateRef.AutoIncrement = True
            Me.columnTaxRateRef.AutoIncrementSeed = -1
            Me.columnTaxRateRef.AutoIncrementStep = -1
        End Sub
        Public Function NewtblRegionalTaxRateRow() As tblRegionalTaxRateRow
            Return CType(Me.NewRow, tblRegionalTaxRateRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblRegionalTaxRateRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblRegionalTaxRateRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblRegionalTaxRateRowChanged(Me, New tblRegionalTaxRateRowChangeEvent(CType(e.Row, tblRegionalTaxRateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblRegionalTaxRateRowChanging(Me, New tblRegionalTaxRateRowChangeEvent(CType(e.Row, tblRegionalTaxRateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblRegionalTaxRateRowDeleted(Me, New tblRegionalTaxRateRowChangeEvent(CType(e.Row, tblRegionalTaxRateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblRegionalTaxRateRowDeleting(Me, New tblRegionalTaxRateRowChangeEvent(CType(e.Row, tblRegionalTaxRateRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblRegionalTaxRateRow
        Inherits DataRow
        Private tabletblRegionalTaxRate As tblRegionalTaxRateDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblRegionalTaxRate = CType(Me.Table, tblRegionalTaxRateDataTable)
        End Sub
    End Class

    Public Class tblRegionalTaxRateRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblRegionalTaxRateRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblRegionalTaxRateRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblRegionalTaxRateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblReportCollectionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnCollectionID As DataColumn
        Private columnDescription As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblReportCollection"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblReportCollectionRow
            Get
                Return CType(Me.Rows(index), tblReportCollectionRow)
            End Get
        End Property
        Public Event tblReportCollectionRowChanging As tblReportCollectionRowChangeEventHandler
        Public Event tblReportCollectionRowChanged As tblReportCollectionRowChangeEventHandler
        Public Event tblReportCollectionRowDeleting As tblReportCollectionRowChangeEventHandler
        Public Event tblReportCollectionRowDeleted As tblReportCollectionRowChangeEventHandler
        Public Overloads Sub AddtblReportCollectionRow(ByVal row As tblReportCollectionRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByCollectionID(ByVal CollectionID As Integer) As tblReportCollectionRow
            Return CType(Me.Rows.Find(New Object() {CollectionID}), tblReportCollectionRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblReportCollectionDataTable = CType(MyBase.Clone, tblReportCollectionDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblReportCollectionDataTable
        End Function
        Friend Sub InitVars()
            Me.columnCollectionID = MyBase.Columns("CollectionID")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        Private Sub InitClass()
            Me.columnCollectionID = MyBase.Columns.Add("CollectionID", GetType(Integer))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCollectionID}, True))
            Me.columnCollectionID.AutoIncrement = True
            Me.columnCollectionID.AutoIncrementSeed = -1
            Me.columnCollectionID.AutoIncrementStep = -1
        End Sub
        Public Function NewtblReportCollectionRow() As tblReportCollectionRow
            Return CType(Me.NewRow, tblReportCollectionRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblReportCollectionRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblReportCollectionRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblReportCollectionRowChanged(Me, New tblReportCollectionRowChangeEvent(CType(e.Row, tblReportCollectionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblReportCollectionRowChanging(Me, New tblReportCollectionRowChangeEvent(CType(e.Row, tblReportCollectionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblReportCollectionRowDeleted(Me, New tblReportCollectionRowChangeEvent(CType(e.Row, tblReportCollectionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblReportCollectionRowDeleting(Me, New tblReportCollectionRowChangeEvent(CType(e.Row, tblReportCollectionRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblReportCollectionRow
        Inherits DataRow
        Private tabletblReportCollection As tblReportCollectionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblReportCollection = CType(Me.Table, tblReportCollectionDataTable)
        End Sub
    End Class

    Public Class tblReportCollectionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblReportCollectionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblReportCollectionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblReportCollectionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblReportSecurityMatrixDataTable
        Private columnCollectionID As DataColumn
        Private columnGroupID As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblReportSecurityMatrix"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblReportSecurityMatrixRow
            Get
                Return CType(Me.Rows(index), tblReportSecurityMatrixRow)
            End Get
        End Property
        Public Event tblReportSecurityMatrixRowChanging As tblReportSecurityMatrixRowChangeEventHandler
        Public Event tblReportSecurityMatrixRowChanged As tblReportSecurityMatrixRowChangeEventHandler
        Public Event tblReportSecurityMatrixRowDeleting As tblReportSecurityMatrixRowChangeEventHandler
        Public Event tblReportSecurityMatrixRowDeleted As tblReportSecurityMatrixRowChangeEventHandler
        Public Overloads Sub AddtblReportSecurityMatrixRow(ByVal row As tblReportSecurityMatrixRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByCollectionIDGroupID(ByVal CollectionID As Integer, ByVal GroupID As Integer) As tblReportSecurityMatrixRow
            Return CType(Me.Rows.Find(New Object() {CollectionID, GroupID}), tblReportSecurityMatrixRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblReportSecurityMatrixDataTable = CType(MyBase.Clone, tblReportSecurityMatrixDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblReportSecurityMatrixDataTable
        End Function
        Friend Sub InitVars()
            Me.columnCollectionID = MyBase.Columns("CollectionID")
            Me.columnGroupID = MyBase.Columns("GroupID")
        End Sub
        Private Sub InitClass()
            Me.columnCollectionID = MyBase.Columns.Add("CollectionID", GetType(Integer))
            Me.columnGroupID = MyBase.Columns.Add("GroupID", GetType(Integer))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCollectionID, Me.columnGroupID}, True))
        End Sub
        Public Function NewtblReportSecurityMatrixRow() As tblReportSecurityMatrixRow
            Return CType(Me.NewRow, tblReportSecurityMatrixRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblReportSecurityMatrixRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblReportSecurityMatrixRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblReportSecurityMatrixRowChanged(Me, New tblReportSecurityMatrixRowChangeEvent(CType(e.Row, tblReportSecurityMatrixRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblReportSecurityMatrixRowChanging(Me, New tblReportSecurityMatrixRowChangeEvent(CType(e.Row, tblReportSecurityMatrixRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblReportSecurityMatrixRow
        Inherits DataRow
        Private tabletblReportSecurityMatrix As tblReportSecurityMatrixDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblReportSecurityMatrix = CType(Me.Table, tblReportSecurityMatrixDataTable)
        End Sub
    End Class

    Public Class tblReportSecurityMatrixRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblReportSecurityMatrixRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblReportSecurityMatrixRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblReportSecurityMatrixRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblResourceRow
        Inherits DataRow
        Private tabletblResource As tblResourceDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblResource = CType(Me.Table, tblResourceDataTable)
        End Sub
        Public Property ResourceID() As Integer
            Get
                Return CType(Me(Me.tabletblResource.ResourceIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblResource.ResourceIDColumn) = value
            End Set
        End Property
        Public Property ResourceName() As String
            Get
                Return CType(Me(Me.tabletblResource.ResourceNameColumn), String)
            End Get
            Set
                Me(Me.tabletblResource.ResourceNameColumn) = value
            End Set
        End Property
        Public Property Complimentable() As Boolean
            Get
                Return CType(Me(Me.tabletblResource.ComplimentableColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblResource.ComplimentableColumn) = value
            End Set
        End Property
        Public Property ResourceTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblResource.ResourceTypeIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblResource.ResourceTypeIDColumn) = value
            End Set
        End Property
        Public Property Status() As Integer
            Get
                Return CType(Me(Me.tabletblResource.StatusColumn), Integer)
            End Get
            Set
                Me(Me.tabletblResource.StatusColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblResource.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblResource.SiteIDColumn) = value
            End Set
        End Property
        Public Property ItemIDUnit() As String
            Get
                Return CType(Me(Me.tabletblResource.ItemIDUnitColumn), String)
            End Get
            Set
                Me(Me.tabletblResource.ItemIDUnitColumn) = value
            End Set
        End Property
        Public Property ItemIDFlatRate() As String
            Get
                Return CType(Me(Me.tabletblResource.ItemIDFlatRateColumn), String)
            End Get
            Set
                Me(Me.tabletblResource.ItemIDFlatRateColumn) = value
            End Set
        End Property
        Public Property ItemIDWeekEnd() As String
            Get
                Return CType(Me(Me.tabletblResource.ItemIDWeekEndColumn), String)
            End Get
            Set
                Me(Me.tabletblResource.ItemIDWeekEndColumn) = value
            End Set
        End Property
        Public Property Username() As String
            Get
                Return CType(Me(Me.tabletblResource.UsernameColumn), String)
            End Get
            Set
                Me(Me.tabletblResource.UsernameColumn) = value
            End Set
        End Property
        Public Property GroupID() As Integer
            Get
                Return CType(Me(Me.tabletblResource.GroupIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblResource.GroupIDColumn) = value
            End Set
        End Property
        Public Property ItemIDComp() As String
            Get
                Return CType(Me(Me.tabletblResource.ItemIDCompColumn), String)
            End Get
            Set
                Me(Me.tabletblResource.ItemIDCompColumn) = value
            End Set
        End Property
        Public Property ItemIDAfterHour() As String
            Get
                Return CType(Me(Me.tabletblResource.ItemIDAfterHourColumn), String)
            End Get
            Set
                Me(Me.tabletblResource.ItemIDAfterHourColumn) = value
            End Set
        End Property
        Public Property ItemIDAfterMin() As String
            Get
                Return CType(Me(Me.tabletblResource.ItemIDAfterMinColumn), String)
            End Get
            Set
                Me(Me.tabletblResource.ItemIDAfterMinColumn) = value
            End Set
        End Property
    End Class

    Public Class tblResourceRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblResourceRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblResourceRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblResourceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblResourceTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnResourceTypeID As DataColumn
        Private columnDescription As DataColumn
        Private columnSecretaryService As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblResourceType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblResourceTypeRow
            Get
                Return CType(Me.Rows(index), tblResourceTypeRow)
            End Get
        End Property
        Public Event tblResourceTypeRowChanging As tblResourceTypeRowChangeEventHandler
        Public Event tblResourceTypeRowChanged As tblResourceTypeRowChangeEventHandler
        Public Event tblResourceTypeRowDeleting As tblResourceTypeRowChangeEventHandler
        Public Event tblResourceTypeRowDeleted As tblResourceTypeRowChangeEventHandler
        Public Overloads Sub AddtblResourceTypeRow(ByVal row As tblResourceTypeRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByResourceTypeID(ByVal ResourceTypeID As Integer) As tblResourceTypeRow
            Return CType(Me.Rows.Find(New Object() {ResourceTypeID}), tblResourceTypeRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblResourceTypeDataTable = CType(MyBase.Clone, tblResourceTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblResourceTypeDataTable
        End Function
        Friend Sub InitVars()
            Me.columnResourceTypeID = MyBase.Columns("ResourceTypeID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnSecretaryService = MyBase.Columns("SecretaryService")
        End Sub
        Private Sub InitClass()
            Me.columnResourceTypeID = MyBase.Columns.Add("ResourceTypeID", GetType(Integer))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
            Me.columnSecretaryService = MyBase.Columns.Add("SecretaryService", GetType(Boolean))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnResourceTypeID}, True))
        End Sub
        Public Function NewtblResourceTypeRow() As tblResourceTypeRow
            Return CType(Me.NewRow, tblResourceTypeRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblResourceTypeRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblResourceTypeRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblResourceTypeRowChanged(Me, New tblResourceTypeRowChangeEvent(CType(e.Row, tblResourceTypeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblResourceTypeRowChanging(Me, New tblResourceTypeRowChangeEvent(CType(e.Row, tblResourceTypeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblResourceTypeRowDeleted(Me, New tblResourceTypeRowChangeEvent(CType(e.Row, tblResourceTypeRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblResourceTypeRowDeleting(Me, New tblResourceTypeRowChangeEvent(CType(e.Row, tblResourceTypeRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblResourceTypeRow
        Inherits DataRow
        Private tabletblResourceType As tblResourceTypeDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblResourceType = CType(Me.Table, tblResourceTypeDataTable)
        End Sub
    End Class

    Public Class tblResourceTypeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblResourceTypeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblResourceTypeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblResourceTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblSecretaryServiceRow
        Inherits DataRow
        Private tabletblSecretaryService As tblSecretaryServiceDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSecretaryService = CType(Me.Table, tblSecretaryServiceDataTable)
        End Sub
    End Class

    Public Class tblSecretaryServiceRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSecretaryServiceRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblSecretaryServiceRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSecretaryServiceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblSecurityDepositRow
        Inherits DataRow
        Private tabletblSecurityDeposit As tblSecurityDepositDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSecurityDeposit = CType(Me.Table, tblSecurityDepositDataTable)
        End Sub
    End Class

    Public Class tblSecurityDepositRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSecurityDepositRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblSecurityDepositRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSecurityDepositRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblSecurityGroupRow
        Inherits DataRow
        Private tabletblSecurityGroup As tblSecurityGroupDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSecurityGroup = CType(Me.Table, tblSecurityGroupDataTable)
        End Sub
    End Class

    Public Class tblSecurityGroupRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSecurityGroupRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblSecurityGroupRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSecurityGroupRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblSecurityMatrix1DataTable
        Implements Global.System.Collections.IEnumerable
        Public Event tblSecurityMatrix1RowDeleted As tblSecurityMatrix1RowChangeEventHandler
        Public Overloads Sub AddtblSecurityMatrix1Row(ByVal row As tblSecurityMatrix1Row)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByGroupIDMenuList1Index(ByVal GroupID As Integer, ByVal MenuList1Index As Integer) As tblSecurityMatrix1Row
            Return CType(Me.Rows.Find(New Object() {GroupID, MenuList1Index}), tblSecurityMatrix1Row)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblSecurityMatrix1DataTable = CType(MyBase.Clone, tblSecurityMatrix1DataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblSecurityMatrix1DataTable
        End Function
        Friend Sub InitVars()
            Me.columnGroupID = MyBase.Columns("GroupID")
            Me.columnMenuList1Index = MyBase.Columns("MenuList1Index")
        End Sub
        Private Sub InitClass()
            Me.columnGroupID = MyBase.Columns.Add("GroupID", GetType(Integer))
            Me.columnMenuList1Index = MyBase.Columns.Add("MenuList1Index", GetType(Integer))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnGroupID, Me.columnMenuList1Index}, True))
        End Sub
        Public Function NewtblSecurityMatrix1Row() As tblSecurityMatrix1Row
            Return CType(Me.NewRow, tblSecurityMatrix1Row)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblSecurityMatrix1Row(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSecurityMatrix1Row)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblSecurityMatrix1RowChanged(Me, New tblSecurityMatrix1RowChangeEvent(CType(e.Row, tblSecurityMatrix1Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblSecurityMatrix1RowChanging(Me, New tblSecurityMatrix1RowChangeEvent(CType(e.Row, tblSecurityMatrix1Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblSecurityMatrix1RowDeleted(Me, New tblSecurityMatrix1RowChangeEvent(CType(e.Row, tblSecurityMatrix1Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblSecurityMatrix1RowDeleting(Me, New tblSecurityMatrix1RowChangeEvent(CType(e.Row, tblSecurityMatrix1Row), e.Action))
        End Sub
    End Class

    Partial Public Class tblSecurityMatrix1Row
        Inherits DataRow
        Private tabletblSecurityMatrix1 As tblSecurityMatrix1DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSecurityMatrix1 = CType(Me.Table, tblSecurityMatrix1DataTable)
        End Sub
    End Class

    Public Class tblSecurityMatrix1RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSecurityMatrix1Row
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblSecurityMatrix1Row, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSecurityMatrix1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblSecurityMatrix2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnGroupID As DataColumn
        Private columnMenuList1Index As DataColumn
        Private columnMenuList2Index As DataColumn
        Private columnTagOnToolBar As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSecurityMatrix2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSecurityMatrix2Row
            Get
                Return CType(Me.Rows(index), tblSecurityMatrix2Row)
            End Get
        End Property
        Public Event tblSecurityMatrix2RowChanging As tblSecurityMatrix2RowChangeEventHandler
        Public Event tblSecurityMatrix2RowChanged As tblSecurityMatrix2RowChangeEventHandler
        Public Event tblSecurityMatrix2RowDeleting As tblSecurityMatrix2RowChangeEventHandler
        Public Event tblSecurityMatrix2RowDeleted As tblSecurityMatrix2RowChangeEventHandler
        Public Overloads Sub AddtblSecurityMatrix2Row(ByVal row As tblSecurityMatrix2Row)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByGroupIDMenuList1IndexMenuList2Index(ByVal GroupID As Integer, ByVal MenuList1Index As Integer, ByVal MenuList2Index As Integer) As tblSecurityMatrix2Row
            Return CType(Me.Rows.Find(New Object() {GroupID, MenuList1Index, MenuList2Index}), tblSecurityMatrix2Row)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblSecurityMatrix2DataTable = CType(MyBase.Clone, tblSecurityMatrix2DataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblSecurityMatrix2DataTable
        End Function
        Friend Sub InitVars()
            Me.columnGroupID = MyBase.Columns("GroupID")
            Me.columnMenuList1Index = MyBase.Columns("MenuList1Index")
            Me.columnMenuList2Index = MyBase.Columns("MenuList2Index")
            Me.columnTagOnToolBar = MyBase.Columns("TagOnToolBar")
        End Sub
        Private Sub InitClass()
            Me.columnGroupID = MyBase.Columns.Add("GroupID", GetType(Integer))
            Me.columnMenuList1Index = MyBase.Columns.Add("MenuList1Index", GetType(Integer))
            Me.columnMenuList2Index = MyBase.Columns.Add("MenuList2Index", GetType(Integer))
            Me.columnTagOnToolBar = MyBase.Columns.Add("TagOnToolBar", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnGroupID, Me.columnMenuList1Index, Me.columnMenuList2Index}, True))
        End Sub
        Public Function NewtblSecurityMatrix2Row() As tblSecurityMatrix2Row
            Return CType(Me.NewRow, tblSecurityMatrix2Row)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblSecurityMatrix2Row(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSecurityMatrix2Row)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblSecurityMatrix2RowChanged(Me, New tblSecurityMatrix2RowChangeEvent(CType(e.Row, tblSecurityMatrix2Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblSecurityMatrix2RowChanging(Me, New tblSecurityMatrix2RowChangeEvent(CType(e.Row, tblSecurityMatrix2Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblSecurityMatrix2RowDeleted(Me, New tblSecurityMatrix2RowChangeEvent(CType(e.Row, tblSecurityMatrix2Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblSecurityMatrix2RowDeleting(Me, New tblSecurityMatrix2RowChangeEvent(CType(e.Row, tblSecurityMatrix2Row), e.Action))
        End Sub
    End Class

    Partial Public Class tblSecurityMatrix2Row
        Inherits DataRow
        Private tabletblSecurityMatrix2 As tblSecurityMatrix2DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSecurityMatrix2 = CType(Me.Table, tblSecurityMatrix2DataTable)
        End Sub
    End Class

    Public Class tblSecurityMatrix2RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSecurityMatrix2Row
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblSecurityMatrix2Row, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSecurityMatrix2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblSecurityMatrix3DataTable
        Private columnGroupID As DataColumn
        Private columnMenuList1Index As DataColumn
        Private columnMenuList2Index As DataColumn
        Private columnMenuList3Index As DataColumn
        Private columnTagOnToolBar As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSecurityMatrix3"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSecurityMatrix3Row
            Get
                Return CType(Me.Rows(index), tblSecurityMatrix3Row)
            End Get
        End Property
        Public Event tblSecurityMatrix3RowChanging As tblSecurityMatrix3RowChangeEventHandler
        Public Event tblSecurityMatrix3RowChanged As tblSecurityMatrix3RowChangeEventHandler
        Public Event tblSecurityMatrix3RowDeleting As tblSecurityMatrix3RowChangeEventHandler
        Public Event tblSecurityMatrix3RowDeleted As tblSecurityMatrix3RowChangeEventHandler
        Public Overloads Sub AddtblSecurityMatrix3Row(ByVal row As tblSecurityMatrix3Row)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblSecurityMatrix3DataTable = CType(MyBase.Clone, tblSecurityMatrix3DataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblSecurityMatrix3DataTable
        End Function
        Friend Sub InitVars()
            Me.columnGroupID = MyBase.Columns("GroupID")
            Me.columnMenuList1Index = MyBase.Columns("MenuList1Index")
            Me.columnMenuList2Index = MyBase.Columns("MenuList2Index")
            Me.columnMenuList3Index = MyBase.Columns("MenuList3Index")
            Me.columnTagOnToolBar = MyBase.Columns("TagOnToolBar")
        End Sub
        Private Sub InitClass()
            Me.columnGroupID = MyBase.Columns.Add("GroupID", GetType(Integer))
            Me.columnMenuList1Index = MyBase.Columns.Add("MenuList1Index", GetType(Integer))
            Me.columnMenuList2Index = MyBase.Columns.Add("MenuList2Index", GetType(Integer))
            Me.columnMenuList3Index = MyBase.Columns.Add("MenuList3Index", GetType(Integer))
            Me.columnTagOnToolBar = MyBase.Columns.Add("TagOnToolBar", GetType(String))
        End Sub
        Public Function NewtblSecurityMatrix3Row() As tblSecurityMatrix3Row
            Return CType(Me.NewRow, tblSecurityMatrix3Row)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblSecurityMatrix3Row(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSecurityMatrix3Row)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblSecurityMatrix3RowChanged(Me, New tblSecurityMatrix3RowChangeEvent(CType(e.Row, tblSecurityMatrix3Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblSecurityMatrix3RowChanging(Me, New tblSecurityMatrix3RowChangeEvent(CType(e.Row, tblSecurityMatrix3Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblSecurityMatrix3RowDeleted(Me, New tblSecurityMatrix3RowChangeEvent(CType(e.Row, tblSecurityMatrix3Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblSecurityMatrix3RowDeleting(Me, New tblSecurityMatrix3RowChangeEvent(CType(e.Row, tblSecurityMatrix3Row), e.Action))
        End Sub
    End Class

    Partial Public Class tblSecurityMatrix3Row
        Inherits DataRow
        Private tabletblSecurityMatrix3 As tblSecurityMatrix3DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSecurityMatrix3 = CType(Me.Table, tblSecurityMatrix3DataTable)
        End Sub
    End Class

    Public Class tblSecurityMatrix3RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSecurityMatrix3Row
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblSecurityMatrix3Row, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSecurityMatrix3Row
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblServiceItemSplitRateRow
        Inherits DataRow
        Private tabletblServiceItemSplitRate As tblServiceItemSplitRateDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblServiceItemSplitRate = CType(Me.Table, tblServiceItemSplitRateDataTable)
        End Sub
    End Class

    Public Class tblServiceItemSplitRateRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblServiceItemSplitRateRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblServiceItemSplitRateRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblServiceItemSplitRateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblServiceTaxDataTable
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblServiceTaxRowChanged(Me, New tblServiceTaxRowChangeEvent(CType(e.Row, tblServiceTaxRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblServiceTaxRowChanging(Me, New tblServiceTaxRowChangeEvent(CType(e.Row, tblServiceTaxRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblServiceTaxRowDeleted(Me, New tblServiceTaxRowChangeEvent(CType(e.Row, tblServiceTaxRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblServiceTaxRowDeleting(Me, New tblServiceTaxRowChangeEvent(CType(e.Row, tblServiceTaxRow), e.Action))
        End Sub
        Public Sub RemovetblServiceTaxRow(ByVal row As tblServiceTaxRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblServiceTaxRow
        Inherits DataRow
        Private tabletblServiceTax As tblServiceTaxDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblServiceTax = CType(Me.Table, tblServiceTaxDataTable)
        End Sub
        Public Property TaxCode() As Integer
            Get
                Return CType(Me(Me.tabletblServiceTax.TaxCodeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblServiceTax.TaxCodeColumn) = value
            End Set
        End Property
        Public Property Name() As String
            Get
                Return CType(Me(Me.tabletblServiceTax.NameColumn), String)
            End Get
            Set
                Me(Me.tabletblServiceTax.NameColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblServiceTax.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblServiceTax.DescriptionColumn) = value
            End Set
        End Property
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblServiceTax.CountryCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblServiceTax.CountryCodeColumn) = value
            End Set
        End Property
        Public Property TaxLevel() As Integer
            Get
                Return CType(Me(Me.tabletblServiceTax.TaxLevelColumn), Integer)
            End Get
            Set
                Me(Me.tabletblServiceTax.TaxLevelColumn) = value
            End Set
        End Property
    End Class

    Public Class tblServiceTaxRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblServiceTaxRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblServiceTaxRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblServiceTaxRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblServiceTaxRateDataTable
        Private columnTaxCode As DataColumn
        Private columnTaxRateRef As DataColumn
        Private columnTaxRate As DataColumn
        Private columnDateEffective As DataColumn
        Private columnDateEnd As DataColumn
        Private columnMutiphier As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblServiceTaxRate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property TaxCodeColumn() As DataColumn
            Get
                Return Me.columnTaxCode
            End Get
        End Property
        Public ReadOnly Property TaxRateRefColumn() As DataColumn
            Get
                Return Me.columnTaxRateRef
            End Get
        End Property
        Public ReadOnly Property TaxRateColumn() As DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property
        Public ReadOnly Property DateEffectiveColumn() As DataColumn
            Get
                Return Me.columnDateEffective
            End Get
        End Property
        Public ReadOnly Property DateEndColumn() As DataColumn
            Get
                Return Me.columnDateEnd
            End Get
        End Property
        Public ReadOnly Property MutiphierColumn() As DataColumn
            Get
                Return Me.columnMutiphier
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblServiceTaxRateRow
            Get
                Return CType(Me.Rows(index), tblServiceTaxRateRow)
            End Get
        End Property
        Public Event tblServiceTaxRateRowChanging As tblServiceTaxRateRowChangeEventHandler
        Public Event tblServiceTaxRateRowChanged As tblServiceTaxRateRowChangeEventHandler
        Public Event tblServiceTaxRateRowDeleting As tblServiceTaxRateRowChangeEventHandler
        Public Event tblServiceTaxRateRowDeleted As tblServiceTaxRateRowChangeEventHandler
        Public Overloads Sub AddtblServiceTaxRateRow(ByVal row As tblServiceTaxRateRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByTaxCodeTaxRateRef(ByVal TaxCode As Integer, ByVal TaxRateRef As Integer) As tblServiceTaxRateRow
            Return CType(Me.Rows.Find(New Object() {TaxCode, TaxRateRef}), tblServiceTaxRateRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblServiceTaxRateDataTable = CType(MyBase.Clone, tblServiceTaxRateDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblServiceTaxRateDataTable
        End Function
        Friend Sub InitVars()
            Me.columnTaxCode = MyBase.Columns("TaxCode")
            Me.columnTaxRateRef = MyBase.Columns("TaxRateRef")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnDateEffective = MyBase.Columns("DateEffective")
            Me.columnDateEnd = MyBase.Columns("DateEnd")
            Me.columnMutiphier = MyBase.Columns("Mutiphier")
        End Sub
        Private Sub InitClass()
            Me.columnTaxCode = MyBase.Columns.Add("TaxCode", GetType(Integer))
            Me.columnTaxRateRef = MyBase.Columns.Add("TaxRateRef", GetType(Integer))
            Me.columnTaxRate = MyBase.Columns.Add("TaxRate", GetType(Decimal))
            Me.columnDateEffective = MyBase.Columns.Add("DateEffective", GetType(Date))
            Me.columnDateEnd = MyBase.Columns.Add("DateEnd", GetType(Date))
            Me.columnMutiphier = MyBase.Columns.Add("Mutiphier", GetType(Integer))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnTaxCode, Me.columnTaxRateRef}, True))
        End Sub
        Public Function NewtblServiceTaxRateRow() As tblServiceTaxRateRow
            Return CType(Me.NewRow, tblServiceTaxRateRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblServiceTaxRateRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblServiceTaxRateRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblServiceTaxRateRowChanged(Me, New tblServiceTaxRateRowChangeEvent(CType(e.Row, tblServiceTaxRateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblServiceTaxRateRowChanging(Me, New tblServiceTaxRateRowChangeEvent(CType(e.Row, tblServiceTaxRateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblServiceTaxRateRowDeleted(Me, New tblServiceTaxRateRowChangeEvent(CType(e.Row, tblServiceTaxRateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblServiceTaxRateRowDeleting(Me, New tblServiceTaxRateRowChangeEvent(CType(e.Row, tblServiceTaxRateRow), e.Action))
        End Sub
        Public Sub RemovetblServiceTaxRateRow(ByVal row As tblServiceTaxRateRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblServiceTaxRateRow
        Inherits DataRow
        Private tabletblServiceTaxRate As tblServiceTaxRateDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblServiceTaxRate = CType(Me.Table, tblServiceTaxRateDataTable)
        End Sub
        Public Property TaxCode() As Integer
            Get
                Return CType(Me(Me.tabletblServiceTaxRate.TaxCodeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblServiceTaxRate.TaxCodeColumn) = value
            End Set
        End Property
        Public Property TaxRateRef() As Integer
            Get
                Return CType(Me(Me.tabletblServiceTaxRate.TaxRateRefColumn), Integer)
            End Get
            Set
                Me(Me.tabletblServiceTaxRate.TaxRateRefColumn) = value
            End Set
        End Property
        Public Property TaxRate() As Decimal
            Get
                Return CType(Me(Me.tabletblServiceTaxRate.TaxRateColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblServiceTaxRate.TaxRateColumn) = value
            End Set
        End Property
        Public Property DateEffective() As Date
            Get
                Return CType(Me(Me.tabletblServiceTaxRate.DateEffectiveColumn), Date)
            End Get
            Set
                Me(Me.tabletblServiceTaxRate.DateEffectiveColumn) = value
            End Set
        End Property
        Public Property DateEnd() As Date
            Get
                Return CType(Me(Me.tabletblServiceTaxRate.DateEndColumn), Date)
            End Get
            Set
                Me(Me.tabletblServiceTaxRate.DateEndColumn) = value
            End Set
        End Property
        Public Property Mutiphier() As Integer
            Get
                Return CType(Me(Me.tabletblServiceTaxRate.MutiphierColumn), Integer)
            End Get
            Set
                Me(Me.tabletblServiceTaxRate.MutiphierColumn) = value
            End Set
        End Property
    End Class

    Public Class tblServiceTaxRateRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblServiceTaxRateRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblServiceTaxRateRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblServiceTaxRateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblSiteDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSite"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property SiteNameColumn() As DataColumn
            Get
                Return Me.columnSiteName
            End Get
        End Property
        Public ReadOnly Property AltSiteNameColumn() As DataColumn
            Get
                Return Me.columnAltSiteName
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property AltDescriptionColumn() As DataColumn
            Get
                Return Me.columnAltDescription
            End Get
        End Property
        Public ReadOnly Property PhoneColumn() As DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        Public ReadOnly Property FaxColumn() As DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        Public ReadOnly Property WebPageColumn() As DataColumn
            Get
                Return Me.columnWebPage
            End Get
        End Property
        Public ReadOnly Property EmailColumn() As DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        Public ReadOnly Property LocationCodeColumn() As DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        Public ReadOnly Property SiteTypeColumn() As DataColumn
            Get
                Return Me.columnSiteType
            End Get
        End Property
        Public ReadOnly Property AddressLine1Column() As DataColumn
            Get
                Return Me.columnAddressLine1
            End Get
        End Property
        Public ReadOnly Property AddressLine2Column() As DataColumn
            Get
                Return Me.columnAddressLine2
            End Get
        End Property
        Public ReadOnly Property AddressLine3Column() As DataColumn
            Get
                Return Me.columnAddressLine3
            End Get
        End Property
        Public ReadOnly Property AltAddressLine1Column() As DataColumn
            Get
                Return Me.columnAltAddressLine1
            End Get
        End Property
        Public ReadOnly Property AltAddressLine2Column() As DataColumn
            Get
                Return Me.columnAltAddressLine2
            End Get
        End Property
        Public ReadOnly Property AltAddressLine3Column() As DataColumn
            Get
                Return Me.columnAltAddressLine3
            End Get
        End Property
        Public ReadOnly Property PostCodeColumn() As DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        Public ReadOnly Property CompanyIDColumn() As DataColumn
            Get
                Return Me.columnCompanyID
            End Get
        End Property
        Public ReadOnly Property HottdeskCodeColumn() As DataColumn
            Get
                Return Me.columnHottdeskCode
            End Get
        End Property
        Public ReadOnly Property TaxOnTotalColumn() As DataColumn
            Get
                Return Me.columnTaxOnTotal
            End Get
        End Property
        Public ReadOnly Property TaxRateColumn() As DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property
        Public ReadOnly Property AccountNameColumn() As DataColumn
            Get
                Return Me.columnAccountName
            End Get
        End Property
        Public ReadOnly Property AltAccountNameColumn() As DataColumn
            Get
                Return Me.columnAltAccountName
            End Get
        End Property
        Public ReadOnly Property BranchNameColumn() As DataColumn
            Get
                Return Me.columnBranchName
            End Get
        End Property
        Public ReadOnly Property AltBranchNameColumn() As DataColumn
            Get
                Return Me.columnAltBranchName
            End Get
        End Property
        Public ReadOnly Property BranchNumberColumn() As DataColumn
            Get
                Return Me.columnBranchNumber
            End Get
        End Property
        Public ReadOnly Property AccountTypeColumn() As DataColumn
            Get
                Return Me.columnAccountType
            End Get
        End Property
        Public ReadOnly Property AltAccountTypeColumn() As DataColumn
            Get
                Return Me.columnAltAccountType
            End Get
        End Property
        Public ReadOnly Property BSBNumberColumn() As DataColumn
            Get
                Return Me.columnBSBNumber
            End Get
        End Property
        Public ReadOnly Property AccountNoColumn() As DataColumn
            Get
                Return Me.columnAccountNo
            End Get
        End Property
        Public ReadOnly Property SwiftCodeColumn() As DataColumn
            Get
                Return Me.columnSwiftCode
            End Get
        End Property
        Public ReadOnly Property ObretroSpaceColumn() As DataColumn
            Get
                Return Me.columnObretroSpace
            End Get
        End Property
        Public ReadOnly Property CommonSpaceColumn() As DataColumn
            Get
                Return Me.columnCommonSpace
            End Get
        End Property
        Public ReadOnly Property BankNameColumn() As DataColumn
            Get
                Return Me.columnBankName
            End Get
        End Property
        Public ReadOnly Property AltBankNameColumn() As DataColumn
            Get
                Return Me.columnAltBankName
            End Get
        End Property
        Public ReadOnly Property CallBillingColumn() As DataColumn
            Get
                Return Me.columnCallBilling
            End Get
        End Property
        Public ReadOnly Property InternetBillingColumn() As DataColumn
            Get
                Return Me.columnInternetBilling
            End Get
        End Property
        Public ReadOnly Property AccountSummaryColumn() As DataColumn
            Get
                Return Me.columnAccountSummary
            End Get
        End Property
        Public ReadOnly Property CallBillingLimitColumn() As DataColumn
            Get
                Return Me.columnCallBillingLimit
            End Get
        End Property
        Public ReadOnly Property InternetBillingLimitColumn() As DataColumn
            Get
                Return Me.columnInternetBillingLimit
            End Get
        End Property
        Public ReadOnly Property HottdeskVersionColumn() As DataColumn
            Get
                Return Me.columnHottdeskVersion
            End Get
        End Property
        Public ReadOnly Property MerchantIDColumn() As DataColumn
            Get
                Return Me.columnMerchantID
            End Get
        End Property
        Public ReadOnly Property InvoiceNoteColumn() As DataColumn
            Get
                Return Me.columnInvoiceNote
            End Get
        End Property
        Public ReadOnly Property AltInvoiceNoteColumn() As DataColumn
            Get
                Return Me.columnAltInvoiceNote
            End Get
        End Property
        Public ReadOnly Property TerminalIDColumn() As DataColumn
            Get
                Return Me.columnTerminalID
            End Get
        End Property
        Public ReadOnly Property ReportTypeColumn() As DataColumn
            Get
                Return Me.columnReportType
            End Get
        End Property
        Public ReadOnly Property WorkstationPackagesEnabledColumn() As DataColumn
            Get
                Return Me.columnWorkstationPackagesEnabled
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSiteRow
            Get
                Return CType(Me.Rows(index), tblSiteRow)
            End Get
        End Property
        Public Overloads Sub AddtblSiteRow(ByVal row As tblSiteRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindBySiteID(ByVal SiteID As String) As tblSiteRow
            Return CType(Me.Rows.Find(New Object() {SiteID}), tblSiteRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblSiteDataTable = CType(MyBase.Clone, tblSiteDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblSiteDataTable
        End Function
        Friend Sub InitVars()
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnSiteName = MyBase.Columns("SiteName")
            Me.columnAltSiteName = MyBase.Columns("AltSiteName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnAltDescription = MyBase.Columns("AltDescription")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnWebPage = MyBase.Columns("WebPage")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnSiteType = MyBase.Columns("SiteType")
            Me.columnAddressLine1 = MyBase.Columns("AddressLine1")
            Me.columnAddressLine2 = MyBase.Columns("AddressLine2")
            Me.columnAddressLine3 = MyBase.Columns("AddressLine3")
            Me.columnAltAddressLine1 = MyBase.Columns("AltAddressLine1")
            Me.columnAltAddressLine2 = MyBase.Columns("AltAddressLine2")
            Me.columnAltAddressLine3 = MyBase.Columns("AltAddressLine3")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnCompanyID = MyBase.Columns("CompanyID")
            Me.columnHottdeskCode = MyBase.Columns("HottdeskCode")
            Me.columnTaxOnTotal = MyBase.Columns("TaxOnTotal")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnAccountName = MyBase.Columns("AccountName")
            Me.columnAltAccountName = MyBase.Columns("AltAccountName")
            Me.columnBranchName = MyBase.Columns("BranchName")
            Me.columnAltBranchName = MyBase.Columns("AltBranchName")
            Me.columnBranchNumber = MyBase.Columns("BranchNumber")
            Me.columnAccountType = MyBase.Columns("AccountType")
            Me.columnAltAccountType = MyBase.Columns("AltAccountType")
            Me.columnBSBNumber = MyBase.Columns("BSBNumber")
            Me.columnAccountNo = MyBase.Columns("AccountNo")
            Me.columnSwiftCode = MyBase.Columns("SwiftCode")
            Me.columnObretroSpace = MyBase.Columns("ObretroSpace")
            Me.columnCommonSpace = MyBase.Columns("CommonSpace")
            Me.columnBankName = MyBase.Columns("BankName")
            Me.columnAltBankName = MyBase.Columns("AltBankName")
            Me.columnCallBilling = MyBase.Columns("CallBilling")
            Me.columnInternetBilling = MyBase.Columns("InternetBilling")
            Me.columnAccountSummary = MyBase.Columns("AccountSummary")
            Me.columnCallBillingLimit = MyBase.Columns("CallBillingLimit")
            Me.columnInternetBillingLimit = MyBase.Columns("InternetBillingLimit")
            Me.columnHottdeskVersion = MyBase.Columns("HottdeskVersion")
            Me.columnMerchantID = MyBase.Columns("MerchantID")
            Me.columnInvoiceNote = MyBase.Columns("InvoiceNote")
            Me.columnAltInvoiceNote = MyBase.Columns("AltInvoiceNote")
            Me.columnTerminalID = MyBase.Columns("TerminalID")
            Me.columnReportType = MyBase.Columns("ReportType")
            Me.columnWorkstationPackagesEnabled = MyBase.Columns("WorkstationPackagesEnabled")
        End Sub
    End Class

    Partial Public Class tblSiteRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSite = CType(Me.Table, tblSiteDataTable)
        End Sub
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblSite.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblSite.SiteIDColumn) = value
            End Set
        End Property
        Public Property SiteName() As String
            Get
                Return CType(Me(Me.tabletblSite.SiteNameColumn), String)
            End Get
            Set
                Me(Me.tabletblSite.SiteNameColumn) = value
            End Set
        End Property
        Public Property AltSiteName() As String
            Get
                Return CType(Me(Me.tabletblSite.AltSiteNameColumn), String)
            End Get
            Set
                Me(Me.tabletblSite.AltSiteNameColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblSite.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblSite.DescriptionColumn) = value
            End Set
        End Property
        Public Function IsAccountNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.AccountNameColumn)
        End Function
    End Class

    Public Class tblSiteRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSiteRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblSiteRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSiteRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblSiteCCGatewayDataTable
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSiteCCGatewayRow
            Get
                Return CType(Me.Rows(index), tblSiteCCGatewayRow)
            End Get
        End Property
        Public Event tblSiteCCGatewayRowChanging As tblSiteCCGatewayRowChangeEventHandler
        Public Event tblSiteCCGatewayRowChanged As tblSiteCCGatewayRowChangeEventHandler
        Public Event tblSiteCCGatewayRowDeleting As tblSiteCCGatewayRowChangeEventHandler
        Public Event tblSiteCCGatewayRowDeleted As tblSiteCCGatewayRowChangeEventHandler
        Public Overloads Sub AddtblSiteCCGatewayRow(ByVal row As tblSiteCCGatewayRow)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblSiteCCGatewayDataTable = CType(MyBase.Clone, tblSiteCCGatewayDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblSiteCCGatewayDataTable
        End Function
        Friend Sub InitVars()
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnMerchantID = MyBase.Columns("MerchantID")
            Me.columnTerminalID = MyBase.Columns("TerminalID")
            Me.columnObretroCode = MyBase.Columns("ObretroCode")
        End Sub
        Private Sub InitClass()
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnMerchantID = MyBase.Columns.Add("MerchantID", GetType(Integer))
            Me.columnTerminalID = MyBase.Columns.Add("TerminalID", GetType(String))
            Me.columnObretroCode = MyBase.Columns.Add("ObretroCode", GetType(String))
        End Sub
        Public Function NewtblSiteCCGatewayRow() As tblSiteCCGatewayRow
            Return CType(Me.NewRow, tblSiteCCGatewayRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblSiteCCGatewayRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSiteCCGatewayRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblSiteCCGatewayRowChanged(Me, New tblSiteCCGatewayRowChangeEvent(CType(e.Row, tblSiteCCGatewayRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblSiteCCGatewayRowChanging(Me, New tblSiteCCGatewayRowChangeEvent(CType(e.Row, tblSiteCCGatewayRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblSiteCCGatewayRowDeleted(Me, New tblSiteCCGatewayRowChangeEvent(CType(e.Row, tblSiteCCGatewayRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblSiteCCGatewayRowDeleting(Me, New tblSiteCCGatewayRowChangeEvent(CType(e.Row, tblSiteCCGatewayRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblSiteCCGatewayRow
        Inherits DataRow
        Private tabletblSiteCCGateway As tblSiteCCGatewayDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSiteCCGateway = CType(Me.Table, tblSiteCCGatewayDataTable)
        End Sub
    End Class

    Public Class tblSiteCCGatewayRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSiteCCGatewayRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblSiteCCGatewayRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSiteCCGatewayRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblSiteContentRow
        Inherits DataRow
        Private tabletblSiteContent As tblSiteContentDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSiteContent = CType(Me.Table, tblSiteContentDataTable)
        End Sub
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblSiteContent.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblSiteContent.SiteIDColumn) = value
            End Set
        End Property
        Public Property LanguageCode() As Integer
            Get
                Return CType(Me(Me.tabletblSiteContent.LanguageCodeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblSiteContent.LanguageCodeColumn) = value
            End Set
        End Property
        Public Property SiteName() As String
            Get
                Return CType(Me(Me.tabletblSiteContent.SiteNameColumn), String)
            End Get
            Set
                Me(Me.tabletblSiteContent.SiteNameColumn) = value
            End Set
        End Property
    End Class

    Public Class tblSiteContentRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSiteContentRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblSiteContentRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSiteContentRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblSiteEmailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnSiteID As DataColumn
        Private columnEmail As DataColumn
        Private columnApplicationID As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSiteEmail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSiteEmailRow
            Get
                Return CType(Me.Rows(index), tblSiteEmailRow)
            End Get
        End Property
        Public Event tblSiteEmailRowChanging As tblSiteEmailRowChangeEventHandler
        Public Event tblSiteEmailRowChanged As tblSiteEmailRowChangeEventHandler
        Public Event tblSiteEmailRowDeleting As tblSiteEmailRowChangeEventHandler
        Public Event tblSiteEmailRowDeleted As tblSiteEmailRowChangeEventHandler
        Public Overloads Sub AddtblSiteEmailRow(ByVal row As tblSiteEmailRow)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblSiteEmailDataTable = CType(MyBase.Clone, tblSiteEmailDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblSiteEmailDataTable
        End Function
        Friend Sub InitVars()
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnApplicationID = MyBase.Columns("ApplicationID")
        End Sub
        Private Sub InitClass()
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnEmail = MyBase.Columns.Add("Email", GetType(String))
            Me.columnApplicationID = MyBase.Columns.Add("ApplicationID", GetType(Integer))
        End Sub
        Public Function NewtblSiteEmailRow() As tblSiteEmailRow
            Return CType(Me.NewRow, tblSiteEmailRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblSiteEmailRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSiteEmailRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblSiteEmailRowChanged(Me, New tblSiteEmailRowChangeEvent(CType(e.Row, tblSiteEmailRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblSiteEmailRowChanging(Me, New tblSiteEmailRowChangeEvent(CType(e.Row, tblSiteEmailRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblSiteEmailRowDeleted(Me, New tblSiteEmailRowChangeEvent(CType(e.Row, tblSiteEmailRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblSiteEmailRowDeleting(Me, New tblSiteEmailRowChangeEvent(CType(e.Row, tblSiteEmailRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblSiteEmailRow
        Inherits DataRow
        Private tabletblSiteEmail As tblSiteEmailDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSiteEmail = CType(Me.Table, tblSiteEmailDataTable)
        End Sub
    End Class

    Public Class tblSiteEmailRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSiteEmailRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblSiteEmailRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSiteEmailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblSiteSetUpFeeRow
        Inherits DataRow
        Private tabletblSiteSetUpFee As tblSiteSetUpFeeDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSiteSetUpFee = CType(Me.Table, tblSiteSetUpFeeDataTable)
        End Sub
    End Class

    Public Class tblSiteSetUpFeeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSiteSetUpFeeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblSiteSetUpFeeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSiteSetUpFeeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblSiteTypeRow
        Inherits DataRow
        Private tabletblSiteType As tblSiteTypeDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSiteType = CType(Me.Table, tblSiteTypeDataTable)
        End Sub
    End Class

    Public Class tblSiteTypeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSiteTypeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblSiteTypeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSiteTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblSmartOfficeCountDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSmartOfficeCount"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSmartOfficeCountRow
            Get
                Return CType(Me.Rows(index), tblSmartOfficeCountRow)
            End Get
        End Property
        Public Overloads Sub AddtblSmartOfficeCountRow(ByVal row As tblSmartOfficeCountRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByClientIDItemIDPeriodCode(ByVal ClientID As String, ByVal ItemID As String, ByVal PeriodCode As String) As tblSmartOfficeCountRow
            Return CType(Me.Rows.Find(New Object() {ClientID, ItemID, PeriodCode}), tblSmartOfficeCountRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblSmartOfficeCountDataTable = CType(MyBase.Clone, tblSmartOfficeCountDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblSmartOfficeCountDataTable
        End Function
        Friend Sub InitVars()
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnClosed = MyBase.Columns("Closed")
        End Sub
        Private Sub InitClass()
            Me.columnPeriodCode = MyBase.Columns.Add("PeriodCode", GetType(String))
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnItemID = MyBase.Columns.Add("ItemID", GetType(String))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnQty = MyBase.Columns.Add("Qty", GetType(Integer))
            Me.columnClosed = MyBase.Columns.Add("Closed", GetType(Boolean))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnClientID, Me.columnItemID, Me.columnPeriodCode}, True))
        End Sub
        Public Function NewtblSmartOfficeCountRow() As tblSmartOfficeCountRow
            Return CType(Me.NewRow, tblSmartOfficeCountRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblSmartOfficeCountRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSmartOfficeCountRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblSmartOfficeCountRowChanged(Me, New tblSmartOfficeCountRowChangeEvent(CType(e.Row, tblSmartOfficeCountRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblSmartOfficeCountRowChanging(Me, New tblSmartOfficeCountRowChangeEvent(CType(e.Row, tblSmartOfficeCountRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblSmartOfficeCountRowDeleted(Me, New tblSmartOfficeCountRowChangeEvent(CType(e.Row, tblSmartOfficeCountRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblSmartOfficeCountRowDeleting(Me, New tblSmartOfficeCountRowChangeEvent(CType(e.Row, tblSmartOfficeCountRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblSmartOfficeCountRow
        Inherits DataRow
        Private tabletblSmartOfficeCount As tblSmartOfficeCountDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSmartOfficeCount = CType(Me.Table, tblSmartOfficeCountDataTable)
        End Sub
    End Class

    Public Class tblSmartOfficeCountRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSmartOfficeCountRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblSmartOfficeCountRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSmartOfficeCountRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblSpaceMeasurementDataTable
        Private columnSpaceMeasurementName As DataColumn
        Private columnSpaceMeasuremenUnit As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSpaceMeasurement"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSpaceMeasurementRow
            Get
                Return CType(Me.Rows(index), tblSpaceMeasurementRow)
            End Get
        End Property
        Public Event tblSpaceMeasurementRowChanging As tblSpaceMeasurementRowChangeEventHandler
        Public Event tblSpaceMeasurementRowChanged As tblSpaceMeasurementRowChangeEventHandler
        Public Event tblSpaceMeasurementRowDeleting As tblSpaceMeasurementRowChangeEventHandler
        Public Event tblSpaceMeasurementRowDeleted As tblSpaceMeasurementRowChangeEventHandler
        Public Overloads Sub AddtblSpaceMeasurementRow(ByVal row As tblSpaceMeasurementRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindBySpaceMeasurementNameSpaceMeasuremenUnit(ByVal SpaceMeasurementName As String, ByVal SpaceMeasuremenUnit As String) As tblSpaceMeasurementRow
            Return CType(Me.Rows.Find(New Object() {SpaceMeasurementName, SpaceMeasuremenUnit}), tblSpaceMeasurementRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblSpaceMeasurementDataTable = CType(MyBase.Clone, tblSpaceMeasurementDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblSpaceMeasurementDataTable
        End Function
        Friend Sub InitVars()
            Me.columnSpaceMeasurementName = MyBase.Columns("SpaceMeasurementName")
            Me.columnSpaceMeasuremenUnit = MyBase.Columns("SpaceMeasuremenUnit")
        End Sub
        Private Sub InitClass()
            Me.columnSpaceMeasurementName = MyBase.Columns.Add("SpaceMeasurementName", GetType(String))
            Me.columnSpaceMeasuremenUnit = MyBase.Columns.Add("SpaceMeasuremenUnit", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSpaceMeasurementName, Me.columnSpaceMeasuremenUnit}, True))
        End Sub
        Public Function NewtblSpaceMeasurementRow() As tblSpaceMeasurementRow
            Return CType(Me.NewRow, tblSpaceMeasurementRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblSpaceMeasurementRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSpaceMeasurementRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblSpaceMeasurementRowChanged(Me, New tblSpaceMeasurementRowChangeEvent(CType(e.Row, tblSpaceMeasurementRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblSpaceMeasurementRowChanging(Me, New tblSpaceMeasurementRowChangeEvent(CType(e.Row, tblSpaceMeasurementRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblSpaceMeasurementRowDeleted(Me, New tblSpaceMeasurementRowChangeEvent(CType(e.Row, tblSpaceMeasurementRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblSpaceMeasurementRowDeleting(Me, New tblSpaceMeasurementRowChangeEvent(CType(e.Row, tblSpaceMeasurementRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblSpaceMeasurementRow
        Inherits DataRow
        Private tabletblSpaceMeasurement As tblSpaceMeasurementDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSpaceMeasurement = CType(Me.Table, tblSpaceMeasurementDataTable)
        End Sub
    End Class

    Public Class tblSpaceMeasurementRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSpaceMeasurementRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblSpaceMeasurementRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSpaceMeasurementRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblStandardCodeRow
        Inherits DataRow
        Private tabletblStandardCode As tblStandardCodeDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblStandardCode = CType(Me.Table, tblStandardCodeDataTable)
        End Sub
    End Class

    Public Class tblStandardCodeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblStandardCodeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblStandardCodeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblStandardCodeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblStandardDescriptionRow
        Inherits DataRow
        Private tabletblStandardDescription As tblStandardDescriptionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblStandardDescription = CType(Me.Table, tblStandardDescriptionDataTable)
        End Sub
        Public Property StandardCode() As String
            Get
                Return CType(Me(Me.tabletblStandardDescription.StandardCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblStandardDescription.StandardCodeColumn) = value
            End Set
        End Property
        Public Property StandardDesc() As String
            Get
                Return CType(Me(Me.tabletblStandardDescription.StandardDescColumn), String)
            End Get
            Set
                Me(Me.tabletblStandardDescription.StandardDescColumn) = value
            End Set
        End Property
        Public Property LanguageID() As Integer
            Get
                Return CType(Me(Me.tabletblStandardDescription.LanguageIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblStandardDescription.LanguageIDColumn) = value
            End Set
        End Property
        Public Property DescriptionNo() As Integer
            Get
                Return CType(Me(Me.tabletblStandardDescription.DescriptionNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblStandardDescription.DescriptionNoColumn) = value
            End Set
        End Property
        Public Property RecommendedUnit() As Integer
            Get
                Return CType(Me(Me.tabletblStandardDescription.RecommendedUnitColumn), Integer)
            End Get
            Set
                Me(Me.tabletblStandardDescription.RecommendedUnitColumn) = value
            End Set
        End Property
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblStandardDescription.CountryCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblStandardDescription.CountryCodeColumn) = value
            End Set
        End Property
    End Class

    Public Class tblStandardDescriptionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblStandardDescriptionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblStandardDescriptionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblStandardDescriptionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblStateDataTable
        Private Sub InitClass()
            Me.columnCountryCode = MyBase.Columns.Add("CountryCode", GetType(String))
            Me.columnStateCode = MyBase.Columns.Add("StateCode", GetType(String))
            Me.columnStateName = MyBase.Columns.Add("StateName", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCountryCode, Me.columnStateCode}, True))
        End Sub
        Public Function NewtblStateRow() As tblStateRow
            Return CType(Me.NewRow, tblStateRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblStateRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblStateRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblStateRowChanged(Me, New tblStateRowChangeEvent(CType(e.Row, tblStateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblStateRowChanging(Me, New tblStateRowChangeEvent(CType(e.Row, tblStateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblStateRowDeleted(Me, New tblStateRowChangeEvent(CType(e.Row, tblStateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblStateRowDeleting(Me, New tblStateRowChangeEvent(CType(e.Row, tblStateRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblStateRow
        Inherits DataRow
        Private tabletblState As tblStateDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblState = CType(Me.Table, tblStateDataTable)
        End Sub
    End Class

    Public Class tblStateRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblStateRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblStateRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblStateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblSubClientRow
        Inherits DataRow
        Private tabletblSubClient As tblSubClientDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSubClient = CType(Me.Table, tblSubClientDataTable)
        End Sub
        Public Property SubClientCode() As String
            Get
                Return CType(Me(Me.tabletblSubClient.SubClientCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblSubClient.SubClientCodeColumn) = value
            End Set
        End Property
        Public Property SubClientName() As String
            Get
                Return CType(Me(Me.tabletblSubClient.SubClientNameColumn), String)
            End Get
            Set
                Me(Me.tabletblSubClient.SubClientNameColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblSubClient.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblSubClient.ClientIDColumn) = value
            End Set
        End Property
    End Class

    Public Class tblSubClientRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSubClientRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblSubClientRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSubClientRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblSuiteRow
        Inherits DataRow
        Private tabletblSuite As tblSuiteDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSuite = CType(Me.Table, tblSuiteDataTable)
        End Sub
    End Class

    Public Class tblSuiteRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSuiteRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblSuiteRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSuiteRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblTaskRecordDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTaskRecord"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property TaskRecordIDColumn() As DataColumn
            Get
                Return Me.columnTaskRecordID
            End Get
        End Property
        Public ReadOnly Property UsernameColumn() As DataColumn
            Get
                Return Me.columnUsername
            End Get
        End Property
        Public ReadOnly Property ItemIDColumn() As DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        Public ReadOnly Property ItemCodeColumn() As DataColumn
            Get
                Return Me.columnItemCode
            End Get
        End Property
        Public ReadOnly Property ActivityIDColumn() As DataColumn
            Get
                Return Me.columnActivityID
            End Get
        End Property
        Public ReadOnly Property ActivityCodeColumn() As DataColumn
            Get
                Return Me.columnActivityCode
            End Get
        End Property
        Public ReadOnly Property InvoiceCodeColumn() As DataColumn
            Get
                Return Me.columnInvoiceCode
            End Get
        End Property
        Public ReadOnly Property InvoiceIDColumn() As DataColumn
            Get
                Return Me.columnInvoiceID
            End Get
        End Property
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property ClientCodeColumn() As DataColumn
            Get
                Return Me.columnClientCode
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property DurationColumn() As DataColumn
            Get
                Return Me.columnDuration
            End Get
        End Property
        Public ReadOnly Property OriginalUnitColumn() As DataColumn
            Get
                Return Me.columnOriginalUnit
            End Get
        End Property
        Public ReadOnly Property UnitColumn() As DataColumn
            Get
                Return Me.columnUnit
            End Get
        End Property
        Public ReadOnly Property UnitChargeColumn() As DataColumn
            Get
                Return Me.columnUnitCharge
            End Get
        End Property
        Public ReadOnly Property TaxColumn() As DataColumn
            Get
                Return Me.columnTax
            End Get
        End Property
        Public ReadOnly Property BillingAmtColumn() As DataColumn
            Get
                Return Me.columnBillingAmt
            End Get
        End Property
        Public ReadOnly Property DateCreatedColumn() As DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        Public ReadOnly Property StatusColumn() As DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property SubClientCodeColumn() As DataColumn
            Get
                Return Me.columnSubClientCode
            End Get
        End Property
        Public ReadOnly Property SubClientNameColumn() As DataColumn
            Get
                Return Me.columnSubClientName
            End Get
        End Property
        Public ReadOnly Property ClosedColumn() As DataColumn
            Get
                Return Me.columnClosed
            End Get
        End Property
        Public ReadOnly Property LastResumeTimeColumn() As DataColumn
            Get
                Return Me.columnLastResumeTime
            End Get
        End Property
        Public ReadOnly Property RowStatusColumn() As DataColumn
            Get
                Return Me.columnRowStatus
            End Get
        End Property
        Public ReadOnly Property ICONColumn() As DataColumn
            Get
                Return Me.columnICON
            End Get
        End Property
        Public ReadOnly Property SelectedColumn() As DataColumn
            Get
                Return Me.columnSelected
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTaskRecordRow
            Get
                Return CType(Me.Rows(index), tblTaskRecordRow)
            End Get
        End Property
        Public Event tblTaskRecordRowChanging As tblTaskRecordRowChangeEventHandler
        Public Event tblTaskRecordRowChanged As tblTaskRecordRowChangeEventHandler
        Public Event tblTaskRecordRowDeleting As tblTaskRecordRowChangeEventHandler
        Public Event tblTaskRecordRowDeleted As tblTaskRecordRowChangeEventHandler
        Public Overloads Sub AddtblTaskRecordRow(ByVal row As tblTaskRecordRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByTaskRecordID(ByVal TaskRecordID As Integer) As tblTaskRecordRow
            Return CType(Me.Rows.Find(New Object() {TaskRecordID}), tblTaskRecordRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblTaskRecordDataTable = CType(MyBase.Clone, tblTaskRecordDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblTaskRecordDataTable
        End Function
        Friend Sub InitVars()
            Me.columnTaskRecordID = MyBase.Columns("TaskRecordID")
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnItemCode = MyBase.Columns("ItemCode")
            Me.columnActivityID = MyBase.Columns("ActivityID")
            Me.columnActivityCode = MyBase.Columns("ActivityCode")
            Me.columnInvoiceCode = MyBase.Columns("InvoiceCode")
            Me.columnInvoiceID = MyBase.Columns("InvoiceID")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnClientCode = MyBase.Columns("ClientCode")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnDuration = MyBase.Columns("Duration")
            Me.columnOriginalUnit = MyBase.Columns("OriginalUnit")
            Me.columnUnit = MyBase.Columns("Unit")
            Me.columnUnitCharge = MyBase.Columns("UnitCharge")
            Me.columnTax = MyBase.Columns("Tax")
            Me.columnBillingAmt = MyBase.Columns("BillingAmt")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnSubClientCode = MyBase.Columns("SubClientCode")
            Me.columnSubClientName = MyBase.Columns("SubClientName")
            Me.columnClosed = MyBase.Columns("Closed")
            Me.columnLastResumeTime = MyBase.Columns("LastResumeTime")
            Me.columnRowStatus = MyBase.Columns("RowStatus")
            Me.columnICON = MyBase.Columns("ICON")
            Me.columnSelected = MyBase.Columns("Selected")
        End Sub
    End Class

    Partial Public Class tblTaskRecordRow
        Inherits DataRow
        Private tabletblTaskRecord As tblTaskRecordDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTaskRecord = CType(Me.Table, tblTaskRecordDataTable)
        End Sub
        Public Property TaskRecordID() As Integer
            Get
                Return CType(Me(Me.tabletblTaskRecord.TaskRecordIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblTaskRecord.TaskRecordIDColumn) = value
            End Set
        End Property
        Public Property Username() As String
            Get
                Return CType(Me(Me.tabletblTaskRecord.UsernameColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskRecord.UsernameColumn) = value
            End Set
        End Property
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblTaskRecord.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskRecord.ItemIDColumn) = value
            End Set
        End Property
        Public Property ItemCode() As String
            Get
                Return CType(Me(Me.tabletblTaskRecord.ItemCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskRecord.ItemCodeColumn) = value
            End Set
        End Property
        Public Property ActivityID() As String
            Get
                Return CType(Me(Me.tabletblTaskRecord.ActivityIDColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskRecord.ActivityIDColumn) = value
            End Set
        End Property
        Public Property ActivityCode() As String
            Get
                Return CType(Me(Me.tabletblTaskRecord.ActivityCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskRecord.ActivityCodeColumn) = value
            End Set
        End Property
        Public Property InvoiceCode() As String
            Get
                Return CType(Me(Me.tabletblTaskRecord.InvoiceCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskRecord.InvoiceCodeColumn) = value
            End Set
        End Property
        Public Property InvoiceID() As String
            Get
                Return CType(Me(Me.tabletblTaskRecord.InvoiceIDColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskRecord.InvoiceIDColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblTaskRecord.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskRecord.ClientIDColumn) = value
            End Set
        End Property
        Public Property ClientCode() As String
            Get
                Return CType(Me(Me.tabletblTaskRecord.ClientCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskRecord.ClientCodeColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblTaskRecord.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskRecord.SiteIDColumn) = value
            End Set
        End Property
        Public Property Duration() As Integer
            Get
                Return CType(Me(Me.tabletblTaskRecord.DurationColumn), Integer)
            End Get
            Set
                Me(Me.tabletblTaskRecord.DurationColumn) = value
            End Set
        End Property
        Public Property OriginalUnit() As Integer
            Get
                Return CType(Me(Me.tabletblTaskRecord.OriginalUnitColumn), Integer)
            End Get
            Set
                Me(Me.tabletblTaskRecord.OriginalUnitColumn) = value
            End Set
        End Property
        Public Property Unit() As Integer
            Get
                Return CType(Me(Me.tabletblTaskRecord.UnitColumn), Integer)
            End Get
            Set
                Me(Me.tabletblTaskRecord.UnitColumn) = value
            End Set
        End Property
        Public Property UnitCharge() As Decimal
            Get
                Return CType(Me(Me.tabletblTaskRecord.UnitChargeColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblTaskRecord.UnitChargeColumn) = value
            End Set
        End Property
        Public Property Tax() As Decimal
            Get
                Return CType(Me(Me.tabletblTaskRecord.TaxColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblTaskRecord.TaxColumn) = value
            End Set
        End Property
        Public Property BillingAmt() As Decimal
            Get
                Return CType(Me(Me.tabletblTaskRecord.BillingAmtColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblTaskRecord.BillingAmtColumn) = value
            End Set
        End Property
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblTaskRecord.DateCreatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblTaskRecord.DateCreatedColumn) = value
            End Set
        End Property
        Public Property Status() As Integer
            Get
                Return CType(Me(Me.tabletblTaskRecord.StatusColumn), Integer)
            End Get
            Set
                Me(Me.tabletblTaskRecord.StatusColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblTaskRecord.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskRecord.DescriptionColumn) = value
            End Set
        End Property
        Public Property SubClientCode() As String
            Get
                Return CType(Me(Me.tabletblTaskRecord.SubClientCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskRecord.SubClientCodeColumn) = value
            End Set
        End Property
        Public Property SubClientName() As String
            Get
                Return CType(Me(Me.tabletblTaskRecord.SubClientNameColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskRecord.SubClientNameColumn) = value
            End Set
        End Property
        Public Property Closed() As Boolean
            Get
                Return CType(Me(Me.tabletblTaskRecord.ClosedColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblTaskRecord.ClosedColumn) = value
            End Set
        End Property
        Public Property LastResumeTime() As Date
            Get
                Return CType(Me(Me.tabletblTaskRecord.LastResumeTimeColumn), Date)
            End Get
            Set
                Me(Me.tabletblTaskRecord.LastResumeTimeColumn) = value
            End Set
        End Property
        Public Property RowStatus() As String
            Get
                Return CType(Me(Me.tabletblTaskRecord.RowStatusColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskRecord.RowStatusColumn) = value
            End Set
        End Property
        Public Property ICON() As String
            Get
                Return CType(Me(Me.tabletblTaskRecord.ICONColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskRecord.ICONColumn) = value
            End Set
        End Property
        Public Property Selected() As Boolean
            Get
                Return CType(Me(Me.tabletblTaskRecord.SelectedColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblTaskRecord.SelectedColumn) = value
            End Set
        End Property
    End Class

    Public Class tblTaskRecordRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblTaskRecordRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblTaskRecordRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblTaskRecordRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblTaskTimerGroupRow
        Inherits DataRow
        Private tabletblTaskTimerGroup As tblTaskTimerGroupDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTaskTimerGroup = CType(Me.Table, tblTaskTimerGroupDataTable)
        End Sub
        Public Property GroupID() As Integer
            Get
                Return CType(Me(Me.tabletblTaskTimerGroup.GroupIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblTaskTimerGroup.GroupIDColumn) = value
            End Set
        End Property
        Public Property Title() As String
            Get
                Return CType(Me(Me.tabletblTaskTimerGroup.TitleColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskTimerGroup.TitleColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblTaskTimerGroup.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskTimerGroup.DescriptionColumn) = value
            End Set
        End Property
    End Class

    Public Class tblTaskTimerGroupRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblTaskTimerGroupRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblTaskTimerGroupRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblTaskTimerGroupRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblTaskTimerOffSetRow
        Inherits DataRow
        Private tabletblTaskTimerOffSet As tblTaskTimerOffSetDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTaskTimerOffSet = CType(Me.Table, tblTaskTimerOffSetDataTable)
        End Sub
        Public Property ItemCode() As String
            Get
                Return CType(Me(Me.tabletblTaskTimerOffSet.ItemCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskTimerOffSet.ItemCodeColumn) = value
            End Set
        End Property
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblTaskTimerOffSet.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskTimerOffSet.ItemIDColumn) = value
            End Set
        End Property
        Public Property GroupID() As Integer
            Get
                Return CType(Me(Me.tabletblTaskTimerOffSet.GroupIDColumn), Integer)
            End Get
            Set
                Me(Me.tabletblTaskTimerOffSet.GroupIDColumn) = value
            End Set
        End Property
        Public Property GroupName() As String
            Get
                Return CType(Me(Me.tabletblTaskTimerOffSet.GroupNameColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskTimerOffSet.GroupNameColumn) = value
            End Set
        End Property
        Public Property OffSet() As Decimal
            Get
                Return CType(Me(Me.tabletblTaskTimerOffSet.OffSetColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblTaskTimerOffSet.OffSetColumn) = value
            End Set
        End Property
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblTaskTimerOffSet.CountryCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblTaskTimerOffSet.CountryCodeColumn) = value
            End Set
        End Property
    End Class

    Public Class tblTaskTimerOffSetRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblTaskTimerOffSetRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblTaskTimerOffSetRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblTaskTimerOffSetRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblTaxDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnTaxCode As DataColumn
        Private columnName As DataColumn
        Private columnDescription As DataColumn
        Private columnCountryCode As DataColumn
        Private columnTaxLevel As DataColumn
        Private columnRoundDown As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTax"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property TaxCodeColumn() As DataColumn
            Get
                Return Me.columnTaxCode
            End Get
        End Property
        Public ReadOnly Property NameColumn() As DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property CountryCodeColumn() As DataColumn
            Get
                Return Me.columnCountryCode
            End Get
        End Property
        Public ReadOnly Property TaxLevelColumn() As DataColumn
            Get
                Return Me.columnTaxLevel
            End Get
        End Property
        Public ReadOnly Property RoundDownColumn() As DataColumn
            Get
                Return Me.columnRoundDown
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTaxRow
            Get
                Return CType(Me.Rows(index), tblTaxRow)
            End Get
        End Property
        Public Event tblTaxRowChanging As tblTaxRowChangeEventHandler
        Public Event tblTaxRowChanged As tblTaxRowChangeEventHandler
        Public Event tblTaxRowDeleting As tblTaxRowChangeEventHandler
        Public Event tblTaxRowDeleted As tblTaxRowChangeEventHandler
        Public Overloads Sub AddtblTaxRow(ByVal row As tblTaxRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByTaxCode(ByVal TaxCode As Integer) As tblTaxRow
            Return CType(Me.Rows.Find(New Object() {TaxCode}), tblTaxRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblTaxDataTable = CType(MyBase.Clone, tblTaxDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblTaxDataTable
        End Function
        Friend Sub InitVars()
            Me.columnTaxCode = MyBase.Columns("TaxCode")
            Me.columnName = MyBase.Columns("Name")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCountryCode = MyBase.Columns("CountryCode")
            Me.columnTaxLevel = MyBase.Columns("TaxLevel")
            Me.columnRoundDown = MyBase.Columns("RoundDown")
        End Sub
        Private Sub InitClass()
            Me.columnTaxCode = MyBase.Columns.Add("TaxCode", GetType(Integer))
            Me.columnName = MyBase.Columns.Add("Name", GetType(String))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
            Me.columnCountryCode = MyBase.Columns.Add("CountryCode", GetType(String))
            Me.columnTaxLevel = MyBase.Columns.Add("TaxLevel", GetType(Integer))
            Me.columnRoundDown = MyBase.Columns.Add("RoundDown", GetType(Boolean))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnTaxCode}, True))
        End Sub
        Public Function NewtblTaxRow() As tblTaxRow
            Return CType(Me.NewRow, tblTaxRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblTaxRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTaxRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblTaxRowChanged(Me, New tblTaxRowChangeEvent(CType(e.Row, tblTaxRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblTaxRowChanging(Me, New tblTaxRowChangeEvent(CType(e.Row, tblTaxRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblTaxRowDeleted(Me, New tblTaxRowChangeEvent(CType(e.Row, tblTaxRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblTaxRowDeleting(Me, New tblTaxRowChangeEvent(CType(e.Row, tblTaxRow), e.Action))
        End Sub
        Public Sub RemovetblTaxRow(ByVal row As tblTaxRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblTaxRow
        Inherits DataRow
        Private tabletblTax As tblTaxDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTax = CType(Me.Table, tblTaxDataTable)
        End Sub
        Public Property TaxCode() As Integer
            Get
                Return CType(Me(Me.tabletblTax.TaxCodeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblTax.TaxCodeColumn) = value
            End Set
        End Property
        Public Property Name() As String
            Get
                Return CType(Me(Me.tabletblTax.NameColumn), String)
            End Get
            Set
                Me(Me.tabletblTax.NameColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblTax.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblTax.DescriptionColumn) = value
            End Set
        End Property
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblTax.CountryCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblTax.CountryCodeColumn) = value
            End Set
        End Property
        Public Property TaxLevel() As Integer
            Get
                Return CType(Me(Me.tabletblTax.TaxLevelColumn), Integer)
            End Get
            Set
                Me(Me.tabletblTax.TaxLevelColumn) = value
            End Set
        End Property
        Public Property RoundDown() As Boolean
            Get
                Return CType(Me(Me.tabletblTax.RoundDownColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblTax.RoundDownColumn) = value
            End Set
        End Property
    End Class

    Public Class tblTaxRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblTaxRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblTaxRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblTaxRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblTaxRateDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTaxRate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTaxRateRow
            Get
                Return CType(Me.Rows(index), tblTaxRateRow)
            End Get
        End Property
        Public Event tblTaxRateRowChanging As tblTaxRateRowChangeEventHandler
    End Class

    Partial Public Class tblTaxRateRow
        Inherits DataRow
        Private tabletblTaxRate As tblTaxRateDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTaxRate = CType(Me.Table, tblTaxRateDataTable)
        End Sub
    End Class

    Public Class tblTaxRateRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblTaxRateRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblTaxRateRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblTaxRateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblTaxRegionRow
        Inherits DataRow
        Private tabletblTaxRegion As tblTaxRegionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTaxRegion = CType(Me.Table, tblTaxRegionDataTable)
        End Sub
        Public Property TaxRegionCode() As Integer
            Get
                Return CType(Me(Me.tabletblTaxRegion.TaxRegionCodeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblTaxRegion.TaxRegionCodeColumn) = value
            End Set
        End Property
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblTaxRegion.CountryCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblTaxRegion.CountryCodeColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblTaxRegion.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblTaxRegion.DescriptionColumn) = value
            End Set
        End Property
    End Class

    Public Class tblTaxRegionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblTaxRegionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblTaxRegionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblTaxRegionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblTaxTransactionDataTable
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property RefNoColumn() As DataColumn
            Get
                Return Me.columnRefNo
            End Get
        End Property
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property ClientCodeColumn() As DataColumn
            Get
                Return Me.columnClientCode
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property TransDateColumn() As DataColumn
            Get
                Return Me.columnTransDate
            End Get
        End Property
        Public ReadOnly Property AmountColumn() As DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        Public ReadOnly Property NotesColumn() As DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        Public ReadOnly Property CreatedbyColumn() As DataColumn
            Get
                Return Me.columnCreatedby
            End Get
        End Property
        Public ReadOnly Property DateCreatedColumn() As DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        Public ReadOnly Property UpdatedByColumn() As DataColumn
            Get
                Return Me.columnUpdatedBy
            End Get
        End Property
        Public ReadOnly Property LastUpdatedColumn() As DataColumn
            Get
                Return Me.columnLastUpdated
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTaxTransactionRow
            Get
                Return CType(Me.Rows(index), tblTaxTransactionRow)
            End Get
        End Property
        Public Overloads Sub AddtblTaxTransactionRow(ByVal row As tblTaxTransactionRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByRefNo(ByVal RefNo As Integer) As tblTaxTransactionRow
            Return CType(Me.Rows.Find(New Object() {RefNo}), tblTaxTransactionRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblTaxTransactionDataTable = CType(MyBase.Clone, tblTaxTransactionDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblTaxTransactionDataTable
        End Function
        Friend Sub InitVars()
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnClientCode = MyBase.Columns("ClientCode")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnTransDate = MyBase.Columns("TransDate")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnCreatedby = MyBase.Columns("Createdby")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnUpdatedBy = MyBase.Columns("UpdatedBy")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
        End Sub
        Private Sub InitClass()
            Me.columnRefNo = MyBase.Columns.Add("RefNo", GetType(Integer))
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnClientCode = MyBase.Columns.Add("ClientCode", GetType(String))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnTransDate = MyBase.Columns.Add("TransDate", GetType(Date))
            Me.columnAmount = MyBase.Columns.Add("Amount", GetType(Decimal))
            Me.columnNotes = MyBase.Columns.Add("Notes", GetType(String))
            Me.columnCreatedby = MyBase.Columns.Add("Createdby", GetType(String))
            Me.columnDateCreated = MyBase.Columns.Add("DateCreated", GetType(Date))
            Me.columnUpdatedBy = MyBase.Columns.Add("UpdatedBy", GetType(String))
            Me.columnLastUpdated = MyBase.Columns.Add("LastUpdated", GetType(Date))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnRefNo}, True))
            Me.columnRefNo.AutoIncrement = True
            Me.columnRefNo.AutoIncrementSeed = -1
            Me.columnRefNo.AutoIncrementStep = -1
        End Sub
        Public Function NewtblTaxTransactionRow() As tblTaxTransactionRow
            Return CType(Me.NewRow, tblTaxTransactionRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblTaxTransactionRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTaxTransactionRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblTaxTransactionRowChanged(Me, New tblTaxTransactionRowChangeEvent(CType(e.Row, tblTaxTransactionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblTaxTransactionRowChanging(Me, New tblTaxTransactionRowChangeEvent(CType(e.Row, tblTaxTransactionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblTaxTransactionRowDeleted(Me, New tblTaxTransactionRowChangeEvent(CType(e.Row, tblTaxTransactionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblTaxTransactionRowDeleting(Me, New tblTaxTransactionRowChangeEvent(CType(e.Row, tblTaxTransactionRow), e.Action))
        End Sub
        Public Sub RemovetblTaxTransactionRow(ByVal row As tblTaxTransactionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblTaxTransactionRow
        Inherits DataRow
        Private tabletblTaxTransaction As tblTaxTransactionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTaxTransaction = CType(Me.Table, tblTaxTransactionDataTable)
        End Sub
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tabletblTaxTransaction.RefNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblTaxTransaction.RefNoColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblTaxTransaction.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblTaxTransaction.ClientIDColumn) = value
            End Set
        End Property
        Public Property ClientCode() As String
            Get
                Return CType(Me(Me.tabletblTaxTransaction.ClientCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblTaxTransaction.ClientCodeColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblTaxTransaction.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblTaxTransaction.SiteIDColumn) = value
            End Set
        End Property
        Public Property TransDate() As Date
            Get
                Return CType(Me(Me.tabletblTaxTransaction.TransDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblTaxTransaction.TransDateColumn) = value
            End Set
        End Property
        Public Property Amount() As Decimal
            Get
                Return CType(Me(Me.tabletblTaxTransaction.AmountColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblTaxTransaction.AmountColumn) = value
            End Set
        End Property
        Public Property Notes() As String
            Get
                Return CType(Me(Me.tabletblTaxTransaction.NotesColumn), String)
            End Get
            Set
                Me(Me.tabletblTaxTransaction.NotesColumn) = value
            End Set
        End Property
        Public Property Createdby() As String
            Get
                Return CType(Me(Me.tabletblTaxTransaction.CreatedbyColumn), String)
            End Get
            Set
                Me(Me.tabletblTaxTransaction.CreatedbyColumn) = value
            End Set
        End Property
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblTaxTransaction.DateCreatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblTaxTransaction.DateCreatedColumn) = value
            End Set
        End Property
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblTaxTransaction.UpdatedByColumn), String)
            End Get
            Set
                Me(Me.tabletblTaxTransaction.UpdatedByColumn) = value
            End Set
        End Property
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblTaxTransaction.LastUpdatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblTaxTransaction.LastUpdatedColumn) = value
            End Set
        End Property
    End Class

    Public Class tblTaxTransactionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblTaxTransactionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblTaxTransactionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblTaxTransactionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblTenancyRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblTenancyRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblTenancyRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblTenancyRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblTenancyAgreementSignedDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTenancyAgreementSigned"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTenancyAgreementSignedRow
            Get
                Return CType(Me.Rows(index), tblTenancyAgreementSignedRow)
            End Get
        End Property
        Public Event tblTenancyAgreementSignedRowChanging As tblTenancyAgreementSignedRowChangeEventHandler
    End Class

    Partial Public Class tblTenancyAgreementSignedRow
        Inherits DataRow
        Private tabletblTenancyAgreementSigned As tblTenancyAgreementSignedDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTenancyAgreementSigned = CType(Me.Table, tblTenancyAgreementSignedDataTable)
        End Sub
    End Class

    Public Class tblTenancyAgreementSignedRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblTenancyAgreementSignedRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblTenancyAgreementSignedRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblTenancyAgreementSignedRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblTypeOfBusinessDataTable
        Public Overrides Function Clone() As DataTable
            Dim cln As tblTypeOfBusinessDataTable = CType(MyBase.Clone, tblTypeOfBusinessDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblTypeOfBusinessDataTable
        End Function
        Friend Sub InitVars()
            Me.columnInductryID = MyBase.Columns("InductryID")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        Private Sub InitClass()
            Me.columnInductryID = MyBase.Columns.Add("InductryID", GetType(Integer))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnInductryID}, True))
        End Sub
        Public Function NewtblTypeOfBusinessRow() As tblTypeOfBusinessRow
            Return CType(Me.NewRow, tblTypeOfBusinessRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblTypeOfBusinessRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTypeOfBusinessRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblTypeOfBusinessRowChanged(Me, New tblTypeOfBusinessRowChangeEvent(CType(e.Row, tblTypeOfBusinessRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblTypeOfBusinessRowChanging(Me, New tblTypeOfBusinessRowChangeEvent(CType(e.Row, tblTypeOfBusinessRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblTypeOfBusinessRowDeleted(Me, New tblTypeOfBusinessRowChangeEvent(CType(e.Row, tblTypeOfBusinessRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblTypeOfBusinessRowDeleting(Me, New tblTypeOfBusinessRowChangeEvent(CType(e.Row, tblTypeOfBusinessRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblTypeOfBusinessRow
        Inherits DataRow
        Private tabletblTypeOfBusiness As tblTypeOfBusinessDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTypeOfBusiness = CType(Me.Table, tblTypeOfBusinessDataTable)
        End Sub
    End Class

    Public Class tblTypeOfBusinessRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblTypeOfBusinessRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblTypeOfBusinessRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblTypeOfBusinessRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblUserDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblUser"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblUserRow
            Get
                Return CType(Me.Rows(index), tblUserRow)
            End Get
        End Property
    End Class

    Partial Public Class tblUserRow
        Inherits DataRow
        Private tabletblUser As tblUserDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblUser = CType(Me.Table, tblUserDataTable)
        End Sub
    End Class

    Public Class tblUserRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblUserRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblUserRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblUserRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblUserOnSiteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnUsername As DataColumn
        Private columnSiteID As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblUserOnSite"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblUserOnSiteRow
            Get
                Return CType(Me.Rows(index), tblUserOnSiteRow)
            End Get
        End Property
        Public Event tblUserOnSiteRowChanging As tblUserOnSiteRowChangeEventHandler
        Public Event tblUserOnSiteRowChanged As tblUserOnSiteRowChangeEventHandler
        Public Event tblUserOnSiteRowDeleting As tblUserOnSiteRowChangeEventHandler
        Public Event tblUserOnSiteRowDeleted As tblUserOnSiteRowChangeEventHandler
        Public Overloads Sub AddtblUserOnSiteRow(ByVal row As tblUserOnSiteRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindBySiteIDUsername(ByVal SiteID As String, ByVal Username As String) As tblUserOnSiteRow
            Return CType(Me.Rows.Find(New Object() {SiteID, Username}), tblUserOnSiteRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblUserOnSiteDataTable = CType(MyBase.Clone, tblUserOnSiteDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblUserOnSiteDataTable
        End Function
        Friend Sub InitVars()
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnSiteID = MyBase.Columns("SiteID")
        End Sub
        Private Sub InitClass()
            Me.columnUsername = MyBase.Columns.Add("Username", GetType(String))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSiteID, Me.columnUsername}, True))
        End Sub
        Public Function NewtblUserOnSiteRow() As tblUserOnSiteRow
            Return CType(Me.NewRow, tblUserOnSiteRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblUserOnSiteRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblUserOnSiteRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblUserOnSiteRowChanged(Me, New tblUserOnSiteRowChangeEvent(CType(e.Row, tblUserOnSiteRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblUserOnSiteRowChanging(Me, New tblUserOnSiteRowChangeEvent(CType(e.Row, tblUserOnSiteRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblUserOnSiteRowDeleted(Me, New tblUserOnSiteRowChangeEvent(CType(e.Row, tblUserOnSiteRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblUserOnSiteRowDeleting(Me, New tblUserOnSiteRowChangeEvent(CType(e.Row, tblUserOnSiteRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblUserOnSiteRow
        Inherits DataRow
        Private tabletblUserOnSite As tblUserOnSiteDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblUserOnSite = CType(Me.Table, tblUserOnSiteDataTable)
        End Sub
    End Class

    Public Class tblUserOnSiteRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblUserOnSiteRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblUserOnSiteRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblUserOnSiteRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblVCLSContactDataTable
        Public Event tblVCLSContactRowDeleted As tblVCLSContactRowChangeEventHandler
        Public Overloads Sub AddtblVCLSContactRow(ByVal row As tblVCLSContactRow)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblVCLSContactDataTable = CType(MyBase.Clone, tblVCLSContactDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblVCLSContactDataTable
        End Function
        Friend Sub InitVars()
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnContactNo = MyBase.Columns("ContactNo")
            Me.columnContactPhoto = MyBase.Columns("ContactPhoto")
            Me.columnContactPhotoVer = MyBase.Columns("ContactPhotoVer")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnActive = MyBase.Columns("Active")
        End Sub
        Private Sub InitClass()
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnContactNo = MyBase.Columns.Add("ContactNo", GetType(Integer))
            Me.columnContactPhoto = MyBase.Columns.Add("ContactPhoto", GetType(Byte()))
            Me.columnContactPhotoVer = MyBase.Columns.Add("ContactPhotoVer", GetType(Integer))
            Me.columnNote = MyBase.Columns.Add("Note", GetType(String))
            Me.columnActive = MyBase.Columns.Add("Active", GetType(Boolean))
        End Sub
        Public Function NewtblVCLSContactRow() As tblVCLSContactRow
            Return CType(Me.NewRow, tblVCLSContactRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblVCLSContactRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblVCLSContactRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblVCLSContactRowChanged(Me, New tblVCLSContactRowChangeEvent(CType(e.Row, tblVCLSContactRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblVCLSContactRowChanging(Me, New tblVCLSContactRowChangeEvent(CType(e.Row, tblVCLSContactRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblVCLSContactRowDeleted(Me, New tblVCLSContactRowChangeEvent(CType(e.Row, tblVCLSContactRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblVCLSContactRowDeleting(Me, New tblVCLSContactRowChangeEvent(CType(e.Row, tblVCLSContactRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblVCLSContactRow
        Inherits DataRow
        Private tabletblVCLSContact As tblVCLSContactDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVCLSContact = CType(Me.Table, tblVCLSContactDataTable)
        End Sub
    End Class

    Public Class tblVCLSContactRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblVCLSContactRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblVCLSContactRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblVCLSContactRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblVLANDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnVLAN As DataColumn
        Private columnLocationCode As DataColumn
        Private columnAllocatedTo As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblVLAN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property VLANColumn() As DataColumn
            Get
                Return Me.columnVLAN
            End Get
        End Property
        Public ReadOnly Property LocationCodeColumn() As DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        Public ReadOnly Property AllocatedToColumn() As DataColumn
            Get
                Return Me.columnAllocatedTo
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblVLANRow
            Get
                Return CType(Me.Rows(index), tblVLANRow)
            End Get
        End Property
        Public Event tblVLANRowChanging As tblVLANRowChangeEventHandler
        Public Event tblVLANRowChanged As tblVLANRowChangeEventHandler
        Public Event tblVLANRowDeleting As tblVLANRowChangeEventHandler
        Public Event tblVLANRowDeleted As tblVLANRowChangeEventHandler
        Public Overloads Sub AddtblVLANRow(ByVal row As tblVLANRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByLocationCodeVLAN(ByVal LocationCode As String, ByVal VLAN As String) As tblVLANRow
            Return CType(Me.Rows.Find(New Object() {LocationCode, VLAN}), tblVLANRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblVLANDataTable = CType(MyBase.Clone, tblVLANDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblVLANDataTable
        End Function
        Friend Sub InitVars()
            Me.columnVLAN = MyBase.Columns("VLAN")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnAllocatedTo = MyBase.Columns("AllocatedTo")
        End Sub
        Private Sub InitClass()
            Me.columnVLAN = MyBase.Columns.Add("VLAN", GetType(String))
            Me.columnLocationCode = MyBase.Columns.Add("LocationCode", GetType(String))
            Me.columnAllocatedTo = MyBase.Columns.Add("AllocatedTo", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnLocationCode, Me.columnVLAN}, True))
        End Sub
        Public Function NewtblVLANRow() As tblVLANRow
            Return CType(Me.NewRow, tblVLANRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblVLANRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblVLANRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblVLANRowChanged(Me, New tblVLANRowChangeEvent(CType(e.Row, tblVLANRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblVLANRowChanging(Me, New tblVLANRowChangeEvent(CType(e.Row, tblVLANRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblVLANRowDeleted(Me, New tblVLANRowChangeEvent(CType(e.Row, tblVLANRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblVLANRowDeleting(Me, New tblVLANRowChangeEvent(CType(e.Row, tblVLANRow), e.Action))
        End Sub
        Public Sub RemovetblVLANRow(ByVal row As tblVLANRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblVLANRow
        Inherits DataRow
        Private tabletblVLAN As tblVLANDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVLAN = CType(Me.Table, tblVLANDataTable)
        End Sub
        Public Property VLAN() As String
            Get
                Return CType(Me(Me.tabletblVLAN.VLANColumn), String)
            End Get
            Set
                Me(Me.tabletblVLAN.VLANColumn) = value
            End Set
        End Property
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblVLAN.LocationCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblVLAN.LocationCodeColumn) = value
            End Set
        End Property
        Public Property AllocatedTo() As String
            Get
                Return CType(Me(Me.tabletblVLAN.AllocatedToColumn), String)
            End Get
            Set
                Me(Me.tabletblVLAN.AllocatedToColumn) = value
            End Set
        End Property
    End Class

    Public Class tblVLANRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblVLANRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblVLANRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblVLANRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblVLANAllocationRow
        Inherits DataRow
        Private tabletblVLANAllocation As tblVLANAllocationDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVLANAllocation = CType(Me.Table, tblVLANAllocationDataTable)
        End Sub
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tabletblVLANAllocation.RefNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.RefNoColumn) = value
            End Set
        End Property
        Public Property VLAN() As String
            Get
                Return CType(Me(Me.tabletblVLANAllocation.VLANColumn), String)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.VLANColumn) = value
            End Set
        End Property
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblVLANAllocation.LocationCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.LocationCodeColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblVLANAllocation.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.SiteIDColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblVLANAllocation.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.ClientIDColumn) = value
            End Set
        End Property
        Public Property ClientCode() As String
            Get
                Return CType(Me(Me.tabletblVLANAllocation.ClientCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.ClientCodeColumn) = value
            End Set
        End Property
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblVLANAllocation.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.ItemIDColumn) = value
            End Set
        End Property
        Public Property ListPrice() As Decimal
            Get
                Return CType(Me(Me.tabletblVLANAllocation.ListPriceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.ListPriceColumn) = value
            End Set
        End Property
        Public Property Price() As Decimal
            Get
                Return CType(Me(Me.tabletblVLANAllocation.PriceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.PriceColumn) = value
            End Set
        End Property
        Public Property NoOfConnection() As Integer
            Get
                Return CType(Me(Me.tabletblVLANAllocation.NoOfConnectionColumn), Integer)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.NoOfConnectionColumn) = value
            End Set
        End Property
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tabletblVLANAllocation.StartDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.StartDateColumn) = value
            End Set
        End Property
        Public Property Enddate() As Date
            Get
                Return CType(Me(Me.tabletblVLANAllocation.EnddateColumn), Date)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.EnddateColumn) = value
            End Set
        End Property
        Public Property ChargeUnit() As Integer
            Get
                Return CType(Me(Me.tabletblVLANAllocation.ChargeUnitColumn), Integer)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.ChargeUnitColumn) = value
            End Set
        End Property
        Public Property ConnectionType() As Integer
            Get
                Return CType(Me(Me.tabletblVLANAllocation.ConnectionTypeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.ConnectionTypeColumn) = value
            End Set
        End Property
        Public Property Note() As String
            Get
                Return CType(Me(Me.tabletblVLANAllocation.NoteColumn), String)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.NoteColumn) = value
            End Set
        End Property
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblVLANAllocation.CreatedByColumn), String)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.CreatedByColumn) = value
            End Set
        End Property
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblVLANAllocation.DateCreatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.DateCreatedColumn) = value
            End Set
        End Property
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblVLANAllocation.UpdatedByColumn), String)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.UpdatedByColumn) = value
            End Set
        End Property
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblVLANAllocation.LastUpdatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.LastUpdatedColumn) = value
            End Set
        End Property
        Public Property ReverseProrata() As Boolean
            Get
                Return CType(Me(Me.tabletblVLANAllocation.ReverseProrataColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.ReverseProrataColumn) = value
            End Set
        End Property
        Public Property ChargePerMin() As Decimal
            Get
                Return CType(Me(Me.tabletblVLANAllocation.ChargePerMinColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.ChargePerMinColumn) = value
            End Set
        End Property
        Public Property ChargePerMB() As Decimal
            Get
                Return CType(Me(Me.tabletblVLANAllocation.ChargePerMBColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.ChargePerMBColumn) = value
            End Set
        End Property
        Public Property Complementary() As Integer
            Get
                Return CType(Me(Me.tabletblVLANAllocation.ComplementaryColumn), Integer)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.ComplementaryColumn) = value
            End Set
        End Property
        Public Property ChargeType() As Integer
            Get
                Return CType(Me(Me.tabletblVLANAllocation.ChargeTypeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.ChargeTypeColumn) = value
            End Set
        End Property
        Public Property ProrataPaid() As Boolean
            Get
                Return CType(Me(Me.tabletblVLANAllocation.ProrataPaidColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.ProrataPaidColumn) = value
            End Set
        End Property
        Public Property Terminated() As Boolean
            Get
                Return CType(Me(Me.tabletblVLANAllocation.TerminatedColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.TerminatedColumn) = value
            End Set
        End Property
        Public Property LastDateBilled() As Date
            Get
                Return CType(Me(Me.tabletblVLANAllocation.LastDateBilledColumn), Date)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.LastDateBilledColumn) = value
            End Set
        End Property
        Public Property AcceptMarkup() As Boolean
            Get
                Return CType(Me(Me.tabletblVLANAllocation.AcceptMarkupColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblVLANAllocation.AcceptMarkupColumn) = value
            End Set
        End Property
    End Class

    Public Class tblVLANAllocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblVLANAllocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblVLANAllocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblVLANAllocationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblVLANAllocation_DeletedRow
        Inherits DataRow
        Private tabletblVLANAllocation_Deleted As tblVLANAllocation_DeletedDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVLANAllocation_Deleted = CType(Me.Table, tblVLANAllocation_DeletedDataTable)
        End Sub
    End Class

    Public Class tblVLANAllocation_DeletedRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblVLANAllocation_DeletedRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblVLANAllocation_DeletedRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblVLANAllocation_DeletedRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblVirtualOfficeAllocationDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblVirtualOfficeAllocation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property RefNoColumn() As DataColumn
            Get
                Return Me.columnRefNo
            End Get
        End Property
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property ClientCodeColumn() As DataColumn
            Get
                Return Me.columnClientCode
            End Get
        End Property
        Public ReadOnly Property ItemIDColumn() As DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        Public ReadOnly Property ItemCodeColumn() As DataColumn
            Get
                Return Me.columnItemCode
            End Get
        End Property
        Public ReadOnly Property ItemTypeColumn() As DataColumn
            Get
                Return Me.columnItemType
            End Get
        End Property
        Public ReadOnly Property ListPriceColumn() As DataColumn
            Get
                Return Me.columnListPrice
            End Get
        End Property
        Public ReadOnly Property PriceColumn() As DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property StartDateColumn() As DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        Public ReadOnly Property EnddateColumn() As DataColumn
            Get
                Return Me.columnEnddate
            End Get
        End Property
        Public ReadOnly Property NoteColumn() As DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        Public ReadOnly Property CreatedByColumn() As DataColumn
            Get
                Return Me.columnCreatedBy
            End Get
        End Property
        Public ReadOnly Property DateCreatedColumn() As DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        Public ReadOnly Property UpdatedByColumn() As DataColumn
            Get
                Return Me.columnUpdatedBy
            End Get
        End Property
        Public ReadOnly Property LastUpdatedColumn() As DataColumn
            Get
                Return Me.columnLastUpdated
            End Get
        End Property
        Public ReadOnly Property LoyaltyCreditRateColumn() As DataColumn
            Get
                Return Me.columnLoyaltyCreditRate
            End Get
        End Property
        Public ReadOnly Property ChargeUnitColumn() As DataColumn
            Get
                Return Me.columnChargeUnit
            End Get
        End Property
        Public ReadOnly Property ReverseProrataColumn() As DataColumn
            Get
                Return Me.columnReverseProrata
            End Get
        End Property
        Public ReadOnly Property ProrataPaidColumn() As DataColumn
            Get
                Return Me.columnProrataPaid
            End Get
        End Property
        Public ReadOnly Property TerminatedColumn() As DataColumn
            Get
                Return Me.columnTerminated
            End Get
        End Property
        Public ReadOnly Property LastDateBilledColumn() As DataColumn
            Get
                Return Me.columnLastDateBilled
            End Get
        End Property
        Public ReadOnly Property AcceptMarkupColumn() As DataColumn
            Get
                Return Me.columnAcceptMarkup
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblVirtualOfficeAllocationRow
            Get
                Return CType(Me.Rows(index), tblVirtualOfficeAllocationRow)
            End Get
        End Property
        Public Overloads Sub AddtblVirtualOfficeAllocationRow(ByVal row As tblVirtualOfficeAllocationRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByRefNo(ByVal RefNo As Integer) As tblVirtualOfficeAllocationRow
            Return CType(Me.Rows.Find(New Object() {RefNo}), tblVirtualOfficeAllocationRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
    End Class

    Partial Public Class tblVirtualOfficeAllocationRow
        Inherits DataRow
        Private tabletblVirtualOfficeAllocation As tblVirtualOfficeAllocationDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVirtualOfficeAllocation = CType(Me.Table, tblVirtualOfficeAllocationDataTable)
        End Sub
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.RefNoColumn), Integer)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.RefNoColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.ClientIDColumn) = value
            End Set
        End Property
        Public Property ClientCode() As String
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.ClientCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.ClientCodeColumn) = value
            End Set
        End Property
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.ItemIDColumn), String)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.ItemIDColumn) = value
            End Set
        End Property
        Public Property ItemCode() As String
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.ItemCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.ItemCodeColumn) = value
            End Set
        End Property
        Public Property ItemType() As Integer
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.ItemTypeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.ItemTypeColumn) = value
            End Set
        End Property
        Public Property ListPrice() As Decimal
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.ListPriceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.ListPriceColumn) = value
            End Set
        End Property
        Public Property Price() As Decimal
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.PriceColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.PriceColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.SiteIDColumn) = value
            End Set
        End Property
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.StartDateColumn), Date)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.StartDateColumn) = value
            End Set
        End Property
        Public Property Enddate() As Date
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.EnddateColumn), Date)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.EnddateColumn) = value
            End Set
        End Property
        Public Property Note() As String
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.NoteColumn), String)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.NoteColumn) = value
            End Set
        End Property
        Public Property CreatedBy() As String
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.CreatedByColumn), String)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.CreatedByColumn) = value
            End Set
        End Property
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.DateCreatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.DateCreatedColumn) = value
            End Set
        End Property
        Public Property UpdatedBy() As String
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.UpdatedByColumn), String)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.UpdatedByColumn) = value
            End Set
        End Property
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.LastUpdatedColumn), Date)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.LastUpdatedColumn) = value
            End Set
        End Property
        Public Property LoyaltyCreditRate() As Decimal
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.LoyaltyCreditRateColumn), Decimal)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.LoyaltyCreditRateColumn) = value
            End Set
        End Property
        Public Property ChargeUnit() As Integer
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.ChargeUnitColumn), Integer)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.ChargeUnitColumn) = value
            End Set
        End Property
        Public Property ReverseProrata() As Boolean
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.ReverseProrataColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.ReverseProrataColumn) = value
            End Set
        End Property
        Public Property ProrataPaid() As Boolean
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.ProrataPaidColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.ProrataPaidColumn) = value
            End Set
        End Property
        Public Property Terminated() As Boolean
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.TerminatedColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.TerminatedColumn) = value
            End Set
        End Property
        Public Property LastDateBilled() As Date
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.LastDateBilledColumn), Date)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.LastDateBilledColumn) = value
            End Set
        End Property
        Public Property AcceptMarkup() As Boolean
            Get
                Return CType(Me(Me.tabletblVirtualOfficeAllocation.AcceptMarkupColumn), Boolean)
            End Get
            Set
                Me(Me.tabletblVirtualOfficeAllocation.AcceptMarkupColumn) = value
            End Set
        End Property
    End Class

    Public Class tblVirtualOfficeAllocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblVirtualOfficeAllocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblVirtualOfficeAllocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblVirtualOfficeAllocationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblVirtualOfficeAllocation_DeletedRow
        Inherits DataRow
        Private tabletblVirtualOfficeAllocation_Deleted As tblVirtualOfficeAllocation_DeletedDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVirtualOfficeAllocation_Deleted = CType(Me.Table, tblVirtualOfficeAllocation_DeletedDataTable)
        End Sub
    End Class

    Public Class tblVirtualOfficeAllocation_DeletedRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblVirtualOfficeAllocation_DeletedRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblVirtualOfficeAllocation_DeletedRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblVirtualOfficeAllocation_DeletedRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblVirtualOfficeClientCreationRow
        Inherits DataRow
        Private tabletblVirtualOfficeClientCreation As tblVirtualOfficeClientCreationDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVirtualOfficeClientCreation = CType(Me.Table, tblVirtualOfficeClientCreationDataTable)
        End Sub
    End Class

    Public Class tblVirtualOfficeClientCreationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblVirtualOfficeClientCreationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblVirtualOfficeClientCreationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblVirtualOfficeClientCreationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class tblVirtualOfficePackageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnItemID As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblVirtualOfficePackage"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblVirtualOfficePackageRow
            Get
                Return CType(Me.Rows(index), tblVirtualOfficePackageRow)
            End Get
        End Property
        Public Event tblVirtualOfficePackageRowChanging As tblVirtualOfficePackageRowChangeEventHandler
        Public Event tblVirtualOfficePackageRowChanged As tblVirtualOfficePackageRowChangeEventHandler
        Public Event tblVirtualOfficePackageRowDeleting As tblVirtualOfficePackageRowChangeEventHandler
        Public Event tblVirtualOfficePackageRowDeleted As tblVirtualOfficePackageRowChangeEventHandler
        Public Overloads Sub AddtblVirtualOfficePackageRow(ByVal row As tblVirtualOfficePackageRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByItemID(ByVal ItemID As String) As tblVirtualOfficePackageRow
            Return CType(Me.Rows.Find(New Object() {ItemID}), tblVirtualOfficePackageRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblVirtualOfficePackageDataTable = CType(MyBase.Clone, tblVirtualOfficePackageDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblVirtualOfficePackageDataTable
        End Function
        Friend Sub InitVars()
            Me.columnItemID = MyBase.Columns("ItemID")
        End Sub
        Private Sub InitClass()
            Me.columnItemID = MyBase.Columns.Add("ItemID", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnItemID}, True))
        End Sub
        Public Function NewtblVirtualOfficePackageRow() As tblVirtualOfficePackageRow
            Return CType(Me.NewRow, tblVirtualOfficePackageRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblVirtualOfficePackageRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblVirtualOfficePackageRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblVirtualOfficePackageRowChanged(Me, New tblVirtualOfficePackageRowChangeEvent(CType(e.Row, tblVirtualOfficePackageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblVirtualOfficePackageRowChanging(Me, New tblVirtualOfficePackageRowChangeEvent(CType(e.Row, tblVirtualOfficePackageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblVirtualOfficePackageRowDeleted(Me, New tblVirtualOfficePackageRowChangeEvent(CType(e.Row, tblVirtualOfficePackageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblVirtualOfficePackageRowDeleting(Me, New tblVirtualOfficePackageRowChangeEvent(CType(e.Row, tblVirtualOfficePackageRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblVirtualOfficePackageRow
        Inherits DataRow
        Private tabletblVirtualOfficePackage As tblVirtualOfficePackageDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVirtualOfficePackage = CType(Me.Table, tblVirtualOfficePackageDataTable)
        End Sub
    End Class

    Public Class tblVirtualOfficePackageRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblVirtualOfficePackageRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblVirtualOfficePackageRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblVirtualOfficePackageRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblVirtualOfficePackagedItemDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblVirtualOfficePackagedItem"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblVirtualOfficePackagedItemRow
            Get
                Return CType(Me.Rows(index), tblVirtualOfficePackagedItemRow)
            End Get
        End Property
    End Class

    Partial Public Class tblVirtualOfficePackagedItemRow
        Inherits DataRow
        Private tabletblVirtualOfficePackagedItem As tblVirtualOfficePackagedItemDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVirtualOfficePackagedItem = CType(Me.Table, tblVirtualOfficePackagedItemDataTable)
        End Sub
    End Class

    Public Class tblVirtualOfficePackagedItemRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblVirtualOfficePackagedItemRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblVirtualOfficePackagedItemRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblVirtualOfficePackagedItemRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblVirtualOfficeProductRow
        Inherits DataRow
        Private tabletblVirtualOfficeProduct As tblVirtualOfficeProductDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVirtualOfficeProduct = CType(Me.Table, tblVirtualOfficeProductDataTable)
        End Sub
    End Class

    Public Class tblVirtualOfficeProductRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblVirtualOfficeProductRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblVirtualOfficeProductRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblVirtualOfficeProductRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblVirtualOfficePromotionDataTable
        Public Function NewtblVirtualOfficePromotionRow() As tblVirtualOfficePromotionRow
            Return CType(Me.NewRow, tblVirtualOfficePromotionRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblVirtualOfficePromotionRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblVirtualOfficePromotionRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblVirtualOfficePromotionRowChanged(Me, New tblVirtualOfficePromotionRowChangeEvent(CType(e.Row, tblVirtualOfficePromotionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblVirtualOfficePromotionRowChanging(Me, New tblVirtualOfficePromotionRowChangeEvent(CType(e.Row, tblVirtualOfficePromotionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblVirtualOfficePromotionRowDeleted(Me, New tblVirtualOfficePromotionRowChangeEvent(CType(e.Row, tblVirtualOfficePromotionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblVirtualOfficePromotionRowDeleting(Me, New tblVirtualOfficePromotionRowChangeEvent(CType(e.Row, tblVirtualOfficePromotionRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblVirtualOfficePromotionRow
        Inherits DataRow
        Private tabletblVirtualOfficePromotion As tblVirtualOfficePromotionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVirtualOfficePromotion = CType(Me.Table, tblVirtualOfficePromotionDataTable)
        End Sub
    End Class

    Public Class tblVirtualOfficePromotionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblVirtualOfficePromotionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblVirtualOfficePromotionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblVirtualOfficePromotionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblVirtualPackageCountDataTable
        Private Sub InitClass()
            Me.columnPeriodCode = MyBase.Columns.Add("PeriodCode", GetType(String))
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnItemID = MyBase.Columns.Add("ItemID", GetType(String))
            Me.columnQty = MyBase.Columns.Add("Qty", GetType(Integer))
            Me.columnClosed = MyBase.Columns.Add("Closed", GetType(Boolean))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnPeriodCode, Me.columnClientID, Me.columnItemID}, True))
        End Sub
        Public Function NewtblVirtualPackageCountRow() As tblVirtualPackageCountRow
            Return CType(Me.NewRow, tblVirtualPackageCountRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblVirtualPackageCountRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblVirtualPackageCountRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblVirtualPackageCountRowChanged(Me, New tblVirtualPackageCountRowChangeEvent(CType(e.Row, tblVirtualPackageCountRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblVirtualPackageCountRowChanging(Me, New tblVirtualPackageCountRowChangeEvent(CType(e.Row, tblVirtualPackageCountRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblVirtualPackageCountRowDeleted(Me, New tblVirtualPackageCountRowChangeEvent(CType(e.Row, tblVirtualPackageCountRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblVirtualPackageCountRowDeleting(Me, New tblVirtualPackageCountRowChangeEvent(CType(e.Row, tblVirtualPackageCountRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblVirtualPackageCountRow
        Inherits DataRow
        Private tabletblVirtualPackageCount As tblVirtualPackageCountDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVirtualPackageCount = CType(Me.Table, tblVirtualPackageCountDataTable)
        End Sub
    End Class

    Public Class tblVirtualPackageCountRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblVirtualPackageCountRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblVirtualPackageCountRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblVirtualPackageCountRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblVirtualPackageCountFactorDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblVirtualPackageCountFactor"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblVirtualPackageCountFactorRow
            Get
                Return CType(Me.Rows(index), tblVirtualPackageCountFactorRow)
            End Get
        End Property
    End Class

    Partial Public Class tblVirtualPackageCountFactorRow
        Inherits DataRow
        Private tabletblVirtualPackageCountFactor As tblVirtualPackageCountFactorDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVirtualPackageCountFactor = CType(Me.Table, tblVirtualPackageCountFactorDataTable)
        End Sub
    End Class

    Public Class tblVirtualPackageCountFactorRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblVirtualPackageCountFactorRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblVirtualPackageCountFactorRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblVirtualPackageCountFactorRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblVirtualPrimarySiteDataTable
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblVirtualPrimarySiteRow
            Get
                Return CType(Me.Rows(index), tblVirtualPrimarySiteRow)
            End Get
        End Property
        Public Event tblVirtualPrimarySiteRowChanging As tblVirtualPrimarySiteRowChangeEventHandler
        Public Event tblVirtualPrimarySiteRowChanged As tblVirtualPrimarySiteRowChangeEventHandler
        Public Event tblVirtualPrimarySiteRowDeleting As tblVirtualPrimarySiteRowChangeEventHandler
        Public Event tblVirtualPrimarySiteRowDeleted As tblVirtualPrimarySiteRowChangeEventHandler
        Public Overloads Sub AddtblVirtualPrimarySiteRow(ByVal row As tblVirtualPrimarySiteRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByLocationCode(ByVal LocationCode As String) As tblVirtualPrimarySiteRow
            Return CType(Me.Rows.Find(New Object() {LocationCode}), tblVirtualPrimarySiteRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblVirtualPrimarySiteDataTable = CType(MyBase.Clone, tblVirtualPrimarySiteDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblVirtualPrimarySiteDataTable
        End Function
        Friend Sub InitVars()
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnSiteID = MyBase.Columns("SiteID")
        End Sub
        Private Sub InitClass()
            Me.columnLocationCode = MyBase.Columns.Add("LocationCode", GetType(String))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnLocationCode}, True))
        End Sub
        Public Function NewtblVirtualPrimarySiteRow() As tblVirtualPrimarySiteRow
            Return CType(Me.NewRow, tblVirtualPrimarySiteRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblVirtualPrimarySiteRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblVirtualPrimarySiteRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblVirtualPrimarySiteRowChanged(Me, New tblVirtualPrimarySiteRowChangeEvent(CType(e.Row, tblVirtualPrimarySiteRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblVirtualPrimarySiteRowChanging(Me, New tblVirtualPrimarySiteRowChangeEvent(CType(e.Row, tblVirtualPrimarySiteRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblVirtualPrimarySiteRowDeleted(Me, New tblVirtualPrimarySiteRowChangeEvent(CType(e.Row, tblVirtualPrimarySiteRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblVirtualPrimarySiteRowDeleting(Me, New tblVirtualPrimarySiteRowChangeEvent(CType(e.Row, tblVirtualPrimarySiteRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblVirtualPrimarySiteRow
        Inherits DataRow
        Private tabletblVirtualPrimarySite As tblVirtualPrimarySiteDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVirtualPrimarySite = CType(Me.Table, tblVirtualPrimarySiteDataTable)
        End Sub
    End Class

    Public Class tblVirtualPrimarySiteRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblVirtualPrimarySiteRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblVirtualPrimarySiteRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblVirtualPrimarySiteRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblVirtualSalesDataTable
        Public Function NewtblVirtualSalesRow() As tblVirtualSalesRow
            Return CType(Me.NewRow, tblVirtualSalesRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblVirtualSalesRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblVirtualSalesRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblVirtualSalesRowChanged(Me, New tblVirtualSalesRowChangeEvent(CType(e.Row, tblVirtualSalesRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblVirtualSalesRowChanging(Me, New tblVirtualSalesRowChangeEvent(CType(e.Row, tblVirtualSalesRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblVirtualSalesRowDeleted(Me, New tblVirtualSalesRowChangeEvent(CType(e.Row, tblVirtualSalesRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblVirtualSalesRowDeleting(Me, New tblVirtualSalesRowChangeEvent(CType(e.Row, tblVirtualSalesRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblVirtualSalesRow
        Inherits DataRow
        Private tabletblVirtualSales As tblVirtualSalesDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVirtualSales = CType(Me.Table, tblVirtualSalesDataTable)
        End Sub
    End Class

    Public Class tblVirtualSalesRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblVirtualSalesRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblVirtualSalesRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblVirtualSalesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblVirtualSalesActiveRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVirtualSalesActive = CType(Me.Table, tblVirtualSalesActiveDataTable)
        End Sub
    End Class

    Public Class tblVirtualSalesActiveRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblVirtualSalesActiveRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblVirtualSalesActiveRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblVirtualSalesActiveRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblVirtualTerminationCodeRow
        Inherits DataRow
        Private tabletblVirtualTerminationCode As tblVirtualTerminationCodeDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVirtualTerminationCode = CType(Me.Table, tblVirtualTerminationCodeDataTable)
        End Sub
    End Class

    Public Class tblVirtualTerminationCodeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblVirtualTerminationCodeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblVirtualTerminationCodeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblVirtualTerminationCodeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblWallPortDataTable
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblWallPortRow
            Get
                Return CType(Me.Rows(index), tblWallPortRow)
            End Get
        End Property
        Public Event tblWallPortRowChanging As tblWallPortRowChangeEventHandler
        Public Event tblWallPortRowChanged As tblWallPortRowChangeEventHandler
        Public Event tblWallPortRowDeleting As tblWallPortRowChangeEventHandler
        Public Event tblWallPortRowDeleted As tblWallPortRowChangeEventHandler
        Public Overloads Sub AddtblWallPortRow(ByVal row As tblWallPortRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindBySiteIDWallPortNo(ByVal SiteID As String, ByVal WallPortNo As String) As tblWallPortRow
            Return CType(Me.Rows.Find(New Object() {SiteID, WallPortNo}), tblWallPortRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblWallPortDataTable = CType(MyBase.Clone, tblWallPortDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblWallPortDataTable
        End Function
        Friend Sub InitVars()
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnSuiteNo = MyBase.Columns("SuiteNo")
            Me.columnWallPortNo = MyBase.Columns("WallPortNo")
            Me.columnDeviceName = MyBase.Columns("DeviceName")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnCreatedby = MyBase.Columns("Createdby")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnUpdatedby = MyBase.Columns("Updatedby")
        End Sub
        Private Sub InitClass()
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnSuiteNo = MyBase.Columns.Add("SuiteNo", GetType(Integer))
            Me.columnWallPortNo = MyBase.Columns.Add("WallPortNo", GetType(String))
            Me.columnDeviceName = MyBase.Columns.Add("DeviceName", GetType(String))
            Me.columnDateCreated = MyBase.Columns.Add("DateCreated", GetType(Date))
            Me.columnCreatedby = MyBase.Columns.Add("Createdby", GetType(String))
            Me.columnLastUpdated = MyBase.Columns.Add("LastUpdated", GetType(Date))
            Me.columnUpdatedby = MyBase.Columns.Add("Updatedby", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSiteID, Me.columnWallPortNo}, True))
        End Sub
        Public Function NewtblWallPortRow() As tblWallPortRow
            Return CType(Me.NewRow, tblWallPortRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblWallPortRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblWallPortRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblWallPortRowChanged(Me, New tblWallPortRowChangeEvent(CType(e.Row, tblWallPortRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblWallPortRowChanging(Me, New tblWallPortRowChangeEvent(CType(e.Row, tblWallPortRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblWallPortRowDeleted(Me, New tblWallPortRowChangeEvent(CType(e.Row, tblWallPortRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblWallPortRowDeleting(Me, New tblWallPortRowChangeEvent(CType(e.Row, tblWallPortRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblWallPortRow
        Inherits DataRow
        Private tabletblWallPort As tblWallPortDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblWallPort = CType(Me.Table, tblWallPortDataTable)
        End Sub
    End Class

    Public Class tblWallPortRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblWallPortRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblWallPortRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblWallPortRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblWirelessUserDataTable
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblWirelessUserRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblWirelessUserRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblWirelessUserRowChanged(Me, New tblWirelessUserRowChangeEvent(CType(e.Row, tblWirelessUserRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblWirelessUserRowChanging(Me, New tblWirelessUserRowChangeEvent(CType(e.Row, tblWirelessUserRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblWirelessUserRowDeleted(Me, New tblWirelessUserRowChangeEvent(CType(e.Row, tblWirelessUserRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblWirelessUserRowDeleting(Me, New tblWirelessUserRowChangeEvent(CType(e.Row, tblWirelessUserRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblWirelessUserRow
        Inherits DataRow
        Private tabletblWirelessUser As tblWirelessUserDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblWirelessUser = CType(Me.Table, tblWirelessUserDataTable)
        End Sub
    End Class

    Public Class tblWirelessUserRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblWirelessUserRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblWirelessUserRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblWirelessUserRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblWithHoldingTaxDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblWithHoldingTax"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property TaxCodeColumn() As DataColumn
            Get
                Return Me.columnTaxCode
            End Get
        End Property
        Public ReadOnly Property NameColumn() As DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property CountryCodeColumn() As DataColumn
            Get
                Return Me.columnCountryCode
            End Get
        End Property
        Public ReadOnly Property TaxLevelColumn() As DataColumn
            Get
                Return Me.columnTaxLevel
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblWithHoldingTaxRow
            Get
                Return CType(Me.Rows(index), tblWithHoldingTaxRow)
            End Get
        End Property
    End Class

    Partial Public Class tblWithHoldingTaxRow
        Inherits DataRow
        Private tabletblWithHoldingTax As tblWithHoldingTaxDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblWithHoldingTax = CType(Me.Table, tblWithHoldingTaxDataTable)
        End Sub
        Public Property TaxCode() As Integer
            Get
                Return CType(Me(Me.tabletblWithHoldingTax.TaxCodeColumn), Integer)
            End Get
            Set
                Me(Me.tabletblWithHoldingTax.TaxCodeColumn) = value
            End Set
        End Property
        Public Property Name() As String
            Get
                Return CType(Me(Me.tabletblWithHoldingTax.NameColumn), String)
            End Get
            Set
                Me(Me.tabletblWithHoldingTax.NameColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblWithHoldingTax.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tabletblWithHoldingTax.DescriptionColumn) = value
            End Set
        End Property
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblWithHoldingTax.CountryCodeColumn), String)
            End Get
            Set
                Me(Me.tabletblWithHoldingTax.CountryCodeColumn) = value
            End Set
        End Property
        Public Property TaxLevel() As Integer
            Get
                Return CType(Me(Me.tabletblWithHoldingTax.TaxLevelColumn), Integer)
            End Get
            Set
                Me(Me.tabletblWithHoldingTax.TaxLevelColumn) = value
            End Set
        End Property
    End Class

    Public Class tblWithHoldingTaxRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblWithHoldingTaxRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblWithHoldingTaxRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblWithHoldingTaxRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblWithHoldingTaxRateRow
        Inherits DataRow
        Private tabletblWithHoldingTaxRate As tblWithHoldingTaxRateDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblWithHoldingTaxRate = CType(Me.Table, tblWithHoldingTaxRateDataTable)
        End Sub
    End Class

    Public Class tblWithHoldingTaxRateRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblWithHoldingTaxRateRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblWithHoldingTaxRateRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblWithHoldingTaxRateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class view_HottdeskV2UserDataTable
        Implements Global.System.Collections.IEnumerable
        Private columnUsername As DataColumn
        Private columnPassword As DataColumn
        Private columnContactNo As DataColumn
        Private columnClientID As DataColumn
        Private columnActive As DataColumn
        Private columnSiteID As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "view_HottdeskV2User"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_HottdeskV2UserRow
            Get
                Return CType(Me.Rows(index), view_HottdeskV2UserRow)
            End Get
        End Property
        Public Event view_HottdeskV2UserRowChanging As view_HottdeskV2UserRowChangeEventHandler
        Public Event view_HottdeskV2UserRowChanged As view_HottdeskV2UserRowChangeEventHandler
        Public Event view_HottdeskV2UserRowDeleting As view_HottdeskV2UserRowChangeEventHandler
        Public Event view_HottdeskV2UserRowDeleted As view_HottdeskV2UserRowChangeEventHandler
        Public Overloads Sub Addview_HottdeskV2UserRow(ByVal row As view_HottdeskV2UserRow)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As view_HottdeskV2UserDataTable = CType(MyBase.Clone, view_HottdeskV2UserDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New view_HottdeskV2UserDataTable
        End Function
        Friend Sub InitVars()
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnContactNo = MyBase.Columns("ContactNo")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnSiteID = MyBase.Columns("SiteID")
        End Sub
        Private Sub InitClass()
            Me.columnUsername = MyBase.Columns.Add("Username", GetType(String))
            Me.columnPassword = MyBase.Columns.Add("Password", GetType(String))
            Me.columnContactNo = MyBase.Columns.Add("ContactNo", GetType(Integer))
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnActive = MyBase.Columns.Add("Active", GetType(Boolean))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
        End Sub
        Public Function Newview_HottdeskV2UserRow() As view_HottdeskV2UserRow
            Return CType(Me.NewRow, view_HottdeskV2UserRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New view_HottdeskV2UserRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_HottdeskV2UserRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_HottdeskV2UserRowChanged(Me, New view_HottdeskV2UserRowChangeEvent(CType(e.Row, view_HottdeskV2UserRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_HottdeskV2UserRowChanging(Me, New view_HottdeskV2UserRowChangeEvent(CType(e.Row, view_HottdeskV2UserRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_HottdeskV2UserRowDeleted(Me, New view_HottdeskV2UserRowChangeEvent(CType(e.Row, view_HottdeskV2UserRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_HottdeskV2UserRowDeleting(Me, New view_HottdeskV2UserRowChangeEvent(CType(e.Row, view_HottdeskV2UserRow), e.Action))
        End Sub
    End Class

    Partial Public Class view_HottdeskV2UserRow
        Inherits DataRow
        Private tableview_HottdeskV2User As view_HottdeskV2UserDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_HottdeskV2User = CType(Me.Table, view_HottdeskV2UserDataTable)
        End Sub
    End Class

    Public Class view_HottdeskV2UserRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_HottdeskV2UserRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_HottdeskV2UserRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_HottdeskV2UserRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class view_SecurityDepositDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnClientCode As DataColumn
        Private columnCompanyName As DataColumn
        Private columnClientID As DataColumn
        Private columnSiteID As DataColumn
        Private columnDepositBilled As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "view_SecurityDeposit"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_SecurityDepositRow
            Get
                Return CType(Me.Rows(index), view_SecurityDepositRow)
            End Get
        End Property
        Public Event view_SecurityDepositRowChanging As view_SecurityDepositRowChangeEventHandler
        Public Event view_SecurityDepositRowChanged As view_SecurityDepositRowChangeEventHandler
        Public Event view_SecurityDepositRowDeleting As view_SecurityDepositRowChangeEventHandler
        Public Event view_SecurityDepositRowDeleted As view_SecurityDepositRowChangeEventHandler
        Public Overloads Sub Addview_SecurityDepositRow(ByVal row As view_SecurityDepositRow)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As view_SecurityDepositDataTable = CType(MyBase.Clone, view_SecurityDepositDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New view_SecurityDepositDataTable
        End Function
        Friend Sub InitVars()
            Me.columnClientCode = MyBase.Columns("ClientCode")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnDepositBilled = MyBase.Columns("DepositBilled")
        End Sub
        Private Sub InitClass()
            Me.columnClientCode = MyBase.Columns.Add("ClientCode", GetType(String))
            Me.columnCompanyName = MyBase.Columns.Add("CompanyName", GetType(String))
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnSiteID = MyBase.Columns.Add("SiteID", GetType(String))
            Me.columnDepositBilled = MyBase.Columns.Add("DepositBilled", GetType(Decimal))
        End Sub
        Public Function Newview_SecurityDepositRow() As view_SecurityDepositRow
            Return CType(Me.NewRow, view_SecurityDepositRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New view_SecurityDepositRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_SecurityDepositRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_SecurityDepositRowChanged(Me, New view_SecurityDepositRowChangeEvent(CType(e.Row, view_SecurityDepositRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_SecurityDepositRowChanging(Me, New view_SecurityDepositRowChangeEvent(CType(e.Row, view_SecurityDepositRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_SecurityDepositRowDeleted(Me, New view_SecurityDepositRowChangeEvent(CType(e.Row, view_SecurityDepositRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_SecurityDepositRowDeleting(Me, New view_SecurityDepositRowChangeEvent(CType(e.Row, view_SecurityDepositRow), e.Action))
        End Sub
    End Class

    Partial Public Class view_SecurityDepositRow
        Inherits DataRow
        Private tableview_SecurityDeposit As view_SecurityDepositDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_SecurityDeposit = CType(Me.Table, view_SecurityDepositDataTable)
        End Sub
    End Class

    Public Class view_SecurityDepositRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_SecurityDepositRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_SecurityDepositRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_SecurityDepositRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
