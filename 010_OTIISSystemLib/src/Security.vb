''' <summary>
''' A security group (tblSecurityGroup) and its matrix: the menu categories (tblSecurityMatrix1),
''' subcategories (tblSecurityMatrix2) and items (tblSecurityMatrix3) its users may open, and the
''' report collections (tblReportSecurityMatrix) they may request.
''' </summary>
Partial Public Class SecurityGroup
    Inherits OTIISObject

    ''' <summary>
    ''' Friend, so a group is only ever built from a tblSecurityGroup row the library already holds;
    ''' that row's GroupID is the key that every matrix and report filter below is built on.
    ''' </summary>
    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' Read-only because the matrix rows refer to the group by this number. It is joined into
    ''' filters unquoted, as a number, while string keys such as CollectionID go through Q.
    ''' </summary>
    Public ReadOnly Property GroupID() As Integer
        Get
            Return [Get]("GroupID")
        End Get
    End Property

    Public Property GroupName() As String
        Get
            Return GetStr("GroupName")
        End Get
        Set(ByVal Value As String)
            [Set]("GroupName", Value)
        End Set
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("Description")
        End Get
    End Property

    ''' <summary>
    ''' Builds the row filter for one matrix depth. Index2 and Index3 default to -1, and any
    ''' negative value leaves that condition out. For example, GroupID 6 with MatrixFilter(3, 1)
    ''' gives "GroupID=6 AND MenuList1Index=3 AND MenuList2Index=1". A negative index passed on
    ''' purpose therefore widens the match to every row at that level.
    ''' </summary>
    Private Function MatrixFilter(ByVal Index1 As Integer, Optional ByVal Index2 As Integer = -1, Optional ByVal Index3 As Integer = -1) As String
        Dim f As String = "GroupID=" & GroupID & " AND MenuList1Index=" & Index1
        ' Only a non-negative index narrows the filter, so the overloads choose the depth simply
        ' by how many indexes they pass.
        If Index2 >= 0 Then f &= " AND MenuList2Index=" & Index2
        If Index3 >= 0 Then f &= " AND MenuList3Index=" & Index3
        Return f
    End Function

    ''' <summary>Nothing when the group may not open the menu category.</summary>
    Public Function GetSecurityMatrix(ByVal MenuList1Index As Integer) As SecurityMatrix1
        ' A level-1 lookup filters on the category index alone, so any matching row in
        ' tblSecurityMatrix1 grants the category.
        Dim r As DataRow = FirstRow("tblSecurityMatrix1", MatrixFilter(MenuList1Index))
        If r Is Nothing Then Return Nothing
        Return New SecurityMatrix1(r)
    End Function

    Public Function GetSecurityMatrix(ByVal MenuList1Index As Integer, ByVal MenuList2Index As Integer) As SecurityMatrix2
        Dim r As DataRow = FirstRow("tblSecurityMatrix2", MatrixFilter(MenuList1Index, MenuList2Index))
        If r Is Nothing Then Return Nothing
        Return New SecurityMatrix2(r)
    End Function

    Public Function GetSecurityMatrix(ByVal MenuList1Index As Integer, ByVal MenuList2Index As Integer, ByVal MenuList3Index As Integer) As SecurityMatrix3
        ' The level-3 lookup needs all three indexes; a row in tblSecurityMatrix3 says nothing
        ' about whether levels 1 and 2 are granted, since those are separate tables checked by the
        ' other overloads.
        Dim r As DataRow = FirstRow("tblSecurityMatrix3", MatrixFilter(MenuList1Index, MenuList2Index, MenuList3Index))
        If r Is Nothing Then Return Nothing
        Return New SecurityMatrix3(r)
    End Function

    ''' <summary>
    ''' Shared by the three AddSecurityMatrix overloads. Filter and Indexes must describe the same
    ''' depth: Indexes {3, 1} writes MenuList1Index=3 and MenuList2Index=1. If a matching row
    ''' already exists, nothing is added, so granting the same entry twice is harmless.
    ''' </summary>
    Private Sub AddMatrixRow(ByVal TableName As String, ByVal Filter As String, ByVal Indexes As Integer(), ByVal TagOnToolBar As String)
        ' This duplicate guard is what keeps at most one row per group and index set when callers
        ' re-grant an entry.
        If FirstRow(TableName, Filter) IsNot Nothing Then Return
        Dim r As DataRow = NewRow(TableName)
        r("GroupID") = GroupID
        For i As Integer = 0 To Indexes.Length - 1
            ' The column name comes from the position in the array: element 0 fills MenuList1Index
            ' and element 2 fills MenuList3Index. The order of Indexes is therefore significant.
            r("MenuList" & (i + 1) & "Index") = Indexes(i)
        Next
        ' Nothing leaves the column as NewRow created it; the level-1 overload always passes
        ' Nothing, because its rows carry no toolbar tag.
        If TagOnToolBar IsNot Nothing Then r("TagOnToolBar") = TagOnToolBar
        AddRow(r)
    End Sub

    Public Sub AddSecurityMatrix(ByVal MenuList1Index As Integer)
        AddMatrixRow("tblSecurityMatrix1", MatrixFilter(MenuList1Index), New Integer() {MenuList1Index}, Nothing)
    End Sub

    Public Sub AddSecurityMatrix(ByVal MenuList1Index As Integer, ByVal MenuList2Index As Integer, ByVal TagOnToolBar As String)
        AddMatrixRow("tblSecurityMatrix2", MatrixFilter(MenuList1Index, MenuList2Index), New Integer() {MenuList1Index, MenuList2Index}, TagOnToolBar)
    End Sub

    Public Sub AddSecurityMatrix(ByVal MenuList1Index As Integer, ByVal MenuList2Index As Integer, ByVal MenuList3Index As Integer, ByVal TagOnToolBar As String)
        AddMatrixRow("tblSecurityMatrix3", MatrixFilter(MenuList1Index, MenuList2Index, MenuList3Index), New Integer() {MenuList1Index, MenuList2Index, MenuList3Index}, TagOnToolBar)
    End Sub

    ''' <summary>
    ''' Calls DataRow.Delete on each match. An added row that was never accepted leaves the table at
    ''' once, and any other row stays marked Deleted until changes are accepted. The loop walks the
    ''' returned rows, not the table's own collection, so deleting inside it does not disturb the
    ''' iteration.
    ''' </summary>
    Private Sub DeleteRows(ByVal TableName As String, ByVal Filter As String)
        For Each r As DataRow In Rows(TableName, Filter)
            r.Delete()
        Next
    End Sub

    Public Sub RemoveSecurityMatrix(ByVal MenuList1Index As Integer)
        ' Deletes only the tblSecurityMatrix1 rows. Level-2 and level-3 rows granted under the
        ' same category stay in their tables until they are removed through the other overloads.
        DeleteRows("tblSecurityMatrix1", MatrixFilter(MenuList1Index))
    End Sub

    Public Sub RemoveSecurityMatrix(ByVal MenuList1Index As Integer, ByVal MenuList2Index As Integer)
        DeleteRows("tblSecurityMatrix2", MatrixFilter(MenuList1Index, MenuList2Index))
    End Sub

    Public Sub RemoveSecurityMatrix(ByVal MenuList1Index As Integer, ByVal MenuList2Index As Integer, ByVal MenuList3Index As Integer)
        DeleteRows("tblSecurityMatrix3", MatrixFilter(MenuList1Index, MenuList2Index, MenuList3Index))
    End Sub

    ''' <summary>
    ''' The rows are sorted by CollectionID and queried again on every call, so an index into them
    ''' is only stable until a report access is added or removed.
    ''' </summary>
    Private Function ReportRows() As DataRow()
        Return Rows("tblReportSecurityMatrix", "GroupID=" & GroupID, "CollectionID")
    End Function

    Public ReadOnly Property ReportAccesibleCount() As Integer
        Get
            Return ReportRows().Length
        End Get
    End Property

    Public Function GetReportAccessible(ByVal Index As Integer) As ReportAccessible
        ' Index is a position in the CollectionID order, not an ID; a value from 0 to
        ' ReportAccesibleCount - 1 is required, and anything else throws IndexOutOfRangeException.
        Return New ReportAccessible(ReportRows()(Index))
    End Function

    ''' <summary>Nothing when the group may not request the collection.</summary>
    Public Function GetReportAccessible(ByVal CollectionID As String) As ReportAccessible
        ' CollectionID is a string and goes through Q, while GroupID is joined in as a number.
        Dim r As DataRow = FirstRow("tblReportSecurityMatrix", "GroupID=" & GroupID & " AND CollectionID=" & Q(CollectionID))
        If r Is Nothing Then Return Nothing
        Return New ReportAccessible(r)
    End Function

    Public Sub AddReportAccessible(ByVal CollectionID As String)
        ' The lookup doubles as a duplicate guard, so adding a collection the group already has
        ' does nothing.
        If GetReportAccessible(CollectionID) IsNot Nothing Then Return
        Dim r As DataRow = NewRow("tblReportSecurityMatrix")
        r("GroupID") = GroupID
        r("CollectionID") = CollectionID
        AddRow(r)
    End Sub

    Public Sub RemoveReportAccessible(ByVal CollectionID As String)
        ' Deletes every row that matches, so any duplicates that got in another way are cleared as
        ' well.
        DeleteRows("tblReportSecurityMatrix", "GroupID=" & GroupID & " AND CollectionID=" & Q(CollectionID))
    End Sub
