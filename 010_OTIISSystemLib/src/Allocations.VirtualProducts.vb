' The virtual office products set up in Tools: the items sold online (tblVirtualOfficeProduct),
' the packaged products (tblVirtualOfficePackage, tblVirtualOfficePackagedItem), the
' promotions per site and item (tblVirtualOfficePromotion) and the set-up fees per site
' (tblSiteSetUpFee). They are read from the database when first needed.

Friend Module VirtualProductData

    ''' <summary>The virtual office items of the item master (virtual office and coworking).</summary>
    Friend Function VirtualItemFilter() As String
        ' Builds an IN filter from the numeric values of the two item types, so it can be joined
        ' with other filters through AndFilter.
        Return "ItemType IN (" & CInt(OTIISItemType.VirtualOffice) & "," & CInt(OTIISItemType.VirtualOfficeCoworking) & ")"
    End Function

    ''' <summary>Reads the table from the database once (when it has no row yet).</summary>
    Friend Sub LoadOnce(ByVal TableName As String, ByVal Read As Func(Of DataSet))
        ' An empty table counts as not loaded, so a table for which the database returns no rows
        ' is read again on every call.
        If Tbl(TableName).Rows.Count = 0 Then MergeRows(Read())
    End Sub
End Module

''' <summary>The virtual office items, each marked Active when it is sold online (tblVirtualOfficeProductView).</summary>
Public Class VirtualOfficeProductView
    Inherits OTIISDataView

    ''' <summary>
    ''' Both selections are kept so that setting either one rebuilds the RowFilter from both.
    ''' </summary>
    Private _ActivityGroup As ActivityGroup
    Private _Criteria As String = String.Empty

    Friend Sub New()
        ' MakeTable is Shared because it runs as an argument to MyBase.New, before the object
        ' exists.
        MyBase.New(MakeTable(), "", "ItemCode")
    End Sub

    ''' <summary>
    ''' Builds a table apart from the stored ones: one row per virtual office item, with the online
    ''' description when the item is sold online and the item master's otherwise, and Active set
    ''' exactly when a product row exists.
    ''' </summary>
    Private Shared Function MakeTable() As DataTable
        LoadOnce("tblVirtualOfficeProduct", Function() Sys.DB.GetAllVirtualOfficeProducts())
        Dim t As New DataTable("tblVirtualOfficeProductView")
        For Each c As String In New String() {"ItemID", "ItemCode", "Description", "ActivityID"}
            t.Columns.Add(c, GetType(String))
        Next
        t.Columns.Add("Active", GetType(Boolean))
        For Each i As DataRow In Rows("tblItemMaster", VirtualItemFilter())
            Dim p As DataRow = FirstRow("tblVirtualOfficeProduct", "ItemID=" & Q(i("ItemID")))
            t.Rows.Add(i("ItemID"), i("ItemCode"), If(p Is Nothing, i("Description"), p("Description")), i("ActivityID"), p IsNot Nothing)
        Next
        ' AcceptChanges leaves the built rows unchanged rather than added, so they are not pending
        ' new rows.
        t.AcceptChanges()
        Return t
    End Function

    Private Sub ApplyFilter()
        ' A Nothing activity group drops that part, and AndFilter joins what remains with the text
        ' search on code and description.
        RowFilter = AndFilter(If(_ActivityGroup Is Nothing, "", "ActivityID=" & Q(CStr(_ActivityGroup.ActivityID))), LikeFilter(_Criteria, "ItemCode", "Description"))
    End Sub

    Public WriteOnly Property ActivityGroup() As ActivityGroup
        Set(ByVal Value As ActivityGroup)
            _ActivityGroup = Value
            ApplyFilter()
        End Set
    End Property

    Public WriteOnly Property Criteria() As String
        Set(ByVal Value As String)
            _Criteria = Value
            ApplyFilter()
        End Set
    End Property
End Class

''' <summary>A packaged virtual office product: an item that groups other items (tblVirtualOfficePackagedItem); Active when offered (tblVirtualOfficePackage).</summary>
Public Class VirtualOfficePackage
    Inherits OTIISObject

    Friend Sub New(ByVal ItemRow As DataRow)
        MyBase.New(ItemRow)
    End Sub

    Public ReadOnly Property ItemCode() As String
        Get
            Return GetStr("ItemCode")
        End Get
    End Property

    Public Property Description() As String
        Get
            Return GetStr("Description")
        End Get
        Set(ByVal Value As String)
            [Set]("Description", Value)
        End Set
    End Property

    Public Property Active() As Boolean
        Get
            ' Active is the presence of an offer row for the item; there is no flag column.
            Return FirstRow("tblVirtualOfficePackage", "ItemID=" & Q(_Row("ItemID"))) IsNot Nothing
        End Get
        Set(ByVal Value As Boolean)
            Dim r As DataRow = FirstRow("tblVirtualOfficePackage", "ItemID=" & Q(_Row("ItemID")))
            ' Only a change adds or deletes: setting True when the row exists, or False when none
            ' exists, does nothing.
            If Value AndAlso r Is Nothing Then
                r = NewRow("tblVirtualOfficePackage")
                r("ItemID") = _Row("ItemID")
                AddRow(r)
            ElseIf Not Value AndAlso r IsNot Nothing Then
                r.Delete()
            End If
        End Set
    End Property
