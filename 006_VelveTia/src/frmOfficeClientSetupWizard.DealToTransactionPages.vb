' Drives the deal, contact, internet, recurring-charge and transaction pages of the office client
' setup wizard. Each page has a Load routine that fills it once, guarded by its own loaded flag,
' and a Validate function that checks its fields in a fixed order and reports the first problem in
' the status bar. All pages share one lazily created proposed-contact list, which holds the
' contacts, VLAN allocations, recurring charges and transactions that the grids are bound to. When
' a proposed tenancy is selected, its initial invoice seeds the VLAN allocations, recurring
' charges and transactions, with each invoice item routed by its item type or charge type.
Imports OTIISSystemLib.Globals
Imports System.Drawing.Color
Imports OTIISSystemLib
Imports ElmeZo
Partial Public Class frmOfficeClientSetupWizard
    Inherits System.Windows.Forms.Form

#Region "Deal Page"
    ''' <summary>
    ''' Splits the contract term into discount periods from the pre-approval matching the
    ''' authorisation code. Example: DiscountTerm 3 and SelectedTerm 12 give periods of 3, 9 and 0
    ''' months. A DiscountRate of 0.1 puts 10 in the first deal box. A code whose discount term is
    ''' longer than the contract term leaves the form unchanged.
    ''' </summary>
    Private Sub UpdateDiscountPeriodByAuthCode()
        Dim TheAuthPreApproval As OfficePreApproval = CurrentSite.Country.GetOfficePreApproval(txtAuthCode.Text)
        If Not TheAuthPreApproval Is Nothing Then 'Create term combo by preapproval
            If TheAuthPreApproval.DiscountTerm <= SelectedTerm Then
                SetSelectedMonthForPeriodDL(TheAuthPreApproval.DiscountTerm, 1)
                SetSelectedMonthForPeriodDL(SelectedTerm - TheAuthPreApproval.DiscountTerm, 2)
                SetSelectedMonthForPeriodDL(0, 3)
                ' CInt rounds to even, so a rate of 0.125 (12.5 percent) is shown as 12.
                txtDeal1.Text = CInt(CDec(TheAuthPreApproval.DiscountRate * 100))
                txtDeal2.Text = 0
                txtDeal3.Text = 0
            End If
        End If
    End Sub

    Private Sub UpdateDealLine(ByVal LineNo As Integer)
        Select Case LineNo
            Case 1
                ' Blank, non-numeric or negative input matches none of the branches, so the rent
                ' box keeps its previous value.
                If txtDeal1.Text.Trim.Length > 0 Then
                    If IsNumeric(txtDeal1.Text) Then
                        If Val(txtDeal1.Text) > 0 And Val(txtDeal1.Text) < 100 Then
                            ' Only a discount strictly between 0 and 100 is priced. A discount of
                            ' 100 or more gives a rent of 0, and exactly 0 gives the full list
                            ' price.
                            txtRent1.Text = FormatDecimal(CurrentSite.FormatDecimalValue((CDbl(TotalListPrice) * (1 - (Val(txtDeal1.Text) / 100)))))
                        ElseIf Val(txtDeal1.Text) >= 100 Then
                            txtRent1.Text = 0
                        ElseIf Val(txtDeal1.Text) = 0 Then
                            txtRent1.Text = FormatDecimal(TotalListPrice)
                        End If
                    End If
                End If

            Case 2
                If CInt(cboSecond.SelectedItem) = 0 Then
                    txtRent2.Text = 0
                Else
                    If txtDeal2.Text.Trim.Length > 0 Then
                        If IsNumeric(txtDeal2.Text) Then
                            If Val(txtDeal2.Text) > 0 And Val(txtDeal2.Text) < 100 Then
                                txtRent2.Text = FormatDecimal(CurrentSite.FormatDecimalValue((CDbl(TotalListPrice) * (1 - (Val(txtDeal2.Text) / 100)))))
                            ElseIf Val(txtDeal2.Text) >= 100 Then
                                txtRent2.Text = 0
                            ElseIf Val(txtDeal2.Text) = 0 Then
                                txtRent2.Text = FormatDecimal(TotalListPrice)
                            End If
                        End If
                    End If
                End If

            Case 3
                If CInt(cboThird.SelectedItem) = 0 Then
                    txtRent3.Text = 0
                Else

                    If txtDeal3.Text.Trim.Length > 0 Then
                        If IsNumeric(txtDeal3.Text) Then
                            If Val(txtDeal3.Text) > 0 And Val(txtDeal3.Text) < 100 Then
                                txtRent3.Text = FormatDecimal(CurrentSite.FormatDecimalValue((CDbl(TotalListPrice) * (1 - (Val(txtDeal3.Text) / 100)))))
                            ElseIf Val(txtDeal3.Text) >= 100 Then
                                txtRent3.Text = 0
                            ElseIf Val(txtDeal3.Text) = 0 Then
                                txtRent3.Text = FormatDecimal(TotalListPrice)
                            End If
                        End If
                    End If
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Shared by the three deal boxes. The box's Tag holds its line number (1 to 3), which decides
    ''' which rent box is updated.
    ''' </summary>
    Private Sub txtDeal1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TypeOf sender Is TextBox Then
            UpdateDealLine(DirectCast(sender, TextBox).Tag)
        End If
    End Sub

    Private Sub txtAuthCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The pre-approval lookup runs only once the trimmed code is exactly three characters long
        ' and codes are in use, so partial typing does not change the periods.
        If txtAuthCode.Text.Trim.Length = 3 AndAlso chkDoNotUseAuthCode.Checked = False Then
            UpdateDiscountPeriodByAuthCode()
        End If
    End Sub

    ''' <summary>
    ''' Setting e.Cancel to True keeps focus in the code box. An empty code, or a ticked "do not
    ''' use" box, always lets focus leave and resets the red term labels.
    ''' </summary>
    Private Sub txtAuthCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If txtAuthCode.Text.Length = 0 Then
            lblTotalTerm.ForeColor = Color.Black
            lblTotalMonth.ForeColor = Color.Black
            sbpOfficeSetUpWizard.Text = String.Empty
            e.Cancel = False
        ElseIf chkDoNotUseAuthCode.Checked = False Then
            Dim TheAuthPreApproval As OfficePreApproval = CurrentSite.Country.GetOfficePreApproval(txtAuthCode.Text)
            If TheAuthPreApproval Is Nothing Then
                sbpOfficeSetUpWizard.Text = "Invalid Authorisation code"
                txtAuthCode.SelectAll()
                e.Cancel = True
            ElseIf Not TheAuthPreApproval Is Nothing AndAlso TheAuthPreApproval.DiscountTerm > SelectedTerm Then
                sbpOfficeSetUpWizard.Text = "This authorization code cannot be used as the discounted term is longer than the contract term"
                lblTotalTerm.ForeColor = Color.Red
                lblTotalMonth.ForeColor = Color.Red
                txtAuthCode.SelectAll()
                e.Cancel = True
            Else
                lblTotalTerm.ForeColor = Color.Black
                lblTotalMonth.ForeColor = Color.Black
                sbpOfficeSetUpWizard.Text = String.Empty
                e.Cancel = False
            End If
        Else
            lblTotalTerm.ForeColor = Color.Black
            lblTotalMonth.ForeColor = Color.Black
            sbpOfficeSetUpWizard.Text = String.Empty
            e.Cancel = False
        End If
    End Sub

    ''' <summary>
    ''' Clearing the code fires TextChanged. With the box ticked, that handler skips the lookup, so
    ''' the discount periods are left as they are.
    ''' </summary>
    Private Sub chkDoNotUseAuthCode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SetFieldsForAuthCodeUse()
        If chkDoNotUseAuthCode.Checked = True Then
            txtAuthCode.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' KeyPress fires before the typed character reaches the box. The negative check therefore
    ''' looks at the text as it was before this key.
    ''' </summary>
    Private Sub txtDeposit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled OrElse Val(txtDeposit.Text) < 0 Then
            sbpOfficeSetUpWizard.Text = "Please enter positve numeric value"
        End If
    End Sub

    Private Sub rbtnRentUpToListPrice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SetRentRenewOptionControl(True)
    End Sub

    Private Sub rbtnRentDefineAtEnd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnRentDefineAtEnd.CheckedChanged
        SetRentRenewOptionControl(False)
    End Sub

    ''' <summary>
    ''' Enables the rent-up percentage box and shows its percent label only for the "up to list
    ''' price" renewal option.
    ''' </summary>
    Private Sub SetRentRenewOptionControl(ByVal Enable As Boolean)
        txtRentUp.Enabled = Enable
        lblPercent.Visible = Enable
    End Sub

    Private Sub cboFirst_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateDealLine(1)
    End Sub

    Private Sub cboSecond_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSecond.SelectedIndexChanged
        UpdateDealLine(2)
    End Sub

    Private Sub cboThird_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboThird.SelectedIndexChanged
        UpdateDealLine(3)
    End Sub

    ''' <summary>
    ''' With a proposed tenancy selected, every deal check is skipped: the page is marked loaded and
    ''' the contact page is prepared at once. Otherwise the checks run in order: a comment is needed
    ''' when codes are not used, then the code, then the term total, then the deposit.
    ''' </summary>
    Private Function ValidateTermPage() As Boolean
        If Not SelectedProposedTenancy Is Nothing Then
            lblTotalTerm.ForeColor = Color.Black
            lblTotalMonth.ForeColor = Color.Black
            _IsDealPageLoaded = True
            LoadContactPage() 'Ready to add contacts and allocate numbers
            Return True
        ElseIf chkDoNotUseAuthCode.Checked = True AndAlso txtDealComment.Text.Trim.Length = 0 Then
            sbpOfficeSetUpWizard.Text = "Please enter comments for approver"
            txtDealComment.Focus()
            Return False
        ElseIf chkDoNotUseAuthCode.Checked = False AndAlso txtAuthCode.Text.Trim.Length = 0 Then
            sbpOfficeSetUpWizard.Text = "Please enter authorisation code"
            txtAuthCode.Focus()
            Return False
        Else
            Dim AuthPreApproval As OfficePreApproval = CurrentSite.Country.GetOfficePreApproval(txtAuthCode.Text)
            If chkDoNotUseAuthCode.Checked = False AndAlso AuthPreApproval Is Nothing Then
                sbpOfficeSetUpWizard.Text = "Invalid Authorisation code"
                txtAuthCode.SelectAll()
                txtAuthCode.Focus()
                Return False
            ElseIf SelectedTerm <> FirstTerm + SecondTerm + ThirdTerm Then
                sbpOfficeSetUpWizard.Text = "Contract term does not match with the total of terms in the list."
                lblTotalMonth.ForeColor = Color.Red
                lblTotalTerm.ForeColor = Color.Red
                cboFirst.Focus()
                Return False
            ElseIf txtDeposit.Text.Trim.Length = 0 Then
                sbpOfficeSetUpWizard.Text = "Security Deposit cannot be blank"
                txtDeposit.Focus()
                Return False
            ElseIf IsNumeric(txtDeposit.Text.Trim) = False OrElse TotalDepositPrice < 0 Then
                sbpOfficeSetUpWizard.Text = "Security deposit must be greater than or equal to zero"
                txtDeposit.SelectAll()
                txtDeposit.Focus()
                Return False
            Else
                lblTotalTerm.ForeColor = Color.Black
                lblTotalMonth.ForeColor = Color.Black
                Return True
            End If
        End If
    End Function
#End Region

#Region "Contact Page"
    ''' <summary>
    ''' Creates the shared proposed-contact list on first access. Every page adds to and binds
    ''' against this one instance.
    ''' </summary>
    Private ReadOnly Property ProposedContactList() As OTIISSystemLib.ProposedContactView
        Get
            If _ProposedData Is Nothing Then
                _ProposedData = New OTIISSystemLib.ProposedContactView
            End If
            Return _ProposedData
        End Get
    End Property

    Private Sub LoadContactPage()
        If _IsContactPageLoaded = False Then
            ' Clearing the field makes the getter build a fresh, empty list. This happens only on
            ' the first load, because the flag blocks later calls.
            _ProposedData = Nothing
            dgContact.DataSource = ProposedContactList
            OpenContactWizard()
            _IsContactPageLoaded = True
        End If
    End Sub

    Private Sub OpenContactWizard()
        Dim ContactWizard As New frmContactSetUpWizard
        ' The prospect and its free-trial extension are passed only when no contacts exist yet, so
        ' only the first contact can be prefilled from the prospect.
        If Not SelectedProspect Is Nothing AndAlso ProposedContactList.Count = 0 Then
            ' Without a proposed tenancy, no start date and a term of 0 are passed instead of the
            ' date picker and term values.
            ContactWizard.ShowWizardDialog(ProposedContactList, SelectedProspect, IIf((SelectedProposedTenancy Is Nothing), Nothing, dtpStartDate.Value), IIf((SelectedProposedTenancy Is Nothing), 0, CInt(cboTerm.SelectedItem)), GetAvailableFreetrialExtension)
        Else
            ContactWizard.ShowWizardDialog(ProposedContactList, Nothing, IIf((SelectedProposedTenancy Is Nothing), Nothing, dtpStartDate.Value), IIf((SelectedProposedTenancy Is Nothing), 0, CInt(cboTerm.SelectedItem)), String.Empty)
        End If
        If ContactWizard.DialogResult = DialogResult.OK Then
            ' Rebinding after OK makes the grid show the contacts the wizard added.
            dgContact.DataSource = ProposedContactList
        End If
    End Sub

    Private Sub btnAddContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddContact.Click
        OpenContactWizard()
    End Sub

    Private Sub btnEditContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditContact.Click, dgContact.DoubleClick
        If dgContact.CurrentRowIndex > -1 Then
            Dim ContactWizard As New frmContactSetUpWizard
            ContactWizard.ShowWizardDialog(ProposedContactList, dgContact.CurrentRowIndex)
            If ContactWizard.DialogResult = DialogResult.OK Then
                dgContact.DataSource = ProposedContactList
            End If
        End If
    End Sub

    Private Sub btnRemoveContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveContact.Click
        If dgContact.CurrentRowIndex > -1 Then
            ' When more than one contact exists, the contact is removed without asking. Removing
            ' the last contact needs confirmation, and any answer other than No removes it.
            If ProposedContactList.Count <> 1 OrElse OTIISMessageBox.Show("At least one contact is required. Are you sure you wish to remove this contact?", "Remove Contact", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.No Then
                ProposedContactList.RemoveProposedContact(dgContact.CurrentRowIndex)
            End If
        End If
    End Sub

    Private Sub txtNoOfPeople_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ValidateIntegerKeyPress(sender, e)
        If e.Handled = True Then
            sbpOfficeSetUpWizard.Text = "Please enter value greater than zero"
        End If
    End Sub

    ''' <summary>
    ''' An empty grid (row index -1) fails the page. Otherwise contacts not flagged ExtSkip are
    ''' counted as extensions and compared with the tenancy's extension count.
    ''' </summary>
    Private Function ValidateContactPage() As Boolean
        If dgContact.CurrentRowIndex <= -1 Then
            sbpOfficeSetUpWizard.Text = "You need at least one contact for this client"
            Return False
        Else
            Dim ExtCount As Integer = 0
            For Each C As OTIISSystemLib.ProposedContact In ProposedContactList.GetProposedContactList
                If Not C.ExtSkip Then
                    ExtCount += 1
                End If
            Next
            ' The user is warned only when the tenancy defines more extensions than the wizard
            ' has. Example: 3 in the tenancy and 2 counted contacts prompts; 3 or more counted
            ' contacts passes silently. Answering No reopens the contact wizard and fails the
            ' page.
            If Not SelectedProposedTenancy Is Nothing AndAlso SelectedProposedTenancy.NoOfExt > ExtCount Then
                If OTIISMessageBox.Show("No of extension in this wizard is different from the number of extension defined in the selected tenancy agreement." & _
                                    ControlChars.NewLine & "Continue anyway?", "No of Extension", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                    OpenContactWizard()
                    Return False
                End If
            End If
            Return True
        End If
    End Function
#End Region

#Region "Internet Page"

    ''' <summary>
    ''' Looks up the VLAN from the text box on every read, so it returns Nothing while the text is
    ''' blank or unknown.
    ''' </summary>
    Private ReadOnly Property SelectedVLAN() As VLAN
        Get
            Return CurrentSite.GetVLAN(txtVLAN.Text)
        End Get
    End Property

    ''' <summary>
    ''' Field resets happen only on the first visit. The loaded flag is set afterwards on every
    ''' call.
    ''' </summary>
    Private Sub LoadInternetPage()
        If _IsInternetPageLoaded = False Then
            gbVLAN.Enabled = Not chkSkipVLAN.Checked 'setting up group box
            gbVLANAllocation.Enabled = Not chkSkipVLAN.Checked
            txtNoOfVPN.Text = 0
            txtVLAN.Text = String.Empty
            ReloadInternetPage()
        End If
        _IsInternetPageLoaded = True
    End Sub

    ''' <summary>
    ''' The connection count comes from the tenancy's internet count, or 0 without one. The
    ''' allocation view stored here is the view that the row-based handlers below index into.
    ''' </summary>
    Private Sub ReloadInternetPage()
        If Not SelectedProposedTenancy Is Nothing Then
            txtNoOfVLAN.Text = SelectedProposedTenancy.NoOfInternet
        Else
            txtNoOfVLAN.Text = 0
        End If
        _MyVLANAllocationView = ProposedContactList.GetAllProposedVLANAllocation
        dgVLANAllocation.DataSource = (_MyVLANAllocationView)
    End Sub

    Private Sub SearchVLAN()
        Dim SelectAvailableVLAN As New frmSelectAvailableVLAN
        SelectAvailableVLAN.ShowVLAN()
        If SelectAvailableVLAN.DialogResult = DialogResult.OK Then
            txtVLAN.Text = SelectAvailableVLAN.VLAN.VLAN
            ' Runs on every confirmed pick. With a proposal the allocations already listed are dropped first,
            ' so the proposal's internet items stand once, against the VLAN just chosen.
            LoadItemFromTenancy()
        End If
        txtVLAN.Focus()
    End Sub

    ''' <summary>
    ''' With a proposal, only its IP access and IP VPN access invoice items become VLAN allocations,
    ''' all against the VLAN currently in the text box.
    ''' </summary>
    Private Sub LoadItemFromTenancy()
        If Not SelectedProposedTenancy Is Nothing Then
            For Each Earlier As OTIISSystemLib.ProposedVLANAllocation In ProposedContactList.GetAllProposedVLANAllocationList
                Earlier.Delete()
            Next
            For Each ITM As ProposedTenancyInvoiceItem In SelectedProposedTenancy.InitialInvoice.InvoiceItems
                Dim AvailableItem As AvailableItem = CurrentSite.GetAvailableItem(ITM.ItemID)
                If Not AvailableItem Is Nothing AndAlso (AvailableItem.ItemType = OTIISItemType.OTIISIPAccess OrElse _
                    AvailableItem.ItemType = OTIISItemType.OTIISIPVPNAccess) Then
                    ProposedContactList.AddProposedVLANAllocation(SelectedVLAN, AvailableItem, dtpStartDate.Value, ITM.UnitPrice, AvailableItem.CurrentPrice, ITM.Qty, ITM.Description, True)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' A blank VLAN passes validation. Unknown text keeps focus in the box until it is corrected or
    ''' cleared.
    ''' </summary>
    Private Sub txtVLAN_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtVLAN.Validating
        If txtVLAN.Text.Trim.Length <> 0 Then
            If SelectedVLAN Is Nothing Then
                OTIISMessageBox.Show("VLAN not found in the system", "Invalid VLAN Number", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                txtVLAN.SelectAll()
                txtVLAN.Focus()
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub txtVLAN_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVLAN.KeyDown
        ' Alt+Z or F5 opens the same VLAN search as the browse button.
        If (e.Alt And e.KeyCode = Keys.Z) OrElse e.KeyCode = Keys.F5 Then
            SearchVLAN()
        End If
    End Sub

    Private Sub btnVLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVLAN.Click
        SearchVLAN()
    End Sub

    ''' <summary>
    ''' The allocation dialog needs a VLAN that resolves. The start date and term from the deal page
    ''' are passed along with it.
    ''' </summary>
    Private Sub btnAddVLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddVLAN.Click
        If SelectedVLAN Is Nothing Then
            sbpOfficeSetUpWizard.Text = "Please select a VLAN"
            btnVLAN.Focus()
        Else
            Dim AddProposeVLAN As New frmProposedVLANAllocation
            AddProposeVLAN.ShowAdd(ProposedContactList, SelectedVLAN, dtpStartDate.Value, cboTerm.SelectedItem)
        End If
    End Sub

    Private Sub btnSelectVLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectVLAN.Click, dgVLANAllocation.DoubleClick
        If dgVLANAllocation.CurrentRowIndex > -1 Then
            Dim ProposeVLAnAllo As New frmProposedVLAN
            ' Wraps the selected grid row in an allocation object, so the dialog works on the
            ' list's own row.
            ProposeVLAnAllo.ShowProposedVLAN(New OTIISSystemLib.ProposedVLANAllocation(_MyVLANAllocationView(dgVLANAllocation.CurrentRowIndex).Row))
        End If
    End Sub

    Private Sub btnDeleteVLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteVLAN.Click
        If dgVLANAllocation.CurrentRowIndex > -1 Then
            If OTIISMessageBox.Show("Are you sure to remove this VLAN allocation?", "Remove VLAN Allocation", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Deleting through the wrapper removes the underlying row from the shared list,
                ' and the bound grid reflects this.
                Dim TheVLANToDelete As OTIISSystemLib.ProposedVLANAllocation = New OTIISSystemLib.ProposedVLANAllocation(_MyVLANAllocationView(dgVLANAllocation.CurrentRowIndex).Row)
                TheVLANToDelete.Delete()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ticking "skip" disables both VLAN group boxes. Validation then passes without any VLAN
    ''' checks.
    ''' </summary>
    Private Sub chkSkipVLAN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSkipVLAN.CheckedChanged
        gbVLAN.Enabled = Not chkSkipVLAN.Checked
        gbVLANAllocation.Enabled = Not chkSkipVLAN.Checked
    End Sub

    Private Sub txtNoOfVLAN_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNoOfVPN.KeyPress, txtNoOfVLAN.KeyPress
        ValidateIntegerKeyPress(sender, e)
        If e.Handled = True Then
            sbpOfficeSetUpWizard.Text = "Please enter numeric value"
        End If
    End Sub

    ''' <summary>
    ''' The checks run in order: a VLAN is found and not in use, both counts are numeric and not
    ''' negative, their sum is positive, and at least one allocation exists. Only the first failure
    ''' is reported.
    ''' </summary>
    Private Function ValidateInternetPage() As Boolean
        If chkSkipVLAN.Checked = True Then
            Return True
        ElseIf SelectedVLAN Is Nothing Then
            sbpOfficeSetUpWizard.Text = "Please select a VLAN"
            txtVLAN.Focus() : txtVLAN.SelectAll() : Return False
        Else
            Dim VLANExist As VLAN = SelectedVLAN
            If VLANExist Is Nothing Then
                sbpOfficeSetUpWizard.Text = "Please enter valid VLAN number"
                txtVLAN.Focus() : txtVLAN.SelectAll() : Return False
            ElseIf VLANExist.IsInUse = True Then
                sbpOfficeSetUpWizard.Text = "This VLAN is currently in use"
                txtVLAN.SelectAll() : txtVLAN.Focus() : Return False
            ElseIf IsNumeric(txtNoOfVLAN.Text) = False Then
                sbpOfficeSetUpWizard.Text = "Invalid Entry, please enter numeric value"
                txtNoOfVLAN.SelectAll() : txtNoOfVLAN.Focus() : Return False
            ElseIf CInt(txtNoOfVLAN.Text) < 0 Then
                sbpOfficeSetUpWizard.Text = "Invalid entry, cannot contain a negative value"
                txtNoOfVLAN.SelectAll() : txtNoOfVLAN.Focus() : Return False
            ElseIf IsNumeric(txtNoOfVPN.Text) = False Then
                sbpOfficeSetUpWizard.Text = "Invalid Entry, please enter numeric value"
                txtNoOfVPN.SelectAll() : txtNoOfVPN.Focus() : Return False
            ElseIf CInt(txtNoOfVPN.Text) < 0 Then
                sbpOfficeSetUpWizard.Text = "Invalid entry, cannot contain a negative value"
                txtNoOfVPN.SelectAll() : txtNoOfVPN.Focus() : Return False
            ElseIf CInt((CDbl(txtNoOfVLAN.Text)) + CInt(txtNoOfVPN.Text)) <= 0 Then
                sbpOfficeSetUpWizard.Text = _
                    "Either a numeric value for ""Total Connections per VLAN"" or ""VPN"" must be entered" & _
                    ", else tick ""Skip setting up VLAN allocation"" to continue"
                Return False
            ElseIf Not chkSkipVLAN.Checked AndAlso _MyVLANAllocationView.Count <= 0 Then
                sbpOfficeSetUpWizard.Text = "Please add VLAN allocation or tick Skip setting up VLAN allocation"
                btnAddVLAN.Focus() : Return False
            Else
                _IsInternetPageLoaded = True : Return True
            End If
        End If
    End Function
