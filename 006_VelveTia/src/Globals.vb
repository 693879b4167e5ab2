' Holds the client's shared state and helpers: it starts the application, builds the OTIISSystem
' object from the stored username and password, keeps the selected site, and lazily creates the
' document-generation system and the log writer. StartUpOTIIS runs the single-instance check and
' the login dialog before the main form. InnitialiseOTIIS must run before anything reads
' theSystem, CurrentUser or CurrentSite. Each progress splash form runs on a background thread
' held in MyThread, and callHide points at that form's close method so CloseSplashForm can close
' it from another thread. The remaining members are keystroke filters for text boxes, text
' cleaners, clipboard export and readers of application settings.
Imports OTIISSystemLib
Imports DocGenLib
Imports DocGenLib.DocGenIsoEnum
Imports System.Windows.Forms.Form
Imports System.Threading
Imports ValbeRel
Imports System.IO
Imports ValbeRel.Logger

Module Globals

    Public Const LICENSEKEY_GRID As String = "YOUR-XCEED-GRID-LICENSE-KEY" 'Xceed Grid
    Public Const LICENSEKEY_EDITOR As String = "YOUR-XCEED-EDITORS-LICENSE-KEY" 'XCeed Input
    Public Const LICENSEKEY_IVALIDATOR As String = "YOUR-XCEED-VALIDATION-LICENSE-KEY" 'Xceed Validation

    Friend Const MinMemoryMB As Integer = 420 'We will warn if we have less than 420MB total RAM.
    Friend Const MinDiskSpaceMB As Integer = 200 'We will warn if we have less than 200MB free space on installation drive.
    Friend Const MinWidth As Integer = 1024 'Minimum Width for target screen resolution.
    Friend Const MinHeight As Integer = 768 'Minimum Height for target screen resolution

    ''' <summary>
    ''' Compile-time switch; the code here does not read it.
    ''' </summary>
    Friend Const CheckOSVersion As Boolean = True

    Public Enum ERentRenewPlanCode
        eRentUP = 1
        eDealDefined = 2
        eRentUpToListPrice = 3
        eRentUpToFeasibilityPrice = 4
    End Enum

    Friend _frm As frmDataTransfer
    Friend _frmSplashTimer As frmSplashTimer

    Friend callHide As MethodInvoker

    Friend MyThread As Thread

    Private WithEvents _theSystem As OTIISSystemLib.OTIISSystem
    Private _ReadOnly As Boolean

    Private _ProspectUsername As String
    Private _ProspectPassword As String

    Private _DocGenSystem As DocGenSystem

    Private Const CleanUpDurationByHours As Integer = 72

    Private Const LOGDIRNAME As String = "O.T.I.I.S\LOG\OTIISClient"
    Private Const APPNAME As String = "OTIIS"

    Private _MyLogWriter As WinLogWriter

    ''' <summary>
    ''' Character codes compared with KeyPressEventArgs.KeyChar through ChrW in the
    ''' Validate*KeyPress handlers.
    ''' </summary>
    Friend Const Key0 As Integer = 48
    Friend Const Key9 As Integer = 57
    Friend Const KeyInsert As Integer = 45
    Friend Const KeyBack As Integer = 8
    Friend Const KeyDelete As Integer = 127
    Friend Const KeyEnter As Integer = 13
    Friend Const KeySpace As Integer = 32
    Friend Const Keya As Integer = 97
    Friend Const Keyz As Integer = 122
    Friend Const KeyUnderscore As Integer = 95
    Friend Const KeyDot As Integer = 46

    Friend Const UseDirectDBAccess As Boolean = False

    Friend ReadOnly Property UseNewClientWizard() As Boolean
        Get
            Return False
        End Get
    End Property

    Private _CheckAppVersion As Boolean = True
    ''' <summary>
    ''' Reads the CheckAppVersion setting on every access. A value that fails to convert leaves the
    ''' last good value in place, which starts as True.
    ''' </summary>
    Friend ReadOnly Property CheckAppVersion() As Boolean
        Get
            Try
                _CheckAppVersion = CBool(Configuration.ConfigurationManager.AppSettings("CheckAppVersion"))
            Catch ex As Exception

            End Try
            Return _CheckAppVersion
        End Get
    End Property

    ''' <summary>
    ''' Only the grid and editor licensers are set here; LICENSEKEY_IVALIDATOR is not assigned. This
    ''' runs at the end of InnitialiseOTIIS.
    ''' </summary>
    Private Sub LoadLicenseKey()
        Xceed.Grid.Licenser.LicenseKey = LICENSEKEY_GRID
        Xceed.Editors.Licenser.LicenseKey = LICENSEKEY_EDITOR
    End Sub
    ''' <summary>
    ''' Only one splash thread can exist at a time. If MyThread is still set because CloseSplashForm
    ''' has not run since the last splash, this call does nothing and no form appears.
    ''' </summary>
    Friend Sub ShowPrepareDataSplashScreen()
        'Creating the extra thread
        If MyThread Is Nothing Then
            MyThread = New Thread(AddressOf ShowPrepareCloseSplashForm)
            MyThread.IsBackground = True
            MyThread.Priority = ThreadPriority.Lowest
            MyThread.SetApartmentState(ApartmentState.MTA)
            'Starting the extra thread
            MyThread.Start()
        End If
    End Sub

    ''' <summary>
    ''' Runs on the splash thread. ShowDialog blocks this thread until the form is closed through
    ''' callHide. The Finally block then clears _frm, and any error while building the form is
    ''' swallowed.
    ''' </summary>
    Private Sub ShowPrepareCloseSplashForm()
        'Create an instance of the Form and show the thread
        Try
            _frm = New frmDataTransfer
            _frm.ShowPrepareClose()
            'Hook up the Event Handler
            callHide = AddressOf _frm.CloseThisForm
            _frm.ShowDialog()
        Catch ex As Exception

        Finally
            _frm = Nothing
        End Try

    End Sub


    ''' <summary>
    ''' Same pattern as ShowPrepareDataSplashScreen, but the form is put in its close-month mode. It
    ''' is ignored while another splash thread is still held in MyThread.
    ''' </summary>
    Friend Sub ShowClosePeriodSplashScreen()
        'Creating the extra thread
        If MyThread Is Nothing Then
            MyThread = New Thread(AddressOf ShowClosePeriodSplashForm)
            MyThread.IsBackground = True
            MyThread.Priority = ThreadPriority.Lowest
            MyThread.SetApartmentState(ApartmentState.MTA)
            MyThread.Start()
            'Starting the extra thread
        End If
    End Sub

    Private Sub ShowClosePeriodSplashForm()
        'Create an instance of the Form and show the thread
        Try
            _frm = New frmDataTransfer
            _frm.ShowCloseMonth()
            'Hook up the Event Handler
            callHide = AddressOf _frm.CloseThisForm
            _frm.ShowDialog()
        Catch ex As Exception

        Finally
            _frm = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Unlike the other splash starters, this one keeps the default thread priority.
    ''' SelectCurrentSite uses it around a site refresh.
    ''' </summary>
    Friend Sub ShowRefreshSplashScreen()
        'Creating the extra thread
        If MyThread Is Nothing Then
            MyThread = New Thread(AddressOf ShowRefreshSplashForm)
            MyThread.IsBackground = True
            MyThread.SetApartmentState(ApartmentState.MTA)
            MyThread.Start()
            'Starting the extra thread
        End If
    End Sub

    Private Sub ShowRefreshSplashForm()
        'Create an instance of the Form and show the thread
        Try
            _frm = New frmDataTransfer
            _frm.ShowRefresh()
            'Hook up the Event Handler
            callHide = AddressOf _frm.CloseThisForm
            _frm.ShowDialog()
        Catch ex As Exception

        Finally
            _frm = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Same single-thread guard as the other splash starters, here for the save-progress form.
    ''' </summary>
    Friend Sub ShowSaveSplashScreen()
        'Creating the extra thread
        If MyThread Is Nothing Then
            MyThread = New Thread(AddressOf ShowSaveSplashForm)
            MyThread.IsBackground = True
            MyThread.Priority = ThreadPriority.Lowest
            MyThread.SetApartmentState(ApartmentState.MTA)
            MyThread.Start()
            'Starting the extra thread
        End If
    End Sub

    Private Sub ShowSaveSplashForm()
        'Create an instance of the Form and show the thread
        Try
            ' callHide is set before ShowSave here, while the other splash forms set it
            ' afterwards. CloseSplashForm still waits for the form's window handle, so either
            ' order works with it.
            _frm = New frmDataTransfer
            callHide = AddressOf _frm.CloseThisForm
            _frm.ShowSave()
            _frm.ShowDialog()
        Catch ex As Exception

        Finally
            _frm = Nothing
        End Try

    End Sub
    ''' <summary>
    ''' Shows the timer splash form, which is a different form class but shares the same MyThread
    ''' and callHide as the data-transfer splashes.
    ''' </summary>
    Friend Sub ShowSplashTimerScreen()

        'Creating the extra thread
        If MyThread Is Nothing Then
            MyThread = New Thread(AddressOf ShowSplashTimer)
            MyThread.IsBackground = True
            MyThread.Priority = ThreadPriority.Lowest
            MyThread.SetApartmentState(ApartmentState.Unknown)
            MyThread.Start()
            'Starting the extra thread
        End If
    End Sub

    Private Sub ShowSplashTimer()
        'Create an instance of the Form and show the thread
        Try
            _frmSplashTimer = New frmSplashTimer
            'Hook up the Event Handler
            callHide = AddressOf _frmSplashTimer.CloseThisForm
            _frmSplashTimer.ShowDialog()
        Catch ex As Exception

        Finally
            _frmSplashTimer = Nothing
        End Try

    End Sub
    ''' <summary>
    ''' Closes whichever splash form is showing. It must be called once after each Show*Splash call,
    ''' because MyThread is only cleared here.
    ''' </summary>
    Friend Sub CloseSplashForm()
        'To close the form we need to invoke the Delegate
        Try
            ' Polls every 10 ms until the splash thread has published callHide and the target form
            ' has a window handle. Without this wait, a close that comes right after the start
            ' could run before the form exists. The loop also stops if the thread has died, so a
            ' form that failed to build does not hang the caller.
            Do While (callHide Is Nothing OrElse Not CType(callHide.Target, Control).IsHandleCreated) AndAlso MyThread IsNot Nothing AndAlso MyThread.IsAlive
                Thread.Sleep(10)
            Loop
            If Not callHide Is Nothing Then

                callHide.Invoke()
                ' Clearing the delegate keeps a later call from closing an already closed form.
                callHide = Nothing
            End If
        Catch ex As Exception
            ex.ToString()
        Finally
            ' Cleared even after an error so the next Show*Splash call can start a new thread.
            MyThread = Nothing
        End Try
    End Sub


    ''' <summary>
    ''' Entry flow: a second copy of the same executable shows a message and stops; otherwise the
    ''' login dialog runs, and only an OK result opens the main form. Application.Run blocks until
    ''' the main form closes.
    ''' </summary>
    Friend Sub StartUpOTIIS()

        ' Compares processes by main-module path, so a copy of the executable in a different
        ' folder is not counted as running.
        If PrevOTIISClientInstance() IsNot Nothing Then
            OTIISMessageBox.Show("Instance of O.T.I.I.S Client has been detected." & vbCrLf _
                                & "You cannot run more than one instance of O.T.I.I.S Client simultaneously", _
                                 "O.T.I.I.S Client Already running", _
                                 MessageBoxButtons.OK, _
                                 MessageBoxIcon.Information, _
                                 MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        Dim LoginForm As New frmLogin

        Try

            LoginForm.ShowDialog()

            If LoginForm.DialogResult = Windows.Forms.DialogResult.OK Then
                ' Call the cleanup log here
                CleanUpLogDirectory()
                ' Old log files are pruned only after a successful login, just before the main
                ' window starts.
                Application.Run(New frmMain)
            End If

        Catch ex As ConstraintException

            ' The Catch order matters: ConstraintException and ApplicationException are tested
            ' before the general Exception, so each gets its own message. All three are logged
            ' first.
            LogErr(ex)
            OTIISMessageBox.Show("There is a problem with the data at the current site: " & vbCrLf & _
                                 "Please send Log files to O.T.I.I.S Support team", _
                                 "Site Data Error", _
                                 MessageBoxButtons.OK, _
                                 MessageBoxIcon.Error, _
                                 MessageBoxDefaultButton.Button1)
        Catch ex As ApplicationException

            LogErr(ex)
            OTIISMessageBox.Show("Application Error occured in the system" & vbCrLf & _
                                 "Please send Log files to O.T.I.I.S Support team", _
                                 "Application Error", _
                                 MessageBoxButtons.OK, _
                                 MessageBoxIcon.Error, _
                                 MessageBoxDefaultButton.Button1)


        Catch ex As Exception

            LogErr(ex)
            OTIISMessageBox.Show("Application Error occured in the system" & vbCrLf & _
                                 "Please send log files to O.T.I.I.S Support team", _
                                 "Application Error", _
                                 MessageBoxButtons.OK, _
                                 MessageBoxIcon.Error, _
                                 MessageBoxDefaultButton.Button1)
        Finally
            If LoginForm IsNot Nothing Then
                LoginForm.Dispose()
            End If
            ' Any splash left open by a failed startup is closed before the application exits.
            ' Exit runs on both the normal and the error path.
            CloseSplashForm()
            Application.Exit()
        End Try

    End Sub

    ''' <summary>
    ''' Must run before theSystem or CurrentUser is used. It initialises the log folder, creates the
    ''' system object with the stored username and password, and restores the last used site when
    ''' the current user is still allocated to it.
    ''' </summary>
    Friend Sub InnitialiseOTIIS()
        LogWriter.Init(OTIISSystem.LogFileDir)
        _theSystem = New OTIISSystem(PropectUsername, PropectPassword, False)
        ' GetLastLoginSite reads CurrentUser, which depends on _theSystem, so this line must come
        ' after the assignment above. It returns Nothing when there is no user or the site is not
        ' allocated, and then CurrentSite stays unset.
        If GetLastLoginSite() IsNot Nothing Then theSystem.CurrentSite = GetLastLoginSite()
        LoadLicenseKey()

    End Sub

    ''' <summary>
    ''' The server clock of OTIISSystemLib, reached as Globals.OTIISServerTime from the forms.
    ''' </summary>
    Friend Function OTIISServerTime() As Date
        Return OTIISSystemLib.Globals.OTIISServerTime
    End Function

    Friend ReadOnly Property theSystem() As OTIISSystem
        Get
            Return _theSystem
        End Get
    End Property

    ''' <summary>
    ''' Returns Nothing until InnitialiseOTIIS has created the system object.
    ''' </summary>
    Friend ReadOnly Property CurrentUser() As User
        Get
            If theSystem Is Nothing Then
                Return Nothing
            Else
                Return _theSystem.CurrentUser
            End If
        End Get
    End Property

    Friend Property DataReadOnly() As Boolean
        Get
            Return _ReadOnly
        End Get
        Set(ByVal Value As Boolean)
            _ReadOnly = Value
        End Set
    End Property

    ''' <summary>
    ''' Used to tag every log line. Before a user object exists it falls back to the stored
    ''' username, which is "UNKNOWN" once upper-cased if none was set.
    ''' </summary>
    Private Function GetCurrentUsername() As String
        'if we have user object (after refresh)
        If theSystem Is Nothing Then
            Return PropectUsername.ToUpper
        ElseIf CurrentUser Is Nothing Then
            Return PropectUsername.ToUpper
        Else
            Return CurrentUser.Username.ToUpper
        End If
    End Function


    ''' <summary>
    ''' Returns "Unknown" instead of Nothing when unset. PreviewSaveMessage tests for this same
    ''' word.
    ''' </summary>
    Friend Property PropectUsername() As String
        Get
            If _ProspectUsername Is Nothing Then
                Return "Unknown"
            Else
                Return _ProspectUsername
            End If
        End Get
        Set(ByVal Value As String)
            _ProspectUsername = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns an empty string instead of Nothing when unset, so the OTIISSystem constructor always
    ''' receives a string.
    ''' </summary>
    Friend Property PropectPassword() As String
        Get
            If _ProspectPassword Is Nothing Then
                Return String.Empty
            Else
                Return _ProspectPassword
            End If
        End Get
        Set(ByVal Value As String)
            _ProspectPassword = Value
        End Set
    End Property

    ''' <summary>
    ''' Reading this property can show UI. A user with no allocated sites gets a message and the
    ''' getter returns whatever theSystem.CurrentSite holds. A user with sites but none selected
    ''' triggers SelectCurrentSite, which may open the site list. It assumes CurrentUser is already
    ''' set.
    ''' </summary>
    Friend ReadOnly Property CurrentSite() As Site
        Get

            If CurrentUser.AllocatedSiteCount = 0 Then

                OTIISMessageBox.Show("Your account does not allow to access any site." & vbCrLf & _
                               "Contact your local support team to set up your access", _
                               "Site Access", _
                               MessageBoxButtons.OK, _
                               MessageBoxIcon.Information, _
                               MessageBoxDefaultButton.Button1)

            ElseIf theSystem.CurrentSite Is Nothing Then
                SelectCurrentSite()

            End If

            Return theSystem.CurrentSite
        End Get
    End Property


    ''' <summary>
    ''' A user with exactly one site gets it assigned directly, with no dialog and no data refresh.
    ''' Otherwise the site list is shown, and a Cancel result leaves the current site unchanged.
    ''' </summary>
    Friend Sub SelectCurrentSite()

        If CurrentUser.AllocatedSiteCount = 1 Then

            theSystem.CurrentSite = CurrentUser.GetAllocatedSite(0)

        Else

            Dim frmSiteList As New frmCurrentSite
            frmSiteList.ShowSiteList()

            If frmSiteList.DialogResult = Windows.Forms.DialogResult.OK Then

                ' This reads theSystem.CurrentSite directly, so the CurrentSite getter rules do
                ' not run here. The refresh happens when no site is set or a different site was
                ' picked; choosing the same site keeps the loaded data.
                If theSystem.CurrentSite Is Nothing OrElse theSystem.CurrentSite.SiteID <> frmSiteList.SelectedSite.SiteID Then

                    ' The reset comes before the refresh so the cached DocGenSystem, built for the
                    ' old site's country, is dropped. The refresh runs between showing and closing
                    ' the refresh splash.
                    ResetCurrentSite()
                    ShowRefreshSplashScreen()
                    theSystem.Refresh(frmSiteList.SelectedSite.SiteID, True)
                    CloseSplashForm()

                End If

            End If

            frmSiteList.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Clears the site together with the cached DocGenSystem. The next DocGenSystem read rebuilds
    ''' it for whatever site CurrentSite then resolves to.
    ''' </summary>
    Friend Sub ResetCurrentSite()
        theSystem.CurrentSite = Nothing
        _DocGenSystem = Nothing
    End Sub

    ''' <summary>
    ''' OTIISSystem.LastLoginSiteID is read before the user check. A site that is not among the
    ''' user's allocations is returned as whatever GetAllocatedSite gives for that ID.
    ''' </summary>
    Friend Function GetLastLoginSite() As Site
        Dim SiteID As String = OTIISSystem.LastLoginSiteID
        If CurrentUser Is Nothing Then Return Nothing
        Return CurrentUser.GetAllocatedSite(SiteID)
    End Function

    ''' <summary>
    ''' Created on first use from the current username and the current site's country code. Reading
    ''' it may therefore open the site selection through CurrentSite.
    ''' </summary>
    Friend ReadOnly Property DocGenSystem() As DocGenSystem
        Get
            If _DocGenSystem Is Nothing Then
                _DocGenSystem = New DocGenSystem(CurrentUser.Username, CurrentSite.Country.CountryCode)
            End If
            Return _DocGenSystem
        End Get
    End Property


    ''' <summary>
    ''' Children are matched by Form.Name against the frmDocGenListener class name, so this relies
    ''' on each listener form keeping its class name as its Name. Every match reloads its request
    ''' list; the frm argument is not used.
    ''' </summary>
    Friend Sub RefreshDocGenListner(ByVal frm As Type, ByVal MdiParent As Form)
        Dim objForm As Form
        For Each objForm In MdiParent.MdiChildren
            If objForm.Name = GetType(frmDocGenListener).Name Then
                CType(objForm, frmDocGenListener).LoadRequestList()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Looks for another process with the same name and the same main-module file, skipping this
    ''' process.
    ''' </summary>
    Private Function PrevOTIISClientInstance() As Process

        Dim CurrentProcess As Process = Process.GetCurrentProcess()
        Dim myProcesses() As Process = Process.GetProcessesByName(CurrentProcess.ProcessName)

        For Each myProcess As Process In myProcesses
            If myProcess.Id <> CurrentProcess.Id Then
                ' Reading MainModule of another process can throw, for example when access is
                ' denied. Such processes are skipped, not treated as matches.
                Try
                    If myProcess.MainModule.FileName = CurrentProcess.MainModule.FileName Then
                        Return myProcess
                    End If
                Catch ex As Exception

                End Try
            End If
        Next

        Return Nothing

    End Function

    ''' <summary>
    ''' Matches MDI children by Form.Name against the type name and brings the first match to the
    ''' front. So a True result also means that form has been activated.
    ''' </summary>
    Friend Function IsFormOpen(ByVal frm As Type, ByVal MdiParent As Form) As Boolean

        Dim objForm As Form
        For Each objForm In MdiParent.MdiChildren
            If objForm.Name = frm.Name Then
                objForm.Activate()
                Return True
            End If
        Next

        Return False

    End Function

    ''' <summary>
    ''' The test is case- and space-insensitive, so "unknown " as LastUserName gives the short
    ''' question. Any other name produces the overwrite warning with the name and time.
    ''' </summary>
    Friend Function PreviewSaveMessage(ByVal LastUserName As String, ByVal LastUpdateTime As String) As String

        If LastUserName.ToUpper.Trim = "UNKNOWN" Then
            Return "Do you want to save preview data?"
        End If

        Return "Preview Data currently on server has been updated by " & LastUserName & " at " & LastUpdateTime & _
                        vbCrLf & "Do you want to override the data on server?"

    End Function

    ''' <summary>
    ''' Created lazily, so nothing is written to disk until the first LogErr or LogEvents call.
    ''' </summary>
    Private ReadOnly Property MyLogWriter() As WinLogWriter
        Get
            If _MyLogWriter Is Nothing Then
                _MyLogWriter = New WinLogWriter(LOGDIRNAME, APPNAME)
            End If
            Return _MyLogWriter
        End Get
    End Property


    ''' <summary>
    ''' Deletes files in OTIISSystem.LogFileDir whose creation time is more than 72 hours old. A
    ''' file created at 09:00 on a Monday is deleted from 09:00 on Thursday onward. Any error, such
    ''' as a locked file, is swallowed and ends the loop, so the remaining files wait for the next
    ''' run.
    ''' </summary>
    Private Sub CleanUpLogDirectory()

        Dim DirInfo As DirectoryInfo
        Dim FileInfo As FileInfo

        Try

            DirInfo = New DirectoryInfo(OTIISSystem.LogFileDir)

            If DirInfo.Exists Then

                For Each FileInfo In DirInfo.GetFiles()
                    If FileInfo.CreationTime.AddHours(CleanUpDurationByHours) < Now Then
                        FileInfo.Delete()
                    End If
                Next

            End If

        Catch ex As Exception
        Finally
            FileInfo = Nothing
            DirInfo = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Both LogErr overloads prefix the entry with the upper-cased user from GetCurrentUsername and
    ''' end it with a line break.
    ''' </summary>
    Friend Sub LogErr(ByVal ErrMsg As String)
        MyLogWriter.ErrLog(" USER:" & GetCurrentUsername() & vbCrLf & ErrMsg & vbCrLf)
    End Sub

    Friend Sub LogErr(ByVal Ex As Exception)
        MyLogWriter.ErrLog(" USER:" & GetCurrentUsername() & vbCrLf & Ex.ToString() & vbCrLf)
    End Sub

    Friend Sub LogEvents(ByVal Msg As String)
        MyLogWriter.EventLog(" USER:" & GetCurrentUsername() & " - " & Msg)
    End Sub

    ''' <summary>
    ''' Copies the view as tab-separated text. Any failure, including building the text, shows the
    ''' failure message instead of being raised.
    ''' </summary>
    Friend Sub CopyToClipboard(ByVal theView As DataView, ByVal TableStyle As DataGridTableStyle)
        Try
            Clipboard.SetDataObject(CreateClipboardValue(theView, TableStyle))
            OTIISMessageBox.Show("Data has been copied to clipboard", _
                                 "Copy to Clipboard", _
                                 MessageBoxButtons.OK, _
                                 MessageBoxIcon.None, _
                                 MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            OTIISMessageBox.Show("Failed to copy data toclipboard", _
                                "Failed copying to Clipboard", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Error, _
                                MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one line per row in view order, with columns in table-style order. Styles whose
    ''' MappingName is not a column of the view's table are skipped. Each value is followed by a
    ''' tab, so every line ends in a tab before CRLF. A row with a date and an amount gives
    ''' "&lt;date&gt;\t&lt;amount&gt;\t\r\n".
    ''' </summary>
    Private Function CreateClipboardValue(ByVal theView As DataView, ByVal TableStyle As DataGridTableStyle) As String
        CreateClipboardValue = String.Empty
        Dim t As Integer
        Dim objDataColumnStyle As DataGridColumnStyle

        For Each drv As DataRowView In theView
            For t = 0 To TableStyle.GridColumnStyles.Count - 1
                objDataColumnStyle = TableStyle.GridColumnStyles(t)
                If ContainColumns(theView, objDataColumnStyle.MappingName) Then
                    If TypeOf drv(objDataColumnStyle.MappingName) Is DateTime Then
                        ' DateTime values keep only their date part, so the time of day is not
                        ' copied.
                        CreateClipboardValue &= CDate(drv(objDataColumnStyle.MappingName)).Date & vbTab
                    ElseIf TypeOf drv(objDataColumnStyle.MappingName) Is Decimal Then
                        CreateClipboardValue &= CDec(drv(objDataColumnStyle.MappingName)) & vbTab
                    Else
                        CreateClipboardValue &= drv(objDataColumnStyle.MappingName) & vbTab
                    End If
                End If
            Next
            CreateClipboardValue &= vbCrLf
        Next
    End Function

    Private Function ContainColumns(ByVal TableStyle As DataGridTableStyle, ByVal MappingName As String) As Boolean
        For Each objDataColumnStyle As DataGridColumnStyle In TableStyle.GridColumnStyles
            If objDataColumnStyle.MappingName.ToUpper.Trim = MappingName.ToUpper.Trim Then
                Return True
            End If
        Next
    End Function

    ''' <summary>
    ''' Column names are compared upper-cased and trimmed. If nothing matches, the loop ends and the
    ''' function returns the Boolean default, False.
    ''' </summary>
    Private Function ContainColumns(ByVal theView As DataView, ByVal MappingName As String) As Boolean
        For Each objDataColumn As DataColumn In theView.Table.Columns
            If objDataColumn.ColumnName.ToUpper.Trim = MappingName.ToUpper.Trim Then
                Return True
            End If
        Next
    End Function

    ''' <summary>
    ''' Uses the "N" format with the current site's culture: group separators and that culture's
    ''' number of decimal digits. For example, 1234.5 becomes "1,234.50" in a culture with comma
    ''' groups, a point decimal and two digits. Reading CurrentSite can trigger site selection.
    ''' </summary>
    Friend Function FormatDecimal(ByVal val As Decimal) As String
        Return val.ToString("N", CurrentSite.Country.CultureInfo)
    End Function

    Friend Function ParseDate(ByVal val As Date) As String
        Return DateFormatter.ParseDate(val)
    End Function

    ''' <summary>
    ''' Setting e.Handled to True swallows the keystroke; False lets it reach the text box. Digits,
    ''' backspace, delete and Enter always pass. The KeyInsert character is refused once the text
    ''' already contains a "-".
    ''' </summary>
    Friend Sub ValidateDecimalKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs, Optional ByVal ForceDecimal As Boolean = False)
        'Validation for the decimal key press, allow Digits, -, .
        'UseCurrency = True, Allow numbers with a single decimal point as in
        '<number>.<number>
        'UseCurrency = False, allow integer numbers as <number>

        Dim KeyValue As Char = e.KeyChar

        If KeyValue >= ChrW(Key0) AndAlso KeyValue <= ChrW(Key9) Then 'Digits 0 to 9 accepted

            e.Handled = False

        ElseIf KeyValue = ChrW(KeyInsert) Then
            ' The cast assumes the sender is a TextBox. This check looks for a "-" anywhere in the
            ' text, not its position.
            If InStr(CType(sender, TextBox).Text, "-") > 0 Then 'Only one negative allowed
                e.Handled = True
            Else
                e.Handled = False
            End If

        ElseIf KeyValue = CChar(CurrentSite.CurrencyDecimalSeparator) Then 'DecimalDot accepted
            ' When the currency uses no decimals and ForceDecimal is False, the separator is
            ' refused outright. Otherwise only a second separator is refused: with "12.5" in the
            ' box, another "." is swallowed.
            If Not CurrentSite.Country.Currency.UseDecimal AndAlso Not ForceDecimal Then
                e.Handled = True
            Else
                ' sender.Text is late-bound here, so any sender with a Text property works for
                ' this branch.
                e.Handled = InStr(sender.Text, CurrentSite.CurrencyDecimalSeparator) > 0
            End If

        ElseIf KeyValue = ChrW(KeyBack) OrElse KeyValue = ChrW(KeyDelete) Then 'Back and Delete keys are allowed
            e.Handled = False

        ElseIf KeyValue = ChrW(KeyEnter) Then 'Enter processed 
            e.Handled = False

        Else
            e.Handled = True

        End If

    End Sub


    ''' <summary>
    ''' Same filter as the decimal handler without the minus and separator branches, so only
    ''' unsigned whole numbers can be typed.
    ''' </summary>
    Friend Sub ValidateIntegerKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        'Validation for the integer key press, allow only digits but with more than one digit

        Dim KeyValue As Char = e.KeyChar

        If KeyValue >= ChrW(Key0) AndAlso KeyValue <= ChrW(Key9) Then 'Digits 0 to 9 accepted
            e.Handled = False

        ElseIf KeyValue = ChrW(KeyBack) OrElse KeyValue = ChrW(KeyDelete) Then 'Back and Delete keys are allowed
            e.Handled = False

        ElseIf KeyValue = ChrW(KeyEnter) Then 'Enter processed 
            e.Handled = False

        Else
            e.Handled = True

        End If

    End Sub

    ''' <summary>
    ''' Upper-case letters, spaces and other punctuation are swallowed. Pasted text does not raise
    ''' KeyPress, so this filter does not check it.
    ''' </summary>
    Friend Sub ValidateLowerCaseKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        'Validation for the alphabetic key press, i.e Digits, lowercase letters, dot and underscore

        Dim KeyValue As Char = e.KeyChar

        If KeyValue >= ChrW(Key0) AndAlso KeyValue <= ChrW(Key9) Then 'Digits 0 to 9 accepted
            e.Handled = False

        ElseIf KeyValue >= ChrW(Keya) AndAlso KeyValue <= ChrW(Keyz) Then 'lowercase letters from a to z accepted
            e.Handled = False

        ElseIf KeyValue = ChrW(KeyBack) OrElse KeyValue = ChrW(KeyDelete) Then 'Back and Delete keys are allowed
            e.Handled = False

        ElseIf KeyValue = ChrW(KeyEnter) Then 'Enter processed 
            e.Handled = False

        ElseIf KeyValue = ChrW(KeyUnderscore) Then 'Underscore processed 
            e.Handled = False

        ElseIf KeyValue = ChrW(KeyDot) Then 'Dot processed 
            e.Handled = False

        Else
            e.Handled = True

        End If

    End Sub

    ''' <summary>
    ''' Builds "first.last" from the cleaned names and uses whichever part is left when one is
    ''' empty. For example, "Mary Ann" and "O'Neil" give "MaryAnn.ONeil", and two empty names give
    ''' an empty string.
    ''' </summary>
    Friend Function GetDefaultUsername(ByVal Firstname As String, ByVal Lastname As String) As String
        Firstname = TrimIllegalChars(Firstname)
        Lastname = TrimIllegalChars(Lastname)
        If Firstname.Length > 0 Then
            If Lastname.Length > 0 Then
                Return Firstname & "." & Lastname
            Else
                Return Firstname
            End If
        Else
            If Lastname.Length > 0 Then
                Return Lastname
            Else
                Return String.Empty
            End If
        End If
    End Function

    ''' <summary>
    ''' Keeps only digits and "." in their order. "$1,234.50" becomes "1234.50", and several dots
    ''' are all kept, so the result is not always a valid number.
    ''' </summary>
    Friend Function TrimToNumericChars(ByVal str As String) As String
        Dim chArr As Char() = str.ToCharArray()
        Dim tmp As String = String.Empty
        For i As Integer = 0 To chArr.Length - 1
            Dim ch = Convert.ToInt64(chArr(i))
            If ch = 46 Then
                tmp = tmp & chArr(i)
            ElseIf ch >= 48 AndAlso ch <= 57 Then
                tmp = tmp & chArr(i)
            End If
        Next
        Return tmp
    End Function

    ''' <summary>
    ''' Shows the picture of a file in the box, read from a copy in memory so that the file is not
    ''' kept open, and releases the picture it replaces.
    ''' </summary>
    Friend Sub ShowImageFile(ByVal Box As PictureBox, ByVal FileName As String)
        Dim oldImage As System.Drawing.Image = Box.Image
        Box.Image = System.Drawing.Image.FromStream(New MemoryStream(File.ReadAllBytes(FileName)), False)
        ' The old image is disposed only after the new one is in place, so the box never holds a
        ' disposed image.
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

    ''' <summary>
    ''' Wraps the Like wildcard and bracket characters in brackets so that a search text matches
    ''' them literally in a RowFilter: "A*1" becomes "A[*]1".
    ''' </summary>
    Friend Function EscapeLikeValue(ByVal value As String) As String
        ' "%" is wrapped too, so "50%" becomes "50[%]".
        Return System.Text.RegularExpressions.Regex.Replace(value, "[*%\[\]]", "[$0]")
    End Function

    ''' <summary>
    ''' Keeps characters with codes 46, 48 to 57, 60 to 90 and 97 to 122 and drops the rest,
    ''' including spaces and apostrophes. Upper- and lower-case letters both survive.
    ''' </summary>
    Private Function TrimIllegalChars(ByVal str As String) As String
        Dim chArr As Char() = str.ToCharArray()
        Dim tmp As String = String.Empty
        For i As Integer = 0 To chArr.Length - 1
            Dim ch = Convert.ToInt64(chArr(i))
            If ch = 46 Then
                tmp = tmp & chArr(i)
            ElseIf ch >= 48 AndAlso ch <= 57 Then
                tmp = tmp & chArr(i)
            ElseIf ch >= 60 AndAlso ch <= 90 Then
                tmp = tmp & chArr(i)
            ElseIf ch >= 97 AndAlso ch <= 122 Then
                tmp = tmp & chArr(i)
            End If
        Next
        Return tmp
    End Function

    ''' <summary>
    ''' Reads the semicolon-separated CyberSourceHostedPaymentCountries setting. The match is exact
    ''' and case-sensitive, with no trimming, so "GB; US" does not match "US" because the entry is "
    ''' US". A missing setting gives False.
    ''' </summary>
    Friend Function IsCyberSourceHostedPaymentCountry(CountryCode As String) As Boolean
        'To read the country we are using Cybersource-hosted payments
        Dim listCountryCodes As New System.Collections.ArrayList
        Dim CSkeyValue As String
        Dim splitCountryCodes As String()
        Dim CSCountryCode As Integer
        If (Configuration.ConfigurationManager.AppSettings("CyberSourceHostedPaymentCountries") IsNot Nothing) Then
            CSkeyValue = Configuration.ConfigurationManager.AppSettings("CyberSourceHostedPaymentCountries").ToString()
            splitCountryCodes = CSkeyValue.Split(";"c)
            If (splitCountryCodes.Length > 0) Then

                For CSCountryCode = 0 To splitCountryCodes.Length - 1

                    listCountryCodes.Add((splitCountryCodes(CSCountryCode)))

                Next
            End If
            Return listCountryCodes.Contains(CountryCode)
        Else
            Return False
        End If
    End Function

    Friend Function StepUpAuthenticationUrl() As String
        'Step-up authentication (or 3D Secure) uses an additional,
        'password-based credit card feature offered by banks. This
        'means that during the payment process customers with stepup
        'enabled cards are presented with a popup from their
        'card-issuing bank which requests their password; only after
        'authenticating do they proceed with the payment process.
        'The card-issuing bank and your Merchant Account Provider then
        'confirm that the payee is who they claim to be.

        'To read the Step-up authentication (or 3D Secure) popup 

        If Configuration.ConfigurationManager.AppSettings("StepUpAuthenticationUrl") IsNot Nothing Then
            ' Returns the raw setting without checks; a missing setting gives an empty string.
            Return Configuration.ConfigurationManager.AppSettings("StepUpAuthenticationUrl").ToString()
        Else
            Return String.Empty
        End If
    End Function

End Module
