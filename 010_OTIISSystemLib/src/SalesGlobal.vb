Imports System.Configuration
Imports System.Net.Mail

Partial Public Class GlobalClient

    Private Function LinkView(ByVal ds As DataSet) As DataView
        Return New DataView(CopyTypedRows(New GlobalClientLinkDataSet().view_GlobalClientLink, ds.Tables("view_GlobalClientLink")))
    End Function

    ''' <summary>The clients of all sites linked to this global client (view_GlobalClientLink).</summary>
    Public Function GetAllGlobalClientLink() As DataView
        Return LinkView(Sys.DB.GetAllGlobalClientLinks(GlobalID))
    End Function

    ''' <summary>
    ''' Links a client to this global client at once; returns the links. A global client not saved
    ''' yet keeps the link in the data, joined to it, so that File > Save writes the link under the
    ''' number the database gives the global client.
    ''' </summary>
    Public Function AddGlobalClientLink(ByVal Client As Client) As DataView
        If _Row.RowState <> DataRowState.Added Then Return LinkView(Sys.DB.UpdateGlobalClientLinks(GlobalID, Client.ClientID, Sys.Username))
        If Tbl("tblGlobalClientLink") Is Nothing Then
            Dim t As DataTable = Sys.Data.Tables.Add("tblGlobalClientLink")
            t.Columns.Add("ClientID", GetType(String)) : t.Columns.Add("DateCreated", GetType(Date)) : t.Columns.Add("Createdby", GetType(Byte()))
            Sys.Data.Relations.Add(_Row.Table.Columns("GlobalID"), t.Columns.Add("GlobalID", GetType(Integer)))
        End If
        Dim r As DataRow = NewRow("tblGlobalClientLink")
        r("ClientID") = Client.ClientID : r("GlobalID") = _Row("GlobalID") : r("DateCreated") = Now : r("Createdby") = Text.Encoding.ASCII.GetBytes(Sys.Username)
        AddRow(r)
        Return GetAllGlobalClientLink()
    End Function

    Public Function RemoveGlobalClientLink(ByVal Link As GlobalClientLink) As DataView
        Return LinkView(Sys.DB.RemoveGlobalClientLinks(GlobalID, Link.ClientID))
    End Function
End Class

''' <summary>A client linked to a global client (a row of view_GlobalClientLink).</summary>
Public Class GlobalClientLink
    Inherits OTIISObject

    Public Sub New(ByVal Row As GlobalClientLinkDataSet.view_GlobalClientLinkRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property ClientID() As String
        Get
            Return GetStr("ClientID")
        End Get
    End Property
End Class

''' <summary>Clients found across sites (view_ClientContactDetails), narrowed by site, client type and black-duck flag.</summary>
Public Class ClientGlobalListView
    Inherits OTIISDataView

    Private _Site As Site
    Private _ClientType As ClientType
    Private _ShowAll As Boolean = True

    Friend Sub New(ByVal Table As DataTable)
        MyBase.New(Table, "", "CompanyName")
    End Sub

    Public WriteOnly Property SelectedSite() As Site
        Set(ByVal Value As Site)
            _Site = Value
        End Set
    End Property

    Public WriteOnly Property SelectedClientType() As ClientType
        Set(ByVal Value As ClientType)
            _ClientType = Value
        End Set
    End Property

    ''' <summary>False lists only black-duck clients.</summary>
    Public WriteOnly Property ShowAll() As Boolean
        Set(ByVal Value As Boolean)
            _ShowAll = Value
        End Set
    End Property

    Public Sub RefreshRowFilter()
        Dim site As String = String.Empty, type As String = String.Empty, duck As String = String.Empty
        If _Site IsNot Nothing Then site = "SiteName=" & Q(_Site.SiteName)
        If _ClientType IsNot Nothing Then type = "ClientTypeName=" & Q(_ClientType.Description)
        If Not _ShowAll Then duck = "IsBlackDuck=True"
        RowFilter = AndFilter(site, type, duck)
    End Sub

    ''' <summary>The client of a row: from the loaded data when it is there, else over the row found.</summary>
    Public Function GetClient(ByVal Index As Integer) As Client
        Dim r As DataRow = FirstRow("tblClient", "ClientID=" & Q(RowAt(Index)("ClientID")))
        If r Is Nothing Then r = RowAt(Index)
        Return New Client(r)
    End Function
End Class

''' <summary>An item bought in an online virtual-office application (a row of view_VOProspectPurchaseItem).</summary>
Public Class OnlinePurchase
    Inherits OTIISObject

    Public Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
        If Not Row.Table.Columns.Contains("Price") Then
            Row.Table.Columns.Add("Price", GetType(Decimal))
            For Each r As DataRow In Row.Table.Rows
                r("Price") = r("ListPrice")
            Next
        End If
    End Sub

    Public ReadOnly Property AvailableItem() As AvailableItem
        Get
            Return Sys.CurrentSite.GetAvailableItem(GetStr("ItemID"))
        End Get
    End Property

    Public ReadOnly Property ListPrice() As Decimal
        Get
            Return [Get]("ListPrice")
        End Get
    End Property

    ''' <summary>The price to charge, the price paid online unless corrected.</summary>
    Public Property Price() As Decimal
        Get
            Return [Get]("Price")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("Price", Value)
        End Set
    End Property

    ''' <summary>The part of the list price that is the hot desk of a co-working package (billed with the hot-desk package).</summary>
    Public ReadOnly Property HottdeskPrice() As Decimal
        Get
            Return IIf(AvailableItem.ItemType = OTIISItemType.VirtualOfficeCoworking, ListPrice, 0D)
        End Get
    End Property

    ''' <summary>The same part of the price charged.</summary>
    Public ReadOnly Property HottdeskDiscoutnPrice() As Decimal
        Get
            Return IIf(AvailableItem.ItemType = OTIISItemType.VirtualOfficeCoworking, Price, 0D)
        End Get
    End Property
