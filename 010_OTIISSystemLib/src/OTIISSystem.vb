Imports System.IO
Imports System.Configuration
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports ValbeRel.Utils

''' <summary>
''' The business system the client keeps as theSystem: it logs the user in, loads the user's
''' DataSet from the database through OTIISDB (connection string from the program's settings),
''' hands out the domain objects over its rows, and saves the changes back with SaveChanges.
''' </summary>
Partial Public Class OTIISSystem

    Friend Shared _Current As OTIISSystem
    Private Shared _SharedDB As OTIISDB
    Private Shared _ServerTimeOffset As TimeSpan

    Private Const REGISTRYKEY As String = "Software\Obretro\O.T.I.I.S"
    Private Const OTIISDIRECTORY As String = "\My Documents\O.T.I.I.S"

    Private _DB As OTIISDB
    Private _Data As OTIISDataSet
    Private _Username As String
    Private _Password As String
    Private _CurrentUser As User
    Private _CurrentSite As Site
    Private _RefreshAfterSave As Boolean

#Region "Settings and environment checks (Shared)"

    ''' <summary>The connection string of the program's settings (AppSetting ConnectionString, as OTIISDB reads it),
    ''' read once: under Mono, in a host's app domain, AppSettings read empty once a web-service client exists.</summary>
    Private Shared _ConnectionString As String
    Friend Shared PaymentGatewayUrl As String
    Friend Shared ReadOnly Property ConnectionString() As String
        Get
            If _ConnectionString Is Nothing Then
                _ConnectionString = ConfigurationManager.AppSettings("ConnectionString")
                PaymentGatewayUrl = ConfigurationManager.AppSettings("PaymentGatewayService") ' read with it, for the same reason
            End If
            Return _ConnectionString
        End Get
    End Property

    Friend Shared ReadOnly Property SharedDB() As OTIISDB
        Get
            If _SharedDB Is Nothing Then _SharedDB = New OTIISDB(ConnectionString)
            Return _SharedDB
        End Get
    End Property

    ''' <summary>The server the client talks to, as named in its messages.</summary>
    Public Shared ReadOnly Property WebServiceDisco() As String
        Get
            Return New SqlConnectionStringBuilder(ConnectionString).DataSource
        End Get
    End Property

    ''' <summary>Drops the shared connection so that the next call opens a new one.</summary>
    Public Shared Sub ResetWebService()
        If _SharedDB IsNot Nothing Then _SharedDB.Dispose()
        _SharedDB = Nothing
    End Sub

    Public Shared ReadOnly Property LogFileDir() As String
        Get
            Return Environment.GetEnvironmentVariable("USERPROFILE") & OTIISDIRECTORY & "\LOG\OTIISClient"
        End Get
    End Property

    Public Shared ReadOnly Property CSVFileDefaultFilePath() As String
        Get
            Dim dir As New DirectoryInfo(Environment.GetEnvironmentVariable("USERPROFILE") & OTIISDIRECTORY & "\CSV")
            If Not dir.Exists Then dir.Create()
            Return dir.FullName & Path.DirectorySeparatorChar
        End Get
    End Property

    Private Shared Function ReadLoginSetting(ByVal Name As String) As String
        Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey(REGISTRYKEY)
        If key Is Nothing Then Return String.Empty
        Try
            Return CStr(key.GetValue(Name, String.Empty))
        Finally
            key.Close()
        End Try
    End Function

    Private Shared Sub WriteLoginSetting(ByVal Name As String, ByVal Value As String)
        Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey(REGISTRYKEY)
        Try
            key.SetValue(Name, Value)
        Finally
            key.Close()
        End Try
    End Sub

    Public Shared ReadOnly Property LastLoginUsername() As String
        Get
            Return ReadLoginSetting("LastLoginUsername")
        End Get
    End Property

    Public Shared ReadOnly Property LastLoginSiteID() As String
        Get
            Return ReadLoginSetting("LastLoginSiteID")
        End Get
    End Property

    Public Shared Function CheckOS() As String
        Dim os As OperatingSystem = Environment.OSVersion
        If os.Platform = PlatformID.Win32S OrElse os.Platform = PlatformID.Win32Windows OrElse os.Platform = PlatformID.WinCE Then
            Throw New PlatformNotSupportedException(os.VersionString & " is not supported by O.T.I.I.S Client")
        End If
        Return os.VersionString & " detected"
    End Function

    Public Shared Function CheckMemory(ByVal RequiredMB As Decimal) As String
        Return New SystemDiagnostic().CheckMemory(RequiredMB)
    End Function

    Public Shared Function CheckFreeDiskSpace(ByVal RequiredMB As Decimal) As String
        Return New SystemDiagnostic().CheckFreeDiskSpace(RequiredMB)
    End Function

    Public Shared Function CheckResolution(ByVal Width As Integer, ByVal Height As Integer) As String
        Return New SystemDiagnostic().CheckResolution(Width, Height)
    End Function

    ''' <summary>Requests the page of the AppSetting InternetTestSite.</summary>
    Public Shared Function CheckInternetConnection() As String
        Return New SystemDiagnostic().CheckInternetConnection(ConfigurationManager.AppSettings("InternetTestSite"))
    End Function

    ''' <summary>Opens a connection to the O.T.I.I.S database; failure is reported as a network error.</summary>
    Public Shared Function CheckOTIISWebService() As String
        Dim conn As New SqlConnection(ConnectionString)
        Try
            conn.Open()
            Return "Connection to O.T.I.I.S Server " & conn.DataSource & " has been found-"
        Catch ex As SqlException
            Throw New System.Net.WebException("Could not connect to O.T.I.I.S Server " & WebServiceDisco & vbNewLine & ex.Message, System.Net.WebExceptionStatus.ConnectFailure)
        Finally
            conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Compares this client's file version with Current_Version of VersionInfo.xml on the update
    ''' server (AppSetting Base_Url, as the updater reads it); a different version throws.
    ''' </summary>
    Public Shared Function CheckVersion(ByVal StartupPath As String) As String
        Dim exe As String = Path.Combine(StartupPath, Path.GetFileName(Reflection.Assembly.GetEntryAssembly().Location))
        Dim installed As String = FileVersionInfo.GetVersionInfo(exe).FileVersion
        Dim ds As New DataSet
        ds.ReadXml(ConfigurationManager.AppSettings("Base_Url") & "VersionInfo.xml", XmlReadMode.InferSchema)
        Dim current As String = CStr(ds.Tables(0).Rows(0)("Current_Version"))
        If current <> installed Then
            Throw New ApplicationException("O.T.I.I.S Client version " & current & " is available (installed: " & installed & ")")
        End If
        Return "O.T.I.I.S Client version " & installed & " is up to date"
    End Function

    Public Shared Function ValidateUsername(ByVal Username As String) As Boolean
        Return OTIISDB.ValidateUsername(Username, ConnectionString)
    End Function

    Public Shared Function ValidatePassword(ByVal NewPassword As String) As Boolean
        Return SharedDB.ValidatePassword(NewPassword)
    End Function

    ''' <summary>
    ''' Checks the user name and password against the database. A wrong pair returns False; a user
    ''' not activated raises ElmeZo.UserNotActivatedException, one who is no administrator and has no site allocated
    ''' ElmeZo.SiteNotAllocatedException (as OTIISDB would on loading his data). The accepted name is remembered.
    ''' </summary>
    Public Shared Function Login(ByVal Username As String, ByVal Password As String, ByVal UseDirectDBAccess As Boolean) As Boolean
        If Not SharedDB.Login(Username, Password) Then Return False
        If SharedDB.GetDefaultSiteID(Username) Is Nothing AndAlso Not CBool(SalesExecute("SELECT IsAdmin FROM tblUser WHERE Username=@p0", Username)) Then Throw New ElmeZo.SiteNotAllocatedException(Username)
        WriteLoginSetting("LastLoginUsername", Username)
        Return True
    End Function

    ''' <summary>The database server's time, kept as an offset from the local clock.</summary>
    Friend Shared ReadOnly Property ServerTime() As Date
        Get
            Return Now.Add(_ServerTimeOffset)
        End Get
    End Property

    Private Shared Sub ReadServerTime()
        Dim conn As New SqlConnection(ConnectionString)
        Try
            conn.Open()
            _ServerTimeOffset = CDate(New SqlCommand("SELECT GETDATE()", conn).ExecuteScalar()) - Now
        Finally
            conn.Close()
        End Try
    End Sub

#End Region

#Region "Loading and saving"

    ''' <summary>Loads the user's DataSet for the last site used (or the user's default site), which becomes the current site.</summary>
    Public Sub New(ByVal Username As String, ByVal Password As String, ByVal UseDirectDBAccess As Boolean)
        _Username = Username
        _Password = Password
        _DB = New OTIISDB(ConnectionString)
        _Data = NewData()
        _Current = Me
        ReadServerTime()
        Dim SiteID As String = LastLoginSiteID
        If SiteID Is Nothing OrElse SiteID.Length <> 5 Then SiteID = _DB.GetDefaultSiteID(Username)
        LoadData(_DB.GetDataSetForUser(Username, Password, SiteID), False)
        _CurrentUser = New User(FirstRow("tblUser", "Username=" & Q(Username)))
        _CurrentSite = _CurrentUser.GetAllocatedSite(SiteID)
        If _CurrentSite IsNot Nothing Then LoadSiteClientTables(_CurrentSite.SiteID)
    End Sub

    ''' <summary>
    ''' The site's recurring charges of the open period and its clients' bank accounts and guarantors, which OTIISDB's
    ''' log-in and site-change data sets do not read (its full data set and its own unused readers
    ''' ReadtblClientBankAccount and GetGuarantor read them, with the same filter as its other client tables).
    ''' </summary>
    Private Sub LoadSiteClientTables(ByVal SiteID As String)
        Dim ds As New DataSet
        For Each t As String In New String() {"tblRecurringCharge", "tblClientBankAccount", "tblClientGuarantor"}
            ds.Tables.Add(SalesQuery(t, "SELECT * FROM " & t & " WHERE ClientID IN (SELECT ClientID FROM tblClient WHERE Terminated=0 AND DefaultSite=@p0)", SiteID))
        Next
        LoadData(ds, True)
    End Sub

    Friend ReadOnly Property Data() As OTIISDataSet
        Get
            Return _Data
        End Get
    End Property

    Friend ReadOnly Property DB() As OTIISDB
        Get
            Return _DB
        End Get
    End Property

    Friend ReadOnly Property Username() As String
        Get
            Return _Username
        End Get
    End Property

    Private Shared Function NewData() As OTIISDataSet
        Dim d As New OTIISDataSet
        ' new rows' numbers count down from -1, so that none meets a number the database gives
        For Each t As DataTable In d.Tables
            For Each c As DataColumn In t.Columns
                If c.AutoIncrement Then
                    c.AutoIncrementSeed = -1
                    c.AutoIncrementStep = -1
                End If
            Next
        Next
        Return d
    End Function

    ''' <summary>
    ''' Copies the tables read from the database into the typed DataSet, column by name. With
    ''' SiteChange only the tables that came back are replaced; otherwise the whole DataSet is.
    ''' </summary>
    Private Sub LoadData(ByVal Source As DataSet, ByVal SiteChange As Boolean, Optional ByVal Append As Boolean = False)
        ' a whole reload (the windows are closed first) fills a new DataSet: the lists of closed
        ' windows still bound to the old one are not told about it
        If Not SiteChange Then _Data = NewData()
        _Data.EnforceConstraints = False
        For Each src As DataTable In Source.Tables
            Dim dst As DataTable = _Data.Tables(src.TableName)
            If dst Is Nothing Then
                _Data.Tables.Add(src.Copy())
                Continue For
            End If
            If Not Append Then dst.Clear()
            For Each c As DataColumn In src.Columns
                If Not dst.Columns.Contains(c.ColumnName) Then dst.Columns.Add(c.ColumnName, c.DataType)
            Next
            dst.BeginLoadData()
            Dim pk As DataColumn() = dst.PrimaryKey
            For Each r As DataRow In src.Rows
                If Append AndAlso pk.Length > 0 AndAlso Array.TrueForAll(pk, Function(c) src.Columns.Contains(c.ColumnName)) AndAlso dst.Rows.Find(Array.ConvertAll(pk, Function(c) r(c.ColumnName))) IsNot Nothing Then Continue For
                Dim n As DataRow = dst.NewRow()
                For Each c As DataColumn In src.Columns
                    n(c.ColumnName) = r(c)
                Next
                dst.Rows.Add(n)
                If Append Then n.AcceptChanges() ' the other rows keep their unsaved changes
            Next
            dst.EndLoadData()
            If Not Append Then dst.AcceptChanges()
        Next
        If Not SiteChange Then _Data.AcceptChanges()
        _Data.EnforceConstraints = True
    End Sub

    ''' <summary>Replaces the tables that Source holds (data read on demand), or with Append adds the rows not yet there, and returns the DataSet.</summary>
    Friend Function LoadTables(ByVal Source As DataSet, Optional ByVal Append As Boolean = False) As OTIISDataSet
        LoadData(Source, True, Append)
        Return _Data
    End Function

    ''' <summary>Saves the changes of the named tables at once.</summary>
    Friend Sub SaveTable(ByVal ParamArray TableNames As String())
        Dim changes As New DataSet
        For Each name As String In TableNames
            Dim c As DataTable = _Data.Tables(name).GetChanges()
            If c IsNot Nothing Then changes.Tables.Add(c)
        Next
        If changes.Tables.Count = 0 Then Return
        _DB.SaveChanges(changes)
        For Each name As String In TableNames
            _Data.Tables(name).AcceptChanges()
        Next
    End Sub

    Public ReadOnly Property CurrentUser() As User
        Get
            Return _CurrentUser
        End Get
    End Property

    Public Property CurrentSite() As Site
        Get
            Return _CurrentSite
        End Get
        Set(ByVal Value As Site)
            _CurrentSite = Value
        End Set
    End Property

    ''' <summary>
    ''' Reloads the data of SiteID. SiteChange reloads only the site's client and debtor tables
    ''' (GetDataSetForSiteChange); otherwise the whole DataSet is read again.
    ''' </summary>
    Public Sub Refresh(ByVal SiteID As String, ByVal SiteChange As Boolean)
        _DB = New OTIISDB(ConnectionString) ' each load adds its site filters to the adapters' queries once
        If SiteChange Then
            LoadData(_DB.GetDataSetForSiteChange(_Username, _Password, SiteID), True)
        Else
            LoadData(_DB.GetDataSetForUser(_Username, _Password, SiteID), False)
        End If
        _CurrentUser = New User(FirstRow("tblUser", "Username=" & Q(_Username)))
        _CurrentSite = GetSite(SiteID)
        LoadSiteClientTables(SiteID)
        _RefreshAfterSave = False
    End Sub

    Public ReadOnly Property HasChanges() As Boolean
        Get
            Return _Data.HasChanges()
        End Get
    End Property

    ''' <summary>True after a save that inserted rows, whose keys the server gives: the data must be reloaded.</summary>
    Public ReadOnly Property RefreshAfterSave() As Boolean
        Get
            Return _RefreshAfterSave
        End Get
    End Property

    ''' <summary>
    ''' Sends the changed rows to the database in one transaction (OTIISDB.SaveChanges). The
    ''' ElmeZo exceptions it raises (suite or extension in use, concurrent update...) reach the
    ''' caller with the local changes kept.
    ''' </summary>
    Public Sub SaveChanges()
        Dim changes As DataSet = _Data.GetChanges()
        If changes Is Nothing Then Return
        Dim added As DataSet = _Data.GetChanges(DataRowState.Added)
        If _CurrentSite IsNot Nothing AndAlso _CurrentSite.GetOpenPeriod IsNot Nothing Then
            ' not SaveChanges(changes, SiteID, PeriodCode): its SaveRecurringCharge first deletes every
            ' recurring charge of the site, also the loaded ones that are unchanged
            _DB.SavePreviewData(changes, _CurrentSite.SiteID, _CurrentSite.GetOpenPeriod.PeriodCode)
        End If
        _DB.SaveChanges(changes)
        ' Rows the adapters left changed whose server copy no longer holds the values they were
        ' read with were changed or deleted by another user: they stay changed here, the first is reported.
        Dim conflicts As List(Of ElmeZo.ConcurrentUpdateException) = ConcurrentUpdates(changes)
        Dim kept As New List(Of DataRow)
        For Each cex As ElmeZo.ConcurrentUpdateException In conflicts
            kept.Add(LocalRow(cex.ConcurrentDataRow))
        Next
        For Each t As DataTable In changes.Tables
            For Each r As DataRow In _Data.Tables(t.TableName).Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted)
                If Not kept.Contains(r) Then r.AcceptChanges()
            Next
        Next
        _RefreshAfterSave = added IsNot Nothing
        If conflicts.Count > 0 Then Throw conflicts(0)
    End Sub

    Private Function ConcurrentUpdates(ByVal changes As DataSet) As List(Of ElmeZo.ConcurrentUpdateException)
        Dim found As New List(Of ElmeZo.ConcurrentUpdateException)
        For Each t As DataTable In changes.Tables
            For Each r As DataRow In t.Select("", "", DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted)
                Dim cex As ElmeZo.ConcurrentUpdateException
                Try
                    cex = _DB.GetConcurrentUpdateException(New ElmeZo.ConcurrentDataRow(r), t.TableName)
                Catch ex As Exception
                    Continue For ' not a table of the database
                End Try
                Dim onServer As Boolean = False, changed As Boolean = False
                For i As Integer = 0 To cex.ConcurrentDataRow.ConcurrentCellCount - 1
                    Dim c As ElmeZo.ConcurrentDataCell = cex.ConcurrentDataRow.GetConcurrentCell(i)
                    If c.DataOnServer IsNot Nothing Then
                        onServer = True
                        If Convert.ToString(c.DataOnServer) <> Convert.ToString(c.OriginalData) Then changed = True
                    End If
                Next
                If changed OrElse Not onServer Then found.Add(cex)
            Next
        Next
        Return found
    End Function

    ''' <summary>The local row of a conflict, found by its primary key.</summary>
    Private Function LocalRow(ByVal cdr As ElmeZo.ConcurrentDataRow) As DataRow
        For Each r As DataRow In _Data.Tables(cdr.TableName).Select("", "", DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted)
            Dim same As Boolean = True
            For i As Integer = 0 To cdr.ConcurrentCellCount - 1
                Dim c As ElmeZo.ConcurrentDataCell = cdr.GetConcurrentCell(i)
                If c.IsPrimaryKey AndAlso Not Object.Equals(r(c.DataColumnName, DataRowVersion.Original), c.OriginalData) Then same = False
            Next
            If same Then Return r
        Next
        Return Nothing
    End Function

    ''' <summary>The row takes the server's values as read, unchanged; a row gone from the server goes here too.</summary>
    Private Sub TakeServerValues(ByVal r As DataRow, ByVal cdr As ElmeZo.ConcurrentDataRow)
        r.RejectChanges()
        Dim onServer As Boolean = False
        For i As Integer = 0 To cdr.ConcurrentCellCount - 1
            Dim c As ElmeZo.ConcurrentDataCell = cdr.GetConcurrentCell(i)
            If c.DataOnServer IsNot Nothing Then
                onServer = True
                If Not c.IsPrimaryKey AndAlso Not r.Table.Columns(c.DataColumnName).ReadOnly Then r(c.DataColumnName) = c.DataOnServer
            End If
        Next
        If Not onServer Then r.Delete()
        r.AcceptChanges()
    End Sub

    Public Sub RejectChanges()
        _Data.RejectChanges()
    End Sub

    Public Sub UpdateLastLoginSiteID()
        If _CurrentSite IsNot Nothing Then WriteLoginSetting("LastLoginSiteID", _CurrentSite.SiteID)
    End Sub

    ''' <summary>Throws away the local change to the rows of TableName whose Column holds Value.</summary>
    Public Sub RemoveInvalidEntry(ByVal TableName As String, ByVal Column As String, ByVal Value As Object)
        RejectRows(TableName, Column & "=" & Q(Value))
    End Sub

    Private Sub RejectRows(ByVal TableName As String, ByVal Filter As String)
        For Each r As DataRow In Tbl(TableName).Select(Filter, "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            r.RejectChanges()
        Next
    End Sub

    Public Sub RemoveInvalidLease(ByVal SiteID As String, ByVal SuiteNo As String)
        RejectRows("tblLease", "SiteID=" & Q(SiteID) & " AND SuiteNo=" & Q(SuiteNo))
        RejectRows("tblActiveSuite", "SiteID=" & Q(SiteID) & " AND SuiteNo=" & Q(SuiteNo))
    End Sub

    Public Sub RemoveInvalidExtensionAllocation(ByVal LocationCode As String, ByVal ExtensionNo As String)
        RejectRows("tblExtensionAllocation", "LocationCode=" & Q(LocationCode) & " AND Extension=" & Q(ExtensionNo))
        RejectRows("tblActiveExtension", "LocationCode=" & Q(LocationCode) & " AND ExtensionNo=" & Q(ExtensionNo))
    End Sub

    Public Sub RemoveInvalidVLANAllocation(ByVal LocationCode As String, ByVal VLAN As String)
        RejectRows("tblVLANAllocation", "LocationCode=" & Q(LocationCode) & " AND VLAN=" & Q(VLAN))
        RejectRows("tblActiveVLAN", "LocationCode=" & Q(LocationCode) & " AND VLAN=" & Q(VLAN))
    End Sub

    Public Sub RemoveInvalidReceipt(ByVal ReceiptNo As Integer)
        RejectRows("tblReceiptAllocation", "ReceiptNo=" & ReceiptNo)
        RejectRows("tblReceipt", "ReceiptNo=" & ReceiptNo)
    End Sub

    Public Sub UndoChangeOnSuiteAllocation(ByVal RefNo As Object, ByVal SuiteNo As Object, ByVal SiteID As String, ByVal ClientID As Object)
        RejectRows("tblLease", "RefNo=" & Q(RefNo))
        RejectRows("tblActiveSuite", "SiteID=" & Q(SiteID) & " AND SuiteNo=" & Q(SuiteNo))
    End Sub

    ''' <summary>
    ''' Keeps the local values of the conflicting row (ElmeZo.ConcurrentUpdateException) over the
    ''' server's: they become its read values, so the next save writes this user's values.
    ''' </summary>
    Public Sub SaveConcurrentData(ByVal ex As Exception)
        Dim cdr As ElmeZo.ConcurrentDataRow = CType(ex, ElmeZo.ConcurrentUpdateException).ConcurrentDataRow
        Dim r As DataRow = LocalRow(cdr)
        If r Is Nothing Then Return
        Dim deleted As Boolean = r.RowState = DataRowState.Deleted
        TakeServerValues(r, cdr)
        If r.RowState = DataRowState.Detached Then Return
        If deleted Then
            r.Delete()
            Return
        End If
        For i As Integer = 0 To cdr.ConcurrentCellCount - 1
            Dim c As ElmeZo.ConcurrentDataCell = cdr.GetConcurrentCell(i)
            If Not c.IsPrimaryKey AndAlso Not r.Table.Columns(c.DataColumnName).ReadOnly AndAlso Not Object.Equals(r(c.DataColumnName), c.CurrentData) Then r(c.DataColumnName) = c.CurrentData
        Next
    End Sub

    ''' <summary>Keeps the server's data: the local change to the conflicting row is dropped.</summary>
    Public Sub UndoChangeOnConcurrentData(ByVal ex As Exception)
        Dim cdr As ElmeZo.ConcurrentDataRow = CType(ex, ElmeZo.ConcurrentUpdateException).ConcurrentDataRow
        Dim r As DataRow = LocalRow(cdr)
        If r IsNot Nothing Then TakeServerValues(r, cdr)
    End Sub

    Public Function GetBackUpFileDirectory() As String
        Dim dir As New DirectoryInfo(Environment.GetEnvironmentVariable("USERPROFILE") & OTIISDIRECTORY & "\BackUp")
        If Not dir.Exists Then dir.Create()
        Return dir.FullName
    End Function

    ''' <summary>Writes the unsaved changes, with their original values, to an XML file in the back-up folder.</summary>
    Public Sub GenerateBackUpFile()
        Dim changes As DataSet = _Data.GetChanges()
        If changes Is Nothing Then Return
        changes.WriteXml(Path.Combine(GetBackUpFileDirectory(), _Username & "-" & Now.ToString("yyyyMMddHHmmss") & ".xml"), XmlWriteMode.DiffGram)
    End Sub

    ''' <summary>Merges the changes of a back-up file into the loaded data, to be saved with SaveChanges.</summary>
    Public Sub LoadBackUpFile(ByVal FileName As String)
        Dim changes As DataSet = _Data.Clone()
        changes.EnforceConstraints = False
        changes.ReadXml(FileName, XmlReadMode.DiffGram)
        _Data.Merge(changes, False, MissingSchemaAction.Ignore)
    End Sub

    Public Sub UpdateDataVersion()
        OTIISDB.UpdateDataVersion(ConnectionString)
    End Sub

    Public Sub UpdateExchangeRate(ByVal PeriodCode As String)
        _DB.UpdateExchangeRate(PeriodCode)
    End Sub

#End Region

End Class
