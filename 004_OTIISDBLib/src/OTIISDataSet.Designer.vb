Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("OTIISDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class OTIISDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblTenancy As tblTenancyDataTable
    
    Private tabletblActiveSuite As tblActiveSuiteDataTable
    
    Private tabletblActiveVLAN As tblActiveVLANDataTable
    
    Private tabletblAddress As tblAddressDataTable
    
    Private tabletblAffinityRate As tblAffinityRateDataTable
    
    Private tabletblBillingPeriod As tblBillingPeriodDataTable
    
    Private tabletblCallBillingTransaction As tblCallBillingTransactionDataTable
    
    Private tabletblChargeType As tblChargeTypeDataTable
    
    Private tabletblChargeUnit As tblChargeUnitDataTable
    
    Private tabletblCity As tblCityDataTable
    
    Private tabletblClientType As tblClientTypeDataTable
    
    Private tabletblClosedCreditNote As tblClosedCreditNoteDataTable
    
    Private tabletblClosedCreditNoteAllocation As tblClosedCreditNoteAllocationDataTable
    
    Private tabletblClosedDepositBilled As tblClosedDepositBilledDataTable
    
    Private tabletblClosedDepositReceipt As tblClosedDepositReceiptDataTable
    
    Private tabletblClosedExtensionAllocation As tblClosedExtensionAllocationDataTable
    
    Private tabletblClosedJournal As tblClosedJournalDataTable
    
    Private tabletblClosedJournalAllocation As tblClosedJournalAllocationDataTable
    
    Private tabletblClosedLease As tblClosedLeaseDataTable
    
    Private tabletblClosedReceipt As tblClosedReceiptDataTable
    
    Private tabletblClosedReceiptAllocation As tblClosedReceiptAllocationDataTable
    
    Private tabletblCompany As tblCompanyDataTable
    
    Private tabletblContact As tblContactDataTable
    
    Private tabletblCourier As tblCourierDataTable
    
    Private tabletblCourierPrice As tblCourierPriceDataTable
    
    Private tabletblCourierWeight As tblCourierWeightDataTable
    
    Private tabletblCourierZone As tblCourierZoneDataTable
    
    Private tabletblCreditCard As tblCreditCardDataTable
    
    Private tabletblCreditNote As tblCreditNoteDataTable
    
    Private tabletblCreditNoteAllocation As tblCreditNoteAllocationDataTable
    
    Private tabletblDeliveryMethod As tblDeliveryMethodDataTable
    
    Private tabletblDeliveryOption As tblDeliveryOptionDataTable
    
    Private tabletblDepartment As tblDepartmentDataTable
    
    Private tabletblDepositBilled As tblDepositBilledDataTable
    
    Private tabletblDepositReceipt As tblDepositReceiptDataTable
    
    Private tabletblDepositRefunded As tblDepositRefundedDataTable
    
    Private tabletblDictionary As tblDictionaryDataTable
    
    Private tabletblDictionary_Activity As tblDictionary_ActivityDataTable
    
    Private tabletblDictionary_Invoice As tblDictionary_InvoiceDataTable
    
    Private tabletblEnquiryImage As tblEnquiryImageDataTable
    
    Private tabletblEnquirySource As tblEnquirySourceDataTable
    
    Private tabletblEnquiryStatus As tblEnquiryStatusDataTable
    
    Private tabletblExchangeRate As tblExchangeRateDataTable
    
    Private tabletblExtensionDivert As tblExtensionDivertDataTable
    
    Private tabletblExternalTransaction As tblExternalTransactionDataTable
    
    Private tabletblFollowUpItem As tblFollowUpItemDataTable
    
    Private tabletblInvoiceGroup As tblInvoiceGroupDataTable
    
    Private tabletblItemMaster As tblItemMasterDataTable
    
    Private tabletblItemType As tblItemTypeDataTable
    
    Private tabletblJournal As tblJournalDataTable
    
    Private tabletblJournalAllocation As tblJournalAllocationDataTable
    
    Private tabletblJournalType As tblJournalTypeDataTable
    
    Private tabletblLease As tblLeaseDataTable
    
    Private tabletblMenuList1 As tblMenuList1DataTable
    
    Private tabletblMenuList2 As tblMenuList2DataTable
    
    Private tabletblMenuList3 As tblMenuList3DataTable
    
    Private tabletblNetbillingInfo As tblNetbillingInfoDataTable
    
    Private tabletblPaymentType As tblPaymentTypeDataTable
    
    Private tabletblPeriodStatus As tblPeriodStatusDataTable
    
    Private tabletblReceipt As tblReceiptDataTable
    
    Private tabletblReceiptAllocation As tblReceiptAllocationDataTable
    
    Private tabletblRecurringCharge As tblRecurringChargeDataTable
    
    Private tabletblSecurityDeposit As tblSecurityDepositDataTable
    
    Private tabletblSecurityGroup As tblSecurityGroupDataTable
    
    Private tabletblSecurityMatrix1 As tblSecurityMatrix1DataTable
    
    Private tabletblSecurityMatrix2 As tblSecurityMatrix2DataTable
    
    Private tabletblSecurityMatrix3 As tblSecurityMatrix3DataTable
    
    Private tabletblSiteType As tblSiteTypeDataTable
    
    Private tabletblStandardCode As tblStandardCodeDataTable
    
    Private tabletblStandardDescription As tblStandardDescriptionDataTable
    
    Private tabletblSubClient As tblSubClientDataTable
    
    Private tabletblTaskRecord As tblTaskRecordDataTable
    
    Private tabletblTaskTimerGroup As tblTaskTimerGroupDataTable
    
    Private tabletblTaskTimerOffSet As tblTaskTimerOffSetDataTable
    
    Private tabletblTax As tblTaxDataTable
    
    Private tabletblTaxRate As tblTaxRateDataTable
    
    Private tabletblTypeOfBusiness As tblTypeOfBusinessDataTable
    
    Private tabletblUserOnSite As tblUserOnSiteDataTable
    
    Private tabletblVLAN As tblVLANDataTable
    
    Private tabletblWithHoldingTax As tblWithHoldingTaxDataTable
    
    Private tabletblWithHoldingTaxRate As tblWithHoldingTaxRateDataTable
    
    Private tabletblActivityGroup As tblActivityGroupDataTable
    
    Private tabletblImage As tblImageDataTable
    
    Private tabletblPaymentMethod As tblPaymentMethodDataTable
    
    Private tabletblCBSTeamAllocation As tblCBSTeamAllocationDataTable
    
    Private tabletblCBSTeamMaster As tblCBSTeamMasterDataTable
    
    Private tabletblCBSClient As tblCBSClientDataTable
    
    Private tabletblCBSBillCode As tblCBSBillCodeDataTable
    
    Private tabletblCBSVariationData As tblCBSVariationDataDataTable
    
    Private tabletblReportCollection As tblReportCollectionDataTable
    
    Private tabletblReportSecurityMatrix As tblReportSecurityMatrixDataTable
    
    Private tabletblClosedExternalTransaction As tblClosedExternalTransactionDataTable
    
    Private tabletblClosedCallBillingTransaction As tblClosedCallBillingTransactionDataTable
    
    Private tabletblClosedRecurringCharge As tblClosedRecurringChargeDataTable
    
    Private tabletblClosedDepositJournal As tblClosedDepositJournalDataTable
    
    Private tabletblDepositJournal As tblDepositJournalDataTable
    
    Private tabletblAccountPeriod As tblAccountPeriodDataTable
    
    Private tabletblExtensionAllocation As tblExtensionAllocationDataTable
    
    Private tabletblHottdeskAllocation As tblHottdeskAllocationDataTable
    
    Private tabletblVLANAllocation As tblVLANAllocationDataTable
    
    Private tabletblAvailableItem As tblAvailableItemDataTable
    
    Private tabletblRecurringAllocation As tblRecurringAllocationDataTable
    
    Private tabletblBookingWeeklyRule As tblBookingWeeklyRuleDataTable
    
    Private tabletblBookingHolidayRule As tblBookingHolidayRuleDataTable
    
    Private tabletblObretroTeam As tblObretroTeamDataTable
    
    Private tabletblSecretaryService As tblSecretaryServiceDataTable
    
    Private tabletblResourceType As tblResourceTypeDataTable
    
    Private tabletblBookingItemMaster As tblBookingItemMasterDataTable
    
    Private tabletblPINCode As tblPINCodeDataTable
    
    Private tabletblHottdeskServiceOnPackage As tblHottdeskServiceOnPackageDataTable
    
    Private tabletblLanguage As tblLanguageDataTable
    
    Private tabletblEnquiryType As tblEnquiryTypeDataTable
    
    Private tabletblProposalItemType As tblProposalItemTypeDataTable
    
    Private tabletblProposalItem As tblProposalItemDataTable
    
    Private tabletblEnquiryBook_SuiteDeal As tblEnquiryBook_SuiteDealDataTable
    
    Private tabletblEnquiryBook_ValueAdd As tblEnquiryBook_ValueAddDataTable
    
    Private tabletblEnquiryBook_SuiteSelection As tblEnquiryBook_SuiteSelectionDataTable
    
    Private tabletblVirtualSalesActive As tblVirtualSalesActiveDataTable
    
    Private tabletblEnquiryBook As tblEnquiryBookDataTable
    
    Private tabletblVirtualTerminationCode As tblVirtualTerminationCodeDataTable
    
    Private tabletblVirtualSales As tblVirtualSalesDataTable
    
    Private tabletblBookingItemAvailable As tblBookingItemAvailableDataTable
    
    Private tabletblComments As tblCommentsDataTable
    
    Private tabletblCommentsVariation As tblCommentsVariationDataTable
    
    Private tabletblCommentsVariationSnr As tblCommentsVariationSnrDataTable
    
    Private tabletblCommentsSnr As tblCommentsSnrDataTable
    
    Private tabletblExchangeRateHistory As tblExchangeRateHistoryDataTable
    
    Private tabletblCommentsOutstanding As tblCommentsOutstandingDataTable
    
    Private tabletblUser As tblUserDataTable
    
    Private tabletblVirtualPackageCount As tblVirtualPackageCountDataTable
    
    Private tabletblVirtualOfficeAllocation As tblVirtualOfficeAllocationDataTable
    
    Private tabletblBookingItemSummary As tblBookingItemSummaryDataTable
    
    Private tabletblClosedTaskRecord As tblClosedTaskRecordDataTable
    
    Private tabletblClientOnTravel As tblClientOnTravelDataTable
    
    Private tabletblClientCreditCard As tblClientCreditCardDataTable
    
    Private tabletblClientGuarantor As tblClientGuarantorDataTable
    
    Private tabletblClientPrimaryContact As tblClientPrimaryContactDataTable
    
    Private tabletblOfficeMarket As tblOfficeMarketDataTable
    
    Private tabletblDTManualItemMaster As tblDTManualItemMasterDataTable
    
    Private tabletblWirelessUser As tblWirelessUserDataTable
    
    Private tableview_HottdeskV2User As view_HottdeskV2UserDataTable
    
    Private tabletblDTManualItem As tblDTManualItemDataTable
    
    Private tabletblWallPort As tblWallPortDataTable
    
    Private tabletblPersonalCredential As tblPersonalCredentialDataTable
    
    Private tabletblClientCredential As tblClientCredentialDataTable
    
    Private tabletblObretroCredential As tblObretroCredentialDataTable
    
    Private tabletblHottdeskPackage As tblHottdeskPackageDataTable
    
    Private tabletblServiceItemSplitRate As tblServiceItemSplitRateDataTable
    
    Private tabletblHottdeskClientPackage As tblHottdeskClientPackageDataTable
    
    Private tabletblSiteCCGateway As tblSiteCCGatewayDataTable
    
    Private tabletblCountry As tblCountryDataTable
    
    Private tabletblLease_Deleted As tblLease_DeletedDataTable
    
    Private tabletblVirtualOfficeAllocation_Deleted As tblVirtualOfficeAllocation_DeletedDataTable
    
    Private tabletblRecurringAllocation_Deleted As tblRecurringAllocation_DeletedDataTable
    
    Private tabletblExtensionAllocation_Deleted As tblExtensionAllocation_DeletedDataTable
    
    Private tabletblVLANAllocation_Deleted As tblVLANAllocation_DeletedDataTable
    
    Private tabletblHottdeskAllocation_Deleted As tblHottdeskAllocation_DeletedDataTable
    
    Private tabletblClientTaxNumber As tblClientTaxNumberDataTable
    
    Private tabletblSmartOfficeCount As tblSmartOfficeCountDataTable
    
    Private tabletblHottdeskClientPackageActive As tblHottdeskClientPackageActiveDataTable
    
    Private tabletblSuite As tblSuiteDataTable
    
    Private tabletblClientInvoiceInfo As tblClientInvoiceInfoDataTable
    
    Private tabletblCommentsOutstandingSnr As tblCommentsOutstandingSnrDataTable
    
    Private tabletblCurrency As tblCurrencyDataTable
    
    Private tabletblClientDepartment As tblClientDepartmentDataTable
    
    Private tabletblBookingAfterHourRule As tblBookingAfterHourRuleDataTable
    
    Private tabletblResource As tblResourceDataTable
    
    Private tabletblBookingSummary As tblBookingSummaryDataTable
    
    Private tabletblVirtualOfficePackage As tblVirtualOfficePackageDataTable
    
    Private tabletblVirtualOfficePackagedItem As tblVirtualOfficePackagedItemDataTable
    
    Private tabletblLocationIBSSetting As tblLocationIBSSettingDataTable
    
    Private tabletblHottdeskService As tblHottdeskServiceDataTable
    
    Private tabletblHottdeskClientService As tblHottdeskClientServiceDataTable
    
    Private tabletblClientBankAccount As tblClientBankAccountDataTable
    
    Private tabletblClient As tblClientDataTable
    
    Private tabletblServiceTax As tblServiceTaxDataTable
    
    Private tabletblServiceTaxRate As tblServiceTaxRateDataTable
    
    Private tabletblItemPrice As tblItemPriceDataTable
    
    Private tabletblLocation As tblLocationDataTable
    
    Private tabletblInvoiceLinePreview As tblInvoiceLinePreviewDataTable
    
    Private tabletblInvoiceLine As tblInvoiceLineDataTable
    
    Private tabletblInvoicePreview As tblInvoicePreviewDataTable
    
    Private tabletblInvoice As tblInvoiceDataTable
    
    Private tabletblHottdeskClientServiceActive As tblHottdeskClientServiceActiveDataTable
    
    Private tabletblObretroTeamMessage As tblObretroTeamMessageDataTable
    
    Private tabletblVirtualOfficeProduct As tblVirtualOfficeProductDataTable
    
    Private tabletblHottdeskServiceAvailability As tblHottdeskServiceAvailabilityDataTable
    
    Private tabletblVirtualOfficePromotion As tblVirtualOfficePromotionDataTable
    
    Private tabletblActiveExtension As tblActiveExtensionDataTable
    
    Private tabletblVirtualOfficeClientCreation As tblVirtualOfficeClientCreationDataTable
    
    Private tabletblClosedTransaction As tblClosedTransactionDataTable
    
    Private tabletblCurrentTransaction As tblCurrentTransactionDataTable
    
    Private tabletblExtensionPool As tblExtensionPoolDataTable
    
    Private tabletblExtension As tblExtensionDataTable
    
    Private tabletblLocationPhoneInfo As tblLocationPhoneInfoDataTable
    
    Private tabletblSite As tblSiteDataTable
    
    Private tabletblContactIDCheck As tblContactIDCheckDataTable
    
    Private tabletblClientPaymentContact As tblClientPaymentContactDataTable
    
    Private tabletblClientPaymentOption As tblClientPaymentOptionDataTable
    
    Private tabletblSiteEmail As tblSiteEmailDataTable
    
    Private tabletblClientBadDebt As tblClientBadDebtDataTable
    
    Private tabletblDiskUsageCustomRate As tblDiskUsageCustomRateDataTable
    
    Private tabletblDiskUsageVirtualPackageComp As tblDiskUsageVirtualPackageCompDataTable
    
    Private tabletblDiskUsageDefaultRate As tblDiskUsageDefaultRateDataTable
    
    Private tableview_SecurityDeposit As view_SecurityDepositDataTable
    
    Private tabletblGlobalClient As tblGlobalClientDataTable
    
    Private tabletblVCLSContact As tblVCLSContactDataTable
    
    Private tabletblPaymentGateway As tblPaymentGatewayDataTable
    
    Private tabletblPaymentMerchant As tblPaymentMerchantDataTable
    
    Private tabletblVirtualPrimarySite As tblVirtualPrimarySiteDataTable
    
    Private tabletblLoyaltyCreditTransaction As tblLoyaltyCreditTransactionDataTable
    
    Private tabletblSiteSetUpFee As tblSiteSetUpFeeDataTable
    
    Private tabletblOfficePreApproval As tblOfficePreApprovalDataTable
    
    Private tabletblSiteContent As tblSiteContentDataTable
    
    Private tabletblProposedTenancyDefaultItem As tblProposedTenancyDefaultItemDataTable
    
    Private tabletblVirtualPackageCountFactor As tblVirtualPackageCountFactorDataTable
    
    Private tabletblTaxRegion As tblTaxRegionDataTable
    
    Private tabletblRegionalTax As tblRegionalTaxDataTable
    
    Private tabletblRegionalItemTax As tblRegionalItemTaxDataTable
    
    Private tabletblTaxTransaction As tblTaxTransactionDataTable
    
    Private tabletblClosedTaxTransaction As tblClosedTaxTransactionDataTable
    
    Private tabletblISOCountry As tblISOCountryDataTable
    
    Private tabletblState As tblStateDataTable
    
    Private tabletblRegionalTaxRate As tblRegionalTaxRateDataTable
    
    Private tabletblNonPCICountry As tblNonPCICountryDataTable
    
    Private tabletblClientCreditCardToken As tblClientCreditCardTokenDataTable
    
    Private tabletblProspectEnquirySource As tblProspectEnquirySourceDataTable
    
    Private tabletblProspectEnquirySourceDetail As tblProspectEnquirySourceDetailDataTable
    
    Private tabletblCreditNoteJournal As tblCreditNoteJournalDataTable
    
    Private tabletblOfficeClientSeller As tblOfficeClientSellerDataTable
    
    Private tabletblTenancyAgreementSigned As tblTenancyAgreementSignedDataTable
    
    Private tabletblClientWorkstationPackagesEnrollment As tblClientWorkstationPackagesEnrollmentDataTable
    
    Private tabletblClientBenefit As tblClientBenefitDataTable
    
    Private tabletblSpaceMeasurement As tblSpaceMeasurementDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
End Class
