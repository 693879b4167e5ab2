' Loads rows from SQL Server into DataSets supplied by the caller, and runs a few writes, for the
' partial OTIISDB component. Each reader builds a parameterised SqlCommand on the shared
' SqlConnection1 and hands it to a SqlDataAdapter, whose Fill opens and closes the connection
' itself. The rows go into a DataTable named by one of the string constants, and any error is
' logged through LogErr and rethrown. ReadOTIISClientAndDebtorDataTables and ReadOTIISUserData run
' fixed sequences of readers into one DataSet. The write methods open SqlConnection1 explicitly
' and close it again in Finally blocks, so the shared connection is left closed after they return.
Option Strict Off
Option Explicit On 


Imports System.Xml.XPath
Imports System.Xml.Schema
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports Obretro.ISOL.Common
Imports System.ComponentModel

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

    Private WithEvents ds As OTIISDataSet

#Region " Stored Procs"
    ''' <summary>
    ''' Stored procedure names run with CommandType.StoredProcedure by RecordPreviewUpdate and
    ''' CopyAvailableItems.
    ''' </summary>
    Private Const sp_InsertPreviewHistory As String = "sp_InsertPreviewHistory"
    Private Const sp_SiteCopyIntblAvailableItem As String = "sp_SiteCopyIntblAvailableItem"
#End Region

#Region " Tables"
    ''' <summary>
    ''' These names are used both in SQL text and as the DataTable names passed to Fill, so callers
    ''' find the filled rows under the same string the reader used.
    ''' </summary>
    Friend Const tblActiveExtension As String = "tblActiveExtension"
    Friend Const tblActivityGroup As String = "tblActivityGroup"
    Friend Const tblAddress As String = "tblAddress"
    Friend Const tblAvailableItem As String = "tblAvailableItem"
    Friend Const tblEnquiryBook As String = "tblEnquiryBook"
    Friend Const tblEnquiryBook_SuiteSelection As String = "tblEnquiryBook_SuiteSelection"
    Friend Const tblEnquiryBook_SuiteDeal As String = "tblEnquiryBook_SuiteDeal"
    Friend Const tblEnquiryBook_ValueAdd As String = "tblEnquiryBook_ValueAdd"
    Friend Const tblFollowUpItem As String = "tblFollowUpItem"
    Friend Const tblItemMaster As String = "tblItemMaster"
    Friend Const tblItemPrice As String = "tblItemPrice"
    Friend Const tblItemType As String = "tblItemType"
    Friend Const tblRegionalItemTax As String = "tblRegionalItemTax"
    Friend Const tblRegionalTax As String = "tblRegionalTax"
    Friend Const tblRegionalTaxRate As String = "tblRegionalTaxRate"
    Friend Const tblSmartOfficeCount As String = "tblSmartOfficeCount"
    Friend Const tblTax As String = "tblTax"
    Friend Const tblTaxRate As String = "tblTaxRate"
    Friend Const tblTaxRegion As String = "tblTaxRegion"
    Friend Const tblVirtualPackageCount As String = "tblVirtualPackageCount"
    Friend Const tblVirtualSalesActive As String = "tblVirtualSalesActive"
    Friend Const tblWirelessUser As String = "tblWirelessUser"
#End Region

#Region " Columns"
    ''' <summary>
    ''' Keys used to read DataRow items in the preview methods below; they must match the column
    ''' names returned by the queries.
    ''' </summary>
    Friend Const colCreatedby As String = "Createdby"
    Friend Const colPeriodCode As String = "PeriodCode"
    Friend Const colSiteID As String = "SiteID"
#End Region

