' Runs a modal wizard that sets up a virtual office for one client, then writes membership
' charges, payment details and an optional sales record through that client. ShowWizard stores the
' client, fills the deal, item and payment pages in that order, and shows the dialog with only the
' welcome page visible. Next validates the current page by its Tag and appends the following page
' from _Arr, while Back removes the current page again, so the tab strip only ever holds the pages
' reached so far. Radio handlers, the item combo and the validators share the
' _SelectedDiscountType and _VirtualItem fields. Create Lease validates every page again and then
' creates the memberships, updates the payment option and offers a sales record.
Imports OTIISSystemLib.Globals
Imports OTIISSystemLib.Constants
Imports Logger = OTIISSystemLib.Logger
Imports OTIISSystemLib.OTIISException
Imports OTIISSystemLib

Public Class frmVirtualSetUpWizard
    Inherits System.Windows.Forms.Form

#Region "    Private & Constants"
    ''' <summary>
    ''' The page the wizard treats as current, used to pick the page to validate on Next and the
    ''' page to step back from on Back.
    ''' </summary>
    Private _CurrentPage As TabPage
    ''' <summary>
    ''' Every wizard page in navigation order; a page's position here is the index that GetTabPage
    ''' and btnNext_Click use.
    ''' </summary>
    Private _Arr As ArrayList
    Private _Suite As Suite
    ''' <summary>
    ''' Set by ShowWizard before any page loads, because the deposit page reads the client's stored
    ''' card and bank details.
    ''' </summary>
    Private _Client As Client

    ''' <summary>
    ''' Holds the virtual items in the same order as the codes in cboVirtualItem, so the combo's
    ''' SelectedIndex indexes straight into this list.
    ''' </summary>
    Private _VirtualItems As ArrayList
    ''' <summary>
    ''' The item the memberships and deposit are written for; set when the combo selection changes
    ''' and looked up again by code in ValidateVirtualItemPage.
    ''' </summary>
    Private _VirtualItem As AvailableItem

    ''' <summary>
    ''' Written only when a discount radio becomes checked, never on uncheck, so it keeps the type
    ''' of the last radio that was checked.
    ''' </summary>
    Private _SelectedDiscountType As DiscountType
    Private Enum DiscountType
        FirstMonthFree = 1
        FirstMonthHalf = 2
        FirstTwoMonthFree = 3
        FirstTwoMonthHalf = 4
        NoDiscount = 5
        DefineManually = 6
    End Enum

    ''' <summary>
    ''' The values equal the positions LoadPaymentOption gives its three entries, which lets
    ''' cboPayment.SelectedIndex be compared to them directly.
    ''' </summary>
    Private Enum VirtualPaymentOption
        CreditCared = 0
        DirectDebit = 1
        SecurityDeposit = 2
    End Enum

#End Region

#Region "    Property"

    Private ReadOnly Property VirtualStartDate() As Date
        Get
            ' Only the date part is used, so every membership period starts at midnight whatever
            ' time the picker holds.
            Return dtpVirtualStart.Value.Date
        End Get
    End Property

    Private ReadOnly Property VirtualPrice() As Decimal
        Get
            If CurrentSite.Country.Currency.UseDecimal Then
                ' Val reads the leading number and yields 0 for text with none, so "abc" prices at
                ' 0; with decimals on, 12.347 becomes 12.35.
                Return Math.Round(CDec(Val(txtVirtualPrice.Text.Trim())), 2)
            Else
                ' Without decimal currency any fraction is dropped, so 12.9 becomes 12.
                Return CDec(Math.Floor(Val(txtVirtualPrice.Text.Trim())))
            End If
        End Get
    End Property

    Private ReadOnly Property VirtualListPrice() As Decimal
        Get
            If CurrentSite.Country.Currency.UseDecimal Then
                Return Math.Round(CDec(Val(txtVirtualListPrice.Text.Trim())), 2)
            Else
                Return CDec(Math.Floor(Val(txtVirtualListPrice.Text.Trim())))
            End If
        End Get
    End Property

    Private ReadOnly Property TotalDeposit() As Decimal
        Get
            If CurrentSite.Country.Currency.UseDecimal Then
                Return Math.Round(CDec(Val(txtTotalDeposit.Text.Trim())), 2)
            Else
                Return CDec(Math.Floor(Val(txtTotalDeposit.Text.Trim())))
            End If
        End Get
    End Property

#End Region

