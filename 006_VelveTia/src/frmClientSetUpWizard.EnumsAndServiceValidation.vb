' Validates the pages of the client set-up wizard form before the user moves on, and routes key
' filtering for its numeric text boxes. Each page validator returns False to keep the user on the
' page, usually after a warning and after selecting and focusing the offending control, and
' returns True to let the wizard advance. The extension and smart office validators also append
' proposed allocations to _ExtensionAllocList and _SmartOfficeAllocList and then ask whether to
' add more. Answering Yes resets or locks inputs and returns False, so the same page is filled in
' again. The private enums hold deal periods, discount choices and the wizard's normal or free
' trial mode.
#Region "Imports"

Imports OTIISSystemLib
Imports System.Data.SqlClient
Imports ElmeZo.OTIISExceptions
Imports OTIISDBLib.OTIISDB
Imports System.Drawing.Printing
Imports VelveTia.ApplicationSettings
Imports MindFusion.Scheduling
Imports System.Web.Services
Imports System.Collections.Generic
Imports OTIISSystemLib.OTIISEnumarations

#End Region

#Region "Client Set Up Wizard Controls"
Partial Public Class frmClientSetUpWizard
    Inherits System.Windows.Forms.Form

#Region "Designer"

#End Region


#Region "Local Variables"

    ''' <summary>
    ''' Each value equals the number of periods its name gives, from 0 for NoPeriod up to 3.
    ''' </summary>
    Private Enum DealType
        NoPeriod = 0
        OnePeriod = 1
        TwoPeriod = 2
        ThreePeriod = 3
    End Enum

    ''' <summary>
    ''' Numbering starts at 1, so a zero value matches no member.
    ''' </summary>
    Private Enum DiscountType
        FirstMonthFree = 1
        FirstMonthHalf = 2
        FirstTwoMonthFree = 3
        FirstTwoMonthHalf = 4
        NoDiscount = 5
        DefineManually = 6
    End Enum

    ''' <summary>
    ''' CurrentMode is compared with Normal below; in FreeTrial mode the in-use block on an
    ''' extension and the prompt to add more extensions are both skipped.
    ''' </summary>
    Private Enum Mode
        Normal
        FreeTrial
    End Enum



#End Region

#Region "Form Validation"

