Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlDbType
Imports System.Security.Cryptography
Imports ElmeZo

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region "Local Variable"
#End Region

#Region "SP, Table & Views Property"
    Private Const sp_UpdatePassword As String = "sp_UpdatePassword"
    Friend Const tblActiveVLAN As String = "tblActiveVLAN"
    Friend Const tblClientOnTravel As String = "tblClientOnTravel"
    Friend Const tblPasswordDictionary As String = "tblPasswordDictionary"
    Friend Const tblObretroCredential As String = "tblObretroCredential"
    Friend Const tblSubClient As String = "tblSubClient"
    Friend Const tblTaskTimerOffSet As String = "tblTaskTimerOffSet"
    Friend Const tblUser As String = "tblUser"
    Friend Const tblUserOnSite As String = "tblUserOnSite"
    Friend Const tblVirtualOfficeProduct As String = "tblVirtualOfficeProduct"
    Friend Const tblVirtualOfficePackage As String = "tblVirtualOfficePackage"
    Friend Const tblVirtualOfficePackagedItem As String = "tblVirtualOfficePackagedItem"
    Friend Const tblVirtualOfficePromotion As String = "tblVirtualOfficePromotion"
    Friend Const tblVirtualPrimarySite As String = "tblVirtualPrimarySite"
    Friend Const tblVLAN As String = "tblVLAN"
    Friend Const tblWallPort As String = "tblWallPort"
    Private Const view_WebEnquiry As String = "view_WebEnquiry"
    Private Const view_WebEnquiryMyLocation As String = "view_WebEnquiryMyLocation"
    Private Const view_WebEnquiryMyProduct As String = "view_WebEnquiryMyProduct"
#End Region

#Region "Colum"
    Friend Const colLocationCode As String = "LocationCode"
#End Region

