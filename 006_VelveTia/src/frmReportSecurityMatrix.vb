' Lets the user edit which report collections a security group may access, using two list boxes:
' LstItem shows collections the group lacks and LstAvailableItem shows those it has. Each list box
' is mirrored by an ArrayList holding the ReportCollection object at the same index, and every
' move keeps the two in step. ShowEdit must run first, since it sets the group and creates both
' arrays that every handler uses. OK diffs LstAvailableItem's array against the group and applies
' adds and removals, while Cancel closes without touching the group.
#Region " Imports Declaration "
Imports OTIISSystemLib.SecurityGroup
Imports OTIISSystemLib.ReportCollection
Imports OTIISSystemLib.SiteArea
Imports System.Collections
#End Region

Public Class frmReportSecurityMatrix
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#End Region

#Region " Private Member Declaration "
    Private _SecurityGroup As OTIISSystemLib.SecurityGroup

    ''' <summary>
    ''' Parallel to LstItem.Items: entry i is the ReportCollection whose Description is shown at row
    ''' i.
    ''' </summary>
    Private ListItemArray As ArrayList
    ''' <summary>
    ''' Parallel to LstAvailableItem.Items in the same way, and read by UpdateItemOnSite as the
    ''' final set of accessible collections.
    ''' </summary>
    Private ListAvailableItemArray As ArrayList

#End Region

#Region " Public Function & Procedures "
    Friend Sub ShowEdit(ByVal SecurityGroup As OTIISSystemLib.SecurityGroup)
        _SecurityGroup = SecurityGroup

        txtGroupName.Text = SecurityGroup.GroupName

        ListItemArray = New ArrayList
        ListAvailableItemArray = New ArrayList

        ' Must follow the array creation above, because loading adds to both arrays.
        LoadAllReportCollection()

        StatusBarPanel1.Text = "Select Reports"

        LstItem.Focus()
        Me.Show()
    End Sub

    Private Sub LoadAllReportCollection()

        ''''' load report collection that contain in the system
        Dim ReportCollection As OTIISSystemLib.ReportCollection


        Dim Index As Integer
        'load all report collection into report collection list
        For Index = 0 To Globals.theSystem.ReportCollectionCount - 1

            ReportCollection = Globals.theSystem.GetReportCollection(Index)

            ' A collection goes to the left list only when the group has no ReportAccessible for
            ' its CollectionID, so no collection appears in both lists.
            If _SecurityGroup.GetReportAccessible(ReportCollection.CollectionID) Is Nothing Then
                LstItem.Items.Add(ReportCollection.Description)
                ListItemArray.Add(ReportCollection)
            End If

        Next

        ''''' select report collection that contain in the group

        Dim ReportAccesible As OTIISSystemLib.ReportAccessible

        For Index = 0 To _SecurityGroup.ReportAccesibleCount - 1

            ReportAccesible = _SecurityGroup.GetReportAccessible(Index)

            LstAvailableItem.Items.Add(ReportAccesible.Description)
            ' Stores the underlying ReportCollection rather than the ReportAccessible, so both
            ' arrays hold the same object type for the move handlers.
            ListAvailableItemArray.Add(ReportAccesible.ReportCollection)

        Next

    End Sub

#End Region

