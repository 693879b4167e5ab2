' Loads one site's client-related billing and allocation rows into a caller-supplied DataSet, with
' one private reader per table. Each reader runs a SQL query on SqlConnection1 with @SiteID as its
' only parameter, then fills the DataTable named by the matching constant. Most readers keep only
' rows of clients with Terminated=0 whose DefaultSite is the site; a few filter on the row's own
' SiteID or on the site's location instead. Some readers use the latest closed accounting period
' (PeriodStatus=2) to pick a period or cut-off date. The readers share no state besides the
' connection and the DataSet, and every failure is logged and rethrown to the caller.
Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

#End Region

    ''' <summary>
    ''' These values name the DataTables in the DataSet, and most of them also match the SQL table
    ''' they are read from; Fill creates a table under this name on first use and adds rows to it on
    ''' later calls.
    ''' </summary>
    Friend Const tblAccountPeriod As String = "tblAccountPeriod"
    Friend Const tblClient As String = "tblClient"
    Friend Const tblClientCredential As String = "tblClientCredential"
    Friend Const tblContact As String = "tblContact"
    Friend Const tblCreditNote As String = "tblCreditNote"
    Friend Const tblCreditNoteAllocation As String = "tblCreditNoteAllocation"
    Friend Const tblCreditNoteJournal As String = "tblCreditNoteJournal"
    Friend Const tblDepositBilled As String = "tblDepositBilled"
    Friend Const tblDepositJournal As String = "tblDepositJournal"
    Friend Const tblDepositReceipt As String = "tblDepositReceipt"
    Friend Const tblExtensionAllocation As String = "tblExtensionAllocation"
    Friend Const tblExtensionDivert As String = "tblExtensionDivert"
    Friend Const tblExternalTransaction As String = "tblExternalTransaction"
    Friend Const tblHottdeskAllocation As String = "tblHottdeskAllocation"
    Friend Const tblHottdeskClientPackageActive As String = "tblHottdeskClientPackageActive"
    Friend Const tblHottdeskClientPackage As String = "tblHottdeskClientPackage"
    Friend Const tblHottdeskClientService As String = "tblHottdeskClientService"
    Friend Const tblHottdeskClientServiceActive As String = "tblHottdeskClientServiceActive"
    Friend Const tblInvoice As String = "tblInvoice"
    Friend Const tblJournal As String = "tblJournal"
    Friend Const tblJournalAllocation As String = "tblJournalAllocation"
    Friend Const tblLease As String = "tblLease"
    Friend Const tblLocationIBSSetting As String = "tblLocationIBSSetting"
    Friend Const tblNetBillingInfo As String = "tblNetbillingInfo"
    Friend Const tblReceipt As String = "tblReceipt"
    Friend Const tblReceiptAllocation As String = "tblReceiptAllocation"
    Friend Const tblRecurringAllocation As String = "tblRecurringAllocation"
    Friend Const tblSecurityDeposit As String = "tblSecurityDeposit"
    Friend Const tblSite As String = "tblSite"
    Friend Const tblTaxTransaction As String = "tblTaxTransaction"
    Friend Const tblVirtualOfficeAllocation As String = "tblVirtualOfficeAllocation"
    Friend Const tblVLANAllocation As String = "tblVLANAllocation"
    Friend Const view_SecurityDeposit As String = "view_SecurityDeposit"

#Region " Data Readers "

#Region " Read All "

    ''' <summary>
    ''' Returns credit notes of live clients homed at the site; the client filters sit in the INNER
    ''' JOIN's ON clause, which for an inner join keeps the same rows as a WHERE clause.
    ''' </summary>
    Private Sub ReadtblCreditNote(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT c.* FROM " & _
            "tblClient cl INNER JOIN tblCreditNote c on c.ClientID = cl.ClientID AND cl.Terminated=0 AND cl.DefaultSite=@SiteID ", SqlConnection1)
            ' SiteID must not be Nothing: a parameter whose value is Nothing is not sent, and SQL
            ' Server then fails the query for lack of @SiteID.
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            ' Fill opens SqlConnection1 if it is closed and closes it again afterwards; a
            ' connection the caller opened is left open.
            adp.Fill(ds, tblCreditNote)
        Catch ex As Exception
            ' The full exception text is logged before rethrowing, so the caller still sees the
            ' failure and the DataSet may hold only the tables filled before it.
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Allocations are reached through their credit note, so only allocations whose credit note
    ''' passes the same live-client and site filter as ReadtblCreditNote are loaded, keeping child
    ''' rows in step with their parents.
    ''' </summary>
    Private Sub ReadtblCreditNoteAllocation(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT cal.* FROM " & _
            "tblClient cl INNER JOIN tblCreditNote c on cl.ClientID = c.ClientID INNER JOIN tblCreditNoteAllocation cal on c.CreditNoteID = cal.CreditNoteID WHERE cl.DefaultSite=@SiteID And cl.Terminated=0 ", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblCreditNoteAllocation)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Credit-note journal rows are taken through tblJournal by JournalNo, so they follow the same
    ''' client filter as ReadtblJournal.
    ''' </summary>
    Private Sub ReadtblCreditNoteJournal(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT cj.* FROM " & _
            "tblClient c INNER JOIN tblJournal j on j.ClientID = c.ClientID AND c.Terminated=0 INNER JOIN tblCreditNoteJournal cj on j.JournalNo = cj.JournalNo " & _
                "WHERE c.DefaultSite=@SiteID", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblCreditNoteJournal)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the rows of the table named by tblCurrentTransaction for live clients at the site.
    ''' </summary>
    Private Sub ReadtblCurrentTransaction(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT ct.* FROM " & _
            "tblClient c INNER JOIN tblCurrentTransaction ct on c.ClientID = ct.ClientID And c.Terminated=0 AND c.DefaultSite=@SiteID ", SqlConnection1)

            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            ' Raises the wait from the default 30 seconds to 180; setting it after the adapter is
            ' built still works because the adapter holds this same command object.
            cmd.CommandTimeout = 180
            adp.Fill(ds, tblCurrentTransaction)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Billed deposits of live clients homed at the site, with no filter on the deposit rows
    ''' themselves.
    ''' </summary>
    Private Sub ReadtblDepositBilled(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT d.* FROM " & _
            "tblClient c INNER JOIN tblDepositBilled d on c.ClientID = d.ClientID WHERE c.DefaultSite=@SiteID And c.Terminated=0 ", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblDepositBilled)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' External transactions of live clients at the site; the terminated check is in the join and
    ''' the site check in WHERE, which gives the same rows for an inner join.
    ''' </summary>
    Private Sub ReadtblExternalTransaction(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT et.* FROM " & _
           "tblClient c INNER JOIN tblExternalTransaction et on c.ClientID = et.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblExternalTransaction)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the site's invoices that are either in the period just before the latest closed one or
    ''' still carry a nonzero BalanceRemaining.
    ''' </summary>
    Private Sub ReadtblInvoice(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        ' The period is derived in SQL: each closed PeriodCode gets "01" appended, is read as a
        ' date, moved back one month and formatted as yyyymmdd (style 112), and VARCHAR(6) keeps
        ' the yyyymm part. For example a code ending 03 becomes the same year ending 02, and a
        ' code ending 01 becomes 12 of the year before. MAX then picks the latest result.
        Dim SqlStmt As String = "Declare @PeriodCode varchar(6) " & _
        "SET @PeriodCode = (SELECT MAX(CONVERT(VARCHAR(6),DATEADD(Month,-1,CONVERT(Datetime,PeriodCode+'01')),112)) FROM " & _
        "tblAccountPeriod WHERE SiteID=@SiteID AND PeriodStatus=2) " & _
        "Select i.* from tblInvoice i INNER JOIN tblClient c on c.ClientID = i.ClientID And c.Terminated=0 And c.DefaultSite=@SiteID WHERE (PeriodCode = @PeriodCode " & _
        "And i.SiteID=@SiteID) " & _
        "Or (BalanceRemaining <> 0  AND i.SiteID=@SiteID)"
        Try
            Dim cmd As New SqlClient.SqlCommand(SqlStmt, SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))

            ' 180 seconds, because this query scans invoices by balance as well as by period.
            cmd.CommandTimeout = 180
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblInvoice)
        Catch ex As SqlClient.SqlException
            LogSQLErr(ex)
            Throw
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Journals of live clients at the site; ReadtblJournalAllocation, ReadtblDepositJournal and
    ''' ReadtblCreditNoteJournal reach their rows through this same join.
    ''' </summary>
    Private Sub ReadtblJournal(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT j.* FROM " & _
            "tblClient c INNER JOIN tblJournal j on c.ClientID = j.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblJournal)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Journal allocations come in only through a journal that belongs to a live client homed at
    ''' the site.
    ''' </summary>
    Private Sub ReadtblJournalAllocation(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT ja.* FROM " & _
           "tblClient c INNER JOIN tblJournal j on j.ClientID = c.ClientID AND c.Terminated=0 INNER JOIN tblJournalAllocation ja on j.JournalNo = ja.JournalNo WHERE c.DefaultSite=@SiteID", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblJournalAllocation)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Deposit journal rows are linked by JournalNo through tblJournal and filtered by the same
    ''' live-client and site test.
    ''' </summary>
    Private Sub ReadtblDepositJournal(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT dj.* FROM " & _
           "tblClient c INNER JOIN tblJournal j on j.ClientID = c.ClientID AND c.Terminated=0 INNER JOIN tblDepositJournal dj on j.JournalNo = dj.JournalNo WHERE c.DefaultSite=@SiteID", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblDepositJournal)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Filters on the allocation's own SiteID rather than the client's DefaultSite, so a live
    ''' client homed elsewhere still has its live extensions at this site loaded.
    ''' </summary>
    Private Sub ReadtblExtensionAllocation(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT e.* FROM tblClient c " & _
            "INNER JOIN tblExtensionAllocation e on c.ClientID = e.ClientID AND c.Terminated=0 " & _
                "WHERE e.SiteID=@SiteID And e.Terminated=0 ", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblExtensionAllocation)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The LEFT OUTER JOIN keeps diverts with no client: those pass when their SiteID matches. A
    ''' divert with a client passes only if that client is live and homed at the site. A divert
    ''' whose ClientID is set but matches no client fails both branches and is left out.
    ''' </summary>
    Private Sub ReadtblExtensionDivert(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT e.* from " & _
            "tblExtensionDivert e LEFT OUTER JOIN tblClient c on c.ClientID = e.ClientID " & _
                "WHERE (e.ClientID is NULL AND SiteID=@SiteID) OR (SiteID=@SiteID AND c.DefaultSite =@SiteID And c.Terminated=0) ", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblExtensionDivert)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Live hot-desk allocations at the site, selected by the allocation's SiteID, for clients that
    ''' are not terminated.
    ''' </summary>
    Private Sub ReadtblHottdeskAllocation(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT h.* FROM tblClient c " & _
            "INNER JOIN tblHottdeskAllocation h on c.ClientID = h.ClientID And c.Terminated=0 WHERE h.SiteID=@SiteID And h.Terminated=0 ", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblHottdeskAllocation)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Live packages selected by the package's SiteID; the ReadtblHottdeskPackageWithTermination
    ''' rows go into the same DataTable.
    ''' </summary>
    Private Sub ReadtblHottdeskClientPackage(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT h.* FROM tblClient c " & _
            "INNER JOIN tblHottdeskClientPackage h on c.ClientID = h.ClientID And c.Terminated=0 And h.Terminated=0" & _
            "WHERE h.SiteID=@SiteID ", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblHottdeskClientPackage)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Adds terminated packages that still reach the latest closed period, so they can be used
    ''' alongside the live packages that ReadtblHottdeskClientPackage loads into the same table.
    ''' </summary>
    Private Sub ReadtblHottdeskPackageWithTermination(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        ' @EndDate is the EndDate of the closed period with the highest PeriodCode. When the site
        ' has none, it is NULL, the EndDate comparison is never true, and no rows come back.
        ' Unlike the live-package reader, this one filters on the client's DefaultSite, not the
        ' package's SiteID.
        Dim SqlStmt As String = "Declare @EndDate dateTime SET @EndDate = (SELECT Top 1 EndDate FROM " & _
            "tblAccountPeriod WHERE SiteID=@SiteID AND PeriodStatus=2 Order by PeriodCode desc) " & _
            "SELECT hp.* FROM tblClient c " & _
            "INNER JOIN tblHottdeskClientPackage hp on c.ClientID = hp.ClientID And DefaultSite=@SiteID " & _
            "AND c.Terminated=0 And hp.Terminated=1 And hp.EndDate >=@EndDate "

        Try
            Dim cmd As New SqlClient.SqlCommand(SqlStmt, SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            ' Fills tblHottdeskClientPackage, not a table of its own. Since this query takes
            ' Terminated=1 and the other reader takes Terminated=0, the two sets of rows do not
            ' overlap.
            adp.Fill(ds, tblHottdeskClientPackage)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Unlike ReadtblHottdeskClientPackage, no Terminated filter is applied to the package rows;
    ''' only the client must be live.
    ''' </summary>
    Private Sub ReadtblHottdeskClientPackageActive(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT h.* FROM tblClient c " & _
           "INNER JOIN tblHottdeskClientPackageActive h on c.ClientID = h.ClientID WHERE h.SiteID=@SiteID And c.Terminated=0 ", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblHottdeskClientPackageActive)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Services are keyed by Username, not ClientID. The query walks from credential to contact
    ''' (matching ClientID and ContactNo), then to a live client at the site, then to live services
    ''' with that Username. If several credentials share a Username, the service row is returned
    ''' once for each of them.
    ''' </summary>
    Private Sub ReadtblHottdeskClientService(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT h.* FROM tblClientCredential cc " & _
            "INNER JOIN tblContact cn on cn.ClientID=cc.ClientID AND cn.ContactNo = cc.ContactNo " & _
            "INNER JOIN tblClient c on c.ClientID = cn.ClientID AND c.Terminated=0 AND c.DefaultSite=@SiteID " & _
            "INNER JOIN tblHottdeskClientService h on cc.Username = h.Username And h.Terminated=0 ", SqlConnection1)

            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblHottdeskClientService)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same credential, contact and client path as ReadtblHottdeskClientService but
    ''' applies no Terminated filter to the service rows.
    ''' </summary>
    Private Sub ReadtblHottdeskClientServiceActive(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT h.* FROM tblClientCredential cc " & _
            "INNER JOIN tblContact cn on cn.ClientID=cc.ClientID AND cn.ContactNo = cc.ContactNo " & _
            "INNER JOIN tblClient c on c.ClientID = cn.ClientID AND c.Terminated=0 AND c.DefaultSite=@SiteID " & _
            "INNER JOIN tblHottdeskClientServiceActive h on cc.Username = h.Username ", SqlConnection1)

            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblHottdeskClientServiceActive)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Only leases where both the lease and its client are not terminated.
    ''' </summary>
    Private Sub ReadtblLease(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT l.* FROM tblClient c " & _
            "INNER JOIN tblLease l on c.ClientID = l.ClientID WHERE c.DefaultSite=@SiteID And l.Terminated=0 And c.Terminated=0 ", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblLease)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Not scoped by client: it returns the settings of the location the site belongs to, found
    ''' through tblSite.LocationCode, and an unknown SiteID gives an empty table.
    ''' </summary>
    Private Sub ReadtblLocationIBSSetting(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT l.* FROM tblLocationIBSSetting l " & _
            "INNER JOIN tblSite s on s.LocationCode = l.LocationCode And s.SiteID = @SiteID ", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblLocationIBSSetting)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Net billing rows for live clients homed at the site.
    ''' </summary>
    Private Sub ReadtblNetBillingInfo(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT n.* FROM tblClient c INNER JOIN tblNetBillingInfo n on c.ClientID = n.ClientID AND c.Terminated=0 AND c.DefaultSite=@SiteID ", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblNetBillingInfo)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' All receipts of live clients at the site, with no filter on the receipt rows themselves.
    ''' </summary>
    Private Sub ReadtblReceipt(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT r.* FROM tblClient c INNER JOIN tblReceipt r on c.ClientID = r.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblReceipt)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Receipt allocations are reached through tblReceipt by ReceiptNo, so they match the receipts
    ''' ReadtblReceipt loads.
    ''' </summary>
    Private Sub ReadtblReceiptAllocation(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT ra.* FROM tblClient c " & _
            "INNER JOIN tblReceipt r on r.ClientID = c.ClientID AND c.Terminated=0 INNER JOIN tblReceiptAllocation ra on r.ReceiptNo = ra.ReceiptNo WHERE c.DefaultSite=@SiteID", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblReceiptAllocation)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Deposit receipts use the same receipt path and filters as receipt allocations.
    ''' </summary>
    Private Sub ReadtblDepositReceipt(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT dr.* FROM tblClient c " & _
            "INNER JOIN tblReceipt r on r.ClientID = c.ClientID AND c.Terminated=0 INNER JOIN tblDepositReceipt dr " & _
            "on r.ReceiptNo = dr.ReceiptNo WHERE c.DefaultSite=@SiteID", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblDepositReceipt)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Filters on the allocation's SiteID rather than the client's DefaultSite, keeping only live
    ''' recurring allocations of live clients.
    ''' </summary>
    Private Sub ReadtblRecurringAllocation(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT r.* FROM tblClient c " & _
        "INNER JOIN tblRecurringAllocation r on c.ClientID = r.ClientID AND c.Terminated=0 WHERE r.SiteID=@SiteID And r.Terminated=0 ", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblRecurringAllocation)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The only reader that does not join tblClient: it filters on the view's SiteID alone, so
    ''' whether terminated clients appear is up to the view.
    ''' </summary>
    Private Sub ReadviewSecurityDeposit(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT s.* FROM view_SecurityDeposit s WHERE s.SiteID=@SiteID", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, view_SecurityDeposit)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Security deposits of live clients homed at the site, read from the base table rather than
    ''' from view_SecurityDeposit.
    ''' </summary>
    Private Sub ReadtblSecurityDeposit(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT s.* FROM " & _
        "tblClient c INNER JOIN tblSecurityDeposit s on c.ClientID = s.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblSecurityDeposit)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Tax transactions of live clients at the site, with a 180-second timeout like
    ''' ReadtblCurrentTransaction.
    ''' </summary>
    Private Sub ReadtblTaxTransaction(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT ct.* FROM " & _
            "tblClient c INNER JOIN tblTaxTransaction ct on c.ClientID = ct.ClientID And c.Terminated=0 AND c.DefaultSite=@SiteID ", SqlConnection1)

            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            cmd.CommandTimeout = 180
            adp.Fill(ds, tblTaxTransaction)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Loads the rows of the table named by tblTaskRecord for live clients at the site, waiting up
    ''' to 120 seconds.
    ''' </summary>
    Private Sub ReadtblTaskRecord(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT tr.* FROM " & _
            "tblClient c INNER JOIN tblTaskRecord tr on c.ClientID = tr.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            cmd.CommandTimeout = 120
            adp.Fill(ds, tblTaskRecord)
        Catch ex As SqlClient.SqlException
            LogSQLErr(ex)
            Throw

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Only virtual office allocations where both the allocation and its client are not terminated.
    ''' </summary>
    Private Sub ReadtblVirtualOfficeAllocation(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT v.* FROM tblClient c " & _
            "INNER JOIN tblVirtualOfficeAllocation v on c.ClientID = v.ClientID AND c.Terminated=0 WHERE c.DefaultSite=@SiteID And v.Terminated=0 ", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblVirtualOfficeAllocation)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Adds terminated virtual office allocations whose EndDate is on or after the end of the
    ''' latest closed period. They go into the same table as ReadtblVirtualOfficeAllocation's live
    ''' rows, and if no closed period exists, nothing is added.
    ''' </summary>
    Private Sub ReadtblVirtualOfficeAllocationWithTermination(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Dim SqlStmt As String = "Declare @EndDate dateTime SET @EndDate = (SELECT Top 1 EndDate FROM " & _
            "tblAccountPeriod WHERE SiteID=@SiteID AND PeriodStatus=2 Order by PeriodCode desc) " & _
            "SELECT v.* FROM tblClient c " & _
            "INNER JOIN tblVirtualOfficeAllocation v on c.ClientID = v.ClientID And DefaultSite=@SiteID " & _
            "AND c.Terminated=0 And v.Terminated=1 And v.EndDate >=@EndDate "

        Try
            Dim cmd As New SqlClient.SqlCommand(SqlStmt, SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            ' Shares tblVirtualOfficeAllocation with the live-allocation reader; the Terminated=1
            ' filter keeps the two sets of rows apart.
            adp.Fill(ds, tblVirtualOfficeAllocation)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Live VLAN allocations of live clients homed at the site, with the client filters in the join
    ''' and the allocation filter in WHERE.
    ''' </summary>
    Private Sub ReadtblVLANAllocation(ByVal ds As System.Data.DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT v.* FROM tblClient c " & _
            "INNER JOIN tblVLANAllocation v on c.ClientID = v.ClientID AND c.Terminated=0 AND c.DefaultSite=@SiteID WHERE v.Terminated=0 ", SqlConnection1)
            cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(ds, tblVLANAllocation)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

#End Region

#End Region

End Class
