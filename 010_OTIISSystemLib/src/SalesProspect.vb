Imports OTIISDBLib.ExtensionFreeTrialDataSet

''' <summary>What the client set-up wizards take a prospect (opportunity or free trial) as.</summary>
Public Interface IProspect
    ReadOnly Property ProspectID() As Integer
End Interface

''' <summary>How the tenancy wizard was started: from a prospect's proposal, or to edit a tenancy.</summary>
Public Enum ProspectTenancyMode
    Proposal = 0
    Edit = 1
End Enum

''' <summary>
''' The card payment and online purchase of a prospect's sign-up (tblProspectPaymentDetails,
''' tblOnlinePurchase with its tblPurchaseLineItem and tblPurchaseDiscount), written by SaveOrder.
''' </summary>
Public MustInherit Class ProspectOrder
    ''' <summary>
    ''' Holds the columns of one tblProspectPaymentDetails row, keyed by column name. A key exists
    ''' only once its setter has run, so SaveOrder writes a payment row only after at least one
    ''' payment property was set.
    ''' </summary>
    Private _Payment As New Dictionary(Of String, Object)
    ''' <summary>
    ''' Holds the columns of the tblOnlinePurchase row, under the same rule. SaveOrder also writes a
    ''' purchase when items were added but no purchase property was set.
    ''' </summary>
    Private _Purchase As New Dictionary(Of String, Object)
    ''' <summary>
    ''' Each entry is {ItemID, Price}. Its position in the list becomes the line's LineID at save:
    ''' the first item gets 1, the second 2.
    ''' </summary>
    Private _Items As New List(Of Object())
    ''' <summary>
    ''' Each entry is {LineNo, DiscountRate}. It is written with the caller's LineNo as LineID,
    ''' unchanged and unchecked for duplicates.
    ''' </summary>
    Private _Discounts As New List(Of Object())

    ''' <summary>
    ''' Returns Nothing for a key that was never set, where indexing the dictionary would throw. The
    ''' typed getters turn that Nothing into their type's default, so an unset Amount reads 0 and an
    ''' unset PaymentDate reads Date.MinValue.
    ''' </summary>
    Private Shared Function Value(ByVal d As Dictionary(Of String, Object), ByVal Key As String) As Object
        If d.ContainsKey(Key) Then Return d(Key)
        Return Nothing
    End Function

    Public Property NameOnCard() As String
        Get
            ' The string getters return Nothing, not an empty string, while the column is unset.
            Return Value(_Payment, "CardHolder")
        End Get
        Set(ByVal Value As String)
            _Payment("CardHolder") = Value
        End Set
    End Property

    Public Property CardNumber() As String
        Get
            Return Value(_Payment, "CardNumber")
        End Get
        Set(ByVal Value As String)
            _Payment("CardNumber") = Value
        End Set
    End Property

    Public Property CardVerifyNo() As String
        Get
            Return Value(_Payment, "CardVerifyNo")
        End Get
        Set(ByVal Value As String)
            _Payment("CardVerifyNo") = Value
        End Set
    End Property

    Public Property ExpiryDate() As String
        Get
            Return Value(_Payment, "ExpiryDate")
        End Get
        Set(ByVal Value As String)
            _Payment("ExpiryDate") = Value
        End Set
    End Property

    Private _CreditCardType As CreditCardType
    Public Property CreditCardType() As CreditCardType
        Get
            Return _CreditCardType
        End Get
        Set(ByVal Value As CreditCardType)
            _CreditCardType = Value
            ' The dictionary keeps only the card type's ID, because it is written as columns.
            ' Casting the ID to Object keeps the Nothing branch of If as Nothing instead of the ID
            ' type's default. Setting Nothing still adds the key, so it counts toward
            ' _Payment.Count.
            _Payment("CardTypeID") = If(Value Is Nothing, Nothing, CType(Value.CardTypeID, Object))
        End Set
    End Property

    Public Property Amount() As Decimal
        Get
            ' Reading before any set gives 0, since Nothing converts to the Decimal default.
            Return Value(_Purchase, "Amount")
        End Get
        Set(ByVal Value As Decimal)
            _Purchase("Amount") = Value
        End Set
    End Property

    Public Property OrderNo() As Integer
        Get
            ' An unset OrderNo reads 0.
            Return Value(_Purchase, "OrderNo")
        End Get
        Set(ByVal Value As Integer)
            _Purchase("OrderNo") = Value
        End Set
    End Property

    Public Property PaymentDate() As Date
        Get
            Return Value(_Purchase, "PaymentDate")
        End Get
        Set(ByVal Value As Date)
            _Purchase("PaymentDate") = Value
        End Set
    End Property

    Public Property Deposit() As Decimal
        Get
            Return Value(_Purchase, "Deposit")
        End Get
        Set(ByVal Value As Decimal)
            _Purchase("Deposit") = Value
        End Set
    End Property

    Public Property SetUpFee() As Decimal
        Get
            Return Value(_Purchase, "SetUpFee")
        End Get
        Set(ByVal Value As Decimal)
            _Purchase("SetUpFee") = Value
        End Set
    End Property

    ''' <summary>A discount rate (percent) on the order, numbered by LineNo.</summary>
    Public Sub AddDiscount(ByVal LineNo As Integer, ByVal DiscountRate As Decimal)
        ' Each call adds a row, even for a LineNo already used.
        _Discounts.Add(New Object() {LineNo, DiscountRate})
    End Sub

    ''' <summary>An item bought with the order, at the price charged.</summary>
    Public Sub AddPurchaseItem(ByVal ItemID As String, ByVal Price As Decimal)
        ' The price given here is written to the ListPrice column of tblPurchaseLineItem.
        _Items.Add(New Object() {ItemID, Price})
    End Sub

    ''' <summary>Writes the payment details and the purchase with its lines and discounts; then starts a new order.</summary>
    Friend Sub SaveOrder(ByVal ProspectID As Integer, ByVal SiteID As String, ByVal LanguageID As Integer)
        ' One server timestamp is taken here so the payment, purchase, line and discount rows all
        ' share the same DateCreated.
        Dim now As Date = OTIISSystem.ServerTime
        ' With no payment property set, no payment row is inserted at all.
        If _Payment.Count > 0 Then
            ' ProspectID and DateCreated go into the same dictionary as the card values, so they
            ' stay there until the Clear at the end.
            _Payment("ProspectID") = ProspectID
            _Payment("DateCreated") = now
            SalesInsert(WebDB & "tblProspectPaymentDetails", _Payment)
        End If
        ' Discounts alone do not start a purchase: with no purchase property and no item, any
        ' discounts added are not written, and the Clear below drops them.
        If _Purchase.Count > 0 OrElse _Items.Count > 0 Then
            _Purchase("ProspectID") = ProspectID
            _Purchase("SiteID") = SiteID
            ' The currency comes from the site's country, so SiteID must name a site that GetSite
            ' resolves.
            _Purchase("CurrencyCode") = OTIISSystem.GetSite(SiteID).Country.CurrencyCode
            _Purchase("LanguageID") = LanguageID
            _Purchase("DateCreated") = now
            ' The value SalesInsert returns is converted to Integer and used as the PurchaseID
            ' that every line and discount row below points to. The purchase must therefore be
            ' inserted before them.
            Dim PurchaseID As Integer = CInt(SalesInsert(WebDB & "tblOnlinePurchase", _Purchase))
            For i As Integer = 0 To _Items.Count - 1
                SalesExecute("INSERT INTO " & WebDB & "tblPurchaseLineItem (PurchaseID, LineID, ItemID, ListPrice, DateCreated) VALUES (@p0, @p1, @p2, @p3, @p4)", PurchaseID, i + 1, _Items(i)(0), _Items(i)(1), now)
            Next
            For Each d As Object() In _Discounts
                ' Discount rows keep the LineNo given to AddDiscount as their LineID.
                SalesExecute("INSERT INTO " & WebDB & "tblPurchaseDiscount (PurchaseID, LineID, DiscountRate, DateCreated) VALUES (@p0, @p1, @p2, @p3)", PurchaseID, d(0), d(1), now)
            Next
        End If
        ' The Clear runs only after every insert returned, and a later SaveOrder then writes
        ' nothing until new values are set. If an insert throws, the collected values stay, and
        ' nothing in this method removes rows already inserted.
        _Payment.Clear() : _Purchase.Clear() : _Items.Clear() : _Discounts.Clear()
    End Sub
End Class

''' <summary>
''' A prospect (opportunity): a row of view_AllProspect, with its record in tblProspectClient of
''' the web database read when a column only that table holds is needed. Changes are written by
''' UpdateDetails.
''' </summary>
Public Class Prospect
    Inherits ProspectOrder
    Implements IProspect

    ''' <summary>
    ''' The view row the prospect was built from. Getters read it, and setters change it in memory
    ''' only.
    ''' </summary>
    Private _Row As DataRow
    ''' <summary>
    ''' Cached tblProspectClient row, loaded on first use of Detail.
    ''' </summary>
    Private _Detail As DataRow
    ''' <summary>
    ''' The table last loaded by GetAllProspectFollowUpItems. AddFollowUpItem merges new rows into
    ''' it, so views made over it show them.
    ''' </summary>
    Private _FollowUps As DataTable

    ''' <summary>
    ''' Only stores the row; no database call is made until a record-only column is needed.
    ''' </summary>
    Public Sub New(ByVal Row As view_AllProspectRow)
        _Row = Row
    End Sub

    Private Function ViewValue(ByVal Column As String) As Object
        ' A column the query did not return and a DBNull value both give Nothing. Getters over
        ' columns some query lacks therefore still work, with Integer getters reading 0.
        If Not _Row.Table.Columns.Contains(Column) OrElse _Row.IsNull(Column) Then Return Nothing
        Return _Row(Column)
    End Function

    Private Function ViewText(ByVal Column As String) As String
        ' Turns Nothing into an empty string, so text getters never return Nothing.
        Return CStr(IIf(ViewValue(Column) Is Nothing, String.Empty, ViewValue(Column)))
    End Function

    ''' <summary>The prospect's record in tblProspectClient, Nothing when the web database has none.</summary>
    Private ReadOnly Property Detail() As DataRow
        Get
            ' The record is queried once and then cached. When the web database has no row,
            ' _Detail stays Nothing, and each later access queries again.
            If _Detail Is Nothing Then
                ' ProspectID is bound as parameter @p0, and the first matching row is kept.
                Dim t As DataTable = SalesQuery("tblProspectClient", "SELECT * FROM " & WebDB & "tblProspectClient WHERE ProspectID=@p0", ProspectID)
                If t.Rows.Count > 0 Then _Detail = t.Rows(0)
            End If
            Return _Detail
        End Get
    End Property

    Private Function DetailValue(ByVal Column As String) As Object
        ' Gives Nothing in three cases: no record, no such column in it, or a DBNull value.
        ' Evaluating Detail here may trigger the record query.
        If Detail Is Nothing OrElse Not Detail.Table.Columns.Contains(Column) OrElse Detail.IsNull(Column) Then Return Nothing
        Return Detail(Column)
    End Function

    ''' <summary>Sets a column of the view row and of the record, where each has it.</summary>
    Private Sub SetValue(ByVal ViewColumn As String, ByVal DetailColumn As String, ByVal Value As Object)
        ' Nothing is stored as DBNull so the column is cleared. A view column the row lacks is
        ' skipped without error.
        If ViewColumn IsNot Nothing AndAlso _Row.Table.Columns.Contains(ViewColumn) Then _Row(ViewColumn) = IIf(Value Is Nothing, DBNull.Value, Value)
        ' Using Detail here loads the record if needed. When the record is missing, the value for
        ' it is dropped. Record changes stay in memory until UpdateDetails writes them.
        If DetailColumn IsNot Nothing AndAlso Detail IsNot Nothing AndAlso Detail.Table.Columns.Contains(DetailColumn) Then Detail(DetailColumn) = IIf(Value Is Nothing, DBNull.Value, Value)
    End Sub

    Public ReadOnly Property ProspectID() As Integer Implements IProspect.ProspectID
        Get
            ' Converts the view value to Integer; a missing or null ProspectID reads 0.
            Return ViewValue("ProspectID")
        End Get
    End Property

    Public Property CompanyName() As String
        Get
            ' Reads the alternative name from the view.
            Return ViewText("AltCompanyName")
        End Get
        Set(ByVal Value As String)
            ' A set writes the alternative name to both the view and the record, then the record's
            ' main CompanyName as well, so after a set the two names are equal.
            SetValue("AltCompanyName", "AltCompanyName", Value)
            SetValue(Nothing, "CompanyName", Value)
        End Set
    End Property

    ''' <summary>The company name as tblProspectClient holds it (its main, not alternative, name).</summary>
    Public Function GetRowCompanyName() As String
        ' Unlike CompanyName, this reads the record's main name, and is empty when there is no
        ' record.
        Return CStr(IIf(DetailValue("CompanyName") Is Nothing, String.Empty, DetailValue("CompanyName")))
    End Function

    Public Function GetRowAltCompanyName() As String
        ' Falls back to the view's alternative name when the record has no AltCompanyName.
        Return CStr(IIf(DetailValue("AltCompanyName") Is Nothing, CompanyName, DetailValue("AltCompanyName")))
    End Function

    Public Property KanaCompanyName() As String
        Get
            ' Only the record holds this column, so reading it loads Detail.
            Return CStr(IIf(DetailValue("KanaCompanyName") Is Nothing, String.Empty, DetailValue("KanaCompanyName")))
        End Get
        Set(ByVal Value As String)
            SetValue(Nothing, "KanaCompanyName", Value)
        End Set
    End Property

    Public Property Salutation() As String
        Get
            Return ViewText("Salutation")
        End Get
        Set(ByVal Value As String)
            SetValue("Salutation", "Salutation", Value)
        End Set
    End Property

    Public Property Firstname() As String
        Get
            Return ViewText("AltFirstName")
        End Get
        Set(ByVal Value As String)
            ' As with the company name, both the alternative and the main first name of the record
            ' receive the value.
            SetValue("AltFirstName", "AltFirstName", Value)
            SetValue(Nothing, "FirstName", Value)
        End Set
    End Property

    Public Property Lastname() As String
        Get
            Return ViewText("AltLastName")
        End Get
        Set(ByVal Value As String)
            ' Both the alternative and the main last name are set.
            SetValue("AltLastName", "AltLastName", Value)
            SetValue(Nothing, "LastName", Value)
        End Set
    End Property

    Public ReadOnly Property FullName() As String
        Get
            ' Trim drops the separating space when one part is empty: first name "Ann" with an
            ' empty last name gives "Ann".
            Return (Firstname & " " & Lastname).Trim
        End Get
    End Property

    ''' <summary>Street address, city and country: the alternative address lines 1 to 3 of the record.</summary>
    Public Property Address() As String
        Get
            Return ViewText("Address")
        End Get
        Set(ByVal Value As String)
            SetValue("Address", "AltAddressLine1", Value)
        End Set
    End Property

    Public Property City() As String
        Get
            Return ViewText("City")
        End Get
        Set(ByVal Value As String)
            SetValue("City", "AltAddressLine2", Value)
        End Set
    End Property

    Public Property Country() As String
        Get
            Return ViewText("Country")
        End Get
        Set(ByVal Value As String)
            SetValue("Country", "AltAddressLine3", Value)
        End Set
    End Property

    Public Property PostCode() As String
        Get
            Return ViewText("PostCode")
        End Get
        Set(ByVal Value As String)
            ' The view column and the record column share the name PostCode.
            SetValue("PostCode", "PostCode", Value)
        End Set
    End Property

    Public Property Email() As String
        Get
            Return ViewText("Email")
        End Get
        Set(ByVal Value As String)
            SetValue("Email", "Email", Value)
        End Set
    End Property

    Public Property Mobile() As String
        Get
            Return ViewText("Mobile")
        End Get
        Set(ByVal Value As String)
            SetValue("Mobile", "Mobile", Value)
        End Set
    End Property

    Public Property Phone() As String
        Get
            ' Phone exists only in the record, so the view row is never touched.
            Return CStr(IIf(DetailValue("Phone") Is Nothing, String.Empty, DetailValue("Phone")))
        End Get
        Set(ByVal Value As String)
            SetValue(Nothing, "Phone", Value)
        End Set
    End Property

    Public ReadOnly Property WebAddress() As String
        Get
            Return CStr(IIf(DetailValue("WebAddress") Is Nothing, String.Empty, DetailValue("WebAddress")))
        End Get
    End Property

    Public ReadOnly Property BusinessNumber() As String
        Get
            Return CStr(IIf(DetailValue("BusinessNumber") Is Nothing, String.Empty, DetailValue("BusinessNumber")))
        End Get
    End Property

    Public ReadOnly Property Username() As String
        Get
            Return ViewText("Username")
        End Get
    End Property

    Public ReadOnly Property Notes() As String
        Get
            Return ViewText("Notes")
        End Get
    End Property

    Public ReadOnly Property CommentsFromEnquiry() As String
        Get
            Return ViewText("Comments")
        End Get
    End Property

    Public Property BusinessType() As BusinesssType
        Get
            ' Looks up the business type by the record's IndustryID. The filter column name is
            ' written as the table uses it here.
            Dim r As DataRow = FirstRow("tblTypeOfBusiness", "InductryID=" & Q(DetailValue("IndustryID")))
            ' Nothing when no record or no matching type row exists.
            If r Is Nothing Then Return Nothing
            Return New BusinesssType(r)
        End Get
        Set(ByVal Value As BusinesssType)
            ' Only the industry ID is stored, and only in the record.
            SetValue(Nothing, "IndustryID", If(Value Is Nothing, Nothing, CType(Value.IndustryID, Object)))
        End Set
    End Property

    Public Property MyLanguage() As Language
        Get
            ' A missing or null LanguageID converts to 0 before the lookup.
            Return OTIISSystem.GetLanguageByID(CInt(ViewValue("LanguageID")))
        End Get
        Set(ByVal Value As Language)
            ' Value must not be Nothing, because its LanguageID is read without a check.
            SetValue("LanguageID", "LanguageID", Value.LanguageID)
        End Set
    End Property

    Public ReadOnly Property Site() As Site
        Get
            Return OTIISSystem.GetSite(ViewText("SiteID"))
        End Get
    End Property

    Public ReadOnly Property AssignTo() As User
        Get
            ' An empty assignment returns Nothing without calling GetUser.
            If ViewText("AssignTo").Length = 0 Then Return Nothing
            Return Sys.GetUser(ViewText("AssignTo"))
        End Get
    End Property

    Public ReadOnly Property EnquiryStatus() As EnquiryStatus
        Get
            ' Matches tblEnquiryStatus on the view's Status value, and gives Nothing when no row
            ' matches.
            Dim r As DataRow = FirstRow("tblEnquiryStatus", "EnquiryStatus=" & Q(CStr(ViewValue("Status"))))
            If r Is Nothing Then Return Nothing
            Return New EnquiryStatus(r)
        End Get
    End Property

    Public ReadOnly Property ProspectType() As OTIISEnquiryType
        Get
            ' The integer ClientTypeID is returned as the enquiry-type enum.
            Return CInt(ViewValue("ClientTypeID"))
        End Get
    End Property

    Public ReadOnly Property EnquirySourceID() As Integer
        Get
            ' A null or missing source reads as 0. The detail ID below follows the same rule.
            Return ViewValue("EnquirySourceID")
        End Get
    End Property

    Public ReadOnly Property EnquirySourceDetailID() As Integer
        Get
            Return ViewValue("EnquirySourceDetailID")
        End Get
    End Property

    Public ReadOnly Property EnquirySourceNote() As String
        Get
            Return ViewText("EnquirySourceNote")
        End Get
    End Property

    Public ReadOnly Property NoOfPeople() As String
        Get
            ' NoOfPeople is text, so a null value and an empty entry both read as an empty string.
            ' isNoOfPeopleNull tells them apart.
            Return ViewText("NoOfPeople")
        End Get
    End Property

    Public Function isNoOfPeopleNull() As Boolean
        Return ViewValue("NoOfPeople") Is Nothing
    End Function

    Public ReadOnly Property LeaseTerm() As Integer
        Get
            ' A null lease term reads 0. Use IsLeaseTermNull to tell it from a real 0.
            Return ViewValue("LeaseTerm")
        End Get
    End Property

    Public Function IsLeaseTermNull() As Boolean
        Return ViewValue("LeaseTerm") Is Nothing
    End Function

    Public ReadOnly Property StartingDateID() As Integer
        Get
            ' Null reads as 0, which AddProspectLease also uses to mean "unsure".
            ' IsStartingDateIDNull separates the two.
            Return ViewValue("StartingDateID")
        End Get
    End Property

    Public Function IsStartingDateIDNull() As Boolean
        Return ViewValue("StartingDateID") Is Nothing
    End Function

    Public ReadOnly Property StartingDate() As Date
        Get
            ' A null date reads as Date.MinValue.
            Return ViewValue("StartingDate")
        End Get
    End Property

    ''' <summary>The free-trial extension and its site.</summary>
    Public ReadOnly Property ExtensionNo() As String
        Get
            Return ViewText("ExtensionNo")
        End Get
    End Property

    Public ReadOnly Property FreeTialExtensionNo() As String
        Get
            ' Same value as ExtensionNo, under a second name.
            Return ExtensionNo
        End Get
    End Property

    Public ReadOnly Property ExtSiteID() As String
        Get
            Return ViewText("ExtSiteID")
        End Get
    End Property

    Public ReadOnly Property ExtSiteName() As String
        Get
            Return ViewText("ExtSiteName")
        End Get
    End Property

    Public ReadOnly Property FreeTrialExpiryDate() As String
        Get
            ' No expiry date gives an empty string. Otherwise the date is formatted in the current
            ' culture's short form.
            If ViewValue("DateExpired") Is Nothing Then Return String.Empty
            Return CDate(ViewValue("DateExpired")).ToShortDateString
        End Get
    End Property

    Public ReadOnly Property FreeTrialStatus() As String
        Get
            Return ViewText("FreeTrialStatusDesc")
        End Get
    End Property

    Public ReadOnly Property FreeTrialStatusID() As Integer
        Get
            ' The numeric status, where FreeTrialStatus returns the description column.
            Return ViewValue("FreeTrialStatus")
        End Get
    End Property

    ''' <summary>The client made from the prospect; setting it records the link (tblVirtualOfficeClientCreation), saved with the data.</summary>
    Public Property ClientID() As String
        Get
            Return ViewText("ClientID")
        End Get
        Set(ByVal Value As String)
            ' Changes the view row in memory; the link row below is kept separately.
            _Row("ClientID") = Value
            ' one creation row per prospect: a second setting (the wizard sets it twice) changes it
            Dim r As DataRow = FirstRow("tblVirtualOfficeClientCreation", "ProspectID=" & ProspectID)
            ' An existing link only gets the new ClientID. Its DateCreated and CreatedBy keep the
            ' values from the first setting.
            If r IsNot Nothing Then r("ClientID") = Value : Return
            r = NewRow("tblVirtualOfficeClientCreation")
            r("ProspectID") = ProspectID
            r("ClientID") = Value
            r("DateCreated") = OTIISSystem.ServerTime
            r("CreatedBy") = Sys.Username
            AddRow(r)
        End Set
    End Property

    ''' <summary>A client code proposed from the company name: its first six letters or digits, upper case.</summary>
    Public ReadOnly Property ProspectiveClientCode() As String
        Get
            Dim code As New Text.StringBuilder
            For Each c As Char In CompanyName.ToUpper
                ' Keeps ASCII letters and digits only, up to six. For example, "Bäcker & Co"
                ' upper-cases to "BÄCKER & CO", and skipping Ä, spaces and & gives "BCKERC". An
                ' empty name gives an empty code.
                If Char.IsLetterOrDigit(c) AndAlso c < ChrW(128) AndAlso code.Length < 6 Then code.Append(c)
            Next
            Return code.ToString
        End Get
    End Property

    ''' <summary>The latest tour booked for the prospect (tblProspectBookTour), Nothing if none.</summary>
    Public ReadOnly Property BookedTour() As ProspectBookTour
        Get
            ' Sorting by TourDateTime descending puts the latest tour in row 0. The query runs on
            ' every read, with no caching.
            Dim t As DataTable = SalesQuery("tblProspectBookTour", "SELECT * FROM " & WebDB & "tblProspectBookTour WHERE ProspectID=@p0 ORDER BY TourDateTime DESC", ProspectID)
            If t.Rows.Count = 0 Then Return Nothing
            Return New ProspectBookTour(t.Rows(0))
        End Get
    End Property

