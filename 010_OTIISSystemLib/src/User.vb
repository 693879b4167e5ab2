''' <summary>A user of O.T.I.I.S (tblUser), its sites (tblUserOnSite), security group and task timer.</summary>
Partial Public Class User
    Inherits OTIISObject

    ''' <summary>Days after which a password must be changed.</summary>
    Private Const PASSWORDAGINGDAYS As Integer = 90

    ''' <summary>
    ''' The typed tblUserRow constructor is public, while the untyped DataRow one is Friend, so code
    ''' outside this library can only wrap a typed user row.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblUserRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' Each string property reads and writes the tblUser column of the same name, except
    ''' AltLastName, which maps to the column spelled AltLastname.
    ''' </summary>
    Public Property Username() As String
        Get
            Return GetStr("Username")
        End Get
        Set(ByVal Value As String)
            [Set]("Username", Value)
        End Set
    End Property

    Public Property Firstname() As String
        Get
            Return GetStr("Firstname")
        End Get
        Set(ByVal Value As String)
            [Set]("Firstname", Value)
        End Set
    End Property

    Public Property Lastname() As String
        Get
            Return GetStr("Lastname")
        End Get
        Set(ByVal Value As String)
            [Set]("Lastname", Value)
        End Set
    End Property

    Public Property AltFirstname() As String
        Get
            Return GetStr("AltFirstname")
        End Get
        Set(ByVal Value As String)
            [Set]("AltFirstname", Value)
        End Set
    End Property

    Public Property AltLastName() As String
        Get
            Return GetStr("AltLastname")
        End Get
        Set(ByVal Value As String)
            [Set]("AltLastname", Value)
        End Set
    End Property

    Public Property Title() As String
        Get
            Return GetStr("Title")
        End Get
        Set(ByVal Value As String)
            [Set]("Title", Value)
        End Set
    End Property

    Public Property AltTitle() As String
        Get
            Return GetStr("AltTitle")
        End Get
        Set(ByVal Value As String)
            [Set]("AltTitle", Value)
        End Set
    End Property

    Public Property Email() As String
        Get
            Return GetStr("Email")
        End Get
        Set(ByVal Value As String)
            [Set]("Email", Value)
        End Set
    End Property

    Public Property DailyTarget() As Decimal
        Get
            ' DailyTarget, IsAdmin and UserStatus read through the untyped [Get] and rely on
            ' implicit conversion to the declared return type.
            Return [Get]("DailyTarget")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("DailyTarget", Value)
        End Set
    End Property

    Public Property IsAdmin() As Boolean
        Get
            Return [Get]("IsAdmin")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("IsAdmin", Value)
        End Set
    End Property

    ''' <summary>0 inactive, 1 active (the Status column the login checks).</summary>
    Public Property UserStatus() As Integer
        Get
            ' UserStatus is backed by the Status column, not by a column named UserStatus.
            Return [Get]("Status")
        End Get
        Set(ByVal Value As Integer)
            [Set]("Status", Value)
        End Set
    End Property

    ''' <summary>An admin of the power-admin security group.</summary>
    Public ReadOnly Property IsPowerAdmin() As Boolean
        Get
            ' Both the IsAdmin flag and a group name equal to POWERADMINGROUP, ignoring case, are
            ' required. The Nothing check is needed because SecuiryGroup returns Nothing when no
            ' group row matches, and each read of SecuiryGroup runs a fresh lookup.
            Return IsAdmin AndAlso SecuiryGroup IsNot Nothing AndAlso String.Compare(SecuiryGroup.GroupName, Constants.POWERADMINGROUP, True) = 0
        End Get
    End Property

    Public ReadOnly Property IsITAdmin() As Boolean
        Get
            ' Power admins always count as IT admins, but a user whose group name equals
            ' ITADMINGROUP, ignoring case, also qualifies with IsAdmin False.
            Return IsPowerAdmin OrElse (SecuiryGroup IsNot Nothing AndAlso String.Compare(SecuiryGroup.GroupName, Constants.ITADMINGROUP, True) = 0)
        End Get
    End Property

    Public Property DefaultLanguage() As Language
        Get
            ' Only the language ID is stored, and it is resolved through
            ' OTIISSystem.GetLanguageByID on every read.
            Return OTIISSystem.GetLanguageByID([Get]("DefaultLanguage"))
        End Get
        Set(ByVal Value As Language)
            ' The setter dereferences Value.LanguageID, so passing Nothing raises a
            ' NullReferenceException.
            [Set]("DefaultLanguage", Value.LanguageID)
        End Set
    End Property

    Public Property SecuiryGroup() As SecurityGroup
        Get
            ' The stored SecurityGroup key is looked up in tblSecurityGroup on every read, giving
            ' Nothing rather than an error when no row has that GroupID.
            Dim r As DataRow = FirstRow("tblSecurityGroup", "GroupID=" & Q([Get]("SecurityGroup")))
            If r Is Nothing Then Return Nothing
            Return New SecurityGroup(r)
        End Get
        Set(ByVal Value As SecurityGroup)
            [Set]("SecurityGroup", Value.GroupID)
        End Set
    End Property

    Public Property PrimarySite() As Site
        Get
            ' A null SiteID yields Nothing; otherwise the key is converted to a string and
            ' resolved through OTIISSystem.GetSite.
            If _Row.IsNull("SiteID") Then Return Nothing
            Return OTIISSystem.GetSite(CStr(_Row("SiteID")))
        End Get
        Set(ByVal Value As Site)
            [Set]("SiteID", Value.SiteID)
        End Set
    End Property

#Region "Password"

    Public ReadOnly Property MyPassword() As String
        Get
            Return GetStr("Password")
        End Get
    End Property

    Public Sub SetMyPassword(ByVal Password As String)
        ' Setting the same password again changes nothing, so LastPasswordChange is not restamped
        ' and the aging window is not restarted.
        If Password = MyPassword Then Return
        [Set]("Password", Password)
        ' Stamping server time here restarts the PASSWORDAGINGDAYS window that IsPasswordExpired
        ' measures from.
        [Set]("LastPasswordChange", OTIISSystem.ServerTime)
    End Sub

    ''' <summary>The comparison ignores case, as the login query does.</summary>
    Public Function IsPasswordMatch(ByVal Password As String) As Boolean
        Return String.Compare(Password, MyPassword, True) = 0
    End Function

    Public ReadOnly Property IsPasswordExpired() As Boolean
        Get
            ' A user who has never had LastPasswordChange set is never reported as expired.
            If _Row.IsNull("LastPasswordChange") Then Return False
            ' A password changed at 09:00 on some day expires only when server time is strictly
            ' later than 09:00 ninety days on.
            Return CDate(_Row("LastPasswordChange")).AddDays(PASSWORDAGINGDAYS) < OTIISSystem.ServerTime
        End Get
    End Property

