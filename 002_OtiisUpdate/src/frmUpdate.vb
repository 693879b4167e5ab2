''' <summary>
''' A three-page update wizard: the first page shows the installed version, install date, folder and
''' free disk space; the second runs connection, version, cleanup and size checks and then the
''' download; the third shows where the update came from and lets the user launch it. Pages change
''' through TabMove, which selects a tab and then runs the load routine for that tab's index.
''' Download_Update does the checking, downloading and launching, and raises Progress_Bar while
''' downloading. Source_Net decides whether the download page is skipped and how the final page is
''' filled.
''' </summary>
Public Class frmUpdate
    Private IsPaused As Boolean
    ''' <summary>
    ''' WithEvents lets Update_Progress_Bar receive this object's Progress_Bar events, and the same
    ''' instance serves every page and the launch step.
    ''' </summary>
    Private WithEvents Download_Update As New DownLoadUpdate

#Region " Startup Code "
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ProgressBar1.Visible = True
        ' The minimum is 1, not 0, and TAB_Clear resets Value to 1 to match, because a Value below
        ' Minimum throws ArgumentOutOfRangeException.
        Me.ProgressBar1.Minimum = 1
        Me.ProgressBar1.Maximum = 100
        Me.ProgressBar1.Value = 1
        Me.ProgressBar1.Step = 1
        Me.Button_Next.Select()
        ' The first page is loaded directly here because TabMove only runs when Next is pressed.
        Call TAB1_Load()
    End Sub

    ''' <summary>
    ''' Each lookup has its own Try, so one failure fills only its own label with an error and the
    ''' others still show values.
    ''' </summary>
    Private Sub TAB1_Load()
        Call TAB_Clear()

        Try
            Label_InstalledVer.Text = Download_Update.GetInstalledVersion().ToString
        Catch ex As IO.FileNotFoundException
            ' A missing file is read as "not installed" and stays in the normal colour, while any
            ' other error is shown in red.
            Label_InstalledVer.Text = "Alralor Update Not Installed"
        Catch ex As Exception
            Label_InstalledVer.Text = "Error retrieving version information !"
            Label_InstalledVer.ForeColor = Color.FromArgb(255, 0, 0)
        End Try

        Try
            Label_DateNum.Text = Download_Update.GetInstallDate().ToString
        Catch ex As IO.FileNotFoundException
            Label_DateNum.Text = " N/A"
            Label_DateNum.ForeColor = Color.Red
        Catch ex As Exception
            Label_DateNum.Text = "Error retrieving install date !"
            Label_DateNum.ForeColor = Color.Red
        End Try

        Try
            Label_InstalledDir.Text = Application.StartupPath
        Catch ex As Exception
            Label_InstalledDir.Text = "Error retrieving installation directory !"
            Label_InstalledDir.ForeColor = Color.FromArgb(255, 0, 0)
        End Try

        ' Under 10 MB only turns the figure red as a warning and does not disable Next; the lookup
        ' runs up to twice.
        If Download_Update.GetFreeDiskSpaceMB() < 10 Then
            Label_FreeSpaceMB.Text = Download_Update.GetFreeDiskSpaceMB().ToString + " MB"
            Label_FreeSpaceMB.ForeColor = Color.FromArgb(255, 0, 0)
        Else
            Label_FreeSpaceMB.Text = Download_Update.GetFreeDiskSpaceMB().ToString + " MB"
        End If

        Me.Text = "Obretro Update Program"
        lblWelcomeTxt1.Text = "Welcome to Obretro Software Update"
        lblWelcomeTxt2.Text = "The Obretro Update Utility is designed to quickly and easily keep your version of " + AppDescription + " up to date with the latest changes."
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order on the UI thread, and each one only picks which icon to
    ''' show. Only the "up to date" result ends the sequence early. The buttons stay disabled until
    ''' the outcome is known.
    ''' </summary>
    Private Sub TAB2_Load()
        Dim DownloadSuccess As Boolean

        Button_Options.Enabled = False
        Button_Next.Enabled = False
        Button_Retry.Enabled = False
        pnlMoreInfoLink.Visible = False
        lblDownloadPage.Text = "Obretro Update will now run a series of tests, then (if required) download the latest version of " + AppDescription
        ' Refresh repaints at once, so each icon appears as its step finishes even though this
        ' method keeps the UI thread busy.
        Me.TabPage2.Refresh()

        If Download_Update.CheckNetConnection() = True Then
            Icon_NetTrue.Visible = True
        Else
            Icon_NetFalse.Visible = True
        End If
        Me.TabPage2.Refresh()

        ' Only the exact strings "UpdateAvailable" and "NoUpdateAvailable" are told apart; any
        ' other result shows a warning and the update goes ahead.
        Select Case Download_Update.CheckNewVersion
            Case "UpdateAvailable"
                Icon_VerTrue.Visible = True
            Case "NoUpdateAvailable"
                Icon_VerInfo.Visible = True
                PopUpMessage.DisplayPopUp(1, "Your version of " + AppDescription + " is up to date. " + AppDescription + " update will now close.")
                ' Exit Sub must follow Close and Dispose so the later steps never touch a disposed
                ' form.
                Me.Close()
                Me.Dispose()
                Exit Sub
            Case Else
                Icon_VerWarn.Visible = True
                PopUpMessage.DisplayPopUp(2, "Unable to determine version!. If the update fails contact IT Service.")
        End Select
        Me.TabPage2.Refresh()

        If Download_Update.RemoveOldVersion() = True Then
            Icon_OldTrue.Visible = True
        Else
            Icon_OldFalse.Visible = True
        End If
        Me.TabPage2.Refresh()

        If Download_Update.GetFileSize = True Then
            Icon_SizeTrue.Visible = True
        Else
            Icon_SizeFalse.Visible = True
        End If
        Me.TabPage2.Refresh()

        ' Progress_Bar events raised during the download move the bar. Success is judged
        ' afterwards by VerifyUpdate, not by this call.
        Download_Update.DownLoadFile()

        If Download_Update.VerifyUpdate() = True Then
            Icon_DownloadTrue.Visible = True
            DownloadSuccess = True
            pnlMoreInfoLink.Visible = True
            ' For example, UpdateSizeKB 2048 and AverageDownloadSpeed 153.456 give "Download
            ' successful: 2048 KB @ 153.46 KB/Sec"; the "0.##" format drops trailing zeros, so
            ' 150.0 shows as "150".
            lblDownloadSummary.Text = String.Format("{0} {1} KB @ {2} KB/Sec", "Download successful:", UpdateSizeKB, String.Format("{0:0.##}", AverageDownloadSpeed))
        Else
            Icon_DownloadFalse.Visible = True
            lblDownloadSummary.Text = "Download unsuccessful"
        End If
        Me.TabPage2.Refresh()

        ' DownloadSuccess starts as False, so a failed check takes the second branch, where Next
        ' stays disabled and only Retry or Exit remain.
        If DownloadSuccess = True Then
            Label_DownloadText.ForeColor = Color.Black
            Label_DownloadText.Text = "Download completed successfully, press 'Next' to continue."
            Label_DownloadText.Visible = True
            Button_Retry.Enabled = False
            Button_Retry.Visible = False
            Button_Next.Enabled = True
            Me.TabPage2.Refresh()
        ElseIf DownloadSuccess = False Then
            Label_DownloadText.Text = "Download failed !! Press 'Retry' to try again or 'Exit' to quit."
            Label_DownloadText.ForeColor = Color.FromArgb(255, 0, 0)
            Label_DownloadText.Visible = True
            Button_Retry.Enabled = True
            Button_Retry.Visible = True
            Me.TabPage2.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' On the final page Next is replaced by Launch. When Source_Net is "0" (shown as Local/Lan),
    ''' the local update must be found first or the application quits.
    ''' </summary>
    Private Sub TAB3_Load()
        Button_Options.Enabled = False
        Button_Next.Visible = False
        Button_Launch.Visible = True

        Me.TabPage3.Refresh()

        If Source_Net = "0" Then
            If Download_Update.VerifyLocal() = True Then
                Download_Update.GetLocalSize()
            Else
                PopUpMessage.DisplayPopUp(3, "Local Update cannot be Found!   Please check your 'Options'.")
                ' Exit Sub stops the labels from being filled while the application shuts down.
                Application.Exit()
                Exit Sub
            End If
        End If

        If Source_Net = "1" Then
            Label_InstallNET.Visible = True
            Label_InstallFrom.Text = Base_Url
            Label_VerifiedStatus.Text = "Yes"
        ElseIf Source_Net = "0" Then
            Label_InstallLocal.Visible = True
            Label_InstallFrom.Text = "Local/Lan"
            Label_VerifiedStatus.Text = "No"
        End If

        Label_UpdateSize.Text = Download_Update.CalcUpdateSizeKB()

    End Sub

