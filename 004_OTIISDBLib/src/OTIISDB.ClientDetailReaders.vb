' Loads client and site tables from SQL Server into a DataSet that the caller passes in, one table
' per reader, and also reads and saves a client's card token and reads receipts by receipt number.
' Each site reader binds its SiteID to the @SiteID parameter of a fixed SELECT on the shared
' SqlConnection1, and a SqlDataAdapter fills the table named by the member of the same name. Many
' readers keep only rows of clients with Terminated=0 whose DefaultSite equals that SiteID; the
' rest filter by the row's own SiteID or by the site's LocationCode. The readers share only the
' connection and the target DataSet, so they can run in any order, but two readers that fill the
' same table name both write into that one table. SaveClientCreditCardToken reads the stored token
' rows through GetClientCreditCardToken, edits or adds one, and writes it back through
' sdaClientCreditCardToken.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports ElmeZo
Imports System.Math
Imports ValbeRel

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Reads credential rows of this site's active clients. The extra join with
    ''' tblPersonalCredential keeps only credentials whose Username has a personal-credential row,
    ''' and a credential row appears once for each personal row that shares its Username.
    ''' </summary>
    Private Sub ReadtblClientCredential(ByVal ds As DataSet, ByVal SiteID As String)

        Try
            ' The join is INNER, so putting c.Terminated=0 in the ON clause filters exactly as it
            ' would in WHERE: terminated clients add no rows.
            Dim cmd As New SqlCommand("SELECT cc.* FROM tblClient c INNER JOIN tblClientCredential cc on c.ClientID = cc.ClientID And c.Terminated=0 INNER JOIN tblPersonalCredential p on p.Username = cc.Username WHERE c.DefaultSite=@SiteID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            ' Fill opens SqlConnection1 if it is closed and closes it again afterwards. It adds
            ' rows to the table in ds whose name is held by tblClientCredential, and creates that
            ' table if it does not exist.
            d.Fill(ds, tblClientCredential)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Card rows of the site's active clients, found by joining on ClientID and filtering on
    ''' DefaultSite as the other client readers do.
    ''' </summary>
    Private Sub ReadtblClientCreditCard(ByVal ds As DataSet, ByVal SiteID As String)

        Try
            Dim cmd As New SqlCommand("SELECT cc.* FROM tblClientCreditCard cc INNER JOIN tblClient c on c.ClientID = cc.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblClientCreditCard)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Token rows of the same set of clients. SaveClientCreditCardToken writes to this table one
    ''' client at a time.
    ''' </summary>
    Private Sub ReadtblClientCreditCardToken(ByVal ds As DataSet, ByVal SiteID As String)

        Try
            Dim cmd As New SqlCommand("SELECT cc.* FROM tblClientCreditCardToken cc INNER JOIN tblClient c on c.ClientID = cc.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblClientCreditCardToken)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns a new untyped DataSet holding every token row for one client in a table named by
    ''' tblClientCreditCardToken. That table is empty when the client has no stored token.
    ''' </summary>
    Public Function GetClientCreditCardToken(ByVal ClientID As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim cmd As New SqlCommand("SELECT * FROM tblClientCreditCardToken WHERE ClientID=@ClientID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@ClientID", ClientID))
            Dim sda As SqlDataAdapter
            sda = New SqlDataAdapter(cmd)
            ' Because of the default AcceptChangesDuringFill, the rows come back Unchanged.
            ' SaveClientCreditCardToken relies on that when it decides whether to insert or
            ' update.
            sda.Fill(ds, tblClientCreditCardToken)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Saves one client's token. If no row is stored, a new Added row is created and Update inserts
    ''' it. If a row is stored, its Token and CardExpDate are overwritten and Update updates it.
    ''' When two or more rows exist for the client, only Rows(0) is edited.
    ''' </summary>
    Public Sub SaveClientCreditCardToken(ByVal ClientID As String, ByVal Token As String, ByVal CardExpDate As String)

        Dim ds As New OTIISDataSet
        Dim ods As New DataSet
        Dim r As OTIISDataSet.tblClientCreditCardTokenRow

        Try
            ' The read runs on the same connection as the later write. Any failure here is logged
            ' inside GetClientCreditCardToken, logged again below, and then rethrown.
            ods = GetClientCreditCardToken(ClientID)
            ' Merge puts rows into the typed table with the matching table name and keeps their
            ' Unchanged state. That is why an edit to an existing row later goes out as an update
            ' and not as an insert.
            ds.Merge(ods)

            ' A count below 1 means the client has no stored token, so a new row is built.
            If ds.tblClientCreditCardToken.Rows.Count < 1 Then
                Dim nr As OTIISDataSet.tblClientCreditCardTokenRow
                ' The new row takes only ClientID, Token and CardExpDate; any other column keeps
                ' the typed table's default.
                nr = ds.tblClientCreditCardToken.NewtblClientCreditCardTokenRow
                nr.ClientID = ClientID
                nr.Token = Token
                nr.CardExpDate = CardExpDate
                ds.tblClientCreditCardToken.Rows.Add(nr)
            Else
                ' The first merged row is edited in place. The typed row marks itself Modified,
                ' and this marking is what Update acts on.
                r = ds.tblClientCreditCardToken.Rows(0)
                r.Token = Token
                r.CardExpDate = CardExpDate
            End If
            ' Update sends the changed rows in ds through the commands of
            ' sdaClientCreditCardToken: Added rows as inserts, Modified rows as updates.
            sdaClientCreditCardToken.Update(ds)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Tax number rows of the site's active clients, filtered in the same way as the card rows.
    ''' </summary>
    Private Sub ReadtblClientTaxNumber(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlCommand("SELECT ct.* FROM tblClientTaxNumber ct INNER JOIN tblClient c on c.ClientID = ct.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblClientTaxNumber)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Workstation package enrollments of the site's active clients.
    ''' </summary>
    Private Sub ReadtblClientWorkstationPackagesEnrollment(ByVal ds As DataSet, ByVal SiteID As String)

        Try
            Dim cmd As New SqlCommand("SELECT w.* FROM tblClientWorkstationPackagesEnrollment w INNER JOIN tblClient c on c.ClientID = w.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblClientWorkstationPackagesEnrollment)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Payment contact rows of the site's active clients. The join condition is written in the
    ''' reverse order, which does not change the result.
    ''' </summary>
    Private Sub ReadtblClientPaymentContact(ByVal ds As DataSet, ByVal SiteID As String)

        Try
            Dim cmd As New SqlCommand("SELECT cp.* FROM tblClientPaymentContact cp INNER JOIN tblClient c on cp.ClientID = c.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblClientPaymentContact)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Benefit rows of the site's active clients. The alias cp is reused from the contact readers
    ''' and has no effect on the result.
    ''' </summary>
    Private Sub ReadtblClientBenefit(ByVal ds As DataSet, ByVal SiteID As String)

        Try
            Dim cmd As New SqlCommand("SELECT cp.* FROM tblClientBenefit cp INNER JOIN tblClient c on cp.ClientID = c.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblClientBenefit)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Primary contact rows of the site's active clients.
    ''' </summary>
    Private Sub ReadtblClientPrimaryContact(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlCommand("SELECT cp.* FROM tblClientPrimaryContact cp INNER JOIN tblClient c on c.ClientID = cp.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblClientPrimaryContact)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' All contacts of the site's active clients. ReadtblContactLike fills the same table, so
    ''' calling both adds to one table.
    ''' </summary>
    Private Sub ReadtblContact(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlCommand("SELECT cn.* FROM tblContact cn INNER JOIN tblClient c on c.ClientID = cn.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblContact)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Reads contacts changed since LastUpdated. The match on DefaultSite is a substring test:
    ''' SiteID "AB" matches DefaultSite "AB" and also "XABY", and any % or _ in SiteID acts as a
    ''' wildcard. Clients of ClientType 99 are left out.
    ''' </summary>
    Private Sub ReadtblContactLike(ByVal ds As DataSet, ByVal SiteID As String, ByVal LastUpdated As String)
        Try
            ' CONVERT with style 121 parses LastUpdated as yyyy-mm-dd hh:mi:ss.mmm. A string in
            ' another layout can fail to convert, and then Fill raises an SqlException, which is
            ' logged and rethrown.
            Dim cmd As New SqlCommand("SELECT cn.* FROM tblContact cn INNER JOIN tblClient c on c.ClientID = cn.ClientID And c.Terminated=0 And c.ClientType <> 99 WHERE c.DefaultSite LIKE '%' + @SiteID + '%'  AND cn.LastUpdated >= CONVERT(DATETIME, @LastUpdated, 121)", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            cmd.Parameters.Add(New SqlParameter("@LastUpdated", LastUpdated))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblContact)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' ID check rows of contacts that belong to the site's active clients.
    ''' </summary>
    Private Sub ReadtblContactIDCheck(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlCommand("SELECT cn.* FROM tblContactIDCheck cn INNER JOIN tblClient c on c.ClientID = cn.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblContactIDCheck)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Delivery options of the site's active clients. The local adapter d does not clash with the
    ''' SQL alias d, because the alias exists only inside the command text.
    ''' </summary>
    Private Sub ReadtblDeliveryOption(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlCommand("SELECT d.* FROM tblDeliveryOption d INNER JOIN tblClient c on c.ClientID = d.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblDeliveryOption)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ' Read table tblExtension
    Private Sub ReadtblExtension(ByVal ds As DataSet, ByVal SiteID As String)

        Try
            ' Extensions belong to a location, so SiteID is first turned into its LocationCode
            ' through tblSite. No client or Terminated filter applies here.
            Dim cmd As New SqlCommand("SELECT e.* FROM tblExtension e INNER JOIN tblSite s on s.LocationCode = e.LocationCode WHERE s.SiteID=@SiteID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblExtension)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ' Read table tblExtensionPool
    Private Sub ReadtblExtensionPool(ByVal ds As DataSet, ByVal SiteID As String)

        Try
            ' Extension pool rows, looked up through the site's LocationCode in the same way as
            ' extensions.
            Dim cmd As New SqlCommand("SELECT e.* FROM tblExtensionPool e INNER JOIN tblSite s on s.LocationCode = e.LocationCode WHERE s.SiteID=@SiteID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblExtensionPool)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' This reader can also return users outside this site's clients, through the unfiltered second
    ''' source and the prospect source. The filled table therefore holds every Username that
    ''' ReadtblClientCredential returns for the same site, and possibly more.
    ''' </summary>
    Private Sub ReadtblPersonalCredential(ByVal ds As DataSet, ByVal SiteID As String)

        Try
            ' UNION merges three sources and drops duplicate rows. The first source is
            ' credentials of active clients at this site. The second is every credential
            ' listed in tblObretroCredential, with no site filter at all. The third is
            ' prospects of this site, taken from view_AllProspect.
            Dim cmd As New SqlCommand("SELECT p.* FROM tblPersonalCredential p INNER JOIN tblClientCredential cc on p.Username = cc.Username INNER JOIN tblClient c on c.ClientID = cc.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID UNION SELECT p.* FROM tblPersonalCredential p INNER JOIN tblObretroCredential sc on p.Username = sc.Username UNION SELECT tpc.* FROM tblPersonalCredential tpc INNER JOIN view_AllProspect v ON tpc.Username = v.Username WHERE v.SiteId=@SiteID ", Me.SqlConnection1)
            ' A single parameter serves both @SiteID references in the UNION.
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblPersonalCredential)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' PIN codes are chosen by their own SiteID and not by the client's DefaultSite. A client whose
    ''' default site is elsewhere still contributes its PINs held at this site, as long as the
    ''' client is not terminated.
    ''' </summary>
    Private Sub ReadtblPINCode(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlCommand("SELECT p.* FROM tblPINCode p INNER JOIN tblClient c on c.ClientID = p.ClientID WHERE p.SiteID=@SiteID And c.Terminated=0 ", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblPINCode)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Proposal items are chosen only by their own SiteID. There is no client join, so the
    ''' Terminated flag plays no part.
    ''' </summary>
    Private Sub ReadtblProposalItem(ByVal ds As DataSet, ByVal SiteID As String)

        Try
            Dim cmd As New SqlCommand("SELECT p.* FROM tblProposalItem p WHERE p.SiteID=@SiteID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblProposalItem)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns a new DataSet with the tblReceipt rows for one receipt number. The table is empty
    ''' when no receipt has that number.
    ''' </summary>
    Public Function GetClientCreditCardPaymentReceipt(ByVal ReceiptNo As Integer) As DataSet
        Dim ds As New DataSet

        Try
            Dim cmd As New SqlCommand("SELECT * FROM tblReceipt WHERE  ReceiptNo=@ReceiptNo", Me.SqlConnection1)
            Dim sda As SqlDataAdapter
            sda = New SqlDataAdapter(cmd)
            ' Adding the parameter after the adapter is built still works, because the adapter
            ' holds this same command object and reads its parameters only when Fill runs.
            cmd.Parameters.Add(New SqlParameter("@ReceiptNo", ReceiptNo))
            sda.Fill(ds, tblReceipt)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function
    ''' <summary>
    ''' Allocation rows of one receipt, returned in their own new DataSet. This reader is separate
    ''' from the receipt reader, so the two sets are not related to each other.
    ''' </summary>
    Public Function GetClientCreditCardPaymentReceiptAllocation(ByVal ReceiptNo As Integer) As DataSet
        Dim ds As New DataSet

        Try
            Dim cmd As New SqlCommand("SELECT * FROM tblReceiptAllocation WHERE ReceiptNo=@ReceiptNo", Me.SqlConnection1)
            Dim sda As SqlDataAdapter
            sda = New SqlDataAdapter(cmd)
            cmd.Parameters.Add(New SqlParameter("@ReceiptNo", ReceiptNo))
            sda.Fill(ds, tblReceiptAllocation)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function


    ''' <summary>
    ''' Resources chosen by their own SiteID, with no client filter.
    ''' </summary>
    Private Sub ReadtblResource(ByVal ds As DataSet, ByVal SiteID As String)

        Try
            Dim cmd As New SqlCommand("SELECT r.* FROM tblResource r WHERE r.SiteID=@SiteID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblResource)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ' Read table tblObretroTeam
    Private Sub ReadtblObretroTeam(ByVal ds As DataSet, ByVal SiteID As String)

        Try
            ' Team rows chosen by their own SiteID, with no client filter.
            Dim cmd As New SqlCommand("SELECT t.* FROM tblObretroTeam t WHERE t.SiteID=@SiteID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblObretroTeam)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Sub-client rows of the site's active clients. The join starts from tblClient, but only sc
    ''' columns are returned.
    ''' </summary>
    Private Sub ReadtblSubClient(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlCommand("SELECT sc.* FROM tblClient c INNER JOIN tblSubClient sc on c.ClientID = sc.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblSubClient)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ' Read table tblTenancyAgreementSigned
    Private Sub ReadtblTenancyAgreementSigned(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            ' Signed tenancy agreements of the site's active clients. A client with several signed
            ' rows returns all of them.
            Dim cmd As New SqlCommand("SELECT ts.* FROM tblClient c INNER JOIN tblTenancyAgreementSigned ts on c.ClientID = ts.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblTenancyAgreementSigned)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Virtual office client creation rows of the site's active clients.
    ''' </summary>
    Private Sub ReadtblVirtualOfficeClientCreation(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmd As New SqlCommand("SELECT vc.* FROM tblVirtualOfficeClientCreation vc INNER JOIN tblClient c on c.ClientID = vc.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblVirtualOfficeClientCreation)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblSuite(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            ' The SQL text comes from SQL_READSUITE_BY_SITE. That text must declare @SiteID,
            ' because that is the only parameter bound here.
            Dim cmd As New SqlCommand(SQL_READSUITE_BY_SITE, Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblSuite)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblVLAN(ByVal ds As DataSet, ByVal SiteID As String)

        Try
            ' The SiteID test sits in the ON clause of an inner join, so it filters exactly as
            ' WHERE would. VLANs are tied to the site's LocationCode and not to clients.
            Dim cmd As New SqlCommand("SELECT v.* FROM tblSite s INNER JOIN tblVLAN v on s.LocationCode = v.LocationCode AND s.SiteID=@SiteID ", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblVLAN)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub


    Private Sub ReadtblCallBillingTransaction(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            ' Every call billing transaction of the site's active clients is read, with no date
            ' limit, so the row count grows with the full history.
            Dim cmd As New SqlCommand("SELECT ct.* FROM tblClient c INNER JOIN tblCallBillingTransaction ct on c.ClientID = ct.ClientID And c.Terminated=0 AND c.DefaultSite=@SiteID ", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblCallBillingTransaction)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblComments(ByVal ds As DataSet, ByVal SiteID As String)

        Try
            ' Only open comments (Closed=0) are read. Unlike the readers above, this one catches
            ' only SqlException, so any other exception passes up without being logged here.
            Dim cmd As New SqlCommand("SELECT c.* FROM tblComments c WHERE Closed=0 AND c.SiteID=@SiteID ", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblComments)

        Catch ex As SqlException
            Globals.LogSQLErr(ex)
            ' A bare Throw rethrows the caught exception with its original stack trace.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' The same open-comments read from tblCommentsSnr, with SqlException logging and rethrow.
    ''' </summary>
    Private Sub ReadtblCommentsSnr(ByVal ds As DataSet, ByVal SiteID As String)

        Try
            Dim cmd As New SqlCommand("SELECT c.* FROM tblCommentsSnr c WHERE Closed=0 AND c.SiteID=@SiteID ", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblCommentsSnr)

        Catch ex As SqlException
            Globals.LogSQLErr(ex)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Open outstanding comments for the site, handled in the same way as tblComments.
    ''' </summary>
    Private Sub ReadtblCommentsOutstanding(ByVal ds As DataSet, ByVal SiteID As String)

        Try
            Dim cmd As New SqlCommand("SELECT c.* FROM tblCommentsOutstanding c WHERE Closed=0 AND c.SiteID=@SiteID ", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblCommentsOutstanding)

        Catch ex As SqlException
            Globals.LogSQLErr(ex)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Open outstanding comments from the Snr table for the site, handled in the same way as
    ''' tblComments.
    ''' </summary>
    Private Sub ReadtblCommentsOutstandingSnr(ByVal ds As DataSet, ByVal SiteID As String)

        Try
            Dim cmd As New SqlCommand("SELECT c.* FROM tblCommentsOutstandingSnr c WHERE Closed=0 AND c.SiteID=@SiteID ", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblCommentsOutstandingSnr)

        Catch ex As SqlException
            Globals.LogSQLErr(ex)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Open variation comments for the site, handled in the same way as tblComments.
    ''' </summary>
    Private Sub ReadtblCommentsVariation(ByVal ds As DataSet, ByVal SiteID As String)

        Try
            Dim cmd As New SqlCommand("SELECT c.* FROM tblCommentsVariation c WHERE Closed=0 AND c.SiteID=@SiteID ", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblCommentsVariation)

        Catch ex As SqlException
            Globals.LogSQLErr(ex)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Open variation comments from the Snr table for the site. Like the other comment readers, it
    ''' filters only on Closed and SiteID, so it does not depend on any client's state.
    ''' </summary>
    Private Sub ReadtblCommentsVariationSnr(ByVal ds As DataSet, ByVal SiteID As String)

        Try
            Dim cmd As New SqlCommand("SELECT c.* FROM tblCommentsVariationSnr c WHERE Closed=0 AND c.SiteID=@SiteID ", Me.SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim d As SqlDataAdapter
            d = New SqlDataAdapter(cmd)
            d.Fill(ds, tblCommentsVariationSnr)

        Catch ex As SqlException
            Globals.LogSQLErr(ex)
            Throw
        End Try
    End Sub
End Class
