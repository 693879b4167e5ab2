''' <summary>Further members of the core classes that the client's screens call.</summary>
Partial Public Class Client

    Public Property TaxNumber() As String
        Get
            ' The tax number is not kept on the client row. It lives in tblClientTaxNumber, keyed
            ' by ClientID, in the TaxFileNumber column. The getter and the setter pass the same
            ' three names, so a change to one must be made to both.
            Return GetDetail("tblClientTaxNumber", "ClientID", "TaxFileNumber")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblClientTaxNumber", "ClientID", "TaxFileNumber", Value)
        End Set
    End Property

    ''' <summary>The client is written off as bad debt (a row of tblClientBadDebt).</summary>
    Public Property IsBadDebt() As Boolean
        Get
            ' A client counts as bad debt when any tblClientBadDebt row exists for it. None of
            ' that row's columns is read.
            Return DetailRow("tblClientBadDebt", "ClientID") IsNot Nothing
        End Get
        Set(ByVal Value As Boolean)
            ' The row is fetched with Value as the third argument. When Value is False and a row
            ' comes back, that row is deleted, so setting False removes the bad-debt mark.
            Dim r As DataRow = DetailRow("tblClientBadDebt", "ClientID", Value)
            If Not Value AndAlso r IsNot Nothing Then r.Delete()
        End Set
    End Property

    Public Property IsTaxExempted() As Boolean
        Get
            Return [Get]("TaxExempt")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("TaxExempt", Value)
        End Set
    End Property

    Public Property MaxCap() As Decimal
        Get
            ' The cap is kept in the client row's MaxChargeCap column. UsageCap below is a
            ' separate column and is never derived from this one.
            Return [Get]("MaxChargeCap")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("MaxChargeCap", Value)
        End Set
    End Property

    Public Property UsageCap() As Decimal
        Get
            Return [Get]("UsageCap")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("UsageCap", Value)
        End Set
    End Property

    Public ReadOnly Property IsWorkstationClient() As Boolean
        Get
            ' Enrolment is a detail row in tblClientWorkstationPackagesEnrollment, keyed by
            ' ClientID.
            Dim v As Object = GetDetail("tblClientWorkstationPackagesEnrollment", "ClientID", "WorkstationPackagesEnabled")
            ' A missing value counts as not enrolled. Otherwise the stored flag is converted with
            ' CBool.
            Return v IsNot Nothing AndAlso CBool(v)
        End Get
    End Property

    Public Sub AddWorkstationClient()
        ' This writes True through SetDetail, which IsWorkstationClient then reads back as
        ' enrolled.
        SetDetail("tblClientWorkstationPackagesEnrollment", "ClientID", "WorkstationPackagesEnabled", True)
    End Sub

    Public Function EqualTo(ByVal Other As Client) As Boolean
        ' Equality depends on ClientID alone. Nothing gives False, and two objects with the same
        ' ClientID are equal even if their other fields differ.
        Return Other IsNot Nothing AndAlso Other.ClientID = ClientID
    End Function

    Public ReadOnly Property CardNumberNoSpace() As String
        Get
            ' Only spaces are removed. For example, "1234 5678 9012" becomes "123456789012", while
            ' any dashes stay in place.
            Return CardNumber.Replace(" ", String.Empty)
        End Get
    End Property

    ''' <summary>The card holder's address (the client's address of the card type, made when missing).</summary>
    Public ReadOnly Property CreditCardAddress() As Address
        Get
            Return GetAddress(ADDRCREDITCARD, True)
        End Get
    End Property

    Public Sub AddSubClient(ByVal SubClientCode As String, ByVal SubClientName As String)
        ' The new tblSubClient row is tied to this client by ClientID. The code and name are
        ' stored as given.
        Dim r As DataRow = NewRow("tblSubClient")
        r("ClientID") = ClientID
        r("SubClientCode") = SubClientCode
        r("SubClientName") = SubClientName
        AddRow(r)
    End Sub

    Public Function GetAllContacts() As DataView
        ' The view filters tblContact with the client's Filter() and sorts by ContactNo.
        Return View("tblContact", Filter(), "ContactNo")
    End Function
End Class

Partial Public Class SubClient
    Public ReadOnly Property Client() As Client
        Get
            ' The owning client is looked up from the row's ClientID on every read. It is not
            ' cached.
            Return Client.Find([Get]("ClientID"))
        End Get
    End Property
End Class

Partial Public Class Contact

    ''' <summary>The contact's portal credential (tblClientCredential -> tblPersonalCredential).</summary>
    Public ReadOnly Property MyCredential() As PersonalCredential
        Get
            ' The link row in tblClientCredential is found by this contact's Key(). Without a link
            ' the contact has no credential.
            Dim link As DataRow = FirstRow("tblClientCredential", Key())
            If link Is Nothing Then Return Nothing
            ' The credential itself is found by the user name that the link holds.
            Return PersonalCredential.Find(CStr(link("Username")))
        End Get
    End Property

    Public ReadOnly Property HasHottdeskAccount() As Boolean
        Get
            ' A credential counts whether or not it is active. ActiveCredentialCount on Client is
            ' the member that checks Active.
            Return MyCredential IsNot Nothing
        End Get
    End Property

    ''' <summary>Links the portal user name to the client's contact (a new credential when the name is new).</summary>
    Public Shared Sub AssociateUserNameWithContact(ByVal ClientID As String, ByVal ContactNo As Integer, ByVal Username As String, ByVal Email As String)
        ' The credential named by Username is created first, so that it exists before the link row
        ' refers to it.
        PersonalCredential.Create(Username, True)
        ' There is at most one link per client and contact through this method. An existing link
        ' is reused and only its Username is replaced.
        Dim link As DataRow = FirstRow("tblClientCredential", "ClientID=" & Q(ClientID) & " AND ContactNo=" & ContactNo)
        If link Is Nothing Then
            ' The creation fields are filled only on a new link. An existing link keeps its
            ' original creator and date.
            link = NewRow("tblClientCredential")
            link("Createdby") = Sys.Username
            link("DateCreated") = OTIISSystem.ServerTime
            link("ClientID") = ClientID
            link("ContactNo") = ContactNo
        End If
        link("Username") = Username
        Stamp(link)
        ' A row from NewRow stays Detached until it is added. Testing RowState adds the new link
        ' once and leaves an existing row alone.
        If link.RowState = DataRowState.Detached Then AddRow(link)
        Dim c As DataRow = FirstRow("tblContact", "ClientID=" & Q(ClientID) & " AND ContactNo=" & ContactNo)
        ' The contact's e-mail is overwritten only when Email is non-empty. Nothing or an empty
        ' string keeps the stored address, and a missing contact row is skipped.
        If c IsNot Nothing AndAlso Email IsNot Nothing AndAlso Email.Length > 0 Then c("ContactEmail") = Email
    End Sub

    Public Sub CreatePersonalCredential(ByVal Username As String, ByVal Active As Boolean)
        ' The Shared method is called with this contact's own ClientID and ContactNo. Email is
        ' Nothing, so the contact's e-mail is untouched.
        AssociateUserNameWithContact(CStr(_Row("ClientID")), CInt(_Row("ContactNo")), Username, Nothing)
        ' MyCredential is read again after the link is written, so it finds the credential that
        ' was just linked before Active is set on it.
        MyCredential.Active = Active
    End Sub

    ''' <summary>Moves this contact's credential to the other contact.</summary>
    Public Sub TransferPersonalCredential(ByVal ToContact As Contact)
        ' A contact without a link has nothing to transfer, and the method returns without
        ' changing anything.
        Dim link As DataRow = FirstRow("tblClientCredential", Key())
        If link Is Nothing Then Return
        ' The user name is read from the link before that link is deleted. The target's own link,
        ' if it has one, is reused and has its Username overwritten.
        ToContact.AssociateUserNameWithContact(CStr(ToContact._Row("ClientID")), CInt(ToContact._Row("ContactNo")), CStr(link("Username")), Nothing)
        ' The source link is deleted only after the target is linked. The user name therefore ends
        ' up on one contact only.
        link.Delete()
    End Sub

    Public Sub SyncOfficePortal()
        ' Touch is called only when a credential exists. MyCredential is looked up twice here,
        ' once for the test and once for the call.
        If MyCredential IsNot Nothing Then MyCredential.Touch()
    End Sub

    ''' <summary>The contact's entry in the virtual contact list (tblVCLSContact), read on first use.</summary>
    Public ReadOnly Property MyVCLSContact() As VCLSContact
        Get
            ' The local tables are tried first. The database is asked only when no row for this
            ' contact is loaded.
            Dim r As DataRow = FirstRow("tblVCLSContact", Key())
            If r Is Nothing Then
                ' Only this client's and contact's entry is loaded, and then the lookup is
                ' repeated.
                Sys.LoadTables(Sys.DB.GetVCLSContact(CStr(_Row("ClientID")), CInt(_Row("ContactNo"))), True)
                r = FirstRow("tblVCLSContact", Key())
            End If
            ' If the database has no entry either, the result is Nothing. Every later read of this
            ' property asks the database again.
            If r Is Nothing Then Return Nothing
            ' Each read wraps the shared row in a new VCLSContact. Changes made through any
            ' wrapper land in the same row.
            Return New VCLSContact(r)
        End Get
    End Property
End Class

''' <summary>A contact's entry in the virtual contact list (tblVCLSContact).</summary>
Partial Public Class VCLSContact
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property Active() As Boolean
        Get
            Return [Get]("Active")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("Active", Value)
        End Set
    End Property

    Public Property Note() As String
        Get
            Return GetStr("Note")
        End Get
        Set(ByVal Value As String)
            [Set]("Note", Value)
        End Set
    End Property

    ''' <summary>The photo; a new one is saved at once (SaveVCLSContactPhoto) with its version raised; Nothing clears it.</summary>
    Public Property VCLSContactImage() As Image
        Get
            Dim b As Object = [Get]("ContactPhoto")
            If b Is Nothing Then Return Nothing
            ' The stored bytes are decoded into an Image. The ContactPhoto column must hold a byte
            ' array.
            Return Image.FromStream(New IO.MemoryStream(CType(b, Byte())))
        End Get
        Set(ByVal Value As Image)
            Dim ms As New IO.MemoryStream
            ' The photo is always stored as JPEG. A Nothing image leaves the stream empty.
            If Value IsNot Nothing Then Value.Save(ms, Imaging.ImageFormat.Jpeg)
            [Set]("ContactPhoto", If(Value Is Nothing, Nothing, ms.ToArray()))
            ' A missing version counts as 0, so the first photo gets version 1 and version 3
            ' becomes 4. The version is raised when the photo is cleared as well.
            [Set]("ContactPhotoVer", CInt(IIf([Get]("ContactPhotoVer") Is Nothing, 0, [Get]("ContactPhotoVer"))) + 1)
            ' The photo is also written to the database at once, with no separate save. For a
            ' Nothing image, ms.ToArray() is a zero-length array, while the row holds Nothing.
            Sys.DB.SaveVCLSContactPhoto(GetStr("ClientID"), CInt([Get]("ContactNo")), ms.ToArray())
        End Set
    End Property
End Class

Partial Public Class ISOCountry

    ''' <summary>
    ''' These two properties expose CountryCode and CountryName under ISO names. They add no logic
    ''' of their own.
    ''' </summary>
    Public ReadOnly Property ISOCountryCode() As String
        Get
            Return CountryCode
        End Get
    End Property

    Public ReadOnly Property ISOCountryName() As String
        Get
            Return CountryName
        End Get
    End Property

    Private Function StateRows() As DataRow()
        ' The states are the tblState rows of this country, sorted by StateName. Each call filters
        ' again; nothing is cached.
        Return Rows("tblState", "CountryCode=" & Q(CountryCode), "StateName")
    End Function

    Public Function GetStateList() As List(Of State)
        Return Wrap(StateRows(), Function(r) New State(r))
    End Function

    Public Function GetStateList(ByVal Index As Integer) As State
        ' The index follows the same StateName order as GetStateList. An index outside 0 to the
        ' count minus 1 throws IndexOutOfRangeException.
        Return New State(StateRows()(Index))
    End Function

    Public ReadOnly Property HasState() As Boolean
        Get
            Return StateRows().Length > 0
        End Get
    End Property
End Class

Partial Public Class Country

    Private Function PriceRows() As DataRow()
        ' The prices are the tblItemPrice rows of this country, ordered by ItemID. ItemPriceCount
        ' and GetItemPrice(Index) both rely on this order.
        Return Rows("tblItemPrice", "CountryCode=" & Q(CountryCode), "ItemID")
    End Function

    Public ReadOnly Property ItemPriceCount() As Integer
        Get
            Return PriceRows().Length
        End Get
    End Property

    Public Function GetItemPrice(ByVal Index As Integer) As ItemPrice
        Return New ItemPrice(PriceRows()(Index))
    End Function

    ''' <summary>The item's base price in the country, Nothing when it has none.</summary>
    Public Function GetItemPrice(ByVal ItemID As String) As ItemPrice
        ' The lookup matches both the country and the ItemID. If no price row exists, the result
        ' is Nothing.
        Dim r As DataRow = FirstRow("tblItemPrice", "CountryCode=" & Q(CountryCode) & " AND ItemID=" & Q(ItemID))
        If r Is Nothing Then Return Nothing
        Return New ItemPrice(r)
    End Function

    ''' <summary>The base price of the item in the country with its taxes (0 or Nothing: none) and charge unit.</summary>
    Public Sub AddItemPrice(ByVal ItemID As String, ByVal BasePrice As Decimal, ByVal ChargeUnit As Object)
        ' Every AddItemPrice overload ends in the six-argument AddItemPriceWithLoyaltyCredit. A
        ' tax left out is passed as Nothing, and the loyalty rate as 0.
        AddItemPriceWithLoyaltyCredit(ItemID, BasePrice, Nothing, Nothing, ChargeUnit, 0D)
    End Sub

    Public Sub AddItemPrice(ByVal ItemID As String, ByVal BasePrice As Decimal, ByVal TaxCode As Integer, ByVal ChargeUnit As Object)
        ' The Integer TaxCode is boxed into Object and is never Nothing, so any number passed
        ' here, 0 included, is stored as given.
        AddItemPriceWithLoyaltyCredit(ItemID, BasePrice, TaxCode, Nothing, ChargeUnit, 0D)
    End Sub

    Public Sub AddItemPrice(ByVal ItemID As String, ByVal BasePrice As Decimal, ByVal TaxCode As Integer, ByVal WithHoldingTaxCode As Integer, ByVal ChargeUnit As Object)
        AddItemPriceWithLoyaltyCredit(ItemID, BasePrice, TaxCode, WithHoldingTaxCode, ChargeUnit, 0D)
    End Sub

    Public Sub AddItemPriceWithLoyaltyCredit(ByVal ItemID As String, ByVal BasePrice As Decimal, ByVal ChargeUnit As Object, ByVal LoyaltyCreditRate As Decimal)
        AddItemPriceWithLoyaltyCredit(ItemID, BasePrice, Nothing, Nothing, ChargeUnit, LoyaltyCreditRate)
    End Sub

    Public Sub AddItemPriceWithLoyaltyCredit(ByVal ItemID As String, ByVal BasePrice As Decimal, ByVal TaxCode As Integer, ByVal ChargeUnit As Object, ByVal LoyaltyCreditRate As Decimal)
        AddItemPriceWithLoyaltyCredit(ItemID, BasePrice, TaxCode, Nothing, ChargeUnit, LoyaltyCreditRate)
    End Sub

    Public Sub AddItemPriceWithLoyaltyCredit(ByVal ItemID As String, ByVal BasePrice As Decimal, ByVal TaxCode As Object, ByVal WithHoldingTaxCode As Object, ByVal ChargeUnit As Object, ByVal LoyaltyCreditRate As Decimal)
        Dim r As DataRow = NewRow("tblItemPrice")
        r("ItemID") = ItemID
        r("CountryCode") = CountryCode
        r("BasePrice") = BasePrice
        ' A tax code that is Nothing is stored as DBNull. Any other value is stored unchanged.
        r("TaxCode") = IIf(TaxCode Is Nothing, DBNull.Value, TaxCode)
        r("WithHoldingTax") = IIf(WithHoldingTaxCode Is Nothing, DBNull.Value, WithHoldingTaxCode)
        ' The charge unit is accepted in three forms. Nothing becomes DBNull, and a ChargeUnit
        ' object gives its UnitCode. Anything else goes through CInt, so 2 or "2" stores 2, while
        ' a non-numeric string throws InvalidCastException.
        r("ChargeUnit") = If(ChargeUnit Is Nothing, DBNull.Value, If(TypeOf ChargeUnit Is ChargeUnit, CType(ChargeUnit, ChargeUnit).UnitCode, CInt(ChargeUnit)))
        r("LoyaltyCreditRate") = LoyaltyCreditRate
        ' Each call adds a new row. Nothing in this method looks for an existing price of the same
        ' item and country.
        AddRow(r)
    End Sub

    Public Sub AddTaskTimerOffSet(ByVal Item As ItemMaster, ByVal Group As TaskTimerGroup, ByVal OffSet As Decimal)
        EnsureRelations() ' the number of a new group, given at Save, reaches its offsets
        ' There is one offset per item, group and country. An existing row is updated, and only a
        ' missing one is created.
        Dim r As DataRow = FirstRow("tblTaskTimerOffSet", "ItemID=" & Q(Item.ItemID) & " AND GroupID=" & Group.GroupID & " AND CountryCode=" & Q(CountryCode))
        If r Is Nothing Then
            r = NewRow("tblTaskTimerOffSet")
            r("ItemID") = Item.ItemID
            r("ItemCode") = Item.ItemCode
            r("GroupID") = Group.GroupID
            r("GroupName") = Group.Title
            r("CountryCode") = CountryCode
            r("OffSet") = OffSet
            AddRow(r)
        End If
        ' This line runs on both paths; for an existing row it is the only update. The ItemCode
        ' and GroupName of an existing row keep their old values.
        r("OffSet") = OffSet
    End Sub

    Public Function GetAllTaskTimerOffSet() As DataView
        ' Sorting is by ItemCode and then GroupID. GenerateTaskTimerItemFile writes its rows in
        ' this order.
        Return View("tblTaskTimerOffSet", "CountryCode=" & Q(CountryCode), "ItemCode, GroupID")
    End Function

    Public Function GetAllTaskTimerOffSet(ByVal ItemID As String) As DataView
        Return View("tblTaskTimerOffSet", "CountryCode=" & Q(CountryCode) & " AND ItemID=" & Q(ItemID), "GroupID")
    End Function

    ''' <summary>The address of the virtual contact list site of the country (AppSetting VCLSSiteURL).</summary>
    Public ReadOnly Property VCLSSiteURL() As String
        Get
            ' The country code is appended straight to the setting, with no separator: a setting
            ' "X" and the code "AU" give "XAU". A missing setting is Nothing, which & treats as
            ' empty, leaving only the code.
            Return Configuration.ConfigurationManager.AppSettings("VCLSSiteURL") & CountryCode
        End Get
    End Property
