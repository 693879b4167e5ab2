' Reads and saves tenancy proposals, site and team data, suites, security matrices and revenue
' figures, using a mix of typed table adapters and hand-built SqlCommand/SqlDataAdapter pairs.
' Typed adapters are created lazily and bound to MyConnection; most ad hoc queries run on
' SqlConnection1, and a few run on MyConnection. Most readers build a fresh DataSet, fill one or
' more named tables and return it, so callers own the result and nothing is cached between calls.
' Readers that fail write the exception text through LogErr and rethrow it;
' GetObretroTeamPhotoVersion instead logs and returns -1.
Option Explicit On 
Option Strict On

Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlTypes 
Imports Microsoft.VisualBasic
Imports ElmeZo.OTIISExceptionClass
Imports System.Security

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component


#Region "TAs - Add-H"
    ''' <summary>
    ''' Lazily creates the adapter on first access and caches it in the backing field, so every
    ''' later call shares one instance already bound to MyConnection. The three properties below
    ''' follow the same pattern.
    ''' </summary>
    Private ReadOnly Property staview_ProposedTenancyDefaultItemTableAdapter() As OTIISDBLib.ProposedTenancyDataSetTableAdapters.view_ProposedTenancyDefaultItemTableAdapter
        Get
            If _staview_ProposedTenancyDefaultItemTableAdapter Is Nothing Then
                _staview_ProposedTenancyDefaultItemTableAdapter = New OTIISDBLib.ProposedTenancyDataSetTableAdapters.view_ProposedTenancyDefaultItemTableAdapter()
                _staview_ProposedTenancyDefaultItemTableAdapter.Connection = MyConnection
            End If
            Return _staview_ProposedTenancyDefaultItemTableAdapter
        End Get
    End Property
    Private ReadOnly Property staview_ProspectOnlineProposalTableAdapter() As OTIISDBLib.ProposedTenancyDataSetTableAdapters.view_ProspectOnlineProposalTableAdapter
        Get
            If _staview_ProspectOnlineProposalTableAdapter Is Nothing Then
                _staview_ProspectOnlineProposalTableAdapter = New OTIISDBLib.ProposedTenancyDataSetTableAdapters.view_ProspectOnlineProposalTableAdapter()
                _staview_ProspectOnlineProposalTableAdapter.Connection = MyConnection
            End If
            Return _staview_ProspectOnlineProposalTableAdapter
        End Get
    End Property
    Private ReadOnly Property staProposedTenancyDefaultItemTableAdapter() As OTIISDBLib.ProposedTenancyDataSetTableAdapters.tblProposedTenancyDefaultItemTableAdapter
        Get
            If _staProposedTenancyDefaultItemTableAdapter Is Nothing Then
                _staProposedTenancyDefaultItemTableAdapter = New OTIISDBLib.ProposedTenancyDataSetTableAdapters.tblProposedTenancyDefaultItemTableAdapter()
                _staProposedTenancyDefaultItemTableAdapter.Connection = MyConnection
            End If
            Return _staProposedTenancyDefaultItemTableAdapter
        End Get
    End Property
    Private ReadOnly Property staview_ProposedTenancyTableAdapter() As OTIISDBLib.ProposedTenancyDataSetTableAdapters.view_ProposedTenancyTableAdapter
        Get
            If _staview_ProposedTenancyTableAdapter Is Nothing Then
                _staview_ProposedTenancyTableAdapter = New OTIISDBLib.ProposedTenancyDataSetTableAdapters.view_ProposedTenancyTableAdapter()
                _staview_ProposedTenancyTableAdapter.Connection = MyConnection
            End If
            Return _staview_ProposedTenancyTableAdapter
        End Get
    End Property

#End Region


#Region "PROCEDURES"

#Region "Account Proposal"

    ''' <summary>
    ''' Saves a proposal graph in one pass. The caller's changes are merged into a new typed dataset
    ''' with preserveChanges False, so the incoming row states and values replace the empty
    ''' dataset's. Before any Update, the invoice items, commercial references, suite allocations
    ''' and suites stored for each proposal are deleted in bulk. The parent tblProposedTenancy is
    ''' updated before its child tables. The Update calls accept each row they save, so the returned
    ''' dataset holds the state after saving. No transaction is opened here, so a failure partway
    ''' through leaves earlier steps committed.
    ''' </summary>
    Function SaveTenancyProposalData(ByVal theChanges As DataSet) As ProposedTenancyDataSet
        Dim theData As New ProposedTenancyDataSet
        theData.Merge(theChanges, False)
        'Delete all tenant item
        For Each TenancyRow As ProposedTenancyDataSet.tblProposedTenancyRow In theData.tblProposedTenancy.Rows
            ' A deleted row throws if its current values are read, so the proposal number comes
            ' from the Original version. For example, a deleted row whose key was 42 yields 42
            ' here. Added and modified rows use the Default version.
            Dim ProposalNo As Integer = CInt(TenancyRow(theData.tblProposedTenancy.TenancyProposalNoColumn, If(TenancyRow.RowState = DataRowState.Deleted, DataRowVersion.Original, DataRowVersion.Default)))
            ' These bulk deletes run directly against the database, row by row for each proposal,
            ' before the Update calls below. The four tables they clear end up holding only the
            ' rows that those Update calls write back from the incoming changes.
            staProposedTenancyInvoiceItemTableAdapter.DeleteAllProposedTenancyInvoiceItemByTenancyProposalNo(ProposalNo)
            staProposedTenancyCommercialReferenceTableAdapter.DeleteAllProposedTenancyCommercialReferenceByTenancyProposalNo(ProposalNo)
            staProposedTenancySuiteAllocationTableAdapter.DeleteAllProposedTenancySuiteAllocationByTenancyProposalNo(ProposalNo)
            staProposedTenancySuiteTableAdapter.DeleteAllProposedTenancySuiteByTenancyProposalNo(ProposalNo)
        Next
        ' Parent first, so newly inserted proposals exist before their deal, suite, invoice and
        ' other child rows are inserted.
        staProposedTenancyTableAdapter.Update(theData.tblProposedTenancy)
        staProposedTenancyBankDetailTableAdapter.Update(theData.tblProposedTenancyBankDetail)
        staProposedTenancyCommercialReferenceTableAdapter.Update(theData.tblProposedTenancyCommercialReference)
        staProposedTenancyDealTableAdapter.Update(theData.tblProposedTenancyDeal)
        staProposedTenancyGuarantorTableAdapter.Update(theData.tblProposedTenancyGuarantor)
        staProposedTenancyHOAddressTableAdapter.Update(theData.tblProposedTenancyHOAddress)
        staProposedTenancySuiteTableAdapter.Update(theData.tblProposedTenancySuite)
        staProposedTenancySuiteAllocationTableAdapter.Update(theData.tblProposedTenancySuiteAllocation)
        staProposedTenancyInvoiceTableAdapter.Update(theData.tblProposedTenancyInvoice)
        staProposedTenancyInvoiceItemTableAdapter.Update(theData.tblProposedTenancyInvoiceItem)
        Return theData
    End Function
    ''' <summary>
    ''' Fills ten tables of the typed dataset, each filtered by the same proposal number, and so
    ''' mirrors the tables that SaveTenancyProposalData writes. If the number is unknown, every
    ''' table comes back empty and no error is raised.
    ''' </summary>
    Function GetProposedTenancyData(ByVal TenancyProposalNo As Integer) As ProposedTenancyDataSet
        Dim theData As New ProposedTenancyDataSet
        staProposedTenancyTableAdapter.FillByTenancyProposalNo(theData.tblProposedTenancy, TenancyProposalNo)
        staProposedTenancyDealTableAdapter.FillByTenancyProposalNo(theData.tblProposedTenancyDeal, TenancyProposalNo)
        staProposedTenancyHOAddressTableAdapter.FillByTenancyProposalNo(theData.tblProposedTenancyHOAddress, TenancyProposalNo)
        staProposedTenancyGuarantorTableAdapter.FillByTenancyProposalNo(theData.tblProposedTenancyGuarantor, TenancyProposalNo)
        staProposedTenancySuiteTableAdapter.FillByTenancyProposalNo(theData.tblProposedTenancySuite, TenancyProposalNo)
        staProposedTenancySuiteAllocationTableAdapter.FillByTenancyProposalNo(theData.tblProposedTenancySuiteAllocation, TenancyProposalNo)
        staProposedTenancyInvoiceTableAdapter.FillByTenancyProposalNo(theData.tblProposedTenancyInvoice, TenancyProposalNo)
        staProposedTenancyInvoiceItemTableAdapter.FillByTenancyProposalNo(theData.tblProposedTenancyInvoiceItem, TenancyProposalNo)
        staProposedTenancyBankDetailTableAdapter.FillByTenancyProposalNo(theData.tblProposedTenancyBankDetail, TenancyProposalNo)
        staProposedTenancyCommercialReferenceTableAdapter.FillByTenancyProposalNo(theData.tblProposedTenancyCommercialReference, TenancyProposalNo)
        Return theData
    End Function
    ''' <summary>
    ''' Fills only view_ProposedTenancy, filtered by site and by the date range passed to
    ''' FillBySiteAndDate. The other proposal tables stay empty.
    ''' </summary>
    Function GetProposedTenancyDataBySite(ByVal SiteID As String, ByVal DateFrom As DateTime, ByVal DateTo As DateTime) As ProposedTenancyDataSet
        Dim theData As New ProposedTenancyDataSet
        staview_ProposedTenancyTableAdapter.FillBySiteAndDate(theData.view_ProposedTenancy, SiteID, DateFrom, DateTo)
        Return theData
    End Function
    Function GetProposedTenancyDataByProspect(ByVal ProspectID As Integer) As ProposedTenancyDataSet
        Dim theData As New ProposedTenancyDataSet
        staview_ProposedTenancyTableAdapter.FillByProspectID(theData.view_ProposedTenancy, ProspectID)
        Return theData
    End Function
    ''' <summary>
    ''' The overload without a site fills both the default-item view and the underlying
    ''' tblProposedTenancyDefaultItem table. The overload that takes a site fills only the filtered
    ''' view.
    ''' </summary>
    Function GetDefaultTenancyProposalItems() As ProposedTenancyDataSet
        Dim theData As New ProposedTenancyDataSet
        staview_ProposedTenancyDefaultItemTableAdapter.Fill(theData.view_ProposedTenancyDefaultItem)
        staProposedTenancyDefaultItemTableAdapter.Fill(theData.tblProposedTenancyDefaultItem)
        Return theData
    End Function
    Function GetDefaultTenancyProposalItems(ByVal SiteID As String) As ProposedTenancyDataSet
        Dim theData As New ProposedTenancyDataSet
        staview_ProposedTenancyDefaultItemTableAdapter.FillBySiteID(theData.view_ProposedTenancyDefaultItem, SiteID)
        Return theData
    End Function

    ''' <summary>
    ''' Returns the typed dataset through the DataSet type, with only view_ProspectOnlineProposal
    ''' filled for the prospect.
    ''' </summary>
    Function GetOnlineProposals(ByVal ProspectID As Integer) As DataSet
        Dim theData As New ProposedTenancyDataSet
        staview_ProspectOnlineProposalTableAdapter.FillByProspectID(theData.view_ProspectOnlineProposal, ProspectID)
        Return theData
    End Function