#Region "Virtual Office"


    ''' <summary>
    ''' Returns only the allocations of one client that have ended (Terminated=1), so current
    ''' allocations are left out and a client with no ended allocations gets zero rows.
    ''' </summary>
    Public Function GetPastVirtualOfficeAllocations(ByVal ClientID As String) As DataSet


        Dim ds As New DataSet

        Try
            Dim sdaVirtualOfficeAllocation As SqlDataAdapter

            Dim sqlcmd As New SqlCommand("SELECT v.* FROM tblVirtualOfficeAllocation v WHERE ClientID=@ClientID AND Terminated=1", Me.SqlConnection1)
            sqlcmd.Parameters.Add(New SqlParameter("@ClientID", ClientID))
            sdaVirtualOfficeAllocation = New SqlDataAdapter(sqlcmd)
            ' Fill opens SqlConnection1 if it is closed and closes it again when done, so no
            ' explicit Open or Close is needed around it.
            sdaVirtualOfficeAllocation.Fill(ds, tblVirtualOfficeAllocation)
            Return ds
        Catch ex As Exception
            ' The full error text is logged and the exception is passed on to the caller. Most
            ' public methods here follow this same log-then-rethrow pattern.
            LogErr(ex.ToString)
            Throw ex
        Finally

        End Try

    End Function

    ''' <summary>
    ''' Returns ended allocations at one site, but only for clients that are still active
    ''' (c.Terminated=0). The inner join also drops any allocation whose ClientID has no tblClient
    ''' row.
    ''' </summary>
    Public Function GetPastVirtualOfficeAllocationsBySite(ByVal SiteID As String) As DataSet

        Dim ds As New DataSet
        Try
            Dim sdaVirtualOfficeAllocation As SqlDataAdapter

            Dim sqlcmd As New SqlCommand("SELECT v.* FROM tblVirtualOfficeAllocation v INNER JOIN tblClient c on c.ClientID = v.ClientID WHERE v.SiteID=@SiteID AND c.Terminated =0 AND v.Terminated=1", Me.SqlConnection1)
            sqlcmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            sdaVirtualOfficeAllocation = New SqlDataAdapter(sqlcmd)
            sdaVirtualOfficeAllocation.Fill(ds, tblVirtualOfficeAllocation)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally

        End Try

    End Function


    ''' <summary>
    ''' Fills from the class-level adapter sdaVirtualOfficeProduct. This method adds no parameter or
    ''' filter of its own.
    ''' </summary>
    Public Function GetAllVirtualOfficeProducts() As DataSet
        Dim ds As New DataSet
        Try
            sdaVirtualOfficeProduct.Fill(ds, tblVirtualOfficeProduct)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Packages are filled first and packaged items second, into one DataSet. Callers can then
    ''' match each item to its package from a single result. Both adapters are shared class fields.
    ''' </summary>
    Public Function GetAllVirtualOfficePackageItems() As DataSet
        Dim ds As New DataSet
        Try
            sdaVirtualOfficePackage.Fill(ds, tblVirtualOfficePackage)
            sdaVirtualOfficePackagedItem.Fill(ds, tblVirtualOfficePackagedItem)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function


    ''' <summary>
    ''' Same pattern as the product list, using the shared promotion adapter.
    ''' </summary>
    Public Function GetAllVirtualOfficePromotions() As DataSet
        Dim ds As New DataSet
        Try
            sdaVirtualOfficePromotion.Fill(ds, tblVirtualOfficePromotion)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Backing field for a lazily created typed table adapter. It stays Nothing until the property
    ''' below is first read.
    ''' </summary>
    Private _stdVirtualPackageCountFactor As OTIISDBLib.VirtualPackageCountDataSetTableAdapters.view_PreviousVirtualPackageCountFactorTableAdapter
    Private ReadOnly Property stdVirtualPackageCountFactor() As VirtualPackageCountDataSetTableAdapters.view_PreviousVirtualPackageCountFactorTableAdapter
        Get
            ' The first read builds the adapter and binds it to MyConnection. Every later read
            ' returns that same instance, so all calls share one adapter.
            If _stdVirtualPackageCountFactor Is Nothing Then
                _stdVirtualPackageCountFactor = New OTIISDBLib.VirtualPackageCountDataSetTableAdapters.view_PreviousVirtualPackageCountFactorTableAdapter
                _stdVirtualPackageCountFactor.Connection = Me.MyConnection
            End If
            Return _stdVirtualPackageCountFactor
        End Get

    End Property

    ''' <summary>
    ''' Returns the typed VirtualPackageCountDataSet, with its
    ''' view_PreviousVirtualPackageCountFactor table filled for one site through the adapter's
    ''' FillBySiteID query.
    ''' </summary>
    Public Function GetVirtualPackageCountFactor(ByVal SiteID As String) As DataSet
        Dim ds As New VirtualPackageCountDataSet
        Try
            stdVirtualPackageCountFactor.FillBySiteID(ds.view_PreviousVirtualPackageCountFactor, SiteID)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Loads every row of view_VirtualPackageCountDetails from the month of fromDate onward. The
    ''' day part of fromDate has no effect.
    ''' </summary>
    Public Function GetVirtualPackageCountDetails(ByVal fromDate As Date) As DataSet
        Dim ds As New DataSet
        Try
            ' PeriodCode is compared as a year-and-month number. A fromDate on the 20th of month 3
            ' yields the six digits yyyy03, so that whole month and every later one pass. The text
            ' comes from a formatted Date, so it holds only digits.
            Dim WhereClause As String = " WHERE PeriodCode>=" & fromDate.ToString("yyyyMM")
            Dim sqlcmd As New SqlCommand("SELECT * FROM view_VirtualPackageCountDetails" & WhereClause, Me.SqlConnection1)

            Dim sda As New SqlDataAdapter(sqlcmd)
            sda.Fill(ds)
            ' Fill without a table name creates a table called "Table". Renaming it gives callers
            ' a stable name to look up.
            ds.Tables(0).TableName = "view_VirtualPackageCountDetails"
            ds.AcceptChanges()

            Return ds

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' The command and adapter are built before the Try, so only the Fill is covered by the logging
    ''' catch.
    ''' </summary>
    Public Function GetPrimaryVirtualSite(ByVal LocationCode As String) As DataSet
        Dim ds As New DataSet
        ' Matches tblVirtualPrimarySite rows whose LocationCode equals the given code. The
        ' reversed order of the comparison does not change the result.
        Dim sqlcmd As New SqlCommand("SELECT * FROM tblVirtualPrimarySite WHERE @LocationCode=LocationCode", Me.SqlConnection1)
        Dim pLocationCode As New SqlParameter("@LocationCode", LocationCode)
        sqlcmd.Parameters.Add(pLocationCode)
        Dim sda As New SqlDataAdapter(sqlcmd)
        Try

            sda.Fill(ds, tblVirtualPrimarySite)
            ds.AcceptChanges()

            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try


    End Function

#End Region

#Region "Task Timer Management"

    ''' <summary>
    ''' Returns the timer offsets of one country only, matched on CountryCode.
    ''' </summary>
    Public Function GetAllTaskTimerOffset(ByVal CountryCode As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim sqlcmd As New SqlCommand("SELECT * FROM tblTaskTimerOffSet WHERE CountryCode=@CountryCode", Me.SqlConnection1)
            sqlcmd.Parameters.Add(New SqlParameter("@CountryCode", CountryCode))
            Dim sdaTaskTimerOffSet As New SqlDataAdapter(sqlcmd)
            sdaTaskTimerOffSet.Fill(ds, tblTaskTimerOffSet)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally

        End Try

    End Function

#End Region

#Region "Travelling Transaction"

    Public Function GetTravellingTransactions(ByVal SiteID As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim sqlpSiteID As New SqlParameter("@SiteID", SiteID)
            ' Each command gets its own @SiteID parameter object. A SqlParameter that already
            ' belongs to one command's collection cannot be added to another.
            Dim sqlcmd As New SqlCommand(GetClientTravelFilter(), Me.SqlConnection1)
            sqlcmd.Parameters.Add(sqlpSiteID)
            Dim sdaClient As New SqlDataAdapter(sqlcmd)
            sdaClient.Fill(ds, tblClient)

            ' A transaction counts as travelling only when it is recorded under a different home
            ' site. A transaction whose home and travelling site are both this site is excluded.
            sqlcmd = New SqlCommand("SELECT * FROM tblCurrentTransaction WHERE (TravellingSiteID) = @SiteID AND SiteID <> TravellingSiteID", Me.SqlConnection1)
            sqlcmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim sdaCurrentTrans As New SqlDataAdapter(sqlcmd)
            sdaCurrentTrans.Fill(ds, tblCurrentTransaction)

            sqlcmd = New SqlCommand(GetSubClientTravelFilter(), Me.SqlConnection1)
            sqlcmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim sdaSubClient As New SqlDataAdapter(sqlcmd)
            sdaSubClient.Fill(ds, tblSubClient)

            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally

        End Try

    End Function

    Private Function GetClientTravelFilter() As String
        Return "SELECT c.* FROM tblClient c INNER JOIN tblClientOnTravel ct ON ct.ClientID = c.ClientID And c.DefaultSite<> @SiteID And ct.SiteID=@SiteID " & _
               "UNION SELECT c.* FROM tblClient c INNER JOIN tblCurrentTransaction t on c.ClientID = t.ClientID And t.TravellingSiteID=@SiteID And t.SiteID <> t.TravellingSiteID"
    End Function

    ''' <summary>
    ''' Uses the same two sets as GetClientTravelFilter, reached through each sub-client's parent
    ''' client. This keeps the sub-client table in line with the client table filled just before it.
    ''' </summary>
    Private Function GetSubClientTravelFilter() As String
        Return "SELECT sc.* FROM tblSubClient sc INNER JOIN tblClient c on c.ClientID = sc.ClientID INNER JOIN tblClientOnTravel ct ON ct.ClientID = c.ClientID And c.DefaultSite<> @SiteID And ct.SiteID=@SiteID " & _
               "UNION SELECT sc.* FROM tblSubClient sc INNER JOIN tblClient c on c.ClientID = sc.ClientID INNER JOIN tblCurrentTransaction t on c.ClientID = t.ClientID And t.TravellingSiteID=@SiteID And t.SiteID <> t.TravellingSiteID "
    End Function

#End Region

#Region "VLAN"

    ''' <summary>
    ''' The parameter is added after the adapter is built. This still works because the adapter
    ''' holds the same command object as sqlcmd.
    ''' </summary>
    Public Function GetAllVLANs(ByVal LocationCode As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim sqlcmd As New SqlCommand("SELECT * FROM tblVLAN WHERE LocationCode=@LocationCode", Me.SqlConnection1)
            Dim sdaVLAN As New SqlDataAdapter(sqlcmd)

            sqlcmd.Parameters.Add(New SqlParameter("@LocationCode", LocationCode))
            sdaVLAN.Fill(ds, tblVLAN)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally

        End Try
    End Function


    ''' <summary>
    ''' Returns True when at least one tblActiveVLAN row has this location and VLAN number. Several
    ''' matching rows give the same answer, since only a count above zero is tested.
    ''' </summary>
    Public Function IsVLANActive(ByVal LocationCode As String, ByVal VLANNo As String) As Boolean
        Try
            Dim ds As New DataSet
            Dim sqlcmd As New SqlCommand("SELECT * FROM tblActiveVLAN WHERE LocationCode=@LocationCode AND VLAN=@VLANNo", Me.SqlConnection1)

            sqlcmd.Parameters.Add(New SqlParameter("@LocationCode", LocationCode))
            sqlcmd.Parameters.Add(New SqlParameter("@VLANNo", VLANNo))
            Dim sdaVLAN As New SqlDataAdapter(sqlcmd)
            sdaVLAN.Fill(ds, tblActiveVLAN)
            ' Tables(0) is the table Fill just created, because the DataSet started out empty.
            If ds.Tables(0).Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If

        Catch ex As ElmeZo.VLANInUseException
            Throw New VLANInUseException(VLANNo, colLocationCode)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally

        End Try
    End Function


#Region "VLAN Allocation"

    ''' <summary>
    ''' Same as the virtual office version, over tblVLANAllocation. Only ended allocations
    ''' (Terminated=1) of the client are returned.
    ''' </summary>
    Public Function GetPastVLANAllocations(ByVal ClientID As String) As DataSet

        Dim ds As New DataSet

        Try
            Dim sdavlanAllocation As SqlDataAdapter

            Dim sqlcmd As New SqlCommand("SELECT v.* FROM tblVLANAllocation v WHERE ClientID=@ClientID AND Terminated=1", Me.SqlConnection1)
            sqlcmd.Parameters.Add(New SqlParameter("@ClientID", ClientID))
            sdavlanAllocation = New SqlDataAdapter(sqlcmd)
            sdavlanAllocation.Fill(ds, tblVLANAllocation)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally

        End Try

    End Function

    ''' <summary>
    ''' Returns ended VLAN allocations at a site, limited to clients that are still active. The
    ''' inner join drops allocations without a matching client row.
    ''' </summary>
    Public Function GetPastVLANAllocationsBySite(ByVal SiteID As String) As DataSet

        Dim ds As New DataSet
        Try
            Dim sdavlanAllocation As SqlDataAdapter

            Dim sqlcmd As New SqlCommand("SELECT v.* FROM tblVLANAllocation v INNER JOIN tblClient c on c.ClientID = v.ClientID WHERE v.SiteID=@SiteID AND c.Terminated =0 AND v.Terminated=1", Me.SqlConnection1)
            sqlcmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            sdavlanAllocation = New SqlDataAdapter(sqlcmd)
            sdavlanAllocation.Fill(ds, tblVLANAllocation)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally

        End Try

    End Function


#End Region

#End Region


#Region "Site Management"


#End Region


#Region "User Management"


    ''' <summary>
    ''' Returns only the descriptive columns of an active user (Status=1), leaving out the password
    ''' column. An unknown or inactive username yields an empty table rather than an error.
    ''' </summary>
    Public Function GetUserData(ByVal Username As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim sqlcmd As New SqlCommand("SELECT Username, Firstname, Lastname, Title, Email, SiteID FROM tblUser where Username=@Username AND Status=1", Me.SqlConnection1)
            Dim pUsername As New SqlParameter("@Username", Username)
            sqlcmd.Parameters.Add(pUsername)
            Dim sdaUser As New SqlDataAdapter(sqlcmd)
            sdaUser.Fill(ds, tblUser)
            Return ds
        Catch ex1 As LoginFailedException
            Throw ex1
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Credentials are checked through Login before anything is loaded. A False result becomes a
    ''' LoginFailedException. A UserNotActivatedException raised by Login is logged and rethrown by
    ''' the catch below. On success, every user row and every credential row is returned,
    ''' unfiltered.
    ''' </summary>
    Public Function GetAllUserData(ByVal Username As String, ByVal Password As String) As DataSet
        Dim ds As New DataSet
        Try
            If Not Login(Username, Password) Then Throw New LoginFailedException(Username)
            ' Runs on MyConnection, while Login queries SqlConnection1.
            Dim sqlcmd As New SqlCommand("SELECT * FROM tblUser ", Me.MyConnection)
            Dim pUsername As New SqlParameter("@Username", Username)
            sqlcmd.Parameters.Add(pUsername)
            Dim sdaUser As New SqlDataAdapter(sqlcmd)
            sdaUser.Fill(ds, tblUser)

            sqlcmd = New SqlCommand("SELECT * FROM tblObretroCredential ", Me.MyConnection)
            Dim sdaCredential As New SqlDataAdapter(sqlcmd)
            sdaCredential.Fill(ds, tblObretroCredential)

            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally

        End Try

    End Function

    ''' <summary>
    ''' Returns the users assigned to a site plus the assignment rows themselves. Both come from the
    ''' same join and site filter, so each tblUserOnSite row has its user present in tblUser.
    ''' </summary>
    Public Function GetAllUserData(ByVal SiteID As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim sqlcmd As New SqlCommand("SELECT u.* FROM tblUser u INNER JOIN tblUserOnSite us on us.Username=u.Username WHERE us.SiteID=@SiteID ", Me.MyConnection)
            Dim pSiteID As New SqlParameter("@SiteID", SiteID)
            sqlcmd.Parameters.Add(pSiteID)
            Dim sdaUser As New SqlDataAdapter(sqlcmd)
            sdaUser.Fill(ds, tblUser)

            sqlcmd = New SqlCommand("SELECT us.* FROM tblUser u INNER JOIN tblUserOnSite us on us.Username=u.Username WHERE us.SiteID=@SiteID ", Me.MyConnection)
            Dim sdaUserOnSite As New SqlDataAdapter(sqlcmd)
            ' This second command gets its own @SiteID object, because pSiteID already belongs to
            ' the first command's collection.
            sqlcmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            sdaUserOnSite.Fill(ds, tblUserOnSite)

            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally

        End Try
    End Function


    ''' <summary>
    ''' Returns one user's site assignments, matched on Username, and that user's credential rows,
    ''' matched on otiisUsername.
    ''' </summary>
    Public Function GetUserSiteAllocation(ByVal username As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim sqlcmd As New SqlCommand("SELECT us.* FROM tblUserOnSite us WHERE Username=@Username", Me.MyConnection)
            Dim sdaUserSite As New SqlDataAdapter(sqlcmd)
            sqlcmd.Parameters.Add(New SqlParameter("@Username", username))
            sdaUserSite.Fill(ds, tblUserOnSite)

            sqlcmd = New SqlCommand("SELECT * FROM tblObretroCredential WHERE otiisUsername=@Username", Me.MyConnection)
            Dim sdaCredential As New SqlDataAdapter(sqlcmd)
            sqlcmd.Parameters.Add(New SqlParameter("@Username", username))
            sdaCredential.Fill(ds, tblObretroCredential)

            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally

        End Try
    End Function

#End Region

#Region "Wireless User"

    ''' <summary>
    ''' Returns the wireless users of clients whose default site is this site. Clients only
    ''' travelling here are not included.
    ''' </summary>
    Public Function GetWirelessUserData(ByVal SiteID As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim queryString As String = "SELECT * FROM tblWirelessUser WHERE ClientID in (Select ClientID from tblClient Where DefaultSite=@SiteID)"

            Dim sqlcmd As New SqlCommand(queryString, Me.SqlConnection1)

            Dim sdaWireless As New SqlDataAdapter(sqlcmd)
            ' Adding the parameter through SelectCommand reaches the same command object that
            ' sqlcmd refers to.
            sdaWireless.SelectCommand.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            sdaWireless.Fill(ds, tblWirelessUser)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

#End Region

#Region "Wall Port"

    ''' <summary>
    ''' Returns every wall port recorded for one site.
    ''' </summary>
    Public Function GetWallPortData(ByVal SiteID As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim queryString As String = "SELECT * FROM tblWallPort WHERE SiteID =@SiteID"

            Dim sqlcmd As New SqlCommand(queryString, Me.SqlConnection1)

            Dim sdaWallPort As New SqlDataAdapter(sqlcmd)
            sdaWallPort.SelectCommand.Parameters.Add(New SqlParameter("@SiteID", SiteID))

            sdaWallPort.Fill(ds, tblWallPort)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function

#End Region

#Region "Voicemail Manager"


#End Region


#Region "Web Enquiry"


    ''' <summary>
    ''' Returns three tables for one enquiry reference: the enquiry at index 0, its locations at 1
    ''' and its products at 2. Each rename line depends on this fill order.
    ''' </summary>
    Public Function GetWebEnquiry(ByVal RefNo As Integer) As DataSet
        Dim ds As New DataSet
        ' The parameter is typed as Int, so RefNo is sent as an integer rather than inferred.
        Dim sqlpRefNo As New SqlParameter("@RefNo", SqlDbType.Int)
        sqlpRefNo.Value = RefNo
        Try
            Dim sdaWebEnquiry As New SqlDataAdapter(New SqlCommand("SELECT e.* FROM view_WebEnquiry e WHERE RefNo =@RefNo ", Me.SqlConnection1))
            sdaWebEnquiry.SelectCommand.Parameters.Add(sqlpRefNo)
            Dim sdaWebEnquiryMyLocation As SqlDataAdapter
            sdaWebEnquiry.Fill(ds, view_WebEnquiry)
            ds.Tables(0).TableName = view_WebEnquiry

            sdaWebEnquiryMyLocation = New SqlDataAdapter(New SqlCommand("SELECT * FROM view_WebEnquiryMyLocation WHERE RefNo =@RefNo ", Me.SqlConnection1))
            ' A fresh parameter is built for each command, because a SqlParameter already in one
            ' collection cannot join another.
            sqlpRefNo = New SqlParameter("@RefNo", SqlDbType.Int)
            sqlpRefNo.Value = RefNo
            sdaWebEnquiryMyLocation.SelectCommand.Parameters.Add(sqlpRefNo)

            sdaWebEnquiryMyLocation.Fill(ds, view_WebEnquiryMyLocation)
            ds.Tables(1).TableName = view_WebEnquiryMyLocation


            Dim sdaWebEnquiryMyProduct As New SqlDataAdapter(New SqlCommand("SELECT * FROM view_WebEnquiryMyProduct WHERE RefNo =@RefNo ", Me.SqlConnection1))
            sqlpRefNo = New SqlParameter("@RefNo", SqlDbType.Int)
            sqlpRefNo.Value = RefNo
            sdaWebEnquiryMyProduct.SelectCommand.Parameters.Add(sqlpRefNo)

            sdaWebEnquiryMyProduct.Fill(ds, view_WebEnquiryMyProduct)
            ds.Tables(2).TableName = view_WebEnquiryMyProduct

            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns enquiries created from DateFrom up to the end of DateTo's day, across all domains.
    ''' </summary>
    Public Function GetAllWebEnquiry(ByVal DateFrom As Date, ByVal DateTo As Date) As DataSet
        Dim ds As New DataSet
        Dim sqlpParam As SqlParameter = Nothing

        Try
            Dim sdaWebEnquiry As New SqlDataAdapter(New SqlCommand("SELECT e.* FROM view_WebEnquiry e WHERE DateCreated >= @DateFrom AND DateCreated < @DateTo ", Me.MyConnection))
            sqlpParam = New SqlParameter("@DateTo", SqlDbType.DateTime)
            ' The upper bound is exclusive and set to midnight after DateTo. A DateTo at 14:30
            ' becomes 00:00 of the next day, so an enquiry created at 23:59 on DateTo still
            ' matches. DateFrom keeps its time of day, so a DateFrom at 09:00 skips earlier
            ' entries that morning.
            sqlpParam.Value = DateTo.AddDays(1).Date
            sdaWebEnquiry.SelectCommand.Parameters.Add(sqlpParam)

            ' SqlClient matches parameters by name, so adding @DateTo before @DateFrom has no
            ' effect on the result.
            sqlpParam = New SqlParameter("@DateFrom", SqlDbType.DateTime)
            sqlpParam.Value = DateFrom
            sdaWebEnquiry.SelectCommand.Parameters.Add(sqlpParam)

            sdaWebEnquiry.Fill(ds, view_WebEnquiry)
            ds.Tables(0).TableName = view_WebEnquiry
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Uses the same date window as the overload above, narrowed to one DomainCode.
    ''' </summary>
    Public Function GetAllWebEnquiry(ByVal DomainCode As Integer, ByVal DateFrom As Date, ByVal DateTo As Date) As DataSet
        Dim ds As New DataSet
        Dim sqlParam As New SqlParameter("@DomainCode", SqlDbType.Int)
        sqlParam.Value = DomainCode
        Try
            Dim sdaWebEnquiry As New SqlDataAdapter(New SqlCommand("SELECT e.* FROM view_WebEnquiry e WHERE DomainCode =@DomainCode AND DateCreated >= @DateFrom AND DateCreated < @DateTo ", Me.MyConnection))
            sdaWebEnquiry.SelectCommand.Parameters.Add(sqlParam)
            sqlParam = New SqlParameter("@DateTo", SqlDbType.DateTime)
            sqlParam.Value = DateTo.AddDays(1).Date
            sdaWebEnquiry.SelectCommand.Parameters.Add(sqlParam)

            sqlParam = New SqlParameter("@DateFrom", SqlDbType.DateTime)
            sqlParam.Value = DateFrom
            sdaWebEnquiry.SelectCommand.Parameters.Add(sqlParam)

            sdaWebEnquiry.Fill(ds, view_WebEnquiry)
            ds.Tables(0).TableName = view_WebEnquiry
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Loads lookup data for enquiries. Active web domains (three columns only) come over
    ''' SqlConnection1, and enquiry types come from another database named in the query, over
    ''' MyConnection. The DataTable names come from the Fill arguments, not from the SQL alias.
    ''' </summary>
    Public Function GetWebEnquiryBaseData() As DataSet
        Dim ds As New DataSet

        Try
            Dim sdaWebDomain As New SqlDataAdapter(New SqlCommand("SELECT DomainCode, URL, CountryCode FROM [view_WebDomainListActive] tblWebDomain", Me.SqlConnection1))
            sdaWebDomain.Fill(ds, "tblWebDomain")

            Dim sdaEnquiryType As New SqlDataAdapter(New SqlCommand("SELECT * FROM [TELTELIN_WEB].dbo.tblEnquiryType ", Me.MyConnection))
            sdaEnquiryType.Fill(ds, "tblEnquiryType")

            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function

#End Region

#Region "Password Management"
    ''' <summary>
    ''' Succeeds only when exactly one tblUser row matches both the username and the password as
    ''' given; zero or several matches return False. A single match whose Status is not 1 throws
    ''' UserNotActivatedException instead. Callers must therefore handle both a False result and an
    ''' exception. There is no catch, so errors here are not logged.
    ''' </summary>
    Public Function Login(ByVal username As String, ByVal password As String) As Boolean

        Dim ds As New DataSet

        Try
            Dim sqlcmd As New SqlCommand
            sqlcmd.Parameters.Add(New SqlParameter("@Username", username))
            sqlcmd.Parameters.Add(New SqlParameter("@password", password))
            sqlcmd.CommandText = "SELECT * FROM tblUser WHERE username=@username AND password=@password"
            sqlcmd.Connection = Me.SqlConnection1
            Dim sdaUser As New SqlDataAdapter(sqlcmd)
            sdaUser.Fill(ds, tblUser)
            If ds.Tables(tblUser).Rows.Count = 1 Then
                ' CInt throws if Status holds DBNull, so a matched user with no status ends in an
                ' exception.
                If CInt(ds.Tables(tblUser).Rows(0)("Status")) = 1 Then
                    Return True
                Else
                    Throw New UserNotActivatedException(username)
                End If
            Else
                Return False
            End If

        Finally
            ' The local DataSet is disposed whatever the outcome. The return value has already
            ' been decided by this point.
            If Not ds Is Nothing Then ds.Dispose()
        End Try
    End Function


    ' return true if the new password is not in the dictionary table otherwise false 
    Public Function ValidatePassword(ByVal NewPassword As String) As Boolean
        ' Passwords of four characters or fewer are rejected before any query. For example, "abcd"
        ' fails here while "abcde" goes on to the dictionary check. NewPassword must not be
        ' Nothing, since its Length is read outside the Try.
        If NewPassword.Length <= 4 Then
            Return False
        End If
        Dim sqlcmd As New SqlCommand
        sqlcmd.Parameters.Add(New SqlParameter("@InvalidPassword", NewPassword))
        sqlcmd.CommandText = "SELECT Count(*) FROM tblPasswordDictionary WHERE InvalidPassword=@InvalidPassword "
        sqlcmd.Connection = Me.SqlConnection1
        Try
            ' ExecuteScalar, unlike Fill, needs an open connection. It is opened here and closed
            ' in the Finally block.
            sqlcmd.Connection.Open()
            ' The password is valid only when the dictionary holds no entry equal to it. A count
            ' of one or more returns False.
            Return CInt(sqlcmd.ExecuteScalar) <= 0
        Catch ex As Exception
            LogErr("Validate Password:" & vbCrLf & ex.ToString)
            ' A database error is logged and reported as an invalid password rather than thrown. A
            ' failed check therefore never approves a password.
            Return False
        Finally
            If SqlConnection1.State <> ConnectionState.Closed Then
                SqlConnection1.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Stores the given value through the stored procedure inside a transaction held in the
    ''' class-level trans field. The value is written exactly as passed in, so any encryption must
    ''' happen before the call.
    ''' </summary>
    Public Sub UpdatePassword(ByVal Username As String, ByVal EncryptedPassword As String)
        Dim sqlcmd As New SqlCommand

        Try
            ' The connection is opened only if not already open, because BeginTransaction needs an
            ' open connection.
            If SqlConnection1.State <> ConnectionState.Open Then Me.SqlConnection1.Open()
            Me.trans = Me.SqlConnection1.BeginTransaction

            sqlcmd = New SqlCommand(sp_UpdatePassword)
            ' The command must carry the transaction. SqlClient refuses to execute a command on a
            ' connection with a pending transaction unless the command is enlisted in it.
            sqlcmd.Transaction = trans
            sqlcmd.Parameters.Add(New SqlParameter("@Username", Username))
            sqlcmd.Parameters.Add(New SqlParameter("@Password", EncryptedPassword))

            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.Connection = Me.SqlConnection1
            sqlcmd.ExecuteNonQuery()

            trans.Commit()
        Catch ex As Exception
            ' Rollback runs only while the transaction is still attached to a connection. A
            ' transaction that has already completed reports Nothing there. The original exception
            ' is then rethrown without logging.
            If Not trans Is Nothing AndAlso Not trans.Connection Is Nothing Then trans.Rollback()
            Throw ex
        Finally
            ' The connection is closed on both success and failure, so it is left closed after
            ' every call.
            If Not sqlcmd.Connection Is Nothing AndAlso sqlcmd.Connection.State <> System.Data.ConnectionState.Closed Then sqlcmd.Connection.Close()

            If Not trans Is Nothing Then trans.Dispose()
            ' The class-level ds field is disposed as well, so any DataSet other members keep
            ' there is gone after a password update.
            If Not Me.ds Is Nothing Then Me.ds.Dispose()
        End Try

    End Sub

#End Region


End Class
