''' <summary>
''' A tax code of a country (tblTax) and its rates over time (tblTaxRate). Service and
''' withholding taxes are kept the same way in their own tables.
''' </summary>
Partial Public Class Tax
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblTaxRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' Every rate query and insert in Tax goes through this name. This covers RateFilter, RateRows,
    ''' GetTaxRate, AddRate and GetAllTaxRate. ServiceTax and WithHoldingTax override it, so the
    ''' same methods serve all three rate tables.
    ''' </summary>
    Friend Overridable ReadOnly Property RateTable() As String
        Get
            Return "tblTaxRate"
        End Get
    End Property

    Friend Shared Function Find(ByVal CountryCode As String, ByVal TaxCode As Object) As Tax
        ' A missing code returns Nothing before any filter is built. Tax.Find searches tblTax
        ' only; the subclasses shadow it to search their own tables.
        If TaxCode Is Nothing Then Return Nothing
        Dim r As DataRow = FirstRow("tblTax", "CountryCode=" & Q(CountryCode) & " AND TaxCode=" & Q(TaxCode))
        If r Is Nothing Then Return Nothing
        Return New Tax(r)
    End Function

    Public ReadOnly Property TaxCode() As String
        Get
            Return GetStr("TaxCode")
        End Get
    End Property

    Public ReadOnly Property CountryCode() As String
        Get
            Return GetStr("CountryCode")
        End Get
    End Property

    Public Property TaxName() As String
        Get
            Return GetStr("Name")
        End Get
        Set(ByVal Value As String)
            [Set]("Name", Value)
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

    Public Property TaxLevels() As Integer
        Get
            Return [Get]("TaxLevel")
        End Get
        Set(ByVal Value As Integer)
            [Set]("TaxLevel", Value)
        End Set
    End Property

    Public Property TaxRoundDown() As Boolean
        Get
            Return [Get]("RoundDown")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("RoundDown", Value)
        End Set
    End Property

    Friend Function RateFilter() As String
        Dim f As String = "TaxCode=" & Q(TaxCode)
        ' CountryCode is added to the filter only when the rate table has that column. In a table
        ' without it, rates are matched by TaxCode alone, so the same code in two countries shares
        ' its rates.
        If Tbl(RateTable).Columns.Contains("CountryCode") Then f &= " AND CountryCode=" & Q(CountryCode)
        Return f
    End Function

    Friend Function RateRows() As DataRow()
        ' Rows are fetched again on every call, with DateEffective as the sort. TaxRateCount and
        ' GetTaxRate(Index) index the same list, so index 0 is the rate that starts earliest.
        Return Rows(RateTable, RateFilter(), "DateEffective")
    End Function

    ''' <summary>
    ''' Overridden in the subclasses, so GetTaxRate returns ServiceTaxRate or WithHoldingTaxRate
    ''' objects for their tables.
    ''' </summary>
    Friend Overridable Function MakeRate(ByVal Row As DataRow) As TaxRate
        Return New TaxRate(Row)
    End Function

    Public ReadOnly Property TaxRateCount() As Integer
        Get
            Return RateRows().Length
        End Get
    End Property

    Public Function GetTaxRate(ByVal Index As Integer) As TaxRate
        Return MakeRate(RateRows()(Index))
    End Function

    ''' <summary>The rate in force on Day, Nothing if none.</summary>
    Public Function GetTaxRate(ByVal Day As Date) As TaxRate
        ' DateEffective is compared with Day including its time, while DateEnd is compared with
        ' Day.Date. A rate whose DateEnd is day D therefore still matches at any hour of D, and an
        ' open-ended rate matches any day from its start on.
        Dim r As DataRow = FirstRow(RateTable, RateFilter() & " AND DateEffective<=" & Q(Day) & " AND (DateEnd IS NULL OR DateEnd>=" & Q(Day.Date) & ")")
        If r Is Nothing Then Return Nothing
        Return MakeRate(r)
    End Function

    ''' <summary>A rate whose period overlaps FromDate..ToDate, Nothing if none.</summary>
    Public Function GetTaxRate(ByVal FromDate As Date, ByVal ToDate As Date) As TaxRate
        ' Matches any rate that starts on or before ToDate and has not ended before FromDate's
        ' day, i.e. any rate overlapping the range. When several overlap, only one row is
        ' returned.
        Dim r As DataRow = FirstRow(RateTable, RateFilter() & " AND DateEffective<=" & Q(ToDate) & " AND (DateEnd IS NULL OR DateEnd>=" & Q(FromDate.Date) & ")")
        If r Is Nothing Then Return Nothing
        Return MakeRate(r)
    End Function

    Friend Function RateOn(ByVal Day As Date) As Decimal
        Dim r As TaxRate = GetTaxRate(Day)
        ' A day with no rate counts as a rate of 0, so callers computing tax get no tax instead of
        ' an error.
        If r Is Nothing Then Return 0D
        Return r.TaxRate
    End Function

    Public Sub AddNewTaxRate(ByVal DateEffective As Date, ByVal TaxRate As Decimal, ByVal TaxLevel As Integer, ByVal Mutiphier As Integer)
        ' The open-ended form: Nothing reaches AddRate and is stored as DBNull, which
        ' IsCurrentTaxRate reads as current.
        AddRate(DateEffective, Nothing, TaxRate, TaxLevel, Mutiphier)
    End Sub

    Public Sub AddNewTaxRate(ByVal DateEffective As Date, ByVal DateEnd As Date, ByVal TaxRate As Decimal, ByVal TaxLevel As Integer, ByVal Mutiphier As Integer)
        AddRate(DateEffective, DateEnd.Date, TaxRate, TaxLevel, Mutiphier)
    End Sub

    ''' <summary>
    ''' Columns that only some rate tables have (CountryCode, TaxLevel) are written only when
    ''' present, so one routine fills every rate table. The start date, and an end date coming from
    ''' the overload, are cut to whole days.
    ''' </summary>
    Private Sub AddRate(ByVal DateEffective As Date, ByVal DateEnd As Object, ByVal TaxRate As Decimal, ByVal TaxLevel As Integer, ByVal Mutiphier As Integer)
        Dim r As DataRow = NewRow(RateTable)
        ' The reference is taken from NextID over the same rate table the row goes into.
        r("TaxRateRef") = NextID(RateTable, "TaxRateRef")
        r("TaxCode") = TaxCode
        If r.Table.Columns.Contains("CountryCode") Then r("CountryCode") = CountryCode
        If r.Table.Columns.Contains("TaxLevel") Then r("TaxLevel") = TaxLevel
        r("DateEffective") = DateEffective.Date
        ' A boxed Date passes through unchanged, and Nothing becomes DBNull.
        r("DateEnd") = IIf(DateEnd Is Nothing, DBNull.Value, DateEnd)
        r("TaxRate") = TaxRate
        r("Mutiphier") = Mutiphier
        AddRow(r)
    End Sub

    Public Function GetAllTaxRate() As DataView
        Return View(RateTable, RateFilter(), "DateEffective")
    End Function

    Public Overrides Function ToString() As String
        ' The name is used wherever the object is shown as text.
        Return TaxName
    End Function
