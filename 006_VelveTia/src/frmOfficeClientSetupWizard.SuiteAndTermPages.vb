' Validates the client page, then fills and checks the suite page and the term page of an office
' client setup wizard. Status messages go to sbpOfficeSetUpWizard. When SelectedProposedTenancy is
' set, each page is loaded from that tenancy and its edit controls are locked; otherwise the pages
' start from defaults and stay editable. The flags _IsSuitePageLoaded, _IsDealPageLoaded and
' _AreTermPageHandlersAdded make the first-time setup run once, while the reload steps run on
' every visit. The suite list held by SelectedSuiteList is the shared state from which the price,
' deposit and furniture totals are recomputed after each add or remove.
Imports OTIISSystemLib
Imports ElmeZo
Imports OTIISDBLib

Partial Public Class frmOfficeClientSetupWizard
    Inherits Form


#Region "Validation Logics"

    ''' <summary>
    ''' The checks run in order and stop at the first failure. That failure's message goes to the
    ''' status bar and its text box gets focus with the text selected, so the user can retype it at
    ''' once.
    ''' </summary>
    Private Function ValidateClientPage() As Boolean

        ' The trimmed code must be exactly 6 characters long. Checking length first also means an
        ' empty code never reaches the character test, which would pass an empty string.
        If txtClientCode.Text.Trim.Length <> 6 Then
            sbpOfficeSetUpWizard.Text = "Invalid value for Client Code, please enter 6 digits of alpha numeric value"
            txtClientCode.SelectAll()
            txtClientCode.Focus()
            Return False
        ElseIf ContainsOnlyAlphaNumeric(txtClientCode.Text.Trim) = False Then
            sbpOfficeSetUpWizard.Text = "Invalid value for Client Code, please enter 6 digits of alpha numeric value"
            txtClientCode.SelectAll()
            txtClientCode.Focus()
            Return False
        ElseIf CurrentSite.GetClientByCode(txtClientCode.Text.Trim) IsNot Nothing Then
            sbpOfficeSetUpWizard.Text = "This client code is already in use"
            txtClientCode.SelectAll()
            txtClientCode.Focus()
            Return False
        ElseIf txtAddressLine1.Text.Trim.Length = 0 Then
            sbpOfficeSetUpWizard.Text = "Address Line 1 cannot be blank"
            txtAddressLine1.SelectAll()
            txtAddressLine1.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Accepts only the ASCII ranges 0-9, A-Z and a-z. Accented letters and symbols fail: "AB12C!"
    ''' returns False at the "!". An empty string returns True, because the loop has nothing to
    ''' test.
    ''' </summary>
    Private Function ContainsOnlyAlphaNumeric(ByVal value As String) As Boolean

        For Each c As Char In value.ToCharArray
            If (c < "0"c OrElse c > "9"c) AndAlso (c < "A"c OrElse c > "Z"c) AndAlso (c < "a"c OrElse c > "z"c) Then
                Return False
            End If
        Next
        Return True

    End Function

#End Region


