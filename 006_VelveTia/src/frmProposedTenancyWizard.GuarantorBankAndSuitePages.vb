' Drives the guarantor, bank detail and suite pages of a proposed-tenancy wizard, plus helpers for
' the deal page. Each Validate function checks its page's fields in a fixed order and stops at the
' first failure, showing a status-bar message and focusing the field. When a page passes, it calls
' the Load routine of the next page. Load routines fill controls with defaults in Add mode or from
' MyTenancyAgreement otherwise, and the _Is...Loaded flags stop a page being refilled, so edits
' survive moving back and forth. The suite grid is bound to one shared SuiteSelectionView, and
' adding, removing or confirming a suite reruns UpdateTotalPrice to rewrite the price totals and
' furniture counts.
Imports System.Text.RegularExpressions
Imports OTIISSystemLib

Partial Public Class frmProposedTenancyWizard
    Inherits System.Windows.Forms.Form

    Private Function ValidateTenantPage() As Boolean
        Dim msg As String = "Please enter company name"
        If Me.txtCompanyName.Text.Trim().Length = 0 Then
            Me.txtCompanyName.SelectAll()
            Me.txtCompanyName.Focus()
            sbpProposedTenancyWizard.Text = msg
            ValidateTenantPage = False
        ElseIf Me.txtAddressLine1.Text.Trim().Length = 0 Then
            Me.txtAddressLine1.SelectAll()
            Me.txtAddressLine1.Focus()
            sbpProposedTenancyWizard.Text = "Please enter address line 1"
            ValidateTenantPage = False
        ElseIf Me.txtPhoneNo.Text.Trim().Length = 0 Then
            Me.txtPhoneNo.SelectAll()
            Me.txtPhoneNo.Focus()
            sbpProposedTenancyWizard.Text = "Please enter phone number"
            ValidateTenantPage = False
        Else
            Dim ex As New Regex("^[_a-zA-Z0-9-]+(\.[_a-zA-Z0-9-]+)*@[a-zA-Z0-9-]+(\.[a-zA-Z0-9-]+)*(\.[a-zA-Z]{2,})$")
            Dim match As Match = ex.Match(Me.txtEmail.Text)
            ' The main email is required, so blank text fails here even though the blank check
            ' also reaches the regex.
            If Me.txtEmail.Text.Trim().Length = 0 OrElse Not match.Success Then
                sbpProposedTenancyWizard.Text = "Please enter valid email address"
                Me.txtEmail.SelectAll()
                Me.txtEmail.Focus()
                ValidateTenantPage = False
            Else
                'home office email
                Dim matchHo As Match = ex.Match(Me.txtHOEmail.Text)
                ' The head-office email is optional. Blank is accepted, and only non-blank text
                ' must match the same pattern.
                If Me.txtHOEmail.Text.Trim.Length > 0 AndAlso Not matchHo.Success Then
                    sbpProposedTenancyWizard.Text = "Please enter valid email address"
                    Me.txtHOEmail.SelectAll()
                    Me.txtHOEmail.Focus()
                    ValidateTenantPage = False
                Else
                    ' The flag is set before the next page loads, so it records that this page has
                    ' passed at least once.
                    _IsTenantPageLoaded = True
                    LoadGuarantorPage()
                    ValidateTenantPage = True
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Fills the guarantor page only on the first arrival. Later calls skip the refill so typed
    ''' values are kept, but they still move focus to the guarantor name.
    ''' </summary>
    Private Sub LoadGuarantorPage()
        If _IsGuarantorPageLoaded = False Then
            ' In Add mode the guarantor defaults to the tenant's own details, so a tenant acting
            ' as its own guarantor needs no retyping. The ID fields and both reference rows start
            ' blank.
            If Me.CurrentMode = Mode.Add Then
                Me.txtGrAddressLine1.Text = Me.txtAddressLine1.Text
                Me.txtGrAddressLine2.Text = Me.txtAddressLine2.Text
                Me.txtGrAddressLine3.Text = Me.txtAddressLine3.Text
                Me.txtGrPostCode.Text = Me.txtPostCode.Text
                Me.txtGrEmail.Text = Me.txtEmail.Text
                Me.txtGrName.Text = Me.txtCompanyName.Text
                Me.txtGrPhoneNo.Text = Me.txtPhoneNo.Text
                Me.txtGrPlaceIssue.Text = String.Empty
                ' MaxDate is set before Value because DateTimePicker throws
                ' ArgumentOutOfRangeException for a value outside its range. Today fits under a
                ' limit of tomorrow.
                Me.dtpDateIssued.MaxDate = Today.AddDays(1)
                Me.dtpDateIssued.Value = Today
                Me.txtGrIDNumber.Text = String.Empty
                LoadTypeOfID()
                Me.txtCrCompanyName1.Text = String.Empty
                Me.txtCrCompanyName2.Text = String.Empty
                Me.txtCrContactName1.Text = String.Empty
                Me.txtCrContactName2.Text = String.Empty
                Me.txtCrContactNo1.Text = String.Empty
                Me.txtCrContactNo2.Text = String.Empty
            Else
                With Me.MyTenancyAgreement
                    Me.txtGrAddressLine1.Text = .Guarantor.AddressLine1
                    Me.txtGrAddressLine2.Text = .Guarantor.AddressLine2
                    Me.txtGrAddressLine3.Text = .Guarantor.AddressLine3
                    Me.txtGrPostCode.Text = .Guarantor.PostCode
                    Me.txtGrEmail.Text = .Guarantor.Email
                    Me.txtGrName.Text = .Guarantor.CompanyName
                    Me.txtGrPhoneNo.Text = .Guarantor.PhoneNo
                    Me.txtGrPlaceIssue.Text = .Guarantor.IssuingState
                    Me.dtpDateIssued.MaxDate = Today.AddDays(1)
                    ' The stored issue date must not be later than tomorrow, or this assignment
                    ' throws for the reason noted above.
                    Me.dtpDateIssued.Value = .Guarantor.DateIssued
                    Me.txtGrIDNumber.Text = .Guarantor.IDNumber
                    LoadTypeOfID()
                    ' The reference boxes are cleared first, so a slot with no matching stored
                    ' reference stays blank.
                    Me.txtCrCompanyName1.Text = String.Empty
                    Me.txtCrCompanyName2.Text = String.Empty
                    Me.txtCrContactName1.Text = String.Empty
                    Me.txtCrContactName2.Text = String.Empty
                    Me.txtCrContactNo1.Text = String.Empty
                    Me.txtCrContactNo2.Text = String.Empty
                    ' The count check ensures GetCommericalReference is asked for index 2 only
                    ' when at least two references exist, and for index 1 only when at least one
                    ' exists.
                    If .CommercialReferenceCount >= 2 Then
                        Dim MyCrReference As ProposedTenancyCommericalReference = .GetCommericalReference(2)
                        Me.txtCrCompanyName2.Text = MyCrReference.CompanyName
                        Me.txtCrContactName2.Text = MyCrReference.ContactName
                        Me.txtCrContactNo2.Text = MyCrReference.ContactNumber
                    End If
                    If .CommercialReferenceCount >= 1 Then
                        Dim MyCrReference As ProposedTenancyCommericalReference = .GetCommericalReference(1)
                        Me.txtCrCompanyName1.Text = MyCrReference.CompanyName
                        Me.txtCrContactName1.Text = MyCrReference.ContactName
                        Me.txtCrContactNo1.Text = MyCrReference.ContactNumber
                    End If
                End With
            End If
        End If
        Me.txtGrName.SelectAll()
        Me.txtGrName.Focus()
        ' The flag is set after the fill, so the next call only refocuses the name box.
        _IsGuarantorPageLoaded = True
    End Sub

    ''' <summary>
    ''' Rebuilds the three ID choices on each call. Index 0 is the "- Select -" placeholder, which
    ''' ValidateGuarantorPage rejects.
    ''' </summary>
    Private Sub LoadTypeOfID()
        cboTypeofID.Items.Clear()
        cboTypeofID.Items.Add("- Select -")
        cboTypeofID.Items.Add("Passport")
        cboTypeofID.Items.Add("Drivers License")
        If Me.CurrentMode = Mode.Add Then
            Me.cboTypeofID.SelectedIndex = 0
        Else
            ' The stored TypeOfID is used directly as a list index: 0 is the placeholder, 1 is
            ' Passport and 2 is Drivers License.
            Me.cboTypeofID.SelectedIndex = Me.MyTenancyAgreement.Guarantor.TypeOfID
        End If
    End Sub
    Private Function ValidateGuarantorPage() As Boolean
        ' A blank guarantor name means no guarantor, so ID and email checks are skipped and the
        ' wizard moves straight on to the bank page.
        If Me.txtGrName.Text.Trim().Length <= 0 Then
            LoadBankDetailPage()
            ValidateGuarantorPage = True
        Else
            ' SelectedIndex is 0 for the placeholder and -1 for no selection, and both are
            ' refused.
            If Me.cboTypeofID.SelectedIndex <= 0 Then
                sbpProposedTenancyWizard.Text = "Please select the type of Identification"
                Me.cboTypeofID.SelectAll()
                ValidateGuarantorPage = False
            Else
                ' guarantor email
                Dim ex As New Regex("^[_a-zA-Z0-9-]+(\.[_a-zA-Z0-9-]+)*@[a-zA-Z0-9-]+(\.[a-zA-Z0-9-]+)*(\.[a-zA-Z]{2,})$")
                Dim match As Match = ex.Match(Me.txtGrEmail.Text)
                ' The guarantor email is optional like the head-office email: it is only
                ' pattern-checked when non-blank.
                If Me.txtGrEmail.Text.Trim.Length > 0 AndAlso Not match.Success Then
                    sbpProposedTenancyWizard.Text = "Please enter valid email address"
                    Me.txtGrEmail.SelectAll()
                    Me.txtGrEmail.Focus()
                    ValidateGuarantorPage = False
                Else
                    LoadBankDetailPage()
                    ValidateGuarantorPage = True
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Refills every time until ValidateBankDetailPage sets _IsBankPageLoaded, because this routine
    ''' never sets the flag itself. Focus always goes to the bank name.
    ''' </summary>
    Private Sub LoadBankDetailPage()
        If _IsBankPageLoaded = False Then
            If Me.CurrentMode = Mode.Add Then
                Me.txtBankName.Text = String.Empty
                Me.txtAccountName.Text = String.Empty
                Me.txtAccountnumber.Text = String.Empty
                Me.txtBSB.Text = String.Empty
                Me.txtSwitftCode.Text = String.Empty
                Me.txtIBAN.Text = String.Empty
                ' The default first debit is the 1st of next month. Taking both Year and Month
                ' from Today.AddMonths(1) makes a December date roll to 1 January of the next
                ' year. The default is always after today, so the MinDate set next never conflicts
                ' with it.
                Me.dtpDebitDate.Value = New Date(Today.AddMonths(1).Year, Today.AddMonths(1).Month, 1)
                Me.dtpDebitDate.MinDate = Today
            Else
                With Me.MyTenancyAgreement
                    Me.txtBankName.Text = .BankName
                    Me.txtAccountName.Text = .AccountName
                    Me.txtAccountnumber.Text = .AccountNo
                    Me.txtBSB.Text = .BranchNo
                    Me.txtSwitftCode.Text = .SwiftCode
                    Me.txtIBAN.Text = .IBAN
                    ' The checkbox shows whether a debit start date is stored, and its
                    ' CheckedChanged handler enables or disables the picker to match.
                    Me.chkShowDirectDebit.Checked = Not .IsStartDateOfDebitNull
                    Me.dtpDebitDate.Value = .StartDateOfDebit
                    ' this min year should display always today date instead of start date of debit date retrieved from DB
                    Me.dtpDebitDate.MinDate = Today
                End With
            End If
        End If
        Me.txtBankName.SelectAll()
        Me.txtBankName.Focus()
    End Sub
    ''' <summary>
    ''' The bank page has no required fields. Passing it marks it loaded, which stops later visits
    ''' overwriting bank entries, and opens the suite page.
    ''' </summary>
    Private Function ValidateBankDetailPage() As Boolean
        _IsBankPageLoaded = True
        LoadSuitePage()
        Return True
    End Function

    ''' <summary>
    ''' The debit date can only be edited while direct debit is ticked.
    ''' </summary>
    Private Sub chkShowDirectDebit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowDirectDebit.CheckedChanged
        Me.dtpDebitDate.Enabled = Me.chkShowDirectDebit.Checked
    End Sub

#Region "Suite Page"
    ''' <summary>
    ''' Created lazily on first access, so the grid, the totals and the validation all share the
    ''' same list instance.
    ''' </summary>
    Private ReadOnly Property SelectedSuiteList() As SuiteSelectionView
        Get
            If _MySuiteList Is Nothing Then
                _MySuiteList = New SuiteSelectionView()
            End If
            Return _MySuiteList
        End Get
    End Property
    ''' <summary>
    ''' The total labels are reset to black on every arrival. The page's data is only rebuilt until
    ''' ValidateSuitePage sets _IsSuitePageLoaded.
    ''' </summary>
    Private Sub LoadSuitePage()
        Me.lblTotalMonth.ForeColor = Drawing.Color.Black
        Me.lblTotalTerm.ForeColor = Drawing.Color.Black
        If _IsSuitePageLoaded = False Then
            ReloadSuitePage()
        End If
    End Sub

    ''' <summary>
    ''' Assigning numbers to Text relies on implicit conversion to string.
    ''' </summary>
    Private Sub ReloadSuitePage()
        If Me.CurrentMode = Mode.Add Then
            ' In Add mode the price boxes set to 0 here are replaced when LoadSuiteList runs
            ' UpdateTotalPrice. The proposal's head count, if a proposal is selected, overrides
            ' the default of 1.
            Me.txtNoOfPeople.Text = 1
            Me.dtpStartDate.Value = Today.Date
            Me.dtpMoveInDate.Value = Today.Date
            ' In Edit mode the feasibility box is set to 0 and then overwritten by
            ' LoadTenancySuiteList with the summed suite values.
            Me.txtFeasibilityPrice.Text = 0
            Me.txtListPrice.Text = 0
            Me.txtOutgoing.Text = 0
            LoadTerm()
            LoadNoticePeriod()
            LoadSuiteList()
            Me.txtNoOfExt.Text = 1
            Me.txtNoOfInternet.Text = 1

            If Not SelectedProposal Is Nothing Then
                Me.txtNoOfPeople.Text = SelectedProposal.NoOfPeople
            End If
        Else
            With Me.MyTenancyAgreement
                Me.txtNoOfPeople.Text = .NoOfPeople
                Me.txtInitialNoOfPeople.Text = .NoOfPeople
                Me.dtpStartDate.Value = .StartDate
                Me.dtpMoveInDate.Value = .MoveInDate
                Me.txtFeasibilityPrice.Text = 0
                ' In Edit mode the list and outgoing totals come from the agreement's stored
                ' totals rather than from the suites. UpdateTotalPrice is not called on this path,
                ' so the stored furniture counts survive.
                Me.txtListPrice.Text = FormatDecimal(.TotalListPrice)
                Me.txtOutgoing.Text = FormatDecimal(.TotalOutgoing)
                LoadTerm()
                LoadNoticePeriod()
                LoadTenancySuiteList()
                Me.txtNoOfExt.Text = .NoOfExt
                Me.txtNoOfInternet.Text = .NoOfInternet
            End With
        End If
    End Sub

    ''' <summary>
    ''' In Add mode the list holds at most the one suite named by the selected proposal. A suite
    ''' number that CurrentSite cannot resolve leaves the list empty.
    ''' </summary>
    Private Sub LoadSuiteList()
        Me.SelectedSuiteList.ClearSuites()

        Dim MySuite As Suite = Nothing

        If Not SelectedProposal Is Nothing Then
            MySuite = CurrentSite.GetSuite(SelectedProposal.SuiteNo)
        End If

        If Not MySuite Is Nothing Then
            SelectedSuiteList.AddSuite(MySuite)
        End If

        ' The DataSource is reassigned after the list changes so the grid shows the current rows.
        Me.dgSuite.DataSource = Me.SelectedSuiteList
        UpdateTotalPrice()
        ' Runs after UpdateTotalPrice so these counts are final. An empty list gets 2 visitor
        ' chairs and 1 of each other item instead of zeros. With suites, each suite gives 2
        ' visitor chairs and 1 desk, executive chair and cabinet, so one suite also gives 2, 1, 1
        ' and 1.
        If Me.SelectedSuiteList.Count = 0 Then
            Me.txtVisitorChairs.Text = 2
            Me.txtExecutiveCharis.Text = 1
            Me.txtExecutiveDesks.Text = 1
            Me.txtCabinet.Text = 1
        Else
            Me.txtVisitorChairs.Text = Me.SelectedSuiteList.Count * 2
            Me.txtExecutiveCharis.Text = Me.SelectedSuiteList.Count
            Me.txtExecutiveDesks.Text = Me.SelectedSuiteList.Count
            Me.txtCabinet.Text = Me.SelectedSuiteList.Count
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the list from the agreement's saved suites, pairing each with CurrentSite, and sums
    ''' their feasibility prices. Decimal initialised with Nothing starts at 0.
    ''' </summary>
    Private Sub LoadTenancySuiteList()
        Dim MyTenancySuite As ProposedTenancySuite
        Me.SelectedSuiteList.ClearSuites()
        Dim TotalFeasibilityPrice As Decimal = Nothing
        For Each MyTenancySuite In MyTenancyAgreement.GetAllSelectedSuites()
            SelectedSuiteList.AddSuite(CurrentSite, MyTenancySuite)
        Next
        Me.dgSuite.DataSource = Me.SelectedSuiteList
        Dim i As Integer
        For i = 0 To Me.SelectedSuiteList.Count - 1
            Dim MyTenancySelectedSuite As ProposedTenancySelectedSuite = Me.SelectedSuiteList.GetSelectedSuite(i)
            TotalFeasibilityPrice += MyTenancySelectedSuite.FeasibilityPrice
        Next

        ' Unlike UpdateTotalPrice, the sum is written without FormatDecimal.
        Me.txtFeasibilityPrice.Text = TotalFeasibilityPrice

        With Me.MyTenancyAgreement
            Me.txtVisitorChairs.Text = .VisitorsChar
            Me.txtExecutiveCharis.Text = .ExecutiveChair
            Me.txtExecutiveDesks.Text = .ExecutiveDesk
            Me.txtCabinet.Text = .Cabinet
        End With
    End Sub
    ''' <summary>
    ''' Term choices are the integers 1 to 24. The Add-mode default index 11 selects a term of 12.
    ''' Otherwise the proposal's or agreement's term is matched against these Integer items.
    ''' </summary>
    Private Sub LoadTerm()
        Me.cboTerm.Items.Clear()
        For i As Integer = 1 To 24
            Me.cboTerm.Items.Add(i)
        Next
        If Me.CurrentMode = Mode.Add Then
            If SelectedProposal Is Nothing Then
                Me.cboTerm.SelectedIndex = 11
            Else
                Me.cboTerm.SelectedItem = SelectedProposal.Term
            End If
        Else
            Me.cboTerm.SelectedItem = MyTenancyAgreement.InitialTerm
        End If
    End Sub
    ''' <summary>
    ''' Notice choices are 1 to 12. The Add-mode default index 1 selects a notice period of 2.
    ''' </summary>
    Private Sub LoadNoticePeriod()
        Me.cboNoticePeriod.Items.Clear()
        For i As Integer = 1 To 12
            Me.cboNoticePeriod.Items.Add(i)
        Next
        If Me.CurrentMode = Mode.Add Then
            Me.cboNoticePeriod.SelectedIndex = 1
        Else
            Me.cboNoticePeriod.SelectedItem = MyTenancyAgreement.NoticePeriod
        End If
    End Sub
    ''' <summary>
    ''' Recomputes all three price totals from the grid's suites and resets the furniture counts
    ''' from the suite count, overwriting any manual entries. For example, 3 suites give 3 cabinets,
    ''' 3 desks, 3 executive chairs and 6 visitor chairs. An empty list gives zero everywhere.
    ''' </summary>
    Private Sub UpdateTotalPrice()
        Dim TotalFeasibilityPrice As Decimal = Nothing
        Dim TotalListPrice As Decimal = Nothing
        Dim TotalOutgoing As Decimal = Nothing
        Dim i As Integer
        For i = 0 To Me.SelectedSuiteList.Count - 1
            Dim MySelectedSuite As ProposedTenancySelectedSuite = Me.SelectedSuiteList.GetSelectedSuite(i)
            TotalFeasibilityPrice += MySelectedSuite.FeasibilityPrice
            TotalListPrice += MySelectedSuite.ListPrice
            TotalOutgoing += MySelectedSuite.Outgoing
        Next
        Me.txtFeasibilityPrice.Text = FormatDecimal(TotalFeasibilityPrice)
        Me.txtListPrice.Text = FormatDecimal(TotalListPrice)
        Me.txtOutgoing.Text = FormatDecimal(TotalOutgoing)
        Me.txtCabinet.Text = Me.SelectedSuiteList.Count
        Me.txtExecutiveDesks.Text = Me.SelectedSuiteList.Count
        Me.txtExecutiveCharis.Text = Me.SelectedSuiteList.Count
        Me.txtVisitorChairs.Text = Me.SelectedSuiteList.Count * 2
    End Sub

    Private Sub btnRemoveSuite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveSuite.Click
        ' CurrentRowIndex is -1 when the grid has no current row, so the button does nothing then.
        If Me.dgSuite.CurrentRowIndex > -1 Then
            Me.SelectedSuiteList.RemoveSuite(dgSuite.CurrentRowIndex)
            UpdateTotalPrice()
            ' The deposit is recomputed after UpdateTotalPrice because TotalDefaultDepositPrice
            ' reads the list-price box that UpdateTotalPrice has just refreshed.
            If Me.CurrentMode = Mode.Edit Then
                Me.MyTenancyAgreement.InitialInvoice.SecurityDeposit = TotalDefaultDepositPrice
            End If
        End If
    End Sub
    Private Sub btnAddSuite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddSuite.Click
        Dim SelectSuiteDialog As New frmSelectSuiteAtSite()
        ' The dialog is shown through its own method, and its DialogResult is read afterwards to
        ' see whether a suite was chosen.
        SelectSuiteDialog.ShowSuitesWithActiveStatus()

        If SelectSuiteDialog.DialogResult = DialogResult.OK Then
            ' Duplicates are found by suite number, so the same suite cannot appear twice in the
            ' list.
            If Me.SelectedSuiteList.HasSuite(SelectSuiteDialog.SelectedSuite.SuiteNo) Then
                OTIISMessageBox.Show("This suite already exists in the list", _
                    "Suite Already Selected", _
                    MessageBoxButtons.OK, _
                    MessageBoxIcon.Warning, _
                    MessageBoxDefaultButton.Button1)
            Else
                If SelectSuiteDialog.SelectedSuite.IsOnLease Then
                    ' A suite already on lease needs explicit confirmation. Button2 makes No the
                    ' default, so pressing Enter does not add it.
                    If OTIISMessageBox.Show("This suite is currently on lease, do you really wish to proceed?", _
                        "Suite On Lease", _
                        MessageBoxButtons.YesNo, _
                        MessageBoxIcon.Question, _
                        MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                        AddSuite(SelectSuiteDialog.SelectedSuite)
                    End If
                Else
                    AddSuite(SelectSuiteDialog.SelectedSuite)
                End If
            End If
        End If
        ' In Edit mode this runs whether or not a suite was added, resetting the initial invoice's
        ' deposit to the default from the current totals.
        If Me.CurrentMode = Mode.Edit Then
            Me.MyTenancyAgreement.InitialInvoice.SecurityDeposit = TotalDefaultDepositPrice
        End If
        SelectSuiteDialog.Dispose()
    End Sub
    Private Sub btnSelectSuite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectSuite.Click
        If Me.dgSuite.CurrentRowIndex > -1 Then
            Dim ViewSuiteDialog As New frmSuiteOnTenancy()
            ' The dialog receives the live selected-suite object from the list. On OK the totals
            ' are recomputed from that list.
            ViewSuiteDialog.ShowSuiteOnTenancy(CurrentSite, Me.SelectedSuiteList.GetSelectedSuite(dgSuite.CurrentRowIndex))
            If ViewSuiteDialog.DialogResult = Windows.Forms.DialogResult.OK Then
                UpdateTotalPrice()
            End If
            ViewSuiteDialog.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' The DataSource is reassigned and the grid refreshed so the new row shows before the totals
    ''' are recomputed from the list.
    ''' </summary>
    Private Sub AddSuite(ByVal SelectedSuite As Suite)
        Me.SelectedSuiteList.AddSuite(SelectedSuite)
        Me.dgSuite.DataSource = Me.SelectedSuiteList
        Me.dgSuite.Refresh()
        UpdateTotalPrice()
    End Sub
    Private Sub btnSearchOutgoing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' One handler serves all seven count boxes. When the shared integer check marks the key as
    ''' handled, the keystroke is refused and the status bar explains why.
    ''' </summary>
    Private Sub txtNoOfPeople_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNoOfPeople.KeyPress, txtExecutiveCharis.KeyPress, txtExecutiveDesks.KeyPress, txtCabinet.KeyPress, txtNoOfInternet.KeyPress, txtNoOfExt.KeyPress, txtVisitorChairs.KeyPress
        ValidateIntegerKeyPress(sender, e)
        If e.Handled = True Then
            Me.sbpProposedTenancyWizard.Text = "Please enter numeric value"
        End If
    End Sub

    ''' <summary>
    ''' Changing the start date moves the move-in date to match, replacing any different move-in
    ''' date, and then recalculates the displayed end date.
    ''' </summary>
    Private Sub dtpStartDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpStartDate.ValueChanged
        Me.dtpMoveInDate.Value = dtpStartDate.Value
        ChangeEndDateOnDealTab()
    End Sub

    Private Sub cboTerm_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTerm.SelectedIndexChanged
        Me.lblTotalTerm.Text = SelectedTerm() & " Month(s)"
        ChangeEndDateOnDealTab()
    End Sub
    Private Sub ChangeEndDateOnDealTab()
        ' The end date is the start plus the term in months, less one day. A start of 1 January
        ' with a term of 12 gives 31 December. A start of 31 January with a term of 1 first clamps
        ' to the end of February and then drops one day.
        lblEndDate.Text = dtpStartDate.Value.Date.AddMonths(SelectedTerm).AddDays(-1).ToShortDateString
    End Sub
    ''' <summary>
    ''' Highlights the whole row of the current cell, so the row that remove and edit act on is the
    ''' visible one.
    ''' </summary>
    Private Sub dgSuite_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSuite.CurrentCellChanged
        If Me.dgSuite.CurrentRowIndex > -1 Then
            Me.dgSuite.Select(Me.dgSuite.CurrentRowIndex)
        End If
    End Sub
    ''' <summary>
    ''' Requires at least one suite and then checks each count box in turn. The number of people
    ''' must be numeric and above zero, and the other counts must be numeric and zero or more.
    ''' Extensions and internet also reject blank text. Only a full pass marks the page loaded and
    ''' loads the deal page.
    ''' </summary>
    Private Function ValidateSuitePage() As Boolean

        If Me.SelectedSuiteList.Count = 0 Then
            Me.btnAddSuite.Focus()
            sbpProposedTenancyWizard.Text = "Please add at least one suite"
            ValidateSuitePage = False
        Else
            If Me.txtNoOfPeople.Text.Trim().Length = 0 Then
                sbpProposedTenancyWizard.Text = "Please select no of people"
                Me.txtNoOfPeople.Focus()
                Me.txtNoOfPeople.SelectAll()
                ValidateSuitePage = False
            Else
                ' Val reads the leading number from the text, and IsNumeric guards it so
                ' non-numeric text is reported rather than read as 0.
                If Not IsNumeric(Me.txtNoOfPeople.Text) OrElse Val(Me.txtNoOfPeople.Text) <= 0 Then
                    sbpProposedTenancyWizard.Text = "No of people must be non-negative integer value."
                    Me.txtNoOfPeople.Focus()
                    Me.txtNoOfPeople.SelectAll()
                    ValidateSuitePage = False
                Else
                    If Not IsNumeric(Me.txtExecutiveDesks.Text) OrElse Val(Me.txtExecutiveDesks.Text) < 0 Then
                        sbpProposedTenancyWizard.Text = "No of executive desks must be non-negative integer value."
                        Me.txtExecutiveDesks.Focus()
                        Me.txtExecutiveDesks.SelectAll()
                        ValidateSuitePage = False
                    Else
                        If Not IsNumeric(Me.txtExecutiveCharis.Text) OrElse Val(Me.txtExecutiveCharis.Text) < 0 Then
                            sbpProposedTenancyWizard.Text = "No of executive charis must be non-negative integer value."
                            Me.txtExecutiveCharis.Focus()
                            Me.txtExecutiveCharis.SelectAll()
                            ValidateSuitePage = False
                        Else
                            If Not IsNumeric(Me.txtCabinet.Text) OrElse Val(Me.txtCabinet.Text) < 0 Then
                                sbpProposedTenancyWizard.Text = "No of cabinet must be non-negative integer value."
                                Me.txtCabinet.Focus()
                                Me.txtCabinet.SelectAll()
                                ValidateSuitePage = False
                            Else
                                If Not IsNumeric(Me.txtVisitorChairs.Text) OrElse Val(Me.txtVisitorChairs.Text) < 0 Then
                                    sbpProposedTenancyWizard.Text = "No of visitors chars must be non-negative integer value."
                                    Me.txtVisitorChairs.Focus()
                                    Me.txtVisitorChairs.SelectAll()
                                    ValidateSuitePage = False
                                Else
                                    If Me.txtNoOfExt.Text.Trim().Length = 0 Then
                                        sbpProposedTenancyWizard.Text = "Please enter no of extensions"
                                        Me.txtNoOfExt.Focus()
                                        Me.txtNoOfExt.SelectAll()
                                        ValidateSuitePage = False
                                    Else
                                        If Not IsNumeric(Me.txtNoOfExt.Text) OrElse Val(Me.txtNoOfExt.Text) < 0 Then

                                            sbpProposedTenancyWizard.Text = "No of extensions must be non-negative integer value."
                                            Me.txtNoOfExt.Focus()
                                            Me.txtNoOfExt.SelectAll()
                                            ValidateSuitePage = False
                                        Else
                                            If Me.txtNoOfInternet.Text.Trim().Length = 0 Then
                                                sbpProposedTenancyWizard.Text = "Please enter no of internet"
                                                Me.txtNoOfInternet.Focus()
                                                Me.txtNoOfInternet.SelectAll()
                                                ValidateSuitePage = False
                                            Else
                                                If Not IsNumeric(Me.txtNoOfInternet.Text) OrElse Val(Me.txtNoOfInternet.Text) < 0 Then
                                                    sbpProposedTenancyWizard.Text = "No of internet must be non-negative integer value."
                                                    Me.txtNoOfInternet.Focus()
                                                    Me.txtNoOfInternet.SelectAll()
                                                    ValidateSuitePage = False
                                                Else
                                                    _IsSuitePageLoaded = True
                                                    LoadDealPage()
                                                    ValidateSuitePage = True
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function

#End Region

#Region "Deal Page"
    ''' <summary>
    ''' These term properties return the selected combo item converted to Integer. With no
    ''' selection, Nothing converts to 0.
    ''' </summary>
    Private ReadOnly Property SelectedTerm() As Integer
        Get
            Return cboTerm.SelectedItem
        End Get
    End Property
    Private ReadOnly Property FirstTerm() As Integer
        Get
            Return cboFirst.SelectedItem
        End Get
    End Property
    Private ReadOnly Property SecondTerm() As Integer
        Get
            Return cboSecond.SelectedItem
        End Get
    End Property
    Private ReadOnly Property ThirdTerm() As Integer
        Get
            Return cboThird.SelectedItem
        End Get
    End Property

    ''' <summary>
    ''' Reads back the list-price total that UpdateTotalPrice or the Edit-mode reload wrote into the
    ''' text box.
    ''' </summary>
    Private ReadOnly Property TotalListPrice() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(Me.txtListPrice.Text)
        End Get
    End Property
    ''' <summary>
    ''' The default deposit is the list-price total times the selected number from the
    ''' security-deposit box, or times 2 when nothing is selected. For example, a total of 1500 with
    ''' 3 selected gives 4500, and with no selection gives 3000.
    ''' </summary>
    Private ReadOnly Property TotalDefaultDepositPrice() As Decimal
        Get
            Dim DefaultSD As Decimal
            If cboSecurityDeposit.SelectedIndex >= 0 Then
                DefaultSD = CurrentSite.FormatDecimalValue(TotalListPrice * CInt(cboSecurityDeposit.SelectedItem))
            Else
                DefaultSD = CurrentSite.FormatDecimalValue(TotalListPrice * 2)
            End If
            Return DefaultSD
        End Get
    End Property

    ''' <summary>
    ''' Treats txtDeal1 as a percentage discount off the suite's list price: 10 on a list price of
    ''' 1000 gives 900, and 0 gives the list price unchanged. Blank, non-numeric, negative, or
    ''' 100-and-above values reach no Return, so the function yields its default Decimal value of 0.
    ''' </summary>
    Private Function GetRent1(ByVal Suite As ProposedTenancySelectedSuite) As Decimal
        If txtDeal1.Text.Trim.Length > 0 AndAlso IsNumeric(txtDeal1.Text) Then
            If Val(txtDeal1.Text) > 0 And Val(txtDeal1.Text) < 100 Then
                Return CurrentSite.FormatDecimalValue(Suite.ListPrice * (1 - (Val(txtDeal1.Text) / 100)))
            ElseIf Val(txtDeal1.Text) = 0 Then
                Return Suite.ListPrice
            End If
        End If
    End Function
    ''' <summary>
    ''' Same discount rule as GetRent1, driven by txtDeal2.
    ''' </summary>
    Private Function GetRent2(ByVal Suite As ProposedTenancySelectedSuite) As Decimal
        If txtDeal2.Text.Trim.Length > 0 AndAlso IsNumeric(txtDeal2.Text) Then
            If Val(txtDeal2.Text) > 0 And Val(txtDeal2.Text) < 100 Then
                Return CurrentSite.FormatDecimalValue(Suite.ListPrice * (1 - (Val(txtDeal2.Text) / 100)))
            ElseIf Val(txtDeal2.Text) = 0 Then
                Return Suite.ListPrice
            End If
        End If
    End Function
    ''' <summary>
    ''' Same discount rule as GetRent1, driven by txtDeal3.
    ''' </summary>
    Private Function GetRent3(ByVal Suite As ProposedTenancySelectedSuite) As Decimal
        If txtDeal3.Text.Trim.Length > 0 AndAlso IsNumeric(txtDeal3.Text) Then
            If Val(txtDeal3.Text) > 0 And Val(txtDeal3.Text) < 100 Then
                Return CurrentSite.FormatDecimalValue(Suite.ListPrice * (1 - (Val(txtDeal3.Text) / 100)))
            ElseIf Val(txtDeal3.Text) = 0 Then
                Return Suite.ListPrice
            End If
        End If
    End Function
    ''' <summary>
    ''' Picks the renewal rent from whichever radio button is checked. Rent-up adds a percentage to
    ''' the list price, so 5 on 1000 gives 1050. Deal-defined takes the typed amount through CDec,
    ''' which raises InvalidCastException for non-numeric text. The other two options return the
    ''' suite's list price or feasibility price. With none checked, the result is 0.
    ''' </summary>
    Private Function GetRenewedRent(ByVal Suite As ProposedTenancySelectedSuite) As Decimal
        If Me.rbtnRentUp.Checked Then
            Return CurrentSite.FormatDecimalValue(Suite.ListPrice * (1 + (Val(Me.txtRentUp.Text) / 100)))
        ElseIf Me.rbtnDealDefined.Checked Then
            Return CDec(Me.txtDealDefined.Text)
        ElseIf Me.rbtnRentUpToListPrice.Checked Then
            Return Suite.ListPrice
        ElseIf Me.rbtnRentUpToFeasibilityPrice.Checked Then
            Return Suite.FeasibilityPrice
        End If
    End Function

#End Region
End Class
