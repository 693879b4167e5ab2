' Adds a new rate to a service tax or edits an existing rate. ShowAdd or ShowEdit must be called
' first: each sets the mode and the tax objects, fills the controls and shows the form. OK runs
' ValidateEntry, then writes the entries through the ServiceTax or ServiceTaxRate object and
' closes the form. Validation blocks a second current rate, or a dated range already held by
' another rate, and then checks that the rate text is numeric.
Imports OTIISSystemLib

Public Class frmServiceTaxRate

#Region "Variables"
    Private Enum Mode
        Add
        Edit
    End Enum
    ''' <summary>
    ''' Set only by ShowEdit, so it is Nothing in Add mode; every read of it sits behind a
    ''' CurrentMode check.
    ''' </summary>
    Private _ServiceTaxRate As ServiceTaxRate
    Private _ServiceTax As ServiceTax
    Private CurrentMode As Mode

#End Region

#Region "Show Form"

    Friend Sub ShowAdd(ByVal ServiceTax As ServiceTax)
        CurrentMode = Mode.Add
        _ServiceTax = ServiceTax
        txtTax.Text = _ServiceTax.TaxName
        txtCountry.Text = _ServiceTax.CountryCode
        txtRate.Text = "0"
        chkCurrent.Checked = False
        DTFrom.Value = Today
        ' The default end is one year ahead, for example today plus 12 months.
        DTTo.Value = Today.AddMonths(12)
        StatusBar1.Panels(0).Text = "Enter Tax Rate Details"
        Me.Show()
    End Sub

    Friend Sub ShowEdit(ByVal ServiceTaxRate As ServiceTaxRate)
        CurrentMode = Mode.Edit
        _ServiceTaxRate = ServiceTaxRate
        _ServiceTax = ServiceTaxRate.ServiceTax
        txtTax.Text = ServiceTaxRate.ServiceTax.TaxName
        txtCountry.Text = ServiceTaxRate.ServiceTax.CountryCode
        txtRate.Text = ServiceTaxRate.TaxRate
        DTFrom.Value = ServiceTaxRate.DateEffective
        ' A current rate has no end date to show, so the picker gets the same one-year filler and
        ' is locked.
        If ServiceTaxRate.IsCurrentTaxRate Then
            DTTo.Value = Today.AddMonths(12)
            chkCurrent.Checked = True
            DTTo.Enabled = False
        Else
            DTTo.Value = ServiceTaxRate.DateEnd
        End If
        StatusBar1.Panels(0).Text = "Enter Tax Rate Details"
        Me.Show()
    End Sub

#End Region

#Region "Button Click"

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            If CurrentMode = Mode.Add Then
                If chkCurrent.Checked = True Then
                    ' A current rate is added through the overload without an end date, so the
                    ' filler in DTTo is never saved.
                    _ServiceTax.AddNewTaxRate(DTFrom.Value, CDbl(txtRate.Text.Trim()), 1, 1)
                Else
                    _ServiceTax.AddNewTaxRate(DTFrom.Value, DTTo.Value, CDbl(txtRate.Text.Trim()), 1, 1)
                End If
            Else
                ' Edit mode changes the passed-in rate object in place; nothing is written before
                ' validation passes, so Cancel leaves it unchanged.
                _ServiceTaxRate.TaxRate = CDbl(txtRate.Text.Trim)
                _ServiceTaxRate.DateEffective = DTFrom.Value
                If chkCurrent.Checked Then
                    _ServiceTaxRate.SetAsCurrent()
                Else
                    ' Only the date part of the end is stored, while the effective date keeps the
                    ' picker's full value.
                    _ServiceTaxRate.DateEnd = DTTo.Value.Date
                End If
            End If
            ' The form closes only after a successful save; a failed check leaves it open so the
            ' user can correct the entry.
            Me.Close()
            Me.Dispose()
        End If

    End Sub
    Private Function ValidateEntry() As Boolean
        If chkCurrent.Checked Then ' if chk is chek check if there is any active tax rate in db
            ' Every rate of this tax is scanned for one already marked current.
            For i As Integer = 0 To _ServiceTax.ServiceTaxRateCount - 1
                Dim taxrate As ServiceTaxRate = _ServiceTax.GetServiceTaxRate(i)
                ' In Add mode any current rate conflicts; in Edit mode the rate being edited is
                ' excused by comparing TaxRateRef.
                If CurrentMode = Mode.Add Then
                    If taxrate.IsCurrentTaxRate = True Then
                        OTIISMessageBox.Show("There is active current tax rate in the system for the requested date range " & ControlChars.CrLf & "Please remove the active one before you set up new current tax", "Duplicate Entry", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                        ' Unticking the box re-enables the end date so the user can enter a dated
                        ' range instead.
                        chkCurrent.Checked = False
                        DTTo.Enabled = True
                        Return False
                    End If
                Else
                    ' if in edit mode
                    If taxrate.IsCurrentTaxRate = True And taxrate.TaxRateRef <> _ServiceTaxRate.TaxRateRef Then
                        OTIISMessageBox.Show("There is active current tax rate in the system for the requested date range " & ControlChars.CrLf & "Please remove the active one before you set up new current tax", "Duplicate Entry", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                        Return False
                    End If
                End If
            Next
        Else
            If CurrentMode = Mode.Add Then
                ' A rate found for the chosen from and to dates means the range is already taken.
                If Not _ServiceTax.GetServiceTaxRate(DTFrom.Value, DTTo.Value) Is Nothing Then
                    OTIISMessageBox.Show("There is active current tax rate in the system for the requested date range" & ControlChars.CrLf & "Please remove the active one before you set up new current tax", "Duplicate Entry", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    Return False
                End If
            Else
                ' When editing, a match on the rate's own TaxRateRef is not treated as a conflict.
                Dim existingRate As ServiceTaxRate = _ServiceTax.GetServiceTaxRate(DTFrom.Value, DTTo.Value)
                If Not existingRate Is Nothing AndAlso existingRate.TaxRateRef <> _ServiceTaxRate.TaxRateRef Then
                    OTIISMessageBox.Show("There is active current tax rate in the system for the requested date range " & ControlChars.CrLf & "Please remove the active one before you set up new current tax", "Duplicate Entry", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    Return False
                End If
            End If
        End If
        ' This runs only after the overlap checks pass, so a date conflict is reported before bad
        ' rate text. CDbl on save relies on this check, and reads the text with the same regional settings.
        If Not IsNumeric(txtRate.Text.Trim()) Then
            StatusBar1.Panels(0).Text = "Invalid value for Tax Rate"
            txtRate.Focus()
            Return False
        End If
        Return True
    End Function

#End Region

    Private Sub chkCurrent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCurrent.CheckedChanged
        ' The end date is only editable for a non-current rate, in line with how OK chooses what
        ' to save.
        DTTo.Enabled = Not chkCurrent.Checked
    End Sub

    Private Sub txtRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRate.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        ' A key that ValidateDecimalKeyPress rejects by setting Handled is reported in the status
        ' bar.
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub
End Class
