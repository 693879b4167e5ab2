' Partial OTIISDB component methods for desk bookings, hottdesk packages and invoices, and
' internet-usage charges, all run through ADO.NET against SQL Server using stored procedures,
' parameterised inline SQL and preconfigured data adapters. Instance methods use the component's
' SqlConnection1 or MyConnection and open and close it within each call. Shared methods build
' their own connection from a connection string passed in, so they run without a component
' instance. Booking writes turn SQL error 2627, the unique-key violation, into
' ResourceAlreadyBookedException; other errors are generally logged through LogErr and rethrown.
' Read methods return DataSets whose table names come from the OTIISDataSet constants, and
' BuildHottdeskV2UserDataRelations expects the tables that FillHottdeskUserDataDetails loads.
Option Explicit On 

Imports System.Data.SqlClient

Imports Obretro.CommonBase.DBUtility
Imports ElmeZo
Imports OTIISDBLib.OTIISDataSet

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Booking Methods "

    ''' <summary>
    ''' Books a resource for one slot on one day. BookingDate is read as yyyyMMdd, and each time as
    ''' a string whose first two characters are hours and last two are minutes, so "0930" and
    ''' "09:30" both mean 09:30. The procedure gets the raw strings; the parsed DateTime values only
    ''' feed the duration, and non-numeric or out-of-range pieces make the constructor throw before
    ''' any database work.
    ''' </summary>
    Public Sub AddBooking(ByVal ResourceID As Integer, ByVal UserName As String, ByVal SiteID As String, ByVal BookingDate As String, ByVal StartTime As String, ByVal EndTime As String, ByVal Comments As String, ByVal isCompliment As Boolean, ByVal BookedBy As String, ByVal IsWeekEnd As Boolean)
        Dim StartDateTime As New DateTime(Left(BookingDate, 4), Mid(BookingDate, 5, 2), Right(BookingDate, 2), Left(StartTime, 2), Right(StartTime, 2), 0)
        Dim EndDateTime As New DateTime(Left(BookingDate, 4), Mid(BookingDate, 5, 2), Right(BookingDate, 2), Left(EndTime, 2), Right(EndTime, 2), 0)

        ' Duration is counted in 10-minute units. The Double from the division becomes an Integer
        ' by VB rounding to the nearest even number, so 09:00 to 10:30 gives 90/10 = 9, while
        ' 09:00 to 09:25 gives 2.5, stored as 2. An end before the start gives a negative count.
        Dim DurationUnit As Integer = EndDateTime.Subtract(StartDateTime).TotalMinutes / 10
        Dim ComplimentDur As Integer = 0
        ' A complimentary booking reports its whole unit count as ComplimentUnit; otherwise that
        ' parameter is 0.
        If isCompliment Then ComplimentDur = DurationUnit

        Try
            Dim myCommand As New SqlCommand(sp_AddBooking)
            ' Uses the component's shared SqlConnection1, opened just before execution and closed
            ' again in Finally.
            myCommand.Connection = SqlConnection1
            myCommand.CommandType = CommandType.StoredProcedure

            myCommand.Parameters.Add(New SqlParameter("@UserName", UserName))
            myCommand.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            myCommand.Parameters.Add(New SqlParameter("@BookingDate", BookingDate))
            myCommand.Parameters.Add(New SqlParameter("@StartTime", StartTime))
            myCommand.Parameters.Add(New SqlParameter("@EndTime", EndTime))
            ' No client is given here, so ClientID is sent as SQL NULL.
            myCommand.Parameters.Add(New SqlParameter("@ClientID", DBNull.Value))
            myCommand.Parameters.Add(New SqlParameter("@Comments", Comments))
            myCommand.Parameters.Add(New SqlParameter("@ResourceID", ResourceID))
            myCommand.Parameters.Add(New SqlParameter("@DurationUnit", DurationUnit))
            myCommand.Parameters.Add(New SqlParameter("@ComplimentUnit", ComplimentDur))
            myCommand.Parameters.Add(New SqlParameter("@Weekend", IsWeekEnd))
            myCommand.Parameters.Add(New SqlParameter("@Bookedby", BookedBy))

            myCommand.Connection.Open()
            myCommand.ExecuteNonQuery()
        Catch myDataException As SqlException
            ' Error 2627 is SQL Server's unique-key violation, raised here when the slot is
            ' already taken. That case becomes ResourceAlreadyBookedException without being
            ' logged; every other SQL error is logged and rethrown.
            If myDataException.Number = 2627 Then
                Throw New ResourceAlreadyBookedException()
            End If

            LogErr(myDataException.ToString)
            Throw myDataException
        Catch myException As Exception
            LogErr(myException.ToString)
            Throw myException
        Finally
            ' State is the ConnectionState enum used as a Boolean: Closed is 0 and gives False,
            ' any other state gives True. The shared connection is therefore closed only when it
            ' is not already closed, leaving it ready for the next call.
            If SqlConnection1.State Then SqlConnection1.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Changes the times, comments and booker of booking RefNo. Only the time strings matter:
    ''' today's date just puts both DateTime values on the same day, so the unit count works as in
    ''' AddBooking, e.g. 14:00 to 15:00 gives 60/10 = 6.
    ''' </summary>
    Public Sub UpdateBooking(ByVal RefNo As Integer, ByVal StartTime As String, ByVal EndTime As String, ByVal Comments As String, ByVal isCompliment As Boolean, ByVal BookedBy As String)
        Dim StartDateTime As New DateTime(Today.Year, Today.Month, Today.Day, Left(StartTime, 2), Right(StartTime, 2), 0)
        Dim EndDateTime As New DateTime(Today.Year, Today.Month, Today.Day, Left(EndTime, 2), Right(EndTime, 2), 0)

        Dim DurationUnit As Integer = EndDateTime.Subtract(StartDateTime).TotalMinutes / 10
        Dim ComplimentDur As Integer = 0
        If isCompliment Then ComplimentDur = DurationUnit
        Try
            Dim myCommand As New SqlCommand(sp_UpdateBooking)
            myCommand.Connection = SqlConnection1
            myCommand.CommandType = CommandType.StoredProcedure

            myCommand.Parameters.Add(New SqlParameter("@RefNo", RefNo))
            myCommand.Parameters.Add(New SqlParameter("@Comments", Comments))
            myCommand.Parameters.Add(New SqlParameter("@StartTime", StartTime))
            myCommand.Parameters.Add(New SqlParameter("@EndTime", EndTime))
            myCommand.Parameters.Add(New SqlParameter("@Bookedby", BookedBy))
            myCommand.Parameters.Add(New SqlParameter("@DurationUnit", DurationUnit))
            myCommand.Parameters.Add(New SqlParameter("@ComplimentUnit", ComplimentDur))

            myCommand.Connection.Open()
            myCommand.ExecuteNonQuery()
        Catch myDataException As SqlException
            ' If the new times overlap another booking, that also surfaces as error 2627 and
            ' becomes ResourceAlreadyBookedException.
            If myDataException.Number = 2627 Then
                Throw New ResourceAlreadyBookedException()
            End If

            LogErr(myDataException.ToString)
            Throw myDataException
        Catch myException As Exception
            LogErr(myException.ToString)
            Throw myException
        Finally
            If SqlConnection1.State Then SqlConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Cancels booking RefNo, recording who cancelled it, when, and the cancelled length in minutes
    ''' as the caller supplies it. Unlike the add and update methods, error 2627 gets no special
    ''' handling here.
    ''' </summary>
    Public Sub DeleteBooking(ByVal RefNo As Integer, ByVal CanceledBy As String, ByVal CancelDurationMin As Integer, ByVal CancelTime As Date)
        Try
            Dim myCommand As New SqlCommand(sp_DeleteBooking)
            myCommand.Connection = SqlConnection1
            myCommand.CommandType = CommandType.StoredProcedure

            myCommand.Parameters.Add(New SqlParameter("@RefNo", RefNo))
            ' The CancelTime parameter is created with an explicit DateTime type and given its
            ' value afterwards, so its SQL type is fixed rather than inferred from the value.
            myCommand.Parameters.Add(New SqlParameter("@CancelTime", SqlDbType.DateTime))
            myCommand.Parameters("@CancelTime").Value = CancelTime
            myCommand.Parameters.Add(New SqlParameter("@CanceledBy", CanceledBy))
            myCommand.Parameters.Add(New SqlParameter("@CancelDurationMin", CancelDurationMin))

            myCommand.Connection.Open()
            myCommand.ExecuteNonQuery()
        Catch myDataException As SqlException
            LogErr(myDataException.ToString)
            Throw myDataException
        Catch myException As Exception
            LogErr(myException.ToString)
            Throw myException
        Finally
            If SqlConnection1.State Then SqlConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shared form of the count that needs no component instance. It builds its own SqlConnection
    ''' from Conn, and Fill opens and closes that connection itself because it starts closed.
    ''' </summary>
    Public Shared Function GetCurrentBookingCount(ByVal ResourceID As Integer, ByVal Conn As String) As Integer

        Dim myCommand As New SqlCommand(sp_GetNoOfBookingsByResource, New SqlConnection(Conn))
        Dim myData As New DataSet
        Dim myAdapter As SqlDataAdapter
        myCommand.CommandType = CommandType.StoredProcedure
        myCommand.Parameters.Add(New SqlParameter("@ResourceID", ResourceID))

        myAdapter = New SqlDataAdapter(myCommand)
        Try
            myAdapter.Fill(myData)
            ' The booking count is the number of rows the procedure returns. Any exception
            ' is logged and passed on to the caller.
            Return myData.Tables(0).Rows.Count
        Catch myException As Exception
            LogErr(myException.ToString)
            Throw myException
        Finally
            ' The DataSet is disposed only after the row count has been read, so the Integer being
            ' returned is unaffected.
            If Not myData Is Nothing Then
                myData.Dispose()
                myData = Nothing
            End If
        End Try
    End Function


    ''' <summary>
    ''' Instance form of the same count on SqlConnection1. Fill restores the connection to the state
    ''' it found it in, so no explicit close is needed when the connection starts closed.
    ''' </summary>
    Public Function GetCurrentBookingCount(ByVal ResourceID As Integer) As Integer

        Dim myCommand As New SqlCommand(sp_GetNoOfBookingsByResource, SqlConnection1)
        Dim myData As New DataSet
        Dim myAdapter As SqlDataAdapter
        myCommand.CommandType = CommandType.StoredProcedure
        myCommand.Parameters.Add(New SqlParameter("@ResourceID", ResourceID))

        myAdapter = New SqlDataAdapter(myCommand)
        Try
            myAdapter.Fill(myData)
            Return myData.Tables(0).Rows.Count
        Catch myException As Exception
            LogErr(myException.ToString)
            Throw myException
        Finally
            If Not myData Is Nothing Then
                myData.Dispose()
                myData = Nothing
            End If
        End Try
    End Function


    ''' <summary>
    ''' Wraps GetBookingSummary so that any error is logged and rethrown, and SqlConnection1 is
    ''' closed at the end unless it is already closed.
    ''' </summary>
    Public Function LoadBookingSummary(ByVal SiteID As String, ByVal CloseDate As DateTime, ByVal Username As String) As DataSet
        Try
            Return GetBookingSummary(SiteID)
        Catch myDataException As SqlException
            LogErr(myDataException.ToString)
            Throw myDataException
        Catch myException As Exception
            LogErr(myException.ToString)
            Throw myException
        Finally
            If SqlConnection1.State Then SqlConnection1.Close()
        End Try
    End Function

    Public Function GetBookingSummary(ByVal SiteID As String) As DataSet
        Dim bookSum As New DataSet
        ' The filter limits the summary to rows with Processed = 0 whose client has SiteID as its
        ' default site.
        Dim siteFilter As String = " WHERE Processed =0 AND ClientID in (SELECT ClientID FROM tblClient where DefaultSite=@SiteID)"
        ' sdaBookingSummary's select command persists between calls and is changed in place. The
        ' EndsWith check stops the filter from being appended a second time on later calls.
        If Not sdaBookingSummary.SelectCommand.CommandText.EndsWith(siteFilter) Then sdaBookingSummary.SelectCommand.CommandText &= siteFilter
        ' The @SiteID parameter also persists on that command: it is added on the first call and
        ' only given a new value afterwards, so it exists once.
        If sdaBookingSummary.SelectCommand.Parameters.Contains("@SiteID") Then
            sdaBookingSummary.SelectCommand.Parameters("@SiteID").Value = SiteID
        Else
            sdaBookingSummary.SelectCommand.Parameters.Add(New SqlParameter("@SiteID", SiteID))
        End If

        ' Each call fills a new DataSet, so earlier results are not mixed in; the rows go into the
        ' table named by tblBookingSummary.
        sdaBookingSummary.Fill(bookSum, tblBookingSummary)

        Return bookSum
    End Function

#End Region

#Region "Hottdesk V2 Methods"

    ''' <summary>
    ''' Return the invoice data of the specified user, 
    ''' And bypass the invoicing for excluded hottdesksV2 user
    ''' </summary>
    ''' <param name="Username">Hottdesk Username</param>
    ''' <remarks>This function was revised to use Stored Procedure</remarks>
    Public Function GetHottdeskV2InvoiceView(ByVal Username As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim sda As New SqlDataAdapter()

            Dim myCommand As New SqlCommand(sp_GetInvoiceForHottdeskV2)
            sda.SelectCommand = myCommand

            'Some hottdesk user has huge invoice entries per month
            'Increase the Timeout from the Default 30 seconds to 3 minutes
            myCommand.CommandTimeout = 180
            myCommand.CommandType = CommandType.StoredProcedure
            ' Fill opens SqlConnection1 for the query and closes it again when it starts closed,
            ' which is why no Finally block closes it here.
            myCommand.Connection = SqlConnection1
            myCommand.Parameters.Add(New SqlParameter("@Username", Username))

            sda.Fill(ds)

            'To bypass the invocing, clear all rows of invoice entries of the excluded hottdeskV2User
            If (IsExemption(Username)) Then ds.Tables(0).Rows.Clear()
            ' For excluded users the DataSet still holds the table and its columns, only with no
            ' rows, so callers that read Tables(0) still find a table.
            Return ds
        Catch myException As Exception
            LogErr("Username:" & Username & vbCrLf & myException.ToString)
            Throw myException
        End Try
    End Function

    ''' <summary>
    ''' Check if user is HottdeskV2 exemption for invoicing
    ''' </summary>
    ''' <param name="username">user to check</param>
    ''' <returns>True if the user is exemption</returns>
    Private Function IsExemption(ByVal username As String) As Boolean
        ' Matching ignores case because the name is lowercased before being compared with a fixed
        ' list of names. A Nothing username raises NullReferenceException at ToLower.
        Select Case (username).ToLower
            Case "janedoe", "jdoe"
                Return True
        End Select
        Return False
    End Function


    ''' <summary>
    ''' Returns a new DataSet with one table per credential or hottdesk source for the user. No
    ''' relations are added, so callers that need them pass the result to
    ''' BuildHottdeskV2UserDataRelations.
    ''' </summary>
    Public Function GetHottdeskV2UserData(ByVal Username As String) As DataSet
        Dim ds As New DataSet
        FillHottdeskUserDataDetails(ds, Username)
        Return ds
    End Function

    ''' <summary>
    ''' Runs seven parameterised SELECTs in sequence on SqlConnection1, each filling its own named
    ''' table in ds with the rows for username. Fill opens and closes the connection around each
    ''' query when it starts closed.
    ''' </summary>
    Private Sub FillHottdeskUserDataDetails(ByVal ds As DataSet, ByVal username As String)
        Dim myCommand As SqlCommand
        Dim mySqlDataAdapter As SqlDataAdapter
        Try
            ' The personal credential table is the parent column source for both relations built
            ' in BuildHottdeskV2UserDataRelations.
            myCommand = New SqlCommand("SELECT * FROM tblPersonalCredential where Username= @username", SqlConnection1)
            myCommand.Parameters.Add(New SqlParameter("@Username", username))
            mySqlDataAdapter = New SqlDataAdapter(myCommand)
            mySqlDataAdapter.Fill(ds, tblPersonalCredential)

            myCommand = New SqlCommand("SELECT * FROM tblClientCredential where Username= @username", SqlConnection1)
            myCommand.Parameters.Add(New SqlParameter("@Username", username))
            mySqlDataAdapter = New SqlDataAdapter(myCommand)
            mySqlDataAdapter.Fill(ds, tblClientCredential)


            myCommand = New SqlCommand("SELECT * FROM tblObretroCredential where Username= @username", SqlConnection1)
            myCommand.Parameters.Add(New SqlParameter("@Username", username))
            mySqlDataAdapter = New SqlDataAdapter(myCommand)
            mySqlDataAdapter.Fill(ds, tblObretroCredential)

            myCommand = New SqlCommand("SELECT * FROM view_PINCode where Username= @username", SqlConnection1)
            myCommand.Parameters.Add(New SqlParameter("@Username", username))
            mySqlDataAdapter = New SqlDataAdapter(myCommand)
            mySqlDataAdapter.Fill(ds, view_PINCode)

            myCommand = New SqlCommand("SELECT * FROM view_HottdeskUser where Username= @username", SqlConnection1)
            myCommand.Parameters.Add(New SqlParameter("@Username", username))
            mySqlDataAdapter = New SqlDataAdapter(myCommand)
            ' This table name is a literal rather than a constant, so code that reads the table
            ' must use the same string.
            mySqlDataAdapter.Fill(ds, "view_HottdeskUser")

            myCommand = New SqlCommand("SELECT * FROM tblHottdeskClientPackageActive where HottdeskUsername= @username", SqlConnection1)
            myCommand.Parameters.Add(New SqlParameter("@Username", username))
            mySqlDataAdapter = New SqlDataAdapter(myCommand)
            mySqlDataAdapter.Fill(ds, tblHottdeskClientPackageActive)

            myCommand = New SqlCommand("SELECT * FROM tblHottdeskClientServiceActive where Username= @username", SqlConnection1)
            myCommand.Parameters.Add(New SqlParameter("@Username", username))
            mySqlDataAdapter = New SqlDataAdapter(myCommand)
            mySqlDataAdapter.Fill(ds, tblHottdeskClientServiceActive)

        Catch myException As Exception
            LogErr(myException.ToString)
            Throw myException
        End Try
    End Sub


    ''' <summary>
    ''' The DataSet must already hold tblPersonalCredential, tblClientCredential and
    ''' tblObretroCredential with colUsername, as FillHottdeskUserDataDetails loads them.
    ''' Calling this twice on the same DataSet throws on the duplicate relation names.
    ''' </summary>
    Public Shared Sub BuildHottdeskV2UserDataRelations(ByVal ds As DataSet)
        Dim myRelation As DataRelation

        ' With createConstraints True, adding this relation puts a unique constraint on the parent
        ' Username column and a foreign key on the child one. Duplicate parent usernames, or child
        ' rows without a parent, make Relations.Add throw.
        myRelation = New DataRelation(tblPersonalCredential_tblClientCredential, _
            ds.Tables(tblPersonalCredential).Columns(colUsername), _
            ds.Tables(tblClientCredential).Columns(colUsername), True)

        ds.Relations.Add(myRelation)

        ' This constructor also creates constraints by default, so the same rules apply to the
        ' Obretro credential table.
        myRelation = New DataRelation(tblPersonalCredential_tblObretroCredential, _
        ds.Tables(tblPersonalCredential).Columns(colUsername), _
        ds.Tables(tblObretroCredential).Columns(colUsername))
        ds.Relations.Add(myRelation)
    End Sub


    ''' <summary>
    ''' Shared lookup of the hottdesk user linked to OTIISUsername, run on a connection built from
    ''' ConnStr.
    ''' </summary>
    Public Shared Function GetObretroHottdeskV2User(ByVal OTIISUsername As String, ByVal ConnStr As String) As DataSet
        Dim myCommand As New SqlCommand(sp_GetObretroHottdeskUser)
        Dim myConn As SqlConnection = Nothing
        Dim myData As New DataSet
        Dim myAdapter As SqlDataAdapter
        Try
            myConn = New SqlConnection(ConnStr)
            myCommand.Connection = myConn
            myCommand.CommandType = CommandType.StoredProcedure
            myCommand.Parameters.Add(New SqlParameter("@OTIISUsername", OTIISUsername))
            myAdapter = New SqlDataAdapter(myCommand)
            myAdapter.Fill(myData)
            ' The first result set is renamed from the adapter's default name "Table", so callers
            ' find it as tblHottdeskUserView.
            myData.Tables(0).TableName = "tblHottdeskUserView"
            Return myData
        Catch myException As Exception
            LogErr(myException.ToString)
            Throw myException
        Finally
            ' The connection and command are released here; State again acts as a Boolean that is
            ' True for any state except Closed.
            If myConn.State Then
                myConn.Close()
                myConn.Dispose()
            End If
            If Not myCommand Is Nothing Then myCommand.Dispose()
        End Try
    End Function


#End Region

#Region "Hottdesk V2 Methods - AddPackage"

    ''' <summary>
    ''' Adds a package for a hottdesk user in a transaction on a connection of its own. Client,
    ''' contact and site details are sent to the procedure as NULL.
    ''' </summary>
    Public Shared Sub AddHottdeskPackage(ByVal Username As String, ByVal PackageID As Integer, ByVal StartDate As DateTime, ByVal ConnectionStr As String)
        Dim myCommand As New SqlCommand(sp_AddClientPackage)
        Dim myConnection As New SqlConnection(ConnectionStr)
        Dim myTrans As SqlTransaction = Nothing
        Try
            If myConnection.State <> ConnectionState.Open Then myConnection.Open()
            myTrans = myConnection.BeginTransaction()

            myCommand.Connection = myConnection
            myCommand.Transaction = myTrans
            myCommand.CommandType = CommandType.StoredProcedure

            myCommand.Parameters.Add(New SqlParameter("@username", Username))
            myCommand.Parameters.Add(New SqlParameter("@ClientID", DBNull.Value))
            myCommand.Parameters.Add(New SqlParameter("@ContactNo", DBNull.Value))
            myCommand.Parameters.Add(New SqlParameter("@PackageID", PackageID))
            myCommand.Parameters.Add(New SqlParameter("@StartDate", StartDate))
            myCommand.Parameters.Add(New SqlParameter("@SiteID", DBNull.Value))
            ' Billing is marked as done up to the day before the start: a StartDate of 14:30 on
            ' one day gives midnight at the start of the previous day.
            myCommand.Parameters.Add(New SqlParameter("@LastBilledDate", StartDate.AddDays(-1).Date))

            myCommand.ExecuteNonQuery()
            myTrans.Commit()

        Catch myException As SqlException
            ' A duplicate (error 2627) and any other SQL error both go to RollBackTransaction; the
            ' only difference is the Boolean passed, False for the duplicate and True otherwise.
            If myException.Number = 2627 Then
                RollBackTransaction(myTrans, myException, False)
            Else
                RollBackTransaction(myTrans, myException, True)
            End If
        Catch myException As Exception
            ' Non-SQL errors are logged, the transaction is rolled back only if BeginTransaction
            ' had already succeeded, and the error is rethrown.
            LogErr(myException.ToString)
            If Not myTrans Is Nothing Then myTrans.Rollback()
            Throw myException
        Finally
            If myConnection.State Then
                myConnection.Close()
                myConnection.Dispose()
            End If
            If Not myCommand Is Nothing Then myCommand.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Works like the other overload, except that ClientID, ContactNo and SiteID come from the
    ''' caller instead of NULL.
    ''' </summary>
    Public Shared Sub AddHottdeskPackage(ByVal Username As String, ByVal ClientID As String, ByVal ContactNo As String, ByVal SiteID As String, ByVal PackageID As Integer, ByVal StartDate As DateTime, ByVal ConnectionStr As String)
        Dim myCommand As New SqlCommand(sp_AddClientPackage)
        Dim myConnection As New SqlConnection(ConnectionStr)
        Dim myTrans As SqlTransaction = Nothing
        Try
            If myConnection.State <> ConnectionState.Open Then myConnection.Open()
            myTrans = myConnection.BeginTransaction()

            myCommand.Connection = myConnection
            myCommand.Transaction = myTrans
            myCommand.CommandType = CommandType.StoredProcedure

            myCommand.Parameters.Add(New SqlParameter("@username", Username))
            myCommand.Parameters.Add(New SqlParameter("@ClientID", ClientID))
            myCommand.Parameters.Add(New SqlParameter("@ContactNo", ContactNo))
            myCommand.Parameters.Add(New SqlParameter("@PackageID", PackageID))
            myCommand.Parameters.Add(New SqlParameter("@StartDate", StartDate))
            myCommand.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            myCommand.Parameters.Add(New SqlParameter("@LastBilledDate", StartDate.AddDays(-1).Date))

            myCommand.ExecuteNonQuery()
            myTrans.Commit()

        Catch myException As SqlException
            If myException.Number = 2627 Then
                RollBackTransaction(myTrans, myException, False)
            Else
                RollBackTransaction(myTrans, myException, True)
            End If
        Catch myException As Exception
            LogErr(myException.ToString)
            ' Here the non-SQL path passes through RollBackTransaction with True before the
            ' rethrow, rather than calling Rollback directly.
            RollBackTransaction(myTrans, myException, True)
            Throw myException
        Finally
            If myConnection.State Then
                myConnection.Close()
                myConnection.Dispose()
            End If
            If Not myCommand Is Nothing Then myCommand.Dispose()
        End Try
    End Sub

#End Region

#Region "Hottdesk Methods"

    ''' <summary>
    ''' Ends a user's package as of EndDate, in a transaction on its own connection.
    ''' </summary>
    Public Shared Sub RemoveHottdeskPackage(ByVal Username As String, ByVal PackageID As Integer, ByVal EndDate As DateTime, ByVal ConnectionStr As String)
        Dim myCommand As New SqlCommand(sp_RemovePackage)
        Dim myConnection As New SqlConnection(ConnectionStr)
        Dim myTrans As SqlTransaction = Nothing

        Try
            If myConnection.State <> ConnectionState.Open Then myConnection.Open()
            myTrans = myConnection.BeginTransaction()

            myCommand.Connection = myConnection
            myCommand.Transaction = myTrans
            myCommand.CommandType = CommandType.StoredProcedure

            myCommand.Parameters.Add(New SqlParameter("@username", Username))
            myCommand.Parameters.Add(New SqlParameter("@PackageID", PackageID))
            myCommand.Parameters.Add(New SqlParameter("@EndDate", EndDate))

            myCommand.ExecuteNonQuery()
            myTrans.Commit()

        Catch myException As SqlException
            ' Error 2627 is passed over: there is no rollback call and no rethrow, so the method
            ' returns normally. The uncommitted transaction is undone when the connection is
            ' closed in Finally.
            If myException.Number <> 2627 Then
                RollBackTransaction(myTrans, myException, True)
            End If
        Catch myException As Exception
            LogErr(myException.ToString)
            If Not myTrans Is Nothing Then myTrans.Rollback()
            Throw myException
        Finally
            If myConnection.State Then
                myConnection.Close()
                myConnection.Dispose()
            End If
            If Not myCommand Is Nothing Then myCommand.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Reads one site's packages from a view named with its database and schema, using MyConnection
    ''' rather than SqlConnection1.
    ''' </summary>
    Public Function GetHottdeskPackageBySiteID(ByVal SiteID As String) As DataTable
        Dim mySqlCommand As New SqlCommand("SELECT * FROM [TELTELIN_OTIIS].[dbo].[view_HottdeskPackage] WHERE SiteID = @SiteID", MyConnection)
        Dim mySqlDataSet As New DataSet()
        Try
            mySqlCommand.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            ' The connection is opened explicitly, so Fill leaves it open and the Finally block
            ' has to close it.
            mySqlCommand.Connection.Open()
            Dim mySqlDataAdapter As New SqlDataAdapter(mySqlCommand)
            mySqlDataAdapter.Fill(mySqlDataSet, view_HottdeskPackage)
            GetHottdeskPackageBySiteID = mySqlDataSet.Tables(view_HottdeskPackage)
        Catch myException As Exception
            LogErr(myException.ToString)
            Throw myException
        Finally
            mySqlCommand.Connection.Close()
            mySqlCommand.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Lists the active packages (Status = 1) offered at SiteID. Each is priced as its item's base
    ''' price at that site times Offset, and only packages whose country code matches the site's are
    ''' kept.
    ''' </summary>
    Public Function GetDefaultHottdeskPackageBySiteID(ByVal SiteID As String) As DataTable
        Dim strSQL As String = _
            "select p.PackageID, p.Description, p.ItemID, v.SiteID, v.BasePrice * Offset as 'Price' " & _
            "from tblHottdeskPackage p " & _
            "join view_AvailableItemPrice v on v.ItemID = p.ItemID " & _
            "join view_Site s on s.SiteId = v.SiteID and p.CountryCode = s.CountryCode " & _
            "where p.Status = 1 and v.SiteID = @SiteId"

        Dim mySqlCommand As New SqlCommand(strSQL, MyConnection)
        Dim mySqlDataSet As New DataSet()
        Try
            mySqlCommand.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            mySqlCommand.Connection.Open()
            Dim mySqlDataAdapter As New SqlDataAdapter(mySqlCommand)
            ' The result is stored under the view_HottdeskPackage table name, the same name
            ' GetHottdeskPackageBySiteID uses.
            mySqlDataAdapter.Fill(mySqlDataSet, view_HottdeskPackage)
            GetDefaultHottdeskPackageBySiteID = mySqlDataSet.Tables(view_HottdeskPackage)
        Catch myException As Exception
            LogErr(myException.ToString)
            Throw myException
        Finally
            mySqlCommand.Connection.Close()
            mySqlCommand.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Return the invoice data of the specified hottdesk user
    ''' </summary>
    ''' <param name="Username">Hottdesk Username</param>
    ''' <remarks>This function was revised to use Stored Procedure</remarks>
    Public Shared Function GetHottdeskInvoiceView(ByVal Username As String, ByVal ConnectionStr As String) As DataSet
        ' Shared invoice read for hottdesk users on a new connection from ConnectionStr; unlike
        ' the V2 form, it has no exemption step.
        Try
            Dim ds As New DataSet
            Dim sda As New SqlDataAdapter()

            Dim myCommand As New SqlCommand(sp_GetInvoiceForHottdesk)
            sda.SelectCommand = myCommand

            'Some hottdesk user has huge invoice entries per month
            'Increase the Timeout from the Default 30 seconds to 3 minutes
            myCommand.CommandTimeout = 180
            myCommand.CommandType = CommandType.StoredProcedure
            myCommand.Connection = New SqlConnection(ConnectionStr)
            ' The username is passed under the parameter name @HottdeskID.
            myCommand.Parameters.Add(New SqlParameter("@HottdeskID", Username))

            sda.Fill(ds)

            Return ds
        Catch myException As Exception
            LogErr(myException.ToString)
            Throw myException
        End Try
    End Function


    ''' <summary>
    ''' Looks up a hottdesk ID in tblContact after trimming spaces. The table holds a row for each
    ''' contact with that ID and is empty when none matches. There is no Catch, so errors reach the
    ''' caller without being logged.
    ''' </summary>
    Public Shared Function GetHottdeskUser(ByVal HottdeskUsername As String, ByVal ConnectionStr As String) As DataSet
        Dim myDataSet As New DataSet
        Try
            Dim myCommand As New SqlCommand
            myCommand.Parameters.Add(New SqlParameter("@HottdeskID", HottdeskUsername.Trim))
            myCommand.CommandText = "SELECT HottdeskID FROM tblContact WHERE HottdeskID=@HottdeskID"
            myCommand.Connection = New SqlConnection(ConnectionStr)
            Dim myAdapter As New SqlDataAdapter(myCommand)
            myAdapter.Fill(myDataSet, tblContact)

            Dim index As Integer = myDataSet.Tables(tblContact).Rows.Count
            Return myDataSet

        Finally
            If Not myDataSet Is Nothing Then myDataSet.Dispose()
        End Try
    End Function

#End Region

#Region "PIN Code"

    ''' <summary>
    ''' Loads every row of tblExternalTransaction into a typed OTIISDataSet with no filter; errors
    ''' are neither caught nor logged here.
    ''' </summary>
    Public Function GetInternetUsageTransactions() As DataSet
        Dim myDataSet As New OTIISDataSet
        Dim myCommand As New SqlCommand("SELECT * FROM tblExternalTransaction", SqlConnection1)
        Dim myAdapter As New SqlDataAdapter(myCommand)

        myAdapter.Fill(myDataSet, tblExternalTransaction)
        Return myDataSet
    End Function

    ''' <summary>
    ''' Rebuilds the internet-usage charges for one location and item. Existing external
    ''' transactions are removed first. One new transaction is then added for each usage row whose
    ''' ClientID resolves to a client, and the new rows are saved in a single Update.
    ''' </summary>
    Public Function PostInternetUsageTransactions(ByVal Username As String, ByVal ItemID As String, ByVal ItemCode As String, ByVal LocationCode As String, ByVal PeriodCode As String) As DataSet
        ' Removal happens before the summary is read, so when the summary is Nothing the old
        ' charges are still gone and an empty DataSet is returned.
        RemoveExternalTransaction(LocationCode, ItemID)

        Dim UsageDataSet As DataSet = GetInternetUsageSummary(LocationCode, PeriodCode)
        If UsageDataSet Is Nothing Then Return New DataSet

        Dim myDataSet As New OTIISDataSet
        For Each myRow As DataRow In UsageDataSet.Tables(0).Rows
            ' Rows with a NULL ClientID are skipped, as are IDs that GetClientForNetBilling cannot
            ' resolve.
            If myRow(colClientID) IsNot DBNull.Value Then
                Dim myClientRow As OTIISDataSet.tblClientRow = GetClientForNetBilling(CStr(myRow(colClientID)))

                'ignore invalid clientID
                If myClientRow Is Nothing Then Continue For

                ' Each charge is booked to the client's own ID, code and default site, with the
                ' amount worked out by GetClientCharge from the usage row.
                AddExternalTransaction(myDataSet, ItemID, ItemCode, Username, myClientRow.ClientID, myClientRow.ClientCode, myClientRow.DefaultSite, GetClientCharge(myRow), "Internet usage charge for " & myClientRow.ClientID)
            End If
        Next

        ' The adapter inserts the rows added to myDataSet. By default a successful Update also
        ' accepts the changes, so the returned rows are then marked Unchanged.
        sdaExternalTransaction.Update(myDataSet, tblExternalTransaction)

        Return myDataSet
    End Function

#End Region

End Class
