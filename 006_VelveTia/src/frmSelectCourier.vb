''' <summary>
''' A courier picker: ShowCourierList clears the search box and fills the country combo with only
''' the countries where the current user has an allocated site, then shows the form. Choosing a
''' country or pressing Search rebuilds theView from theSystem.GetAllCouriers, using that country
''' code and the trimmed search text, binds it to the grid and shows its row count. _CountryList
''' keeps Country objects in the same order as the combo items, so a combo index picks its country
''' directly. Select or a grid double-click opens the current row in frmCourier through ShowEdit;
''' Add opens frmCourier through ShowAdd.
''' </summary>
Public Class frmSelectCourier
    Inherits System.Windows.Forms.Form

#Region "Windows Form and Member Variable Declaration"
    Private WithEvents theView As DataView
    Private _Country As Country
    Private _CountryList As ArrayList
#End Region

#Region "Show Courier List"
    Friend Sub ShowCourierList()
        Me.txtSearch.Text = ""
        ' LoadCountry runs before the count is written because selecting its first item assigns
        ' theView; if no country qualifies on the first call, theView is still Nothing and 0 is
        ' shown.
        LoadCountry()
        Me.btnSelect.Focus()
        If theView Is Nothing Then
            StatusBar1.Panels(0).Text = "No of Courier: 0"
        Else
            StatusBar1.Panels(0).Text = "No of Courier: " & theView.Count
        End If
        Me.Show()
    End Sub
#End Region

#Region "Load All Country"
    Private Sub LoadCountry()
        Dim i, k As Integer
        Dim aCountry As Country
        ' Rebuilt alongside the combo items so that item i and _CountryList(i) stay the same
        ' country.
        _CountryList = New ArrayList

        Me.cboCountry.Items.Clear()

        For i = 0 To theSystem.CountryCount - 1
            aCountry = theSystem.GetCountry(i)
            ' Exit For stops at the first matching site, so a user with two sites in one country
            ' still gets that country once.
            For k = 0 To CurrentUser.AllocatedSiteCount - 1
                If CurrentUser.GetAllocatedSite(k).Country.CountryCode = aCountry.CountryCode Then
                    Me.cboCountry.Items.Add(aCountry.Description)
                    _CountryList.Add(aCountry)
                    Exit For
                End If
            Next
        Next
        ' Items.Clear left the index at -1, so setting 0 raises SelectedIndexChanged and loads the
        ' first country's couriers.
        If Me.cboCountry.Items.Count > 0 Then Me.cboCountry.SelectedIndex = 0
    End Sub
#End Region

#Region "Country Selection Changes"
    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        UpdateFilter()
    End Sub
#End Region

#Region "Search Button Click Event"
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        UpdateFilter()
    End Sub
#End Region

#Region " Update Filter"
    Private Sub UpdateFilter()
        ' At -1 the combo is empty and the current view is left unchanged.
        If Me.cboCountry.SelectedIndex > -1 Then
            _Country = CType(_CountryList(Me.cboCountry.SelectedIndex), Country)
            ' Assigning the WithEvents field moves the ListChanged handler to the new view, so the
            ' count follows its later changes; the assignment itself raises no event.
            theView = theSystem.GetAllCouriers(_Country.CountryCode, Me.txtSearch.Text.Trim)
            Me.dgCourier.DataSource = theView
            StatusBar1.Panels(0).Text = "No of Courier: " & theView.Count
        End If
    End Sub
#End Region

#Region " Data Grid Current Cell Changed"
    Private Sub dgCourier_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgCourier.CurrentCellChanged
        ' Highlights the whole row so the selection matches the row that Select will open.
        If dgCourier.CurrentRowIndex > -1 Then dgCourier.Select(dgCourier.CurrentRowIndex)
    End Sub
#End Region

#Region " List Changed Event"
    ''' <summary>
    ''' Keeps the status count in step when rows join or leave the bound view after filtering.
    ''' </summary>
    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        StatusBar1.Panels(0).Text = "No of Courier: " & theView.Count
    End Sub
#End Region

#Region "Add Button Click Event"
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim aForm As New frmCourier
        aForm.MdiParent = Me.MdiParent
        aForm.ShowAdd()
    End Sub
#End Region

#Region " Close Button Click Event"
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
        Me.Dispose()
    End Sub
#End Region

#Region " Select Button Click Event"
    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgCourier.DoubleClick
        Dim aForm As frmCourier
        Dim theCourier As Courier

        ' At -1 the grid has no current row, so nothing opens.
        If dgCourier.CurrentRowIndex > -1 Then
            aForm = New frmCourier
            aForm.MdiParent = Me.MdiParent
            ' CurrentRowIndex is a position in theView, so the DataRowView found there gives the
            ' displayed row, which is cast to the typed courier row.
            theCourier = New Courier(CType(CType(Me.theView.Item(Me.dgCourier.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblCourierRow), OTIISDBLib.OTIISDataSet.tblCourierRow))
            aForm.ShowEdit(theCourier)
        End If
    End Sub
#End Region

End Class
