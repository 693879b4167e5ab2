' Handles the billing menu commands of the main MDI window. Most handlers open a child or dialog
' form, setting this form as its MDI parent and skipping the open when IsFormOpen reports a form
' of that type already open. The heavier flows call CurrentSite directly: processing recurring
' charges, generating preview invoices, archiving invoice data and closing the accounting period.
' Closing a period is spread over several members: mnuClosePeriod_Click runs the checks, stores
' CurrentSite in _ClosingSite and starts CloseAccountingPeriod, and the _ClosingSite event
' handlers then report progress, swap splash screens and reload the data. The cursor,
' StatusBarPanel1 and the splash form are shared UI state that the long-running paths set and
' restore, often in Finally blocks.
Imports OTIISSystemLib.Globals
Imports OTIISSystemLib
Imports System.Threading
Imports ElmeZo

Partial Public Class frmMain

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the team selection form as an MDI child. If IsFormOpen finds one of that type already
    ''' open, this handler does nothing further and does not bring the existing window forward.
    ''' </summary>
    Private Sub mnuObretroTeam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuObretroTeam.Click
        If Not IsFormOpen(GetType(frmSelectObretroTeam)) Then
            Dim selectObretroTeam As New frmSelectObretroTeam
            selectObretroTeam.MdiParent = Me
            selectObretroTeam.ShowObretroTeam()
        End If
    End Sub

    ''' <summary>
    ''' Opens the after-hour charge form through ShowBookingChargeType, using the same
    ''' single-instance guard.
    ''' </summary>
    Private Sub mnuAfterHourCharge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAfterHourCharge.Click
        If Not IsFormOpen(GetType(frmBookingAfterHourCharge)) Then
            Dim selectBookingAfterHourCharge As New frmBookingAfterHourCharge
            selectBookingAfterHourCharge.MdiParent = Me
            selectBookingAfterHourCharge.ShowBookingChargeType()
        End If
    End Sub

    ''' <summary>
    ''' Opens the client credential search through ShowViewOnly rather than through an editing entry
    ''' point.
    ''' </summary>
    Private Sub mnuGlobalUserSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGlobalUserSearch.Click
        If Not IsFormOpen(GetType(frmSearchClientCredential)) Then
            Dim selectSearchClientCredential As New frmSearchClientCredential
            selectSearchClientCredential.MdiParent = Me
            selectSearchClientCredential.ShowViewOnly()
        End If
    End Sub

    ''' <summary>
    ''' Opens the disk usage client list as an MDI child when none of that type is open.
    ''' </summary>
    Private Sub mnuClientDiskUsage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClientDiskUsage.Click
        If Not IsFormOpen(GetType(frmSelectDiskUsageClient)) Then
            Dim selectDiskUsageClient As New frmSelectDiskUsageClient
            selectDiskUsageClient.MdiParent = Me
            selectDiskUsageClient.ShowDiskUsageClient()
        End If
    End Sub

    ''' <summary>
    ''' Opens the SMS form through ShowSMS when IsFormOpen finds no frmSMS already open.
    ''' </summary>
    Private Sub mnuSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSMS.Click
        Dim sms As New frmSMS
        If Not IsFormOpen(GetType(frmSMS)) Then
            Dim selectSMS As New frmSMS
            selectSMS.MdiParent = Me
            selectSMS.ShowSMS()
        End If
    End Sub

    ''' <summary>
    ''' Opens the virtual office allocation list through ShowVirtualAllocation, with one instance at
    ''' a time.
    ''' </summary>
    Private Sub mnuVirtualOfficeAllocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVirtualOfficeAllocation.Click
        If Not IsFormOpen(GetType(frmSelectVirtualOfficeAllocation)) Then
            Dim selectVirtualOfficeAllocation As New frmSelectVirtualOfficeAllocation
            selectVirtualOfficeAllocation.MdiParent = Me
            selectVirtualOfficeAllocation.ShowVirtualAllocation()
        End If
    End Sub

    ''' <summary>
    ''' Opens the virtual sales list, with one instance at a time.
    ''' </summary>
    Private Sub mnuSelectVirtualSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelectVirtualSales.Click
        If Not IsFormOpen(GetType(frmSelectVirtualSales)) Then
            Dim selectVirtualSale As New frmSelectVirtualSales
            selectVirtualSale.MdiParent = Me
            selectVirtualSale.ShowVirtualSales()
        End If
    End Sub

    ''' <summary>
    ''' Unlike most handlers here there is no IsFormOpen check, so each click opens another loyalty
    ''' credit point window.
    ''' </summary>
    Private Sub mnuLoyaltyCredit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLoyaltyCredit.Click
        Dim selectLoyaltyPoint As New frmSelectLoyaltyCreditPoint
        selectLoyaltyPoint.MdiParent = Me
        selectLoyaltyPoint.ShowAllLoyaltyCreditPoints()
    End Sub

    ''' <summary>
    ''' Sets no MdiParent, so the prospect form is a top-level window centred on the screen rather
    ''' than a child of this form.
    ''' </summary>
    Private Sub mnuOnlineSale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOnlineSale.Click
        Dim selectOnlineSale As New frmSelectOnlineSaleProspect
        selectOnlineSale.StartPosition = FormStartPosition.CenterScreen
        selectOnlineSale.ShowClientDialog()
    End Sub

    ''' <summary>
    ''' Has no single-instance guard, so repeated clicks open several resource windows.
    ''' </summary>
    Private Sub mnuViewResource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewResource.Click
        Dim selectResource As New frmSelectResource
        selectResource.MdiParent = Me
        selectResource.ShowResource()
    End Sub

    ''' <summary>
    ''' Opens the booking view when none of that type is open.
    ''' </summary>
    Private Sub mnuBookingView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBookingView.Click
        If Not IsFormOpen(GetType(frmSelectBookingView)) Then
            Dim selectBookingView As New frmSelectBookingView
            selectBookingView.MdiParent = Me
            selectBookingView.ShowBookingView()
        End If
    End Sub

    ''' <summary>
    ''' Opens the booking rule list when none of that type is open.
    ''' </summary>
    Private Sub mnuBookingRule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBookingRule.Click
        If Not IsFormOpen(GetType(frmSelectBookingRule)) Then
            Dim selectBookingRule As New frmSelectBookingRule
            selectBookingRule.MdiParent = Me
            selectBookingRule.ShowBookingRule()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the recurring charges on CurrentSite and then shows the current charge list. There
    ''' is no Catch, so if either site call throws, the exception leaves this handler after Finally
    ''' restores the cursor, and the list form is not opened.
    ''' </summary>
    Private Sub mnuProcessRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProcessRec.Click
        Try
            ' The wait cursor covers both site calls, which run on the UI thread.
            Me.Cursor = Cursors.WaitCursor
            'Remove the current recurring charge
            CurrentSite.RemoveRecurringCharge()
            'Save the recurring add-in charge
            CurrentSite.ProcessRecurringCharge()
        Finally
            Me.Cursor = Cursors.Default
        End Try

        ' This is the same code as mnuViewRecurringCharge_Click. If the list is already open, the
        ' processing above still runs but no new window is shown.
        If Not IsFormOpen(GetType(frmSelectRecurringCharge)) Then
            Dim selectRecurringCharge As New frmSelectRecurringCharge
            selectRecurringCharge.MdiParent = Me
            selectRecurringCharge.ShowCurrentCharge()
        End If

    End Sub

    ''' <summary>
    ''' Views the current recurring charges without reprocessing them first.
    ''' </summary>
    Private Sub mnuViewRecurringCharge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewRecurringCharge.Click
        If Not IsFormOpen(GetType(frmSelectRecurringCharge)) Then
            Dim selectRecurringCharge As New frmSelectRecurringCharge
            selectRecurringCharge.MdiParent = Me
            selectRecurringCharge.ShowCurrentCharge()
        End If
    End Sub

    ''' <summary>
    ''' This handler and mnuViewMarkUp_Click share the frmSelectRecurringChargeMarkUp type check, so
    ''' while the form is open in either mode, neither menu opens another. This one uses the
    ''' ShowMarkUp entry point.
    ''' </summary>
    Private Sub mnuGlobalMarkup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGlobalMarkup.Click
        If Not IsFormOpen(GetType(frmSelectRecurringChargeMarkUp)) Then
            Dim selectRecurringChargeMarkUp As New frmSelectRecurringChargeMarkUp
            selectRecurringChargeMarkUp.MdiParent = Me
            selectRecurringChargeMarkUp.ShowMarkUp()
        End If
    End Sub

    ''' <summary>
    ''' Opens the same mark-up form type through ShowMarkUpOnly.
    ''' </summary>
    Private Sub mnuViewMarkUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewMarkUp.Click
        If Not IsFormOpen(GetType(frmSelectRecurringChargeMarkUp)) Then
            Dim selectRecurringChargeMarkUp As New frmSelectRecurringChargeMarkUp
            selectRecurringChargeMarkUp.MdiParent = Me
            selectRecurringChargeMarkUp.ShowMarkUpOnly()
        End If
    End Sub

    ''' <summary>
    ''' The four transaction entry handlers below use different form types, so each can have one
    ''' window open alongside the others.
    ''' </summary>
    Private Sub mnuTransaction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTransaction.Click
        If Not IsFormOpen(GetType(frmTransaction)) Then
            Dim transaction As New frmTransaction
            transaction.MdiParent = Me
            transaction.ShowTransaction()
        End If
    End Sub

    ''' <summary>
    ''' Opens courier transaction entry; its guard is independent of the general transaction form.
    ''' </summary>
    Private Sub mnuCourierTransaction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCourierTransaction.Click
        If Not IsFormOpen(GetType(frmCourierTransaction)) Then
            Dim courierTransaction As New frmCourierTransaction
            courierTransaction.MdiParent = Me
            courierTransaction.ShowTransaction()
        End If
    End Sub

    ''' <summary>
    ''' Handles mnuTravelTransaction even though the method name differs; the Handles clause decides
    ''' the wiring.
    ''' </summary>
    Private Sub mnuTravellingTransaction_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuTravelTransaction.Click
        If Not IsFormOpen(GetType(frmTravellingClientTransaction)) Then
            Dim travellingTransaction As New frmTravellingClientTransaction
            travellingTransaction.MdiParent = Me
            travellingTransaction.ShowTransaction()
        End If
    End Sub

    ''' <summary>
    ''' Opens batch transaction entry through ShowTransaction, one instance at a time.
    ''' </summary>
    Private Sub mnuBatchTransaction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBatchTransaction.Click
        If Not IsFormOpen(GetType(frmBatchTransactionEntry)) Then
            Dim transaction As New frmBatchTransactionEntry
            transaction.MdiParent = Me
            transaction.ShowTransaction()
        End If
    End Sub

    ''' <summary>
    ''' Has no IsFormOpen check, so each click adds another transaction list window.
    ''' </summary>
    Private Sub mnuViewTransaction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewTransaction.Click
        Dim selectTransaction As New frmSelectTransaction
        selectTransaction.MdiParent = Me
        selectTransaction.ShowTransactions()
    End Sub

    ''' <summary>
    ''' Opens the booking transaction list through ShowBookingTransation, as that member is spelled.
    ''' </summary>
    Private Sub mnuBookingTransaction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBookingTransaction.Click
        If Not IsFormOpen(GetType(frmSelectBookingTransaction)) Then
            Dim selectBookingTransaction As New frmSelectBookingTransaction
            selectBookingTransaction.MdiParent = Me
            selectBookingTransaction.ShowBookingTransation()
        End If
    End Sub

    ''' <summary>
    ''' While this task timer is open, mnuClosePeriod_Click refuses to close the period.
    ''' </summary>
    Private Sub mnuRunTaskTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRunTaskTimer.Click
        If Not IsFormOpen(GetType(frmTaskTimer)) Then
            Dim selectTaskTimer As New frmTaskTimer
            selectTaskTimer.MdiParent = Me
            selectTaskTimer.ShowTaskTimer()
        End If
    End Sub

    ''' <summary>
    ''' Opens the task record list when none of that type is open.
    ''' </summary>
    Private Sub mnuSelectTaskRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelectTaskRecord.Click
        If Not IsFormOpen(GetType(frmSelectTaskRecord)) Then
            Dim selectTaskRecord As New frmSelectTaskRecord
            selectTaskRecord.MdiParent = Me
            selectTaskRecord.ShowTaskRecords()
        End If
    End Sub


    ''' <summary>
    ''' Opens a new credit note through ShowAdd, one instance at a time.
    ''' </summary>
    Private Sub mnuAddCreditNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddCreditNote.Click
        If Not IsFormOpen(GetType(frmCreditNote)) Then
            Dim creditNote As New frmCreditNote
            creditNote.MdiParent = Me
            creditNote.ShowAdd()
        End If
    End Sub


    ''' <summary>
    ''' Lists all credit notes for editing; this uses a different form type from the add handler, so
    ''' both can be open together.
    ''' </summary>
    Private Sub mnuEditCreditNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditCreditNote.Click
        If Not IsFormOpen(GetType(frmSelectCreditNote)) Then
            Dim selectCreditNote As New frmSelectCreditNote
            selectCreditNote.MdiParent = Me
            selectCreditNote.ShowAllCreditNotes()
        End If
    End Sub

    ''' <summary>
    ''' The form is disposed as soon as ShowAdd returns, which relies on ShowAdd keeping the form up
    ''' until the user has finished with it.
    ''' </summary>
    Private Sub mnuTransferCredit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTransferCredit.Click
        Dim transferCredit As New frmTransferLoyaltyCredit
        transferCredit.StartPosition = FormStartPosition.CenterScreen
        transferCredit.ShowAdd()
        transferCredit.Dispose()
    End Sub

    ''' <summary>
    ''' If no preview list is open, this opens it. If one is open, it asks for a close date,
    ''' regenerates the preview invoices on CurrentSite, and offers to overwrite the saved preview
    ''' data. The close-date dialog is disposed on every path: in Finally after OK, or directly on
    ''' any other result.
    ''' </summary>
    Private Sub GeneratePreviewInvoices()
        If Not IsFormOpen(GetType(frmSelectPreviewInvoice)) Then
            Dim selectPreviewInvoice As New frmSelectPreviewInvoice
            selectPreviewInvoice.MdiParent = Me
            selectPreviewInvoice.ShowAllInvoicePreview()
        Else
            Dim invoiceCloseDate As New frmSelectCloseDate
            invoiceCloseDate.ShowCloseDate()
            ' DialogResult is read after ShowCloseDate returns, so the dialog must still exist
            ' here and is only disposed afterwards.
            If invoiceCloseDate.DialogResult = Windows.Forms.DialogResult.OK Then
                Try
                    Me.Cursor = Cursors.WaitCursor
                    ' The chosen close date is stored on the open period before generation, so
                    ' GeneratePreviewInvoices works against that date.
                    CurrentSite.GetOpenPeriod.TransCloseDate = invoiceCloseDate.TransCloseDate
                    CurrentSite.GeneratePreviewInvoices(False)
                    ' PreviewSaveMessage uses elements 0 and 1, so GetLastUserForPreviewData must
                    ' return at least two entries.
                    Dim userInfo() As String = CurrentSite.GetLastUserForPreviewData
                    ' Read-only users never get the prompt, so they never save. The default button
                    ' is Button2 (No), so pressing Enter leaves the stored preview data unchanged.
                    If Not DataReadOnly AndAlso OTIISMessageBox.Show(PreviewSaveMessage(userInfo(0), userInfo(1)), "Override Preview Data", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                        ShowSaveSplashScreen()
                        CurrentSite.UpdateInvoicePreviewData()
                        CloseSplashForm()
                    End If
                Catch ex As Exception
                    ' The splash may still be showing if UpdateInvoicePreviewData threw, so it is
                    ' closed before the error is shown.
                    CloseSplashForm()
                    LogErr(ex.ToString)
                    OTIISMessageBox.Show(ex.Message, "Preview Data", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Finally
                    invoiceCloseDate.Dispose()
                    Me.Cursor = Cursors.Default
                End Try
            Else
                invoiceCloseDate.Dispose()
            End If


        End If
    End Sub


    ''' <summary>
    ''' Opens the preview invoice list only. Unlike GeneratePreviewInvoices, an already-open list
    ''' does not trigger regeneration.
    ''' </summary>
    Private Sub mnuPreviewInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPreviewInvoice.Click
        If Not IsFormOpen(GetType(frmSelectPreviewInvoice)) Then
            Dim selectPreviewInvoice As New frmSelectPreviewInvoice
            selectPreviewInvoice.MdiParent = Me
            selectPreviewInvoice.ShowAllInvoicePreview()
        End If

    End Sub

    ''' <summary>
    ''' Opens the list of preview invoice requests, one instance at a time.
    ''' </summary>
    Private Sub mnuRequestPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRequestPreview.Click
        If Not IsFormOpen(GetType(frmRequestInvoicePreview)) Then
            Dim requestPreviewInvoice As New frmRequestInvoicePreview
            requestPreviewInvoice.MdiParent = Me
            requestPreviewInvoice.ShowInvoicePreviewList()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same frmPrintInvoice type as mnuPrintInvoice_Click, so while either list is open,
    ''' neither menu opens another.
    ''' </summary>
    Private Sub mnuPrintPreviewInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrintPreviewInvoice.Click
        If Not IsFormOpen(GetType(frmPrintInvoice)) Then
            Dim printPreviewInvoice As New frmPrintInvoice
            printPreviewInvoice.MdiParent = Me
            printPreviewInvoice.ShowPreviewInvoiceList()
        End If

    End Sub

    ''' <summary>
    ''' The wait cursor spans construction and ShowComments, which covers the loading of the comment
    ''' list.
    ''' </summary>
    Private Sub mnuViewComments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewComments.Click
        If Not IsFormOpen(GetType(frmSelectVariation)) Then
            Me.Cursor = Cursors.WaitCursor
            Dim variation As New frmSelectVariation
            variation.MdiParent = Me
            variation.ShowComments()
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the variation comments, using the outstanding comments form
    ''' type.
    ''' </summary>
    Private Sub mnuViewOutstandingComments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewOutstandingComments.Click
        If Not IsFormOpen(GetType(frmSelectOutstanding)) Then
            Me.Cursor = Cursors.WaitCursor
            Dim outstandingComments As New frmSelectOutstanding
            outstandingComments.MdiParent = Me
            outstandingComments.ShowComments()
            Me.Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Runs when the closing site raises PeriodClosed. After the user acknowledges the message, it
    ''' reloads the site's data in a loop. A success ends the loop. On an error, the user either
    ''' retries, which runs the loop again, or cancels, which hides and closes this main form.
    ''' </summary>
    Private Sub _ClosingSite_PeriodClosed() Handles _ClosingSite.PeriodClosed
        CloseSplashForm()
        If OTIISMessageBox.Show("The period has been closed successfully. O.T.I.I.S will now be refreshed with the latest data.", "Period Closed", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = DialogResult.OK Then
            ' retry starts True so the loop body runs at least once.
            Dim retry As Boolean = True
            While retry

                Try
                    Me.Cursor = Cursors.WaitCursor
                    StatusBarPanel1.Text = "Refreshing Data..."
                    LogEvents("Start Reloading DataSet for " + CurrentSite.SiteID)

                    ShowRefreshSplashScreen()
                    ' theSystem.Refresh is called only when WaitforThreadPool returns True. Either
                    ' way, the code below ends the loop on this pass.
                    If WaitforThreadPool() Then
                        theSystem.Refresh(CurrentSite.SiteID, False)
                    End If
                    ' retry is cleared only after Refresh returns, so an exception from Refresh
                    ' leaves the decision to the Catch block.
                    retry = False
                    LogEvents("Reloading DataSet Completed")
                    CloseSplashForm()
                    StatusBarPanel1.Text = "Data refresh completed"
                    OTIISMessageBox.Show("Data refresh completed.", "Refresh Successful", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Catch ex As Exception
                    ' CloseSplashForm is called on the success path, here and in Finally. It is
                    ' called whether or not a splash is still showing.
                    CloseSplashForm()
                    LogErr(ex.ToString)
                    StatusBarPanel1.Text = "Unexpected error with data refresh"
                    If OTIISMessageBox.Show("O.T.I.I.S encountered an unexpected error while refreshing the data." & vbCrLf & _
                        "Press RETRY to try again or press CANCEL to quit ", "Unexpected Problem", MessageBoxButtons.RetryCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1) = DialogResult.Retry Then
                        retry = True
                    Else
                        retry = False
                        ' Cancel sets retry False before closing, so the While loop exits once
                        ' Finally has run.
                        Me.Hide()
                        Me.Close()
                    End If
                Finally
                    CloseSplashForm()
                    Me.Cursor = Cursors.Default
                End Try
            End While
        End If
    End Sub

    ''' <summary>
    ''' Progress from the month-end run is shown in the status bar; a Percent of 40 displays
    ''' "Processing Month End Data: 40% Completed".
    ''' </summary>
    Private Sub _ClosingSite_ClosingProcessed(ByVal Percent As Integer) Handles _ClosingSite.ClosingProcessed
        StatusBarPanel1.Text = "Processing Month End Data: " & CStr(Percent) & "% Completed"
    End Sub


    ''' <summary>
    ''' Marks the change from processing to saving. The prepare-data splash is replaced by the
    ''' close-period splash, which later handlers close.
    ''' </summary>
    Private Sub _ClosingSite_ReadyToSaveClosedData() Handles _ClosingSite.ReadyToSaveClosedData
        StatusBarPanel1.Text = "Saving month end data. Please wait..."
        CloseSplashForm()
        ShowClosePeriodSplashScreen()
    End Sub

    ''' <summary>
    ''' Starts the close on _ClosingSite. mnuClosePeriod_Click assigns that field first; the
    ''' assignment also attaches the Handles _ClosingSite handlers in this file to the site's
    ''' events.
    ''' </summary>
    Private Sub CloseCurrentPeriod()
        _ClosingSite.CloseAccountingPeriod()
    End Sub

    ''' <summary>
    ''' Closes the open accounting period after a fixed order of checks: no task timer open, no
    ''' invalid receipt, no invalid journal, then save or refresh. The current period must also have
    ''' started by server time. Each failed check exits before any data is changed.
    ''' </summary>
    Private Sub mnuClosePeriod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClosePeriod.Click

        ' Closing is refused while the task timer form is open; the message tells the user to
        ' close the task timer first.
        If IsFormOpen(GetType(frmTaskTimer)) Then
            OTIISMessageBox.Show("You must close task timer before generating transactions", "Generate Transactions from Task Record", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        ' Each check shows its own message and may open the offending record, so this handler only
        ' needs to exit.
        If Not CheckInvalidReceipt() Then
            Exit Sub
        End If

        If Not CheckInvalidJournal() Then
            Exit Sub
        End If

        If theSystem.HasChanges Then
            ' The default button is Yes. Answering No abandons the whole period close rather than
            ' closing with unsaved changes.
            If OTIISMessageBox.Show("There is unsaved data in O.T.I.I.S. Do you want to save all changed data now?", "Unsaved data in the DataSet", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
            ' Both branches reload data before the close, so the period is closed against freshly
            ' loaded data.
            SaveAndRefresh()
        Else
            OTIISMessageBox.Show("O.T.I.I.S will refresh and load the latest data prior to close the period", "Refresh", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            ProcessRefresh()
        End If

        ' Fetched only after the save or refresh step above has run.
        Dim openPeriod As AccountPeriod = CurrentSite.GetOpenPeriod

        Try

            Me.Cursor = Cursors.WaitCursor

            ' Uses server time rather than local time. For example, a period whose StartDate is
            ' tomorrow by server time is refused with the warning showing its start and end dates.
            If openPeriod.StartDate <= OTIISServerTime() Then
                Dim closePeriod As New frmClosePeriod
                closePeriod.ShowCloseMonth()
                ' Only a Yes result proceeds. Any other result just disposes the dialog.
                If closePeriod.DialogResult = Windows.Forms.DialogResult.Yes Then
                    CloseAllMDIChild()
                    ' Assigning the WithEvents field must come before CloseCurrentPeriod;
                    ' otherwise the progress, save and PeriodClosed handlers would not receive the
                    ' site's events.
                    _ClosingSite = CurrentSite
                    ' The close date chosen in the dialog is stored on the open period before the
                    ' close starts.
                    openPeriod.TransCloseDate = closePeriod.TransCloseDate
                    ShowPrepareDataSplashScreen()
                    CloseCurrentPeriod()
                    ' By this point the ReadyToSaveClosedData and PeriodClosed handlers may
                    ' already have swapped or closed the splash.
                    CloseSplashForm()
                End If
                closePeriod.Dispose()
            Else
                OTIISMessageBox.Show("This period (" & openPeriod.StartDate & "~" & openPeriod.EndDate & ") has not started yet", "Period Not Started", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            End If

        Catch dbEx As DBConcurrencyException
            CloseSplashForm()
            LogErr(dbEx.ToString)
            OTIISMessageBox.Show(dbEx.Message, "Error in Month End Process-", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            CloseSplashForm()
            LogErr(ex.ToString)
            OTIISMessageBox.Show(ex.Message, "Error in Month End Process", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            ' The status bar is reset on every exit path, replacing the progress text written by
            ' _ClosingSite_ClosingProcessed.
            Me.InitialiseStatusbar()
            CloseSplashForm()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Returns True only when CurrentSite reports no invalid receipt. Otherwise it offers to open
    ''' that receipt for editing and returns False whichever button is pressed, so the period close
    ''' stops until the receipt is fixed and the close is started again.
    ''' </summary>
    Private Function CheckInvalidReceipt() As Boolean
        Dim invalidReceipt As Receipt = CurrentSite.GetInValidReceipt
        If invalidReceipt Is Nothing Then
            Return True
        Else
            Dim result As DialogResult = OTIISMessageBox.Show("Invalid receipt found. The allocated amount does not match with the receiped amount." + vbCrLf + "Open this receipt?", "Invalid Receipt allocation found", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            If result = Windows.Forms.DialogResult.Yes Then
                Dim receipt As New frmReceipt
                receipt.MdiParent = Me
                receipt.ShowEdit(invalidReceipt)
            End If
            Return False
        End If
    End Function
    ''' <summary>
    ''' Mirrors CheckInvalidReceipt for journals, naming the journal number in the prompt. It
    ''' returns False whether or not the user opens the journal.
    ''' </summary>
    Private Function CheckInvalidJournal() As Boolean
        Dim invalidJournal As Journal = CurrentSite.GetInValidJournal
        If invalidJournal Is Nothing Then
            Return True
        Else
            Dim result As DialogResult = OTIISMessageBox.Show("Invalid Journal found (Journal No:" + invalidJournal.JournalNo + "). The allocated amount does not match with the journal amount." + vbCrLf + "Open this journal?", "Invalid Journal allocation found", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            If result = Windows.Forms.DialogResult.Yes Then
                Dim journal As New frmJournal
                journal.MdiParent = Me
                journal.ShowEdit(invalidJournal)
            End If
            Return False
        End If
    End Function

    ''' <summary>
    ''' Does nothing when the site does not charge call billing. Call and internet billing share the
    ''' frmSelectExternalTransaction type, so while either list is open, neither menu opens another.
    ''' </summary>
    Private Sub mnuCallBilling_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCallBilling.Click
        If Not CurrentSite.ChargeCallBilling Then
            Exit Sub
        End If

        If Not IsFormOpen(GetType(frmSelectExternalTransaction)) Then
            Dim selectExternalTrans As New frmSelectExternalTransaction
            selectExternalTrans.MdiParent = Me
            ' The transaction type passed in selects which external transactions the shared form
            ' shows.
            selectExternalTrans.ShowExternalTransactions(OTIISExternalTransType.Call)
        End If
    End Sub

    ''' <summary>
    ''' Same as call billing, but gated by ChargeInternetBilling and opened for internet
    ''' transactions.
    ''' </summary>
    Private Sub mnuInternetBilling_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInternetBilling.Click
        If Not CurrentSite.ChargeInternetBilling Then
            Exit Sub
        End If

        If Not IsFormOpen(GetType(frmSelectExternalTransaction)) Then
            Dim selectExternalTrans As New frmSelectExternalTransaction
            selectExternalTrans.MdiParent = Me
            selectExternalTrans.ShowExternalTransactions(OTIISExternalTransType.Internet)
        End If
    End Sub

    ''' <summary>
    ''' Has no guard, so several receipt entry windows can be open at once.
    ''' </summary>
    Private Sub mnuAddReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddReceipt.Click
        Dim receipt As New frmReceipt
        receipt.MdiParent = Me
        receipt.ShowAdd()
    End Sub

    ''' <summary>
    ''' frmSelectReceipt can be open in other modes. A new receipt list opens when none is open, or
    ''' when the open one's CurrentMode is not Receipt. If a receipt-mode list is already open,
    ''' nothing happens.
    ''' </summary>
    Private Sub mnuEditReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditReceipt.Click
        If Not IsFormOpen(GetType(frmSelectReceipt)) Then
            Dim selectReceipt As New frmSelectReceipt
            selectReceipt.MdiParent = Me
            selectReceipt.ShowAllCurrentReceipt()
        ElseIf (CType(GetOpenForm(GetType(frmSelectReceipt)), frmSelectReceipt)).CurrentMode <> frmSelectReceipt.Mode.Receipt Then
            Dim selectReceipt As New frmSelectReceipt
            selectReceipt.MdiParent = Me
            ' The title is set for the second instance only; the first path keeps whatever title
            ' the form sets itself.
            selectReceipt.Text = "O.T.I.I.S -Select Receipt-"
            selectReceipt.ShowAllCurrentReceipt()
        End If

    End Sub
    ''' <summary>
    ''' Opens the dishonour/refund receipt form on every click, with no single-instance check.
    ''' </summary>
    Private Sub mnuDishonour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDishonour.Click
        Dim refund As New frmRefundReceipt
        refund.MdiParent = Me
        refund.ShowRefund()
    End Sub

    ''' <summary>
    ''' The export form is shown without an MDI parent. Any exception from ShowExportPayment is
    ''' logged and shown, and Finally disposes the form on every path.
    ''' </summary>
    Private Sub mnuPaymentCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPaymentCSV.Click
        Dim exportPayment As New frmExportPayment
        Try
            exportPayment.ShowExportPayment()
            exportPayment.Dispose()
        Catch ex As Exception
            LogErr(ex.ToString)
            OTIISMessageBox.Show(ex.Message, "Error in Generating CSV File", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            exportPayment.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Opens batch receipt entry, one instance at a time.
    ''' </summary>
    Private Sub mnuBatchReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBatchReceipt.Click
        If Not IsFormOpen(GetType(frmBatchReceipt)) Then
            Dim batchReceiptEntry As New frmBatchReceipt
            batchReceiptEntry.MdiParent = Me
            batchReceiptEntry.ShowBatchEntry()
        End If
    End Sub

    ''' <summary>
    ''' Opens batch withholding tax entry; its form type is separate from batch receipts.
    ''' </summary>
    Private Sub mnuBatchWithHoldingTax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBatchWithHoldingTax.Click
        If Not IsFormOpen(GetType(frmBatchWithHoldingReceipt)) Then
            Dim batchWithHoldingReceipt As New frmBatchWithHoldingReceipt
            batchWithHoldingReceipt.MdiParent = Me
            batchWithHoldingReceipt.ShowBatchEntry()
        End If
    End Sub

    ''' <summary>
    ''' Chooses the payment form by the site's country. PCI countries get frmGlobalCreditCardPayment
    ''' and others get frmCreditCardPayment, each guarded by its own type.
    ''' </summary>
    Private Sub mnuCurrentCreditCardPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCurrentCreditCardPayment.Click
        If CurrentSite.Country.IsPCICountry Then
            If Not IsFormOpen(GetType(frmGlobalCreditCardPayment)) Then
                Dim creditCardPayment As New frmGlobalCreditCardPayment
                creditCardPayment.MdiParent = Me
                creditCardPayment.ShowCreditCardPayment()
            End If

        Else
            If Not IsFormOpen(GetType(frmCreditCardPayment)) Then
                Dim creditCardPayment As New frmCreditCardPayment
                creditCardPayment.MdiParent = Me
                creditCardPayment.ShowCreditCardPayment()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The guard checks the frmCreditCardPayment type, so this menu does nothing while the non-PCI
    ''' current payment form is open; the form actually opened is frmMakePayment.
    ''' </summary>
    Private Sub mnuNewClientCCPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNewClientCCPayment.Click
        If Not IsFormOpen(GetType(frmCreditCardPayment)) Then
            Dim makePayment As New frmMakePayment
            makePayment.MdiParent = Me
            makePayment.ShowMakePayment()
        End If
    End Sub

    ''' <summary>
    ''' The wait cursor covers loading the end-of-month batch payment entry.
    ''' </summary>
    Private Sub mnuEndOfMonthCCPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEndOfMonthCCPayment.Click
        If Not IsFormOpen(GetType(frmBatchCreditCardPayment)) Then
            Me.Cursor = Cursors.WaitCursor
            Dim batchCreditCardPayment As New frmBatchCreditCardPayment
            batchCreditCardPayment.MdiParent = Me
            batchCreditCardPayment.ShowBatchEntry()
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Opens the batch credit card payment results, one instance at a time.
    ''' </summary>
    Private Sub mnuViewCreditCardPaymentResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewCreditCardPaymentResult.Click
        If Not IsFormOpen(GetType(frmSelectBatchCreditCardPayment)) Then
            Me.Cursor = Cursors.WaitCursor
            Dim selectCreditCardPayment As New frmSelectBatchCreditCardPayment
            selectCreditCardPayment.MdiParent = Me
            selectCreditCardPayment.ShowCreditCardPaymentResult()
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Opens deposit billing through ShowAdd, one instance at a time.
    ''' </summary>
    Private Sub mnuBillDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBillDeposit.Click
        If Not IsFormOpen(GetType(frmSelectDepositBilled)) Then
            Dim selectDepositBilled As New frmSelectDepositBilled
            selectDepositBilled.MdiParent = Me
            selectDepositBilled.ShowAdd()
        End If
    End Sub

    ''' <summary>
    ''' This handler and mnuRefund_Click share the frmSelectSecurityDepositHeld type check. Once the
    ''' form is open for viewing, the refund menu does nothing until it closes, and the reverse also
    ''' holds.
    ''' </summary>
    Private Sub mnuViewSecurityDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewSecurityDeposit.Click
        If Not IsFormOpen(GetType(frmSelectSecurityDepositHeld)) Then
            Dim selectSecurityDepositHeld As New frmSelectSecurityDepositHeld
            selectSecurityDepositHeld.MdiParent = Me
            selectSecurityDepositHeld.ShowSecurityDeposit()
        End If
    End Sub

    ''' <summary>
    ''' Opens the same deposit form through ShowSecurityDepositForRefund.
    ''' </summary>
    Private Sub mnuRefund_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRefund.Click
        If Not IsFormOpen(GetType(frmSelectSecurityDepositHeld)) Then
            Dim selectSecurityDepositHeld As New frmSelectSecurityDepositHeld
            selectSecurityDepositHeld.MdiParent = Me
            selectSecurityDepositHeld.ShowSecurityDepositForRefund()
        End If
    End Sub

    ''' <summary>
    ''' Handles the control named mnuDepositIncrease_, with the trailing underscore.
    ''' </summary>
    Private Sub mnuDepositIncrease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDepositIncrease_.Click
        If Not IsFormOpen(GetType(frmSelectDepositIncrease)) Then
            Dim selectDepositIncrease As New frmSelectDepositIncrease
            selectDepositIncrease.MdiParent = Me
            selectDepositIncrease.ShowDepositIncreaseView()
        End If
    End Sub

    ''' <summary>
    ''' Only WebException is caught, so a network failure while the invoice list loads is shown and
    ''' logged. Any other exception type propagates out of the handler.
    ''' </summary>
    Private Sub mnuRequestInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRequestInvoice.Click
        Try
            If Not IsFormOpen(GetType(frmRequestInvoice)) Then
                Dim requestInvoice As New frmRequestInvoice
                requestInvoice.MdiParent = Me
                requestInvoice.ShowInvoiceList()
            End If
        Catch ex As System.Net.WebException
            OTIISMessageBox.Show(ex.Message, "Network Issues", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            LogErr(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Catches only WebException, like mnuRequestInvoice_Click. It shares the frmPrintInvoice type
    ''' check with the preview print menu.
    ''' </summary>
    Private Sub mnuPrintInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrintInvoice.Click
        Try

            If Not IsFormOpen(GetType(frmPrintInvoice)) Then
                Dim printInvoice As New frmPrintInvoice
                printInvoice.MdiParent = Me
                printInvoice.ShowInvoiceList()
            End If
        Catch ex As System.Net.WebException
            OTIISMessageBox.Show(ex.Message, "Networrk Issues", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            LogErr(ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Asks for an accounting period and sorts invoices for it. The selected period string is
    ''' copied out before Dispose, and SortInvoice runs only after an OK result.
    ''' </summary>
    Private Sub mnuSortInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSortInvoice.Click
        Dim periodDialog As New frmSelectPeriod
        periodDialog.ShowPeriod()
        If periodDialog.DialogResult = Windows.Forms.DialogResult.OK Then
            Dim accountingPeriod As String = periodDialog.SelectedAccountPeriod
            periodDialog.Dispose()
            SortInvoice(accountingPeriod)
        Else
            periodDialog.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Read-only users are stopped first. Because that Exit Sub is inside Try, Finally still resets
    ''' the cursor. The confirmation defaults to Yes.
    ''' </summary>
    Private Sub mnuArchiveInvoiceData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuArchiveInvoiceData.Click
        Try


            If DataReadOnly Then
                OTIISMessageBox.Show("Your account is read-only", "Account Read-only", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If

            If OTIISMessageBox.Show("Are you sure you wish to archive the invoice data?", "Archive Invoice Data", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                Me.Cursor = Cursors.WaitCursor
                CurrentSite.ArchiveInvoiceData()
                OTIISMessageBox.Show("Data archiving has been successfully completed", "Data Archiving Completed", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            ' The error is shown to the user with a support hint; this Catch block makes no LogErr
            ' call.
            OTIISMessageBox.Show(ex.Message + vbCrLf + "Please contact your local support team for more details", "Data Archiving Failed", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub
End Class
