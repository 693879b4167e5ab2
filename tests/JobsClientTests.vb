Imports System.Data.SqlClient
Imports OTIISSystemLib

''' Jobs J081-J092 (clients and addresses) through the calls the client's forms make, against the
''' database the test run starts (setup user admin / admin, site SYD01).
Public Class JobsClientTests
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

    Private Shared Sub Remove(ByVal ClientCode As String)
        Dim id As Object = Scalar("SELECT ClientID FROM tblClient WHERE ClientCode=@p0", ClientCode)
        If id Is Nothing Then Return
        For Each t As String In New String() {"tblContact", "tblAddress", "tblClient"}
            Scalar("DELETE FROM " & t & " WHERE ClientID=@p0", id)
        Next
    End Sub

    ''' As frmClient's OK button: new client, its primary contact and address, then File > Save.
    Private Shared Function AddClient(ByVal theSystem As OTIISSystem, ByVal Code As String) As Client
        Dim c As Client = theSystem.CurrentSite.GetNewClientObject(Code)
        c.CompanyName = "Test " & Code
        c.DefaultLanguage = theSystem.Languages(0)
        c.ClientType = theSystem.GetClientType(0)
        theSystem.CurrentSite.AddClient(c)
        Dim k As Contact = c.GetNewContactObject
        k.Firstname = "Ann"
        k.Lastname = "Lee"
        c.AddContact(k)
        c.AddPrimaryAddress("1 George St", "Sydney", "", "", "", "", "2000")
        theSystem.SaveChanges()
        Return c
    End Function

    <Fact>
    Public Sub J081_AddedClientIsFoundAfterSaveAndRefreshAndItsCodeIsRefusedAgain()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Remove("TJ081A")
        Try
            AddClient(theSystem, "TJ081A")
            theSystem.Refresh("SYD01", True)
            Dim c As Client = theSystem.CurrentSite.GetClientByCode("TJ081A")
            Assert.Equal("Test TJ081A", c.CompanyName)
            Assert.Equal("Ann", c.GetPrimaryContact.Firstname)
            Assert.Equal("2000", c.PrimaryAddress.PostCode)
            Assert.True(theSystem.CurrentSite.IsClientExisting("TJ081A"))
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblContact k JOIN tblClient c ON c.ClientID=k.ClientID WHERE c.ClientCode=@p0", "TJ081A")))
        Finally
            Remove("TJ081A")
        End Try
    End Sub

    <Fact>
    Public Sub J086_ArchivingAClientWithNothingActiveIsSaved()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Remove("TJ086A")
        Try
            AddClient(theSystem, "TJ086A")
            Dim v As ArchiveClientView = theSystem.CurrentSite.GetArchivedClientList
            v.ShowOnlyTerminated = False
            v.Criteria = "TJ086A"
            v.RefreshFilter()
            Assert.Equal(1, v.Count)
            Dim c As Client = v.GetClient(0)
            Assert.Equal(0, c.ActiveSuiteCount)
            Assert.Equal(0, c.ActiveExtensionCount)
            v.Item(0)("Terminated") = True
            Assert.True(v.HasChanges)
            v.UpdateChanges()
            Assert.True(CBool(Scalar("SELECT Terminated FROM tblClient WHERE ClientCode=@p0", "TJ086A")))
        Finally
            Remove("TJ086A")
        End Try
    End Sub

    <Fact>
    Public Sub J091_J092_EditedAddressIsSavedAndExported()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Remove("TJ091A")
        Dim file As String = IO.Path.GetTempFileName()
        Try
            Dim c As Client = AddClient(theSystem, "TJ091A")
            c.PrimaryAddress.AddressLine1 = "9 Pitt St"
            theSystem.SaveChanges()
            Assert.Equal("9 Pitt St", CStr(Scalar("SELECT a.AddressLine1 FROM tblAddress a JOIN tblClient c ON c.ClientID=a.ClientID WHERE c.ClientCode=@p0", "TJ091A")))
            theSystem.CurrentSite.GenerateAddressMasterFile(file, vbTab)
            Assert.Contains(vbTab & "9 Pitt St" & vbTab, IO.File.ReadAllText(file))
        Finally
            Remove("TJ091A")
            IO.File.Delete(file)
        End Try
    End Sub

    ''' As frmClientSetUpWizard.FiniliseWizard for a client without suite, extension or hot desk,
    ''' twice, then File > Save.
    <Fact>
    Public Sub J082_WizardClientsWithContactCredentialAndAddressAreSaved()
        Dim theSystem As New OTIISSystem("admin", "admin", False)
        Dim codes As String() = {"TJ082A", "TJ082B"}
        For Each code As String In codes
            Remove(code)
        Next
        Try
            For Each code As String In codes
                Dim c As Client = theSystem.CurrentSite.GetNewClientObject(code)
                c.CompanyName = "Wizard " & code
                c.AltCompanyName = c.CompanyName
                c.DefaultLanguage = theSystem.Languages(0)
                c.ClientType = theSystem.GetClientType(1)
                theSystem.CurrentSite.AddClient(c)
                Dim k As Contact = c.GetNewContactObject()
                k.Firstname = "Wiz"
                k.Email = code.ToLower & "@example.test"
                c.AddContact(k)
                Contact.AssociateUserNameWithContact(c.ClientID, k.ContactNo, code.ToLower, k.Email)
                c.AddPrimaryAddress("2 Pitt St", "", "", "", "", "", "2000")
                theSystem.CurrentSite.ProcessVirtualOfficePackageCount()
            Next
            theSystem.SaveChanges()
            theSystem.Refresh("SYD01", True)
            For Each code As String In codes
                Dim c As Client = theSystem.CurrentSite.GetClientByCode(code)
                Assert.Equal("Wizard " & code, c.CompanyName)
                Assert.Equal("Wiz", c.GetPrimaryContact.Firstname)
                Assert.Equal(code.ToLower, CStr(Scalar("SELECT Username FROM tblClientCredential WHERE ClientID=@p0", c.ClientID)))
            Next
        Finally
            For Each code As String In codes
                Scalar("DELETE FROM tblClientCredential WHERE Username=@p0", code.ToLower)
                Remove(code)
            Next
        End Try
    End Sub
End Class