#End Region

#Region "Sites"

    Private Function SiteRows() As DataRow()
        ' the log-in loads only its own user's sites: another user's are read once, when first asked for
        If Tbl("tblUserOnSite").Select("Username=" & Q(Username), "", DataViewRowState.CurrentRows Or DataViewRowState.Deleted).Length = 0 Then MergeRows(Sys.DB.GetUserSiteAllocation(Username))
        ' Rows come back ordered by SiteID, so index-based access follows SiteID order.
        Return Rows("tblUserOnSite", "Username=" & Q(Username), "SiteID")
    End Function

    Public ReadOnly Property AllocatedSiteCount() As Integer
        Get
            ' Each read runs SiteRows again, including its load check.
            Return SiteRows().Length
        End Get
    End Property

    Public Function GetAllocatedSite(ByVal Index As Integer) As Site
        ' Index counts into the SiteID-ordered rows, and an index outside them throws
        ' IndexOutOfRangeException.
        Return OTIISSystem.GetSite(CStr(SiteRows()(Index)("SiteID")))
    End Function

    ''' <summary>Nothing when the site is not allocated to the user.</summary>
    Public Function GetAllocatedSite(ByVal SiteID As String) As Site
        ' A site is returned only when one of the user's allocation rows holds exactly this SiteID
        ' string.
        If Array.Find(SiteRows(), Function(r) CStr(r("SiteID")) = SiteID) Is Nothing Then Return Nothing
        Return OTIISSystem.GetSite(SiteID)
    End Function

    Public Sub AllocateSite(ByVal Site As Site)
        ' Allocating a site twice is ignored, and because the check goes through SiteRows,
        ' allocations held only in the database are loaded before the decision.
        If GetAllocatedSite(Site.SiteID) IsNot Nothing Then Return
        Dim r As DataRow = NewRow("tblUserOnSite")
        r("Username") = Username
        r("SiteID") = Site.SiteID
        AddRow(r)
    End Sub

    Public Sub RemoveSite(ByVal SiteID As String)
        ' Every matching row is deleted. No load is triggered here, so sites not yet read from the
        ' database are left untouched. Rows already saved stay marked Deleted, which SiteRows
        ' relies on, while rows added in this session are removed outright by DataRow.Delete.
        For Each r As DataRow In Rows("tblUserOnSite", "Username=" & Q(Username) & " AND SiteID=" & Q(SiteID))
            r.Delete()
        Next
    End Sub

    ''' <summary>The countries of the sites allocated to the user.</summary>
    Public Function GetAvailablecountries() As ArrayList
        Dim l As New ArrayList
        ' The loop bound is evaluated once, but each GetAllocatedSite call reruns SiteRows.
        ' Countries are deduplicated with ArrayList.Contains and keep the order of their first
        ' site in SiteID order.
        For i As Integer = 0 To AllocatedSiteCount - 1
            Dim s As Site = GetAllocatedSite(i)
            If s IsNot Nothing AndAlso Not l.Contains(s.Country) Then l.Add(s.Country)
        Next
        Return l
    End Function

    ''' <summary>The report collections the user's security group may request.</summary>
    Public Function GetReportAccessible() As ArrayList
        Dim l As New ArrayList
        ' Collection IDs are matched on the user's stored SecurityGroup key and converted with
        ' CInt. Duplicates are not removed.
        For Each r As DataRow In Rows("tblReportSecurityMatrix", "GroupID=" & Q([Get]("SecurityGroup")))
            l.Add(CInt(r("CollectionID")))
        Next
        Return l
    End Function

#End Region

#Region "Credential and team"

    ''' <summary>The user's personal (portal) credential, linked through tblObretroCredential.</summary>
    Public ReadOnly Property MyCredential() As PersonalCredential
        Get
            ' The lookup takes two steps: the link row maps this user to a credential username,
            ' then Find loads that credential. It returns Nothing if either row is missing.
            Dim link As DataRow = FirstRow("tblObretroCredential", "OTIISUsername=" & Q(Username))
            If link Is Nothing Then Return Nothing
            Return PersonalCredential.Find(CStr(link("Username")))
        End Get
    End Property

    Public Sub CreatePersonalCredential(ByVal CredentialUsername As String, ByVal Active As Boolean)
        ' Create returns an existing credential of that name unchanged, so Active applies only
        ' when a new credential is made.
        Dim c As PersonalCredential = PersonalCredential.Create(CredentialUsername, Active)
        Dim link As DataRow = FirstRow("tblObretroCredential", "OTIISUsername=" & Q(Username))
        ' Each user keeps at most one link row. An existing link is repointed to the credential,
        ' while a new one also gets its creation audit fields.
        If link Is Nothing Then
            link = NewRow("tblObretroCredential")
            link("OTIISUsername") = Username
            link("Createdby") = Sys.Username
            link("DateCreated") = OTIISSystem.ServerTime
            link("Username") = c.Username
            AddRow(link)
        Else
            link("Username") = c.Username
        End If
        ' The update audit fields are stamped on both the new-link and repointed-link paths.
        link("Updatedby") = Sys.Username
        link("LastUpdated") = OTIISSystem.ServerTime
    End Sub

    ''' <summary>Marks the user's credential changed so that the office portal takes it at the next save.</summary>
    Public Sub SyncOfficePortal()
        Dim c As PersonalCredential = MyCredential
        ' A user with no linked credential is left as is.
        If c IsNot Nothing Then c.Touch()
    End Sub

    Private ReadOnly Property TeamRow() As DataRow
        Get
            ' The personal message properties read the first tblObretroTeam row for this username
            ' and return an empty string when there is no row or the column is null.
            Return FirstRow("tblObretroTeam", "Username=" & Q(Username))
        End Get
    End Property

    Public ReadOnly Property PersonalMessage() As String
        Get
            Dim r As DataRow = TeamRow
            If r Is Nothing OrElse r.IsNull("PersonalMessage") Then Return String.Empty
            Return CStr(r("PersonalMessage"))
        End Get
    End Property

    Public ReadOnly Property AltPersonalMessage() As String
        Get
            Dim r As DataRow = TeamRow
            If r Is Nothing OrElse r.IsNull("AltPersonalMessage") Then Return String.Empty
            Return CStr(r("AltPersonalMessage"))
        End Get
    End Property

#End Region

#Region "Task timer"

    Public ReadOnly Property CanUseTaskTimer() As Boolean
        Get
            ' A null GroupID or one of zero or below disables the timer; for example, GroupID 0
            ' gives False.
            Return Not _Row.IsNull("GroupID") AndAlso CInt(_Row("GroupID")) > 0
        End Get
    End Property

    Public ReadOnly Property TaskTimerGroup() As TaskTimerGroup
        Get
            If Not CanUseTaskTimer Then Return Nothing
            ' The group is resolved by ID on every read.
            Return OTIISSystem.GetTaskTimerGroupByID(CInt(_Row("GroupID")))
        End Get
    End Property

    Public Sub SetUpTaskTimerGroup(ByVal GroupID As Integer)
        ' A GroupID of zero or below is stored but still leaves CanUseTaskTimer False.
        [Set]("GroupID", GroupID)
    End Sub

    Public Sub DisableTaskTimer()
        [Set]("GroupID", Nothing)
    End Sub

    Private Function TaskFilter() As String
        Return "Username=" & Q(Username)
    End Function

    Public ReadOnly Property TaskRecordCount() As Integer
        Get
            ' This counts open tasks from every day, not just today.
            Return Rows("tblTaskRecord", TaskFilter() & " AND Closed=False").Length
        End Get
    End Property

    ''' <summary>The user's tasks of the day of Day.</summary>
    Public Function GetAllTaskRecords(ByVal Day As Date) As DataView
        ' The window runs from midnight of Day up to, but not including, the next midnight, so any
        ' time of day passed in Day selects the whole day. A task created exactly at the next
        ' midnight belongs to the following day.
        Return View("tblTaskRecord", TaskFilter() & " AND DateCreated>=" & Q(Day.Date) & " AND DateCreated<" & Q(Day.Date.AddDays(1)), "DateCreated")
    End Function

    Public Function OpenTaskRecordCount(ByVal Day As Date) As Integer
        ' This uses the same one-day window as GetAllTaskRecords but counts only rows with Closed
        ' False.
        Return Rows("tblTaskRecord", TaskFilter() & " AND Closed=False AND DateCreated>=" & Q(Day.Date) & " AND DateCreated<" & Q(Day.Date.AddDays(1))).Length
    End Function

    ''' <summary>The billing of all the user's tasks to date.</summary>
    Public Function TaskBillingTotal() As Decimal
        ' Compute returns DBNull when no rows match, which is mapped to 0.
        Dim total As Object = Tbl("tblTaskRecord").Compute("SUM(BillingAmt)", TaskFilter())
        If total Is DBNull.Value Then Return 0D
        Return CDec(total)
    End Function

    Public Function TaskBillingTotal(ByVal Day As Date) As Decimal
        ' A single day is the range from Day to Day.
        Return TaskBillingTotal(Day, Day)
    End Function

    Public Function TaskBillingTotal(ByVal FromDate As Date, ByVal ToDate As Date) As Decimal
        ' ToDate is included whole: from day 1 at 15:00 to day 3 selects day 1 00:00 up to, but
        ' not including, day 4 00:00. A ToDate before FromDate matches nothing and gives 0.
        Dim total As Object = Tbl("tblTaskRecord").Compute("SUM(BillingAmt)", TaskFilter() & " AND DateCreated>=" & Q(FromDate.Date) & " AND DateCreated<" & Q(ToDate.Date.AddDays(1)))
        If total Is DBNull.Value Then Return 0D
        Return CDec(total)
    End Function

    Public Function GetNewTaskObject(ByVal Site As Site) As Task
        Return Task.Create(Me, Site)
    End Function

#End Region

End Class

''' <summary>A personal credential of the office portal (tblPersonalCredential).</summary>
Partial Public Class PersonalCredential
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Friend Shared Function Find(ByVal Username As String) As PersonalCredential
        ' Find returns Nothing when no tblPersonalCredential row has this username.
        Dim r As DataRow = FirstRow("tblPersonalCredential", "Username=" & Q(Username))
        If r Is Nothing Then Return Nothing
        Return New PersonalCredential(r)
    End Function

    ''' <summary>A new credential with a generated password, or the existing one of that name.</summary>
    Friend Shared Function Create(ByVal Username As String, ByVal Active As Boolean) As PersonalCredential
        ' Creating a credential is idempotent by username: a name that already exists is returned
        ' without any change.
        Dim c As PersonalCredential = Find(Username)
        If c IsNot Nothing Then Return c
        Dim r As DataRow = NewRow("tblPersonalCredential")
        r("Username") = Username
        ' The new credential gets a generated password and both creation and update audit fields.
        r("Password") = ValbeRel.Utils.TeltelinPassword.GenerateNewPassword(8)
        r("Active") = Active
        r("Createdby") = Sys.Username
        r("DateCreated") = OTIISSystem.ServerTime
        r("Updatedby") = Sys.Username
        r("LastUpdated") = OTIISSystem.ServerTime
        AddRow(r)
        Return New PersonalCredential(r)
    End Function

    Friend Sub Touch()
        ' Touch stamps the current user and server time as the last update.
        [Set]("Updatedby", Sys.Username)
        [Set]("LastUpdated", OTIISSystem.ServerTime)
    End Sub

    Public ReadOnly Property Username() As String
        Get
            Return GetStr("Username")
        End Get
    End Property

    Public Property Password() As String
        Get
            Return GetStr("Password")
        End Get
        Set(ByVal Value As String)
            [Set]("Password", Value)
            ' The Password and Active setters always Touch after writing, even when the value is
            ' unchanged.
            Touch()
        End Set
    End Property

    Public Property Active() As Boolean
        Get
            Return [Get]("Active")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("Active", Value)
            Touch()
        End Set
    End Property
End Class
