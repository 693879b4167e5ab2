' Shows a Location's office-market figures in editable text boxes and writes the edited values
' back to that Location. ShowOfficeMarket must be called first: it stores the Location in
' _Location, fills the boxes, sets the currency labels and shows the form. btnOK_Click copies the
' values back only if ValidateEntry passes. The shared KeyPress handler filters keystrokes in the
' numeric boxes. Option Strict Off allows the implicit conversions between the Location's
' properties and the boxes' Text.
Option Strict Off
Option Explicit On

Public Class frmLocalMarket
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Assigned only by ShowOfficeMarket; SetCurrency and btnOK_Click read it without a null check,
    ''' so both depend on ShowOfficeMarket having run first.
    ''' </summary>
    Private _Location As OTIISSystemLib.Location

    ''' <summary>
    ''' MdiParent must be set before this is called, because the wait cursor is placed on it. The
    ''' Finally block restores the cursor even if a property read throws, but the exception still
    ''' propagates and Show is not reached.
    ''' </summary>
    Friend Sub ShowOfficeMarket(ByVal Location As OTIISSystemLib.Location)
        Try
            _Location = Location
            MdiParent.Cursor = Cursors.WaitCursor
            txtDeposit.Text = _Location.SecurityDeposit
            txtDescription.Text = _Location.Description
            txtInternet.Text = _Location.InternetPrice
            txtLeaseRisk.Text = _Location.LeaseRisk
            txtLocationCode.Text = _Location.LocationCode
            txtMinSize.Text = _Location.MinOfficeSize
            txtMonthlyRental.Text = _Location.MonthlyRent
            txtOfficeFitOut.Text = _Location.OfficeFitOut
            txtPhoneConnection.Text = _Location.PhonePrice
            txtReceptionist.Text = _Location.ReceptionistSalary
            txtSecretary.Text = _Location.SecretarySalary
            'Set the different currency used
            SetCurrency()
            ' Clears any status message left over from an earlier display of the form.
            StatusBarPanel1.Text = ""
            Show()
        Finally
            MdiParent.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Puts the same currency code on all seven labels, read through City.Country.Currency, so each
    ''' object in that chain must be non-null.
    ''' </summary>
    Private Sub SetCurrency()

        lblCurrency1.Text = _Location.City.Country.Currency.CurrencyCode
        lblCurrency2.Text = _Location.City.Country.Currency.CurrencyCode
        lblCurrency3.Text = _Location.City.Country.Currency.CurrencyCode
        lblCurrency4.Text = _Location.City.Country.Currency.CurrencyCode
        lblCurrency5.Text = _Location.City.Country.Currency.CurrencyCode
        lblCurrency6.Text = _Location.City.Country.Currency.CurrencyCode
        lblCurrency7.Text = _Location.City.Country.Currency.CurrencyCode


    End Sub
    ''' <summary>
    ''' Closes without writing anything, so edits in the boxes are discarded; _Location changes only
    ''' in btnOK_Click.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Close()
        Dispose()

    End Sub

    ''' <summary>
    ''' Once ValidateEntry passes, these values are written straight onto the Location with no
    ''' rollback, so Cancel afterwards cannot undo them. Val reads only the leading number and
    ''' always uses a period as the decimal point: "1,5" gives 1.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If Not ValidateEntry() Then Exit Sub
        ' The deposit is converted by the Location's own FormatDecimalValue, while the other
        ' numeric fields use Val. LeaseRisk is copied as raw text, and ValidateEntry does not
        ' check it.
        _Location.SecurityDeposit = _Location.FormatDecimalValue(txtDeposit.Text)
        _Location.InternetPrice = Val(txtInternet.Text)
        _Location.LeaseRisk = txtLeaseRisk.Text
        _Location.MinOfficeSize = Val(txtMinSize.Text)
        _Location.MonthlyRent = Val(txtMonthlyRental.Text)
        _Location.OfficeFitOut = Val(txtOfficeFitOut.Text)
        _Location.PhonePrice = Val(txtPhoneConnection.Text)
        _Location.ReceptionistSalary = Val(txtReceptionist.Text)
        _Location.SecretarySalary = Val(txtSecretary.Text)
        Close()
        Dispose()

    End Sub

    ''' <summary>
    ''' Checks eight fields in a fixed order: deposit, internet, minimum size, rent, fit-out, phone,
    ''' receptionist, then secretary. It stops at the first failure, puts the message in the status
    ''' bar, focuses that box and returns False. Each field must be non-blank and numeric with Val
    ''' at least zero, so 0 passes. For example, "-3" in txtInternet is non-blank and numeric, but
    ''' Val gives -3, so the check fails and focus moves to that box.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        ' Setting the function's name to False makes every later Exit Function return False.
        ValidateEntry = False
        If txtDeposit.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter security deposit"
            txtDeposit.Focus()
            Exit Function
        End If

        ' OrElse means Val is compared only on text that IsNumeric has already accepted; both
        ' checks use the trimmed text.
        If Not IsNumeric(txtDeposit.Text.Trim) OrElse Val(txtDeposit.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "value must be positive numeric"
            txtDeposit.Focus()
            Exit Function
        End If

        If txtInternet.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter an average Internet connection fee"
            txtInternet.Focus()
            Exit Function
        End If

        If Not IsNumeric(txtInternet.Text.Trim) OrElse Val(txtInternet.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "value must be positive numeric"
            txtInternet.Focus()
            Exit Function
        End If

        If txtMinSize.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter minimum office size"
            txtMinSize.Focus()
            Exit Function
        End If

        If Not IsNumeric(txtMinSize.Text.Trim) OrElse Val(txtMinSize.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "value must be positive numeric"
            txtMinSize.Focus()
            Exit Function
        End If

        If txtMonthlyRental.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter an average monthly rental price"
            txtMonthlyRental.Focus()
            Exit Function
        End If

        If Not IsNumeric(txtMonthlyRental.Text.Trim) OrElse Val(txtMonthlyRental.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "value must be positive numeric"
            txtMonthlyRental.Focus()
            Exit Function
        End If

        If txtOfficeFitOut.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter average office out fit cost"
            txtOfficeFitOut.Focus()
            Exit Function
        End If

        If Not IsNumeric(txtOfficeFitOut.Text.Trim) OrElse Val(txtOfficeFitOut.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "value must be positive numeric"
            txtOfficeFitOut.Focus()
            Exit Function
        End If

        If txtPhoneConnection.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter an average phone connection fee"
            txtPhoneConnection.Focus()
            Exit Function
        End If

        If Not IsNumeric(txtPhoneConnection.Text.Trim) OrElse Val(txtPhoneConnection.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "value must be positive numeric"
            txtPhoneConnection.Focus()
            Exit Function
        End If

        If txtReceptionist.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter an average receptionist salary"
            txtReceptionist.Focus()
            Exit Function
        End If

        If Not IsNumeric(txtReceptionist.Text.Trim) OrElse Val(txtReceptionist.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "value must be positive numeric"
            txtReceptionist.Focus()
            Exit Function
        End If

        If txtSecretary.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter an average secretary salary"
            txtSecretary.Focus()
            Exit Function
        End If

        If Not IsNumeric(txtSecretary.Text.Trim) OrElse Val(txtSecretary.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "value must be positive numeric"
            txtSecretary.Focus()
            Exit Function
        End If

        ' Reached only when all eight fields pass both of their checks.
        Return True

    End Function

    ''' <summary>
    ''' One handler serves the numeric boxes; txtDescription and txtLeaseRisk are not wired to it,
    ''' so their keys are not filtered here.
    ''' </summary>
    Private Sub txtSecurityDeposit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDeposit.KeyPress, txtSecretary.KeyPress, txtReceptionist.KeyPress, txtPhoneConnection.KeyPress, txtOfficeFitOut.KeyPress, txtMonthlyRental.KeyPress, txtMonthlyRental.KeyPress, txtMinSize.KeyPress, txtInternet.KeyPress

        ValidateDecimalKeyPress(sender, e, False)
        ' A Handled value of True makes the TextBox drop the character, so the status bar explains
        ' why the key had no effect.
        If e.Handled = True Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If

    End Sub
End Class
