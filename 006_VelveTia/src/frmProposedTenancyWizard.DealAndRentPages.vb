' Runs the Deal and Rent pages of the proposed tenancy wizard. The Deal page splits the contract
' term into up to three discount periods (months in cboFirst, cboSecond and cboThird, percentages
' in txtDeal1 to txtDeal3) and shows each period's rent derived from TotalListPrice. The periods
' come either from manual entry with comments for an approver or from an office pre-approval
' looked up by authorisation code, and the page also holds the renewal plan and security deposit.
' LoadDealPage fills the page once, from defaults in Mode.Add or from MyTenancyAgreement
' otherwise, and only refreshes rents on later visits, guided by _IsDealPageLoaded, which
' ValidateDealPage sets. A successful ValidateDealPage then calls LoadRentPage, which turns each
' selected suite's periods into dated RentAllocation rows for the grid, and ValidateRentPage moves
' on to the preview.
Partial Public Class frmProposedTenancyWizard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On later visits only the three rents are recomputed from the current TotalListPrice, so
    ''' values the user typed on this page are kept.
    ''' </summary>
    Private Sub LoadDealPage()
        If Not _IsDealPageLoaded Then
            'This is the initial load

            If CurrentMode = Mode.Add Then
                ReLoadDealPage()
            Else
                ReLoadTenancyDealPage()
            End If

        Else
            'Update the total discount rate when user navigates back to Deal page
            UpdateDealLine(1)
            UpdateDealLine(2)
            UpdateDealLine(3)
        End If

        ' Runs on both paths so that Deal Defined is switched off whenever more than one suite is
        ' selected, even if the selection changed after the first load.
        UpdateRentRenewPlanControll()

    End Sub

    ''' <summary>
    ''' Sets add-mode defaults. LoadPeriodDLList must run before the month selections below, because
    ''' SetSelectedMonthForPeriodDL can only pick items that already exist in the combos.
    ''' </summary>
    Private Sub ReLoadDealPage()

        lblTotalTerm.ForeColor = Color.Black
        lblTotalMonth.ForeColor = Color.Black
        chkDoNotUseAuthCode.Checked = True

        LoadSecurityDepositTerm()
        LoadPeriodDLList()

        txtRent1.Text = 0
        txtRent2.Text = 0
        txtRent3.Text = 0

        ' The first period covers the whole contract term and the other two are empty. For
        ' example, a 12-month term selects 12, 0 and 0.
        SetSelectedMonthForPeriodDL(CInt(cboTerm.SelectedItem), 1)
        SetSelectedMonthForPeriodDL(0, 2)
        SetSelectedMonthForPeriodDL(0, 3)

        txtDeal1.Text = 0
        txtDeal2.Text = 0
        txtDeal3.Text = 0

        txtRentUp.Text = 10
        ' The default renewal price is the list price raised by the txtRentUp percentage. For
        ' example, a TotalListPrice of 1000 with 10 gives 1000 × 1.10 = 1100.
        txtDealDefined.Text = FormatDecimal(CDec(TotalListPrice * (1 + Val(Me.txtRentUp.Text) / 100.0)))
        txtDealDefined.Enabled = False
        'Highlight "Rent Up to Feasibility Price" as default selected option
        rbtnRentUpToFeasibilityPrice.Checked = True

        txtDealComment.Text = String.Empty
        SetFieldsForAuthCodeUse()

        ' Unticking the box raises chkDoNotUseAuthCode_CheckedChanged, which locks the manual
        ' fields. The explicit lookup after the code is written fills the periods whatever the
        ' code's length, since txtAuthCode_TextChanged only reacts to three characters.
        If Not SelectedProposal Is Nothing Then
            If SelectedProposal.AuthCode.Trim.Length = 0 Then
                chkDoNotUseAuthCode.Checked = True
            Else
                chkDoNotUseAuthCode.Checked = False
                Me.txtAuthCode.Text = SelectedProposal.AuthCode
                UpdateDiscountPeriodByAuthCode()
            End If
        Else
            ' The box is normally already ticked here, so no CheckedChanged event fires and the
            ' code text is cleared directly.
            chkDoNotUseAuthCode.Checked = True
            Me.txtAuthCode.Text = String.Empty
        End If

        ' Recomputes the rents after a pre-approval may have replaced the periods and discount.
        UpdateDealLine(1)
        UpdateDealLine(2)
        UpdateDealLine(3)

        txtDeposit.Text = FormatDecimal(TotalDefaultDepositPrice)

    End Sub

    ''' <summary>
    ''' Rebuilds the page from the saved agreement. Each rent is derived from the stored rate: for
    ''' example, a list price of 2000 and a rate of 15 give 2000 × 0.85 = 1700 before site
    ''' formatting.
    ''' </summary>
    Private Sub ReLoadTenancyDealPage()

        With MyTenancyAgreement

            lblTotalTerm.ForeColor = Color.Black
            lblTotalMonth.ForeColor = Color.Black
            If .Deal.AuthCode <> String.Empty Then
                chkDoNotUseAuthCode.Checked = False
                Me.txtAuthCode.Text = .Deal.AuthCode
            Else
                chkDoNotUseAuthCode.Checked = True
            End If


            LoadSecurityDepositTerm()
            ' Must come after LoadSecurityDepositTerm, because selecting the deposit term raises
            ' cboSecurityDeposit_SelectedIndexChanged. That handler resets txtDeposit to the
            ' default, which this line then replaces with the saved amount.
            txtDeposit.Text = .InitialInvoice.SecurityDeposit
            LoadPeriodDLList()

            txtRent1.Text = FormatDecimal(CurrentSite.FormatDecimalValue(CStr(.TotalListPrice * (1 - .Deal.DiscountRate1 / 100))))
            txtRent2.Text = FormatDecimal(CurrentSite.FormatDecimalValue(CStr(.TotalListPrice * (1 - .Deal.DiscountRate2 / 100))))
            txtRent3.Text = FormatDecimal(CurrentSite.FormatDecimalValue(CStr(.TotalListPrice * (1 - .Deal.DiscountRate3 / 100))))

            txtDeal1.Text = .Deal.DiscountRate1
            txtDeal2.Text = .Deal.DiscountRate2
            txtDeal3.Text = .Deal.DiscountRate3

            chkShowOnTenancyAgreement.Checked = .Deal.ShowRenewPlan

            ' Both plan inputs start cleared and disabled. Only the case matching the saved plan
            ' re-enables its own box; the two "up to price" plans leave both disabled.
            txtRentUp.Text = String.Empty
            txtRentUp.Enabled = False

            txtDealDefined.Text = String.Empty
            txtDealDefined.Enabled = False

            ' Checking a radio button also raises its CheckedChanged handler, which sets the same
            ' enabled state again.
            Select Case .Deal.RentRenewPlanCode
                Case Globals.ERentRenewPlanCode.eRentUP
                    rbtnRentUp.Checked = True
                    txtRentUp.Enabled = True
                    txtRentUp.Text = .Deal.Percentage

                Case Globals.ERentRenewPlanCode.eDealDefined
                    rbtnDealDefined.Checked = True
                    txtDealDefined.Enabled = True
                    txtDealDefined.Text = .Deal.DealDefined

                Case Globals.ERentRenewPlanCode.eRentUpToListPrice
                    rbtnRentUpToListPrice.Checked = True

                Case Globals.ERentRenewPlanCode.eRentUpToFeasibilityPrice
                    rbtnRentUpToFeasibilityPrice.Checked = True

            End Select

            ' Recomputes the rents so that a period saved with zero months shows rent 0, whatever
            ' its stored rate.
            UpdateDealLine(1)
            UpdateDealLine(2)
            UpdateDealLine(3)

            txtDealComment.Text = .Deal.DealComments

            ' When the saved code resolves to a pre-approval whose discount term fits the
            ' contract, this final call replaces the saved periods and first discount with the
            ' pre-approval's values.
            SetFieldsForAuthCodeUse()
        End With
    End Sub


    ''' <summary>
    ''' Items are added as Integers. The first period always has at least one month, while the
    ''' second and third may be empty.
    ''' </summary>
    Private Sub LoadPeriodDLList()

        'Load the first combobox with 1 to 24 months
        cboFirst.Items.Clear()
        For i As Integer = 1 To 24
            cboFirst.Items.Add(i)
        Next

        'Load the second combobox with 0 to 23 months
        cboSecond.Items.Clear()
        For i As Integer = 0 To 23
            cboSecond.Items.Add(i)
        Next

        'Load the third combobox with 0 to 22 months
        cboThird.Items.Clear()
        For i As Integer = 0 To 22
            cboThird.Items.Add(i)
        Next

        'Set default value for the monthly list
        'Make the 1st combo be the contract term
        'Make the 2nd and 3rd combo be zero
        If CurrentMode = Mode.Add Then

            ' In modify mode the saved period lengths are selected instead. A saved value that is
            ' not among the items cannot be matched.
            SetSelectedMonthForPeriodDL(CInt(cboTerm.SelectedItem), 1)
            SetSelectedMonthForPeriodDL(0, 2)
            SetSelectedMonthForPeriodDL(0, 3)

        Else 'Create the display according to existing saved data
            cboFirst.SelectedItem = MyTenancyAgreement.Deal.DiscountTerm1
            cboSecond.SelectedItem = MyTenancyAgreement.Deal.DiscountTerm2
            cboThird.SelectedItem = MyTenancyAgreement.Deal.DiscountTerm3
        End If

    End Sub

    ''' <summary>
    ''' A ticked box means manual entry: periods, rates and comment are editable and in the tab
    ''' order, and the code box is disabled. An unticked box reverses this, so the periods and
    ''' discount can only come from the pre-approval.
    ''' </summary>
    Private Sub SetFieldsForAuthCodeUse()

        txtAuthCode.Enabled = Not chkDoNotUseAuthCode.Checked

        cboFirst.Enabled = chkDoNotUseAuthCode.Checked
        cboSecond.Enabled = chkDoNotUseAuthCode.Checked
        cboThird.Enabled = chkDoNotUseAuthCode.Checked

        txtDeal1.Enabled = chkDoNotUseAuthCode.Checked
        txtDeal2.Enabled = chkDoNotUseAuthCode.Checked
        txtDeal3.Enabled = chkDoNotUseAuthCode.Checked

        txtDealComment.Enabled = chkDoNotUseAuthCode.Checked


        cboFirst.TabStop = chkDoNotUseAuthCode.Checked
        cboSecond.TabStop = chkDoNotUseAuthCode.Checked
        cboThird.TabStop = chkDoNotUseAuthCode.Checked

        txtDeal1.TabStop = chkDoNotUseAuthCode.Checked
        txtDeal2.TabStop = chkDoNotUseAuthCode.Checked
        txtDeal3.TabStop = chkDoNotUseAuthCode.Checked

        ' Runs in both modes. If the lookup returns Nothing, the periods and rates are left as
        ' they are.
        UpdateDiscountPeriodByAuthCode()

    End Sub


    ''' <summary>
    ''' BreakDown must be 1, 2 or 3, because any other value leaves cboTarget as Nothing. Items are
    ''' compared by their string form; the last match wins and no match gives SelectedIndex -1. For
    ''' example, month 6 is index 6 in cboSecond (0 to 23) but index 5 in cboFirst (1 to 24).
    ''' </summary>
    Private Sub SetSelectedMonthForPeriodDL(ByVal SelectedMonth As Integer, ByVal BreakDown As Integer)

        Dim Index1 As Integer
        Dim Index2 As Integer

        Dim cboTarget As ComboBox = Nothing

        Select Case BreakDown
            Case 1
                cboTarget = cboFirst
            Case 2
                cboTarget = cboSecond
            Case 3
                cboTarget = cboThird
        End Select

        Index2 = -1
        For Each Month As String In cboTarget.Items
            If Month = SelectedMonth.ToString() Then
                Index2 = Index1
            End If
            Index1 = Index1 + 1
        Next

        ' Changing the selection raises that combo's SelectedIndexChanged handler, which
        ' recomputes the line's rent.
        cboTarget.SelectedIndex = Index2

    End Sub


    ''' <summary>
    ''' A pre-approval is applied only when its discount term fits the contract. For example, a
    ''' 12-month term with DiscountTerm 3 and DiscountRate 0.1 selects 3, 9 and 0 and writes 10, 0
    ''' and 0. A remainder above 23 months has no item in cboSecond and clears its selection.
    ''' </summary>
    Private Sub UpdateDiscountPeriodByAuthCode()
        Dim Preapproval As OfficePreApproval = CurrentSite.Country.GetOfficePreApproval(txtAuthCode.Text)

        If Not Preapproval Is Nothing AndAlso Preapproval.DiscountTerm <= SelectedTerm Then
            SetSelectedMonthForPeriodDL(Preapproval.DiscountTerm, 1)
            SetSelectedMonthForPeriodDL(SelectedTerm - Preapproval.DiscountTerm, 2)
            SetSelectedMonthForPeriodDL(0, 3)

            ' The rate is held as a fraction and shown as a whole percentage. CInt rounds half to
            ' even, so 0.125 shows as 12.
            txtDeal1.Text = CInt(Preapproval.DiscountRate * 100)
            txtDeal2.Text = 0
            txtDeal3.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' For 0 &lt; percent &lt; 100, rent = TotalListPrice × (1 − percent / 100); for example, 1500
    ''' at 20 gives 1200. A percent of 100 or more gives 0, and 0 gives the unformatted list price.
    ''' Blank, non-numeric or negative input leaves the rent unchanged.
    ''' </summary>
    Private Sub UpdateDealLine(ByVal LineNo As Integer)

        Select Case LineNo
            Case 1
                If Me.txtDeal1.Text.Trim.Length > 0 AndAlso IsNumeric(txtDeal1.Text) Then
                    If Val(txtDeal1.Text) > 0 And Val(txtDeal1.Text) < 100 Then
                        txtRent1.Text = FormatDecimal(CurrentSite.FormatDecimalValue(CStr(TotalListPrice * (1 - Val(txtDeal1.Text) / 100))))
                        Return
                    ElseIf Val(txtDeal1.Text) >= 100 Then
                        txtRent1.Text = 0
                        Return
                    ElseIf Val(txtDeal1.Text) = 0 Then
                        txtRent1.Text = TotalListPrice
                        Return
                    End If
                End If

            Case 2
                ' CInt(Nothing) is 0, so an unselected or zero-month second period always shows
                ' rent 0, whatever its discount.
                If CInt(cboSecond.SelectedItem) = 0 Then
                    txtRent2.Text = 0
                    Return
                ElseIf Me.txtDeal2.Text.Trim.Length > 0 AndAlso IsNumeric(txtDeal2.Text) Then
                    If Val(txtDeal2.Text) > 0 And Val(txtDeal2.Text) < 100 Then
                        txtRent2.Text = FormatDecimal(CurrentSite.FormatDecimalValue(CStr(TotalListPrice * (1 - Val(txtDeal2.Text) / 100))))
                        Return
                    ElseIf Val(txtDeal2.Text) >= 100 Then
                        txtRent2.Text = 0
                        Return
                    ElseIf Val(txtDeal2.Text) = 0 Then
                        txtRent2.Text = TotalListPrice
                        Return
                    End If
                End If

            Case 3
                If CInt(cboThird.SelectedItem) = 0 Then
                    txtRent3.Text = 0
                    Return
                ElseIf Me.txtDeal3.Text.Trim.Length > 0 AndAlso IsNumeric(txtDeal3.Text) Then
                    If Val(txtDeal3.Text) > 0 And Val(txtDeal3.Text) < 100 Then
                        txtRent3.Text = FormatDecimal(CurrentSite.FormatDecimalValue(CStr(TotalListPrice * (1 - Val(txtDeal3.Text) / 100))))
                        Return
                    ElseIf Val(txtDeal3.Text) >= 100 Then
                        txtRent3.Text = 0
                        Return
                    ElseIf Val(txtDeal3.Text) = 0 Then
                        txtRent3.Text = TotalListPrice
                        Return
                    End If
                End If

        End Select


    End Sub

    ''' <summary>
    ''' Moving the choice to Rent Up also raises rbtnRentUp_CheckedChanged, which enables txtRentUp.
    ''' </summary>
    Private Sub UpdateRentRenewPlanControll()
        'we only allow user to use "deal defined" when there is only one suite in proposal

        If SelectedSuiteList.Count > 1 Then
            If rbtnDealDefined.Checked Then rbtnRentUp.Checked = True
            rbtnDealDefined.Enabled = False
        Else
            rbtnDealDefined.Enabled = True
        End If

        txtDealDefined.Enabled = rbtnDealDefined.Checked 'If user is on Deal Defined option then user can change the price


    End Sub

    ''' <summary>
    ''' The deposit term can be 1 or 2. Index 1 selects 2, and each selection raises
    ''' cboSecurityDeposit_SelectedIndexChanged, which resets the deposit to
    ''' TotalDefaultDepositPrice.
    ''' </summary>
    Private Sub LoadSecurityDepositTerm()

        cboSecurityDeposit.Items.Clear()

        For i As Integer = 1 To 2
            cboSecurityDeposit.Items.Add(i)
        Next

        If CurrentMode = Mode.Add Then
            cboSecurityDeposit.SelectedIndex = 1 'html version add 1 to deposit term
        Else
            cboSecurityDeposit.SelectedItem = MyTenancyAgreement.InitialInvoice.SecurityDepositTerm
        End If

    End Sub

    ''' <summary>
    ''' Each box's Tag is converted to its line number, so it must hold 1, 2 or 3. Any other value
    ''' matches no case in UpdateDealLine and changes nothing.
    ''' </summary>
    Private Sub txtDeal1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDeal1.TextChanged, txtDeal2.TextChanged, txtDeal3.TextChanged
        If TypeOf sender Is TextBox Then
            UpdateDealLine(CInt(CType(sender, TextBox).Tag))
        End If
    End Sub

    Private Sub txtAuthCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAuthCode.TextChanged

        ' Only a three-character code triggers a lookup while codes are in use, so partial typing
        ' does not overwrite the periods.
        If Me.txtAuthCode.Text.Trim().Length = 3 AndAlso Not chkDoNotUseAuthCode.Checked Then
            UpdateDiscountPeriodByAuthCode()
        End If
    End Sub

    ''' <summary>
    ''' Setting e.Cancel to True keeps focus in the code box. An empty code or manual mode always
    ''' passes, an unknown code fails, and a code whose discount term exceeds SelectedTerm fails
    ''' with the term labels turned red.
    ''' </summary>
    Private Sub txtAuthCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtAuthCode.Validating
        Dim Preapproval As OfficePreApproval
        If Me.txtAuthCode.Text.Length = 0 OrElse chkDoNotUseAuthCode.Checked Then
            lblTotalTerm.ForeColor = Color.Black
            lblTotalMonth.ForeColor = Color.Black
            sbpProposedTenancyWizard.Text = String.Empty

            e.Cancel = False

            Exit Sub
        End If

        Preapproval = CurrentSite.Country.GetOfficePreApproval(Me.txtAuthCode.Text)
        If Preapproval Is Nothing Then
            sbpProposedTenancyWizard.Text = "Invalid Authorisation code"
            txtAuthCode.SelectAll()
            e.Cancel = True
            Exit Sub
        ElseIf (Not Preapproval Is Nothing) AndAlso Preapproval.DiscountTerm > SelectedTerm Then
            sbpProposedTenancyWizard.Text = "This authorization code cannot be used as the discounted term is longer than the contract term"
            lblTotalTerm.ForeColor = Color.Red
            lblTotalMonth.ForeColor = Color.Red
            txtAuthCode.SelectAll()
            e.Cancel = True
            Exit Sub
        Else
            lblTotalTerm.ForeColor = Color.Black
            lblTotalMonth.ForeColor = Color.Black
            sbpProposedTenancyWizard.Text = String.Empty

            e.Cancel = False

            Exit Sub
        End If

    End Sub

    Private Sub chkDoNotUseAuthCode_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDoNotUseAuthCode.CheckedChanged

        ' The fields are switched before the code is cleared. The TextChanged that clearing raises
        ' does nothing, since an empty code is not three characters long.
        SetFieldsForAuthCodeUse()

        If chkDoNotUseAuthCode.Checked Then
            txtAuthCode.Text = String.Empty
        End If

    End Sub

    Private Sub txtDeposit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDeposit.KeyPress
        ' KeyPress runs before the key reaches the box, so Val here reads the text as it was
        ' before this keystroke.
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled OrElse Val(txtDeposit.Text) < 0 Then
            sbpProposedTenancyWizard.Text = "Please enter positve numeric value"
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when the button is unchecked, so choosing any other plan disables
    ''' txtRentUp. The same applies to txtDealDefined below.
    ''' </summary>
    Private Sub rbtnRentUp_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnRentUp.CheckedChanged
        'enable/disable percentage text box depends on user choice
        txtRentUp.Enabled = rbtnRentUp.Checked
    End Sub

    Private Sub rbtnDealDefined_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnDealDefined.CheckedChanged
        'enable/disable deal defined text box depends on user choice
        txtDealDefined.Enabled = rbtnDealDefined.Checked
    End Sub

    Private Sub rbtnRentUpToListPrice_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnRentUpToListPrice.CheckedChanged
        'When RUTLP then disable both percentage and deal defined text box
        txtRentUp.Enabled = False
        txtDealDefined.Enabled = False
    End Sub

    Private Sub rbtnRentUpToFeasibilityPrice_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnRentUpToFeasibilityPrice.CheckedChanged
        'When RUTFP then disable both percentage and deal defined text box
        txtRentUp.Enabled = False
        txtDealDefined.Enabled = False

    End Sub

    Private Sub txtRent1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDeal1.KeyPress, txtDeal2.KeyPress, txtDeal3.KeyPress
    End Sub

    ''' <summary>
    ''' Any list price change overwrites a hand-entered deposit with the default.
    ''' </summary>
    Private Sub txtListPrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtListPrice.TextChanged

        txtListPriceView.Text = txtListPrice.Text
        txtDeposit.Text = TotalDefaultDepositPrice

    End Sub

    ''' <summary>
    ''' Per-person quantities are updated only for a positive number, but the extension and internet
    ''' counts copy the text even when it is not numeric.
    ''' </summary>
    Private Sub txtNoOfPeople_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNoOfPeople.TextChanged

        'Whenever number of people is changed then all per person invoice line items need to be updated

        If IsNumeric(txtNoOfPeople.Text) AndAlso Val(txtNoOfPeople.Text) > 0 Then

            MyInvoiceLineView.SetQuantityOfPerPersonItems(CInt(Val(txtNoOfPeople.Text)))
        End If

        'Whenever number of people is changed then number of exts and number of internet should be automatically the same with no of people, but user can change them by over type
        txtNoOfExt.Text = txtNoOfPeople.Text
        txtNoOfInternet.Text = txtNoOfPeople.Text


    End Sub

    ''' <summary>
    ''' The same check as txtDeposit_KeyPress, reading the text as it was before the key.
    ''' </summary>
    Private Sub txtDealDefined_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDealDefined.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled OrElse Val(txtDealDefined.Text) < 0 Then
            sbpProposedTenancyWizard.Text = "Please enter positve numeric value"
        End If
    End Sub

    ''' <summary>
    ''' Changing the deposit term discards any hand-entered deposit.
    ''' </summary>
    Private Sub cboSecurityDeposit_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSecurityDeposit.SelectedIndexChanged
        txtDeposit.Text = TotalDefaultDepositPrice
    End Sub

    Private Sub cboFirst_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFirst.SelectedIndexChanged
        UpdateDealLine(1)
    End Sub

    Private Sub cboSecond_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSecond.SelectedIndexChanged
        UpdateDealLine(2)
    End Sub

    Private Sub cboThird_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboThird.SelectedIndexChanged
        UpdateDealLine(3)
    End Sub

    ''' <summary>
    ''' Checks run in order, and the first failure shows a status message, focuses the field and
    ''' returns False. Manual entry needs approver comments, and code mode needs a code the lookup
    ''' accepts. On success the page is marked loaded and the Rent page is built.
    ''' </summary>
    Private Function ValidateDealPage() As Boolean
        ' - check authcode input
        ' - check discount term

        If chkDoNotUseAuthCode.Checked AndAlso txtDealComment.Text.Trim.Length = 0 Then
            sbpProposedTenancyWizard.Text = "Please enter comments for approver"
            txtDealComment.Focus()
            Return False
        End If

        If Not chkDoNotUseAuthCode.Checked AndAlso txtAuthCode.Text.Trim.Length = 0 Then
            sbpProposedTenancyWizard.Text = "Please enter authorisation code"
            txtAuthCode.Focus()
            Return False
        End If

        Dim Preapproval As OfficePreApproval = CurrentSite.Country.GetOfficePreApproval(Me.txtAuthCode.Text)

        If Not chkDoNotUseAuthCode.Checked AndAlso Preapproval Is Nothing Then
            sbpProposedTenancyWizard.Text = "Invalid Authorisation code"
            txtAuthCode.SelectAll()
            txtAuthCode.Focus()
            Return False
        End If

        ' The three period lengths must add up exactly to the contract term. For example, a
        ' 12-month term passes with 6, 6 and 0 but fails with 6, 3 and 0.
        If SelectedTerm <> FirstTerm + SecondTerm + ThirdTerm Then
            sbpProposedTenancyWizard.Text = "Contract term does not match with the total of terms in the list."
            lblTotalMonth.ForeColor = Color.Red
            lblTotalTerm.ForeColor = Color.Red
            cboFirst.Focus()
            Return False
        End If


        'Validate Deposit Value
        If Me.txtDeposit.Text.Trim.Length = 0 Then
            sbpProposedTenancyWizard.Text = "Security Deposit cannot be blank"
            txtDeposit.Focus()
            Return False
        End If

        If Not IsNumeric(Me.txtDeposit.Text.Trim) Then
            sbpProposedTenancyWizard.Text = "Invalid cannot be blank"
            txtDeposit.SelectAll()
            txtDeposit.Focus()
            Return False
        End If

        If Me.TotalDepositPrice < 0 Then
            sbpProposedTenancyWizard.Text = "Deposit cannot be negative"
            txtDeposit.SelectAll()
            txtDeposit.Focus()
            Return False
        End If

        If Me.TotalDepositPrice < 0 Then
            sbpProposedTenancyWizard.Text = "Deposit cannot be negative"
            txtDeposit.SelectAll()
            txtDeposit.Focus()
            Return False
        End If

        ' A Deal Defined price must be numeric and not negative. Other plans skip this check.
        If Me.rbtnDealDefined.Checked Then 'Validate price in case user is using Deal Defined option
            If Not IsNumeric(Me.txtDealDefined.Text.Trim) Then

                sbpProposedTenancyWizard.Text = "Price cannot be negative"
                txtDealDefined.SelectAll()
                txtDealDefined.Focus()
                Return False
            End If

            If Val(Me.txtDealDefined.Text) < 0 Then
                sbpProposedTenancyWizard.Text = "Price cannot be negative"
                txtDealDefined.SelectAll()
                txtDealDefined.Focus()
                Return False
            End If
        End If

        'validate from text box 
        If chkDoNotUseAuthCode.Checked Then
            If Not ValidateDealBox(txtDeal1) Then Return False
            If Not ValidateDealBox(txtDeal2) Then Return False
            If Not ValidateDealBox(txtDeal3) Then Return False

        End If


        lblTotalTerm.ForeColor = Color.Black
        lblTotalMonth.ForeColor = Color.Black
        ' The flag is set before the Rent page is built, so that LoadDealPage only refreshes when
        ' the user returns.
        _IsDealPageLoaded = True

        Call LoadRentPage()

        Return True

    End Function

    ''' <summary>
    ''' The text is parsed with Decimal.Parse, and 0 to 100 inclusive is accepted. For example,
    ''' "12.5" passes, while "-1", "101" or "abc" fail. On failure the status message is shown and
    ''' the box is selected and focused.
    ''' </summary>
    Private Function ValidateDealBox(ByVal txtDeal As TextBox) As Boolean

        Dim DealValue As Decimal, ValidateResult As Boolean = True
        Try
            'Chuyen sang decimal ko thanh cong thi xuat hien loi 
            DealValue = Decimal.Parse(txtDeal.Text)

            'Kiem tra chi nam trong 0 den 100
            If DealValue < 0 Or DealValue > 100 Then
                ValidateResult = False
            End If

        Catch ex As Exception
            ValidateResult = False
        End Try

        If Not ValidateResult Then
            sbpProposedTenancyWizard.Text = "Discount must be between 0% and 100%"
            'not display message direct - component Xceed data grid have own logic to render data grid control when value is changed. Need to implement default which will close that rendering process.
            txtDeal.SelectAll()
            txtDeal.Focus()
        End If

        Return ValidateResult
    End Function

#Region "Rent Page and function"


    ''' <summary>
    ''' Created on first use, then the same list is cleared and refilled each time the Rent page is
    ''' built.
    ''' </summary>
    Private ReadOnly Property MyRentAllocationList() As ArrayList
        Get
            If _RentAllocationList Is Nothing Then
                _RentAllocationList = New ArrayList
            End If
            Return _RentAllocationList
        End Get
    End Property

    ''' <summary>
    ''' Rows are rebuilt on every call, so changes to dates or periods on earlier pages show up
    ''' here. Comments are set only on the first load, so text the user typed survives navigation.
    ''' </summary>
    Private Sub LoadRentPage()

        MyRentAllocationList.Clear()

        For i As Integer = 0 To _MySuiteList.Count - 1
            Dim Suite As ProposedTenancySelectedSuite = _MySuiteList.GetSelectedSuite(i)
            GenerateSuiteAllocation(Suite)
        Next

        ' MyRentAllocationList above has already created the backing field, so it is never Nothing
        ' here.
        dgSuiteAllocation.DataSource = _RentAllocationList
        If Not _IsRentPageLoaded Then
            If CurrentMode = Mode.Add Then
                ' define a textbox for holding comments
                txtComments.Text = String.Empty
            Else
                ' display comment (if any) for modify mode
                txtComments.Text = MyTenancyAgreement.Comment
            End If
            _IsRentPageLoaded = True
        End If
    End Sub


    ''' <summary>
    ''' Rows for one suite: a zero-rent row when move-in precedes the start date, then the first
    ''' period, then further periods. The first period whose following period is empty is followed
    ''' by an open-ended renewal row, which has no end date and uses GetRenewedRent. For example,
    ''' periods of 6, 6 and 0 give a first row, a second row and a renewal row starting 12 months
    ''' after the start date.
    ''' </summary>
    Private Sub GenerateSuiteAllocation(ByVal Suite As ProposedTenancySelectedSuite)

        With Me

            If .dtpMoveInDate.Value < .dtpStartDate.Value Then
                .MyRentAllocationList.Add(New RentAllocation( _
         Suite.SuiteNo, .dtpMoveInDate.Value, .dtpStartDate.Value.AddDays(-1), Suite.ListPrice, 0))
            End If
            .MyRentAllocationList.Add(New RentAllocation(Suite.SuiteNo, .dtpStartDate.Value.Date, .dtpStartDate.Value.Date.AddMonths(Me.FirstTerm).AddDays(-1), Suite.ListPrice, GetRent1(Suite)))

            ' Each period ends the day before the next one begins, so periods join without gaps or
            ' overlaps.
            Dim BreakdownDate1 As Date = .dtpStartDate.Value.AddMonths(Me.FirstTerm).Date

            If Me.SecondTerm > 0 Then
                .MyRentAllocationList.Add(New RentAllocation(Suite.SuiteNo, BreakdownDate1, BreakdownDate1.AddMonths(Me.SecondTerm).AddDays(-1), Suite.ListPrice, GetRent2(Suite)))
            Else
                ' With no second period, the third is never examined and renewal starts right
                ' after the first period.
                .MyRentAllocationList.Add(New RentAllocation(Suite.SuiteNo, BreakdownDate1, Suite.ListPrice, GetRenewedRent(Suite)))
                Exit Sub
            End If

            ' The second period's length is read from cboSecond's selection here.
            Dim BreakdownDate2 As Date = BreakdownDate1.AddMonths(CInt(.cboSecond.SelectedItem)).Date
            If Me.ThirdTerm > 0 Then
                .MyRentAllocationList.Add(New RentAllocation(Suite.SuiteNo, BreakdownDate2, BreakdownDate2.AddMonths(Me.ThirdTerm).AddDays(-1), Suite.ListPrice, GetRent3(Suite)))
            Else
                .MyRentAllocationList.Add(New RentAllocation(Suite.SuiteNo, BreakdownDate2, Suite.ListPrice, GetRenewedRent(Suite)))
                Exit Sub
            End If

            ' Starts ThirdTerm months after the third period begins, which is the day after the
            ' third period ends.
            .MyRentAllocationList.Add(New RentAllocation(Suite.SuiteNo, BreakdownDate2.AddMonths(Me.ThirdTerm).Date, Suite.ListPrice, GetRenewedRent(Suite)))
        End With
    End Sub

    Private Sub dgSuiteAllocation_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSuiteAllocation.CurrentCellChanged
        ' -1 means there is no current row, for example when the list is empty. Otherwise the
        ' whole row is selected.
        If Me.dgSuiteAllocation.CurrentRowIndex > -1 Then
            Me.dgSuiteAllocation.Select(Me.dgSuiteAllocation.CurrentRowIndex)
        End If
    End Sub

    ''' <summary>
    ''' No checks are made, so the page always passes. It is marked loaded and the preview page is
    ''' built.
    ''' </summary>
    Private Function ValidateRentPage() As Boolean

        _IsRentPageLoaded = True

        LoadPreviewPage()

        Return True

    End Function


#End Region

    'Do this to trap list changes
    Private WithEvents _MyInvoiceLineView As ProposedTenancyInvoiceLineView

End Class
