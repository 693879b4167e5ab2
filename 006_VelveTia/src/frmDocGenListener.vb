' Shows the current user's document-generation requests in a grid, lets the user download the
' files of a completed request, and refreshes the list on a timer. ShowRequests fills the rate and
' view combo boxes, loads the list and then starts tmrRefresh. Each refresh goes through
' LoadRequestList, which waits for free thread-pool workers, fetches a fresh DataView and applies
' a date RowFilter chosen by cboView. The view is kept in theView, and the download and validation
' code index it by the grid's current row. The download button and the grid's F5 key are detached
' while a load runs.
Imports System.Collections
Imports System.Threading
Imports System.Data
Imports System.IO
Imports System.ComponentModel
Imports OTIISSystemLib

Imports DocGenLib.clsDocGenSystem
Imports DocGenLib.clsJob
Imports DocGenLib.clsJobQueue
Imports DocGenDBLib.JobTableAdapters
Imports DocGenDBLib
Imports ValbeRel.CustomControl.DataGridFormat

Public Class frmDocGenListener
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The DataView bound to dgRequest. It is replaced and disposed on each reload, so any row
    ''' index into it is valid only for the current load.
    ''' </summary>
    Private theView As DataView
    ''' <summary>
    ''' Refresh intervals in minutes, kept as strings. Their positions match cboRate's items, so
    ''' SelectedIndex looks up the value here.
    ''' </summary>
    Private _RateList As ArrayList
    Private _ViewList As ArrayList
    ''' <summary>
    ''' Milliseconds in one minute, used to turn a rate into a timer interval.
    ''' </summary>
    Private Const MinuteUnit As Integer = 60000

    ''' <summary>
    ''' Order matters here: the combo boxes need items and selections before LoadRequestList reads
    ''' cboView.SelectedIndex, and the timer starts only after the first load.
    ''' </summary>
    Friend Sub ShowRequests()

        ' Reset the No of Jobs in Queue
        StatusBarPanel2.Text = String.Empty

        ' Load the Rate DropDownList
        LoadRate()

        ' Load the Request Status View DropDownList
        LoadView()

        ' Load the Request Status List
        LoadRequestList()

        ' Show the Form
        Show()

        ' Start the Monitoring process
        tmrRefresh.Start()

    End Sub

    ' This function is to load the predefine rate into the rate combo box
    Private Sub LoadRate()
        _RateList = New ArrayList
        _RateList.Add("1")
        _RateList.Add("2")
        _RateList.Add("3")

        ' Setting SelectedIndex below raises cboRate_SelectedIndexChanged, which sets the first
        ' timer interval.
        cboRate.Items.Add(CStr(_RateList.Item(0)))
        cboRate.Items.Add(CStr(_RateList.Item(1)))
        cboRate.Items.Add(CStr(_RateList.Item(2)))

        cboRate.SelectedIndex = 0
    End Sub

    ' This function is to load the request status view into the View Combo box
    Private Sub LoadView()
        _ViewList = New ArrayList
        _ViewList.Add("Last 12 hours")

        cboView.Items.Add(CStr(_ViewList.Item(0)))

        cboView.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Maps the chosen rate to minutes. For example, item "2" gives 2 * 60000 = 120000 ms, so the
    ''' grid refreshes every two minutes.
    ''' </summary>
    Private Sub cboRate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRate.SelectedIndexChanged

        ' Get the selected value 
        Dim theValue As Integer = CInt(_RateList.Item(cboRate.SelectedIndex))

        ' Convert to minute and set as the timer interval
        tmrRefresh.Interval = theValue * MinuteUnit

        ' Refresh the Request status
        If chkDoNotDisplay.Checked Then
            LoadRequestList()
        End If

    End Sub

    Private Sub cboView_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboView.SelectedIndexChanged
        ' Refresh the Request status
        FileterDate()
    End Sub


    ''' <summary>
    ''' Each tick reloads the list. Unless "do not display" is checked, it also restores and
    ''' activates the window so new results are seen.
    ''' </summary>
    Private Sub tmrRefresh_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRefresh.Tick

        ' Refresh the Request status
        LoadRequestList()

        ' Show the Window
        If Not (chkDoNotDisplay.Checked) Then
            Visible = True
            WindowState = FormWindowState.Normal
            Activate()
        End If

    End Sub


    ''' <summary>
    ''' Disposes the old view first, so a failed fetch leaves theView as Nothing and the Finally
    ''' block shows an empty count.
    ''' </summary>
    Friend Sub LoadRequestList()

        If Not theView Is Nothing Then
            theView.Dispose()
            theView = Nothing
        End If

        Try
            ' Disable buttons
            RemoveHandler btnDownload.Click, AddressOf btnDownload_Click
            RemoveHandler dgRequest.KeyDown, AddressOf dgRequest_KeyDown
            btnDownload.Enabled = False

            ' Wait Cursor
            Cursor = Cursors.WaitCursor
            ' The form must have an MdiParent here; both cursors are reset in Finally.
            MdiParent.Cursor = Cursors.WaitCursor

            If WaitForThreadPool() Then
                ' The server query is limited by GetDateToLoad, and FileterDate then narrows the
                ' rows again in memory.
                theView = DocGenSystem.GetRequestStatusView(CurrentUser.Username, GetDateToLoad)
                dgRequest.DataSource = theView
                FileterDate()

                ' Change the No of Jobs in queue
                StatusBarPanel2.Text = "No of Jobs in Queue:" & DocGenSystem.CurrentNoOfJob
            End If

            StatusBarPanel1.Text = "No of Request:" & theView.Count

        Catch ex As InvalidOperationException
            LogErr(ex.ToString)
            OTIISMessageBox.Show("Operation was not completed. Please try again", "Operation Not Completed", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)

        Catch ex As Exception
            LogErr(ex.ToString)
            OTIISMessageBox.Show("System is too busy. Please try again later", "System too busy", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)

        Finally
            If Not theView Is Nothing Then
                StatusBarPanel1.Text = "No of Request:" & theView.Count
            Else
                StatusBarPanel1.Text = "No of Request: "
            End If

            ' Default Cursor
            Cursor = Cursors.Default
            MdiParent.Cursor = Cursors.Default

            ' Enable buttons
            btnDownload.Enabled = True
            ' Removing before adding leaves exactly one subscription for each event, even when
            ' this runs many times. That includes the first subscription from the Handles clause.
            RemoveHandler btnDownload.Click, AddressOf btnDownload_Click
            RemoveHandler dgRequest.KeyDown, AddressOf dgRequest_KeyDown
            AddHandler btnDownload.Click, AddressOf btnDownload_Click
            AddHandler dgRequest.KeyDown, AddressOf dgRequest_KeyDown

        End Try

    End Sub

    ''' <summary>
    ''' Polls every 100 ms until at least 18 worker threads are free, calling DoEvents so the UI
    ''' keeps painting. Errors are swallowed, and every path returns True.
    ''' </summary>
    Function WaitForThreadPool() As Boolean
        ' This function waits until enough worker threads in the threadpool are available.

        Dim WorkerThreadNumber As Integer
        Dim CompletionPortThreadNumber As Integer

        Try
            System.Threading.ThreadPool.GetAvailableThreads(WorkerThreadNumber, CompletionPortThreadNumber)

            Do While WorkerThreadNumber < 18
                System.Threading.ThreadPool.GetAvailableThreads(WorkerThreadNumber, CompletionPortThreadNumber)
                Thread.Sleep(100)
                System.Windows.Forms.Application.DoEvents()
            Loop

        Catch ex As System.Exception
            ' Do nothing
        End Try
        Return True

    End Function

    ''' <summary>
    ''' Sets a "DateCreated &gt;=" RowFilter on the view. Index 0 looks back 12 hours, 1 looks back
    ''' 3 days, 2 looks back 7 days, and any other index falls back to 12 hours. For example, at a
    ''' server time of 10:00, index 0 keeps rows created from 22:00 the day before. The date is
    ''' joined into the filter through its default string conversion.
    ''' </summary>
    Private Sub FileterDate()

        Dim DateFormatString As String = "dd/MM/yyyy hh:mm tt"

        ' Nothing is filtered before the first successful load.
        If theView Is Nothing Then Return

        If cboView.SelectedIndex > -1 Then

            Select Case cboView.SelectedIndex
                Case 0
                    theView.RowFilter = "DateCreated >='" & OTIISSystemLib.Globals.OTIISServerTime.Subtract(New TimeSpan(12, 0, 0)) & "'"
                Case 1
                    theView.RowFilter = "DateCreated >='" & OTIISSystemLib.Globals.OTIISServerTime.Subtract(New TimeSpan(3, 0, 0, 0)) & "'"
                Case 2
                    theView.RowFilter = "DateCreated >='" & OTIISSystemLib.Globals.OTIISServerTime.Subtract(New TimeSpan(7, 0, 0, 0)) & "'"
                Case Else
                    theView.RowFilter = "DateCreated >='" & OTIISSystemLib.Globals.OTIISServerTime.Subtract(New TimeSpan(12, 0, 0)) & "'"
            End Select

        End If

        ' The display format is set on the grid column, not in the filter.
        DataGridTextBoxColumn3.Format = DateFormatString

    End Sub

    ''' <summary>
    ''' Picks the same look-back as FileterDate. Index -1, meaning nothing selected, is treated like
    ''' index 0.
    ''' </summary>
    Private Function GetDateToLoad() As DateTime
        Select Case cboView.SelectedIndex
            Case -1, 0
                Return OTIISSystemLib.Globals.OTIISServerTime.Subtract(New TimeSpan(12, 0, 0))
            Case 1
                Return OTIISSystemLib.Globals.OTIISServerTime.Subtract(New TimeSpan(3, 0, 0, 0))
            Case 2
                Return OTIISSystemLib.Globals.OTIISServerTime.Subtract(New TimeSpan(7, 0, 0, 0))
        End Select


    End Function

    Private Sub dgRequest_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgRequest.CurrentCellChanged
        ' Force the processing of Selected Grid Row
        If dgRequest.CurrentRowIndex > -1 Then
            ' Selecting the row highlights the whole row, so the row whose RequestID is downloaded
            ' matches what the user sees.
            dgRequest.Select(dgRequest.CurrentRowIndex)
        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Double-clicking the grid runs the same download as the button.
    ''' </summary>
    Private Sub btnDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click, dgRequest.DoubleClick
        ' Download the files and save according to the location saved in the database
        If ValidateEntry() Then
            Dim theNoOfDownload As Integer

            Try
                ' Wait Cursor
                Cursor = Cursors.WaitCursor

                ' Download the file
                theNoOfDownload = DocGenSystem.RetrieveDocuments(CInt(theView.Item(dgRequest.CurrentRowIndex).Row.Item("RequestID")))

                StatusBarPanel1.Text = "Successfully download: " & theNoOfDownload

            Catch ex As FileNotFoundException
                OTIISMessageBox.Show("The requested file is not found. The request may be either in the request queue or failed." & vbCrLf _
                 & "Please check the status of the request or contact your local support team.", "File Not Found", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                StatusBarPanel1.Text = "Failed to download file"

            Catch ex As Win32Exception
                LogErr(ex.ToString)
                OTIISMessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

            Catch ex As Exception
                OTIISMessageBox.Show("The requested file is not found. The request may be either in the request queue or failed." & vbCrLf _
                 & "Please check the status of the request or contact your local support team.", "File Not Found", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

                StatusBarPanel1.Text = "Failed to download file"
            Finally

                ' Default Cursor
                Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Returns False when no row is selected or nothing is loaded. Any StatusID other than 6 gets
    ''' the "not completed" prompt, so only 6 can be downloaded.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        If dgRequest.CurrentRowIndex <= -1 OrElse theView Is Nothing Then Return False

        If CInt(theView.Item(dgRequest.CurrentRowIndex).Row.Item("StatusID")) <> 6 Then
            If OTIISMessageBox.Show("The requested status is not completed. The request may be in the request queue." & vbCrLf _
                    & "Do you want to refresh the request list?", "Status Not Completed", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' Waits one second before reloading so the status can change first. The result is
                ' still False, so the user must try the download again.
                Threading.Thread.Sleep(1000)
                LoadRequestList()
            End If
            Return False
        End If


        Return True

    End Function

    ''' <summary>
    ''' F5 reloads the list. This handler is detached during a load, so F5 cannot start a second
    ''' load.
    ''' </summary>
    Private Sub dgRequest_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgRequest.KeyDown

        If e.KeyCode = Keys.F5 Then
            LoadRequestList()
        End If

    End Sub

End Class