End Class

Partial Public Class Location

    ''' <summary>The site that the location's virtual-office clients are kept at (tblVirtualPrimarySite, read on first use).</summary>
    Public Property PrimaryVirtualSite() As Site
        Get
            ' A missing row, or a row whose SiteID is null, means the location has no primary
            ' site.
            Dim r As DataRow = PrimarySiteRow()
            If r Is Nothing OrElse r.IsNull("SiteID") Then Return Nothing
            Return OTIISSystem.GetSite(CStr(r("SiteID")))
        End Get
        Set(ByVal Value As Site)
            Dim r As DataRow = PrimarySiteRow()
            ' Setting Nothing deletes the location's row rather than storing a null SiteID.
            If Value Is Nothing Then
                If r IsNot Nothing Then r.Delete()
                Return
            End If
            ' A row is created only when none exists, and then the SiteID is written to the new or
            ' existing row.
            If r Is Nothing Then
                r = NewRow("tblVirtualPrimarySite")
                r("LocationCode") = LocationCode
                AddRow(r)
            End If
            r("SiteID") = Value.SiteID
        End Set
    End Property

    Private Function PrimarySiteRow() As DataRow
        ' The database is asked whenever the table is absent or holds no row for this location. A
        ' location without a primary site is therefore re-read on every call.
        If Tbl("tblVirtualPrimarySite") Is Nothing OrElse FirstRow("tblVirtualPrimarySite", "LocationCode=" & Q(LocationCode)) Is Nothing Then
            Sys.LoadTables(Sys.DB.GetPrimaryVirtualSite(LocationCode), True)
        End If
        Return FirstRow("tblVirtualPrimarySite", "LocationCode=" & Q(LocationCode))
    End Function
End Class

Partial Public Class AvailableItem

    Public ReadOnly Property InvoiceGroupCode() As String
        Get
            ' An item whose activity group has no invoice group gets an empty code rather than
            ' Nothing.
            Dim g As InvoiceGroup = ActivityGroup.InvoiceGroup
            If g Is Nothing Then Return String.Empty
            Return g.InvoiceCode
        End Get
    End Property
End Class

Partial Public Class Task
    ''' <summary>Seconds the timer has run.</summary>
    Public ReadOnly Property Duration() As Integer
        Get
            Return [Get]("Duration")
        End Get
    End Property
