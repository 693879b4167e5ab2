' Handles concurrency conflicts, a task cleanup query, and saving booking, recurring charge and
' invoice preview changes, mostly inside SQL transactions. SaveRecurringCharge keeps its
' transaction in the shared trans field for the length of the save, and
' GetConcurrentUpdateException attaches whatever trans holds to its select. Preview data goes
' through MyConnection, while recurring charges and concurrency lookups use SqlConnection1.
' SaveChanges runs the preview save, then the recurring charge save, then the single-argument
' SaveChanges.
#Region "DataTables"
Imports ElmeZo

Imports System.Data.SqlClient

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component


#Region " Component Designer generated code "
#End Region

#Region "Table Name"
    ''' <summary>
    ''' tblInvoicePreview is the name HasPreviewUpdate looks up in the incoming DataSet to decide
    ''' whether a preview save is needed.
    ''' </summary>
    Public Const tblCurrentTransaction As String = "tblCurrentTransaction"
    Friend Const tblInvoicePreview As String = "tblInvoicePreview"
    Friend Const tblRecurringCharge As String = "tblRecurringCharge"
    Friend Const tblTaskRecord As String = "tblTaskRecord"
#End Region
    ''' <summary>
    ''' Set only by SaveRecurringCharge and reset to Nothing in its Finally block; while it is
    ''' Nothing, the concurrency select in GetConcurrentUpdateException runs without a transaction.
    ''' </summary>
    Private trans As SqlClient.SqlTransaction

