' Shows cities in a grid, filtered by country and search text, and opens a city form to add or
' edit one. ShowCity clears the criteria and refills the country combo. Setting the combo's index
' fires SelectedIndexChanged, which calls UpdateView to get a DataView from the chosen country or
' from theSystem. The view is held WithEvents so that its ListChanged event keeps the status bar
' count current.
Imports OTIISSystemLib

Public Class frmSelectCity

    Private WithEvents theView As DataView
    ''' <summary>
    ''' Combo index 0 is the "- View All -" entry, so combo index n maps to theSystem.Countries(n -
    ''' 1). For example, index 2 gives Countries(1). Index 0 or -1 gives Nothing, which means no
    ''' country filter.
    ''' </summary>
    Private ReadOnly Property SelectedCountry() As Country
        Get
            If cboCountry.SelectedIndex <= 0 Then Return Nothing
            Return CType(theSystem.Countries(cboCountry.SelectedIndex - 1), Country)
        End Get
    End Property

    Friend Sub ShowCity()
        txtCriteria.Text = String.Empty
        LoadCountry()
        Me.Show()
    End Sub


    Private Sub LoadCountry()
        ' Clearing can raise SelectedIndexChanged with index -1, and the handler's check skips
        ' that case.
        cboCountry.Items.Clear()
        cboCountry.Items.Add("- View All -")
        For Each theCountry As Country In theSystem.Countries
            cboCountry.Items.Add(theCountry.Description)
        Next
        ' This raises cboCountry_SelectedIndexChanged, which is what first fills the grid.
        cboCountry.SelectedIndex = 0
    End Sub

    Private Sub UpdateView()
        If Not SelectedCountry Is Nothing Then
            theView = SelectedCountry.GetAllCties(txtCriteria.Text)
            dgCity.DataSource = theView
        Else
            theView = theSystem.GetAllCities(txtCriteria.Text)
            dgCity.DataSource = theView
        End If
        StatusBarPanel1.Text = "No of Cities: " & theView.Count
    End Sub


    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        StatusBarPanel1.Text = "No of Cities: " & theView.Count
    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        If cboCountry.SelectedIndex > -1 Then
            UpdateView()
        End If
    End Sub

    Private Sub dgCity_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgCity.CurrentCellChanged
        If dgCity.CurrentRowIndex > -1 Then
            ' Highlights the whole current row whenever the current cell moves.
            dgCity.Select(dgCity.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim ofrmCity As frmCity = New frmCity
        ofrmCity.MdiParent = Me.MdiParent
        ' Passes Nothing when "- View All -" is selected.
        ofrmCity.ShowAdd(Me.SelectedCountry)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgCity.DoubleClick
        If dgCity.CurrentRowIndex > -1 Then
            Dim ofrmCity As New frmCity
            ofrmCity.MdiParent = Me.MdiParent
            ' CurrentRowIndex is read through theView, the grid's data source, so it points at the
            ' row the grid shows.
            ofrmCity.ShowEdit(New City(CType(theView.Item(dgCity.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblCityRow)))
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        UpdateView()
    End Sub
End Class
