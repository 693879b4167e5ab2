' Loads reference, security, courier, booking and client tables from SQL Server into a DataSet
' supplied by the caller, and answers one yes/no question about client codes. Each reader follows
' the same path: it builds a SqlCommand on MyConnection or SqlConnection1, wraps it in a
' SqlDataAdapter, and lets Fill write the rows into the DataSet table whose name is held in the
' matching tbl member. Fill opens a closed connection and closes it again, so the readers can run
' in any order, and the rows accumulate in the one DataSet. Site-scoped queries bind SiteID as a
' parameter. Every failure is passed to LogErr and then rethrown to the caller.
Imports System.Data.SqlClient
Imports ValbeRel
Imports ElmeZo
Imports System.Security.Cryptography

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Loads the whole of tblTaskTimerOffSet with no WHERE clause, so the result is the same for
    ''' whatever SiteID is passed.
    ''' </summary>
    Private Sub ReadtblTaskTimerOffSet(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblTaskTimerOffSet As New SqlCommand("SELECT t.* FROM tblTaskTimerOffSet t ", MyConnection)
            Dim datReadtblTaskTimerOffSet As New SqlDataAdapter(cmdReadtblTaskTimerOffSet)


            ' Fill opens MyConnection if it is closed and closes it again afterwards, but leaves
            ' an already open connection open; the rows land in the DataSet table named by
            ' tblTaskTimerOffSet, which Fill creates if it is absent.
            datReadtblTaskTimerOffSet.Fill(ds, tblTaskTimerOffSet)

        Catch ex As Exception
            ' ex.ToString includes the exception type, message and stack trace, so the log keeps
            ' full detail; the exception is then rethrown, so the caller decides whether a larger
            ' load goes on.
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Same unfiltered pattern as the timer reader, applied to every tax row.
    ''' </summary>
    Private Sub ReadtblTax(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblTax As New SqlCommand("SELECT t.* FROM tblTax t ", MyConnection)
            Dim datReadtblTax As New SqlDataAdapter(cmdReadtblTax)


            datReadtblTax.Fill(ds, tblTax)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads every tax rate row, unfiltered.
    ''' </summary>
    Private Sub ReadtblTaxRate(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblTaxRate As New SqlCommand("SELECT t.* FROM tblTaxRate t ", MyConnection)
            Dim datReadtblTaxRate As New SqlDataAdapter(cmdReadtblTaxRate)


            datReadtblTaxRate.Fill(ds, tblTaxRate)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Takes only the DataSet, because the tax region query has no site condition at all.
    ''' </summary>
    Private Sub ReadtblTaxRegion(ByVal ds As DataSet)
        Try
            Dim cmdReadtblTaxRegion As New SqlCommand("SELECT t.* FROM tblTaxRegion t ", MyConnection)
            Dim datReadtblTaxRegion As New SqlDataAdapter(cmdReadtblTaxRegion)


            datReadtblTaxRegion.Fill(ds, tblTaxRegion)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads every withholding tax row, unfiltered.
    ''' </summary>
    Private Sub ReadtblWithHoldingTax(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblWithHoldingTax As New SqlCommand("SELECT t.* FROM tblWithHoldingTax t ", MyConnection)
            Dim datReadtblWithHoldingTax As New SqlDataAdapter(cmdReadtblWithHoldingTax)


            datReadtblWithHoldingTax.Fill(ds, tblWithHoldingTax)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads every withholding tax rate row, unfiltered.
    ''' </summary>
    Private Sub ReadtblWithHoldingTaxRate(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblWithHoldingTaxRate As New SqlCommand("SELECT t.* FROM tblWithHoldingTaxRate t ", MyConnection)
            Dim datReadtblWithHoldingTaxRate As New SqlDataAdapter(cmdReadtblWithHoldingTaxRate)


            datReadtblWithHoldingTaxRate.Fill(ds, tblWithHoldingTaxRate)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Keeps only couriers whose CountryCode equals the CountryCode of the view_Site row for
    ''' SiteID; a SiteID that is missing from view_Site yields an empty table rather than an error.
    ''' </summary>
    Private Sub ReadtblCourier(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            ' The site-scoped readers from here on use SqlConnection1, while the unfiltered
            ' reference reads above use MyConnection; Fill opens and closes each of them the same
            ' way.
            Dim cmdReadtblCourier As New SqlCommand("Select c.* from tblCourier c INNER JOIN view_Site vs on vs.CountryCode = c.CountryCode WHERE vs.SiteID=@SiteID", SqlConnection1)
            cmdReadtblCourier.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim datReadtblCourier As New SqlDataAdapter(cmdReadtblCourier)


            datReadtblCourier.Fill(ds, tblCourier)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Zones carry no country of their own, so they are reached through their courier: a zone row
    ''' is kept when its CourierCode belongs to a courier in the site's country, which is the
    ''' courier set ReadtblCourier loads.
    ''' </summary>
    Private Sub ReadtblCourierZone(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblCourierZone As New SqlCommand("SELECT cz.* from tblCourierZone cz INNER JOIN tblCourier c on c.CourierCode = cz.CourierCode INNER JOIN view_Site vs on vs.CountryCode = c.CountryCode WHERE vs.SiteID=@SiteID", SqlConnection1)
            cmdReadtblCourierZone.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            Dim datReadtblCourierZone As New SqlDataAdapter(cmdReadtblCourierZone)


            datReadtblCourierZone.Fill(ds, tblCourierZone)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same courier-to-country join as the zone reader, so the weight rows line up with
    ''' the couriers loaded for the site.
    ''' </summary>
    Private Sub ReadtblCourierWeight(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblCourierWeight As New SqlCommand("SELECT cw.* from tblCourierWeight cw INNER JOIN tblCourier c on c.CourierCode = cw.CourierCode INNER JOIN view_Site vs on vs.CountryCode = c.CountryCode WHERE vs.SiteID=@SiteID", SqlConnection1)
            cmdReadtblCourierWeight.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            Dim datReadtblCourierWeight As New SqlDataAdapter(cmdReadtblCourierWeight)


            datReadtblCourierWeight.Fill(ds, tblCourierWeight)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same courier-to-country join, so the price rows cover exactly the site's couriers.
    ''' </summary>
    Private Sub ReadtblCourierPrice(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblCourierPrice As New SqlCommand("select cp.* from tblCourierPrice cp INNER JOIN tblCourier c on c.CourierCode = cp.CourierCode INNER JOIN view_Site vs on vs.CountryCode = c.CountryCode WHERE vs.SiteID=@SiteID", SqlConnection1)
            cmdReadtblCourierPrice.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            Dim datReadtblCourierPrice As New SqlDataAdapter(cmdReadtblCourierPrice)


            datReadtblCourierPrice.Fill(ds, tblCourierPrice)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads every user row, not only the one named by Username.
    ''' </summary>
    Private Sub ReadtblUser(ByVal ds As DataSet, ByVal SiteID As String, ByVal Username As String)
        Try
            Dim cmdReadtblUser As New SqlCommand("SELECT * FROM tblUser ", MyConnection)
            Dim datReadtblUser As New SqlDataAdapter(cmdReadtblUser)


            datReadtblUser.Fill(ds, tblUser)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Filters on Username alone, so all of that user's site rows are loaded, including rows for
    ''' sites other than SiteID.
    ''' </summary>
    Private Sub ReadtblUserOnSite(ByVal ds As DataSet, ByVal SiteID As String, ByVal Username As String)
        Try
            Dim cmdReadtblUserOnSite As New SqlCommand("SELECT us.* FROM tblUserOnSite us WHERE (Username=@Username)", MyConnection)
            cmdReadtblUserOnSite.Parameters.Add(New SqlParameter("@Username", Username))
            Dim datReadtblUserOnSite As New SqlDataAdapter(cmdReadtblUserOnSite)


            datReadtblUserOnSite.Fill(ds, tblUserOnSite)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Loads every security group.
    ''' </summary>
    Private Sub ReadtblSecurityGroup(ByVal ds As DataSet, ByVal SiteID As String, ByVal Username As String)
        Try
            Dim cmdReadtblSecurityGroup As New SqlCommand("SELECT * FROM tblSecurityGroup", MyConnection)
            Dim datReadtblSecurityGroup As New SqlDataAdapter(cmdReadtblSecurityGroup)


            datReadtblSecurityGroup.Fill(ds, tblSecurityGroup)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub


    Private Sub ReadtblSecurityMatrix1(ByVal ds As DataSet, ByVal SiteID As String, ByVal Username As String)
        Dim sSQL As String
        sSQL = "select smx.* from tblUser u INNER JOIN tblSecurityMatrix1 smx on smx.GroupID = u.SecurityGroup WHERE u.Username=@Username"
        sSQL = "SELECT * FROM tblSecurityMatrix1"
        Try
            ' Runs sSQL as it was last assigned, which returns the whole of tblSecurityMatrix1
            ' with the rows of every group.
            Dim cmdReadtblSecurityMatrix1 As New SqlCommand(sSQL, MyConnection)
            cmdReadtblSecurityMatrix1.Parameters.Add(New SqlParameter("@Username", Username))
            Dim datReadtblSecurityMatrix1 As New SqlDataAdapter(cmdReadtblSecurityMatrix1)

            datReadtblSecurityMatrix1.Fill(ds, tblSecurityMatrix1)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblSecurityMatrix2(ByVal ds As DataSet, ByVal SiteID As String, ByVal Username As String)

        Dim sSQL As String
        sSQL = "select smx.* from tblUser u INNER JOIN tblSecurityMatrix2 smx on smx.GroupID = u.SecurityGroup WHERE u.Username=@Username"
        sSQL = "SELECT * FROM tblSecurityMatrix2"
        Try
            ' As with matrix 1, the text sent is the full-table select, so every group's rows are
            ' loaded.
            Dim cmdReadtblSecurityMatrix2 As New SqlCommand(sSQL, MyConnection)
            cmdReadtblSecurityMatrix2.Parameters.Add(New SqlParameter("@Username", Username))
            Dim datReadtblSecurityMatrix2 As New SqlDataAdapter(cmdReadtblSecurityMatrix2)

            datReadtblSecurityMatrix2.Fill(ds, tblSecurityMatrix2)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblSecurityMatrix3(ByVal ds As DataSet, ByVal SiteID As String, ByVal Username As String)
        Dim sSQL As String
        sSQL = "select smx.* from tblUser u INNER JOIN tblSecurityMatrix3 smx on smx.GroupID = u.SecurityGroup WHERE u.Username=@Username"
        sSQL = "SELECT * FROM tblSecurityMatrix3"
        Try
            ' As with matrix 1, the text sent is the full-table select, so every group's rows are
            ' loaded.
            Dim cmdReadtblSecurityMatrix3 As New SqlCommand(sSQL, MyConnection)
            cmdReadtblSecurityMatrix3.Parameters.Add(New SqlParameter("@Username", Username))
            Dim datReadtblSecurityMatrix3 As New SqlDataAdapter(cmdReadtblSecurityMatrix3)

            datReadtblSecurityMatrix3.Fill(ds, tblSecurityMatrix3)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads every report security row with no user or site filter.
    ''' </summary>
    Private Sub ReadtblReportSecurityMatrix(ByVal ds As DataSet, ByVal SiteID As String, ByVal Username As String)
        Try
            Dim cmdReadtblReportSecurityMatrix As New SqlCommand("SELECT * from tblReportSecurityMatrix ", MyConnection)
            Dim datReadtblReportSecurityMatrix As New SqlDataAdapter(cmdReadtblReportSecurityMatrix)

            datReadtblReportSecurityMatrix.Fill(ds, tblReportSecurityMatrix)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The inner join to tblUser returns credential rows only when their OTIISUsername matches an
    ''' existing user called Username; an unknown user yields an empty table.
    ''' </summary>
    Private Sub ReadtblObretroCredential(ByVal ds As DataSet, ByVal SiteID As String, ByVal Username As String)
        Try
            Dim cmdReadtblObretroCredential As New SqlCommand("SELECT sc.* from tblObretroCredential sc INNER JOIN tblUser u on sc.OTIISUsername = u.Username WHERE u.Username=@Username", MyConnection)
            cmdReadtblObretroCredential.Parameters.Add(New SqlParameter("@Username", Username))
            Dim datReadtblServcopCredential As New SqlDataAdapter(cmdReadtblObretroCredential)

            datReadtblServcopCredential.Fill(ds, tblObretroCredential)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Only active suites recorded against this SiteID.
    ''' </summary>
    Private Sub ReadtblActiveSuite(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblActiveSuite As New SqlCommand("SELECT * FROM tblActiveSuite WHERE SiteID=@SiteID", SqlConnection1)
            cmdReadtblActiveSuite.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            Dim datReadtblActiveSuite As New SqlDataAdapter(cmdReadtblActiveSuite)


            datReadtblActiveSuite.Fill(ds, tblActiveSuite)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' The site condition sits in the ON clause of an inner join, which keeps the same rows a WHERE
    ''' would: extensions whose LocationCode equals the LocationCode of site SiteID.
    ''' </summary>
    Private Sub ReadtblActiveExtension(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblActiveExtension As New SqlCommand("SELECT ae.* FROM tblActiveExtension ae INNER JOIN tblSite s on s.LocationCode = ae.LocationCode And s.SiteID=@SiteID", SqlConnection1)
            cmdReadtblActiveExtension.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            Dim datReadtblActiveExtension As New SqlDataAdapter(cmdReadtblActiveExtension)


            datReadtblActiveExtension.Fill(ds, tblActiveExtension)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Only VLAN rows recorded against this SiteID.
    ''' </summary>
    Private Sub ReadtblActiveVLAN(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblActiveVLAN As New SqlCommand("SELECT * FROM tblActiveVLAN WHERE SiteID=@SiteID", SqlConnection1)
            cmdReadtblActiveVLAN.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            Dim datReadtblActiveVLAN As New SqlDataAdapter(cmdReadtblActiveVLAN)


            datReadtblActiveVLAN.Fill(ds, tblActiveVLAN)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblAddress(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            ' Keeps only addresses with AddressType 1 whose client is not terminated and has
            ' DefaultSite equal to SiteID; all of these conditions sit in the inner join, where
            ' they filter like a WHERE clause.
            Dim cmdReadtblAddress As New SqlCommand("SELECT a.* FROM tblAddress a INNER JOIN tblClient c on c.ClientID = a.ClientID And c.Terminated=0 AND c.DefaultSite=@SiteID AND a.AddressType=1 ", SqlConnection1)
            cmdReadtblAddress.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            Dim datReadtblAddress As New SqlDataAdapter(cmdReadtblAddress)
            ' Allows 180 seconds instead of the 30-second default; the adapter holds this same
            ' command object, so the timeout still applies when Fill runs below.
            cmdReadtblAddress.CommandTimeout = 180


            datReadtblAddress.Fill(ds, tblAddress)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the available items listed for this SiteID.
    ''' </summary>
    Private Sub ReadtblAvailableItem(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblAvailableItem As New SqlCommand("SELECT ia.* FROM tblAvailableItem ia WHERE ia.SiteID=@SiteID", SqlConnection1)
            cmdReadtblAvailableItem.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            Dim datReadtblAvailableItem As New SqlDataAdapter(cmdReadtblAvailableItem)

            datReadtblAvailableItem.Fill(ds, tblAvailableItem)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Loads the after-hours booking rules for this SiteID.
    ''' </summary>
    Private Sub ReadtblBookningAfterHourRule(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblBookingAfterHourRule As New SqlCommand("SELECT b.* FROM tblBookingAfterHourRule b WHERE b.SiteID=@SiteID", SqlConnection1)
            cmdReadtblBookingAfterHourRule.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            Dim datReadtblBookingAfterHourRule As New SqlDataAdapter(cmdReadtblBookingAfterHourRule)


            datReadtblBookingAfterHourRule.Fill(ds, tblBookingAfterHourRule)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the holiday rules for this site whose CloseYear is the current year or later.
    ''' </summary>
    Private Sub ReadtblBookingHolidayRule(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblBookingHolidayRule As New SqlCommand("SELECT b.* FROM tblBookingHolidayRule b WHERE b.SiteID=@SiteID AND CloseYear >= @Year ", SqlConnection1)
            cmdReadtblBookingHolidayRule.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            ' Now.Year is read from the clock of the machine running this code, not from the
            ' server; with Now.Year = N, a rule with CloseYear N-1 is dropped and a rule with
            ' CloseYear N is kept.
            cmdReadtblBookingHolidayRule.Parameters.Add(New SqlParameter("@Year", Now.Year))
            Dim datReadtblBookingHolidayRule As New SqlDataAdapter(cmdReadtblBookingHolidayRule)


            datReadtblBookingHolidayRule.Fill(ds, tblBookingHolidayRule)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the weekly booking rules for this SiteID.
    ''' </summary>
    Private Sub ReadtblBookingWeeklyRule(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblBookingWeeklyRule As New SqlCommand("SELECT b.* FROM tblBookingWeeklyRule b WHERE b.SiteID=@SiteID", SqlConnection1)
            cmdReadtblBookingWeeklyRule.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            Dim datReadtblBookingWeeklyRule As New SqlDataAdapter(cmdReadtblBookingWeeklyRule)


            datReadtblBookingWeeklyRule.Fill(ds, tblBookingWeeklyRule)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the CBS client rows for this SiteID.
    ''' </summary>
    Private Sub ReadtblCBSClient(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblCBSClient As New SqlCommand("SELECT c.* FROM tblCBSClient c WHERE c.SiteID=@SiteID", SqlConnection1)
            cmdReadtblCBSClient.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            Dim datReadtblCBSClient As New SqlDataAdapter(cmdReadtblCBSClient)


            datReadtblCBSClient.Fill(ds, tblCBSClient)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the CBS team allocation rows for this SiteID.
    ''' </summary>
    Private Sub ReadtblCBSTeamAllocation(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblCBSTeamAllocation As New SqlCommand("SELECT c.* FROM tblCBSTeamAllocation c WHERE c.SiteID=@SiteID", SqlConnection1)
            cmdReadtblCBSTeamAllocation.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            Dim datReadtblCBSTeamAllocation As New SqlDataAdapter(cmdReadtblCBSTeamAllocation)


            datReadtblCBSTeamAllocation.Fill(ds, tblCBSTeamAllocation)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblClient(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            ' Matches DefaultSite exactly and excludes terminated clients; the client child
            ' readers further down repeat both conditions, so their rows belong to exactly these
            ' clients.
            Dim cmdReadtblClient As New SqlCommand("SELECT * FROM tblClient WHERE DefaultSite=@SiteID AND Terminated=0", SqlConnection1)
            cmdReadtblClient.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            Dim datReadtblClient As New SqlDataAdapter(cmdReadtblClient)


            datReadtblClient.Fill(ds, tblClient)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' An incremental variant that fills the same tblClient table as ReadtblClient; it returns only
    ''' clients changed at or after LastUpdated, excludes ClientType 99, and needs DefaultSite only
    ''' to contain SiteID, so SiteID "AB" matches a DefaultSite of "XABY".
    ''' </summary>
    Private Sub ReadtblClientLike(ByVal ds As DataSet, ByVal SiteID As String, ByVal LastUpdated As String)
        Try
            ' CONVERT style 121 reads LastUpdated in the form yyyy-mm-dd hh:mi:ss.mmm, and a
            ' string SQL Server cannot parse that way raises a conversion error that reaches the
            ' Catch; any % or _ inside SiteID acts as a LIKE wildcard.
            Dim cmdReadtblClient As New SqlCommand("SELECT * FROM tblClient WHERE DefaultSite LIKE '%' + @SiteID + '%' AND Terminated=0 And ClientType <> 99   AND LastUpdated >= CONVERT(DATETIME, @LastUpdated, 121)", SqlConnection1)
            cmdReadtblClient.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            cmdReadtblClient.Parameters.Add(New SqlParameter("@LastUpdated", LastUpdated))

            Dim datReadtblClient As New SqlDataAdapter(cmdReadtblClient)


            ' If tblClient already holds rows and has a primary key, Fill updates the matching
            ' rows and adds the new ones; without a key the rows are appended, so repeated calls
            ' can duplicate them.
            datReadtblClient.Fill(ds, tblClient)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Produces one flat row per active personal credential, with its password and contact details,
    ''' applying the same site-substring, not-terminated and ClientType filters as
    ''' ReadtblClientLike; here, however, the LastUpdated cutoff is tested against pc.LastUpdated,
    ''' not against the client's own LastUpdated.
    ''' </summary>
    Private Sub ReadtblClientCredentialLike(ByVal ds As DataSet, ByVal SiteID As String, ByVal LastUpdated As String)
        Try
            ' tblContact is joined on both ClientID and ContactNo, so each credential pairs with
            ' the single contact it names; a credential that lacks a matching personal credential,
            ' client or contact row is dropped by the inner joins.
            Dim cmdReadtblClientCredential As New SqlCommand("SELECT cred.ClientID, cred.ContactNo, cred.Username, pc.Password, con.Firstname, con.Lastname, con.ContactPhone, con.ContactMobile, con.ContactEmail, pc.LastUpdated from tblClientCredential cred INNER JOIN tblPersonalCredential pc on cred.Username = pc.Username  INNER JOIN tblClient cl on cred.clientid = cl.clientid  INNER JOIN tblContact con on con.ClientID = cred.ClientID and con.ContactNo = cred.ContactNo WHERE pc.Active=1 AND cl.DefaultSite Like '%' + @SiteID + '%' AND  cl.Terminated = 0 AND cl.ClientType <> 99 AND pc.LastUpdated >= CONVERT(DATETIME, @LastUpdated, 121)", SqlConnection1)
            cmdReadtblClientCredential.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            cmdReadtblClientCredential.Parameters.Add(New SqlParameter("@LastUpdated", LastUpdated))

            Dim datReadtblClientCredential As New SqlDataAdapter(cmdReadtblClientCredential)


            ' When the DataSet has no such table yet, Fill creates it with the ten columns of the
            ' SELECT list rather than the full tblClientCredential schema.
            datReadtblClientCredential.Fill(ds, tblClientCredential)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Returns True when at least one tblClient row has this ClientCode and a DefaultSite equal to
    ''' SiteID; unlike ReadtblClient it does not test Terminated, so terminated clients also count.
    ''' </summary>
    Public Function IsClientExisting(ByVal ClientCode As String, ByVal SiteID As String) As Boolean
        Try
            Dim SQL As String = "SELECT Count(*) FROM tblClient WHERE DefaultSite=@SiteID AND ClientCode=@ClientCode"

            Dim cmdValidate As SqlCommand = New SqlCommand(SQL, SqlConnection1)
            cmdValidate.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            cmdValidate.Parameters.Add(New SqlParameter("@ClientCode", ClientCode))
            ' Unlike Fill, ExecuteScalar needs an open connection, so it is opened here; if
            ' SqlConnection1 is already open, Open throws and the Catch logs and rethrows the
            ' error.
            cmdValidate.Connection.Open()
            ' COUNT(*) always returns exactly one row, so o holds a number, which is zero when no
            ' client matches.
            Dim o As Object = cmdValidate.ExecuteScalar()
            Return CInt(o) > 0

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally
            ' Runs on success and on failure alike and closes SqlConnection1, so the next
            ' Fill-based reader finds it closed; this also closes a connection the caller had open
            ' before the call.
            If SqlConnection1.State <> ConnectionState.Closed Then
                SqlConnection1.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Loads bank accounts of clients that are not terminated and have DefaultSite exactly equal to
    ''' SiteID, the same client set ReadtblClient loads.
    ''' </summary>
    Private Sub ReadtblClientBankAccount(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblClientBankAccount As New SqlCommand("SELECT cb.* FROM tblClientBankAccount cb INNER JOIN tblClient c on c.ClientID = cb.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", SqlConnection1)
            cmdReadtblClientBankAccount.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            Dim datReadtblClientBankAccount As New SqlDataAdapter(cmdReadtblClientBankAccount)


            datReadtblClientBankAccount.Fill(ds, tblClientBankAccount)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads bad-debt rows limited to the same non-terminated, exact-site client set.
    ''' </summary>
    Private Sub ReadtblClientBadDebt(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblClientBadDebt As New SqlCommand("SELECT cb.* FROM tblClientBadDebt cb INNER JOIN tblClient c on c.ClientID = cb.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", SqlConnection1)
            cmdReadtblClientBadDebt.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            Dim datReadtblClientBadDebt As New SqlDataAdapter(cmdReadtblClientBadDebt)


            datReadtblClientBadDebt.Fill(ds, tblClientBadDebt)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads departments limited to the same non-terminated, exact-site client set.
    ''' </summary>
    Private Sub ReadtblClientDepartment(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblClientDepartment As New SqlCommand("SELECT cd.* FROM tblClientDepartment cd INNER JOIN tblClient c on c.ClientID = cd.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", SqlConnection1)
            cmdReadtblClientDepartment.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            Dim datReadtblClientDepartment As New SqlDataAdapter(cmdReadtblClientDepartment)


            datReadtblClientDepartment.Fill(ds, tblClientDepartment)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the custom disk usage rates of clients in the same non-terminated, exact-site set.
    ''' </summary>
    Private Sub ReadtblDiskUsageCustomRate(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblDiskUsageCustomRate As New SqlCommand("SELECT d.* FROM tblDiskUsageCustomRate d INNER JOIN tblClient c on c.ClientID = d.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", SqlConnection1)
            cmdReadtblDiskUsageCustomRate.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            Dim datReadtblDiskUsageCustomRate As New SqlDataAdapter(cmdReadtblDiskUsageCustomRate)


            datReadtblDiskUsageCustomRate.Fill(ds, tblDiskUsageCustomRate)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the payment options of clients in the same non-terminated, exact-site set.
    ''' </summary>
    Private Sub ReadtblClientPaymentOption(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblClientPaymentOption As New SqlCommand("SELECT cp.* FROM tblClientPaymentOption cp INNER JOIN tblClient c on c.ClientID = cp.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", SqlConnection1)
            cmdReadtblClientPaymentOption.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            Dim datReadtblClientPaymentOption As New SqlDataAdapter(cmdReadtblClientPaymentOption)


            datReadtblClientPaymentOption.Fill(ds, tblClientPaymentOption)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the travel rows of clients in the same non-terminated, exact-site set, so each row
    ''' refers to a client that ReadtblClient loads.
    ''' </summary>
    Private Sub ReadtblClientOnTravel(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim cmdReadtblClientOnTravel As New SqlCommand("SELECT ct.* FROM tblClientOnTravel ct INNER JOIN tblClient c on c.ClientID = ct.ClientID And c.Terminated=0 WHERE c.DefaultSite=@SiteID", SqlConnection1)
            cmdReadtblClientOnTravel.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            Dim datReadtblClientOnTravel As New SqlDataAdapter(cmdReadtblClientOnTravel)


            datReadtblClientOnTravel.Fill(ds, tblClientOnTravel)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub


End Class
