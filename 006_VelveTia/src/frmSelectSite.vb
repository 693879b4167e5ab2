' Lets a user browse sites by country, city and search text, then act on the highlighted site
' according to the mode set by whichever Show method opened the form. Each Show method sets the
' mode and status caption before calling ShowForm, which fills the country list. Choosing a
' country fills the city list, and choosing a city rebuilds the site view, so one call cascades
' through both combo handlers into UpdateView. The shared DataView feeds the grid and the row
' count, and every action wraps its current row in a Site.
Imports System.ComponentModel
Imports OTIISDBLib.OTIISDataSet
Imports OTIISSystemLib


Public Class frmSelectSite
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by the Show methods and read by btnSelect_Click to decide which form the chosen site is
    ''' opened in.
    ''' </summary>
    Private Enum Mode
        SelectSite
        AllocateItem
        ManageSuite
        VirutalOffice
    End Enum
    Private CurrentMode As Mode

    Friend Sub ShowSelect()
        CurrentMode = Mode.SelectSite
        ' Only power admins see Delete here; the other Show methods do not touch this setting.
        btnDelete.Visible = CurrentUser.IsPowerAdmin
        StatusBarPanel2.Text = "Select Site"
        ShowForm()
    End Sub

    Friend Sub ShowAllocateItem()
        CurrentMode = Mode.AllocateItem
        StatusBarPanel2.Text = "Allocate Item"
        ShowForm()
    End Sub

    Friend Sub ShowForSuite()
        CurrentMode = Mode.ManageSuite
        StatusBarPanel2.Text = "Manage Suite"
        ShowForm()
    End Sub

    Friend Sub ShowForm()
        txtCriteria.Text = String.Empty
        LoadCountry()

        ' By this point the cascade from LoadCountry through the combo handlers into UpdateView
        ' has normally replaced theView, so the count matches the freshly loaded list.
        StatusBarPanel1.Text = "No of Site : " & theView.Count

        MyBase.Show()
        btnSelect.Focus()
    End Sub

    Private WithEvents theView As DataView

    Private Sub txtCriteria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        If e.KeyCode = Keys.Enter Then UpdateView()
    End Sub

    ''' <summary>
    ''' theView is replaced on every search, and UpdateView sets the count. Because it is declared
    ''' WithEvents, this handler follows the new view and keeps the count current.
    ''' </summary>
    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        StatusBarPanel1.Text = "No of Site : " & theView.Count
    End Sub

    Private Sub dgSite_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSite.CurrentCellChanged
        ' Highlighting the whole row of the current cell keeps the visible selection on the row
        ' the buttons act on.
        If dgSite.CurrentRowIndex > -1 Then dgSite.Select(dgSite.CurrentRowIndex)
    End Sub