#Region "Follow-up items"

    Public Function GetAllProspectFollowUpItems() As DataView
        ' FollowUpItem is also returned as ActionItem. Each call replaces _FollowUps, so only
        ' views over the newest table get rows merged by AddFollowUpItem.
        _FollowUps = SalesQuery("tblProspectFollowUpItem", "SELECT *, FollowUpItem AS ActionItem FROM " & WebDB & "tblProspectFollowUpItem WHERE ProspectID=@p0", ProspectID)
        ' Unfiltered, newest action date first, current rows only.
        Return New DataView(_FollowUps, "", "ActionDate DESC", DataViewRowState.CurrentRows)
    End Function

    Public Function GetProspectFollowUpItems(ByVal theView As DataView, ByVal Index As Integer) As FollowUpItem
        ' Index is a position in the given view, so it follows that view's sort and filter.
        Return New FollowUpItem(theView(Index).Row)
    End Function

    ''' <summary>Adds a follow-up item (or a note, when not an action item) and writes it at once.</summary>
    Public Sub AddFollowUpItem(ByVal ActionItem As String, ByVal ActionDate As Date, ByVal IsActionItem As Boolean)
        ' The next LineRefNo is the prospect's highest plus one; COALESCE makes the first item 1.
        ' For example, existing 1, 2 and 5 give 6.
        Dim LineRefNo As Integer = CInt(SalesExecute("SELECT COALESCE(MAX(LineRefNo), 0) FROM " & WebDB & "tblProspectFollowUpItem WHERE ProspectID=@p0", ProspectID)) + 1
        Dim values As New Dictionary(Of String, Object)
        values("ProspectID") = ProspectID
        values("LineRefNo") = LineRefNo
        values("ActionDate") = ActionDate
        values("FollowUpItem") = ActionItem
        values("IsActionItem") = IsActionItem
        values("Completed") = False
        values("DateCreated") = OTIISSystem.ServerTime
        values("CreatedBy") = Sys.Username
        ' Written to the database at once, not held for UpdateDetails.
        SalesInsert(WebDB & "tblProspectFollowUpItem", values)
        If _FollowUps IsNot Nothing Then
            ' Only a table already loaded is refreshed. Just the new row is fetched, by ProspectID
            ' and LineRefNo, and merged so an open view shows it.
            _FollowUps.Merge(SalesQuery("tblProspectFollowUpItem", "SELECT *, FollowUpItem AS ActionItem FROM " & WebDB & "tblProspectFollowUpItem WHERE ProspectID=@p0 AND LineRefNo=@p1", ProspectID, LineRefNo))
            ' Marks the merged row unchanged, so it does not appear as a pending addition.
            _FollowUps.AcceptChanges()
        End If
    End Sub

#End Region

#Region "Proposals and tenancies"

    ''' <summary>The prospect's online proposals (view_ProspectOnlineProposal).</summary>
    Public Function GetAllProposals() As DataView
        Dim ds As New ProposedTenancyDataSet
        ' The typed adapter fills the proposal view for this prospect only.
        Call New ProposedTenancyDataSetTableAdapters.view_ProspectOnlineProposalTableAdapter().FillByProspectID(ds.view_ProspectOnlineProposal, ProspectID)
        Return New DataView(ds.view_ProspectOnlineProposal)
    End Function

    ''' <summary>A new proposed tenancy of this prospect at the current site, from an online proposal if one is given.</summary>
    Public Function GetNewProposedTenancy(ByVal Proposal As OnlineProposal) As ProposedTenancy
        ' The tenancy uses the user's current site, not the prospect's site, and the language from
        ' the view row.
        Dim t As ProposedTenancy = ProposedTenancy.CreateNew(ProspectID, Sys.CurrentSite.SiteID, CInt(ViewValue("LanguageID")))
        If Proposal IsNot Nothing Then
            ' Copies the proposal number and its auth code into the tenancy's deal, linking the
            ' tenancy to that online proposal.
            t.ProposalNo = Proposal.ProposalNo
            t.Deal.AuthCode = Proposal.AuthCode
        End If
        Return t
    End Function

    ''' <summary>The prospect's proposed tenancies that no client has signed yet.</summary>
    Public Function GetUnSignedProposedTenancy() As ProposedTenancyView
        Dim ds As New ProposedTenancyDataSet
        Call New ProposedTenancyDataSetTableAdapters.view_ProposedTenancyTableAdapter().FillByProspectID(ds.view_ProposedTenancy, ProspectID)
        ' Select() returns an array copy of the rows, so rows can be deleted inside the loop
        ' without changing the collection being enumerated.
        For Each r As DataRow In ds.view_ProposedTenancy.Select()
            ' A proposal counts as signed when tblTenancyAgreementSigned has a row with its
            ' TenancyProposalNo. Delete only marks the row in this in-memory table.
            If FirstRow("tblTenancyAgreementSigned", "TenancyProposalNo=" & r("TenancyProposalNo")) IsNot Nothing Then r.Delete()
        Next
        Return New ProposedTenancyView(ds.view_ProposedTenancy)
    End Function

