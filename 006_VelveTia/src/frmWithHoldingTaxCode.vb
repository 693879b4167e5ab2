' Form for adding a withholding tax code to a country, or for renaming and redescribing an
' existing one. ShowAdd or ShowEdit sets the mode and fills the fields, then LoadCountryList fills
' the country list, which reads the mode. Picking a country proposes the next tax level. On OK,
' ValidateEntry runs first, then the form either creates the tax through the chosen Country or
' updates the held WithHoldingTax object.
Imports OTIISSystemLib

Public Class frmWithHoldingTaxCode
    Inherits System.Windows.Forms.Form

    Private _WithholdingTax As WithHoldingTax
    Private Currentmode As Mode
    Private Enum Mode
        Add = 0
        Edit = 1
    End Enum

    Friend Sub ShowAdd()
        Currentmode = Mode.Add

        txtTaxName.Text = String.Empty
        txtDescription.Text = String.Empty

        LoadCountryList()

        StatusBarPanel1.Text = "Enter new Withholding Tax Code"

        ' The proposed code is one more than the code of the last tax in the system list. For
        ' example, if the last entry has code 7, the new code is 8.
        If theSystem.WithholingTaxCount <= 0 Then
            txtTaxCode.Text = 1
        Else
            txtTaxCode.Text = theSystem.GetWithHodlingTax(theSystem.WithholingTaxCount - 1).TaxCode + 1
        End If
        Me.Show()
        txtTaxName.Focus()
    End Sub


    Friend Sub ShowEdit(ByVal WithHoldingTax As WithHoldingTax)

        ' Both fields must be set before LoadCountryList, which uses them to preselect the tax's
        ' own country.
        _WithholdingTax = WithHoldingTax
        Currentmode = Mode.Edit

        txtTaxCode.ReadOnly = True
        txtTaxCode.BackColor = Color.White
        txtTaxCode.BorderStyle = BorderStyle.FixedSingle

        txtTaxCode.Text = _WithholdingTax.TaxCode
        txtTaxName.Text = _WithholdingTax.TaxName
        txtDescription.Text = _WithholdingTax.Description

        LoadCountryList()

        StatusBarPanel1.Text = "Edit Tax Details"

        ' This runs after LoadCountryList so the stored level replaces the count-based level that
        ' the selection-change handler wrote when the country was preselected.
        txtTaxLevel.Text = _WithholdingTax.TaxLevels
        txtTaxLevel.ReadOnly = True
        txtTaxLevel.BackColor = Color.White
        txtTaxLevel.BorderStyle = BorderStyle.FixedSingle

        cboCountry.Enabled = False

        Me.Show()
        txtTaxName.Focus()


    End Sub


    Private Sub LoadCountryList()

        Dim i As Integer
        Dim aCountry As Country
        Dim intSelect As Integer = -1

        ' Combo index i matches system country index i. The selection handler and btnOK_Click rely
        ' on this to map the selection back to a Country.
        For i = 0 To theSystem.CountryCount - 1
            aCountry = theSystem.GetCountry(i)
            cboCountry.Items.Add(aCountry.Description)
            If (Currentmode = Mode.Edit) Then
                If aCountry.CountryCode = _WithholdingTax.CountryCode Then
                    intSelect = i
                End If
            End If
        Next i
        If intSelect > -1 Then
            cboCountry.SelectedIndex = intSelect
        Else
            If cboCountry.Items.Count > 0 Then
                cboCountry.SelectedIndex = 0
            End If
        End If

    End Sub


    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged

        If cboCountry.SelectedIndex > -1 Then
            Dim aCountry As Country = theSystem.GetCountry(cboCountry.SelectedIndex)
            ' A new tax takes the next level for its country. A country holding 2 taxes yields
            ' level 3.
            txtTaxLevel.Text = aCountry.WithHoldingTaxCount + 1
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If ValidateEntry() Then
            If (Currentmode = Mode.Add) Then
                Dim aCountry As Country = theSystem.GetCountry(cboCountry.SelectedIndex)
                ' In Add mode the level comes from the text box, so a value the user typed
                ' overrides the proposed one.
                aCountry.AddWithHoldingTax(CInt(txtTaxCode.Text), txtTaxName.Text.Trim, txtDescription.Text, CInt(txtTaxLevel.Text.Trim))
            ElseIf Currentmode = Mode.Edit Then
                ' Only name and description change on edit; the code, level and country stay as
                ' stored.
                _WithholdingTax.TaxName = txtTaxName.Text.Trim
                _WithholdingTax.Description = txtDescription.Text
            End If
            Me.Close()
            Me.Dispose()
        End If

    End Sub

    Private Function ValidateEntry() As Boolean

        ' The IsNumeric check must come first, so the CInt below never sees non-numeric text. An
        ' entry of 0 or -1 then fails the second check.
        If Not IsNumeric(txtTaxLevel.Text) Then
            StatusBarPanel1.Text = "Please enter positive integer value"
            txtTaxLevel.Focus()
            Return False
        End If

        If CInt(txtTaxLevel.Text) <= 0 Then
            StatusBarPanel1.Text = "Please enter positive integer value"
            txtTaxLevel.Focus()
            Return False
        End If

        If cboCountry.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select country"
            cboCountry.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' One handler serves both numeric boxes. Setting Handled to true in KeyPress discards the
    ''' typed character.
    ''' </summary>
    Private Sub txtTaxLevel_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTaxLevel.KeyPress, txtTaxCode.KeyPress
        ValidateIntegerKeyPress(sender, e)
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

End Class
