Imports System.Data.SqlClient
Imports OTIISSystemLib

''' Jobs J001-J015 (start-up, log-in and the main window) through the calls the client's log-in and
''' main window make, against the database the test run starts (setup user admin / admin, site SYD01).
Public Class JobsStartUpTests
    ''' <summary>
    ''' Connection string read once from the test run's app settings; every fixture insert, check
    ''' and cleanup that goes through Scalar uses this database.
    ''' </summary>
    Private Shared ReadOnly Conn As String = Configuration.ConfigurationManager.AppSettings("ConnectionString")
    ' Read before the main window's DocGen listener makes the first web-service client (see DocGenLibTests).
    Private Shared ReadOnly DocGenUrl As String = DocGenLib.DocGenSystem.DocGenWebServiceURL

    Private Shared Function Scalar(ByVal Sql As String, ByVal ParamArray Values As Object()) As Object
        Using cn As New SqlConnection(Conn), cmd As New SqlCommand(Sql, cn)
            For i As Integer = 0 To Values.Length - 1
                ' AddWithValue takes the SQL type from each .NET value. To store NULL a caller
                ' passes DBNull.Value, not Nothing, as the J008 cleanup does with If(oldPhone,
                ' DBNull.Value).
                cmd.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub J001_LogFilesOlderThan72HoursAreDeletedAfterLogin()
        ' CreateDirectory returns the existing folder if it is already there, so the test runs the
        ' same whether or not the log folder exists.
        Dim dir As IO.DirectoryInfo = IO.Directory.CreateDirectory(OTIISSystem.LogFileDir)
        Dim old As String = IO.Path.Combine(dir.FullName, "19991231OTIISEVENTS.LOG"), recent As String = IO.Path.Combine(dir.FullName, "19991230OTIISERR.LOG")
        IO.File.WriteAllText(old, "old")
        ' Both the creation and last-write times are set 80 hours back, past the 72 hours in the
        ' test's name, so the check holds whichever time the cleanup compares. The recent file
        ' keeps the current times.
        IO.File.SetCreationTime(old, Now.AddHours(-80))
        IO.File.SetLastWriteTime(old, Now.AddHours(-80))
        IO.File.WriteAllText(recent, "recent")
        Try ' as Globals.StartUpOTIIS after the log-in window's OK
            ' The cleanup is a non-public shared member of the client's Globals, so it is found by
            ' name and invoked with no instance and no arguments. If it is renamed, GetMethod
            ' returns Nothing and this line throws.
            Type.GetType("VelveTia.Globals, VelveTia").GetMethod("CleanUpLogDirectory", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, Nothing)
            Assert.False(IO.File.Exists(old))
            Assert.True(IO.File.Exists(recent))
        Finally
            IO.File.Delete(recent)
        End Try
    End Sub

    <Fact>
    Public Sub J004_ExpiredPasswordIsRenewedAndSaved()
        ' The 2020 LastPasswordChange is what makes IsPasswordExpired true below. IsAdmin is 0, so
        ' the site allocation in the next insert is needed for the log-in to succeed, as the J005
        ' no-site test shows.
        Scalar("INSERT INTO tblUser (Username, Firstname, Lastname, Title, Status, SecurityGroup, Password, DefaultLanguage, DailyTarget, LastPasswordChange, IsAdmin, Email, SiteID) VALUES ('tj004', 'Old', 'Password', 'Tester', 1, 1, 'old', 1, 0, '2020-01-01', 0, 'tj004@localhost', 'SYD01')")
        Scalar("INSERT INTO tblUserOnSite (Username, SiteID) VALUES ('tj004', 'SYD01')")
        Try
            Dim theSystem As New OTIISSystem("tj004", "old", False)
            Assert.True(theSystem.CurrentUser.IsPasswordExpired)
            ' SetMyPassword changes only this session's user. The new value reaches tblUser only
            ' through SaveChanges, which the SELECT then checks.
            theSystem.CurrentUser.SetMyPassword("Renew2026") ' as frmRenewPassword's OK, then File > Save
            theSystem.SaveChanges()
            Assert.Equal("Renew2026", Scalar("SELECT Password FROM tblUser WHERE Username='tj004'"))
            ' A fresh session logs in with the new password, so this checks both that the saved
            ' password is accepted and that the saved user no longer counts as expired.
            Assert.False(New OTIISSystem("tj004", "Renew2026", False).CurrentUser.IsPasswordExpired)
        Finally
            ' The site allocation is deleted before the user row it names.
            Scalar("DELETE FROM tblUserOnSite WHERE Username='tj004'")
            Scalar("DELETE FROM tblUser WHERE Username='tj004'")
        End Try
    End Sub

    <Fact>
    Public Sub J005_J009_ChangeSiteLoadsItAndExitRemembersIt()
        ' Second site for the session to switch to. The insert after it copies SYD01's account
        ' periods to TJ005, so the new site has the same periods as SYD01 when it is loaded.
        Scalar("INSERT INTO tblSite (SiteID, SiteName, Description, LocationCode, SiteType, AddressLine1, PostCode, CompanyID, HottdeskCode, TaxOnTotal, TaxRate, CallBilling, InternetBilling, AccountSummary, CallBillingLimit, InternetBillingLimit, HottdeskVersion, ReportType, WorkstationPackagesEnabled) VALUES ('TJ005', 'Test Site', 'J005', 'SY1', 1, '5 George Street', '2000', 'HQ', 'SY1', 0, 10, 0, 0, 1, 0, 0, 2, 1, 0)")
        Scalar("INSERT INTO tblAccountPeriod (PeriodCode, SiteID, StartDate, EndDate, TransStartDate, TransCloseDate, RecStartDate, RecEndDate, PeriodStatus, Processed) SELECT PeriodCode, 'TJ005', StartDate, EndDate, TransStartDate, TransCloseDate, RecStartDate, RecEndDate, PeriodStatus, Processed FROM tblAccountPeriod WHERE SiteID='SYD01'")
        Scalar("INSERT INTO tblUserOnSite (Username, SiteID) VALUES ('admin', 'TJ005')")
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Try
            ' The expected count of 2 assumes admin is allocated only to SYD01 before the TJ005
            ' row is added.
            Assert.Equal(2, theSystem.CurrentUser.AllocatedSiteCount) ' frmCurrentSite lists both
            theSystem.Refresh("TJ005", True) ' as Globals.SelectCurrentSite after frmCurrentSite's OK
            Assert.Equal("Test Site", theSystem.CurrentSite.SiteName)
            theSystem.UpdateLastLoginSiteID() ' as frmMain_Closing
            ' A new session opens on TJ005, so UpdateLastLoginSiteID must have stored the site
            ' that the next log-in starts on.
            Assert.Equal("TJ005", New OTIISSystem("admin", "admin", False).CurrentSite.SiteID)
        Finally
            ' The last site is set back to SYD01 before TJ005 is removed, so later admin log-ins
            ' in either class start on SYD01 again.
            theSystem.Refresh("SYD01", True)
            theSystem.UpdateLastLoginSiteID()
            Scalar("DELETE FROM tblUserOnSite WHERE SiteID='TJ005'")
            Scalar("DELETE FROM tblAccountPeriod WHERE SiteID='TJ005'")
            Scalar("DELETE FROM tblSite WHERE SiteID='TJ005'")
        End Try
    End Sub

    <Fact>
    Public Sub J008_BackUpFileIsWrittenAndLoadedForSaving()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        ' Original phone value, used to restore the row. It is DBNull when the column is NULL.
        Dim oldPhone As Object = Scalar("SELECT Phone FROM tblSite WHERE SiteID='SYD01'")
        theSystem.CurrentSite.Phone = "02 9999 0008"
        ' The directory is listed before the backup is written, so the new file is the one not in
        ' this list. Single throws if generating adds no file or more than one.
        Dim before As New List(Of String)(IO.Directory.GetFiles(theSystem.GetBackUpFileDirectory()))
        theSystem.GenerateBackUpFile()
        Dim written As String = IO.Directory.GetFiles(theSystem.GetBackUpFileDirectory()).Single(Function(f) Not before.Contains(f))
        Try
            ' The second session reads only the database, where the phone change was never saved.
            ' That is why HasChanges starts False and becomes True only after LoadBackUpFile.
            Dim again As New OTIISSystem("admin", "admin", False) ' a new session, as after a crash
            Assert.False(again.HasChanges)
            again.LoadBackUpFile(written)
            Assert.True(again.HasChanges)
            again.SaveChanges()
            Assert.Equal("02 9999 0008", Scalar("SELECT Phone FROM tblSite WHERE SiteID='SYD01'"))
        Finally
            IO.File.Delete(written)
            ' The phone is restored by a direct UPDATE, because SaveChanges above wrote the test
            ' value to SYD01.
            Scalar("UPDATE tblSite SET Phone=@p0 WHERE SiteID='SYD01'", If(oldPhone, DBNull.Value))
        End Try
    End Sub

    <Fact>
    Public Sub J013_J014_LockOpensOnlyWithOwnPasswordAndClockRunsOnServerTime()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Assert.True(theSystem.CurrentUser.IsPasswordMatch("admin")) ' frmLockSystem's OK
        Assert.False(theSystem.CurrentUser.IsPasswordMatch("wrong"))
        ' Database server time. The checks allow 5 seconds either way for the gap between this
        ' query and the reads they compare with.
        Dim serverNow As Date = CDate(Scalar("SELECT GETDATE()"))
        Assert.InRange(Globals.OTIISServerTime, serverNow.AddSeconds(-5), serverNow.AddSeconds(5))
        ' Nothing here is Date.MinValue. If Clock_Start is never raised, started keeps that value
        ' and the final InRange fails.
        Dim started As Date = Nothing
        Using Clock As New OTIISClock
            AddHandler Clock.Clock_Start, Sub(t As Date) started = t
            ' started is read after the Using block ends, so the check passes only if Clock_Start
            ' is raised before Stop_Clock returns.
            Clock.StartClock(Globals.OTIISServerTime) ' as frmMain.StartOTIISClock
            Clock.Stop_Clock()
        End Using
        Assert.InRange(started, serverNow.AddSeconds(-5), serverNow.AddSeconds(5))
    End Sub

    ''' As frmLogin's OK with a wrong password, then with the right one; File > Refresh twice and a list the
    ''' program reads on demand afterwards (the booking items of the hot-desk data).
    <Fact>
    Public Sub J002_J007_WrongPasswordIsRefusedAndRefreshCanBeRepeated()
        ' ThrowsAny accepts any exception type, so the test does not depend on which exception a
        ' refused password raises.
        Assert.ThrowsAny(Of Exception)(Function() New OTIISSystem("admin", "wrong", False))
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        theSystem.Refresh("SYD01", False)
        theSystem.Refresh("SYD01", True)
        ' The count is compared with the whole of tblBookingItemMaster, not a per-site count. The
        ' list must still be complete after two refreshes in a row.
        Assert.Equal(CInt(Scalar("SELECT COUNT(*) FROM tblBookingItemMaster")), theSystem.GetAllBookingItemMaster().Count)
        Assert.Equal("SYD01", theSystem.CurrentSite.SiteID)
    End Sub

    ''' <summary>
    ''' Instance members, public or not. Handlers and WithEvents controls of a form are reached
    ''' through these flags.
    ''' </summary>
    Private Const Member As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance
    ''' <summary>
    ''' Non-public shared members, which is how Globals' private members are found.
    ''' </summary>
    Private Const InModule As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static
    ''' <summary>
    ''' Globals resolved by assembly-qualified name. If the VelveTia assembly cannot be loaded, this
    ''' is Nothing and every use below throws.
    ''' </summary>
    Private Shared ReadOnly Program As Type = Type.GetType("VelveTia.Globals, VelveTia")

    ''' frmMain as Globals.StartUpOTIIS runs it after frmLogin's OK has kept the user name and password: loaded and shown.
    Private Shared Function OpenMain() As VelveTia.frmMain
        ' The main window logs in with these values when it loads, so they are set before the form
        ' is created.
        Program.GetProperty("PropectUsername", InModule).SetValue(Nothing, "admin")
        Program.GetProperty("PropectPassword", InModule).SetValue(Nothing, "admin")
        Dim main As New VelveTia.frmMain
        ' Show raises Load, which creates the session that tests then read from Globals'
        ' theSystem.
        main.Show()
        Return main
    End Function

    ''' A menu item's or the tray icon's handler of the form, as its Click runs it.
    Private Shared Sub Click(ByVal form As Form, ByVal handler As String)
        ' The handler is invoked with the form as sender and EventArgs.Empty, the same arguments
        ' as its Click event, and runs on the test thread.
        form.GetType().GetMethod(handler, Member).Invoke(form, New Object() {form, EventArgs.Empty})
    End Sub

    Private Shared Function Ctl(Of T)(ByVal form As Form, ByVal name As String) As T
        ' WithEvents controls are exposed as properties, so GetProperty finds them by designer
        ' name. CType throws if the control is not of type T.
        Return CType(form.GetType().GetProperty(name, Member).GetValue(form), T)
    End Function

    <Fact>
    Public Sub J003_AboutShowsProductVersionAndRequirements()
        Using about As New VelveTia.frmAbout ' as frmLogin's About
            Dim shown As String = Nothing
            ' The labels are read in Shown, and the handler then closes the form. If ShowAbout
            ' shows the form modally, this Close is what lets it return, and shown holds the text
            ' when the assertion runs.
            AddHandler about.Shown, Sub()
                                        shown = Ctl(Of Label)(about, "lblProduct").Text & "|" & Ctl(Of Label)(about, "lblVersion").Text & "|" & Ctl(Of Label)(about, "lblRequirement").Text
                                        about.Close()
                                    End Sub
            about.GetType().GetMethod("ShowAbout", Member).Invoke(about, Nothing)
            ' The three label texts are joined with "|". The version part comes from
            ' Application.ProductVersion of the running process.
            Assert.Equal("O.T.I.I.S Client|Version " & Application.ProductVersion & "|Requires 420 MB RAM, 200 MB free disk space and a 1024 x 768 screen.", shown)
        End Using
    End Sub

    <Fact>
    Public Sub J010_J011_J012_J014_MainWindowHidesCascadesShowsSystemAndServerTime()
        Dim main As VelveTia.frmMain = OpenMain()
        Try
            Click(main, "mnuHide_Click")
            Assert.False(main.Visible)
            Click(main, "OTIISTIcon_Click")
            Assert.True(main.Visible)
            Click(main, "mnuSysInfo_Click")
            ' Single also checks that System Information opened exactly one frmSysInfo child.
            Dim info As Form = main.MdiChildren.Single(Function(f) TypeOf f Is VelveTia.frmSysInfo)
            Assert.Contains("Computer Name: " & Environment.MachineName, Ctl(Of TextBox)(info, "txtInfo").Text)
            Click(main, "mnuRequestList_Click") ' shows the listener hidden at start-up
            Dim children As Form() = main.MdiChildren.Where(Function(f) f.Visible).ToArray
            ' Two visible children: the system information window and the request listener that
            ' the menu has just shown.
            Assert.Equal(2, children.Length)
            ' At (300, 10) Left is not equal to Top, so the equality check below passes only if
            ' the cascade moved this child.
            info.Location = New Point(300, 10)
            Click(main, "mnuCascade_Click") ' each child one step further down the diagonal
            Assert.All(children, Sub(f) Assert.Equal(f.Left, f.Top))
            Assert.NotEqual(children(0).Location, children(1).Location)
            Dim serverNow As Date = CDate(Scalar("SELECT GETDATE()"))
            ' The third panel of StatusBar1 shows the clock.
            Dim clock As StatusBarPanel = Ctl(Of StatusBar)(main, "StatusBar1").Panels(2)
            Dim until As Date = Now.AddSeconds(5)
            ' Events are pumped for at most 5 seconds so the clock can tick and fill the panel.
            ' The loop ends at the first non-empty text.
            While clock.Text = "" AndAlso Now < until
                Application.DoEvents()
            End While
            ' The upper bound is 10 seconds, not 5, to allow for the wait above.
            Assert.InRange(CDate(clock.Text), serverNow.AddSeconds(-5), serverNow.AddSeconds(10))
            Assert.StartsWith("Session Started @ ", Ctl(Of StatusBarPanel)(main, "StatusBarPanel1").Text)
        Finally
            ' Disposing in Finally closes the main window and its children even when an assertion
            ' fails.
            main.Dispose()
        End Try
    End Sub

    ''' File > Exit with a change pending: the question is answered Cancel (the program stays open), then No.
    <Fact>
    Public Sub J009_ExitAsksToSaveCancelKeepsTheProgramAndTheLastSiteIsStored()
        Dim main As VelveTia.frmMain = OpenMain()
        ' The session is the one the main window's load created, so changing its data gives the
        ' window a pending change.
        Dim theSystem As OTIISSystem = CType(Program.GetProperty("theSystem", InModule).GetValue(Nothing), OTIISSystem)
        Dim oldPhone As Object = Scalar("SELECT Phone FROM tblSite WHERE SiteID='SYD01'")
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Obretro\O.T.I.I.S").SetValue("LastLoginSiteID", "")
        theSystem.CurrentSite.Phone = "02 9999 0009"
        Dim answer As DialogResult, asked As Integer
        ' The timer ticks on the UI thread while the save question is shown modally. Each tick
        ' gives every open form with that caption the current answer through DialogResult, which
        ' closes it, and counts it in asked.
        Using t As New Timer With {.Interval = 200, .Enabled = True}
            AddHandler t.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Text = "O.T.I.I.S - Save Changes -").ToArray
                                       asked += 1
                                       box.DialogResult = answer
                                   Next
                               End Sub
            ' answer is read when the timer ticks, so it is set before each exit attempt.
            answer = DialogResult.Cancel
            Click(main, "MnuExit_Click")
            Assert.Equal(1, asked)
            Assert.False(main.IsDisposed)
            Assert.True(theSystem.HasChanges)
            Assert.Equal("SYD01", OTIISSystem.LastLoginSiteID)
            answer = DialogResult.No
            ' With No the window closes without saving, so the final SELECT still finds the
            ' original phone and no restore is needed.
            Click(main, "MnuExit_Click")
            Assert.Equal(2, asked)
            Assert.True(main.IsDisposed)
        End Using
        Assert.Equal(oldPhone, Scalar("SELECT Phone FROM tblSite WHERE SiteID='SYD01'"))
    End Sub

    ''' The listener hidden at start-up, reloaded as after each request (Globals.RefreshDocGenListner) and shown
    ''' by Document/Report > Request List, lists the user's new request of the DocGen stand-in.
    <Fact>
    Public Sub J015_RequestListShowsTheUsersNewRequest()
        Dim main As VelveTia.frmMain = OpenMain()
        Try
            Dim theSystem As OTIISSystem = CType(Program.GetProperty("theSystem", InModule).GetValue(Nothing), OTIISSystem)
            ' RequestDocument returns the new request's number, which is looked for below in the
            ' listener's RequestID column.
            Dim requestNo As String = JobsOPTests.NewDocGen(theSystem).RequestDocument(1641, "admin", "SYD01", "J015", Globals.OTIISServerTime)
            ' Invoked with the listener's type and the main window, as the client does after each
            ' request.
            Program.GetMethod("RefreshDocGenListner", InModule).Invoke(Nothing, New Object() {GetType(VelveTia.frmDocGenListener), main})
            Click(main, "mnuRequestList_Click")
            Dim listener As Form = main.MdiChildren.Single(Function(f) TypeOf f Is VelveTia.frmDocGenListener)
            Assert.True(listener.Visible)
            Dim v As DataView = CType(Ctl(Of DataGrid)(listener, "dgRequest").DataSource, DataView)
            Assert.Contains(requestNo, v.Cast(Of DataRowView).Select(Function(r) CStr(r("RequestID"))))
            ' The status text must match the number of rows in the grid's view.
            Assert.Equal("No of Request:" & v.Count, Ctl(Of StatusBarPanel)(listener, "StatusBarPanel1").Text)
        Finally
            main.Dispose()
        End Try
    End Sub

    ''' As frmLogin's OK three times (a refused password, then again): each attempt checks the internet connection
    ''' (the client's InternetTestSite is the update server stand-in, as Base_Url here), two connections at a time per host.
    <Fact>
    Public Sub J002_EachLoginAttemptChecksTheInternetConnectionAgain()
        ' Each pass builds a new SystemDiagnostic, so all three checks go out again rather than
        ' reusing one result. The expected text includes its trailing hyphen.
        For i As Integer = 1 To 3
            Assert.Equal("Internet Connection has been found-", New ValbeRel.Utils.SystemDiagnostic().CheckInternetConnection(TestSite))
        Next
    End Sub
    ''' <summary>
    ''' Shared field initialisers all run before the class is first used, so TestSite is set before
    ''' the test above reads it, although it is declared after it.
    ''' </summary>
    Private Shared ReadOnly TestSite As String = Configuration.ConfigurationManager.AppSettings("Base_Url")

    ''' frmMain loaded as after frmLogin's OK for a user whose password has expired; frmRenewPassword's Cancel closes it.
    <Fact>
    Public Sub J004_CancelOfTheRenewalClosesTheMainWindow()
        ' A second expired user, separate from tj004, with its own site allocation in the next
        ' insert.
        Scalar("INSERT INTO tblUser (Username, Firstname, Lastname, Title, Status, SecurityGroup, Password, DefaultLanguage, DailyTarget, LastPasswordChange, IsAdmin, Email, SiteID) VALUES ('tj004c', 'Old', 'Password', 'Tester', 1, 1, 'old', 1, 0, '2020-01-01', 0, 'tj004c@localhost', 'SYD01')")
        Scalar("INSERT INTO tblUserOnSite (Username, SiteID) VALUES ('tj004c', 'SYD01')")
        Program.GetProperty("PropectUsername", InModule).SetValue(Nothing, "tj004c")
        Program.GetProperty("PropectPassword", InModule).SetValue(Nothing, "old")
        Dim main As New VelveTia.frmMain
        Try
            ' frmMain_Load opens the renewal window while the Click call below is still running.
            ' The timer ticks inside that window's message loop and presses its Cancel.
            Using t As New Timer With {.Interval = 200, .Enabled = True}
                AddHandler t.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.OfType(Of VelveTia.frmRenewPassword).ToArray
                                           Ctl(Of Button)(f, "btnCancel").PerformClick()
                                       Next
                                   End Sub
                ' Load is invoked directly, without Show, so the window is never displayed.
                Click(main, "frmMain_Load") ' as Application.Run(New frmMain) in Globals.StartUpOTIIS
            End Using
            Assert.True(main.IsDisposed)
            ' The password column is unchanged, because the renewal was cancelled before any save.
            Assert.Equal("old", Scalar("SELECT Password FROM tblUser WHERE Username='tj004c'"))
        Finally
            Scalar("DELETE FROM tblUserOnSite WHERE Username='tj004c'")
            Scalar("DELETE FROM tblUser WHERE Username='tj004c'")
        End Try
    End Sub

    ''' As frmLogin's OK for a user with no site: refused unless he is an administrator.
    <Fact>
    Public Sub J005_UserWithNoSiteIsRefusedAtLogin()
        ' Two users with no SiteID and no site allocation: tj0050 with IsAdmin 0 and tj0051 with
        ' IsAdmin 1.
        For Each admin As Integer In New Integer() {0, 1}
            Scalar("INSERT INTO tblUser (Username, Firstname, Lastname, Title, Status, SecurityGroup, Password, DefaultLanguage, DailyTarget, LastPasswordChange, IsAdmin, Email) VALUES (@p0, 'No', 'Site', 'Tester', 1, 1, 'nosite', 1, 0, GETDATE(), @p1, 'tj005@localhost')", "tj005" & admin, admin)
        Next
        Try
            Assert.Throws(Of ElmeZo.SiteNotAllocatedException)(Function() OTIISSystem.Login("tj0050", "nosite", False))
            Assert.True(OTIISSystem.Login("tj0051", "nosite", False))
        Finally
            ' The underscore in LIKE matches exactly one character, so both tj0050 and tj0051 are
            ' removed.
            Scalar("DELETE FROM tblUser WHERE Username LIKE 'tj005_'")
        End Try
    End Sub
End Class
