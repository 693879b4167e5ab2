' Displays the queue of batch requests in a grid and lets the user cancel the selected one.
' ShowRequests and the cancel handler both get a fresh DataView from Globals.DocGenSystem, bind it
' to dgRequest and refresh the two status panels. The request count and the job count are re-read
' after each load or cancel. The form keeps only the current view, and any earlier view is
' disposed before it is replaced.
Imports System.Text
Imports ValbeRel

Public Class frmBatchRequestView
    Inherits System.Windows.Forms.Form

    Dim theView As DataView

    Dim _RateList As ArrayList
    Dim _ViewList As ArrayList

    Private Const MinuteUnit As Integer = 1000 * 60

    ''' <summary>
    ''' Expects MdiParent to be set before it is called, because the parent's cursor is reset here.
    ''' The status text is cleared first so no stale job count shows while the list loads.
    ''' </summary>
    Friend Sub ShowRequests()
        StatusBarPanel2.Text = ""
        LoadBatchRequestList()
        Me.MdiParent.Cursor = Cursors.Default
        Me.Show()
    End Sub

    Friend Sub LoadBatchRequestList()
        ' Disposes the previous view so that only one bound view is alive at a time.
        If Not theView Is Nothing Then
            theView.Dispose()
            theView = Nothing
        End If
        Try
            theView = Globals.DocGenSystem.GetBatchRequestStatusView
            Me.dgRequest.DataSource = theView
            Me.StatusBarPanel1.Text = "No of Batch Request in Queue:" & theView.Count

        Catch ioe As InvalidOperationException
            Globals.LogErr(ioe.ToString)
            OTIISMessageBox.Show("Operation was not completed. Please try again", "Operation Not Completed", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            OTIISMessageBox.Show("System is too busy. Please try again later", "System too busy", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Finally
            If Not theView Is Nothing Then
                Me.StatusBarPanel1.Text = "No of Batch Request in Queue:" & theView.Count
            Else
                Me.StatusBarPanel1.Text = "No of Batch Request in Queue: "
            End If
            Me.StatusBarPanel2.Text = "No of Jobs in Queue:" & Globals.DocGenSystem.CurrentNoOfJob()
            Me.Cursor = Cursors.Default
            Me.MdiParent.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Blocks until at least 18 worker threads are free, checking every 100 ms. For example, with
    ''' 10 free it keeps looping until 8 more are released. DoEvents keeps the form responsive
    ''' meanwhile. Any error ends the wait silently, and the result is always True.
    ''' </summary>
    Public Function WaitForThreadPool() As Boolean
        Try
            Dim iCPU As Integer
            Dim iIO As Integer
            System.Threading.ThreadPool.GetAvailableThreads(iCPU, iIO)
            'To make it consistant, just check the CPU threads, since we won't have any IO threads in our child process
            While iCPU < 18
                'Sleep for 100 milliseconds
                System.Threading.ThreadPool.GetAvailableThreads(iCPU, iIO)
                System.Threading.Thread.Sleep(100)
                Application.DoEvents()
            End While
        Catch ex As Exception
            'ignore any error
        End Try
        Return True
    End Function


    Private Sub dgRequest_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgRequest.CurrentCellChanged
        ' Selects the whole current row, so the highlight matches the row the cancel button acts
        ' on. An index of -1 means no row is current.
        If Me.dgRequest.CurrentRowIndex > -1 Then
            Me.dgRequest.Select(Me.dgRequest.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnCancelReq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelReq.Click
        Try
            If dgRequest.CurrentRowIndex > -1 Then
                ' The grid is bound to theView, so the current row index is used to read theView
                ' directly.
                Dim requestID As Integer = theView.Item(dgRequest.CurrentRowIndex).Row("RequestID")
                Dim requestBy As String = theView.Item(dgRequest.CurrentRowIndex).Row("Otiisuser")
                Dim requestDate As DateTime = theView.Item(dgRequest.CurrentRowIndex).Row("DateCreated")

                Dim sb As New StringBuilder

                sb.Append("Are you sure you wish to cancel this request?" + vbCrLf)
                sb.Append("-----------------------------------------" + vbCrLf)
                sb.Append("Requested by : " & requestBy & vbCrLf)
                sb.Append("Request Date : " & requestDate & vbCrLf)

                ' The default button is No, so pressing Enter by accident does not cancel a
                ' request.
                If OTIISMessageBox.Show(sb.ToString, "Cancel Request", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    Me.Cursor = Cursors.WaitCursor
                    Globals.DocGenSystem.CancelBatchReport(requestID)
                    Me.StatusBarPanel1.Text = "RequestID: " & requestID & " has been canceled"
                End If

                'Get latest batch request screen
                theView = Globals.DocGenSystem.GetBatchRequestStatusView
                Me.dgRequest.DataSource = theView
                Me.StatusBarPanel1.Text = "No of Request:" & theView.Count
                Me.StatusBarPanel2.Text = "No of Jobs in Queue:" & Globals.DocGenSystem.CurrentNoOfJob()
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            OTIISMessageBox.Show("Your cancel request failed." & vbCrLf & _
            "Please check the status of the request or contact your local support team.", _
            "File Not Found", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Me.StatusBarPanel1.Text = "Failed to download file"
            Globals.LogErr(ex.ToString)
        Finally
            ' Refreshes the job count and restores the cursor even when the cancel failed.
            StatusBarPanel2.Text = "No of Jobs in Queue:" & Globals.DocGenSystem.CurrentNoOfJob()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
