''' <summary>
''' Login dialog: it checks the entered credentials, runs local environment and optional version
''' checks, then signs in through OTIISSystemLib.OTIISSystem and closes with DialogResult.OK only on
''' success. On OK, btnOK_Click runs ValidateEnry, CheckOS, CheckEnvironment (which runs
''' doDiagnostics), CheckVersion when Globals.CheckAppVersion is set, and then Login, in that order.
''' Any failure calls ResetLoginForm and returns, so the dialog stays open for another try. While
''' the checks run, LoginScreenSetting swaps the credential group box for the status box, and each
''' LoadTextLine call moves the shared progress bar forward. The result stays Cancel from LoadForm
''' until the very end, so every other way of closing reports a cancelled login.
''' </summary>
Public Class frmLogin

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        LoadForm()

    End Sub

#Region "Member private variables and properties"

    Private ReadOnly Property Username() As String
        Get
            ' Trimmed, so a username made only of spaces counts as empty in ValidateEnry.
            Return txtUsername.Text.Trim()
        End Get
    End Property
#End Region

#Region " Private functions "

#Region "General Forms Functions"

    Private ReadOnly Property Password() As String
        Get
            Return txtPassword.Text.Trim()
        End Get
    End Property

    ''' <summary>
    ''' Called from the constructor after InitializeComponent, because it uses the designer-created
    ''' controls.
    ''' </summary>
    Private Sub LoadForm()
        LoginScreenSetting(False)
        txtUsername.Text = OTIISSystemLib.OTIISSystem.LastLoginUsername
        txtPassword.Text = String.Empty
        rtxtStatus.Clear()
        ' Starting as Cancel means the window close box, Cancel and the update path all return a
        ' non-OK result unless btnOK_Click reaches its end.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        ProgressBar1.Visible = True
        ' Value is set to 1 before Minimum is raised to 1, so Value is never below Minimum.
        ProgressBar1.Value = 1
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = 100
        ProgressBar1.Step = 1
        txtUsername.SelectAll()
        txtUsername.Focus()
    End Sub

    ''' <summary>
    ''' Logs every close that is not a successful login, including the Cancel button and the
    ''' update-launch path in CheckVersion.
    ''' </summary>
    Private Sub frmLogin_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        If (Me.DialogResult <> System.Windows.Forms.DialogResult.OK) Then
            Globals.LogEvents("Cancel Login Form")
        End If
    End Sub
#End Region

#Region "Buttons Event Handlers"
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        ' Hide before Close removes the window from view right away.
        Me.Hide()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The whole handler runs on the UI thread, so LoadTextLine has to refresh the status box for
    ''' progress to appear during the long calls. The Finally block puts the cursor back on every
    ''' path, including each early Exit Sub.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Try
            If Not ValidateEnry() Then
                Return
            End If
            Me.Cursor = Cursors.WaitCursor
            LoginScreenSetting(True)

            ' AndAlso skips the environment diagnostics when the OS check fails.
            If Not (CheckOS() AndAlso CheckEnvironment()) Then
                ResetLoginForm()
                Exit Sub
            End If
            If Globals.CheckAppVersion Then
                If Not CheckVersion() Then
                    ResetLoginForm()
                    Exit Sub
                End If
            End If
            LoadTextLine("Login to Obretro O.T.I.I.S...", True)
            Try
                ' Login has three outcomes: True, False for bad credentials, or an exception. The
                ' specific exceptions are caught first, and the last catch takes any other
                ' exception so that it does not reach the outer handler.
                If Not OTIISSystemLib.OTIISSystem.Login(Username, Password, False) Then
                    LoadTextLine("Login to Obretro O.T.I.I.S - Failed -", True)
                    LoadTextLine("Username or password was invalid.", False)
                    OTIISMessageBox.Show("Invalid username or password. Failed to login to O.T.I.I.S System" & vbNewLine & "Please verify username and password or contact your local support team", "Invalid username or password", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    ResetLoginForm()
                    Exit Sub
                End If
            Catch exp As ElmeZo.LoginFailedException
                LoadTextLine("Login to Obretro O.T.I.I.S - Failed -", True)
                OTIISMessageBox.Show(exp.Message & vbNewLine & "Please contact your local support team for more details", "Failed to Login", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                ResetLoginForm()
                Exit Sub
            Catch exp As ElmeZo.UserNotActivatedException
                LoadTextLine("Login to Obretro O.T.I.I.S - Failed -", True)
                OTIISMessageBox.Show(exp.Message, "Failed to Login", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                ResetLoginForm()
                Exit Sub
            Catch exp As ElmeZo.SiteNotAllocatedException
                LoadTextLine("Login to Obretro O.T.I.I.S - Failed -", True)
                OTIISMessageBox.Show(exp.Message, "Failed to Login", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                ResetLoginForm()
                Exit Sub
            Catch exp As System.Net.WebException
                LoadTextLine("Login to Obretro O.T.I.I.S - Failed -", True)
                Globals.LogErr(exp.ToString)
                OTIISMessageBox.Show(exp.Message & vbNewLine & "An error occured during the login process." & vbNewLine & "Please contact your local support team for more details", "Failed to Login", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                ResetLoginForm()
                Exit Sub
            Catch exp As Exception
                LoadTextLine("Login to Obretro O.T.I.I.S - Failed -", True)
                Globals.LogErr(exp.ToString)
                OTIISMessageBox.Show("An error occured during the login process." & vbNewLine & "Please contact your local support team for more details", "Failed to Login", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                ResetLoginForm()
                Exit Sub
            End Try
            LoadTextLine("Login to Obretro O.T.I.I.S - Sucessfully Completed -", True)

            LoadTextLine("Loading Data from DataSet File...", True)
            ' The trimmed password and username are kept in Globals for later use. This assignment
            ' replaces the upper-cased username that ValidateEnry stored.
            Globals.PropectPassword = txtPassword.Text.Trim
            Globals.PropectUsername = txtUsername.Text.Trim

            ProgressBar1.Visible = True
        Catch exp As System.InvalidOperationException
            Globals.LogErr(exp.ToString)
            OTIISMessageBox.Show("DataSet could not be loaded properly from O.T.I.I.S Web Server Network issues are preventing your connection to O.T.I.I.S Web Server. " & vbNewLine & "Press try again. If the problem continues to occur, contact your local support team", "Network Problem", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            ResetLoginForm()
            Exit Sub
        Catch exp As System.ComponentModel.Win32Exception
            Globals.LogErr(exp.ToString)
            ResetLoginForm()
            Exit Sub
        Catch exp As Exception
            LoadTextLine("Downloading Data from O.T.I.I.S Server -Failed-", True)
            OTIISMessageBox.Show("DataSet could not be loaded from O.T.I.I.S Web Service." & vbNewLine & "Please try again later. If the problem continues to occur, please contact your local support team.", "Error in initialising O.T.I.I.S Client", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            ' Unlike the other outer handlers, this one does not call ResetLoginForm.
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Globals.LogErr(exp.ToString)
            Exit Sub
        Finally
            Me.Cursor = Cursors.Default
        End Try
        ' Jumps the bar to 100, a value that LoadTextLine's guarded steps never reach.
        ProgressBar1.Value = 100
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub txtUsername_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUsername.GotFocus
        txtUsername.SelectAll()
    End Sub

    Private Sub txtPassword_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.GotFocus
        txtPassword.SelectAll()
    End Sub

    Private Sub btnAbout_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAbout.Click
        Dim about As New frmAbout()
        about.ShowAbout()
    End Sub

#End Region

    ''' <summary>
    ''' Each OTIISSystem check returns text that is only displayed and never inspected here, so a
    ''' check can stop the login only by throwing. CheckEnvironment maps those exceptions to
    ''' messages.
    ''' </summary>
    Private Sub doDiagnostics()

        rtxtStatus.Focus()

        LoadTextLine("Checking Minimum Requirements on Local Settings...")

        LoadTextLine("Checking Internet Connection...")

        LoadTextLine(OTIISSystemLib.OTIISSystem.CheckInternetConnection)
        LoadTextLine("Checking Connection to O.T.I.I.S Web Service")

        LoadTextLine(OTIISSystemLib.OTIISSystem.CheckOTIISWebService, True)

        LoadTextLine("Checking Total Memory...")

        LoadTextLine(OTIISSystemLib.OTIISSystem.CheckMemory(420))

        LoadTextLine("Checking Available Disk Space...")

        LoadTextLine(OTIISSystemLib.OTIISSystem.CheckFreeDiskSpace(200))

        LoadTextLine("Checking Resolution Size...")
        LoadTextLine(OTIISSystemLib.OTIISSystem.CheckResolution(1024, 768))
        LoadTextLine("Checking Local Settings -Successfully Completed-")

    End Sub

    ''' <summary>
    ''' The exception message goes both to the status box and to a message box. False makes
    ''' btnOK_Click reset the form.
    ''' </summary>
    Private Function CheckOS() As Boolean

        Try
            LoadTextLine("Checking Operating System version...")
            LoadTextLine(OTIISSystemLib.OTIISSystem.CheckOS, True)
        Catch exp As Exception
            LoadTextLine(exp.Message)
            OTIISMessageBox.Show(exp.Message, "OS Not Supported", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' ResetLoginForm runs here on failure and again in btnOK_Click when this returns False.
    ''' </summary>
    Private Function CheckEnvironment() As Boolean
        Try
            doDiagnostics()

        Catch exp As System.IO.FileNotFoundException
            OTIISMessageBox.Show(exp.Message, "Missing Config File", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Globals.LogErr(exp.ToString)
            ResetLoginForm()
            Return False
        Catch exp As System.Net.WebException
            OTIISMessageBox.Show(exp.Message, "Network Error", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Globals.LogErr(exp.ToString)
            ResetLoginForm()
            Return False
        Catch exp As System.Exception
            LoadTextLine("Checking Environment -Failed-")
            Globals.LogErr(exp.ToString)
            OTIISMessageBox.Show(exp.Message, "Error in initialising O.T.I.I.S Client", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            ResetLoginForm()
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Any exception from the version check is treated as a newer version being available. Yes
    ''' starts OTIISUpdate.exe from the application base directory and closes the dialog, which
    ''' keeps its Cancel result. No resets the form. Either way the message is logged and False is
    ''' returned.
    ''' </summary>
    Private Function CheckVersion() As Boolean
        Try
            LoadTextLine("Checking O.T.I.I.S Client Version...", True)
            LoadTextLine(OTIISSystemLib.OTIISSystem.CheckVersion(Application.StartupPath), True)
        Catch ex As Exception
            If OTIISMessageBox.Show("Newer version of O.T.I.I.S Client is now available" & vbNewLine & "Do you want to install it now?", "Newer version Available", _
            MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                Dim aProcess As New Process()
                aProcess.StartInfo.FileName = AppDomain.CurrentDomain.BaseDirectory & "OTIISUpdate.exe"
                aProcess.Start()

                Me.Hide()
                Me.Close()
                Me.DialogResult = DialogResult.Cancel
            Else
                LoadTextLine(ex.Message)
                ResetLoginForm()
            End If
            ' Runs after both branches, so on the No path the message is shown twice.
            LoadTextLine(ex.Message)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Each message becomes a " - "-prefixed line, and LogEvents also sends it to
    ''' Globals.LogEvents. Adding 6.5 to the Integer Value rounds to even, so steps alternate
    ''' between +7 and +6: 1, 8, 14, 20 and so on up to 92, then 98.5 rounds to 98. The next 104.5
    ''' fails the guard, so the bar stays at 98 until success sets 100.
    ''' </summary>
    Private Sub LoadTextLine(ByVal msg As String, Optional ByVal LogEvents As Boolean = False)
        rtxtStatus.AppendText(" - " & msg & vbNewLine)
        If LogEvents Then
            Globals.LogEvents(msg)
        End If
        ' Refresh forces an immediate repaint because the UI thread is busy with the login work
        ' between messages.
        rtxtStatus.Refresh()
        rtxtStatus.ScrollToCaret()
        If ((ProgressBar1.Value + 6.5) < 100) Then
            ProgressBar1.Value += 6.5
        End If
    End Sub

    ''' <summary>
    ''' Shows exactly one of the credential group box and the status box. False is the entry state
    ''' and True is the progress state.
    ''' </summary>
    Private Sub LoginScreenSetting(ByVal EnableStatusBox As Boolean)
        GroupBox1.Visible = Not EnableStatusBox
        rtxtStatus.Visible = EnableStatusBox
    End Sub

    ''' <summary>
    ''' Puts the form back into the entry state. The password text is kept, and the web service is
    ''' reset before the next attempt.
    ''' </summary>
    Private Sub ResetLoginForm()
        ProgressBar1.Value = 1
        GroupBox1.Visible = True
        rtxtStatus.Visible = False
        txtUsername.SelectAll()
        txtUsername.Focus()
        OTIISSystemLib.OTIISSystem.ResetWebService()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Checks the username first and then the password, and focuses the first empty field. On
    ''' success it stores the upper-cased trimmed username in Globals.
    ''' </summary>
    Private Function ValidateEnry() As Boolean
        If Username.Length <= 0 Then
            OTIISMessageBox.Show("Please enter your username", "Username required", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            txtUsername.Focus()
            Return False
        End If
        If Password.Length <= 0 Then
            OTIISMessageBox.Show("Please enter your password", "Password required", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            txtPassword.Focus()
            Return False
        End If
        Globals.PropectUsername = txtUsername.Text.Trim.ToUpper
        Return True
    End Function
#End Region

End Class