#End Region
#Region " Taskbar Clearing"
    ''' <summary>
    ''' Hides every status icon and resets the bar to its minimum, so a Retry starts from a blank
    ''' page.
    ''' </summary>
    Private Sub TAB_Clear()
        Icon_NetTrue.Visible = False
        Icon_NetFalse.Visible = False
        Icon_VerTrue.Visible = False
        Icon_VerFalse.Visible = False
        Icon_OldTrue.Visible = False
        Icon_OldFalse.Visible = False
        Icon_SizeTrue.Visible = False
        Icon_SizeFalse.Visible = False
        Icon_VerInfo.Visible = False
        Icon_VerWarn.Visible = False
        ProgressBar1.Value = 1
        Label_DownloadText.Visible = False
        Icon_DownloadFalse.Visible = False
        Icon_DownloadTrue.Visible = False
    End Sub

#End Region
#Region " Buttons "

    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        Application.Exit()
    End Sub

    Private Sub Button_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_About.Click
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here; the
        ' Options form below is handled the same way.
        Dim About As New frmAbout
        About.ShowDialog()
        About.Dispose()
    End Sub

    Private Sub Button_Options_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Options.Click
        Dim Option_Form As New frmOptions
        Option_Form.ShowDialog()
        Option_Form.Dispose()
    End Sub

    Private Sub Button_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Next.Click
        Call TabMove(1)
    End Sub

    ''' <summary>
    ''' Direction above 0 moves forward and below 0 moves back, using each page's TabIndex as its
    ''' position. With three pages, forward from page 0 goes to page 2 when Source_Net is "0", which
    ''' skips the download page, and to page 1 otherwise. If no move happens, the current page's
    ''' load routine runs again.
    ''' </summary>
    Private Sub TabMove(ByVal Direction As Integer)
        If Direction > 0 And Me.TabControl.SelectedTab.TabIndex < Me.TabControl.TabCount - 1 And Source_Net = "0" Then
            Me.TabControl.SelectedTab = Me.TabControl.TabPages(Me.TabControl.SelectedTab.TabIndex + 2)
        ElseIf Direction > 0 And Me.TabControl.SelectedTab.TabIndex < Me.TabControl.TabCount - 1 Then
            Me.TabControl.SelectedTab = Me.TabControl.TabPages(Me.TabControl.SelectedTab.TabIndex + 1)
        ElseIf Direction < 0 And Me.TabControl.SelectedTab.TabIndex > 0 Then
            Me.TabControl.SelectedTab = Me.TabControl.TabPages(Me.TabControl.SelectedTab.TabIndex - 1)
        End If

        If Me.TabControl.SelectedTab.TabIndex = 0 Then
            Call TAB1_Load()
        ElseIf Me.TabControl.SelectedTab.TabIndex = 1 Then
            Call TAB2_Load()
        ElseIf Me.TabControl.SelectedTab.TabIndex = 2 Then
            Call TAB3_Load()
        End If
    End Sub

    ''' <summary>
    ''' The bar position is bytes read divided by one percent of UpdateSize. For example, 50000 of
    ''' 200000 bytes gives 50000 / 2000 = 25, and PerformStep then adds Step, giving 26. Results
    ''' that round to 0 are skipped, which keeps Value at or above Minimum.
    ''' </summary>
    Private Sub Update_Progress_Bar(ByVal totalBytesRead As Integer) Handles Download_Update.Progress_Bar
        'Progress Bar Code
        If CInt(totalBytesRead / (UpdateSize / 100)) > 0 Then
            ProgressBar1.Value = CInt(totalBytesRead / (UpdateSize / 100))
            ProgressBar1.PerformStep()
        End If
    End Sub

    Sub Pause(ByVal milsecs As Integer)
        ' DoEvents handles pending messages before the thread blocks, so the window repaints
        ' before the sleep.
        Application.DoEvents()
        System.Threading.Thread.Sleep(milsecs)
    End Sub

    Private Sub Button_Retry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Retry.Click
        Call TAB_Clear()
        ' Retry runs the whole check sequence again, starting with the network test.
        Call TAB2_Load()
    End Sub

    Private Sub Button_Launch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Launch.Click

        Dim LaunchSUCCESS As Boolean
        LaunchSUCCESS = Download_Update.LaunchUpdate()
        If LaunchSUCCESS = True Then
        Else
            Call PopUpMessage.DisplayPopUp(3, "Update could not be Launched! Please restart " + AppDescription + "  Update.")
        End If

        ' The form closes whether or not the launch worked; a failure only shows a message first.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub TabControl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl.MouseDown
        ' This message steers the user to the Next button, which is the route that runs each
        ' page's load routine.
        PopUpMessage.DisplayPopUp(2, "Please use the navigational buttons provided by " + AppDescription + " Update.")
    End Sub

    Private Sub lnkNetworkConnection_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNetworkConnection.LinkClicked
        Dim networkConnection As New frmNetworkConnection

        ' Passing Me makes this form the owner of the modal dialog.
        networkConnection.ShowDialog(Me)
        networkConnection.Dispose()
    End Sub

#End Region
End Class