End Class

Public Class VirtualOfficePackageView
    Inherits OTIISDataView

    Friend Sub New()
        MyBase.New(MakeTable(), "", "ItemCode")
    End Sub

    Private Shared Function MakeTable() As DataTable
        ' The packaged items must be loaded first, since an item counts as a package when it is
        ' the PackageID of one of them.
        LoadOnce("tblVirtualOfficePackagedItem", Function() Sys.DB.GetAllVirtualOfficePackageItems())
        Dim t As New DataTable("tblVirtualOfficePackageView")
        For Each c As String In New String() {"ItemID", "ItemCode", "Description"}
            t.Columns.Add(c, GetType(String))
        Next
        t.Columns.Add("Active", GetType(Boolean))
        For Each i As DataRow In Rows("tblItemMaster")
            Dim IsPackage As Boolean = FirstRow("tblVirtualOfficePackagedItem", "PackageID=" & Q(i("ItemID"))) IsNot Nothing
            Dim Offered As Boolean = FirstRow("tblVirtualOfficePackage", "ItemID=" & Q(i("ItemID"))) IsNot Nothing
            ' An item is listed when it groups items or is offered, and Active shows whether it is
            ' offered; an offered item that groups nothing still appears.
            If IsPackage OrElse Offered Then t.Rows.Add(i("ItemID"), i("ItemCode"), i("Description"), Offered)
        Next
        t.AcceptChanges()
        Return t
    End Function

    Public Function GetVirtualOfficePackage(ByVal Index As Integer) As VirtualOfficePackage
        ' The package wraps the item master row found by the listed row's ItemID, so its
        ' Description setter changes the item master rather than the listed row.
        Return New VirtualOfficePackage(FirstRow("tblItemMaster", "ItemID=" & Q(RowAt(Index)("ItemID"))))
    End Function
End Class

''' <summary>A discount on a virtual office item at a site for the first months; a period of 0 months is an inactive promotion.</summary>
Partial Public Class VirtualOfficePromotion

    Public ReadOnly Property SiteName() As String
        Get
            Return OTIISSystem.GetSite(GetStr("SiteID")).SiteName
        End Get
    End Property

    Public ReadOnly Property ItemCode() As String
        Get
            Return ItemMaster.Find([Get]("ItemID")).ItemCode
        End Get
    End Property

    ''' <summary>The discounted months.</summary>
    Public Property DiscountPeriod() As Integer
        Get
            Return [Get]("DiscountPeriod")
        End Get
        Set(ByVal Value As Integer)
            ' The period is stored as a Short, so a value above 32767 throws in CShort.
            [Set]("DiscountPeriod", CShort(Value))
        End Set
    End Property

    Public Property Active() As Boolean
        Get
            Return DiscountPeriod > 0
        End Get
        Set(ByVal Value As Boolean)
            ' Setting False clears the period; setting True leaves it as it is, so a cleared
            ' promotion becomes active again only by giving it a period above 0.
            If Not Value Then DiscountPeriod = 0
        End Set
    End Property

    Public Property Notes() As String
        Get
            Return GetStr("Notes")
        End Get
        Set(ByVal Value As String)
            [Set]("Notes", Value)
        End Set
    End Property
End Class

