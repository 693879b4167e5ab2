' Builds the database side of a billing component: SQL WHERE fragments scoped to one site, the
' datasets that load reference and transaction tables through shared data adapters, and a few
' single-value lookups. The filter helpers return text that starts with a space and " Where ", and
' several nest one another, so a site ID flows from the outer filter into inner subqueries. The
' call-billing loaders first rewrite the adapters' select text through SetFilter, then bind any
' needed parameter, then fill a new DataSet, and last add DataRelations between the filled tables.
' The adapters and their command text are shared instance state, so a filter set by one loader
' stays in force for every later fill through the same instance. The lookup methods at the end
' each run one parameterised query on SqlConnection1 and close that connection before returning.
Imports System.Data.SqlClient
Imports OTFunctions
Imports GC = System.GC
Imports Obretro.Framework.Configuration
Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Declaration "
    ''' <summary>
    ''' Numeric codes for kinds of comment, starting at 1 so that no member holds the default value
    ''' 0.
    ''' </summary>
    Public Enum CommentType
        Comments = 1
        CommentsSnr = 2
        CommentsOutstanding = 3
        CommentsOutStandingSnr = 4
    End Enum
    ''' <summary>
    ''' Numeric codes for variation comments, also starting at 1.
    ''' </summary>
    Public Enum VariationCommentType
        CommentsVariation = 1
        CommentsVariationSnr = 2
    End Enum
#End Region

#Region " Call Billing Module "



#Region " DataBind "
    ''' <summary>
    ''' Doubles every single quote so the value stays inside one quoted T-SQL literal, e.g. O'Hara
    ''' becomes O''Hara. The filter builders below pass each SiteID and PeriodCode through this
    ''' before concatenating it.
    ''' </summary>
    Private Function EscapeSqlLiteral(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    Private Function GetFilterbyPeriodStatus(ByVal SiteID As String) As String
        Return " Where PeriodStatus < 5"
    End Function

    ''' <summary>
    ''' The base site filter. GetFilterbyEnquiry, GetFilterbyActiveExtension and GetFilterByCountry
    ''' embed it as the WHERE clause of their inner selects.
    ''' </summary>
    Private Function GetFilterbySite(ByVal SiteID As String) As String
        Return " Where SiteID ='" & EscapeSqlLiteral(SiteID) & "'"
    End Function
    ''' <summary>
    ''' Limits rows to clients that are not terminated and whose default site is the given site.
    ''' </summary>
    Private Function GetFilterbyClientOnDefaultSite(ByVal SiteID As String) As String
        Return " Where ClientID in (select ClientID from tblClient Where Terminated =0 AND DefaultSite='" & EscapeSqlLiteral(SiteID) & "')"
    End Function
    Private Function GetFilterbyLocation(ByVal SiteID As String) As String
        Return " Where LocationCode in (Select LocationCode from tblSite where SiteID ='" & EscapeSqlLiteral(SiteID) & "')"
    End Function

    ''' <summary>
    ''' Meant for tblClient itself, since it tests Terminated and DefaultSite directly.
    ''' GetFilterbyClient and GetFilterbyClientOrNull wrap it in a subquery on tblClient.
    ''' </summary>
    Private Function GetFilterbyDefaultSite(ByVal SiteID As String) As String
        Return " Where Terminated = 0 AND (DefaultSite ='" & EscapeSqlLiteral(SiteID) & "')"
    End Function

    ''' <summary>
    ''' For SiteID "S1" this yields " Where ClientID in (select ClientID from tblClient  Where
    ''' Terminated = 0 AND (DefaultSite ='S1'))". The invoice, credit note, receipt and journal
    ''' filters nest it one level deeper.
    ''' </summary>
    Private Function GetFilterbyClient(ByVal SiteID As String) As String
        Return " Where ClientID in (select ClientID from tblClient " & GetFilterbyDefaultSite(SiteID) & ")"
    End Function

    ''' <summary>
    ''' A row matches when it belongs to the site and either has no client or has a live client
    ''' whose default site is that same site. Rows at the site tied to terminated clients or to
    ''' clients defaulting elsewhere are excluded.
    ''' </summary>
    Private Function GetFilterbyClientOrNull(ByVal SiteID As String) As String
        Return " Where (ClientID is NULL AND SiteID='" & EscapeSqlLiteral(SiteID) & "') or (SiteID='" & EscapeSqlLiteral(SiteID) & "' AND ClientID in (select ClientID from tblClient " & GetFilterbyDefaultSite(SiteID) & "))"
    End Function

    Private Function GetFilterbyEnquiry(ByVal SiteID As String) As String
        Return " Where EnquiryRefNo in (select EnquiryRefNo from tblEnquiryBook " & GetFilterbySite(SiteID) & ")"
    End Function

    ''' <summary>
    ''' ExtensionNo and LocationCode are each tested against their own subquery, so a row matches
    ''' when its number and its location each occur among the site's active extensions, not
    ''' necessarily in the same active-extension row.
    ''' </summary>
    Private Function GetFilterbyActiveExtension(ByVal SiteID As String) As String
        Return " Where ExtensionNo in (select ExtensionNo from tblActiveExtension " & GetFilterbySite(SiteID) & ") AND LocationCode in (select LocationCode from tblActiveExtension " & GetFilterbySite(SiteID) & ")"
    End Function

    ''' <summary>
    ''' Selects rows whose invoice belongs to a live client defaulting to the site, two subquery
    ''' levels deep.
    ''' </summary>
    Private Function GetFilterbyInvoice(ByVal SiteID As String) As String
        Return " Where InvoiceNo in (select InvoiceNo from tblInvoice " & GetFilterbyClient(SiteID) & ")"
    End Function
    Private Function GetFilterbyInvoicePreivew(ByVal SiteID As String) As String 'This one does not apllied the filter on billed invoice
        Return " Where InvoiceNo in (select InvoiceNo from tblInvoicePreview " & GetFilterbyClient(SiteID) & ")"
    End Function
    ''' <summary>
    ''' Unlike the single-argument overload, this one matches preview invoices by their own SiteID
    ''' and PeriodCode and only checks that the client is not terminated, not the client's default
    ''' site.
    ''' </summary>
    Private Function GetFilterbyInvoicePreivew(ByVal SiteID As String, ByVal PeriodCode As String) As String 'This one does not apllied the filter on billed invoice
        Return " Where InvoiceNo in (select InvoiceNo from tblInvoicePreview where SiteID='" & EscapeSqlLiteral(SiteID) & "' AND PeriodCode='" & EscapeSqlLiteral(PeriodCode) & "' AND ClientID in (SELECT ClientID FROM tblClient WHERE Terminated=0))"
    End Function

    Private Function GetFilterbyCreditNote(ByVal SiteID As String) As String
        Return " Where CreditNoteID in (select CreditNoteID from tblCreditNote " & GetFilterbyClient(SiteID) & ")"
    End Function

    Private Function GetFilterbyReceipt(ByVal SiteID As String) As String
        Return " Where ReceiptNo in (select ReceiptNo from tblReceipt " & GetFilterbyClient(SiteID) & ")"
    End Function
    Private Function GetFilterbyJournal(ByVal SiteID As String) As String
        Return " Where JournalNo in (select JournalNo from tblJournal " & GetFilterbyClient(SiteID) & ")"
    End Function

    ''' <summary>
    ''' Walks site to location, location to city, and city to country, so the result keeps the
    ''' country of the site's location. For a site whose location lies in a city of country X, only
    ''' CountryCode X rows pass.
    ''' </summary>
    Private Function GetFilterByCountry(ByVal SiteID As String) As String
        Return " where CountryCode in (select CountryCode from tblCity where CityCode in (select CityCode from tblLocation where LocationCode in (select LocationCode from tblLocation where LocationCode in (select locationCode from tblSite " & GetFilterbySite(SiteID) & "))))"
    End Function
    ''' <summary>
    ''' Keeps couriers registered in the site's country, reusing the country chain above.
    ''' </summary>
    Private Function GetFilterByCourier(ByVal SiteID As String) As String
        Return " where CourierCode in (select CourierCode from tblCourier " & GetFilterByCountry(SiteID) & ")"
    End Function
    ''' <summary>
    ''' Keeps open (Closed = 0) rows for one site, producing the same text as GetFilterByComment.
    ''' </summary>
    Private Function GetFilterByCommentVariation(ByVal SiteID As String) As String
        Return " where Closed = 0 AND SiteID= '" & EscapeSqlLiteral(SiteID) & "'"
    End Function
    Private Function GetFilterByComment(ByVal SiteID As String) As String
        Return " where Closed = 0 AND SiteID='" & EscapeSqlLiteral(SiteID) & "'"
    End Function

    ''' <summary>
    ''' Each call rebuilds the shared ds field from scratch through Init, so earlier references
    ''' still point at the old DataSet and the new one is what gets related and returned.
    ''' </summary>
    Public Function GetFullDataSet() As DataSet
        Init()
        BuildRelationShip(ds)
        Return ds
    End Function

    ''' <summary>
    ''' Replaces the field with a new typed OTIISDataSet and fills each table through its shared
    ''' adapter. Any filter or parameter that LoadFilterForCBS or GetClientCallBillingDataSet left
    ''' on sdaClient, sdaContact, sdaExtensionAllocation or sdaExtensionDivert therefore also limits
    ''' these fills.
    ''' </summary>
    Private Sub Init()

        ds = New OTIISDataSet

        sdaActivityGroup.Fill(ds, tblActivityGroup)
        sdaAvailableItem.Fill(ds, tblAvailableItem)
        sdaDepartment.Fill(ds, tblDepartment)
        sdaCountry.Fill(ds, tblCountry)
        sdaCity.Fill(ds, tblCity)
        sdaCompany.Fill(ds, tblCompany)
        sdaCurrency.Fill(ds, tblCurrency)
        sdaDeliveryMethod.Fill(ds, tblDeliveryMethod)
        sdaDeliveryOption.Fill(ds, tblDeliveryOption)
        sdaInvoiceGroup.Fill(ds, tblInvoiceGroup)
        sdaItemMaster.Fill(ds, tblItemMaster)
        sdaItemPrice.Fill(ds, tblItemPrice)
        sdaJournalType.Fill(ds, tblJournalType)
        sdaLocation.Fill(ds, tblLocation)
        sdaLanguage.Fill(ds, tblLanguage)
        sdaSite.Fill(ds, tblSite)
        sdaSiteType.Fill(ds, tblSiteType)
        sdaExtension.Fill(ds, tblExtension)
        sdaSuite.Fill(ds, tblSuite)
        sdaSpaceMeasurement.Fill(ds, tblSpaceMeasurement)
        sdaActiveSuite.Fill(ds, tblActiveSuite)
        sdaTax.Fill(ds, tblTax)
        sdaTaxRate.Fill(ds, tblTaxRate)
        sdaWithHoldingTax.Fill(ds, tblWithHoldingTax)
        sdaWithHoldingTaxRate.Fill(ds, tblWithHoldingTaxRate)
        sdaAccountPeriod.Fill(ds, tblAccountPeriod)
        sdaPeriodStatus.Fill(ds, tblPeriodStatus)
        sdaChargeType.Fill(ds, tblChargeType)
        sdaClientType.Fill(ds, tblClientType)
        sdaClient.Fill(ds, tblClient)
        sdaContact.Fill(ds, tblContact)
        sdaAddress.Fill(ds, tblAddress)
        sdaUser.Fill(ds, tblUser)
        sdaSecurityGroup.Fill(ds, tblSecurityGroup)
        sdaUserOnSite.Fill(ds, tblUserOnSite)
        sdaEnquiryBook.Fill(ds, tblEnquiryBook)
        sdaEnquirySource.Fill(ds, tblEnquirySource)
        sdaEnquiryStatus.Fill(ds, tblEnquiryStatus)
        sdaFollowUpItem.Fill(ds, tblFollowUpItem)
        sdaLease.Fill(ds, tblLease)
        sdaExtensionAllocation.Fill(ds, tblExtensionAllocation)
        sdaExtensionDivert.Fill(ds, tblExtensionDivert)
        sdaRecurringAllocation.Fill(ds, tblRecurringAllocation)
        sdaRecurringCharge.Fill(ds, tblRecurringCharge)
        sdaCurrentTransaction.Fill(ds, tblCurrentTransaction)
        sdaChargeUnit.Fill(ds, tblChargeUnit)
        sdaCreditNote.Fill(ds, tblCreditNote)
        sdaInvoice.Fill(ds, tblInvoice)
        sdaCreditNoteAllocation.Fill(ds, tblCreditNoteAllocation)
        sdaReceipt.Fill(ds, tblReceipt)
        sdaReceiptAllocation.Fill(ds, tblReceiptAllocation)
        sdaSecurityDeposit.Fill(ds, tblSecurityDeposit)
        sdaDepositReceipt.Fill(ds, tblDepositReceipt)
        sdaDepositJournal.Fill(ds, tblDepositJournal)
        sdaDepositBilled.Fill(ds, tblDepositBilled)
        sdaSubClient.Fill(ds, tblSubClient)
        sdaTaskTimerGroup.Fill(ds, tblTaskTimerGroup)
        sdaTaskTimerOffset.Fill(ds, tblTaskTimerOffSet)
        sdaTaskRecord.Fill(ds, tblTaskRecord)
        sdaPaymentMethod.Fill(ds, tblPaymentMethod)
        sdaMenuList1.Fill(ds, tblMenuList1)
        sdaMenuList2.Fill(ds, tblMenuList2)
        sdaMenuList3.Fill(ds, tblMenuList3)
        sdaSecurityMatrix1.Fill(ds, tblSecurityMatrix1)
        sdaSecurityMatrix2.Fill(ds, tblSecurityMatrix2)
        sdaSecurityMatrix3.Fill(ds, tblSecurityMatrix3)
        sdaStandardCode.Fill(ds, tblStandardCode)
        sdaStandardDescription.Fill(ds, tblStandardDescription)

        sdaActiveExtension.Fill(ds, tblActiveExtension)
        sdaCreditCard.Fill(ds, tblCreditCard)
        sdaPaymentType.Fill(ds, tblPaymentType)

        sdaVLAN.Fill(ds, tblVLAN)
        sdaActiveVLAN.Fill(ds, tblActiveVLAN)
        sdaVLANAllocation.Fill(ds, tblVLANAllocation)

        sdaVirtualOfficeAllocation.Fill(ds, tblVirtualOfficeAllocation)

        sdaDictionary.Fill(ds, tblDictionary)
        sdaDictionary_Activity.Fill(ds, tblDictionary_Activity)
        sdaDictionary_Invoice.Fill(ds, tblDictionary_Invoice)

        sdaCallBillingTransaction.Fill(ds, tblCallBillingTransaction)
        sdaExternalTransaction.Fill(ds, tblExternalTransaction)

        sdaCourier.Fill(ds, tblCourier)
        sdaCourierPrice.Fill(ds, tblCourierPrice)
        sdaCourierWeight.Fill(ds, tblCourierWeight)
        sdaCourierZone.Fill(ds, tblCourierZone)

        sdaAffinityRate.Fill(ds, tblAffinityRate)
        sdaExchangeRate.Fill(ds, tblExchangeRate)



        sdaHottdeskAllocation.Fill(ds, tblHottdeskAllocation)
        sdaJournal.Fill(ds, tblJournal)
        sdaJournalAllocation.Fill(ds, tblJournalAllocation)
        sdaNetbillingInfo.Fill(ds, tblNetBillingInfo)
        sdaBillingPeriod.Fill(ds, tblBillingPeriod)
        sdaCBSClient.Fill(ds, tblCBSClient)
        sdaCBSTeamAllocation.Fill(ds, tblCBSTeamAllocation)

        sdaReportCollection.Fill(ds, tblReportCollection)
        sdaReportSecurityMatrix.Fill(ds, tblReportSecurityMatrix)

        'New
        sdaResourceType.Fill(ds, tblResourceType)
        sdaResource.Fill(ds, tblResource)

        'Booking
        sdaBookingWeeklyRule.Fill(ds, tblBookingWeeklyRule)
        sdaBookingHolidayRule.Fill(ds, tblBookingHolidayRule)
        sdaBookingItemMaster.Fill(ds, tblBookingItemMaster)
        sdaBookingSummary.Fill(ds, tblBookingSummary)
        sdaBookingItemSummary.Fill(ds, tblBookingItemSummary)

        'Obretro Team
        sdaObretroTeam.Fill(ds, tblObretroTeam)

        'Virtual Office Sales select commands
        sdaVirtualSalesActive.Fill(ds, tblVirtualSalesActive)
        sdaVirtualTerminationCode.Fill(ds, tblVirtualTerminationCode)

        'Workstation Package And Workstation Config
        sdaWorkStationPackage.Fill(ds, tblClientWorkstationPackagesEnrollment)

        'Client Benefit
        sdaClientBenefit.Fill(ds, tblClientBenefit)

        'Schema-----------------------
        sdaInvoiceLine.FillSchema(ds, SchemaType.Mapped, tblInvoiceLine)
        sdaClosedTaskRecord.FillSchema(ds, SchemaType.Mapped, tblClosedTaskRecord)
        sdaClosedTransaction.FillSchema(ds, SchemaType.Mapped, tblClosedTransaction)
        sdaClosedRecurringCharge.FillSchema(ds, SchemaType.Mapped, tblClosedRecurringCharge)
        sdaClosedCreditNote.FillSchema(ds, SchemaType.Mapped, tblClosedCreditNote)
        sdaClosedCreditNoteAllocation.FillSchema(ds, SchemaType.Mapped, tblClosedCreditNoteAllocation)
        sdaClosedReceipt.FillSchema(ds, SchemaType.Mapped, tblClosedReceipt)
        sdaClosedReceiptAllocation.FillSchema(ds, SchemaType.Mapped, tblClosedReceiptAllocation)
        sdaClosedDepositReceipt.FillSchema(ds, SchemaType.Mapped, tblClosedDepositReceipt)
        sdaClosedCallBillingTransaction.FillSchema(ds, SchemaType.Mapped, tblClosedCallBillingTransaction)
        sdaClosedExternalTransaction.FillSchema(ds, SchemaType.Mapped, tblClosedExternalTransaction)
        sdaClosedExtensionAllocation.FillSchema(ds, SchemaType.Mapped, tblClosedExtensionAllocation)
        sdaClosedDepositBilled.FillSchema(ds, SchemaType.Mapped, tblClosedDepositBilled)
        sdaInvoicePreview.FillSchema(ds, SchemaType.Mapped, tblInvoicePreview)
        sdaInvoiceLinePreview.FillSchema(ds, SchemaType.Mapped, tblInvoiceLinePreview)
        sdaClosedJournal.FillSchema(ds, SchemaType.Mapped, tblClosedJournal)
        sdaClosedJournalAllocation.FillSchema(ds, SchemaType.Mapped, tblClosedJournalAllocation)
    End Sub