#End Region

    ''' <summary>Marks the prospect deleted (tblVirtualOfficeProspectDeleted).</summary>
    Public Sub Delete()
        ' Passes the prospect's ID and the current user name, as who deleted it.
        Sys.DB.DeleteVirtualOfficeProspectClient(ProspectID, Sys.Username)
    End Sub

    ''' <summary>Writes the changed details to tblProspectClient, and the payment and purchase set on the prospect.</summary>
    Public Sub UpdateDetails()
        ' Evaluating Detail loads the record even if no setter touched it. When the web database
        ' has no record, nothing is written here.
        If Detail IsNot Nothing Then SalesUpdateChanged(WebDB & "tblProspectClient", Detail, "ProspectID")
        ' The order is saved with the prospect's own site and language, taken from the view row.
        SaveOrder(ProspectID, ViewText("SiteID"), CInt(ViewValue("LanguageID")))
        ' The view row is not written anywhere; its changed values reach the database only through
        ' the record columns the setters also changed.
        _Row.AcceptChanges()
    End Sub
End Class

''' <summary>A tour of a site booked for a prospect (tblProspectBookTour).</summary>
Public Class ProspectBookTour
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property TourDateTime() As Date
        Get
            ' The stored value is returned converted to Date.
            Return [Get]("TourDateTime")
        End Get
    End Property
End Class

''' <summary>
''' A new opportunity entered in the client (frmProspect): its tblProspectClient record with the
''' tour, enquiry source, lease wish and assignment, all written by Update.
''' </summary>
Public Class NewProspect
    Inherits ProspectOrder

    ''' <summary>
    ''' Column values of the tblProspectClient row to insert. It is protected so VOProspect can add
    ''' its own columns.
    ''' </summary>
    Protected _Values As New Dictionary(Of String, Object)
    ''' <summary>
    ''' Detail rows as (table name, column values), held until Update knows the new ProspectID.
    ''' </summary>
    Private _Extra As New List(Of KeyValuePair(Of String, Dictionary(Of String, Object)))
    ''' <summary>
    ''' Zero until Update has inserted the record.
    ''' </summary>
    Private _ProspectID As Integer
    Private _Language As Language
    Private _AssignTo As User
    Private _WebEnquiry As WebEnquiry

    ''' <summary>
    ''' Status starts at 0 until EnquiryStatus is set. AssignTo and WebEnquiry are only turned into
    ''' rows inside Update.
    ''' </summary>
    Friend Sub New(ByVal Site As Site, ByVal Username As String, ByVal AssignTo As User, ByVal WebEnquiry As WebEnquiry)
        _Values("SiteID") = Site.SiteID
        _Values("Username") = Username
        _Values("Status") = 0
        _AssignTo = AssignTo
        _WebEnquiry = WebEnquiry
    End Sub

    ''' <summary>
    ''' Same lookup as ProspectOrder's, over _Values: unset Integer properties read 0, and strings
    ''' read Nothing.
    ''' </summary>
    Protected Function Value(ByVal Key As String) As Object
        If _Values.ContainsKey(Key) Then Return _Values(Key)
        Return Nothing
    End Function

    ''' <summary>A row of a detail table, written with the prospect's ID after the record.</summary>
    Private Sub AddDetail(ByVal Table As String, ByVal Values As Dictionary(Of String, Object))
        ' ProspectID is not known yet; Update adds it to each entry before inserting.
        _Extra.Add(New KeyValuePair(Of String, Dictionary(Of String, Object))(Table, Values))
    End Sub

    Public ReadOnly Property ProspectID() As Integer
        Get
            Return _ProspectID
        End Get
    End Property

    Public Property Language() As Language
        Get
            Return _Language
        End Get
        Set(ByVal Value As Language)
            _Language = Value
            ' Value must not be Nothing, because its LanguageID is read without a check.
            _Values("LanguageID") = Value.LanguageID
        End Set
    End Property

    Public Property Address() As String
        Get
            Return Value("AltAddressLine1")
        End Get
        Set(ByVal Value As String)
            ' Address, City and Country are kept in AltAddressLine1 to 3, the same mapping
            ' Prospect uses.
            _Values("AltAddressLine1") = Value
        End Set
    End Property

    Public Property City() As String
        Get
            Return Value("AltAddressLine2")
        End Get
        Set(ByVal Value As String)
            _Values("AltAddressLine2") = Value
        End Set
    End Property

    Public Property Country() As String
        Get
            Return Value("AltAddressLine3")
        End Get
        Set(ByVal Value As String)
            _Values("AltAddressLine3") = Value
        End Set
    End Property

    Public Property AltCompanyName() As String
        Get
            Return Value("AltCompanyName")
        End Get
        Set(ByVal Value As String)
            _Values("AltCompanyName") = Value
        End Set
    End Property

    Public Property AltFirstName() As String
        Get
            Return Value("AltFirstName")
        End Get
        Set(ByVal Value As String)
            _Values("AltFirstName") = Value
        End Set
    End Property

    Public Property AltLastName() As String
        Get
            Return Value("AltLastName")
        End Get
        Set(ByVal Value As String)
            _Values("AltLastName") = Value
        End Set
    End Property

    Public Property BusinessTypeID() As Integer
        Get
            Return Value("IndustryID")
        End Get
        Set(ByVal Value As Integer)
            _Values("IndustryID") = Value
        End Set
    End Property

    Public Property Email() As String
        Get
            Return Value("Email")
        End Get
        Set(ByVal Value As String)
            _Values("Email") = Value
        End Set
    End Property

    Public Property Mobile() As String
        Get
            Return Value("Mobile")
        End Get
        Set(ByVal Value As String)
            _Values("Mobile") = Value
        End Set
    End Property

    Public Property PostCode() As String
        Get
            Return Value("PostCode")
        End Get
        Set(ByVal Value As String)
            _Values("PostCode") = Value
        End Set
    End Property

    Public Property Salutation() As String
        Get
            Return Value("Salutation")
        End Get
        Set(ByVal Value As String)
            _Values("Salutation") = Value
        End Set
    End Property

    Public Property Telephone() As String
        Get
            Return Value("Phone")
        End Get
        Set(ByVal Value As String)
            _Values("Phone") = Value
        End Set
    End Property

    Public Property KanaCompanyName() As String
        Get
            Return Value("KanaCompanyName")
        End Get
        Set(ByVal Value As String)
            _Values("KanaCompanyName") = Value
        End Set
    End Property

    Public Property Notes() As String
        Get
            Return Value("Notes")
        End Get
        Set(ByVal Value As String)
            _Values("Notes") = Value
        End Set
    End Property

    Public Property ProspectType() As OTIISEnquiryType
        Get
            Return Value("ClientTypeID")
        End Get
        Set(ByVal Value As OTIISEnquiryType)
            ' Stored as an Integer so it can be inserted into the ClientTypeID column.
            _Values("ClientTypeID") = CInt(Value)
        End Set
    End Property

    Public WriteOnly Property EnquiryStatus() As EnquiryStatus
        Set(ByVal Value As EnquiryStatus)
            ' Without this setter, the status stays the 0 set by the constructor.
            _Values("Status") = Value.EnquiryStatus
        End Set
    End Property

    Public Sub AddBookTour(ByVal TourDateTime As Date, ByVal Note As String)
        Dim d As New Dictionary(Of String, Object)
        d("TourDateTime") = TourDateTime
        d("Note") = Note
        ' Each call adds another row, so several tours can be booked before Update.
        AddDetail("tblProspectBookTour", d)
    End Sub

    Public Sub AddProspectClientEnquirySource(ByVal Source As ProspectEnquirySource, ByVal SourceDetail As ProspectEnquirySourceDetail, ByVal Note As String)
        Dim d As New Dictionary(Of String, Object)
        d("EnquirySourceID") = Source.EnquirySourceID
        ' Source must not be Nothing. The detail is optional and is stored as Nothing when absent.
        d("EnquirySourceDetailID") = If(SourceDetail Is Nothing, Nothing, CType(SourceDetail.EnquirySourceDetailID, Object))
        d("EnquirySourceNote") = Note
        AddDetail("tblProspectClientEnquirySource", d)
    End Sub

    ''' <summary>The office wanted: number of people, lease term in months, when to start (0 unsure, 1 immediately, 2 on StartingDate).</summary>
    Public Sub AddProspectLease(ByVal NoOfPeople As String, ByVal LeaseTerm As Integer?, ByVal StartingDateID As Integer?, ByVal StartingDate As Date)
        Dim d As New Dictionary(Of String, Object)
        ' NoOfPeople must not be Nothing, since its Length is read. Empty text is stored as
        ' Nothing.
        d("NoOfPeople") = IIf(NoOfPeople.Length = 0, Nothing, NoOfPeople)
        ' A lease term without a value is stored as Nothing.
        d("LeaseTerm") = IIf(LeaseTerm.HasValue, LeaseTerm, Nothing)
        d("StartingDateID") = IIf(StartingDateID.HasValue, StartingDateID, Nothing)
        ' Date.MinValue stands for "no date" and is stored as Nothing.
        d("StartingDate") = IIf(StartingDate = Date.MinValue, Nothing, StartingDate)
        AddDetail("tblProspectLease", d)
    End Sub

    ''' <summary>Writes the record, then its details, the web enquiry it came from, the assignment and any order.</summary>
    Public Overridable Sub Update()
        ' Fills any unset main name from its Alt value. For example, AltCompanyName "Acme" with no
        ' CompanyName inserts both as "Acme".
        For Each name As String In New String() {"CompanyName", "FirstName", "LastName"}
            If Value(name) Is Nothing Then _Values(name) = Value("Alt" & name)
        Next
        ' Each Update call creates a new GUID for the row.
        _Values("RowGuid") = Guid.NewGuid()
        _Values("DateCreated") = OTIISSystem.ServerTime
        ' The record goes in first, and the value SalesInsert returns becomes the ProspectID that
        ' every detail row needs.
        _ProspectID = CInt(SalesInsert(WebDB & "tblProspectClient", _Values))
        ' The web-enquiry and assignment rows are queued only now, so they are inserted in the
        ' loop below with the other details.
        If _WebEnquiry IsNot Nothing Then
            Dim d As New Dictionary(Of String, Object)
            d("RefNo") = _WebEnquiry.RefNo
            AddDetail("tblEnquiryToProspect", d)
        End If
        If _AssignTo IsNot Nothing Then
            Dim d As New Dictionary(Of String, Object)
            d("AssignTo") = _AssignTo.Username
            d("CreatedBy") = Sys.Username
            d("DateCreated") = OTIISSystem.ServerTime
            AddDetail("tblProspectAssignment", d)
        End If
        ' Rows are inserted in the order they were added, each stamped with the new ProspectID.
        For Each e As KeyValuePair(Of String, Dictionary(Of String, Object)) In _Extra
            e.Value("ProspectID") = _ProspectID
            SalesInsert(WebDB & e.Key, e.Value)
        Next
        ' Clearing stops a second Update from rewriting the details. _Values is kept, so a second
        ' call inserts another tblProspectClient record.
        _Extra.Clear()
        ' A language never set is passed as 0.
        SaveOrder(_ProspectID, CStr(_Values("SiteID")), CInt(IIf(Value("LanguageID") Is Nothing, 0, Value("LanguageID"))))
    End Sub
