Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Resources

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OTIISDB))
        Me.SqlDeleteCommand150 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand150 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand167 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand150 = New System.Data.SqlClient.SqlCommand
        Me.sdaClientCredential = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand151 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand151 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand168 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand151 = New System.Data.SqlClient.SqlCommand
        Me.sdaObretroCredential = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand152 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand152 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand169 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand152 = New System.Data.SqlClient.SqlCommand
        Me.sdaView_BookingSummary = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand170 = New System.Data.SqlClient.SqlCommand
        Me.sdaServiceItemSplitRate = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand153 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand153 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand171 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand153 = New System.Data.SqlClient.SqlCommand
        Me.sdaObretroTeamPhoto = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand154 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand154 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand172 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand154 = New System.Data.SqlClient.SqlCommand
        Me.sdaLease_Deleted = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand155 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand155 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand173 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand155 = New System.Data.SqlClient.SqlCommand
        Me.sdaVirtualOfficeAllocation_Deleted = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand156 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand156 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand174 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand156 = New System.Data.SqlClient.SqlCommand
        Me.sdaRecurringAllocation_Deleted = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand157 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand157 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand175 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand157 = New System.Data.SqlClient.SqlCommand
        Me.sdaExtensionAllocation_Deleted = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand158 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand158 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand176 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand158 = New System.Data.SqlClient.SqlCommand
        Me.sdaVLANAllocation_Deleted = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand159 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand159 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand177 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand159 = New System.Data.SqlClient.SqlCommand
        Me.sdaHottdeskAllocation_Deleted = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand160 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand160 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand178 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand160 = New System.Data.SqlClient.SqlCommand
        Me.sdaClientTaxNumber = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand161 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand161 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand179 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand161 = New System.Data.SqlClient.SqlCommand
        Me.sdaSmartOfficeCount = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand162 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand162 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand180 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand162 = New System.Data.SqlClient.SqlCommand
        Me.sdaView_HottdeskUser = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand181 = New System.Data.SqlClient.SqlCommand
        Me.sdaView_PINCode = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand182 = New System.Data.SqlClient.SqlCommand
        Me.sdaClientInvoiceInfo = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand163 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand163 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand183 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand163 = New System.Data.SqlClient.SqlCommand
        Me.sdaCommentsOutstandingSnr = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand164 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand164 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand184 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand164 = New System.Data.SqlClient.SqlCommand
        Me.sdaClientPaymentOption = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand165 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand165 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand185 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand165 = New System.Data.SqlClient.SqlCommand
        Me.sdaClientDepartment = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand166 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand166 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand186 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand166 = New System.Data.SqlClient.SqlCommand
        Me.sdaBookingAfterHourRule = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand167 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand167 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand187 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand167 = New System.Data.SqlClient.SqlCommand
        Me.sdaVirtualOfficePackage = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand169 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand169 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand189 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand169 = New System.Data.SqlClient.SqlCommand
        Me.sdaVirtualOfficePackagedItem = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand170 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand170 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand190 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand170 = New System.Data.SqlClient.SqlCommand
        Me.sdaVirtualOfficePromotion = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand171 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand171 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand191 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand171 = New System.Data.SqlClient.SqlCommand
        Me.sdaLocationIBSSetting = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand172 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand172 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand192 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand172 = New System.Data.SqlClient.SqlCommand
        Me.sdaHottdeskClientService = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand173 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand173 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand193 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand173 = New System.Data.SqlClient.SqlCommand
        Me.sdaServiceTax = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand174 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand174 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand194 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand174 = New System.Data.SqlClient.SqlCommand
        Me.sdaServiceTaxRate = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand175 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand175 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand195 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand175 = New System.Data.SqlClient.SqlCommand
        Me.sdaHottdeskClientServiceActive = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand176 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand176 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand196 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand176 = New System.Data.SqlClient.SqlCommand
        Me.sdaHottdeskServiceView = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand197 = New System.Data.SqlClient.SqlCommand
        Me.sdaObretroTeamMessage = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand177 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand177 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand198 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand177 = New System.Data.SqlClient.SqlCommand
        Me.sdaVirtualOfficeProduct = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand168 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand168 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand188 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand168 = New System.Data.SqlClient.SqlCommand
        Me.sdaHottdeskServiceAvailability = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand178 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand178 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand199 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand178 = New System.Data.SqlClient.SqlCommand
        Me.sdaVirtualOfficeClientCreation = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand179 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand179 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand200 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand179 = New System.Data.SqlClient.SqlCommand
        Me.sdaExtensionPool = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand180 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand180 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand201 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand180 = New System.Data.SqlClient.SqlCommand
        Me.sdaWebEnquiry = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand202 = New System.Data.SqlClient.SqlCommand
        Me.sdaWebEnquiryMyLocation = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand203 = New System.Data.SqlClient.SqlCommand
        Me.sdaWebEnquiryMyProduct = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand204 = New System.Data.SqlClient.SqlCommand
        Me.sdaLocationPhoneInfo = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand181 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand181 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand205 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand181 = New System.Data.SqlClient.SqlCommand
        Me.sdaContactIDCheck = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand182 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand182 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand206 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand182 = New System.Data.SqlClient.SqlCommand
        Me.sdaClientPaymentContact = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand183 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand183 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand207 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand183 = New System.Data.SqlClient.SqlCommand
        Me.sdaSiteEmail = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand184 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand184 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand208 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand184 = New System.Data.SqlClient.SqlCommand
        Me.sdaViewInvoiceBalance = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand209 = New System.Data.SqlClient.SqlCommand
        Me.sdaClientBadDebt = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand185 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand185 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand210 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand185 = New System.Data.SqlClient.SqlCommand
        Me.sdaDiskUsageCustomRate = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand186 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand186 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand211 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand186 = New System.Data.SqlClient.SqlCommand
        Me.sdaDiskUsageDefaultRate = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand187 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand187 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand212 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand187 = New System.Data.SqlClient.SqlCommand
        Me.sdaDiskUsageVirtualPackageComp = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand188 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand188 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand213 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand188 = New System.Data.SqlClient.SqlCommand
        Me.sdaNonOtiisGroupAccountSummary = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand189 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand189 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand214 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand189 = New System.Data.SqlClient.SqlCommand
        Me.sdaGlobalClient = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand190 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand190 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand215 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand190 = New System.Data.SqlClient.SqlCommand
        Me.sdaGlobalClientLink = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand191 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand191 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand216 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand191 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand217 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand192 = New System.Data.SqlClient.SqlCommand
        Me.sdaView_SecurityDeposit = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand218 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand193 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand192 = New System.Data.SqlClient.SqlCommand
        Me.SqlDeleteCommand192 = New System.Data.SqlClient.SqlCommand
        Me.sdaVCLSContact = New System.Data.SqlClient.SqlDataAdapter
        Me.sdaPaymentMerchant = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand4 = New System.Data.SqlClient.SqlCommand
        Me.sdaPaymentGateway = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand5 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand6 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand7 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand8 = New System.Data.SqlClient.SqlCommand
        Me.sdaVirtualPrimarySite = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand9 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand10 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand11 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand12 = New System.Data.SqlClient.SqlCommand
        Me.sdaSiteView = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectSiteView = New System.Data.SqlClient.SqlCommand
        Me.sdaVOProductPrice = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectVOProductPrice = New System.Data.SqlClient.SqlCommand
        Me.sdaview_CallerID = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand13 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand14 = New System.Data.SqlClient.SqlCommand
        Me.sdaExtensionFreeTrialActive = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand15 = New System.Data.SqlClient.SqlCommand
        Me.sdaLoyaltyCreditTransaction = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand17 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand18 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand19 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand20 = New System.Data.SqlClient.SqlCommand
        Me.sdaSiteSetUpFee = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand16 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand21 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand22 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand23 = New System.Data.SqlClient.SqlCommand
        Me.sdaSecondarySite = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand24 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand25 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand26 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand27 = New System.Data.SqlClient.SqlCommand
        Me.sdaOfficePreApproval = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand28 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand29 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand30 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand31 = New System.Data.SqlClient.SqlCommand
        Me.sdaSiteContent = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand32 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand33 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand34 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand35 = New System.Data.SqlClient.SqlCommand
        Me.sdaProposedTenancyDefaultItem = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand36 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand37 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand38 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand39 = New System.Data.SqlClient.SqlCommand
        Me.sdaTaxAdjustment = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand44 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand45 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand46 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand47 = New System.Data.SqlClient.SqlCommand
        Me.sdaTaxRegion = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand40 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand41 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand42 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand43 = New System.Data.SqlClient.SqlCommand
        Me.sdaRegionalTaxRate = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand52 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand53 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand54 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand55 = New System.Data.SqlClient.SqlCommand
        Me.sdaRegionalItemTax = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand56 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand57 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand58 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand59 = New System.Data.SqlClient.SqlCommand
        Me.sdaRegionalTax = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand60 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand61 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand62 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand63 = New System.Data.SqlClient.SqlCommand
        Me.sdaTaxTransaction = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand48 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand49 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand50 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand51 = New System.Data.SqlClient.SqlCommand
        Me.sdaClosedTaxTransaction = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand64 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand65 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand66 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand67 = New System.Data.SqlClient.SqlCommand
        Me.sdaISOCountry = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand68 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand69 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand70 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand71 = New System.Data.SqlClient.SqlCommand
        Me.sdaState = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand72 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand73 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand74 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand75 = New System.Data.SqlClient.SqlCommand
        Me.sdaClientCreditCardToken = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand76 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand77 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand78 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand79 = New System.Data.SqlClient.SqlCommand
        Me.sdaNonPCICountry = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand80 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand81 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand82 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand83 = New System.Data.SqlClient.SqlCommand
        Me.sdaProspectEnquirySource = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand84 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand85 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand86 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand87 = New System.Data.SqlClient.SqlCommand
        Me.sdaProspectEnquirySourceDetail = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand88 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand89 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand90 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand91 = New System.Data.SqlClient.SqlCommand
        Me.sdaCreditNoteJournal = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand92 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand93 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand94 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand95 = New System.Data.SqlClient.SqlCommand
        Me.sdaTenancyAgreementSigned = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand96 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand97 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand98 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand99 = New System.Data.SqlClient.SqlCommand
        Me.sdaOfficeClientSeller = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand100 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand101 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand102 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand103 = New System.Data.SqlClient.SqlCommand
        Me.sdaWorkStationPackage = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommandWorkStationPackage = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommandWorkStationPackage = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommandWorkStationPackage = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommandWorkStationPackage = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommandClientBenefit = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommandClientBenefit = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommandClientBenefit = New System.Data.SqlClient.SqlCommand
        Me.SqlDeleteCommandClientBenefit = New System.Data.SqlClient.SqlCommand
        Me.sdaClientBenefit = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand219 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand125 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand193 = New System.Data.SqlClient.SqlCommand
        Me.SqlDeleteCommand193 = New System.Data.SqlClient.SqlCommand
        Me.sdaSpaceMeasurement = New System.Data.SqlClient.SqlDataAdapter
        '
        'SqlConnection1
        '
        Me.SqlConnection1.ConnectionString = Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString
        Me.SqlConnection1.FireInfoMessageEventOnUserErrors = False
        '
        'sdaActivityGroup
        '
        Me.sdaActivityGroup.DeleteCommand = Me.SqlDeleteCommand1
        Me.sdaActivityGroup.InsertCommand = Me.SqlInsertCommand1
        Me.sdaActivityGroup.SelectCommand = Me.SqlSelectCommand1
        Me.sdaActivityGroup.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblActivityGroup, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colActivityID, colActivityID), New System.Data.Common.DataColumnMapping("Code", "Code"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping(colInvoiceID, colInvoiceID)})})
        Me.sdaActivityGroup.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "DELETE FROM tblActivityGroup WHERE (ActivityID = @Original_ActivityID)"
        Me.SqlDeleteCommand1.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ActivityID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colActivityID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "INSERT INTO tblActivityGroup(ActivityID, Code, Description, InvoiceID) VALUES (@A" & _
        "ctivityID, @Code, @Description, @InvoiceID)"
        Me.SqlInsertCommand1.Connection = Me.SqlConnection1
        Me.SqlInsertCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ActivityID", System.Data.SqlDbType.VarChar, 5, colActivityID), New System.Data.SqlClient.SqlParameter("@Code", System.Data.SqlDbType.VarChar, 50, "Code"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 200, "Description"), New System.Data.SqlClient.SqlParameter("@InvoiceID", System.Data.SqlDbType.VarChar, 5, colInvoiceID)})
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "SELECT ActivityID, Code, Description, InvoiceID FROM tblActivityGroup"
        Me.SqlSelectCommand1.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "UPDATE tblActivityGroup SET ActivityID = @ActivityID, Code = @Code, Descriptio" & _
        "n = @Description, InvoiceID = @InvoiceID WHERE (ActivityID = @Original_Activity" & _
        "ID)"
        Me.SqlUpdateCommand1.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ActivityID", System.Data.SqlDbType.VarChar, 5, colActivityID), New System.Data.SqlClient.SqlParameter("@Code", System.Data.SqlDbType.VarChar, 50, "Code"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 200, "Description"), New System.Data.SqlClient.SqlParameter("@InvoiceID", System.Data.SqlDbType.VarChar, 5, colInvoiceID), New System.Data.SqlClient.SqlParameter("@Original_ActivityID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colActivityID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaCity
        '
        Me.sdaCity.DeleteCommand = Me.SqlDeleteCommand2
        Me.sdaCity.InsertCommand = Me.SqlInsertCommand2
        Me.sdaCity.SelectCommand = Me.SqlSelectCommand2
        Me.sdaCity.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblCity, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colCityCode, colCityCode), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping(colCountryCode, colCountryCode), New System.Data.Common.DataColumnMapping(colTaxRegionCode, colTaxRegionCode)})})
        Me.sdaCity.UpdateCommand = Me.SqlUpdateCommand2
        '
        'SqlDeleteCommand2
        '
        Me.SqlDeleteCommand2.CommandText = "DELETE FROM [tblCity] WHERE (([CityCode] = @Original_CityCode))"
        Me.SqlDeleteCommand2.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CityCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCityCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand2
        '
        Me.SqlInsertCommand2.CommandText = "INSERT INTO [tblCity] ([CityCode], [Description], [CountryCode], [TaxRegionCode]" & _
        ") VALUES (@CityCode, @Description, @CountryCode, @TaxRegionCode)"
        Me.SqlInsertCommand2.Connection = Me.SqlConnection1
        Me.SqlInsertCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CityCode", System.Data.SqlDbType.VarChar, 0, colCityCode), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 0, "Description"), New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.Char, 0, colCountryCode), New System.Data.SqlClient.SqlParameter("@TaxRegionCode", System.Data.SqlDbType.Int, 0, colTaxRegionCode)})
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "SELECT                  CityCode, Description, CountryCode, TaxRegionCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM                     tblCity"
        Me.SqlSelectCommand2.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand2
        '
        Me.SqlUpdateCommand2.CommandText = "UPDATE [tblCity] SET [CityCode] = @CityCode, [Description] = @Description, [Coun" & _
        "tryCode] = @CountryCode, [TaxRegionCode] = @TaxRegionCode WHERE (([CityCode] = @" & _
        "Original_CityCode))"
        Me.SqlUpdateCommand2.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CityCode", System.Data.SqlDbType.VarChar, 0, colCityCode), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 0, "Description"), New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.Char, 0, colCountryCode), New System.Data.SqlClient.SqlParameter("@TaxRegionCode", System.Data.SqlDbType.Int, 0, colTaxRegionCode), New System.Data.SqlClient.SqlParameter("@Original_CityCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCityCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaCompany
        '
        Me.sdaCompany.DeleteCommand = Me.SqlDeleteCommand3
        Me.sdaCompany.InsertCommand = Me.SqlInsertCommand3
        Me.sdaCompany.SelectCommand = Me.SqlSelectCommand3
        Me.sdaCompany.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblCompany, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colCompanyID, colCompanyID), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("AltName", "AltName"), New System.Data.Common.DataColumnMapping("RegisteredName", "RegisteredName"), New System.Data.Common.DataColumnMapping("RegisteredNumber", "RegisteredNumber"), New System.Data.Common.DataColumnMapping(colDefaultLanguage, colDefaultLanguage), New System.Data.Common.DataColumnMapping("WebPage", "WebPage"), New System.Data.Common.DataColumnMapping("Email", "Email"), New System.Data.Common.DataColumnMapping("Phone", "Phone"), New System.Data.Common.DataColumnMapping("Fax", "Fax"), New System.Data.Common.DataColumnMapping(colUnitCode, colUnitCode), New System.Data.Common.DataColumnMapping(colCurrencyCode, colCurrencyCode), New System.Data.Common.DataColumnMapping("AccountName", "AccountName"), New System.Data.Common.DataColumnMapping("AccountNo", "AccountNo"), New System.Data.Common.DataColumnMapping("AddressLine1", "AddressLine1"), New System.Data.Common.DataColumnMapping("AddressLine2", "AddressLine2"), New System.Data.Common.DataColumnMapping("AddressLine3", "AddressLine3"), New System.Data.Common.DataColumnMapping("AltAddressLine1", "AltAddressLine1"), New System.Data.Common.DataColumnMapping("AltAddressLine2", "AltAddressLine2"), New System.Data.Common.DataColumnMapping("AltAddressLine3", "AltAddressLine3"), New System.Data.Common.DataColumnMapping("PostCode", "PostCode"), New System.Data.Common.DataColumnMapping("AltRegisteredName", "AltRegisteredName")})})
        Me.sdaCompany.UpdateCommand = Me.SqlUpdateCommand3
        '
        'SqlDeleteCommand3
        '
        Me.SqlDeleteCommand3.CommandText = "DELETE FROM tblCompany WHERE (CompanyID = @Original_CompanyID)"
        Me.SqlDeleteCommand3.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand3.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CompanyID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCompanyID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand3
        '
        Me.SqlInsertCommand3.CommandText = resources.GetString("SqlInsertCommand3.CommandText")
        Me.SqlInsertCommand3.Connection = Me.SqlConnection1
        Me.SqlInsertCommand3.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CompanyID", System.Data.SqlDbType.VarChar, 10, colCompanyID), New System.Data.SqlClient.SqlParameter("@Name", System.Data.SqlDbType.VarChar, 100, "Name"), New System.Data.SqlClient.SqlParameter("@AltName", System.Data.SqlDbType.NVarChar, 100, "AltName"), New System.Data.SqlClient.SqlParameter("@RegisteredName", System.Data.SqlDbType.NVarChar, 100, "RegisteredName"), New System.Data.SqlClient.SqlParameter("@RegisteredNumber", System.Data.SqlDbType.VarChar, 50, "RegisteredNumber"), New System.Data.SqlClient.SqlParameter("@DefaultLanguage", System.Data.SqlDbType.Int, 4, colDefaultLanguage), New System.Data.SqlClient.SqlParameter("@WebPage", System.Data.SqlDbType.VarChar, 100, "WebPage"), New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.VarChar, 100, "Email"), New System.Data.SqlClient.SqlParameter("@Phone", System.Data.SqlDbType.VarChar, 20, "Phone"), New System.Data.SqlClient.SqlParameter("@Fax", System.Data.SqlDbType.VarChar, 20, "Fax"), New System.Data.SqlClient.SqlParameter("@UnitCode", System.Data.SqlDbType.VarChar, 3, colUnitCode), New System.Data.SqlClient.SqlParameter("@CurrencyCode", System.Data.SqlDbType.VarChar, 3, colCurrencyCode), New System.Data.SqlClient.SqlParameter("@AccountName", System.Data.SqlDbType.VarChar, 100, "AccountName"), New System.Data.SqlClient.SqlParameter("@AccountNo", System.Data.SqlDbType.VarChar, 20, "AccountNo"), New System.Data.SqlClient.SqlParameter("@AddressLine1", System.Data.SqlDbType.VarChar, 200, "AddressLine1"), New System.Data.SqlClient.SqlParameter("@AddressLine2", System.Data.SqlDbType.VarChar, 200, "AddressLine2"), New System.Data.SqlClient.SqlParameter("@AddressLine3", System.Data.SqlDbType.VarChar, 200, "AddressLine3"), New System.Data.SqlClient.SqlParameter("@AltAddressLine1", System.Data.SqlDbType.NVarChar, 200, "AltAddressLine1"), New System.Data.SqlClient.SqlParameter("@AltAddressLine2", System.Data.SqlDbType.NVarChar, 200, "AltAddressLine2"), New System.Data.SqlClient.SqlParameter("@AltAddressLine3", System.Data.SqlDbType.NVarChar, 200, "AltAddressLine3"), New System.Data.SqlClient.SqlParameter("@PostCode", System.Data.SqlDbType.VarChar, 20, "PostCode"), New System.Data.SqlClient.SqlParameter("@AltRegisteredName", System.Data.SqlDbType.NVarChar, 100, "AltRegisteredName")})
        '
        'SqlSelectCommand3
        '
        Me.SqlSelectCommand3.CommandText = resources.GetString("SqlSelectCommand3.CommandText")
        Me.SqlSelectCommand3.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand3
        '
        Me.SqlUpdateCommand3.CommandText = resources.GetString("SqlUpdateCommand3.CommandText")
        Me.SqlUpdateCommand3.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand3.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CompanyID", System.Data.SqlDbType.VarChar, 10, colCompanyID), New System.Data.SqlClient.SqlParameter("@Name", System.Data.SqlDbType.VarChar, 100, "Name"), New System.Data.SqlClient.SqlParameter("@AltName", System.Data.SqlDbType.NVarChar, 100, "AltName"), New System.Data.SqlClient.SqlParameter("@RegisteredName", System.Data.SqlDbType.NVarChar, 100, "RegisteredName"), New System.Data.SqlClient.SqlParameter("@RegisteredNumber", System.Data.SqlDbType.VarChar, 50, "RegisteredNumber"), New System.Data.SqlClient.SqlParameter("@DefaultLanguage", System.Data.SqlDbType.Int, 4, colDefaultLanguage), New System.Data.SqlClient.SqlParameter("@WebPage", System.Data.SqlDbType.VarChar, 100, "WebPage"), New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.VarChar, 100, "Email"), New System.Data.SqlClient.SqlParameter("@Phone", System.Data.SqlDbType.VarChar, 20, "Phone"), New System.Data.SqlClient.SqlParameter("@Fax", System.Data.SqlDbType.VarChar, 20, "Fax"), New System.Data.SqlClient.SqlParameter("@UnitCode", System.Data.SqlDbType.VarChar, 3, colUnitCode), New System.Data.SqlClient.SqlParameter("@CurrencyCode", System.Data.SqlDbType.VarChar, 3, colCurrencyCode), New System.Data.SqlClient.SqlParameter("@AccountName", System.Data.SqlDbType.VarChar, 100, "AccountName"), New System.Data.SqlClient.SqlParameter("@AccountNo", System.Data.SqlDbType.VarChar, 20, "AccountNo"), New System.Data.SqlClient.SqlParameter("@AddressLine1", System.Data.SqlDbType.VarChar, 200, "AddressLine1"), New System.Data.SqlClient.SqlParameter("@AddressLine2", System.Data.SqlDbType.VarChar, 200, "AddressLine2"), New System.Data.SqlClient.SqlParameter("@AddressLine3", System.Data.SqlDbType.VarChar, 200, "AddressLine3"), New System.Data.SqlClient.SqlParameter("@AltAddressLine1", System.Data.SqlDbType.NVarChar, 200, "AltAddressLine1"), New System.Data.SqlClient.SqlParameter("@AltAddressLine2", System.Data.SqlDbType.NVarChar, 200, "AltAddressLine2"), New System.Data.SqlClient.SqlParameter("@AltAddressLine3", System.Data.SqlDbType.NVarChar, 200, "AltAddressLine3"), New System.Data.SqlClient.SqlParameter("@PostCode", System.Data.SqlDbType.VarChar, 20, "PostCode"), New System.Data.SqlClient.SqlParameter("@AltRegisteredName", System.Data.SqlDbType.NVarChar, 100, "AltRegisteredName"), New System.Data.SqlClient.SqlParameter("@Original_CompanyID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCompanyID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaCurrency
        '
        Me.sdaCurrency.DeleteCommand = Me.SqlDeleteCommand5
        Me.sdaCurrency.InsertCommand = Me.SqlInsertCommand5
        Me.sdaCurrency.SelectCommand = Me.SqlSelectCommand5
        Me.sdaCurrency.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblCurrency, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colCurrencyCode, colCurrencyCode), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("UseDecimal", "UseDecimal"), New System.Data.Common.DataColumnMapping("DecimalPoint", "DecimalPoint")})})
        Me.sdaCurrency.UpdateCommand = Me.SqlUpdateCommand5
        '
        'SqlDeleteCommand5
        '
        Me.SqlDeleteCommand5.CommandText = "DELETE FROM tblCurrency WHERE (CurrencyCode = @Original_CurrencyCode)"
        Me.SqlDeleteCommand5.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand5.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CurrencyCode", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCurrencyCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand5
        '
        Me.SqlInsertCommand5.CommandText = "INSERT INTO tblCurrency(CurrencyCode, Description, UseDecimal, DecimalPoint) VAL" & _
        "UES (@CurrencyCode, @Description, @UseDecimal, @DecimalPoint)"
        Me.SqlInsertCommand5.Connection = Me.SqlConnection1
        Me.SqlInsertCommand5.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CurrencyCode", System.Data.SqlDbType.VarChar, 3, colCurrencyCode), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 50, "Description"), New System.Data.SqlClient.SqlParameter("@UseDecimal", System.Data.SqlDbType.Bit, 1, "UseDecimal"), New System.Data.SqlClient.SqlParameter("@DecimalPoint", System.Data.SqlDbType.TinyInt, 1, "DecimalPoint")})
        '
        'SqlSelectCommand5
        '
        Me.SqlSelectCommand5.CommandText = "SELECT CurrencyCode, Description, UseDecimal, DecimalPoint FROM tblCurrency"
        Me.SqlSelectCommand5.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand5
        '
        Me.SqlUpdateCommand5.CommandText = "UPDATE tblCurrency SET CurrencyCode = @CurrencyCode, Description = @Description," & _
        " UseDecimal = @UseDecimal, DecimalPoint = @DecimalPoint WHERE (CurrencyCode = @O" & _
        "riginal_CurrencyCode)"
        Me.SqlUpdateCommand5.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand5.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CurrencyCode", System.Data.SqlDbType.VarChar, 3, colCurrencyCode), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 50, "Description"), New System.Data.SqlClient.SqlParameter("@UseDecimal", System.Data.SqlDbType.Bit, 1, "UseDecimal"), New System.Data.SqlClient.SqlParameter("@DecimalPoint", System.Data.SqlDbType.TinyInt, 1, "DecimalPoint"), New System.Data.SqlClient.SqlParameter("@Original_CurrencyCode", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCurrencyCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaInvoiceGroup
        '
        Me.sdaInvoiceGroup.DeleteCommand = Me.SqlDeleteCommand6
        Me.sdaInvoiceGroup.InsertCommand = Me.SqlInsertCommand6
        Me.sdaInvoiceGroup.SelectCommand = Me.SqlSelectCommand6
        Me.sdaInvoiceGroup.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblInvoiceGroup, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colInvoiceID, colInvoiceID), New System.Data.Common.DataColumnMapping("InvoiceGroup", "InvoiceGroup"), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        Me.sdaInvoiceGroup.UpdateCommand = Me.SqlUpdateCommand6
        '
        'SqlDeleteCommand6
        '
        Me.SqlDeleteCommand6.CommandText = "DELETE FROM tblInvoiceGroup WHERE (InvoiceID = @Original_InvoiceID)"
        Me.SqlDeleteCommand6.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand6.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_InvoiceID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colInvoiceID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand6
        '
        Me.SqlInsertCommand6.CommandText = "INSERT INTO tblInvoiceGroup(InvoiceID, InvoiceGroup, Description) VALUES (@Invoi" & _
        "ceID, @InvoiceGroup, @Description)"
        Me.SqlInsertCommand6.Connection = Me.SqlConnection1
        Me.SqlInsertCommand6.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceID", System.Data.SqlDbType.VarChar, 5, colInvoiceID), New System.Data.SqlClient.SqlParameter("@InvoiceGroup", System.Data.SqlDbType.VarChar, 20, "InvoiceGroup"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 200, "Description")})
        '
        'SqlSelectCommand6
        '
        Me.SqlSelectCommand6.CommandText = "SELECT InvoiceID, InvoiceGroup, Description FROM tblInvoiceGroup"
        Me.SqlSelectCommand6.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand6
        '
        Me.SqlUpdateCommand6.CommandText = "UPDATE tblInvoiceGroup SET InvoiceID = @InvoiceID, InvoiceGroup = @InvoiceGroup," & _
        " Description = @Description WHERE (InvoiceID = @Original_InvoiceID)"
        Me.SqlUpdateCommand6.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand6.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceID", System.Data.SqlDbType.VarChar, 5, colInvoiceID), New System.Data.SqlClient.SqlParameter("@InvoiceGroup", System.Data.SqlDbType.VarChar, 20, "InvoiceGroup"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 200, "Description"), New System.Data.SqlClient.SqlParameter("@Original_InvoiceID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colInvoiceID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaItemMaster
        '
        Me.sdaItemMaster.DeleteCommand = Me.SqlDeleteCommand7
        Me.sdaItemMaster.InsertCommand = Me.SqlInsertCommand7
        Me.sdaItemMaster.SelectCommand = Me.SqlSelectCommand7
        Me.sdaItemMaster.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblItemMaster, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colItemID, colItemID), New System.Data.Common.DataColumnMapping("ItemCode", "ItemCode"), New System.Data.Common.DataColumnMapping("ItemName", "ItemName"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping(colActivityID, colActivityID), New System.Data.Common.DataColumnMapping(colChargeType, colChargeType), New System.Data.Common.DataColumnMapping("ItemType", "ItemType"), New System.Data.Common.DataColumnMapping("Discount", "Discount"), New System.Data.Common.DataColumnMapping("TaskTimer", "TaskTimer"), New System.Data.Common.DataColumnMapping("LoyaltyCredit", "LoyaltyCredit")})})
        Me.sdaItemMaster.UpdateCommand = Me.SqlUpdateCommand7
        '
        'SqlDeleteCommand7
        '
        Me.SqlDeleteCommand7.CommandText = "DELETE FROM tblItemMaster WHERE (ItemID = @Original_ItemID)"
        Me.SqlDeleteCommand7.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand7.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colItemID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand7
        '
        Me.SqlInsertCommand7.CommandText = resources.GetString("SqlInsertCommand7.CommandText")
        Me.SqlInsertCommand7.Connection = Me.SqlConnection1
        Me.SqlInsertCommand7.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 20, "ItemCode"), New System.Data.SqlClient.SqlParameter("@ItemName", System.Data.SqlDbType.VarChar, 50, "ItemName"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 200, "Description"), New System.Data.SqlClient.SqlParameter("@ActivityID", System.Data.SqlDbType.VarChar, 5, colActivityID), New System.Data.SqlClient.SqlParameter("@ChargeType", System.Data.SqlDbType.Int, 4, colChargeType), New System.Data.SqlClient.SqlParameter("@ItemType", System.Data.SqlDbType.Int, 4, "ItemType"), New System.Data.SqlClient.SqlParameter("@Discount", System.Data.SqlDbType.Bit, 1, "Discount"), New System.Data.SqlClient.SqlParameter("@TaskTimer", System.Data.SqlDbType.Bit, 1, "TaskTimer"), New System.Data.SqlClient.SqlParameter("@LoyaltyCredit", System.Data.SqlDbType.Bit, 1, "LoyaltyCredit")})
        '
        'SqlSelectCommand7
        '
        Me.SqlSelectCommand7.CommandText = "SELECT ItemID, ItemCode, ItemName, Description, ActivityID, ChargeType, ItemTyp" & _
        "e, Discount, TaskTimer, LoyaltyCredit FROM tblItemMaster"
        Me.SqlSelectCommand7.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand7
        '
        Me.SqlUpdateCommand7.CommandText = resources.GetString("SqlUpdateCommand7.CommandText")
        Me.SqlUpdateCommand7.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand7.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 20, "ItemCode"), New System.Data.SqlClient.SqlParameter("@ItemName", System.Data.SqlDbType.VarChar, 50, "ItemName"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 200, "Description"), New System.Data.SqlClient.SqlParameter("@ActivityID", System.Data.SqlDbType.VarChar, 5, colActivityID), New System.Data.SqlClient.SqlParameter("@ChargeType", System.Data.SqlDbType.Int, 4, colChargeType), New System.Data.SqlClient.SqlParameter("@ItemType", System.Data.SqlDbType.Int, 4, "ItemType"), New System.Data.SqlClient.SqlParameter("@Discount", System.Data.SqlDbType.Bit, 1, "Discount"), New System.Data.SqlClient.SqlParameter("@TaskTimer", System.Data.SqlDbType.Bit, 1, "TaskTimer"), New System.Data.SqlClient.SqlParameter("@LoyaltyCredit", System.Data.SqlDbType.Bit, 1, "LoyaltyCredit"), New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colItemID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaItemPrice
        '
        Me.sdaItemPrice.DeleteCommand = Me.SqlDeleteCommand8
        Me.sdaItemPrice.InsertCommand = Me.SqlInsertCommand8
        Me.sdaItemPrice.SelectCommand = Me.SqlSelectCommand8
        Me.sdaItemPrice.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblItemPrice, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colItemID, colItemID), New System.Data.Common.DataColumnMapping(colCountryCode, colCountryCode), New System.Data.Common.DataColumnMapping("BasePrice", "BasePrice"), New System.Data.Common.DataColumnMapping(colTaxCode, colTaxCode), New System.Data.Common.DataColumnMapping(colWithHoldingTax, colWithHoldingTax), New System.Data.Common.DataColumnMapping(colChargeUnit, colChargeUnit), New System.Data.Common.DataColumnMapping("LoyaltyCreditRate", "LoyaltyCreditRate"), New System.Data.Common.DataColumnMapping(colServiceTaxCode, colServiceTaxCode)})})
        Me.sdaItemPrice.UpdateCommand = Me.SqlUpdateCommand8
        '
        'SqlDeleteCommand8
        '
        Me.SqlDeleteCommand8.CommandText = "DELETE FROM tblItemPrice WHERE (CountryCode = @Original_CountryCode) AND (ItemID" & _
        " = @Original_ItemID)"
        Me.SqlDeleteCommand8.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand8.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CountryCode", System.Data.SqlDbType.VarChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCountryCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colItemID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand8
        '
        Me.SqlInsertCommand8.CommandText = resources.GetString("SqlInsertCommand8.CommandText")
        Me.SqlInsertCommand8.Connection = Me.SqlConnection1
        Me.SqlInsertCommand8.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.VarChar, 2, colCountryCode), New System.Data.SqlClient.SqlParameter("@BasePrice", System.Data.SqlDbType.Money, 8, "BasePrice"), New System.Data.SqlClient.SqlParameter("@TaxCode", System.Data.SqlDbType.Int, 4, colTaxCode), New System.Data.SqlClient.SqlParameter("@WithHoldingTax", System.Data.SqlDbType.Int, 4, colWithHoldingTax), New System.Data.SqlClient.SqlParameter("@ChargeUnit", System.Data.SqlDbType.Int, 4, colChargeUnit), New System.Data.SqlClient.SqlParameter("@LoyaltyCreditRate", System.Data.SqlDbType.Money, 8, "LoyaltyCreditRate"), New System.Data.SqlClient.SqlParameter("@ServiceTaxCode", System.Data.SqlDbType.Int, 4, colServiceTaxCode)})
        '
        'SqlSelectCommand8
        '
        Me.SqlSelectCommand8.CommandText = "SELECT ItemID, CountryCode, BasePrice, TaxCode, WithHoldingTax, ChargeUnit, Loya" & _
        "ltyCreditRate, ServiceTaxCode FROM tblItemPrice"
        Me.SqlSelectCommand8.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand8
        '
        Me.SqlUpdateCommand8.CommandText = resources.GetString("SqlUpdateCommand8.CommandText")
        Me.SqlUpdateCommand8.Connection = Me.SqlConnection1
    End Sub

#End Region

End Class