#End Region


    ''' <summary>
    ''' Uses a plain local DataSet, not the typed field, so tables and columns come only from what
    ''' the adapters return. LoadFilterForCBS must run before the fills, and BuildRelationShipForCBS
    ''' after them, because the relations need every table present.
    ''' </summary>
    Public Function GetCBSDataSet() As DataSet
        Dim ds As New DataSet
        LoadFilterForCBS()
        sdaAccountPeriod.Fill(ds, tblAccountPeriod)
        sdaCompany.Fill(ds, tblCompany)
        sdaLocation.Fill(ds, tblLocation)
        sdaSite.Fill(ds, tblSite)
        sdaExtension.Fill(ds, tblExtension)
        sdaExtensionAllocation.Fill(ds, tblExtensionAllocation)
        sdaExtensionDivert.Fill(ds, tblExtensionDivert)
        sdaClient.Fill(ds, tblClient)
        sdaContact.Fill(ds, tblContact)
        sdaClientDepartment.Fill(ds, tblClientDepartment)
        sdaItemType.Fill(ds, tblItemType)
        sdaInvoiceGroup.Fill(ds, tblInvoiceGroup)
        sdaActivityGroup.Fill(ds, tblActivityGroup)
        sdaCountry.Fill(ds, tblCountry)
        sdaCity.Fill(ds, tblCity)
        sdaTax.Fill(ds, tblTax)
        sdaTaxRate.Fill(ds, tblTaxRate)
        sdaItemMaster.Fill(ds, tblItemMaster)
        sdaCallBillingTransaction.Fill(ds, tblCallBillingTransaction)
        sdaDepartment.Fill(ds, tblDepartment)
        sdaCBSTeamMaster.Fill(ds, tblCBSTeamMaster)
        sdaCBSClient.Fill(ds, tblCBSClient)
        sdaCBSTeamAllocation.Fill(ds, tblCBSTeamAllocation)
        sdaCBSBillCode.Fill(ds, tblCBSBillCode)
        sdaCBSVariationData.Fill(ds, tblCBSVariationData)

        BuildRelationShipForCBS(ds)
        Return ds
    End Function
    ''' <summary>
    ''' Appends a Terminated = 0 client filter to the shared adapters' select text, and the change
    ''' stays for later fills through this instance. Each filter starts with WHERE and replaces any
    ''' WHERE clause the adapter text already has.
    ''' </summary>
    Private Sub LoadFilterForCBS()
        ' Each filter starts with a space and WHERE, which is the form SetFilter expects when it
        ' cuts off and replaces the existing clause.
        Dim FilterOfClient As String = " WHERE Terminated=0"
        Dim FilterOftblClientDepartment As String = " Where ClientID in (Select ClientID from tblClient where Terminated=0)"

        SetFilter(sdaClient, FilterOfClient)
        SetFilter(sdaClientDepartment, FilterOftblClientDepartment)
        SetFilter(sdaContact, FilterOftblClientDepartment) ' Ok SELECT * From TblContact WHERE ClientID in (Select ClientID from tblClient where Terminated=0)
        SetFilter(sdaExtensionAllocation, FilterOftblClientDepartment) ' Ok SELECT * From TblExtensionAllocation WHERE ClientID in (Select ClientID from tblClient where Terminated=0)

    End Sub
    Private Sub LoadFilterForCBS(ByVal LocationCode As String)
        Dim FilterOfClient As String = " WHERE Terminated = 0 AND DefaultSite in (Select SiteID from tblSite where LocationCode=@LocationCode)"
        Dim FilterOftblClientDepartment As String = " WHERE ClientID in (SELECT ClientID from tblClient WHERE Terminated = 0 AND DefaultSite in (Select SiteID from tblSite where LocationCode=@LocationCode))"
        Dim FilterOfExtensionDivert As String = " WHERE ExtensionRefNo in (SELECT ExtensionRefNo From tblExtensionAllocation WHERE ClientID in (SELECT ClientID from tblClient WHERE Terminated = 0  AND DefaultSite in (Select SiteID from tblSite where LocationCode=@LocationCode)))"
        SetFilter(sdaClient, FilterOfClient)
        SetFilter(sdaContact, FilterOftblClientDepartment) ' Okey

        SetFilter(sdaClientDepartment, FilterOftblClientDepartment)
        SetFilter(sdaExtensionAllocation, FilterOftblClientDepartment) ' ok
        SetFilter(sdaExtensionDivert, FilterOfExtensionDivert) 'Ok

    End Sub

    ''' <summary>
    ''' Finds the first " WHERE " in the command text, ignoring case, keeps only what comes before
    ''' it, and appends the new filter. For example, "SELECT * FROM tblClient WHERE X=1" becomes
    ''' "SELECT * FROM tblClient WHERE Terminated=0". Anything after that first WHERE, including an
    ''' ORDER BY, is dropped, and text with no WHERE simply gets the filter appended.
    ''' </summary>
    Private Sub SetFilter(ByVal sda As SqlDataAdapter, ByVal Filter As String)
        Dim commandText As String = sda.SelectCommand.CommandText
        Dim pos As Integer = InStr(1, commandText, " WHERE ", CompareMethod.Text)
        If pos > 0 Then commandText = Left(commandText, pos - 1)
        sda.SelectCommand.CommandText = commandText & Filter
    End Sub

    Private Sub SetLocationCodeParameter(ByVal cmd As SqlCommand, ByVal LocationCode As String)
        If cmd.Parameters.Contains("@LocationCode") Then
            cmd.Parameters("@LocationCode").Value = LocationCode
        Else
            cmd.Parameters.Add(New SqlParameter("@LocationCode", LocationCode))
        End If
    End Sub

    Public Function GetClientCallBillingDataSet(ByVal LocationCode As String) As DataSet
        Dim ds As New DataSet
        ' First redefine the Filter
        LoadFilterForCBS(LocationCode)

        ' Then just load the information again
        SetLocationCodeParameter(sdaClient.SelectCommand, LocationCode)
        SetLocationCodeParameter(sdaContact.SelectCommand, LocationCode)
        SetLocationCodeParameter(sdaExtensionAllocation.SelectCommand, LocationCode)
        SetLocationCodeParameter(sdaExtensionDivert.SelectCommand, LocationCode)
        SetLocationCodeParameter(sdaClientDepartment.SelectCommand, LocationCode)
        sdaClient.Fill(ds, tblClient)
        sdaClientDepartment.Fill(ds, tblClientDepartment)
        sdaContact.Fill(ds, tblContact)
        sdaExtensionAllocation.Fill(ds, tblExtensionAllocation)
        sdaExtensionDivert.Fill(ds, tblExtensionDivert)
        Return ds
    End Function
    ''' <summary>
    ''' Parent and child tables must already be filled, or the Tables lookups return Nothing.
    ''' Relations built without a createConstraints argument add a unique constraint on the parent
    ''' column and a foreign key on the child, so adding them fails when the filled data already
    ''' breaks those rules.
    ''' </summary>
    Private Sub BuildRelationShipForCBS(ByVal ds As DataSet)
        Dim dr As DataRelation


        dr = New DataRelation(tblLocation_tblSite, ds.Tables(tblLocation).Columns(colLocationCode), ds.Tables(tblSite).Columns(colLocationCode))
        ds.Relations.Add(dr)

        'ContactNo ClientID
        Dim parentColumns(1) As DataColumn
        Dim childColumns(1) As DataColumn
        parentColumns(0) = ds.Tables(tblContact).Columns(colContactNo)
        parentColumns(1) = ds.Tables(tblContact).Columns(colClientID)
        childColumns(0) = ds.Tables(tblExtensionAllocation).Columns(colContactNo)
        childColumns(1) = ds.Tables(tblExtensionAllocation).Columns(colClientID)
        ' Passing False creates no constraints, so allocation rows whose contact or client is
        ' missing from the filtered tblContact can still be loaded.
        dr = New DataRelation(tblContact_tblExtensionAllocation, parentColumns, childColumns, False)
        ds.Relations.Add(dr)

        'tblExtension_tblExtensionAllocation
        parentColumns(0) = ds.Tables(tblExtension).Columns(colExtensionNo)
        parentColumns(1) = ds.Tables(tblExtension).Columns(colLocationCode)
        childColumns(0) = ds.Tables(tblExtensionAllocation).Columns(colExtension)
        childColumns(1) = ds.Tables(tblExtensionAllocation).Columns(colLocationCode)
        dr = New DataRelation(tblExtension_tblExtensionAllocation, parentColumns, childColumns, False)
        ds.Relations.Add(dr)

        'tblSite_tblExtensionAllocation
        dr = New DataRelation(tblSite_tblExtensionAllocation, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblExtensionAllocation).Columns(colSiteID))
        ds.Relations.Add(dr)

        dr = New DataRelation(tblCompany_tblSite, ds.Tables(tblCompany).Columns(colCompanyID), ds.Tables(tblSite).Columns(colCompanyID))
        ds.Relations.Add(dr)

        dr = New DataRelation(tblLocation_tblExtension, ds.Tables(tblLocation).Columns(colLocationCode), ds.Tables(tblExtension).Columns(colLocationCode))
        ds.Relations.Add(dr)

        ' Relates a site to the clients whose DefaultSite equals its SiteID, unlike the other site
        ' relations, which match SiteID to SiteID.
        dr = New DataRelation(tblSite_tblClient, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblClient).Columns(colDefaultSite))
        ds.Relations.Add(dr)

        dr = New DataRelation(tblInvoiceGroup_tblActivityGroup, ds.Tables(tblInvoiceGroup).Columns(colInvoiceID), ds.Tables(tblActivityGroup).Columns(colInvoiceID))
        ds.Relations.Add(dr)

        dr = New DataRelation(tblActivityGroup_tblItemMaster, ds.Tables(tblActivityGroup).Columns(colActivityID), ds.Tables(tblItemMaster).Columns(colActivityID))
        ds.Relations.Add(dr)

        ' Constraints are requested explicitly here, so every tax rate row must point at a tax
        ' code present in tblTax.
        dr = New DataRelation(tblTax_tblTaxRate, ds.Tables(tblTax).Columns(colTaxCode), ds.Tables(tblTaxRate).Columns(colTaxCode), True)
        ds.Relations.Add(dr)

        dr = New DataRelation(tblCountry_tblTax, ds.Tables(tblCountry).Columns(colCountryCode), ds.Tables(tblTax).Columns(colCountryCode))
        ds.Relations.Add(dr)

        'tblCBSClient_tblCBTeamAllocation
        parentColumns(0) = ds.Tables(tblCBSClient).Columns(colSiteID)
        parentColumns(1) = ds.Tables(tblCBSClient).Columns(colCBSCode)


        childColumns(0) = ds.Tables(tblCBSTeamAllocation).Columns(colSiteID)
        childColumns(1) = ds.Tables(tblCBSTeamAllocation).Columns(colCBSCode)
        dr = New DataRelation(tblCBSTeam_tblCBSTeamAllocation, parentColumns, childColumns, False)
        ds.Relations.Add(dr)

        dr = New DataRelation(tblSite_tblCBSClient, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblCBSClient).Columns(colSiteID))
        ds.Relations.Add(dr)

    End Sub

