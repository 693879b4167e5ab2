Imports System.Data.sqlclient
Imports ElmeZo
Imports Valberel.Errorlogger
Imports System.Configuration.ConfigurationSettings


Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " SqlDataAdapter event handlers "

    ''' <summary>
    ''' Used as a RowUpdated handler when a row that collides on a key or fails a concurrency check
    ''' should be skipped instead of aborting the whole Update. Setting Status to Continue makes the
    ''' adapter go on to the next row. AcceptChanges is not called, so the skipped row keeps its
    ''' pending state in the DataSet. 2627 is SQL Server's error number for a primary-key or
    ''' unique-constraint violation.
    ''' </summary>
    Private Sub sdaAdapter_RowUpdatedLastOneWinWithIgnorePK(ByVal sender As Object, ByVal e As System.Data.SqlClient.SqlRowUpdatedEventArgs)

        ' Errors is typed as Exception, so the type is tested before the cast that reads Number.
        ' Any other error keeps the adapter's default status and fails the Update.
        If TypeOf e.Errors Is SqlException Then
            If CType(e.Errors, SqlException).Number = 2627 Then
                e.Status = UpdateStatus.Continue
            End If
        End If
        If TypeOf e.Errors Is DBConcurrencyException Then
            e.Status = UpdateStatus.Continue
        End If

    End Sub

    ''' <summary>
    ''' Skips any concurrency failure, such as a command that affected zero rows. No row-state check
    ''' is made, so an update that fails this way is skipped just like a delete. AcceptChanges marks
    ''' the row as done: a deleted row leaves its table, and a modified row takes its current values
    ''' as its originals.
    ''' </summary>
    Private Sub sdaAdapter_RowUpdatedIgnoreDeleteOnly(ByVal sender As Object, ByVal e As System.Data.SqlClient.SqlRowUpdatedEventArgs)

        If TypeOf e.Errors Is DBConcurrencyException Then
            e.Status = UpdateStatus.Continue
            e.Row.AcceptChanges()
        End If

    End Sub

    ''' <summary>
    ''' Holds the row the adapter was last about to send. The Update* catch blocks use it to build a
    ''' domain exception from the row whose command failed. In this code it is written only by
    ''' sqlDataAdapter_RowUpdating.
    ''' </summary>
    Private ReadOnly Property MyCurrentWorkingRow() As DataRow
        Get
            Return _CurrentWorkingRow
        End Get
    End Property
    ''' <summary>
    ''' The Handles clause runs it for every row of sdaUser, sdaClient and sdaActiveExtension. The
    ''' Update* methods also attach it with AddHandler, so on those adapters it can run twice per
    ''' row, which only reassigns the same row. RemoveHandler in their Finally blocks undoes only
    ''' the AddHandler wiring, not the Handles wiring.
    ''' </summary>
    Private Sub sqlDataAdapter_RowUpdating(ByVal sender As Object, ByVal e As System.Data.SqlClient.SqlRowUpdatingEventArgs) Handles sdaUser.RowUpdating, sdaClient.RowUpdating, sdaActiveExtension.RowUpdating
        _CurrentWorkingRow = e.Row
    End Sub
    ''' <summary>
    ''' Its Handles clause attaches it to the same three adapters as sqlDataAdapter_RowUpdating, so
    ''' both run for each row those adapters send.
    ''' </summary>
    Private Sub sqlDataAdapter_RowUpdatingIgnorePKViolation(ByVal sender As Object, ByVal e As System.Data.SqlClient.SqlRowUpdatingEventArgs) Handles sdaUser.RowUpdating, sdaClient.RowUpdating, sdaActiveExtension.RowUpdating

        If TypeOf e.Errors Is SqlException AndAlso CType(e.Errors, SqlException).ErrorCode = 2627 Then
            e.Status = UpdateStatus.Continue
        End If
    End Sub
    ''' <summary>
    ''' Invoice rows are sent before invoice-line rows from the same change set, so if the first
    ''' Update throws, no line rows are sent. A key violation on either table reaches the caller as
    ''' an already-closed period, with the SqlException kept as InnerException. Other SQL errors are
    ''' logged and rethrown with a bare Throw, which keeps the original stack trace.
    ''' </summary>
    Private Sub UpdateInvoice(ByVal theChanges As DataSet)
        Try
            sdaInvoice.Update(theChanges, tblInvoice)
            sdaInvoiceLine.Update(theChanges, tblInvoiceLine)
        Catch ex As SqlException
            If ex.Number = 2627 Then
                Throw New Exception("The period has already been closed", ex)
            Else
                LogSQLErr(ex)
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' For a concurrency failure on a modified row, the generic error is replaced with
    ''' LeaseAlreadyReviewedException, which carries the row's reference, client, suite and site so
    ''' the caller knows which lease was hit. The status is left as the adapter set it. For added or
    ''' deleted rows the failure is skipped and the row accepted, so a delete that found nothing to
    ''' remove drops the row locally.
    ''' </summary>
    Private Sub sdaActiveSuite_RowUpdated(ByVal sender As Object, ByVal e As System.Data.SqlClient.SqlRowUpdatedEventArgs)
        If TypeOf e.Errors Is DBConcurrencyException Then
            If e.Row.RowState = DataRowState.Modified Then
                e.Errors = New LeaseAlreadyReviewedException(e.Row("RefNo"), e.Row(colClientID), e.Row(colSuiteNo), e.Row(colSiteID))
            Else
                e.Status = UpdateStatus.Continue
                e.Row.AcceptChanges()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The handlers are attached only for this call and removed in Finally. A failure therefore
    ''' leaves no extra subscription behind, and a later call does not add a second copy.
    ''' </summary>
    Private Sub UpdateActiveSuite(ByVal theChanges As DataSet)
        AddHandler sdaActiveSuite.RowUpdating, AddressOf sqlDataAdapter_RowUpdating
        AddHandler sdaActiveSuite.RowUpdated, AddressOf sdaActiveSuite_RowUpdated
        Try
            sdaActiveSuite.Update(theChanges, tblActiveSuite)
        Catch ex As SqlException
            ' A key violation is turned into SuiteInUseException, built from the site and suite
            ' numbers of the row captured by the RowUpdating handler. Other SQL errors are logged
            ' with both ErrorCode and Number and then rethrown.
            If ex.Number = 2627 Then
                Throw New SuiteInUseException(MyCurrentWorkingRow(colSiteID), MyCurrentWorkingRow(colSuiteNo))
            Else
                LogErr("SQL Error Code:" & ex.ErrorCode & " Number:" & ex.Number & " " & sdaActiveExtension.TableMappings(0).DataSetTable & ControlChars.NewLine & ex.ToString)
                Throw ex
            End If
        Finally
            RemoveHandler sdaActiveSuite.RowUpdating, AddressOf sqlDataAdapter_RowUpdating
            RemoveHandler sdaActiveSuite.RowUpdated, AddressOf sdaActiveSuite_RowUpdated
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern as UpdateActiveSuite: each row is captured before it is sent,
    ''' sdaAdapter_RowUpdatedLastOneWin handles the outcome, and a key violation becomes
    ''' ExtensionInUseException built from the failing row's extension number and location.
    ''' </summary>
    Private Sub UpdateActiveExtension(ByVal theChanges As DataSet)
        AddHandler sdaActiveExtension.RowUpdating, AddressOf sqlDataAdapter_RowUpdating
        AddHandler sdaActiveExtension.RowUpdated, AddressOf sdaAdapter_RowUpdatedLastOneWin
        Try
            sdaActiveExtension.Update(theChanges, tblActiveExtension)
        Catch ex As SqlException
            If ex.Number() = 2627 Then
                Throw New ExtensionInUseException(MyCurrentWorkingRow(colExtensionNo), MyCurrentWorkingRow(colLocationCode))
            Else
                LogErr("SQL Error Code:" & ex.ErrorCode & " Number:" & ex.Number & " " & sdaActiveExtension.TableMappings(0).DataSetTable & ControlChars.NewLine & ex.ToString)
                Throw ex
            End If
        Finally
            RemoveHandler sdaActiveExtension.RowUpdating, AddressOf sqlDataAdapter_RowUpdating
            RemoveHandler sdaActiveExtension.RowUpdated, AddressOf sdaAdapter_RowUpdatedLastOneWin
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same pattern for VLAN rows, and a key violation becomes VLANInUseException. Unlike
    ''' its sibling methods, it rethrows other SQL errors without logging them.
    ''' </summary>
    Private Sub UpdateActiveVLAN(ByVal theChanges As DataSet)
        AddHandler sdaActiveVLAN.RowUpdating, AddressOf sqlDataAdapter_RowUpdating
        AddHandler sdaActiveVLAN.RowUpdated, AddressOf sdaAdapter_RowUpdatedLastOneWin
        Try
            sdaActiveVLAN.Update(theChanges, tblActiveVLAN)
        Catch ex As SqlException
            If ex.Number() = 2627 Then
                Throw New VLANInUseException(MyCurrentWorkingRow(colVLAN), MyCurrentWorkingRow(colLocationCode))
            Else
                Throw ex
            End If
        Finally
            RemoveHandler sdaActiveVLAN.RowUpdating, AddressOf sqlDataAdapter_RowUpdating
            RemoveHandler sdaActiveVLAN.RowUpdated, AddressOf sdaAdapter_RowUpdatedLastOneWin
        End Try
    End Sub

    ''' <summary>
    ''' A key violation on a client row means the ID already exists. Other errors are logged with a
    ''' fixed table label before being rethrown.
    ''' </summary>
    Private Sub UpdateClient(ByVal theChanges As DataSet)
        AddHandler sdaClient.RowUpdating, AddressOf sqlDataAdapter_RowUpdating
        AddHandler sdaClient.RowUpdated, AddressOf sdaAdapter_RowUpdatedLastOneWin
        Try
            sdaClient.Update(theChanges, tblClient)
        Catch ex As SqlException
            If ex.Number = 2627 Then
                ' The client ID is passed whole and also split into its first 6 and last 5
                ' characters. For an 11-character ID such as ABCDEF12345, that gives ABCDEF and
                ' 12345. Left and Right return the whole string when it is shorter than the count.
                Throw New ClientAlreadyExistException(MyCurrentWorkingRow(colClientID), Left(MyCurrentWorkingRow(colClientID), 6), Right(_CurrentWorkingRow(colClientID), 5))
            Else
                LogErr("SQL Error Code:" & ex.ErrorCode & " Number:" & ex.Number & " tblClient" & ControlChars.NewLine & ex.ToString)
                Throw ex
            End If
        Finally
            RemoveHandler sdaClient.RowUpdating, AddressOf sqlDataAdapter_RowUpdating
            RemoveHandler sdaClient.RowUpdated, AddressOf sdaAdapter_RowUpdatedLastOneWin
        End Try
    End Sub

    ''' <summary>
    ''' Users are saved before their site allocations, and both adapters share one pair of handlers.
    ''' If sdaUser.Update throws, the allocation rows are not sent. A key violation on either table
    ''' becomes InvalidUsernameException, using the username of whichever row was captured last.
    ''' </summary>
    Private Sub UpdateUser(ByVal theChanges As DataSet)
        AddHandler sdaUser.RowUpdating, AddressOf sqlDataAdapter_RowUpdating
        AddHandler sdaUserOnSite.RowUpdating, AddressOf sqlDataAdapter_RowUpdating
        AddHandler sdaUser.RowUpdated, AddressOf sdaAdapter_RowUpdatedLastOneWin
        AddHandler sdaUserOnSite.RowUpdated, AddressOf sdaAdapter_RowUpdatedLastOneWin
        Try
            sdaUser.Update(theChanges, tblUser)
            sdaUserOnSite.Update(theChanges, tblUserOnSite)
        Catch ex As SqlException
            If ex.Number = 2627 Then
                Throw New InvalidUsernameException(MyCurrentWorkingRow(colUsername))
            Else
                LogErr(ex.ToString)
                Throw ex
            End If
        Finally
            RemoveHandler sdaUser.RowUpdating, AddressOf sqlDataAdapter_RowUpdating
            RemoveHandler sdaUserOnSite.RowUpdating, AddressOf sqlDataAdapter_RowUpdating
            RemoveHandler sdaUser.RowUpdated, AddressOf sdaAdapter_RowUpdatedLastOneWin
            RemoveHandler sdaUserOnSite.RowUpdated, AddressOf sdaAdapter_RowUpdatedLastOneWin
        End Try
    End Sub

    ''' <summary>
    ''' There is no Catch, so any failure reaches the caller without being logged or translated. The
    ''' Finally only detaches the handlers.
    ''' </summary>
    Private Sub UpdateSecurityDeposit(ByVal theChanges As DataSet)
        AddHandler sdaSecurityDeposit.RowUpdating, AddressOf sqlDataAdapter_RowUpdating
        AddHandler sdaSecurityDeposit.RowUpdated, AddressOf sdaAdapter_RowUpdatedLastOneWin
        Try
            sdaSecurityDeposit.Update(theChanges, tblSecurityDeposit)
        Finally
            RemoveHandler sdaSecurityDeposit.RowUpdating, AddressOf sqlDataAdapter_RowUpdating
            RemoveHandler sdaSecurityDeposit.RowUpdated, AddressOf sdaAdapter_RowUpdatedLastOneWin
        End Try
    End Sub

#End Region

#Region " Data manipulation method "
    ''' <summary>
    ''' Returns the SiteID of the first tblUserOnSite row for the user. It returns Nothing when the
    ''' user has no row and an empty string when the query or the conversion fails. Callers must
    ''' test for both Nothing and zero length, as GetDataSetForUser does.
    ''' </summary>
    Public Function GetDefaultSiteID(ByVal username As String) As String
        Dim parSiteID As SqlParameter = New SqlParameter("@Username", username)
        Dim cmdSiteID As SqlCommand = New SqlCommand()

        Try
            cmdSiteID.Parameters.Add(parSiteID)
            cmdSiteID.CommandText = "SELECT SiteID FROM tblUserOnSite WHERE username=@username"
            cmdSiteID.Connection = SqlConnection1
            ' The connection is opened only when needed, but Finally closes it whatever its state
            ' was on entry. A caller that already had SqlConnection1 open, such as
            ' GetDataSetForUser, gets it back closed.
            If cmdSiteID.Connection.State <> ConnectionState.Open Then cmdSiteID.Connection.Open()
            Return cmdSiteID.ExecuteScalar
        Catch ex As Exception
            Return String.Empty
        Finally
            If Not ds Is Nothing Then
                ds.Dispose()
            End If
            If Not cmdSiteID.Connection.State = ConnectionState.Closed Then cmdSiteID.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Confirms that the user is allocated to the given site. It returns that SiteID when a
    ''' matching tblUserOnSite row exists and Nothing when none does. Open is called
    ''' unconditionally, so if SqlConnection1 is already open the call throws, and the Catch turns
    ''' that into an empty string.
    ''' </summary>
    Public Function GetAllocatedSiteID(ByVal username As String, ByVal SiteID As String) As String
        Dim parSiteID As SqlParameter = New SqlParameter("@Username", username)
        Dim cmdSiteID As SqlCommand = New SqlCommand()
        Try
            cmdSiteID.Parameters.Add(parSiteID)
            parSiteID = New SqlParameter("@SiteID", SiteID)
            cmdSiteID.Parameters.Add(parSiteID)
            cmdSiteID.CommandText = "SELECT SiteID FROM tblUserOnSite WHERE username=@username AND @SiteID=SiteID"
            cmdSiteID.Connection = SqlConnection1
            cmdSiteID.Connection.Open()
            Return cmdSiteID.ExecuteScalar
        Catch ex As Exception
            Return String.Empty
        Finally
            If Not ds Is Nothing Then
                ds.Dispose()
            End If
            If Not cmdSiteID.Connection.State = ConnectionState.Closed Then cmdSiteID.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Checks the credentials by counting matching tblUser rows. Only a count of exactly 1 logs in,
    ''' so zero rows or duplicate rows raise LoginFailedException. A successful login loads the full
    ''' data set for the user's default site, and a user with no site gets
    ''' SiteNotAllocatedException.
    ''' </summary>
    Public Function GetDataSetForUser(ByVal username As String, ByVal password As String) As DataSet

        Dim parUser(1) As SqlParameter
        Dim cmdLogin As SqlCommand
        Dim SiteID As String

        parUser(0) = New SqlParameter("@Username", username)
        parUser(1) = New SqlParameter("@password", password)
        cmdLogin = New SqlCommand
        cmdLogin.Parameters.Add(parUser(0))
        cmdLogin.Parameters.Add(parUser(1))
        cmdLogin.CommandText = "SELECT Count(*) FROM tblUser WHERE username=@username AND password=@password"
        cmdLogin.Connection = SqlConnection1
        Try
            cmdLogin.Connection.Open()
            If CType(cmdLogin.ExecuteScalar, Integer) = 1 Then
                SiteID = GetDefaultSiteID(username)
                If SiteID Is Nothing OrElse SiteID.Length = 0 Then
                    Throw New SiteNotAllocatedException(username)
                Else
                    Return GetOTIISDataSet(username, SiteID, False)
                End If
            Else
                Throw New LoginFailedException(username)
            End If
        Catch e As LoginFailedException
            Throw e
        Catch e As SiteNotAllocatedException
            Throw e
        Catch e As Exception
            LogErr("User: " & username & ControlChars.NewLine & "Site: Unknown(No Param)" & ControlChars.NewLine & e.ToString)
            Throw e
        Finally
            If Not ds Is Nothing Then
                ds.Dispose()
            End If
            If Not cmdLogin.Connection.State = ConnectionState.Closed Then cmdLogin.Connection.Close()
        End Try

    End Function
    ''' <summary>
    ''' Validates the user by reading the full tblUser row, settles the site, and then loads data
    ''' for the user through GetOTIISDataSet.
    ''' </summary>
    Public Function GetDataSetForUser(ByVal username As String, ByVal password As String, ByVal SiteID As String) As DataSet

        ' This DataSet holds only the login query's result and is disposed in Finally. The set
        ' returned to the caller is a separate one built by GetOTIISDataSet.
        Dim ds As DataSet = New DataSet()
        Dim cmdLogin As New SqlCommand
        Dim dbda As SqlDataAdapter

        cmdLogin.Parameters.Add(New SqlParameter("@Username", username))
        cmdLogin.Parameters.Add(New SqlParameter("@password", password))
        cmdLogin.CommandText = "SELECT * FROM tblUser WHERE username=@username AND password=@password"
        cmdLogin.Connection = SqlConnection1
        cmdLogin.CommandTimeout = 180
        dbda = New SqlDataAdapter(cmdLogin)

        ' The requested SiteID is kept only if the user is allocated to it and it has exactly 5
        ' characters; otherwise the default site replaces it. An empty string from
        ' GetAllocatedSiteID is not Nothing, so on its own it does not trigger the fallback. This
        ' runs before the Try, but both helpers catch their own errors.
        If GetAllocatedSiteID(username, SiteID) Is Nothing OrElse Not SiteID.Length = 5 Then
            SiteID = GetDefaultSiteID(username)
        End If

        Try
            dbda.Fill(ds, tblUser)
            ' Exactly one matching row is required, and Status 0 means the user is not activated.
            ' Admins (IsAdmin not 0) skip the site check, so an admin with no valid site still
            ' loads with whatever SiteID was resolved, possibly Nothing. A non-admin whose SiteID
            ' is missing or not 5 characters long is refused; for example, a non-admin whose
            ' default site is ABC gets SiteNotAllocatedException.
            If ds.Tables(tblUser).Rows.Count = 1 Then
                If CType(ds.Tables(tblUser).Rows(0)("Status"), Integer) = 0 Then
                    Throw New UserNotActivatedException(username)
                ElseIf CType(ds.Tables(tblUser).Rows(0)("IsAdmin"), Integer) = 0 And (SiteID Is Nothing OrElse Not (SiteID.Length = 5)) Then
                    Throw New SiteNotAllocatedException(username)
                Else
                    Return GetOTIISDataSet(username, SiteID, False)
                End If
            Else
                Throw New LoginFailedException(username)
            End If
        Catch e As UserNotActivatedException
            Throw e
        Catch e As LoginFailedException
            Throw e
        Catch e As SiteNotAllocatedException
            Throw e
        Catch e As Exception
            ' Only unexpected failures are logged, together with the site that was finally chosen.
            LogErr("User: " & username & ControlChars.NewLine & "Site: " & SiteID & ControlChars.NewLine & e.ToString)
            Throw e
        Finally
            If Not ds Is Nothing Then
                ds.Dispose()
            End If
        End Try
    End Function

    ''' <summary>
    ''' With DebtorsOnly set, only client and debtor tables are read into a fresh DataSet. Otherwise
    ''' LoadFilters runs first, and then the group lookups, base data, user data and client and
    ''' debtor tables are read into the same DataSet in that order. An exception from any step
    ''' leaves the caller with no DataSet.
    ''' </summary>
    Public Function GetOTIISDataSet(ByVal Username As String, ByVal SiteID As String, ByVal DebtorsOnly As Boolean) As DataSet
        Dim ds As New DataSet
        Dim cmdLogin As SqlCommand
        Dim dbda As SqlDataAdapter

        If DebtorsOnly Then
            ReadOTIISClientAndDebtorDataTables(ds, SiteID)
            Return ds
        Else

            LoadFilters(Username, SiteID)
            ReadOTIISGroupData(ds)
            ReadOTIISBaseData(ds, SiteID)
            ReadOTIISUserData(ds, SiteID, Username)
            ReadOTIISClientAndDebtorDataTables(ds, SiteID)
            Return ds
        End If
    End Function

    ''' <summary>
    ''' Each Get*DataSet function below wraps one Read* call in a new DataSet, so every call returns
    ''' an independent set that the caller owns. Any SiteID or LastUpdated argument is passed
    ''' through unchanged.
    ''' </summary>
    Public Function GetOTIISClientDataSet(ByVal SiteID As String, ByVal LastUpdated As String) As DataSet
        Dim ds As New DataSet
        ReadOTIISClientDataTable(ds, SiteID, LastUpdated)
        Return ds
    End Function
    Public Function GetOTIISClientCredentialDataSet(ByVal SiteID As String, ByVal LastUpdated As String) As DataSet
        Dim ds As New DataSet
        ReadOTIISClientCredentialDataTable(ds, SiteID, LastUpdated)
        Return ds
    End Function

    Public Function GetOTIISContactDataSet(ByVal SiteID As String, ByVal LastUpdated As String) As DataSet
        Dim ds As New DataSet
        ReadOTIISContactDataTable(ds, SiteID, LastUpdated)
        Return ds
    End Function
    Public Function GetOTIISAllItemsMasterDataSet() As DataSet
        Dim ds As New DataSet
        ReadOTIISAllItemMaster(ds)
        Return ds
    End Function
    Public Function GetOTIISAllActivityGroupDataSet() As DataSet
        Dim ds As New DataSet
        ReadOTIISAllActivityGroup(ds)
        Return ds
    End Function
    Public Function GetOTIISItemTypeDataSet() As DataSet
        Dim ds As New DataSet
        ReadOTIISAllItemType(ds)
        Return ds
    End Function

    Public Function GetOTIISItemPriceDataSet(ByVal LastUpdated As String) As DataSet
        Dim ds As New DataSet
        ReadOTIISItemPrice(ds, LastUpdated)
        Return ds
    End Function
    Public Function GetOTIISAvailableItemDataSet(ByVal SiteID As String, ByVal LastUpdated As String) As DataSet
        Dim ds As New DataSet
        ReadOTIISAvailableItemBySite(ds, SiteID, LastUpdated)
        Return ds
    End Function

    Public Function GetOTIISTaxDataSet() As DataSet
        Dim ds As New DataSet
        ReadOTIISTaxJoinTaxRate(ds)
        Return ds
    End Function

    Public Function GetOTIISTaxRegionDataSet() As DataSet
        Dim ds As New DataSet
        ReadOTIISTaxRegion(ds)
        Return ds
    End Function

    Public Function GetOTIISRegionalTaxDataSet() As DataSet
        Dim ds As New DataSet
        ReadOTIISRegionalTax(ds)
        Return ds
    End Function

    Public Function GetOTIISRegionalTaxRateDataSet() As DataSet
        Dim ds As New DataSet
        ReadOTIISRegionalTaxRate(ds)
        Return ds
    End Function
    Public Function GetOTIISRegionalItemTaxDataSet() As DataSet
        Dim ds As New DataSet
        ReadOTIISRegionalItemTax(ds)
        Return ds
    End Function
    ''' <summary>
    ''' Repeats the checks of the three-argument GetDataSetForUser. The difference is that it calls
    ''' GetOTIISDataSet with DebtorsOnly set, so a site change reloads only the client and debtor
    ''' tables, not the lookup and user data.
    ''' </summary>
    Public Function GetDataSetForSiteChange(ByVal username As String, ByVal password As String, ByVal SiteID As String) As DataSet

        Dim ds As DataSet = New DataSet()
        Dim cmdLogin As New SqlCommand
        Dim dbda As SqlDataAdapter

        cmdLogin.Parameters.Add(New SqlParameter("@Username", username))
        cmdLogin.Parameters.Add(New SqlParameter("@password", password))
        cmdLogin.CommandText = "SELECT * FROM tblUser WHERE username=@username AND password=@password"
        cmdLogin.Connection = SqlConnection1
        cmdLogin.CommandTimeout = 180
        dbda = New SqlDataAdapter(cmdLogin)

        If GetAllocatedSiteID(username, SiteID) Is Nothing OrElse SiteID.Length <> 5 Then
            SiteID = GetDefaultSiteID(username)
        End If

        Try

            dbda.Fill(ds, tblUser)
            If ds.Tables(tblUser).Rows.Count = 1 Then
                If CType(ds.Tables(tblUser).Rows(0)("Status"), Integer) = 0 Then
                    Throw New UserNotActivatedException(username)
                ElseIf CType(ds.Tables(tblUser).Rows(0)("IsAdmin"), Integer) = 0 And (SiteID Is Nothing OrElse SiteID.Length <> 5) Then
                    Throw New SiteNotAllocatedException(username)
                Else
                    Return GetOTIISDataSet(username, SiteID, True)
                End If
            Else
                Throw New LoginFailedException(username)
            End If
        Catch e As UserNotActivatedException
            Throw e
        Catch e As LoginFailedException
            Throw e
        Catch e As SiteNotAllocatedException
            Throw e
        Catch e As Exception
            LogErr("User: " & username & ControlChars.NewLine & "Site: " & SiteID & ControlChars.NewLine & e.ToString)
            Throw e
        Finally
            If Not ds Is Nothing Then
                ds.Dispose()
            End If
        End Try
    End Function
