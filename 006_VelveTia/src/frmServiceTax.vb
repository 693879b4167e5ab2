' A Windows form for adding a service tax to a country or renaming and redescribing an existing
' one. Callers open it through ShowAdd or ShowEdit, which set the mode, fill the fields and the
' country list, and then show the form. OK runs ValidateEntry and then either calls AddServiceTax
' on the selected country or writes back to the held tax object. Both OK and Cancel close and
' dispose the form. The mode and the held tax are shared state that steer LoadCountryList and
' ValidateEntry.
Option Strict On
Option Explicit On
Imports OTIISSystemLib

Public Class frmServiceTax

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private _ServiceTax As ServiceTax
    Private CurrentIndex As Integer
    Private Currentmode As Mode

    Friend Sub ShowAdd()

        ' The mode is set before LoadCountryList so that it takes the add branch and selects the
        ' first country.
        Currentmode = Mode.Add
        txtTaxName.Text = ""
        txtDescription.Text = ""


        LoadCountryList()
        StatusBarPanel1.Text = "Enter new Tax Code"

        If theSystem.TaxCount <= 0 Then
            txtTaxCode.Text = CStr(1)
        Else
            ' The suggested code is one more than the code of the last tax in the system list, so
            ' a last code of "7" gives "8". The stored TaxCode must be numeric text.
            txtTaxCode.Text = CStr(CDbl(CType(theSystem.GetTax(theSystem.TaxCount - 1), ServiceTax).TaxCode) + 1)
        End If


        chkRoundDown.Checked = False

        Me.Show()

        txtTaxName.Focus()
    End Sub

    Friend Sub ShowEdit(ByVal aTax As ServiceTax)


        ' This is stored before LoadCountryList, which reads its CountryCode in edit mode to
        ' preselect the country.
        _ServiceTax = aTax
        Currentmode = Mode.Edit

        txtTaxCode.ReadOnly = True
        txtTaxCode.BackColor = Color.White
        txtTaxCode.BorderStyle = BorderStyle.FixedSingle

        txtTaxCode.Text = aTax.TaxCode
        txtTaxName.Text = aTax.TaxName
        txtDescription.Text = aTax.Description

        LoadCountryList()
        StatusBarPanel1.Text = "Edit Tax Details"


        ' The stored level is set after LoadCountryList because selecting a country fires
        ' cboCountry_SelectedIndexChanged, which overwrites this box with a proposed level.
        txtTaxLevel.Text = CStr(aTax.TaxLevels)
        txtTaxLevel.ReadOnly = True
        txtTaxLevel.BackColor = Color.White
        txtTaxLevel.BorderStyle = BorderStyle.FixedSingle

        cboCountry.Enabled = False


        Me.Show()

        txtTaxName.Focus()
    End Sub

    Private Sub LoadCountryList()

        Dim i As Integer, index As Integer
        For i = 0 To theSystem.CountryCount - 1

            Dim aCountry As Country = theSystem.GetCountry(i)
            cboCountry.Items.Add(aCountry.Description)
            ' If no country matches, index stays 0 and the first country is selected.
            If Me.Currentmode = Mode.Edit AndAlso aCountry.CountryCode = _ServiceTax.CountryCode Then
                index = i
            End If

        Next

        If Currentmode = Mode.Add Then
            cboCountry.SelectedIndex = 0
            CurrentIndex = 0
        Else
            cboCountry.SelectedIndex = index
        End If
    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        Dim tempcountry As Country
        CurrentIndex = cboCountry.SelectedIndex

        tempcountry = theSystem.GetCountry(cboCountry.SelectedIndex)
        ' The proposed level is the country's current tax count plus one, so a country with 2
        ' taxes gives 3.
        txtTaxLevel.Text = CStr(tempcountry.TaxCount + 1)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If Me.ValidateEntry Then


            If Currentmode = Mode.Add Then
                theSystem.GetCountry(cboCountry.SelectedIndex).AddServiceTax(CInt(txtTaxCode.Text.Trim), txtTaxName.Text.Trim, _
                    txtDescription.Text, CInt(txtTaxLevel.Text.Trim), chkRoundDown.Checked)
            ElseIf Currentmode = Mode.Edit Then

                ' Edit mode changes only the name and description; the code, level and country
                ' were locked in ShowEdit.
                _ServiceTax.TaxName = txtTaxName.Text.Trim
                _ServiceTax.Description = txtDescription.Text


            End If

            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Function ValidateEntry() As Boolean
        Dim tempCountry As Country
        If Not IsNumeric(txtTaxCode.Text) Then
            StatusBarPanel1.Text = "Please enter positive integer value"
            txtTaxCode.Focus()
            Return False
        ElseIf CInt(txtTaxCode.Text) <= 0 Then
            StatusBarPanel1.Text = "Please enter positive integer value"
            txtTaxCode.Focus()
            Return False
        ElseIf Not IsNumeric(txtTaxLevel.Text) Then
            StatusBarPanel1.Text = "Please enter positive integer value"
            txtTaxLevel.Focus()
            Return False
        ElseIf CInt(txtTaxLevel.Text) <= 0 Then
            StatusBarPanel1.Text = "Please enter positive integer value"
            txtTaxLevel.Focus()
            Return False
        Else
            tempCountry = theSystem.GetCountry(cboCountry.SelectedIndex)

            ' Duplicates are checked only when adding, and only among the selected country's
            ' taxes, using the upper-cased code.
            If Currentmode = Mode.Add AndAlso Not (tempCountry.GetTax(txtTaxCode.Text.Trim.ToUpper) Is Nothing) Then
                StatusBarPanel1.Text = "This Tax Code is already in use"
                txtTaxCode.Focus()
                Return False
            End If

            Return True
        End If

    End Function

    Private Sub txtTaxLevel_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTaxLevel.KeyPress, txtTaxCode.KeyPress
        ValidateIntegerKeyPress(sender, e)
        ' A Handled value of True means the keystroke was suppressed by the shared integer filter,
        ' so the user is told why.
        If e.Handled = True Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

    Private Enum Mode
        Add = 0
        Edit = 1
    End Enum

End Class