End Class

Partial Public Class ObretroTeam

    Public ReadOnly Property FullName() As String
        Get
            ' Trim drops the joining space when one part is empty: "Ann" with an empty last name
            ' gives "Ann", and two empty parts give "".
            Return (Firstname & " " & Lastname).Trim
        End Get
    End Property

    Public Property TaskTimerGroup() As TaskTimerGroup
        Get
            ' A null GroupID means no group is assigned. Otherwise the group is looked up by its
            ' ID on every read.
            If _Row.IsNull("GroupID") Then Return Nothing
            Return OTIISSystem.GetTaskTimerGroupByID(CInt(_Row("GroupID")))
        End Get
        Set(ByVal Value As TaskTimerGroup)
            ' Nothing is written to clear the group. Any other group stores its GroupID.
            If Value Is Nothing Then [Set]("GroupID", Nothing) Else [Set]("GroupID", Value.GroupID)
        End Set
    End Property

    ''' <summary>The resource that offers the member as a secretary, Nothing when not offered.</summary>
    Public ReadOnly Property SecretaryService() As Resource
        Get
            ' The resource must match both the member's SiteID and Username. Without such a row
            ' the member is not offered as a secretary.
            Dim r As DataRow = FirstRow("tblResource", "SiteID=" & Q([Get]("SiteID")) & " AND Username=" & Q(Username))
            If r Is Nothing Then Return Nothing
            Return New Resource(r)
        End Get
    End Property

    ''' <summary>The member's message on the site's pages (tblObretroTeamMessage, read once).</summary>
    Private Function MessageRow(ByVal Create As Boolean) As DataRow
        Dim r As DataRow = FirstRow("tblObretroTeamMessage", "Username=" & Q(Username))
        ' The site's messages are fetched only while the local table is empty. Once any message is
        ' loaded, a member without a row does not trigger another read.
        If r Is Nothing AndAlso Tbl("tblObretroTeamMessage").Rows.Count = 0 Then
            MergeRows(Sys.DB.GetAllObretroTeamMessage(GetStr("SiteID")))
            r = FirstRow("tblObretroTeamMessage", "Username=" & Q(Username))
        End If
        ' Only the setters pass Create as True. Reading a message never adds a row, and a new row
        ' carries only the Username until a message is set.
        If r Is Nothing AndAlso Create Then
            r = NewRow("tblObretroTeamMessage")
            r("Username") = Username
            AddRow(r)
        End If
        Return r
    End Function

    Public Property PersonalMessage() As String
        Get
            Dim r As DataRow = MessageRow(False)
            ' A missing row and a null message both read as an empty string.
            If r Is Nothing OrElse r.IsNull("Message") Then Return String.Empty
            Return CStr(r("Message"))
        End Get
        Set(ByVal Value As String)
            MessageRow(True)("Message") = Value
        End Set
    End Property

    Public Property AltPersonalMessage() As String
        Get
            Dim r As DataRow = MessageRow(False)
            If r Is Nothing OrElse r.IsNull("AltMessage") Then Return String.Empty
            Return CStr(r("AltMessage"))
        End Get
        Set(ByVal Value As String)
            MessageRow(True)("AltMessage") = Value
        End Set
    End Property

    ''' <summary>The member's photo, read from and saved to the database at once.</summary>
    Public Property MyPhoto() As Image
        Get
            ' Every read goes to the database; the photo is not kept in the loaded tables.
            Dim t As DataTable = Sys.DB.GetObretroTeamPhoto(Username).Tables(0)
            ' A missing photo row and a null TeamPhoto both give Nothing.
            If t.Rows.Count = 0 OrElse t.Rows(0).IsNull("TeamPhoto") Then Return Nothing
            Return Image.FromStream(New IO.MemoryStream(CType(t.Rows(0)("TeamPhoto"), Byte())))
        End Get
        Set(ByVal Value As Image)
            Dim Bytes As Byte() = Nothing
            If Value IsNot Nothing Then
                Dim s As New IO.MemoryStream
                ' Team photos are stored as PNG, unlike the JPEG used for VCLS contact photos. A
                ' Nothing image sends Nothing as the bytes.
                Value.Save(s, Imaging.ImageFormat.Png)
                Bytes = s.ToArray()
            End If
            Sys.DB.SaveObretroTeamPhoto(Username, Bytes)
        End Set
    End Property
End Class

Partial Public Class StandardCode

    Public ReadOnly Property Code() As String
        Get
            Return GetStr("StandardCode")
        End Get
    End Property

    Public ReadOnly Property StandardDescriptionCount() As Integer
        Get
            ' Each call counts the loaded tblStandardDescription rows of this code again.
            Return Rows("tblStandardDescription", "StandardCode=" & Q(Code)).Length
        End Get
    End Property

    Public Sub AddStandardDescription(ByVal Language As Language, ByVal Country As Country, ByVal Description As String, ByVal RecommendedUnits As Integer)
        ' The descriptions are loaded before NextID computes DescriptionNo from the loaded
        ' tblStandardDescription rows.
        Sys.LoadStandardDescriptions()
        Dim r As DataRow = NewRow("tblStandardDescription")
        r("StandardCode") = Code
        ' DescriptionNo is numbered within this StandardCode only, not across all codes.
        r("DescriptionNo") = NextID("tblStandardDescription", "DescriptionNo", "StandardCode=" & Q(Code))
        r("LanguageID") = Language.LanguageID
        r("CountryCode") = Country.CountryCode
        r("StandardDesc") = Description
        r("RecommendedUnit") = RecommendedUnits
        AddRow(r)
    End Sub
End Class

Partial Public Class StandardDescription

    Public Property Description() As String
        Get
            Return GetStr("StandardDesc")
        End Get
        Set(ByVal Value As String)
            [Set]("StandardDesc", Value)
        End Set
    End Property

    Public Property RecommendedUnits() As Integer
        Get
            Return [Get]("RecommendedUnit")
        End Get
        Set(ByVal Value As Integer)
            [Set]("RecommendedUnit", Value)
        End Set
    End Property
End Class

Partial Public Class SiteContent

    Public ReadOnly Property LangaugeCode() As Integer
        Get
            Return [Get]("LanguageCode")
        End Get
    End Property

    Public ReadOnly Property SiteFullDescription() As String
        Get
            ' A SiteID that GetSite cannot find is shown as it is. A known site shows as ID, " - "
            ' and name, for example "S01 - Central".
            Dim s As Site = OTIISSystem.GetSite(GetStr("SiteID"))
            If s Is Nothing Then Return GetStr("SiteID")
            Return s.SiteID & " - " & s.SiteName
        End Get
    End Property
End Class

Partial Public Class TaskTimerOffSet

    Public ReadOnly Property Country() As Country
        Get
            Return OTIISSystem.GetCountryByCode(GetStr("CountryCode"))
        End Get
    End Property

    Public ReadOnly Property TaskTimerGroup() As TaskTimerGroup
        Get
            ' Unlike ObretroTeam.TaskTimerGroup, there is no null check here. The row's GroupID
            ' must hold a value, because CInt of DBNull throws InvalidCastException.
            Return OTIISSystem.GetTaskTimerGroupByID(CInt(_Row("GroupID")))
        End Get
    End Property
End Class

Partial Public Class ServiceItemSplitRate
    Public ReadOnly Property SplitRate() As Decimal
        Get
            Return [Get]("ServiceSplitRate")
        End Get
    End Property
End Class

Partial Public Class Site

#Region "Service split rate"

    ''' <summary>The share of the site's rent that its service item takes (tblServiceItemSplitRate), Nothing when not split.</summary>
    Public Function GetServiceItemSplitRate() As ServiceItemSplitRate
        ' A site has at most one row in tblServiceItemSplitRate, because AddServiceItemSplitRate
        ' reuses it. That row is looked up afresh on each call.
        Dim r As DataRow = FirstRow("tblServiceItemSplitRate", SiteFilter())
        If r Is Nothing Then Return Nothing
        Return New ServiceItemSplitRate(r)
    End Function

    Public ReadOnly Property MyServiceSplitRate() As ServiceItemSplitRate
        Get
            ' Both MyServiceSplitRate and UseServiceSplitRate repeat the lookup in
            ' GetServiceItemSplitRate; neither keeps a result.
            Return GetServiceItemSplitRate()
        End Get
    End Property

    Public ReadOnly Property UseServiceSplitRate() As Boolean
        Get
            Return GetServiceItemSplitRate() IsNot Nothing
        End Get
    End Property

    Public ReadOnly Property ServiceAllocRate() As Decimal
        Get
            Dim s As ServiceItemSplitRate = GetServiceItemSplitRate()
            ' A site whose rent is not split allocates 0.
            If s Is Nothing Then Return 0D
            Return s.SplitRate
        End Get
    End Property

    Public ReadOnly Property ServiceSplitItemCode() As String
        Get
            Dim s As DataRow = FirstRow("tblServiceItemSplitRate", SiteFilter())
            If s Is Nothing Then Return String.Empty
            ' A missing split row gives an empty string. So does an ItemID that ItemMaster.Find
            ' cannot resolve.
            Dim m As ItemMaster = ItemMaster.Find(s("ItemID"))
            If m Is Nothing Then Return String.Empty
            Return m.ItemCode
        End Get
    End Property

    Public Sub AddServiceItemSplitRate(ByVal ItemID As String, ByVal SplitRate As Decimal)
        ' The site's one split row is reused if it exists. Otherwise it is created with the
        ' SiteID, and then ItemID and rate are overwritten.
        Dim r As DataRow = FirstRow("tblServiceItemSplitRate", SiteFilter())
        If r Is Nothing Then
            r = NewRow("tblServiceItemSplitRate")
            r("SiteID") = SiteID
        End If
        r("ItemID") = ItemID
        r("ServiceSplitRate") = SplitRate
        ' Only a new, still Detached row is added. An existing row is just changed in place.
        If r.RowState = DataRowState.Detached Then AddRow(r)
    End Sub

    Public Sub RemoveServiceItemSplitRate()
        Dim r As DataRow = FirstRow("tblServiceItemSplitRate", SiteFilter())
        If r IsNot Nothing Then r.Delete()
    End Sub