#End Region

#Region "Birthday"

    ''' <summary>
    ''' Returns only the client's recurring allocations whose Terminated flag is 1, in a table named
    ''' by the tblRecurringAllocation value.
    ''' </summary>
    Public Function GetPastRecurringAllocations(ByVal ClientID As String) As DataSet
        Dim Ds As DataSet
        Ds = New DataSet()
        Try
            Dim cmd As System.Data.SqlClient.SqlCommand            
            cmd = New System.Data.SqlClient.SqlCommand("SELECT * FROM tblRecurringAllocation WHERE ClientID=@ClientID AND Terminated=1", SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@ClientID", ClientID))
            Dim da As New System.Data.SqlClient.SqlDataAdapter(cmd)

            ' Fill opens SqlConnection1 if it is closed and closes it again afterwards, so no
            ' explicit Open is needed.
            da.Fill(Ds, tblRecurringAllocation)
            Return Ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

#End Region
       
#Region "CRM-H"
    ''' <summary>
    ''' Loads every row of tblReportSecurityMatrix, with no filter, over MyConnection.
    ''' </summary>
    Function GetAllReportSecurityMatrix() As DataSet
        Dim Ds As DataSet
        Ds = New DataSet()
        Try
            Dim cmd As SqlClient.SqlCommand
            cmd = New SqlClient.SqlCommand("SELECT * FROM tblReportSecurityMatrix ", MyConnection)
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(Ds, tblReportSecurityMatrix)
            Return Ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function
#End Region

#Region "Resource"
    ''' <summary>
    ''' Reuses one adapter for three queries, swapping its SelectCommand each time. Each Fill adds
    ''' its own named table, giving one DataSet with resources, weekly rules and holiday rules for
    ''' the site.
    ''' </summary>
    Public Function GetResourceData(ByVal SiteID As String) As DataSet
        Dim Ds As New DataSet()
        Try
            Dim da As New SqlClient.SqlDataAdapter(New SqlClient.SqlCommand("SELECT * FROM tblResource WHERE SiteID=@SiteID", SqlConnection1))
            da.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            da.Fill(Ds, tblResource)
            da.SelectCommand = New SqlClient.SqlCommand("SELECT * FROM tblBookingWeeklyRule WHERE SiteID=@SiteID", SqlConnection1)
            da.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            da.Fill(Ds, tblBookingWeeklyRule)
            ' Only holiday rules whose CloseYear is the current year or later are loaded. If the
            ' current year is Y, a rule with CloseYear Y-1 is skipped and one with Y is kept.
            da.SelectCommand = New SqlClient.SqlCommand("SELECT * FROM tblBookingHolidayRule WHERE SiteID=@SiteID AND CloseYear >= @Year", SqlConnection1)
            da.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            da.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@Year", Now.Year))
            da.Fill(Ds, tblBookingHolidayRule)
            Return Ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function
#End Region

#Region "Security matrix"
    ''' <summary>
    ''' Fills three matrix tables in sequence, each in its own Try. A failure is logged and
    ''' rethrown, which ends the method, so a later table is never attempted and the partly filled
    ''' dataset is not returned.
    ''' </summary>
    Function GetAllSecurityMatrix() As DataSet
        Dim Ds As New DataSet
        Try
            Dim cmd As SqlClient.SqlCommand
            cmd = New SqlClient.SqlCommand("SELECT * FROM tblSecurityMatrix1", MyConnection)
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(Ds, tblSecurityMatrix1)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
        Try
            Dim cmd As SqlClient.SqlCommand
            cmd = New SqlClient.SqlCommand("SELECT * FROM tblSecurityMatrix2", MyConnection)
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(Ds, tblSecurityMatrix2)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
        Try
            Dim cmd As SqlClient.SqlCommand
            cmd = New SqlClient.SqlCommand("SELECT * FROM tblSecurityMatrix3", MyConnection)
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(Ds, tblSecurityMatrix3)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try


        Return Ds
    End Function
#End Region

#Region "Team"

    ''' <summary>
    ''' Inserts, replaces or removes a user's photo through the shared sdaObretroTeamPhoto adapter,
    ''' whose SelectCommand is replaced here on every call. Passing Nothing for the image deletes
    ''' the first stored row, if one exists. Any other value inserts a new row or overwrites the
    ''' first row found. The Finally block closes SqlConnection1 whether or not the save succeeded.
    ''' </summary>
    Public Sub SaveObretroTeamPhoto(ByVal Username As String, ByVal ImageInByte() As Byte)        
        Dim tsObretroTeamPhoto As New ObretroTeamPhotoDataSet
        Try
            Dim objObretroTeamPhotoParam As New SqlClient.SqlParameter("@Username", Username)
            Dim objObretroTeamPhotoCommand As New SqlClient.SqlCommand("SELECT * FROM tblObretroTeamPhoto where Username=@Username")
            objObretroTeamPhotoCommand.Parameters.Add(objObretroTeamPhotoParam)
            objObretroTeamPhotoCommand.Connection = SqlConnection1

            sdaObretroTeamPhoto.SelectCommand = objObretroTeamPhotoCommand
            sdaObretroTeamPhoto.Fill(tsObretroTeamPhoto, tblObretroTeamPhoto)
            Dim ObretroTeamPhotoRow As ObretroTeamPhotoDataSet.tblObretroTeamPhotoRow
            If (ImageInByte Is Nothing) Then
                ' With no image and no stored row, nothing is changed and the Update below has
                ' nothing to write.
                If (tsObretroTeamPhoto.tblObretroTeamPhoto.Rows.Count <> 0) Then
                    ObretroTeamPhotoRow = CType(tsObretroTeamPhoto.tblObretroTeamPhoto.Rows(0), ObretroTeamPhotoDataSet.tblObretroTeamPhotoRow)
                    ObretroTeamPhotoRow.Delete()
                End If
            Else
                If (tsObretroTeamPhoto.tblObretroTeamPhoto.Rows.Count = 0) Then
                    ObretroTeamPhotoRow = tsObretroTeamPhoto.tblObretroTeamPhoto.NewtblObretroTeamPhotoRow()
                    ObretroTeamPhotoRow.Username = Username
                    ObretroTeamPhotoRow.TeamPhoto = ImageInByte
                    ' Version starts at 1 and goes up by one on each replacement, so callers can
                    ' compare it with GetObretroTeamPhotoVersion to spot a changed photo.
                    ObretroTeamPhotoRow.Version = 1
                    tsObretroTeamPhoto.tblObretroTeamPhoto.Rows.Add(ObretroTeamPhotoRow)
                Else
                    ' Only the first row matched for the user is updated; the query does not limit
                    ' how many rows it returns.
                    ObretroTeamPhotoRow = CType(tsObretroTeamPhoto.tblObretroTeamPhoto.Rows(0), ObretroTeamPhotoDataSet.tblObretroTeamPhotoRow)
                    ObretroTeamPhotoRow.TeamPhoto = ImageInByte
                    ObretroTeamPhotoRow.Version = ObretroTeamPhotoRow.Version + 1
                End If
            End If
            ' Update writes the insert, change or delete made above through the adapter's
            ' configured commands.
            sdaObretroTeamPhoto.Update(tsObretroTeamPhoto)
        Catch ex As Exception
            Globals.LogErr(ex.ToString)            
            ' A bare Throw is used here, which rethrows the caught exception with its stack trace
            ' intact.
            Throw           
        Finally
            Me.SqlConnection1.Close()            
        End Try

    End Sub
    ''' <summary>
    ''' The local adapter has the same name as the shared field, so this read does not change the
    ''' field's SelectCommand that SaveObretroTeamPhoto depends on.
    ''' </summary>
    Public Function GetObretroTeamPhoto(ByVal Username As String) As DataSet
        Dim tsObretroTeamPhoto As New ObretroTeamPhotoDataSet
        Dim sdaObretroTeamPhoto As New SqlClient.SqlDataAdapter

        Dim objObretroTeamPhotoParam As New SqlClient.SqlParameter("@Username", Username)
        Dim objObretroTeamPhotoCommand As New SqlClient.SqlCommand("Select * from tblObretroTeamPhoto where @Username = Username", SqlConnection1)
        objObretroTeamPhotoCommand.Parameters.Add(objObretroTeamPhotoParam)
        sdaObretroTeamPhoto.SelectCommand = objObretroTeamPhotoCommand
        sdaObretroTeamPhoto.Fill(tsObretroTeamPhoto, tblObretroTeamPhoto)
        Return tsObretroTeamPhoto
    End Function
    ''' <summary>
    ''' Returns the photos of every user who has a team row for the site, in one table.
    ''' </summary>
    Public Function GetObretroTeamPhotoBySite(ByVal SiteID As String) As DataSet
        Dim tsObretroTeamPhoto As New ObretroTeamPhotoDataSet
        Dim sdaObretroTeamPhoto As New SqlClient.SqlDataAdapter

        Dim objObretroTeamPhotoParam As New SqlClient.SqlParameter("@SiteID", SiteID)
        ' Photos are picked through tblObretroTeam membership. A user with a photo but no team
        ' row for the site is not returned.
        Dim objObretroTeamPhotoCommand As New SqlClient.SqlCommand("Select * from tblObretroTeamPhoto where username in (select Username from tblObretroTeam where SiteID=@SiteID)", SqlConnection1)
        objObretroTeamPhotoCommand.Parameters.Add(objObretroTeamPhotoParam)
        sdaObretroTeamPhoto.SelectCommand = objObretroTeamPhotoCommand
        sdaObretroTeamPhoto.Fill(tsObretroTeamPhoto, tblObretroTeamPhoto)
        Return tsObretroTeamPhoto
    End Function
    ''' <summary>
    ''' Returns the stored Version for the user. When no row exists, ExecuteScalar yields Nothing,
    ''' which CType turns into 0. Any exception, including a null Version that cannot convert, is
    ''' logged and gives -1, so callers can tell no photo (0) apart from a failed read (-1).
    ''' </summary>
    Public Function GetObretroTeamPhotoVersion(ByVal Username As String) As Integer
        ' Records whether this method opened the connection, so Finally closes it only in that
        ' case. A caller that already had SqlConnection1 open keeps it open.
        Dim openedHere As Boolean = False
        Try

            Dim tsObretroTeamPhotoVersion As New ObretroTeamPhotoDataSet            
            Dim sdaObretroTeamPhotoVersion As New SqlClient.SqlDataAdapter

            Dim objObretroTeamPhotoParam As New SqlClient.SqlParameter("@Username", Username)
            Dim objObretroTeamPhotoCommand As New SqlClient.SqlCommand("Select Version from tblObretroTeamPhoto where Username = @Username", SqlConnection1)
            objObretroTeamPhotoCommand.Parameters.Add(objObretroTeamPhotoParam)
            sdaObretroTeamPhotoVersion.SelectCommand = objObretroTeamPhotoCommand
            ' ExecuteScalar does not open the connection itself, unlike Fill, so it is opened here
            ' when not already open, and then closed in Finally.
            If objObretroTeamPhotoCommand.Connection.State <> ConnectionState.Open Then
                objObretroTeamPhotoCommand.Connection.Open()
                openedHere = True
            End If
            Dim version As Integer = CType(objObretroTeamPhotoCommand.ExecuteScalar, Integer)
            Return version

        Catch objexp As Exception

            LogErr(objexp.ToString)
            Return -1

        Finally
            If openedHere AndAlso SqlConnection1.State <> ConnectionState.Closed Then
                SqlConnection1.Close()
            End If
        End Try


    End Function
    ''' <summary>
    ''' Reads the messages stored for one user into an untyped DataSet, under the table name held in
    ''' tblObretroTeamMessage.
    ''' </summary>
    Public Function GetObretroTeamMessage(ByVal Username As String) As DataSet
        Dim tsObretroTeamMessage As New DataSet
        Dim sdaObretroTeamMessage As New SqlClient.SqlDataAdapter

        Dim objObretroTeamMessageParam As New SqlClient.SqlParameter("@Username", Username)
        Dim objObretroTeamMessageCommand As New SqlClient.SqlCommand("Select sm.* from tblObretroTeamMessage sm where sm.Username=@Username", SqlConnection1)
        objObretroTeamMessageCommand.Parameters.Add(objObretroTeamMessageParam)
        sdaObretroTeamMessage.SelectCommand = objObretroTeamMessageCommand
        sdaObretroTeamMessage.Fill(tsObretroTeamMessage, tblObretroTeamMessage)
        Return tsObretroTeamMessage
    End Function
    ''' <summary>
    ''' Gathers the messages of every team member at the site. A user listed more than once in
    ''' tblObretroTeam for the site would have their messages repeated by the join.
    ''' </summary>
    Public Function GetAllObretroTeamMessage(ByVal SiteID As String) As DataSet
        Dim tsObretroTeamMessage As New DataSet
        Dim sdaObretroTeamMessage As New SqlClient.SqlDataAdapter

        Dim objObretroTeamMessageParam As New SqlClient.SqlParameter("@SiteID", SiteID)
        ' The inner join returns messages only for users listed in tblObretroTeam for the site.
        Dim objObretroTeamMessageCommand As New SqlClient.SqlCommand("Select sm.* from tblObretroTeam st  INNER JOIN tblObretroTeamMessage sm on sm.Username = st.Username where st.SiteID=@SiteID", SqlConnection1)
        objObretroTeamMessageCommand.Parameters.Add(objObretroTeamMessageParam)
        sdaObretroTeamMessage.SelectCommand = objObretroTeamMessageCommand
        sdaObretroTeamMessage.Fill(tsObretroTeamMessage, tblObretroTeamMessage)
        Return tsObretroTeamMessage
    End Function

#End Region

#Region "Site Content"
    ''' <summary>
    ''' Relies on the shared sdaSiteContent adapter's existing SelectCommand, which is not set in
    ''' this method. Every row it returns goes into the tblSiteContent table.
    ''' </summary>
    Public Function GetAllSiteContents() As DataSet
        Dim Ds As DataSet
        Ds = New DataSet()
        Try
            sdaSiteContent.Fill(Ds, tblSiteContent)
            Return Ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Returns the site content rows for one site. This can be several rows, for example one per
    ''' language code, since UpdateSiteContent keys on site and language.
    ''' </summary>
    Public Function GetSiteContent(ByVal SiteID As String) As DataSet
        Dim Ds As DataSet
        Ds = New DataSet()
        Try
            Dim da As New SqlClient.SqlDataAdapter(New SqlClient.SqlCommand("SELECT sc.* FROM tblSiteContent sc WHERE sc.SiteID=@SiteID", SqlConnection1))
            da.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            da.Fill(Ds, tblSiteContent)
            Return Ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Calls the upsert stored procedure with site, name and language code. ExecuteNonQuery, unlike
    ''' Fill, needs an open connection, so it is opened here if needed.
    ''' </summary>
    Public Sub UpdateSiteContent(ByVal SiteID As String, ByVal LanguageCode As Integer, ByVal SiteName As String)
        Dim cmd As SqlClient.SqlCommand
        cmd = New SqlClient.SqlCommand(stp_UpsertSiteContent, SqlConnection1)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@SiteName", SiteName))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@LanguageCode", LanguageCode))

        Try
            If cmd.Connection.State <> ConnectionState.Open Then cmd.Connection.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Runs the stored procedure with the extension number and location code. The connection is
    ''' opened first because ExecuteNonQuery does not open it itself.
    ''' </summary>
    Public Sub RemoveExtensionFromOnlinePool(ByVal ExtensionNo As String, ByVal LocationCode As String)
        Try
            Dim cmd As New SqlClient.SqlCommand(stp_RemoveExtensionFromOnlinePool, SqlConnection1)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add(New SqlClient.SqlParameter("@ExtensionNo", ExtensionNo))
            cmd.Parameters.Add(New SqlClient.SqlParameter("@LocationCode", LocationCode))

            If cmd.Connection.State <> ConnectionState.Open Then cmd.Connection.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

#End Region

#Region "Emails"
    ''' <summary>
    ''' Returns every email row configured for the site, with no further filter.
    ''' </summary>
    Public Function GetSiteEmailList(ByVal SiteID As String) As DataSet
        Dim Ds As DataSet
        Ds = New DataSet()
        Try
            Dim da As New SqlClient.SqlDataAdapter(New SqlClient.SqlCommand("SELECT se.* FROM tblSiteEmail se WHERE se.SiteID=@SiteID", SqlConnection1))
            da.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            da.Fill(Ds, tblSiteEmail)
            Return Ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function

#End Region

#Region "SiteSetUpFee"
    ''' <summary>
    ''' The overload without a site returns set-up fee rows for all sites; the overload below limits
    ''' them to one site.
    ''' </summary>
    Public Function GetSiteSetUpFeeItems() As DataSet
        Dim Ds As DataSet
        Ds = New DataSet()
        Try
            Dim da As New SqlClient.SqlDataAdapter(New SqlClient.SqlCommand("SELECT se.* FROM tblSiteSetUpFee se ", SqlConnection1))
            
            da.Fill(Ds, tblSiteSetUpFee)
            Return Ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function

    Public Function GetSiteSetUpFeeItems(ByVal SiteID As String) As DataSet
        Dim Ds As DataSet
        Ds = New DataSet()
        Try
            Dim da As New SqlClient.SqlDataAdapter(New SqlClient.SqlCommand("SELECT * FROM tblSiteSetUpFee WHERE SiteID=@SiteID ", SqlConnection1))
            da.SelectCommand.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            da.Fill(Ds, tblSiteSetUpFee)
            Return Ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function

#End Region


#Region "StandardDescription"
    ''' <summary>
    ''' Like GetAllSiteContents, uses a shared adapter, sdaStandardDescription, whose command is
    ''' configured elsewhere in the class, and fills its rows into the tblStandardDescription table.
    ''' </summary>
    Public Function GetStandardDescriptionData() As DataSet
        Dim Ds As DataSet
        Ds = New DataSet()
        Try
            sdaStandardDescription.Fill(Ds, tblStandardDescription)
            Return Ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function
#End Region


#Region "Suite"
    ''' <summary>
    ''' Returns True when tblSuite has the site's suite and that suite either has a lease with no
    ''' EndDate and Terminated 0, or appears in tblActiveSuite. The named parameters are added once
    ''' and used in both subqueries and the outer filter. For example, a suite that has only a
    ''' terminated lease and no tblActiveSuite row returns False.
    ''' </summary>
    Function IsSuiteOnLease(ByVal SiteID As String, ByVal SuiteNo As Integer) As Boolean
        Dim ds As New DataSet
        Dim da As SqlDataAdapter
        Dim cmd As SqlCommand
        Try
            cmd = New SqlCommand("Select * from tblSuite WHERE (SuiteNo in (SELECT SuiteNo FROM tblLease WHERE SiteID=@SiteID AND SuiteNo=@SuiteNo AND EndDate is NULL AND Terminated=0)Or SuiteNo in (SELECT SuiteNo FROM tblActiveSuite WHERE SiteID=@SiteID AND SuiteNo=@SuiteNo))AND SiteID=@SiteID", MyConnection)
            da = New SqlClient.SqlDataAdapter(cmd)
            ' The adapter holds a reference to cmd, so parameters added after the adapter is built
            ' are still sent when Fill runs.
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            cmd.Parameters.Add(New SqlParameter("@SuiteNo", SuiteNo))
            da.Fill(ds, tblSuite)
            Return ds.Tables(0).Rows.Count > 0
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function
    Function GetAllSuites(ByVal SiteID As String) As DataSet
        Dim Ds As DataSet
        Ds = New DataSet()
        Dim da As SqlDataAdapter
        Dim cmd As SqlCommand
        Try
            cmd = New SqlCommand(SQL_READSUITE_BY_SITE, SqlConnection1)
            da = New SqlClient.SqlDataAdapter(cmd)
            cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            da.Fill(Ds, tblSuite)
            Return Ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function
    Function GetAllSuiteViewDataByCity(ByVal CityCode As String, ByVal DateFrom As DateTime, ByVal DateTo As DateTime) As DataSet
        Dim da As SqlDataAdapter
        Dim ds As New DataSet
        Dim cmd As New SqlCommand(sp_GetSuiteStatusByCity, SqlConnection1)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add(New SqlParameter("@CityCode", CityCode))
        da = New SqlClient.SqlDataAdapter(cmd)
        da.Fill(ds)
        ds.Tables(0).TableName = "tblActiveSuiteView"
        Return ds
    End Function
    Function GetAllSuiteViewDataByLocation(ByVal LocationCode As String, ByVal DateFrom As DateTime, ByVal DateTo As DateTime) As DataSet
        Dim da As SqlDataAdapter
        Dim ds As New DataSet
        Dim cmd As New SqlCommand(sp_GetSuiteStatusByLocation, SqlConnection1)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add(New SqlParameter("@LocationCode", LocationCode))
        da = New SqlClient.SqlDataAdapter(cmd)
        da.Fill(ds)
        ds.Tables(0).TableName = "tblActiveSuiteView"
        Return ds
    End Function
#End Region

#Region "Revenue"
    ''' <summary>
    ''' The adapter and command are built outside the Try, so only failures during Fill are logged.
    ''' The result table takes the procedure's name as its table name.
    ''' </summary>
    Function GetVirtualOfficeRevenueSummary(ByVal CountryCode As String, ByVal PeriodCode As String) As DataSet
        Dim da As SqlDataAdapter
        Dim ds As New DataSet
        Dim cmd As New SqlCommand(stp_RevenueVOSale_CP, MyConnection)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add(New SqlParameter("@CountryCode", CountryCode))
        cmd.Parameters.Add(New SqlParameter("@PeriodCode", PeriodCode))
        da = New SqlDataAdapter(cmd)
        Try
            da.Fill(ds, stp_RevenueVOSale_CP)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function


#End Region

#Region "VO"
    ''' <summary>
    ''' Joins each allocation to tblItemMaster to add the item code and name. No date condition is
    ''' applied, so every allocation row for the client is returned together with its StartDate and
    ''' EndDate.
    ''' </summary>
    Function GetCurrentVirtualOfficeAllocations(ByVal ClientID As String) As DataSet
        Dim Ds As DataSet
        Ds = New DataSet()
        Try
            Dim cmd As System.Data.SqlClient.SqlCommand
            cmd = New System.Data.SqlClient.SqlCommand("SELECT v.ClientID, ClientCode, SiteID, i.ItemCode, i.ItemName, StartDate, EndDate FROM tblVirtualOfficeAllocation v INNER join tblItemMaster i on i.ItemID = v.ItemID WHERE ClientID=@ClientID", SqlConnection1)
            cmd.Parameters.Add(New SqlParameter("@ClientID", ClientID))
            Dim da As New System.Data.SqlClient.SqlDataAdapter(cmd)
            da.Fill(Ds, tblVirtualOfficeAllocation)
            Return Ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

#End Region




#End Region

End Class