#Region " Common Table Fetch"
    Private Sub ReadtblVLANAllocationWithTermination(ByVal ds As DataSet, ByVal SiteID As String)
        'SELECT all live Client whose active VLAN Allocation is terminated. 
        Dim mySql As String
        mySql = "Declare @EndDate dateTime SET @EndDate = " & _
                    "(SELECT Top 1 EndDate FROM tblAccountPeriod WHERE SiteID=@SiteID " & _
                    "AND PeriodStatus=2 Order by PeriodCode desc) " & _
                "SELECT v.* FROM tblClient c " & _
                    "INNER JOIN tblVLANAllocation v on c.ClientID = v.ClientID And DefaultSite=@SiteID " & _
                        "AND c.Terminated=0 And v.Terminated=1 And v.EndDate >=@EndDate "
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand(mySql, SqlConnection1)
            selIISCmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            ' Create the data adapter
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            ' Fill adds to a tblVLANAllocation table that is already in ds, or creates it if
            ' absent. Where that table has a primary key, rows with matching keys are merged
            ' instead of duplicated.
            daIIS.Fill(ds, tblVLANAllocation)
        Catch ex As Exception
            LogErr(ex.ToString)
            ' Logging before the rethrow keeps a record even when a caller swallows the exception.
            ' The same log-and-rethrow pattern ends every reader in this region.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns only counts that are open (Closed=0) and belong to non-terminated clients whose
    ''' default site is SiteID. The unqualified Closed column must resolve to a single table of the
    ''' join.
    ''' </summary>
    Private Sub ReadtblSmartOfficeCount(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT s.* FROM tblClient c " & _
                    "INNER JOIN tblSmartOfficeCount s on c.ClientID = s.ClientID AND c.Terminated=0 AND c.DefaultSite=@SiteID " & _
                        "WHERE Closed=0 " _
                , SqlConnection1)
            selIISCmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            ' Create the data adapter
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            daIIS.Fill(ds, tblSmartOfficeCount)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Same filter as the smart office reader: open rows for non-terminated clients at the site,
    ''' matched on ClientID.
    ''' </summary>
    Private Sub ReadtblVirtualPackageCount(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT v.* FROM tblClient c " & _
                    "INNER JOIN tblVirtualPackageCount v on c.ClientID = v.ClientID AND c.Terminated=0 AND c.DefaultSite=@SiteID " & _
                        "WHERE Closed=0 " _
                , SqlConnection1)
            selIISCmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            ' Create the data adapter
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            daIIS.Fill(ds, tblVirtualPackageCount)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the count readers, there is no Closed filter here: every active-sales row of a live
    ''' client at the site is loaded.
    ''' </summary>
    Private Sub ReadtblVirtualSalesActive(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT v.* FROM tblClient c " & _
                    "INNER JOIN tblVirtualSalesActive v on c.ClientID = v.ClientID AND c.Terminated=0 AND c.DefaultSite=@SiteID " _
                , SqlConnection1)
            selIISCmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            ' Create the data adapter
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            daIIS.Fill(ds, tblVirtualSalesActive)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads all wireless user rows of non-terminated clients whose default site is SiteID.
    ''' </summary>
    Private Sub ReadtblWirelessUser(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT v.* FROM tblClient c " & _
                    "INNER JOIN tblWirelessUser v on c.ClientID = v.ClientID AND c.Terminated=0 AND c.DefaultSite=@SiteID " _
                , SqlConnection1)
            selIISCmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            ' Create the data adapter
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            daIIS.Fill(ds, tblWirelessUser)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Enquiries are scoped by their own SiteID column, not through tblClient, so enquiries without
    ''' a client are included.
    ''' </summary>
    Private Sub ReadtblEnquiryBook(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT e.* FROM tblEnquiryBook e WHERE SiteID=@SiteID " _
                , SqlConnection1)
            selIISCmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            ' Create the data adapter
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            daIIS.Fill(ds, tblEnquiryBook)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The child-table readers below join on EnquiryRefNo to pick out rows whose parent enquiry
    ''' belongs to the site. Each therefore loads the same enquiry set that ReadtblEnquiryBook
    ''' loads.
    ''' </summary>
    Private Sub ReadtblEnquiryBook_SuiteDeal(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT es.* FROM tblEnquiryBook e " & _
                    "INNER JOIN tblEnquiryBook_SuiteDeal es on e.EnquiryRefNo = es.EnquiryRefNo WHERE e.SiteID=@SiteID " _
                , SqlConnection1)
            selIISCmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            ' Create the data adapter
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            daIIS.Fill(ds, tblEnquiryBook_SuiteDeal)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Suite selections of the site's enquiries, matched on EnquiryRefNo.
    ''' </summary>
    Private Sub ReadtblEnquiryBook_SuiteSelection(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT es.* FROM tblEnquiryBook e " & _
                    "INNER JOIN tblEnquiryBook_SuiteSelection es on e.EnquiryRefNo = es.EnquiryRefNo WHERE e.SiteID=@SiteID " _
                , SqlConnection1)
            selIISCmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            ' Create the data adapter
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            daIIS.Fill(ds, tblEnquiryBook_SuiteSelection)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Value-add rows of the site's enquiries, matched on EnquiryRefNo.
    ''' </summary>
    Private Sub ReadtblEnquiryBook_ValueAdd(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT ev.* FROM tblEnquiryBook e " & _
                    "INNER JOIN tblEnquiryBook_ValueAdd ev on e.EnquiryRefNo = ev.EnquiryRefNo WHERE e.SiteID=@SiteID " _
                , SqlConnection1)
            selIISCmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            ' Create the data adapter
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            daIIS.Fill(ds, tblEnquiryBook_ValueAdd)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Follow-up items are also tied to enquiries, so they are filtered by the enquiry's SiteID.
    ''' </summary>
    Private Sub ReadtblFollowUpItem(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT f.* FROM tblEnquiryBook e " & _
                    "INNER JOIN tblFollowUpItem f on e.EnquiryRefNo = f.EnquiryRefNo WHERE e.SiteID=@SiteID " _
                , SqlConnection1)
            selIISCmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            ' Create the data adapter
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            daIIS.Fill(ds, tblFollowUpItem)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' This reader and the next two read whole reference tables with no site or date filter.
    ''' </summary>
    Private Sub ReadOTIISAllItemMaster(ByVal ds As DataSet)
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT * FROM tblItemMaster", SqlConnection1)
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            daIIS.Fill(ds, tblItemMaster)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadOTIISAllActivityGroup(ByVal ds As DataSet)
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT * FROM tblActivityGroup", SqlConnection1)
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            daIIS.Fill(ds, tblActivityGroup)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadOTIISAllItemType(ByVal ds As DataSet)
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT * FROM tblItemType", SqlConnection1)
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            daIIS.Fill(ds, tblItemType)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Incremental price load. LastUpdated is a string that CONVERT style 121 parses as yyyy-mm-dd
    ''' hh:mi:ss.mmm. Rows changed at or after that instant are returned, and a string the server
    ''' cannot parse raises an error that is logged and rethrown.
    ''' </summary>
    Private Sub ReadOTIISItemPrice(ByVal ds As DataSet, ByVal LastUpdated As String)
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT * FROM tblItemPrice WHERE LastUpdated >= CONVERT(DATETIME, @LastUpdated, 121)" _
                , SqlConnection1)
            selIISCmd.Parameters.Add(New SqlParameter("@LastUpdated", LastUpdated))
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            daIIS.Fill(ds, tblItemPrice)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' SiteId is matched with LIKE and wildcards on both sides, so any row whose SiteId contains
    ''' the given text is returned. For example, "AB" matches "AB" and "XABY". % or _ inside SiteID
    ''' also act as patterns. The same style-121 LastUpdated filter as the price reader applies.
    ''' </summary>
    Private Sub ReadOTIISAvailableItemBySite(ByVal ds As DataSet, ByVal SiteID As String, ByVal LastUpdated As String)
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT * FROM tblAvailableItem WHERE SiteId LIKE '%' + @SiteID + '%' " & _
                " AND LastUpdated >= CONVERT(DATETIME, @LastUpdated, 121)" _
                , SqlConnection1)
            selIISCmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            selIISCmd.Parameters.Add(New SqlParameter("@LastUpdated", LastUpdated))
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            daIIS.Fill(ds, tblAvailableItem)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The LEFT OUTER JOIN keeps each tax that has no matching rate, with NULL rate columns. A tax
    ''' with several rates yields one row per rate. The join uses TaxCode, CountryCode and TaxLevel,
    ''' and the column Mutiphier is exposed as Multiplier.
    ''' </summary>
    Private Sub ReadOTIISTaxJoinTaxRate(ByVal ds As DataSet)
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT T.TaxCode, T.Name, T.Description, T.CountryCode, T.TaxLevel, " & _
                "T.RoundDown, TR.TaxRate, " & _
                " TR.DateEffective, TR.DateEnd, TR.Mutiphier as Multiplier, " & _
                "TR.TaxRateRef " & _
                " FROM tblTax T LEFT OUTER JOIN tblTaxRate TR ON T.TaxCode = TR.TaxCode " & _
                " AND T.CountryCode = TR.CountryCode AND T.TaxLevel = TR.TaxLevel" _
                , SqlConnection1)
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            ' The table name here is a literal, not one of the constants, so consumers must look
            ' it up as "tblRate".
            daIIS.Fill(ds, "tblRate")
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' This reader and the next three load regional tax data in full, with explicit column lists,
    ''' so only those columns appear in the filled tables.
    ''' </summary>
    Private Sub ReadOTIISTaxRegion(ByVal ds As DataSet)
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT TaxRegionCode, CountryCode, Description " & _
                "FROM tblTaxRegion" _
                , SqlConnection1)
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            daIIS.Fill(ds, tblTaxRegion)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadOTIISRegionalTax(ByVal ds As DataSet)
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT TaxCode, Name, Description, TaxRegionCode " & _
                "FROM tblRegionalTax" _
                , SqlConnection1)
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            daIIS.Fill(ds, tblRegionalTax)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadOTIISRegionalTaxRate(ByVal ds As DataSet)
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT TaxRateRef, TaxRate, DateEffective, DateEnd, TaxCode " & _
                "FROM tblRegionalTaxRate" _
                , SqlConnection1)
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            daIIS.Fill(ds, tblRegionalTaxRate)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadOTIISRegionalItemTax(ByVal ds As DataSet)
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT ItemId, CountryCode, TaxCode " & _
                "FROM tblRegionalItemTax" _
                , SqlConnection1)
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            daIIS.Fill(ds, tblRegionalItemTax)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

