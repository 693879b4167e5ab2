Imports System.Configuration
Imports System.Net

''' <summary>
''' The record of a virtual client's extension in WorkSmart, the call-answering service: the
''' organisation (name, scratch pad for the receptionists) and its contacts. It is read from and
''' written to the WorkSmart service at the AppSetting WorkSmartService as a DataSet in XML:
''' GET org/{extension} reads it (no Organisation row when none), POST writes it, DELETE removes it.
''' </summary>
Public Class WSOrganisation
    Private _ExtensionNo As String
    Private _Data As DataSet

    Private Shared Function Url(ByVal ExtensionNo As String) As String
        Return ConfigurationManager.AppSettings("WorkSmartService") & "org/" & Uri.EscapeDataString(ExtensionNo)
    End Function

    Friend Sub New(ByVal ExtensionNo As String)
        _ExtensionNo = ExtensionNo
        _Data = New DataSet("WorkSmart")
        _Data.ReadXml(Url(ExtensionNo), XmlReadMode.ReadSchema)
    End Sub

    Private ReadOnly Property Org() As DataRow
        Get
            Return _Data.Tables("Organisation").Rows(0)
        End Get
    End Property

    Public ReadOnly Property IsExitsInWS() As Boolean
        Get
            Return _Data.Tables("Organisation").Rows.Count > 0
        End Get
    End Property

    Public Property OrgName() As String
        Get
            Return If(IsExitsInWS, CStr(NullIf(Org("OrgName"))), String.Empty)
        End Get
        Set(ByVal Value As String)
            Org("OrgName") = Value
        End Set
    End Property

    Public Property ScratchPad() As String
        Get
            Return If(IsExitsInWS, CStr(NullIf(Org("ScratchPad"))), String.Empty)
        End Get
        Set(ByVal Value As String)
            Org("ScratchPad") = Value
        End Set
    End Property

    Public ReadOnly Property WSContactCount() As Integer
        Get
            Return _Data.Tables("Contact").Rows.Count
        End Get
    End Property

    Public Function GetWSContact(ByVal Index As Integer) As WSContact
        Return New WSContact(_Data.Tables("Contact").Rows(Index))
    End Function

    Public Function GetAllWSContacts() As ArrayList
        Dim l As New ArrayList
        For i As Integer = 0 To WSContactCount - 1
            l.Add(GetWSContact(i))
        Next
        Return l
    End Function

    ''' <summary>Writes the organisation and its contacts to WorkSmart.</summary>
    Public Sub CommitChanges()
        Call New WebClient().UploadString(Url(_ExtensionNo), "POST", _Data.GetXml())
        _Data.AcceptChanges()
    End Sub

    ''' <summary>A new organisation for the extension with one contact, written at once.</summary>
    Friend Shared Sub Register(ByVal ExtensionNo As String, ByVal OrgName As String, ByVal Note As String, ByVal Firstname As String, ByVal Surname As String, ByVal Mobile As String, ByVal Home As String, ByVal Status As String)
        Dim o As New WSOrganisation(ExtensionNo)
        o._Data.Tables("Organisation").Rows.Clear()
        o._Data.Tables("Contact").Rows.Clear()
        o._Data.Tables("Organisation").Rows.Add(ExtensionNo, OrgName, Note)
        o._Data.Tables("Contact").Rows.Add(ExtensionNo, Firstname, Surname, Home, Mobile, Status, True)
        o.CommitChanges()
    End Sub

    Friend Shared Sub Remove(ByVal ExtensionNo As String)
        Call New WebClient().UploadString(Url(ExtensionNo), "DELETE", String.Empty)
    End Sub
End Class

''' <summary>A contact of a WorkSmart organisation.</summary>
Public Class WSContact
    Private _Row As DataRow

    Friend Sub New(ByVal Row As DataRow)
        _Row = Row
    End Sub

    Private Function ColumnText(ByVal Column As String) As String
        Return CStr(IIf(_Row.IsNull(Column), String.Empty, _Row(Column)))
    End Function

    Public ReadOnly Property ExtNo() As String
        Get
            Return ColumnText("ExtNo")
        End Get
    End Property

    Public ReadOnly Property Firstname() As String
        Get
            Return ColumnText("Firstname")
        End Get
    End Property

    Public ReadOnly Property Surname() As String
        Get
            Return ColumnText("Surname")
        End Get
    End Property

    Public ReadOnly Property Name() As String
        Get
            Return (Firstname & " " & Surname).Trim
        End Get
    End Property

    Public ReadOnly Property IsChargableContact() As Boolean
        Get
            Return CBool(IIf(_Row.IsNull("IsChargableContact"), False, _Row("IsChargableContact")))
        End Get
    End Property

    Public Property Home() As String
        Get
            Return ColumnText("Home")
        End Get
        Set(ByVal Value As String)
            _Row("Home") = Value
        End Set
    End Property

    Public Property Mobile() As String
        Get
            Return ColumnText("Mobile")
        End Get
        Set(ByVal Value As String)
            _Row("Mobile") = Value
        End Set
    End Property

    Public Property Notes() As String
        Get
            Return ColumnText("Notes")
        End Get
        Set(ByVal Value As String)
            _Row("Notes") = Value
        End Set
    End Property
End Class

Partial Public Class Site

    ''' <summary>The WorkSmart record of an extension (IsExitsInWS False when WorkSmart has none).</summary>
    Public Function GetWorkSmartOrgData(ByVal ExtensionNo As String) As WSOrganisation
        Return New WSOrganisation(ExtensionNo)
    End Function

    Public Sub RemoveWorkSmartData(ByVal ExtensionNo As String)
        WSOrganisation.Remove(ExtensionNo)
    End Sub

    ''' <summary>Registers the extension of an online applicant in WorkSmart, under the applicant's company.</summary>
    Public Sub RegisterVirtualClientWithWorkSmart(ByVal ExtensionNo As String, ByVal Application As VirtualApplication, ByVal Note As String, ByVal Status As String)
        Dim r As DataRow = Application.Row
        WSOrganisation.Register(ExtensionNo, CStr(r("AltCompanyName")), Note, CStr(r("AltFirstName")), CStr(r("AltLastName")), CStr(NullIf(r("Mobile"))), CStr(NullIf(r("Phone"))), Status)
    End Sub

    ''' <summary>Registers the extension of a client's contact in WorkSmart, under the client's company.</summary>
    Public Sub RegisterVirtualClientWithWorkSmart(ByVal ExtensionNo As String, ByVal Contact As Contact, ByVal Note As String, ByVal Status As String)
        Dim c As DataRow = Contact.Row
        Dim company As DataRow = FirstRow("tblClient", "ClientID=" & Q(c("ClientID")))
        WSOrganisation.Register(ExtensionNo, CStr(company("CompanyName")), Note, CStr(NullIf(c("Firstname"))), CStr(NullIf(c("Lastname"))), CStr(NullIf(c("ContactMobile"))), CStr(NullIf(c("ContactPhone"))), Status)
    End Sub
End Class