#Region "    Form Method"

    ''' <summary>
    ''' The load order matters: LoadVirtualItemPage selects the first item before the deposit month
    ''' list exists, so its deposit is 0, and LoadSecurityDepositPage then fills the month list and
    ''' triggers the deposit calculation for that item.
    ''' </summary>
    Friend Sub ShowWizard(ByVal Client As Client)
        _Client = Client

        LoadTermPage()
        LoadVirtualItemPage()

        LoadSecurityDepositPage()
        SetUpTabPages()
        Me.ShowDialog()
    End Sub

#Region "    Load Controls"

    ''' <summary>
    ''' Only the welcome page stays in the tab control; btnNext_Click adds the other pages one at a
    ''' time as the user moves forward.
    ''' </summary>
    Private Sub SetUpTabPages()
        _Arr = New ArrayList
        _Arr.Add(Welcome)
        _Arr.Add(TabPage1)
        _Arr.Add(TabPage2)
        _Arr.Add(TabPage3)
        _Arr.Add(TabPage4)

        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(CType(_Arr(0), TabPage))
        btnBackTo.Enabled = False
        _CurrentPage = Welcome
    End Sub

#End Region

#End Region

#Region "    Form Control"

#Region "    Page 2 - Virtual Item"

    Private Sub LoadVirtualItemPage()
        lblVirtualDescription.Text = ""
        lblVirtualChargeUnit.Text = ""
        ' Setting the price boxes fires txtVirtualPrice_TextChanged, which yields a deposit of 0
        ' here because the deposit month list is still empty.
        txtVirtualListPrice.Text = CStr(0)
        txtVirtualPrice.Text = CStr(0)
        chkMarkUp.Checked = True

        LoadVirtualOfficeList()
    End Sub

    Private ReadOnly Property VirtualItems() As ArrayList
        Get
            Return _VirtualItems
        End Get
    End Property

    Private Sub LoadVirtualOfficeList()
        cboVirtualItem.Items.Clear()
        _VirtualItems = New ArrayList

        ' Only items of type VirtualItem are offered, and each is added both to _VirtualItems and,
        ' by code, to the combo so the two lists keep the same positions.
        For i As Integer = 0 To CurrentSite.AvailableItemCount - 1
            Dim VirtualItem As AvailableItem = CurrentSite.GetAvailableItem(i)
            If VirtualItem.ItemType = OTIISItemType.VirtualItem Then
                _VirtualItems.Add(VirtualItem)
                cboVirtualItem.Items.Add(CurrentSite.GetAvailableItem(i).ItemCode)
            End If
        Next

        ' With no virtual items the combo and details group are disabled and no selection event
        ' fires, so _VirtualItem keeps its earlier value.
        If cboVirtualItem.Items.Count > 0 Then
            cboVirtualItem.SelectedIndex = 0
        Else
            cboVirtualItem.Enabled = False
            gbVirtualItemDetails.Enabled = False
        End If

    End Sub


    Private Sub cboVirtualItem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboVirtualItem.SelectedIndexChanged
        If cboVirtualItem.SelectedIndex > -1 Then
            ' The selected index is used directly in _VirtualItems because both lists were filled
            ' in the same order.
            _VirtualItem = DirectCast(_VirtualItems(cboVirtualItem.SelectedIndex), AvailableItem)

            If _VirtualItem Is Nothing = False Then
                ' Both the list price and the actual price start at the item's CurrentPrice(0)
                ' value; setting the price text also recalculates the deposit through its
                ' TextChanged handler.
                txtVirtualListPrice.Text = CStr(_VirtualItem.CurrentPrice(0))
                txtVirtualPrice.Text = CStr(_VirtualItem.CurrentPrice(0))

                lblVirtualChargeUnit.Text = _VirtualItem.ChargeUnit.Description
                lblVirtualDescription.Text = _VirtualItem.ItemName
                ' Recalculates the deposit once the item's charge unit is in place, since
                ' GetMonthlyPrice depends on it.
                txtTotalDeposit.Text = CStr(CalculateDeposit())

                ' The price text is selected and focused so the user can overtype the default
                ' price at once.
                txtVirtualPrice.SelectAll()
                txtVirtualPrice.Focus()
            End If
        End If
    End Sub

#End Region

#Region "    Page 3 - Virtual Deal"

    ''' <summary>
    ''' Checking the two-month-half radio runs its handler, which makes FirstTwoMonthHalf the
    ''' default discount type and hides the manual discount panel.
    ''' </summary>
    Private Sub LoadTermPage()
        LoadMonth()
        txtDiscount.Text = CStr(0)
        rbtn2MonthHalf.Checked = True

        dtpVirtualStart.Value = OTIISServerTime.Date
    End Sub

    ''' <summary>
    ''' The manual discount can cover from 1 to 12 months; the first entry, 1 month, is preselected.
    ''' </summary>
    Private Sub LoadMonth()
        cboDiscountMonth.Items.Clear()
        For MonthCount As Integer = 1 To 12
            cboDiscountMonth.Items.Add(MonthCount)
        Next

        cboDiscountMonth.SelectedIndex = 0
    End Sub

    Private Sub rbtnFirstMonthFree_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnFirstMonthFree.CheckedChanged
        ' Each preset radio hides the manual discount panel while it is checked and shows it again
        ' when unchecked.
        pDiscount.Visible = Not rbtnFirstMonthFree.Checked
        If rbtnFirstMonthFree.Checked = True Then _SelectedDiscountType = DiscountType.FirstMonthFree
    End Sub

    Private Sub rbtnFirstMonthHalf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnFirstMonthHalf.CheckedChanged
        pDiscount.Visible = Not rbtnFirstMonthHalf.Checked
        If rbtnFirstMonthHalf.Checked = True Then _SelectedDiscountType = DiscountType.FirstMonthHalf
    End Sub

    Private Sub rbtn2MonthFree_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtn2MonthFree.CheckedChanged
        pDiscount.Visible = Not rbtn2MonthFree.Checked
        If rbtn2MonthFree.Checked = True Then _SelectedDiscountType = DiscountType.FirstTwoMonthFree
    End Sub

    Private Sub rbtn2MonthHalf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtn2MonthHalf.CheckedChanged
        pDiscount.Visible = Not rbtn2MonthHalf.Checked
        If rbtn2MonthHalf.Checked = True Then _SelectedDiscountType = DiscountType.FirstTwoMonthHalf
    End Sub

    Private Sub rbtnNoDiscount_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnNoDiscount.CheckedChanged
        pDiscount.Visible = Not rbtnNoDiscount.Checked
        If rbtnNoDiscount.Checked = True Then _SelectedDiscountType = DiscountType.NoDiscount
    End Sub

    Private Sub rbtnManual_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnManual.CheckedChanged
        ' The manual radio works the other way round and shows the discount percent and month
        ' inputs only while it is checked.
        pDiscount.Visible = rbtnManual.Checked
        If rbtnManual.Checked = True Then _SelectedDiscountType = DiscountType.DefineManually
    End Sub

    ''' <summary>
    ''' Turns the entered price into a monthly amount by the item's charge unit and is used only for
    ''' the deposit; it reads the raw price text, not the rounded VirtualPrice. With no item
    ''' selected it returns 0.
    ''' </summary>
    Private Function GetMonthlyPrice() As Decimal
        Dim WeeklyPrice As Decimal = 0.0
        Dim MonthlyPrice As Decimal

        If (_VirtualItem Is Nothing) Then
            Return 0.0
        Else
            WeeklyPrice = CDec(Val(txtVirtualPrice.Text.Trim()))

            If _VirtualItem.ChargeUnit.UnitCode = OTIISChargeUnit.Monthly Then
                ' A monthly price is taken as it is, so 300 stays 300.
                MonthlyPrice = WeeklyPrice
            ElseIf _VirtualItem.ChargeUnit.UnitCode = OTIISChargeUnit.Daily Then

                ' For the daily unit the entered price becomes a monthly figure as price * 365 / 12.
                MonthlyPrice = CDec(WeeklyPrice * 365 / 12)

            ElseIf _VirtualItem.ChargeUnit.UnitCode = OTIISChargeUnit.Weekly Then

                ' For the weekly unit the entered price becomes a monthly figure as price / 7 * 365
                ' / 12. Example: 70 gives 70 / 7 * 365 / 12 = 304.1666...
                MonthlyPrice = CDec(WeeklyPrice / 7 * 365 / 12)

            Else
                ' Any other charge unit gives 0, so the deposit for such an item is also 0.
                MonthlyPrice = CDec(0.0)
            End If
        End If

        Return MonthlyPrice

    End Function

#End Region

#Region "    Page 5 - Security Deposit"

    ''' <summary>
    ''' The deposit box is cleared before the month list loads; selecting the first month in
    ''' LoadDepositAmt then recalculates the deposit for the current item.
    ''' </summary>
    Private Sub LoadSecurityDepositPage()
        txtTotalDeposit.Text = CStr(0)
        LoadDepositAmt()

        LoadPaymentOption()

        ' The client's stored card and bank details are prefilled so an existing client only needs
        ' to confirm them.
        txtCardHolder.Text = _Client.CreditCardHolder
        txtCardNumber.Text = _Client.CardNumber
        txtCardID.Text = _Client.CardID
        txtAccountName.Text = _Client.AccountName
        txtAccountNo.Text = _Client.BankAccountNo
        txtBankName.Text = _Client.BankName
        txtBSBNumber.Text = _Client.BankBSB

        LoadCreditCardType()
        LoadExpiryMonth()
        LoadExpiryYear()

        ' Skipping the payment step is only allowed for a client who has no current payment
        ' option.
        chkSkipPaymentOption.Enabled = Not _Client.HasCurrentPaymentOption
    End Sub

    Private Sub LoadPaymentOption()
        cboPayment.Items.Clear()
        cboPayment.Items.Add("-Credit Card-")
        cboPayment.Items.Add("-Direct Debit-")
        cboPayment.Items.Add("-Security Deposit-")
        ' Selecting index 0 runs cboPayment_SelectedIndexChanged, so the credit card group starts
        ' visible and the other two hidden.
        cboPayment.SelectedIndex = 0
    End Sub

    Private Sub cboPayment_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPayment.SelectedIndexChanged
        ' Exactly one group is shown and enabled, the one whose VirtualPaymentOption value equals
        ' the selected index.
        gbSecurityDeposit.Visible = (cboPayment.SelectedIndex = VirtualPaymentOption.SecurityDeposit)
        gbSecurityDeposit.Enabled = (cboPayment.SelectedIndex = VirtualPaymentOption.SecurityDeposit)
        gbCreditCard.Visible = (cboPayment.SelectedIndex = VirtualPaymentOption.CreditCared)
        gbCreditCard.Enabled = (cboPayment.SelectedIndex = VirtualPaymentOption.CreditCared)
        gbDirectDebit.Visible = (cboPayment.SelectedIndex = VirtualPaymentOption.DirectDebit)
        gbDirectDebit.Enabled = (cboPayment.SelectedIndex = VirtualPaymentOption.DirectDebit)
    End Sub

    Private Sub LoadCreditCardType()
        Dim SelectedIndex As Integer = -1
        cboCreditCardType.Items.Clear()
        ' populate credit card type from system
        For Cardt_Count As Integer = 0 To theSystem.CreditCardTypeCount - 1
            ' Card types are added in theSystem's index order, which is why UpdatePaymentOption
            ' can fetch the chosen type with GetCreditCard(SelectedIndex).
            cboCreditCardType.Items.Add(theSystem.GetCreditCard(Cardt_Count).Description)
            ' The client's card type is preselected only when their current payment option has the
            ' code "CC"; otherwise the first type is chosen if any exist.
            If _Client.HasCurrentPaymentOption AndAlso _Client.PaymentType.PaymentCode = "CC" AndAlso _Client.CreditCardType.CardTypeID = theSystem.GetCreditCard(Cardt_Count).CardTypeID Then
                SelectedIndex = Cardt_Count
            End If
        Next

        If SelectedIndex > -1 Then
            cboCreditCardType.SelectedIndex = SelectedIndex
        Else
            If cboCreditCardType.Items.Count > 0 Then cboCreditCardType.SelectedIndex = 0
        End If
    End Sub

    Private Sub LoadExpiryMonth()
        Dim SelectedIndex As Integer = -1
        cboExpiryMonth.Items.Clear()
        For MonthlyCount As Integer = 0 To 11
            cboExpiryMonth.Items.Add(Format(MonthlyCount + 1, "00"))
            ' Stored expiry dates are read as MMYY, so the first two characters are matched
            ' against "01" to "12" to preselect the month.
            If _Client.CreditCardExpiryDate.Length > 0 AndAlso (Microsoft.VisualBasic.Left(_Client.CreditCardExpiryDate, 2) = Format(MonthlyCount + 1, "00")) Then SelectedIndex = MonthlyCount
        Next

        If SelectedIndex > -1 Then
            cboExpiryMonth.SelectedIndex = SelectedIndex
        Else
            cboExpiryMonth.SelectedIndex = 0
        End If
    End Sub

    Private Sub LoadExpiryYear()
        Dim SelectedIndex As Integer = -1
        Const NoOfYear As Integer = 10
        ' The two-digit current year, compared against the two-digit year stored at the end of the
        ' client's expiry date.
        Dim CurrentYear As Integer = OTIISServerTime.Year - 2000

        ' Without a stored expiry the list starts at the full four-digit server year;
        ' GetExpiryDate later keeps only its last two digits.
        Dim StartYear As Integer = OTIISServerTime.Year

        cboExpiryYear.Items.Clear()

        If _Client.CreditCardExpiryDate.Length > 0 Then
            ' A stored year later than the current one is pulled back to the current year so the
            ' list still starts now; an earlier stored year starts the list there so it can still
            ' be preselected.
            StartYear = CInt(Microsoft.VisualBasic.Right(_Client.CreditCardExpiryDate, 2))
            If StartYear > CurrentYear Then StartYear = CurrentYear
        End If

        ' Eleven years are listed, from StartYear through StartYear + 10; a stored year outside
        ' that span is not found and the first entry is selected.
        For YearCount As Integer = 0 To NoOfYear
            cboExpiryYear.Items.Add(Format(StartYear + YearCount, "00"))
            If _Client.CreditCardExpiryDate.Length > 0 AndAlso (Microsoft.VisualBasic.Right(_Client.CreditCardExpiryDate, 2) = Format(StartYear + YearCount, "00")) Then SelectedIndex = YearCount
        Next

        If SelectedIndex > -1 Then
            cboExpiryYear.SelectedIndex = SelectedIndex
        Else
            cboExpiryYear.SelectedIndex = 0
        End If
    End Sub


    ''' <summary>
    ''' The deposit can be set to 1 to 6 months of the monthly price.
    ''' </summary>
    Private Sub LoadDepositAmt()
        cboDepositAmt.Items.Clear()
        For AmtCount As Integer = 1 To 6
            cboDepositAmt.Items.Add(AmtCount)
        Next
        cboDepositAmt.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Multiplies the monthly price by the chosen number of months; with a weekly price of 70 and 2
    ''' months this is 304.1666... * 2 = 608.333..., giving 608.33 with decimal currency and 608
    ''' without.
    ''' </summary>
    Private Function CalculateDeposit() As Decimal
        If cboDepositAmt.SelectedIndex <= -1 Then Return 0.0

        If CurrentSite.Country.Currency.UseDecimal Then
            Return Math.Round(GetMonthlyPrice() * CInt(cboDepositAmt.SelectedItem), 2)
        Else
            ' CInt rounds to the nearest whole unit here instead of truncating like the price
            ' properties.
            Return CInt(GetMonthlyPrice() * CInt(cboDepositAmt.SelectedItem))
        End If

    End Function

    Private Sub cboDepositAmt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDepositAmt.SelectedIndexChanged
        If cboDepositAmt.SelectedIndex <= -1 Then txtTotalDeposit.Text = CStr(0)
        ' Any amount typed into the deposit box is overwritten whenever the month count or price
        ' changes.
        txtTotalDeposit.Text = CStr(CalculateDeposit())
    End Sub

    Private Sub txtVirtualPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVirtualPrice.TextChanged
        txtTotalDeposit.Text = CStr(CalculateDeposit())
    End Sub

#End Region

#Region "    Navigation & Set Up Button"

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' After the lease has been created, Next is enabled again on the last page and closes the
        ' wizard.
        If TabControl1.SelectedTab Is TabPage4 Then
            Me.Close()
            Exit Sub
        End If

        If ValidatePage(_CurrentPage) Then
            Dim nextTabPage As TabPage
            ' The pages are added in order, so the selected index equals the page's position in
            ' _Arr and index + 1 is the next page.
            nextTabPage = GetTabPage(TabControl1.SelectedIndex + 1)
            If Not nextTabPage Is Nothing Then
                TabControl1.TabPages.Add(nextTabPage)

                TabControl1.SelectedTab = nextTabPage
                btnBackTo.Enabled = True
                _CurrentPage = nextTabPage

            End If
            ' On the last page Next is disabled until Create Lease succeeds, and its text becomes
            ' "Finish".
            If TabControl1.SelectedTab Is TabPage4 Then
                lblCreateLease.Visible = True
                lblEnd1.Visible = False
                lblEnd2.Visible = False
                lblEnd3.Visible = False
                btnNext.Enabled = False
                btnNext.Text = "Finish"
            Else
                btnNext.Enabled = True
            End If
        End If
    End Sub

    Private Sub btnBackTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackTo.Click
        Dim prevTabPage As TabPage
        ' The previous page is found from the current page's Tag minus one, and is worked out
        ' before the current page is removed from the tab control.
        prevTabPage = GetTabPage(CInt(_CurrentPage.Tag) - 1)
        TabControl1.TabPages.Remove(_CurrentPage)
        If Not prevTabPage Is Nothing Then
            TabControl1.SelectedTab = prevTabPage
            _CurrentPage = prevTabPage
            btnNext.Enabled = True
            btnNext.Text = "Next>"
        End If

        ' If removing the page left the tab control empty, the welcome page is put back and Back
        ' is disabled again.
        If TabControl1.TabPages.Count = 0 Then
            TabControl1.TabPages.Clear()
            TabControl1.TabPages.Add(_Arr(0))
            TabControl1.SelectedTab = CType(_Arr(0), TabPage)
            _CurrentPage = CType(_Arr(0), TabPage)
            btnBackTo.Enabled = False
        Else
            btnBackTo.Enabled = True
        End If
    End Sub

    Private Function GetTabPage(ByVal TagNo As Integer) As TabPage
        ' Negative numbers and numbers above the page count give Nothing, which callers treat as
        ' having no page to move to.
        If TagNo < 0 Or TagNo > _Arr.Count Then
            Return Nothing
        Else
            Return CType(_Arr(TagNo), TabPage)
        End If
    End Function


    ''' <summary>
    ''' Clicking a tab header warns and returns to the current page. Moving between pages any other way would leave
    ''' _CurrentPage and the visible tabs out of step.
    ''' </summary>
    Private Sub TabControl1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseDown
        ShowWarningMessage("Please use navigate buttons")
        TabControl1.SelectedTab = _CurrentPage
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The steps run in order: memberships first, then the payment option unless skipped, then the
    ''' optional sales record, all for the same _VirtualItem.
    ''' </summary>
    Private Sub btnCreateLease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateLease.Click
        If ValidateEntry() Then

            CreateAllVirtualOffice()
            If chkSkipPaymentOption.Checked = False Then UpdatePaymentOption()
            CreateVirtualSales()

            lblCreateLease.Visible = False
            lblEnd1.Visible = True
            lblEnd2.Visible = True
            lblEnd3.Visible = True
            ' The Create Lease button is hidden and Cancel and Back are disabled, so the only step
            ' left is Next, which now closes the wizard.
            btnCreateLease.Visible = False
            btnNext.Enabled = True
            btnCancel.Enabled = False
            btnBackTo.Enabled = False
        End If
    End Sub

#End Region

#Region "    Database Controls"

    Private Sub CreateVirtualSales()
        ' The prompt is only shown when the client has no active virtual sales for this item,
        ' because AndAlso skips the message box otherwise.
        If _Client.GetActiveVirtualSales(_VirtualItem.ItemID) Is Nothing AndAlso OTIISMessageBox.Show("Do you wish to enter new sales record for this virtual office allocation? " & vbCrLf & "You can enter this data manually at anytime", "New Virtual Sales", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
            _Client.AddNewVirtualSales(_VirtualItem, 1, OTIISServerTime.Date)
        End If

    End Sub

    Private Sub CreateAllVirtualOffice()
        ' Each preset type creates a first-month record starting on the start date, then records
        ' for the following months; records for later months are only bounded in time when a
        ' discounted second month precedes the full price.
        Dim SelectedDiscount As DiscountType = _SelectedDiscountType

        Select Case SelectedDiscount
            Case DiscountType.FirstMonthFree
                _Client.CreateFirstMonthVirtualMemberShip(_VirtualItem, VirtualStartDate, 0.0, VirtualListPrice, "First Month Charge")
                ' The full-price membership starts one calendar month after the start date;
                ' AddMonths clamps to the month's last day, so a start on the 31st of January
                ' continues on the last day of February.
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(1), VirtualPrice, VirtualListPrice, "", chkMarkUp.Checked)

            Case DiscountType.FirstMonthHalf
                _Client.CreateFirstMonthVirtualMemberShip(_VirtualItem, VirtualStartDate, VirtualPrice * 0.5, VirtualListPrice, "First Month Charge")
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(1), VirtualPrice, VirtualListPrice, "", chkMarkUp.Checked)

            Case DiscountType.FirstTwoMonthFree
                _Client.CreateFirstMonthVirtualMemberShip(_VirtualItem, VirtualStartDate, 0.0, VirtualListPrice, "Free for First 2 Month")
                ' Month two is a zero-price period from one month after the start to the day
                ' before two months after it; a start on the 15th covers the 15th of month two to
                ' the 14th of month three, and full price begins on the 15th of month three.
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(1).Date, VirtualStartDate.AddMonths(2).AddDays(-1).Date, 0.0, VirtualListPrice, "Free for First 2 Month", chkMarkUp.Checked)
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(2).Date, VirtualPrice, VirtualListPrice, "", chkMarkUp.Checked)

            Case DiscountType.FirstTwoMonthHalf
                _Client.CreateFirstMonthVirtualMemberShip(_VirtualItem, VirtualStartDate, VirtualPrice * 0.5, VirtualListPrice, "Half Price for First 2 Month")
                ' Half price is the entered price times 0.5, so 200 charges 100 for the first
                ' month and for the bounded second month.
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(1).Date, VirtualStartDate.AddMonths(2).AddDays(-1).Date, VirtualPrice * 0.5, VirtualListPrice, "Half Price for First 2 Month", chkMarkUp.Checked)
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(2).Date, VirtualPrice, VirtualListPrice, "", chkMarkUp.Checked)

            Case DiscountType.NoDiscount
                _Client.CreateFirstMonthVirtualMemberShip(_VirtualItem, VirtualStartDate, VirtualPrice, VirtualListPrice, "First Month Charge")
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(1), VirtualPrice, VirtualListPrice, "", chkMarkUp.Checked)

            Case DiscountType.DefineManually
                GenerateMembershipManually()
        End Select

    End Sub

    Private Sub GenerateMembershipManually()

        ' The number of discounted months comes from cboDiscountMonth, which holds 1 to 12; a
        ' value below 1 matches no case and creates no memberships.
        Dim DiscountMonth As Integer = CInt(Val(cboDiscountMonth.SelectedItem))

        Select Case DiscountMonth
            Case 1
                ' With one discounted month only the first-month record is reduced, and the full
                ' price starts a month after the start date.
                _Client.CreateFirstMonthVirtualMemberShip(_VirtualItem, VirtualStartDate, VirtualPrice * DiscountRate, VirtualListPrice, "First Month Charge")
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(1).Date, VirtualPrice, VirtualListPrice, "", chkMarkUp.Checked)

            Case 2
                _Client.CreateFirstMonthVirtualMemberShip(_VirtualItem, VirtualStartDate, VirtualPrice * DiscountRate, VirtualListPrice, "First Month Charge")
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(1).Date, VirtualStartDate.AddMonths(2).AddDays(-1).Date, VirtualPrice * DiscountRate, VirtualListPrice, "", chkMarkUp.Checked)
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(2), VirtualPrice, VirtualListPrice, "", chkMarkUp.Checked)

            ' For N months the first month is a separate record, months 2 to N form one discounted
            ' period, and full price starts N months after the start; N = 3 from the 1st of March
            ' discounts April to May 31 and charges full price from June 1.
            Case Is >= 3
                _Client.CreateFirstMonthVirtualMemberShip(_VirtualItem, VirtualStartDate, VirtualPrice * DiscountRate, VirtualListPrice, "First Month Charge")
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(1).Date, VirtualStartDate.AddMonths(DiscountMonth).AddDays(-1).Date, VirtualPrice * DiscountRate, VirtualListPrice, "", chkMarkUp.Checked)
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(DiscountMonth).Date, VirtualPrice, VirtualListPrice, "", chkMarkUp.Checked)

        End Select

    End Sub

    ''' <summary>
    ''' Turns the discount percent into a price multiplier: 25 gives 0.75, 100 gives 0, and zero,
    ''' negative or non-numeric text gives 1, so no discount.
    ''' </summary>
    Private ReadOnly Property DiscountRate() As Decimal
        Get
            If Val(txtDiscount.Text.Trim) <= 0 Then
                Return 1
            Else
                Return CDec((100 - Val(txtDiscount.Text.Trim)) / 100)
            End If
        End Get
    End Property

    Private Sub UpdatePaymentOption()
        ' A security deposit turns the client's payment option off and bills the amount shown in
        ' the deposit box against the chosen item, then stops.
        If cboPayment.SelectedIndex = VirtualPaymentOption.SecurityDeposit Then
            _Client.ActivatePaymentOption = False
            _Client.AddDepositBilled(_VirtualItem, CDec(Val(txtTotalDeposit.Text)), OTIISServerTime.Date, "Security Deposit for " & _VirtualItem.ItemCode)
            Exit Sub
        End If

        If cboPayment.SelectedIndex = VirtualPaymentOption.CreditCared Then
            _Client.PaymentType = theSystem.GetPaymentType("CC")
            _Client.PayInvoiceAmount = True
            _Client.DebitDay = GetDebitDate()
            _Client.CardNumber = txtCardNumber.Text
            _Client.CardID = txtCardID.Text
            _Client.CreditCardHolder = txtCardHolder.Text
            ' The card type is fetched by the combo's index, which matches theSystem's order
            ' because LoadCreditCardType filled the combo from it.
            _Client.CreditCardType = theSystem.GetCreditCard(cboCreditCardType.SelectedIndex)
            _Client.CreditCardExpiryDate = GetExpiryDate()
            _Client.DebitDay = GetDebitDate()
            Exit Sub
        End If

        If cboPayment.SelectedIndex = VirtualPaymentOption.DirectDebit Then
            _Client.PaymentType = theSystem.GetPaymentType("DD")
            _Client.PayInvoiceAmount = True
            _Client.BankAccountNo = txtAccountNo.Text
            _Client.AccountName = txtAccountName.Text
            _Client.BankName = txtBankName.Text
            _Client.BankBSB = txtBSBNumber.Text
            _Client.DebitDay = GetDebitDate()
        End If

    End Sub


    Private Function GetDebitDate() As Integer
        ' Always returns 1, so every payment option set up here gets a debit day of 1.
        Return 1
    End Function

    Private Function GetExpiryDate() As String
        ' Joins the month entry and the last two digits of the year entry into MMYY, for example
        ' "03" and "27" give "0327", the same shape LoadExpiryMonth and LoadExpiryYear read back.
        Return CStr(cboExpiryMonth.Items(cboExpiryMonth.SelectedIndex) & Microsoft.VisualBasic.Right(CStr(cboExpiryYear.Items(cboExpiryYear.SelectedIndex)), 2))
    End Function

#End Region

#Region "    Validating Entry"
    ''' <summary>
    ''' Every page is checked again before anything is written, and the first failing page is
    ''' brought to the front so the user sees the warning's field.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If Not ValidateTermPage() Then
            TabControl1.SelectedTab = TabPage1
            Return False
        End If

        If Not ValidateVirtualItemPage() Then
            TabControl1.SelectedTab = TabPage2
            Return False
        End If

        If Not ValidateSecurityDepositPage() Then
            TabControl1.SelectedTab = TabPage3
            Return False
        End If

        Return True
    End Function

    Private Function ValidatePage(ByVal Page As TabPage) As Boolean
        ' Pages are matched by their Tag text; Tag "1" runs the term checks, "2" the item check
        ' and "3" the payment checks, and any other page passes.
        Select Case CType(Page.Tag, String)
            Case CStr(1)
                Return ValidateTermPage()
            Case CStr(2)
                Return ValidateVirtualItemPage()
            Case CStr(3)
                Return ValidateSecurityDepositPage()
            Case Else
                Return True
        End Select
    End Function

    Private Function ValidateTermPage() As Boolean
        ' The discount percent is only checked for the manual option, since the presets do not
        ' read it.
        If (rbtnManual.Checked) Then
            If IsNumeric(txtDiscount.Text) = False Then
                Me.ShowWarningMessage("Discount % must be numeric value")
                txtDiscount.SelectAll()
                txtDiscount.Focus()
                Return False
            End If

            If Val(txtDiscount.Text) < 0 Or Val(txtDiscount.Text) > 100 Then
                Me.ShowWarningMessage("Discount % must be between 0 to 100 %")
                txtDiscount.SelectAll()
                txtDiscount.Focus()
                Return False
            End If
        End If
        Return True
    End Function

    Private Function ValidateVirtualItemPage() As Boolean
        ' The item is looked up again by the selected code, replacing whatever the combo handler
        ' stored.
        _VirtualItem = CurrentSite.GetAvailableItemByCode(CStr(cboVirtualItem.SelectedItem))
        If (_VirtualItem Is Nothing) Then
            Me.ShowWarningMessage("Virtual Item not found in the system")
            cboVirtualItem.Focus()
            Return False
        Else
            ' Makes sure a payment option is selected before the payment page is reached, so its
            ' validation always has an index to compare.
            If cboPayment.SelectedIndex <= -1 Then cboPayment.SelectedIndex = 0
            Return True
        End If
    End Function

    Private Function ValidateSecurityDepositPage() As Boolean
        ' A checked skip box passes the whole payment page, so nothing there is checked.
        If chkSkipPaymentOption.Checked = True Then Return True

        If cboPayment.SelectedIndex = VirtualPaymentOption.SecurityDeposit Then
            If txtTotalDeposit.Text.Trim.Length = 0 Then
                Me.ShowWarningMessage("Please enter Security Deposit Amount")
                txtTotalDeposit.Focus()
                Return False
            End If
            ' The deposit must parse as a number and be above zero, so "0" and "-5" are both
            ' refused.
            If Not IsNumeric(txtTotalDeposit.Text.Trim) Or Val(txtTotalDeposit.Text) <= 0 Then
                Me.ShowWarningMessage("Security Deposit Amount must be positive numeric value")
                txtTotalDeposit.Focus()
                Return False
            End If
            Return True
        End If

        ' For credit cards only the number and holder name are required; type and expiry always
        ' have an entry selected.
        If cboPayment.SelectedIndex = VirtualPaymentOption.CreditCared Then
            If txtCardNumber.Text.Trim.Length = 0 Then
                Me.ShowWarningMessage("Credit Card Number cannot be blank")
                txtCardNumber.Focus()
                Return False
            End If

            If txtCardHolder.Text.Trim.Length = 0 Then
                Me.ShowWarningMessage("Card Holder name cannot be blank")
                txtCardHolder.Focus()
                Return False
            End If
        End If

        ' Direct debit needs all four bank fields filled; each blank one is reported and focused
        ' in turn.
        If cboPayment.SelectedIndex = VirtualPaymentOption.DirectDebit Then
            If txtBankName.Text.Trim.Length = 0 Then
                Me.ShowWarningMessage("Bank name cannot be blank")
                txtBankName.Focus()
                Return False
            End If

            If txtBSBNumber.Text.Trim.Length = 0 Then
                Me.ShowWarningMessage("Branch Number name cannot be blank")
                txtBSBNumber.Focus()
                Return False
            End If

            If txtAccountName.Text.Trim.Length = 0 Then
                Me.ShowWarningMessage("Account Holder name cannot be blank")
                txtAccountName.Focus()
                Return False
            End If

            If txtAccountNo.Text.Trim.Length = 0 Then
                Me.ShowWarningMessage("Account Number cannot be blank")
                txtAccountNo.Focus()
                Return False
            End If
        End If

        Return True
    End Function

    Private Sub txtCardNumber_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCardNumber.KeyPress
        Select Case e.KeyChar
            ' Keys.D0 to Keys.D9 have the same codes as the characters "0" to "9", so only digits,
            ' backspace, KeyDelete and spaces reach the card number box.
            Case Chr(Keys.D0) To Chr(Keys.D9)
                e.Handled = False
            Case Chr(Keys.Back), Chr(KeyDelete)
                e.Handled = False
            Case " "c
                e.Handled = False
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub txtPrice_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTotalDeposit.KeyPress, txtVirtualPrice.KeyPress
        ' The deposit and price boxes share this handler so both accept only the keys
        ' ValidateDecimalKeyPress allows.
        ValidateDecimalKeyPress(sender, e, False)
    End Sub

#End Region

#Region "    Message"
    Private Sub ShowWarningMessage(ByVal msg As String)
        ' Every validation warning in the wizard goes through here, with the same caption and a
        ' single OK button.
        OTIISMessageBox.Show(msg, "Client Set up Wizard", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
    End Sub
#End Region

#End Region

End Class
