''' <summary>An activity group of items (tblActivityGroup) and the invoice group it prints under.</summary>
Partial Public Class ActivityGroup
    Inherits OTIISObject
    Implements IComparable

    ''' <summary>Groups sort by code, as the pickers list them.</summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
        ' String.Compare with two strings is culture-sensitive and case-sensitive, and Nothing
        ' sorts before any code. An obj of another type throws an InvalidCastException; obj of
        ' Nothing throws a NullReferenceException on .ActivityCode.
        Return String.Compare(ActivityCode, CType(obj, ActivityGroup).ActivityCode)
    End Function

    Public Sub New(ByVal Row As OTIISDataSet.tblActivityGroupRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' Used by ItemMaster.ActivityGroup. ActivityID is an Object so that a raw column value from
    ''' [Get] can be passed as it is; the result is Nothing when no row matches.
    ''' </summary>
    Friend Shared Function Find(ByVal ActivityID As Object) As ActivityGroup
        Dim r As DataRow = FirstRow("tblActivityGroup", "ActivityID=" & Q(ActivityID))
        If r Is Nothing Then Return Nothing
        Return New ActivityGroup(r)
    End Function

    Public ReadOnly Property ActivityID() As String
        Get
            Return GetStr("ActivityID")
        End Get
    End Property

    Public Property ActivityCode() As String
        Get
            ' ActivityCode lives in the Code column, which CompareTo and InvoiceGroup.ActivityRows
            ' order by.
            Return GetStr("Code")
        End Get
        Set(ByVal Value As String)
            [Set]("Code", Value)
        End Set
    End Property

    Public Property Description() As String
        Get
            Return GetStr("Description")
        End Get
        Set(ByVal Value As String)
            [Set]("Description", Value)
        End Set
    End Property

    Public Property InvoiceGroup() As InvoiceGroup
        Get
            ' Resolved from the InvoiceID column on each read, giving Nothing when the group row
            ' is missing. The setter reads Value.InvoiceID, so it needs a group that is not
            ' Nothing.
            Return InvoiceGroup.Find([Get]("InvoiceID"))
        End Get
        Set(ByVal Value As InvoiceGroup)
            [Set]("InvoiceID", Value.InvoiceID)
        End Set
    End Property

    Private Function ItemRows() As DataRow()
        ' Sorted by ItemCode; ItemMasterCount and GetItemMaster share this order, so an index is
        ' valid only against a count taken while the rows stay the same.
        Return Rows("tblItemMaster", "ActivityID=" & Q(ActivityID), "ItemCode")
    End Function

    Public ReadOnly Property ItemMasterCount() As Integer
        Get
            Return ItemRows().Length
        End Get
    End Property

    Public Function GetItemMaster(ByVal Index As Integer) As ItemMaster
        Return New ItemMaster(ItemRows()(Index))
    End Function

    Public Function GetAllItemMaster(ByVal Criteria As String) As DataView
        ' Criteria is matched over ItemCode, ItemName and Description, ANDed with this group's
        ' ActivityID, and the view is sorted by ItemCode.
        Return View("tblItemMaster", AndFilter("ActivityID=" & Q(ActivityID), LikeFilter(Criteria, "ItemCode", "ItemName", "Description")), "ItemCode")
    End Function

    Public Function GetAltDescription(ByVal LanguageID As Integer) As String
        ' Reads this group's text for the language from tblDictionary_Activity and gives
        ' String.Empty when there is none, unlike AvailableItem.AltItemName, which falls back to
        ' the name.
        Return GetAlt("tblDictionary_Activity", "ActivityID", ActivityID, LanguageID)
    End Function

    Public Sub SetAltDescription(ByVal LanguageID As Integer, ByVal Text As String)
        ' Overwrites an existing text for the language or adds one, so calling it twice for a
        ' language leaves a single row.
        SetAlt("tblDictionary_Activity", "ActivityID", ActivityID, LanguageID, Text)
    End Sub
End Class

''' <summary>An invoice group (tblInvoiceGroup): the heading activity groups print under.</summary>
Partial Public Class InvoiceGroup
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblInvoiceGroupRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' Called by ActivityGroup.InvoiceGroup with the raw InvoiceID column value; the result is
    ''' Nothing when no row matches.
    ''' </summary>
    Friend Shared Function Find(ByVal InvoiceID As Object) As InvoiceGroup
        Dim r As DataRow = FirstRow("tblInvoiceGroup", "InvoiceID=" & Q(InvoiceID))
        If r Is Nothing Then Return Nothing
        Return New InvoiceGroup(r)
    End Function

    Public ReadOnly Property InvoiceID() As String
        Get
            Return GetStr("InvoiceID")
        End Get
    End Property

    Public Property InvoiceCode() As String
        Get
            ' InvoiceCode maps to the InvoiceGroup column.
            Return GetStr("InvoiceGroup")
        End Get
        Set(ByVal Value As String)
            [Set]("InvoiceGroup", Value)
        End Set
    End Property

    Public Property Description() As String
        Get
            Return GetStr("Description")
        End Get
        Set(ByVal Value As String)
            [Set]("Description", Value)
        End Set
    End Property

    Private Function ActivityRows() As DataRow()
        ' The activity groups printed under this invoice group, sorted by Code; ActivityGroupCount
        ' and GetActivityGroup index into this order.
        Return Rows("tblActivityGroup", "InvoiceID=" & Q(InvoiceID), "Code")
    End Function

    Public ReadOnly Property ActivityGroupCount() As Integer
        Get
            Return ActivityRows().Length
        End Get
    End Property

    Public Function GetActivityGroup(ByVal Index As Integer) As ActivityGroup
        Return New ActivityGroup(ActivityRows()(Index))
    End Function

    Public Function GetAltDescription(ByVal LanguageID As Integer) As String
        ' Same lookup as ActivityGroup.GetAltDescription, against tblDictionary_Invoice keyed by
        ' InvoiceID.
        Return GetAlt("tblDictionary_Invoice", "InvoiceID", InvoiceID, LanguageID)
    End Function

    Public Sub SetAltDescription(ByVal LanguageID As Integer, ByVal Text As String)
        SetAlt("tblDictionary_Invoice", "InvoiceID", InvoiceID, LanguageID, Text)
    End Sub
End Class

''' <summary>An item of the catalogue (tblItemMaster) and its base prices per country (tblItemPrice).</summary>
Partial Public Class ItemMaster
    Inherits OTIISObject
    Implements IComparable

    ''' <summary>Items sort by code, as the pickers list them.</summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
        ' Same comparison as ActivityGroup.CompareTo, on ItemCode: culture-sensitive, Nothing
        ' first, and an obj of another type throws.
        Return String.Compare(ItemCode, CType(obj, ItemMaster).ItemCode)
    End Function

    Public Sub New(ByVal Row As OTIISDataSet.tblItemMasterRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' Used by ItemPrice.ItemMaster and AvailableItem.ItemMaster with a raw ItemID; the result is
    ''' Nothing when the item row is missing.
    ''' </summary>
    Friend Shared Function Find(ByVal ItemID As Object) As ItemMaster
        Dim r As DataRow = FirstRow("tblItemMaster", "ItemID=" & Q(ItemID))
        If r Is Nothing Then Return Nothing
        Return New ItemMaster(r)
    End Function

    Public ReadOnly Property ItemID() As String
        Get
            Return GetStr("ItemID")
        End Get
    End Property

    Public Property ItemCode() As String
        Get
            Return GetStr("ItemCode")
        End Get
        Set(ByVal Value As String)
            [Set]("ItemCode", Value)
        End Set
    End Property

    Public Property ItemName() As String
        Get
            Return GetStr("ItemName")
        End Get
        Set(ByVal Value As String)
            [Set]("ItemName", Value)
        End Set
    End Property

    Public Property Description() As String
        Get
            Return GetStr("Description")
        End Get
        Set(ByVal Value As String)
            [Set]("Description", Value)
        End Set
    End Property

    Public Property ItemType() As OTIISItemType
        Get
            ' The stored value is converted to the OTIISItemType enum on read and stored as the
            ' enum on write.
            Return [Get]("ItemType")
        End Get
        Set(ByVal Value As OTIISItemType)
            [Set]("ItemType", Value)
        End Set
    End Property

    Public Property AllowDiscount() As Boolean
        Get
            ' AllowDiscount maps to the Discount column, IsTaskTimerItem to TaskTimer and
            ' LoyaltyCreditItem to LoyaltyCredit.
            Return [Get]("Discount")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("Discount", Value)
        End Set
    End Property

    Public Property IsTaskTimerItem() As Boolean
        Get
            Return [Get]("TaskTimer")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("TaskTimer", Value)
        End Set
    End Property

    Public Property LoyaltyCreditItem() As Boolean
        Get
            Return [Get]("LoyaltyCredit")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("LoyaltyCredit", Value)
        End Set
    End Property

    Public Property ActivityGroup() As ActivityGroup
        Get
            Return ActivityGroup.Find([Get]("ActivityID"))
        End Get
        Set(ByVal Value As ActivityGroup)
            [Set]("ActivityID", Value.ActivityID)
        End Set
    End Property

    Public Property ChargeType() As ChargeType
        Get
            ' The stored ChargeType value is looked up in tblChargeType on each read, giving
            ' Nothing when no row matches. ItemPrice.ChargeType and AvailableItem.ChargeType read
            ' .ChargeType from this result, so they need the row to exist.
            Dim r As DataRow = FirstRow("tblChargeType", "ChargeType=" & Q([Get]("ChargeType")))
            If r Is Nothing Then Return Nothing
            Return New ChargeType(r)
        End Get
        Set(ByVal Value As ChargeType)
            ' The enum is stored as its integer value.
            [Set]("ChargeType", CInt(Value.ChargeType))
        End Set
    End Property

    Private Function PriceRows() As DataRow()
        ' One query per call, sorted by CountryCode; ItemPriceCount counts these rows.
        Return Rows("tblItemPrice", "ItemID=" & Q(ItemID), "CountryCode")
    End Function

    Public ReadOnly Property ItemPriceCount() As Integer
        Get
            Return PriceRows().Length
        End Get
    End Property

    Public Function GetItemPrice(ByVal CountryCode As String) As ItemPrice
        ' Both ItemID and CountryCode must match; the result is Nothing when the item has no price
        ' for that country.
        Dim r As DataRow = FirstRow("tblItemPrice", "ItemID=" & Q(ItemID) & " AND CountryCode=" & Q(CountryCode))
        If r Is Nothing Then Return Nothing
        Return New ItemPrice(r)
    End Function

    Public Function GetAllItemPrice() As DataView
        ' Unlike GetItemPrice, this returns the prices for every country as a DataView sorted by
        ' CountryCode.
        Return View("tblItemPrice", "ItemID=" & Q(ItemID), "CountryCode")
    End Function

    Public Function GetAltDescription(ByVal LanguageID As Integer) As String
        ' Item texts live in tblDictionary keyed by ItemID, the same table
        ' AvailableItem.AltItemName reads.
        Return GetAlt("tblDictionary", "ItemID", ItemID, LanguageID)
    End Function

    Public Sub SetAltDescription(ByVal LanguageID As Integer, ByVal Text As String)
        SetAlt("tblDictionary", "ItemID", ItemID, LanguageID, Text)
    End Sub
End Class

''' <summary>The base price, charge unit and taxes of an item in one country (tblItemPrice).</summary>
Partial Public Class ItemPrice
    Inherits OTIISObject
    Implements IComparable

    ''' <summary>Prices sort by item name, as the site allocation lists them.</summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
        ' ItemName goes through ItemMaster.Find on both sides, so each comparison runs two item
        ' lookups and needs each price's item to exist.
        Return String.Compare(ItemName, CType(obj, ItemPrice).ItemName)
    End Function

    Public Sub New(ByVal Row As OTIISDataSet.tblItemPriceRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property ItemID() As String
        Get
            Return GetStr("ItemID")
        End Get
    End Property

    Public Property BasePrice() As Decimal
        Get
            ' BasePrice is what AvailableItem.CurrentPrice and the Decimal conversion below start
            ' from.
            Return [Get]("BasePrice")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("BasePrice", Value)
        End Set
    End Property

    Public Property LoyaltyCreditRate() As Decimal
        Get
            Return [Get]("LoyaltyCreditRate")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("LoyaltyCreditRate", Value)
        End Set
    End Property

    Public ReadOnly Property ItemMaster() As ItemMaster
        Get
            ' Resolved from ItemID on each read; ItemName, ItemType and ChargeType below each call
            ' it again.
            Return ItemMaster.Find(ItemID)
        End Get
    End Property

    ''' <summary>A price used as an amount is its base price.</summary>
    Public Shared Widening Operator CType(ByVal Price As ItemPrice) As Decimal
        ' A missing price converts to 0, so Dim d As Decimal = someAvailableItem.ItemPrice gives 0
        ' instead of throwing, and a price whose BasePrice is 12.50 converts to 12.50.
        If Price Is Nothing Then Return 0D
        Return Price.BasePrice
    End Operator

    Public ReadOnly Property ItemName() As String
        Get
            Return ItemMaster.ItemName
        End Get
    End Property

    Public ReadOnly Property ItemType() As OTIISItemType
        Get
            Return ItemMaster.ItemType
        End Get
    End Property

    Public ReadOnly Property ChargeType() As OTIISChargeType
        Get
            ' Two lookups, the item and then its ChargeType row, return the enum that row holds.
            Return ItemMaster.ChargeType.ChargeType
        End Get
    End Property

    Public ReadOnly Property Country() As Country
        Get
            ' Each price row holds its own CountryCode, which is also passed with each tax code
            ' below.
            Return OTIISSystem.GetCountryByCode(GetStr("CountryCode"))
        End Get
    End Property

    Public Property ChargeUnit() As ChargeUnit
        Get
            ' Looks up tblChargeUnit by the value in the ChargeUnit column, giving Nothing when no
            ' unit row matches.
            Dim r As DataRow = FirstRow("tblChargeUnit", "UnitCode=" & Q([Get]("ChargeUnit")))
            If r Is Nothing Then Return Nothing
            Return New ChargeUnit(r)
        End Get
        Set(ByVal Value As ChargeUnit)
            ' Stored as the integer of Value.UnitCode; passing Nothing throws a
            ' NullReferenceException, which is why clearing goes through SetChargeByUnitNull.
            [Set]("ChargeUnit", CInt(Value.UnitCode))
        End Set
    End Property

    Public Sub SetChargeByUnitNull()
        ' Hands Nothing to [Set] for the ChargeUnit column; this is the only way this class offers
        ' to clear the unit.
        [Set]("ChargeUnit", Nothing)
    End Sub

    Public Property Tax() As Tax
        Get
            ' Tax.Find receives this price's CountryCode together with the stored TaxCode.
            Return Tax.Find(GetStr("CountryCode"), [Get]("TaxCode"))
        End Get
        Set(ByVal Value As Tax)
            [Set]("TaxCode", Value.TaxCode)
        End Set
    End Property

    Public Sub SetTaxFree()
        ' Passes Nothing to [Set] for TaxCode; AvailableItem.TaxRate gives 0 whenever Tax is
        ' Nothing.
        [Set]("TaxCode", Nothing)
    End Sub

    Public Property ServiceTax() As ServiceTax
        Get
            ' Same pattern as Tax, with the ServiceTaxCode column and ServiceTax.Find.
            Return ServiceTax.Find(GetStr("CountryCode"), [Get]("ServiceTaxCode"))
        End Get
        Set(ByVal Value As ServiceTax)
            [Set]("ServiceTaxCode", Value.TaxCode)
        End Set
    End Property

    Public Sub RemoveServiceTax()
        [Set]("ServiceTaxCode", Nothing)
    End Sub

    Public Property WithHoldTax() As WithHoldingTax
        Get
            ' The property is WithHoldTax, but the column and type are WithHoldingTax; the lookup
            ' again takes the row's CountryCode.
            Return WithHoldingTax.Find(GetStr("CountryCode"), [Get]("WithHoldingTax"))
        End Get
        Set(ByVal Value As WithHoldingTax)
            [Set]("WithHoldingTax", Value.TaxCode)
        End Set
    End Property

    Public Sub RemoveWithHoldTax()
        ' Clears the withholding tax code in the same way that SetTaxFree clears TaxCode.
        [Set]("WithHoldingTax", Nothing)
    End Sub
End Class

''' <summary>
''' An item available on a site (tblAvailableItem): the catalogue item, priced at the base price
''' of the site's country times the site's offset; mark-up items are priced at cost plus MarkUp %.
''' </summary>
Partial Public Class AvailableItem
    Inherits OTIISObject
    Implements IComparable

    ''' <summary>Items sort by code, as the pickers list them.</summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
        ' Same comparison as ItemMaster.CompareTo, by ItemCode read through the catalogue item.
        Return String.Compare(ItemCode, CType(obj, AvailableItem).ItemCode)
    End Function

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Friend Shared Function Find(ByVal SiteID As String, ByVal ItemID As Object) As AvailableItem
        ' SiteID and ItemID must both match; the result is Nothing when the item is not offered on
        ' that site.
        Dim r As DataRow = FirstRow("tblAvailableItem", "SiteID=" & Q(SiteID) & " AND ItemID=" & Q(ItemID))
        If r Is Nothing Then Return Nothing
        Return New AvailableItem(r)
    End Function

    Public ReadOnly Property ItemID() As String
        Get
            Return GetStr("ItemID")
        End Get
    End Property

    Public ReadOnly Property SiteID() As String
        Get
            Return GetStr("SiteID")
        End Get
    End Property

    Public ReadOnly Property ItemMaster() As ItemMaster
        Get
            ' Each catalogue property below calls this again, so each one does its own lookup by
            ' ItemID.
            Return ItemMaster.Find(ItemID)
        End Get
    End Property

    Public ReadOnly Property ItemPrice() As ItemPrice
        Get
            ' The price comes from the CountryCode stored on this row; the result is Nothing when
            ' the item has no price in that country.
            Return ItemMaster.GetItemPrice(GetStr("CountryCode"))
        End Get
    End Property

    Public ReadOnly Property ItemCode() As String
        Get
            Return ItemMaster.ItemCode
        End Get
    End Property

    Public ReadOnly Property ItemName() As String
        Get
            Return ItemMaster.ItemName
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return ItemMaster.Description
        End Get
    End Property

    Public ReadOnly Property ItemType() As OTIISItemType
        Get
            Return ItemMaster.ItemType
        End Get
    End Property

    Public ReadOnly Property ChargeType() As OTIISChargeType
        Get
            Return ItemMaster.ChargeType.ChargeType
        End Get
    End Property

    Public ReadOnly Property ChargeUnit() As ChargeUnit
        Get
            ' Needs ItemPrice, which is Nothing when the country has no price for the item.
            Return ItemPrice.ChargeUnit
        End Get
    End Property

    Public ReadOnly Property ActivityGroup() As ActivityGroup
        Get
            Return ItemMaster.ActivityGroup
        End Get
    End Property

    Public ReadOnly Property ActivityID() As String
        Get
            ' Reached through ItemMaster and its ActivityGroup, so both must exist.
            Return ActivityGroup.ActivityID
        End Get
    End Property

    Public ReadOnly Property ActivityCode() As String
        Get
            Return ActivityGroup.ActivityCode
        End Get
    End Property

    Public ReadOnly Property AllowDiscount() As Boolean
        Get
            Return ItemMaster.AllowDiscount
        End Get
    End Property

    Public ReadOnly Property IsTaskTimerItem() As Boolean
        Get
            Return ItemMaster.IsTaskTimerItem
        End Get
    End Property

    Public ReadOnly Property IsMarkUpItem() As Boolean
        Get
            ' IsNull is checked before CDec, so a DBNull MarkUp never reaches the conversion. A
            ' MarkUp of 0 counts as no mark-up, and the item is then priced from the base price.
            Return Not _Row.IsNull("MarkUp") AndAlso CDec(_Row("MarkUp")) <> 0D
        End Get
    End Property

    Public Property OffSet() As Decimal
        Get
            ' The offset multiplies the base price in CurrentPrice, where a DBNull offset means no
            ' offset.
            Return [Get]("OffSet")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("OffSet", Value)
        End Set
    End Property

    ''' <summary>The list price on the site; for a mark-up item, BaseCost plus the mark-up.</summary>
    Public Function CurrentPrice(Optional ByVal BaseCost As Decimal = 0D) As Decimal
        ' For a mark-up item, MarkUp 20 with BaseCost 50 gives 50 * 1.20 = 60, and the catalogue
        ' price is not used. Called without BaseCost, as UnitPrice does, a mark-up item prices at
        ' 0.
        If IsMarkUpItem Then Return BaseCost * (1D + CDec(_Row("MarkUp")) / 100D)
        Dim p As ItemPrice = ItemPrice
        ' An item with no price for its country is worth 0 rather than throwing.
        If p Is Nothing Then Return 0D
        ' A null offset leaves the base price as it is; otherwise base 100 with offset 0.9 gives
        ' 90.
        If _Row.IsNull("OffSet") Then Return p.BasePrice
        Return p.BasePrice * OffSet
    End Function

    Public ReadOnly Property UnitPrice() As Decimal
        Get
            ' Calls CurrentPrice with BaseCost 0, so this is 0 for mark-up items.
            Return CurrentPrice()
        End Get
    End Property

    ''' <summary>The price for the task-timer group: the base price times the group's offset for the item.</summary>
    Public Function GetTaskTimerPrice(ByVal Group As TaskTimerGroup) As Decimal
        ' Without a group, the normal site price applies.
        If Group Is Nothing Then Return CurrentPrice()
        ' The group offset is looked up per group, item and this row's CountryCode; GroupID is
        ' joined into the filter as it is.
        Dim r As DataRow = FirstRow("tblTaskTimerOffSet", "GroupID=" & Group.GroupID & " AND ItemID=" & Q(ItemID) & " AND CountryCode=" & Q(GetStr("CountryCode")))
        ' With no offset row or a null offset, the price falls back to CurrentPrice, which
        ' includes the site offset and the mark-up.
        If r Is Nothing OrElse r.IsNull("OffSet") Then Return CurrentPrice()
        ' A group offset replaces the site offset instead of adding to it: base 100 with group
        ' offset 0.8 gives 80, whatever the site's OffSet is. This line needs ItemPrice to exist.
        Return ItemPrice.BasePrice * CDec(r("OffSet"))
    End Function

    ''' <summary>The task-timer price for the current user's group.</summary>
    Public ReadOnly Property TaskTimerPrice() As Decimal
        Get
            ' The current user's TaskTimerGroup goes to GetTaskTimerPrice, so a user without a
            ' group gets CurrentPrice.
            Return GetTaskTimerPrice(Sys.CurrentUser.TaskTimerGroup)
        End Get
    End Property

    ''' <summary>The rate in % of the item's tax on Day, 0 when tax free.</summary>
    Public Function TaxRate(ByVal Day As Date) As Decimal
        Dim p As ItemPrice = ItemPrice
        ' A missing price and a tax-free price both give 0; otherwise the rate is the one
        ' Tax.RateOn gives for Day.
        If p Is Nothing OrElse p.Tax Is Nothing Then Return 0D
        Return p.Tax.RateOn(Day)
    End Function

    Public Function WithHoldingTaxRate(ByVal Day As Date) As Decimal
        Dim p As ItemPrice = ItemPrice
        ' Same pattern for withholding tax: 0 when there is no price or no withholding tax,
        ' otherwise its rate on Day.
        If p Is Nothing OrElse p.WithHoldTax Is Nothing Then Return 0D
        Return p.WithHoldTax.RateOn(Day)
    End Function

    ''' <summary>The item's name in the language (tblDictionary), else its name.</summary>
    Public Function AltItemName(ByVal LanguageID As Integer) As String
        ' Reads tblDictionary directly rather than through GetAlt because the fallback differs: no
        ' row or a null text gives ItemName here, where GetAlt gives String.Empty.
        Dim r As DataRow = FirstRow("tblDictionary", "ItemID=" & Q(ItemID) & " AND LanguageID=" & LanguageID)
        If r Is Nothing OrElse r.IsNull("AltDescription") Then Return ItemName
        Return CStr(r("AltDescription"))
    End Function
End Class

''' <summary>The descriptions of groups and items in other languages (tblDictionary, tblDictionary_Activity, tblDictionary_Invoice).</summary>
Friend Module AltDescriptions

    Friend Function GetAlt(ByVal TableName As String, ByVal KeyColumn As String, ByVal Key As String, ByVal LanguageID As Integer) As String
        ' One function serves all three dictionary tables because only the table and key column
        ' names differ; LanguageID is joined into the filter as a plain integer.
        Dim r As DataRow = FirstRow(TableName, KeyColumn & "=" & Q(Key) & " AND LanguageID=" & LanguageID)
        ' A missing row and a DBNull text both come back as String.Empty, so callers cannot tell a
        ' missing translation from an empty one.
        If r Is Nothing OrElse r.IsNull("AltDescription") Then Return String.Empty
        Return CStr(r("AltDescription"))
    End Function

    Friend Sub SetAlt(ByVal TableName As String, ByVal KeyColumn As String, ByVal Key As String, ByVal LanguageID As Integer, ByVal Text As String)
        Dim r As DataRow = FirstRow(TableName, KeyColumn & "=" & Q(Key) & " AND LanguageID=" & LanguageID)
        ' An existing text for this key and language is overwritten in place, and the Return stops
        ' a second row from being added, so each key and language keeps one row.
        If r IsNot Nothing Then
            r("AltDescription") = Text
            Return
        End If
        ' Otherwise a new row carries the key, the language and the text, and AddRow adds it to
        ' the table.
        r = NewRow(TableName)
        r(KeyColumn) = Key
        r("LanguageID") = LanguageID
        r("AltDescription") = Text
        AddRow(r)
    End Sub
End Module