#End Region
#Region " Non-critical data tables "

#Region "ReadOTIISGroupData"

    ' 2005-02-03:  Note down the following changes for Phase 2, which may affect this procedure
    '   - tblAffinityRate -> tblCreditCard
    '   - Addition of tblSiteType
    ' 2005-08-12:  Note down the following changes for Phase 2, which may affect this procedure
    '   - Addition of tblPeriodStatus, tblResourceType, tblProposalItemType
    ' 2007-09-15:  Enquiry Control
    '   - tblProspectEnquirySource
    '   - tblProspectEnquirySourceDetail

    Public Sub ReadOTIISGroupData(ByVal ds As System.Data.DataSet)
        ' Tables are added to ds in this order, each under its own name. If one read fails, it is
        ' logged and rethrown, and the tables already filled stay in ds.
        ReadtblChargeType(ds)
        ReadtblChargeUnit(ds)
        ReadtblClientType(ds)
        ReadtblCreditCard(ds)
        ReadtblDeliveryMethod(ds)
        ReadtblTypeOfBusiness(ds)
        ReadtblItemType(ds)
        ReadtblJournalType(ds)
        ReadtblPaymentType(ds)
        ReadtblLanguage(ds)
        ReadtblAffinityRate(ds)
        ReadtblSiteType(ds)
        ReadtblPeriodStatus(ds)
        ReadtblResourceType(ds)
        ReadtblProposalItemType(ds)
        ReadtblProspectEnquirySource(ds)
        ReadtblProspectEnquirySourceDetail(ds)
        ReadtblPaymentMethod(ds)
        ReadtblVirtualTerminationCode(ds)
        ReadtblMenuList1(ds)
        ReadtblMenuList2(ds)
        ReadtblMenuList3(ds)
        ReadtblNonPCICountry(ds)
        ReadtblTaskTimerGroup(ds)
        ReadtblEnquirySource(ds)
        ReadtblEnquiryStatus(ds)
        ReadtblISOCountry(ds)
        ReadtblState(ds)
    End Sub

    ''' <summary>
    ''' Each Readtbl* helper has the same shape: a SELECT * command on MyConnection, an adapter
    ''' around it, and a Fill into ds under the table-name constant. Fill opens a closed connection
    ''' and closes it again afterwards, so no explicit Open is needed. On failure the exception is
    ''' logged and rethrown.
    ''' </summary>
    Private Sub ReadtblAffinityRate(ByVal ds As System.Data.DataSet)
        Try
            Dim cmdAffinityRate As System.Data.SqlClient.SqlCommand
            Dim dbdaAffinityRate As System.Data.SqlClient.SqlDataAdapter
            cmdAffinityRate = New System.Data.SqlClient.SqlCommand("SELECT * FROM tblAffinityRate ", MyConnection)
            dbdaAffinityRate = New System.Data.SqlClient.SqlDataAdapter(cmdAffinityRate)
            ' If ds already holds a table with this name, Fill adds rows to it instead of creating
            ' a new table. Calling a reader twice on the same DataSet therefore adds the rows
            ' again unless the table has a primary key to merge on.
            dbdaAffinityRate.Fill(ds, tblAffinityRate)
        Catch e As Exception
            LogErr(e.ToString)
            Throw e
        End Try
    End Sub
    ' Charge Type
    Private Sub ReadtblChargeType(ByVal ds As System.Data.DataSet)
        Try
            Dim cmdChargeType As System.Data.SqlClient.SqlCommand
            Dim dbdaChargeType As System.Data.SqlClient.SqlDataAdapter
            cmdChargeType = New System.Data.SqlClient.SqlCommand("SELECT * FROM tblChargeType ", MyConnection)
            dbdaChargeType = New System.Data.SqlClient.SqlDataAdapter(cmdChargeType)
            dbdaChargeType.Fill(ds, tblChargeType)
        Catch e As Exception
            LogErr(e.ToString)
            Throw e
        End Try
    End Sub
    ' Charge Unit
    Private Sub ReadtblChargeUnit(ByVal ds As System.Data.DataSet)
        Try
            Dim cmdChargeUnit As System.Data.SqlClient.SqlCommand
            Dim dbdaChargeUnit As System.Data.SqlClient.SqlDataAdapter
            cmdChargeUnit = New System.Data.SqlClient.SqlCommand("SELECT * FROM tblChargeUnit ", MyConnection)
            dbdaChargeUnit = New System.Data.SqlClient.SqlDataAdapter(cmdChargeUnit)
            dbdaChargeUnit.Fill(ds, tblChargeUnit)
        Catch e As Exception
            LogErr(e.ToString)
            Throw e
        End Try
    End Sub

    ' Client Type
    Private Sub ReadtblClientType(ByVal ds As System.Data.DataSet)
        Try
            Dim cmdClientType As System.Data.SqlClient.SqlCommand
            Dim dbdaClientType As System.Data.SqlClient.SqlDataAdapter
            cmdClientType = New System.Data.SqlClient.SqlCommand("SELECT * FROM tblClientType ", MyConnection)
            dbdaClientType = New System.Data.SqlClient.SqlDataAdapter(cmdClientType)
            dbdaClientType.Fill(ds, tblClientType)
        Catch e As Exception
            LogErr(e.ToString)
            Throw e
        End Try
    End Sub
    ' Credit Card
    Private Sub ReadtblCreditCard(ByVal ds As System.Data.DataSet)
        Try
            Dim cmdCreditCard As System.Data.SqlClient.SqlCommand
            Dim dbdaCreditCard As System.Data.SqlClient.SqlDataAdapter
            cmdCreditCard = New System.Data.SqlClient.SqlCommand("SELECT * FROM tblCreditCard ", MyConnection)
            dbdaCreditCard = New System.Data.SqlClient.SqlDataAdapter(cmdCreditCard)
            dbdaCreditCard.Fill(ds, tblCreditCard)
        Catch e As Exception
            LogErr(e.ToString)
            Throw e
        End Try
    End Sub
    ' Delivery Method
    Private Sub ReadtblDeliveryMethod(ByVal ds As System.Data.DataSet)
        Try
            Dim cmdDeliveryMethod As System.Data.SqlClient.SqlCommand
            Dim dbdaDeliveryMethod As System.Data.SqlClient.SqlDataAdapter
            cmdDeliveryMethod = New System.Data.SqlClient.SqlCommand("SELECT * FROM tblDeliveryMethod ", MyConnection)
            dbdaDeliveryMethod = New System.Data.SqlClient.SqlDataAdapter(cmdDeliveryMethod)
            dbdaDeliveryMethod.Fill(ds, tblDeliveryMethod)
        Catch e As Exception
            LogErr(e.ToString)
            Throw e
        End Try
    End Sub
    'Department
    Private Sub ReadtblDepartment(ByVal ds As System.Data.DataSet)
        Try
            Dim cmdDepartment As System.Data.SqlClient.SqlCommand
            Dim dbdaDepartment As System.Data.SqlClient.SqlDataAdapter
            cmdDepartment = New System.Data.SqlClient.SqlCommand("SELECT * FROM tblDepartment", MyConnection)
            dbdaDepartment = New System.Data.SqlClient.SqlDataAdapter(cmdDepartment)
            dbdaDepartment.Fill(ds, tblDepartment)
        Catch e As Exception
            LogErr(e.ToString)
            Throw e
        End Try
    End Sub

    ' EnquiryStatus
    Private Sub ReadtblEnquiryStatus(ByVal ds As System.Data.DataSet)
        Try
            Dim cmdEnquiryStatus As System.Data.SqlClient.SqlCommand
            Dim dbdaEnquiryStatus As System.Data.SqlClient.SqlDataAdapter
            cmdEnquiryStatus = New System.Data.SqlClient.SqlCommand("SELECT * FROM tblEnquiryStatus ", MyConnection)
            dbdaEnquiryStatus = New System.Data.SqlClient.SqlDataAdapter(cmdEnquiryStatus)
            dbdaEnquiryStatus.Fill(ds, tblEnquiryStatus)
        Catch e As Exception
            LogErr(e.ToString)
            Throw e
        End Try
    End Sub
    'EnquirySource
    Private Sub ReadtblEnquirySource(ByVal ds As System.Data.DataSet)
        Try
            Dim cmdEnquirySource As System.Data.SqlClient.SqlCommand
            Dim dbdaEnquirySource As System.Data.SqlClient.SqlDataAdapter
            cmdEnquirySource = New System.Data.SqlClient.SqlCommand("SELECT * FROM tblEnquirySource ", MyConnection)
            dbdaEnquirySource = New System.Data.SqlClient.SqlDataAdapter(cmdEnquirySource)
            dbdaEnquirySource.Fill(ds, tblEnquirySource)
        Catch e As Exception
            LogErr(e.ToString)
            Throw e
        End Try
    End Sub
    ' ISOCountry
    Private Sub ReadtblISOCountry(ByVal ds As System.Data.DataSet)
        Try
            Dim cmdISOCountry As System.Data.SqlClient.SqlCommand
            Dim dbdaISOCountry As System.Data.SqlClient.SqlDataAdapter
            cmdISOCountry = New System.Data.SqlClient.SqlCommand("SELECT * FROM tblISOCountry ", MyConnection)
            dbdaISOCountry = New System.Data.SqlClient.SqlDataAdapter(cmdISOCountry)
            dbdaISOCountry.Fill(ds, tblISOCountry)
        Catch e As Exception
            LogErr(e.ToString)
            Throw e
        End Try
    End Sub
    ' Item Type
    Private Sub ReadtblItemType(ByVal ds As System.Data.DataSet)
        ' Item types are read here as part of the group lookups. GetOTIISItemTypeDataSet fills its
        ' own DataSet through ReadOTIISAllItemType instead.
        Try
            Dim cmdItemType As System.Data.SqlClient.SqlCommand
            Dim dbdaItemType As System.Data.SqlClient.SqlDataAdapter
            cmdItemType = New System.Data.SqlClient.SqlCommand("SELECT * FROM tblItemType ", MyConnection)
            dbdaItemType = New System.Data.SqlClient.SqlDataAdapter(cmdItemType)
            dbdaItemType.Fill(ds, tblItemType)
        Catch e As Exception
            LogErr(e.ToString)
            Throw e
        End Try
    End Sub

#End Region

#End Region

End Class