#End Region

#Region "E-mail lists, set-up fees, copies and exports"

    ''' <summary>The addresses that get the site's mail of the application (tblSiteEmail).</summary>
    Public Function GetAllEmailList(ByVal ApplicationID As Integer) As DataView
        ' The list is read from the database when none of the site's is loaded.
        If Rows("tblSiteEmail", SiteFilter()).Length = 0 Then MergeRows(Sys.DB.GetSiteEmailList(SiteID))
        ' The load check covers the whole site, whatever the application. The view then narrows to
        ' ApplicationID and sorts by Email.
        Return View("tblSiteEmail", SiteFilter() & " AND ApplicationID=" & ApplicationID, "Email")
    End Function

    Public Sub AddEmail(ByVal ApplicationID As Integer, ByVal Email As String)
        ' Each call adds a row. This method does not check whether the address is already listed.
        Dim r As DataRow = NewRow("tblSiteEmail")
        r("SiteID") = SiteID
        r("ApplicationID") = ApplicationID
        r("Email") = Email
        AddRow(r)
    End Sub

    ''' <summary>Sets the price of the site's set-up fee item of the type: the site's offset on the base price.</summary>
    Public Sub SetSetUpFee(ByVal SetUpFeeType As OTIISSetUpFeeType, ByVal Price As Decimal)
        Dim item As AvailableItem = GetSetUpFeeItem(SetUpFeeType)
        If item Is Nothing Then Return
        Dim basePrice As Decimal = item.ItemPrice.BasePrice
        ' The price is stored as a multiple of the base price: a base of 200 and a Price of 250
        ' set the offset to 1.25. A base of 0 leaves the offset unchanged, and a site without the
        ' item does nothing.
        If basePrice <> 0D Then item.OffSet = Price / basePrice
    End Sub

    ''' <summary>Puts every item of this site on the other site with the same offset.</summary>
    Public Sub CopyAvailableItem(ByVal ToSiteID As String)
        ' ToSiteID must name a known site. If it does not, target is Nothing and the first item
        ' throws NullReferenceException.
        Dim target As Site = OTIISSystem.GetSite(ToSiteID)
        For i As Integer = 0 To AvailableItemCount - 1
            Dim a As AvailableItem = GetAvailableItem(i)
            target.SetUpAvailableItem(a.ItemMaster, a.OffSet)
        Next
    End Sub

    ''' <summary>The clients on travel to or from the site (only those travelling when TravelOnly).</summary>
    Public Function GetAllClientOnTravel(ByVal TravelOnly As Boolean) As ClientOnTravelView
        ' Only TravelOnly narrows the view to this site. Otherwise the empty filter shows every
        ' loaded row of tblClientOnTravel.
        If TravelOnly Then Return New ClientOnTravelView(SiteFilter())
        Return New ClientOnTravelView("")
    End Function

    ''' <summary>Reads the addresses of the site's clients (GetAllAddressMasterData).</summary>
    Public Sub LoadAddressMaster()
        Sys.LoadTables(Sys.DB.GetAllAddressMasterData(SiteID), True)
    End Sub

    Private Shared Sub WriteFile(ByVal FileName As String, ByVal Table As DataView, ByVal Columns As String(), ByVal IncludeHeader As Boolean, ByVal Separator As String)
        ' The file is overwritten, not appended. It is written as UTF-8, where Encoding.UTF8 puts
        ' a byte order mark at the start.
        Using w As New IO.StreamWriter(FileName, False, Text.Encoding.UTF8)
            If IncludeHeader Then w.WriteLine(String.Join(Separator, Columns))
            For Each r As DataRowView In Table
                ' Values appear as Convert.ToString gives them, with DBNull as an empty string.
                ' They are not quoted, so a value containing the separator adds a column.
                w.WriteLine(String.Join(Separator, Array.ConvertAll(Columns, Function(c) Convert.ToString(r(c)))))
            Next
        End Using
    End Sub

    ''' <summary>Writes the site's items with their prices to the file.</summary>
    Public Sub GenerateItemPriceListFile(ByVal FileName As String, ByVal IncludeHeader As Boolean, ByVal Separator As String)
        Dim t As New DataTable
        ' The columns are untyped, so every value goes into the file in its default string form.
        For Each c As String In New String() {"ItemCode", "ItemName", "ActivityCode", "Price", "TaskTimerPrice"}
            t.Columns.Add(c)
        Next
        For i As Integer = 0 To AvailableItemCount - 1
            Dim a As AvailableItem = GetAvailableItem(i)
            ' Each line takes the price from CurrentPrice() and the timer price from
            ' TaskTimerPrice, so the file shows the prices at the moment of export.
            t.Rows.Add(a.ItemCode, a.ItemName, a.ActivityCode, a.CurrentPrice(), a.TaskTimerPrice)
        Next
        WriteFile(FileName, t.DefaultView, New String() {"ItemCode", "ItemName", "ActivityCode", "Price", "TaskTimerPrice"}, IncludeHeader, Separator)
    End Sub

    ''' <summary>Writes the task-timer offsets of the country with the price per group to the file.</summary>
    Public Sub GenerateTaskTimerItemFile(ByVal Country As Country, ByVal FileName As String, ByVal IncludeHeader As Boolean, ByVal Separator As String)
        ' The file holds only ItemCode, GroupName and OffSet, in the ItemCode and then GroupID
        ' order of GetAllTaskTimerOffSet.
        WriteFile(FileName, Country.GetAllTaskTimerOffSet(), New String() {"ItemCode", "GroupName", "OffSet"}, IncludeHeader, Separator)
    End Sub

    ''' <summary>Writes the addresses of the site's clients to the file.</summary>
    Public Sub GenerateAddressMasterFile(ByVal FileName As String, ByVal Separator As String)
        ' The site's addresses are loaded first. The view's empty filter then takes every loaded
        ' tblAddress row, and the header is always written.
        LoadAddressMaster()
        WriteFile(FileName, View("tblAddress", "", "ClientID"), New String() {"ClientID", "ContactName", "AddressLine1", "AddressLine2", "AddressLine3", "PostCode", "Email", "Fax"}, True, Separator)
    End Sub

