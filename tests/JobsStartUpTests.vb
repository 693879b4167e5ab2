Imports System.Data.SqlClient
Imports OTIISSystemLib

''' Jobs J001-J015 (start-up, log-in and the main window) through the calls the client's log-in and
''' main window make, against the database the test run starts (setup user admin / admin, site SYD01).
Public Class JobsStartUpTests
    Private Shared ReadOnly Conn As String = Configuration.ConfigurationManager.AppSettings("ConnectionString")

    Private Shared Function Scalar(ByVal Sql As String, ByVal ParamArray Values As Object()) As Object
        Using cn As New SqlConnection(Conn), cmd As New SqlCommand(Sql, cn)
            For i As Integer = 0 To Values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub J001_LogFilesOlderThan72HoursAreDeletedAfterLogin()
        Dim dir As IO.DirectoryInfo = IO.Directory.CreateDirectory(OTIISSystem.LogFileDir)
        Dim old As String = IO.Path.Combine(dir.FullName, "19991231OTIISEVENTS.LOG"), recent As String = IO.Path.Combine(dir.FullName, "19991230OTIISERR.LOG")
        IO.File.WriteAllText(old, "old")
        IO.File.SetCreationTime(old, Now.AddHours(-80))
        IO.File.SetLastWriteTime(old, Now.AddHours(-80))
        IO.File.WriteAllText(recent, "recent")
        Try ' as Globals.StartUpOTIIS after the log-in window's OK
            Type.GetType("VelveTia.Globals, VelveTia").GetMethod("CleanUpLogDirectory", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, Nothing)
            Assert.False(IO.File.Exists(old))
            Assert.True(IO.File.Exists(recent))
        Finally
            IO.File.Delete(recent)
        End Try
    End Sub

    <Fact>
    Public Sub J004_ExpiredPasswordIsRenewedAndSaved()
        Scalar("INSERT INTO tblUser (Username, Firstname, Lastname, Title, Status, SecurityGroup, Password, DefaultLanguage, DailyTarget, LastPasswordChange, IsAdmin, Email, SiteID) VALUES ('tj004', 'Old', 'Password', 'Tester', 1, 1, 'old', 1, 0, '2020-01-01', 0, 'tj004@localhost', 'SYD01')")
        Scalar("INSERT INTO tblUserOnSite (Username, SiteID) VALUES ('tj004', 'SYD01')")
        Try
            Dim theSystem As New OTIISSystem("tj004", "old", False)
            Assert.True(theSystem.CurrentUser.IsPasswordExpired)
            theSystem.CurrentUser.SetMyPassword("Renew2026") ' as frmRenewPassword's OK, then File > Save
            theSystem.SaveChanges()
            Assert.Equal("Renew2026", Scalar("SELECT Password FROM tblUser WHERE Username='tj004'"))
            Assert.False(New OTIISSystem("tj004", "Renew2026", False).CurrentUser.IsPasswordExpired)
        Finally
            Scalar("DELETE FROM tblUserOnSite WHERE Username='tj004'")
            Scalar("DELETE FROM tblUser WHERE Username='tj004'")
        End Try
    End Sub

    <Fact>
    Public Sub J005_J009_ChangeSiteLoadsItAndExitRemembersIt()
        Scalar("INSERT INTO tblSite (SiteID, SiteName, Description, LocationCode, SiteType, AddressLine1, PostCode, CompanyID, HottdeskCode, TaxOnTotal, TaxRate, CallBilling, InternetBilling, AccountSummary, CallBillingLimit, InternetBillingLimit, HottdeskVersion, ReportType, WorkstationPackagesEnabled) VALUES ('TJ005', 'Test Site', 'J005', 'SY1', 1, '5 George Street', '2000', 'HQ', 'SY1', 0, 10, 0, 0, 1, 0, 0, 2, 1, 0)")
        Scalar("INSERT INTO tblAccountPeriod (PeriodCode, SiteID, StartDate, EndDate, TransStartDate, TransCloseDate, RecStartDate, RecEndDate, PeriodStatus, Processed) SELECT PeriodCode, 'TJ005', StartDate, EndDate, TransStartDate, TransCloseDate, RecStartDate, RecEndDate, PeriodStatus, Processed FROM tblAccountPeriod WHERE SiteID='SYD01'")
        Scalar("INSERT INTO tblUserOnSite (Username, SiteID) VALUES ('admin', 'TJ005')")
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Try
            Assert.Equal(2, theSystem.CurrentUser.AllocatedSiteCount) ' frmCurrentSite lists both
            theSystem.Refresh("TJ005", True) ' as Globals.SelectCurrentSite after frmCurrentSite's OK
            Assert.Equal("Test Site", theSystem.CurrentSite.SiteName)
            theSystem.UpdateLastLoginSiteID() ' as frmMain_Closing
            Assert.Equal("TJ005", New OTIISSystem("admin", "admin", False).CurrentSite.SiteID)
        Finally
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
        Dim oldPhone As Object = Scalar("SELECT Phone FROM tblSite WHERE SiteID='SYD01'")
        theSystem.CurrentSite.Phone = "02 9999 0008"
        Dim before As New List(Of String)(IO.Directory.GetFiles(theSystem.GetBackUpFileDirectory()))
        theSystem.GenerateBackUpFile()
        Dim written As String = IO.Directory.GetFiles(theSystem.GetBackUpFileDirectory()).Single(Function(f) Not before.Contains(f))
        Try
            Dim again As New OTIISSystem("admin", "admin", False) ' a new session, as after a crash
            Assert.False(again.HasChanges)
            again.LoadBackUpFile(written)
            Assert.True(again.HasChanges)
            again.SaveChanges()
            Assert.Equal("02 9999 0008", Scalar("SELECT Phone FROM tblSite WHERE SiteID='SYD01'"))
        Finally
            IO.File.Delete(written)
            Scalar("UPDATE tblSite SET Phone=@p0 WHERE SiteID='SYD01'", If(oldPhone, DBNull.Value))
        End Try
    End Sub

    <Fact>
    Public Sub J013_J014_LockOpensOnlyWithOwnPasswordAndClockRunsOnServerTime()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Assert.True(theSystem.CurrentUser.IsPasswordMatch("admin")) ' frmLockSystem's OK
        Assert.False(theSystem.CurrentUser.IsPasswordMatch("wrong"))
        Dim serverNow As Date = CDate(Scalar("SELECT GETDATE()"))
        Assert.InRange(Globals.OTIISServerTime, serverNow.AddSeconds(-5), serverNow.AddSeconds(5))
        Dim started As Date = Nothing
        Using Clock As New OTIISClock
            AddHandler Clock.Clock_Start, Sub(t As Date) started = t
            Clock.StartClock(Globals.OTIISServerTime) ' as frmMain.StartOTIISClock
            Clock.Stop_Clock()
        End Using
        Assert.InRange(started, serverNow.AddSeconds(-5), serverNow.AddSeconds(5))
    End Sub

    ''' As frmLogin's OK with a wrong password, then with the right one; File > Refresh twice and a list the
    ''' program reads on demand afterwards (the booking items of the hot-desk data).
    <Fact>
    Public Sub J002_J007_WrongPasswordIsRefusedAndRefreshCanBeRepeated()
        Assert.ThrowsAny(Of Exception)(Function() New OTIISSystem("admin", "wrong", False))
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        theSystem.Refresh("SYD01", False)
        theSystem.Refresh("SYD01", True)
        Assert.Equal(CInt(Scalar("SELECT COUNT(*) FROM tblBookingItemMaster")), theSystem.GetAllBookingItemMaster().Count)
        Assert.Equal("SYD01", theSystem.CurrentSite.SiteID)
    End Sub
End Class
