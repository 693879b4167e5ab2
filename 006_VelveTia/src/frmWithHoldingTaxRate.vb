' Lets a user add or edit one withholding tax rate that belongs to a withholding tax. Callers open
' the form through ShowAdd or ShowEdit, which record the mode and the objects and fill the
' controls. When OK is pressed, that mode decides whether btnOK adds a new rate to the tax or
' writes the changes onto the existing rate object. Before saving, ValidateEntry rejects a second
' current rate or a date range the tax already covers, then checks that the rate text is numeric.
' Ticking Current disables the end date, because a current rate is saved without one.
Imports OTIISSystemLib.BusinessProcess
Imports OTIISSystemLib.SysDefaults
Imports OTIISSystemLib.TaxRegime

Public Class frmWithHoldingTaxRate

    ''' <summary>
    ''' Set only by ShowEdit; in Add mode it stays Nothing and only the Edit branches read it.
    ''' </summary>
    Dim _WithHoldingTaxRate As OTIISSystemLib.WithHoldingTaxRate
    Dim _WithHoldingTax As OTIISSystemLib.WithHoldingTax

    Private Enum Mode
        Add
        Edit
    End Enum
    ''' <summary>
    ''' Set by ShowAdd or ShowEdit before Show, and both btnOK and ValidateEntry branch on it, so
    ''' the form has to be opened through one of those two methods.
    ''' </summary>
    Private CurrentMode As Mode

    Friend Sub ShowAdd(ByVal WithHoldingTax As OTIISSystemLib.WithHoldingTax)
        CurrentMode = Mode.Add
        _WithHoldingTax = WithHoldingTax
        txtTax.Text = WithHoldingTax.TaxName
        txtCountry.Text = WithHoldingTax.CountryCode
        ' A new rate starts at zero, not current, and valid from today for twelve months; opened
        ' on 15 March, To shows 15 March of the next year.
        txtRate.Text = "0"
        chkCurrent.Checked = False
        DTFrom.Value = Today
        DTTo.Value = Today.AddMonths(12)
        StatusBar1.Panels(0).Text = "Enter WithHolding Tax Rate Details"
        Me.Show()
    End Sub

    Friend Sub ShowEdit(ByVal WithHoldingTaxRate As OTIISSystemLib.WithHoldingTaxRate, ByVal WithHoldingTax As OTIISSystemLib.WithHoldingTax)
        CurrentMode = Mode.Edit
        _WithHoldingTaxRate = WithHoldingTaxRate
        _WithHoldingTax = WithHoldingTax
        txtTax.Text = WithHoldingTax.TaxName
        txtCountry.Text = WithHoldingTax.CountryCode
        txtRate.Text = WithHoldingTaxRate.TaxRate
        DTFrom.Value = WithHoldingTaxRate.DateEffective
        If WithHoldingTaxRate.IsCurrentTaxRate Then
            ' A current rate has no end date of its own, so To gets a placeholder a year ahead and
            ' is disabled; btnOK does not read it while Current is ticked.
            DTTo.Value = Today.AddMonths(12)
            chkCurrent.Checked = True
            DTTo.Enabled = False
        Else
            DTTo.Value = WithHoldingTaxRate.DateEnd
        End If
        StatusBar1.Panels(0).Text = "Enter Tax Rate Details"
        Me.Show()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The form is disposed after closing, so each add or edit needs a new instance.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            If CurrentMode = Mode.Add Then
                If chkCurrent.Checked Then
                    ' The overload without an end date is used for a current rate, so DTTo is not
                    ' passed.
                    _WithHoldingTax.AddNewTaxRate(DTFrom.Value, CDbl(txtRate.Text.Trim), 1, 1)
                Else
                    _WithHoldingTax.AddNewTaxRate(DTFrom.Value, DTTo.Value, CDbl(txtRate.Text.Trim), 1, 1)
                End If
            Else
                ' In Edit mode the new values go straight onto the rate object held by the tax.
                _WithHoldingTaxRate.TaxRate = CDbl(txtRate.Text.Trim)
                _WithHoldingTaxRate.DateEffective = DTFrom.Value
                If chkCurrent.Checked Then
                    ' SetAsCurrent takes the place of writing DateEnd, so the end date in the
                    ' picker is dropped.
                    _WithHoldingTaxRate.SetAsCurrent()
                Else
                    ' Only the date part of To is stored, while DateEffective keeps the picker's
                    ' full value.
                    _WithHoldingTaxRate.DateEnd = DTTo.Value.Date
                End If
            End If
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Function ValidateEntry() As Boolean
        If chkCurrent.Checked Then
            Dim ctr As Integer
            Dim rate As OTIISSystemLib.WithHoldingTaxRate
            ' With Current ticked, every rate of the tax is scanned, and any other rate already
            ' flagged current blocks the save.
            For ctr = 0 To _WithHoldingTax.WithHoldingTaxRateCount - 1
                rate = _WithHoldingTax.GetWithHoldingTaxRate(ctr)
                If CurrentMode = Mode.Add Then
                    If rate.IsCurrentTaxRate Then
                        OTIISMessageBox.Show("There is active current tax rate in the system for the requested date range " & vbCrLf & _
                                    "Please remove the active one before you set up new current tax", "Duplicate Entry", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                        chkCurrent.Checked = False
                        DTTo.Enabled = True
                        Return False
                    End If
                Else
                    ' In Edit mode the rate being edited is matched by TaxRateRef and passes, so
                    ' re-saving an existing current rate is allowed.
                    If rate.IsCurrentTaxRate And rate.TaxRateRef <> _WithHoldingTaxRate.TaxRateRef Then
                        OTIISMessageBox.Show("There is active current tax rate in the system for the requested date range " & vbCrLf & _
                                    "Please remove the active one before you set up new current tax", "Duplicate Entry", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                        Return False
                    End If
                End If

            Next
        Else
            If CurrentMode = Mode.Add Then
                ' Without Current, the tax is asked for a rate in the From–To range, and any match
                ' blocks a new rate.
                If Not _WithHoldingTax.GetWithHoldingTaxRate(DTFrom.Value, DTTo.Value) Is Nothing Then
                    OTIISMessageBox.Show("There is active current tax rate in the system for the requested date range" & vbCrLf & _
                                "Please remove the active one before you set up new current tax", "Duplicate Entry", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    Return False
                End If
            Else
                Dim existingRate As OTIISSystemLib.WithHoldingTaxRate = _WithHoldingTax.GetWithHoldingTaxRate(DTFrom.Value, DTTo.Value)
                ' A match that is the edited rate itself, with the same TaxRateRef, is allowed, so
                ' its own dates can be changed.
                If Not existingRate Is Nothing AndAlso existingRate.TaxRateRef <> _WithHoldingTaxRate.TaxRateRef Then
                    OTIISMessageBox.Show("There is active current tax rate in the system for the requested date range " & vbCrLf & _
                                "Please remove the active one before you set up new current tax", "Duplicate Entry", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    Return False
                End If
            End If
        End If

        ' Runs after the overlap checks, so an overlap message shows before a bad rate. This
        ' guards CDbl in btnOK, which reads the text with the same regional settings.
        If Not IsNumeric(txtRate.Text.Trim) Then
            StatusBar1.Panels(0).Text = "Invalid value for Tax Rate"
            txtRate.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub chkCurrent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCurrent.CheckedChanged
        ' Keeps To in step with the checkbox, including when ValidateEntry clears it.
        If chkCurrent.Checked Then
            DTTo.Enabled = False
        Else
            DTTo.Enabled = True
        End If
    End Sub


    Private Sub txtRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRate.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        ' When the helper marks the key as handled, the keystroke is dropped and the status bar
        ' explains why.
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub
End Class