#End Region

#Region "Task records"

    Public Function GetAllTaskRecords() As DataView
        ' Newest first.
        Return View("tblTaskRecord", SiteFilter(), "DateCreated DESC")
    End Function

    ''' <summary>The tasks of the day.</summary>
    Public Function GetAllTaskRecords(ByVal Day As Date) As DataView
        ' The range runs from midnight of Day up to, but not including, the next midnight, so the
        ' time part of Day is ignored.
        Return View("tblTaskRecord", SiteFilter() & " AND DateCreated>=" & Q(Day.Date) & " AND DateCreated<" & Q(Day.Date.AddDays(1)), "DateCreated")
    End Function

    ''' <summary>Tasks filtered by status (0 all, 1 posted, 2 not posted), client, item, user and dates.</summary>
    Public Function GetAllTaskRecords(ByVal Status As Integer, ByVal Client As Client, ByVal Item As AvailableItem, ByVal Username As String, ByVal FromDate As Date, ByVal ToDate As Date) As DataView
        ' ToDate counts in full: the upper bound is midnight after ToDate, exclusive.
        Dim f As String = AndFilter(SiteFilter(), "DateCreated>=" & Q(FromDate.Date), "DateCreated<" & Q(ToDate.Date.AddDays(1)))
        ' Status 1 and 2 add a Closed condition. Any other value, 0 included, adds none.
        If Status = 1 Then f = AndFilter(f, "Closed=True")
        If Status = 2 Then f = AndFilter(f, "Closed=False")
        If Client IsNot Nothing Then f = AndFilter(f, "ClientID=" & Q(Client.ClientID))
        If Item IsNot Nothing Then f = AndFilter(f, "ItemID=" & Q(Item.ItemID))
        ' A user name that is blank or only spaces is ignored. Any other name is trimmed before
        ' matching.
        If Username IsNot Nothing AndAlso Username.Trim.Length > 0 Then f = AndFilter(f, "Username=" & Q(Username.Trim))
        Return View("tblTaskRecord", f, "DateCreated DESC")
    End Function

    Public Function GetTaskRecord(ByVal TaskRecordID As Integer) As TaskRecord
        Dim r As DataRow = FirstRow("tblTaskRecord", "TaskRecordID=" & TaskRecordID)
        If r Is Nothing Then Return Nothing
        Return New TaskRecord(r)
    End Function