''' <summary>The promotions, filtered by country, site and item (tblVirtualOfficePromotionView).</summary>
Public Class VirtualOfficePromotionView
    Inherits OTIISDataView

    ''' <summary>
    ''' The selections; Nothing means no filter at that level.
    ''' </summary>
    Private _Country As Country
    Private _Site As Site
    Private _Item As ItemMaster

    Friend Sub New()
        MyBase.New(New DataTable("tblVirtualOfficePromotionView"))
        For Each c As String In New String() {"SiteID", "ItemID", "SiteName", "ItemCode", "Notes"}
            Table.Columns.Add(c, GetType(String))
        Next
        Table.Columns.Add("DiscountPeriod", GetType(Integer))
        Table.Columns.Add("DiscountRate", GetType(Decimal))
        Table.Columns.Add("Active", GetType(Boolean))
        Sort = "SiteName, ItemCode"
        Fill()
    End Sub

    ''' <summary>Lists the promotions of the selected country's sites (or the selected site) and item.</summary>
    Private Sub Fill()
        ' Each call rebuilds the list from the stored promotions, which is why every selection
        ' setter calls it.
        Table.Clear()
        For Each r As DataRow In Rows("tblVirtualOfficePromotion", "", "SiteID")
            Dim s As Site = OTIISSystem.GetSite(CStr(r("SiteID")))
            ' Promotions whose site cannot be found are skipped; a selected country keeps only
            ' sites whose country code matches.
            If s Is Nothing OrElse (_Country IsNot Nothing AndAlso s.Country.CountryCode <> _Country.CountryCode) Then Continue For
            ' A selected site or item narrows the list further; the site filter applies together
            ' with the country filter, so a site of another country lists nothing.
            If (_Site IsNot Nothing AndAlso s.SiteID <> _Site.SiteID) OrElse (_Item IsNot Nothing AndAlso CStr(r("ItemID")) <> _Item.ItemID) Then Continue For
            Dim p As New VirtualOfficePromotion(r)
            Table.Rows.Add(r("SiteID"), r("ItemID"), p.SiteName, p.ItemCode, p.Notes, p.DiscountPeriod, p.DiscountRate, p.Active)
        Next
        Table.AcceptChanges()
    End Sub

    Public WriteOnly Property SelectedCountry() As Country
        Set(ByVal Value As Country)
            _Country = Value
            Fill()
        End Set
    End Property

    Public WriteOnly Property SelectedSite() As Site
        Set(ByVal Value As Site)
            _Site = Value
            Fill()
        End Set
    End Property

    Public WriteOnly Property SelectedItemMaster() As ItemMaster
        Set(ByVal Value As ItemMaster)
            _Item = Value
            Fill()
        End Set
    End Property

    Private Function PromotionRow(ByVal Index As Integer) As DataRow
        ' The listed row only copies the promotion, so the stored row is found again by its site
        ' and item.
        Return FirstRow("tblVirtualOfficePromotion", "SiteID=" & Q(RowAt(Index)("SiteID")) & " AND ItemID=" & Q(RowAt(Index)("ItemID")))
    End Function

    Public Function GetVirtualOfficePromotion(ByVal Index As Integer) As VirtualOfficePromotion
        Return New VirtualOfficePromotion(PromotionRow(Index))
    End Function

    Public Sub RemoveVirtualOfficePromotion(ByVal Index As Integer)
        ' The stored row is found and deleted before the listed row, since a deleted row's values
        ' can no longer be read.
        PromotionRow(Index).Delete()
        RowAt(Index).Delete()
    End Sub
End Class

''' <summary>The sites with the price of their set-up fee of one kind (view_SetUpFeeItem), filtered by country and city.</summary>
Public Class SetUpFeeItemView
    Inherits OTIISDataView

    Private _Type As OTIISSetUpFeeType
    Private _Country As Country
    Private _City As City

    Friend Sub New(ByVal SetUpFeeType As OTIISSetUpFeeType)
        MyBase.New(New DataTable("view_SetUpFeeItem"))
        _Type = SetUpFeeType
        For Each c As String In New String() {"SiteID", "SiteName", "ItemCode"}
            Table.Columns.Add(c, GetType(String))
        Next
        Table.Columns.Add("Price", GetType(Decimal))
        Sort = "SiteName"
    End Sub

    ''' <summary>
    ''' Setting the country or city does not refill the list; LoadFilter must be called after them.
    ''' </summary>
    Public WriteOnly Property SelectedCountry() As Country
        Set(ByVal Value As Country)
            _Country = Value
        End Set
    End Property

    ''' <summary>Nothing: all cities of the country.</summary>
    Public WriteOnly Property SelectedCity() As City
        Set(ByVal Value As City)
            _City = Value
        End Set
    End Property

    ''' <summary>Lists the sites of the selected country (and city) with their set-up fee item.</summary>
    Public Sub LoadFilter()
        LoadOnce("tblSiteSetUpFee", Function() Sys.DB.GetSiteSetUpFeeItems())
        Table.Clear()
        ' Without a selected country the list stays empty.
        If _Country Is Nothing Then Return
        For Each s As Site In _Country.Sites
            ' A selected city keeps only the sites whose location city equals it.
            If _City IsNot Nothing AndAlso Not s.Location.City.Equals(_City) Then Continue For
            Dim i As AvailableItem = s.GetSetUpFeeItem(_Type)
            ' A site without a set-up fee item of this kind is still listed, with no code and no
            ' price.
            If i Is Nothing Then
                Table.Rows.Add(s.SiteID, s.SiteName, DBNull.Value, DBNull.Value)
            Else
                ' The price is the item's current price at the time the list is loaded.
                Table.Rows.Add(s.SiteID, s.SiteName, i.ItemCode, i.CurrentPrice())
            End If
        Next
        Table.AcceptChanges()
    End Sub

    Public Function GetSite(ByVal Index As Integer) As Site
        Return OTIISSystem.GetSite(CStr(RowAt(Index)("SiteID")))
    End Function
End Class

Partial Public Class Country

    ''' <summary>A promotion of the item at the site, or at every site of the country when Site is Nothing.</summary>
    Public Sub AddVirtualOfficePromotion(ByVal Site As Site, ByVal Item As ItemMaster, ByVal DiscountPeriod As Integer, ByVal DiscountRate As Decimal, ByVal Active As Boolean, ByVal Notes As String)
        ' When Site is Nothing the promotion is written for every site of the country; at each
        ' site an existing promotion of the item is updated instead of a second one being added.
        LoadOnce("tblVirtualOfficePromotion", Function() Sys.DB.GetAllVirtualOfficePromotions())
        For Each s As Site In If(Site Is Nothing, Sites, New List(Of Site) From {Site})
            Dim r As DataRow = FirstRow("tblVirtualOfficePromotion", "SiteID=" & Q(s.SiteID) & " AND ItemID=" & Q(Item.ItemID))
            If r Is Nothing Then
                r = NewRow("tblVirtualOfficePromotion")
                r("SiteID") = s.SiteID
                r("ItemID") = Item.ItemID
            End If
            ' An inactive promotion is stored with a period of 0 while its rate and notes are
            ' still saved, which is how the promotion views and GetVirtualOfficePromotion read it
            ' as inactive.
            r("DiscountPeriod") = CShort(If(Active, DiscountPeriod, 0))
            r("DiscountRate") = DiscountRate
            r("Notes") = Notes
            ' Only a new row is still detached here, so only new rows are added to the table.
            If r.RowState = DataRowState.Detached Then AddRow(r)
        Next
    End Sub
