' Builds the relation graph of an OTIISDataSet. Each block picks a parent key column, or a
' two-column composite key, and the matching child column or columns, wraps them in a DataRelation
' and adds it to ds.Relations. Nearly every relation passes True for createConstraints. Adding
' such a relation also puts a UniqueConstraint on the parent key and a ForeignKeyConstraint on the
' child columns, and by default that constraint cascades deletes and key changes from parent rows
' to child rows. The four relations created with False are for navigation between rows only. The
' single local dr always holds the most recently constructed relation, and both the one rule
' override for deposit receipts and the error handler read it. The named tables and columns must
' already exist in ds, and relation names must be unique within ds, so the method can run only
' once per dataset.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports System.Exception

Imports ElmeZo.CommonException


Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Relationship "

    ''' <summary>
    ''' Adds every relation in a fixed sequence. Parent and child columns must have matching data
    ''' types, paired by position. If ds already holds rows, each constrained relation checks them
    ''' as it is added, so a duplicate parent key or an orphan child key makes Add throw. A failure
    ''' part-way leaves the relations added so far in ds, and nothing undoes them.
    ''' </summary>
    Public Shared Sub BuildRelationShip(ByVal ds As OTIISDataSet)
        ' Reused for every relation and starts as Nothing, so the Catch can tell whether any
        ' relation was built. It is only reassigned after a constructor returns. If a constructor
        ' throws, for example because ds.Tables returns Nothing for an absent table and .Columns
        ' then fails, the error reports the previous relation's name rather than the one being
        ' built.
        Dim dr As DataRelation = Nothing

        ' Any exception stops the remaining relations from being added; the handlers only wrap and
        ' rethrow.
        Try
            '-- Location --'
            dr = New DataRelation(tblCountry_tblCity, ds.Tables(tblCountry).Columns(colCountryCode), ds.Tables(tblCity).Columns(colCountryCode), True)
            ds.Relations.Add(dr)

            ' tblCurrency.CurrencyCode is the parent here for tblCountry and later for tblCompany
            ' and tblExchangeRate. A country row with a null CurrencyCode passes, because a
            ' foreign key skips child rows whose key holds DBNull.
            dr = New DataRelation(tblCurrency_tblCountry, ds.Tables(tblCurrency).Columns(colCurrencyCode), ds.Tables(tblCountry).Columns(colCurrencyCode), True)
            ds.Relations.Add(dr)

            ' Location sits between city and site. tblLocation.CityCode must match a tblCity row,
            ' and LocationCode becomes the unique key reused by tblSite, tblLocationIBSSetting,
            ' tblExtension, tblVLAN, tblBillingPeriod and tblVirtualPrimarySite.
            dr = New DataRelation(tblCity_tblLocation, ds.Tables(tblCity).Columns(colCityCode), ds.Tables(tblLocation).Columns(colCityCode), True)
            ds.Relations.Add(dr)

            ' tblSite has several parents: a location here, a company shortly after, and a site
            ' type further on. Each non-null key column is checked against its own parent table
            ' independently.
            dr = New DataRelation(tblLocation_tblSite, ds.Tables(tblLocation).Columns(colLocationCode), ds.Tables(tblSite).Columns(colLocationCode), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblLocation_tblLocationIBSSetting, ds.Tables(tblLocation).Columns(colLocationCode), ds.Tables(tblLocationIBSSetting).Columns(colLocationCode), True)
            ds.Relations.Add(dr)

            ' CompanyID becomes unique in tblCompany. tblCompany is itself made a child of
            ' tblLanguage through DefaultLanguage, and of tblCurrency, further down.
            dr = New DataRelation(tblCompany_tblSite, ds.Tables(tblCompany).Columns(colCompanyID), ds.Tables(tblSite).Columns(colCompanyID), True)
            ds.Relations.Add(dr)

            'Invoice Group
            dr = New DataRelation(tblInvoiceGroup_tblActivityGroup, ds.Tables(tblInvoiceGroup).Columns(colInvoiceID), ds.Tables(tblActivityGroup).Columns(colInvoiceID), True)
            ds.Relations.Add(dr)

            ' Second level of the invoice group, activity group and item master chain. ActivityID
            ' becomes unique in tblActivityGroup. Each tblItemMaster row must also match a
            ' tblChargeType row through ChargeType when that column is set.
            dr = New DataRelation(tblActivityGroup_tblItemMaster, ds.Tables(tblActivityGroup).Columns(colActivityID), ds.Tables(tblItemMaster).Columns(colActivityID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblChargeType_tblItemMaster, ds.Tables(tblChargeType).Columns(colChargeType), ds.Tables(tblItemMaster).Columns(colChargeType), True)
            ds.Relations.Add(dr)

            ' tblItemMaster.ItemID is the unique key used by many later children: prices,
            ' extension and VLAN allocations, leases, recurring allocations, virtual office,
            ' hottdesk and dictionary rows. Here only ItemID is checked in tblItemPrice; the
            ' composite per-country key comes below.
            dr = New DataRelation(tblItemMaster_tblItemPrice, ds.Tables(tblItemMaster).Columns(colItemID), ds.Tables(tblItemPrice).Columns(colItemID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblCountry_tblItemPrice, ds.Tables(tblCountry).Columns(colCountryCode), ds.Tables(tblItemPrice).Columns(colCountryCode), True)
            ds.Relations.Add(dr)

            ' Each accounting period row needs a valid status. tblAccountPeriod is also a child of
            ' tblSite, and later the composite parent (PeriodCode, SiteID) of tblInvoice and
            ' tblInvoicePreview.
            dr = New DataRelation(tblPeriodStatus_tblAccountPeriod, ds.Tables(tblPeriodStatus).Columns(colPeriodStatus), ds.Tables(tblAccountPeriod).Columns(colPeriodStatus), True)
            ds.Relations.Add(dr)

            ' The tax, service tax, withholding tax and regional tax families all use the column
            ' name TaxCode but live in separate tables. Each parent table therefore gets its own
            ' unique TaxCode constraint, and the same code may appear in more than one family.
            dr = New DataRelation(tblTax_tblTaxRate, ds.Tables(tblTax).Columns(colTaxCode), ds.Tables(tblTaxRate).Columns(colTaxCode), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblServiceTax_tblServiceTaxRate, ds.Tables(tblServiceTax).Columns(colTaxCode), ds.Tables(tblServiceTaxRate).Columns(colTaxCode), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblCountry_tblTax, ds.Tables(tblCountry).Columns(colCountryCode), ds.Tables(tblTax).Columns(colCountryCode), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblCountry_tblWithHoldingTax, ds.Tables(tblCountry).Columns(colCountryCode), ds.Tables(tblWithHoldingTax).Columns(colCountryCode), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblWithHoldingTax_tblWithHoldingTaxRate, ds.Tables(tblWithHoldingTax).Columns(colTaxCode), ds.Tables(tblWithHoldingTaxRate).Columns(colTaxCode), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblCountry_tblServiceTax, ds.Tables(tblCountry).Columns(colCountryCode), ds.Tables(tblServiceTax).Columns(colCountryCode), True)
            ds.Relations.Add(dr)

            ' tblItemPrice carries three tax references: TaxCode to tblTax, WithHoldingTax to
            ' tblWithHoldingTax.TaxCode, and ServiceTaxCode to tblServiceTax.TaxCode. A price row
            ' with any of them null is accepted for that key; a non-null value must exist in the
            ' matching table.
            dr = New DataRelation(tblTax_tblItemPrice, ds.Tables(tblTax).Columns(colTaxCode), ds.Tables(tblItemPrice).Columns(colTaxCode), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblWithHoldingTax_tblItemPrice, ds.Tables(tblWithHoldingTax).Columns(colTaxCode), ds.Tables(tblItemPrice).Columns(colWithHoldingTax), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblServiceTax_tblItemPrice, ds.Tables(tblServiceTax).Columns(colTaxCode), ds.Tables(tblItemPrice).Columns(colServiceTaxCode), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblCountry_tblTaxRegion, ds.Tables(tblCountry).Columns(colCountryCode), ds.Tables(tblTaxRegion).Columns(colCountryCode), True)
            ds.Relations.Add(dr)

            ' Regional tax chain: country, then tax region by TaxRegionCode, then regional tax.
            ' The regional tax's TaxCode is the parent of both its rates and the per-item regional
            ' taxes.
            dr = New DataRelation(tblTaxRegion_tblRegionalTax, ds.Tables(tblTaxRegion).Columns(colTaxRegionCode), ds.Tables(tblRegionalTax).Columns(colTaxRegionCode), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblRegionalTax_tblRegionalTaxRate, ds.Tables(tblRegionalTax).Columns(colTaxCode), ds.Tables(tblRegionalTaxRate).Columns(colTaxCode), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblRegionalTax_tblRegionalItemTax, ds.Tables(tblRegionalTax).Columns(colTaxCode), ds.Tables(tblRegionalItemTax).Columns(colTaxCode), True)
            ds.Relations.Add(dr)

            ' Two-element arrays (indices 0 and 1) reused for every composite relation. The entry
            ' at each index of drPKColumns pairs with the entry at the same index of drFKColumns,
            ' so both arrays must be filled in the same order. Here (ItemID, CountryCode) becomes
            ' unique in tblItemPrice: rows (I1, SG) and (I1, HK) may coexist, but a second (I1,
            ' SG) is rejected, and a tblRegionalItemTax row (I1, MY) needs a matching price row.
            Dim drPKColumns(1), drFKColumns(1) As DataColumn   ' need to indicate composite key... 
            drPKColumns(0) = ds.Tables(tblItemPrice).Columns(colItemID)
            drPKColumns(1) = ds.Tables(tblItemPrice).Columns(colCountryCode)
            drFKColumns(0) = ds.Tables(tblRegionalItemTax).Columns(colItemID)
            drFKColumns(1) = ds.Tables(tblRegionalItemTax).Columns(colCountryCode)

            dr = New DataRelation(tblItemPrice_tblRegionalItemTax, drPKColumns, drFKColumns, True)
            ds.Relations.Add(dr)

            ' Same composite price key, now as the parent of tblAvailableItem. tblAvailableItem is
            ' also a child of tblSite further on, so an available-item row needs both a priced
            ' item for that country and an existing site.
            drPKColumns(0) = ds.Tables(tblItemPrice).Columns(colItemID)
            drPKColumns(1) = ds.Tables(tblItemPrice).Columns(colCountryCode)
            drFKColumns(0) = ds.Tables(tblAvailableItem).Columns(colItemID)
            drFKColumns(1) = ds.Tables(tblAvailableItem).Columns(colCountryCode)

            dr = New DataRelation(tblItemPrice_tblAvailableItem, drPKColumns, drFKColumns, True)
            ds.Relations.Add(dr)

            ' Site types gate tblSite here and later tblEnquiryBook, where the matching child
            ' column is EnquiryType rather than SiteType.
            dr = New DataRelation(tblSiteType_tblSite, ds.Tables(tblSiteType).Columns(colSiteType), ds.Tables(tblSite).Columns(colSiteType), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSite_tblAvailableItem, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblAvailableItem).Columns(colSiteID), True)
            ds.Relations.Add(dr)


            ' Parent and child column names differ: tblLanguage.LanguageID feeds
            ' tblCompany.DefaultLanguage. The same LanguageID parent also serves tblUser,
            ' tblClient and tblStandardDescription.
            dr = New DataRelation(tblLanguage_tblCompany, ds.Tables(tblLanguage).Columns(colLanguageID), ds.Tables(tblCompany).Columns(colDefaultLanguage), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblCurrency_tblCompany, ds.Tables(tblCurrency).Columns(colCurrencyCode), ds.Tables(tblCompany).Columns(colCurrencyCode), True)
            ds.Relations.Add(dr)

            'Security ...
            dr = New DataRelation(tblSecurityGroup_tblUser, ds.Tables(tblSecurityGroup).Columns(colGroupID), ds.Tables(tblUser).Columns(colSecurityGroup), True)
            ' tblUser is checked against tblSecurityGroup through its SecurityGroup column. Its
            ' GroupID column is the child of tblTaskTimerGroup further down, so the two group
            ' columns in tblUser are checked against different tables.
            ds.Relations.Add(dr)

            dr = New DataRelation(tblLanguage_tblUser, ds.Tables(tblLanguage).Columns(colLanguageID), ds.Tables(tblUser).Columns(colDefaultLanguage), True)
            ds.Relations.Add(dr)

            ' Username becomes unique in tblUser. It is also the parent key for tblTaskRecord
            ' and for tblObretroCredential.OTIISUsername.
            dr = New DataRelation(tblUser_tblUserOnSite, ds.Tables(tblUser).Columns(colUsername), ds.Tables(tblUserOnSite).Columns(colUsername), True)
            ds.Relations.Add(dr)

            ' tblUserOnSite joins users to sites. With both relations in place, deleting either a
            ' user or a site in the dataset cascades to the matching tblUserOnSite rows.
            dr = New DataRelation(tblSite_tblUserOnSite, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblUserOnSite).Columns(colSiteID), True)
            ds.Relations.Add(dr)


            ' SiteID is unique in tblSite and is the parent key for most transactional tables
            ' added below, including suites, clients by DefaultSite, transactions, receipts,
            ' journals, deposits and booking rules.
            dr = New DataRelation(tblSite_tblSuite, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblSuite).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            'For VO virtual site 
            dr = New DataRelation(tblSite_tblServiceItemSplitRate, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblServiceItemSplitRate).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSite_tblWallPort, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblWallPort).Columns(colSiteID), True)
            ds.Relations.Add(dr)


            '-- Client --'
            dr = New DataRelation(tblLocation_tblExtension, ds.Tables(tblLocation).Columns(colLocationCode), ds.Tables(tblExtension).Columns(colLocationCode), True)
            ds.Relations.Add(dr)

            ' A client's DefaultSite must be an existing SiteID when it is set. tblClientOnTravel
            ' has two parents, the site here and the client a few relations on, so each travel row
            ' is checked against both.
            dr = New DataRelation(tblSite_tblClient, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblClient).Columns(colDefaultSite), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSite_tblClientOnTravel, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblClientOnTravel).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClientType_tblClient, ds.Tables(tblClientType).Columns(colClientType), ds.Tables(tblClient).Columns(colClientType), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblLanguage_tblClient, ds.Tables(tblLanguage).Columns(colLanguageID), ds.Tables(tblClient).Columns(colDefaultLanguage), True)
            ds.Relations.Add(dr)

            ' ClientID becomes unique in tblClient, the parent of the largest group of relations
            ' in this method. Under the default cascade rule, deleting one client row in the
            ' dataset removes its contacts, addresses, invoices, receipts, journals, deposits,
            ' leases and other child rows. Through tblContact it also removes wireless users,
            ' extension allocations, hottdesk rows and client credentials.
            dr = New DataRelation(tblClient_tblContact, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblContact).Columns(colClientID), True)
            ds.Relations.Add(dr)

            ' Contacts are identified by (ContactNo, ClientID), which becomes unique in
            ' tblContact, so contact 1 of client C1 and contact 1 of client C2 are separate rows.
            ' Every contact relation fills the child columns in the same order, ContactNo first
            ' and ClientID second.
            drPKColumns(0) = ds.Tables(tblContact).Columns(colContactNo)
            drPKColumns(1) = ds.Tables(tblContact).Columns(colClientID)
            drFKColumns(0) = ds.Tables(tblWirelessUser).Columns(colContactNo)
            drFKColumns(1) = ds.Tables(tblWirelessUser).Columns(colClientID)

            dr = New DataRelation(tblContact_tblWirelessUser, drPKColumns, drFKColumns, True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblAddress, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblAddress).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblClientBankAccount, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblClientBankAccount).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblClientBadDept, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblClientBadDebt).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblClientCreditCard, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblClientCreditCard).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblClientCreditCardToken, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblClientCreditCardToken).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblClientDepartment, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblClientDepartment).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblDiskUsageCustomRate, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblDiskUsageCustomRate).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblClientGuarantor, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblClientGuarantor).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblClientOnTravel, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblClientOnTravel).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblClientPaymentOption, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblClientPaymentOption).Columns(colClientID), True)
            ds.Relations.Add(dr)

            ' tblClientPaymentOption has two parents, the client above and the payment type by
            ' PaymentCode. tblClientDepartment is likewise checked against both tblClient and
            ' tblDepartment.
            dr = New DataRelation(tblPaymentType_tblClientPaymentOption, ds.Tables(tblPaymentType).Columns(colPaymentCode), ds.Tables(tblClientPaymentOption).Columns(colPaymentCode), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblDepartment_tblClientDepartment, ds.Tables(tblDepartment).Columns(colDepartmentCode), ds.Tables(tblClientDepartment).Columns(colDepartmentCode), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblClientPrimaryContact, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblClientPrimaryContact).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblClientTaxNumber, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblClientTaxNumber).Columns(colClientID), True)
            ds.Relations.Add(dr)


            ' Enquiries reuse site types, so tblEnquiryBook.EnquiryType must match
            ' tblSiteType.SiteType. An enquiry row also needs valid status, source and site
            ' values, each checked on its own when non-null.
            dr = New DataRelation(tblSiteType_tblEnquiryBook, ds.Tables(tblSiteType).Columns(colSiteType), ds.Tables(tblEnquiryBook).Columns(colEnquiryType), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblEnquiryStatus_tblEnquiryBook, ds.Tables(tblEnquiryStatus).Columns(colEnquiryStatus), ds.Tables(tblEnquiryBook).Columns(colEnquiryStatus), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblEnquirySource_tblEnquiryBook, ds.Tables(tblEnquirySource).Columns(colEnquirySource), ds.Tables(tblEnquiryBook).Columns(colEnquirySource), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSite_tblEnquiryBook, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblEnquiryBook).Columns(colSiteID), True)
            ds.Relations.Add(dr)


            ' EnquiryRefNo becomes unique in tblEnquiryBook. Follow-up items, suite selections,
            ' suite deals and value-adds are its children and are removed with it when it is
            ' deleted.
            dr = New DataRelation(tblEnquiryBook_tblFollowUpItem, ds.Tables(tblEnquiryBook).Columns(colEnquiryRefNo), ds.Tables(tblFollowUpItem).Columns(colEnquiryRefNo), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblEnquiryBook_tblEnquiryBook_SuiteSelection, ds.Tables(tblEnquiryBook).Columns(colEnquiryRefNo), ds.Tables(tblEnquiryBook_SuiteSelection).Columns(colEnquiryRefNo), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblEnquiryBook_tblEnquiryBook_SuiteDeal, ds.Tables(tblEnquiryBook).Columns(colEnquiryRefNo), ds.Tables(tblEnquiryBook_SuiteDeal).Columns(colEnquiryRefNo), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblEnquiryBook_tblEnquiryBook_ValueAdd, ds.Tables(tblEnquiryBook).Columns(colEnquiryRefNo), ds.Tables(tblEnquiryBook_ValueAdd).Columns(colEnquiryRefNo), True)
            ds.Relations.Add(dr)

            ' Payment contacts use the same (ContactNo, ClientID) composite key as wireless users.
            drPKColumns(0) = ds.Tables(tblContact).Columns(colContactNo)
            drPKColumns(1) = ds.Tables(tblContact).Columns(colClientID)
            drFKColumns(0) = ds.Tables(tblClientPaymentContact).Columns(colContactNo)
            drFKColumns(1) = ds.Tables(tblClientPaymentContact).Columns(colClientID)
            dr = New DataRelation(tblContact_tblClientPaymentContact, drPKColumns, drFKColumns, True)
            ds.Relations.Add(dr)


            ' tblExtensionAllocation has four parent relations: a contact here, an extension by
            ' (Extension, LocationCode) next, a site and an item master. Every non-null key must
            ' exist in its parent.
            drPKColumns(0) = ds.Tables(tblContact).Columns(colContactNo)
            drPKColumns(1) = ds.Tables(tblContact).Columns(colClientID)
            drFKColumns(0) = ds.Tables(tblExtensionAllocation).Columns(colContactNo)
            drFKColumns(1) = ds.Tables(tblExtensionAllocation).Columns(colClientID)
            dr = New DataRelation(tblContact_tblExtensionAllocation, drPKColumns, drFKColumns, True)
            ds.Relations.Add(dr)


            ' Extension numbers are unique only within a location, because (ExtensionNo,
            ' LocationCode) becomes unique in tblExtension. The allocation's Extension column, not
            ' a column named ExtensionNo, is paired with ExtensionNo.
            drPKColumns(0) = ds.Tables(tblExtension).Columns(colExtensionNo)
            drPKColumns(1) = ds.Tables(tblExtension).Columns(colLocationCode)
            drFKColumns(0) = ds.Tables(tblExtensionAllocation).Columns(colExtension)
            drFKColumns(1) = ds.Tables(tblExtensionAllocation).Columns(colLocationCode)

            dr = New DataRelation(tblExtension_tblExtensionAllocation, drPKColumns, drFKColumns, True)
            ds.Relations.Add(dr)

            ' Created with False, so no unique or foreign-key constraint is added. The relation
            ' only lets code move between an extension and its tblActiveExtension rows, and active
            ' rows may name extensions that are not loaded.
            drPKColumns(0) = ds.Tables(tblExtension).Columns(colExtensionNo)
            drPKColumns(1) = ds.Tables(tblExtension).Columns(colLocationCode)

            drFKColumns(0) = ds.Tables(tblActiveExtension).Columns(colExtensionNo)
            drFKColumns(1) = ds.Tables(tblActiveExtension).Columns(colLocationCode)

            dr = New DataRelation(tblExtension_tblActiveExtension, drPKColumns, drFKColumns, False)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSite_tblExtensionAllocation, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblExtensionAllocation).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblItemMaster_tblExtensionAllocation, ds.Tables(tblItemMaster).Columns(colItemID), ds.Tables(tblExtensionAllocation).Columns(colItemID), True)
            ds.Relations.Add(dr)

            ' tblActiveExtension is also a parent here without constraints. Its (ExtensionNo,
            ' LocationCode) pairs need not be unique, divert rows are not checked, and child-row
            ' lookups return every divert row whose pair matches.
            drPKColumns(0) = ds.Tables(tblActiveExtension).Columns(colExtensionNo)
            drPKColumns(1) = ds.Tables(tblActiveExtension).Columns(colLocationCode)

            drFKColumns(0) = ds.Tables(tblExtensionDivert).Columns(colExtensionNo)
            drFKColumns(1) = ds.Tables(tblExtensionDivert).Columns(colLocationCode)

            dr = New DataRelation(tblActiveExtension_tblExtensionDivert, drPKColumns, drFKColumns, False)
            ds.Relations.Add(dr)

            'For show Available Suite 
            drPKColumns(0) = ds.Tables(tblSuite).Columns(colSiteID)
            ' Suite to lease is navigation-only (False), so a lease may name a suite that is not
            ' in the dataset. Here the pair is ordered (SiteID, SuiteNo); the constrained suite
            ' relation further down orders it (SuiteNo, SiteID), and each relation pairs parent
            ' and child columns by position.
            drPKColumns(1) = ds.Tables(tblSuite).Columns(colSuiteNo)

            drFKColumns(0) = ds.Tables(tblLease).Columns(colSiteID)
            drFKColumns(1) = ds.Tables(tblLease).Columns(colSuiteNo)

            dr = New DataRelation(tblSuite_tblLease, drPKColumns, drFKColumns, False)
            ds.Relations.Add(dr)


            dr = New DataRelation(tblClient_tblRecurringAllocation, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblRecurringAllocation).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblLease, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblLease).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblActiveSuite, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblActiveSuite).Columns(colClientID), True)
            ds.Relations.Add(dr)

            ' This constrained relation makes (SuiteNo, SiteID) unique in tblSuite, so the same
            ' suite number may exist at different sites. A tblActiveSuite row must match an
            ' existing suite pair and, through the relation above, an existing client.
            drPKColumns(0) = ds.Tables(tblSuite).Columns(colSuiteNo)
            drPKColumns(1) = ds.Tables(tblSuite).Columns(colSiteID)

            drFKColumns(0) = ds.Tables(tblActiveSuite).Columns(colSuiteNo)
            drFKColumns(1) = ds.Tables(tblActiveSuite).Columns(colSiteID)

            dr = New DataRelation(tblSuite_tblActiveSuite, drPKColumns, drFKColumns, True)
            ds.Relations.Add(dr)

            ' tblLease is also a constrained child of tblClient and tblItemMaster, so leases are
            ' checked for client and item even though their suite link is not.
            dr = New DataRelation(tblItemMaster_tblLease, ds.Tables(tblItemMaster).Columns(colItemID), ds.Tables(tblLease).Columns(colItemID), True)
            ds.Relations.Add(dr)

            'tbRecurringCharge
            dr = New DataRelation(tblSite_tblRecurringAllocation, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblRecurringAllocation).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            ' Recurring charges and recurring allocations each depend on a site and a client;
            ' allocations also depend on an item.
            dr = New DataRelation(tblSite_tblRecurringCharge, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblRecurringCharge).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblRecurringCharge, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblRecurringCharge).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblItemMaster_tblRecurringAllocation, ds.Tables(tblItemMaster).Columns(colItemID), ds.Tables(tblRecurringAllocation).Columns(colItemID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSite_tblCurrentTransaction, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblCurrentTransaction).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSite_tblTaxTransaction, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblTaxTransaction).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            ' tblCurrentTransaction has two keys into tblSite: SiteID through the earlier
            ' relation, and TravellingSiteID here. Each is checked separately, and the relation
            ' names differ so both can sit in ds.Relations. The table is also a child of
            ' tblClient, tblItemMaster and tblTaskRecord.
            dr = New DataRelation(tblTravellingSite_tblCurrentTransaction, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblCurrentTransaction).Columns(colTravellingSiteID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblCurrentTransaction, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblCurrentTransaction).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblTaxTransaction, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblTaxTransaction).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblItemMaster_tblCurrentTransaction, ds.Tables(tblItemMaster).Columns(colItemID), ds.Tables(tblCurrentTransaction).Columns(colItemID), True)
            ds.Relations.Add(dr)

            ' Column names differ: tblChargeUnit.UnitCode is the parent of
            ' tblItemPrice.ChargeUnit.
            dr = New DataRelation(tblChargeUnit_tblItemPrice, ds.Tables(tblChargeUnit).Columns(colUnitCode), ds.Tables(tblItemPrice).Columns(colChargeUnit), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSite_tblAccountPeriod, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblAccountPeriod).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            '-- Receivables --'
            dr = New DataRelation(tblSite_tblCreditNote, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblCreditNote).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblCreditNote, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblCreditNote).Columns(colClientID), True)
            ds.Relations.Add(dr)

            ' CreditNoteID becomes unique in tblCreditNote. A credit note allocation must match
            ' both a credit note and an invoice, and a credit note journal must match both a
            ' credit note and a journal.
            dr = New DataRelation(tblCreditNote_tblCreditNoteAllocation, ds.Tables(tblCreditNote).Columns(colCreditNoteID), ds.Tables(tblCreditNoteAllocation).Columns(colCreditNoteID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblCreditNote_tblCreditNoteJournal, ds.Tables(tblCreditNote).Columns(colCreditNoteID), ds.Tables(tblCreditNoteJournal).Columns(colCreditNoteID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblInvoice_tblCreditNoteAllocation, ds.Tables(tblInvoice).Columns(colInvoiceNo), ds.Tables(tblCreditNoteAllocation).Columns(colInvoiceNo), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblInvoice, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblInvoice).Columns(colClientID), True)
            ds.Relations.Add(dr)

            ' Invoices belong to a period of a particular site, so (PeriodCode, SiteID) becomes
            ' unique in tblAccountPeriod and period codes may repeat across sites. For example, P1
            ' at S1 and P1 at S2 are separate rows, and an invoice (P1, S2) needs the second one.
            drPKColumns(0) = ds.Tables(tblAccountPeriod).Columns(colPeriodCode)
            drPKColumns(1) = ds.Tables(tblAccountPeriod).Columns(colSiteID)
            drFKColumns(0) = ds.Tables(tblInvoice).Columns(colPeriodCode)
            drFKColumns(1) = ds.Tables(tblInvoice).Columns(colSiteID)

            dr = New DataRelation(tblAccountPeriod_tblInvoice, drPKColumns, drFKColumns, True)
            ds.Relations.Add(dr)

            ' InvoiceNo becomes unique in tblInvoice. Invoice lines and the receipt, credit note
            ' and journal allocations all point at it, so deleting an invoice in the dataset
            ' cascades to all four.
            dr = New DataRelation(tblInvoice_tblInvoiceLine, ds.Tables(tblInvoice).Columns(colInvoiceNo), ds.Tables(tblInvoiceLine).Columns(colInvoiceNo), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblReceipt_tblReceiptAllocation, ds.Tables(tblReceipt).Columns(colReceiptNo), ds.Tables(tblReceiptAllocation).Columns(colReceiptNo), True)
            ds.Relations.Add(dr)


            dr = New DataRelation(tblSite_tblReceipt, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblReceipt).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblReceipt, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblReceipt).Columns(colClientID), True)
            ds.Relations.Add(dr)

            ' A receipt allocation must match both an existing receipt and an existing invoice.
            dr = New DataRelation(tblInvoice_tblReceiptAllocation, ds.Tables(tblInvoice).Columns(colInvoiceNo), ds.Tables(tblReceiptAllocation).Columns(colInvoiceNo), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblJournal_tblJournalAllocation, ds.Tables(tblJournal).Columns(colJournalNo), ds.Tables(tblJournalAllocation).Columns(colJournalNo), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblJournal_tblDepositJournal, ds.Tables(tblJournal).Columns(colJournalNo), ds.Tables(tblDepositJournal).Columns(colJournalNo), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblJournal_tblCreditNoteJournal, ds.Tables(tblJournal).Columns(colJournalNo), ds.Tables(tblCreditNoteJournal).Columns(colJournalNo), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblJournal, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblJournal).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSite_tblJournal, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblJournal).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblInvoice_tblJournalAllocation, ds.Tables(tblInvoice).Columns(colInvoiceNo), ds.Tables(tblJournalAllocation).Columns(colInvoiceNo), True)
            ds.Relations.Add(dr)

            ' This relation is named with a literal string rather than a name constant, so any
            ' lookup in ds.Relations must use exactly "tblClient-tblSecurityDeposit".
            dr = New DataRelation("tblClient-tblSecurityDeposit", ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblSecurityDeposit).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSite_tblSecurityDeposit, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblSecurityDeposit).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            ' Deposit receipts link a receipt to a security deposit. DepositNo becomes unique in
            ' tblSecurityDeposit, which is in turn a child of tblDepositBilled by DepositBillNo.
            dr = New DataRelation(tblReceipt_tblDepositReceipt, ds.Tables(tblReceipt).Columns(colReceiptNo), ds.Tables(tblDepositReceipt).Columns(colReceiptNo), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblDepositBilled_tblSecurityDeposit, ds.Tables(tblDepositBilled).Columns(colDepositBillNo), ds.Tables(tblSecurityDeposit).Columns(colDepositBillNo), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSecurityDeposit_tblDepositJournal, ds.Tables(tblSecurityDeposit).Columns(colDepositNo), ds.Tables(tblDepositJournal).Columns(colDepositNo), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSecurityDeposit_tblDepositReceipt, ds.Tables(tblSecurityDeposit).Columns(colDepositNo), ds.Tables(tblDepositReceipt).Columns(colDepositNo), True)
            ds.Relations.Add(dr)

            ' Set the DeleteRule to SetNull, because deleting the Deposit Billed first would
            ' delete the related deposit data automatically, and deleting the deposit data
            ' again in code would then cause a relation error
            Dim fk As ForeignKeyConstraint = dr.ChildKeyConstraint

            ' dr still refers to the relation just added, tblSecurityDeposit to tblDepositReceipt,
            ' so these rules change only that foreign key. Deleting a tblSecurityDeposit row sets
            ' DepositNo of its deposit-receipt rows to DBNull instead of deleting them, while
            ' changing DepositNo still cascades. ChildKeyConstraint exists because the relation
            ' was created with constraints and already added. SetNull needs
            ' tblDepositReceipt.DepositNo to allow DBNull, or the delete fails.
            fk.DeleteRule = Rule.SetNull
            fk.UpdateRule = Rule.Cascade

            ' tblReceipt is a child of tblDepositBilled through DepositBillNo as well as of
            ' tblSite and tblClient. A receipt with a null DepositBillNo is not checked against
            ' deposit bills, and this relation keeps the default cascade delete.
            dr = New DataRelation(tblDepositBilled_tblReceipt, ds.Tables(tblDepositBilled).Columns(colDepositBillNo), ds.Tables(tblReceipt).Columns(colDepositBillNo), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblDepositBilled, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblDepositBilled).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSite_tblDepositBilled, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblDepositBilled).Columns(colSiteID), True)
            ds.Relations.Add(dr)


            dr = New DataRelation(tblClient_tblSubClient, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblSubClient).Columns(colClientID), True)
            ds.Relations.Add(dr)


            ' tblTaskTimerGroup.GroupID is the parent of both tblUser.GroupID and
            ' tblTaskTimerOffSet.GroupID. Offsets are also tied to an item and a country.
            dr = New DataRelation(tblTaskTimerGroup_tblUser, ds.Tables(tblTaskTimerGroup).Columns(colGroupID), ds.Tables(tblUser).Columns(colGroupID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblTaskTimerGroup_tblTaskTimerOffSet, ds.Tables(tblTaskTimerGroup).Columns(colGroupID), ds.Tables(tblTaskTimerOffSet).Columns(colGroupID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblItemMaster_tblTaskTimerOffSet, ds.Tables(tblItemMaster).Columns(colItemID), ds.Tables(tblTaskTimerOffSet).Columns(colItemID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblCountry_tblTaskTimerOffSet, ds.Tables(tblCountry).Columns(colCountryCode), ds.Tables(tblTaskTimerOffSet).Columns(colCountryCode), True)
            ds.Relations.Add(dr)

            ' Username is the unique key of tblUser set up earlier. Task records are tied to a
            ' user and a site, and TaskRecordID becomes unique in tblTaskRecord as the parent of
            ' tblCurrentTransaction.
            dr = New DataRelation(tblUser_tblTaskRecord, ds.Tables(tblUser).Columns(colUsername), ds.Tables(tblTaskRecord).Columns(colUsername), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSite_tblTaskRecord, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblTaskRecord).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblTaskRecord_tblCurrentTransaction, ds.Tables(tblTaskRecord).Columns(colTaskRecordID), ds.Tables(tblCurrentTransaction).Columns(colTaskRecordID), True)
            ds.Relations.Add(dr)


            '-- Security --'
            dr = New DataRelation(tblMenuList1_tblMenuList2, ds.Tables(tblMenuList1).Columns(colMenuList1Index), ds.Tables(tblMenuList2).Columns(colMenuList1Index), True)
            ds.Relations.Add(dr)

            'Restrict the relationship by using 2 keys
            drPKColumns(0) = ds.Tables(tblMenuList2).Columns(colMenuList1Index)
            ' tblMenuList2 gets the composite unique key (MenuList1Index, MenuList2Index), so
            ' second-level indexes may restart under each first-level entry. Rows (1, 1) and (2,
            ' 1) may coexist, and a tblMenuList3 row with (2, 1) must find menu2 row (2, 1).
            ' tblMenuList2.MenuList1Index is itself checked against tblMenuList1.
            drPKColumns(1) = ds.Tables(tblMenuList2).Columns(colMenuList2Index)
            drFKColumns(0) = ds.Tables(tblMenuList3).Columns(colMenuList1Index)
            drFKColumns(1) = ds.Tables(tblMenuList3).Columns(colMenuList2Index)
            dr = New DataRelation(tblMenuList2_tblMenuList3, drPKColumns, drFKColumns, True)
            ds.Relations.Add(dr)


            ' Each of the three security matrices, and later the report security matrix, is keyed
            ' to a security group by GroupID. Deleting a group in the dataset cascades to its
            ' matrix rows and to its users.
            dr = New DataRelation(tblSecurityGroup_tblSecurityMatrix1, ds.Tables(tblSecurityGroup).Columns(colGroupID), ds.Tables(tblSecurityMatrix1).Columns(colGroupID), True)
            ds.Relations.Add(dr)
            dr = New DataRelation(tblSecurityGroup_tblSecurityMatrix2, ds.Tables(tblSecurityGroup).Columns(colGroupID), ds.Tables(tblSecurityMatrix2).Columns(colGroupID), True)
            ds.Relations.Add(dr)
            dr = New DataRelation(tblSecurityGroup_tblSecurityMatrix3, ds.Tables(tblSecurityGroup).Columns(colGroupID), ds.Tables(tblSecurityMatrix3).Columns(colGroupID), True)
            ds.Relations.Add(dr)


            '-- StandardCode --'
            dr = New DataRelation(tblStandardCode_tblStandardDescription, ds.Tables(tblStandardCode).Columns(colStandardCode), ds.Tables(tblStandardDescription).Columns(colStandardCode), True)
            ds.Relations.Add(dr)

            ' tblStandardDescription has two parents, the standard code and the language, so a
            ' description row is valid only for an existing code and language.
            dr = New DataRelation(tblLanguage_tblStandardDescription, ds.Tables(tblLanguage).Columns(colLanguageID), ds.Tables(tblStandardDescription).Columns(colLanguageID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblCreditCard_tblClientCreditCard, ds.Tables(tblCreditCard).Columns(colCardTypeID), ds.Tables(tblClientCreditCard).Columns(colCardTypeID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblLocation_tblVLAN, ds.Tables(tblLocation).Columns(colLocationCode), ds.Tables(tblVLAN).Columns(colLocationCode), True)
            ds.Relations.Add(dr)

            ' VLANs mirror extensions: (VLAN, LocationCode) becomes unique in tblVLAN, so a VLAN
            ' number may be reused at another location. Allocations and active VLANs must name an
            ' existing pair, and allocations also need a client, a site and an item.
            drPKColumns(0) = ds.Tables(tblVLAN).Columns(colVLAN)
            drPKColumns(1) = ds.Tables(tblVLAN).Columns(colLocationCode)

            drFKColumns(0) = ds.Tables(tblVLANAllocation).Columns(colVLAN)
            drFKColumns(1) = ds.Tables(tblVLANAllocation).Columns(colLocationCode)

            dr = New DataRelation(tblVLAN_tblVLANAllocation, drPKColumns, drFKColumns, True)
            ds.Relations.Add(dr)

            drPKColumns(0) = ds.Tables(tblVLAN).Columns(colVLAN)
            drPKColumns(1) = ds.Tables(tblVLAN).Columns(colLocationCode)

            drFKColumns(0) = ds.Tables(tblActiveVLAN).Columns(colVLAN)
            drFKColumns(1) = ds.Tables(tblActiveVLAN).Columns(colLocationCode)

            dr = New DataRelation(tblVLAN_tblActiveVLAN, drPKColumns, drFKColumns, True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblVLANAllocation, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblVLANAllocation).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSite_tblVLANAllocation, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblVLANAllocation).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblItemMaster_tblVLANAllocation, ds.Tables(tblItemMaster).Columns(colItemID), ds.Tables(tblVLANAllocation).Columns(colItemID), True)
            ds.Relations.Add(dr)

            ' Virtual office allocation and client creation rows hang off the client; allocations
            ' also need an item.
            dr = New DataRelation(tblClient_tblVirtualOfficeAllocation, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblVirtualOfficeAllocation).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblVirtualOfficeClientCreation, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblVirtualOfficeClientCreation).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblItemMaster_tblVirtualOfficeAllocation, ds.Tables(tblItemMaster).Columns(colItemID), ds.Tables(tblVirtualOfficeAllocation).Columns(colItemID), True)
            ds.Relations.Add(dr)

            'Dictionary
            dr = New DataRelation(tblItemMaster_tblDictionary, ds.Tables(tblItemMaster).Columns(colItemID), ds.Tables(tblDictionary).Columns(colItemID), True)
            ds.Relations.Add(dr)

            ' The dictionary tables follow the billing hierarchy. Item-level entries match by
            ' ItemID, activity-level entries by ActivityID and invoice-level entries by InvoiceID,
            ' each against its parent.
            dr = New DataRelation(tblActivityGroup_tblDictionary_Activity, ds.Tables(tblActivityGroup).Columns(colActivityID), ds.Tables(tblDictionary_Activity).Columns(colActivityID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblInvoiceGroup_tblDictionary_Invoice, ds.Tables(tblInvoiceGroup).Columns(colInvoiceID), ds.Tables(tblDictionary_Invoice).Columns(colInvoiceID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblCallBillingTransaction, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblCallBillingTransaction).Columns(colClientID), True)
            ds.Relations.Add(dr)

            'BuPrice API
            dr = New DataRelation(tblSite_tblExternalTransaction, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblExternalTransaction).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            'Courier
            dr = New DataRelation(tblCountry_tblCourier, ds.Tables(tblCountry).Columns(colCountryCode), ds.Tables(tblCourier).Columns(colCountryCode), True)
            ds.Relations.Add(dr)

            ' CourierCode becomes unique in tblCourier, the parent of zones, weights and prices.
            ' Couriers themselves belong to a country.
            dr = New DataRelation(tblCourier_tblCourierZone, ds.Tables(tblCourier).Columns(colCourierCode), ds.Tables(tblCourierZone).Columns(colCourierCode), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblCourier_tblCourierWeight, ds.Tables(tblCourier).Columns(colCourierCode), ds.Tables(tblCourierWeight).Columns(colCourierCode), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblCourier_tblCourierPrice, ds.Tables(tblCourier).Columns(colCourierCode), ds.Tables(tblCourierPrice).Columns(colCourierCode), True)
            ds.Relations.Add(dr)

            ' tblCurrency.CurrencyCode, already unique from the earlier country and company
            ' relations, now also gates tblExchangeRate.
            dr = New DataRelation(tblCurrency_tblExchangeRate, ds.Tables(tblCurrency).Columns(colCurrencyCode), ds.Tables(tblExchangeRate).Columns(colCurrencyCode), True)

            ds.Relations.Add(dr)

            'Hottdesk Scheme
            drPKColumns(0) = ds.Tables(tblContact).Columns(colContactNo)
            ' Hottdesk allocations need an existing contact by (ContactNo, ClientID) and an
            ' existing item.
            drPKColumns(1) = ds.Tables(tblContact).Columns(colClientID)

            drFKColumns(0) = ds.Tables(tblHottdeskAllocation).Columns(colContactNo)
            drFKColumns(1) = ds.Tables(tblHottdeskAllocation).Columns(colClientID)

            dr = New DataRelation(tblContact_tblHottdeskAllocation, drPKColumns, drFKColumns, True)
            ds.Relations.Add(dr)


            dr = New DataRelation(tblItemMaster_tblHottdeskAllocation, ds.Tables(tblItemMaster).Columns(colItemID), ds.Tables(tblHottdeskAllocation).Columns(colItemID), True)
            ds.Relations.Add(dr)

            'To let Proposal Work
            dr = New DataRelation(tblInvoicePreview_tblInvoiceLinePreview, ds.Tables(tblInvoicePreview).Columns(colInvoiceNo), ds.Tables(tblInvoiceLinePreview).Columns(colInvoiceNo), True)
            ds.Relations.Add(dr)

            'Client_InvoicePreview

            dr = New DataRelation(tblClient_tblInvoicePreview, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblInvoicePreview).Columns(colClientID), True)
            ' Invoice previews mirror real invoices: lines hang off InvoiceNo in
            ' tblInvoicePreview, and each preview header needs a client and an account period.
            ' InvoiceNo uniqueness in the preview table is separate from that in tblInvoice.
            ds.Relations.Add(dr)

            'AccountPeriod_InvoicePreview 
            drPKColumns(0) = ds.Tables(tblAccountPeriod).Columns(colPeriodCode)
            ' Same composite period key as for real invoices, so a preview is accepted only for a
            ' period defined at its own site.
            drPKColumns(1) = ds.Tables(tblAccountPeriod).Columns(colSiteID)
            drFKColumns(0) = ds.Tables(tblInvoicePreview).Columns(colPeriodCode)
            drFKColumns(1) = ds.Tables(tblInvoicePreview).Columns(colSiteID)

            dr = New DataRelation(tblAccountPeriod_tblInvoicePreview, drPKColumns, drFKColumns, True)
            ds.Relations.Add(dr)


            dr = New DataRelation(tblClient_tblDeliveryOption, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblDeliveryOption).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblNetBillingInfo, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblNetBillingInfo).Columns(colClientID), True)
            ds.Relations.Add(dr)

            'location_Billing Period
            dr = New DataRelation(tblLocation_tblBillingPeriod, ds.Tables(tblLocation).Columns(colLocationCode), ds.Tables(tblBillingPeriod).Columns(colLocationCode), True)
            ds.Relations.Add(dr)

            ' The parent columns come from tblCBSClient, keyed by (SiteID, CBSCode), and team
            ' allocations must match that pair. tblCBSClient is then checked against tblSite by
            ' SiteID alone.
            drPKColumns(0) = ds.Tables(tblCBSClient).Columns(colSiteID)
            drPKColumns(1) = ds.Tables(tblCBSClient).Columns(colCBSCode)

            drFKColumns(0) = ds.Tables(tblCBSTeamAllocation).Columns(colSiteID)
            drFKColumns(1) = ds.Tables(tblCBSTeamAllocation).Columns(colCBSCode)

            dr = New DataRelation(tblCBSTeam_tblCBSTeamAllocation, drPKColumns, drFKColumns, True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSite_tblCBSClient, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblCBSClient).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            ' Report security links a group to a report collection, and each matrix row needs
            ' both.
            dr = New DataRelation(tblSecurityGroup_tblReportSecurityMatrix, ds.Tables(tblSecurityGroup).Columns(colGroupID), ds.Tables(tblReportSecurityMatrix).Columns(colGroupID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblReportCollection_tblReportSecurityMatrix, ds.Tables(tblReportCollection).Columns(colCollectionID), ds.Tables(tblReportSecurityMatrix).Columns(colCollectionID), True)
            ds.Relations.Add(dr)

            'For JV Resource
            dr = New DataRelation(tblResourceType_tblResource, ds.Tables(tblResourceType).Columns(colResourceTypeID), ds.Tables(tblResource).Columns(colResourceTypeID), True)
            ds.Relations.Add(dr)

            ' Resources belong to a type and a site. The after-hour, weekly and holiday booking
            ' rules are each per site.
            dr = New DataRelation(tblSite_tblResource, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblResource).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSite_tblBookingAfterHourRule, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblBookingAfterHourRule).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSite_tblBookingWeeklyRule, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblBookingWeeklyRule).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSite_tblBookingHolidayRule, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblBookingHolidayRule).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblPINCode, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblPINCode).Columns(colClientID), True)
            ds.Relations.Add(dr)

            ' tblBookingItemAvailable links resources to booking items, so both ResourceID and
            ' BookingItemID must exist in their parents.
            dr = New DataRelation(tblResource_tblBookingItemAvailable, ds.Tables(tblResource).Columns(colResourceID), ds.Tables(tblBookingItemAvailable).Columns(colResourceID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblBookingItemMaster_tblBookingItemAvailable, ds.Tables(tblBookingItemMaster).Columns(colBookingItemID), ds.Tables(tblBookingItemAvailable).Columns(colBookingItemID), True)
            ds.Relations.Add(dr)

            ' Hottdesk packages are per country. tblHottdeskServiceOnPackage joins packages to
            ' services, and both sides are checked.
            dr = New DataRelation(tblCountry_tblHottdeskPackage, ds.Tables(tblCountry).Columns(colCountryCode), ds.Tables(tblHottdeskPackage).Columns(colCountryCode), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblHottdeskPackage_tblHottdeskServiceOnPackage, ds.Tables(tblHottdeskPackage).Columns(colPackageID), ds.Tables(tblHottdeskServiceOnPackage).Columns(colPackageID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblHottdeskService_tblHottdeskServiceOnPackage, ds.Tables(tblHottdeskService).Columns(colServiceID), ds.Tables(tblHottdeskServiceOnPackage).Columns(colServiceID), True)
            ds.Relations.Add(dr)

            ' Created with False: tblHottdeskService.ItemID is not checked against tblItemMaster,
            ' and this relation adds no constraint. It only supports moving between an item and
            ' its hottdesk services.
            dr = New DataRelation(tblItemMaster_tblHottdeskService, ds.Tables(tblItemMaster).Columns(colItemID), ds.Tables(tblHottdeskService).Columns(colItemID), False)
            ds.Relations.Add(dr)

            ' ServiceID becomes unique in tblHottdeskService, and client services, active client
            ' services and availability rows point at it. The first two are also children of
            ' tblPersonalCredential by Username, and availability is also tied to a country.
            dr = New DataRelation(tblHottdeskService_tblHottdeskClientService, ds.Tables(tblHottdeskService).Columns(colServiceID), ds.Tables(tblHottdeskClientService).Columns(colServiceID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblHottdeskService_tblHottdeskClientServiceActive, ds.Tables(tblHottdeskService).Columns(colServiceID), ds.Tables(tblHottdeskClientServiceActive).Columns(colServiceID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblHottdeskService_tblHottdeskServiceAvailability, ds.Tables(tblHottdeskService).Columns(colServiceID), ds.Tables(tblHottdeskServiceAvailability).Columns(colServiceID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblCountry_tblHottdeskServiceAvailability, ds.Tables(tblCountry).Columns(colCountryCode), ds.Tables(tblHottdeskServiceAvailability).Columns(colCountryCode), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblProposalItemType_tblProposalItem, ds.Tables(tblProposalItemType).Columns(colProposalItemType), ds.Tables(tblProposalItem).Columns(colProposalItemType), True)
            ds.Relations.Add(dr)

            'Virtual Sales Promotion
            dr = New DataRelation(tblClient_tblVirtualSalesActive, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblVirtualSalesActive).Columns(colClientID), True)
            ds.Relations.Add(dr)

            'Hottdesk Promotion
            drPKColumns(0) = ds.Tables(tblContact).Columns(colContactNo)
            ' Active and historical hottdesk client packages are each checked against a contact by
            ' (ContactNo, ClientID), with the same column order as the other contact relations.
            drPKColumns(1) = ds.Tables(tblContact).Columns(colClientID)
            drFKColumns(0) = ds.Tables(tblHottdeskClientPackageActive).Columns(colContactNo)
            drFKColumns(1) = ds.Tables(tblHottdeskClientPackageActive).Columns(colClientID)
            dr = New DataRelation(tblContact_tblHottdeskClientPackageActive, drPKColumns, drFKColumns, True)
            ds.Relations.Add(dr)

            'Packages History
            drPKColumns(0) = ds.Tables(tblContact).Columns(colContactNo)
            drPKColumns(1) = ds.Tables(tblContact).Columns(colClientID)
            drFKColumns(0) = ds.Tables(tblHottdeskClientPackage).Columns(colContactNo)
            drFKColumns(1) = ds.Tables(tblHottdeskClientPackage).Columns(colClientID)
            dr = New DataRelation(tblContact_tblHottdeskClientPackage, drPKColumns, drFKColumns, True)
            ds.Relations.Add(dr)

            'Disk Usage Manual entry
            dr = New DataRelation(tblDTManualItemMaster_tblDTManualItem, ds.Tables(tblDTManualItemMaster).Columns(colDTItemID), ds.Tables(tblDTManualItem).Columns(colDTItemID), True)
            ds.Relations.Add(dr)


            ' Manual disk usage items need an existing master item by DTItemID and an existing
            ' site.
            dr = New DataRelation(tblSite_tblDTManualItem, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblDTManualItem).Columns(colSiteID), True)
            ds.Relations.Add(dr)

            ' Username becomes unique in tblPersonalCredential. Client credentials, Obretro
            ' credentials and both hottdesk client service tables take it as their Username
            ' parent.
            dr = New DataRelation(tblPersonalCredential_tblClientCredential, ds.Tables(tblPersonalCredential).Columns(colUsername), ds.Tables(tblClientCredential).Columns(colUsername), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblPersonalCredential_tblObretroCredential, ds.Tables(tblPersonalCredential).Columns(colUsername), ds.Tables(tblObretroCredential).Columns(colUsername), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblPersonalCredential_tblHottdeskClientService, ds.Tables(tblPersonalCredential).Columns(colUsername), ds.Tables(tblHottdeskClientService).Columns(colUsername), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblPersonalCredential_tblHottdeskClientServiceActive, ds.Tables(tblPersonalCredential).Columns(colUsername), ds.Tables(tblHottdeskClientServiceActive).Columns(colUsername), True)
            ds.Relations.Add(dr)

            ' tblObretroCredential has two parents: tblPersonalCredential through Username,
            ' and tblUser through OTIISUsername. A row must satisfy both unless one column is
            ' null.
            dr = New DataRelation(tblUser_tblObretroCredential, ds.Tables(tblUser).Columns(colUsername), ds.Tables(tblObretroCredential).Columns(colOTIISUsername), True)
            ds.Relations.Add(dr)


            ' Client credentials must also match an existing contact pair, in addition to the
            ' personal credential Username.
            drPKColumns(0) = ds.Tables(tblContact).Columns(colContactNo)
            drPKColumns(1) = ds.Tables(tblContact).Columns(colClientID)
            drFKColumns(0) = ds.Tables(tblClientCredential).Columns(colContactNo)
            drFKColumns(1) = ds.Tables(tblClientCredential).Columns(colClientID)
            dr = New DataRelation(tblContact_tblClientCredential, drPKColumns, drFKColumns, True)
            ds.Relations.Add(dr)

            ' Virtual office products, packages and promotions all need an existing item, and
            ' promotions also need a site.
            dr = New DataRelation(tblItemMaster_tblVirtualOfficeProduct, ds.Tables(tblItemMaster).Columns(colItemID), ds.Tables(tblVirtualOfficeProduct).Columns(colItemID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblItemMaster_tblVirtualOfficePackage, ds.Tables(tblItemMaster).Columns(colItemID), ds.Tables(tblVirtualOfficePackage).Columns(colItemID), True)
            ds.Relations.Add(dr)

            ' Column names differ: a packaged item's PackageID must equal the ItemID of a
            ' tblVirtualOfficePackage row, which makes ItemID unique in tblVirtualOfficePackage.
            dr = New DataRelation(tblVirtualOfficePackage_tblVirtualOfficePackagedItem, ds.Tables(tblVirtualOfficePackage).Columns(colItemID), ds.Tables(tblVirtualOfficePackagedItem).Columns(colPackageID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblItemMaster_tblVirtualOfficePromotion, ds.Tables(tblItemMaster).Columns(colItemID), ds.Tables(tblVirtualOfficePromotion).Columns(colItemID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblSite_tblVirtualOfficePromotion, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblVirtualOfficePromotion).Columns(colSiteID), True)
            ds.Relations.Add(dr)


            dr = New DataRelation(tblLocation_tblVirtualPrimarySite, ds.Tables(tblLocation).Columns(colLocationCode), ds.Tables(tblVirtualPrimarySite).Columns(colLocationCode), True)
            ds.Relations.Add(dr)

            ' tblState is checked against tblISOCountry, a table separate from tblCountry even
            ' though both use the CountryCode column name. A state's country therefore need not be
            ' in tblCountry.
            dr = New DataRelation(tblISOCountry_tblState, ds.Tables(tblISOCountry).Columns(colCountryCode), ds.Tables(tblState).Columns(colCountryCode), True)
            ds.Relations.Add(dr)

            ' EnquirySourceID becomes unique in tblProspectEnquirySource, a table separate from
            ' the tblEnquirySource used by tblEnquiryBook.
            dr = New DataRelation(tblProspectEnquirySource_tblProspectEnquirySourceDetail, ds.Tables(tblProspectEnquirySource).Columns(colEnquirySourceID), ds.Tables(tblProspectEnquirySourceDetail).Columns(colEnquirySourceID), True)
            ds.Relations.Add(dr)

            ' Workstation package enrolments and client benefits are the last client children, and
            ' they cascade with the client like the rest.
            dr = New DataRelation(tblClient_tblClientWorkstationPackagesEnrollment, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblClientWorkstationPackagesEnrollment).Columns(colClientID), True)
            ds.Relations.Add(dr)

            dr = New DataRelation(tblClient_tblClientBenefit, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblClientBenefit).Columns(colClientID), True)
            ds.Relations.Add(dr)


        Catch ce As ConstraintException
            ' A ConstraintException is rewrapped with the relation name held in dr, the full text
            ' of ce, and the result of Utilities.GetInternalDSError(ds) after "Internal Dataset
            ' error:". ce is not attached as the inner exception, so its stack survives only
            ' inside the message text.
            Throw (New ConstraintException("DR:" & dr.RelationName _
                            & ControlChars.NewLine & ce.ToString() _
                            & ControlChars.NewLine _
                            & "Internal Dataset error: " & Utilities.GetInternalDSError(ds)))
        Catch ex As Exception
            ' Nothing means the very first relation was never constructed, so there is no name to
            ' report and ex goes up unchanged.
            If dr Is Nothing Then
                Throw (ex)
            Else
                ' Otherwise the message is prefixed with the name of the last constructed
                ' relation, and ex is kept as the inner exception. A duplicate relation name from
                ' a second call, a missing table or column, and mismatched column types all land
                ' here rather than in the ConstraintException handler.
                Throw (New Exception("DR:" & dr.RelationName _
                            & ControlChars.NewLine & ex.Message, ex))
            End If

        End Try

    End Sub

#End Region


End Class
