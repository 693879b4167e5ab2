' Shows a form for adding a tax region to a country or renaming an existing one. ShowAdd or
' ShowEdit records the mode and target, fills the country list and shows the form. btnOK_Click
' validates the entry, then either adds a region under the chosen country or updates the existing
' region's description. The combo box lists country descriptions in the order of
' theSystem.Countries, so a selected index maps straight back to a Country. Both buttons close and
' dispose the form.
Imports OTIISSystemLib

Public Class frmTaxRegion
    Private CurrentMode As Mode
    Private _TaxRegion As TaxRegion
    Private _Country As Country
    Private _TaxRegionCode As Integer

    Private Enum Mode As Integer
        Add = 0
        Edit = 1
    End Enum

    Private ReadOnly Property SelectedCountry() As Country
        Get
            ' A negative index means nothing is selected; otherwise the index is used directly
            ' against theSystem.Countries, which relies on LoadCountry adding items in that same
            ' order.
            If cboCountry.SelectedIndex < 0 Then Return Nothing
            Return theSystem.Countries(cboCountry.SelectedIndex)
        End Get

    End Property

    Friend Sub ShowAdd(ByVal Country As Country)
        _Country = Country
        ' The mode must be set before LoadCountry, which chooses the selection by mode.
        CurrentMode = mode.Add
        LoadCountry()
        ' The new code is one more than the code of the last stored tax region, so a last code of
        ' 7 gives 8; with none stored it starts at 1.
        If theSystem.TaxRegionCodeCount <= 0 Then
            _TaxRegionCode = 1
        Else
            _TaxRegionCode = theSystem.GetTaxRegion(theSystem.TaxRegionCodeCount - 1).TaxRegionCode + 1
        End If
        txtTaxRegionName.Text = String.Empty
        txtTaxRegionName.Focus()
        statusbarpanel1.Text = "Add a new tax region for this country"
        Me.Show()

    End Sub

    Friend Sub ShowEdit(ByVal TaxRegion As TaxRegion)
        _TaxRegion = TaxRegion
        CurrentMode = mode.Edit
        LoadCountry()
        _TaxRegionCode = TaxRegion.TaxRegionCode
        txtTaxRegionName.Text = TaxRegion.Description
        txtTaxRegionName.Focus()
        statusbarpanel1.Text = "Edit tax region"
        Me.Show()


    End Sub

    Private Sub LoadCountry()
        cboCountry.Items.Clear()
        For Each Country As Country In theSystem.Countries
            cboCountry.Items.Add(Country.Description)
        Next
        Select Case currentmode
            Case Mode.Add
                If _Country IsNot Nothing Then
                    cboCountry.SelectedItem = _Country.Description
                ElseIf cboCountry.Items.Count > 0 Then
                    cboCountry.SelectedIndex = 0
                End If
            Case Mode.Edit
                ' Edit mode relies on ShowEdit having set _TaxRegion first; the country is locked
                ' because only the description can change here.
                cboCountry.SelectedItem = _TaxRegion.Country.Description
                cboCountry.Enabled = False
        End Select
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() = False Then Exit Sub
        Select Case CurrentMode
            Case mode.Add
                ' The code computed in ShowAdd is used here, not recomputed.
                SelectedCountry.AddTaxRegion(_TaxRegionCode, txtTaxRegionName.Text)
            Case mode.Edit
                _TaxRegion.Description = txtTaxRegionName.Text
        End Select
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Function ValidateEntry() As Boolean

        ' The country is checked only when adding; the name is checked in both modes.
        If currentmode = Mode.Add Then
            If SelectedCountry Is Nothing Then
                statusbarpanel1.Text = "Please select country"
                cboCountry.Focus()
                Return False
            End If
        End If
        If txtTaxRegionName.Text.Trim.Length = 0 Then
            statusbarpanel1.Text = "Please entery description"
            txtTaxRegionName.Focus()
            Return False
        End If
        Return True
    End Function


End Class
