' Loads reference data for the desk-booking client into DataSets and runs account, service and
' booking writes against SQL Server. The bulk loaders call Fill on adapter fields of this
' component and then link the tables with DataRelations, so every table a relation names must be
' filled or schema-filled first. Instance writes mostly use the component's SqlConnection1,
' opening it if needed and closing it in Finally, while the Shared methods build their own
' connection from a connection string. Most failures are logged through LogErr and rethrown, and
' SQL error 2627, the unique-key violation, gets its own handling in several writes.
Option Strict On
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.ComponentModel

Imports ElmeZo
Imports Obretro.HotTDesk.Common.Configuration
Imports Obretro.HotTDesk.Common.Security

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region "GetHottdeskV27Data"

    ''' <summary>
    ''' Builds a fresh DataSet on each call, so callers never share tables. Each Fill names its
    ''' target table, and these names must match the constants that BuildRelationShipInHottdeskV27
    ''' uses to look the tables up.
    ''' </summary>
    Public Function GetHottdeskV27Data() As DataSet
        Dim ds As New DataSet
        Try
            ' Relations are added only after every Fill, so the order of these Fills does not
            ' affect any constraint check; what matters is that each related table exists by then.
            sdaCountry.Fill(ds, tblCountry)
            sdaCity.Fill(ds, tblCity)
            sdaLocation.Fill(ds, tblLocation)
            ' tblLocationPhoneInfo, like tblLanguage, tblTaskTimerGroup, the service tables and
            ' tblOfficePortal, takes part in no relation built here.
            sdaLocationPhoneInfo.Fill(ds, tblLocationPhoneInfo)
            sdaSite.Fill(ds, tblSite)
            sdaLanguage.Fill(ds, tblLanguage)
            sdaResource.Fill(ds, tblResource)
            sdaBookingHolidayRule.Fill(ds, tblBookingHolidayRule)
            sdaBookingWeeklyRule.Fill(ds, tblBookingWeeklyRule)
            ' FillSchema only creates the columns of this table, with no rows. The table must
            ' still exist so the site relation in BuildRelationShipInHottdeskV27 can be built.
            ' GetMyObretroTeam returns the rows per site.
            sdaObretroTeam.FillSchema(ds, SchemaType.Mapped, tblObretroTeam)
            sdaResourceType.Fill(ds, tblResourceType)
            sdaTaskTimerGroup.Fill(ds, tblTaskTimerGroup)
            sdaHottdeskService.Fill(ds, tblHottdeskService)
            sdaHottdeskServiceAvailability.Fill(ds, tblHottdeskServiceAvailability)
            sdaHottdeskServiceView.Fill(ds, view_HottdeskService)
            sdaOfficePortal.Fill(ds, tblOfficePortal)
            ' Adding a relation creates constraints by default, so this call throws if a child row
            ' holds a key with no parent row or a parent key column holds duplicates; the Catch
            ' below then logs it.
            Call BuildRelationShipInHottdeskV27(ds)

            Return ds
        Catch ex As Exception

            ' The exception is logged and rethrown, so a caller never receives a partly filled
            ' DataSet.
            LogErr(ex.ToString)

            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Links the V27 tables through eight parent-child relations, each keyed on the code or ID
    ''' column the two tables share. Each DataRelation built this way adds a unique constraint on
    ''' the parent column and a foreign-key constraint on the child, so ds must already hold every
    ''' named table, or the table lookup returns Nothing and the constructor throws.
    ''' </summary>
    Private Shared Sub BuildRelationShipInHottdeskV27(ByVal ds As DataSet)

        Dim rel As DataRelation
        rel = New DataRelation(tblCountry_tblCity, ds.Tables(tblCountry).Columns(colCountryCode), ds.Tables(tblCity).Columns(colCountryCode))
        ds.Relations.Add(rel)

        rel = New DataRelation(tblCity_tblLocation, ds.Tables(tblCity).Columns(colCityCode), ds.Tables(tblLocation).Columns(colCityCode))
        ds.Relations.Add(rel)

        rel = New DataRelation(tblLocation_tblSite, ds.Tables(tblLocation).Columns(colLocationCode), ds.Tables(tblSite).Columns(colLocationCode))
        ds.Relations.Add(rel)

        ' tblResource has two parents, the site and the resource type, so each resource row must
        ' match both a tblSite row and a tblResourceType row.
        rel = New DataRelation(tblSite_tblResource, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblResource).Columns(colSiteID))
        ds.Relations.Add(rel)

        rel = New DataRelation(tblResourceType_tblResource, ds.Tables(tblResourceType).Columns(colResourceTypeID), ds.Tables(tblResource).Columns(colResourceTypeID))
        ds.Relations.Add(rel)

        rel = New DataRelation(tblSite_tblBookingHolidayRule, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblBookingHolidayRule).Columns(colSiteID))
        ds.Relations.Add(rel)

        rel = New DataRelation(tblSite_tblBookingWeeklyRule, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblBookingWeeklyRule).Columns(colSiteID))
        ds.Relations.Add(rel)

        ' tblObretroTeam has no rows at this point, so this relation only checks rows added later;
        ' a row added afterwards with an unknown SiteID would fail the foreign-key constraint.
        rel = New DataRelation(tblSite_tblObretroTeam, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblObretroTeam).Columns(colSiteID))
        ds.Relations.Add(rel)

    End Sub

#End Region

#Region "HottdeskService"

    ''' <summary>
    ''' Adds a service for a user through a stored procedure, inside a transaction on a connection
    ''' created only for this call. A duplicate, which SQL Server reports as error 2627, goes to
    ''' RollBackTransaction with False as the last argument, while other SQL errors pass True.
    ''' </summary>
    Public Sub AddHottdeskService(ByVal Username As String, ByVal ServiceID As Integer, ByVal StartDate As DateTime, ByVal ListPrice As Decimal, ByVal Price As Decimal)
        Dim cmd As New SqlCommand(stp_AddHottdeskClientService)
        Dim thisconn As SqlConnection = New SqlConnection(MyConnectionString)
        Dim trans As SqlTransaction = Nothing
        Dim param As SqlParameter
        Try
            ' The connection was just created, so this check always finds it closed and Open
            ' always runs.
            If thisconn.State <> ConnectionState.Open Then
                thisconn.Open()
            End If
            trans = thisconn.BeginTransaction()
            cmd.Connection = thisconn
            cmd.Transaction = trans
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add(New SqlParameter("@Username", Username))
            cmd.Parameters.Add(New SqlParameter("@ServiceID", ServiceID))
            cmd.Parameters.Add(New SqlParameter("@ListPrice", ListPrice))
            cmd.Parameters.Add(New SqlParameter("@Price", Price))
            param = New SqlParameter("@StartDate", StartDate)
            param.DbType = DbType.DateTime
            cmd.Parameters.Add(param)
            cmd.ExecuteNonQuery()
            ' Commit runs only after ExecuteNonQuery returns, so any throw before it leaves trans
            ' uncommitted for the handlers below.
            trans.Commit()
        Catch sqlEx As SqlException
            If sqlEx.Number = 2627 Then ' service already in ClientServices Table
                RollBackTransaction(trans, sqlEx, False)
            Else
                RollBackTransaction(trans, sqlEx, True)
            End If
        Catch ex As Exception
            LogErr(ex.ToString)
            ' trans is still Nothing when the failure came before BeginTransaction, for example in
            ' Open, so the guard avoids a NullReferenceException there.
            If Not trans Is Nothing Then trans.Rollback()
            Throw ex
        Finally
            ' Close and Dispose run only when the connection is not already closed; cmd is
            ' disposed in either case.
            If thisconn.State <> ConnectionState.Closed Then
                thisconn.Close()
                thisconn.Dispose()
            End If
            If Not (cmd Is Nothing) Then cmd.Dispose()
        End Try
    End Sub