End Class

''' <summary>A new virtual-office client signed up by card over the phone (frmMakePayment).</summary>
Public Class VOProspect
    Inherits NewProspect

    Friend Sub New(ByVal Site As Site)
        ' A phone sign-up has no entering user, assignment or web enquiry.
        MyBase.New(Site, Nothing, Nothing, Nothing)
        ' Every such prospect is typed as a virtual-office client.
        _Values("ClientTypeID") = CInt(OTIISEnquiryType.VIRTUAL_OFFICE)
    End Sub

    Public Property AddressLine1() As String
        Get
            Return Value("AddressLine1")
        End Get
        Set(ByVal Value As String)
            ' These are the record's main address lines, separate from the Alt lines behind
            ' Address, City and Country.
            _Values("AddressLine1") = Value
        End Set
    End Property

    Public Property AddressLine2() As String
        Get
            Return Value("AddressLine2")
        End Get
        Set(ByVal Value As String)
            _Values("AddressLine2") = Value
        End Set
    End Property

    Public Property AddressLine3() As String
        Get
            Return Value("AddressLine3")
        End Get
        Set(ByVal Value As String)
            _Values("AddressLine3") = Value
        End Set
    End Property

    Public Property AltAddressLine1() As String
        Get
            ' AltAddressLine1 to 3 are second names for Address, City and Country, and share their
            ' storage.
            Return Address
        End Get
        Set(ByVal Value As String)
            Address = Value
        End Set
    End Property

    Public Property AltAddressLine2() As String
        Get
            Return City
        End Get
        Set(ByVal Value As String)
            City = Value
        End Set
    End Property

    Public Property AltAddressLine3() As String
        Get
            Return Country
        End Get
        Set(ByVal Value As String)
            Country = Value
        End Set
    End Property

    ''' <summary>The login name asked for the client's online account.</summary>
    Public Property ProvisionUsername() As String
        Get
            Return Value("Username")
        End Get
        Set(ByVal Value As String)
            ' Replaces the Username set by the base constructor, which is Nothing for this class.
            _Values("Username") = Value
        End Set
    End Property