#End Region

#Region "Obretro Process For extension"
    Public Function GetExtensionItemForObretroProcess(ByVal siteId As String) As DataTable
        ' Price is the site's OffSet times the country base price, e.g. 1.5 times 100 gives 150.
        ' TOP 1 has no ORDER BY, so when several items match, which one comes back is left to the
        ' server.
        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand("SELECT top 1 im.ItemID,im.ItemCode,im.ItemName, (ai.OffSet * ip.BasePrice) as Price, ip.ChargeUnit from tblItemMaster im INNER JOIN tblAvailableItem ai on im.ItemID=ai.ItemID INNER JOIN tblItemPrice ip on ip.ItemID=im.ItemID and ip.CountryCode = ai.CountryCode where ItemType=3 and ai.siteid=@siteId", SqlConnection1)
        Try
            cmd.Parameters.Add(New SqlClient.SqlParameter("@siteId", siteId))
            ' The adapter opens the connection itself for the fill when it is closed, which is why
            ' there is no explicit Open here. When nothing matches, the returned table has no
            ' rows.
            Dim adp As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(cmd)
            Dim ds As DataSet = New DataSet()
            adp.Fill(ds, "ExentsionItem")
            Return ds.Tables("ExentsionItem")

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally
            cmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' The inner join returns a company only when the site's CompanyID exists in tblCompany. When
    ''' no row matches, ExecuteScalar gives Nothing, so the method returns Nothing rather than the
    ''' empty string it starts with.
    ''' </summary>
    Public Function GetCompanyIdBSite(ByVal siteId As String) As String
        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand("SELECT s.CompanyID FROM tblSite s INNER JOIN tblCompany c on c.CompanyID = s.CompanyID AND s.SiteID=@SiteID ", SqlConnection1)
        Dim companyId As String = String.Empty
        Try
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", siteId))
            ' The connection is opened explicitly for ExecuteScalar, and the Finally block closes
            ' it on both the success and the failure path.
            cmd.Connection.Open()
            companyId = cmd.ExecuteScalar

        Catch ex As Exception
            LogErr(ex.ToString())
            Throw ex
        Finally
            cmd.Connection.Close()
        End Try


        Return companyId

    End Function
    ''' <summary>
    ''' Returns the first PeriodCode with status 2 for the site. Without such a period the result is
    ''' Nothing.
    ''' </summary>
    Public Function GetOpenAccountPeriod(ByVal siteId As String) As String

        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand("SELECT PeriodCode FROM tblAccountPeriod WHERE PeriodStatus =2 AND SiteID=@SiteID", SqlConnection1)
        Dim accountPeriodCode As String
        Try
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", siteId))
            cmd.Connection.Open()
            accountPeriodCode = cmd.ExecuteScalar
        Catch ex As SqlClient.SqlException
            LogErr(ex.ToString)
            Throw
        Finally
            cmd.Connection.Close()
        End Try
        Return accountPeriodCode
    End Function
#End Region


End Class
