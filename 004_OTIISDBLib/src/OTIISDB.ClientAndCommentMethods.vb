' Reads and writes client, comment, country, archive, delivery option, manual item, disk usage,
' enquiry book, exchange rate and extension data for the OTIISDB component through ADO.NET against
' SQL Server. Read methods build a new DataSet and fill named tables into it, then return it. The
' filling goes through shared adapter fields, through Read... helpers that take the DataSet and a
' site, or through adapters made for that one call. Writes run stored procedures or a direct
' insert on SqlConnection1 or MyConnection, and methods that open a connection themselves close it
' again in Finally. Errors go to LogErr, and most methods rethrow them.
Imports System.Data.SqlClient
Imports OTIISDBLib.OTIISDataSet
Imports OTIISDBLib.CommentsDataSetTableAdapters
Imports OTIISDBLib.ContractsDataSet
Imports OTIISDBLib.CreditCardConfigDataSet

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Client Management "
    ''' <summary>
    ''' Returns a site's terminated clients together with their addresses, contacts, delivery
    ''' options and PIN codes, each in its own table of one DataSet. WhereStr is reused inside every
    ''' subquery, so the child tables hold rows only for the clients loaded into the client table. A
    ''' site with no terminated clients leaves the child tables without rows.
    ''' </summary>
    Public Function GetArchivedClients(ByVal SiteID As String) As DataSet
        Dim ds As New DataSet
        Dim WhereStr As String = " Where DefaultSite=@SiteID AND Terminated = 1"
        Try
            ' The shared adapter's command text is replaced here and not restored. Any later Fill
            ' on sdaClient runs this archived-client query until other code sets its text again.
            sdaClient.SelectCommand.CommandText = "SELECT * From tblClient" & WhereStr
            ' The parameters are cleared first because the adapter is a shared field. An earlier
            ' call may have left parameters on it, and they would otherwise be sent with this
            ' query.
            sdaClient.SelectCommand.Parameters.Clear()
            sdaClient.SelectCommand.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            ' Fill opens and closes the connection itself when it finds it closed, so these reads
            ' need no explicit Open.
            sdaClient.Fill(ds, tblClient)
            ' Each child query gets its own @SiteID parameter, because a parameter belongs to one
            ' command's collection.
            sdaAddress.SelectCommand.CommandText = "SELECT * FROM tblAddress WHERE ClientID in ( SELECT ClientID From tblClient " & WhereStr & ")"
            sdaAddress.SelectCommand.Parameters.Clear()
            sdaAddress.SelectCommand.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            sdaAddress.Fill(ds, tblAddress)
            sdaContact.SelectCommand.CommandText = "SELECT * FROM tblContact WHERE ClientID in ( SELECT ClientID From tblClient " & WhereStr & ")"
            sdaContact.SelectCommand.Parameters.Clear()
            sdaContact.SelectCommand.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            sdaContact.Fill(ds, tblContact)
            sdaDeliveryOption.SelectCommand.CommandText = "SELECT * FROM tblDeliveryOption WHERE ClientID in ( SELECT ClientID FROM tblClient " & WhereStr & ")"
            sdaDeliveryOption.SelectCommand.Parameters.Clear()
            sdaDeliveryOption.SelectCommand.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            sdaDeliveryOption.Fill(ds, tblDeliveryOption)
            sdaPINCode.SelectCommand.CommandText = "SELECT * FROM tblPINCode WHERE ClientID in ( SELECT ClientID FROM tblClient " & WhereStr & ")"
            sdaPINCode.SelectCommand.Parameters.Clear()
            sdaPINCode.SelectCommand.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            sdaPINCode.Fill(ds, tblPINCode)

            ' The DataSet is returned only after all five fills succeed. A failure in any one of
            ' them discards the tables already loaded.
            Return ds

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex

        End Try

    End Function

    ''' <summary>
    ''' Fills a fresh DataSet through ReadtblBookningAfterHourRule, which receives the site filter
    ''' and decides the table names.
    ''' </summary>
    Public Function GetBookingAfterHourRule(ByVal SiteID As String) As DataSet
        Dim ds As New DataSet
        Try
            ReadtblBookningAfterHourRule(ds, SiteID)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Both CBS reads go into one DataSet, client rows first and team allocations second. If the
    ''' second read fails, the first is lost too, because the DataSet is never returned.
    ''' </summary>
    Public Function GetAllCBSAllocations(ByVal SiteID As String) As DataSet
        Dim ds As New DataSet
        Try
            ReadtblCBSClient(ds, SiteID)
            ReadtblCBSTeamAllocation(ds, SiteID)
            Return ds

        Catch ex As Exception
            LogErr("Reading tblClientPaymentContact: " & ex.ToString)
            Throw ex

        End Try
    End Function

    'Description: get tblClientBankAccount for clientID
    Public Function GetClientAccount(ByVal ClientID As String) As DataSet
        ' Uses a command and adapter made for this call on SqlConnection1 instead of a shared
        ' adapter, so no command state is left behind. A client without bank account rows gives an
        ' empty table.
        Dim ds As New DataSet
        Try
            Dim sqlCmd As New SqlClient.SqlCommand("SELECT * FROM tblClientBankAccount WHERE ClientID=@ClientID", SqlConnection1)
            sqlCmd.Parameters.Add(New SqlParameter("@ClientID", ClientID))
            Dim sda As New SqlClient.SqlDataAdapter(sqlCmd)

            sda.Fill(ds, tblClientBankAccount)
            Return ds

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex

        End Try
    End Function

    'Description: get tblClientGuarantor for clientID
    Public Function GetGuarantor(ByVal ClientID As String) As DataSet
        ' Same pattern as GetClientAccount: one parameterized select filled into a new DataSet
        ' under the guarantor table name.
        Dim ds As New DataSet
        Try
            Dim sqlCmd As New SqlClient.SqlCommand("SELECT * FROM tblClientGuarantor WHERE ClientID=@ClientID", SqlConnection1)
            sqlCmd.Parameters.Add(New SqlParameter("@ClientID", ClientID))
            Dim sda As New SqlClient.SqlDataAdapter(sqlCmd)
            sda.Fill(ds, tblClientGuarantor)
            Return ds

        Catch ex As Exception
            LogErr("Reading tblClientGuarantor: " & ex.ToString)
            Throw ex

        End Try
    End Function

    'Description: get tblClientTaxNumber for clientID
    Public Function GetTaxNumber(ByVal ClientID As String) As DataSet
        Dim ds As New DataSet
        Try

            Dim sqlCmd As New SqlClient.SqlCommand("SELECT * FROM tblClientTaxNumber WHERE ClientID=@ClientID", SqlConnection1)
            sqlCmd.Parameters.Add(New SqlParameter("@ClientID", ClientID))
            Dim sda As New SqlClient.SqlDataAdapter(sqlCmd)
            sda.Fill(ds, tblClientTaxNumber)
            Return ds

        Catch ex As Exception
            LogErr("Reading tblClientTaxNumber: " & ex.ToString)
            Throw ex

        End Try
    End Function

    ''' <summary>
    ''' Only three columns are read, so the result table holds ClientID, ContactNo and Createdby and
    ''' nothing else. Both keys must match, and ContactNo is sent as an integer parameter.
    ''' </summary>
    Public Function GetContactIDCheck(ByVal ClientID As String, ByVal ContactNo As Integer) As DataSet
        Dim ds As New DataSet
        Try
            Dim sqlCmd As New SqlClient.SqlCommand("SELECT ClientID, ContactNo, Createdby FROM tblContactIDCheck WHERE ClientID=@ClientID AND ContactNo=@ContactNo ", SqlConnection1)
            sqlCmd.Parameters.Add(New SqlParameter("@ClientID", ClientID))
            sqlCmd.Parameters.Add(New SqlParameter("@ContactNo", ContactNo))
            Dim sda As New SqlClient.SqlDataAdapter(sqlCmd)
            sda.Fill(ds, tblContactIDCheck)

            Return ds

        Catch ex As Exception
            LogErr("Reading tblContactIDCheck: " & ex.ToString)
            Throw ex

        End Try
    End Function

    Public Function GetPaymentContact(ByVal ClientID As String) As DataSet
        Dim ds As New DataSet
        Try

            ' The alias cp does not change the result: every column of the payment contact rows
            ' for the one client is returned.
            Dim sqlCmd As New SqlClient.SqlCommand("SELECT cp.* FROM tblClientPaymentContact cp WHERE cp.ClientID=@ClientID", SqlConnection1)
            sqlCmd.Parameters.Add(New SqlParameter("@ClientID", ClientID))
            Dim sda As New SqlClient.SqlDataAdapter(sqlCmd)
            sda.Fill(ds, tblClientPaymentContact)

            Return ds

        Catch ex As Exception
            LogErr("Reading tblClientPaymentContact: " & ex.ToString)
            Throw ex

        End Try
    End Function