''' <summary>
''' Fills one DataSet with every client, billing and booking table for SiteID, in this order. The
''' first reader that throws stops the sequence, leaving ds partly filled with the tables loaded so
''' far. The VLAN allocation reader runs before the terminated-allocation reader, so both sets of
''' rows end up in tblVLANAllocation.
''' </summary>
Private Sub ReadOTIISClientAndDebtorDataTables(ByVal ds As DataSet, ByVal SiteID As String)
        ReadtblActiveSuite(ds, SiteID)
        ReadtblActiveExtension(ds, SiteID)
        ReadtblActiveVLAN(ds, SiteID)
        ReadtblAddress(ds, SiteID)
        ReadtblAvailableItem(ds, SiteID)
        ReadtblClient(ds, SiteID)
        ReadtblClientBadDebt(ds, SiteID)
        ReadtblClientOnTravel(ds, SiteID)
        ReadtblClientDepartment(ds, SiteID)
        ReadtblClientPaymentOption(ds, SiteID)
        ReadtblClientBenefit(ds, SiteID)
        ReadtblClientPrimaryContact(ds, SiteID)
        ReadtblClientCredential(ds, SiteID)
        ReadtblClientCreditCard(ds, SiteID)
        ReadtblClientCreditCardToken(ds, SiteID)
        ReadtblClientTaxNumber(ds, SiteID)
        ReadtblClientWorkstationPackagesEnrollment(ds, SiteID)
        ReadtblContact(ds, SiteID)
        ReadtblContactIDCheck(ds, SiteID)
        ReadtblClientPaymentContact(ds, SiteID)
        ReadtblDiskUsageCustomRate(ds, SiteID)
        ReadtblExtension(ds, SiteID)
        ReadtblExtensionPool(ds, SiteID)
        ReadtblHottdeskClientPackageActive(ds, SiteID)
        ReadtblHottdeskClientServiceActive(ds, SiteID)
        ReadtblInvoice(ds, SiteID)
        ReadtblLocationIBSSetting(ds, SiteID)
        ReadtblNetBillingInfo(ds, SiteID)
        ReadtblPersonalCredential(ds, SiteID)
        ReadtblPINCode(ds, SiteID)
        ReadtblResource(ds, SiteID)
        ReadtblObretroTeam(ds, SiteID)
        ReadtblSubClient(ds, SiteID)
        ReadtblTenancyAgreementSigned(ds, SiteID)
        ReadtblSuite(ds, SiteID)
        ' This reader takes no SiteID, so all its rows are loaded whatever the site.
        ReadtblSpaceMeasurement(ds)
        ReadtblVLAN(ds, SiteID)
        ReadtblVirtualOfficeClientCreation(ds, SiteID)
        ReadtblRecurringAllocation(ds, SiteID)
        ReadtblExtensionAllocation(ds, SiteID)
        ReadtblHottdeskAllocation(ds, SiteID)
        ReadtblVirtualOfficeAllocation(ds, SiteID)
        ReadtblVirtualOfficeAllocationWithTermination(ds, SiteID)
        ReadtblVLANAllocation(ds, SiteID)
        ReadtblVLANAllocationWithTermination(ds, SiteID)
        ReadtblLease(ds, SiteID)
        ReadtblHottdeskClientPackage(ds, SiteID)
        ReadtblHottdeskClientService(ds, SiteID)
        ReadtblCallBillingTransaction(ds, SiteID)
        ReadtblCreditNote(ds, SiteID)
        ReadtblCreditNoteAllocation(ds, SiteID)
        ReadtblCreditNoteJournal(ds, SiteID)
        ReadtblCurrentTransaction(ds, SiteID)
        ReadtblExternalTransaction(ds, SiteID)
        ReadtblTaskRecord(ds, SiteID)
        ReadtblSmartOfficeCount(ds, SiteID)
        ReadtblVirtualPackageCount(ds, SiteID)
        ReadtblDepositBilled(ds, SiteID)
        ReadtblJournal(ds, SiteID)
        ReadtblJournalAllocation(ds, SiteID)
        ReadtblDepositJournal(ds, SiteID)
        ReadtblReceipt(ds, SiteID)
        ReadtblReceiptAllocation(ds, SiteID)
        ReadtblDepositReceipt(ds, SiteID)
        ReadtblSecurityDeposit(ds, SiteID)
        ReadtblTaxTransaction(ds, SiteID)
        ReadviewSecurityDeposit(ds, SiteID)
        ReadtblWirelessUser(ds, SiteID)
        ReadtblVirtualSalesActive(ds, SiteID)
        ReadtblBookningAfterHourRule(ds, SiteID)
        ReadtblBookingHolidayRule(ds, SiteID)
        ReadtblBookingWeeklyRule(ds, SiteID)
        ReadtblCBSClient(ds, SiteID)
        ReadtblCBSTeamAllocation(ds, SiteID)
    End Sub

    ''' <summary>
    ''' This wrapper and the next two pass SiteID and LastUpdated through unchanged to the matching
    ''' Like readers.
    ''' </summary>
    Private Sub ReadOTIISClientDataTable(ByVal ds As DataSet, ByVal SiteID As String, ByVal LastUpdated As String)
        ReadtblClientLike(ds, SiteID, LastUpdated)
    End Sub

    Private Sub ReadOTIISClientCredentialDataTable(ByVal ds As DataSet, ByVal SiteID As String, ByVal LastUpdated As String)
        ReadtblClientCredentialLike(ds, SiteID, LastUpdated)
    End Sub

    Private Sub ReadOTIISContactDataTable(ByVal ds As DataSet, ByVal SiteID As String, ByVal LastUpdated As String)
        ReadtblContactLike(ds, SiteID, LastUpdated)
    End Sub

    ''' <summary>
    ''' Loads the security groups, matrices, user and credential tables for one user at one site
    ''' into ds, in this order. An exception from any reader ends the sequence.
    ''' </summary>
    Public Sub ReadOTIISUserData(ByVal ds As DataSet, ByVal SiteID As String, ByVal Username As String)
        ReadtblSecurityGroup(ds, SiteID, Username)
        ReadtblSecurityMatrix1(ds, SiteID, Username)
        ReadtblSecurityMatrix2(ds, SiteID, Username)
        ReadtblSecurityMatrix3(ds, SiteID, Username)
        ReadtblReportSecurityMatrix(ds, SiteID, Username)
        ReadtblUser(ds, SiteID, Username)
        ReadtblUserOnSite(ds, SiteID, Username)
        ReadtblObretroCredential(ds, SiteID, Username)
    End Sub

