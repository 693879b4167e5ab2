' Data-access members of the OTIISDB component that read and change extension, hotdesk,
' global-client, client and group-account records through the shared SqlConnection1 connection.
' Most read methods build a parameterised SqlCommand, hand it to a SqlDataAdapter and return the
' filled DataSet, letting Fill open and close the connection itself. The scalar and
' stored-procedure methods open the connection themselves and close it before returning or in a
' Finally block. GetClientData gathers a client and its child tables into one DataSet, and the
' global-client link methods return a fresh copy of the links after each change.
' SaveNonOtiisGASData runs a delete and an adapter update inside one transaction kept in the trans
' field, and where a method catches an error it logs it and rethrows it.
Imports ValbeRel
Imports ElmeZo
Imports System.Data.SqlClient
Imports OTIISDBLib.OTIISSharedImports
Imports OTIISDBLib.OTIISSharedFunctions
Imports System.Collections.Generic

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region "Public Methods - Extension Status"

    ''' <summary>
    ''' Tests if an Extension is available
    ''' </summary>
    ''' <param name="ExtensionNo"></param>
    ''' <param name="LocationCode"></param>
    ''' <returns></returns>
    '''<remarks>If Extension does not exist in the ActiveExtension Table, then it is available ( aka unused)</remarks>
    Public Function IsExtensionAvailable(ByVal ExtensionNo As String, ByVal LocationCode As String) As Boolean
        Try
            Dim theDataset As New DataSet
            ' A row in tblActiveExtension for this location and number means the extension is in
            ' use; the rows' contents are never read, only how many there are.
            Dim SelectCommand As New SqlClient.SqlCommand( _
            "SELECT * FROM tblActiveExtension WHERE LocationCode=@LocationCode AND ExtensionNo=@ExtensionNo", SqlConnection1)

            Dim LocCode As New SqlClient.SqlParameter("@LocationCode", LocationCode)
            SelectCommand.Parameters.Add(LocCode)

            Dim ExtNo As New SqlClient.SqlParameter("@ExtensionNo", ExtensionNo)
            SelectCommand.Parameters.Add(ExtNo)

            Dim myda As New SqlClient.SqlDataAdapter(SelectCommand)
            ' Fill opens SqlConnection1 if it is closed and closes it again afterwards, so no
            ' explicit Open or Close is needed here; the result table takes the name held in the
            ' tblActiveExtension constant.
            myda.Fill(theDataset, tblActiveExtension)

            'Check the status of the extension generally and not the site wise
            If theDataset.Tables(0).Rows.Count > 0 Then
                ' Example: extension "2101" with one active row at this location gives Rows.Count
                ' = 1, so it is reported as not available; with no row it is reported as
                ' available.
                Return False
            Else
                Return True
            End If

        Catch c1 As ExtensionInUseException
            Throw New ExtensionInUseException(ExtensionNo, colLocationCode)
        Catch ex As Exception
            ' Any other failure, such as a connection or SQL error, is logged and passed on, so
            ' callers never receive a default True or False.
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Tells you if Extension has already been allocated to someone.
    ''' </summary>
    ''' <param name="ExtensionNo"></param>
    ''' <param name="LocationCode"></param>
    ''' <returns></returns>
    Public Function IsExtensionAllocated(ByVal ExtensionNo As String, ByVal LocationCode As String) As Boolean

        Try
            Dim theDataset As New DataSet

            ' An allocation counts only while it is open: EndDate still NULL and Terminated = 0,
            ' so ended or terminated allocations are ignored. This table's column is Extension,
            ' while the team query below uses ExtensionNo.
            Dim selectcmd As New SqlCommand("SELECT Count(*) FROM tblExtensionAllocation WHERE LocationCode=@LocationCode AND Extension=@ExtensionNo AND EndDate Is NULL AND Terminated=0", SqlConnection1)

            selectcmd.Parameters.Add(New SqlClient.SqlParameter("@LocationCode", LocationCode))
            selectcmd.Parameters.Add(New SqlClient.SqlParameter("@ExtensionNo", ExtensionNo))

            ' ExecuteScalar needs an open connection, unlike the adapter Fill calls elsewhere, so
            ' it is opened here and closed straight after; the Finally block closes it again if
            ' the query throws.
            selectcmd.Connection.Open()
            ' Count(*) without GROUP BY always returns one row, so the scalar is a number; zero
            ' open allocations sends control to the second check.
            Dim noOfAllocations As Integer = CInt(selectcmd.ExecuteScalar)
            selectcmd.Connection.Close()
            Select Case noOfAllocations
                Case Is > 0
                    Return True
                Case Else
                    ' With no open personal allocation, the extension may still be held by a team
                    ' allocation in tblCBSTeamAllocation; that table is filtered on EndDate only,
                    ' with no Terminated test.
                    Dim selectcmd2 As New SqlCommand("SELECT Count(*) FROM tblCBSTeamAllocation WHERE LocationCode=@LocationCode AND ExtensionNo=@ExtensionNo AND EndDate Is NULL", SqlConnection1)

                    selectcmd2.Parameters.Add(New SqlClient.SqlParameter("@LocationCode", LocationCode))
                    selectcmd2.Parameters.Add(New SqlClient.SqlParameter("@ExtensionNo", ExtensionNo))

                    selectcmd2.Connection.Open()
                    noOfAllocations = CInt(selectcmd2.ExecuteScalar)
                    selectcmd2.Connection.Close()
                    ' Example: 0 open rows in tblExtensionAllocation and 1 open row in
                    ' tblCBSTeamAllocation gives True; 0 in both gives False.
                    If noOfAllocations > 0 Then
                        Return True
                    Else
                        Return False
                    End If
            End Select
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally
            ' Runs on every exit, including the Return paths inside the Select, so the shared
            ' connection is left closed.
            SqlConnection1.Close()
        End Try
    End Function

#End Region

    'full extension info
    ''' <summary>
    ''' Gets all Data on a Full Extension - includes Country Prefix, area Prefix and Extension Prefix
    ''' </summary>
    ''' <param name="ExtensionNo"></param>
    ''' <param name="SiteID"></param>
    ''' <returns></returns>
    Public Function GetFullExtension(ByVal ExtensionNo As String, ByVal SiteID As String) As DataSet

        ' Uses the typed table adapter generated for FullExtensionDataSet instead of a
        ' hand-written query.
        Dim theAdapter As New FullExtensionDataSetTableAdapters.view_FullExtensionNumberTableAdapter

        Dim theDataset As New FullExtensionDataSet
        ' Pointing the typed adapter at SqlConnection1 makes it use this component's connection
        ' rather than the one it was configured with.
        theAdapter.Connection = SqlConnection1
        ' Arguments go site first, then extension, the reverse of this method's own parameter
        ' order.
        theAdapter.FillBySiteAndExtension(theDataset.view_FullExtensionNumber, SiteID, ExtensionNo)

        Return theDataset
    End Function


    ''' <summary>
    ''' Gets Full extension details for an extension by locaiton
    ''' </summary>
    ''' <param name="ExtensionNo"></param>
    ''' <param name="LocationCode"></param>
    ''' <returns></returns>
    Public Function GetFullExtensionByLocationCode(ByVal ExtensionNo As String, ByVal LocationCode As String) As DataSet
        Dim theDataset As New DataSet
        ' Returns the extension with its ExtensionPrefix, CountryPrefix and AreaPrefix for one
        ' location; zero rows come back if the pair is not in the view.
        Dim sqlComm As String = _
        "SELECT ExtensionNo, LocationCode,ExtensionPrefix, CountryPrefix, AreaPrefix FROM view_FullExtensionInfo WHERE LocationCode=@LocationCode AND ExtensionNo=@ExtensionNo"
        Dim cmdFillAddInfo As New SqlClient.SqlCommand(sqlComm, SqlConnection1)
        Dim varLocationCodeParam As New SqlClient.SqlParameter("@LocationCode", LocationCode)
        cmdFillAddInfo.Parameters.Add(varLocationCodeParam)
        Dim varNoParam As New SqlClient.SqlParameter("@ExtensionNo", ExtensionNo)
        cmdFillAddInfo.Parameters.Add(varNoParam)
        Dim daAdapter As New SqlClient.SqlDataAdapter(cmdFillAddInfo)
        ' The result table is named with the literal ExtensionInformation rather than one of the
        ' shared table-name constants, so callers must look it up by that name.
        daAdapter.Fill(theDataset, "ExtensionInformation")

        Return theDataset
    End Function

    ''' <summary>
    ''' Gets Historic Extension allocations for an Client
    ''' </summary>
    ''' <param name="ClientID"></param>
    ''' <param name="ContactNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetPastExtensionAllocations(ByVal ClientID As String, ByVal ContactNo As Integer) As DataSet
        Dim ExtensionAllocationDS As New DataSet
        Try
            ' Past allocations are those with e.Terminated = 1; the joins restrict them to an
            ' existing contact of a client that is itself active (c.Terminated = 0), so a
            ' terminated client yields an empty table, not an error.
            Dim selectcmd As New SqlCommand("SELECT e.* FROM tblExtensionAllocation e INNER JOIN tblContact cn on cn.ClientID = e.ClientID AND cn.ContactNo = e.ContactNo INNER JOIN tblClient c on c.ClientID = cn.ClientID WHERE cn.ClientID=@ClientID And cn.ContactNo =@ContactNo And c.Terminated=0 AND e.Terminated=1 ", SqlConnection1)
            selectcmd.Parameters.Add(New SqlClient.SqlParameter("@ClientID", ClientID))
            selectcmd.Parameters.Add(New SqlClient.SqlParameter("@ContactNo", ContactNo))
            Dim myda As New SqlClient.SqlDataAdapter(selectcmd)
            ' Fill adds the table even when no rows match, so callers get an empty
            ' tblExtensionAllocation table rather than none.
            myda.Fill(ExtensionAllocationDS, tblExtensionAllocation)
            Return ExtensionAllocationDS
        Catch ex As Exception

            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Retrieves all historic extension allocations for a site
    ''' </summary>
    ''' <param name="SiteID">Sited String identifying a site</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetPastExtensionAllocationsBySite(ByVal SiteID As String) As DataSet
        Dim ExtensionAllocationDS As New DataSet
        Try
            ' Same rule as the per-contact version, but filtered on the allocation's SiteID and
            ' joined only to tblClient, so terminated allocations for every contact of active
            ' clients at the site are returned.
            Dim selectcmd As New SqlCommand("SELECT e.* FROM tblExtensionAllocation e INNER JOIN tblClient c on c.ClientID = e.ClientID WHERE e.SiteID=@SiteID And c.Terminated=0 AND e.Terminated=1 ", SqlConnection1)
            selectcmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim myda As New SqlClient.SqlDataAdapter(selectcmd)
            myda.Fill(ExtensionAllocationDS, tblExtensionAllocation)
            Return ExtensionAllocationDS
        Catch ex As Exception

            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function



    'tblExtensionDivert
    ''' <summary>
    ''' Gets a diverted Extension
    ''' </summary>
    ''' <param name="LocationCode"></param>
    ''' <param name="ExtNo"></param>
    ''' <returns></returns>
    Public Function GetExtensionDivert(ByVal LocationCode As String, ByVal ExtNo As String) As DataSet
        Dim theDataset As New DataSet
        Try
            ' Returns any divert rows for one extension at one location; an empty table means no
            ' divert is recorded for it.
            Dim SelectCommand As New SqlClient.SqlCommand( _
            "SELECT * FROM tblExtensionDivert WHERE LocationCode=@LocationCode AND ExtensionNo=@ExtensionNo", SqlConnection1)

            Dim LocCode As New SqlClient.SqlParameter("@LocationCode", LocationCode)
            SelectCommand.Parameters.Add(LocCode)

            Dim Ext As New SqlClient.SqlParameter("@ExtensionNo", ExtNo)
            SelectCommand.Parameters.Add(Ext)
            Dim myda As New SqlClient.SqlDataAdapter(SelectCommand)
            myda.Fill(theDataset, tblExtensionDivert)
            Return theDataset
        Catch ex As Exception

            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Gets list of Extensions for a site. Filters Down to those which are available for sale
    ''' </summary>
    ''' <param name="LocationCode"></param>
    Function GetExtensionPoolDataSet(ByVal LocationCode As String) As DataSet
        Dim dataset As New DataSet
        ' The query returns every row for the location from view_AvailableExtension together with
        ' its AvailableForSale column, leaving the caller to act on that flag.
        Dim sqlcmd As String = _
        "SELECT ExtensionNo, LocationCode, AvailableForSale" & _
        " FROM view_AvailableExtension" & _
        " WHERE (LocationCode = @LocationCode)"

        Dim selectcmd As New SqlClient.SqlCommand(sqlcmd, SqlConnection1)

        selectcmd.Parameters.Add(New SqlClient.SqlParameter("@LocationCode", LocationCode))

        Dim adp As New SqlClient.SqlDataAdapter(selectcmd)
        ' Filled without a table name, so the adapter creates a table named Table, which is
        ' renamed to the view's constant name just below.
        adp.Fill(dataset)

        dataset.Tables(0).TableName = view_AvailableExtension

        Return dataset
    End Function

    ''' <summary>
    ''' gets all extension in the oniline extension pol for a given site
    ''' </summary>
    ''' <param name="locationCode"></param>
    ''' <returns>dataset</returns>
    Public Function GetAllExtensionsInOnlinePoolPerLocation(ByVal locationCode As String) As DataSet
        Dim dataset As New DataSet
        ' Reads tblExtensionPool directly rather than a view, so every pooled number for the
        ' location is listed, without a sale flag.
        Dim sqlcmd As String = _
        "SELECT ExtensionNo, LocationCode" & _
        " FROM dbo.tblExtensionPool" & _
        " WHERE (LocationCode = @LocationCode)"

        Dim selectcmd As New SqlClient.SqlCommand(sqlcmd, SqlConnection1)

        selectcmd.Parameters.Add(New SqlClient.SqlParameter("@LocationCode", locationCode))

        Dim adp As New SqlClient.SqlDataAdapter(selectcmd)
        adp.Fill(dataset)

        ' As in GetExtensionPoolDataSet, the default table name is replaced so callers can index
        ' the result by tblExtensionPool.
        dataset.Tables(0).TableName = tblExtensionPool

        Return dataset
    End Function

    ''' <summary>
    ''' gets all extension in the oniline extension pol 
    ''' </summary>
    ''' <returns>dataset</returns>
    Public Function GetAllExtensionsInOnlinePool() As DataSet
        Dim dataset As New DataSet
        ' The inner join to view_FullExtensionInfo supplies ExtensionPrefix; a pool entry with no
        ' matching row in the view is left out of the result.
        Dim sqlcmd As String = _
        "SELECT e.ExtensionNo, e.LocationCode,v.ExtensionPrefix" & _
        " FROM tblExtensionPool e" & _
        " JOIN view_FullExtensionInfo v ON e.LocationCode = v.LocationCode AND e.ExtensionNo = v.ExtensionNo"

        Dim selectcmd As New SqlClient.SqlCommand(sqlcmd, SqlConnection1)

        Dim adp As New SqlClient.SqlDataAdapter(selectcmd)

        ' Takes no parameters, so this covers the pool for every location; rows go into a table
        ' named Extensions.
        adp.Fill(dataset, "Extensions")

        Return dataset
    End Function

    ''' <summary>
    ''' Returns no of Extensions we have in our Extension pool Online for this Site. Used in Purchase Facilities, Vox Moved.
    ''' </summary>
    ''' <param name="SiteID"></param>
    ''' <returns></returns>
    Public Function GetNoOfExtensionsInPool(ByVal SiteID As String) As Integer
        Dim dataset As New DataSet
        ' Counts pool rows per site and location, mapping the site to locations through tblSite.
        ' ExecuteScalar keeps only the first column of the first row, so when a site has several
        ' locations only one group's count is returned.
        Dim sqlcmd As String = _
        "SELECT Count(*) As 'NoOfExtensions', s.SiteID, e.LocationCode" & _
        " FROM tblExtensionPool e" & _
        " INNER JOIN tblSite s on s.LocationCode = e.LocationCode" & _
        " WHERE (SiteID = @SiteID)" & _
        " Group by s.SiteID, e.LocationCode"
        Dim selectcmd As New SqlClient.SqlCommand(sqlcmd, SqlConnection1)
        selectcmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
        selectcmd.Connection = SqlConnection1
        selectcmd.Connection.Open()
        ' With no pool rows for the site the grouped query returns no rows, ExecuteScalar gives
        ' Nothing, and the check below turns the resulting null or empty string into 0.
        Dim s As String = CStr(selectcmd.ExecuteScalar)
        selectcmd.Connection.Close()
        ' Example: 25 pooled rows for the site's location give s = "25" and a return of 25; a site
        ' with none returns 0.
        If String.IsNullOrEmpty(s) OrElse Not IsNumeric(s) Then
            Return 0
        Else
            Return CInt(s)
        End If

    End Function


    ''' <summary>
    ''' Reserves an extension at a site for a prospect through the stored procedure named by
    ''' stp_ReserveExtensionForProspect. True is returned whenever the procedure completes; any
    ''' failure is logged and rethrown instead, so callers never receive False.
    ''' </summary>
    Public Function ReserveExtensionForProspect(ByVal SiteID As String, ByVal ExtensionNo As String, ByVal ProspectID As Integer) As Boolean

        Try
            Dim cmd As New SqlCommand(stp_ReserveExtensionForProspect, SqlConnection1)
            cmd.CommandType = CommandType.StoredProcedure

            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            cmd.Parameters.Add(New SqlParameter("@ExtensionNo", ExtensionNo))
            cmd.Parameters.Add(New SqlParameter("@ProspectID", ProspectID))
            ' Opens only if needed, but the Finally block closes SqlConnection1 regardless, so a
            ' caller that had the connection open will find it closed afterwards.
            If cmd.Connection.State <> ConnectionState.Open Then cmd.Connection.Open()
            Dim result As Integer = CInt(cmd.ExecuteScalar)
            Return True
        Catch ex As Exception
            LogErr(ex.ToString)
            ' Bare Throw passes on the original exception with its stack trace intact.
            Throw
        Finally
            SqlConnection1.Close()
        End Try

    End Function


    ''' <summary>
    ''' Returns the next availabe Extension Number in the Extension Pool, for the Site specified.
    ''' </summary>
    ''' <param name="SiteID"></param>
    Public Function GetNextAvailableExtensionNumber(ByVal SiteID As String) As String
        Try
            ' Which number is next is decided inside the stored procedure named by
            ' stp_GetNextAvailableExtensionNumber; this method passes SiteID and returns the first
            ' column of the first row as a string.
            Dim cmdGetNextExt As New SqlClient.SqlCommand(stp_GetNextAvailableExtensionNumber, SqlConnection1)
            cmdGetNextExt.CommandType = CommandType.StoredProcedure
            cmdGetNextExt.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))

            If cmdGetNextExt.Connection.State <> ConnectionState.Open Then cmdGetNextExt.Connection.Open()

            ' The scalar is read and converted before the Finally block closes the connection.
            Return CStr(cmdGetNextExt.ExecuteScalar)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw
        Finally
            SqlConnection1.Close()
        End Try

    End Function

#Region "Global Client"
    ''' <summary>
    ''' Returns every row of tblGlobalClient in a table left with the adapter's default name, Table.
    ''' </summary>
    Public Function GetGlobalAllClient() As DataSet
        Dim dataset As New DataSet
        Dim sqlcmd As String = _
        "SELECT *" & _
        " FROM tblGlobalClient "

        Dim selectcmd As New SqlClient.SqlCommand(sqlcmd, SqlConnection1)
        Dim adp As New SqlClient.SqlDataAdapter(selectcmd)
        adp.Fill(dataset)

        Return dataset
    End Function
    ''' <summary>
    ''' Returns the global-client rows a client is linked to through tblGlobalClientLink; a client
    ''' with no links yields an empty table, and one with several links yields one row per matching
    ''' GlobalID.
    ''' </summary>
    Public Function GetGlobalClient(ByVal ClientID As String) As DataSet
        Dim dataset As New DataSet
        Dim sqlcmd As String = _
        "SELECT *" & _
        " FROM tblGlobalClient" & _
        " WHERE GlobalID in (SELECT GlobalID FROM tblGlobalClientLink WHERE ClientID=@ClientID)"

        Dim selectcmd As New SqlClient.SqlCommand(sqlcmd, SqlConnection1)
        selectcmd.Parameters.Add(New SqlClient.SqlParameter("@ClientID", ClientID))
        Dim adp As New SqlClient.SqlDataAdapter(selectcmd)
        adp.Fill(dataset)

        Return dataset
    End Function
    ''' <summary>
    ''' Builds a two-table DataSet for one global client: its links from view_GlobalClientLink and
    ''' its own row from tblGlobalClient, both named by the shared constants.
    ''' UpdateGlobalClientLinks and RemoveGlobalClientLinks return this after each change.
    ''' </summary>
    Public Function GetAllGlobalClientLinks(ByVal GlobalID As Integer) As DataSet
        Dim dataset As New DataSet
        Dim sqlcmd As String = _
        "SELECT *" & _
        " FROM view_GlobalClientLink" & _
        " WHERE GlobalID =@GlobalID "
        Dim selectcmd As New SqlClient.SqlCommand(sqlcmd, SqlConnection1)
        selectcmd.Parameters.Add(New SqlClient.SqlParameter("@GlobalID", GlobalID))
        Dim adp As New SqlClient.SqlDataAdapter(selectcmd)
        adp.Fill(dataset, view_GlobalClientLink)

        sqlcmd = _
         "SELECT g.*" & _
         " FROM tblGlobalClient g" & _
         " WHERE g.GlobalID =@GlobalID"


        ' A new command and adapter are built for the second query; both queries use the same
        ' GlobalID value.
        selectcmd = New SqlClient.SqlCommand(sqlcmd, SqlConnection1)
        selectcmd.Parameters.Add(New SqlClient.SqlParameter("@GlobalID", GlobalID))
        adp = New SqlClient.SqlDataAdapter(selectcmd)
        adp.Fill(dataset, tblGlobalClient)


        Return dataset
    End Function
    ''' <summary>
    ''' Adds or updates the link between a global client and a client through the stored procedure
    ''' named by stp_UpsertGlobalClientLink, recording Username, then returns the refreshed links
    ''' and global-client row for GlobalID.
    ''' </summary>
    Public Function UpdateGlobalClientLinks(ByVal GlobalID As Integer, ByVal ClientID As String, ByVal Username As String) As DataSet
        Try
            Dim theUpdateCommand As New SqlClient.SqlCommand(stp_UpsertGlobalClientLink, SqlConnection1)
            theUpdateCommand.CommandType = CommandType.StoredProcedure
            theUpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@GlobalID", GlobalID))
            theUpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@ClientID", ClientID))
            theUpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@Username", Username))
            ' Opened without a state check, so this call expects SqlConnection1 to be closed on
            ' entry; SqlConnection.Open throws on a connection that is already open.
            SqlConnection1.Open()
            theUpdateCommand.ExecuteNonQuery()
            ' Closed before GetAllGlobalClientLinks runs, so its Fill calls open and close the
            ' connection themselves.
            SqlConnection1.Close()

            Return GetAllGlobalClientLinks(GlobalID)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally
            SqlConnection1.Close()
        End Try
    End Function
    ''' <summary>
    ''' Deletes the link rows matching both GlobalID and ClientID, then returns the refreshed link
    ''' set; when nothing matches, no rows are affected and the current links are still returned.
    ''' </summary>
    Public Function RemoveGlobalClientLinks(ByVal GlobalID As Integer, ByVal ClientID As String) As DataSet
        Try
            Dim theUpdateCommand As New SqlClient.SqlCommand( _
            "DELETE tblGlobalClientLink" & _
            " WHERE ClientID=@ClientID AND GlobalID=@GlobalID ", SqlConnection1)
            theUpdateCommand.CommandType = CommandType.Text
            theUpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@GlobalID", GlobalID))
            theUpdateCommand.Parameters.Add(New SqlClient.SqlParameter("@ClientID", ClientID))
            SqlConnection1.Open()
            theUpdateCommand.ExecuteNonQuery()
            SqlConnection1.Close()

            Return GetAllGlobalClientLinks(GlobalID)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally
            SqlConnection1.Close()
        End Try
    End Function

    ''' <summary>
    ''' Searchs for all Clients & Contacts with the criteria passed in. If this returns any rows, then Searching by I.C., name OR Rocket NO, they match the ones
    ''' passed in. Might be duplicates.
    ''' </summary>
    ''' <param name="Criteria">Criteria to match on</param>
    ''' <returns>still duplicates - this is just a search</returns>
    Public Function DoGlobalClientSearch(ByVal Criteria As String, ByVal SiteID As String) As DataSet
        Dim theDataset As New DataSet
        Try
            Dim theAdapter As New SqlClient.SqlDataAdapter
            ' Matching is done by the stored procedure named by sp_GlobalClientSearchBySite using
            ' the criteria and site; the result can contain the same client more than once.
            Dim theCmd As New SqlClient.SqlCommand(sp_GlobalClientSearchBySite, SqlConnection1)
            theCmd.CommandType = CommandType.StoredProcedure
            theCmd.Parameters.Add(New SqlClient.SqlParameter("@Criteria", Criteria))
            theCmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            ' Allows up to 180 seconds instead of the 30-second SqlCommand default.
            theCmd.CommandTimeout = 180
            theAdapter.SelectCommand = theCmd
            theAdapter.Fill(theDataset)
            ' The first result table is renamed so callers can read it as
            ' view_ClientContactDetails.
            theDataset.Tables(0).TableName = "view_ClientContactDetails"

            ' Marks every row Unchanged, so a caller's later GetChanges reports only the caller's
            ' own edits.
            theDataset.AcceptChanges()
            Return theDataset
        Catch ex As Exception
            LogErr(ex.ToString)

            Throw ex
        End Try

    End Function
    ''' <summary>
    ''' Same as the site-scoped overload but calls sp_GlobalClientSearch with the criteria alone, so
    ''' matches are not limited to one site.
    ''' </summary>
    Public Function DoGlobalClientSearch(ByVal Criteria As String) As DataSet
        Dim theDataset As New DataSet
        Try
            Dim theAdapter As New SqlClient.SqlDataAdapter
            Dim theCmd As New SqlClient.SqlCommand(sp_GlobalClientSearch, SqlConnection1)
            theCmd.CommandType = CommandType.StoredProcedure
            theCmd.CommandTimeout = 180
            theCmd.Parameters.Add(New SqlClient.SqlParameter("@Criteria", Criteria))
            theAdapter.SelectCommand = theCmd
            theAdapter.Fill(theDataset)
            theDataset.Tables(0).TableName = "view_ClientContactDetails"

            theDataset.AcceptChanges()
            Return theDataset
        Catch ex As Exception
            LogErr(ex.ToString)

            Throw ex
        End Try

    End Function
    ''' <summary>
    ''' Searchs for all Clients credential with the criteria passed in.
    ''' </summary>
    ''' <param name="Criteria">Criteria to match on</param>
    ''' <returns>still duplicates - this is just a search</returns>
    Public Function SearchClientCredential(ByVal Criteria As String) As DataSet
        Dim theDataset As New DataSet
        Try
            ' Runs the procedure named by sp_PersonalCredentialSearch; the timeout set after the
            ' adapter is built still applies, because the adapter holds this same command object.
            Dim theCmd As New SqlClient.SqlCommand(sp_PersonalCredentialSearch, SqlConnection1)
            theCmd.CommandType = CommandType.StoredProcedure
            theCmd.Parameters.Add(New SqlClient.SqlParameter("@Criteria", Criteria))
            Dim theAdapter As New SqlClient.SqlDataAdapter(theCmd)
            theCmd.CommandTimeout = 180
            theAdapter.Fill(theDataset)
            ' Uses the same table name as SearchProspectCredential, so both results can be read by
            ' the same code.
            theDataset.Tables(0).TableName = "view_PersonalCredentialDetails"

            theDataset.AcceptChanges()
            Return theDataset
        Catch ex As Exception
            LogErr(ex.ToString)

            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Returns an entire dataset containing a Client & its corresponding child records ( address, Contacts, Leases etc).
    ''' If you want to use this functionality , why not just call the Client object!!!
    ''' This is required for Accounts navigation to friend OTII which calls the Client Object - don't want to call 
    ''' The Client object for Accounts Projects, as thats the only place we need this facility.
    ''' </summary>
    ''' <param name="ClientID">ClientID to search by</param>
    ''' <returns>Dataset containing client and contact information</returns>
    Public Function GetClientData(ByVal ClientID As String) As DataSet

        ' All tables go into this one DataSet under the shared table-name constants; no
        ' DataRelations are added, so callers match child rows to the client by ClientID
        ' themselves.
        Dim theClientData As New DataSet
        Try
            'Client
            Dim ClientCmd As String = GetClientCmd()
            ' Each section repeats one pattern: SQL from a private helper, a fresh @ClientID
            ' parameter and an adapter Fill that opens and closes SqlConnection1 on its own,
            ' giving nine round trips in sequence.
            Dim cmdFillClient As New SqlClient.SqlCommand(ClientCmd, SqlConnection1)
            Dim varClientParam As New SqlClient.SqlParameter("@ClientID", ClientID)
            cmdFillClient.Parameters.Add(varClientParam)
            Dim daClientAdapter As New SqlClient.SqlDataAdapter(cmdFillClient)
            daClientAdapter.Fill(theClientData, tblClient)

            'Client address
            Dim ClientAddressCmd As String = GetClientAddressCmd()
            Dim cmdFillClientAddress As New SqlClient.SqlCommand(ClientAddressCmd, SqlConnection1)
            Dim varClientAddressClientIDParam As New SqlClient.SqlParameter("@ClientID", ClientID)
            cmdFillClientAddress.Parameters.Add(varClientAddressClientIDParam)
            Dim daClientAddressAdapter As New SqlClient.SqlDataAdapter(cmdFillClientAddress)
            daClientAddressAdapter.Fill(theClientData, tblAddress)

            'Contact
            Dim ContactCmd As String = GetContactCmd()
            Dim cmdFillContact As New SqlClient.SqlCommand(ContactCmd, SqlConnection1)
            Dim VarContactClientIDParam As New SqlClient.SqlParameter("@ClientID", ClientID)
            cmdFillContact.Parameters.Add(VarContactClientIDParam)
            Dim daContactAdapter As New SqlClient.SqlDataAdapter(cmdFillContact)
            daContactAdapter.Fill(theClientData, tblContact)

            'ClientPrimaryContact
            Dim ClientPrimaryContactCmd As String = GetClientPrimaryContactCmd()
            Dim cmdFillClientPrimaryContact As New SqlClient.SqlCommand(ClientPrimaryContactCmd, SqlConnection1)
            Dim varClientPrimaryContactParam As New SqlClient.SqlParameter("@ClientID", ClientID)
            cmdFillClientPrimaryContact.Parameters.Add(varClientPrimaryContactParam)
            Dim daClientPrimaryContactAdapter As New SqlClient.SqlDataAdapter(cmdFillClientPrimaryContact)
            daClientPrimaryContactAdapter.Fill(theClientData, tblClientPrimaryContact)


            'PersonalCredential
            Dim PersonalCredentialCmd As String = GetPersonalCredentialCmd()
            ' Personal credentials are not filtered by ClientID directly; they are found through
            ' the usernames tblClientCredential links to the client, as built in
            ' GetPersonalCredentialCmd.
            Dim cmdFillPersonalCredential As New SqlClient.SqlCommand(PersonalCredentialCmd, SqlConnection1)
            Dim varPersonalCredentialClientIDParam As New SqlClient.SqlParameter("@ClientID", ClientID)
            cmdFillPersonalCredential.Parameters.Add(varPersonalCredentialClientIDParam)
            Dim daPersonalCredentialAdapter As New SqlClient.SqlDataAdapter(cmdFillPersonalCredential)
            daPersonalCredentialAdapter.Fill(theClientData, tblPersonalCredential)
            'Client Credential
            Dim ClientCredentialCmd As String = GetClientCredentialCmd()
            Dim cmdFillClientCredential As New SqlClient.SqlCommand(ClientCredentialCmd, SqlConnection1)
            Dim varClientCredentialClientIDParam As New SqlClient.SqlParameter("@ClientID", ClientID)
            cmdFillClientCredential.Parameters.Add(varClientCredentialClientIDParam)
            Dim daClientCredentialAdapter As New SqlClient.SqlDataAdapter(cmdFillClientCredential)
            daClientCredentialAdapter.Fill(theClientData, tblClientCredential)

            '********LEASE SECTION*************		
            'Fill all the Leases associated with this client
            Dim ClientLeaseCmd As String = GetClientLeaseCmd()
            Dim cmdFillClientLease As New SqlClient.SqlCommand(ClientLeaseCmd, SqlConnection1)
            Dim varClientLeaseClientIDParam As New SqlClient.SqlParameter("@ClientID", ClientID)
            cmdFillClientLease.Parameters.Add(varClientLeaseClientIDParam)
            Dim daClientLeaseAdapter As New SqlClient.SqlDataAdapter(cmdFillClientLease)
            ' Only leases with Terminated = 0 are loaded, so ended leases are absent from the
            ' result.
            daClientLeaseAdapter.Fill(theClientData, tblLease)


            '********VIRTUAL OFFICE SECTION*************		
            'Fill all the virtual Office associated with this client
            Dim ClientVirtualOfficeCmd As String = GetClientVirtualOfficeAllocationsCmd()
            Dim cmdFillClientVO As New SqlClient.SqlCommand(ClientVirtualOfficeCmd, SqlConnection1)
            Dim varClientVOClientIDParam As New SqlClient.SqlParameter("@ClientID", ClientID)
            cmdFillClientVO.Parameters.Add(varClientVOClientIDParam)
            Dim daClientVOAdapter As New SqlClient.SqlDataAdapter(cmdFillClientVO)
            ' Likewise only virtual office allocations with Terminated = 0 are loaded.
            daClientVOAdapter.Fill(theClientData, tblVirtualOfficeAllocation)


            'BENEFIT SECTION
            Dim ClientBenefitCmd As String = GetClientBenefitCmd()
            Dim cmdFillClientBenefit As New SqlClient.SqlCommand(ClientBenefitCmd, SqlConnection1)
            Dim varClientBenefitClientIDParam As New SqlClient.SqlParameter("@ClientID", ClientID)
            cmdFillClientBenefit.Parameters.Add(varClientBenefitClientIDParam)
            Dim daClientBenefitAdapter As New SqlClient.SqlDataAdapter(cmdFillClientBenefit)
            daClientBenefitAdapter.Fill(theClientData, tblClientBenefit)


            ' Marks the rows of all nine tables Unchanged before the DataSet is returned.
            theClientData.AcceptChanges()
            Return theClientData
        Catch ex As Exception
            LogErr(ex.ToString)

            Throw ex
        End Try
    End Function
    Private Function GetClientCmd() As String
        Return "SELECT * FROM tblClient Where ClientID =@ClientID"
    End Function
    Private Function GetClientAddressCmd() As String
        Return "SELECT * FROM tblAddress Where ClientID =@ClientID"
    End Function
    Private Function GetContactCmd() As String
        Return "SELECT * FROM tblContact Where ClientID =@ClientID"
    End Function
    Private Function GetClientPrimaryContactCmd() As String
        Return "SELECT * FROM tblClientPrimaryContact Where ClientID =@ClientID"
    End Function
    Private Function GetClientCredentialCmd() As String
        Return "SELECT * FROM tblClientCredential Where ClientID =@ClientID"
    End Function
    Private Function GetPersonalCredentialCmd() As String
        ' Maps the client to usernames through tblClientCredential, then fetches those users'
        ' personal credentials; an unknown ClientID makes the inner subquery empty, so the table
        ' comes back with no rows.
        Return "SELECT * FROM tblPersonalCredential Where Username in (SELECT username FROM tblClientCredential Where ClientID in (Select ClientID from tblClient where ClientID =@ClientID))"
    End Function
    Private Function GetClientLeaseCmd() As String
        Return "SELECT * FROM tblLease where ClientID = @ClientID and Terminated = 0"
    End Function
    Private Function GetClientVirtualOfficeAllocationsCmd() As String
        Return "SELECT * FROM tblVirtualOfficeAllocation where ClientID = @ClientID and Terminated = 0"

    End Function
    Private Function GetClientBenefitCmd() As String
        Return "SELECT * FROM tblClientBenefit where ClientID = @ClientID"
    End Function