#Region "Private Methods"


    ''' <summary>
    ''' Reads the current server row through the row's own select command and copies each matching
    ''' column value into its cell's DataOnServer, then wraps the row and Topic in the returned
    ''' exception. If the select finds no row, the cells keep their earlier values and the exception
    ''' is still returned.
    ''' </summary>
    Public Function GetConcurrentUpdateException(ByVal ConcurrentData As ConcurrentDataRow, ByVal Topic As String) As ConcurrentUpdateException

        Dim theDataSet As New DataSet
        Try
            Dim SqlCom As SqlCommand = ConcurrentData.GetSelectCmdWithParam(Me.SqlConnection1)

            SqlCom.Transaction = trans

            Dim sda As New SqlDataAdapter(SqlCom)
            sda.Fill(theDataSet, ConcurrentData.TableName)

            ' Only the first returned row is compared; any further rows are ignored.
            If theDataSet.Tables(0).Rows.Count > 0 Then
                Dim ccell As ConcurrentDataCell
                Dim theDataRow As DataRow
                theDataRow = theDataSet.Tables(0).Rows(0)

                For i As Integer = 0 To theDataRow.Table.Columns.Count - 1
                    For j As Integer = 0 To ConcurrentData.ConcurrentCellCount - 1
                        ccell = ConcurrentData.GetConcurrentCell(j)
                        ' Matching ignores case and surrounding spaces, so a cell named " amount"
                        ' receives the value of column "Amount"; a cell with no matching column is
                        ' left unchanged.
                        If ccell.DataColumnName.Trim.ToUpper = theDataRow.Table.Columns(i).ColumnName.ToUpper.Trim Then
                            ccell.DataOnServer = theDataRow(i)
                        End If
                    Next
                Next
            End If

            Return (New ConcurrentUpdateException(ConcurrentData, Topic))
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        Finally
            ' The DataSet is disposed after the exception is built; the cells already hold the
            ' copied values.
            If Not theDataSet Is Nothing Then
                theDataSet.Dispose()
            End If
        End Try
    End Function


    ''' <summary>
    ''' Runs UpdateCmd as plain SQL text only when HasDataToUpdate is true, opening and closing
    ''' SqlConnection1 itself. That connection must be closed on entry, because opening an already
    ''' open SqlConnection throws.
    ''' </summary>
    Public Sub ForceConcurrentDataUpdate(ByVal ConcurrentData As ConcurrentData)

        Dim sqlCmd As SqlCommand = Nothing

        If ConcurrentData.HasDataToUpdate Then

            Try

                sqlCmd = New SqlCommand(ConcurrentData.UpdateCmd, Me.SqlConnection1)

                sqlCmd.Connection.Open()
                sqlCmd.ExecuteNonQuery()

            Finally
                If sqlCmd.Connection.State <> ConnectionState.Closed Then
                    sqlCmd.Connection.Close()
                End If
            End Try

        End If
    End Sub
#End Region

#Region "Data Integrity Check"
    ''' <summary>
    ''' Removes tblCurrentTransaction rows whose TaskRecordID is set but no longer exists in
    ''' tblTaskRecord; rows with a null TaskRecordID are kept. Errors are logged and not rethrown.
    ''' </summary>
    Private Function CheckDataIntegrity() As Integer

        Dim sqlCmd As SqlCommand = Nothing
        Dim sqlStr As String

        'Delete tasks that have been deleted, but are still in the CurrentTransaction tbl.
        sqlStr = "delete from tblCurrentTransaction where not TaskRecordID is null and Not TaskRecordID in " & _
                 "(Select TaskRecordID from tblTaskRecord)"

        Try
            sqlCmd = New SqlCommand(sqlStr, Me.SqlConnection1)
            sqlCmd.Connection.Open()
            sqlCmd.ExecuteNonQuery()

        Catch ex As Exception
            LogErr(ex.ToString)
        Finally
            If sqlCmd.Connection.State <> ConnectionState.Closed Then
                sqlCmd.Connection.Close()
            End If
        End Try


    End Function
#End Region

#Region "Save Changes"

    ''' <summary>
    ''' Both adapters receive the same DataSet, booking summary first, and the same instance is
    ''' returned. No transaction is opened in this method.
    ''' </summary>
    Public Function SaveBookingTransactions(ByVal theChanges As DataSet) As DataSet
        Me.sdaBookingSummary.Update(theChanges)
        Me.sdaCurrentTransaction.Update(theChanges)
        Return theChanges
    End Function

    ''' <summary>
    ''' Replaces all recurring charges of the site in one transaction: nothing is committed unless
    ''' both the delete and the update succeed. Any error is rolled back and rethrown, a SqlException
    ''' also logged. The connection stays open afterwards.
    ''' </summary>
    Public Sub SaveRecurringCharge(ByVal theChanges As DataSet, ByVal SiteID As String, ByVal PeriodCode As String)

        Try
            ' The connection is opened here if needed and is not closed afterwards.
            If Me.SqlConnection1.State <> ConnectionState.Open Then Me.SqlConnection1.Open()

            trans = Me.SqlConnection1.BeginTransaction

            ' With a local transaction pending, SqlClient throws on any command on that connection
            ' whose Transaction is not set, so all three adapter commands are enlisted before use.
            Me.sdaRecurringCharge.InsertCommand.Transaction = trans
            Me.sdaRecurringCharge.UpdateCommand.Transaction = trans
            Me.sdaRecurringCharge.DeleteCommand.Transaction = trans

            ' Deleting first means the rows in theChanges replace everything stored for the site
            ' rather than merging with it.
            DeleteRecurringCharge(SiteID, PeriodCode, trans)
            UpdateData(theChanges, Me.sdaRecurringCharge, ConcurrencyResolusion.LastOneWin, "")

            trans.Commit()

        Catch ex As System.Data.SqlClient.SqlException
            LogSQLErr(ex)
            RollBackTransaction(trans, ex, False)
            Throw
        Catch ex As Exception
            RollBackTransaction(trans, ex, False)
            Throw

        Finally
            ' Clearing the field stops a later concurrency lookup from attaching a finished
            ' transaction.
            trans = Nothing

        End Try
    End Sub

    ''' <summary>
    ''' Deletes every tblRecurringCharge row for SiteID within the caller's transaction, with a 120
    ''' second timeout. Errors are logged with a prefix and rethrown so the caller can roll back.
    ''' </summary>
    Private Sub DeleteRecurringCharge(ByVal SiteID As String, ByVal PeriodCode As String, ByVal Trans As SqlClient.SqlTransaction)
        Dim sqlStringDelete As String
        Dim Sqlcom As SqlClient.SqlCommand

        sqlStringDelete = "DELETE tblRecurringCharge WHERE SiteID = @SiteID"

        Try
            Sqlcom = New SqlClient.SqlCommand(sqlStringDelete)
            Sqlcom.Transaction = Trans
            Sqlcom.CommandTimeout = 120
            Sqlcom.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            Sqlcom.Parameters.Add(New SqlClient.SqlParameter("@PeriodCode", PeriodCode))
            Sqlcom.Connection = Me.SqlConnection1

            Sqlcom.ExecuteNonQuery()

        Catch ex As Exception
            LogErr("DELETING RECURRING CHARGE:" & vbCrLf & ex.ToString)
            Throw ex
        End Try

    End Sub