#End Region

#Region " Remove PHottTDesk Service "

    ''' <summary>
    ''' Ends a user's service through a stored procedure, in a transaction on the shared
    ''' SqlConnection1 rather than a new connection. A SqlException with number 2627 is caught and
    ''' not passed on, so the method returns normally without calling RollBackTransaction; every
    ''' other SQL error goes to RollBackTransaction with True.
    ''' </summary>
    Public Sub RemoveHottdeskService(ByVal Username As String, ByVal ServiceID As Integer, ByVal EndDate As DateTime)
        Dim cmd As New SqlCommand(stp_RemoveHottdeskClientService)
        Dim thisconn As SqlConnection = SqlConnection1
        Dim trans As SqlTransaction = Nothing
        Try
            If thisconn.State <> ConnectionState.Open Then
                thisconn.Open()
            End If
            trans = thisconn.BeginTransaction()
            cmd.Connection = thisconn
            cmd.Transaction = trans
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add(New SqlParameter("@Username", Username))
            cmd.Parameters.Add(New SqlParameter("@ServiceID", ServiceID))
            cmd.Parameters.Add(New SqlParameter("@EndDate", EndDate))

            cmd.ExecuteNonQuery()
            trans.Commit()
        Catch sqlEx As SqlException
            If sqlEx.Number <> 2627 Then
                RollBackTransaction(trans, sqlEx, True)
            End If
        Catch ex As Exception
            LogErr(ex.ToString)
            If Not trans Is Nothing Then trans.Rollback()
            Throw ex
        Finally
            ' The shared connection is closed but not disposed, so later calls can open
            ' SqlConnection1 again.
            If thisconn.State <> ConnectionState.Closed Then
                thisconn.Close()
            End If
            If Not (cmd Is Nothing) Then cmd.Dispose()
        End Try
    End Sub