#End Region

    'get the last user who opened the preview screen to amend and saved
    Public Function GetLastUserForPreviewData(ByVal SiteID As String, ByVal PeriodCode As String) As String()
        ' The local DataSet is disposed in Finally, even after Return has produced info, so only
        ' the string array leaves the method.
        Dim ds As DataSet = New DataSet
        ' Fallback returned when no preview row exists: the user "Unknown" and the current local
        ' time as text.
        Dim info() As String = {"Unknown", Now.ToString}
        Try
            Dim selInvoiceCmd As New SqlCommand()

            selInvoiceCmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            selInvoiceCmd.Parameters.Add(New SqlParameter("@PeriodCode", PeriodCode))
            ' Only the first matching preview row for the site and period is read.
            selInvoiceCmd.CommandText = "SELECT Top 1 * FROM tblInvoicePreview WHERE SiteID=@SiteID AND PeriodCode=@PeriodCode"

            selInvoiceCmd.Connection = Me.SqlConnection1
            Dim daInvoicePreview As SqlDataAdapter = New SqlDataAdapter(selInvoiceCmd)

            daInvoicePreview.Fill(ds, tblInvoicePreview)
            If ds.Tables(tblInvoicePreview).Rows.Count > 0 Then
                With ds.Tables(tblInvoicePreview).Rows(0)
                    ' Option Strict Off lets these Object items be assigned to String elements
                    ' through late conversion.
                    info(0) = .Item(colCreatedby)
                    info(1) = .Item("DateCreated")
                End With
            End If

            Return info
        Finally
            If ds IsNot Nothing Then ds.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Expects a code whose first four characters are the year and last two the month. For example,
    ''' "202401" gives the first day of January 2024; one month back is December 2023, which returns
    ''' "202312". Parsing the first day of the month keeps AddMonths from clamping days.
    ''' </summary>
    Private Function GetPrevPeriodCode(ByVal PeriodCode As String) As String
        Dim d As New DateTime(CInt(Microsoft.VisualBasic.Left(PeriodCode, 4)), CInt(Microsoft.VisualBasic.Right(PeriodCode, 2)), 1)
        d = d.AddMonths(-1)
        Return d.Year & Format(d.Month, "00")
    End Function

    ''' <summary>
    ''' Calls the preview history procedure with the site, period and creator from a row of tbl.
    ''' Rows are tried in order until one call succeeds, and a Nothing table does nothing.
    ''' </summary>
    Private Sub RecordPreviewUpdate(ByVal tbl As DataTable)
        Dim dr As DataRow
        If tbl IsNot Nothing Then
            For Each dr In tbl.Rows
                Try
                    ' The command runs on the shared connection, which must be opened here because
                    ' ExecuteNonQuery, unlike Fill, does not open it.
                    Dim cmd As New SqlCommand(Me.sp_InsertPreviewHistory, Me.SqlConnection1)
                    cmd.Parameters.Add(New SqlParameter("@SiteID", dr.Item(colSiteID)))
                    cmd.Parameters.Add(New SqlParameter("@PeriodCode", dr.Item(colPeriodCode)))
                    cmd.Parameters.Add(New SqlParameter("@Username", dr.Item(colCreatedby)))
                    cmd.CommandType = CommandType.StoredProcedure
                    Me.SqlConnection1.Open()
                    cmd.ExecuteNonQuery()
                    ' Leaving the loop from inside Try still runs Finally, so the connection is
                    ' closed before the method returns.
                    Exit For 'only succeeds once
                Catch ex As Exception
                    'ignore
                Finally
                    ' Closing after every attempt lets the next row's Open succeed; opening an
                    ' already open connection throws.
                    If Not Me.SqlConnection1.State = ConnectionState.Closed Then
                        Me.SqlConnection1.Close()
                    End If
                End Try
            Next
        End If
    End Sub

    ''' <summary>
    ''' Once the vo quote has been completed by Sales person in ASMS, SalesAdmin will SET ACTIVE
    ''' </summary>
    ''' <param name="ClientID"></param>
    ''' <param name="ContactNo"></param>
    ''' <param name="ExtensionNo"></param>
    ''' <param name="LocationCode"></param>
    ''' <param name="VOProspectID"></param>
    ''' <remarks></remarks>
    Public Sub ActivateActiveExtension(ByVal ClientID As String, ByVal ContactNo As Integer, ByVal ExtensionNo As String, ByVal LocationCode As String, ByVal VOProspectID As Integer)
        ' Nothing is changed unless VOProspectID is positive. The UPDATE then assigns ClientID and
        ' ContactNo to the active extension identified by location, extension number and prospect.
        ' When no row matches, the statement affects zero rows and no error is raised.
        Try
            Dim Sql1 As String
            If VOProspectID > 0 Then
                Sql1 = "UPDATE tblActiveExtension SET ClientID=@ClientID, ContactNo=@ContactNo WHERE LocationCode=@LocationCode AND ExtensionNo=@ExtensionNo AND VOProspectID=@ProspectID "

            Else
                Exit Sub
            End If

            Dim updCmd As New SqlCommand(Sql1, Me.SqlConnection1)
            Dim par As SqlParameter

            par = New SqlParameter("@ClientID", ClientID)
            updCmd.Parameters.Add(par)
            ' The two integer parameters are typed explicitly as Int. The string parameters take
            ' their type from the value passed.
            par = New SqlParameter("@ContactNo", SqlDbType.Int)
            par.Value = ContactNo
            updCmd.Parameters.Add(par)
            par = New SqlParameter("@ProspectID", SqlDbType.Int)
            par.Value = VOProspectID
            updCmd.Parameters.Add(par)

            updCmd.Parameters.Add(New SqlParameter("@ExtensionNo", ExtensionNo))
            updCmd.Parameters.Add(New SqlParameter("@LocationCode", LocationCode))

            ' The command may run for up to 180 seconds before it times out.
            updCmd.CommandTimeout = 180
            updCmd.Connection = Me.SqlConnection1
            Me.SqlConnection1.Open()
            updCmd.ExecuteNonQuery()
            ' Closing here and again in Finally is harmless: Finally closes only if the connection
            ' is still open, which covers the case where ExecuteNonQuery threw.
            updCmd.Connection.Close()

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally
            If Not Me.SqlConnection1.State = ConnectionState.Closed Then
                Me.SqlConnection1.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' used by asms Change address,  active?
    ''' </summary>
    ''' <param name="SiteID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetAllAddressMasterData(ByVal SiteID As String) As DataSet
        ' Returns a new DataSet that the caller owns, holding addresses with AddressType above 1
        ' for non-terminated clients whose default site is SiteID.
        Dim ds As DataSet = New DataSet
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT a.* FROM tblClient c " & _
                    "INNER JOIN tblAddress a on c.ClientID = a.ClientID And c.Terminated =0 AND c.DefaultSite=@SiteID " & _
                        "WHERE AddressType > 1 " _
                , SqlConnection1)

            ' Create the data adapter
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            ' Adding the parameter after the adapter was built works because the adapter holds
            ' this same command object.
            selIISCmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            selIISCmd.CommandTimeout = 180
            daIIS.Fill(ds, tblAddress)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Used by ASMS Item Price update. Item = Debtor GLAccount
    ''' AvailableItem is the item master that can be copied FROM other Sites
    ''' </summary>
    ''' <param name="CurrentSiteID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetAllAvailableItems(ByVal CurrentSiteID As String) As DataSet
        ' Returns the available items of every site except the current one, the candidates for
        ' copying. Rows whose SiteID is NULL are also left out, since NOT (NULL = @SiteID) is
        ' unknown.
        Dim ds As DataSet = New DataSet
        Try
            Dim selIISCmd As SqlCommand = New SqlCommand( _
                "SELECT * FROM tblAvailableItem WHERE Not SiteID=@SiteID" _
                , SqlConnection1)

            ' Create the data adapter
            Dim daIIS As SqlDataAdapter = New SqlDataAdapter(selIISCmd)
            selIISCmd.Parameters.Add(New SqlParameter("@SiteID", CurrentSiteID))
            daIIS.Fill(ds, tblAvailableItem)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Runs the site copy procedure with the target and source site IDs. How rows are copied is
    ''' decided by the procedure on the server.
    ''' </summary>
    Public Sub CopyAvailableItems(ByVal TargetSiteID As String, ByVal CopyFromSiteID As String)
        Try
            Dim cmd As SqlCommand = New SqlCommand(sp_SiteCopyIntblAvailableItem)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add(New SqlParameter("@TargetSite", TargetSiteID))
            cmd.Parameters.Add(New SqlParameter("@CopyFromSite", CopyFromSiteID))
            cmd.Connection = Me.SqlConnection1
            ' ExecuteNonQuery needs an open connection, so it is opened here, and the Finally
            ' block closes it whether or not the procedure succeeds.
            cmd.Connection.Open()

            cmd.ExecuteNonQuery()
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally
            If (Not Me.SqlConnection1.State = ConnectionState.Closed) Then
                Me.SqlConnection1.Close()
            End If
        End Try
    End Sub

End Class
