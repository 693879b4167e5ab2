Imports System.Configuration
Imports System.Net

''' <summary>
''' The phone system of the sites: the phones (directory numbers) of the extensions in the call
''' manager, with their Dial 1 and call-forward-all numbers, and the SMS gateway. Both are reached
''' over HTTP as DataSets in XML, at the AppSettings CallManagerService (GET phone/{extension}: table
''' Phone, no row when the number is not configured; POST stores it; DELETE removes it, answered 409
''' Conflict while the number is shared by another line) and SmsGatewayService (GET sms/{site}: table
''' SMS of the messages sent; POST sms/{site} sends the message of its one row).
''' </summary>
Friend Module PhoneSystem

    Private Function Url(ByVal Setting As String, ByVal Path As String) As String
        Return ConfigurationManager.AppSettings(Setting) & Path & "/"
    End Function

    Private Function PhoneUrl(ByVal ExtensionNo As String) As String
        Return Url("CallManagerService", "phone/" & Uri.EscapeDataString(ExtensionNo))
    End Function

    ''' <summary>The call manager's record of the number (DataSet CallManager, table Phone).</summary>
    Friend Function ReadPhone(ByVal ExtensionNo As String) As DataSet
        Dim ds As New DataSet("CallManager")
        ds.ReadXml(PhoneUrl(ExtensionNo), XmlReadMode.ReadSchema)
        Return ds
    End Function

    Friend Function PhoneRecord(ByVal Data As DataSet) As DataRow
        If Data.Tables("Phone").Rows.Count = 0 Then Return Nothing
        Return Data.Tables("Phone").Rows(0)
    End Function

    Friend Sub WritePhone(ByVal ExtensionNo As String, ByVal Data As DataSet)
        Call New WebClient().UploadString(PhoneUrl(ExtensionNo), "POST", Data.GetXml())
    End Sub

    ''' <summary>Sets a column of the number's record (made when the number has none).</summary>
    Friend Sub SetPhoneValue(ByVal ExtensionNo As String, ByVal Column As String, ByVal Value As String)
        Dim ds As DataSet = ReadPhone(ExtensionNo)
        Dim r As DataRow = PhoneRecord(ds)
        If r Is Nothing Then r = NewPhone(ds, ExtensionNo)
        r(Column) = Value
        WritePhone(ExtensionNo, ds)
    End Sub

    Friend Function NewPhone(ByVal Data As DataSet, ByVal ExtensionNo As String) As DataRow
        Dim r As DataRow = Data.Tables("Phone").NewRow()
        r("ExtensionNo") = ExtensionNo
        r("SiteID") = Sys.CurrentSite.SiteID
        Data.Tables("Phone").Rows.Add(r)
        Return r
    End Function

    Friend Function PhoneValue(ByVal ExtensionNo As String, ByVal Column As String) As String
        Dim r As DataRow = PhoneRecord(ReadPhone(ExtensionNo))
        If r Is Nothing OrElse r.IsNull(Column) Then Return String.Empty
        Return CStr(r(Column))
    End Function

    ''' <summary>Removes the number; a number still shared raises SASPExceptionLib.DirectoryNumberInUseException.</summary>
    Friend Sub DeletePhone(ByVal ExtensionNo As String)
        Try
            Call New WebClient().UploadString(PhoneUrl(ExtensionNo), "DELETE", String.Empty)
        Catch ex As WebException When TypeOf ex.Response Is HttpWebResponse AndAlso CType(ex.Response, HttpWebResponse).StatusCode = HttpStatusCode.Conflict
            Throw New SASPExceptionLib.DirectoryNumberInUseException(ExtensionNo)
        End Try
    End Sub

    Friend Function SmsUrl(ByVal SiteID As String) As String
        Return Url("SmsGatewayService", "sms/" & Uri.EscapeDataString(SiteID))
    End Function
End Module

''' <summary>The extensions of the site's location with their state (tblPhoneView), filtered by Filter.</summary>
Public Class PhoneView
    Inherits OTIISDataView

    Friend Sub New(ByVal LocationCode As String)
        MyBase.New(MakeTable(LocationCode), "", "ExtensionNo")
    End Sub

    Private Shared Function MakeTable(ByVal LocationCode As String) As DataTable
        Dim t As New DataTable("tblPhoneView")
        For Each c As String In New String() {"ExtensionPrefix", "ExtensionNo", "LocationCode", "StatusDesc"}
            t.Columns.Add(c, GetType(String))
        Next
        t.Columns.Add("IsInPool", GetType(Boolean))
        t.Columns.Add("IsInUse", GetType(Boolean))
        For Each r As DataRow In Rows("tblExtension", "LocationCode=" & Q(LocationCode), "ExtensionNo")
            Dim e As New Extension(r)
            Dim Status As String = If(Not e.Active, "Inactive", If(e.IsInUse, "In Use", If(e.IsReservedForProspect, "Reserved", If(e.IsUsedForCBS, "Team", "Available"))))
            t.Rows.Add(e.FulLPrefix, e.ExtensionNo, LocationCode, Status, e.IsInPool, e.IsInUse)
        Next
        t.AcceptChanges()
        Return t
    End Function

    ''' <summary>A row filter on the columns of the view.</summary>
    Public WriteOnly Property Filter() As String
        Set(ByVal Value As String)
            RowFilter = Value
        End Set
    End Property

    Public Function GetExtension(ByVal Index As Integer) As Extension
        If Index < 0 OrElse Index >= Count Then Return Nothing
        Return Extension.Find(CStr(RowAt(Index)("LocationCode")), CStr(RowAt(Index)("ExtensionNo")))
    End Function
End Class

Partial Public Class Site

    Public Function GetAllPhoneView() As PhoneView
        Return New PhoneView(Location.LocationCode)
    End Function

    ''' <summary>The extension's number is configured in the call manager.</summary>
    Public Function ValidatePhoneInCUCM(ByVal Extension As Extension) As Boolean
        Return IsVirtualPhoneRegistered(Extension.ExtensionNo)
    End Function

    Public Sub RemovePhone(ByVal Extension As Extension)
        DeletePhone(Extension.ExtensionNo)
    End Sub

    Public Function IsVirtualPhoneRegistered(ByVal ExtensionNo As String) As Boolean
        Return PhoneRecord(ReadPhone(ExtensionNo)) IsNot Nothing
    End Function

    ''' <summary>Configures the number in the call manager as a virtual phone of the site.</summary>
    Public Sub RegisterVirtualPhone(ByVal ExtensionNo As String)
        Dim ds As DataSet = ReadPhone(ExtensionNo)
        If PhoneRecord(ds) Is Nothing Then NewPhone(ds, ExtensionNo)("Description") = "Virtual phone " & ExtensionNo & " - " & SiteName
        WritePhone(ExtensionNo, ds)
    End Sub

    Public Function GetDial1(ByVal ExtensionNo As String) As String
        Return PhoneValue(ExtensionNo, "Dial1")
    End Function

    Public Sub UpdateDial1(ByVal ExtensionNo As String, ByVal Dial1 As String)
        SetPhoneValue(ExtensionNo, "Dial1", Dial1)
    End Sub

    Public Function GetCallForward(ByVal ExtensionNo As String) As String
        Return PhoneValue(ExtensionNo, "CallForwardAll")
    End Function

    ''' <summary>Forwards all calls of the number to Destination (empty: no forwarding).</summary>
    Public Sub SetCallForwardAll(ByVal ExtensionNo As String, ByVal Destination As String)
        SetPhoneValue(ExtensionNo, "CallForwardAll", Destination)
    End Sub

    ''' <summary>The messages the site sent through the SMS gateway.</summary>
    Public Function GetAllSMS() As DataView
        Dim ds As New DataSet("SmsGateway")
        ds.ReadXml(SmsUrl(SiteID), XmlReadMode.ReadSchema)
        Return New DataView(ds.Tables("SMS"), "", "DateSent DESC", DataViewRowState.CurrentRows)
    End Function

    Public Sub SendSMS(ByVal MobileNo As String, ByVal Message As String)
        Dim ds As New DataSet("SmsGateway")
        ds.ReadXml(SmsUrl(SiteID), XmlReadMode.ReadSchema)
        Dim t As DataTable = ds.Tables("SMS").Clone()
        t.Rows.Add(SiteID, MobileNo, Message, Sys.Username, OTIISServerTime)
        Dim one As New DataSet("SmsGateway")
        one.Tables.Add(t)
        Call New WebClient().UploadString(SmsUrl(SiteID), "POST", one.GetXml())
    End Sub
End Class