End Class

''' <summary>A menu category open to a security group (tblSecurityMatrix1).</summary>
Partial Public Class SecurityMatrix1
    Inherits OTIISObject

    ''' <summary>
    ''' SecurityMatrix2 and SecurityMatrix3 chain down to this constructor, so every matrix level
    ''' reads MenuList1Index from the row it wraps.
    ''' </summary>
    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property MenuList1Index() As Integer
        Get
            Return [Get]("MenuList1Index")
        End Get
    End Property
End Class

''' <summary>A menu subcategory open to a security group, with the tag of its toolbar button (tblSecurityMatrix2).</summary>
Partial Public Class SecurityMatrix2
    Inherits SecurityMatrix1

    ''' <summary>
    ''' Inherits SecurityMatrix1, so a tblSecurityMatrix2 row also answers MenuList1Index through
    ''' the base property.
    ''' </summary>
    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property MenuList2Index() As Integer
        Get
            Return [Get]("MenuList2Index")
        End Get
    End Property

    ''' <summary>
    ''' Holds whatever AddSecurityMatrix stored; when the caller passed Nothing, the column keeps
    ''' NewRow's initial value.
    ''' </summary>
    Public ReadOnly Property TagOnToolBar() As String
        Get
            Return GetStr("TagOnToolBar")
        End Get
    End Property