#End Region

#Region "Comments"

    ''' <summary>
    ''' Lazily created adapter for tblComments. The first read of staComments builds it and binds it
    ''' to MyConnection, and later reads reuse the same instance. Its connection is set only at
    ''' creation.
    ''' </summary>
    Private _staComments As tblCommentsTableAdapter
    Private ReadOnly Property staComments() As tblCommentsTableAdapter
        Get
            If _staComments Is Nothing Then
                _staComments = New tblCommentsTableAdapter
                _staComments.Connection = MyConnection
            End If
            Return _staComments
        End Get
    End Property

    ''' <summary>
    ''' Same lazy pattern as staComments. Each comment kind has its own cached adapter, and all of
    ''' them are bound to MyConnection.
    ''' </summary>
    Private _staCommentsSnr As tblCommentsSnrTableAdapter
    Private ReadOnly Property staCommentsSnr() As tblCommentsSnrTableAdapter
        Get
            If _staCommentsSnr Is Nothing Then
                _staCommentsSnr = New tblCommentsSnrTableAdapter
                _staCommentsSnr.Connection = MyConnection
            End If
            Return _staCommentsSnr
        End Get
    End Property


    Private _staCommentsOutstanding As tblCommentsOutstandingTableAdapter
    Private ReadOnly Property staCommentsOutstanding() As tblCommentsOutstandingTableAdapter
        Get
            If _staCommentsOutstanding Is Nothing Then
                _staCommentsOutstanding = New tblCommentsOutstandingTableAdapter
                _staCommentsOutstanding.Connection = MyConnection
            End If
            Return _staCommentsOutstanding
        End Get
    End Property

    Private _staCommentsOutstandingSnr As tblCommentsOutstandingSnrTableAdapter
    Private ReadOnly Property staCommentsOutstandingSnr() As tblCommentsOutstandingSnrTableAdapter
        Get
            If _staCommentsOutstandingSnr Is Nothing Then
                _staCommentsOutstandingSnr = New tblCommentsOutstandingSnrTableAdapter
                _staCommentsOutstandingSnr.Connection = MyConnection
            End If
            Return _staCommentsOutstandingSnr
        End Get
    End Property

    Private _staCommentsVariation As tblCommentsVariationTableAdapter
    Private ReadOnly Property staCommentsVariation() As tblCommentsVariationTableAdapter
        Get
            If _staCommentsVariation Is Nothing Then
                _staCommentsVariation = New tblCommentsVariationTableAdapter
                _staCommentsVariation.Connection = MyConnection
            End If
            Return _staCommentsVariation
        End Get
    End Property

    Private _staCommentsVariationSnr As tblCommentsVariationSnrTableAdapter
    Private ReadOnly Property staCommentsVariationSnr() As tblCommentsVariationSnrTableAdapter
        Get
            If _staCommentsVariationSnr Is Nothing Then
                _staCommentsVariationSnr = New tblCommentsVariationSnrTableAdapter
                _staCommentsVariationSnr.Connection = MyConnection
            End If
            Return _staCommentsVariationSnr
        End Get
    End Property

    ''' <summary>
    ''' Loads all six comment tables for a site into one DataSet, in this order: plain, Snr,
    ''' outstanding, outstanding Snr, variation, variation Snr. Throw with no argument rethrows the
    ''' caught exception as it was.
    ''' </summary>
    Public Function GetAllComments(ByVal SiteID As String) As DataSet
        Dim ds As New DataSet
        Try
            ReadtblComments(ds, SiteID)
            ReadtblCommentsSnr(ds, SiteID)
            ReadtblCommentsOutstanding(ds, SiteID)
            ReadtblCommentsOutstandingSnr(ds, SiteID)
            ReadtblCommentsVariation(ds, SiteID)
            ReadtblCommentsVariationSnr(ds, SiteID)
            Return ds

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw

        End Try
    End Function

    ''' <summary>
    ''' Chooses the table adapter by CommentType and returns its GetComments value for the invoice,
    ''' converted with CStr. A CommentType value not listed in the Select falls through and yields
    ''' String.Empty.
    ''' </summary>
    Public Function GetComments(ByVal InvoiceNo As String, ByVal CommentType As CommentType) As String
        Try
            Select Case CommentType
                Case CommentType.Comments
                    Return CStr(staComments.GetComments(InvoiceNo))
                Case CommentType.CommentsSnr
                    Return CStr(staCommentsSnr.GetComments(InvoiceNo))
                Case CommentType.CommentsOutstanding
                    Return CStr(staCommentsOutstanding.GetComments(InvoiceNo))
                Case CommentType.CommentsOutStandingSnr
                    Return CStr(staCommentsOutstandingSnr.GetComments(InvoiceNo))
            End Select
            Return String.Empty
        Catch ex As SqlException
            Globals.LogSQLErr(ex)
            Throw
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Variation comments are keyed by invoice and activity. Unlike GetComments, an unmatched type
    ''' returns Nothing, so callers must handle both Nothing and a string.
    ''' </summary>
    Public Function GetVariationComments(ByVal InvoiceNo As String, ByVal ActivityID As String, ByVal VariationCommentsType As VariationCommentType) As String
        Try
            Select Case VariationCommentsType
                Case VariationCommentType.CommentsVariation
                    Return CStr(staCommentsVariation.GetComments(InvoiceNo, ActivityID))
                Case VariationCommentType.CommentsVariationSnr
                    Return CStr(staCommentsVariationSnr.GetComments(InvoiceNo, ActivityID))
                Case Else
                    Return Nothing
            End Select
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Writes one comment through the stored procedure named by stp_UpsertCommentByType. The
    ''' procedure receives client, period, text, user and the CommentType enum value as parameters.
    ''' </summary>
    Public Sub UpdateComments(ByVal ClientID As String, ByVal PeriodCode As String, ByVal Comments As String, ByVal Username As String, ByVal CommentType As CommentType)
        Dim sqlComments As New SqlCommand(stp_UpsertCommentByType, MyConnection)
        sqlComments.CommandType = CommandType.StoredProcedure
        sqlComments.Parameters.Add(New SqlParameter("@ClientID", ClientID))
        sqlComments.Parameters.Add(New SqlParameter("@PeriodCode", PeriodCode))
        sqlComments.Parameters.Add(New SqlParameter("@Comments", Comments))
        sqlComments.Parameters.Add(New SqlParameter("@Username", Username))
        sqlComments.Parameters.Add(New SqlParameter("@CommentType", CommentType))
        Try
            ' The connection is opened only when it is not already open, but Finally closes it in
            ' every case. A caller that had MyConnection open before the call finds it closed
            ' afterwards.
            If sqlComments.Connection.State <> ConnectionState.Open Then
                sqlComments.Connection.Open()
            End If
            sqlComments.ExecuteNonQuery()
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally
            If sqlComments.Connection.State <> ConnectionState.Closed Then
                sqlComments.Connection.Close()
            End If
            ' The command is disposed after the connection is closed. The connection is a shared
            ' field, so it is only closed, never disposed here.
            sqlComments.Dispose()
        End Try
    End Sub

    Public Sub UpdateVariationComments(ByVal ClientID As String, ByVal PeriodCode As String, ByVal ActivityID As String, ByVal Comments As String, ByVal Username As String, ByVal CommentType As VariationCommentType)
        Dim sqlComments As New SqlCommand(stp_UpsertVariationCommentByType, MyConnection)
        sqlComments.CommandType = CommandType.StoredProcedure
        sqlComments.Parameters.Add(New SqlParameter("@ClientID", ClientID))
        sqlComments.Parameters.Add(New SqlParameter("@PeriodCode", PeriodCode))
        sqlComments.Parameters.Add(New SqlParameter("@ActivityID", ActivityID))
        sqlComments.Parameters.Add(New SqlParameter("@Comments", Comments))
        sqlComments.Parameters.Add(New SqlParameter("@Username", Username))
        sqlComments.Parameters.Add(New SqlParameter("@CommentType", CommentType))
        Try
            If sqlComments.Connection.State <> ConnectionState.Open Then
                sqlComments.Connection.Open()
            End If
            sqlComments.ExecuteNonQuery()
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally
            If sqlComments.Connection.State <> ConnectionState.Closed Then
                sqlComments.Connection.Close()
            End If
            sqlComments.Dispose()
        End Try
    End Sub

#End Region

#Region " Country Management "
    ''' <summary>
    ''' No parameters are set here, so the result is whatever sdaCountry's existing select command
    ''' returns.
    ''' </summary>
    Public Function GetAllCountries() As DataSet
        Dim ds As New DataSet
        Try
            sdaCountry.Fill(ds, tblCountry)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex

        End Try
    End Function
#End Region

#Region " CC Access History "
    ''' <summary>
    ''' Inserts one row recording that Username accessed the card data of ClientID. The table name
    ''' includes its database and schema, so the insert targets that database whatever the
    ''' connection's default database is.
    ''' </summary>
    Public Sub RecordCCAccessHistory(ByVal Username As String, ByVal ClientID As String)
        Dim CC_Access_History_ins As New SqlClient.SqlCommand( _
        "INSERT INTO [TELTELIN_OTIIS].[dbo].[tblCreditCardAccessHistory]" & _
        "([Username], [ClientID]) " & _
        "VALUES (@Username ,@ClientID)", MyConnection)

        CC_Access_History_ins.Parameters.Add(New SqlClient.SqlParameter("@Username", Username))
        CC_Access_History_ins.Parameters.Add(New SqlClient.SqlParameter("@ClientID", ClientID))

        ' BeginTransaction needs an open connection, so the open comes first. The transaction is
        ' begun on MyConnection, which is also the command's connection, so the two match.
        Try
            If CC_Access_History_ins.Connection.State <> ConnectionState.Open Then
                CC_Access_History_ins.Connection.Open()
            End If

            'Transaction
            CC_Access_History_ins.Transaction = MyConnection.BeginTransaction()
            CC_Access_History_ins.ExecuteNonQuery()
            'Commit Transaction
            CC_Access_History_ins.Transaction.Commit()
        Catch ex As Exception
            LogErr(ex.ToString)
            ' On failure the transaction is handed to RollBackTransaction with True. This method
            ' has no Throw of its own.
            RollBackTransaction(CC_Access_History_ins.Transaction, ex, True)
        Finally
            ' The connection is closed before the transaction is disposed and cleared from the
            ' command, so the command holds no transaction afterwards.
            If MyConnection.State <> ConnectionState.Closed Then MyConnection.Close()
            If Not (CC_Access_History_ins.Transaction Is Nothing) Then
                CC_Access_History_ins.Transaction.Dispose()
                CC_Access_History_ins.Transaction = Nothing
            End If
        End Try
    End Sub