#End Region

    ''' <summary>A new client at this site made from another (a virtual-office client made from a terminated office client).</summary>
    Public Function GetNewVirtualClient(ByVal ClientCode As String, ByVal FromClient As Client) As Client
        Dim c As Client = GetNewClientObject(ClientCode)
        ' Only these columns of the source row are copied. The source client's addresses,
        ' sub-clients and payment data are not copied, and the source client is left unchanged.
        For Each col As String In New String() {"CompanyName", "AltCompanyName", "RegisteredNumber", "Phone", "Fax", "ContacMobile", "Email", "WebAddress", "PostCode", "DefaultLanguage"}
            c._Row(col) = FromClient._Row(col)
        Next
        ' The new client's type is always forced to Virtual, whatever the source client's type
        ' was.
        c._Row("ClientType") = CInt(OTIISClientType.Virtual)
        ' The client is added before its contacts, and each contact is then made from the new
        ' client.
        AddClient(c)
        For i As Integer = 0 To FromClient.ContactCount - 1
            Dim k As Contact = c.GetNewContactObject()
            For Each col As String In New String() {"Title", "Firstname", "Lastname", "AltFirstname", "AltLastname", "ContactPhone", "ContactMobile", "ContactEmail", "PositionTitle", "PrimaryContact"}
                k._Row(col) = FromClient.GetContact(i)._Row(col)
            Next
            c.AddContact(k)
        Next
        Return c
    End Function

    ''' <summary>Removes the site when nothing refers to it (no clients, users or items).</summary>
    Public Sub Delete()
        ' The caller must make sure nothing refers to the site. This method only calls Delete on
        ' the site's row, which in ADO.NET marks a saved row Deleted and removes one that was only
        ' added.
        _Row.Delete()
    End Sub