End Class

''' <summary>A menu item open to a security group (tblSecurityMatrix3).</summary>
Partial Public Class SecurityMatrix3
    Inherits SecurityMatrix2

    ''' <summary>
    ''' Through both base classes, a tblSecurityMatrix3 row exposes all three indexes and
    ''' TagOnToolBar.
    ''' </summary>
    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property MenuList3Index() As Integer
        Get
            Return [Get]("MenuList3Index")
        End Get
    End Property
End Class

''' <summary>A main-menu category of the client (tblMenuList1) with its subcategories.</summary>
Partial Public Class MenuList1
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property MenuList1Index() As Integer
        Get
            Return [Get]("MenuList1Index")
        End Get
    End Property

    Public ReadOnly Property MenuName() As String
        Get
            Return GetStr("MenuName")
        End Get
    End Property

    ''' <summary>
    ''' The subcategories are matched on MenuList1Index only and sorted by MenuList2Index; they are
    ''' queried afresh on each call.
    ''' </summary>
    Private Function SubRows() As DataRow()
        Return Rows("tblMenuList2", "MenuList1Index=" & MenuList1Index, "MenuList2Index")
    End Function

    Public ReadOnly Property MenuList2Count() As Integer
        Get
            Return SubRows().Length
        End Get
    End Property

    Public Function GetMenuList2(ByVal Index As Integer) As MenuList2
        ' Index is a position in that sort, not a MenuList2Index. With subcategories numbered 2, 5
        ' and 7, GetMenuList2(1) returns the one numbered 5.
        Return New MenuList2(SubRows()(Index))
    End Function