#End Region

#Region "Recurring Page"
    ''' <summary>
    ''' Returns Nothing until the recurring page has been loaded once.
    ''' </summary>
    Private ReadOnly Property MyRecurringAllocationView() As DataView
        Get
            Return _MyRecurringAllocationView
        End Get
    End Property

    ''' <summary>
    ''' Proposal items are added first, then the outgoing charge, before the view is taken, so the
    ''' grid opens with all of them.
    ''' </summary>
    Private Sub LoadRecurringChargePage()
        If _IsRecurringAllocationPageLoaded = False Then
            If Not SelectedProposedTenancy Is Nothing Then
                LoadRecurringItemsFromProposal()
            End If
            LoadOutgoings()
            _MyRecurringAllocationView = ProposedContactList.GetAllProposedRecurringAllocation
            dgRecurringAllocation.DataSource = _MyRecurringAllocationView
            _IsRecurringAllocationPageLoaded = True
        End If
    End Sub

    Private Sub LoadRecurringItemsFromProposal()
        If Not SelectedProposedTenancy Is Nothing Then
            For Each ITM As ProposedTenancyInvoiceItem In SelectedProposedTenancy.InitialInvoice.RecurringItems
                Dim AvailableItem As AvailableItem = CurrentSite.GetAvailableItem(ITM.ItemID)
                If Not AvailableItem Is Nothing Then
                    ' Outgoing-type items are excluded here because LoadOutgoings adds a single
                    ' outgoing line built from the suites. This keeps the outgoing charge from
                    ' appearing twice.
                    If AvailableItem.ChargeType = OTIISChargeType.OTIISRecurring AndAlso _
                    AvailableItem.ItemType <> OTIISItemType.OTIISOutgoing Then
                        ProposedContactList.AddProposedRecurringCharge(AvailableItem, SelectedProposedTenancy.StartDate, ITM.UnitPrice, AvailableItem.CurrentPrice, ITM.Qty, ITM.Description, True)
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Adds one outgoing charge equal to the sum of the selected suites' outgoings, with a quantity
    ''' of 1 and starting on the wizard's start date. Example: suites at 120 and 80 give a single
    ''' 200 charge. Nothing is added when no outgoing item is selected.
    ''' </summary>
    Private Sub LoadOutgoings()
        Dim OutGoingItem As AvailableItem = SelectedOutgoingItem
        If Not OutGoingItem Is Nothing Then
            Dim i As Integer
            Dim TotalOutgoingCharge As Decimal = 0
            For i = 0 To SelectedSuiteList.Count - 1
                Dim TheSuite As Suite = SelectedSuiteList.GetSuite(i)
                TotalOutgoingCharge = TotalOutgoingCharge + TheSuite.Outgoing
            Next
            ProposedContactList.AddProposedRecurringCharge(OutGoingItem, dtpStartDate.Value.Date, TotalOutgoingCharge, TotalOutgoingCharge, 1, String.Empty, True)
        End If
    End Sub

    Private Sub btnAddRecItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddRecItem.Click
        Dim RecItem As New frmProposedRecurringAllocation
        RecItem.ShowAdd(ProposedContactList, dtpStartDate.Value, SelectedTerm)
    End Sub

    Private Sub btnViewRecItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewRecItem.Click, dgRecurringAllocation.DoubleClick
        If dgRecurringAllocation.CurrentRowIndex > -1 Then
            Dim RecItem As New frmProposedRecurringAllocation
            ' Builds a recurring allocation around the selected view row, so edits change the
            ' shared list directly.
            RecItem.ShowEdit(New ProposedRecurringAllocation(MyRecurringAllocationView(dgRecurringAllocation.CurrentRowIndex).Row))
        End If
    End Sub

    Private Sub btnDeleteRecItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteRecItem.Click
        If dgRecurringAllocation.CurrentRowIndex > -1 Then
            Dim RecAlc As New ProposedRecurringAllocation(MyRecurringAllocationView(dgRecurringAllocation.CurrentRowIndex).Row)
            If OTIISMessageBox.Show("Are you sure you wish to remove selected recurring allocation?", "Delete Recurring Allocation", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                RecAlc.Delete()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The recurring page has no checks and always lets the wizard continue.
    ''' </summary>
    Private Function ValidateRecurringAllocationPage() As Boolean
        Return True
    End Function
#End Region

#Region "Transaction Page"
    Private ReadOnly Property MyTransactionView() As DataView
        Get
            Return _MyTransactionView
        End Get
    End Property

    ''' <summary>
    ''' Transactions from the proposal are copied in once. Later visits keep the items the user has
    ''' added or removed.
    ''' </summary>
    Private Sub LoadTransactionPage()
        If _IsTransactionPageLoaded = False Then
            LoadTransactionsFromProposal()
            _MyTransactionView = ProposedContactList.GetAllProposedTransactions
            dgTransaction.DataSource = _MyTransactionView
            _IsTransactionPageLoaded = True
        End If
    End Sub

    Private Sub LoadTransactionsFromProposal()
        If Not SelectedProposedTenancy Is Nothing Then
            ' Only invoice items whose charge type is transaction are copied. They are dated with
            ' the server's current date, not the tenancy start date.
            For Each ITM As ProposedTenancyInvoiceItem In SelectedProposedTenancy.InitialInvoice.InvoiceItems
                Dim TheItem As AvailableItem = CurrentSite.GetAvailableItem(ITM.ItemID)
                If Not TheItem Is Nothing Then
                    If TheItem.ChargeType = OTIISSystemLib.OTIISChargeType.OTIISTransaction Then
                        Me.ProposedContactList.AddProposedTransaction(TheItem, ITM.UnitPrice, ITM.Qty, ITM.Description, OTIISServerTime().Date)
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' The dialog adds directly to the shared list that the transaction view is built from.
    ''' </summary>
    Private Sub btnAddTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddTrans.Click
        Dim ProposedTransaction As New frmProposedTransaction
        ProposedTransaction.ShowAdd(ProposedContactList)
    End Sub

#End Region
End Class
