' Writes a client-edited DataSet back to SQL Server inside one transaction by running a long,
' fixed sequence of table adapters and a few specialised update routines. If every step succeeds
' the transaction is committed; otherwise errors are logged as needed, the transaction is rolled
' back and the exception is rethrown. UpdateData is the shared step for each table. It attaches
' row-event handlers chosen by a concurrency mode, runs the adapter against the dataset table
' named by its first table mapping, and then detaches the handlers. UpdatePreviewData applies the
' same duplicate-key and concurrency handling to two invoice preview adapters, using a transaction
' supplied by its caller.
Option Strict Off
Option Explicit On 

Imports System
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Data
Imports System.DateTime
Imports System.Math
Imports Obretro.HR
Imports OTIISDBLib.Globals
Imports ElmeZo


Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

    'The function is to save all the changes that have been made to the database.
    Public Function SaveChanges(ByVal theChanges As DataSet) As DataSet
        ' A Nothing dataset leaves the function before any transaction is opened, so the caller
        ' gets Nothing back, not an empty dataset.
        If theChanges Is Nothing Then
            'no changes at all
            Exit Function
        End If

        ' Every adapter call below shares the one transaction held in the trans field. Nothing is
        ' committed until all of them have succeeded, so one failure anywhere undoes every table
        ' written before it.
        Try
            BeginTransaction()

            '            'changes are passed to us as a dataset
            '            'we will need to update all of the tables that could possibly have changed
            UpdateData(theChanges, Me.sdaAccountPeriod, ConcurrencyResolusion.LastOneWinPlusIgnorePK, Me.cmtAccountPeriod)
            ' The calls run strictly in this order. LastOneWinPlusIgnorePK also lets a
            ' duplicate-key error on a row be passed over, while LastOneWin only tolerates
            ' concurrency conflicts.
            UpdateData(theChanges, Me.sdaCity, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaCompany, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaCountry, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaLocation, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaLocationIBSSetting, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaLocationPhoneInfo, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaSite, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaSiteEmail, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaInvoiceGroup, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaActivityGroup, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaItemMaster, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaItemPrice, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaAvailableItem, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaSecurityGroup, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaTaskTimerGroup, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaOfficeMarket, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaWallPort, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaServiceItemSplitRate, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaNonOtiisGroupAccountSummary, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaProposedTenancyDefaultItem, ConcurrencyResolusion.LastOneWinPlusIgnorePK)

            '            'Save user information
            UpdateUser(theChanges)

            '            'Save client information
            UpdateData(theChanges, Me.sdaObretroCredential, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            ' UpdateClient runs after the credential adapter and before the contact, address and
            ' other client tables. Moving it changes which rows already exist in the database when
            ' it runs.
            UpdateClient(theChanges)
            UpdateData(theChanges, Me.sdaContact, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaAddress, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaSubClient, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaClientPaymentOption, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            ' The fourth argument fills UpdateData's Topic parameter, so the default taken from
            ' the adapter's first table mapping is not used for these adapters.
            UpdateData(theChanges, Me.sdaClientBankAccount, ConcurrencyResolusion.LastOneWinPlusIgnorePK, Me.cmtClientBankAccount)
            UpdateData(theChanges, Me.sdaClientBadDebt, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaClientDepartment, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaClientCreditCard, ConcurrencyResolusion.LastOneWinPlusIgnorePK, Me.cmtClientCreditCard)
            UpdateData(theChanges, Me.sdaClientCreditCardToken, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaClientGuarantor, ConcurrencyResolusion.LastOneWinPlusIgnorePK, Me.cmtClientGuarantor)
            UpdateData(theChanges, Me.sdaClientOnTravel, ConcurrencyResolusion.LastOneWinPlusIgnorePK, Me.cmtClientOnTravel)
            UpdateData(theChanges, Me.sdaClientPrimaryContact, ConcurrencyResolusion.LastOneWinPlusIgnorePK, Me.cmtClientPrimaryContact)
            UpdateData(theChanges, Me.sdaClientPaymentContact, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaDiskUsageCustomRate, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaDiskUsageDefaultRate, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaDiskUsageVirtualPackageComp, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            ' Overwrites the adapter's update SQL on every save so that only Active, LastUpdated
            ' and Updatedby are written, matched on the original Username alone. Other edited
            ' columns on a modified row are not sent. The adapter's UpdateCommand must already
            ' define the four parameters named here.
            Me.sdaPersonalCredential.UpdateCommand.CommandText = "UPDATE tblPersonalCredential SET Active = @Active, LastUpdated = @LastUpdated, Updatedby = @Updatedby WHERE (Username = @Original_Username)"
            ' Runs after the command text has been replaced, so modified rows in this table go
            ' through the narrowed update statement.
            UpdateData(theChanges, Me.sdaPersonalCredential, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaClientCredential, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaClientTaxNumber, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaContactIDCheck, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaTenancyAgreementSigned, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaOfficeClientSeller, ConcurrencyResolusion.LastOneWinPlusIgnorePK)

            '            'Save invoicing information
            UpdateInvoice(theChanges)
            ' Invoice info is written after UpdateInvoice, not with the other client tables, so
            ' anything that routine writes is already in place when these rows are sent.
            UpdateData(theChanges, Me.sdaClientInvoiceInfo, ConcurrencyResolusion.LastOneWinPlusIgnorePK)

            '            'Save lease information
            UpdateActiveSuite(theChanges)
            ' UpdateActiveSuite runs before the suite and lease adapters, so it works against the
            ' database as it was before this save's suite and lease rows are written.
            UpdateData(theChanges, Me.sdaSuite, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaLease, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaLease_Deleted, ConcurrencyResolusion.LastOneWinPlusIgnorePK)

            '            'Save connection information
            UpdateData(theChanges, Me.sdaExtension, ConcurrencyResolusion.LastOneWin)
            ' UpdateActiveExtension sits between the extension adapter and the allocation
            ' adapters. New extension rows are therefore already written when it runs, but this
            ' save's allocations are not.
            UpdateActiveExtension(theChanges)
            UpdateData(theChanges, Me.sdaExtensionAllocation, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaExtensionAllocation_Deleted, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaExtensionDivert, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaExtensionPool, ConcurrencyResolusion.LastOneWinPlusIgnorePK)

            UpdateData(theChanges, Me.sdaVLAN, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaVLANAllocation, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaVLANAllocation_Deleted, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            ' Unlike the extension case, UpdateActiveVLAN runs after all three VLAN adapters have
            ' finished.
            UpdateActiveVLAN(theChanges)

            '            'Save taxation information
            UpdateData(theChanges, Me.sdaTax, ConcurrencyResolusion.LastOneWin)
            ' Tax tables use LastOneWin, so a duplicate-key error here is not passed over and
            ' aborts the whole save.
            UpdateData(theChanges, Me.sdaTaxRate, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaWithHoldingTax, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaWithHoldingTaxRate, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaServiceTax, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaServiceTaxRate, ConcurrencyResolusion.LastOneWin)

            UpdateData(theChanges, Me.sdaTaxRegion, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaRegionalTax, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaRegionalTaxRate, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaRegionalItemTax, ConcurrencyResolusion.LastOneWin)

            '            'Save timer information
            UpdateData(theChanges, Me.sdaTaskTimerOffset, ConcurrencyResolusion.LastOneWin)

            '            'save enquiries
            UpdateData(theChanges, Me.sdaEnquiryBook, ConcurrencyResolusion.LastOneWin)
            ' The enquiry tables are written head table first, then its follow-up and selection
            ' tables, each as its own adapter pass.
            UpdateData(theChanges, Me.sdaFollowUpItem, ConcurrencyResolusion.LastOneWin) 'At 20071106
            UpdateData(theChanges, Me.sdaEnquiryBook_SuiteSelection, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaEnquiryBook_SuiteDeal, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaEnquiryBook_ValueAdd, ConcurrencyResolusion.LastOneWin)

            '            'Save charges.
            UpdateData(theChanges, Me.sdaRecurringAllocation, ConcurrencyResolusion.LastOneWin)
            ' Each _Deleted adapter is a separate pass over whatever dataset table its own first
            ' mapping names. It runs after the matching main table and tolerates duplicate keys.
            UpdateData(theChanges, Me.sdaRecurringAllocation_Deleted, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaVirtualOfficeAllocation, ConcurrencyResolusion.LastOneWin) 'At 20110930
            UpdateData(theChanges, Me.sdaVirtualOfficeAllocation_Deleted, ConcurrencyResolusion.LastOneWinPlusIgnorePK) 'At 20110930
            UpdateData(theChanges, Me.sdaHottdeskAllocation, ConcurrencyResolusion.LastOneWin) 'At 20110930
            UpdateData(theChanges, Me.sdaHottdeskAllocation_Deleted, ConcurrencyResolusion.LastOneWinPlusIgnorePK) 'At 20110930
            UpdateData(theChanges, Me.sdaRecurringCharge, ConcurrencyResolusion.LastOneWin)
            'Warning: The order is important here. RecurringCharge must be updated before Current Transactions.
            'Otherwise, the charges may be closed (by the "Save new item" and "Save recurring rule change" routine),
            'while the recurring charge may reflect the changed status.
            UpdateData(theChanges, Me.sdaTaskRecord, ConcurrencyResolusion.LastOneWin)
            ' Open and closed task records are separate adapter passes. Both follow the recurring
            ' charge pass, as the warning above requires.
            UpdateData(theChanges, Me.sdaClosedTaskRecord, ConcurrencyResolusion.LastOneWin)
            'At 20090803
            UpdateData(theChanges, Me.sdaCurrentTransaction, ConcurrencyResolusion.LastOneWin)
            ' Transactions, credit notes and tax transactions follow the task records, with closed
            ' variants straight after their open ones.
            UpdateData(theChanges, Me.sdaClosedTransaction, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaCreditNote, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaCreditNoteAllocation, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaTaxTransaction, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaClosedTaxTransaction, ConcurrencyResolusion.LastOneWin)
            'At 20090803

            UpdateData(theChanges, Me.sdaDepositBilled, ConcurrencyResolusion.LastOneWin)

            'UpdateSecurityDeposit WILL ADJUST THE SECURITY DEPOSIT BEING DIRECTLY EDIT
            'IF NEEDED. PLEASE REFER TO THE FUNCTION BELOW, WHICH WRITES THE DEPOSIT ADJ CHARGES
            'TO CURRENTTRANSACTION AND TAXTRANSACTION TABLE .
            'At 20070926
            UpdateSecurityDeposit(theChanges)
            'At 20070926
            UpdateData(theChanges, Me.sdaReceipt, ConcurrencyResolusion.LastOneWin)
            ' Receipts and their allocations follow UpdateSecurityDeposit, so any deposit
            ' adjustment rows it writes already exist when these run.
            UpdateData(theChanges, Me.sdaReceiptAllocation, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaDepositReceipt, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaDepositRefunded, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaJournal, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaJournalAllocation, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaDepositJournal, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaCreditNoteJournal, ConcurrencyResolusion.LastOneWin)

            ' The security matrix and standard code tables are plain LastOneWin passes with no
            ' ordering link to the financial tables shown here.
            UpdateData(theChanges, Me.sdaSecurityMatrix1, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaSecurityMatrix2, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaSecurityMatrix3, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaStandardCode, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaStandardDescription, ConcurrencyResolusion.LastOneWin)

            ' Call billing and external transactions are written before the closed copies of them,
            ' which are saved much later in the sequence.
            UpdateData(theChanges, Me.sdaCallBillingTransaction, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaExternalTransaction, ConcurrencyResolusion.LastOneWin)
            'At 20090707
            UpdateData(theChanges, Me.sdaDictionary, ConcurrencyResolusion.LastOneWin)
            ' The dictionary head table is saved before its activity and invoice variants.
            UpdateData(theChanges, Me.sdaDictionary_Activity, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaDictionary_Invoice, ConcurrencyResolusion.LastOneWin)

            UpdateData(theChanges, Me.sdaCourier, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaCourierWeight, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaCourierZone, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaCourierPrice, ConcurrencyResolusion.LastOneWin)

            'At 20090623
            UpdateData(theChanges, Me.sdaExchangeRate, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            'At 20100114
            UpdateData(theChanges, Me.sdaExchangeRateHistory, ConcurrencyResolusion.LastOneWinPlusIgnorePK)

            'At 20090713
            UpdateData(theChanges, Me.sdaDeliveryOption, ConcurrencyResolusion.LastOneWinPlusIgnorePK)

            ' Billing period tolerates duplicate keys, but netbilling info, saved right after it,
            ' does not.
            UpdateData(theChanges, Me.sdaBillingPeriod, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaNetbillingInfo, ConcurrencyResolusion.LastOneWin)

            ' CBS team master precedes client, allocation and variation data in this order.
            UpdateData(theChanges, Me.sdaCBSTeamMaster, ConcurrencyResolusion.LastOneWin) 'Update CBS Team information
            UpdateData(theChanges, Me.sdaCBSClient, ConcurrencyResolusion.LastOneWin) 'Update CBS Client information
            UpdateData(theChanges, Me.sdaCBSTeamAllocation, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaCBSVariationData, ConcurrencyResolusion.LastOneWin)

            UpdateData(theChanges, Me.sdaVirtualPackageCount, ConcurrencyResolusion.LastOneWinPlusIgnorePK) 'At 20110927
            UpdateData(theChanges, Me.sdaSmartOfficeCount, ConcurrencyResolusion.LastOneWinPlusIgnorePK) 'At 20111012

            ' The report collection is written before the report security matrix.
            UpdateData(theChanges, Me.sdaReportCollection, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaReportSecurityMatrix, ConcurrencyResolusion.LastOneWin)

            ' Manual items tolerate duplicate keys and concurrency conflicts alike.
            UpdateData(theChanges, Me.sdaDTManualItem, ConcurrencyResolusion.LastOneWinPlusIgnorePK)

            'net mis 2.0
            UpdateData(theChanges, Me.sdaWirelessUser, ConcurrencyResolusion.LastOneWinPlusIgnorePK) 'at 20151001

            'Booking
            UpdateData(theChanges, Me.sdaResourceType, ConcurrencyResolusion.LastOneWin)
            ' Resource types precede resources, and both precede the three booking rule tables,
            ' which pass over duplicate keys.
            UpdateData(theChanges, Me.sdaResource, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaBookingAfterHourRule, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaBookingWeeklyRule, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaBookingHolidayRule, ConcurrencyResolusion.LastOneWinPlusIgnorePK)

            'Hottdesk
            UpdateData(theChanges, Me.sdaHottdeskService, ConcurrencyResolusion.LastOneWin)
            ' Hottdesk services and packages are saved before the availability and
            ' service-on-package tables that sit between and after them.
            UpdateData(theChanges, Me.sdaHottdeskServiceAvailability, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaHottdeskPackage, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaHottdeskServiceOnPackage, ConcurrencyResolusion.LastOneWinPlusIgnorePK)

            'At 20080621 
            UpdateData(theChanges, Me.sdaPINCode, ConcurrencyResolusion.LastOneWin)

            'At 20081027
            UpdateData(theChanges, Me.sdaObretroTeam, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            ' Team messages are saved after the team table in the same pass group.
            UpdateData(theChanges, Me.sdaObretroTeamMessage, ConcurrencyResolusion.LastOneWinPlusIgnorePK)

            'At 20091002
            UpdateData(theChanges, Me.sdaProposalItem, ConcurrencyResolusion.LastOneWinPlusIgnorePK)

            'At 20110420, 20110919
            UpdateData(theChanges, Me.sdaVirtualSalesActive, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            ' The active package and service tables are written before the client package and
            ' service tables that follow.
            UpdateData(theChanges, Me.sdaHottdeskClientPackageActive, ConcurrencyResolusion.LastOneWinPlusIgnorePK) 'At 20111111
            UpdateData(theChanges, Me.sdaHottdeskClientServiceActive, ConcurrencyResolusion.LastOneWinPlusIgnorePK) 'At 20110919
            UpdateData(theChanges, Me.sdaHottdeskClientPackage, ConcurrencyResolusion.LastOneWin) 'At 20110425
            UpdateData(theChanges, Me.sdaHottdeskClientService, ConcurrencyResolusion.LastOneWin) 'At 20110425

            'At 20110919 for Virtual Package
            UpdateData(theChanges, Me.sdaVirtualOfficeClientCreation, ConcurrencyResolusion.LastOneWin)
            ' The virtual office block ends with the closed copies of charges, receipts, journals,
            ' deposits and allocations. All of them run after their open counterparts earlier in
            ' the sequence.
            UpdateData(theChanges, Me.sdaVirtualOfficeProduct, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaVirtualOfficePackage, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaVirtualOfficePackagedItem, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaVirtualOfficePromotion, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaSiteSetUpFee, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            UpdateData(theChanges, Me.sdaOfficePreApproval, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            ' Closed tables use LastOneWin, so a duplicate key in any of them aborts the save.
            UpdateData(theChanges, Me.sdaClosedRecurringCharge, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaClosedCreditNote, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaClosedReceipt, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaClosedReceiptAllocation, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaClosedJournal, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaClosedJournalAllocation, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaClosedDepositBilled, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaClosedDepositReceipt, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaClosedDepositJournal, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaClosedCallBillingTransaction, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaClosedExternalTransaction, ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaClosedExtensionAllocation, ConcurrencyResolusion.LastOneWin)

            'At 20091002 / 20110427 at 20110919
            UpdateData(theChanges, Me.sdaVirtualSales, ConcurrencyResolusion.LastOneWinPlusIgnorePK)
            ' The primary site table follows the virtual sales table.
            UpdateData(theChanges, Me.sdaVirtualPrimarySite, ConcurrencyResolusion.LastOneWinPlusIgnorePK)

            ' Loyalty credit transactions are a single LastOneWin pass.
            UpdateData(theChanges, Me.sdaLoyaltyCreditTransaction, ConcurrencyResolusion.LastOneWin) 'At 20101022

            ' Global clients are written before their links.
            UpdateData(theChanges, Me.sdaGlobalClient, ConcurrencyResolusion.LastOneWin) 'At 20110923
            UpdateData(theChanges, Me.sdaGlobalClientLink, ConcurrencyResolusion.LastOneWin) 'At 20111026

            ' Contact rows here tolerate duplicate keys.
            UpdateData(theChanges, Me.sdaVCLSContact, ConcurrencyResolusion.LastOneWinPlusIgnorePK) 'At 20171115

            ' Workstation packages are a single LastOneWin pass.
            UpdateData(theChanges, Me.sdaWorkStationPackage, ConcurrencyResolusion.LastOneWin) 'At 20150611

            ' Client benefits are the last table written before the commit.
            UpdateData(theChanges, Me.sdaClientBenefit, ConcurrencyResolusion.LastOneWin) 'At 20191127 


            ' Commit is reached only if every call above returned without throwing. Rows that the
            ' handlers allowed to continue past an error do not stop the commit.
            trans.Commit()

            ' Returns the same DataSet instance that was passed in. After the adapter passes its
            ' rows reflect the update, since adapters accept changes on successful rows by
            ' default.
            Return theChanges
        Catch sqlEx As SqlException
            ' Only SQL errors are logged here before rollback. The specific exceptions caught
            ' below are rolled back without logging.
            LogSQLErr(sqlEx)
            RollBackTransaction(trans, sqlEx, False)
            ' A bare Throw rethrows the original exception with its stack trace intact, so callers
            ' can still tell the specific exception types apart.
            Throw
        Catch ex1 As ElmeZo.SuiteInUseException
            ' Each of these catch blocks rolls back and rethrows the same exception unchanged.
            ' They differ only in the type they match, and they must stay above the general
            ' Exception catch to be reached.
            RollBackTransaction(trans, ex1, False)
            Throw
        Catch ex1 As ElmeZo.ExtensionInUseException
            RollBackTransaction(trans, ex1, False)
            Throw
        Catch ex1 As ElmeZo.InvalidUsernameException
            RollBackTransaction(trans, ex1, False)
            Throw
        Catch ex1 As ElmeZo.ClientAlreadyExistException
            RollBackTransaction(trans, ex1, False)
            Throw
        Catch ex1 As ElmeZo.VLANInUseException
            RollBackTransaction(trans, ex1, False)
            Throw

        Catch ex1 As ElmeZo.InvalidReceiptException

            RollBackTransaction(trans, ex1, False)
            Throw

        Catch ex1 As ElmeZo.ConcurrentDepositRefundException

            RollBackTransaction(trans, ex1, False)
            Throw

        Catch ex1 As ElmeZo.LeaseAlreadyReviewedException

            RollBackTransaction(trans, ex1, False)
            Throw

        Catch ex1 As ElmeZo.BookingAlreadyPostedException

            RollBackTransaction(trans, ex1, False)
            Throw
        Catch ex1 As ElmeZo.HottdeskUserAlreadyExistException

            RollBackTransaction(trans, ex1, False)
            Throw

        Catch ex1 As ElmeZo.ConcurrentUpdateException

            RollBackTransaction(trans, ex1, False)
            Throw

        Catch ex1 As DBConcurrencyException

            ' Concurrency conflicts that a handler did not turn into Continue arrive here and
            ' abort the whole save.
            RollBackTransaction(trans, ex1, False)
            Throw

        Catch ex As Exception

            ' Any other failure is logged with its full text and stack before rollback.
            LogErr("SAVING DATA:" & vbCrLf & ex.ToString)
            RollBackTransaction(trans, ex, False)
            Throw

        Finally
            ' The Finally block runs on both the commit and the rethrow paths. It always clears
            ' the shared transaction field and closes the connection, so each call to SaveChanges
            ' leaves the component with no open transaction.
            trans = Nothing
            Me.SqlConnection1.Close()
        End Try
    End Function

    ''' <summary>
    ''' Saves one adapter's table within the current transaction. The adapter must have at least one
    ''' table mapping, because index 0 is read without a check.
    ''' </summary>
    Private Sub UpdateData(ByVal theChanges As DataSet, _
            ByVal sdaAdapter As SqlDataAdapter, _
            ByVal ConcurrencyResolution As ConcurrencyResolusion, _
            Optional ByVal Topic As String = "")

        ' An empty Topic is replaced by the first mapping's source table name, so a mapping
        ' sourced from "tblCity" turns "" into "tblCity".
        If Topic.Length = 0 Then
            Topic = sdaAdapter.TableMappings(0).SourceTable
        End If

        ' There is no Case Else, so any other mode attaches no handler and any row error ends the
        ' Update call with an exception.
        Select Case ConcurrencyResolution
            ' The RowUpdating handler lets the adapter continue past a duplicate-key error, and
            ' the RowUpdated handler deals with concurrency results.
            Case ConcurrencyResolusion.LastOneWinPlusIgnorePK
                'Handle Concurrency.
                AddHandler sdaAdapter.RowUpdated, _
                            AddressOf sdaAdapter_RowUpdatedLastOneWinWithIgnorePK

                'Handle PK-violation exception.
                AddHandler sdaAdapter.RowUpdating, _
                            AddressOf sdaAdapter_RowUpdatingIgnorePKViolation

            ' Only a RowUpdated handler is attached, so a duplicate-key error is not passed over
            ' in this mode.
            Case ConcurrencyResolusion.LastOneWin
                'Handle Concurrency.
                AddHandler sdaAdapter.RowUpdated, _
                         AddressOf sdaAdapter_RowUpdatedLastOneWin
                'To be used for tables with variable primary keys

            Case ConcurrencyResolusion.IgnoreDeleteOnly
                ' This mode attaches only the RowUpdated handler that it names and adds no
                ' duplicate-key handling.
                AddHandler sdaAdapter.RowUpdated, _
                        AddressOf sdaAdapter_RowUpdatedIgnoreDeleteOnly

        End Select

        ' The adapters are fields reused on every save. Detaching in Finally keeps handlers from
        ' piling up across calls or staying attached after an exception.
        Try
            ' Passing the source table name makes the adapter resolve the dataset table through
            ' its own mapping, so one dataset can feed all the adapters above.
            sdaAdapter.Update(theChanges, sdaAdapter.TableMappings(0).SourceTable)
        Finally
            ' All four handlers are removed whichever mode was chosen. In VB, removing a handler
            ' that was never added does nothing, so this needs no Select Case.
            RemoveHandler sdaAdapter.RowUpdated, AddressOf sdaAdapter_RowUpdatedLastOneWinWithIgnorePK
            RemoveHandler sdaAdapter.RowUpdating, AddressOf sdaAdapter_RowUpdatingIgnorePKViolation
            RemoveHandler sdaAdapter.RowUpdated, AddressOf sdaAdapter_RowUpdatedLastOneWin
            RemoveHandler sdaAdapter.RowUpdated, AddressOf sdaAdapter_RowUpdatedIgnoreDeleteOnly
        End Try
    End Sub

    ''' <summary>
    ''' Saves the invoice preview header and line rows inside a transaction supplied by the caller,
    ''' not the trans field used by SaveChanges.
    ''' </summary>
    Private Sub UpdatePreviewData(ByVal PreviewData As DataSet, _
                               ByVal myTrans As SqlTransaction)
        ' A Nothing dataset skips everything, including the command setup, so the transaction
        ' argument is not touched.
        If Not PreviewData Is Nothing Then
            'Add transaction to adapters
            Me.sdaInvoicePreview.InsertCommand.Connection = myTrans.Connection
            Me.sdaInvoicePreview.UpdateCommand.Connection = myTrans.Connection
            Me.sdaInvoicePreview.DeleteCommand.Connection = myTrans.Connection

            Me.sdaInvoiceLinePreview.InsertCommand.Connection = myTrans.Connection
            Me.sdaInvoiceLinePreview.UpdateCommand.Connection = myTrans.Connection
            Me.sdaInvoiceLinePreview.DeleteCommand.Connection = myTrans.Connection

            ' After this step every command of both adapters runs within the caller's transaction,
            ' so the caller decides whether the preview rows are committed.
            Me.sdaInvoicePreview.InsertCommand.Transaction = myTrans
            Me.sdaInvoicePreview.UpdateCommand.Transaction = myTrans
            Me.sdaInvoicePreview.DeleteCommand.Transaction = myTrans

            Me.sdaInvoiceLinePreview.InsertCommand.Transaction = myTrans
            Me.sdaInvoiceLinePreview.UpdateCommand.Transaction = myTrans
            Me.sdaInvoiceLinePreview.DeleteCommand.Transaction = myTrans

            'Handle PK-violation exception.
            AddHandler Me.sdaInvoicePreview.RowUpdating, AddressOf Me.sdaAdapter_RowUpdatingIgnorePKViolation
            ' Both adapters get the duplicate-key handler, matching the LastOneWinPlusIgnorePK
            ' mode of UpdateData.
            AddHandler Me.sdaInvoiceLinePreview.RowUpdating, AddressOf Me.sdaAdapter_RowUpdatingIgnorePKViolation

            'Handle Concurrency.
            AddHandler Me.sdaInvoicePreview.RowUpdated, AddressOf Me.sdaAdapter_RowUpdatedLastOneWinWithIgnorePK
            ' Both adapters also get the same concurrency handler that UpdateData uses for that
            ' mode.
            AddHandler Me.sdaInvoiceLinePreview.RowUpdated, AddressOf Me.sdaAdapter_RowUpdatedLastOneWinWithIgnorePK

            Try
                ' The header adapter runs before the line adapter. Each call uses the dataset
                ' overload with no table name, so each adapter picks its table through its own
                ' default mapping.
                Me.sdaInvoicePreview.Update(PreviewData)
                Me.sdaInvoiceLinePreview.Update(PreviewData)
            Finally
                ' Handlers are removed in Finally so these reused adapters never keep them after a
                ' failed update.
                RemoveHandler Me.sdaInvoicePreview.RowUpdating, AddressOf Me.sdaAdapter_RowUpdatingIgnorePKViolation
                RemoveHandler Me.sdaInvoiceLinePreview.RowUpdating, AddressOf Me.sdaAdapter_RowUpdatingIgnorePKViolation
                RemoveHandler Me.sdaInvoicePreview.RowUpdated, AddressOf Me.sdaAdapter_RowUpdatedLastOneWinWithIgnorePK
                RemoveHandler Me.sdaInvoiceLinePreview.RowUpdated, AddressOf Me.sdaAdapter_RowUpdatedLastOneWinWithIgnorePK
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Lets a row through when its error is SQL Server error 2627, a primary key or unique
    ''' constraint violation. Any other error, or no error, leaves the status as the adapter set it.
    ''' </summary>
    Private Sub sdaAdapter_RowUpdatingIgnorePKViolation(ByVal sender As Object, _
                                                    ByVal e As SqlRowUpdatingEventArgs)
        ' TypeOf guards the cast, so a non-SQL error or a Nothing Errors value falls through
        ' without an exception.
        If TypeOf e.Errors Is SqlException AndAlso _
           DirectCast(e.Errors, SqlException).Number = 2627 Then
            ' Continue tells the adapter to go on with the next row instead of failing the whole
            ' Update call.
            e.Status = UpdateStatus.Continue
        End If
    End Sub

    ''' <summary>
    ''' Used for the LastOneWin mode. It acts only on concurrency conflicts reported after a row's
    ''' command has run.
    ''' </summary>
    Private Sub sdaAdapter_RowUpdatedLastOneWin(ByVal sender As Object, _
            ByVal e As SqlRowUpdatedEventArgs)

        ' A DBConcurrencyException is what the adapter reports when an update or delete affects
        ' zero rows, for example when the row was changed or removed by another user.
        If TypeOf e.Errors Is DBConcurrencyException Then
            ' With Continue the conflict no longer stops the adapter, so the remaining rows are
            ' still sent and SaveChanges can still commit.
            e.Status = UpdateStatus.Continue
        End If
    End Sub

End Class
