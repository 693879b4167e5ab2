' Lets the user choose which of a country's item prices a site offers, using two list boxes. The
' left box holds prices not yet on the site and the right box holds those on it. Each box is
' backed by an ArrayList of ItemPrice objects kept in the same sorted order, so a box's selected
' index is used directly as the array index. The move buttons only change these pairs, and the
' site is changed only when OK is clicked. ShowEdit must run first because it sets the site and
' creates both arrays.
Imports OTIISSystemLib

Public Class frmAllocateItemOnSite
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Site being edited, set by ShowEdit and changed only by UpdateItemOnSite.
    ''' </summary>
    Private _Site As Site

    Private Enum Mode
        Item
        Virtual
    End Enum


    Private CurrentMode As Mode

    ''' <summary>
    ''' Backs LstItem entry for entry, so the same index means the same price in both.
    ''' </summary>
    Private ListItemArray As ArrayList
    ''' <summary>
    ''' Backs LstAvailableItem entry for entry; on OK its contents become the site's item set.
    ''' </summary>
    Private ListAvailableItemArray As ArrayList

#End Region

    Friend Sub ShowEdit(ByVal Site As OTIISSystemLib.Site)

        _Site = Site
        theSystem.GetItemPriceListView(_Site)
        CurrentMode = Mode.Item
        txtSiteName.Text = _Site.SiteName
        txtSiteID.Text = _Site.SiteID
        ' Default offset, applied only to prices newly added to the site on OK.
        txtOffset.Text = 1
        ListItemArray = New ArrayList
        ListAvailableItemArray = New ArrayList

        LoadAllAvailableItemPrice()

        StatusBarPanel1.Text = "Select Items"

        LstItem.Focus()

        ' Shown non-modally, so ShowEdit returns while the user is still editing.
        Show()

    End Sub
    Private Sub LoadAllAvailableItemPrice()
        Dim i As Integer
        Dim ItemPrice As ItemPrice
        Dim AvailableItem As AvailableItem
        ' Only prices the site lacks go to the left side; the site's current items are loaded
        ' separately below.
        For i = 0 To _Site.Location.City.Country.ItemPriceCount - 1
            ItemPrice = _Site.Location.City.Country.GetItemPrice(i)

            If _Site.GetAvailableItem(ItemPrice.ItemID) Is Nothing Then 'Item Not Found
                ListItemArray.Add(ItemPrice) ' Add Item to "Avail"
            End If
        Next
        ' ArrayList.Sort uses ItemPrice's own comparison, and the names are added afterwards in
        ' that order so box index and array index match.
        ListItemArray.Sort() 'Sort by Name
        For i = 0 To ListItemArray.Count - 1
            LstItem.Items.Add(CType(ListItemArray(i), OTIISSystemLib.ItemPrice).ItemName)
        Next
        For i = 0 To _Site.AvailableItemCount - 1

            AvailableItem = _Site.GetAvailableItem(i)
            ListAvailableItemArray.Add(AvailableItem.ItemPrice)
        Next
        ListAvailableItemArray.Sort()
        For i = 0 To ListAvailableItemArray.Count - 1
            LstAvailableItem.Items.Add(CType(ListAvailableItemArray(i), OTIISSystemLib.ItemPrice).ItemName)
        Next

    End Sub
    Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click
        Dim Selected As Integer
        Dim tmpObj As ItemPrice
        Dim tmpObj3 As Object
        If LstItem.SelectedIndex = -1 Then
            Return
        End If
        Selected = LstItem.SelectedIndex
        ' The box index is used as the array index, which relies on the two staying in the same
        ' order.
        tmpObj = ListItemArray(LstItem.SelectedIndex)

        LstAvailableItem.Items.Add(tmpObj.ItemName)
        LstAvailableItem.Sorted = True
        ListAvailableItemArray.Add(tmpObj)
        ListAvailableItemArray.Sort()

        ' The array entry is removed and the box is rebuilt from the sorted array, rather than
        ' removing the box item alone, so the two stay aligned.
        ListItemArray.RemoveAt(LstItem.SelectedIndex)
        LstItem.Items.Clear()

        ListItemArray.Sort()
        For Each tmpObj3 In ListItemArray
            LstItem.Items.Add(CType(tmpObj3, OTIISSystemLib.ItemPrice).ItemName)
        Next

        If LstItem.Items.Count > 0 Then
            LstItem.SelectedIndex = 0
        End If

        ' Keeps the cursor in place for repeated moves. With 5 items and the last one (index 4)
        ' moved, 4 remain, 4 >= 5 fails, and index 3 becomes selected.
        If Selected >= 0 Then
            If LstItem.Items.Count >= Selected + 1 Then
                If LstItem.Items.Count > 0 Then
                    LstItem.SetSelected(Selected, True)
                End If
            Else
                If LstItem.Items.Count > 0 Then
                    LstItem.SetSelected(LstItem.Items.Count - 1, True)
                End If
            End If
        End If

    End Sub

    Private Sub btnForwardAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForwardAll.Click
        Dim i As Integer
        Dim tmpObj As ItemPrice
        ' Both lists are emptied first, so only what the loop adds is shown afterwards.
        ClearList()

        For i = 0 To _Site.Location.City.Country.ItemPriceCount - 1
            If _Site.GetAvailableItem(_Site.SiteID) Is Nothing Then ' Not found
                tmpObj = _Site.Location.City.Country.GetItemPrice(i)
                ListAvailableItemArray.Add(tmpObj)
            End If
        Next
        ListAvailableItemArray.Sort()
        For i = 0 To ListAvailableItemArray.Count - 1
            LstAvailableItem.Items.Add(CType(ListAvailableItemArray(i), OTIISSystemLib.ItemPrice).ItemName)
        Next

    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Dim Selected As Integer
        Dim tmpObj As ItemPrice
        Dim tmpObj1 As OTIISSystemLib.ItemPrice

        If LstAvailableItem.SelectedIndex = -1 Then
            Return
        End If

        Selected = LstAvailableItem.SelectedIndex
        ' Mirrors btnForward_Click but moves the selected price from the right list back to the
        ' left.
        tmpObj = ListAvailableItemArray(LstAvailableItem.SelectedIndex)

        LstItem.Items.Add(tmpObj.ItemName)
        ListItemArray.Add(tmpObj)
        ListItemArray.Sort()
        LstItem.Sorted = True

        ListAvailableItemArray.RemoveAt(LstAvailableItem.SelectedIndex)
        LstAvailableItem.Items.Clear()

        ListAvailableItemArray.Sort()
        LstAvailableItem.Sorted = True
        For Each tmpObj1 In ListAvailableItemArray
            LstAvailableItem.Items.Add(tmpObj1.ItemName)
        Next

        If LstAvailableItem.Items.Count > 0 Then
            LstAvailableItem.SelectedIndex = 0
        End If

        ' Same reselection rule as btnForward_Click: the same position if it still exists,
        ' otherwise the last entry.
        If Selected >= 0 Then
            If LstAvailableItem.Items.Count >= Selected + 1 Then
                If LstAvailableItem.Items.Count > 0 Then
                    LstAvailableItem.SetSelected(Selected, True)
                End If
            Else
                If LstAvailableItem.Items.Count > 0 Then
                    LstAvailableItem.SetSelected(LstAvailableItem.Items.Count - 1, True)
                End If
            End If
        End If

    End Sub

    Private Sub btnBackAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackAll.Click
        Dim i As Integer
        Dim tmpObj As ItemPrice

        ' Mirror of btnForwardAll_Click, filling the left list instead of the right.
        ClearList()

        For i = 0 To _Site.Location.City.Country.ItemPriceCount - 1
            If _Site.GetAvailableItem(_Site.SiteID) Is Nothing Then ' Not found
                tmpObj = _Site.Location.City.Country.GetItemPrice(i)
                ListItemArray.Add(tmpObj)
            End If
        Next
        ListItemArray.Sort()
        For i = 0 To ListItemArray.Count - 1
            LstItem.Items.Add(CType(ListItemArray(i), OTIISSystemLib.ItemPrice).ItemName)
        Next
    End Sub
    ''' <summary>
    ''' Clears each array together with its box so that no index pairing is left stale.
    ''' </summary>
    Private Sub ClearList()
        ListAvailableItemArray.Clear()
        LstAvailableItem.Items.Clear()
        ListItemArray.Clear()
        LstItem.Items.Clear()
    End Sub
    ''' <summary>
    ''' Discards all moves, because the site is only changed in UpdateItemOnSite.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
        Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        UpdateItemOnSite()
        Close()
        Dispose()
    End Sub
    ''' <summary>
    ''' Applies the right-hand list to the site by adding new prices and removing dropped ones;
    ''' prices already on the site keep their existing settings.
    ''' </summary>
    Private Sub UpdateItemOnSite()
        Dim tmpObj As ItemPrice
        ' Val reads leading numeric text, so "1.5x" gives 1.5 and non-numeric text gives 0.
        Dim Offset As Decimal = Val(txtOffset.Text.Trim)
        Dim i As Integer
        Dim tmpObj3 As AvailableItem
        Dim tmpStr As String
        ' True here means "not in the list"; it is reset after each site item so that every item
        ' is tested fresh.
        Dim Found As Boolean = True
        ' IDs are collected first and removed afterwards, because removing inside the indexed loop
        ' would shift the later indexes.
        Dim ObjRemoveList As ArrayList = New ArrayList
        ' Remove item that is not in ListAvailableItemArray

        For i = 0 To _Site.AvailableItemCount - 1
            tmpObj3 = _Site.GetAvailableItem(i)
            For Each tmpObj In ListAvailableItemArray
                If tmpObj.ItemID = tmpObj3.ItemID Then
                    Found = False
                End If
            Next
            If Found Then
                ObjRemoveList.Add(tmpObj3.ItemID)
            Else
                Found = True
            End If
        Next


        For Each tmpObj In ListAvailableItemArray
            ' Prices already on the site are skipped, so their earlier offset is kept.
            If _Site.GetAvailableItem(tmpObj.ItemID) Is Nothing Then ' Only set item that is not added
                _Site.SetUpAvailableItem(tmpObj, Offset)
            End If
        Next
        For Each tmpStr In ObjRemoveList
            _Site.RemoveAvailableItem(tmpStr)
        Next
    End Sub

    Private Sub txtOffset_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' The handler marks a rejected key as Handled, which suppresses the character; the status
        ' bar then tells the user why.
        Globals.ValidateDecimalKeyPress(sender, e, False)
        If e.Handled = True Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub
End Class