#Region "Country and State selection "
    Private ReadOnly Property SelectedCountry() As OTIISSystemLib.Country
        Get
            If cboCountry.SelectedIndex <= -1 Then
                Return Nothing
            Else
                ' Combo positions follow the order of theSystem.Countries because LoadCountry adds
                ' them in that order, so the index maps straight back to the Country object.
                Return DirectCast(theSystem.Countries(cboCountry.SelectedIndex), OTIISSystemLib.Country)
            End If
        End Get
    End Property

    Private Sub LoadCountry()

        ' Clearing resets the selection to -1; any change event raised with that index is ignored
        ' by the handler's guard.
        cboCountry.Items.Clear()

        Dim Cnt As Integer
        Dim SelectIndex As Integer = -1

        For Each Country As OTIISSystemLib.Country In theSystem.Countries
            cboCountry.Items.Add(Country.Description)
            If Country.CountryCode = CurrentSite.Country.CountryCode Then
                SelectIndex = Cnt
            End If
            Cnt += 1
        Next

        ' The current site's country is preferred, otherwise the first country. Setting the index
        ' raises SelectedIndexChanged, which loads the cities.
        If SelectIndex > -1 Then      'match with current site
            cboCountry.SelectedIndex = SelectIndex
        ElseIf cboCountry.Items.Count > 0 Then
            cboCountry.SelectedIndex = 0      'selected first item
        End If
    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        If cboCountry.SelectedIndex > -1 Then LoadCity()
    End Sub

    Private Sub LoadCity()

        cboCity.Items.Clear()

        Dim Cnt As Integer
        If SelectedCountry Is Nothing = False Then

            ' The View All entry sits at index 0 and shifts every city down one place. For
            ' example, the city at position 2 of Cities (Cnt = 2) lands at combo index 3.
            cboCity.Items.Add("- View All - ")

            Dim SelectIndex As Integer = -1
            For Each City As OTIISSystemLib.City In SelectedCountry.Cities
                cboCity.Items.Add(City.Description)
                If City.CityCode = CurrentSite.Location.City.CityCode Then
                    SelectIndex = Cnt + 1
                End If
                Cnt += 1
            Next

            If SelectIndex > -1 Then      'match with current site
                cboCity.SelectedIndex = SelectIndex
            ElseIf cboCity.Items.Count > 0 Then
                cboCity.SelectedIndex = 0      'selected first item
            End If
        End If

    End Sub

    Private ReadOnly Property SelectedCity() As OTIISSystemLib.City
        Get
            ' Index 0 (View All) or no selection yields Nothing, which makes UpdateView search the
            ' whole country. Otherwise one is subtracted to undo the View All offset.
            If SelectedCountry Is Nothing OrElse cboCity.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return DirectCast(SelectedCountry.Cities(cboCity.SelectedIndex - 1), OTIISSystemLib.City)
            End If
        End Get
    End Property

    Private Sub cboCity_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCity.SelectedIndexChanged
        If cboCity.SelectedIndex > -1 Then UpdateView()
    End Sub

    Private Sub UpdateView()
        ' A specific city takes precedence over the country. With neither selected, the current
        ' view and grid are left unchanged.
        If SelectedCity Is Nothing = False Then
            theView = SelectedCity.GetAllSites(txtCriteria.Text)
            dgSite.DataSource = theView
            StatusBarPanel1.Text = "No of Site : " & theView.Count
        ElseIf SelectedCountry Is Nothing = False Then
            theView = SelectedCountry.GetAllSites(txtCriteria.Text)
            dgSite.DataSource = theView
            StatusBarPanel1.Text = "No of Site : " & theView.Count
        End If
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The form is disposed right after closing, so the owner must create a new instance to
        ' show it again.
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Both the button and a grid double-click act on the grid's current row. That row indexes
    ''' theView directly because the grid is bound to it.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgSite.DoubleClick
        If dgSite.CurrentRowIndex > -1 Then
            If CurrentMode = Mode.SelectSite Then
                Dim NewSite As New frmSite
                NewSite.MdiParent = MdiParent
                NewSite.ShowEdit(New Site(DirectCast(theView(dgSite.CurrentRowIndex).Row, tblSiteRow)))
            ElseIf CurrentMode = Mode.AllocateItem And IsAllocateItemFormOpen() = False Then
                Dim NewAlloc As New frmAllocateItemOnSite
                NewAlloc.MdiParent = MdiParent
                NewAlloc.ShowEdit(New Site(DirectCast(theView(dgSite.CurrentRowIndex).Row, tblSiteRow)))
            ElseIf CurrentMode = Mode.ManageSuite Then
                Dim NewSuite As New frmSuite
                NewSuite.MdiParent = MdiParent
                NewSuite.ShowAdd(New Site(DirectCast(theView(dgSite.CurrentRowIndex).Row, tblSiteRow)))
            ElseIf CurrentMode = Mode.VirutalOffice Then
                Dim NewVirtualOff As New frmAllocateItemOnSite
                NewVirtualOff.MdiParent = MdiParent
                NewVirtualOff.ShowEdit(New Site(DirectCast(theView(dgSite.CurrentRowIndex).Row, tblSiteRow)))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True on the first allocation form found among the MDI children. Without an MDI
    ''' parent, or when the loop finds none, the result is the function's default of False.
    ''' </summary>
    Private Function IsAllocateItemFormOpen() As Boolean
        If MdiParent Is Nothing Then Return False
        For Each Chld As Form In MdiParent.MdiChildren
            If TypeOf Chld Is frmAllocateItemOnSite Then Return True
        Next
    End Function


    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgSite.CurrentRowIndex > -1 Then
            Dim DelSite As New Site(DirectCast(theView(dgSite.CurrentRowIndex).Row, tblSiteRow))
            ' Sites holding client data are refused outright. Other sites need a confirmation
            ' whose default button is No.
            If DelSite.ClientCount > 0 Then
                OTIISMessageBox.Show("Site with client data cannot be deleted", _
                                "Cannot Delete Site", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Else
                Dim UserChoice As DialogResult = OTIISMessageBox.Show("Are you sure to remove this site and all belonging data?", _
                                "Delete Site", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If UserChoice = DialogResult.Yes Then
                    DelSite.Delete()
                End If
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Runs the same search as pressing Enter in the criteria box.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        UpdateView()
    End Sub

End Class