#Region "Private functions"

    ''' <summary>
    ''' Checks the typed extension, its item code, its price and the department, then records the
    ''' extension as a proposed allocation. An empty extension box passes at once, as does the
    ''' Normal_NoApplication client type. The msg set for a lease client becomes the prefix of the
    ''' later question about going on without an extension.
    ''' </summary>
    Private Function ValidateExtensionPage() As Boolean
        Dim msg As String = String.Empty
        Dim Extension As Extension = Nothing
        'Check for the extension selection
        If txtExtension.Text.Trim.Length = 0 Then Return True
        Select Case SelectedClientType.ID
            Case OTIISClientType.Normal_Lease
                msg = "A client with new Lease should have at least one extension allocated." & vbCrLf
            Case OTIISClientType.Normal_Office
                msg = String.Empty
            Case OTIISClientType.Normal_NoApplication
                Return True
        End Select
        ' Lookup uses the trimmed text within the current site's location, and Nothing means the
        ' number is not found there.
        Extension = CurrentSite.Location.GetExtension(txtExtension.Text.Trim)
        If Extension Is Nothing Then
            ShowWarningMessage("Extension number not found")
            txtExtension.SelectAll()
            txtExtension.Focus()
            Return False
        End If
        ' A reserved or pooled extension is accepted only when it is the one already held by the
        ' selected prospect; with no prospect selected it falls through without a warning.
        If Extension.IsReservedForProspect Or Extension.IsInPool Then
            If Not SelectedProspect Is Nothing Then
                If Extension.ExtensionNo = SelectedProspect.ExtensionNo Then
                    'Extension is used duing prospect
                Else
                    ShowWarningMessage("Extension No " & Extension.ExtensionNo & " is used for FreeTrial")
                    txtExtension.SelectAll()
                    txtExtension.Focus()
                    Return False
                End If
            End If
        ElseIf Extension.IsInUse Then
            ShowWarningMessage("Extension No " & Extension.ExtensionNo & " is already in use")
            txtExtension.SelectAll()
            txtExtension.Focus()
            Return False
            'Check for extension availability on the server base on its status at the DB (flag)
        ElseIf Not Extension.IsAvailableOnServer() Then
            ShowWarningMessage(Extension.ExtensionNo & "is already taken by other user at the server level.")
            txtExtension.SelectAll()
            txtExtension.Focus()
            Return False
        ElseIf Extension.IsInPool Then
            ShowWarningMessage("Extension No " & Extension.ExtensionNo & " is reserved for online sales")
            txtExtension.SelectAll()
            txtExtension.Focus()
            Return False
        End If

        ' SelectedExtItem must exist and be of the Extension item type, and both failures show the
        ' same message.
        If SelectedExtItem Is Nothing Then
            ShowWarningMessage("Invalid entry, please enter valid item code for extension")
            txtExtItem.Focus()
            Return False
        Else
            If SelectedExtItem.ItemType <> OTIISItemType.Extension Then
                ShowWarningMessage("Invalid entry, please enter valid item code for extension")
                txtExtItem.Focus()
                Return False
            End If
        End If

        ' A blank price only gets focus, while non-numeric text below is also selected so it can
        ' be retyped.
        If txtExtPrice.Text.Trim.Length = 0 Then
            ShowWarningMessage("Invalid entry, please enter positive numeric value")
            txtExtPrice.Focus()
            Return False
        End If

        If IsNumeric(txtExtPrice.Text.Trim) = False Then
            ShowWarningMessage("Invalid entry, please enter positive numeric value")
            txtExtPrice.SelectAll()
            txtExtPrice.Focus()
            Return False
        End If

        ' For a currency without decimals, any occurrence of the site's decimal separator is
        ' rejected. With separator '.', the text 150.00 fails even though its value is whole.
        If CurrentSite.Country.Currency.UseDecimal = False And InStr(txtExtPrice.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
            ShowWarningMessage("cannot use decimal value for " & CurrentSite.Country.Currency.Description)
            txtExtPrice.SelectAll()
            txtExtPrice.Focus()
            Return False
        End If

        ' In Normal mode an in-use extension blocks the page here, and free trial mode skips this
        ' check.
        If Extension.IsInUse Then
            If CurrentMode = Mode.Normal Then
                ShowWarningMessage("The extension is aleady in use for the requested period and cannot be allocated")
                dtpExtensionStart.Focus()
                Return False
            End If
        End If


        ' SelectedIndex is -1 when nothing is chosen. The index itself, not the item, goes to
        ' theSystem.GetDepartment, and a Nothing result is handled the same way as no choice.
        If cboDepartment.SelectedIndex <= -1 Then
            ShowWarningMessage("Please select Department Code")
            cboDepartment.SelectAll()
            cboDepartment.Focus()
            Return False
        End If

        _Department = theSystem.GetDepartment(cboDepartment.SelectedIndex)
        If _Department Is Nothing Then
            ShowWarningMessage("Please select Department Code")
            cboDepartment.SelectAll()
            cboDepartment.Focus()
            Return False
        End If

        ' When the extension panel is hidden and the lease is not skipped, an empty allocation
        ' list asks the user to confirm going on without an extension. No is the default button,
        ' so pressing Enter keeps the user on the page.
        If Not pExtension.Visible And Not chkSkipLease.Checked Then

            If _ExtensionAllocList.Count <= 0 Then
                If OTIISMessageBox.Show(msg & "Are you sure you do not want to allocate an extension?", "Client Set Up Wizard", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    Return True
                Else
                    Return False
                End If
            End If
        End If
        'Firstly check whether the extension is already allocated
        Dim AlreadyAllocated As Boolean = False
        ' The loop only sets a flag on a matching number, so a duplicate is not added twice and
        ' the existing entry stays unchanged.
        For Each ExtensionAllocation As ProposedExtensionAllocation In _ExtensionAllocList
            If ExtensionAllocation.ExtensionNo = Extension.ExtensionNo Then AlreadyAllocated = True
        Next
        If Not AlreadyAllocated Then
            ' With chkExtensionCurrent ticked the allocation is open-ended and gets no end date;
            ' otherwise ExtEndDate bounds it.
            If chkExtensionCurrent.Checked Then
                _ExtensionAllocList.Add(New ProposedExtensionAllocation(SelectedExtItem, Extension.ExtensionNo, ExtStartDate, ExtPrice, chkExtMarkUp.Checked))
            Else
                _ExtensionAllocList.Add(New ProposedExtensionAllocation(SelectedExtItem, Extension.ExtensionNo, ExtStartDate, ExtEndDate, ExtPrice, chkExtMarkUp.Checked))
            End If
        End If
        If CurrentMode = Mode.Normal Then
            ' Yes clears the inputs, refreshes the count label and the list button, and returns
            ' False so another extension can be entered. No, or free trial mode, moves focus to
            ' the VLAN box and passes.
            If OTIISMessageBox.Show("Do you want to add more extension numbers?", "Client Set Up Wizard", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                txtExtension.Text = String.Empty
                txtExtItem.Text = String.Empty
                txtExtension.Focus()
                lblNoOfExt.Text = "No of Extension No: " & _ExtensionAllocList.Count
                btnViewExtList.Visible = (_ExtensionAllocList.Count > 0)
                Return False
            End If
        End If
        txtVLAN.SelectAll()
        txtVLAN.Focus()
        Return True
    End Function

    ''' <summary>
    ''' Validates the smart office item code, price and VLAN, then checks that the VLAN is not
    ''' active and is free for the period before it adds a proposed VLAN allocation. An empty VLAN
    ''' box or a disabled panel skips the page.
    ''' </summary>
    Private Function ValidateSmartOfficePage() As Boolean

        If txtVLAN.Text.Trim.Length = 0 Then Return True
        If pSmartOffice.Enabled = False Then Return True

        ' The item is looked up from txtItem only when _SmartOfficeItem is not set yet, so an item
        ' held from before is reused even if the code box has changed.
        If _SmartOfficeItem Is Nothing Then
            _SmartOfficeItem = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim)
        End If
        If _SmartOfficeItem Is Nothing Then
            ShowWarningMessage("Invalid Item Code, please select valid item code for Smart Office")
            txtItem.SelectAll()
            txtItem.Focus()
            Return False
        End If
        ' SmartOffice and VPN item types both pass, and any other type is rejected.
        If _SmartOfficeItem.ItemType <> OTIISItemType.SmartOffice And _SmartOfficeItem.ItemType <> OTIISItemType.VPN Then
            ShowWarningMessage("Invalid Item Code, please select valid item code for Smart Office")
            txtItem.SelectAll()
            txtItem.Focus()
            Return False
        End If

        If txtPrice.Text.Trim.Length = 0 Then
            ShowWarningMessage("Value cannot be blank, please enter positive numeric value for No of Smart Office Price")
            txtPrice.Focus()
            Return False
        End If

        If IsNumeric(txtPrice.Text.Trim) = False Then
            ShowWarningMessage("Invalid value, please enter positive numeric value for Smart Office Price")
            txtPrice.SelectAll()
            txtPrice.Focus()
            Return False
        End If

        'Try to get the VLAN associated
        Dim selectedVLAN As VLAN = CurrentSite.GetVLAN(txtVLAN.Text.Trim)
        If selectedVLAN Is Nothing Then
            txtVLAN.SelectAll()
            txtVLAN.Focus()
            ShowWarningMessage("VLAN is not found in the system")
            Return False
        End If
        'Cannot allocate VLAN which is already in use
        If Not selectedVLAN.GetActiveVLAN Is Nothing Then
            ShowWarningMessage("VLAN " & selectedVLAN.VLAN & " is already used by " & selectedVLAN.GetActiveVLAN.ClientID)
            txtVLAN.SelectAll()
            txtVLAN.Focus()
            Return False
        End If

        'Check whether the VLAN is available in the given period
        If chkCurrent.Checked = True Then
            ' An open-ended request checks only for an allocation at the start date, while a
            ' bounded request checks the whole range from start to end.
            If Not selectedVLAN.GetVLANAllocation(dtpSmartOfficeStart.Value) Is Nothing Then
                ShowWarningMessage("VLAN " & selectedVLAN.VLAN & " is already in allocated for the requested period")
                txtVLAN.SelectAll()
                txtVLAN.Focus()
                Return False
            End If
        Else
            If Not selectedVLAN.GetVLANAllocation(SmartOfficeStart, SmartOfficeEnd) Is Nothing Then
                ShowWarningMessage("VLAN " & selectedVLAN.VLAN & " is already in allocated for the requested period")
                txtVLAN.SelectAll()
                txtVLAN.Focus()
                Return False
            End If
        End If

        ' The same open-ended or bounded choice as for extensions decides whether the allocation
        ' gets SmartOfficeEnd; quantity and mark-up come from QtyForSmartOffice and chkSOMarkUp.
        If chkCurrent.Checked = True Then
            _SmartOfficeAllocList.Add(New ProposedVLANAllocation(selectedVLAN, SmartOfficeStart, SmartOfficePrice, _SmartOfficeItem, QtyForSmartOffice, chkSOMarkUp.Checked))
        Else
            _SmartOfficeAllocList.Add(New ProposedVLANAllocation(selectedVLAN, SmartOfficeStart, SmartOfficeEnd, SmartOfficePrice, _SmartOfficeItem, QtyForSmartOffice, chkSOMarkUp.Checked))
        End If

        If OTIISMessageBox.Show("Do you want to add more smart office connection?", "Client Set Up Wizard", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            ' After the first allocation Count is at least 1, so the VLAN box is disabled for
            ' further entries. The labels show NoOfConnection and VPNConnection, and False keeps
            ' the user on this page.
            txtVLAN.Enabled = _SmartOfficeAllocList.Count <= 0
            lblNoOfSmartOffice.Text = "No of Smart Office: " & NoOfConnection
            lblNoOfVPN.Text = "No of VPN: " & VPNConnection
            btnViewSmartOfficeList.Visible = (_SmartOfficeAllocList.Count > 0)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Ticking chkSkipHottdesk bypasses both checks; otherwise the price must be present and must
    ''' pass IsNumeric.
    ''' </summary>
    Private Function ValidateHottdeskPage() As Boolean
        If chkSkipHottdesk.Checked = True Then Return True
        If txtHottdeskPrice.Text.Trim.Length = 0 Then
            ShowWarningMessage("Value cannot be blank, please enter positive numeric value for Hottdesk Membership Price")
            txtHottdeskPrice.Focus()
            Return False
        End If

        If IsNumeric(txtHottdeskPrice.Text.Trim) = False Then
            ShowWarningMessage("Invalid value, please enter positive numeric value for Hottdesk Membership Price")
            txtHottdeskPrice.SelectAll()
            txtHottdeskPrice.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Always returns True, so the logo page never blocks the wizard.
    ''' </summary>
    Private Function ValidateCompanyLogoPage() As Boolean

        Return True
    End Function

    ''' <summary>
    ''' The ID is required only when chkApplyWithHolding is ticked; an unticked box passes whatever
    ''' the text holds.
    ''' </summary>
    Private Function ValidateWithHoldingIDPage() As Boolean
        If chkApplyWithHolding.Checked = True And txtWithHoldingID.Text.Trim.Length = 0 Then
            ShowWarningMessage("WithHolding Tax ID cannot be blank")
            txtWithHoldingID.Focus()
            Return False
        End If
        Return True
    End Function

#End Region


    ''' <summary>
    ''' The month is checked first, so when both are missing the focus lands on the month box;
    ''' SelectedIndex -1 means nothing is chosen.
    ''' </summary>
    Private Function CheckCreditCardRequirements() As Boolean
        If cboExpiryMonth.SelectedIndex = -1 Then
            ShowWarningMessage("Please enter expiry date")
            cboExpiryMonth.Focus()
            Return False
        ElseIf cboExpiryYear.SelectedIndex = -1 Then
            ShowWarningMessage("Please enter expiry date")
            cboExpiryYear.Focus()
            Return False
        End If
        Return True
    End Function

#End Region

#Region "Key Press"

    ''' <summary>
    ''' Shared by all ten boxes in the Handles clause, among them txtExtension and txtVLAN, whose
    ''' text the page validators later look up.
    ''' </summary>
    Private Sub txtVLAN_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtension.KeyPress, txtVLAN.KeyPress, txtEnquiryRefNo.KeyPress, txtDeal3.KeyPress, txtDeal2.KeyPress, txtDeal1.KeyPress, txtThird.KeyPress, txtSecond.KeyPress, txtFirst.KeyPress, txtQty.KeyPress
        ValidateIntegerKeyPress(sender, e)
    End Sub

    ''' <summary>
    ''' Rent, deposit and virtual price boxes use decimal filtering, and the False argument is
    ''' passed to ValidateDecimalKeyPress unchanged.
    ''' </summary>
    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRent.KeyPress, txtTotalDeposit.KeyPress, txtVirtualPrice.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
    End Sub

    ''' <summary>
    ''' txtDiscount gets the same decimal filtering with the same False argument, in a handler of
    ''' its own.
    ''' </summary>
    Private Sub txtDiscount_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtDiscount.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
    End Sub

#End Region

End Class

#End Region
