Partial Public Class OTIISDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblTenancy = CType(MyBase.Tables("tblTenancy"),tblTenancyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTenancy) Is Nothing) Then
                Me.tabletblTenancy.InitVars
            End If
        End If
        Me.tabletblActiveSuite = CType(MyBase.Tables("tblActiveSuite"),tblActiveSuiteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblActiveSuite) Is Nothing) Then
                Me.tabletblActiveSuite.InitVars
            End If
        End If
        Me.tabletblActiveVLAN = CType(MyBase.Tables("tblActiveVLAN"),tblActiveVLANDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblActiveVLAN) Is Nothing) Then
                Me.tabletblActiveVLAN.InitVars
            End If
        End If
        Me.tabletblAddress = CType(MyBase.Tables("tblAddress"),tblAddressDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAddress) Is Nothing) Then
                Me.tabletblAddress.InitVars
            End If
        End If
        Me.tabletblAffinityRate = CType(MyBase.Tables("tblAffinityRate"),tblAffinityRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAffinityRate) Is Nothing) Then
                Me.tabletblAffinityRate.InitVars
            End If
        End If
        Me.tabletblBillingPeriod = CType(MyBase.Tables("tblBillingPeriod"),tblBillingPeriodDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBillingPeriod) Is Nothing) Then
                Me.tabletblBillingPeriod.InitVars
            End If
        End If
        Me.tabletblCallBillingTransaction = CType(MyBase.Tables("tblCallBillingTransaction"),tblCallBillingTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCallBillingTransaction) Is Nothing) Then
                Me.tabletblCallBillingTransaction.InitVars
            End If
        End If
        Me.tabletblChargeType = CType(MyBase.Tables("tblChargeType"),tblChargeTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblChargeType) Is Nothing) Then
                Me.tabletblChargeType.InitVars
            End If
        End If
        Me.tabletblChargeUnit = CType(MyBase.Tables("tblChargeUnit"),tblChargeUnitDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblChargeUnit) Is Nothing) Then
                Me.tabletblChargeUnit.InitVars
            End If
        End If
        Me.tabletblCity = CType(MyBase.Tables("tblCity"),tblCityDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCity) Is Nothing) Then
                Me.tabletblCity.InitVars
            End If
        End If
        Me.tabletblClientType = CType(MyBase.Tables("tblClientType"),tblClientTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientType) Is Nothing) Then
                Me.tabletblClientType.InitVars
            End If
        End If
        Me.tabletblClosedCreditNote = CType(MyBase.Tables("tblClosedCreditNote"),tblClosedCreditNoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClosedCreditNote) Is Nothing) Then
                Me.tabletblClosedCreditNote.InitVars
            End If
        End If
        Me.tabletblClosedCreditNoteAllocation = CType(MyBase.Tables("tblClosedCreditNoteAllocation"),tblClosedCreditNoteAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClosedCreditNoteAllocation) Is Nothing) Then
                Me.tabletblClosedCreditNoteAllocation.InitVars
            End If
        End If
        Me.tabletblClosedDepositBilled = CType(MyBase.Tables("tblClosedDepositBilled"),tblClosedDepositBilledDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClosedDepositBilled) Is Nothing) Then
                Me.tabletblClosedDepositBilled.InitVars
            End If
        End If
        Me.tabletblClosedDepositReceipt = CType(MyBase.Tables("tblClosedDepositReceipt"),tblClosedDepositReceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClosedDepositReceipt) Is Nothing) Then
                Me.tabletblClosedDepositReceipt.InitVars
            End If
        End If
        Me.tabletblClosedExtensionAllocation = CType(MyBase.Tables("tblClosedExtensionAllocation"),tblClosedExtensionAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClosedExtensionAllocation) Is Nothing) Then
                Me.tabletblClosedExtensionAllocation.InitVars
            End If
        End If
        Me.tabletblClosedJournal = CType(MyBase.Tables("tblClosedJournal"),tblClosedJournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClosedJournal) Is Nothing) Then
                Me.tabletblClosedJournal.InitVars
            End If
        End If
        Me.tabletblClosedJournalAllocation = CType(MyBase.Tables("tblClosedJournalAllocation"),tblClosedJournalAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClosedJournalAllocation) Is Nothing) Then
                Me.tabletblClosedJournalAllocation.InitVars
            End If
        End If
        Me.tabletblClosedLease = CType(MyBase.Tables("tblClosedLease"),tblClosedLeaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClosedLease) Is Nothing) Then
                Me.tabletblClosedLease.InitVars
            End If
        End If
        Me.tabletblClosedReceipt = CType(MyBase.Tables("tblClosedReceipt"),tblClosedReceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClosedReceipt) Is Nothing) Then
                Me.tabletblClosedReceipt.InitVars
            End If
        End If
        Me.tabletblClosedReceiptAllocation = CType(MyBase.Tables("tblClosedReceiptAllocation"),tblClosedReceiptAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClosedReceiptAllocation) Is Nothing) Then
                Me.tabletblClosedReceiptAllocation.InitVars
            End If
        End If
        Me.tabletblCompany = CType(MyBase.Tables("tblCompany"),tblCompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCompany) Is Nothing) Then
                Me.tabletblCompany.InitVars
            End If
        End If
        Me.tabletblContact = CType(MyBase.Tables("tblContact"),tblContactDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblContact) Is Nothing) Then
                Me.tabletblContact.InitVars
            End If
        End If
        Me.tabletblCourier = CType(MyBase.Tables("tblCourier"),tblCourierDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCourier) Is Nothing) Then
                Me.tabletblCourier.InitVars
            End If
        End If
        Me.tabletblCourierPrice = CType(MyBase.Tables("tblCourierPrice"),tblCourierPriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCourierPrice) Is Nothing) Then
                Me.tabletblCourierPrice.InitVars
            End If
        End If
        Me.tabletblCourierWeight = CType(MyBase.Tables("tblCourierWeight"),tblCourierWeightDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCourierWeight) Is Nothing) Then
                Me.tabletblCourierWeight.InitVars
            End If
        End If
        Me.tabletblCourierZone = CType(MyBase.Tables("tblCourierZone"),tblCourierZoneDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCourierZone) Is Nothing) Then
                Me.tabletblCourierZone.InitVars
            End If
        End If
        Me.tabletblCreditCard = CType(MyBase.Tables("tblCreditCard"),tblCreditCardDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCreditCard) Is Nothing) Then
                Me.tabletblCreditCard.InitVars
            End If
        End If
        Me.tabletblCreditNote = CType(MyBase.Tables("tblCreditNote"),tblCreditNoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCreditNote) Is Nothing) Then
                Me.tabletblCreditNote.InitVars
            End If
        End If
        Me.tabletblCreditNoteAllocation = CType(MyBase.Tables("tblCreditNoteAllocation"),tblCreditNoteAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCreditNoteAllocation) Is Nothing) Then
                Me.tabletblCreditNoteAllocation.InitVars
            End If
        End If
        Me.tabletblDeliveryMethod = CType(MyBase.Tables("tblDeliveryMethod"),tblDeliveryMethodDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDeliveryMethod) Is Nothing) Then
                Me.tabletblDeliveryMethod.InitVars
            End If
        End If
        Me.tabletblDeliveryOption = CType(MyBase.Tables("tblDeliveryOption"),tblDeliveryOptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDeliveryOption) Is Nothing) Then
                Me.tabletblDeliveryOption.InitVars
            End If
        End If
        Me.tabletblDepartment = CType(MyBase.Tables("tblDepartment"),tblDepartmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDepartment) Is Nothing) Then
                Me.tabletblDepartment.InitVars
            End If
        End If
        Me.tabletblDepositBilled = CType(MyBase.Tables("tblDepositBilled"),tblDepositBilledDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDepositBilled) Is Nothing) Then
                Me.tabletblDepositBilled.InitVars
            End If
        End If
        Me.tabletblDepositReceipt = CType(MyBase.Tables("tblDepositReceipt"),tblDepositReceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDepositReceipt) Is Nothing) Then
                Me.tabletblDepositReceipt.InitVars
            End If
        End If
        Me.tabletblDepositRefunded = CType(MyBase.Tables("tblDepositRefunded"),tblDepositRefundedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDepositRefunded) Is Nothing) Then
                Me.tabletblDepositRefunded.InitVars
            End If
        End If
        Me.tabletblDictionary = CType(MyBase.Tables("tblDictionary"),tblDictionaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDictionary) Is Nothing) Then
                Me.tabletblDictionary.InitVars
            End If
        End If
        Me.tabletblDictionary_Activity = CType(MyBase.Tables("tblDictionary_Activity"),tblDictionary_ActivityDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDictionary_Activity) Is Nothing) Then
                Me.tabletblDictionary_Activity.InitVars
            End If
        End If
        Me.tabletblDictionary_Invoice = CType(MyBase.Tables("tblDictionary_Invoice"),tblDictionary_InvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDictionary_Invoice) Is Nothing) Then
                Me.tabletblDictionary_Invoice.InitVars
            End If
        End If
        Me.tabletblEnquiryImage = CType(MyBase.Tables("tblEnquiryImage"),tblEnquiryImageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEnquiryImage) Is Nothing) Then
                Me.tabletblEnquiryImage.InitVars
            End If
        End If
        Me.tabletblEnquirySource = CType(MyBase.Tables("tblEnquirySource"),tblEnquirySourceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEnquirySource) Is Nothing) Then
                Me.tabletblEnquirySource.InitVars
            End If
        End If
        Me.tabletblEnquiryStatus = CType(MyBase.Tables("tblEnquiryStatus"),tblEnquiryStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEnquiryStatus) Is Nothing) Then
                Me.tabletblEnquiryStatus.InitVars
            End If
        End If
        Me.tabletblExchangeRate = CType(MyBase.Tables("tblExchangeRate"),tblExchangeRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExchangeRate) Is Nothing) Then
                Me.tabletblExchangeRate.InitVars
            End If
        End If
        Me.tabletblExtensionDivert = CType(MyBase.Tables("tblExtensionDivert"),tblExtensionDivertDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionDivert) Is Nothing) Then
                Me.tabletblExtensionDivert.InitVars
            End If
        End If
        Me.tabletblExternalTransaction = CType(MyBase.Tables("tblExternalTransaction"),tblExternalTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExternalTransaction) Is Nothing) Then
                Me.tabletblExternalTransaction.InitVars
            End If
        End If
        Me.tabletblFollowUpItem = CType(MyBase.Tables("tblFollowUpItem"),tblFollowUpItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblFollowUpItem) Is Nothing) Then
                Me.tabletblFollowUpItem.InitVars
            End If
        End If
        Me.tabletblInvoiceGroup = CType(MyBase.Tables("tblInvoiceGroup"),tblInvoiceGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblInvoiceGroup) Is Nothing) Then
                Me.tabletblInvoiceGroup.InitVars
            End If
        End If
        Me.tabletblItemMaster = CType(MyBase.Tables("tblItemMaster"),tblItemMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblItemMaster) Is Nothing) Then
                Me.tabletblItemMaster.InitVars
            End If
        End If
        Me.tabletblItemType = CType(MyBase.Tables("tblItemType"),tblItemTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblItemType) Is Nothing) Then
                Me.tabletblItemType.InitVars
            End If
        End If
        Me.tabletblJournal = CType(MyBase.Tables("tblJournal"),tblJournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblJournal) Is Nothing) Then
                Me.tabletblJournal.InitVars
            End If
        End If
        Me.tabletblJournalAllocation = CType(MyBase.Tables("tblJournalAllocation"),tblJournalAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblJournalAllocation) Is Nothing) Then
                Me.tabletblJournalAllocation.InitVars
            End If
        End If
        Me.tabletblJournalType = CType(MyBase.Tables("tblJournalType"),tblJournalTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblJournalType) Is Nothing) Then
                Me.tabletblJournalType.InitVars
            End If
        End If
        Me.tabletblLease = CType(MyBase.Tables("tblLease"),tblLeaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLease) Is Nothing) Then
                Me.tabletblLease.InitVars
            End If
        End If
        Me.tabletblMenuList1 = CType(MyBase.Tables("tblMenuList1"),tblMenuList1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMenuList1) Is Nothing) Then
                Me.tabletblMenuList1.InitVars
            End If
        End If
        Me.tabletblMenuList2 = CType(MyBase.Tables("tblMenuList2"),tblMenuList2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMenuList2) Is Nothing) Then
                Me.tabletblMenuList2.InitVars
            End If
        End If
        Me.tabletblMenuList3 = CType(MyBase.Tables("tblMenuList3"),tblMenuList3DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMenuList3) Is Nothing) Then
                Me.tabletblMenuList3.InitVars
            End If
        End If
        Me.tabletblNetbillingInfo = CType(MyBase.Tables("tblNetbillingInfo"),tblNetbillingInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNetbillingInfo) Is Nothing) Then
                Me.tabletblNetbillingInfo.InitVars
            End If
        End If
        Me.tabletblPaymentType = CType(MyBase.Tables("tblPaymentType"),tblPaymentTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPaymentType) Is Nothing) Then
                Me.tabletblPaymentType.InitVars
            End If
        End If
        Me.tabletblPeriodStatus = CType(MyBase.Tables("tblPeriodStatus"),tblPeriodStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPeriodStatus) Is Nothing) Then
                Me.tabletblPeriodStatus.InitVars
            End If
        End If
        Me.tabletblReceipt = CType(MyBase.Tables("tblReceipt"),tblReceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblReceipt) Is Nothing) Then
                Me.tabletblReceipt.InitVars
            End If
        End If
        Me.tabletblReceiptAllocation = CType(MyBase.Tables("tblReceiptAllocation"),tblReceiptAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblReceiptAllocation) Is Nothing) Then
                Me.tabletblReceiptAllocation.InitVars
            End If
        End If
        Me.tabletblRecurringCharge = CType(MyBase.Tables("tblRecurringCharge"),tblRecurringChargeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblRecurringCharge) Is Nothing) Then
                Me.tabletblRecurringCharge.InitVars
            End If
        End If
        Me.tabletblSecurityDeposit = CType(MyBase.Tables("tblSecurityDeposit"),tblSecurityDepositDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSecurityDeposit) Is Nothing) Then
                Me.tabletblSecurityDeposit.InitVars
            End If
        End If
        Me.tabletblSecurityGroup = CType(MyBase.Tables("tblSecurityGroup"),tblSecurityGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSecurityGroup) Is Nothing) Then
                Me.tabletblSecurityGroup.InitVars
            End If
        End If
        Me.tabletblSecurityMatrix1 = CType(MyBase.Tables("tblSecurityMatrix1"),tblSecurityMatrix1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSecurityMatrix1) Is Nothing) Then
                Me.tabletblSecurityMatrix1.InitVars
            End If
        End If
        Me.tabletblSecurityMatrix2 = CType(MyBase.Tables("tblSecurityMatrix2"),tblSecurityMatrix2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSecurityMatrix2) Is Nothing) Then
                Me.tabletblSecurityMatrix2.InitVars
            End If
        End If
        Me.tabletblSecurityMatrix3 = CType(MyBase.Tables("tblSecurityMatrix3"),tblSecurityMatrix3DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSecurityMatrix3) Is Nothing) Then
                Me.tabletblSecurityMatrix3.InitVars
            End If
        End If
        Me.tabletblSiteType = CType(MyBase.Tables("tblSiteType"),tblSiteTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSiteType) Is Nothing) Then
                Me.tabletblSiteType.InitVars
            End If
        End If
        Me.tabletblStandardCode = CType(MyBase.Tables("tblStandardCode"),tblStandardCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblStandardCode) Is Nothing) Then
                Me.tabletblStandardCode.InitVars
            End If
        End If
        Me.tabletblStandardDescription = CType(MyBase.Tables("tblStandardDescription"),tblStandardDescriptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblStandardDescription) Is Nothing) Then
                Me.tabletblStandardDescription.InitVars
            End If
        End If
        Me.tabletblSubClient = CType(MyBase.Tables("tblSubClient"),tblSubClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSubClient) Is Nothing) Then
                Me.tabletblSubClient.InitVars
            End If
        End If
        Me.tabletblTaskRecord = CType(MyBase.Tables("tblTaskRecord"),tblTaskRecordDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTaskRecord) Is Nothing) Then
                Me.tabletblTaskRecord.InitVars
            End If
        End If
        Me.tabletblTaskTimerGroup = CType(MyBase.Tables("tblTaskTimerGroup"),tblTaskTimerGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTaskTimerGroup) Is Nothing) Then
                Me.tabletblTaskTimerGroup.InitVars
            End If
        End If
        Me.tabletblTaskTimerOffSet = CType(MyBase.Tables("tblTaskTimerOffSet"),tblTaskTimerOffSetDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTaskTimerOffSet) Is Nothing) Then
                Me.tabletblTaskTimerOffSet.InitVars
            End If
        End If
        Me.tabletblTax = CType(MyBase.Tables("tblTax"),tblTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTax) Is Nothing) Then
                Me.tabletblTax.InitVars
            End If
        End If
        Me.tabletblTaxRate = CType(MyBase.Tables("tblTaxRate"),tblTaxRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTaxRate) Is Nothing) Then
                Me.tabletblTaxRate.InitVars
            End If
        End If
        Me.tabletblTypeOfBusiness = CType(MyBase.Tables("tblTypeOfBusiness"),tblTypeOfBusinessDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTypeOfBusiness) Is Nothing) Then
                Me.tabletblTypeOfBusiness.InitVars
            End If
        End If
        Me.tabletblUserOnSite = CType(MyBase.Tables("tblUserOnSite"),tblUserOnSiteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblUserOnSite) Is Nothing) Then
                Me.tabletblUserOnSite.InitVars
            End If
        End If
        Me.tabletblVLAN = CType(MyBase.Tables("tblVLAN"),tblVLANDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVLAN) Is Nothing) Then
                Me.tabletblVLAN.InitVars
            End If
        End If
        Me.tabletblWithHoldingTax = CType(MyBase.Tables("tblWithHoldingTax"),tblWithHoldingTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWithHoldingTax) Is Nothing) Then
                Me.tabletblWithHoldingTax.InitVars
            End If
        End If
        Me.tabletblWithHoldingTaxRate = CType(MyBase.Tables("tblWithHoldingTaxRate"),tblWithHoldingTaxRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWithHoldingTaxRate) Is Nothing) Then
                Me.tabletblWithHoldingTaxRate.InitVars
            End If
        End If
        Me.tabletblActivityGroup = CType(MyBase.Tables("tblActivityGroup"),tblActivityGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblActivityGroup) Is Nothing) Then
                Me.tabletblActivityGroup.InitVars
            End If
        End If
        Me.tabletblImage = CType(MyBase.Tables("tblImage"),tblImageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblImage) Is Nothing) Then
                Me.tabletblImage.InitVars
            End If
        End If
        Me.tabletblPaymentMethod = CType(MyBase.Tables("tblPaymentMethod"),tblPaymentMethodDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPaymentMethod) Is Nothing) Then
                Me.tabletblPaymentMethod.InitVars
            End If
        End If
        Me.tabletblCBSTeamAllocation = CType(MyBase.Tables("tblCBSTeamAllocation"),tblCBSTeamAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCBSTeamAllocation) Is Nothing) Then
                Me.tabletblCBSTeamAllocation.InitVars
            End If
        End If
        Me.tabletblCBSTeamMaster = CType(MyBase.Tables("tblCBSTeamMaster"),tblCBSTeamMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCBSTeamMaster) Is Nothing) Then
                Me.tabletblCBSTeamMaster.InitVars
            End If
        End If
        Me.tabletblCBSClient = CType(MyBase.Tables("tblCBSClient"),tblCBSClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCBSClient) Is Nothing) Then
                Me.tabletblCBSClient.InitVars
            End If
        End If
        Me.tabletblCBSBillCode = CType(MyBase.Tables("tblCBSBillCode"),tblCBSBillCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCBSBillCode) Is Nothing) Then
                Me.tabletblCBSBillCode.InitVars
            End If
        End If
        Me.tabletblCBSVariationData = CType(MyBase.Tables("tblCBSVariationData"),tblCBSVariationDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCBSVariationData) Is Nothing) Then
                Me.tabletblCBSVariationData.InitVars
            End If
        End If
        Me.tabletblReportCollection = CType(MyBase.Tables("tblReportCollection"),tblReportCollectionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblReportCollection) Is Nothing) Then
                Me.tabletblReportCollection.InitVars
            End If
        End If
        Me.tabletblReportSecurityMatrix = CType(MyBase.Tables("tblReportSecurityMatrix"),tblReportSecurityMatrixDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblReportSecurityMatrix) Is Nothing) Then
                Me.tabletblReportSecurityMatrix.InitVars
            End If
        End If
        Me.tabletblClosedExternalTransaction = CType(MyBase.Tables("tblClosedExternalTransaction"),tblClosedExternalTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClosedExternalTransaction) Is Nothing) Then
                Me.tabletblClosedExternalTransaction.InitVars
            End If
        End If
        Me.tabletblClosedCallBillingTransaction = CType(MyBase.Tables("tblClosedCallBillingTransaction"),tblClosedCallBillingTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClosedCallBillingTransaction) Is Nothing) Then
                Me.tabletblClosedCallBillingTransaction.InitVars
            End If
        End If
        Me.tabletblClosedRecurringCharge = CType(MyBase.Tables("tblClosedRecurringCharge"),tblClosedRecurringChargeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClosedRecurringCharge) Is Nothing) Then
                Me.tabletblClosedRecurringCharge.InitVars
            End If
        End If
        Me.tabletblClosedDepositJournal = CType(MyBase.Tables("tblClosedDepositJournal"),tblClosedDepositJournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClosedDepositJournal) Is Nothing) Then
                Me.tabletblClosedDepositJournal.InitVars
            End If
        End If
        Me.tabletblDepositJournal = CType(MyBase.Tables("tblDepositJournal"),tblDepositJournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDepositJournal) Is Nothing) Then
                Me.tabletblDepositJournal.InitVars
            End If
        End If
        Me.tabletblAccountPeriod = CType(MyBase.Tables("tblAccountPeriod"),tblAccountPeriodDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAccountPeriod) Is Nothing) Then
                Me.tabletblAccountPeriod.InitVars
            End If
        End If
        Me.tabletblExtensionAllocation = CType(MyBase.Tables("tblExtensionAllocation"),tblExtensionAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionAllocation) Is Nothing) Then
                Me.tabletblExtensionAllocation.InitVars
            End If
        End If
        Me.tabletblHottdeskAllocation = CType(MyBase.Tables("tblHottdeskAllocation"),tblHottdeskAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHottdeskAllocation) Is Nothing) Then
                Me.tabletblHottdeskAllocation.InitVars
            End If
        End If
        Me.tabletblVLANAllocation = CType(MyBase.Tables("tblVLANAllocation"),tblVLANAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVLANAllocation) Is Nothing) Then
                Me.tabletblVLANAllocation.InitVars
            End If
        End If
        Me.tabletblAvailableItem = CType(MyBase.Tables("tblAvailableItem"),tblAvailableItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAvailableItem) Is Nothing) Then
                Me.tabletblAvailableItem.InitVars
            End If
        End If
        Me.tabletblRecurringAllocation = CType(MyBase.Tables("tblRecurringAllocation"),tblRecurringAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblRecurringAllocation) Is Nothing) Then
                Me.tabletblRecurringAllocation.InitVars
            End If
        End If
        Me.tabletblBookingWeeklyRule = CType(MyBase.Tables("tblBookingWeeklyRule"),tblBookingWeeklyRuleDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBookingWeeklyRule) Is Nothing) Then
                Me.tabletblBookingWeeklyRule.InitVars
            End If
        End If
        Me.tabletblBookingHolidayRule = CType(MyBase.Tables("tblBookingHolidayRule"),tblBookingHolidayRuleDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBookingHolidayRule) Is Nothing) Then
                Me.tabletblBookingHolidayRule.InitVars
            End If
        End If
        Me.tabletblObretroTeam = CType(MyBase.Tables("tblObretroTeam"),tblObretroTeamDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblObretroTeam) Is Nothing) Then
                Me.tabletblObretroTeam.InitVars
            End If
        End If
        Me.tabletblSecretaryService = CType(MyBase.Tables("tblSecretaryService"),tblSecretaryServiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSecretaryService) Is Nothing) Then
                Me.tabletblSecretaryService.InitVars
            End If
        End If
        Me.tabletblResourceType = CType(MyBase.Tables("tblResourceType"),tblResourceTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblResourceType) Is Nothing) Then
                Me.tabletblResourceType.InitVars
            End If
        End If
        Me.tabletblBookingItemMaster = CType(MyBase.Tables("tblBookingItemMaster"),tblBookingItemMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBookingItemMaster) Is Nothing) Then
                Me.tabletblBookingItemMaster.InitVars
            End If
        End If
        Me.tabletblPINCode = CType(MyBase.Tables("tblPINCode"),tblPINCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPINCode) Is Nothing) Then
                Me.tabletblPINCode.InitVars
            End If
        End If
        Me.tabletblHottdeskServiceOnPackage = CType(MyBase.Tables("tblHottdeskServiceOnPackage"),tblHottdeskServiceOnPackageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHottdeskServiceOnPackage) Is Nothing) Then
                Me.tabletblHottdeskServiceOnPackage.InitVars
            End If
        End If
        Me.tabletblLanguage = CType(MyBase.Tables("tblLanguage"),tblLanguageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLanguage) Is Nothing) Then
                Me.tabletblLanguage.InitVars
            End If
        End If
        Me.tabletblEnquiryType = CType(MyBase.Tables("tblEnquiryType"),tblEnquiryTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEnquiryType) Is Nothing) Then
                Me.tabletblEnquiryType.InitVars
            End If
        End If
        Me.tabletblProposalItemType = CType(MyBase.Tables("tblProposalItemType"),tblProposalItemTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProposalItemType) Is Nothing) Then
                Me.tabletblProposalItemType.InitVars
            End If
        End If
        Me.tabletblProposalItem = CType(MyBase.Tables("tblProposalItem"),tblProposalItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProposalItem) Is Nothing) Then
                Me.tabletblProposalItem.InitVars
            End If
        End If
        Me.tabletblEnquiryBook_SuiteDeal = CType(MyBase.Tables("tblEnquiryBook_SuiteDeal"),tblEnquiryBook_SuiteDealDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEnquiryBook_SuiteDeal) Is Nothing) Then
                Me.tabletblEnquiryBook_SuiteDeal.InitVars
            End If
        End If
        Me.tabletblEnquiryBook_ValueAdd = CType(MyBase.Tables("tblEnquiryBook_ValueAdd"),tblEnquiryBook_ValueAddDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEnquiryBook_ValueAdd) Is Nothing) Then
                Me.tabletblEnquiryBook_ValueAdd.InitVars
            End If
        End If
        Me.tabletblEnquiryBook_SuiteSelection = CType(MyBase.Tables("tblEnquiryBook_SuiteSelection"),tblEnquiryBook_SuiteSelectionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEnquiryBook_SuiteSelection) Is Nothing) Then
                Me.tabletblEnquiryBook_SuiteSelection.InitVars
            End If
        End If
        Me.tabletblVirtualSalesActive = CType(MyBase.Tables("tblVirtualSalesActive"),tblVirtualSalesActiveDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVirtualSalesActive) Is Nothing) Then
                Me.tabletblVirtualSalesActive.InitVars
            End If
        End If
        Me.tabletblEnquiryBook = CType(MyBase.Tables("tblEnquiryBook"),tblEnquiryBookDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEnquiryBook) Is Nothing) Then
                Me.tabletblEnquiryBook.InitVars
            End If
        End If
        Me.tabletblVirtualTerminationCode = CType(MyBase.Tables("tblVirtualTerminationCode"),tblVirtualTerminationCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVirtualTerminationCode) Is Nothing) Then
                Me.tabletblVirtualTerminationCode.InitVars
            End If
        End If
        Me.tabletblVirtualSales = CType(MyBase.Tables("tblVirtualSales"),tblVirtualSalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVirtualSales) Is Nothing) Then
                Me.tabletblVirtualSales.InitVars
            End If
        End If
        Me.tabletblBookingItemAvailable = CType(MyBase.Tables("tblBookingItemAvailable"),tblBookingItemAvailableDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBookingItemAvailable) Is Nothing) Then
                Me.tabletblBookingItemAvailable.InitVars
            End If
        End If
        Me.tabletblComments = CType(MyBase.Tables("tblComments"),tblCommentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblComments) Is Nothing) Then
                Me.tabletblComments.InitVars
            End If
        End If
        Me.tabletblCommentsVariation = CType(MyBase.Tables("tblCommentsVariation"),tblCommentsVariationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCommentsVariation) Is Nothing) Then
                Me.tabletblCommentsVariation.InitVars
            End If
        End If
        Me.tabletblCommentsVariationSnr = CType(MyBase.Tables("tblCommentsVariationSnr"),tblCommentsVariationSnrDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCommentsVariationSnr) Is Nothing) Then
                Me.tabletblCommentsVariationSnr.InitVars
            End If
        End If
        Me.tabletblCommentsSnr = CType(MyBase.Tables("tblCommentsSnr"),tblCommentsSnrDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCommentsSnr) Is Nothing) Then
                Me.tabletblCommentsSnr.InitVars
            End If
        End If
        Me.tabletblExchangeRateHistory = CType(MyBase.Tables("tblExchangeRateHistory"),tblExchangeRateHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExchangeRateHistory) Is Nothing) Then
                Me.tabletblExchangeRateHistory.InitVars
            End If
        End If
        Me.tabletblCommentsOutstanding = CType(MyBase.Tables("tblCommentsOutstanding"),tblCommentsOutstandingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCommentsOutstanding) Is Nothing) Then
                Me.tabletblCommentsOutstanding.InitVars
            End If
        End If
        Me.tabletblUser = CType(MyBase.Tables("tblUser"),tblUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblUser) Is Nothing) Then
                Me.tabletblUser.InitVars
            End If
        End If
        Me.tabletblVirtualPackageCount = CType(MyBase.Tables("tblVirtualPackageCount"),tblVirtualPackageCountDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVirtualPackageCount) Is Nothing) Then
                Me.tabletblVirtualPackageCount.InitVars
            End If
        End If
        Me.tabletblVirtualOfficeAllocation = CType(MyBase.Tables("tblVirtualOfficeAllocation"),tblVirtualOfficeAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVirtualOfficeAllocation) Is Nothing) Then
                Me.tabletblVirtualOfficeAllocation.InitVars
            End If
        End If
        Me.tabletblBookingItemSummary = CType(MyBase.Tables("tblBookingItemSummary"),tblBookingItemSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBookingItemSummary) Is Nothing) Then
                Me.tabletblBookingItemSummary.InitVars
            End If
        End If
        Me.tabletblClosedTaskRecord = CType(MyBase.Tables("tblClosedTaskRecord"),tblClosedTaskRecordDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClosedTaskRecord) Is Nothing) Then
                Me.tabletblClosedTaskRecord.InitVars
            End If
        End If
        Me.tabletblClientOnTravel = CType(MyBase.Tables("tblClientOnTravel"),tblClientOnTravelDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientOnTravel) Is Nothing) Then
                Me.tabletblClientOnTravel.InitVars
            End If
        End If
        Me.tabletblClientCreditCard = CType(MyBase.Tables("tblClientCreditCard"),tblClientCreditCardDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientCreditCard) Is Nothing) Then
                Me.tabletblClientCreditCard.InitVars
            End If
        End If
        Me.tabletblClientGuarantor = CType(MyBase.Tables("tblClientGuarantor"),tblClientGuarantorDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientGuarantor) Is Nothing) Then
                Me.tabletblClientGuarantor.InitVars
            End If
        End If
        Me.tabletblClientPrimaryContact = CType(MyBase.Tables("tblClientPrimaryContact"),tblClientPrimaryContactDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientPrimaryContact) Is Nothing) Then
                Me.tabletblClientPrimaryContact.InitVars
            End If
        End If
        Me.tabletblOfficeMarket = CType(MyBase.Tables("tblOfficeMarket"),tblOfficeMarketDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblOfficeMarket) Is Nothing) Then
                Me.tabletblOfficeMarket.InitVars
            End If
        End If
        Me.tabletblDTManualItemMaster = CType(MyBase.Tables("tblDTManualItemMaster"),tblDTManualItemMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDTManualItemMaster) Is Nothing) Then
                Me.tabletblDTManualItemMaster.InitVars
            End If
        End If
        Me.tabletblWirelessUser = CType(MyBase.Tables("tblWirelessUser"),tblWirelessUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWirelessUser) Is Nothing) Then
                Me.tabletblWirelessUser.InitVars
            End If
        End If
        Me.tableview_HottdeskV2User = CType(MyBase.Tables("view_HottdeskV2User"),view_HottdeskV2UserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_HottdeskV2User) Is Nothing) Then
                Me.tableview_HottdeskV2User.InitVars
            End If
        End If
        Me.tabletblDTManualItem = CType(MyBase.Tables("tblDTManualItem"),tblDTManualItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDTManualItem) Is Nothing) Then
                Me.tabletblDTManualItem.InitVars
            End If
        End If
        Me.tabletblWallPort = CType(MyBase.Tables("tblWallPort"),tblWallPortDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWallPort) Is Nothing) Then
                Me.tabletblWallPort.InitVars
            End If
        End If
        Me.tabletblPersonalCredential = CType(MyBase.Tables("tblPersonalCredential"),tblPersonalCredentialDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPersonalCredential) Is Nothing) Then
                Me.tabletblPersonalCredential.InitVars
            End If
        End If
        Me.tabletblClientCredential = CType(MyBase.Tables("tblClientCredential"),tblClientCredentialDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientCredential) Is Nothing) Then
                Me.tabletblClientCredential.InitVars
            End If
        End If
        Me.tabletblObretroCredential = CType(MyBase.Tables("tblObretroCredential"),tblObretroCredentialDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblObretroCredential) Is Nothing) Then
                Me.tabletblObretroCredential.InitVars
            End If
        End If
        Me.tabletblHottdeskPackage = CType(MyBase.Tables("tblHottdeskPackage"),tblHottdeskPackageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHottdeskPackage) Is Nothing) Then
                Me.tabletblHottdeskPackage.InitVars
            End If
        End If
        Me.tabletblServiceItemSplitRate = CType(MyBase.Tables("tblServiceItemSplitRate"),tblServiceItemSplitRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblServiceItemSplitRate) Is Nothing) Then
                Me.tabletblServiceItemSplitRate.InitVars
            End If
        End If
        Me.tabletblHottdeskClientPackage = CType(MyBase.Tables("tblHottdeskClientPackage"),tblHottdeskClientPackageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHottdeskClientPackage) Is Nothing) Then
                Me.tabletblHottdeskClientPackage.InitVars
            End If
        End If
        Me.tabletblSiteCCGateway = CType(MyBase.Tables("tblSiteCCGateway"),tblSiteCCGatewayDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSiteCCGateway) Is Nothing) Then
                Me.tabletblSiteCCGateway.InitVars
            End If
        End If
        Me.tabletblCountry = CType(MyBase.Tables("tblCountry"),tblCountryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCountry) Is Nothing) Then
                Me.tabletblCountry.InitVars
            End If
        End If
        Me.tabletblLease_Deleted = CType(MyBase.Tables("tblLease_Deleted"),tblLease_DeletedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLease_Deleted) Is Nothing) Then
                Me.tabletblLease_Deleted.InitVars
            End If
        End If
        Me.tabletblVirtualOfficeAllocation_Deleted = CType(MyBase.Tables("tblVirtualOfficeAllocation_Deleted"),tblVirtualOfficeAllocation_DeletedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVirtualOfficeAllocation_Deleted) Is Nothing) Then
                Me.tabletblVirtualOfficeAllocation_Deleted.InitVars
            End If
        End If
        Me.tabletblRecurringAllocation_Deleted = CType(MyBase.Tables("tblRecurringAllocation_Deleted"),tblRecurringAllocation_DeletedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblRecurringAllocation_Deleted) Is Nothing) Then
                Me.tabletblRecurringAllocation_Deleted.InitVars
            End If
        End If
        Me.tabletblExtensionAllocation_Deleted = CType(MyBase.Tables("tblExtensionAllocation_Deleted"),tblExtensionAllocation_DeletedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionAllocation_Deleted) Is Nothing) Then
                Me.tabletblExtensionAllocation_Deleted.InitVars
            End If
        End If
        Me.tabletblVLANAllocation_Deleted = CType(MyBase.Tables("tblVLANAllocation_Deleted"),tblVLANAllocation_DeletedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVLANAllocation_Deleted) Is Nothing) Then
                Me.tabletblVLANAllocation_Deleted.InitVars
            End If
        End If
        Me.tabletblHottdeskAllocation_Deleted = CType(MyBase.Tables("tblHottdeskAllocation_Deleted"),tblHottdeskAllocation_DeletedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHottdeskAllocation_Deleted) Is Nothing) Then
                Me.tabletblHottdeskAllocation_Deleted.InitVars
            End If
        End If
        Me.tabletblClientTaxNumber = CType(MyBase.Tables("tblClientTaxNumber"),tblClientTaxNumberDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientTaxNumber) Is Nothing) Then
                Me.tabletblClientTaxNumber.InitVars
            End If
        End If
        Me.tabletblSmartOfficeCount = CType(MyBase.Tables("tblSmartOfficeCount"),tblSmartOfficeCountDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSmartOfficeCount) Is Nothing) Then
                Me.tabletblSmartOfficeCount.InitVars
            End If
        End If
        Me.tabletblHottdeskClientPackageActive = CType(MyBase.Tables("tblHottdeskClientPackageActive"),tblHottdeskClientPackageActiveDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHottdeskClientPackageActive) Is Nothing) Then
                Me.tabletblHottdeskClientPackageActive.InitVars
            End If
        End If
        Me.tabletblSuite = CType(MyBase.Tables("tblSuite"),tblSuiteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSuite) Is Nothing) Then
                Me.tabletblSuite.InitVars
            End If
        End If
        Me.tabletblClientInvoiceInfo = CType(MyBase.Tables("tblClientInvoiceInfo"),tblClientInvoiceInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientInvoiceInfo) Is Nothing) Then
                Me.tabletblClientInvoiceInfo.InitVars
            End If
        End If
        Me.tabletblCommentsOutstandingSnr = CType(MyBase.Tables("tblCommentsOutstandingSnr"),tblCommentsOutstandingSnrDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCommentsOutstandingSnr) Is Nothing) Then
                Me.tabletblCommentsOutstandingSnr.InitVars
            End If
        End If
        Me.tabletblCurrency = CType(MyBase.Tables("tblCurrency"),tblCurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCurrency) Is Nothing) Then
                Me.tabletblCurrency.InitVars
            End If
        End If
        Me.tabletblClientDepartment = CType(MyBase.Tables("tblClientDepartment"),tblClientDepartmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientDepartment) Is Nothing) Then
                Me.tabletblClientDepartment.InitVars
            End If
        End If
        Me.tabletblBookingAfterHourRule = CType(MyBase.Tables("tblBookingAfterHourRule"),tblBookingAfterHourRuleDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBookingAfterHourRule) Is Nothing) Then
                Me.tabletblBookingAfterHourRule.InitVars
            End If
        End If
        Me.tabletblResource = CType(MyBase.Tables("tblResource"),tblResourceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblResource) Is Nothing) Then
                Me.tabletblResource.InitVars
            End If
        End If
        Me.tabletblBookingSummary = CType(MyBase.Tables("tblBookingSummary"),tblBookingSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBookingSummary) Is Nothing) Then
                Me.tabletblBookingSummary.InitVars
            End If
        End If
        Me.tabletblVirtualOfficePackage = CType(MyBase.Tables("tblVirtualOfficePackage"),tblVirtualOfficePackageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVirtualOfficePackage) Is Nothing) Then
                Me.tabletblVirtualOfficePackage.InitVars
            End If
        End If
        Me.tabletblVirtualOfficePackagedItem = CType(MyBase.Tables("tblVirtualOfficePackagedItem"),tblVirtualOfficePackagedItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVirtualOfficePackagedItem) Is Nothing) Then
                Me.tabletblVirtualOfficePackagedItem.InitVars
            End If
        End If
        Me.tabletblLocationIBSSetting = CType(MyBase.Tables("tblLocationIBSSetting"),tblLocationIBSSettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationIBSSetting) Is Nothing) Then
                Me.tabletblLocationIBSSetting.InitVars
            End If
        End If
        Me.tabletblHottdeskService = CType(MyBase.Tables("tblHottdeskService"),tblHottdeskServiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHottdeskService) Is Nothing) Then
                Me.tabletblHottdeskService.InitVars
            End If
        End If
        Me.tabletblHottdeskClientService = CType(MyBase.Tables("tblHottdeskClientService"),tblHottdeskClientServiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHottdeskClientService) Is Nothing) Then
                Me.tabletblHottdeskClientService.InitVars
            End If
        End If
        Me.tabletblClientBankAccount = CType(MyBase.Tables("tblClientBankAccount"),tblClientBankAccountDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientBankAccount) Is Nothing) Then
                Me.tabletblClientBankAccount.InitVars
            End If
        End If
        Me.tabletblClient = CType(MyBase.Tables("tblClient"),tblClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClient) Is Nothing) Then
                Me.tabletblClient.InitVars
            End If
        End If
        Me.tabletblServiceTax = CType(MyBase.Tables("tblServiceTax"),tblServiceTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblServiceTax) Is Nothing) Then
                Me.tabletblServiceTax.InitVars
            End If
        End If
        Me.tabletblServiceTaxRate = CType(MyBase.Tables("tblServiceTaxRate"),tblServiceTaxRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblServiceTaxRate) Is Nothing) Then
                Me.tabletblServiceTaxRate.InitVars
            End If
        End If
        Me.tabletblItemPrice = CType(MyBase.Tables("tblItemPrice"),tblItemPriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblItemPrice) Is Nothing) Then
                Me.tabletblItemPrice.InitVars
            End If
        End If
        Me.tabletblLocation = CType(MyBase.Tables("tblLocation"),tblLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocation) Is Nothing) Then
                Me.tabletblLocation.InitVars
            End If
        End If
        Me.tabletblInvoiceLinePreview = CType(MyBase.Tables("tblInvoiceLinePreview"),tblInvoiceLinePreviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblInvoiceLinePreview) Is Nothing) Then
                Me.tabletblInvoiceLinePreview.InitVars
            End If
        End If
        Me.tabletblInvoiceLine = CType(MyBase.Tables("tblInvoiceLine"),tblInvoiceLineDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblInvoiceLine) Is Nothing) Then
                Me.tabletblInvoiceLine.InitVars
            End If
        End If
        Me.tabletblInvoicePreview = CType(MyBase.Tables("tblInvoicePreview"),tblInvoicePreviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblInvoicePreview) Is Nothing) Then
                Me.tabletblInvoicePreview.InitVars
            End If
        End If
        Me.tabletblInvoice = CType(MyBase.Tables("tblInvoice"),tblInvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblInvoice) Is Nothing) Then
                Me.tabletblInvoice.InitVars
            End If
        End If
        Me.tabletblHottdeskClientServiceActive = CType(MyBase.Tables("tblHottdeskClientServiceActive"),tblHottdeskClientServiceActiveDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHottdeskClientServiceActive) Is Nothing) Then
                Me.tabletblHottdeskClientServiceActive.InitVars
            End If
        End If
        Me.tabletblObretroTeamMessage = CType(MyBase.Tables("tblObretroTeamMessage"),tblObretroTeamMessageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblObretroTeamMessage) Is Nothing) Then
                Me.tabletblObretroTeamMessage.InitVars
            End If
        End If
        Me.tabletblVirtualOfficeProduct = CType(MyBase.Tables("tblVirtualOfficeProduct"),tblVirtualOfficeProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVirtualOfficeProduct) Is Nothing) Then
                Me.tabletblVirtualOfficeProduct.InitVars
            End If
        End If
        Me.tabletblHottdeskServiceAvailability = CType(MyBase.Tables("tblHottdeskServiceAvailability"),tblHottdeskServiceAvailabilityDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHottdeskServiceAvailability) Is Nothing) Then
                Me.tabletblHottdeskServiceAvailability.InitVars
            End If
        End If
        Me.tabletblVirtualOfficePromotion = CType(MyBase.Tables("tblVirtualOfficePromotion"),tblVirtualOfficePromotionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVirtualOfficePromotion) Is Nothing) Then
                Me.tabletblVirtualOfficePromotion.InitVars
            End If
        End If
        Me.tabletblActiveExtension = CType(MyBase.Tables("tblActiveExtension"),tblActiveExtensionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblActiveExtension) Is Nothing) Then
                Me.tabletblActiveExtension.InitVars
            End If
        End If
        Me.tabletblVirtualOfficeClientCreation = CType(MyBase.Tables("tblVirtualOfficeClientCreation"),tblVirtualOfficeClientCreationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVirtualOfficeClientCreation) Is Nothing) Then
                Me.tabletblVirtualOfficeClientCreation.InitVars
            End If
        End If
        Me.tabletblClosedTransaction = CType(MyBase.Tables("tblClosedTransaction"),tblClosedTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClosedTransaction) Is Nothing) Then
                Me.tabletblClosedTransaction.InitVars
            End If
        End If
        Me.tabletblCurrentTransaction = CType(MyBase.Tables("tblCurrentTransaction"),tblCurrentTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCurrentTransaction) Is Nothing) Then
                Me.tabletblCurrentTransaction.InitVars
            End If
        End If
        Me.tabletblExtensionPool = CType(MyBase.Tables("tblExtensionPool"),tblExtensionPoolDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionPool) Is Nothing) Then
                Me.tabletblExtensionPool.InitVars
            End If
        End If
        Me.tabletblExtension = CType(MyBase.Tables("tblExtension"),tblExtensionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtension) Is Nothing) Then
                Me.tabletblExtension.InitVars
            End If
        End If
        Me.tabletblLocationPhoneInfo = CType(MyBase.Tables("tblLocationPhoneInfo"),tblLocationPhoneInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationPhoneInfo) Is Nothing) Then
                Me.tabletblLocationPhoneInfo.InitVars
            End If
        End If
        Me.tabletblSite = CType(MyBase.Tables("tblSite"),tblSiteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSite) Is Nothing) Then
                Me.tabletblSite.InitVars
            End If
        End If
        Me.tabletblContactIDCheck = CType(MyBase.Tables("tblContactIDCheck"),tblContactIDCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblContactIDCheck) Is Nothing) Then
                Me.tabletblContactIDCheck.InitVars
            End If
        End If
        Me.tabletblClientPaymentContact = CType(MyBase.Tables("tblClientPaymentContact"),tblClientPaymentContactDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientPaymentContact) Is Nothing) Then
                Me.tabletblClientPaymentContact.InitVars
            End If
        End If
        Me.tabletblClientPaymentOption = CType(MyBase.Tables("tblClientPaymentOption"),tblClientPaymentOptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientPaymentOption) Is Nothing) Then
                Me.tabletblClientPaymentOption.InitVars
            End If
        End If
        Me.tabletblSiteEmail = CType(MyBase.Tables("tblSiteEmail"),tblSiteEmailDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSiteEmail) Is Nothing) Then
                Me.tabletblSiteEmail.InitVars
            End If
        End If
        Me.tabletblClientBadDebt = CType(MyBase.Tables("tblClientBadDebt"),tblClientBadDebtDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientBadDebt) Is Nothing) Then
                Me.tabletblClientBadDebt.InitVars
            End If
        End If
        Me.tabletblDiskUsageCustomRate = CType(MyBase.Tables("tblDiskUsageCustomRate"),tblDiskUsageCustomRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDiskUsageCustomRate) Is Nothing) Then
                Me.tabletblDiskUsageCustomRate.InitVars
            End If
        End If
        Me.tabletblDiskUsageVirtualPackageComp = CType(MyBase.Tables("tblDiskUsageVirtualPackageComp"),tblDiskUsageVirtualPackageCompDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDiskUsageVirtualPackageComp) Is Nothing) Then
                Me.tabletblDiskUsageVirtualPackageComp.InitVars
            End If
        End If
        Me.tabletblDiskUsageDefaultRate = CType(MyBase.Tables("tblDiskUsageDefaultRate"),tblDiskUsageDefaultRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDiskUsageDefaultRate) Is Nothing) Then
                Me.tabletblDiskUsageDefaultRate.InitVars
            End If
        End If
        Me.tableview_SecurityDeposit = CType(MyBase.Tables("view_SecurityDeposit"),view_SecurityDepositDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_SecurityDeposit) Is Nothing) Then
                Me.tableview_SecurityDeposit.InitVars
            End If
        End If
        Me.tabletblGlobalClient = CType(MyBase.Tables("tblGlobalClient"),tblGlobalClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblGlobalClient) Is Nothing) Then
                Me.tabletblGlobalClient.InitVars
            End If
        End If
        Me.tabletblVCLSContact = CType(MyBase.Tables("tblVCLSContact"),tblVCLSContactDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVCLSContact) Is Nothing) Then
                Me.tabletblVCLSContact.InitVars
            End If
        End If
        Me.tabletblPaymentGateway = CType(MyBase.Tables("tblPaymentGateway"),tblPaymentGatewayDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPaymentGateway) Is Nothing) Then
                Me.tabletblPaymentGateway.InitVars
            End If
        End If
        Me.tabletblPaymentMerchant = CType(MyBase.Tables("tblPaymentMerchant"),tblPaymentMerchantDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPaymentMerchant) Is Nothing) Then
                Me.tabletblPaymentMerchant.InitVars
            End If
        End If
        Me.tabletblVirtualPrimarySite = CType(MyBase.Tables("tblVirtualPrimarySite"),tblVirtualPrimarySiteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVirtualPrimarySite) Is Nothing) Then
                Me.tabletblVirtualPrimarySite.InitVars
            End If
        End If
        Me.tabletblLoyaltyCreditTransaction = CType(MyBase.Tables("tblLoyaltyCreditTransaction"),tblLoyaltyCreditTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLoyaltyCreditTransaction) Is Nothing) Then
                Me.tabletblLoyaltyCreditTransaction.InitVars
            End If
        End If
        Me.tabletblSiteSetUpFee = CType(MyBase.Tables("tblSiteSetUpFee"),tblSiteSetUpFeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSiteSetUpFee) Is Nothing) Then
                Me.tabletblSiteSetUpFee.InitVars
            End If
        End If
        Me.tabletblOfficePreApproval = CType(MyBase.Tables("tblOfficePreApproval"),tblOfficePreApprovalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblOfficePreApproval) Is Nothing) Then
                Me.tabletblOfficePreApproval.InitVars
            End If
        End If
        Me.tabletblSiteContent = CType(MyBase.Tables("tblSiteContent"),tblSiteContentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSiteContent) Is Nothing) Then
                Me.tabletblSiteContent.InitVars
            End If
        End If
        Me.tabletblProposedTenancyDefaultItem = CType(MyBase.Tables("tblProposedTenancyDefaultItem"),tblProposedTenancyDefaultItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProposedTenancyDefaultItem) Is Nothing) Then
                Me.tabletblProposedTenancyDefaultItem.InitVars
            End If
        End If
        Me.tabletblVirtualPackageCountFactor = CType(MyBase.Tables("tblVirtualPackageCountFactor"),tblVirtualPackageCountFactorDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVirtualPackageCountFactor) Is Nothing) Then
                Me.tabletblVirtualPackageCountFactor.InitVars
            End If
        End If
        Me.tabletblTaxRegion = CType(MyBase.Tables("tblTaxRegion"),tblTaxRegionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTaxRegion) Is Nothing) Then
                Me.tabletblTaxRegion.InitVars
            End If
        End If
        Me.tabletblRegionalTax = CType(MyBase.Tables("tblRegionalTax"),tblRegionalTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblRegionalTax) Is Nothing) Then
                Me.tabletblRegionalTax.InitVars
            End If
        End If
        Me.tabletblRegionalItemTax = CType(MyBase.Tables("tblRegionalItemTax"),tblRegionalItemTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblRegionalItemTax) Is Nothing) Then
                Me.tabletblRegionalItemTax.InitVars
            End If
        End If
        Me.tabletblTaxTransaction = CType(MyBase.Tables("tblTaxTransaction"),tblTaxTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTaxTransaction) Is Nothing) Then
                Me.tabletblTaxTransaction.InitVars
            End If
        End If
        Me.tabletblClosedTaxTransaction = CType(MyBase.Tables("tblClosedTaxTransaction"),tblClosedTaxTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClosedTaxTransaction) Is Nothing) Then
                Me.tabletblClosedTaxTransaction.InitVars
            End If
        End If
        Me.tabletblISOCountry = CType(MyBase.Tables("tblISOCountry"),tblISOCountryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblISOCountry) Is Nothing) Then
                Me.tabletblISOCountry.InitVars
            End If
        End If
        Me.tabletblState = CType(MyBase.Tables("tblState"),tblStateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblState) Is Nothing) Then
                Me.tabletblState.InitVars
            End If
        End If
        Me.tabletblRegionalTaxRate = CType(MyBase.Tables("tblRegionalTaxRate"),tblRegionalTaxRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblRegionalTaxRate) Is Nothing) Then
                Me.tabletblRegionalTaxRate.InitVars
            End If
        End If
        Me.tabletblNonPCICountry = CType(MyBase.Tables("tblNonPCICountry"),tblNonPCICountryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNonPCICountry) Is Nothing) Then
                Me.tabletblNonPCICountry.InitVars
            End If
        End If
        Me.tabletblClientCreditCardToken = CType(MyBase.Tables("tblClientCreditCardToken"),tblClientCreditCardTokenDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientCreditCardToken) Is Nothing) Then
                Me.tabletblClientCreditCardToken.InitVars
            End If
        End If
        Me.tabletblProspectEnquirySource = CType(MyBase.Tables("tblProspectEnquirySource"),tblProspectEnquirySourceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProspectEnquirySource) Is Nothing) Then
                Me.tabletblProspectEnquirySource.InitVars
            End If
        End If
        Me.tabletblProspectEnquirySourceDetail = CType(MyBase.Tables("tblProspectEnquirySourceDetail"),tblProspectEnquirySourceDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProspectEnquirySourceDetail) Is Nothing) Then
                Me.tabletblProspectEnquirySourceDetail.InitVars
            End If
        End If
        Me.tabletblCreditNoteJournal = CType(MyBase.Tables("tblCreditNoteJournal"),tblCreditNoteJournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCreditNoteJournal) Is Nothing) Then
                Me.tabletblCreditNoteJournal.InitVars
            End If
        End If
        Me.tabletblOfficeClientSeller = CType(MyBase.Tables("tblOfficeClientSeller"),tblOfficeClientSellerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblOfficeClientSeller) Is Nothing) Then
                Me.tabletblOfficeClientSeller.InitVars
            End If
        End If
        Me.tabletblTenancyAgreementSigned = CType(MyBase.Tables("tblTenancyAgreementSigned"),tblTenancyAgreementSignedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTenancyAgreementSigned) Is Nothing) Then
                Me.tabletblTenancyAgreementSigned.InitVars
            End If
        End If
        Me.tabletblClientWorkstationPackagesEnrollment = CType(MyBase.Tables("tblClientWorkstationPackagesEnrollment"),tblClientWorkstationPackagesEnrollmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientWorkstationPackagesEnrollment) Is Nothing) Then
                Me.tabletblClientWorkstationPackagesEnrollment.InitVars
            End If
        End If
        Me.tabletblClientBenefit = CType(MyBase.Tables("tblClientBenefit"),tblClientBenefitDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientBenefit) Is Nothing) Then
                Me.tabletblClientBenefit.InitVars
            End If
        End If
        Me.tabletblSpaceMeasurement = CType(MyBase.Tables("tblSpaceMeasurement"),tblSpaceMeasurementDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSpaceMeasurement) Is Nothing) Then
                Me.tabletblSpaceMeasurement.InitVars
            End If
        End If
    End Sub
    
End Class