End Class

Partial Public Class OTIISSystem

    ''' <summary>Every global client (GlobalID as text for searching).</summary>
    Public Function GetAllGlobalClients() As DataView
        Dim t As New DataTable("tblGlobalClient")
        t.Columns.Add("GlobalID", GetType(String))
        t.Columns.Add("Description", GetType(String))
        t.Columns.Add("IsBlackDuck", GetType(Boolean))
        For Each r As DataRow In Rows("tblGlobalClient", "", "Description")
            t.Rows.Add(CStr(r("GlobalID")), r("Description"), r("IsBlackduck"))
        Next
        Return New DataView(t)
    End Function

    Public Function GetGlobalClients(ByVal GlobalID As String) As GlobalClient
        Dim r As DataRow = FirstRow("tblGlobalClient", "GlobalID=" & CInt(Val(GlobalID)))
        If r Is Nothing Then Return Nothing
        Return New GlobalClient(r)
    End Function

    Public Sub AddGlobalClient(ByVal Description As String, ByVal IsBlackDuck As Boolean)
        Dim r As DataRow = NewRow("tblGlobalClient")
        r("Description") = Description
        r("IsBlackduck") = IsBlackDuck
        r("Createdby") = _Username
        AddRow(r)
    End Sub

    ''' <summary>Clients of all sites matching a text.</summary>
    Public Function GetGlobalClientList(ByVal Criteria As String) As ClientGlobalListView
        Return New ClientGlobalListView(_DB.DoGlobalClientSearch(Criteria).Tables(0))
    End Function

    Public Function GetGlobalClientList(ByVal Criteria As String, ByVal SiteID As String) As ClientGlobalListView
        Return New ClientGlobalListView(_DB.DoGlobalClientSearch(Criteria, SiteID).Tables(0))
    End Function
End Class

Partial Public Class Site

    Public Function GetGlobalClientList(ByVal Criteria As String) As ClientGlobalListView
        Return Sys.GetGlobalClientList(Criteria, SiteID)
    End Function

    ''' <summary>Online virtual-office applications made for the site in the date range (view_NewVOProspectClient, with their orders).</summary>
    Public Function GetAllVOProspects(ByVal Criteria As String, ByVal DateFrom As Date, ByVal DateTo As Date) As DataView
        Dim ds As VOProsectClientDataSet = CType(Sys.DB.GetVOProspectDataSetBySiteID(SiteID, DateFrom, DateTo.AddDays(1)), VOProsectClientDataSet)
        Return New DataView(ds.view_NewVOProspectClient, LikeFilter(Criteria, "CompanyName", "AltCompanyName", "FirstName", "LastName", "AltFirstName", "AltLastName", "Email", "Username"), "DateCreated DESC", DataViewRowState.CurrentRows)
    End Function

    ''' <summary>Activates the account of an online application on the customer's behalf; False when it was already active.</summary>
    Public Function ActivateProspect(ByVal Application As VirtualApplication) As Boolean
        Return Sys.DB.ActivateVirtualOfficeProspectClient(CInt(Application.ProspectID)) > 0
    End Function

    ''' <summary>
    ''' E-mails the prospect the link that activates the online account (AppSetting ActivationUrl
    ''' followed by the account's key), from the site's address through the mail server of the
    ''' AppSetting SmtpServer.
    ''' </summary>
    Public Sub SendActivationEmail(ByVal ProspectID As Integer, ByVal LanguageID As Integer)
        Dim t As DataTable = SalesQuery("tblProspectClient", "SELECT Email, Username, AltFirstName, RowGuid FROM " & WebDB & "tblProspectClient WHERE ProspectID=@p0", ProspectID)
        Dim p As DataRow = t.Rows(0)
        Dim body As String = String.Format("Dear {0},{1}{1}Your account {2} at {3} is ready. Please activate it at:{1}{4}{5}{1}", _
            p("AltFirstName"), vbNewLine, p("Username"), SiteName, ConfigurationManager.AppSettings("ActivationUrl"), p("RowGuid"))
        Dim mail As New ValbeRel.TeltelinMailMessage(CStr(p("Email")), SiteName & " - Account activation", body, False)
        mail.LanguageCode = OTIISSystem.GetLanguageByID(LanguageID).LanguageCode
        Call New SmtpClient(ConfigurationManager.AppSettings("SmtpServer")).Send(mail.ToMail(Email))
    End Sub
End Class

Partial Public Class Contact

    ''' <summary>Gives the contact the online account the applicant made (tblClientCredential), saved with the data.</summary>
    Public Sub UpdateProspectPersonalCredential(ByVal Application As VirtualApplication)
        Dim r As DataRow = NewRow("tblClientCredential")
        r("ClientID") = _Row("ClientID")
        r("ContactNo") = _Row("ContactNo")
        r("Username") = Application.Row("Username")
        r("DateCreated") = OTIISSystem.ServerTime
        r("Createdby") = Sys.Username
        Stamp(r)
        AddRow(r)
    End Sub
End Class