#Region " Public Functions & Procedures - Forward / Backward "
    Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click
        '   Get the SelectedIndex from the Site Item List
        Dim objReportCollection As OTIISSystemLib.ReportCollection
        ' SelectedIndex is -1 when nothing is selected, and the click then does nothing.
        If (Not LstItem.SelectedIndex = -1) Then
            objReportCollection = ListItemArray.Item(LstItem.SelectedIndex)

            LstAvailableItem.Items.Add(objReportCollection.Description)
            ListAvailableItemArray.Add(objReportCollection)
            ' Removal uses SelectedIndex before the list box is cleared, because clearing resets
            ' the selection to -1.
            ListItemArray.RemoveAt(LstItem.SelectedIndex)

            ' The list box is rebuilt from the array so that row indexes match array indexes again
            ' after the removal.
            LstItem.Items.Clear()

            For Each objReportCollection In ListItemArray
                LstItem.Items.Add(objReportCollection.Description)
            Next
            ' Reselecting the first row lets repeated clicks keep moving items without another
            ' click on the list.
            If LstItem.Items.Count > 0 Then LstItem.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnForwardAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForwardAll.Click
        ' Both sides are emptied, and then every system collection goes to the right, so none is
        ' duplicated.
        ClearList()

        '   duplicate List Items to Site Item Arraylist
        Dim i As Integer
        Dim objReportCollection As OTIISSystemLib.ReportCollection
        For i = 0 To Globals.theSystem.ReportCollectionCount - 1
            objReportCollection = Globals.theSystem.GetReportCollection(i)

            LstAvailableItem.Items.Add(objReportCollection.Description)
            ListAvailableItemArray.Add(objReportCollection)
        Next
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        '   Get the SelectedIndex from the Site Item List
        Dim objReportCollection As OTIISSystemLib.ReportCollection
        If (Not LstAvailableItem.SelectedIndex = -1) Then
            ' Mirror of btnForward_Click, moving one item from the right list back to the left.
            objReportCollection = ListAvailableItemArray.Item(LstAvailableItem.SelectedIndex)

            LstItem.Items.Add(objReportCollection.Description)
            ListItemArray.Add(objReportCollection)
            ListAvailableItemArray.RemoveAt(LstAvailableItem.SelectedIndex)

            LstAvailableItem.Items.Clear()

            For Each objReportCollection In ListAvailableItemArray
                LstAvailableItem.Items.Add(objReportCollection.Description)
            Next
            If LstAvailableItem.Items.Count > 0 Then LstAvailableItem.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnBackAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackAll.Click
        ClearList()
        '   duplicate List Items to Site Item Arraylist
        Dim i As Integer
        Dim objReportCollection As OTIISSystemLib.ReportCollection
        ' Rebuilds the left list with every system collection and leaves the right list empty.
        For i = 0 To Globals.theSystem.ReportCollectionCount - 1
            objReportCollection = Globals.theSystem.GetReportCollection(i)

            LstItem.Items.Add(objReportCollection.Description)
            ListItemArray.Add(objReportCollection)
        Next
    End Sub

    Private Sub ClearList()
        ListAvailableItemArray.Clear()
        LstAvailableItem.Items.Clear()

        ListItemArray.Clear()
        LstItem.Items.Clear()

    End Sub

#End Region

#Region " Form Event Handlers "

    ''' <summary>
    ''' The group is left unchanged because only the form's arrays were edited.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()

        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Changes are applied to the group before the form is closed and disposed.
        UpdateItemOnSite()

        Me.Close()

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Example: the group has A and B, and the user moves B back and C forward, so the right list
    ''' holds A and C. The first loop records B for removal, the second loop adds C, and the last
    ''' loop removes B.
    ''' </summary>
    Private Sub UpdateItemOnSite()

        Dim IsFound As Boolean = True

        ' update remove unselected item
        Dim Index As Integer
        Dim AvailableItem As OTIISSystemLib.ReportCollection
        Dim ListArray As ArrayList = New ArrayList()
        ' IDs are only collected here, because removing inside this index-based loop would shift
        ' later entries and skip some.
        For Index = 0 To _SecurityGroup.ReportAccesibleCount - 1

            Dim ReportAccessible As OTIISSystemLib.ReportAccessible
            ReportAccessible = _SecurityGroup.GetReportAccessible(Index)

            For Each AvailableItem In ListAvailableItemArray
                If AvailableItem.CollectionID = ReportAccessible.CollectionID Then
                    IsFound = False
                End If
            Next

            If IsFound Then
                ListArray.Add(ReportAccessible.CollectionID)
            Else
                ' IsFound is reset so that each ReportAccessible is judged on its own.
                IsFound = True
            End If

        Next

        ' update add selected item

        For Each AvailableItem In ListAvailableItemArray
            ' The existence check keeps already-accessible collections such as A from being added
            ' twice.
            If _SecurityGroup.GetReportAccessible(AvailableItem.CollectionID) Is Nothing Then
                _SecurityGroup.AddReportAccessible(AvailableItem.CollectionID)
            End If
        Next

        Dim Item As String
        For Each Item In ListArray
            _SecurityGroup.RemoveReportAccessible(Item)

        Next

    End Sub
#End Region

End Class