#End Region

#Region "GetHottdeskV27UserData"
    ''' <summary>
    ''' Returns a new DataSet holding four tables for one user: credentials, credential details,
    ''' active services and PIN codes.
    ''' </summary>
    Public Function GetHottdeskV27UserData(ByVal Username As String) As DataSet
        Dim ds As New DataSet
        FillHottdeskV27UserDataDetails(ds, Username)
        Return ds
    End Function

    Private Sub FillHottdeskV27UserDataDetails(ByVal ds As DataSet, ByVal username As String)
        Try
            ' Each query runs on SqlConnection1 through its own adapter; Fill opens the connection
            ' if it is closed and closes it again afterwards, so no explicit Open is needed.
            Dim cmd As New SqlCommand("SELECT * FROM tblPersonalCredential where Username= @username", SqlConnection1)
            ' The username travels as a parameter and is never concatenated into the SQL text.
            cmd.Parameters.Add(New SqlParameter("@Username", username))
            Dim sda As New SqlDataAdapter(cmd)
            sda.Fill(ds, tblPersonalCredential)

            cmd = New SqlCommand("SELECT * FROM view_AllCredentialDetails where Username= @username", SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@Username", username))
            Dim sdaCredentialDetails As New SqlDataAdapter(cmd)
            ' Setting the timeout after the adapter is built still takes effect, because the
            ' adapter holds this same command object; only this view query gets 180 seconds, and
            ' the others keep the 30-second default.
            cmd.CommandTimeout = 180
            sdaCredentialDetails.Fill(ds, view_AllCredentialDetails)

            ' Only three columns are selected, so this table in the result holds just Username,
            ' ServiceID and EndDate.
            cmd = New SqlCommand("SELECT Username, ServiceID, EndDate FROM tblHottdeskClientServiceActive where Username= @username", SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@Username", username))
            Dim sdaServiceActive As New SqlDataAdapter(cmd)
            sdaServiceActive.Fill(ds, tblHottdeskClientServiceActive)

            cmd = New SqlCommand("SELECT * FROM view_PINCode where Username= @username", SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@Username", username))
            Dim sdaPINCodeView As New SqlDataAdapter(cmd)
            sdaPINCodeView.Fill(ds, view_PINCode)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Fills the rows into a table named tblObretroTeam, the same name used for the
    ''' schema-only table in GetHottdeskV27Data.
    ''' </summary>
    Public Function GetMyObretroTeam(ByVal SiteID As String) As DataSet
        Dim ds As New DataSet, cmd As SqlCommand
        Try
            ' SiteID is sent as a string parameter, and the rows come from view_ObretroTeam
            ' filtered to that one site.
            cmd = New SqlCommand("SELECT * FROM view_ObretroTeam WHERE SiteID= @SiteID", SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim sdaObretroTeamView As New SqlDataAdapter(cmd)
            sdaObretroTeamView.Fill(ds, tblObretroTeam)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Records one office portal action for a user by running a stored procedure on SqlConnection1,
    ''' with no transaction.
    ''' </summary>
    Public Sub AddOfficePortalEntry(ByVal Username As String, ByVal ActionCode As Int32, ByVal PortalCode As Int32)
        Dim ds As New DataSet, cmd As New SqlCommand(sp_AddOfficePortalEntry, SqlConnection1), sda As New SqlDataAdapter, param As SqlParameter
        Try
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add(New SqlParameter("@Username", Username))
            ' The Int parameters get an explicit SqlDbType and size. The source column names
            ' matter only when a parameter is used by an adapter update, not in this direct call.
            param = New SqlParameter("@ActionCode", SqlDbType.Int, 4, "ActionCode")
            param.Value = ActionCode
            cmd.Parameters.Add(param)
            param = New SqlParameter("@PortalCode", SqlDbType.Int, 4, "PortalCode")
            param.Value = PortalCode
            cmd.Parameters.Add(param)
            ' The connection is opened only if needed, but the Finally below closes it in every
            ' case, so a caller that had SqlConnection1 open finds it closed afterwards.
            If SqlConnection1.State <> ConnectionState.Open Then SqlConnection1.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally
            If SqlConnection1.State <> ConnectionState.Closed Then SqlConnection1.Close()
            If cmd IsNot Nothing Then
                cmd.Dispose()
                cmd = Nothing
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Reads VersionNo from tblDataVersion on a new connection built from ConnStr. ExecuteScalar
    ''' returns the first column of the first row; an empty table gives Nothing, which CInt turns
    ''' into 0, while a DBNull value makes CInt throw.
    ''' </summary>
    Public Shared Function GetDataVersion(ByVal ConnStr As String) As Integer
        Dim myConn As New SqlConnection(ConnStr)
        Try
            Dim cmd As New SqlCommand()
            cmd.CommandText = "SELECT VersionNo FROM tblDataVersion"
            cmd.Connection = myConn
            cmd.Connection.Open()
            Return CInt(cmd.ExecuteScalar())

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally
            ' This Close still runs when Return is reached inside Try, because Finally executes
            ' after the return value is computed.
            If myConn.State <> ConnectionState.Closed Then myConn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Runs the data-version update procedure inside a transaction on its own connection. If
    ''' ExecuteNonQuery throws, Commit is skipped, and the work stays uncommitted until the
    ''' connection closes in Finally, at which point SQL Server rolls it back.
    ''' </summary>
    Public Shared Sub UpdateDataVersion(ByVal ConnStr As String)
        Dim myConn As New SqlConnection(ConnStr)
        Try
            If myConn.State <> ConnectionState.Open Then
                myConn.Open()
            End If
            ' myTrans exists only inside Try, so the Catch does not roll it back; the uncommitted
            ' work ends when the connection closes.
            Dim myTrans As SqlTransaction = myConn.BeginTransaction()

            Dim cmd As New SqlCommand(sp_UpdateDataVersion)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Transaction = myTrans
            cmd.Connection = myConn
            cmd.ExecuteNonQuery()
            myTrans.Commit()

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally
            If myConn.State <> ConnectionState.Closed Then myConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reports whether Username is still free. The stored procedure's scalar result is read as a
    ''' match count, and the method returns True only when that count is 0, so a result of 1 gives
    ''' False. If the procedure returns no row, ExecuteScalar gives Nothing, CInt turns it into 0,
    ''' and the name counts as free.
    ''' </summary>
    Public Shared Function ValidateUsername(ByVal Username As String, ByVal ConnectionStr As String) As Boolean
        Dim cmd As New SqlCommand(sp_ValidateHottdeskUsername)
        Dim thisconn As SqlConnection = New SqlConnection(ConnectionStr)
        Dim recordsFound As Integer

        Try
            If thisconn.State <> ConnectionState.Open Then
                thisconn.Open()
            End If

            cmd.Connection = thisconn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add(New SqlParameter("@username", Username))

            ' total RecordsFound 
            recordsFound = CInt(cmd.ExecuteScalar())

        Catch sqlex As SqlException
            ' Error 2627 becomes HottdeskUserAlreadyExistException, which carries the name. Other
            ' SQL errors are rethrown without passing through LogErr, which only the general
            ' handler below calls.
            If sqlex.Number = 2627 Then 'email already exist in database
                Throw New HottdeskUserAlreadyExistException(Username)
            Else
                Throw sqlex
            End If

        Catch ex As Exception
            LogErr("Validate Username:" & vbCrLf & ex.ToString)
            Throw ex
        Finally
            If thisconn.State <> ConnectionState.Closed Then
                thisconn.Close()
                thisconn.Dispose()
            End If
            If cmd IsNot Nothing Then cmd.Dispose()
        End Try
        ' This line is reached only when no exception escaped, so recordsFound holds the scalar
        ' result by then, and Finally has already closed the connection.
        Return (recordsFound = 0)
    End Function

#Region " Hottdesk V2 "

    ''' <summary>
    ''' Reloads only the resource and booking-rule tables and builds no relations. Unlike the
    ''' V27 load, this fills tblObretroTeam with rows.
    ''' </summary>
    Public Function GetHottdeskV2ResourceData() As DataSet
        Dim ds As New DataSet
        Try
            sdaResource.Fill(ds, tblResource)
            sdaBookingHolidayRule.Fill(ds, tblBookingHolidayRule)
            sdaBookingWeeklyRule.Fill(ds, tblBookingWeeklyRule)
            sdaObretroTeam.Fill(ds, tblObretroTeam)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Unlike the V27 load, this also loads booking items and packages, and fills
    ''' tblObretroTeam with rows.
    ''' </summary>
    Public Function GetHottdeskV2Data() As DataSet
        ' Besides the tables shared with the V27 load, this fills booking items and packages,
        ' because BuildRelationShipInHottdesk looks up tblBookingItemMaster,
        ' tblBookingItemAvailable, tblHottdeskPackage and tblHottdeskServiceOnPackage.
        Dim ds As New DataSet
        Try
            sdaCountry.Fill(ds, tblCountry)
            sdaCity.Fill(ds, tblCity)
            sdaLocation.Fill(ds, tblLocation)
            sdaSite.Fill(ds, tblSite)
            sdaLanguage.Fill(ds, tblLanguage)
            sdaBookingItemMaster.Fill(ds, tblBookingItemMaster)
            sdaBookingItemAvailable.Fill(ds, tblBookingItemAvailable)
            sdaResource.Fill(ds, tblResource)
            sdaBookingHolidayRule.Fill(ds, tblBookingHolidayRule)
            sdaBookingWeeklyRule.Fill(ds, tblBookingWeeklyRule)
            ' Here tblObretroTeam gets its rows before the site relation is added, so each of its
            ' SiteID values must match a tblSite row or adding the relation throws.
            sdaObretroTeam.Fill(ds, tblObretroTeam)
            sdaResourceType.Fill(ds, tblResourceType)
            sdaTaskTimerGroup.Fill(ds, tblTaskTimerGroup)
            sdaHottdeskService.Fill(ds, tblHottdeskService)
            sdaHottdeskPackage.Fill(ds, tblHottdeskPackage)
            sdaHottdeskServiceOnPackage.Fill(ds, tblHottdeskServiceOnPackage)
            sdaHottdeskPackageView.Fill(ds, view_HottdeskPackage)
            sdaHottdeskServiceView.Fill(ds, view_HottdeskService)
            sdaOfficePortal.Fill(ds, tblOfficePortal)
            Call BuildRelationShipInHottdesk(ds)

            Return ds

        Catch ex As Exception

            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Builds thirteen relations for the V2 tables: the geography chain down to resources, booking
    ''' items under both resources and the item master, booking rules and teams under sites, and
    ''' packages linked to countries and to services through tblHottdeskServiceOnPackage.
    ''' </summary>
    Private Shared Sub BuildRelationShipInHottdesk(ByVal ds As DataSet)

        Dim rel As DataRelation
        rel = New DataRelation(tblCountry_tblCity, ds.Tables(tblCountry).Columns(colCountryCode), ds.Tables(tblCity).Columns(colCountryCode))
        ds.Relations.Add(rel)

        rel = New DataRelation(tblCountry_tblHottdeskPackage, ds.Tables(tblCountry).Columns(colCountryCode), ds.Tables(tblHottdeskPackage).Columns(colCountryCode))
        ds.Relations.Add(rel)

        rel = New DataRelation(tblCity_tblLocation, ds.Tables(tblCity).Columns(colCityCode), ds.Tables(tblLocation).Columns(colCityCode))
        ds.Relations.Add(rel)

        rel = New DataRelation(tblLocation_tblSite, ds.Tables(tblLocation).Columns(colLocationCode), ds.Tables(tblSite).Columns(colLocationCode))
        ds.Relations.Add(rel)

        rel = New DataRelation(tblSite_tblResource, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblResource).Columns(colSiteID))
        ds.Relations.Add(rel)

        rel = New DataRelation(tblResourceType_tblResource, ds.Tables(tblResourceType).Columns(colResourceTypeID), ds.Tables(tblResource).Columns(colResourceTypeID))
        ds.Relations.Add(rel)

        ' tblBookingItemAvailable is the child in two relations, so each of its rows needs a
        ' matching ResourceID in tblResource and a matching BookingItemID in tblBookingItemMaster.
        rel = New DataRelation(tblResource_tblBookingItemAvailable, ds.Tables(tblResource).Columns(colResourceID), ds.Tables(tblBookingItemAvailable).Columns(colResourceID))
        ds.Relations.Add(rel)

        rel = New DataRelation(tblBookingItemMaster_tblBookingItemAvailable, ds.Tables(tblBookingItemMaster).Columns(colBookingItemID), ds.Tables(tblBookingItemAvailable).Columns(colBookingItemID))
        ds.Relations.Add(rel)

        rel = New DataRelation(tblSite_tblBookingHolidayRule, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblBookingHolidayRule).Columns(colSiteID))
        ds.Relations.Add(rel)

        rel = New DataRelation(tblSite_tblBookingWeeklyRule, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblBookingWeeklyRule).Columns(colSiteID))
        ds.Relations.Add(rel)

        ' tblHottdeskServiceOnPackage joins packages to services, so each of its rows must match
        ' both a package row and a service row.
        rel = New DataRelation(tblHottdeskPackage_tblHottdeskServiceOnPackage, ds.Tables(tblHottdeskPackage).Columns(colPackageID), ds.Tables(tblHottdeskServiceOnPackage).Columns(colPackageID))
        ds.Relations.Add(rel)

        rel = New DataRelation(tblHottdeskService_tblHottdeskServiceOnPackage, ds.Tables(tblHottdeskService).Columns(colServiceID), ds.Tables(tblHottdeskServiceOnPackage).Columns(colServiceID))
        ds.Relations.Add(rel)

        rel = New DataRelation(tblSite_tblObretroTeam, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblObretroTeam).Columns(colSiteID))
        ds.Relations.Add(rel)

    End Sub

#End Region

    Public Function GetActiveExtensionData(ByVal Username As String) As DataSet
        Dim ds As New DataSet
        Try
            Me.sdaActiveExtensionView.SelectCommand.Parameters("@Username").Value = Username
            Me.sdaActiveExtensionView.Fill(ds)
            ' Fill without a table name creates a table called Table, so it is renamed here;
            ' Tables(0) is the result table because the DataSet started empty.
            ds.Tables(0).TableName = "view_ActiveExtension"
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)

            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns one site's bookings for one day, run on a new connection from ConnStr that Fill
    ''' opens and closes. BookingDate is sent as a string, so it must be in the form the view's
    ''' BookingDate column compares against.
    ''' </summary>
    Public Shared Function GetBookingSummaryViewBySite(ByVal SiteID As String, ByVal BookingDate As String, ByVal ConnStr As String) As DataSet
        Dim ds As New DataSet, cmd As SqlCommand
        Try
            cmd = New SqlCommand("SELECT * FROM view_BookingSummary WHERE SiteID=@SiteID AND BookingDate=@BookingDate")
            cmd.Connection = New SqlConnection(ConnStr)
            cmd.CommandType = CommandType.Text
            ' The view query is given 180 seconds instead of the default 30.
            cmd.CommandTimeout = 180
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            cmd.Parameters.Add(New SqlParameter("@BookingDate", BookingDate))
            Dim sdaBookingView As New SqlDataAdapter(cmd)
            sdaBookingView.Fill(ds, view_BookingSummary)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)

            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Lists a user's bookings from DateFilterDate onward, newest date first and, within a date,
    ''' latest start time first. Unlike the methods around it, it has no Try, so errors reach the
    ''' caller without being logged.
    ''' </summary>
    Public Function GetMyBookingNoList(ByVal Username As String, ByVal DateFilterDate As String) As DataSet
        Dim ds As New DataSet
        Dim cmd As New SqlCommand("SELECT * FROM view_bookingSummary Where Username=@Username AND BookingDate >= @DateFilterDate order by BookingDate desc, StartTime Desc", SqlConnection1)
        cmd.Parameters.Add(New SqlParameter("@Username", Username))
        cmd.Parameters.Add(New SqlParameter("@DateFilterDate", DateFilterDate))
        cmd.Connection = SqlConnection1
        Dim sda As New SqlDataAdapter(cmd)
        sda.Fill(ds, view_BookingSummary)
        Return ds
    End Function

    ''' <summary>
    ''' Adds a booking through a stored procedure after working out its length in ten-minute units.
    ''' BookingDate is read as four year digits, then two month digits, then two day digits.
    ''' StartTime and EndTime take hours from their first two characters and minutes from their last
    ''' two, so both 0930 and 09:30 read as 9:30.
    ''' </summary>
    Public Sub AddBooking(ByVal ResourceID As Integer, ByVal UserName As String, ByVal BookingDate As String, _
                                ByVal StartTime As String, ByVal EndTime As String, ByVal Comments As String, _
                                ByVal isCompliment As Boolean, ByVal ClientID As String, ByVal SiteID As String, _
                                ByVal BookedBy As String, ByVal IsWeekEnd As Boolean)

        ' Bad input, such as a non-digit or a month of 13, throws here, before the Try, so it is
        ' not logged.
        Dim startDateTime As New DateTime(CInt(Left(BookingDate, 4)), CInt(Mid(BookingDate, 5, 2)), CInt(Right(BookingDate, 2)), CInt(Left(StartTime, 2)), CInt(Right(StartTime, 2)), 0)
        Dim endDateTime As New DateTime(CInt(Left(BookingDate, 4)), CInt(Mid(BookingDate, 5, 2)), CInt(Right(BookingDate, 2)), CInt(Left(EndTime, 2)), CInt(Right(EndTime, 2)), 0)
        ' For example, 0930 to 1100 is 90 minutes, giving 9 units. CInt rounds halves to even, so
        ' 95 minutes gives 9.5 and then 10, while 85 minutes gives 8.5 and then 8. An end time
        ' before the start gives a negative count.
        Dim DurationUnit As Integer = CInt(endDateTime.Subtract(startDateTime).TotalMinutes / 10)
        Dim ComplimentUnit As Integer = 0

        ' A complimentary booking sets ComplimentUnit to the full duration; otherwise it stays 0.
        If isCompliment Then
            ComplimentUnit = DurationUnit
        End If

        Try
            Dim cmd As New SqlCommand(sp_AddBooking)
            cmd.Connection = SqlConnection1
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add(New SqlParameter("@UserName", UserName))
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            cmd.Parameters.Add(New SqlParameter("@BookingDate", BookingDate))
            cmd.Parameters.Add(New SqlParameter("@StartTime", StartTime))
            cmd.Parameters.Add(New SqlParameter("@EndTime", EndTime))
            cmd.Parameters.Add(New SqlParameter("@ClientID", ClientID))
            cmd.Parameters.Add(New SqlParameter("@Comments", Comments))
            cmd.Parameters.Add(New SqlParameter("@Bookedby", BookedBy))
            cmd.Parameters.Add(New SqlParameter("@ResourceID", ResourceID))
            cmd.Parameters.Add(New SqlParameter("@DurationUnit", DurationUnit))
            cmd.Parameters.Add(New SqlParameter("@ComplimentUnit", ComplimentUnit))
            cmd.Parameters.Add(New SqlParameter("@Weekend", IsWeekEnd))
            cmd.Connection.Open()
            cmd.ExecuteNonQuery()
        Catch sqlEx As SqlException
            ' Error 2627, a duplicate key, is reported as ResourceAlreadyBookedException and is
            ' not logged.
            If sqlEx.Number = 2627 Then
                Throw New ResourceAlreadyBookedException
            Else
                LogErr(sqlEx.ToString)
                Throw sqlEx
            End If
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally
            ' SqlConnection1 was opened explicitly above, so it is closed here on every path that
            ' got that far.
            If SqlConnection1.State <> ConnectionState.Closed Then
                SqlConnection1.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps and unit calculation as AddBooking, but calls the casual-booking
    ''' procedure and returns the first column of its first result row as an Integer.
    ''' </summary>
    Public Function AddCasualBooking(ByVal ResourceID As Integer, ByVal UserName As String, ByVal BookingDate As String, _
                                ByVal StartTime As String, ByVal EndTime As String, ByVal Comments As String, _
                                ByVal isCompliment As Boolean, ByVal ClientID As String, ByVal SiteID As String, _
                                ByVal BookedBy As String, ByVal IsWeekEnd As Boolean) As Integer
        Dim startDateTime As New DateTime(CInt(Left(BookingDate, 4)), CInt(Mid(BookingDate, 5, 2)), CInt(Right(BookingDate, 2)), CInt(Left(StartTime, 2)), CInt(Right(StartTime, 2)), 0)
        Dim endDateTime As New DateTime(CInt(Left(BookingDate, 4)), CInt(Mid(BookingDate, 5, 2)), CInt(Right(BookingDate, 2)), CInt(Left(EndTime, 2)), CInt(Right(EndTime, 2)), 0)
        Dim DurationUnit As Integer = CInt(endDateTime.Subtract(startDateTime).TotalMinutes / 10)
        Dim ComplimentUnit As Integer = 0

        If isCompliment Then
            ComplimentUnit = DurationUnit
        End If

        Try
            Dim cmd As New SqlCommand(stp_AddCasualBooking)
            cmd.Connection = SqlConnection1
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add(New SqlParameter("@UserName", UserName))
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            cmd.Parameters.Add(New SqlParameter("@BookingDate", BookingDate))
            cmd.Parameters.Add(New SqlParameter("@StartTime", StartTime))
            cmd.Parameters.Add(New SqlParameter("@EndTime", EndTime))
            cmd.Parameters.Add(New SqlParameter("@ClientID", ClientID))
            cmd.Parameters.Add(New SqlParameter("@Comments", Comments))
            cmd.Parameters.Add(New SqlParameter("@Bookedby", BookedBy))
            cmd.Parameters.Add(New SqlParameter("@ResourceID", ResourceID))
            cmd.Parameters.Add(New SqlParameter("@DurationUnit", DurationUnit))
            cmd.Parameters.Add(New SqlParameter("@ComplimentUnit", ComplimentUnit))
            cmd.Parameters.Add(New SqlParameter("@Weekend", IsWeekEnd))
            cmd.Connection.Open()

            ' ExecuteScalar gives Nothing when the procedure returns no row, and CInt turns that
            ' into 0; Finally still closes the connection after the value is taken.
            Return CInt(cmd.ExecuteScalar())

        Catch sqlEx As SqlException
            If sqlEx.Number = 2627 Then
                Throw New ResourceAlreadyBookedException
            Else
                LogErr(sqlEx.ToString)
                Throw sqlEx
            End If
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally
            If SqlConnection1.State <> ConnectionState.Closed Then
                SqlConnection1.Close()
            End If
        End Try
    End Function

End Class