End Class

Partial Public Class OTIISSystem

    Public Function GetAllVirtualOfficeProducts() As VirtualOfficeProductView
        Return New VirtualOfficeProductView()
    End Function

    Public Function GetAllVirtualOfficePackages() As VirtualOfficePackageView
        ' Packages are loaded here before the view is built, because the view's MakeTable reads
        ' the offered packages to decide what to list.
        LoadOnce("tblVirtualOfficePackage", Function() _DB.GetAllVirtualOfficePackageItems())
        Return New VirtualOfficePackageView()
    End Function

    Public Function GetAllVirtualOfficePrmotion() As VirtualOfficePromotionView
        LoadOnce("tblVirtualOfficePromotion", Function() _DB.GetAllVirtualOfficePromotions())
        Return New VirtualOfficePromotionView()
    End Function

    ''' <summary>The active promotion of the item at the site, Nothing when there is none.</summary>
    Public Function GetVirtualOfficePromotion(ByVal ItemID As String, ByVal SiteID As String) As VirtualOfficePromotion
        LoadOnce("tblVirtualOfficePromotion", Function() _DB.GetAllVirtualOfficePromotions())
        ' Only promotions with a period above 0 are returned, so an inactive one reads as none.
        Dim r As DataRow = FirstRow("tblVirtualOfficePromotion", "SiteID=" & Q(SiteID) & " AND ItemID=" & Q(ItemID) & " AND DiscountPeriod > 0")
        If r Is Nothing Then Return Nothing
        Return New VirtualOfficePromotion(r)
    End Function

    Public Function GetAllVirtualOfficeSetUpFees() As SetUpFeeItemView
        Return New SetUpFeeItemView(OTIISSetUpFeeType.VirtualOfficeSetUpFee)
    End Function

    Public Function GetAllCoworkingSetUpFees() As SetUpFeeItemView
        Return New SetUpFeeItemView(OTIISSetUpFeeType.CoworkingSetUpFee)
    End Function

    ''' <summary>The virtual office items of the item master whose code or name holds the text.</summary>
    Public Function GetAllVirtualOfficeItemView(ByVal Criteria As String) As DataView
        ' The text is matched against the code and the item name, within the virtual office item
        ' types only.
        Return View("tblItemMaster", AndFilter(VirtualItemFilter(), LikeFilter(Criteria, "ItemCode", "ItemName")), "ItemCode")
    End Function
End Class
