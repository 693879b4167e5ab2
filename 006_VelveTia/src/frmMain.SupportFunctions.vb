' Supports the main MDI window: sorting a period's invoice files into delivery folders, opening
' child windows from menus, locking the application after idle time, and shutting down.
' SortInvoice and SortInvoiceForHottdesk walk the clients of Globals.CurrentSite, find each
' invoice with GetInvoiceFilePath and copy it, asking the user whether to go on when a file is
' missing. Menu handlers share IsFormOpen, which brings an open child window forward instead of
' making a second one, and which also calls ResetLocking, so opening windows counts as activity.
' Idle locking shares _LockStart and _LockApplication among the clock tick, tmrLock, the mouse
' hook and ResetLocking.
Imports System.Security.Principal
Imports System.Security.Permissions
Imports System.Data.SqlClient
Imports Microsoft.Win32


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Sort Invoice Supporting Functions "
    ''' <summary>
    ''' Copies each client's invoice file for PeriodCode into one destination folder per delivery
    ''' option, then shows a summary. If the user answers No at a missing-file prompt, the method
    ''' exits without a summary. Any exception is logged and reported in one message, so a failure
    ''' partway leaves the files copied so far in place.
    ''' </summary>
    Friend Sub SortInvoice(ByVal PeriodCode As String)
        Try
            Dim i As Integer
            Dim j As Integer
            Dim client As OTIISSystemLib.Client
            Dim NoOfFileSorted As Integer
            Dim TotalMissingFile As Integer

            Dim FilePath As String = String.Empty
            Dim MissingFileNames As String = String.Empty

            Dim NoOfNewClient As Integer
            Dim NoOptionClient As String = String.Empty
            ' Delivery options are loaded before the loop because DeliveryCount and
            ' GetDeliveryOption below read them.
            Globals.CurrentSite.LoadDeliveryOptions()

            For i = 0 To Globals.CurrentSite.ClientCount - 1
                client = Globals.CurrentSite.GetClient(i)

                ' A client with no delivery options is listed here, and its inner loop below then
                ' runs zero times, so nothing is copied for it.
                If client.DeliveryCount = 0 Then
                    NoOptionClient += " No Delivery Option Set for " & client.ClientCode & ControlChars.CrLf
                End If

                ' Clients with no invoices are counted as new and skipped. A client with no
                ' invoices and no delivery options is both counted and listed.
                If client.InvoiceCount = 0 Then
                    NoOfNewClient += 1
                Else
                    For j = 0 To client.DeliveryCount - 1
                        ' CopyFile updates the three counters and the missing-file text by
                        ' reference, and returns False only when the user chooses to stop sorting.
                        If Not CopyFile(client, PeriodCode, client.GetDeliveryOption(j), TotalMissingFile, MissingFileNames, NoOfFileSorted) Then
                            Exit Sub
                        End If
                    Next
                End If
            Next

            ' The no-option client list is shown only in the second message, so it does not appear
            ' when no files were missing. Example: 10 clients, 2 new, 7 files copied, 1 missing
            ' shows both counts plus the dashed report and "1 file(s) was not found".
            If TotalMissingFile = 0 Then
                OTIISMessageBox.Show("No of Clients: " & CStr(Globals.CurrentSite.ClientCount) & ControlChars.CrLf _
                            & "No of New Clients: " & CStr(NoOfNewClient) & ControlChars.CrLf _
                            & CStr(NoOfFileSorted) & " file(s) have been sorted", "Sort Result", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                OTIISMessageBox.Show("No of Clients: " & CStr(Globals.CurrentSite.ClientCount) & ControlChars.CrLf _
                                             & "No of New Clients: " & CStr(NoOfNewClient) & ControlChars.CrLf _
                                        & CStr(NoOfFileSorted) & " file(s) have been sorted" & ControlChars.CrLf _
                                        & GetMessageDesc(MissingFileNames, NoOptionClient) & CStr(TotalMissingFile) & " file(s) was not found", "Sort Result", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            Globals.LogErr(ex.ToString())
            OTIISMessageBox.Show("Error in sorting invoice files." & ControlChars.CrLf & _
                "Please see error log file for more details", "Sort Invoice", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Copies one client's invoice for one delivery option and returns True to continue or False to
    ''' stop. Total is incremented for each file copied and TotalMissingFile for each file not
    ''' found. The Itemised flag of the option chooses which source folder is searched.
    ''' </summary>
    Private Function CopyFile(ByVal Client As OTIISSystemLib.Client, ByVal PeriodCode As String, _
                                ByVal DeliveryOption As OTIISSystemLib.DeliveryOption, ByRef TotalMissingFile As Integer, _
                                ByRef MissingFileNames As String, ByRef Total As Integer) As Boolean

        Dim Ret As System.IO.FileInfo = GetInvoiceFilePath(Client, PeriodCode, DeliveryOption.Itemised)

        ' Nothing means no file in the source folder matched this client and period.
        If Ret Is Nothing Then
            TotalMissingFile += 1
            If OTIISMessageBox.Show("Invoice file for " & Client.ClientCode & " was not found" & ControlChars.CrLf & "Continue sorting?", _
                        "Invoice File Not Found", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                Return False
            Else
                MissingFileNames &= GetMissingFileDesc(Client, DeliveryOption)
            End If
        Else
            ' The file is checked again because it can be removed between the folder listing and
            ' the copy.
            If Ret.Exists Then
                ' The file keeps its name and overwrites any file of the same name already in the
                ' destination folder for this delivery code and period.
                System.IO.File.Copy(Ret.FullName, Globals.CurrentSite.DestinationDir(DeliveryOption.DeliveryCode, PeriodCode) & "\" & Ret.Name, True)
                Total += 1
            Else
                TotalMissingFile += 1
                If OTIISMessageBox.Show("Invoice file for " & Client.ClientCode & " was not found" & ControlChars.CrLf & "Continue sorting?", _
                        "Invoice File Not Found", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                    Return False
                Else
                    MissingFileNames &= GetMissingFileDesc(Client, DeliveryOption)
                End If
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Builds the dashed report block for the summary message. When SortInvoice calls it, both
    ''' arguments start as String.Empty and so are never Nothing, and the result is a dashed line,
    ''' the missing-file lines, the no-option lines and a closing dashed line, even when one or both
    ''' lists are empty.
    ''' </summary>
    Private Function GetMessageDesc(ByVal MissingFileNames As String, ByVal NoOptionClient As String) As String
        If Not MissingFileNames Is Nothing Then
            ' The separator is 85 hyphens, placed in front of the missing-file list.
            MissingFileNames = New String("-", 85) & ControlChars.CrLf & MissingFileNames
        End If
        If Not NoOptionClient Is Nothing Then
            If MissingFileNames Is Nothing Then
                Return New String("-", 85) & ControlChars.CrLf & NoOptionClient & New String("-", 85) & ControlChars.CrLf
            Else
                Return MissingFileNames & NoOptionClient & New String("-", 85) & ControlChars.CrLf
            End If
        ElseIf Not MissingFileNames Is Nothing Then
            Return MissingFileNames & New String("-", 85) & ControlChars.CrLf
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Returns one report line naming language, delivery code in upper case, the itemised flag and
    ''' client code. The two branches differ only in YES or NO; the extra space after NO keeps the
    ''' Client field aligned with the YES form.
    ''' </summary>
    Private Function GetMissingFileDesc(ByVal Client As OTIISSystemLib.Client, ByVal DeliveryOption As OTIISSystemLib.DeliveryOption) As String
        If DeliveryOption.Itemised Then
            Return " LANG:" & Client.DefaultLanguage.LanguageCode & " DELIVERY OPTION:" & DeliveryOption.DeliveryCode.ToString.ToUpper & " ITEMISED: YES Client: " & Client.ClientCode & ControlChars.CrLf
        Else
            Return " LANG:" & Client.DefaultLanguage.LanguageCode & " DELIVERY OPTION:" & DeliveryOption.DeliveryCode.ToString.ToUpper & " ITEMISED: NO  Client: " & Client.ClientCode & ControlChars.CrLf
        End If
    End Function
    ''' <summary>
    ''' Returns the first file in the language, period and itemised source folder whose name carries
    ''' ClientID followed by PeriodCode, or Nothing when none does. GetFiles throws if the folder
    ''' does not exist, and the caller's Try handles that.
    ''' </summary>
    Private Function GetInvoiceFilePath(ByVal Client As OTIISSystemLib.Client, ByVal PeriodCode As String, ByVal Itemised As Boolean) As System.IO.FileInfo
        Dim theDirectory As New System.IO.DirectoryInfo(Globals.CurrentSite.InvoiceSourceFilePath(Client.DefaultLanguage.LanguageCode, PeriodCode, Itemised))
        Dim theFileInfo As System.IO.FileInfo
        'find the file where clientID=file name 
        For Each theFileInfo In theDirectory.GetFiles()
            ' The 17 characters just before the last four of the name are compared. For a name
            ' made of a prefix, a 17-character key and a 4-character tail, Right(name, 21) keeps
            ' key and tail, and Left(..., 17) keeps the key. Names shorter than 21 characters are
            ' compared whole.
            If Client.ClientID & PeriodCode = Microsoft.VisualBasic.Left(Microsoft.VisualBasic.Right(theFileInfo.Name, 21), 17) Then
                Return theFileInfo
            End If
        Next theFileInfo
        Return Nothing
    End Function

    ''' <summary>
    ''' Asks for an accounting period and sorts Hottdesk invoices for it only on OK; the period form
    ''' is closed and disposed on both paths.
    ''' </summary>
    Private Sub mnuSortForHottdesk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim FormSelectPeriod As New frmSelectPeriod

        FormSelectPeriod.ShowPeriod()

        If FormSelectPeriod.DialogResult = DialogResult.OK Then
            SortInvoiceForHottdesk(FormSelectPeriod.SelectedAccountPeriod)
            FormSelectPeriod.Close()
            FormSelectPeriod.Dispose()
        Else
            FormSelectPeriod.Close()
            FormSelectPeriod.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Copies each client's itemised invoice for PeriodCode once per contact that has a Hottdesk
    ''' account, renaming it on the way, then shows a summary. Answering No at a missing-file prompt
    ''' exits without the summary.
    ''' </summary>
    Friend Sub SortInvoiceForHottdesk(ByVal PeriodCode As String)
        Try
            Dim i As Integer
            Dim j As Integer
            Dim client As OTIISSystemLib.Client
            Dim NoOfFileSorted As Integer
            Dim TotalClient As Integer
            Dim TotalMissingFile As Integer
            For i = 0 To Globals.CurrentSite.ClientCount - 1
                client = Globals.CurrentSite.GetClient(i)
                ' TotalClient ends equal to ClientCount, since every client is counted before any
                ' skip.
                TotalClient += 1
                ' Find the invoice file path 
                Dim MissingFilePath As System.IO.FileInfo = GetInvoiceFilePath(client, PeriodCode, True)

                'client level has itemised invoice which tells us delivery option has itemised
                If MissingFilePath Is Nothing Then
                    TotalMissingFile += 1
                    If OTIISMessageBox.Show("Invoice file for " & client.ClientCode & " was not found" & ControlChars.CrLf & "Continue sorting?", _
                    "Invoice File Not Found", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                        Exit Sub
                    Else
                        ' Continue For is needed here, because the Exists check below would fail
                        ' on Nothing.
                        Continue For
                    End If
                End If

                If MissingFilePath.Exists Then
                    ' A client with no Hottdesk contacts copies nothing and is not counted as
                    ' missing.
                    For j = 0 To client.ContactCount - 1
                        If client.GetContact(j).HasHottdeskAccount Then
                            ' The copy goes to the contact's Hottdesk folder and is renamed as the
                            ' first four characters of ClientCode, then HottdeskCode, "0",
                            ' PeriodCode and the last four characters of the source name. Example:
                            ' ClientCode "ACME01", HottdeskCode "HD", PeriodCode "P07", source
                            ' "x.txt" gives "ACMEHD0P07.txt". Existing files are overwritten.
                            System.IO.File.Copy(MissingFilePath.FullName, Globals.CurrentSite.DestinationDir(client.GetContact(j).HottdeskID, Globals.CurrentSite.HottdeskCode) & "\" & Microsoft.VisualBasic.Left(client.ClientCode, 4) & Globals.CurrentSite.HottdeskCode & "0" & PeriodCode & Microsoft.VisualBasic.Right(MissingFilePath.Name, 4), True)
                            NoOfFileSorted += 1
                        End If
                    Next
                Else
                    TotalMissingFile += 1
                    ' On Yes the loop simply moves on to the next client.
                    If OTIISMessageBox.Show("Invoice file for " & client.ClientCode & " was not found" & ControlChars.CrLf & "Continue sorting?", _
                    "Invoice File Not Found", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                        Exit Sub
                    End If
                End If
            Next

            OTIISMessageBox.Show("No of Clients: " & CStr(TotalClient) & ControlChars.CrLf & CStr(NoOfFileSorted) & " file(s) have been sorted" & ControlChars.CrLf _
                                    & CStr(TotalMissingFile) & " files could not be found", "Sort Invoice", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            ' The message is shown before the log is written, unlike SortInvoice.
            OTIISMessageBox.Show("Error in sorting invoice files", "Sort Invoice", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Globals.LogErr(ex.ToString())
        End Try
    End Sub
#End Region

#Region "Archive Data Funciton"
    Private Sub mnuNewJournal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNewJournal.Click
        Dim frm As New frmJournal

        frm.MdiParent = Me
        ' No IsFormOpen check is made here, so each click opens another new journal window.
        frm.ShowAdd()
    End Sub

    Private Sub mnuSelectJournal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelectJournal.Click
        ' If a journal list is already open, IsFormOpen shows and activates it instead.
        If Not IsFormOpen(GetType(frmSelectJournal)) Then
            Dim frm As New frmSelectJournal

            frm.MdiParent = Me
            frm.ShowAllCurrentJournals()
        End If
    End Sub

    Private Sub mnuArchiveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuArchiveAll.Click
        Try
            If OTIISMessageBox.Show("Are you sure you wish to archive data?", "Archive Data", _
            MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                Exit Sub
            Else
                ' The wait cursor is set only after confirmation; the Finally block restores it
                ' after success or failure.
                Cursor = Cursors.WaitCursor
                Globals.CurrentSite.ArchiveData()
                OTIISMessageBox.Show("Data Archiving completed successfully", "Archive Data", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            Globals.LogErr(ex.ToString())
            ' Errors show the exception's own message rather than a general one.
            OTIISMessageBox.Show(ex.Message, "Error in Archving Process", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#Region " Document Generation Request Ready "

    Private Sub mnuRequestDoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRequestDoc.Click
        'Show the Client Document Screen
        If Not IsFormOpen(GetType(frmRequestDocument)) Then
            Dim LoDocumentView As frmRequestDocument

            Cursor = Cursors.WaitCursor

            LoDocumentView = New frmRequestDocument
            With LoDocumentView
                .MdiParent = Me
                .ShowDocuments()
            End With
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub mnuRequestEnqDoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRequestEnqDoc.Click
        'Show the Enquiry Document Screen
        If Not IsFormOpen(GetType(frmRequestEnquiryDocument)) Then
            Dim LoDocumentView As frmRequestEnquiryDocument

            Cursor = Cursors.WaitCursor

            LoDocumentView = New frmRequestEnquiryDocument
            With LoDocumentView
                .MdiParent = Me
                .ShowDocuments()
            End With
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub mnuRequestSiteDoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRequestSiteDoc.Click
        'Show the Site Document Screen
        If Not IsFormOpen(GetType(frmRequestSiteDocument)) Then
            Dim LoDocumentView As frmRequestSiteDocument

            Cursor = Cursors.WaitCursor

            LoDocumentView = New frmRequestSiteDocument
            With LoDocumentView
                .MdiParent = Me
                .ShowDocuments()
            End With
            Cursor = Cursors.Default
        End If
    End Sub


    Private Sub mnuRequestList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRequestList.Click
        ' The listener is normally already open but hidden, from LoadDocGenListener, so IsFormOpen
        ' usually just makes it visible again.
        If Not IsFormOpen(GetType(frmDocGenListener)) Then
            Dim LoDocumentView As frmDocGenListener
            Try
                Cursor = Cursors.WaitCursor


                LoDocumentView = New frmDocGenListener
                With LoDocumentView
                    .MdiParent = Me
                    .ShowRequests()
                End With
            Finally
                ' Finally restores the cursor even if ShowRequests throws; the other document
                ' menus have no such guard.
                Cursor = Cursors.Default
            End Try
        End If
    End Sub

    Private Sub mnuDTManualItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDTManualItem.Click
        If Not IsFormOpen(GetType(frmSelectDTManualItem)) Then
            Dim LoDocumentView As frmSelectDTManualItem

            LoDocumentView = New frmSelectDTManualItem
            With LoDocumentView
                .MdiParent = Me
                .ShowDTManualItemList()
            End With
        End If
    End Sub

    Private Sub mnuCopyDTManualItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCopyDTManualItem.Click
        If Not IsFormOpen(GetType(frmCopyAvailableItem)) Then
            Dim LoDocumentView As frmCopyAvailableItem

            LoDocumentView = New frmCopyAvailableItem
            With LoDocumentView
                .MdiParent = Me
                .ShowCopyDTManualItems()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Starts the document generation listener at load time as a hidden MDI child, skipped for
    ''' users with no allocated sites. mnuRequestList_Click later finds and shows this same
    ''' instance.
    ''' </summary>
    Private Sub LoadDocGenListener()
        If CurrentUser.AllocatedSiteCount = 0 Then Exit Sub
        Dim Req As frmDocGenListener
        Cursor = Cursors.WaitCursor

        Req = New frmDocGenListener
        With Req
            .MdiParent = Me
            .StartPosition = FormStartPosition.WindowsDefaultLocation
            .ShowRequests()
        End With

        Cursor = Cursors.Default
        ' Hiding rather than closing keeps the form alive in the background.
        Req.Hide()
    End Sub

    Private Sub mnuRequestReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRequestReport.Click
        If Not IsFormOpen(GetType(frmRequestReport)) Then
            Dim LoDocumentView As frmRequestReport

            LoDocumentView = New frmRequestReport
            Cursor = Cursors.WaitCursor

            With LoDocumentView
                .MdiParent = Me
                .ShowRequestSingleReport()
            End With
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub mnuBatchReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBatchReport.Click
        ' This checks frmRequestReport, the same type as the single-report menu, so while either
        ' window is open the other menu activates it instead of opening a batch report.
        If Not IsFormOpen(GetType(frmRequestReport)) Then
            Dim LoDocumentView As New frmRequestReport

            With LoDocumentView
                .MdiParent = Me
                .ShowRequestBatchReport()
            End With

        End If
    End Sub

    Private Sub mnuViewRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewRequest.Click
        If Not IsFormOpen(GetType(frmBatchRequestView)) Then
            Dim LoReportRequest As New frmBatchRequestView

            With LoReportRequest
                .MdiParent = Me
                Cursor = Cursors.WaitCursor
                .ShowRequests()
            End With
            Cursor = Cursors.Default
        End If
    End Sub

#End Region

#Region "OTIISClock supporting functions"

    ''' <summary>
    ''' Starts the clock from the server time, makes it a child window and enables tmrLock, so idle
    ''' checks start only after this call.
    ''' </summary>
    Private Sub StartOTIISClock()
        OTIISClock = New OTIISSystemLib.OTIISClock
        OTIISClock.StartClock(OTIISSystemLib.Globals.OTIISServerTime)

        OTIISClock.MdiParent = Me

        tmrLock.Enabled = True
    End Sub
    Public Sub UpdateCurrentTime(ByVal CurrentTime As Date) Handles OTIISClock.Clock_Tick
        Try
            ' Panel index 2 is the third status bar panel.
            StatusBar1.Panels(2).Text = CStr(CurrentTime)

            ' Locks when _LockStart plus LOCKINGDURATION minutes lies before the server time.
            ' tmrLock_Tick makes the same check against the local clock. Errors on a tick are
            ' ignored.
            If _LockStart.AddMinutes(LOCKINGDURATION) < OTIISSystemLib.Globals.OTIISServerTime Then
                _LockApplication = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Both the session start and the idle window start are set from the clock's first time.
    ''' </summary>
    Public Sub UpdateStartTime(ByVal StartTime As Date) Handles OTIISClock.Clock_Start
        _StartTime = StartTime
        _LockStart = StartTime
    End Sub

    ''' <summary>
    ''' Errors while stopping are ignored so that shutdown can go on.
    ''' </summary>
    Private Sub StopOTIISClock()
        Try
            OTIISClock.Stop_Clock()
            OTIISClock.Close()
            OTIISClock.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tmrLock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLock.Tick
        Try
            ' Example: with LOCKINGDURATION 15 and _LockStart 16 minutes ago, the flag is set and
            ' the lock screen is shown in the same tick.
            If Now.Subtract(_LockStart).TotalMinutes > LOCKINGDURATION And Not _LockApplication Then
                _LockApplication = True
            End If

            If _LockApplication Then
                Dim LockScreen As New frmLockSystem

                ' The timer is off while the lock screen is up so that later ticks cannot open a
                ' second one.
                tmrLock.Stop()
                tmrLock.Enabled = False
                LockScreen.ShowLockForm()
                ' ResetLocking must run before the timer restarts; otherwise the flag is still
                ' True and the next tick would lock again at once.
                ResetLocking()
                tmrLock.Enabled = True
                LogEvents("System has been activated")
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Opens a new idle window. Callers are the mouse hook, IsFormOpen, GetOpenForm, InitDetector
    ''' and the lock screen path.
    ''' </summary>
    Friend Sub ResetLocking()
        _LockStart = Now
        _LockApplication = False
    End Sub
#End Region

#Region "Mouse Hook support function"

    ''' <summary>
    ''' The idle window is reset before the hook exists so that the first lock check starts from
    ''' now.
    ''' </summary>
    Private Sub InitDetector()
        ResetLocking()

        Detector = New IdleDetector
    End Sub
    ''' <summary>
    ''' Each mouse move counts as activity. The hook is stopped during the reset and then started
    ''' again.
    ''' </summary>
    Private Sub Detector_MouseMoveAction() Handles Detector.MouseMoveAction
        Detector.StopHook()

        ResetLocking()

        Detector.StartHook()
    End Sub
    ''' <summary>
    ''' If the password has expired and the user cancels the renewal, the main form is hidden and
    ''' closed, and frmMain_Load checks IsDisposed afterwards.
    ''' </summary>
    Private Sub CheckPasswordAging()
        If Not CurrentUser Is Nothing Then

            If CurrentUser.IsPasswordExpired Then
                Dim ChangePassword As New frmRenewPassword

                ChangePassword.ShowRenewPassword()
                If ChangePassword.DialogResult = DialogResult.Cancel Then
                    Me.Hide()
                    Me.Close()
                End If
                ChangePassword.Dispose()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Matches a child by its Name against the type's name, so it relies on each child's Name
    ''' equalling its class name. A match is made visible and activated, which also restores a
    ''' hidden child. Returns True for the first match.
    ''' </summary>
    Friend Function IsFormOpen(ByVal frm As Type) As Boolean
        Dim mdichild As Form

        'Reset time-out loop
        ResetLocking()

        ' Make active the form being edited 
        For Each mdichild In Me.MdiChildren
            If mdichild.Name = frm.Name Then
                mdichild.Visible = True
                mdichild.Activate()
                Return True
            End If
        Next
        Return False
    End Function

    Friend Function GetOpenForm(ByVal frm As Type) As Form
        Dim mdichild As Form

        'Reset time-out loop
        ResetLocking()

        ' Same Name match as IsFormOpen, but the child is returned without being shown or
        ' activated.
        For Each mdichild In Me.MdiChildren
            If mdichild.Name = frm.Name Then
                Return mdichild
            End If
        Next
        Return Nothing
    End Function

    Private Sub CloseAllMDIChild()
        Dim frm As Form

        ' Each child is closed and then disposed.
        For Each frm In Me.MdiChildren
            frm.Close()
            frm.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Blocks until at least 18 worker threads are free in the thread pool, checking every 100 ms.
    ''' It pumps window messages meanwhile so the UI keeps responding, and it always returns True.
    ''' </summary>
    Private Function WaitforThreadPool() As Boolean
        Dim AvailableWorkerThreads As Integer
        Dim AvailableIOThreads As Integer

        System.Threading.ThreadPool.GetAvailableThreads(AvailableWorkerThreads, AvailableIOThreads)
        While AvailableWorkerThreads < 18
            'wait for 100ms
            System.Threading.ThreadPool.GetAvailableThreads(AvailableWorkerThreads, AvailableIOThreads)
            System.Threading.Thread.Sleep(100)
            Application.DoEvents()
        End While

        Return True
    End Function

#End Region

#Region "SetXXX and GetXXX support function"

    ''' <summary>
    ''' Order matters: the form is loaded, then the password check may close it, and the listener is
    ''' loaded only if the form still exists.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadForm()
        CheckPasswordAging()
        If Not IsDisposed Then LoadDocGenListener()
    End Sub

    Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The last site ID is updated before any check, so it runs even when closing is cancelled.
        theSystem.UpdateLastLoginSiteID()

        ' IsFormOpen also brings the task timer window forward, so the user sees it after the
        ' warning.
        If IsFormOpen(GetType(frmTaskTimer)) Then
            OTIISMessageBox.Show("Task Timer form is still open. You must complete all Tasks and close it before you exit the application", _
                                "Task Timer is Open", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            e.Cancel = True
        Else
            ' In read-only mode no save prompt is shown.
            If DataReadOnly Then
                LogEvents("LOG OUT FROM O.T.I.I.S CLIENT")
                StopOTIISClock()
                Me.Hide()
                MyBase.Dispose()
            Else
                Try

                    ' Cancel, a failed save or any exception cancels the close; No goes on without
                    ' saving.
                    If theSystem.HasChanges Then
                        Dim Ret As DialogResult = OTIISMessageBox.Show("Do you want to save before exit the application?", _
                                                        "Save Changes", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                        If Ret = Windows.Forms.DialogResult.Cancel Then
                            e.Cancel = True
                            Exit Sub
                        ElseIf Ret = Windows.Forms.DialogResult.Yes Then
                            If Not SaveChanges() Then
                                e.Cancel = True
                                Exit Sub
                            End If
                        End If
                    End If
                Catch ex As Exception
                    LogErr(ex.ToString)
                    OTIISMessageBox.Show(ex.Message, "Error in saving data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    e.Cancel = True
                    Exit Sub
                Finally
                    ' The splash form is closed even on the early Exit Sub paths.
                    CloseSplashForm()
                End Try
                Me.Hide()

                LogEvents("LOG OUT FROM O.T.I.I.S CLIENT")
                StopOTIISClock()

                ' The tray icon is hidden and disposed so that it does not stay in the
                ' notification area after exit.
                OTIISTIcon.Visible = False
                OTIISTIcon.Dispose()

                MyBase.Dispose()
            End If
        End If
    End Sub

#End Region

#Region "OTIIS ToolTip Icon supporting Functions"
    Private Sub mnuHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHide.Click
        ' The tray icon stays, and clicking it shows the form again.
        Me.Hide()
    End Sub

    Private Sub OTIISTIcon_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OTIISTIcon.DoubleClick
        MyBase.Show()
        Activate()
    End Sub

    Private Sub OTIISTIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OTIISTIcon.Click
        MyBase.Show()
        Activate()
    End Sub
#End Region

#Region " Help support functions "
    Private Sub mnuCascade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCascade.Click
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub
#End Region

#Region " Management support functions "
    Private Sub mnuAddGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddGroup.Click
        ' No IsFormOpen check is made, so each click opens a new group form.
        Dim frm As New frmSecurityGroup

        frm.MdiParent = Me
        frm.ShowAdd()
    End Sub

    Private Sub mnuEditGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditGroup.Click
        If Not IsFormOpen(GetType(frmSelectSecurityGroup)) Then
            Dim frm As New frmSelectSecurityGroup

            frm.MdiParent = Me
            frm.ShowSecurityGroup()
        End If
    End Sub

    Private Sub mnuPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPassword.Click
        If Not IsFormOpen(GetType(frmPassword)) Then
            Dim frm As New frmPassword

            ' This window is not made an MDI child; only its type name is checked through
            ' IsFormOpen.
            frm.ShowPassword()

        End If
    End Sub

    Private Sub mnuSecurityMatrix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSecurityMatrix.Click
        If Not IsFormOpen(GetType(frmSecurity)) Then
            Dim frm As New frmSecurity

            frm.MdiParent = Me
            frm.ShowSecurityMenu()
        End If
    End Sub

#End Region

#Region " Help Support Functions "
    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        If Not IsFormOpen(GetType(frmAbout)) Then
            Dim AboutForm As New frmAbout

            ' Like the password window, the About form is shown without an MDI parent.
            AboutForm.ShowAboutOnly()

        End If
    End Sub

    Private Sub mnuSysInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSysInfo.Click
        If Not IsFormOpen(GetType(frmSysInfo)) Then
            Dim frm As New frmSysInfo

            Cursor = Cursors.WaitCursor
            frm.MdiParent = Me
            frm.ShowSysInfo()
            Cursor = Cursors.Default
        End If
    End Sub
#End Region

End Class
