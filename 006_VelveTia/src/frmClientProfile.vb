Imports OTIISSystemLib

''' <summary>
''' Registers (or updates) the client's credit card with the tokenization service. Opened from
''' the client form, the card details already on the client are filled in.
''' </summary>
Public Class frmClientProfile

    Private _Client As Client
    ''' <summary>
    ''' Set only by ShowUpdateClientProfile. btnOK uses it to choose UpdateClientProfile over
    ''' CreateClientProfile, so a create dialog keeps it False.
    ''' </summary>
    Private _IsUpdate As Boolean

    ''' <summary>
    ''' ShowDialog is modal, so this returns only after the user clicks OK or Cancel.
    ''' </summary>
    Friend Sub ShowCreateClientProfile(ByVal theClient As Client, ByVal LoadClientCard As Boolean)
        _Client = theClient
        LoadClient(LoadClientCard)
        ShowDialog()
    End Sub

    Friend Sub ShowUpdateClientProfile(ByVal theClient As Client)
        _Client = theClient
        _IsUpdate = True
        Me.Text = "O.T.I.I.S -Update Tokenization Service Profile-"
        LoadClient(True)
        ShowDialog()
    End Sub

    Private Sub LoadClient(ByVal LoadClientCard As Boolean)
        txtClient.Text = _Client.ClientCode & " - " & _Client.CompanyName
        If LoadClientCard Then
            txtCardHolder.Text = _Client.CreditCardHolder
            txtCardNumber.Text = _Client.CardNumberNoSpace
            ' Inserting the slash turns MMYY into the MM/YY text that btnOK parses. Any other
            ' length leaves the expiry box untouched.
            If _Client.CreditCardExpiryDate.Length = 4 Then txtExpiry.Text = _Client.CreditCardExpiryDate.Insert(2, "/") ' stored as MMYY
            txtAddress.Text = _Client.CreditCardAddress.AddressLine1
            txtPostCode.Text = _Client.CCPostCode
        End If
        lblMsg.Text = String.Empty
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim expiry As Date
        ' The checks run in order and stop at the first failure, focusing the box at fault.
        If txtCardHolder.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter the card holder"
            txtCardHolder.Focus()
        ElseIf Not System.Text.RegularExpressions.Regex.IsMatch(txtCardNumber.Text.Replace(" ", ""), "^[0-9]{13,19}$") Then
            lblMsg.Text = "Please enter a valid card number"
            txtCardNumber.Focus()
        ElseIf Not Date.TryParseExact("01/" & txtExpiry.Text.Trim, "dd/MM/yy", Nothing, Globalization.DateTimeStyles.None, expiry) OrElse expiry.AddMonths(1) <= Today Then
            lblMsg.Text = "Please enter a valid expiry date (MM/YY)"
            txtExpiry.Focus()
        Else
            Me.Cursor = Cursors.WaitCursor
            Try
                If _IsUpdate Then
                    _Client.UpdateClientProfile(txtCardHolder.Text.Trim, txtCardNumber.Text.Replace(" ", ""), expiry, txtAddress.Text.Trim, txtPostCode.Text.Trim)
                Else
                    _Client.CreateClientProfile(txtCardHolder.Text.Trim, txtCardNumber.Text.Replace(" ", ""), expiry, txtAddress.Text.Trim, txtPostCode.Text.Trim)
                End If
                ' This is reached only when the profile call did not throw. On an exception the
                ' dialog stays open with the message, so the user can retry.
                Me.DialogResult = DialogResult.OK
                Me.Close()
            Catch ex As Exception
                LogErr(ex)
                lblMsg.Text = "The profile could not be registered: " & ex.Message
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