End Class

Partial Public Class Company
    Public Property AddressLine1() As String
        Get
            Return GetStr("AddressLine1")
        End Get
        Set(ByVal Value As String)
            [Set]("AddressLine1", Value)
        End Set
    End Property

    Public Property AddressLine2() As String
        Get
            Return GetStr("AddressLine2")
        End Get
        Set(ByVal Value As String)
            [Set]("AddressLine2", Value)
        End Set
    End Property

    Public Property AddressLine3() As String
        Get
            Return GetStr("AddressLine3")
        End Get
        Set(ByVal Value As String)
            [Set]("AddressLine3", Value)
        End Set
    End Property

    Public Property AltAddressLine1() As String
        Get
            Return GetStr("AltAddressLine1")
        End Get
        Set(ByVal Value As String)
            [Set]("AltAddressLine1", Value)
        End Set
    End Property

    Public Property AltAddressLine2() As String
        Get
            Return GetStr("AltAddressLine2")
        End Get
        Set(ByVal Value As String)
            [Set]("AltAddressLine2", Value)
        End Set
    End Property

    Public Property AltAddressLine3() As String
        Get
            Return GetStr("AltAddressLine3")
        End Get
        Set(ByVal Value As String)
            [Set]("AltAddressLine3", Value)
        End Set
    End Property

    Public Property AltName() As String
        Get
            Return GetStr("AltName")
        End Get
        Set(ByVal Value As String)
            [Set]("AltName", Value)
        End Set
    End Property

    Public Property AltRegisteredName() As String
        Get
            Return GetStr("AltRegisteredName")
        End Get
        Set(ByVal Value As String)
            [Set]("AltRegisteredName", Value)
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

    Public Property Fax() As String
        Get
            Return GetStr("Fax")
        End Get
        Set(ByVal Value As String)
            [Set]("Fax", Value)
        End Set
    End Property

    Public Property Phone() As String
        Get
            Return GetStr("Phone")
        End Get
        Set(ByVal Value As String)
            [Set]("Phone", Value)
        End Set
    End Property

    Public Property PostCode() As String
        Get
            Return GetStr("PostCode")
        End Get
        Set(ByVal Value As String)
            [Set]("PostCode", Value)
        End Set
    End Property

    Public Property RegisteredName() As String
        Get
            Return GetStr("RegisteredName")
        End Get
        Set(ByVal Value As String)
            [Set]("RegisteredName", Value)
        End Set
    End Property

    Public Property RegisteredNumber() As String
        Get
            Return GetStr("RegisteredNumber")
        End Get
        Set(ByVal Value As String)
            [Set]("RegisteredNumber", Value)
        End Set
    End Property

    Public Property WebPage() As String
        Get
            Return GetStr("WebPage")
        End Get
        Set(ByVal Value As String)
            [Set]("WebPage", Value)
        End Set
    End Property

    Public Property BankAccountNo() As String
        Get
            ' The property names differ from the columns: BankAccountNo reads AccountNo, and
            ' BankAccoutName reads AccountName.
            Return GetStr("AccountNo")
        End Get
        Set(ByVal Value As String)
            [Set]("AccountNo", Value)
        End Set
    End Property

    Public Property BankAccoutName() As String
        Get
            Return GetStr("AccountName")
        End Get
        Set(ByVal Value As String)
            [Set]("AccountName", Value)
        End Set
    End Property
End Class

