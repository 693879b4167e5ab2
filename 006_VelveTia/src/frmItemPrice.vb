' Edits the prices and taxes of one ItemPrice in a form. ShowEdit copies the object into the
' controls, and the Load…List routines fill the combo boxes from the item's country (tax,
' withholding tax, service tax) or from theSystem (charge units). Each list is filled in index
' order, so a combo's SelectedIndex is also the index into its source list, and btnOK_Click uses
' that index to read the chosen entry back. The exempt check boxes switch their combos on and off.
' On OK the entries are validated and written straight into the same ItemPrice before the form
' closes.
Imports OTIISSystemLib
Public Class frmItemPrice
  Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

  ''' <summary>
  ''' Shared by every handler, which reads it without a null check, so ShowEdit must run before any
  ''' other member.
  ''' </summary>
  Dim _ItemPrice As ItemPrice

#Region "ShowEdit"

  Friend Sub ShowEdit(ByVal anItemPrice As ItemPrice)
    _ItemPrice = anItemPrice

    ' Show information of selected ItemPrice
    txtItemName.Text = _ItemPrice.ItemName
    txtChargeType.Text = _ItemPrice.ChargeType.ToString
    txtCountry.Text = _ItemPrice.Country.Description
    'No need to show base price of service charge
    If _ItemPrice.ItemType = OTIISItemType.SERVICECHARGE Then
      ' A service charge has no base price. The locked "0" still passes ValidateEntry, so OK saves
      ' a BasePrice of 0.
      txtBasePrice.Text = 0
      txtBasePrice.Enabled = False
    Else
      txtBasePrice.Text = _ItemPrice.BasePrice
    End If
    ' if the item type is Food , show controls (labels and textboxes)
    ' otherwise hide the controls.
    If _ItemPrice.ItemType = OTIISItemType.FOOD Then
      lblLoyaltyCredit.Visible = True
      txtLoyaltyCredit.Visible = True
    Else
      lblLoyaltyCredit.Visible = False
      txtLoyaltyCredit.Visible = False
    End If
    ' The loyalty rate is filled in for every item type, even while hidden, but OK reads it back
    ' only for FOOD items.
    txtLoyaltyCredit.Text = _ItemPrice.LoyaltyCreditRate

    ' A missing tax means the item is exempt. Checking the box can raise
    ' chkTaxExempt_CheckedChanged, which toggles the combo, so the combo is then disabled
    ' explicitly to leave it off.
    If _ItemPrice.Tax Is Nothing Then
      chkTaxExempt.Checked = True
      cboTax.Enabled = False
    Else
      LoadTaxList()

    End If

    If _ItemPrice.WithHoldTax Is Nothing Then
      chkWHTaxExempt.Checked = True
      cboWithHold.Enabled = False
    Else
      LoadWithHoldTaxList()
    End If

    If _ItemPrice.ServiceTax Is Nothing Then
      chkServiceTaxExempt.Checked = True
      cboServiceTax.Enabled = False
    Else
      ' When the country has no service taxes, the list is not loaded and the combo keeps its
      ' existing state.
      If _ItemPrice.Country.ServiceTaxCount > 0 Then
        LoadServiceTaxList()
        cboServiceTax.Enabled = True
      End If
    End If

    If _ItemPrice.ChargeType = OTIISChargeType.CHARGE_BY_UNIT Then
      LoadChargeUnitList()
    Else
      cboUnit.Enabled = False
    End If

    ' For example, a country whose currency code is XYZ gives the label "Base Price (XYZ)".
    lblBasePrice.Text = "Base Price (" & _ItemPrice.Country.Currency.CurrencyCode & ")"

    txtBasePrice.SelectAll()
    txtBasePrice.Focus()

    StatusBarPanel1.Text = String.Empty
    ' This runs after the tax setup above, so for regional-tax countries it overrides that setup:
    ' the single tax choice is locked and the regional view button is shown.
    If _ItemPrice.Country.HasTaxRegion Then
      chkTaxExempt.Enabled = False
      cboTax.Enabled = False
      btnViewRegionalItemTax.Visible = True
    End If

    ' Show is non-modal and returns at once; changes reach _ItemPrice only through btnOK_Click.
    Show()

  End Sub

  ''' <summary>
  ''' Picks the entry whose TaxCode matches the item's tax, else the first entry, else nothing. For
  ''' example, with country taxes A, B, C and an item tax of B, selectIndex becomes 1. An empty list
  ''' leaves SelectedIndex at -1, which ValidateEntry rejects unless the item is exempt.
  ''' </summary>
  Private Sub LoadTaxList()
    Dim index As Integer
    Dim aTax As Tax
    Dim selectIndex As Integer = -1

    cboTax.Items.Clear()
    For index = 0 To _ItemPrice.Country.TaxCount - 1
      aTax = _ItemPrice.Country.GetTax(index)
      cboTax.Items.Add(aTax.Description)
      If _ItemPrice.Tax IsNot Nothing AndAlso _
         _ItemPrice.Tax.TaxCode = aTax.TaxCode Then
        selectIndex = index
      End If
    Next

    If selectIndex > -1 Then
      cboTax.SelectedIndex = selectIndex
    Else
      If cboTax.Items.Count > 0 Then
        cboTax.SelectedIndex = 0
      End If
    End If

  End Sub

#End Region

  Private Sub chkTaxExempt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTaxExempt.CheckedChanged
    ' This flips the combo's current state instead of reading Checked. Reloading on enable
    ' reselects the item's own tax, or the first entry.
    cboTax.Enabled = Not cboTax.Enabled
    If cboTax.Enabled Then
      LoadTaxList()
    End If
  End Sub

  Private Sub LoadWithHoldTaxList()
    Dim index As Integer
    Dim aWithHoldTax As WithHoldingTax
    Dim selectIndex As Integer = -1

    cboWithHold.Items.Clear()
    For index = 0 To _ItemPrice.Country.WithHoldingTaxCount - 1
      aWithHoldTax = _ItemPrice.Country.GetWithHoldingTax(index)
      cboWithHold.Items.Add(aWithHoldTax.Description)
      If _ItemPrice.WithHoldTax IsNot Nothing AndAlso _
         _ItemPrice.WithHoldTax.TaxCode = aWithHoldTax.TaxCode Then
        selectIndex = index
      End If
    Next

    ' Unlike the other loaders, this one also sets Enabled, turning the combo off when the country
    ' has no withholding taxes.
    cboWithHold.Enabled = cboWithHold.Items.Count > 0

    If selectIndex > -1 Then
      cboWithHold.SelectedIndex = selectIndex
    Else
      If cboWithHold.Items.Count > 0 Then
        cboWithHold.SelectedIndex = 0
      End If
    End If
  End Sub

  Private Sub chkWHTaxExempt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkWHTaxExempt.CheckedChanged
    cboWithHold.Enabled = Not cboWithHold.Enabled
    If cboWithHold.Enabled Then
      LoadWithHoldTaxList()
    End If
  End Sub

  Private Sub LoadServiceTaxList()
    Dim index As Integer
    Dim aServiceTax As ServiceTax
    Dim selectIndex As Integer = -1

    cboServiceTax.Items.Clear()
    ' Service taxes come from the item's country in index order, matching GetServiceTax in
    ' btnOK_Click.
    For index = 0 To _ItemPrice.Country.ServiceTaxCount - 1
      aServiceTax = _ItemPrice.Country.GetServiceTax(index)
      cboServiceTax.Items.Add(aServiceTax.Description)
      If _ItemPrice.ServiceTax IsNot Nothing AndAlso _
         _ItemPrice.ServiceTax.TaxCode = aServiceTax.TaxCode Then
        selectIndex = index
      End If
    Next

    If selectIndex > -1 Then
      cboServiceTax.SelectedIndex = selectIndex
    Else
      If cboServiceTax.Items.Count > 0 Then
        cboServiceTax.SelectedIndex = 0
      End If
    End If
  End Sub

  Private Sub chkServiceTaxExempt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkServiceTaxExempt.CheckedChanged
    cboServiceTax.Enabled = Not cboServiceTax.Enabled
    If cboServiceTax.Enabled Then
      LoadServiceTaxList()
    End If
  End Sub


  Private Sub LoadChargeUnitList()
    Dim index As Integer
    Dim aChargeUnit As ChargeUnit
    Dim selectIndex As Integer = -1

    cboUnit.Items.Clear()
    ' Charge units come from the system-wide theSystem, not from the country.
    For index = 0 To theSystem.ChargeUnitCount - 1
      aChargeUnit = theSystem.GetChargeUnit(index)
      cboUnit.Items.Add(aChargeUnit.Description)
      If _ItemPrice.ChargeUnit IsNot Nothing AndAlso _
         _ItemPrice.ChargeUnit.UnitCode = aChargeUnit.UnitCode Then
        selectIndex = index
      End If
    Next

    ' If the item's unit is not in the list, the first unit is selected.
    If selectIndex = -1 Then
      cboUnit.SelectedIndex = 0
    Else
      cboUnit.SelectedIndex = selectIndex
    End If
  End Sub

  Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
    ' The form is closed and disposed, so it cannot be shown again.
    Me.Close()
    MyBase.Dispose()
  End Sub

#Region "OK_Click"
  Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
    If ValidateEntry() Then
      ' CDbl reads the price under the same regional settings that IsNumeric accepted it with.
      ' For example, under a "." decimal setting, "1250.75" gives 1250.75.
      _ItemPrice.BasePrice = CDbl(txtBasePrice.Text.Trim)

      If Not chkWHTaxExempt.Checked Then
        ' The combo index maps back to the country's withholding list, because LoadWithHoldTaxList
        ' added the entries in that order.
        _ItemPrice.WithHoldTax = _ItemPrice.Country.GetWithHoldingTax(cboWithHold.SelectedIndex)
      Else
        _ItemPrice.RemoveWithHoldTax()
      End If


      If Not chkServiceTaxExempt.Checked Then
        _ItemPrice.ServiceTax = _ItemPrice.Country.GetServiceTax(cboServiceTax.SelectedIndex)
      Else
        _ItemPrice.RemoveServiceTax()
      End If

      If _ItemPrice.ChargeType = OTIISChargeType.CHARGE_BY_UNIT Then
        ' The unit index maps back to theSystem's list, in the same order as LoadChargeUnitList.
        _ItemPrice.ChargeUnit = theSystem.GetChargeUnit(cboUnit.SelectedIndex)
      Else
        _ItemPrice.SetChargeByUnitNull()
      End If

      If chkTaxExempt.Checked Then
        _ItemPrice.SetTaxFree()
      Else
        ' If GetTax returns Nothing for the selected index, the item is saved as tax free instead
        ' of taking a tax.
        If _ItemPrice.Country.GetTax(cboTax.SelectedIndex) IsNot Nothing Then
          _ItemPrice.Tax = _ItemPrice.Country.GetTax(cboTax.SelectedIndex)

        Else
          _ItemPrice.SetTaxFree()
        End If
      End If
      If _ItemPrice.ItemType = OTIISItemType.FOOD Then
        ' Val always uses "." as the decimal separator, so "2.5" gives 2.5 whatever the regional
        ' settings.
        _ItemPrice.LoyaltyCreditRate = Val(txtLoyaltyCredit.Text.Trim)
      End If
      Me.Close()
      MyBase.Dispose()
    End If
  End Sub
#End Region


  Private Sub btnViewRegionalItemTax_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnViewRegionalItemTax.Click
    Dim aForm As frmSetRegionalTaxRateForItems
    aForm = New frmSetRegionalTaxRateForItems
    aForm.MdiParent = Me.ParentForm

    ' The regional form receives the country and master item, not this ItemPrice, and opens as a
    ' child of this form's MDI parent.
    aForm.ShowSetRegionalTaxRateForItems(_ItemPrice.Country, _ItemPrice.ItemMaster)
  End Sub

  ''' <summary>
  ''' Checks run in order, and the first failure sets the status text, focuses the control and
  ''' returns False. The tax combos are checked only after the price and loyalty fields pass.
  ''' </summary>
  Private Function ValidateEntry() As Boolean
    If txtBasePrice.Text.Trim.Length = 0 Then
      StatusBarPanel1.Text = "Please enter base price"
      txtBasePrice.Focus()
      Return False
    ElseIf Not IsNumeric(txtBasePrice.Text.Trim) Then
      StatusBarPanel1.Text = "Please enter numeric value"
      txtBasePrice.Focus()
      Return False
    ElseIf Not _ItemPrice.Country.Currency.UseDecimal And InStr(txtBasePrice.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
      StatusBarPanel1.Text = "cannot use decimal value for " & _ItemPrice.Country.Currency.Description
      txtBasePrice.SelectAll()
      txtBasePrice.Focus()
      Return False

    ElseIf _ItemPrice.ItemType = OTIISItemType.FOOD Then
      If txtLoyaltyCredit.Text.Trim.Length = 0 Then
        StatusBarPanel1.Text = "Please enter LoyaltyCredit Rate"
        txtLoyaltyCredit.Focus()
        Return False

      ElseIf Not IsNumeric(txtLoyaltyCredit.Text.Trim) Then
        StatusBarPanel1.Text = "Please enter numeric value"
        txtLoyaltyCredit.Focus()
        Return False
      End If
    End If

    ' An index of -1 means nothing is selected, for example when the list was empty.
    If (Not chkTaxExempt.Checked AndAlso cboTax.SelectedIndex <= -1) Then
      StatusBarPanel1.Text = "Please select tax code"
      cboTax.Focus()
      Return False

    ElseIf (Not chkWHTaxExempt.Checked AndAlso cboWithHold.SelectedIndex <= -1) Then
      StatusBarPanel1.Text = "Please select withholding tax code"
      cboWithHold.Focus()
      Return False
    ElseIf (Not chkServiceTaxExempt.Checked AndAlso cboServiceTax.SelectedIndex <= -1) Then
      StatusBarPanel1.Text = "Please select service tax code"
      cboServiceTax.Focus()
      Return False
    Else
      Return True
    End If

  End Function

  ''' <summary>
  ''' One handler serves both text boxes. When ValidateDecimalKeyPress sets e.Handled, the key is
  ''' dropped and the message is shown.
  ''' </summary>
  Private Sub txtBasePrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBasePrice.KeyPress, txtLoyaltyCredit.KeyPress
    ' check key press 
    ValidateDecimalKeyPress(sender, e, False)
    ' if not numeric, give error message
    If e.Handled Then
      StatusBarPanel1.Text = "Please enter numeric value"
    End If
  End Sub


End Class
