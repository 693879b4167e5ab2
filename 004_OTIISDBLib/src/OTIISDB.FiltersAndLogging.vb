' Builds an OTIISDataSet for a given username and site id, and holds shared helpers for rolling
' back failed transactions and recording errors. GetFilteredDataSet drives the flow.
' GenerateFilters first turns the site id into SQL WHERE clauses held in instance fields.
' LoadFilters then has FilterCmdInAdapter append one of those clauses to each chosen
' SqlDataAdapter's SelectCommand text. Finally the Read methods Fill every adapter into the shared
' ds field. Filters must be built and applied before any Fill, because each Fill runs whatever
' command text its adapter holds at that moment.
#Region "    Imports "

Imports ElmeZo.OTIISException
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports ValbeRel.Obretro.OTIIS.Data
Imports ValbeRel.Obretro.OTIIS.Utility

#End Region

Partial Public Class OTIISDB : Inherits ComponentModel.Component

#Region "    Fields  "

#End Region

#Region "    Properties  "

#End Region


#Region "    Methods "

    ''' <summary>
    ''' Rolls back Trans after a failure described by e, then by default rethrows e to the caller. A
    ''' Nothing transaction skips the rollback and goes straight to the rethrow decision. When
    ''' ThrowOriginalException is False, a successful rollback returns normally, so the caller must
    ''' handle e itself.
    ''' </summary>
    Private Shared Sub RollBackTransaction(ByVal Trans As SqlTransaction, ByVal e As Exception, Optional ByVal ThrowOriginalException As Boolean = True)
        Try
            ' Only a SqlException from Rollback is caught here; any other exception type raised by
            ' Rollback escapes to the caller in place of e.
            If Not Trans Is Nothing Then Trans.Rollback()
        Catch ex As SqlException
            ' ADO.NET sets SqlTransaction.Connection to Nothing once the transaction is no longer
            ' usable, for example after the connection has closed. In that case the rollback
            ' failure is dropped and control falls through to the rethrow of e. Otherwise a new
            ' Exception is thrown with e as its InnerException, so the original cause stays
            ' reachable.
            If Trans.Connection Is Nothing = False Then
                Throw New Exception("An exception of type " + ex.GetType().ToString() + " was encountered while attempting to roll back the transaction.", e)
            End If
        End Try
        ' Throw e rethrows the same exception object that was passed in, so callers catch the
        ' original type, such as a SqlException, rather than a wrapper.
        If ThrowOriginalException = True Then
            Throw e
        End If
    End Sub

    ''' <summary>
    ''' Public shared entry point that hands the message unchanged to Globals.LogErr, so callers of
    ''' OTIISDB can log without referencing Globals directly.
    ''' </summary>
    Public Shared Sub LogErr(ByVal Message As String)
        Globals.LogErr(Message)
    End Sub

    ''' <summary>
    ''' Writes one entry to the Windows event log under the AppName source. Any exception, whether
    ''' from checking the source, creating it or writing the entry, is caught and discarded, so this
    ''' method never raises an error to its caller.
    ''' </summary>
    Private Shared Sub WriteToEventLog(ByVal Entry As String, ByVal EventType As EventLogEntryType)
        Dim appLog As New EventLog()
        Try
            ' The source must be registered before WriteEntry can use it. It is created once,
            ' bound to the LogName log, and later calls find it already present.
            If Not (System.Diagnostics.EventLog.SourceExists(AppName)) Then
                System.Diagnostics.EventLog.CreateEventSource(AppName, LogName)
            End If
            ' The source must be set on the EventLog instance before WriteEntry; the instance is
            ' not disposed after use.
            appLog.Source = AppName
            appLog.WriteEntry(Entry, EventType)
        Catch e As Exception
        End Try
    End Sub

    'Returns the resulting filtered DataSet based on username and site
    Private Function GetFilteredDataSet(ByVal Username As String, ByVal SiteID As String) As DataSet
        ' A fresh OTIISDataSet replaces whatever ds held before, so each call returns only the
        ' rows loaded by this call. Every Fill below writes into this same shared field.
        ds = New OTIISDataSet()
        ' Must run before the reads, since it rewrites the SelectCommand text of the adapters that
        ' the following Fill calls execute.
        LoadFilters(Username, SiteID)
        ' Core, then user, then client and debtor tables are filled in this order. Each Fill adds
        ' rows to the table named in ds, creating that table first if the dataset lacks it.
        ReadCoreDataTables()
        ReadUserDataTables()
        ReadClientAndDebtorDataTables()
        Return ds
    End Function

    ''' <summary>
    ''' Loads client-related and transactional tables. Most of these adapters were given a
    ''' ClientOnDefaultSite, Site, ClientOrNULL or parent-record filter in LoadFilters, so only rows
    ''' for the chosen site's clients reach ds. Adapters not passed to FilterCmdInAdapter run with
    ''' whatever command text they already hold.
    ''' </summary>
    Private Sub ReadClientAndDebtorDataTables()

        sdaAccountPeriod.Fill(ds, tblAccountPeriod)
        sdaActiveSuite.Fill(ds, tblActiveSuite)
        sdaActiveExtension.Fill(ds, tblActiveExtension)
        sdaActiveVLAN.Fill(ds, tblActiveVLAN)
        sdaBookingWeeklyRule.Fill(ds, tblBookingWeeklyRule)
        sdaBookingHolidayRule.Fill(ds, tblBookingHolidayRule)
        sdaBookingItemAvailable.Fill(ds, tblBookingItemAvailable)
        sdaClient.Fill(ds, tblClient)
        sdaClientBankAccount.Fill(ds, tblClientBankAccount)
        sdaClientCreditCard.Fill(ds, tblClientCreditCard)
        sdaClientGuarantor.Fill(ds, tblClientGuarantor)
        sdaClientOnTravel.Fill(ds, tblClientOnTravel)
        sdaClientTaxNumber.Fill(ds, tblClientTaxNumber)
        sdaClientPrimaryContact.Fill(ds, tblClientPrimaryContact)
        sdaClientBenefit.Fill(ds, tblClientBenefit)
        sdaPersonalCredential.Fill(ds, tblPersonalCredential)
        sdaClientCredential.Fill(ds, tblClientCredential)
        sdaWorkStationPackage.Fill(ds, tblClientWorkstationPackagesEnrollment)
        sdaCallBillingTransaction.Fill(ds, tblCallBillingTransaction)
        sdaCreditNote.Fill(ds, tblCreditNote)
        sdaCurrentTransaction.Fill(ds, tblCurrentTransaction)
        sdaExternalTransaction.Fill(ds, tblExternalTransaction)
        sdaDepositBilled.Fill(ds, tblDepositBilled)
        sdaEnquiryBook.Fill(ds, tblEnquiryBook)
        sdaInvoice.Fill(ds, tblInvoice)
        sdaJournal.Fill(ds, tblJournal)
        sdaLease.Fill(ds, tblLease)
        sdaRecurringCharge.Fill(ds, tblRecurringCharge)
        sdaReceipt.Fill(ds, tblReceipt)
        sdaSecurityDeposit.Fill(ds, tblSecurityDeposit)
        sdaTaxTransaction.Fill(ds, tblTaxTransaction)
        sdaTaskRecord.Fill(ds, tblTaskRecord)
        sdaExtensionAllocation.Fill(ds, tblExtensionAllocation)
        sdaHottdeskAllocation.Fill(ds, tblHottdeskAllocation)
        sdaRecurringAllocation.Fill(ds, tblRecurringAllocation)
        sdaVLANAllocation.Fill(ds, tblVLANAllocation)
        sdaVirtualOfficeAllocation.Fill(ds, tblVirtualOfficeAllocation)
        sdaPINCode.Fill(ds, tblPINCode)
        sdaHottdeskClientPackageActive.Fill(ds, tblHottdeskClientPackageActive)
        sdaHottdeskClientPackage.Fill(ds, tblHottdeskClientPackage)
        sdaWirelessUser.Fill(ds, tblWirelessUser)
        sdaResource.Fill(ds, tblResource)
        sdaObretroTeam.Fill(ds, tblObretroTeam)
        sdaVirtualSalesActive.Fill(ds, tblVirtualSalesActive)
        sdaNetbillingInfo.Fill(ds, tblNetBillingInfo)
        sdaCBSClient.Fill(ds, tblCBSClient)
        sdaCBSTeamAllocation.Fill(ds, tblCBSTeamAllocation)
        sdaContact.Fill(ds, tblContact)
        sdaAddress.Fill(ds, tblAddress)
        sdaSubClient.Fill(ds, tblSubClient)

        ' sdaDeliveryOption and sdaPINCode carry the ClientOnDefaultSite filter, like the client
        ' tables above.
        sdaDeliveryOption.Fill(ds, tblDeliveryOption)

        ' These four enquiry child tables use the Enquiry filter, so they hold only rows belonging
        ' to enquiries selected by that clause.
        sdaFollowUpItem.Fill(ds, tblFollowUpItem)
        sdaEnquiryBook_SuiteSelection.Fill(ds, tblEnquiryBook_SuiteSelection)
        sdaEnquiryBook_SuiteDeal.Fill(ds, tblEnquiryBook_SuiteDeal)
        sdaEnquiryBook_ValueAdd.Fill(ds, tblEnquiryBook_ValueAdd)

        ' Allocation and deposit tables are narrowed through their parent receipt, journal or
        ' credit note filters, rather than directly by client.
        sdaExtensionDivert.Fill(ds, tblExtensionDivert)
        sdaReceiptAllocation.Fill(ds, tblReceiptAllocation)
        sdaDepositReceipt.Fill(ds, tblDepositReceipt)
        sdaCreditNoteAllocation.Fill(ds, tblCreditNoteAllocation)
        sdaJournalAllocation.Fill(ds, tblJournalAllocation)
        sdaDepositJournal.Fill(ds, tblDepositJournal)

        ' The courier tables chain together: sdaCourier is filtered by country, and price, weight
        ' and zone are filtered through the Courier clause.
        sdaCourier.Fill(ds, tblCourier)
        sdaCourierPrice.Fill(ds, tblCourierPrice)
        sdaCourierWeight.Fill(ds, tblCourierWeight)
        sdaCourierZone.Fill(ds, tblCourierZone)
        sdaComments.Fill(ds, tblComments)
        sdaCommentsSnr.Fill(ds, tblCommentsSnr)
        sdaCommentsOutstanding.Fill(ds, tblCommentsOutstanding)
        sdaVirtualPackageCount.Fill(ds, tblVirtualPackageCount)
        sdaSmartOfficeCount.Fill(ds, tblSmartOfficeCount)
        sdaCommentsVariation.Fill(ds, tblCommentsVariation)
        sdaCommentsVariationSnr.Fill(ds, tblCommentsVariationSnr)
        sdaWorkStationPackage.Fill(ds, tblClientWorkstationPackagesEnrollment)

    End Sub

    ''' <summary>
    ''' Loads reference and lookup data. Of these adapters, only sdaVLAN and sdaExtension
    ''' (Location), sdaSuite and sdaProposalItem (Site) receive a filter in LoadFilters; the rest
    ''' load their full command results.
    ''' </summary>
    Private Sub ReadCoreDataTables()
        sdaVLAN.Fill(ds, tblVLAN)
        sdaExtension.Fill(ds, tblExtension)
        sdaSuite.Fill(ds, tblSuite)

        sdaSpaceMeasurement.Fill(ds, tblSpaceMeasurement)

        sdaActivityGroup.Fill(ds, tblActivityGroup)
        sdaAffinityRate.Fill(ds, tblAffinityRate)
        sdaCBSTeamMaster.Fill(ds, tblCBSTeamMaster)
        sdaChargeType.Fill(ds, tblChargeType)
        sdaChargeUnit.Fill(ds, tblChargeUnit)

        sdaCity.Fill(ds, tblCity)
        sdaClientType.Fill(ds, tblClientType)
        sdaCompany.Fill(ds, tblCompany)
        sdaCountry.Fill(ds, tblCountry)
        sdaCreditCard.Fill(ds, tblCreditCard)
        sdaCurrency.Fill(ds, tblCurrency)
        sdaDeliveryMethod.Fill(ds, tblDeliveryMethod)
        sdaDepartment.Fill(ds, tblDepartment)

        sdaDictionary.Fill(ds, tblDictionary)
        sdaDictionary_Activity.Fill(ds, tblDictionary_Activity)
        sdaDictionary_Invoice.Fill(ds, tblDictionary_Invoice)
        sdaEnquirySource.Fill(ds, tblEnquirySource)
        sdaEnquiryStatus.Fill(ds, tblEnquiryStatus)
        sdaExchangeRate.Fill(ds, tblExchangeRate)
        sdaInvoiceGroup.Fill(ds, tblInvoiceGroup)

        sdaItemMaster.Fill(ds, tblItemMaster)
        sdaItemType.Fill(ds, tblItemType)

        sdaJournalType.Fill(ds, tblJournalType)
        sdaLanguage.Fill(ds, tblLanguage)
        sdaLocation.Fill(ds, tblLocation)
        sdaPaymentMethod.Fill(ds, tblPaymentMethod)
        sdaPaymentType.Fill(ds, tblPaymentType)
        sdaPeriodStatus.Fill(ds, tblPeriodStatus)

        sdaProposalItemType.Fill(ds, tblProposalItemType)
        sdaProposalItem.Fill(ds, tblProposalItem)

        sdaResourceType.Fill(ds, tblResourceType)
        sdaSiteType.Fill(ds, tblSiteType)
        sdaSite.Fill(ds, tblSite)
        sdaServiceItemSplitRate.Fill(ds, tblServiceItemSplitRate)
        sdaStandardCode.Fill(ds, tblStandardCode)
        sdaTax.Fill(ds, tblTax)

        sdaTaxRate.Fill(ds, tblTaxRate)
        sdaVirtualTerminationCode.Fill(ds, tblVirtualTerminationCode)
        sdaWithHoldingTax.Fill(ds, tblWithHoldingTax)
        sdaWithHoldingTaxRate.Fill(ds, tblWithHoldingTaxRate)
        sdaBookingItemMaster.Fill(ds, tblBookingItemMaster)

        sdaHottdeskService.Fill(ds, tblHottdeskService)
        sdaHottdeskPackage.Fill(ds, tblHottdeskPackage)
        sdaHottdeskServiceOnPackage.Fill(ds, tblHottdeskServiceOnPackage)

        ' Finishes the core load with item prices, available items and billing periods. Of these,
        ' only sdaAvailableItem was given a filter, the Site one.
        ReadDataBasedOnCountry()

    End Sub

    ''' <summary>
    ''' Fills three tables into ds. sdaAvailableItem runs with the Site clause appended in
    ''' LoadFilters, while sdaItemPrice and sdaBillingPeriod run with their existing command text.
    ''' </summary>
    Private Sub ReadDataBasedOnCountry()
        sdaItemPrice.Fill(ds, tblItemPrice)
        sdaAvailableItem.Fill(ds, tblAvailableItem)
        sdaBillingPeriod.Fill(ds, tblBillingPeriod)
    End Sub

    ''' <summary>
    ''' Only sdaUserOnSite (User filter) and sdaObretroCredential are filtered. Security groups,
    ''' menus, security matrices, users, task timers and report tables load in full.
    ''' </summary>
    Private Sub ReadUserDataTables()

        sdaSecurityGroup.Fill(ds, tblSecurityGroup)
        sdaMenuList1.Fill(ds, tblMenuList1)
        sdaMenuList2.Fill(ds, tblMenuList2)
        sdaMenuList3.Fill(ds, tblMenuList3)
        sdaSecurityMatrix1.Fill(ds, tblSecurityMatrix1)
        sdaSecurityMatrix2.Fill(ds, tblSecurityMatrix2)
        sdaSecurityMatrix3.Fill(ds, tblSecurityMatrix3)
        sdaTaskTimerGroup.Fill(ds, tblTaskTimerGroup)
        sdaTaskTimerOffset.Fill(ds, tblTaskTimerOffSet)
        sdaUser.Fill(ds, tblUser)
        sdaUserOnSite.Fill(ds, tblUserOnSite)
        sdaObretroCredential.Fill(ds, tblObretroCredential)

        sdaReportCollection.Fill(ds, tblReportCollection)
        sdaReportSecurityMatrix.Fill(ds, tblReportSecurityMatrix)

    End Sub

    ''' <summary>
    ''' Applies a filter type to each adapter that needs narrowing. The mapping here decides which
    ''' rows each table will hold, so adding a new adapter without a line here leaves its query
    ''' unchanged.
    ''' </summary>
    Private Sub LoadFilters(ByVal username As String, ByVal SiteID As String)

        ' Must run first: FilterCmdInAdapter only copies the _...Filter fields, so skipping this
        ' would append stale clauses from a previous call, or Nothing on the first call.
        GenerateFilters(username, SiteID)
        FilterCmdInAdapter(sdaAccountPeriod, Globals.OTIISDBCmdFilterType.AccountPeriod)
        FilterCmdInAdapter(sdaExtension, Globals.OTIISDBCmdFilterType.Location)
        FilterCmdInAdapter(sdaVLAN, Globals.OTIISDBCmdFilterType.Location)

        ' sdaClient uses DefaultSite, while the client child tables below use ClientOnDefaultSite,
        ' which is built separately from the same SiteID in GenerateFilters.
        FilterCmdInAdapter(sdaClient, Globals.OTIISDBCmdFilterType.DefaultSite)
        FilterCmdInAdapter(sdaClientBankAccount, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaClientCreditCard, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaClientGuarantor, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaClientOnTravel, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaClientPrimaryContact, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaClientTaxNumber, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaProposalItem, Globals.OTIISDBCmdFilterType.Site)

        FilterCmdInAdapter(sdaSuite, Globals.OTIISDBCmdFilterType.Site)
        FilterCmdInAdapter(sdaAvailableItem, Globals.OTIISDBCmdFilterType.Site)
        FilterCmdInAdapter(sdaEnquiryBook, Globals.OTIISDBCmdFilterType.Site)

        FilterCmdInAdapter(sdaCBSClient, Globals.OTIISDBCmdFilterType.Site)
        FilterCmdInAdapter(sdaCBSTeamAllocation, Globals.OTIISDBCmdFilterType.Site)
        FilterCmdInAdapter(sdaBookingHolidayRule, Globals.OTIISDBCmdFilterType.Site)
        FilterCmdInAdapter(sdaResource, Globals.OTIISDBCmdFilterType.Site)
        FilterCmdInAdapter(sdaBookingItemAvailable, Globals.OTIISDBCmdFilterType.Site)
        FilterCmdInAdapter(sdaObretroTeam, Globals.OTIISDBCmdFilterType.Site)

        FilterCmdInAdapter(sdaCallBillingTransaction, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaExternalTransaction, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        ' sdaBookingSummary, sdaBookingItemSummary, sdaInvoicePreview, sdaInvoiceLinePreview and
        ' sdaInvoiceLine are not filled by the Read methods. Their command text is still changed
        ' here, so any later Fill on them uses these filters.
        FilterCmdInAdapter(sdaBookingSummary, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaBookingItemSummary, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaCreditNote, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaReceipt, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaJournal, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaCurrentTransaction, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaTaskRecord, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaDepositBilled, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaSecurityDeposit, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaRecurringCharge, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaVirtualSalesActive, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)

        ' ClientOrNULL is used for the active suite, extension and VLAN tables and for extension
        ' diverts. Its clause comes from GetFilterbyClientOrNull in GenerateFilters.
        FilterCmdInAdapter(sdaActiveSuite, Globals.OTIISDBCmdFilterType.ClientOrNULL)
        FilterCmdInAdapter(sdaActiveExtension, Globals.OTIISDBCmdFilterType.ClientOrNULL)
        FilterCmdInAdapter(sdaActiveVLAN, Globals.OTIISDBCmdFilterType.ClientOrNULL)
        FilterCmdInAdapter(sdaLease, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaVLANAllocation, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaVirtualOfficeAllocation, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaExtensionAllocation, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaRecurringAllocation, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaHottdeskAllocation, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)

        FilterCmdInAdapter(sdaNetbillingInfo, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)

        FilterCmdInAdapter(sdaHottdeskClientPackageActive, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaHottdeskClientPackage, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaWirelessUser, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)

        FilterCmdInAdapter(sdaClientCredential, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaContact, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaAddress, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaSubClient, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)

        FilterCmdInAdapter(sdaDeliveryOption, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaPINCode, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)

        FilterCmdInAdapter(sdaInvoice, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaInvoicePreview, Globals.OTIISDBCmdFilterType.ClientOnDefaultSite)
        FilterCmdInAdapter(sdaInvoiceLinePreview, Globals.OTIISDBCmdFilterType.InvoiceLinePreview)
        FilterCmdInAdapter(sdaFollowUpItem, Globals.OTIISDBCmdFilterType.Enquiry)
        FilterCmdInAdapter(sdaEnquiryBook_SuiteSelection, Globals.OTIISDBCmdFilterType.Enquiry)
        FilterCmdInAdapter(sdaEnquiryBook_SuiteDeal, Globals.OTIISDBCmdFilterType.Enquiry)
        FilterCmdInAdapter(sdaEnquiryBook_ValueAdd, Globals.OTIISDBCmdFilterType.Enquiry)
        FilterCmdInAdapter(sdaExtensionDivert, Globals.OTIISDBCmdFilterType.ClientOrNULL)
        FilterCmdInAdapter(sdaInvoiceLine, Globals.OTIISDBCmdFilterType.InvoiceLine)
        FilterCmdInAdapter(sdaReceiptAllocation, Globals.OTIISDBCmdFilterType.Receipt)
        FilterCmdInAdapter(sdaDepositReceipt, Globals.OTIISDBCmdFilterType.Receipt)
        FilterCmdInAdapter(sdaJournalAllocation, Globals.OTIISDBCmdFilterType.Journal)
        FilterCmdInAdapter(sdaDepositJournal, Globals.OTIISDBCmdFilterType.Journal)
        FilterCmdInAdapter(sdaCreditNoteAllocation, Globals.OTIISDBCmdFilterType.CreditNote)
        FilterCmdInAdapter(sdaCourier, Globals.OTIISDBCmdFilterType.Country)
        FilterCmdInAdapter(sdaCourierPrice, Globals.OTIISDBCmdFilterType.Courier)
        FilterCmdInAdapter(sdaCourierWeight, Globals.OTIISDBCmdFilterType.Courier)
        FilterCmdInAdapter(sdaCourierZone, Globals.OTIISDBCmdFilterType.Courier)
        FilterCmdInAdapter(sdaCommentsVariation, Globals.OTIISDBCmdFilterType.CommentVariation)
        FilterCmdInAdapter(sdaCommentsVariationSnr, Globals.OTIISDBCmdFilterType.CommentVariation)
        FilterCmdInAdapter(sdaComments, Globals.OTIISDBCmdFilterType.Comment)
        FilterCmdInAdapter(sdaCommentsSnr, Globals.OTIISDBCmdFilterType.Comment)
        FilterCmdInAdapter(sdaCommentsOutstanding, Globals.OTIISDBCmdFilterType.Comment)
        FilterCmdInAdapter(sdaVirtualPackageCount, Globals.OTIISDBCmdFilterType.Comment)
        FilterCmdInAdapter(sdaSmartOfficeCount, Globals.OTIISDBCmdFilterType.Comment)
        ' These two are the only user-side adapters filtered. User uses GetFilterbyUsername, and
        ' ObretroCredential limits credentials to users whose status is 1.
        FilterCmdInAdapter(sdaUserOnSite, Globals.OTIISDBCmdFilterType.User)
        FilterCmdInAdapter(sdaObretroCredential, Globals.OTIISDBCmdFilterType.ObretroCredential)
        FilterCmdInAdapter(sdaPersonalCredential, Globals.OTIISDBCmdFilterType.Credential)

    End Sub

    ''' <summary>
    ''' Appends the filter to the adapter's SelectCommand text, in place of the WHERE clause an
    ''' earlier pass left there. Each base SELECT must therefore hold no WHERE of its own and end
    ''' where a " WHERE ..." clause can follow. A filter type with no matching Case leaves the
    ''' command unfiltered.
    ''' </summary>
    Private Sub FilterCmdInAdapter(ByVal sqlAdapter As SqlDataAdapter, ByVal CmdFilterType As OTIISDBLib.Globals.OTIISDBCmdFilterType)

        SetFilter(sqlAdapter, "")
        With sqlAdapter

            ' Each case appends the matching _...Filter string produced by GenerateFilters. Every
            ' string starts with a space, so for example "SELECT * FROM tblUser" becomes "SELECT *
            ' FROM tblUser WHERE Username in (...)".
            Select Case CmdFilterType
                Case Globals.OTIISDBCmdFilterType.Location
                    .SelectCommand.CommandText += _LocationFilter

                Case Globals.OTIISDBCmdFilterType.Site
                    .SelectCommand.CommandText += _SiteFilter

                Case Globals.OTIISDBCmdFilterType.DefaultSite
                    .SelectCommand.CommandText += _DefaultSiteFilter

                Case Globals.OTIISDBCmdFilterType.Client
                    .SelectCommand.CommandText += _ClientFilter

                Case Globals.OTIISDBCmdFilterType.ClientOrNULL
                    '00007 - Japan Implementation - Start
                    .SelectCommand.CommandText += _ClientOrNULL
                    '00007 - Japan Implementation - End

                Case Globals.OTIISDBCmdFilterType.ClientOnDefaultSite
                    .SelectCommand.CommandText += _ClientOnDefaultSite

                Case Globals.OTIISDBCmdFilterType.Enquiry
                    .SelectCommand.CommandText += _EnquiryFilter

                Case Globals.OTIISDBCmdFilterType.InvoiceLine
                    .SelectCommand.CommandText += _InvoiceLineFilter

                Case Globals.OTIISDBCmdFilterType.CreditNote
                    .SelectCommand.CommandText += _CreditNoteFilter

                Case Globals.OTIISDBCmdFilterType.Receipt
                    .SelectCommand.CommandText += _ReceiptFilter
                Case Globals.OTIISDBCmdFilterType.Journal
                    .SelectCommand.CommandText += _JournalFilter
                Case Globals.OTIISDBCmdFilterType.InvoiceLinePreview
                    .SelectCommand.CommandText += _InvoiceLinePreviewFilter

                Case Globals.OTIISDBCmdFilterType.Country
                    .SelectCommand.CommandText += _CountryFilter
                    '00018 - Courier Implementation - Start
                Case Globals.OTIISDBCmdFilterType.Courier
                    .SelectCommand.CommandText += _CourierFilter
                    '00018 - Courier Implementation - End
                Case Globals.OTIISDBCmdFilterType.CommentVariation
                    .SelectCommand.CommandText += _CommentVariationFilter
                Case Globals.OTIISDBCmdFilterType.Comment
                    .SelectCommand.CommandText += _CommentFilter
                Case Globals.OTIISDBCmdFilterType.AccountPeriod
                    .SelectCommand.CommandText += _AccountPeriodFilter
                Case Globals.OTIISDBCmdFilterType.User
                    .SelectCommand.CommandText += _UserFilter
                Case Globals.OTIISDBCmdFilterType.Credential
                    .SelectCommand.CommandText += _CredentialFilter
                Case Globals.OTIISDBCmdFilterType.ObretroCredential
                    .SelectCommand.CommandText += _ObretroCredentialFilter
            End Select

        End With

    End Sub

    ''' <summary>
    ''' Computes every filter clause once per load and stores it in instance fields, which
    ''' FilterCmdInAdapter reads. Each generator takes only SiteID, except GetFilterbyUsername,
    ''' which also receives the username, and GetFilterbyObretroCredential, which takes nothing.
    ''' </summary>
    Private Sub GenerateFilters(ByVal Username As String, ByVal SiteID As String)

        ' The User filter keeps users with Status=1 plus any username that appears in
        ' tblTaskRecord.
        _UserFilter = GetFilterbyUsername(Username, SiteID)
        _CredentialFilter = GetFilterbyCredential(SiteID)
        _ObretroCredentialFilter = GetFilterbyObretroCredential()
        _SiteFilter = GetFilterbySite(SiteID)
        _LocationFilter = GetFilterbyLocation(SiteID)
        _ClientFilter = GetFilterbyClient(SiteID)
        _ClientOrNULL = GetFilterbyClientOrNull(SiteID)
        _ClientOnDefaultSite = GetFilterbyClientOnDefaultSite(SiteID)
        _DefaultSiteFilter = GetFilterbyDefaultSite(SiteID)

        _EnquiryFilter = GetFilterbyEnquiry(SiteID)
        ' The InvoiceLine filter is built by GetFilterbyInvoice; the preview filter comes from
        ' GetFilterbyInvoicePreivew, spelled as declared.
        _InvoiceLineFilter = GetFilterbyInvoice(SiteID)
        _CreditNoteFilter = GetFilterbyCreditNote(SiteID)
        _ReceiptFilter = GetFilterbyReceipt(SiteID)
        _InvoiceLinePreviewFilter = GetFilterbyInvoicePreivew(SiteID)
        _JournalFilter = GetFilterbyJournal(SiteID)
        _CountryFilter = GetFilterByCountry(SiteID)
        '00018 - Courier Implementation - Start
        _CourierFilter = GetFilterByCourier(SiteID)
        '00018 - Courier Implementation - End
        _CommentVariationFilter = GetFilterByCommentVariation(SiteID)
        _CommentFilter = GetFilterByComment(SiteID)
        ' The AccountPeriod filter is produced by GetFilterbyPeriodStatus from the site id.
        _AccountPeriodFilter = GetFilterbyPeriodStatus(SiteID)
    End Sub

    ''' <summary>
    ''' Returns a fixed clause that keeps credential rows whose OTIISUsername belongs to a tblUser
    ''' row with Status=1. It does not vary with the site.
    ''' </summary>
    Private Function GetFilterbyObretroCredential() As String

        Return " WHERE OTIISUsername in (Select Username From tblUser where Status=1)"
    End Function

    ''' <summary>
    ''' Builds the clause for personal credentials, which keeps a username in either of two cases.
    ''' The first is a username linked in tblClientCredential to a non-terminated client whose
    ''' DefaultSite equals SiteID. The second is a username mapped in tblObretroCredential to a
    ''' tblUser row with Status=1.
    ''' </summary>
    Private Function GetFilterbyCredential(ByVal SiteID As String) As String

        ' SiteID is placed inside a quoted SQL string literal, and Replace doubles each single
        ' quote so the literal stays closed. For example, the site id A'B becomes
        ' DefaultSite='A''B'.
        Return " WHERE Username in (Select Username from tblClientCredential where ClientID in (select ClientID from tblClient Where Terminated =0 AND DefaultSite='" & Replace(SiteID, "'", "''") & "')) Or Username in (Select Username from tblObretroCredential WHERE OTIISUsername in (SELECT Username From tblUser where Status=1))"

    End Function

    ''' <summary>
    ''' The returned clause is the same for every call, as neither the username nor SiteID appears
    ''' in it. It selects active users (Status=1) plus any username referenced by a task record.
    ''' </summary>
    Private Function GetFilterbyUsername(ByVal username As String, ByVal SiteID As String) As String

        Return " WHERE Username in (Select Username from tblUser where Status=1) Or Username in (SELECT Username FROM tblTaskRecord)"

    End Function

#End Region

End Class
