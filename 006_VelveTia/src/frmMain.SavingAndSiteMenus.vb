' Saves, reloads and backs up the data set held by theSystem, and opens the MDI child forms behind
' the item, company, location, site, suite and extension menus. SaveChanges and RefreshData each
' wrap one server call in a While loop. Each pass shows a splash screen and a wait cursor. A
' network or data-set failure asks the user whether to retry. A Finally block closes the splash
' and restores the cursor on every exit. mnuSelectSite_Click calls SelectCurrentSite only after
' pending changes are saved or rejected. Most menu handlers check IsFormOpen for the form type
' first, so a guarded form type is not opened twice through those menus.
Imports OTIISSystemLib
Imports ValbeRel
Imports ElmeZo
Imports System.Net

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Save Data"

    ''' <summary>
    ''' Returns True only when theSystem.SaveChanges completes. Each known conflict exception shows
    ''' a message, often removes or undoes the offending local entry through theSystem, and returns
    ''' False. The While loop exists only for retries. A WebException, an InvalidOperationException,
    ''' or a concurrent update the user chose to resave leaves ok True, and the next pass closes
    ''' child forms, shows the splash and uploads again from the start.
    ''' </summary>
    Friend Function SaveChanges() As Boolean

        ' Loop flag. Retry branches set it to True to run another pass. The Discard and Cancel
        ' branches set it to False to leave the loop without an explicit Return.
        Dim ok As Boolean = True

        While (ok)

            Try
                Cursor = Cursors.WaitCursor
                ' Child forms are closed before the upload, and again on each retry pass.
                Call CloseAllMDIChild()
                Call ShowSaveSplashScreen()
                Call LogEvents("Start Uploading Data (Save)")
                theSystem.SaveChanges()
                Call LogEvents("Complete Uploading Data (Save Completed)")
                Call CloseSplashForm()

                ' When RefreshAfterSave is False, the refresh splash is shown for half a second
                ' after the save splash closes. When it is True, nothing more is shown here.
                If Not theSystem.RefreshAfterSave Then

                    Call ShowRefreshSplashScreen()
                    Threading.Thread.Sleep(500)
                    Call CloseSplashForm()

                End If

                ok = False

                ' A Return inside Try still runs the Finally block, so the splash is closed and
                ' the cursor reset before the caller receives True.
                Return True

            Catch ex As SuiteInUseException
                Call CloseSplashForm()

                OTIISMessageBox.Show(ex.Message, "Suite On Lease", _
                  MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                ' Removes the lease named by the exception's SiteID and SuiteNo (as a String). An
                ' exception thrown inside a Catch block, such as by these cleanup calls, is not
                ' caught by the later Catch clauses; it reaches the caller after Finally runs.
                theSystem.RemoveInvalidLease(ex.SiteID, CStr(ex.SuiteNo))
                Call LogErr(ex.ToString)

                Return False

            Catch ex As ExtensionInUseException
                Call CloseSplashForm()

                OTIISMessageBox.Show(ex.Message, "Extension In Use", _
                  MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                ' Drops the extension allocation identified by the exception's LocationCode and
                ' ExtensionNo, then logs and returns False with no retry.
                theSystem.RemoveInvalidExtensionAllocation(ex.LocationCode, ex.ExtensionNo)
                Call LogErr(ex.ToString)

                Return False

            Catch ex As InvalidUsernameException
                OTIISMessageBox.Show(ex.Message, "User Already Exists", _
                  MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                ' Deletes the local tblUser entry whose Username column matches the username
                ' carried by the exception. The splash is closed by the Finally block.
                theSystem.RemoveInvalidEntry("tblUser", "Username", ex.Username)
                Call LogErr(ex.ToString)

                Return False

            Catch exp As ClientAlreadyExistException
                Call CloseSplashForm()
                Call LogErr(exp.ToString)
                OTIISMessageBox.Show(exp.Message, "Client Code Already Exists", _
                  MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                ' Removes the tblClient entry keyed by ClientID, then rejects the current site's
                ' pending prospect changes for that same client.
                theSystem.RemoveInvalidEntry("tblClient", "ClientID", exp.ClientID)
                CurrentSite.RejectChangesOnProspect(exp.ClientID)

                Return False

            Catch vEx As VLANInUseException

                Call CloseSplashForm()

                OTIISMessageBox.Show(vEx.Message, "VLAN Already In Use", _
                  MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                ' Releases the VLAN allocation for the exception's LocationCode and VLAN before
                ' logging.
                theSystem.RemoveInvalidVLANAllocation(vEx.LocationCode, vEx.VLAN)
                Call LogErr(vEx.ToString)

                Return False

            Catch ex As InvalidReceiptException

                Call CloseSplashForm()

                OTIISMessageBox.Show(ex.Message, "Concurrency violation on Outstanding Balance update", _
                  MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                ' ReceiptNo is converted with CInt before the invalid receipt is removed.
                theSystem.RemoveInvalidReceipt(CInt(ex.ReceiptNo))
                Call LogErr(ex.ToString)

                Return False

            Catch exp As LeaseAlreadyReviewedException
                Call CloseSplashForm()

                OTIISMessageBox.Show(exp.Message, "Concurrency violation on Suite Allocation update", _
                MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)

                ' Undoes the suite allocation change identified by the exception's RefNo, SuiteNo,
                ' SiteID and ClientID.
                theSystem.UndoChangeOnSuiteAllocation(exp.RefNo, exp.SuiteNo, exp.SiteID, exp.ClientID)

                Call LogErr(exp.ToString)

                Return False

            Catch exp As BookingAlreadyPostedException
                Call CloseSplashForm()

                OTIISMessageBox.Show(exp.Message, "Concurrency violation on Booking Transactions", _
                MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)

                ' This conflict removes or undoes nothing locally. The user is told, the error is
                ' logged, and the save ends with False.
                Call LogErr(exp.ToString)

                Return False

            Catch ex As WebException
                Call CloseSplashForm()
                ' The endpoint in OTIISSystem.WebServiceDisco is written to the log and repeated
                ' in the prompt.
                Call LogErr("Could not connect to " & OTIISSystem.WebServiceDisco & vbNewLine & ex.ToString)

                If OTIISMessageBox.Show("Could not connect to " & OTIISSystem.WebServiceDisco & vbNewLine & _
                                 "Network issues are preventing your connection to communicate with O.T.I.I.S Web Server. " & vbNewLine & _
                                 "Press RETRY to try again or CANCEL to try again later. " & _
                                 "If the problem continues to occur, contact your local support team", "Network Problem", _
                                 MessageBoxButtons.RetryCancel, _
                                 MessageBoxIcon.Error, MessageBoxDefaultButton.Button1) = DialogResult.Retry Then
                    ' Retry: ok stays True, control leaves the Catch, Finally runs, and the While
                    ' loop starts a fresh pass.
                    ok = True
                Else
                    Return False
                End If

            Catch ex As ConcurrentUpdateException
                Call CloseSplashForm()

                Dim cmf As New frmConcurrentMessage
                ' The user's choice is read from cmf.DialogResult after ShowConcurrentUpdate
                ' returns. A result other than Yes, No or Cancel matches no Case and leaves ok
                ' True, so the save runs again.
                cmf.ShowConcurrentUpdate(ex)

                Select Case cmf.DialogResult

                    Case DialogResult.Yes ' Save

                        ' Yes saves the concurrent data, then pauses one second. Another pass runs
                        ' only if theSystem still has changes and the user agrees. AndAlso skips
                        ' the prompt when nothing is pending, and the method then returns False.
                        Call theSystem.SaveConcurrentData(ex)
                        System.Threading.Thread.Sleep(1000)

                        If theSystem.HasChanges AndAlso OTIISMessageBox.Show("Do you wish to continue to save your data?", "Network Problem", _
                                         MessageBoxButtons.YesNo, _
                                         MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                            ok = True
                        Else
                            Return False
                        End If

                    ' No and Cancel set ok to False without a Return. The loop ends and the
                    ' function falls off its end, yielding the Boolean default, False. No first
                    ' undoes the local change named by the exception. Cancel leaves that change
                    ' pending.
                    Case DialogResult.No ' Discard

                        Call theSystem.UndoChangeOnConcurrentData(ex)
                        ok = False

                    Case DialogResult.Cancel

                        ok = False

                End Select

            Catch ex As InvalidOperationException
                Call CloseSplashForm()
                ' An InvalidOperationException is reported as a bad data set from the web service
                ' and gets the same Retry/Cancel choice as a connection failure.
                Call LogErr("There is an error in data set being downloaded from " & OTIISSystem.WebServiceDisco & vbNewLine & ex.ToString)

                If OTIISMessageBox.Show("There is an error in data set being downloaded from " & OTIISSystem.WebServiceDisco & vbNewLine & _
                                 "Network issues are preventing your connection to communicate with O.T.I.I.S Web Server. " & vbNewLine & _
                                 "Press RETRY to try again or CANCEL to try again later. " & _
                                 "If the problem continues to occur, contact your local support team", "Network Problem", _
                                 MessageBoxButtons.RetryCancel, _
                                 MessageBoxIcon.Error, MessageBoxDefaultButton.Button1) = DialogResult.Retry Then
                    ok = True
                Else
                    Return False
                End If

            Catch ex As Exception
                ' Any other exception is shown and logged, and ends the save without offering a
                ' retry.
                Call CloseSplashForm()
                Call OTIISMessageBox.Show("There is an error in data set being downloaded", "Application Error", _
                  MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Call LogErr(ex.ToString)

                Return False

            Finally
                ' Runs on every exit from Try, including Return and retry, so CloseSplashForm may
                ' be called after a branch has already closed the splash.
                Call CloseSplashForm()
                Cursor = Cursors.Default
            End Try

        End While
    End Function

    ''' <summary>
    ''' Reloads the data set for CurrentSite.SiteID through theSystem.Refresh, using the same retry
    ''' loop as SaveChanges. Network and InvalidOperationException failures offer Retry. Any other
    ''' exception returns False. The refresh runs only when WaitforThreadPool returns True. When it
    ''' returns False, the refresh is skipped, yet completion is still logged and True is returned.
    ''' </summary>
    Friend Function RefreshData() As Boolean
        Dim ok As Boolean = True
        While ok

            Try
                Cursor = Cursors.WaitCursor

                Call LogEvents("Start Reloading DataSet for " & CurrentSite.SiteID)
                Call ShowRefreshSplashScreen()

                ' The refresh call is made only when WaitforThreadPool returns True.
                If WaitforThreadPool() Then
                    theSystem.Refresh(CurrentSite.SiteID, False)
                End If
                Call LogEvents("Reloading DataSet Completed")
                ok = False
                Return True

            Catch ex As WebException

                Call CloseSplashForm()
                Call LogErr("Could not connect to " & OTIISSystem.WebServiceDisco & vbNewLine & ex.ToString)

                If OTIISMessageBox.Show("Could not connect to " & OTIISSystem.WebServiceDisco & vbNewLine & _
                                 "Network issues are preventing your connection to communicate with O.T.I.I.S Web Server. " & vbNewLine & _
                                 "Press RETRY to try again or CANCEL to try again later. " & _
                                 "If the problem continues to occur, contact your local support team", "Network Problem", _
                                 MessageBoxButtons.RetryCancel, _
                                 MessageBoxIcon.Error, MessageBoxDefaultButton.Button1) = DialogResult.Retry Then
                    ok = True
                Else
                    Return False
                End If

            Catch ex As InvalidOperationException

                Call CloseSplashForm()
                Call LogErr(ex.ToString)
                ' Same Retry/Cancel choice as for a WebException. Retry repeats the whole pass,
                ' including WaitforThreadPool.
                If OTIISMessageBox.Show("Data could not be loaded properly from " & OTIISSystem.WebServiceDisco & vbNewLine & _
                                         "Network issues are preventing your connection to communicate with O.T.I.I.S Web Server. " & vbNewLine & _
                                         "Press RETRY to try again or CANCEL to try again later. " & _
                                         "If the problem continues to occur, contact your local support team", "Network Problem", _
                                         MessageBoxButtons.RetryCancel, _
                                         MessageBoxIcon.Error, MessageBoxDefaultButton.Button1) = DialogResult.Retry Then
                    ok = True
                Else
                    Return False
                End If

            Catch ex As Exception
                Call CloseSplashForm()
                Call LogErr(ex.ToString)
                ' Unlike the two branches above, this failure offers no retry. The splash and
                ' cursor are still reset in Finally.
                Call OTIISMessageBox.Show("There is an error in data set being downloaded", "Could not retrieve data", _
                  MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                ok = False
                Return False
            Finally
                Call CloseSplashForm()
                Cursor = Cursors.Default
            End Try
        End While

    End Function

    ''' <summary>
    ''' Acts only when theSystem.HasChanges is True. With no pending changes, the click does nothing
    ''' and shows nothing. Read-only accounts get a notice instead of the backup prompt.
    ''' </summary>
    Private Sub mnuGenerateBackUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGenerateBackUp.Click
        If theSystem.HasChanges Then
            If Not DataReadOnly Then
                Dim check As DialogResult

                check = OTIISMessageBox.Show("Do you want to generate a local back up file?", "Generate Back Up File", _
                MessageBoxButtons.YesNo, _
                  MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

                If check = DialogResult.Yes Then
                    Call GenerateLocalBackUp()
                End If
            Else
                OTIISMessageBox.Show("your account is Read-Only", "Generate Back Up File", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
        End If

    End Sub

    Private Sub mnuLoadBackUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLoadBackUp.Click

        ' Lets the user pick an XML file, starting in theSystem's backup directory, and passes its
        ' path to theSystem.LoadBackUpFile. Load errors are shown with their message and logged.
        ' The wait cursor is reset in Finally.
        Dim LoadXMLFileDialog As New OpenFileDialog()

        LoadXMLFileDialog.Filter = "XML files (*.xml)|*.xml"
        LoadXMLFileDialog.FilterIndex = 2
        ' RestoreDirectory makes the dialog restore the process's current directory when it
        ' closes, so browsing elsewhere does not change later relative paths.
        LoadXMLFileDialog.RestoreDirectory = True
        LoadXMLFileDialog.InitialDirectory = theSystem.GetBackUpFileDirectory()

        If LoadXMLFileDialog.ShowDialog() = DialogResult.OK Then
            If LoadXMLFileDialog.CheckFileExists Then
                Try
                    Cursor = Cursors.WaitCursor
                    ' Runs only after the user confirms the dialog with OK. Cancelling the dialog
                    ' leaves the data set untouched.
                    theSystem.LoadBackUpFile((LoadXMLFileDialog.FileName))

                    LogEvents("Local Back up XML File has been created")
                    OTIISMessageBox.Show("Local Data File has been loaded successfully", "Load Local Data File", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

                Catch ex As Exception

                    OTIISMessageBox.Show(ex.Message, "Error in Loading Back Up File", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    LogErr(ex.ToString)

                Finally
                    Cursor = Cursors.Default
                End Try
            Else
                OTIISMessageBox.Show("Back Up file was not found", "Back Up File Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the backup through theSystem.GenerateBackUpFile. Success is logged and reported. Any
    ''' exception is shown with its message and logged, and is not rethrown to the menu handler.
    ''' </summary>
    Private Sub GenerateLocalBackUp()

        Try

            theSystem.GenerateBackUpFile()
            LogEvents("Local Back up XML File has been created")
            OTIISMessageBox.Show("Local back up data File has been created", "Local Data File", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

        Catch ex As Exception

            OTIISMessageBox.Show(ex.Message, "Error in Generating Back Up File", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            LogErr(ex.ToString)

        End Try

    End Sub

#End Region
#Region "Site"

    ''' <summary>
    ''' Switching needs at least two allocated sites. Zero shows an access notice, and exactly one
    ''' returns silently. With unsaved changes on a writable account, the user must save (Yes),
    ''' discard through RejectChanges (No), or abort (Cancel). The last-login site and status bar
    ''' are updated on every path except Cancel and the early exits, including when SaveChanges
    ''' returns False and SelectCurrentSite is not called.
    ''' </summary>
    Private Sub mnuSelectSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelectSite.Click

        Dim allocatedSiteCount As Integer = CurrentUser.AllocatedSiteCount

        If allocatedSiteCount <= 0 Then
            OTIISMessageBox.Show("Your account does not have access to any obretro site." & vbNewLine & "Contact Administrator to set up your access level", "Site Access", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        If allocatedSiteCount = 1 Then
            Exit Sub
        End If

        ' Child forms are closed before the save-or-discard prompt appears.
        Call CloseAllMDIChild()

        Dim check As DialogResult
        If theSystem.HasChanges And Not DataReadOnly Then

            check = OTIISMessageBox.Show("All data must be saved before you change the site " & vbNewLine & _
             "Do you want to save all changes before you change the site?", "Save Changes", _
             MessageBoxButtons.YesNoCancel, _
             MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

            Select Case check
                Case DialogResult.Cancel
                    Exit Sub
                Case DialogResult.Yes
                    If SaveChanges() Then
                        SelectCurrentSite()
                    End If
                Case DialogResult.No
                    theSystem.RejectChanges()
                    SelectCurrentSite()
            End Select
        Else
            SelectCurrentSite()
        End If
        ' Runs after both the Yes and No branches, and after the no-changes branch.
        theSystem.UpdateLastLoginSiteID()

        ' update the status bar
        InitialiseStatusbar()

    End Sub

    ''' <summary>
    ''' Chooses the active site based on the user's allocation count. None shows a notice. One
    ''' assigns that site directly, without any download. More than one opens frmCurrentSite.
    ''' Picking a site other than CurrentSite resets the current site and downloads its data,
    ''' retrying on a WebException if the user asks. Picking the same site, or cancelling, changes
    ''' nothing. Other errors are shown and logged, and end the loop.
    ''' </summary>
    Friend Sub SelectCurrentSite()

        ' check to see the user access rights
        If CurrentUser.AllocatedSiteCount = 0 Then

            OTIISMessageBox.Show("Your account does not allow to access any site." & vbNewLine & "Contact your local support team to set up your access", "Site Access", _
            MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

        ElseIf CurrentUser.AllocatedSiteCount = 1 Then

            ' GetAllocatedSite(0) is the only allocated site on this path. No Refresh is called
            ' here.
            theSystem.CurrentSite = CurrentUser.GetAllocatedSite(0)

        Else

            Dim frm As New frmCurrentSite
            frm.ShowSiteList()

            If frm.DialogResult = DialogResult.OK Then
                ' Comparing the selected SiteID with the current one skips the download when the
                ' user re-selects the site already loaded.
                If CurrentSite.SiteID <> frm.SelectedSite.SiteID Then

                    Dim ok As Boolean = True
                    While ok

                        Try
                            ' ResetCurrentSite runs at the start of every attempt, retries
                            ' included, before the refresh splash appears.
                            Call ResetCurrentSite()
                            Call ShowRefreshSplashScreen()
                            theSystem.Refresh(CStr(frm.SelectedSite.SiteID), False)
                            ok = False

                        Catch ex As WebException
                            Call CloseSplashForm()
                            Call LogErr("Could not connect to " & OTIISSystem.WebServiceDisco & vbNewLine & ex.ToString)
                            If OTIISMessageBox.Show("Could not connect to " & OTIISSystem.WebServiceDisco & vbNewLine & _
                                             "Network issues are preventing your connection to communicate with O.T.I.I.S Web Server. " & vbNewLine & _
                                             "Press RETRY to try again or CANCEL to try again later. " & _
                                             "If the problem continues to occur, contact your local support team", "Network Problem", _
                                             MessageBoxButtons.RetryCancel, _
                                             MessageBoxIcon.Error, MessageBoxDefaultButton.Button1) = DialogResult.Retry Then
                                ok = True
                            Else
                                ' Cancel ends the loop without a further attempt to load the
                                ' selected site.
                                ok = False
                            End If

                        Catch ex As Exception
                            Call CloseSplashForm()
                            Call LogErr(ex.ToString)
                            Call OTIISMessageBox.Show("An error occured during downloding the data for the selected site.", "Error loading new site data", _
                             MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                            ok = False
                        Finally
                            ' Closes the splash on every pass. Unlike RefreshData, this loop sets
                            ' no wait cursor.
                            Call CloseSplashForm()
                        End Try
                    End While

                End If
            End If
            ' The site dialog is disposed once the choice is handled, whether or not OK was
            ' pressed.
            frm.Dispose()
        End If

    End Sub
#End Region
#Region "Item"
    Private Sub mnuAddInvoiceGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddInvoiceGroup.Click

        ' Handlers without an IsFormOpen check, like this one, open a new instance on every click,
        ' even when one is already open.
        Dim frm As New frmSelectInvoiceGroup
        frm.MdiParent = Me
        frm.ShowAdd()

    End Sub

    Private Sub mnuEditInvoiceGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditInvoiceGroup.Click

        ' IsFormOpen checks by form type. Because the Add menu also uses frmSelectInvoiceGroup, an
        ' instance opened from either menu blocks this one.
        If Not IsFormOpen(GetType(frmSelectInvoiceGroup)) Then
            Dim frm As New frmSelectInvoiceGroup
            frm.MdiParent = Me
            frm.ShowInvoiceGroup()
        End If

    End Sub

    Private Sub mnuAddActivityGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddActivityGroup.Click

        ' frmSelectActivityGroup serves both Add and Edit, and both are guarded. While one
        ' instance is open, both menus do nothing.
        If Not IsFormOpen(GetType(frmSelectActivityGroup)) Then
            Dim frm As New frmSelectActivityGroup
            frm.MdiParent = Me
            frm.ShowAdd()
        End If

    End Sub

    Private Sub mnuEditActivityGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditActivityGroup.Click

        If Not IsFormOpen(GetType(frmSelectActivityGroup)) Then
            Dim frm As New frmSelectActivityGroup
            frm.MdiParent = Me
            frm.ShowActivityCroup()
        End If

    End Sub

    Private Sub mnuAddItemMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddItemMaster.Click

        Dim frm As New frmSelectItemMaster
        frm.MdiParent = Me
        frm.ShowAddItemMaster()

    End Sub

    Private Sub mnuEditItemMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditItemMaster.Click

        ' Only Edit is guarded here. An open frmSelectItemMaster from Add still blocks this menu,
        ' but not the reverse.
        If Not IsFormOpen(GetType(frmSelectItemMaster)) Then
            Dim frm As New frmSelectItemMaster
            frm.MdiParent = Me
            frm.ShowItemMaster()
        End If

    End Sub

    Private Sub mnuSetPrice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetPrice.Click

        If Not IsFormOpen(GetType(frmSelectItemPrice)) Then
            Dim frm As New frmSelectItemPrice
            frm.MdiParent = Me
            frm.ShowItemPrice()
        End If

    End Sub

    Private Sub mnuItemOnSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemOnSite.Click

        ' Does nothing until a current site has been selected.
        If Globals.CurrentSite Is Nothing Then Exit Sub
        ' frmSelectSite is also guarded in mnuEditSite, so an instance opened from either menu
        ' blocks both.
        If Not IsFormOpen(GetType(frmSelectSite)) Then

            Dim frm As New frmSelectSite
            ' The caption is set before showing, which tells this allocation use apart from the
            ' same form opened by mnuEditSite, where the caption is not changed.
            frm.Text = "OTIIS -Select Site for Item Price setting-"
            frm.MdiParent = Me
            frm.ShowAllocateItem()

        End If

    End Sub

    Private Sub mnuSetOffset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetOffset.Click

        If Not IsFormOpen(GetType(frmSelectAvailableItem)) Then

            Dim frm As New frmSelectAvailableItem
            frm.MdiParent = Me
            frm.ShowItems()

        End If

    End Sub

    Private Sub mnuItemPriceList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemPriceList.Click

        If Not IsFormOpen(GetType(frmItemPriceList)) Then

            Dim frm As New frmItemPriceList
            frm.MdiParent = Me
            frm.ShowPriceList()

        End If

    End Sub

    Private Sub mnuCopyItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCopyItems.Click

        If Not IsFormOpen(GetType(frmCopyAvailableItem)) Then

            Dim frm As New frmCopyAvailableItem
            frm.MdiParent = Me
            frm.ShowCopySite()

        End If

    End Sub

    Private Sub mnuItemAllocationView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemAllocationView.Click

        ' No IsFormOpen check is made, so repeated clicks open more allocation views.
        Dim frm As New frmAllocateAvailableItem
        frm.MdiParent = Me
        frm.ShowPriceList()

    End Sub

    Private Sub mnuDefaultInvoiceItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDefaultInvoiceItems.Click

        Dim frm As New frmSelectDefaultInvoiceItem
        frm.MdiParent = Me
        frm.ShowDefaultInvoiceItems()

    End Sub
#End Region
#Region "Company,Location,City,Country"

    Private Sub mnuAddCompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddCompany.Click

        Dim frm As New frmTeltelinCompany
        frm.MdiParent = Me
        frm.ShowAdd()

    End Sub

    Private Sub mnuEditCompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditCompany.Click

        ' Opened with the plain Form.Show rather than a form-specific Show method.
        If Not IsFormOpen(GetType(frmSelectCompany)) Then
            Dim frm As New frmSelectCompany
            frm.MdiParent = Me
            frm.Show()
        End If

    End Sub

    Private Sub mnuAddLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddLocation.Click

        Dim frm As New frmLocation
        frm.MdiParent = Me
        frm.ShowAdd()

    End Sub

    Private Sub mnuEditLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditLocation.Click

        ' frmSelectLocation is shared with mnuLocalMarket. An open instance from either menu
        ' blocks both, whichever list it shows.
        If Not IsFormOpen(GetType(frmSelectLocation)) Then
            Dim frm As New frmSelectLocation
            frm.MdiParent = Me
            frm.ShowAllLocation()
        End If

    End Sub

    Private Sub mnuLocalMarket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLocalMarket.Click

        If Not IsFormOpen(GetType(frmSelectLocation)) Then
            Dim frm As New frmSelectLocation
            frm.MdiParent = Me
            frm.ShowAllLocalMarket()
        End If

    End Sub

    Private Sub mnuViewCity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewCity.Click

        ' City has no IsFormOpen check, unlike Country below.
        Dim frm As New frmSelectCity
        frm.MdiParent = Me
        frm.ShowCity()

    End Sub

    Private Sub mnuViewCountry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewCountry.Click

        If Not IsFormOpen(GetType(frmSelectCountry)) Then
            Dim frm As New frmSelectCountry
            frm.MdiParent = Me
            frm.ShowCountry()
        End If
    End Sub

#End Region
#Region "Site"

    Private Sub mnuAddSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddSite.Click

        ' Adding a site opens frmSite directly, unguarded, while editing goes through
        ' frmSelectSite.
        Dim frm As New frmSite
        frm.MdiParent = Me
        frm.ShowAdd()

    End Sub

    Private Sub mnuEditSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditSite.Click

        If Not IsFormOpen(GetType(frmSelectSite)) Then

            Dim frm As New frmSelectSite
            frm.MdiParent = Me
            frm.ShowSelect()

        End If

    End Sub

    Private Sub mnuPeriodStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPeriodStatus.Click

        ' No IsFormOpen check is made, so each click opens another period status form.
        Dim frm As New frmAccoutPeriodStatus
        frm.MdiParent = Me
        frm.ShowPeriodStatus()

    End Sub

    Private Sub mnuSelectSiteEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelectSiteEmail.Click

        If Not IsFormOpen(GetType(frmSelectSiteEmail)) Then

            Dim frm As New frmSelectSiteEmail
            frm.MdiParent = Me
            frm.ShowSiteEmail()

        End If

    End Sub

    Private Sub mnuSiteContent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSiteContent.Click

        If Not IsFormOpen(GetType(frmSelectSiteContent)) Then
            Dim frm As New frmSelectSiteContent

            frm.MdiParent = Me
            frm.ShowSiteContent()

        End If

    End Sub

#End Region

#Region "Suite"

    Private Sub mnuAddSuite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddSuite.Click

        ' All three suite menus open frmSelectSuite without an IsFormOpen check, each click
        ' creating a new instance. They differ only in the Show method called:
        ' ShowSuiteFeasibilityPrice, ShowSuiteListPrice or ShowSuiteListPriceReadOnly.
        Dim frm As New frmSelectSuite
        frm.MdiParent = Me
        frm.ShowSuiteFeasibilityPrice()

    End Sub

    Private Sub mnuEditSuite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditSuite.Click

        Dim frm As New frmSelectSuite
        frm.MdiParent = Me
        frm.ShowSuiteListPrice()

    End Sub

    Private Sub mnuViewSuite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewSuite.Click

        Dim frm As New frmSelectSuite
        frm.MdiParent = Me
        frm.ShowSuiteListPriceReadOnly()

    End Sub

#End Region

#Region "Extension"

    Private Sub mnuEditExtension_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditExtension.Click

        ' frmSelectExtension and frmSelectExtensionPool are distinct types, so one of each can be
        ' open at once, although both are filled through ShowExtensionList.
        If Not IsFormOpen(GetType(frmSelectExtension)) Then
            Dim frm As New frmSelectExtension
            frm.MdiParent = Me
            frm.ShowExtensionList()
        End If

    End Sub

    Private Sub mnuExtensionPool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExtensionPool.Click

        If Not IsFormOpen(GetType(frmSelectExtensionPool)) Then
            Dim frm As New frmSelectExtensionPool
            frm.MdiParent = Me
            frm.ShowExtensionList()
        End If

    End Sub

#End Region

End Class