Partial Public Class Client

    ''' <summary>Contacts of the client whose portal credential is active.</summary>
    Public ReadOnly Property ActiveCredentialCount() As Integer
        Get
            ' Each contact's credential is looked up separately, so the cost grows with the number
            ' of contacts.
            Dim n As Integer = 0
            For i As Integer = 0 To ContactCount - 1
                Dim c As PersonalCredential = GetContact(i).MyCredential
                If c IsNot Nothing AndAlso c.Active Then n += 1
            Next
            Return n
        End Get
    End Property

    ''' <summary>The contact that gets the payment reminders (tblClientPaymentContact), else the primary contact.</summary>
    Public Function GetPaymentContact() As Contact
        ' A payment contact is used only when a tblClientPaymentContact row names one that still
        ' exists in tblContact. Otherwise the primary contact is returned.
        Dim link As DataRow = FirstRow("tblClientPaymentContact", Filter())
        If link IsNot Nothing Then
            Dim r As DataRow = FirstRow("tblContact", Filter() & " AND ContactNo=" & Q(link("ContactNo")))
            If r IsNot Nothing Then Return New Contact(r)
        End If
        Return GetPrimaryContact()
    End Function

    ''' <summary>Withholding tax applies to the client's charges: its site's country has it and the client has a withholding ID.</summary>
    Public ReadOnly Property ApplyWithHoldingTax() As Boolean
        Get
            ' Both conditions must hold. An empty WithHoldingID turns the tax off even when the
            ' site's country applies it.
            Return DefaultSite.ApplyWithHoldingTax AndAlso WithHoldingID.Length > 0
        End Get
    End Property

    ''' <summary>Removes the client with its contacts, sub-clients and addresses.</summary>
    Public Sub Delete()
        ' The child rows of these tables are deleted before the client row. Tables not in this
        ' list, such as tblClientCredential and tblClientBadDebt, are left as they are.
        For Each t As String In New String() {"tblContact", "tblSubClient", "tblAddress", "tblClientPaymentOption", "tblClientBankAccount", "tblClientCreditCard", "tblClientGuarantor", "tblClientOnTravel"}
            For Each r As DataRow In Rows(t, Filter())
                r.Delete()
            Next
        Next
        _Row.Delete()
    End Sub
End Class

''' <summary>The clients on travel (tblClientOnTravel).</summary>
Partial Public Class ClientOnTravelView
    Inherits OTIISDataView

    Friend Sub New(ByVal Filter As String)
        ' The view always covers tblClientOnTravel sorted by ClientID. Only the filter changes
        ' between callers.
        MyBase.New("tblClientOnTravel", Filter, "ClientID")
    End Sub

    Public Function GetClient(ByVal Index As Integer) As Client
        ' The client is found by the ClientID of the row at Index, in ClientID order.
        Return Client.Find(RowAt(Index)("ClientID"))
    End Function
End Class

Partial Public Class City
    Public ReadOnly Property TaxRegion() As TaxRegion
        Get
            ' A city whose TaxRegionCode matches no row has no tax region.
            Dim r As DataRow = FirstRow("tblTaxRegion", "TaxRegionCode=" & Q([Get]("TaxRegionCode")))
            If r Is Nothing Then Return Nothing
            Return New TaxRegion(r)
        End Get
    End Property
End Class

Partial Public Class ServiceTaxRate
    Public ReadOnly Property ServiceTax() As ServiceTax
        Get
            Dim r As DataRow = FirstRow("tblServiceTax", "TaxCode=" & Q([Get]("TaxCode")))
            If r Is Nothing Then Return Nothing
            Return New ServiceTax(r)
        End Get
    End Property
End Class

Partial Public Class ClientType
    ''' <summary>The code of the virtual-office client type, for GetClientType.</summary>
    Public Shared ReadOnly Property Virtual() As OTIISClientType
        Get
            Return OTIISClientType.Virtual
        End Get
    End Property
End Class

Partial Public Class OTIISSystem
    Public Function GetClientType(ByVal ID As OTIISClientType) As ClientType
        ' The enum is converted with CInt so that it compares with the integer ClientType column.
        Dim r As DataRow = FirstRow("tblClientType", "ClientType=" & CInt(ID))
        If r Is Nothing Then Return Nothing
        Return New ClientType(r)
    End Function
End Class

Partial Public Class ArchiveClientView

    ''' <summary>
    ''' Changing these fields has no effect until RefreshFilter is called. A ClientType of Nothing
    ''' means all types, and terminated clients alone are shown by default.
    ''' </summary>
    Public Criteria As String = String.Empty
    Public ClientType As ClientType
    Public ShowOnlyTerminated As Boolean = True

    Public Sub RefreshFilter()
        ' Each part is an empty string when its option is off. AndFilter joins the terminated,
        ' type and LikeFilter search parts over ClientCode and CompanyName.
        RowFilter = AndFilter(IIf(ShowOnlyTerminated, "Terminated=True", ""), If(ClientType Is Nothing, "", "ClientType=" & ClientType?.ID), LikeFilter(Criteria, "ClientCode", "CompanyName"))
    End Sub

    Public ReadOnly Property HasChanges() As Boolean
        Get
            Return Table.GetChanges() IsNot Nothing
        End Get
    End Property

    ''' <summary>Saves the archived/unarchived clients at once and updates the loaded ones.</summary>
    Public Sub UpdateChanges()
        ' Only the changed rows are saved. No changes means no database call.
        Dim changed As DataTable = Table.GetChanges()
        If changed Is Nothing Then Return
        Dim ds As DataSet = Sys.Data.Clone() ' the database layer saves a whole OTIIS DataSet
        ' The changes are renamed tblClient so that Merge puts them into the clone's tblClient.
        ' Because DataSet.Clone copies the schema only, the saved set holds just these rows.
        changed.TableName = "tblClient"
        ds.Tables("tblClient").Merge(changed, False, MissingSchemaAction.Ignore)
        Sys.DB.SaveChanges(ds)
        ' The clients already loaded get the new Terminated value and accept it. This keeps them
        ' from being reported as changed and saved a second time.
        For Each r As DataRow In changed.Rows
            Dim loaded As DataRow = FirstRow("tblClient", "ClientID=" & Q(r("ClientID")))
            If loaded IsNot Nothing Then
                loaded("Terminated") = r("Terminated")
                loaded.AcceptChanges()
            End If
        Next
        ' Accepting here makes HasChanges False. After a save, UndoChanges has nothing left to
        ' undo.
        Table.AcceptChanges()
    End Sub

    Public Sub UndoChanges()
        ' RejectChanges restores the values last accepted, dropping every archive or unarchive
        ' mark made since the last UpdateChanges.
        Table.RejectChanges()
    End Sub
End Class
