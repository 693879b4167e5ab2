Partial Public Class OTIISDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblTenancy")) Is Nothing) Then
                MyBase.Tables.Add(New tblTenancyDataTable(ds.Tables("tblTenancy")))
            End If
            If (Not (ds.Tables("tblActiveSuite")) Is Nothing) Then
                MyBase.Tables.Add(New tblActiveSuiteDataTable(ds.Tables("tblActiveSuite")))
            End If
            If (Not (ds.Tables("tblActiveVLAN")) Is Nothing) Then
                MyBase.Tables.Add(New tblActiveVLANDataTable(ds.Tables("tblActiveVLAN")))
            End If
            If (Not (ds.Tables("tblAddress")) Is Nothing) Then
                MyBase.Tables.Add(New tblAddressDataTable(ds.Tables("tblAddress")))
            End If
            If (Not (ds.Tables("tblAffinityRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblAffinityRateDataTable(ds.Tables("tblAffinityRate")))
            End If
            If (Not (ds.Tables("tblBillingPeriod")) Is Nothing) Then
                MyBase.Tables.Add(New tblBillingPeriodDataTable(ds.Tables("tblBillingPeriod")))
            End If
            If (Not (ds.Tables("tblCallBillingTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New tblCallBillingTransactionDataTable(ds.Tables("tblCallBillingTransaction")))
            End If
            If (Not (ds.Tables("tblChargeType")) Is Nothing) Then
                MyBase.Tables.Add(New tblChargeTypeDataTable(ds.Tables("tblChargeType")))
            End If
            If (Not (ds.Tables("tblChargeUnit")) Is Nothing) Then
                MyBase.Tables.Add(New tblChargeUnitDataTable(ds.Tables("tblChargeUnit")))
            End If
            If (Not (ds.Tables("tblCity")) Is Nothing) Then
                MyBase.Tables.Add(New tblCityDataTable(ds.Tables("tblCity")))
            End If
            If (Not (ds.Tables("tblClientType")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientTypeDataTable(ds.Tables("tblClientType")))
            End If
            If (Not (ds.Tables("tblClosedCreditNote")) Is Nothing) Then
                MyBase.Tables.Add(New tblClosedCreditNoteDataTable(ds.Tables("tblClosedCreditNote")))
            End If
            If (Not (ds.Tables("tblClosedCreditNoteAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblClosedCreditNoteAllocationDataTable(ds.Tables("tblClosedCreditNoteAllocation")))
            End If
            If (Not (ds.Tables("tblClosedDepositBilled")) Is Nothing) Then
                MyBase.Tables.Add(New tblClosedDepositBilledDataTable(ds.Tables("tblClosedDepositBilled")))
            End If
            If (Not (ds.Tables("tblClosedDepositReceipt")) Is Nothing) Then
                MyBase.Tables.Add(New tblClosedDepositReceiptDataTable(ds.Tables("tblClosedDepositReceipt")))
            End If
            If (Not (ds.Tables("tblClosedExtensionAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblClosedExtensionAllocationDataTable(ds.Tables("tblClosedExtensionAllocation")))
            End If
            If (Not (ds.Tables("tblClosedJournal")) Is Nothing) Then
                MyBase.Tables.Add(New tblClosedJournalDataTable(ds.Tables("tblClosedJournal")))
            End If
            If (Not (ds.Tables("tblClosedJournalAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblClosedJournalAllocationDataTable(ds.Tables("tblClosedJournalAllocation")))
            End If
            If (Not (ds.Tables("tblClosedLease")) Is Nothing) Then
                MyBase.Tables.Add(New tblClosedLeaseDataTable(ds.Tables("tblClosedLease")))
            End If
            If (Not (ds.Tables("tblClosedReceipt")) Is Nothing) Then
                MyBase.Tables.Add(New tblClosedReceiptDataTable(ds.Tables("tblClosedReceipt")))
            End If
            If (Not (ds.Tables("tblClosedReceiptAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblClosedReceiptAllocationDataTable(ds.Tables("tblClosedReceiptAllocation")))
            End If
            If (Not (ds.Tables("tblCompany")) Is Nothing) Then
                MyBase.Tables.Add(New tblCompanyDataTable(ds.Tables("tblCompany")))
            End If
            If (Not (ds.Tables("tblContact")) Is Nothing) Then
                MyBase.Tables.Add(New tblContactDataTable(ds.Tables("tblContact")))
            End If
            If (Not (ds.Tables("tblCourier")) Is Nothing) Then
                MyBase.Tables.Add(New tblCourierDataTable(ds.Tables("tblCourier")))
            End If
            If (Not (ds.Tables("tblCourierPrice")) Is Nothing) Then
                MyBase.Tables.Add(New tblCourierPriceDataTable(ds.Tables("tblCourierPrice")))
            End If
            If (Not (ds.Tables("tblCourierWeight")) Is Nothing) Then
                MyBase.Tables.Add(New tblCourierWeightDataTable(ds.Tables("tblCourierWeight")))
            End If
            If (Not (ds.Tables("tblCourierZone")) Is Nothing) Then
                MyBase.Tables.Add(New tblCourierZoneDataTable(ds.Tables("tblCourierZone")))
            End If
            If (Not (ds.Tables("tblCreditCard")) Is Nothing) Then
                MyBase.Tables.Add(New tblCreditCardDataTable(ds.Tables("tblCreditCard")))
            End If
            If (Not (ds.Tables("tblCreditNote")) Is Nothing) Then
                MyBase.Tables.Add(New tblCreditNoteDataTable(ds.Tables("tblCreditNote")))
            End If
            If (Not (ds.Tables("tblCreditNoteAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblCreditNoteAllocationDataTable(ds.Tables("tblCreditNoteAllocation")))
            End If
            If (Not (ds.Tables("tblDeliveryMethod")) Is Nothing) Then
                MyBase.Tables.Add(New tblDeliveryMethodDataTable(ds.Tables("tblDeliveryMethod")))
            End If
            If (Not (ds.Tables("tblDeliveryOption")) Is Nothing) Then
                MyBase.Tables.Add(New tblDeliveryOptionDataTable(ds.Tables("tblDeliveryOption")))
            End If
            If (Not (ds.Tables("tblDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New tblDepartmentDataTable(ds.Tables("tblDepartment")))
            End If
            If (Not (ds.Tables("tblDepositBilled")) Is Nothing) Then
                MyBase.Tables.Add(New tblDepositBilledDataTable(ds.Tables("tblDepositBilled")))
            End If
            If (Not (ds.Tables("tblDepositReceipt")) Is Nothing) Then
                MyBase.Tables.Add(New tblDepositReceiptDataTable(ds.Tables("tblDepositReceipt")))
            End If
            If (Not (ds.Tables("tblDepositRefunded")) Is Nothing) Then
                MyBase.Tables.Add(New tblDepositRefundedDataTable(ds.Tables("tblDepositRefunded")))
            End If
            If (Not (ds.Tables("tblDictionary")) Is Nothing) Then
                MyBase.Tables.Add(New tblDictionaryDataTable(ds.Tables("tblDictionary")))
            End If
            If (Not (ds.Tables("tblDictionary_Activity")) Is Nothing) Then
                MyBase.Tables.Add(New tblDictionary_ActivityDataTable(ds.Tables("tblDictionary_Activity")))
            End If
            If (Not (ds.Tables("tblDictionary_Invoice")) Is Nothing) Then
                MyBase.Tables.Add(New tblDictionary_InvoiceDataTable(ds.Tables("tblDictionary_Invoice")))
            End If
            If (Not (ds.Tables("tblEnquiryImage")) Is Nothing) Then
                MyBase.Tables.Add(New tblEnquiryImageDataTable(ds.Tables("tblEnquiryImage")))
            End If
            If (Not (ds.Tables("tblEnquirySource")) Is Nothing) Then
                MyBase.Tables.Add(New tblEnquirySourceDataTable(ds.Tables("tblEnquirySource")))
            End If
            If (Not (ds.Tables("tblEnquiryStatus")) Is Nothing) Then
                MyBase.Tables.Add(New tblEnquiryStatusDataTable(ds.Tables("tblEnquiryStatus")))
            End If
            If (Not (ds.Tables("tblExchangeRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblExchangeRateDataTable(ds.Tables("tblExchangeRate")))
            End If
            If (Not (ds.Tables("tblExtensionDivert")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionDivertDataTable(ds.Tables("tblExtensionDivert")))
            End If
            If (Not (ds.Tables("tblExternalTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New tblExternalTransactionDataTable(ds.Tables("tblExternalTransaction")))
            End If
            If (Not (ds.Tables("tblFollowUpItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblFollowUpItemDataTable(ds.Tables("tblFollowUpItem")))
            End If
            If (Not (ds.Tables("tblInvoiceGroup")) Is Nothing) Then
                MyBase.Tables.Add(New tblInvoiceGroupDataTable(ds.Tables("tblInvoiceGroup")))
            End If
            If (Not (ds.Tables("tblItemMaster")) Is Nothing) Then
                MyBase.Tables.Add(New tblItemMasterDataTable(ds.Tables("tblItemMaster")))
            End If
            If (Not (ds.Tables("tblItemType")) Is Nothing) Then
                MyBase.Tables.Add(New tblItemTypeDataTable(ds.Tables("tblItemType")))
            End If
            If (Not (ds.Tables("tblJournal")) Is Nothing) Then
                MyBase.Tables.Add(New tblJournalDataTable(ds.Tables("tblJournal")))
            End If
            If (Not (ds.Tables("tblJournalAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblJournalAllocationDataTable(ds.Tables("tblJournalAllocation")))
            End If
            If (Not (ds.Tables("tblJournalType")) Is Nothing) Then
                MyBase.Tables.Add(New tblJournalTypeDataTable(ds.Tables("tblJournalType")))
            End If
            If (Not (ds.Tables("tblLease")) Is Nothing) Then
                MyBase.Tables.Add(New tblLeaseDataTable(ds.Tables("tblLease")))
            End If
            If (Not (ds.Tables("tblMenuList1")) Is Nothing) Then
                MyBase.Tables.Add(New tblMenuList1DataTable(ds.Tables("tblMenuList1")))
            End If
            If (Not (ds.Tables("tblMenuList2")) Is Nothing) Then
                MyBase.Tables.Add(New tblMenuList2DataTable(ds.Tables("tblMenuList2")))
            End If
            If (Not (ds.Tables("tblMenuList3")) Is Nothing) Then
                MyBase.Tables.Add(New tblMenuList3DataTable(ds.Tables("tblMenuList3")))
            End If
            If (Not (ds.Tables("tblNetbillingInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblNetbillingInfoDataTable(ds.Tables("tblNetbillingInfo")))
            End If
            If (Not (ds.Tables("tblPaymentType")) Is Nothing) Then
                MyBase.Tables.Add(New tblPaymentTypeDataTable(ds.Tables("tblPaymentType")))
            End If
            If (Not (ds.Tables("tblPeriodStatus")) Is Nothing) Then
                MyBase.Tables.Add(New tblPeriodStatusDataTable(ds.Tables("tblPeriodStatus")))
            End If
            If (Not (ds.Tables("tblReceipt")) Is Nothing) Then
                MyBase.Tables.Add(New tblReceiptDataTable(ds.Tables("tblReceipt")))
            End If
            If (Not (ds.Tables("tblReceiptAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblReceiptAllocationDataTable(ds.Tables("tblReceiptAllocation")))
            End If
            If (Not (ds.Tables("tblRecurringCharge")) Is Nothing) Then
                MyBase.Tables.Add(New tblRecurringChargeDataTable(ds.Tables("tblRecurringCharge")))
            End If
            If (Not (ds.Tables("tblSecurityDeposit")) Is Nothing) Then
                MyBase.Tables.Add(New tblSecurityDepositDataTable(ds.Tables("tblSecurityDeposit")))
            End If
            If (Not (ds.Tables("tblSecurityGroup")) Is Nothing) Then
                MyBase.Tables.Add(New tblSecurityGroupDataTable(ds.Tables("tblSecurityGroup")))
            End If
            If (Not (ds.Tables("tblSecurityMatrix1")) Is Nothing) Then
                MyBase.Tables.Add(New tblSecurityMatrix1DataTable(ds.Tables("tblSecurityMatrix1")))
            End If
            If (Not (ds.Tables("tblSecurityMatrix2")) Is Nothing) Then
                MyBase.Tables.Add(New tblSecurityMatrix2DataTable(ds.Tables("tblSecurityMatrix2")))
            End If
            If (Not (ds.Tables("tblSecurityMatrix3")) Is Nothing) Then
                MyBase.Tables.Add(New tblSecurityMatrix3DataTable(ds.Tables("tblSecurityMatrix3")))
            End If
            If (Not (ds.Tables("tblSiteType")) Is Nothing) Then
                MyBase.Tables.Add(New tblSiteTypeDataTable(ds.Tables("tblSiteType")))
            End If
            If (Not (ds.Tables("tblStandardCode")) Is Nothing) Then
                MyBase.Tables.Add(New tblStandardCodeDataTable(ds.Tables("tblStandardCode")))
            End If
            If (Not (ds.Tables("tblStandardDescription")) Is Nothing) Then
                MyBase.Tables.Add(New tblStandardDescriptionDataTable(ds.Tables("tblStandardDescription")))
            End If
            If (Not (ds.Tables("tblSubClient")) Is Nothing) Then
                MyBase.Tables.Add(New tblSubClientDataTable(ds.Tables("tblSubClient")))
            End If
            If (Not (ds.Tables("tblTaskRecord")) Is Nothing) Then
                MyBase.Tables.Add(New tblTaskRecordDataTable(ds.Tables("tblTaskRecord")))
            End If
            If (Not (ds.Tables("tblTaskTimerGroup")) Is Nothing) Then
                MyBase.Tables.Add(New tblTaskTimerGroupDataTable(ds.Tables("tblTaskTimerGroup")))
            End If
            If (Not (ds.Tables("tblTaskTimerOffSet")) Is Nothing) Then
                MyBase.Tables.Add(New tblTaskTimerOffSetDataTable(ds.Tables("tblTaskTimerOffSet")))
            End If
            If (Not (ds.Tables("tblTax")) Is Nothing) Then
                MyBase.Tables.Add(New tblTaxDataTable(ds.Tables("tblTax")))
            End If
            If (Not (ds.Tables("tblTaxRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblTaxRateDataTable(ds.Tables("tblTaxRate")))
            End If
            If (Not (ds.Tables("tblTypeOfBusiness")) Is Nothing) Then
                MyBase.Tables.Add(New tblTypeOfBusinessDataTable(ds.Tables("tblTypeOfBusiness")))
            End If
            If (Not (ds.Tables("tblUserOnSite")) Is Nothing) Then
                MyBase.Tables.Add(New tblUserOnSiteDataTable(ds.Tables("tblUserOnSite")))
            End If
            If (Not (ds.Tables("tblVLAN")) Is Nothing) Then
                MyBase.Tables.Add(New tblVLANDataTable(ds.Tables("tblVLAN")))
            End If
            If (Not (ds.Tables("tblWithHoldingTax")) Is Nothing) Then
                MyBase.Tables.Add(New tblWithHoldingTaxDataTable(ds.Tables("tblWithHoldingTax")))
            End If
            If (Not (ds.Tables("tblWithHoldingTaxRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblWithHoldingTaxRateDataTable(ds.Tables("tblWithHoldingTaxRate")))
            End If
            If (Not (ds.Tables("tblActivityGroup")) Is Nothing) Then
                MyBase.Tables.Add(New tblActivityGroupDataTable(ds.Tables("tblActivityGroup")))
            End If
            If (Not (ds.Tables("tblImage")) Is Nothing) Then
                MyBase.Tables.Add(New tblImageDataTable(ds.Tables("tblImage")))
            End If
            If (Not (ds.Tables("tblPaymentMethod")) Is Nothing) Then
                MyBase.Tables.Add(New tblPaymentMethodDataTable(ds.Tables("tblPaymentMethod")))
            End If
            If (Not (ds.Tables("tblCBSTeamAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblCBSTeamAllocationDataTable(ds.Tables("tblCBSTeamAllocation")))
            End If
            If (Not (ds.Tables("tblCBSTeamMaster")) Is Nothing) Then
                MyBase.Tables.Add(New tblCBSTeamMasterDataTable(ds.Tables("tblCBSTeamMaster")))
            End If
            If (Not (ds.Tables("tblCBSClient")) Is Nothing) Then
                MyBase.Tables.Add(New tblCBSClientDataTable(ds.Tables("tblCBSClient")))
            End If
            If (Not (ds.Tables("tblCBSBillCode")) Is Nothing) Then
                MyBase.Tables.Add(New tblCBSBillCodeDataTable(ds.Tables("tblCBSBillCode")))
            End If
            If (Not (ds.Tables("tblCBSVariationData")) Is Nothing) Then
                MyBase.Tables.Add(New tblCBSVariationDataDataTable(ds.Tables("tblCBSVariationData")))
            End If
            If (Not (ds.Tables("tblReportCollection")) Is Nothing) Then
                MyBase.Tables.Add(New tblReportCollectionDataTable(ds.Tables("tblReportCollection")))
            End If
            If (Not (ds.Tables("tblReportSecurityMatrix")) Is Nothing) Then
                MyBase.Tables.Add(New tblReportSecurityMatrixDataTable(ds.Tables("tblReportSecurityMatrix")))
            End If
            If (Not (ds.Tables("tblClosedExternalTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New tblClosedExternalTransactionDataTable(ds.Tables("tblClosedExternalTransaction")))
            End If
            If (Not (ds.Tables("tblClosedCallBillingTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New tblClosedCallBillingTransactionDataTable(ds.Tables("tblClosedCallBillingTransaction")))
            End If
            If (Not (ds.Tables("tblClosedRecurringCharge")) Is Nothing) Then
                MyBase.Tables.Add(New tblClosedRecurringChargeDataTable(ds.Tables("tblClosedRecurringCharge")))
            End If
            If (Not (ds.Tables("tblClosedDepositJournal")) Is Nothing) Then
                MyBase.Tables.Add(New tblClosedDepositJournalDataTable(ds.Tables("tblClosedDepositJournal")))
            End If
            If (Not (ds.Tables("tblDepositJournal")) Is Nothing) Then
                MyBase.Tables.Add(New tblDepositJournalDataTable(ds.Tables("tblDepositJournal")))
            End If
            If (Not (ds.Tables("tblAccountPeriod")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccountPeriodDataTable(ds.Tables("tblAccountPeriod")))
            End If
            If (Not (ds.Tables("tblExtensionAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionAllocationDataTable(ds.Tables("tblExtensionAllocation")))
            End If
            If (Not (ds.Tables("tblHottdeskAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblHottdeskAllocationDataTable(ds.Tables("tblHottdeskAllocation")))
            End If
            If (Not (ds.Tables("tblVLANAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblVLANAllocationDataTable(ds.Tables("tblVLANAllocation")))
            End If
            If (Not (ds.Tables("tblAvailableItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblAvailableItemDataTable(ds.Tables("tblAvailableItem")))
            End If
            If (Not (ds.Tables("tblRecurringAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblRecurringAllocationDataTable(ds.Tables("tblRecurringAllocation")))
            End If
            If (Not (ds.Tables("tblBookingWeeklyRule")) Is Nothing) Then
                MyBase.Tables.Add(New tblBookingWeeklyRuleDataTable(ds.Tables("tblBookingWeeklyRule")))
            End If
            If (Not (ds.Tables("tblBookingHolidayRule")) Is Nothing) Then
                MyBase.Tables.Add(New tblBookingHolidayRuleDataTable(ds.Tables("tblBookingHolidayRule")))
            End If
            If (Not (ds.Tables("tblObretroTeam")) Is Nothing) Then
                MyBase.Tables.Add(New tblObretroTeamDataTable(ds.Tables("tblObretroTeam")))
            End If
            If (Not (ds.Tables("tblSecretaryService")) Is Nothing) Then
                MyBase.Tables.Add(New tblSecretaryServiceDataTable(ds.Tables("tblSecretaryService")))
            End If
            If (Not (ds.Tables("tblResourceType")) Is Nothing) Then
                MyBase.Tables.Add(New tblResourceTypeDataTable(ds.Tables("tblResourceType")))
            End If
            If (Not (ds.Tables("tblBookingItemMaster")) Is Nothing) Then
                MyBase.Tables.Add(New tblBookingItemMasterDataTable(ds.Tables("tblBookingItemMaster")))
            End If
            If (Not (ds.Tables("tblPINCode")) Is Nothing) Then
                MyBase.Tables.Add(New tblPINCodeDataTable(ds.Tables("tblPINCode")))
            End If
            If (Not (ds.Tables("tblHottdeskServiceOnPackage")) Is Nothing) Then
                MyBase.Tables.Add(New tblHottdeskServiceOnPackageDataTable(ds.Tables("tblHottdeskServiceOnPackage")))
            End If
            If (Not (ds.Tables("tblLanguage")) Is Nothing) Then
                MyBase.Tables.Add(New tblLanguageDataTable(ds.Tables("tblLanguage")))
            End If
            If (Not (ds.Tables("tblEnquiryType")) Is Nothing) Then
                MyBase.Tables.Add(New tblEnquiryTypeDataTable(ds.Tables("tblEnquiryType")))
            End If
            If (Not (ds.Tables("tblProposalItemType")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposalItemTypeDataTable(ds.Tables("tblProposalItemType")))
            End If
            If (Not (ds.Tables("tblProposalItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposalItemDataTable(ds.Tables("tblProposalItem")))
            End If
            If (Not (ds.Tables("tblEnquiryBook_SuiteDeal")) Is Nothing) Then
                MyBase.Tables.Add(New tblEnquiryBook_SuiteDealDataTable(ds.Tables("tblEnquiryBook_SuiteDeal")))
            End If
            If (Not (ds.Tables("tblEnquiryBook_ValueAdd")) Is Nothing) Then
                MyBase.Tables.Add(New tblEnquiryBook_ValueAddDataTable(ds.Tables("tblEnquiryBook_ValueAdd")))
            End If
            If (Not (ds.Tables("tblEnquiryBook_SuiteSelection")) Is Nothing) Then
                MyBase.Tables.Add(New tblEnquiryBook_SuiteSelectionDataTable(ds.Tables("tblEnquiryBook_SuiteSelection")))
            End If
            If (Not (ds.Tables("tblVirtualSalesActive")) Is Nothing) Then
                MyBase.Tables.Add(New tblVirtualSalesActiveDataTable(ds.Tables("tblVirtualSalesActive")))
            End If
            If (Not (ds.Tables("tblEnquiryBook")) Is Nothing) Then
                MyBase.Tables.Add(New tblEnquiryBookDataTable(ds.Tables("tblEnquiryBook")))
            End If
            If (Not (ds.Tables("tblVirtualTerminationCode")) Is Nothing) Then
                MyBase.Tables.Add(New tblVirtualTerminationCodeDataTable(ds.Tables("tblVirtualTerminationCode")))
            End If
            If (Not (ds.Tables("tblVirtualSales")) Is Nothing) Then
                MyBase.Tables.Add(New tblVirtualSalesDataTable(ds.Tables("tblVirtualSales")))
            End If
            If (Not (ds.Tables("tblBookingItemAvailable")) Is Nothing) Then
                MyBase.Tables.Add(New tblBookingItemAvailableDataTable(ds.Tables("tblBookingItemAvailable")))
            End If
            If (Not (ds.Tables("tblComments")) Is Nothing) Then
                MyBase.Tables.Add(New tblCommentsDataTable(ds.Tables("tblComments")))
            End If
            If (Not (ds.Tables("tblCommentsVariation")) Is Nothing) Then
                MyBase.Tables.Add(New tblCommentsVariationDataTable(ds.Tables("tblCommentsVariation")))
            End If
            If (Not (ds.Tables("tblCommentsVariationSnr")) Is Nothing) Then
                MyBase.Tables.Add(New tblCommentsVariationSnrDataTable(ds.Tables("tblCommentsVariationSnr")))
            End If
            If (Not (ds.Tables("tblCommentsSnr")) Is Nothing) Then
                MyBase.Tables.Add(New tblCommentsSnrDataTable(ds.Tables("tblCommentsSnr")))
            End If
            If (Not (ds.Tables("tblExchangeRateHistory")) Is Nothing) Then
                MyBase.Tables.Add(New tblExchangeRateHistoryDataTable(ds.Tables("tblExchangeRateHistory")))
            End If
            If (Not (ds.Tables("tblCommentsOutstanding")) Is Nothing) Then
                MyBase.Tables.Add(New tblCommentsOutstandingDataTable(ds.Tables("tblCommentsOutstanding")))
            End If
            If (Not (ds.Tables("tblUser")) Is Nothing) Then
                MyBase.Tables.Add(New tblUserDataTable(ds.Tables("tblUser")))
            End If
            If (Not (ds.Tables("tblVirtualPackageCount")) Is Nothing) Then
                MyBase.Tables.Add(New tblVirtualPackageCountDataTable(ds.Tables("tblVirtualPackageCount")))
            End If
            If (Not (ds.Tables("tblVirtualOfficeAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblVirtualOfficeAllocationDataTable(ds.Tables("tblVirtualOfficeAllocation")))
            End If
            If (Not (ds.Tables("tblBookingItemSummary")) Is Nothing) Then
                MyBase.Tables.Add(New tblBookingItemSummaryDataTable(ds.Tables("tblBookingItemSummary")))
            End If
            If (Not (ds.Tables("tblClosedTaskRecord")) Is Nothing) Then
                MyBase.Tables.Add(New tblClosedTaskRecordDataTable(ds.Tables("tblClosedTaskRecord")))
            End If
            If (Not (ds.Tables("tblClientOnTravel")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientOnTravelDataTable(ds.Tables("tblClientOnTravel")))
            End If
            If (Not (ds.Tables("tblClientCreditCard")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientCreditCardDataTable(ds.Tables("tblClientCreditCard")))
            End If
            If (Not (ds.Tables("tblClientGuarantor")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientGuarantorDataTable(ds.Tables("tblClientGuarantor")))
            End If
            If (Not (ds.Tables("tblClientPrimaryContact")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientPrimaryContactDataTable(ds.Tables("tblClientPrimaryContact")))
            End If
            If (Not (ds.Tables("tblOfficeMarket")) Is Nothing) Then
                MyBase.Tables.Add(New tblOfficeMarketDataTable(ds.Tables("tblOfficeMarket")))
            End If
            If (Not (ds.Tables("tblDTManualItemMaster")) Is Nothing) Then
                MyBase.Tables.Add(New tblDTManualItemMasterDataTable(ds.Tables("tblDTManualItemMaster")))
            End If
            If (Not (ds.Tables("tblWirelessUser")) Is Nothing) Then
                MyBase.Tables.Add(New tblWirelessUserDataTable(ds.Tables("tblWirelessUser")))
            End If
            If (Not (ds.Tables("view_HottdeskV2User")) Is Nothing) Then
                MyBase.Tables.Add(New view_HottdeskV2UserDataTable(ds.Tables("view_HottdeskV2User")))
            End If
            If (Not (ds.Tables("tblDTManualItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblDTManualItemDataTable(ds.Tables("tblDTManualItem")))
            End If
            If (Not (ds.Tables("tblWallPort")) Is Nothing) Then
                MyBase.Tables.Add(New tblWallPortDataTable(ds.Tables("tblWallPort")))
            End If
            If (Not (ds.Tables("tblPersonalCredential")) Is Nothing) Then
                MyBase.Tables.Add(New tblPersonalCredentialDataTable(ds.Tables("tblPersonalCredential")))
            End If
            If (Not (ds.Tables("tblClientCredential")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientCredentialDataTable(ds.Tables("tblClientCredential")))
            End If
            If (Not (ds.Tables("tblObretroCredential")) Is Nothing) Then
                MyBase.Tables.Add(New tblObretroCredentialDataTable(ds.Tables("tblObretroCredential")))
            End If
            If (Not (ds.Tables("tblHottdeskPackage")) Is Nothing) Then
                MyBase.Tables.Add(New tblHottdeskPackageDataTable(ds.Tables("tblHottdeskPackage")))
            End If
            If (Not (ds.Tables("tblServiceItemSplitRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblServiceItemSplitRateDataTable(ds.Tables("tblServiceItemSplitRate")))
            End If
            If (Not (ds.Tables("tblHottdeskClientPackage")) Is Nothing) Then
                MyBase.Tables.Add(New tblHottdeskClientPackageDataTable(ds.Tables("tblHottdeskClientPackage")))
            End If
            If (Not (ds.Tables("tblSiteCCGateway")) Is Nothing) Then
                MyBase.Tables.Add(New tblSiteCCGatewayDataTable(ds.Tables("tblSiteCCGateway")))
            End If
            If (Not (ds.Tables("tblCountry")) Is Nothing) Then
                MyBase.Tables.Add(New tblCountryDataTable(ds.Tables("tblCountry")))
            End If
            If (Not (ds.Tables("tblLease_Deleted")) Is Nothing) Then
                MyBase.Tables.Add(New tblLease_DeletedDataTable(ds.Tables("tblLease_Deleted")))
            End If
            If (Not (ds.Tables("tblVirtualOfficeAllocation_Deleted")) Is Nothing) Then
                MyBase.Tables.Add(New tblVirtualOfficeAllocation_DeletedDataTable(ds.Tables("tblVirtualOfficeAllocation_Deleted")))
            End If
            If (Not (ds.Tables("tblRecurringAllocation_Deleted")) Is Nothing) Then
                MyBase.Tables.Add(New tblRecurringAllocation_DeletedDataTable(ds.Tables("tblRecurringAllocation_Deleted")))
            End If
            If (Not (ds.Tables("tblExtensionAllocation_Deleted")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionAllocation_DeletedDataTable(ds.Tables("tblExtensionAllocation_Deleted")))
            End If
            If (Not (ds.Tables("tblVLANAllocation_Deleted")) Is Nothing) Then
                MyBase.Tables.Add(New tblVLANAllocation_DeletedDataTable(ds.Tables("tblVLANAllocation_Deleted")))
            End If
            If (Not (ds.Tables("tblHottdeskAllocation_Deleted")) Is Nothing) Then
                MyBase.Tables.Add(New tblHottdeskAllocation_DeletedDataTable(ds.Tables("tblHottdeskAllocation_Deleted")))
            End If
            If (Not (ds.Tables("tblClientTaxNumber")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientTaxNumberDataTable(ds.Tables("tblClientTaxNumber")))
            End If
            If (Not (ds.Tables("tblSmartOfficeCount")) Is Nothing) Then
                MyBase.Tables.Add(New tblSmartOfficeCountDataTable(ds.Tables("tblSmartOfficeCount")))
            End If
            If (Not (ds.Tables("tblHottdeskClientPackageActive")) Is Nothing) Then
                MyBase.Tables.Add(New tblHottdeskClientPackageActiveDataTable(ds.Tables("tblHottdeskClientPackageActive")))
            End If
            If (Not (ds.Tables("tblSuite")) Is Nothing) Then
                MyBase.Tables.Add(New tblSuiteDataTable(ds.Tables("tblSuite")))
            End If
            If (Not (ds.Tables("tblClientInvoiceInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientInvoiceInfoDataTable(ds.Tables("tblClientInvoiceInfo")))
            End If
            If (Not (ds.Tables("tblCommentsOutstandingSnr")) Is Nothing) Then
                MyBase.Tables.Add(New tblCommentsOutstandingSnrDataTable(ds.Tables("tblCommentsOutstandingSnr")))
            End If
            If (Not (ds.Tables("tblCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New tblCurrencyDataTable(ds.Tables("tblCurrency")))
            End If
            If (Not (ds.Tables("tblClientDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientDepartmentDataTable(ds.Tables("tblClientDepartment")))
            End If
            If (Not (ds.Tables("tblBookingAfterHourRule")) Is Nothing) Then
                MyBase.Tables.Add(New tblBookingAfterHourRuleDataTable(ds.Tables("tblBookingAfterHourRule")))
            End If
            If (Not (ds.Tables("tblResource")) Is Nothing) Then
                MyBase.Tables.Add(New tblResourceDataTable(ds.Tables("tblResource")))
            End If
            If (Not (ds.Tables("tblBookingSummary")) Is Nothing) Then
                MyBase.Tables.Add(New tblBookingSummaryDataTable(ds.Tables("tblBookingSummary")))
            End If
            If (Not (ds.Tables("tblVirtualOfficePackage")) Is Nothing) Then
                MyBase.Tables.Add(New tblVirtualOfficePackageDataTable(ds.Tables("tblVirtualOfficePackage")))
            End If
            If (Not (ds.Tables("tblVirtualOfficePackagedItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblVirtualOfficePackagedItemDataTable(ds.Tables("tblVirtualOfficePackagedItem")))
            End If
            If (Not (ds.Tables("tblLocationIBSSetting")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationIBSSettingDataTable(ds.Tables("tblLocationIBSSetting")))
            End If
            If (Not (ds.Tables("tblHottdeskService")) Is Nothing) Then
                MyBase.Tables.Add(New tblHottdeskServiceDataTable(ds.Tables("tblHottdeskService")))
            End If
            If (Not (ds.Tables("tblHottdeskClientService")) Is Nothing) Then
                MyBase.Tables.Add(New tblHottdeskClientServiceDataTable(ds.Tables("tblHottdeskClientService")))
            End If
            If (Not (ds.Tables("tblClientBankAccount")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientBankAccountDataTable(ds.Tables("tblClientBankAccount")))
            End If
            If (Not (ds.Tables("tblClient")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientDataTable(ds.Tables("tblClient")))
            End If
            If (Not (ds.Tables("tblServiceTax")) Is Nothing) Then
                MyBase.Tables.Add(New tblServiceTaxDataTable(ds.Tables("tblServiceTax")))
            End If
            If (Not (ds.Tables("tblServiceTaxRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblServiceTaxRateDataTable(ds.Tables("tblServiceTaxRate")))
            End If
            If (Not (ds.Tables("tblItemPrice")) Is Nothing) Then
                MyBase.Tables.Add(New tblItemPriceDataTable(ds.Tables("tblItemPrice")))
            End If
            If (Not (ds.Tables("tblLocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationDataTable(ds.Tables("tblLocation")))
            End If
            If (Not (ds.Tables("tblInvoiceLinePreview")) Is Nothing) Then
                MyBase.Tables.Add(New tblInvoiceLinePreviewDataTable(ds.Tables("tblInvoiceLinePreview")))
            End If
            If (Not (ds.Tables("tblInvoiceLine")) Is Nothing) Then
                MyBase.Tables.Add(New tblInvoiceLineDataTable(ds.Tables("tblInvoiceLine")))
            End If
            If (Not (ds.Tables("tblInvoicePreview")) Is Nothing) Then
                MyBase.Tables.Add(New tblInvoicePreviewDataTable(ds.Tables("tblInvoicePreview")))
            End If
            If (Not (ds.Tables("tblInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New tblInvoiceDataTable(ds.Tables("tblInvoice")))
            End If
            If (Not (ds.Tables("tblHottdeskClientServiceActive")) Is Nothing) Then
                MyBase.Tables.Add(New tblHottdeskClientServiceActiveDataTable(ds.Tables("tblHottdeskClientServiceActive")))
            End If
            If (Not (ds.Tables("tblObretroTeamMessage")) Is Nothing) Then
                MyBase.Tables.Add(New tblObretroTeamMessageDataTable(ds.Tables("tblObretroTeamMessage")))
            End If
            If (Not (ds.Tables("tblVirtualOfficeProduct")) Is Nothing) Then
                MyBase.Tables.Add(New tblVirtualOfficeProductDataTable(ds.Tables("tblVirtualOfficeProduct")))
            End If
            If (Not (ds.Tables("tblHottdeskServiceAvailability")) Is Nothing) Then
                MyBase.Tables.Add(New tblHottdeskServiceAvailabilityDataTable(ds.Tables("tblHottdeskServiceAvailability")))
            End If
            If (Not (ds.Tables("tblVirtualOfficePromotion")) Is Nothing) Then
                MyBase.Tables.Add(New tblVirtualOfficePromotionDataTable(ds.Tables("tblVirtualOfficePromotion")))
            End If
            If (Not (ds.Tables("tblActiveExtension")) Is Nothing) Then
                MyBase.Tables.Add(New tblActiveExtensionDataTable(ds.Tables("tblActiveExtension")))
            End If
            If (Not (ds.Tables("tblVirtualOfficeClientCreation")) Is Nothing) Then
                MyBase.Tables.Add(New tblVirtualOfficeClientCreationDataTable(ds.Tables("tblVirtualOfficeClientCreation")))
            End If
            If (Not (ds.Tables("tblClosedTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New tblClosedTransactionDataTable(ds.Tables("tblClosedTransaction")))
            End If
            If (Not (ds.Tables("tblCurrentTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New tblCurrentTransactionDataTable(ds.Tables("tblCurrentTransaction")))
            End If
            If (Not (ds.Tables("tblExtensionPool")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionPoolDataTable(ds.Tables("tblExtensionPool")))
            End If
            If (Not (ds.Tables("tblExtension")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionDataTable(ds.Tables("tblExtension")))
            End If
            If (Not (ds.Tables("tblLocationPhoneInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationPhoneInfoDataTable(ds.Tables("tblLocationPhoneInfo")))
            End If
            If (Not (ds.Tables("tblSite")) Is Nothing) Then
                MyBase.Tables.Add(New tblSiteDataTable(ds.Tables("tblSite")))
            End If
            If (Not (ds.Tables("tblContactIDCheck")) Is Nothing) Then
                MyBase.Tables.Add(New tblContactIDCheckDataTable(ds.Tables("tblContactIDCheck")))
            End If
            If (Not (ds.Tables("tblClientPaymentContact")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientPaymentContactDataTable(ds.Tables("tblClientPaymentContact")))
            End If
            If (Not (ds.Tables("tblClientPaymentOption")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientPaymentOptionDataTable(ds.Tables("tblClientPaymentOption")))
            End If
            If (Not (ds.Tables("tblSiteEmail")) Is Nothing) Then
                MyBase.Tables.Add(New tblSiteEmailDataTable(ds.Tables("tblSiteEmail")))
            End If
            If (Not (ds.Tables("tblClientBadDebt")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientBadDebtDataTable(ds.Tables("tblClientBadDebt")))
            End If
            If (Not (ds.Tables("tblDiskUsageCustomRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblDiskUsageCustomRateDataTable(ds.Tables("tblDiskUsageCustomRate")))
            End If
            If (Not (ds.Tables("tblDiskUsageVirtualPackageComp")) Is Nothing) Then
                MyBase.Tables.Add(New tblDiskUsageVirtualPackageCompDataTable(ds.Tables("tblDiskUsageVirtualPackageComp")))
            End If
            If (Not (ds.Tables("tblDiskUsageDefaultRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblDiskUsageDefaultRateDataTable(ds.Tables("tblDiskUsageDefaultRate")))
            End If
            If (Not (ds.Tables("view_SecurityDeposit")) Is Nothing) Then
                MyBase.Tables.Add(New view_SecurityDepositDataTable(ds.Tables("view_SecurityDeposit")))
            End If
            If (Not (ds.Tables("tblGlobalClient")) Is Nothing) Then
                MyBase.Tables.Add(New tblGlobalClientDataTable(ds.Tables("tblGlobalClient")))
            End If
            If (Not (ds.Tables("tblVCLSContact")) Is Nothing) Then
                MyBase.Tables.Add(New tblVCLSContactDataTable(ds.Tables("tblVCLSContact")))
            End If
            If (Not (ds.Tables("tblPaymentGateway")) Is Nothing) Then
                MyBase.Tables.Add(New tblPaymentGatewayDataTable(ds.Tables("tblPaymentGateway")))
            End If
            If (Not (ds.Tables("tblPaymentMerchant")) Is Nothing) Then
                MyBase.Tables.Add(New tblPaymentMerchantDataTable(ds.Tables("tblPaymentMerchant")))
            End If
            If (Not (ds.Tables("tblVirtualPrimarySite")) Is Nothing) Then
                MyBase.Tables.Add(New tblVirtualPrimarySiteDataTable(ds.Tables("tblVirtualPrimarySite")))
            End If
            If (Not (ds.Tables("tblLoyaltyCreditTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New tblLoyaltyCreditTransactionDataTable(ds.Tables("tblLoyaltyCreditTransaction")))
            End If
            If (Not (ds.Tables("tblSiteSetUpFee")) Is Nothing) Then
                MyBase.Tables.Add(New tblSiteSetUpFeeDataTable(ds.Tables("tblSiteSetUpFee")))
            End If
            If (Not (ds.Tables("tblOfficePreApproval")) Is Nothing) Then
                MyBase.Tables.Add(New tblOfficePreApprovalDataTable(ds.Tables("tblOfficePreApproval")))
            End If
            If (Not (ds.Tables("tblSiteContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblSiteContentDataTable(ds.Tables("tblSiteContent")))
            End If
            If (Not (ds.Tables("tblProposedTenancyDefaultItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancyDefaultItemDataTable(ds.Tables("tblProposedTenancyDefaultItem")))
            End If
            If (Not (ds.Tables("tblVirtualPackageCountFactor")) Is Nothing) Then
                MyBase.Tables.Add(New tblVirtualPackageCountFactorDataTable(ds.Tables("tblVirtualPackageCountFactor")))
            End If
            If (Not (ds.Tables("tblTaxRegion")) Is Nothing) Then
                MyBase.Tables.Add(New tblTaxRegionDataTable(ds.Tables("tblTaxRegion")))
            End If
            If (Not (ds.Tables("tblRegionalTax")) Is Nothing) Then
                MyBase.Tables.Add(New tblRegionalTaxDataTable(ds.Tables("tblRegionalTax")))
            End If
            If (Not (ds.Tables("tblRegionalItemTax")) Is Nothing) Then
                MyBase.Tables.Add(New tblRegionalItemTaxDataTable(ds.Tables("tblRegionalItemTax")))
            End If
            If (Not (ds.Tables("tblTaxTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New tblTaxTransactionDataTable(ds.Tables("tblTaxTransaction")))
            End If
            If (Not (ds.Tables("tblClosedTaxTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New tblClosedTaxTransactionDataTable(ds.Tables("tblClosedTaxTransaction")))
            End If
            If (Not (ds.Tables("tblISOCountry")) Is Nothing) Then
                MyBase.Tables.Add(New tblISOCountryDataTable(ds.Tables("tblISOCountry")))
            End If
            If (Not (ds.Tables("tblState")) Is Nothing) Then
                MyBase.Tables.Add(New tblStateDataTable(ds.Tables("tblState")))
            End If
            If (Not (ds.Tables("tblRegionalTaxRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblRegionalTaxRateDataTable(ds.Tables("tblRegionalTaxRate")))
            End If
            If (Not (ds.Tables("tblNonPCICountry")) Is Nothing) Then
                MyBase.Tables.Add(New tblNonPCICountryDataTable(ds.Tables("tblNonPCICountry")))
            End If
            If (Not (ds.Tables("tblClientCreditCardToken")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientCreditCardTokenDataTable(ds.Tables("tblClientCreditCardToken")))
            End If
            If (Not (ds.Tables("tblProspectEnquirySource")) Is Nothing) Then
                MyBase.Tables.Add(New tblProspectEnquirySourceDataTable(ds.Tables("tblProspectEnquirySource")))
            End If
            If (Not (ds.Tables("tblProspectEnquirySourceDetail")) Is Nothing) Then
                MyBase.Tables.Add(New tblProspectEnquirySourceDetailDataTable(ds.Tables("tblProspectEnquirySourceDetail")))
            End If
            If (Not (ds.Tables("tblCreditNoteJournal")) Is Nothing) Then
                MyBase.Tables.Add(New tblCreditNoteJournalDataTable(ds.Tables("tblCreditNoteJournal")))
            End If
            If (Not (ds.Tables("tblOfficeClientSeller")) Is Nothing) Then
                MyBase.Tables.Add(New tblOfficeClientSellerDataTable(ds.Tables("tblOfficeClientSeller")))
            End If
            If (Not (ds.Tables("tblTenancyAgreementSigned")) Is Nothing) Then
                MyBase.Tables.Add(New tblTenancyAgreementSignedDataTable(ds.Tables("tblTenancyAgreementSigned")))
            End If
            If (Not (ds.Tables("tblClientWorkstationPackagesEnrollment")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientWorkstationPackagesEnrollmentDataTable(ds.Tables("tblClientWorkstationPackagesEnrollment")))
            End If
            If (Not (ds.Tables("tblClientBenefit")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientBenefitDataTable(ds.Tables("tblClientBenefit")))
            End If
            If (Not (ds.Tables("tblSpaceMeasurement")) Is Nothing) Then
                MyBase.Tables.Add(New tblSpaceMeasurementDataTable(ds.Tables("tblSpaceMeasurement")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
End Class
