Imports System.Data.SqlClient
Imports OTIISDBLib

''' The project's database (database/*.sql) through OTIISDB's own methods, against the SQL Server
''' stand-in that the test run starts (stubs/SqlServer); OTIIS_DB overrides the connection string.
''' The rows made here belong to site TST01 and user dbtests, and are removed after each test.
Public Class DatabaseTests
    Implements IDisposable

    ''' <summary>
    ''' If with two operands uses the environment variable whenever it is set, even to an empty
    ''' string; only an unset variable falls back to the local default.
    ''' </summary>
    Private Shared ReadOnly Conn As String = If(Environment.GetEnvironmentVariable("OTIIS_DB"),
        "Data Source=127.0.0.1,14330;Initial Catalog=TELTELIN_OTIIS;User ID=otiis;Password=otiis")

    Private Shared Function Scalar(ByVal Sql As String, ByVal ParamArray Values As Object()) As Object
        Using cn As New SqlConnection(Conn), cmd As New SqlCommand(Sql, cn)
            For i As Integer = 0 To Values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' xUnit disposes the test class after each test. LIKE '%TST01' matches every ClientID that
    ''' NewClient makes (code &amp; "TST01"), and Createdby='dbtests' matches every group that
    ''' SavedGroup makes. Rows that name a client are removed before the client rows themselves.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each t As String In {"tblAddress", "tblContact", "tblGlobalClientLink", "tblClient"}
            Scalar("DELETE FROM " & t & " WHERE ClientID LIKE '%TST01'")
        Next
        Scalar("DELETE FROM tblGlobalClient WHERE Createdby='dbtests'")
    End Sub

    ''' A new tblGlobalClient row saved through SaveChanges; its identity comes back into the row.
    Private Shared Function SavedGroup(ByVal db As OTIISDB, ByVal data As OTIISDataSet, ByVal Description As String) As DataRow
        ' The row stays in the caller's data set, so a later SaveChanges on that same data set
        ' sends the row's edits or its deletion.
        Dim r As DataRow = data.tblGlobalClient.NewRow()
        r("Description") = Description
        r("Createdby") = "dbtests"
        r("IsBlackduck") = False
        data.tblGlobalClient.Rows.Add(r)
        db.SaveChanges(data)
        Return r
    End Function

    Private Shared Function NewClient(ByVal db As OTIISDB) As String
        ' "T" plus five upper-case hex characters, for example "T3FA9C", gives the ClientID
        ' "T3FA9CTST01". The test treats 0 from InsertClient as a successful insert.
        Dim code As String = "T" & Guid.NewGuid().ToString("N").Substring(0, 5).ToUpper()
        Dim c As New Client With {.ClientID = code & "TST01", .ClientCode = code, .CompanyName = "Test " & code, .DefaultSite = "TST01",
            .DefaultLanguage = 1, .ClientType = 1, .PrimaryAddress = "1 George Street, Sydney"}
        Assert.Equal(0, db.InsertClient(c, New Contact With {.ClientId = c.ClientID, .FirstName = "Ann", .LastName = "Lee",
            .AltFirstname = "", .AltLastname = "", .IsPrimary = True}))
        Return c.ClientID
    End Function

    <Fact>
    Public Sub SetupUser_GetsTheDataSetOfItsSite()
        ' admin resolves to site SYD01, which must have exactly one account period with
        ' PeriodStatus 2.
        Dim ds As DataSet = New OTIISDB(Conn).GetDataSetForUser("admin", "admin")
        Assert.Equal("admin", ds.Tables("tblUser").Rows(0)("Username"))
        Assert.Equal("SYD01", ds.Tables("tblSite").Rows(0)("SiteID"))
        Assert.Single(ds.Tables("tblAccountPeriod").Select("SiteID='SYD01' AND PeriodStatus=2"))
        Assert.True(ds.Tables("tblMenuList3").Rows.Count > 0)
        Assert.True(New OTIISDB(Conn).GetDataSetForSiteChange("admin", "admin", "SYD01").Tables.Contains("tblClient"))
        Assert.Throws(Of ElmeZo.LoginFailedException)(Sub() Call New OTIISDB(Conn).GetDataSetForUser("admin", "wrong"))
    End Sub

    <Fact>
    Public Sub SecondLoad_OnTheSameInstance_FiltersItsQueriesOnce()
        Dim db As New OTIISDB(Conn)
        db.GetDataSetForUser("admin", "admin")
        ' The second load runs on the same instance, so the adapters already hold whatever the
        ' first load set on them.
        db.GetDataSetForUser("admin", "admin")
        ' read through adapters that each load above has given its site filter
        Assert.True(db.GetHottdeskV2ResourceData().Tables.Contains("tblResource"))
    End Sub

    <Fact>
    Public Sub InsertedRow_GetsItsIdentityBack()
        Dim r As DataRow = SavedGroup(New OTIISDB(Conn), New OTIISDataSet(), "Inserted group")
        Assert.True(CInt(r("GlobalID")) > 0)
        ' Unchanged shows that the save accepted the row's changes after writing the identity
        ' back.
        Assert.Equal(DataRowState.Unchanged, r.RowState)
        Assert.Equal("Inserted group", Scalar("SELECT Description FROM tblGlobalClient WHERE GlobalID=@p0", r("GlobalID")))
    End Sub

    <Fact>
    Public Sub RowUpdatedAndDeleted_ThroughTheAdapter()
        Dim db As New OTIISDB(Conn), data As New OTIISDataSet()
        Dim r As DataRow = SavedGroup(db, data, "Before")
        ' The id is read before Delete, because a deleted row's current values can no longer be
        ' read in ADO.NET.
        Dim id As Object = r("GlobalID")
        r("Description") = "After"
        db.SaveChanges(data)
        Assert.Equal("After", Scalar("SELECT Description FROM tblGlobalClient WHERE GlobalID=@p0", id))
        r.Delete()
        db.SaveChanges(data)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblGlobalClient WHERE GlobalID=@p0", id)))
    End Sub

    <Fact>
    Public Sub Update_FailsOnARowChangedMeanwhile()
        Dim db As New OTIISDB(Conn), data As New OTIISDataSet()
        Dim r As DataRow = SavedGroup(db, data, "Read by me")
        ' This changes the stored Description directly, so the row's original value "Read by me"
        ' no longer matches the database.
        Scalar("UPDATE tblGlobalClient SET Description='Changed elsewhere' WHERE GlobalID=@p0", r("GlobalID"))
        r("Description") = "Mine"
        db.SaveChanges(data)
        ' The original-value check matches no row: the other change stays and mine is left unsaved.
        Assert.Equal("Changed elsewhere", Scalar("SELECT Description FROM tblGlobalClient WHERE GlobalID=@p0", r("GlobalID")))
        Assert.Equal(DataRowState.Modified, r.RowState)
    End Sub

    <Fact>
    Public Sub SeniorOutstandingComment_IsReadFromItsOwnTable()
        ' "T" plus nine hex characters keeps the invoice number unique to this run.
        Dim invoiceNo As String = "T" & Guid.NewGuid().ToString("N").Substring(0, 9)
        Scalar("INSERT INTO tblCommentsOutstandingSnr (InvoiceNo, ClientID, SiteID, Comments) VALUES (@p0, 'XTST01', 'TST01', 'Senior note')", invoiceNo)
        Dim comment As String = New OTIISDB(Conn).GetComments(invoiceNo, OTIISDB.CommentType.CommentsOutStandingSnr)
        ' The row is deleted before the assertion, so a mismatch still leaves no row behind;
        ' Dispose does not clean this table.
        Scalar("DELETE FROM tblCommentsOutstandingSnr WHERE InvoiceNo=@p0", invoiceNo)
        Assert.Equal("Senior note", comment)
    End Sub

    <Fact>
    Public Sub StoredProcedure_ReturnsItsOutputParameter()
        Dim db As New OTIISDB(Conn)
        Dim id As String = NewClient(db)
        ' The client already has Ann from NewClient, so Bob is its second contact. The returned
        ' value and the table count must both give 2.
        Assert.Equal(2, db.InsertContact(New Contact With {.ClientId = id, .FirstName = "Bob", .LastName = "Lee",
            .AltFirstname = "", .AltLastname = "", .ContactMobile = "0400", .ContactEmail = "bob@example.org"}))
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM tblContact WHERE ClientID=@p0", id)))
    End Sub

    <Fact>
    Public Sub FailedSave_RollsTheTransactionBack()
        Dim db As New OTIISDB(Conn), data As New OTIISDataSet()
        Dim id As String = NewClient(db)
        ' With constraints off, the data set accepts the partly filled rows below, so any failure
        ' has to come from the save itself.
        data.EnforceConstraints = False
        Dim city As DataRow = data.tblCity.NewRow()
        ' The city code takes four characters of the new id: "T3FA9CTST01" gives "3FA9".
        city("CityCode") = id.Substring(1, 4)
        city("Description") = "Saved before the failure"
        city("CountryCode") = "AU"
        data.tblCity.Rows.Add(city)
        Dim twice As DataRow = data.tblClient.NewRow()
        ' This ClientID was already inserted by NewClient just above.
        twice("ClientID") = id
        twice("ClientCode") = id.Substring(0, 6)
        twice("CompanyName") = "Same client again"
        data.tblClient.Rows.Add(twice)
        Assert.Throws(Of ElmeZo.ClientAlreadyExistException)(Sub() db.SaveChanges(data))
        ' A count of 1 here would mean the city insert survived the failed client insert.
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblCity WHERE CityCode=@p0", city("CityCode"))))
    End Sub

    <Fact>
    Public Sub FailedRecurringChargeSave_RollsItsTransactionBack()
        Dim db As New OTIISDB(Conn), data As New DataSet()
        ' a quantity in words: its insert fails after the delete, and not with a SqlException
        data.Tables.Add("tblRecurringCharge").Columns.Add("Unitqty")
        ' The column was added without a type, so it holds the string "two", which cannot be read
        ' as a quantity.
        data.Tables(0).Rows.Add("two")
        Assert.Throws(Of FormatException)(Sub() db.SaveRecurringCharge(data, "TST01", "000000"))
        ' the next save begins its own transaction on the same connection
        db.SaveRecurringCharge(New OTIISDataSet(), "TST01", "000000")
    End Sub

    <Fact>
    Public Sub RefusedStatement_ReachesTheCallerAsSqlException()
        Dim db As New OTIISDB(Conn), data As New OTIISDataSet()
        Dim id As String = NewClient(db)
        Dim group As DataRow = SavedGroup(db, data, "Linked group")
        db.UpdateGlobalClientLinks(CInt(group("GlobalID")), id, "admin")
        ' OTIISDataSet holds no tblGlobalClientLink; the adapter saves the table of that name.
        Dim links As DataTable = data.Tables.Add("tblGlobalClientLink")
        links.Columns.Add("ClientID") : links.Columns.Add("GlobalID", GetType(Integer))
        links.Columns.Add("DateCreated", GetType(Date))
        links.Rows.Add(id, group("GlobalID"), Now)
        Dim ex As SqlException = Assert.Throws(Of SqlException)(Sub() db.SaveChanges(data))
        Assert.Equal(2627, ex.Number)
    End Sub

End Class
