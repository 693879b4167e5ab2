' Shows a filterable grid of virtual office promotions inside an MDI parent and opens an editor
' form to add or change them. ShowVirtualOfficePromotion loads the view from theSystem and then
' fills the country, site and item combo boxes. Each combo's selection handler pushes its choice
' into the view as a filter and updates the promotion count in the status bar. The three
' ArrayLists hold the sorted objects behind the combos, so combo and list indexes must stay
' aligned: the site and item combos start with a "View All" entry and are offset by one, while the
' country combo is not. After an add, edit or delete, RefreshView reloads the view and reapplies
' the current filters.
Option Strict Off
Option Explicit On 
Public Class frmSelectVirtualOfficePromotion
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private theView As OTIISSystemLib.VirtualOfficePromotionView

#Region " Form Function "

    Private _SiteList As ArrayList
    Private _ItemList As ArrayList
    Private _CountryList As ArrayList

    ''' <summary>
    ''' Combo index 0 is "View All", so it returns Nothing. Index n maps to _ItemList(n - 1); for
    ''' example, combo index 3 gives list element 2.
    ''' </summary>
    Private ReadOnly Property SelectedItem() As OTIISSystemLib.ItemMaster
        Get
            If cboItem.SelectedIndex > 0 Then
                Return _ItemList.Item(cboItem.SelectedIndex() - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property
    Private ReadOnly Property SelectedSite() As OTIISSystemLib.Site
        Get
            If cboSite.SelectedIndex > 0 Then
                Return _SiteList.Item(cboSite.SelectedIndex() - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property
    ''' <summary>
    ''' The country combo has no "View All" entry, so its index maps straight to the list, and only
    ''' -1 (no selection) gives Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedCountry() As OTIISSystemLib.Country
        Get
            If cboCountry.SelectedIndex > -1 Then
                Return _CountryList.Item(cboCountry.SelectedIndex())
            Else
                Return Nothing
            End If
        End Get
    End Property
    ''' <summary>
    ''' LoadView must run before LoadCountry. Setting the country combo's index fires
    ''' cboCountry_SelectedIndexChanged, which calls LoadSite, and LoadSite writes into theView. The
    ''' Finally block restores the parent's cursor even when loading throws.
    ''' </summary>
    Friend Sub ShowVirtualOfficePromotion()
        Try
            Me.MdiParent.Cursor = Cursors.WaitCursor
            Me.LoadView()
            Me.LoadCountry()
            Me.LoadItem()
            Me.StatusBar1.Text = "No of Promotion:" & theView.Count
            Me.Show()
        Finally
            Me.MdiParent.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' A new view object replaces the old one, so filters set on the old view are lost; RefreshView
    ''' reapplies them afterwards.
    ''' </summary>
    Private Sub LoadView()
        theView = theSystem.GetAllVirtualOfficePrmotion
        dgVirtualOfficePromotion.DataSource = theView
    End Sub

    Private Sub LoadItem()
        Dim intCounter As Integer
        Dim oItemMaster As OTIISSystemLib.ItemMaster

        '--- Get Active Item ---'
        _ItemList = New ArrayList
        ' Only VirtualOfficeCoworking items are kept. The list is sorted before the combo is
        ' filled, so combo order matches list order.
        For intCounter = 0 To Globals.theSystem.ItemMasterCount - 1
            oItemMaster = Globals.theSystem.GetItemMaster(intCounter)
            If oItemMaster.ItemType = OTIISSystemLib.OTIISItemType.VirtualOfficeCoworking Then _ItemList.Add(oItemMaster)
        Next
        _ItemList.Sort()

        cboItem.Items.Clear()
        cboItem.Items.Add("- View All - ")
        For intCounter = 0 To _ItemList.Count - 1
            cboItem.Items.Add(CType(_ItemList(intCounter), OTIISSystemLib.ItemMaster).ItemCode)
        Next
        ' Clearing leaves SelectedIndex at -1, so setting 0 raises the change handler, which
        ' clears the item filter.
        cboItem.SelectedIndex = 0
    End Sub

    Private Sub cboItem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboItem.SelectedIndexChanged
        ' Covers both no selection (-1) and "View All" (0).
        If cboItem.SelectedIndex <= 0 Then
            txtItemName.Text = String.Empty
            theView.SelectedItemMaster = Nothing
            StatusBar1.Text = "No of Promotion:" & theView.Count
        Else
            txtItemName.Text = CType(_ItemList(cboItem.SelectedIndex - 1), OTIISSystemLib.ItemMaster).ItemName
            theView.SelectedItemMaster = CType(_ItemList(cboItem.SelectedIndex - 1), OTIISSystemLib.ItemMaster)
            StatusBar1.Text = "No of Promotion:" & theView.Count
        End If
    End Sub

    Private Sub LoadSite()
        Dim intCount As Integer
        Dim oSite As OTIISSystemLib.Site

        _SiteList = New ArrayList
        ' Only called from the country handler after it checks for a selection, so SelectedIndex
        ' is a valid list index here. The country filter is set before the site list is rebuilt.
        Dim oCountry As OTIISSystemLib.Country = CType(_CountryList(cboCountry.SelectedIndex), OTIISSystemLib.Country)

        theView.SelectedCountry = oCountry

        For intCount = 0 To oCountry.SiteCount - 1
            oSite = oCountry.GetSite(intCount)
            ' Inactive sites of the country are left out of the combo.
            If oSite.ActiveSite Then _SiteList.Add(oSite)
        Next
        _SiteList.Sort()

        cboSite.Items.Clear()
        cboSite.Items.Add("- View All - ")
        For intCount = 0 To _SiteList.Count - 1
            cboSite.Items.Add(CType(_SiteList(intCount), OTIISSystemLib.Site).SiteName)
        Next
        ' Each country change resets the site filter to "View All" through the site handler.
        cboSite.SelectedIndex = 0
    End Sub

    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSite.SelectedIndexChanged
        If cboSite.SelectedIndex <= 0 Then
            theView.SelectedSite = Nothing
            StatusBar1.Text = "No of Promotion:" & theView.Count
        Else
            theView.SelectedSite = _SiteList.Item(cboSite.SelectedIndex - 1)
            StatusBar1.Text = "No of Promotion:" & theView.Count
        End If
    End Sub

    Private Sub LoadCountry()
        Dim oCountry As OTIISSystemLib.Country
        Dim nCounter As Integer

        _CountryList = New System.Collections.ArrayList
        For nCounter = 0 To theSystem.CountryCount - 1
            oCountry = theSystem.GetCountry(nCounter)

            _CountryList.Add(oCountry)
        Next
        _CountryList.Sort()

        cboCountry.Items.Clear()
        For nCounter = 0 To _CountryList.Count - 1
            cboCountry.Items.Add(CType(_CountryList(nCounter), OTIISSystemLib.Country).Description)
        Next
        ' Raises cboCountry_SelectedIndexChanged, which loads the first country's sites into the
        ' site combo.
        cboCountry.SelectedIndex = 0
    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        If cboCountry.SelectedIndex > -1 Then
            LoadSite()
        End If
    End Sub

    Private Sub dgVirtualOfficePromotion_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgVirtualOfficePromotion.CurrentCellChanged
        ' Highlights the whole row of the current cell, the same row index that Select and Delete
        ' act on.
        If dgVirtualOfficePromotion.CurrentRowIndex > -1 Then
            dgVirtualOfficePromotion.Select(dgVirtualOfficePromotion.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        'Select Virtual Office Promotion -'
        If dgVirtualOfficePromotion.CurrentRowIndex > -1 Then
            Dim ofrmVirtualOfficePromotion As New frmVirtualOfficePromotion
            ' The grid row index is used to fetch the promotion from the view. The grid is
            ' reloaded only when the editor reports OK.
            ofrmVirtualOfficePromotion.ShowEdit(theView.GetVirtualOfficePromotion(dgVirtualOfficePromotion.CurrentRowIndex))

            If ofrmVirtualOfficePromotion.DialogResult = DialogResult.OK Then RefreshView()
        End If
    End Sub

    Private Sub btnNew_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Dim ofrmVirtualOfficePromotion As New frmVirtualOfficePromotion
        ' The current filters are passed as defaults for the new promotion; site and item are
        ' Nothing when "View All" is chosen.
        ofrmVirtualOfficePromotion.ShowAdd(SelectedCountry, SelectedSite, SelectedItem)

        If ofrmVirtualOfficePromotion.DialogResult = DialogResult.OK Then RefreshView()

    End Sub

    Private Sub btnDelete_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgVirtualOfficePromotion.CurrentRowIndex > -1 Then
            If OTIISMessageBox.Show("Are you sure you wish to remove this promotion setting?", "O.T.I.I.S - Remove Promotion -", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                theView.RemoveVirtualOfficePromotion(dgVirtualOfficePromotion.CurrentRowIndex)
            End If
            ' The view is reloaded whether or not the user confirmed the removal.
            Me.RefreshView()

        End If
    End Sub

#End Region

    ''' <summary>
    ''' LoadView replaces theView, so the filters are rebuilt from the combos using the same offsets
    ''' as the handlers. The combos are not reloaded, so their indexes still match the lists. The
    ''' country line assumes a country is selected.
    ''' </summary>
    Public Sub RefreshView()
        LoadView()
        theView.SelectedCountry = _CountryList(cboCountry.SelectedIndex)
        If cboSite.SelectedIndex <= 0 Then
            theView.SelectedSite = Nothing
        Else
            theView.SelectedSite = _SiteList(cboSite.SelectedIndex - 1)
        End If
        If cboItem.SelectedIndex <= 0 Then
            theView.SelectedItemMaster = Nothing
        Else
            theView.SelectedItemMaster = _ItemList(cboItem.SelectedIndex - 1)
        End If
        StatusBar1.Text = "No of Promotion:" & theView.Count

    End Sub
End Class