End Class

''' <summary>A service tax code of a country (tblServiceTax, tblServiceTaxRate).</summary>
Partial Public Class ServiceTax
    Inherits Tax

    Public Sub New(ByVal Row As OTIISDataSet.tblServiceTaxRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Friend Overrides ReadOnly Property RateTable() As String
        Get
            Return "tblServiceTaxRate"
        End Get
    End Property

    Friend Overrides Function MakeRate(ByVal Row As DataRow) As TaxRate
        Return New ServiceTaxRate(Row)
    End Function

    ''' <summary>
    ''' Searches tblServiceTax and returns a ServiceTax, while Tax.Find called on the base class
    ''' still searches tblTax only.
    ''' </summary>
    Friend Shared Shadows Function Find(ByVal CountryCode As String, ByVal TaxCode As Object) As ServiceTax
        If TaxCode Is Nothing Then Return Nothing
        Dim r As DataRow = FirstRow("tblServiceTax", "CountryCode=" & Q(CountryCode) & " AND TaxCode=" & Q(TaxCode))
        If r Is Nothing Then Return Nothing
        Return New ServiceTax(r)
    End Function

    Public ReadOnly Property ServiceTaxRateCount() As Integer
        Get
            ' The count comes from the inherited RateRows, which reads tblServiceTaxRate through
            ' the overridden RateTable.
            Return TaxRateCount
        End Get
    End Property

    Public Function GetServiceTaxRate(ByVal Index As Integer) As ServiceTaxRate
        ' MakeRate builds a ServiceTaxRate here, so the TaxRate that GetTaxRate returns converts
        ' to the narrower return type. An index out of range throws, as in the base method.
        Return GetTaxRate(Index)
    End Function

    Public Function GetServiceTaxRate(ByVal FromDate As Date, ByVal ToDate As Date) As ServiceTaxRate
        ' A range with no overlapping rate gives Nothing.
        Return GetTaxRate(FromDate, ToDate)
    End Function

    Public Function GetAllServiceTaxRate() As DataView
        Return GetAllTaxRate()
    End Function
End Class

''' <summary>A withholding tax code of a country (tblWithHoldingTax, tblWithHoldingTaxRate).</summary>
Partial Public Class WithHoldingTax
    Inherits Tax

    Public Sub New(ByVal Row As OTIISDataSet.tblWithHoldingTaxRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Friend Overrides ReadOnly Property RateTable() As String
        Get
            Return "tblWithHoldingTaxRate"
        End Get
    End Property

    Friend Overrides Function MakeRate(ByVal Row As DataRow) As TaxRate
        Return New WithHoldingTaxRate(Row)
    End Function

    Friend Shared Shadows Function Find(ByVal CountryCode As String, ByVal TaxCode As Object) As WithHoldingTax
        If TaxCode Is Nothing Then Return Nothing
        Dim r As DataRow = FirstRow("tblWithHoldingTax", "CountryCode=" & Q(CountryCode) & " AND TaxCode=" & Q(TaxCode))
        If r Is Nothing Then Return Nothing
        Return New WithHoldingTax(r)
    End Function

    Public ReadOnly Property WithHoldingTaxRateCount() As Integer
        Get
            ' The count comes from the inherited RateRows, which reads tblWithHoldingTaxRate
            ' through the overridden RateTable.
            Return TaxRateCount
        End Get
    End Property

    Public Function GetWithHoldingTaxRate(ByVal Index As Integer) As WithHoldingTaxRate
        ' The rate object comes from WithHoldingTax.MakeRate, so it converts to
        ' WithHoldingTaxRate.
        Return GetTaxRate(Index)
    End Function

    Public Function GetWithHoldingTaxRate(ByVal Day As Date) As WithHoldingTaxRate
        ' Uses the same in-force-on-Day filter as Tax.GetTaxRate(Day), applied to
        ' tblWithHoldingTaxRate.
        Return GetTaxRate(Day)
    End Function

    Public Function GetWithHoldingTaxRate(ByVal FromDate As Date, ByVal ToDate As Date) As WithHoldingTaxRate
        Return GetTaxRate(FromDate, ToDate)
    End Function

    Public Function GetAllWithHoldingTaxRate() As DataView
        Return GetAllTaxRate()
    End Function
End Class

''' <summary>A rate of a tax code for a period; the current rate has no end date.</summary>
Partial Public Class TaxRate
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property TaxRateRef() As Integer
        Get
            Return [Get]("TaxRateRef")
        End Get
    End Property

    Public Property TaxRate() As Decimal
        Get
            Return [Get]("TaxRate")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("TaxRate", Value)
        End Set
    End Property

    Public Property DateEffective() As Date
        Get
            Return [Get]("DateEffective")
        End Get
        Set(ByVal Value As Date)
            ' The setter strips the time, so a rate edited here starts at midnight, matching what
            ' AddRate stores.
            [Set]("DateEffective", Value.Date)
        End Set
    End Property

    Public Property DateEnd() As Date
        Get
            Return [Get]("DateEnd")
        End Get
        Set(ByVal Value As Date)
            ' Stored as a whole day; the in-force test compares it with Day.Date, so the rate
            ' holds to the end of that day.
            [Set]("DateEnd", Value.Date)
        End Set
    End Property

    Public ReadOnly Property IsCurrentTaxRate() As Boolean
        Get
            ' A rate without DateEnd is the current one. SetAsCurrent produces this state, and
            ' AddNewTaxRate's open-ended overload creates rows in it.
            Return _Row.IsNull("DateEnd")
        End Get
    End Property

    ''' <summary>Makes the rate open-ended.</summary>
    Public Sub SetAsCurrent()
        [Set]("DateEnd", Nothing)
    End Sub
End Class

Partial Public Class ServiceTaxRate
    Inherits TaxRate

    Public Sub New(ByVal Row As OTIISDataSet.tblServiceTaxRateRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub
End Class

Partial Public Class WithHoldingTaxRate
    Inherits TaxRate

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub
End Class

''' <summary>A tax region of a country (tblTaxRegion) with its regional taxes.</summary>
Partial Public Class TaxRegion
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblTaxRegionRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property TaxRegionCode() As Integer
        Get
            ' The code is an Integer, so the filters in this class append it without quotes.
            Return [Get]("TaxRegionCode")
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

    Public ReadOnly Property Country() As Country
        Get
            ' The country is resolved on each read through OTIISSystem from the stored
            ' CountryCode.
            Return OTIISSystem.GetCountryByCode(GetStr("CountryCode"))
        End Get
    End Property

    Private Function TaxRows() As DataRow()
        ' Regional taxes are matched by region code alone, with TaxCode as the sort, and
        ' RegionalTaxs wraps them in that order.
        Return Rows("tblRegionalTax", "TaxRegionCode=" & TaxRegionCode, "TaxCode")
    End Function

    Public ReadOnly Property RegionalTaxs() As List(Of RegionalTax)
        Get
            Return Wrap(TaxRows(), Function(r) New RegionalTax(r))
        End Get
    End Property

    Public Function GetRegionalTax(ByVal TaxCode As Integer) As RegionalTax
        Dim r As DataRow = FirstRow("tblRegionalTax", "TaxRegionCode=" & TaxRegionCode & " AND TaxCode=" & TaxCode)
        If r Is Nothing Then Return Nothing
        Return New RegionalTax(r)
    End Function

    Public Function GetRegionalTaxCode() As RegionalTaxView
        Return New RegionalTaxView("TaxRegionCode=" & TaxRegionCode)
    End Function

    ''' <summary>
    ''' Collects the tax codes of this region's taxes and filters tblRegionalTaxRate on them. The
    ''' codes are integers, so they are joined unquoted into the IN list. A region with no taxes
    ''' falls back to "1=0", which keeps the filter valid.
    ''' </summary>
    Public Function GetAllRegionalTaxRate() As RegionalTaxRateView
        Dim codes As New List(Of String)
        For Each r As DataRow In TaxRows()
            codes.Add(CStr(r("TaxCode")))
        Next
        If codes.Count = 0 Then Return New RegionalTaxRateView("1=0")
        Return New RegionalTaxRateView("TaxCode IN (" & String.Join(",", codes.ToArray()) & ")")
    End Function

    Public Sub AddRegionalTax(ByVal TaxCode As Integer, ByVal Name As String)
        Dim r As DataRow = NewRow("tblRegionalTax")
        r("TaxCode") = TaxCode
        r("TaxRegionCode") = TaxRegionCode
        r("Name") = Name
        ' The description starts out equal to the name.
        r("Description") = Name
        AddRow(r)
    End Sub
End Class

''' <summary>A tax of a tax region (tblRegionalTax) with its rates (tblRegionalTaxRate).</summary>
Partial Public Class RegionalTax
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property TaxCode() As Integer
        Get
            Return [Get]("TaxCode")
        End Get
    End Property

    Public Property Name() As String
        Get
            Return GetStr("Name")
        End Get
        Set(ByVal Value As String)
            [Set]("Name", Value)
        End Set
    End Property

    Public ReadOnly Property TaxRegion() As TaxRegion
        Get
            Dim r As DataRow = FirstRow("tblTaxRegion", "TaxRegionCode=" & Q([Get]("TaxRegionCode")))
            If r Is Nothing Then Return Nothing
            Return New TaxRegion(r)
        End Get
    End Property

    Private Function RateRows() As DataRow()
        ' Rates are tied to a regional tax by TaxCode alone, with DateEffective as the sort.
        ' RegionalTaxRateCount and GetRegionalTaxRate(Index) both index this array.
        Return Rows("tblRegionalTaxRate", "TaxCode=" & TaxCode, "DateEffective")
    End Function

    Public ReadOnly Property RegionalTaxRateCount() As Integer
        Get
            Return RateRows().Length
        End Get
    End Property

    ''' <summary>
    ''' Returns a live view over the same TaxCode filter, instead of the array the indexed overload
    ''' uses.
    ''' </summary>
    Public Function GetRegionalTaxRate() As RegionalTaxRateView
        Return New RegionalTaxRateView("TaxCode=" & TaxCode)
    End Function

    Public Function GetRegionalTaxRate(ByVal Index As Integer) As RegionalTaxRate
        Return New RegionalTaxRate(RateRows()(Index))
    End Function

    Public Function GetRegionalTaxRate(ByVal FromDate As Date, ByVal ToDate As Date) As RegionalTaxRate
        ' Uses the overlap test of Tax.GetTaxRate(FromDate, ToDate), applied to
        ' tblRegionalTaxRate.
        Dim r As DataRow = FirstRow("tblRegionalTaxRate", "TaxCode=" & TaxCode & " AND DateEffective<=" & Q(ToDate) & " AND (DateEnd IS NULL OR DateEnd>=" & Q(FromDate.Date) & ")")
        If r Is Nothing Then Return Nothing
        Return New RegionalTaxRate(r)
    End Function

    ''' <summary>The rate in force on Day, 0 if none.</summary>
    Public Function DefaultRate(ByVal Day As Date) As Decimal
        ' Uses the same in-force test as Tax.GetTaxRate(Day) but returns the rate value itself,
        ' with 0 when no rate covers the day.
        Dim r As DataRow = FirstRow("tblRegionalTaxRate", "TaxCode=" & TaxCode & " AND DateEffective<=" & Q(Day) & " AND (DateEnd IS NULL OR DateEnd>=" & Q(Day.Date) & ")")
        If r Is Nothing Then Return 0D
        Return CDec(r("TaxRate"))
    End Function

    Public Sub AddRegionalTaxRate(ByVal TaxRate As Decimal, ByVal DateEffective As Date)
        ' DBNull makes the rate open-ended. The other overload passes the end date cut to its day.
        AddRate(TaxRate, DateEffective, DBNull.Value)
    End Sub

    Public Sub AddRegionalTaxRate(ByVal TaxRate As Decimal, ByVal DateEffective As Date, ByVal DateEnd As Date)
        AddRate(TaxRate, DateEffective, DateEnd.Date)
    End Sub

    Private Sub AddRate(ByVal TaxRate As Decimal, ByVal DateEffective As Date, ByVal DateEnd As Object)
        Dim r As DataRow = NewRow("tblRegionalTaxRate")
        ' References are numbered per table, so regional rates do not draw from the tblTaxRate
        ' sequence.
        r("TaxRateRef") = NextID("tblRegionalTaxRate", "TaxRateRef")
        r("TaxCode") = TaxCode
        r("TaxRate") = TaxRate
        r("DateEffective") = DateEffective.Date
        r("DateEnd") = DateEnd
        AddRow(r)
    End Sub
End Class

''' <summary>A rate of a regional tax (tblRegionalTaxRate).</summary>
Partial Public Class RegionalTaxRate
    Inherits TaxRate

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Function IsCurrentRegionalTaxRate() As Boolean
        ' Forwards to the inherited test: no DateEnd means the rate is current.
        Return IsCurrentTaxRate
    End Function

    Public ReadOnly Property RegionalTax() As RegionalTax
        Get
            ' The parent tax is found by TaxCode alone.
            Dim r As DataRow = FirstRow("tblRegionalTax", "TaxCode=" & Q([Get]("TaxCode")))
            If r Is Nothing Then Return Nothing
            Return New RegionalTax(r)
        End Get
    End Property
End Class

Partial Public Class RegionalTaxView
    Inherits OTIISDataView

    Friend Sub New(ByVal Filter As String)
        ' Every RegionalTaxView is over tblRegionalTax with TaxCode as the sort; callers supply
        ' only the filter.
        MyBase.New("tblRegionalTax", Filter, "TaxCode")
    End Sub

    Public Function GetRegionalTax(ByVal Index As Integer) As RegionalTax
        ' Index counts rows of the filtered, sorted view, not of the table.
        Return New RegionalTax(RowAt(Index))
    End Function
End Class

Partial Public Class RegionalTaxRateView
    Inherits OTIISDataView

    Friend Sub New(ByVal Filter As String)
        ' Rate views are always sorted by DateEffective; callers supply only the filter.
        MyBase.New("tblRegionalTaxRate", Filter, "DateEffective")
    End Sub

    Public Function GetRegionalTaxRate(ByVal Index As Integer) As RegionalTaxRate
        Return New RegionalTaxRate(RowAt(Index))
    End Function
End Class

''' <summary>The regional tax code of each item and country (tblRegionalItemTax), edited in a grid.</summary>
Partial Public Class RegionalItemTaxView
    Inherits OTIISDataView

    ''' <summary>Reads the table from the database first.</summary>
    Public Sub New()
        ' Each new view reads tblRegionalItemTax from the database and merges it into the loaded
        ' tables (True) before the base view is built. The view is unfiltered, with ItemID as the
        ' sort.
        MyBase.New(Sys.LoadTables(Sys.DB.GetOTIISRegionalItemTaxDataSet(), True).Tables("tblRegionalItemTax"), "", "ItemID")
    End Sub

    ''' <summary>Saves the edited rows to the database at once.</summary>
    Public Sub UpdateRegionalItemTax()
        ' Edits made through the view stay in memory until this saves the table.
        Sys.SaveTable("tblRegionalItemTax")
    End Sub
End Class

Partial Public Class Country

    Private Function CodeRows(ByVal TableName As String) As DataRow()
        ' One helper serves tblTax, tblServiceTax and tblWithHoldingTax, since each keys its codes
        ' by CountryCode and TaxCode. The rows come with TaxCode as the sort.
        Return Rows(TableName, "CountryCode=" & Q(CountryCode), "TaxCode")
    End Function

    Public ReadOnly Property TaxCount() As Integer
        Get
            Return CodeRows("tblTax").Length
        End Get
    End Property

    Public Function GetTax(ByVal Index As Integer) As Tax
        ' Nothing for an index past the list: the tax lists show a placeholder item for a tax-free country.
        Dim r As DataRow() = CodeRows("tblTax")
        ' A negative index also gives Nothing here, while the OTIISSystem getters throw for any
        ' index outside their lists.
        If Index < 0 OrElse Index >= r.Length Then Return Nothing
        Return New Tax(r(Index))
    End Function

    Public Function GetTax(ByVal TaxCode As String) As Tax
        Return Tax.Find(CountryCode, TaxCode)
    End Function

    Public ReadOnly Property ServiceTaxCount() As Integer
        Get
            Return CodeRows("tblServiceTax").Length
        End Get
    End Property

    Public Function GetServiceTax(ByVal Index As Integer) As ServiceTax
        ' Nothing for an index past the list: the tax lists show a placeholder item for a tax-free country.
        Dim r As DataRow() = CodeRows("tblServiceTax")
        If Index < 0 OrElse Index >= r.Length Then Return Nothing
        Return New ServiceTax(r(Index))
    End Function

    Public ReadOnly Property WithHoldingTaxCount() As Integer
        Get
            Return CodeRows("tblWithHoldingTax").Length
        End Get
    End Property

    Public Function GetWithHoldingTax(ByVal Index As Integer) As WithHoldingTax
        ' Nothing for an index past the list: the tax lists show a placeholder item for a tax-free country.
        Dim r As DataRow() = CodeRows("tblWithHoldingTax")
        If Index < 0 OrElse Index >= r.Length Then Return Nothing
        Return New WithHoldingTax(r(Index))
    End Function

    Private Sub AddCode(ByVal TableName As String, ByVal TaxCode As Integer, ByVal Name As String, ByVal Description As String, ByVal TaxLevel As Integer)
        ' Shared by the three Add methods; only AddTax goes on to set RoundDown.
        Dim r As DataRow = NewRow(TableName)
        r("CountryCode") = CountryCode
        r("TaxCode") = TaxCode
        r("Name") = Name
        r("Description") = Description
        r("TaxLevel") = TaxLevel
        AddRow(r)
    End Sub

    Public Sub AddTax(ByVal TaxCode As Integer, ByVal Name As String, ByVal Description As String, ByVal TaxLevel As Integer, ByVal RoundDown As Boolean)
        AddCode("tblTax", TaxCode, Name, Description, TaxLevel)
        ' RoundDown is written after the row is added, by looking it up again with the country and
        ' the unquoted integer code.
        FirstRow("tblTax", "CountryCode=" & Q(CountryCode) & " AND TaxCode=" & TaxCode)("RoundDown") = RoundDown
    End Sub

    ''' <summary>A service tax code (the round-down flag applies to the sales tax codes only).</summary>
    Public Sub AddServiceTax(ByVal TaxCode As Integer, ByVal Name As String, ByVal Description As String, ByVal TaxLevel As Integer, Optional ByVal RoundDown As Boolean = False)
        AddCode("tblServiceTax", TaxCode, Name, Description, TaxLevel)
    End Sub

    Public Sub AddWithHoldingTax(ByVal TaxCode As Integer, ByVal Name As String, ByVal Description As String, ByVal TaxLevel As Integer)
        ' Withholding codes take no round-down flag at all.
        AddCode("tblWithHoldingTax", TaxCode, Name, Description, TaxLevel)
    End Sub

    Private Function RegionRows() As DataRow()
        Return Rows("tblTaxRegion", "CountryCode=" & Q(CountryCode), "TaxRegionCode")
    End Function

    Public ReadOnly Property HasTaxRegion() As Boolean
        Get
            ' True when the country has at least one row in tblTaxRegion.
            Return RegionRows().Length > 0
        End Get
    End Property

    Public ReadOnly Property TaxRegions() As List(Of TaxRegion)
        Get
            ' Wraps each of the country's region rows in a TaxRegion, with TaxRegionCode as the
            ' sort.
            Return Wrap(RegionRows(), Function(r) New TaxRegion(r))
        End Get
    End Property

    Public Function GetTaxRegion() As DataView
        Return View("tblTaxRegion", "CountryCode=" & Q(CountryCode), "TaxRegionCode")
    End Function

    Public Function GetTaxRegion(ByVal TaxRegionCode As Integer) As TaxRegion
        Dim r As DataRow = FirstRow("tblTaxRegion", "CountryCode=" & Q(CountryCode) & " AND TaxRegionCode=" & TaxRegionCode)
        If r Is Nothing Then Return Nothing
        Return New TaxRegion(r)
    End Function

    Public Sub AddTaxRegion(ByVal TaxRegionCode As Integer, ByVal Description As String)
        Dim r As DataRow = NewRow("tblTaxRegion")
        r("CountryCode") = CountryCode
        r("TaxRegionCode") = TaxRegionCode
        r("Description") = Description
        AddRow(r)
    End Sub

    ''' <summary>
    ''' Gathers the country's region codes and returns a view of the regional taxes in any of them.
    ''' The codes are integers and go unquoted into the IN list, and a country without regions gets
    ''' "1=0" so the filter stays valid.
    ''' </summary>
    Public Function GetAllRegionalTax() As RegionalTaxView
        Dim codes As New List(Of String)
        For Each r As DataRow In RegionRows()
            codes.Add(CStr(r("TaxRegionCode")))
        Next
        If codes.Count = 0 Then Return New RegionalTaxView("1=0")
        Return New RegionalTaxView("TaxRegionCode IN (" & String.Join(",", codes.ToArray()) & ")")
    End Function
End Class

Partial Public Class OTIISSystem

    Private Shared Function TaxRows(ByVal TableName As String) As DataRow()
        ' The empty filter takes every country's rows, so an index here counts across all
        ' countries, with TaxCode as the sort.
        Return Rows(TableName, "", "TaxCode")
    End Function

    Public ReadOnly Property TaxCount() As Integer
        Get
            Return TaxRows("tblTax").Length
        End Get
    End Property

    Public Function GetTax(ByVal Index As Integer) As Tax
        ' An index outside the list throws, unlike Country.GetTax, which returns Nothing.
        Return New Tax(TaxRows("tblTax")(Index))
    End Function

    Public Function GetServiceTax(ByVal Index As Integer) As ServiceTax
        Return New ServiceTax(TaxRows("tblServiceTax")(Index))
    End Function

    Public ReadOnly Property WithholingTaxCount() As Integer
        Get
            Return TaxRows("tblWithHoldingTax").Length
        End Get
    End Property

    Public Function GetWithHodlingTax(ByVal Index As Integer) As WithHoldingTax
        Return New WithHoldingTax(TaxRows("tblWithHoldingTax")(Index))
    End Function

    Public ReadOnly Property RegionalTaxCodeCount() As Integer
        Get
            Return TaxRows("tblRegionalTax").Length
        End Get
    End Property

    Public Function GetRegionalTax(ByVal Index As Integer) As RegionalTax
        Return New RegionalTax(TaxRows("tblRegionalTax")(Index))
    End Function

    Private Shared Function RegionRows() As DataRow()
        Return Rows("tblTaxRegion", "", "TaxRegionCode")
    End Function

    Public ReadOnly Property TaxRegionCodeCount() As Integer
        Get
            Return RegionRows().Length
        End Get
    End Property

    Public Function GetTaxRegion(ByVal Index As Integer) As TaxRegion
        Return New TaxRegion(RegionRows()(Index))
    End Function

    Public Function GetAllTax() As DataView
        ' All countries' sales tax codes, sorted by country and then by code.
        Return View("tblTax", "", "CountryCode, TaxCode")
    End Function

    Public Function GetAllServiceTax() As DataView
        Return View("tblServiceTax", "", "CountryCode, TaxCode")
    End Function

    Public Function GetAllWithHodlingTaxCode() As DataView
        Return View("tblWithHoldingTax", "", "CountryCode, TaxCode")
    End Function

    Public Function GetAllTaxRegions() As DataView
        ' Every region of every country, sorted by region code only.
        Return View("tblTaxRegion", "", "TaxRegionCode")
    End Function
End Class