End Class

''' <summary>The prospects found by a search (view_AllProspect).</summary>
Public Class ProspectView
    Inherits OTIISDataView

    Friend Sub New(ByVal Table As DataTable, ByVal EnquiryType As OTIISEnquiryType)
        ' A negative enquiry type gives an empty filter, so all rows show. Sorting is newest
        ' created first.
        MyBase.New(Table, IIf(CInt(EnquiryType) < 0, "", "ClientTypeID=" & CInt(EnquiryType)), "DateCreated DESC")
    End Sub
End Class

''' <summary>The personal account (login) of a prospect.</summary>
Public Class ProspectUser
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property Username() As String
        Get
            Return GetStr("Username")
        End Get
    End Property

    Public ReadOnly Property Password() As String
        Get
            Return GetStr("Password")
        End Get
    End Property

    Public ReadOnly Property CompanyName() As String
        Get
            Return GetStr("CompanyName")
        End Get
    End Property
End Class

''' <summary>Prospects' accounts found by a credential search, narrowed by site and text.</summary>
Public Class ProspectCredentialView
    Inherits OTIISDataView

    Private _Site As Site
    Private _Criteria As String

    Friend Sub New(ByVal Table As DataTable)
        ' Starts unfiltered and sorted by username.
        MyBase.New(Table, "", "Username")
    End Sub

    Public WriteOnly Property SelectedSite() As Site
        Set(ByVal Value As Site)
            ' Takes effect only when RefreshRowFilter is next called.
            _Site = Value
        End Set
    End Property

    Public WriteOnly Property Criteria() As String
        Set(ByVal Value As String)
            _Criteria = Value
        End Set
    End Property

    Public Sub RefreshRowFilter()
        ' Joins a SiteName filter, empty when no site is chosen, with a text match over username,
        ' company and names. Set both properties before calling.
        RowFilter = AndFilter(If(_Site Is Nothing, "", "SiteName=" & Q(If(_Site Is Nothing, "", _Site.SiteName))), LikeFilter(_Criteria, "Username", "CompanyName", "Firstname", "Lastname"))
    End Sub

    Public Function GetProspectUser(ByVal Index As Integer) As ProspectUser
        ' Index is a position in the current filtered and sorted view.
        Return New ProspectUser(RowAt(Index))
    End Function
End Class

''' <summary>A suite proposal a prospect made online (view_ProspectOnlineProposal).</summary>
Public Class OnlineProposal
    Inherits OTIISObject

    Public Sub New(ByVal Row As ProposedTenancyDataSet.view_ProspectOnlineProposalRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property ProposalNo() As Integer
        Get
            Return [Get]("ProposalNo")
        End Get
    End Property

    Public ReadOnly Property AuthCode() As String
        Get
            Return GetStr("AuthCode")
        End Get
    End Property

    Public ReadOnly Property NoOfPeople() As Integer
        Get
            Return [Get]("NoOfPeople")
        End Get
    End Property

    Public ReadOnly Property SiteID() As String
        Get
            Return GetStr("SiteID")
        End Get
    End Property

    Public ReadOnly Property SuiteNo() As String
        Get
            Return GetStr("SuiteNo")
        End Get
    End Property

    Public ReadOnly Property Term() As Integer
        Get
            Return [Get]("Term")
        End Get
    End Property
End Class

Partial Public Class Site

    ''' <summary>Prospects of this site created in the date range; EnquiryType -1 takes both kinds.</summary>
    Public Function GetAllProspects(ByVal Criteria As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal EnquiryType As OTIISEnquiryType) As ProspectView
        ' The result table is taken by the name view_AllProspect, and EnquiryType is applied as
        ' the view's filter.
        Return New ProspectView(Sys.DB.GetAllProspects(Criteria, SiteID, DateFrom, DateTo).Tables("view_AllProspect"), EnquiryType)
    End Function

    Public Function GetNewProspectObject(ByVal Username As String, ByVal AssignTo As User) As NewProspect
        Return New NewProspect(Me, Username, AssignTo, Nothing)
    End Function

    Public Function GetNewProspectObject(ByVal WebEnquiry As WebEnquiry, ByVal Username As String, ByVal AssignTo As User) As NewProspect
        Return New NewProspect(Me, Username, AssignTo, WebEnquiry)
    End Function

    Public Function GetNewOTIISProspectObject() As VOProspect
        Return New VOProspect(Me)
    End Function

    ''' <summary>The extension free trials of this site (view_AllProspect rows with a trial).</summary>
    Public Function GetAllExtensionFreeTrials() As DataView
        ' The dates from 1900 to one year ahead cover every prospect. Only rows with an extension
        ' are kept, with the latest expiry first.
        Return New DataView(Sys.DB.GetAllProspects(String.Empty, SiteID, New Date(1900, 1, 1), OTIISSystem.ServerTime.AddYears(1)).Tables("view_AllProspect"), "ExtensionNo IS NOT NULL", "DateExpired DESC", DataViewRowState.CurrentRows)
    End Function
End Class

Partial Public Class City

    Public Function GetAllProspects(ByVal Criteria As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal EnquiryType As OTIISEnquiryType) As ProspectView
        ' The same search scoped to the city; this overload takes its arguments in a different
        ' order.
        Return New ProspectView(Sys.DB.GetAllProspects(Criteria, DateFrom, DateTo, CityCode).Tables("view_AllProspect"), EnquiryType)
    End Function
End Class

Partial Public Class OTIISSystem

    ''' <summary>The prospects assigned to a user.</summary>
    Public Function GetAllProspects(ByVal Criteria As String, ByVal AssignTo As User, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal EnquiryType As OTIISEnquiryType) As ProspectView
        ' AssignTo must not be Nothing, because its Username is read directly.
        Return New ProspectView(_DB.GetAllProspectsByUser(DateFrom, DateTo, Criteria, AssignTo.Username).Tables("view_AllProspect"), EnquiryType)
    End Function

    Public Function SearchProspectCredential(ByVal Criteria As String) As ProspectCredentialView
        ' The search result is the first table of the returned set.
        Return New ProspectCredentialView(_DB.SearchProspectCredential(Criteria).Tables(0))
    End Function

    Public ReadOnly Property ProspectEnquirySourceList() As List(Of ProspectEnquirySource)
        Get
            ' Every source row, unfiltered and ordered by EnquirySourceID, each wrapped as a
            ' ProspectEnquirySource.
            Return Wrap(Rows("tblProspectEnquirySource", "", "EnquirySourceID"), Function(r) New ProspectEnquirySource(r))
        End Get
    End Property
End Class

Partial Public Class Client

    ''' <summary>The prospect the client was made from, Nothing if none.</summary>
    Public ReadOnly Property MyProspect() As Prospect
        Get
            ' The query runs on each read, with no caching.
            Dim ds As DataSet = Sys.DB.GetProspectByClientID(ClientID)
            If ds.Tables("view_AllProspect").Rows.Count = 0 Then Return Nothing
            ' When several rows match, the first one is used.
            Return New Prospect(ds.Tables("view_AllProspect").Rows(0))
        End Get
    End Property
End Class
