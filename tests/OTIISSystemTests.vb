Imports System.Data.SqlClient
Imports OTIISSystemLib

''' The business library as the client's log-in and main window use it, against the database the
''' test run starts (stubs/SqlServer with database/*.sql and its setup user admin / admin).
Public Class OTIISSystemTests
    Private Const User As String = "admin"
    Private Const Pass As String = "admin"
    ''' <summary>
    ''' Read once from the test host's app settings; each Execute call opens and closes its own
    ''' connection with it.
    ''' </summary>
    Private Shared ReadOnly Conn As String = Configuration.ConfigurationManager.AppSettings("ConnectionString")

    Private Shared Sub Execute(ByVal Sql As String, ByVal ParamArray Values As Object())
        Using cn As New SqlConnection(Conn), cmd As New SqlCommand(Sql, cn)
            For i As Integer = 0 To Values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub Login_AcceptsTheSetupUserAndOpensItsSite()
        ' Login only answers true or false; the constructor takes the same three arguments, and
        ' the asserts after it read the user and site it loaded.
        Assert.True(OTIISSystem.Login(User, Pass, False))
        Dim theSystem As New OTIISSystem(User, Pass, False)
        Assert.Equal(User, theSystem.CurrentUser.Username, StringComparer.OrdinalIgnoreCase)
        Assert.Equal("SYD01", theSystem.CurrentSite.SiteID)
        Assert.Equal("Sydney", theSystem.CurrentSite.SiteName)
        Assert.NotNull(theSystem.CurrentSite.GetOpenPeriod)
        Assert.Equal(1, theSystem.CurrentUser.AllocatedSiteCount)
        Assert.Equal("SYD01", theSystem.CurrentUser.GetAllocatedSite(0).SiteID)
        Assert.NotNull(theSystem.GetCountry("AU"))
    End Sub

    <Fact>
    Public Sub Login_RefusesAWrongPasswordAndAUserNotActivated()
        Assert.False(OTIISSystem.Login(User, "wrong", False))
        ' The inserted row has the matching password and Status 0, so Login must throw
        ' UserNotActivatedException here rather than return False as it does for the wrong
        ' password.
        Execute("INSERT INTO tblUser (Username, Firstname, Lastname, Status, SecurityGroup, Password, IsAdmin, SiteID) VALUES (@p0, 'Not', 'Active', 0, 1, 'secret', 0, 'SYD01')", "sleeper")
        Try
            Assert.Throws(Of ElmeZo.UserNotActivatedException)(Function() OTIISSystem.Login("sleeper", "secret", False))
        Finally
            ' Runs even when the assertion fails, so later runs start without the inserted user.
            Execute("DELETE FROM tblUser WHERE Username=@p0", "sleeper")
        End Try
    End Sub

    <Fact>
    Public Sub SaveChanges_SendsAChangeThatTheNextLoadReadsBack()
        Dim theSystem As New OTIISSystem(User, Pass, False)
        Dim oldPhone As String = theSystem.CurrentSite.Phone
        theSystem.CurrentSite.Phone = "02 9999 0000"
        ' The property set alone must mark the system as changed before any save.
        Assert.True(theSystem.HasChanges)
        theSystem.SaveChanges()
        Try
            ' A new instance loads from the database, so seeing the new phone proves SaveChanges
            ' wrote it; Refresh then reloads SYD01 in that same instance and must still show it.
            Dim again As New OTIISSystem(User, Pass, False)
            Assert.Equal("02 9999 0000", again.CurrentSite.Phone)
            again.Refresh("SYD01", True)
            Assert.Equal("02 9999 0000", again.CurrentSite.Phone)
        Finally
            ' A parameter whose value is Nothing is sent as not supplied, so a missing old phone
            ' is turned into DBNull to restore a null column.
            Execute("UPDATE tblSite SET Phone=@p0 WHERE SiteID='SYD01'", If(oldPhone, CObj(DBNull.Value)))
        End Try
    End Sub

    <Fact>
    Public Sub SaveChanges_DetectsAChangeMadeMeanwhileAndKeepsTheChosenValue()
        ' GlobalID is left to the database; the new row is found afterwards by filtering the
        ' loaded view on the description just inserted.
        Execute("INSERT INTO tblGlobalClient (Description, IsBlackduck, Createdby) VALUES (@p0, 0, 'admin')", "Read by me")
        Dim theSystem As New OTIISSystem(User, Pass, False)
        Dim list As DataView = theSystem.GetAllGlobalClients()
        list.RowFilter = "Description='Read by me'"
        Dim id As String = CStr(list(0)("GlobalID"))
        Try
            ' Discard mine: the other user's value is taken and nothing is left to save.
            Execute("UPDATE tblGlobalClient SET Description='Changed by the other' WHERE GlobalID=@p0", id)
            ' The other update comes after theSystem loaded the row, so the row's original values
            ' no longer match what is stored.
            theSystem.GetGlobalClients(id).Description = "Lost"
            ' The failed save keeps the pending edit, which is why HasChanges is still true until
            ' UndoChangeOnConcurrentData takes the stored value.
            Dim ex As ElmeZo.ConcurrentUpdateException = Assert.Throws(Of ElmeZo.ConcurrentUpdateException)(Sub() theSystem.SaveChanges())
            Assert.Equal("tblGlobalClient", ex.ConcurrentDataRow.TableName)
            Assert.True(theSystem.HasChanges)
            theSystem.UndoChangeOnConcurrentData(ex)
            Assert.False(theSystem.HasChanges)
            Assert.Equal("Changed by the other", theSystem.GetGlobalClients(id).Description)
            ' Save mine: after the next change meanwhile, the next save writes this user's value.
            Execute("UPDATE tblGlobalClient SET Description='Changed again' WHERE GlobalID=@p0", id)
            theSystem.GetGlobalClients(id).Description = "Mine"
            ex = Assert.Throws(Of ElmeZo.ConcurrentUpdateException)(Sub() theSystem.SaveChanges())
            ' After SaveConcurrentData, the next SaveChanges must go through without a second
            ' exception, and a new instance then reads the user's value.
            theSystem.SaveConcurrentData(ex)
            theSystem.SaveChanges()
            Assert.Equal("Mine", New OTIISSystem(User, Pass, False).GetGlobalClients(id).Description)
        Finally
            ' Removes the row in every outcome, because each run inserts its own.
            Execute("DELETE FROM tblGlobalClient WHERE GlobalID=@p0", id)
        End Try
    End Sub
End Class
