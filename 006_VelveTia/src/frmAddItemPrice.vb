' Adds a price for one item in a country where the item has no price yet, together with its sales
' tax, withholding tax, charge unit and an optional loyalty credit. ShowAdd must run first: it
' stores the item that every loader and validator reads, fills the combos and shows the form.
' Choosing a country reloads both tax combos, each backed by a parallel ArrayList whose index
' matches the combo position. OK validates the entry and turns the selected combo rows into tax
' objects, then calls the Country add overload that fits exemption and withholding, and can open
' the regional tax setup.
Option Strict Off
Option Explicit On
Imports System.Windows.Forms

Public Class frmAddItemPrice

    Public Sub New()
        MyBase.New()
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private _ItemMaster As OTIISSystemLib.ItemMaster
    Private _CountryList As ArrayList
    Private _Country As OTIISSystemLib.Country
    Private _Tax As OTIISSystemLib.Tax
    Private _WithHoldingTax As OTIISSystemLib.WithHoldingTax
    Private _TaxList As ArrayList
    Private _WithHoldingTaxList As ArrayList

    Friend Sub ShowAdd(ByVal ItemMaster As OTIISSystemLib.ItemMaster)
        _ItemMaster = ItemMaster
        txtItemCode.Text = ItemMaster.ItemCode
        txtItemName.Text = ItemMaster.ItemName
        ' With Option Strict Off the 0 becomes the text "0". A loyalty product keeps that zero
        ' base price because the box is disabled.
        txtBasePrice.Text = 0
        If _ItemMaster.ItemType = OTIISSystemLib.OTIISItemType.LoyaltyProduct Then
            txtBasePrice.Enabled = False
        End If
        txtLoyaltyCredit.Text = 0
        ' Hiding depends on the LoyaltyCreditItem flag. The required check in ValidateEntry uses
        ' the item type instead.
        If _ItemMaster.LoyaltyCreditItem = False Then
            lblLoyaltyCredit.Visible = False
            txtLoyaltyCredit.Visible = False
            lblPercent.Visible = False
        End If

        LoadAllLists()

        Me.Show()
        cboCountry.Focus()
    End Sub
    Private Sub LoadAllLists()
        Call LoadCountryList()
        Call LoadTaxList()
        LoadWithHoldTaxList()

        ' Selects the first tax row again after both tax lists are loaded.
        If cboTax.Items.Count > 0 Then cboTax.SelectedIndex = 0

        Call LoadUnit()
        StatusBarPanel1.Text = "Enter new Item Price"
    End Sub
    Private Sub LoadCountryList()
        Dim Counter As Integer

        cboCountry.Items.Clear()
        _CountryList = New ArrayList
        ' Lists only countries where the item has no price, so the combo offers only new prices.
        ' _Country is used as scratch here and is reassigned before any later use.
        For Counter = 0 To theSystem.CountryCount - 1
            _Country = theSystem.GetCountry(Counter)
            If _ItemMaster.GetItemPrice(_Country.CountryCode) Is Nothing Then
                ' Add Country in the list only if the country is not set before for this item 
                _CountryList.Add(_Country)
            End If
        Next

        For Counter = 0 To _CountryList.Count - 1
            ' The combo is filled in list order, so cboCountry.SelectedIndex can index
            ' _CountryList directly.
            cboCountry.Items.Add(CType(_CountryList(Counter), OTIISSystemLib.Country).Description)
        Next

        If cboCountry.Items.Count > 0 Then
            cboCountry.SelectedIndex = 0
        Else
            ' With no country left, ValidateEntry returns False at once and OK does nothing.
            cboCountry.Enabled = False
        End If
    End Sub
    Private Sub LoadTaxList()
        Dim TaxCounter As Integer
        Dim TempTax As OTIISSystemLib.Tax

        ' Runs only once a country is selected.
        If cboCountry.SelectedIndex > -1 Then
            _Country = CType(_CountryList(cboCountry.SelectedIndex), OTIISSystemLib.Country)

            cboTax.Enabled = Not chkTaxExempt.Checked
            chkTaxExempt.Enabled = True
            cboTax.Items.Clear()
            _TaxList = New ArrayList

            For TaxCounter = 0 To _Country.TaxCount - 1
                TempTax = _Country.GetTax(TaxCounter)
                If Not TempTax Is Nothing Then
                    ' Skips taxes with no rate in effect today. Today's rate also appears in the
                    ' row text.
                    If Not TempTax.GetTaxRate(Today) Is Nothing Then
                        cboTax.Items.Add(TempTax.TaxName & " Currently " & TempTax.GetTaxRate(Today).TaxRate & "%")
                        _TaxList.Add(TempTax)
                    End If
                End If
            Next

            If cboTax.Items.Count > 0 Then
                cboTax.SelectedIndex = 0
            Else
                ' The placeholder row has no matching _TaxList entry. _TaxList.Count is 0, so the
                ' bounds check in ValidateEntry never maps it to a tax.
                cboTax.Items.Add("--No Tax Rate Set for this country--")
                cboTax.SelectedIndex = 0
                cboTax.Enabled = False
                chkTaxExempt.Enabled = False
            End If

            ' Countries with tax regions lock the tax choice here, and OK offers regional setup
            ' instead.
            If _Country.HasTaxRegion = True Then
                cboTax.Enabled = False
                chkTaxExempt.Enabled = False
            End If
        End If

    End Sub
    Private Sub LoadWithHoldTaxList()
        Dim WithHoldingTaxCounter As Integer
        Dim TempTax As OTIISSystemLib.WithHoldingTax

        If cboCountry.SelectedIndex <> -1 Then
            _Country = CType(_CountryList(cboCountry.SelectedIndex), OTIISSystemLib.Country)
            cboWithHolding.Enabled = True
            cboWithHolding.Items.Clear()
            _WithHoldingTaxList = New ArrayList

            For WithHoldingTaxCounter = 0 To _Country.WithHoldingTaxCount - 1
                TempTax = _Country.GetWithHoldingTax(WithHoldingTaxCounter)
                If Not TempTax Is Nothing Then
                    If Not TempTax.GetWithHoldingTaxRate(Today) Is Nothing Then
                        cboWithHolding.Items.Add(TempTax.TaxName & " Currently " & TempTax.GetWithHoldingTaxRate(Today).TaxRate & "%")
                        _WithHoldingTaxList.Add(TempTax)
                    End If
                End If
            Next

            If cboWithHolding.Items.Count > 0 Then
                If cboWithHolding.Items.Count > 1 Then
                    ' With three withholding rows, the second row (index 1) is preselected.
                    cboWithHolding.SelectedIndex = 1
                Else
                    cboWithHolding.SelectedIndex = 0
                End If
            Else
                cboWithHolding.Items.Add("--No Tax Rate Set for this country--")
                cboWithHolding.SelectedIndex = 0
                cboWithHolding.Enabled = False
            End If
        End If
    End Sub
    Private Sub LoadUnit()
        Dim ChargeUnit As OTIISSystemLib.ChargeUnit
        Dim Counter As Integer

        ' One-time items have no unit. btnOK passes -1 for them.
        If _ItemMaster.ChargeType.ChargeType = OTIISSystemLib.OTIISChargeType.Onetime Then
            cboUnit.Enabled = False
        Else
            cboUnit.Items.Clear()
            For Counter = 0 To theSystem.ChargeUnitCount - 1
                ChargeUnit = theSystem.GetChargeUnit(Counter)
                If Not ChargeUnit Is Nothing Then cboUnit.Items.Add(ChargeUnit.Description)
            Next
            ' Preselects the first unit.
            cboUnit.SelectedIndex = 0
        End If

    End Sub
    ''' <summary>
    ''' Tax and withholding options depend on the country, so both lists are rebuilt.
    ''' </summary>
    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        Call LoadTaxList()
        LoadWithHoldTaxList()
    End Sub
    Private Sub chkTaxExempt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTaxExempt.CheckedChanged
        ' This toggles the combo's current enabled state rather than reading Checked. Re-enabling
        ' reloads the list, and LoadTaxList sets Enabled from Not Checked again.
        cboTax.Enabled = Not cboTax.Enabled
        If cboTax.Enabled = True Then LoadTaxList()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        ' The form is disposed right after closing, so ShowAdd is meant for a fresh instance each
        ' time.
        Me.Dispose()
    End Sub
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim ChargeUnit As OTIISSystemLib.OTIISChargeUnit
        Dim ans As DialogResult

        If ValidateEntry() = True Then
            ' -1 is the unit value passed for one-time charges.
            ChargeUnit = -1
            If _ItemMaster.ChargeType.ChargeType = OTIISSystemLib.OTIISChargeType.Onetime Then
                ChargeUnit = -1
            Else
                ' The unit comes from the combo position. Index 1 gives Weekly, while index 0, 2
                ' or higher gives Monthly.
                If cboUnit.SelectedIndex = 0 Then
                    ChargeUnit = OTIISSystemLib.OTIISChargeUnit.Monthly
                ElseIf cboUnit.SelectedIndex = 1 Then
                    ChargeUnit = OTIISSystemLib.OTIISChargeUnit.Weekly
                Else
                    ChargeUnit = OTIISSystemLib.OTIISChargeUnit.Monthly
                End If
            End If

            ' ValidateEntry has already confirmed that a country is selected.
            _Country = CType(_CountryList(cboCountry.SelectedIndex), OTIISSystemLib.Country)
            If _ItemMaster.LoyaltyCreditItem = True Then
                AddItemPriceWithLoyaltyCredit(_Country, ChargeUnit)
            Else
                AddItemPrice(_Country, ChargeUnit)
            End If
            '' If this coutry is having region tax then do a call to set regional tax for dependent items
            If _Country.HasTaxRegion = True Then
                ' This prompt appears only after the price is added. Answering No still keeps the
                ' price.
                ans = OTIISMessageBox.Show("Do you want to set up Regional Item Tax?", "Regional Item Tax Set Up", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                If ans = DialogResult.Yes Then
                    Dim Frm As New frmSetRegionalTaxRateForItems
                    ' Opens the regional tax form inside the same MDI parent that contains this
                    ' form.
                    Frm.MdiParent = Me.ParentForm
                    Frm.ShowSetRegionalTaxRateForItems(_Country, _ItemMaster)
                End If
            End If

            Me.Close()
            Me.Dispose()
        End If
    End Sub
    Private Sub AddItemPriceWithLoyaltyCredit(ByVal Country As OTIISSystemLib.Country, ByVal ChargeUnit As OTIISSystemLib.OTIISChargeUnit)
        ' The add overload depends on the settings. Exempt or with no tax, only the price is
        ' added. With a tax but no usable withholding, the tax code is added too. With both, both
        ' codes are added. _Tax and _WithHoldingTax are set in ValidateEntry.
        If chkTaxExempt.Checked = False AndAlso _Tax IsNot Nothing Then
            If cboWithHolding.Enabled AndAlso _WithHoldingTax IsNot Nothing Then
                ' Val reads numbers with '.' as the decimal point whatever the culture, so "12.5"
                ' gives 12.5 and "1,234" gives 1.
                Country.AddItemPriceWithLoyaltyCredit(_ItemMaster.ItemID, Val(txtBasePrice.Text), _Tax.TaxCode, _WithHoldingTax.TaxCode, ChargeUnit, Val(txtLoyaltyCredit.Text.Trim()))
            Else
                Country.AddItemPriceWithLoyaltyCredit(_ItemMaster.ItemID, Val(txtBasePrice.Text), _Tax.TaxCode, ChargeUnit, Val(txtLoyaltyCredit.Text.Trim()))
            End If
        Else
            Country.AddItemPriceWithLoyaltyCredit(_ItemMaster.ItemID, Val(txtBasePrice.Text), ChargeUnit, Val(txtLoyaltyCredit.Text.Trim()))
        End If
    End Sub
    Private Sub AddItemPrice(ByVal Country As OTIISSystemLib.Country, ByVal ChargeUnit As OTIISSystemLib.OTIISChargeUnit)
        ' Same overload choice as the loyalty variant, without the loyalty credit argument.
        If chkTaxExempt.Checked = False AndAlso _Tax IsNot Nothing Then
            If cboWithHolding.Enabled AndAlso _WithHoldingTax IsNot Nothing Then
                Country.AddItemPrice(_ItemMaster.ItemID, Val(txtBasePrice.Text), _Tax.TaxCode, _WithHoldingTax.TaxCode, ChargeUnit)
            Else
                Country.AddItemPrice(_ItemMaster.ItemID, Val(txtBasePrice.Text), _Tax.TaxCode, ChargeUnit)
            End If
        Else
            Country.AddItemPrice(_ItemMaster.ItemID, Val(txtBasePrice.Text), ChargeUnit)
        End If
    End Sub
    Private Function ValidateEntry() As Boolean
        ' An empty country list fails silently. The combo is already disabled in that case.
        If _CountryList.Count = 0 Then
            Return False
        Else
            If cboCountry.SelectedIndex = -1 Then
                Return False
            ElseIf txtBasePrice.Text.Trim.Length = 0 Then
                StatusBarPanel1.Text = "Please enter Base price for " & _ItemMaster.ItemName
                txtBasePrice.Focus()
                Return False
            ElseIf IsNumeric(txtBasePrice.Text.Trim) = False Then
                ' IsNumeric follows the current culture, while the later Val calls do not.
                StatusBarPanel1.Text = "Please enter valie base price for " & _ItemMaster.ItemName
                txtBasePrice.Focus()
                Return False
            End If
            ''--- Check whether to enter decimal value only when the country's currency is accepting decimals
            Dim Country As OTIISSystemLib.Country = CType(_CountryList(cboCountry.SelectedIndex), OTIISSystemLib.Country)
            If Country IsNot Nothing Then
                ' InStr returns the 1-based position or 0. For a currency without decimals,
                ' "12.50" is rejected when the site's separator is ".".
                If Country.Currency.UseDecimal = False And InStr(txtBasePrice.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
                    StatusBarPanel1.Text = "cannot use decimal value for " & Country.Currency.Description
                    txtBasePrice.SelectAll()
                    txtBasePrice.Focus()
                    Return False
                End If
            End If

            ' Checks for an existing price again, keyed by item ID on the country. LoadCountryList
            ' filtered by country code on the item.
            If Not Country.GetItemPrice(_ItemMaster.ItemID) Is Nothing Then
                StatusBarPanel1.Text = "This Item already has its base price settings " & vbCrLf + "Please select valid country"
                cboCountry.Focus()
                Return False
            End If

            If _ItemMaster.ItemType = OTIISSystemLib.OTIISItemType.LoyaltyCreditProduct Then
                ''---This is Loyalty Product so we can Credit Loyalty
                If txtLoyaltyCredit.Text.Trim.Length = 0 Then
                    StatusBarPanel1.Text = "Please enter LoyaltyCredit % for " & _ItemMaster.ItemName
                    txtLoyaltyCredit.Focus()
                    Return False
                ElseIf IsNumeric(txtLoyaltyCredit.Text.Trim) = False Then
                    StatusBarPanel1.Text = "Please enter positive numeric value"
                    txtLoyaltyCredit.Focus()
                    Return False
                End If
            End If

            ' For recurring items the combo index must match a charge unit known to the system,
            ' looked up by the same index.
            If _ItemMaster.ChargeType.ChargeType = OTIISSystemLib.OTIISChargeType.Recurring AndAlso theSystem.GetChargeUnit(cboUnit.SelectedIndex) Is Nothing Then
                StatusBarPanel1.Text = "Recurring Item must be charged by weekly or monthly"
                Return False
            End If

            ' Converts the selected rows to tax objects only when the index is inside the real
            ' list, so placeholder rows are never cast. A field that is not set here keeps its
            ' previous value.
            If cboTax.SelectedIndex > -1 And cboTax.SelectedIndex < _TaxList.Count Then
                _Tax = CType(_TaxList(cboTax.SelectedIndex), OTIISSystemLib.Tax)
            End If

            If cboWithHolding.SelectedIndex > -1 And cboWithHolding.SelectedIndex < _WithHoldingTaxList.Count Then
                _WithHoldingTax = CType(_WithHoldingTaxList(cboWithHolding.SelectedIndex), OTIISSystemLib.WithHoldingTax)
            End If

            Return True
        End If

    End Function

    Private Sub txtBasePrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBasePrice.KeyPress, txtLoyaltyCredit.KeyPress
        ' Both numeric boxes share this filter. A key the helper marks handled is dropped and the
        ' user sees a hint.
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled = True Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub
End Class