#End Region

    ''' <summary>
    ''' Searchs for all Personal Credentials with the criteria passed in.
    ''' </summary>
    ''' <param name="Criteria">Criteria to match on</param>
    ''' <returns>still duplicates - this is just a search</returns>
    Public Function SearchProspectCredential(ByVal Criteria As String) As DataSet
        Dim theDataset As New DataSet
        Try
            Dim theAdapter As New SqlClient.SqlDataAdapter
            ' Runs the procedure named by stp_ProspectCredentialSearch with the default command
            ' timeout, unlike the client searches above which allow 180 seconds.
            Dim theCmd As New SqlClient.SqlCommand(stp_ProspectCredentialSearch, SqlConnection1)
            theCmd.CommandType = CommandType.StoredProcedure
            theCmd.Parameters.Add(New SqlClient.SqlParameter("@Criteria", Criteria))
            theAdapter.SelectCommand = theCmd
            theAdapter.Fill(theDataset)
            ' Reuses the view_PersonalCredentialDetails table name, so prospect and client
            ' credential results are read alike.
            theDataset.Tables(0).TableName = "view_PersonalCredentialDetails"

            theDataset.AcceptChanges()
            Return theDataset
        Catch ex As Exception
            LogErr(ex.ToString)

            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Recalculates all Group Account Data.
    ''' </summary>
    ''' <param name="periodCode"></param>
    Sub BuildGASData(ByVal periodCode As String)
        Try
            ' Recomputes group account data for one period in the stored procedure named by
            ' sp_BuildGroupAccountData; nothing is returned, and success means no exception.
            Dim cmdMakeGASData As New SqlClient.SqlCommand(sp_BuildGroupAccountData, SqlConnection1)
            cmdMakeGASData.CommandType = CommandType.StoredProcedure
            cmdMakeGASData.Parameters.Add(New SqlParameter("@periodCode", periodCode))
            ' Allows 120 seconds for the rebuild instead of the 30-second default.
            cmdMakeGASData.CommandTimeout = 120
            SqlConnection1.Open()

            cmdMakeGASData.ExecuteNonQuery()

            SqlConnection1.Close()
        Catch sqlex As SqlException
            ' SQL errors go to the dedicated SQL logger and are rethrown with their stack trace;
            ' other errors take the general LogErr path below.
            Globals.LogSQLErr(sqlex)
            Throw

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally
            ' Close on an already closed SqlConnection has no effect, so this covers the failure
            ' path without disturbing the success path.
            SqlConnection1.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Saves the GAS data inputted by ADMIN.
    ''' </summary>
    ''' <param name="theChanges">all the changes</param>
    ''' <param name="SiteID">site</param>
    ''' <param name="PeriodCode">PeriodCode</param>
    Public Sub SaveNonOtiisGASData(ByVal theChanges As DataSet, ByVal SiteID As String, ByVal PeriodCode As String)
        Try

            ' A transaction can only begin on an open connection.
            If Me.SqlConnection1.State <> ConnectionState.Open Then Me.SqlConnection1.Open()
            ' The transaction is kept in the trans field so the adapter commands and
            ' RollBackTransaction can reach it; SqlClient rejects any command on this connection
            ' that is not enlisted in the pending transaction.
            Me.trans = Me.SqlConnection1.BeginTransaction
            ' All three adapter commands are enlisted before UpdateData runs, whichever of them
            ' the changes need.
            Me.sdaNonOtiisGroupAccountSummary.InsertCommand.Transaction = Me.trans
            Me.sdaNonOtiisGroupAccountSummary.UpdateCommand.Transaction = Me.trans
            Me.sdaNonOtiisGroupAccountSummary.DeleteCommand.Transaction = Me.trans

            ' The existing rows for this site and period are deleted first, inside the same
            ' transaction, so the changes saved next replace them; if the update fails, the
            ' rollback restores the deleted rows too.
            RemoveNonOtiisGASData(PeriodCode, SiteID, Me.trans)
            Me.UpdateData(theChanges, Me.sdaNonOtiisGroupAccountSummary, Globals.ConcurrencyResolusion.LastOneWin, "")

            ' Commits only after both the delete and the update have succeeded.
            Me.trans.Commit()

        Catch ex As Exception
            Me.LogErr("Debtor data SAVING:" & vbCrLf & ex.ToString)
            ' Undoes the delete and any changes already applied before the exception is rethrown.
            RollBackTransaction(trans, ex, True)
            Throw ex
        Finally
            ' The field is cleared on every exit so a later call cannot pick up a finished
            ' transaction.
            trans = Nothing
            Me.SqlConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Removes all GAS Data for the passed in Peiod code for the given site ( associated with the Sql Trans object.)
    ''' </summary>
    ''' <param name="periodCode">PeriodCode</param>
    ''' <param name="siteID">SiteID</param>
    ''' <param name="Trans">SqlTrans object</param>
    Private Sub RemoveNonOtiisGASData(ByVal periodCode As String, ByVal siteID As String, ByVal Trans As SqlClient.SqlTransaction)

        ' Precondition: SqlConnection1 is open and Trans is the active transaction on it, since
        ' this command neither opens the connection nor commits; SaveNonOtiisGASData sets up both.
        Dim SqlDeleteCommand As New SqlCommand _
        ("DELETE FROM tblNonOtiisGroupAccountSummary WHERE PeriodCode=@PeriodCode AND SiteID=@SiteID", SqlConnection1)

        'Set attributes of SqlDeleteCommand
        SqlDeleteCommand.Transaction = Trans
        SqlDeleteCommand.CommandType = CommandType.Text

        'Set command parameters for SqlDeleteCommand
        SqlDeleteCommand.Parameters.Add(New SqlParameter("@PeriodCode", periodCode))
        SqlDeleteCommand.Parameters.Add(New SqlParameter("@siteID", siteID))

        ' Removes every row for the site and period; no matching rows is not an error.
        SqlDeleteCommand.ExecuteNonQuery()

    End Sub

    ''' <summary>
    ''' get Past Hotdesk Allocations for a given client
    ''' </summary>
    ''' <param name="ClientID"></param>
    ''' <param name="ContactNo"></param>
    ''' <returns></returns>
    Public Function GetPastHottdeskAllocations(ByVal ClientID As String, ByVal ContactNo As Integer) As DataSet

        Dim theDataset As New DataSet
        Try
            ' Same rule as GetPastExtensionAllocations applied to tblHottdeskAllocation: rows with
            ' h.Terminated = 1 for one contact of a client whose own Terminated flag is 0.
            Dim selectcmd As New SqlCommand("SELECT h.* FROM tblHottdeskAllocation h INNER JOIN tblContact cn on cn.ClientID = h.ClientID AND cn.ContactNo = h.ContactNo INNER JOIN tblClient c on c.ClientID = cn.ClientID WHERE cn.ClientID=@ClientID And cn.ContactNo =@ContactNo And c.Terminated=0 AND h.Terminated=1 ", SqlConnection1)
            selectcmd.Parameters.Add(New SqlClient.SqlParameter("@ClientID", ClientID))
            selectcmd.Parameters.Add(New SqlClient.SqlParameter("@ContactNo", ContactNo))
            Dim myda As New SqlClient.SqlDataAdapter(selectcmd)
            myda.Fill(theDataset, tblHottdeskAllocation)
            Return theDataset
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' get all past Hotdesk Allocations for a given site
    ''' </summary>
    ''' <param name="SiteID"></param>
    ''' <returns></returns>
    Public Function GetPastHottdeskAllocationsBySite(ByVal SiteID As String) As DataSet

        Dim theDataset As New DataSet
        Try
            ' Site-wide form: every terminated hotdesk allocation at SiteID whose client is still
            ' active, across all of that client's contacts.
            Dim selectcmd As New SqlCommand("SELECT h.* FROM tblHottdeskAllocation h INNER JOIN tblClient c on c.ClientID = h.ClientID WHERE h.SiteID=@SiteID And c.Terminated=0 AND h.Terminated=1 ", SqlConnection1)
            selectcmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Dim myda As New SqlClient.SqlDataAdapter(selectcmd)
            myda.Fill(theDataset, tblHottdeskAllocation)
            Return theDataset
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function

#Region "Vox Leases (VOXLease)"


#End Region

End Class