#End Region

#Region " Invoice Archive "

    ''' <summary>
    ''' Runs three archive procedures inside one transaction on SqlConnection1, in order: invoice
    ''' data, then enquiry book data, then enquiry data. Either all three take effect, or on an
    ''' error RollBackTransaction is asked to undo them together. ArchiveInvoiceData and
    ''' ArchiveEnquiryData run the same procedures split across two separate transactions.
    ''' </summary>
    Public Sub ArchiveData(ByVal SiteID As String)

        Try
            If SqlConnection1.State <> ConnectionState.Open Then
                SqlConnection1.Open()
            End If

            ' The transaction is kept in the class field trans, which the Catch and Finally blocks
            ' read. Finally disposes it and resets it to Nothing, so the next call starts without
            ' one.
            trans = SqlConnection1.BeginTransaction
            Dim sqlArchiveInvoiceData As New SqlCommand(sp_ArchiveInvoiceData)
            sqlArchiveInvoiceData.CommandType = CommandType.StoredProcedure
            sqlArchiveInvoiceData.Transaction = trans
            sqlArchiveInvoiceData.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            ' Each command gets both the transaction and the connection. SqlClient refuses to
            ' execute a command on a connection with a pending local transaction unless the
            ' command's Transaction is set.
            sqlArchiveInvoiceData.Connection = SqlConnection1
            sqlArchiveInvoiceData.ExecuteNonQuery()

            Dim sqlArchiveEnquiryBookData As New SqlCommand(sp_ArchiveEnquiryBookData)
            sqlArchiveEnquiryBookData.CommandType = CommandType.StoredProcedure
            sqlArchiveEnquiryBookData.Transaction = trans
            sqlArchiveEnquiryBookData.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            sqlArchiveEnquiryBookData.Connection = SqlConnection1
            sqlArchiveEnquiryBookData.ExecuteNonQuery()

            ' Unlike the other two procedures, the enquiry data procedure is given no @SiteID
            ' parameter.
            Dim sqlArchiveEnquiryData As New SqlCommand(sp_ArchiveEnquiryData)
            sqlArchiveEnquiryData.CommandType = CommandType.StoredProcedure
            sqlArchiveEnquiryData.Transaction = trans
            sqlArchiveEnquiryData.Connection = SqlConnection1
            sqlArchiveEnquiryData.ExecuteNonQuery()

            ' Commit is reached only after all three procedures have succeeded.
            trans.Commit()

        Catch ex As Exception
            LogErr(ex.ToString)
            RollBackTransaction(trans, ex, False)
            Throw ex
        Finally
            If Not trans Is Nothing Then
                trans.Dispose()
                trans = Nothing
            End If
            ' The connection is closed after the transaction is disposed, even if it was already
            ' open before the call.
            If SqlConnection1.State <> ConnectionState.Closed Then
                SqlConnection1.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Runs only the invoice archive procedure, in its own transaction, with the same open, commit,
    ''' rollback and cleanup steps as ArchiveData.
    ''' </summary>
    Public Sub ArchiveInvoiceData(ByVal SiteID As String)
        Try
            If SqlConnection1.State <> ConnectionState.Open Then
                SqlConnection1.Open()
            End If
            trans = SqlConnection1.BeginTransaction
            Dim sqlArchiveInvoiceData As New SqlCommand(sp_ArchiveInvoiceData)
            sqlArchiveInvoiceData.CommandType = CommandType.StoredProcedure
            sqlArchiveInvoiceData.Transaction = trans
            sqlArchiveInvoiceData.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            sqlArchiveInvoiceData.Connection = SqlConnection1
            sqlArchiveInvoiceData.ExecuteNonQuery()
            trans.Commit()

        Catch ex As Exception
            LogErr(ex.ToString)
            RollBackTransaction(trans, ex, False)
            Throw ex
        Finally
            If Not trans Is Nothing Then
                trans.Dispose()
                trans = Nothing
            End If
            If SqlConnection1.State <> ConnectionState.Closed Then
                SqlConnection1.Close()
            End If
        End Try
    End Sub

    Public Sub ArchiveEnquiryData(ByVal SiteID As String)
        Try
            If SqlConnection1.State <> ConnectionState.Open Then
                SqlConnection1.Open()
            End If
            trans = SqlConnection1.BeginTransaction

            Dim sqlArchiveEnquiryBookData As New SqlCommand(sp_ArchiveEnquiryBookData)
            sqlArchiveEnquiryBookData.CommandType = CommandType.StoredProcedure
            sqlArchiveEnquiryBookData.Transaction = trans
            sqlArchiveEnquiryBookData.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            sqlArchiveEnquiryBookData.Connection = SqlConnection1
            sqlArchiveEnquiryBookData.ExecuteNonQuery()

            Dim sqlArchiveEnquiryData As New SqlCommand(sp_ArchiveEnquiryData)
            sqlArchiveEnquiryData.CommandType = CommandType.StoredProcedure
            sqlArchiveEnquiryData.Transaction = trans
            sqlArchiveEnquiryData.Connection = SqlConnection1
            sqlArchiveEnquiryData.ExecuteNonQuery()

            trans.Commit()

        Catch ex As Exception
            LogErr(ex.ToString)
            RollBackTransaction(trans, ex, False)
            Throw ex
        Finally
            If Not trans Is Nothing Then
                trans.Dispose()
                trans = Nothing
            End If
            If SqlConnection1.State <> ConnectionState.Closed Then
                SqlConnection1.Close()
            End If
        End Try
    End Sub
