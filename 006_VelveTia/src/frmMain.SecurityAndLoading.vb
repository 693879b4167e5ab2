' Sets up the main window for the signed-in user, runs the startup load, and handles the Save and
' Refresh commands. LoadForm shows the splash screen and initialises the system. It then applies
' menu and toolbar security, narrows the task timer, and fills the status bar. The order matters
' because Globals.DataReadOnly is read from mnuSave.Enabled only after security has been applied.
' Save and refresh both refuse to run while the task timer form is open, and they share
' SaveChanges and RefreshData.
Option Strict Off
Option Explicit On
Imports OTIISSystemLib

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides, rather than disables, these three menus for anyone who is not a power admin, whatever
    ''' their security group allows.
    ''' </summary>
    Private Sub SetUnderDevelopmentMenu()

        mnuViewCountry.Visible = CurrentUser.IsPowerAdmin
        mnuTest.Visible = CurrentUser.IsPowerAdmin

        mnuOnlineBookingView.Visible = CurrentUser.IsPowerAdmin

    End Sub
    ''' <summary>
    ''' Admins skip everything below except the under-development menus. For other users, each menu
    ''' is enabled only when its security group returns a matrix entry for the menu's index path.
    ''' The paths are one, two or three levels deep, so reordering menus changes which permission
    ''' applies to each one.
    ''' </summary>
    Private Sub ApplySecuritySettings()

        SetUnderDevelopmentMenu()

        If Not CurrentUser.IsAdmin Then

            ' Every toolbar button is disabled first, so only buttons whose tag matches a
            ' permitted second- or third-level menu get turned back on by EableToolBarButton.
            DisableToolbar()

            Dim mnuCategory As MenuItem
            Dim mnuSubCategory As MenuItem
            Dim mnuItem As MenuItem

            For Each mnuCategory In OTIISMainMenu.MenuItems
                ' When a top-level menu has no entry, its submenus are not visited at all and keep
                ' whatever state they already had. Top-level entries never re-enable toolbar
                ' buttons.
                If CurrentUser.SecuiryGroup.GetSecurityMatrix(mnuCategory.Index) Is Nothing Then
                    mnuCategory.Enabled = False
                    SetSeparator(mnuCategory)
                Else
                    mnuCategory.Enabled = True
                    For Each mnuSubCategory In mnuCategory.MenuItems
                        If CurrentUser.SecuiryGroup.GetSecurityMatrix(mnuCategory.Index, mnuSubCategory.Index) Is Nothing Then
                            mnuSubCategory.Enabled = False
                            SetSeparator(mnuSubCategory)
                        Else
                            mnuSubCategory.Enabled = True
                            EableToolBarButton(CurrentUser.SecuiryGroup.GetSecurityMatrix(mnuCategory.Index, mnuSubCategory.Index))
                            For Each mnuItem In mnuSubCategory.MenuItems
                                If CurrentUser.SecuiryGroup.GetSecurityMatrix(mnuCategory.Index, mnuSubCategory.Index, mnuItem.Index) Is Nothing Then
                                    mnuItem.Enabled = False
                                    SetSeparator(mnuItem)
                                Else
                                    mnuItem.Enabled = True
                                    Me.EableToolBarButton(CurrentUser.SecuiryGroup.GetSecurityMatrix(mnuCategory.Index, mnuSubCategory.Index, mnuItem.Index))
                                    SetSeparator(mnuItem)
                                End If
                            Next

                            Me.isPreviousSeparator = False

                        End If

                    Next

                    Me.isPreviousSeparator = False

                End If

                Me.isPreviousSeparator = False

            Next

            ' These lines run after the loop and override the matrix result. Loading a backup and
            ' viewing booking rules need a power admin, and online sale is always hidden from
            ' non-admins.
            mnuLoadBackUp.Enabled = CurrentUser.IsPowerAdmin

            mnuViewBookingRules.Enabled = CurrentUser.IsPowerAdmin

            mnuOnlineSale.Enabled = False
            mnuOnlineSale.Visible = False


        End If

    End Sub
    ''' <summary>
    ''' Enables and shows every button whose Tag matches the matrix's TagOnToolBar, ignoring case.
    ''' The Tag is cast to String, so each toolbar button needs a string tag.
    ''' </summary>
    Private Sub EableToolBarButton(ByVal SecurityMatrix2 As SecurityMatrix2)

        Dim tbrbtnItem As System.Windows.Forms.ToolBarButton

        For Each tbrbtnItem In OTIISToolBar.Buttons
            If CType(tbrbtnItem.Tag, String).ToUpper = SecurityMatrix2.TagOnToolBar.ToUpper Then
                tbrbtnItem.Enabled = True
                tbrbtnItem.Visible = True
            End If
        Next

    End Sub
    ''' <summary>
    ''' Same as the second-level overload, except both sides are also trimmed. For example, a tag of
    ''' " save " matches "SAVE" here but not at the second level.
    ''' </summary>
    Private Sub EableToolBarButton(ByVal SecurityMatrix3 As SecurityMatrix3)

        Dim tbrbtnItem As System.Windows.Forms.ToolBarButton

        For Each tbrbtnItem In OTIISToolBar.Buttons
            If CType(tbrbtnItem.Tag, String).ToUpper.Trim = SecurityMatrix3.TagOnToolBar.ToUpper.Trim Then
                tbrbtnItem.Enabled = True
                tbrbtnItem.Visible = True
            End If
        Next

    End Sub
    ''' <summary>
    ''' Only Enabled is cleared. Visibility is left as it was, although enabling a button later also
    ''' makes it visible.
    ''' </summary>
    Private Sub DisableToolbar()

        Dim tbrbtnItem As System.Windows.Forms.ToolBarButton

        For Each tbrbtnItem In OTIISToolBar.Buttons

            tbrbtnItem.Enabled = False

        Next

    End Sub
    ''' <summary>
    ''' Can only narrow access. If security already disabled the task timer menu, CanUseTaskTimer
    ''' cannot re-enable it. If the menu is enabled, the menu and its toolbar button both follow the
    ''' user flag.
    ''' </summary>
    Private Sub CheckTaskTimerForUser()

        If mnuTaskTimer.Enabled Then

            mnuTaskTimer.Enabled = CurrentUser.CanUseTaskTimer

            ToolBarbtnTimer.Enabled = CurrentUser.CanUseTaskTimer

        End If

    End Sub
    Private Sub SetSeparator(ByVal menuItem As MenuItem)

        If menuItem.Text = "-" Then
        End If

    End Sub
    Private Sub LoadForm()

        Globals.ShowSplashTimerScreen()

        Me.Cursor = Cursors.WaitCursor

        Globals.InnitialiseOTIIS()

        Globals.LogEvents("Completed loading data from DataSet File...")

        ' Must run before DataReadOnly is set below, because that value is taken from
        ' mnuSave.Enabled, which security may have changed.
        ApplySecuritySettings()

        CheckTaskTimerForUser()

        Globals.CloseSplashForm()

        StatusBarPanel1.Text = String.Empty
        StatusBarPanel2.Text = "Default Language: " + System.Globalization.CultureInfo.CurrentCulture.DisplayName + "       Locale Settings: " + System.Globalization.RegionInfo.CurrentRegion.DisplayName
        StatusBarPanel3.Text = String.Empty

        StartOTIISClock()

        ' Sets the lock start to one minute after loading finishes.
        _LockStart = Now.AddMinutes(1)

        InitDetector()

        Globals.LogEvents("Start O.T.I.I.S Client...")

        Globals.DataReadOnly = Not mnuSave.Enabled

        Me.Cursor = Cursors.Default

        InitialiseStatusbar()

    End Sub
    ''' <summary>
    ''' With no current site, the panel shows only the session start time. Otherwise it adds the
    ''' site name and a description of the site's open period.
    ''' </summary>
    Private Sub InitialiseStatusbar()

        If theSystem.CurrentSite Is Nothing Then

            StatusBarPanel1.Text = "Session Started @ " & Me._StartTime.ToLongTimeString

        Else

            StatusBarPanel1.Text = "Session Started @ " & Me._StartTime.ToLongTimeString & " | " & CurrentSite.SiteName & " | " & CurrentSite.GetOpenPeriod.ToDescription

        End If

    End Sub

    Private Sub MnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Hide()
        Me.Close()
    End Sub
    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click

        ProcessSave()

    End Sub
    Private Sub mnuRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRefresh.Click

        ProcessRefresh()

    End Sub

    ''' <summary>
    ''' Does nothing when data is read-only. It also asks for confirmation only when there are
    ''' pending changes, so an unchanged session saves nothing.
    ''' </summary>
    Private Sub ProcessSave()

        If Not DataReadOnly Then

            If IsFormOpen(GetType(frmTaskTimer)) Then
                OTIISMessageBox.Show("Task Timer is still open. You must complete or delete all Tasks and close the form before saving the data", "Task Timer is Open", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Else
                If theSystem.HasChanges AndAlso OTIISMessageBox.Show("Do you want to save all changes?", "Save Changes", _
                MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then

                    SaveAndRefresh()

                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Waits half a second and reactivates the main form before saving. It refreshes only when the
    ''' save succeeds and the system is set to refresh after saving.
    ''' </summary>
    Private Sub SaveAndRefresh()

        System.Threading.Thread.Sleep(500)
        Me.Activate()

        If SaveChanges() AndAlso theSystem.RefreshAfterSave Then

            System.Threading.Thread.Sleep(500)

            RefreshData()

        End If

    End Sub
    Private Sub ProcessRefresh()

        ' Checking the menu state means any caller respects the same security as the menu.
        If mnuRefresh.Enabled Then

            If IsFormOpen(GetType(frmTaskTimer)) Then
                OTIISMessageBox.Show("Task Timer form is still open. You must complete all Tasks and close it before you refresh the data", "Task Timer is Open", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Else


                ' Both conditions are evaluated because this uses And. A prompt appears only for
                ' changed, writable data. If the user answers Yes but the save fails, nothing is
                ' closed or refreshed. No discards the changes, and Cancel leaves everything open.
                If theSystem.HasChanges And Not Globals.DataReadOnly Then
                    Select Case OTIISMessageBox.Show("You may lose changes you have been made if you refresh the data." + vbCrLf + "Do you want to save all changes before refresh data?", "Save Changes", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                        Case Windows.Forms.DialogResult.Cancel
                            Exit Sub
                        Case Windows.Forms.DialogResult.Yes
                            If SaveChanges() Then
                                'save before load new data
                                CloseAllMDIChild()
                                RefreshData()
                            End If
                        Case Windows.Forms.DialogResult.No
                            CloseAllMDIChild()
                            RefreshData()
                    End Select

                Else
                    CloseAllMDIChild()
                    RefreshData()
                End If
            End If

        End If

    End Sub

End Class