#End Region

#Region "Preview Data"
    Public Function GetPreviewData(ByVal SiteID As String, ByVal PeriodCode As String) As DataSet

        Dim myDataSet As DataSet = New DataSet

        Return myDataSet

    End Function
    ''' <summary>
    ''' Returns at once when the preview table has no changes. Otherwise it deletes the site's
    ''' preview data and writes the changes in one transaction. Errors are logged and rolled back
    ''' but not rethrown, and the connection is closed on every path after the early return.
    ''' </summary>
    Public Sub SavePreviewData(ByVal theChanges As DataSet, ByVal SiteID As String, ByVal PeriodCode As String)
        ' This local variable hides the trans field, so concurrency lookups during a preview save
        ' run outside this transaction.
        Dim trans As SqlClient.SqlTransaction = Nothing

        'Only do it if there is changes
        If Not HasPreviewUpdate(theChanges) Then Return
        Try
            If MyConnection.State <> ConnectionState.Open Then MyConnection.Open()
            trans = MyConnection.BeginTransaction
            DeleteInvoicePreviewData(SiteID, PeriodCode, trans)
            UpdatePreviewData(theChanges, trans)

            trans.Commit()

        Catch ex As SqlException
            LogSQLErr(ex)
            RollBackTransaction(trans, ex, True)
        Catch ex As Exception
            LogErr("Preview Data:" & vbCrLf & ex.ToString)
            RollBackTransaction(trans, ex, True)
        Finally
            If MyConnection.State <> ConnectionState.Closed Then
                MyConnection.Close()
            End If
        End Try

    End Sub


    Private Const stp_DeletePreviewInvoiceDataBySite As String = "stp_DeletePreviewInvoiceDataBySite"
    Public Sub DeleteInvoicePreviewData(ByVal SiteID As String, ByVal PeriodCode As String, ByVal myTrans As SqlClient.SqlTransaction)
        Dim sqlCmd As SqlClient.SqlCommand

        sqlCmd = New SqlClient.SqlCommand(stp_DeletePreviewInvoiceDataBySite, MyConnection)
        'build the input parameter for this stored procedure.
        sqlCmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
        sqlCmd.CommandType = CommandType.StoredProcedure

        sqlCmd.CommandTimeout = 120
        sqlCmd.Transaction = myTrans

        sqlCmd.ExecuteNonQuery()
    End Sub

    Private Function HasPreviewUpdate(ByVal theChanges As DataSet) As Boolean
        'Collect changes
        Dim PreviewTBl As DataTable

        PreviewTBl = theChanges.Tables(tblInvoicePreview)
        ' GetChanges returns Nothing when no row is added, modified or deleted. A present table
        ' whose rows are all unchanged therefore gives False.
        If (Not PreviewTBl Is Nothing) AndAlso (Not PreviewTBl.GetChanges Is Nothing) Then
            Return True
        Else
            Return False
        End If
    End Function

#End Region

    ''' <summary>
    ''' The preview delete is committed on its own before SaveChanges runs, so it stays even if the
    ''' later save fails. A SqlException while opening or beginning is logged and rethrown, and
    ''' MyConnection is left open here.
    ''' </summary>
    Public Function ClosePeriod(ByVal theChanges As DataSet, ByVal SiteID As String, ByVal PeriodCode As String, ByVal Username As String) As DataSet

        Dim myTrans As SqlClient.SqlTransaction = Nothing

        Try
            If MyConnection.State <> ConnectionState.Open Then MyConnection.Open()
            myTrans = MyConnection.BeginTransaction

        Catch ex As SqlClient.SqlException
            LogSQLErr(ex)
            Throw

        End Try

        DeleteInvoicePreviewData(SiteID, PeriodCode, myTrans)
        myTrans.Commit()
        SaveChanges(theChanges)

        Return theChanges

    End Function

    ''' <summary>
    ''' Because SavePreviewData swallows its errors, the recurring charge save still runs after a
    ''' preview failure. A recurring charge failure is rethrown, so the final save is skipped.
    ''' </summary>
    Public Function SaveChanges(ByVal theChanges As DataSet, ByVal SiteID As String, ByVal PeriodCode As String) As DataSet

        SavePreviewData(theChanges, SiteID, PeriodCode)
        SaveRecurringCharge(theChanges, SiteID, PeriodCode)
        SaveChanges(theChanges)

        Return theChanges

    End Function


End Class
#End Region