End Class

''' <summary>A menu subcategory (tblMenuList2) with its items.</summary>
Partial Public Class MenuList2
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property MenuList1Index() As Integer
        Get
            Return [Get]("MenuList1Index")
        End Get
    End Property

    Public ReadOnly Property MenuList2Index() As Integer
        Get
            Return [Get]("MenuList2Index")
        End Get
    End Property

    Public ReadOnly Property MenuName() As String
        Get
            Return GetStr("MenuName")
        End Get
    End Property

    Public ReadOnly Property TagOnToolBar() As String
        Get
            Return GetStr("TagOnToolBar")
        End Get
    End Property

    Private Function SubRows() As DataRow()
        ' The items are matched on both parent indexes and ordered by MenuList3Index.
        Return Rows("tblMenuList3", "MenuList1Index=" & MenuList1Index & " AND MenuList2Index=" & MenuList2Index, "MenuList3Index")
    End Function

    Public ReadOnly Property MenuList3Count() As Integer
        Get
            Return SubRows().Length
        End Get
    End Property

    Public Function GetMenuList3(ByVal Index As Integer) As MenuList3
        ' As in MenuList1, Index is a position in the sorted rows, from 0 to MenuList3Count - 1.
        Return New MenuList3(SubRows()(Index))
    End Function
End Class

''' <summary>A menu item (tblMenuList3).</summary>
Partial Public Class MenuList3
    Inherits MenuList2

    ''' <summary>
    ''' Inherits MenuList2, so an item row also exposes MenuName, TagOnToolBar and both parent
    ''' indexes, all read from its own tblMenuList3 row.
    ''' </summary>
    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property MenuList3Index() As Integer
        Get
            Return [Get]("MenuList3Index")
        End Get
    End Property
End Class

''' <summary>A collection of DocGen reports (tblReportCollection).</summary>
Partial Public Class ReportCollection
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property CollectionID() As String
        Get
            Return GetStr("CollectionID")
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("Description")
        End Get
    End Property
End Class

''' <summary>A report collection a security group may request (tblReportSecurityMatrix).</summary>
Partial Public Class ReportAccessible
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property CollectionID() As String
        Get
            Return GetStr("CollectionID")
        End Get
    End Property

    Public ReadOnly Property ReportCollection() As ReportCollection
        Get
            ' Looked up again on each access; the result is Nothing when tblReportCollection has
            ' no row with this CollectionID.
            Dim r As DataRow = FirstRow("tblReportCollection", "CollectionID=" & Q(CollectionID))
            If r Is Nothing Then Return Nothing
            Return New ReportCollection(r)
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Dim c As ReportCollection = ReportCollection
            ' Falls back to the bare CollectionID, so a group's report list still shows some text
            ' for an access row whose collection row is gone.
            If c Is Nothing Then Return CollectionID
            Return c.Description
        End Get
    End Property
End Class

''' <summary>GroupIDs of the standard security groups that screens test for.</summary>
Public Enum SecurityGroupId
    ''' <summary>
    ''' The value is a GroupID, compared as an Integer with SecurityGroup.GroupID. It has to equal
    ''' the GroupID stored in that group's row.
    ''' </summary>
    Inquiry = 6
End Enum