#End Region

#Region " Delivery Option Management "
    ''' <summary>
    ''' Delegates to ReadtblDeliveryOption for the site, which fills the fresh DataSet.
    ''' </summary>
    Public Function GetAllDeliveryOptions(ByVal SiteID As String) As DataSet
        Dim ds As New DataSet
        Try
            ReadtblDeliveryOption(ds, SiteID)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

#End Region

#Region " DTManualItem Management"
    ''' <summary>
    ''' Runs the copy procedure with the target site, the source site and the user. Open is called
    ''' without a state check, so SqlConnection1 must be closed on entry. Finally closes it again.
    ''' </summary>
    Public Sub CopyDTManualItems(ByVal TargetSiteID As String, ByVal CopyFromSiteID As String, ByVal Username As String)
        Try
            Dim sqlGetDTitem As New SqlCommand(stp_CopyDTItemToSite)
            sqlGetDTitem.CommandType = CommandType.StoredProcedure
            sqlGetDTitem.Parameters.Add(New SqlParameter("@TargetSite", TargetSiteID))
            sqlGetDTitem.Parameters.Add(New SqlParameter("@CopyFromSite", CopyFromSiteID))
            sqlGetDTitem.Parameters.Add(New SqlParameter("@Username", Username))
            sqlGetDTitem.Connection = SqlConnection1
            sqlGetDTitem.Connection.Open()
            sqlGetDTitem.ExecuteNonQuery()
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally
            If SqlConnection1.State <> ConnectionState.Closed Then
                SqlConnection1.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The master items are filled by sdaDTManualItemMaster with no site filter added here, while
    ''' tblDTManualItem is limited to the given site. Both tables end up in one DataSet.
    ''' </summary>
    Public Function GetDTManualItemData(ByVal SiteID As String) As DataSet
        Dim ds As New DataSet
        Dim sqlDTItem As New SqlDataAdapter("SELECT * FROM tblDTManualItem WHERE SiteID=@SiteID", SqlConnection1)
        Try
            sdaDTManualItemMaster.Fill(ds, tblDTManualItemMaster)
            sqlDTItem.SelectCommand.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            sqlDTItem.Fill(ds, tblDTManualItem)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Fill is called without a table name, so the procedure's result sets land in tables with
    ''' ADO.NET's default names, Table, Table1 and so on. Callers must use those names or indexes.
    ''' </summary>
    Public Function GetDTItemAndPrice(ByVal SiteID As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim sqlGetDTitem As New SqlCommand(stp_GetDTItemPrice, MyConnection)
            sqlGetDTitem.CommandType = CommandType.StoredProcedure
            Dim sda_DTitem As New SqlDataAdapter(sqlGetDTitem)
            sda_DTitem.SelectCommand.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            sda_DTitem.Fill(ds)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function
#End Region

#Region "DiskUsage"
    Public Function GetDiskUsageDefaultRateList(ByVal SiteID As String) As DataSet
        Dim ds As New DataSet
        Dim sqlDiskUsageRateCmd = New SqlClient.SqlCommand("SELECT se.* FROM tblDiskUsageDefaultRate se WHERE se.SiteID=@SiteID", SqlConnection1)
        Try
            Dim sdaDiskUsageDefaultRate As New SqlDataAdapter(sqlDiskUsageRateCmd)
            sdaDiskUsageDefaultRate.SelectCommand.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            sdaDiskUsageDefaultRate.Fill(ds, tblDiskUsageDefaultRate)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as GetDiskUsageDefaultRateList, applied to the virtual package component table
    ''' for the site.
    ''' </summary>
    Public Function GetDiskUsageVirtualPackageCompList(ByVal SiteID As String) As DataSet
        Dim ds As New DataSet
        Dim sqlDiskUsageComplCMD = New SqlClient.SqlCommand("SELECT se.* FROM tblDiskUsageVirtualPackageComp se WHERE se.SiteID=@SiteID", SqlConnection1)
        Try
            Dim sdaDiskUsageVirtualPackageComp As New SqlDataAdapter(sqlDiskUsageComplCMD)
            sdaDiskUsageVirtualPackageComp.SelectCommand.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            sdaDiskUsageVirtualPackageComp.Fill(ds, tblDiskUsageVirtualPackageComp)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function
#End Region

#Region "Enquiry Book Data Management"
    ''' <summary>
    ''' Unlike the other readers, this one fills a typed OTIISDataSet, so the tables it loads follow
    ''' that dataset's schema, and it is returned as a plain DataSet. Five site-filtered reads run
    ''' first. The enquiry source and status lookup tables are then filled from their shared
    ''' adapters, with no site parameter added here.
    ''' </summary>
    Public Function GetAllEnquiryBookData(ByVal SiteID As String) As DataSet
        Dim ds As New OTIISDataSet
        Try
            ReadtblEnquiryBook(ds, SiteID)
            ReadtblEnquiryBook_SuiteDeal(ds, SiteID)
            ReadtblEnquiryBook_SuiteSelection(ds, SiteID)
            ReadtblEnquiryBook_ValueAdd(ds, SiteID)
            ReadtblFollowUpItem(ds, SiteID)
            sdaEnquirySource.Fill(ds, tblEnquirySource)
            sdaEnquiryStatus.Fill(ds, tblEnquiryStatus)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex

        End Try
    End Function


#End Region

#Region "Exchange Rate"
    'Update Exchange Rate
    'sp_UpdateExchangeRate will update the rate in the database with the latest rate form the internet
    ' and it will update the ExchangeRateHistory as well
    Public Sub UpdateExchangeRate(ByVal PeriodCode As String)
        ' The command targets SqlConnection1. Open is called without a state check, so the
        ' connection must be closed on entry.
        Dim sqlUpdateExchangeRateCmd As New SqlClient.SqlCommand(sp_UpdateExchangeRate)
        sqlUpdateExchangeRateCmd.CommandType = CommandType.StoredProcedure
        sqlUpdateExchangeRateCmd.Parameters.Add(New SqlClient.SqlParameter("@PeriodCode", PeriodCode))
        sqlUpdateExchangeRateCmd.Connection = SqlConnection1
        Try
            sqlUpdateExchangeRateCmd.Connection.Open()
            sqlUpdateExchangeRateCmd.ExecuteNonQuery()

        Catch ex As Exception
            ' Errors are only logged here, not rethrown, so the caller cannot tell from this
            ' method whether the update ran.
            LogErr(ex.ToString)
        Finally
            If SqlConnection1.State <> ConnectionState.Closed Then
                SqlConnection1.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Pushes the DataSet's pending row changes through sdaExchangeRateHistory's insert, update and
    ''' delete commands.
    ''' </summary>
    Public Sub UpdateExchangeRateHistory(ByVal ds As DataSet)
        Try
            sdaExchangeRateHistory.Update(ds)
        Catch ex As SqlClient.SqlException
            ' SQL Server reports error 2627 for a primary key or unique constraint violation, and
            ' that case ends the method quietly without logging. Any other SqlException is
            ' rethrown without being logged, because the later Catch does not see exceptions
            ' thrown from this block.
            Select Case ex.Number
                Case 2627
                    Exit Sub
                Case Else
                    Throw ex
            End Select
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Builds a new DataSet with one table holding the history rows for the period. A period with
    ''' no history gives an empty table.
    ''' </summary>
    Public Function GetExchangeRateHistory(ByVal PeriodCode As String) As DataSet
        Try
            Dim ds As New DataSet
            Dim sqlExchangeRateCmd = New SqlClient.SqlCommand("SELECT * FROM tblExchangeRateHistory WHERE PeriodCode=@PeriodCode", SqlConnection1)
            sqlExchangeRateCmd.Parameters.Add(New SqlParameter("@PeriodCode", PeriodCode))
            Dim sdaExchangeRate As New SqlDataAdapter(sqlExchangeRateCmd)
            sdaExchangeRate.Fill(ds, tblExchangeRateHistory)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function
#End Region

#Region "Extension List"
    ''' <summary>
    ''' Extensions are filtered by LocationCode rather than by site, unlike most readers in this
    ''' class.
    ''' </summary>
    Public Function GetAllExtensions(ByVal LocationCode As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim sqlcmd As New SqlClient.SqlCommand("SELECT * FROM tblExtension WHERE LocationCode=@LocationCode", SqlConnection1)
            sqlcmd.Parameters.Add(New SqlParameter("@LocationCode", LocationCode))
            Dim sdaExtension As New SqlClient.SqlDataAdapter(sqlcmd)
            sdaExtension.Fill(ds, tblExtension)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function
#End Region

End Class