#Region "Suite Page"

    ''' <summary>
    ''' Creates _MySuiteList lazily on first access, so every caller shares one list. That list is
    ''' also the grid's data source.
    ''' </summary>
    Private ReadOnly Property SelectedSuiteList As SuiteSelectionView
        Get
            If _MySuiteList Is Nothing Then
                _MySuiteList = New SuiteSelectionView()
            End If
            Return _MySuiteList
        End Get
    End Property

    ''' <summary>
    ''' Looks up the item on each access from the current text of txtOutgoingItem. It yields Nothing
    ''' until that text matches an item code known to the site.
    ''' </summary>
    Private ReadOnly Property SelectedOutgoingItem() As AvailableItem
        Get
            Return CurrentSite.GetAvailableItemByCode(txtOutgoingItem.Text)
        End Get
    End Property

    ''' <summary>
    ''' The first visit runs the initial setup. Every visit then runs the reload, so changes to
    ''' SelectedProposedTenancy are picked up.
    ''' </summary>
    Private Sub LoadSuitePage()

        If Not _IsSuitePageLoaded Then
            LoadInitialSuitePage()
        End If
        ReloadSuitePage()
        _IsSuitePageLoaded = True

    End Sub

    Private Sub LoadInitialSuitePage()
        LoadTerm()
        LoadNoticePeriod()
        LoadSuiteList()
        txtOutgoingItem.Text = String.Empty

        ' For a new tenancy, dates start at today and the furniture counts match one suite: 2
        ' visitor chairs and 1 of each other item. The key-press filters are attached only on this
        ' path.
        If SelectedProposedTenancy Is Nothing Then
            dtpStartDate.Value = Today.Date
            dtpMoveInDate.Value = Today.Date
            txtFeasibilityPrice.Text = 0
            txtListPrice.Text = 0
            txtOutgoing.Text = 0
            AddHanderToSuitePrice()
            txtVisitorChairs.Text = 2
            txtExecutiveCharis.Text = 1
            txtExecutiveDesks.Text = 1
            txtCabinet.Text = 1
        End If

        If SelectedProposedTenancy IsNot Nothing Then
            SetFocus(txtOutgoingItem)
        End If

    End Sub

    ''' <summary>
    ''' The start date is set before the move-in date. The start date's ValueChanged handler copies
    ''' it into the move-in date, so the stored move-in date must be written afterwards to survive.
    ''' </summary>
    Private Sub ReloadSuitePage()
        If SelectedProposedTenancy IsNot Nothing Then
            With SelectedProposedTenancy
                dtpStartDate.Value = .StartDate
                dtpMoveInDate.Value = .MoveInDate
                UpdateTotalFeasibilityPrice()
                txtListPrice.Text = .TotalListPrice
                txtOutgoing.Text = .TotalOutgoing
                txtDeposit.Text = .TotalListPrice
                txtVisitorChairs.Text = SelectedSuiteList.Count * 2
                txtExecutiveCharis.Text = SelectedSuiteList.Count
                txtExecutiveDesks.Text = SelectedSuiteList.Count
                txtCabinet.Text = SelectedSuiteList.Count
                ' LoadSuiteList ends in UpdateTotalPrice. So the price, deposit and furniture
                ' boxes end up holding sums over the tenancy's suites, replacing the values set
                ' just above.
                LoadSuiteList()

            End With
        End If

        ' For an existing tenancy, term, notice and dates are locked, the furniture boxes are
        ' read-only and skipped by Tab, the grid is greyed, and suites cannot be added or removed.
        cboTerm.Enabled = SelectedProposedTenancy Is Nothing
        cboNoticePeriod.Enabled = SelectedProposedTenancy Is Nothing
        dtpStartDate.Enabled = SelectedProposedTenancy Is Nothing
        dtpMoveInDate.Enabled = SelectedProposedTenancy Is Nothing

        txtFeasibilityPrice.ReadOnly = SelectedProposedTenancy IsNot Nothing
        txtListPrice.ReadOnly = SelectedProposedTenancy IsNot Nothing
        txtExecutiveCharis.ReadOnly = SelectedProposedTenancy IsNot Nothing
        txtExecutiveCharis.TabStop = SelectedProposedTenancy Is Nothing
        txtExecutiveDesks.ReadOnly = SelectedProposedTenancy IsNot Nothing
        txtExecutiveDesks.TabStop = SelectedProposedTenancy Is Nothing
        txtCabinet.ReadOnly = SelectedProposedTenancy IsNot Nothing
        txtCabinet.TabStop = SelectedProposedTenancy Is Nothing
        txtVisitorChairs.ReadOnly = SelectedProposedTenancy IsNot Nothing
        txtVisitorChairs.TabStop = SelectedProposedTenancy Is Nothing
        If SelectedProposedTenancy IsNot Nothing Then
            dgSuite.TableStyles(0).BackColor = Color.LightGray
            dgSuite.TableStyles(0).AlternatingBackColor = Color.LightGray
            dgSuite.TableStyles(0).SelectionBackColor = Color.LightGray
            dgSuite.TableStyles(0).SelectionForeColor = Color.Black
        Else
            dgSuite.TableStyles(0).ResetBackColor()
            dgSuite.TableStyles(0).ResetAlternatingBackColor()
            dgSuite.TableStyles(0).ResetSelectionBackColor()
            dgSuite.TableStyles(0).ResetSelectionForeColor()
        End If

        btnAddSuite.Visible = SelectedProposedTenancy Is Nothing
        btnRemoveSuite.Visible = SelectedProposedTenancy Is Nothing

    End Sub

    ''' <summary>
    ''' Price boxes share one decimal key filter and the four furniture boxes share the people-count
    ''' filter. Running this again would attach each handler a second time.
    ''' </summary>
    Private Sub AddHanderToSuitePrice()
        AddHandler txtFeasibilityPrice.KeyPress, AddressOf SuitePrice_KeyPress
        AddHandler txtListPrice.KeyPress, AddressOf SuitePrice_KeyPress
        AddHandler txtOutgoing.KeyPress, AddressOf SuitePrice_KeyPress


        AddHandler txtExecutiveCharis.KeyPress, AddressOf txtNoOfPeople_KeyPress
        AddHandler txtExecutiveDesks.KeyPress, AddressOf txtNoOfPeople_KeyPress
        AddHandler txtVisitorChairs.KeyPress, AddressOf txtNoOfPeople_KeyPress
        AddHandler txtCabinet.KeyPress, AddressOf txtNoOfPeople_KeyPress
    End Sub

    ''' <summary>
    ''' Sums only the feasibility price, without touching the other totals that UpdateTotalPrice
    ''' sets.
    ''' </summary>
    Private Sub UpdateTotalFeasibilityPrice()
        Dim TotalFeasibilityPrice As Decimal = 0
        For i As Integer = 0 To SelectedSuiteList.Count - 1
            Dim SelectedSuite As Suite = SelectedSuiteList.GetSuite(i)
            TotalFeasibilityPrice += SelectedSuite.FeasibilityPrice
        Next
        txtFeasibilityPrice.Text = FormatDecimal(TotalFeasibilityPrice)
    End Sub

    ''' <summary>
    ''' Rebuilds the list from scratch: it is emptied first, then refilled from the tenancy's chosen
    ''' suites, if any. The suite is looked up at the site by each suite number. The grid is rebound
    ''' and the totals are recomputed.
    ''' </summary>
    Private Sub LoadSuiteList()
        SelectedSuiteList.ClearSuites()
        If SelectedProposedTenancy IsNot Nothing Then

            For Each ptsu As ProposedTenancySuite In SelectedProposedTenancy.GetAllSelectedSuites

                Dim SelectedSuite As Suite = CurrentSite.GetSuite(ptsu.SuiteNo)

                SelectedSuiteList.AddSuite(SelectedSuite)

            Next


        End If
        dgSuite.DataSource = SelectedSuiteList

        UpdateTotalPrice()

    End Sub

    ''' <summary>
    ''' The term is offered as 1 to 24 months. For a new tenancy, index 11 selects 12. For an
    ''' existing one, the stored InitialTerm is selected by value.
    ''' </summary>
    Private Sub LoadTerm()
        cboTerm.Items.Clear()

        For i As Integer = 1 To 24
            cboTerm.Items.Add(i)
        Next

        If SelectedProposedTenancy Is Nothing Then
            cboTerm.SelectedIndex = 11
        Else
            cboTerm.SelectedItem = SelectedProposedTenancy.InitialTerm
        End If

    End Sub

    ''' <summary>
    ''' The notice period is offered as 1 to 12 months. For a new tenancy, index 1 selects 2 months.
    ''' </summary>
    Private Sub LoadNoticePeriod()
        cboNoticePeriod.Items.Clear()

        For i As Integer = 1 To 12
            cboNoticePeriod.Items.Add(i)
        Next

        If SelectedProposedTenancy Is Nothing Then
            cboNoticePeriod.SelectedIndex = 1
        Else
            cboNoticePeriod.SelectedItem = SelectedProposedTenancy.NoticePeriod
        End If

    End Sub

    Private Sub btnRemoveSuite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveSuite.Click
        ' CurrentRowIndex is -1 when no row is current, so nothing is removed then.
        If dgSuite.CurrentRowIndex > -1 Then
            SelectedSuiteList.RemoveSuite(dgSuite.CurrentRowIndex)
            UpdateTotalPrice()
        End If
    End Sub

    ''' <summary>
    ''' The picker dialog is read after it closes, through its DialogResult. A suite already in the
    ''' list, matched by SuiteNo, is refused. A suite on lease needs a Yes answer, and the default
    ''' button is No. The dialog is disposed on every path.
    ''' </summary>
    Private Sub btnAddSuite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddSuite.Click

        Dim frmSelectedSuiteAtSite As New frmSelectSuiteAtSite()
        frmSelectedSuiteAtSite.ShowSuitesWithActiveStatus()
        If frmSelectedSuiteAtSite.DialogResult = Windows.Forms.DialogResult.OK Then

            If SelectedSuiteList.HasSuite(frmSelectedSuiteAtSite.SelectedSuite.SuiteNo) Then

                OTIISMessageBox.Show("This suite already exists in the list", _
                        "Suite Already Selected", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Exclamation, _
                        MessageBoxDefaultButton.Button1)

            ElseIf frmSelectedSuiteAtSite.SelectedSuite.IsOnLease Then

                Dim answer As Windows.Forms.DialogResult = OTIISMessageBox.Show("This suite is currently on lease, do you really wish to proceed?", _
                                                                                        "Suite On Lease", _
                                                                                        MessageBoxButtons.YesNo, _
                                                                                        MessageBoxIcon.Question, _
                                                                                        MessageBoxDefaultButton.Button2)


                If answer = Windows.Forms.DialogResult.Yes Then
                    AddSuite(frmSelectedSuiteAtSite.SelectedSuite)
                End If

            Else

                AddSuite(frmSelectedSuiteAtSite.SelectedSuite)

            End If

        End If
        frmSelectedSuiteAtSite.Dispose()

    End Sub

    ''' <summary>
    ''' Rebinding and refreshing the grid makes the new row show. The totals are then recomputed
    ''' over the whole list.
    ''' </summary>
    Private Sub AddSuite(ByVal SelectedSuite As Suite)
        SelectedSuiteList.AddSuite(SelectedSuite)
        dgSuite.DataSource = SelectedSuiteList
        dgSuite.Refresh()
        UpdateTotalPrice()


    End Sub

    ''' <summary>
    ''' Recomputes every total from the list. Example: two suites at monthly prices 1000 and 1500
    ''' give a list price of 2500 and a deposit of 5000 (twice the list price). Cabinets, desks and
    ''' executive chairs become 2, and visitor chairs 4.
    ''' </summary>
    Private Sub UpdateTotalPrice()

        Dim TotalFeasibilityPrice As Decimal = 0
        Dim TotalList As Decimal = 0
        Dim TotalOther As Decimal = 0

        For i As Integer = 0 To SelectedSuiteList.Count - 1

            Dim SelectedSuite As Suite = SelectedSuiteList.GetSuite(i)

            TotalFeasibilityPrice += SelectedSuite.FeasibilityPrice
            TotalList += SelectedSuite.MontlyPrice
            TotalOther += SelectedSuite.Outgoing

        Next

        txtFeasibilityPrice.Text = FormatDecimal(TotalFeasibilityPrice)
        txtListPrice.Text = FormatDecimal(TotalList)
        txtOutgoing.Text = FormatDecimal(TotalOther)
        txtDeposit.Text = FormatDecimal(TotalList * 2)
        txtCabinet.Text = SelectedSuiteList.Count
        txtExecutiveDesks.Text = SelectedSuiteList.Count
        txtExecutiveCharis.Text = SelectedSuiteList.Count
        txtVisitorChairs.Text = SelectedSuiteList.Count * 2

    End Sub

    ''' <summary>
    ''' Only an OK result writes the chosen item code. SelectedOutgoingItem then resolves that code.
    ''' </summary>
    Private Sub btnSearchOutgoing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchOutgoing.Click
        Dim FrmSearchAvailabeItem As New frmSearchItem()
        FrmSearchAvailabeItem.ShowAllOutgoingItems()
        If FrmSearchAvailabeItem.DialogResult = Windows.Forms.DialogResult.OK Then
            txtOutgoingItem.Text = FrmSearchAvailabeItem.SelectedItem.ItemCode
        End If
        FrmSearchAvailabeItem.Dispose()
    End Sub

    ''' <summary>
    ''' Any change to the start date also moves the move-in date to the same value.
    ''' </summary>
    Private Sub dtpStartDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpStartDate.ValueChanged
        dtpMoveInDate.Value = dtpStartDate.Value
    End Sub

    Private Sub cboTerm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTerm.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Selects the whole current row, so the highlighted row is the one btnRemoveSuite removes.
    ''' </summary>
    Private Sub dgSuite_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgSuite.CurrentCellChanged
        If dgSuite.CurrentRowIndex > -1 Then
            dgSuite.Select(dgSuite.CurrentRowIndex)
        End If
    End Sub

    ''' <summary>
    ''' When the shared decimal validator sets e.Handled, WinForms drops the key and the status bar
    ''' explains why.
    ''' </summary>
    Private Sub SuitePrice_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            sbpOfficeSetUpWizard.Text = "Please enter value greater than zero"
        End If
    End Sub

    ''' <summary>
    ''' An outgoing item is required even for an existing tenancy. With a tenancy, the page passes
    ''' at once and the term page is loaded, skipping the suite and furniture checks.
    ''' </summary>
    Private Function ValidateSuitePage() As Boolean

        If SelectedOutgoingItem Is Nothing Then
            txtOutgoingItem.Focus()
            sbpOfficeSetUpWizard.Text = "Please select item for outgoing charge"
            Return False
        ElseIf SelectedProposedTenancy IsNot Nothing Then
            _IsSuitePageLoaded = True
            LoadTermPage()
            Return True
        ElseIf SelectedSuiteList.Count = 0 Then
            btnAddSuite.Focus()
            sbpOfficeSetUpWizard.Text = "Please select at least one suite"
            Return False
        ElseIf IsNumeric(txtExecutiveDesks.Text) = False OrElse Val(txtExecutiveDesks.Text) <= 0 Then
            sbpOfficeSetUpWizard.Text = "No of executive desks must be non-negative integer value."
            txtExecutiveDesks.Focus()
            txtExecutiveDesks.SelectAll()
            Return False
        ElseIf IsNumeric(txtExecutiveCharis.Text) = False OrElse Val(txtExecutiveCharis.Text) <= 0 Then
            sbpOfficeSetUpWizard.Text = "No of executive charis must be non-negative integer value."
            txtExecutiveCharis.Focus()
            txtExecutiveCharis.SelectAll()
            Return False
        ElseIf IsNumeric(txtCabinet.Text) = False OrElse Val(txtCabinet.Text) <= 0 Then
            sbpOfficeSetUpWizard.Text = "No of cabinet must be non-negative integer value."
            txtCabinet.Focus()
            txtCabinet.SelectAll()
            Return False
        ElseIf IsNumeric(txtVisitorChairs.Text) = False OrElse Val(txtVisitorChairs.Text) <= 0 Then
            sbpOfficeSetUpWizard.Text = "No of visitors chars must be non-negative integer value."
            txtVisitorChairs.Focus()
            txtVisitorChairs.SelectAll()
            Return False
        End If

        Return True

    End Function


#End Region


#Region "Term Page"

    ''' <summary>
    ''' Reads the term straight from the combo's selected item, which LoadTerm fills with integers
    ''' from 1 to 24.
    ''' </summary>
    Private ReadOnly Property SelectedTerm() As Integer
        Get
            Return cboTerm.SelectedItem
        End Get
    End Property

    ''' <summary>
    ''' An existing tenancy supplies its stored breakdown; otherwise the first-period combo gives
    ''' the value. SecondTerm and ThirdTerm follow the same rule with their own combos.
    ''' </summary>
    Private ReadOnly Property FirstTerm() As Integer
        Get
            If SelectedProposedTenancy IsNot Nothing Then
                Return SelectedProposedTenancy.FirstTerm
            Else
                Return cboFirst.SelectedItem
            End If
        End Get
    End Property

    Private ReadOnly Property SecondTerm() As Integer
        Get
            If SelectedProposedTenancy IsNot Nothing Then
                Return SelectedProposedTenancy.SecondTerm
            Else
                Return cboSecond.SelectedItem
            End If
        End Get
    End Property

    Private ReadOnly Property ThirdTerm() As Integer
        Get
            If SelectedProposedTenancy IsNot Nothing Then
                Return SelectedProposedTenancy.ThirdTerm
            Else
                Return cboThird.SelectedItem
            End If
        End Get
    End Property

    Private ReadOnly Property Deal1() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtDeal1.Text)
        End Get
    End Property

    Private ReadOnly Property Deal2() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtDeal2.Text)
        End Get
    End Property

    Private ReadOnly Property Deal3() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtDeal3.Text)
        End Get
    End Property


    Private ReadOnly Property TotalListPrice() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtListPrice.Text)
        End Get
    End Property

    ''' <summary>
    ''' An existing tenancy keeps the security deposit from its initial invoice; otherwise the
    ''' default is twice the total list price.
    ''' </summary>
    Private ReadOnly Property TotalDefaultDepositPrice() As Decimal
        Get
            If SelectedProposedTenancy IsNot Nothing Then
                Return SelectedProposedTenancy.InitialInvoice.SecurityDeposit
            End If
            Return CurrentSite.FormatDecimalValue(TotalListPrice * 2)
        End Get
    End Property

    ''' <summary>
    ''' txtDeal1 holds a discount percentage. A value strictly between 0 and 100 scales the monthly
    ''' price: 1000 at 15 gives 1000 × 0.85 = 850. A value of 0 keeps the full price. Blank,
    ''' non-numeric, negative or 100-and-above values reach End Function, which returns the Decimal
    ''' default of 0.
    ''' </summary>
    Private Function GetRent1(ByVal Suite As Suite) As Decimal
        If txtDeal1.Text.Trim.Length > 0 Then
            If IsNumeric(txtDeal1.Text) Then
                If Val(txtDeal1.Text) > 0 And Val(txtDeal1.Text) < 100 Then
                    Return CurrentSite.FormatDecimalValue(CDbl(Suite.MontlyPrice) * (1 - CDbl(Val(txtDeal1.Text)) / 100))
                ElseIf Val(txtDeal1.Text) = 0 Then
                    Return Suite.MontlyPrice
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Same rule as GetRent1, applied to the percentage in txtDeal2.
    ''' </summary>
    Private Function GetRent2(ByVal Suite As Suite) As Decimal
        If txtDeal2.Text.Trim.Length > 0 Then
            If IsNumeric(txtDeal2.Text) Then
                If Val(txtDeal2.Text) > 0 And Val(txtDeal2.Text) < 100 Then
                    Return CurrentSite.FormatDecimalValue(CDbl(Suite.MontlyPrice) * (1 - CDbl(Val(txtDeal2.Text)) / 100))
                ElseIf Val(txtDeal2.Text) = 0 Then
                    Return Suite.MontlyPrice
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Same rule as GetRent1, applied to the percentage in txtDeal3.
    ''' </summary>
    Private Function GetRent3(ByVal Suite As Suite) As Decimal
        If txtDeal3.Text.Trim.Length > 0 Then
            If IsNumeric(txtDeal3.Text) Then
                If Val(txtDeal3.Text) > 0 And Val(txtDeal3.Text) < 100 Then
                    Return CurrentSite.FormatDecimalValue(CDbl(Suite.MontlyPrice) * (1 - CDbl(Val(txtDeal3.Text)) / 100))
                ElseIf Val(txtDeal3.Text) = 0 Then
                    Return Suite.MontlyPrice
                End If
            End If
        End If
    End Function

    Private ReadOnly Property TotalDepositPrice() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtDeposit.Text)
        End Get
    End Property

    ''' <summary>
    ''' Locking runs on every visit, but the defaults are written only on the first. Later visits
    ''' keep what the user entered.
    ''' </summary>
    Private Sub LoadTermPage()
        DisableTermPage()
        If Not _IsDealPageLoaded Then
            ReLoadDealPage()
        End If
        If SelectedProposedTenancy IsNot Nothing Then
            SetFocus(btnNext)
        End If
        _IsDealPageLoaded = True
    End Sub

    ''' <summary>
    ''' Must run once only, because LoadPeriodDLList appends to the period combos without clearing
    ''' them. Handlers are attached before the check box and rent options are set, so their change
    ''' handlers run on these assignments.
    ''' </summary>
    Private Sub ReLoadDealPage()
        lblTotalTerm.ForeColor = Color.Black
        lblTotalMonth.ForeColor = Color.Black
        LoadPeriodDLList()
        txtAuthCode.Text = String.Empty
        txtDeposit.Text = String.Empty
        lblTotalTerm.Text = SelectedTerm & " month(s)"

        AddHandlersToTermPage()
        chkDoNotUseAuthCode.Checked = True
        txtDeposit.Text = TotalDefaultDepositPrice
        txtRent1.Text = 0
        txtRent2.Text = 0
        txtRent3.Text = 0
        ' The first period starts at the whole term, and the second and third at 0 months.
        SetSelectedMonthForPeriodDL(CInt(cboTerm.SelectedItem), 1)
        SetSelectedMonthForPeriodDL(0, 2)
        SetSelectedMonthForPeriodDL(0, 3)
        txtDeal1.Text = 0
        txtDeal2.Text = 0
        txtDeal3.Text = 0
        ' The rent-up option is chosen by default, with 10 in its box.
        txtRentUp.Text = 10
        rbtnRentUp.Checked = True
        txtDealComment.Text = String.Empty
        SetFieldsForAuthCodeUse()

        UpdateDealLine(1)
        UpdateDealLine(2)
        UpdateDealLine(3)

        ' Runs last because it sets the auth-code check box back to False, replacing the True set
        ' above.
        LoadBasedOnTenancy()

    End Sub

    ''' <summary>
    ''' With an existing tenancy, auth code, deposit and rent details are locked and the suite
    ''' allocation panel is shown. The renew plan stays editable unless that tenancy reports an
    ''' ongoing term.
    ''' </summary>
    Private Sub DisableTermPage()
        txtAuthCode.Enabled = SelectedProposedTenancy Is Nothing
        txtAuthCode.ReadOnly = SelectedProposedTenancy IsNot Nothing
        chkDoNotUseAuthCode.Enabled = SelectedProposedTenancy Is Nothing
        txtDeposit.ReadOnly = SelectedProposedTenancy IsNot Nothing
        gbRentDetails.Enabled = SelectedProposedTenancy Is Nothing
        If SelectedProposedTenancy IsNot Nothing Then
            If SelectedProposedTenancy.HasOngoingTerm Then
                pnlRenewPlan.Enabled = False
            Else
                pnlRenewPlan.Enabled = True
            End If
        Else
            pnlRenewPlan.Enabled = True
        End If
        dgSuiteAllocation.Enabled = False
        pnlSuiteAllocation.Visible = SelectedProposedTenancy IsNot Nothing
        If SelectedProposedTenancy IsNot Nothing Then
            dgSuiteAllocation.TableStyles(0).BackColor = Color.LightGray
            dgSuiteAllocation.TableStyles(0).AlternatingBackColor = Color.LightGray
            dgSuiteAllocation.TableStyles(0).SelectionBackColor = Color.LightGray
            dgSuiteAllocation.TableStyles(0).SelectionForeColor = Color.Black
        Else
            dgSuiteAllocation.TableStyles(0).ResetBackColor()
            dgSuiteAllocation.TableStyles(0).ResetAlternatingBackColor()
            dgSuiteAllocation.TableStyles(0).ResetSelectionBackColor()
            dgSuiteAllocation.TableStyles(0).ResetSelectionForeColor()
        End If
        gbRentDetails.Visible = SelectedProposedTenancy Is Nothing
        If SelectedProposedTenancy Is Nothing Then
            AddHandlersToTermPage()
        End If
    End Sub

    ''' <summary>
    ''' Guards against attaching the term-page handlers twice, since both DisableTermPage and
    ''' ReLoadDealPage ask for them.
    ''' </summary>
    Private _AreTermPageHandlersAdded As Boolean = False

    Private Sub AddHandlersToTermPage()
        ' Without this guard, each event would run its handler once per attachment.
        If _AreTermPageHandlersAdded Then Return
        _AreTermPageHandlersAdded = True
        ' All three deal boxes share one TextChanged handler. Likewise, the two rent-up radio
        ' buttons share one CheckedChanged handler.
        AddHandler txtDeal1.TextChanged, AddressOf txtDeal1_TextChanged
        AddHandler txtDeal2.TextChanged, AddressOf txtDeal1_TextChanged
        AddHandler txtDeal3.TextChanged, AddressOf txtDeal1_TextChanged

        AddHandler txtAuthCode.TextChanged, AddressOf txtAuthCode_TextChanged
        AddHandler txtAuthCode.Validating, AddressOf txtAuthCode_Validating
        AddHandler chkDoNotUseAuthCode.CheckedChanged, AddressOf chkDoNotUseAuthCode_CheckedChanged

        AddHandler txtDeposit.KeyPress, AddressOf txtDeposit_KeyPress

        AddHandler rbtnRentDefineAtEnd.CheckedChanged, AddressOf rbtnRentDefineAtEnd_CheckedChanged
        AddHandler rbtnRentUp.CheckedChanged, AddressOf rbtnRentUpToListPrice_CheckedChanged
        AddHandler rbtnRentUpToListPrice.CheckedChanged, AddressOf rbtnRentUpToListPrice_CheckedChanged
    End Sub

    ''' <summary>
    ''' Unchecking the box fires its CheckedChanged handler whenever the value actually changes. The
    ''' tenancy's auth code, deposit, term label and suite allocations are then shown.
    ''' </summary>
    Private Sub LoadBasedOnTenancy()
        chkDoNotUseAuthCode.Checked = False
        If SelectedProposedTenancy IsNot Nothing Then
            With SelectedProposedTenancy
                txtAuthCode.Text = .Deal.AuthCode
                txtDeposit.Text = .InitialInvoice.SecurityDeposit
                lblTotalTerm.Text = .InitialTerm & " Month(s)"
                dgSuiteAllocation.DataSource = .GetAllSuiteAllocations
            End With
        End If
    End Sub

    ''' <summary>
    ''' The periods are listed in descending order: first 12 to 1, second 11 to 0, third 10 to 0.
    ''' The default 12-month term matches the first item of cboFirst, while a term such as 24
    ''' matches nothing and leaves it unselected.
    ''' </summary>
    Private Sub LoadPeriodDLList()
        For i As Integer = 12 To 1 Step -1
            cboFirst.Items.Add(i)
        Next
        SetSelectedMonthForPeriodDL(CInt(cboTerm.SelectedItem), 1)

        For i As Integer = 11 To 0 Step -1
            cboSecond.Items.Add(i)
        Next
        SetSelectedMonthForPeriodDL(0, 2)

        For i As Integer = 10 To 0 Step -1
            cboThird.Items.Add(i)
        Next
        SetSelectedMonthForPeriodDL(0, 3)
    End Sub

    ''' <summary>
    ''' Checking the box means a manual deal: the auth code box is disabled, and the period combos,
    ''' deal percentages and comment become editable and reachable by Tab. Unchecking does the
    ''' reverse.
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

        UpdateDiscountPeriodByAuthCode()
    End Sub

    ''' <summary>
    ''' BreakDown picks the combo and must be 1, 2 or 3, or PeriodDL stays Nothing. Items are
    ''' compared as strings with the month, and the last match wins. With no match, SelectedIndex
    ''' stays -1, which clears the selection.
    ''' </summary>
    Private Sub SetSelectedMonthForPeriodDL(ByVal SelectedMonth As Integer, ByVal BreakDown As Integer)
        Dim PeriodDL As ComboBox = Nothing
        Dim i As Integer
        Dim SelectedIndex As Integer
        Select Case BreakDown
            Case 1
                PeriodDL = cboFirst
            Case 2
                PeriodDL = cboSecond
            Case 3
                PeriodDL = cboThird
        End Select

        SelectedIndex = -1
        For Each Item As Object In PeriodDL.Items
            If CType(Item, String) = SelectedMonth.ToString Then
                SelectedIndex = i
            End If
            i += 1
        Next
        PeriodDL.SelectedIndex = SelectedIndex
    End Sub

#End Region

End Class
