' A Windows form for reviewing a client's lease and raising its rent. ShowLease must be called
' first: it stores the lease and its client, fills the display fields, loads the percentage and
' month lists, and picks the date the increase starts. Choosing a percentage recomputes the
' increased price, which in turn recomputes the deposit top-up as the price difference times the
' chosen month count. Changing the increase date moves the review date six months later. Apply
' checks the new price and asks for confirmation, then ends a current lease, creates a new lease
' for the same suite and can bill the deposit.
Imports OTIISSystemLib
Imports OTIISSystemLib.Globals

Public Class frmReviewLease
    Inherits System.Windows.Forms.Form

    Private _LatestLease As Lease
    Private _Client As Client

    Private Property DateToIncrease() As DateTime
        Get
            Return dtpDateToIncrease.Value.Date
        End Get
        Set(ByVal Value As DateTime)
            dtpDateToIncrease.Value = Value
        End Set
    End Property
    Private Property DateToReview() As DateTime
        Get
            Return dtpDateToReview.Value.Date
        End Get
        Set(ByVal Value As DateTime)
            dtpDateToReview.Value = Value
        End Set
    End Property
    ''' <summary>
    ''' The getter parses the trimmed text through CurrentSite.FormatDecimalValue. The setter rounds
    ''' to two places when the site currency uses decimals and floors to a whole number otherwise,
    ''' so 1234.567 shows as 1234.57 or 1234.
    ''' </summary>
    Private Property Price() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtPrice.Text.Trim)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtPrice.Text = Math.Round(Value, 2)
            Else
                txtPrice.Text = Math.Floor(Value)
            End If
        End Set
    End Property
    Private Property IncreasedPrice() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtIncreasedPrice.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtIncreasedPrice.Text = Math.Round(Value, 2)
            Else
                txtIncreasedPrice.Text = Math.Floor(Value)
            End If
            ' The deposit is computed from the displayed, already rounded text, so it matches what
            ' the user sees. For example, a price of 1000 raised 10% over one month gives 100.
            ' Before LoadMonth runs no month is selected, CInt of Nothing gives 0, and the deposit
            ' is zero.
            Me.DepositAmt = (CurrentSite.FormatDecimalValue(txtIncreasedPrice.Text) - Me.Price) * CInt(cboMonth.SelectedItem)
        End Set
    End Property
    Private Property DepositAmt() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtDepositAmt.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtDepositAmt.Text = Math.Round(Value, 2)
            Else
                txtDepositAmt.Text = Math.Floor(Value)
            End If
        End Set
    End Property
    Private ReadOnly Property DepositHeld() As Decimal
        Get
            Return _Client.CurrentSecurityDepositHeld
        End Get
    End Property

    Friend Sub ShowLease(ByVal LatestLease As Lease)
        _LatestLease = LatestLease
        _Client = LatestLease.Client()
        txtClientCode.Text = _Client.ClientCode
        txtSuiteNo.Text = _LatestLease.Suite.SuiteNo
        Price = _LatestLease.OriginalRentPrice
        txtChargeUnit.Text = _LatestLease.Suite.ChargeUnit.ToString

        txtStartDate.Text = _LatestLease.StartDate.Date.ToShortDateString
        txtNote.Text = ""
        If _LatestLease.IsCurrent Then
            txtEndDate.Text = "Open"
        Else
            txtEndDate.Text = _LatestLease.EndDate.ToShortDateString
        End If

        ' Selecting index 0 inside LoadRentIncrease fires the percentage handler, which needs
        ' Price and _LatestLease already set.
        Call LoadRentIncrease()
        If _LatestLease.IsCurrent = True Then
            ' A current lease is raised one month after its review date; an ended lease is raised
            ' from the day after it ended. Setting the date fires the handler that derives the
            ' review date.
            Me.DateToIncrease = _LatestLease.DateToReview.AddMonths(1)
        Else
            Me.DateToIncrease = _LatestLease.EndDate.AddDays(1)
        End If
        ' LoadMonth then selects one month, which fires the month handler and recomputes the
        ' deposit from the prices.
        Me.DepositAmt = 0
        txtDepositHeld.Text = _Client.CurrentSecurityDepositHeld
        Call LoadMonth()
        MyBase.Show()
        cboRentIncrease.Focus()
    End Sub
    Private Sub LoadRentIncrease()
        Dim Increase As Integer
        ' The list offers 10% to 100% in 5% steps, 19 entries.
        For Increase = 10 To 100 Step 5
            cboRentIncrease.Items.Add(Increase)
        Next
        cboRentIncrease.SelectedIndex = 0
    End Sub
    Private Sub cboRentIncrease_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRentIncrease.SelectedIndexChanged
        If cboRentIncrease.SelectedIndex > -1 Then
            ' For example, a price of 800 with 15% selected gives 800 × 1.15 = 920.
            Me.IncreasedPrice = Me.Price * (1 + CInt(Val(cboRentIncrease.SelectedItem)) / 100)
            StatusBar1.Panels(0).Text = "Current List Price:" & _LatestLease.Suite.MontlyPrice & " / Month"
        End If
    End Sub
    Private Sub LoadMonth()
        cboMonth.Items.Add(1)
        cboMonth.Items.Add(2)
        cboMonth.SelectedIndex = 0
    End Sub
    Private Sub cboMonth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMonth.SelectedIndexChanged
        ' This reads the increased-price box, so a typed price is used. For example, (920 − 800) ×
        ' 2 months = 240.
        Me.DepositAmt = (Me.IncreasedPrice - Me.Price) * CInt(cboMonth.SelectedItem)
    End Sub
    Private Sub dtpDateToIncrease_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDateToIncrease.ValueChanged
        Me.DateToReview = Me.DateToIncrease.AddMonths(6)
    End Sub
    Private Sub chkBillDeposit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBillDeposit.CheckedChanged
        gbDeposit.Enabled = chkBillDeposit.Checked
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        If ValidateEntry() Then
            If OTIISMessageBox.Show("Are you sure you wish to increase price for this lease?", "Rent Review", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2) = DialogResult.No Then Exit Sub
            ' The current lease ends the day before the new one starts, so the two date ranges do
            ' not overlap. A lease that already has an end date keeps it.
            If _LatestLease.IsCurrent Then _LatestLease.EndDate = DateToIncrease.AddDays(-1)
            ' The new lease keeps the old suite and list price and takes the new price, start
            ' date, review date and note.
            _LatestLease.Client.CreateNewlease(_LatestLease.Suite, Me.DateToIncrease, Me.IncreasedPrice, _LatestLease.ListPrice, Me.DateToReview, txtNote.Text)
            If chkBillDeposit.Checked = True Then
                ' The deposit is billed at the amount shown, dated on the server date.
                _Client.AddDepositBilled(CurrentSite.GetAvailableItemByType(OTIISItemType.Suite_Deposit), Me.DepositAmt, OTIISServerTime.Date, "")
            End If
            _LatestLease.UpdateReviewCount()
            Me.Close()
            MyBase.Dispose()
        Else
            Exit Sub
        End If
    End Sub
    Private Function ValidateEntry() As Boolean
        If txtIncreasedPrice.Text.Trim.Length = 0 Then
            StatusBar1.Panels(0).Text = "Please enter renewed price"
            txtIncreasedPrice.Focus()
            Return False
        ElseIf Not IsNumeric(txtIncreasedPrice.Text.Trim) Or Me.IncreasedPrice < 0 Then
            StatusBar1.Panels(0).Text = "New Price must be positive numeric value"
            txtIncreasedPrice.SelectAll()
            txtIncreasedPrice.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub txtIncreasedPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIncreasedPrice.KeyPress
        ' ValidateDecimalKeyPress sets e.Handled to block a key that is not allowed, and the
        ' message is shown only in that case.
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub
End Class
