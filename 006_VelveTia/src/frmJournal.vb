' Provides the add and edit form for a client journal. The form records a net amount and splits it
' across five buckets: the open period, the periods one, two and three back, and the unpaid
' deposit. Each bucket has three textboxes holding the balance before, the amount allocated and
' the balance after, read and written through Decimal properties. ShowAdd or ShowEdit must run
' first because they set CurrentMode and _Period, which period labels, journal types, date limits
' and balance loading all depend on. Entering a client reloads the balances, and entering a net
' amount splits it across the buckets. The 30, 60, 90 and current bucket boxes can be unlocked to
' take the remainder, and OK saves only when the allocations add up to the net amount.
Imports OTIISSystemLib
Imports ValbeRel

Partial Public Class frmJournal

    ''' <summary>
    ''' Chosen by ShowAdd or ShowEdit; balance loading, validation and saving all branch on it.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Set from the journal in Edit mode; in Add mode it is set by client code validation or the
    ''' search dialog, and stays Nothing until a known code is entered, which ValidateEntry rejects.
    ''' </summary>
    Private _Client As Client
    ''' <summary>
    ''' The site's open period at the time the form is shown; GetPreviousPeriod(1), (2) and (3) on
    ''' it feed the 30, 60 and 90 day buckets.
    ''' </summary>
    Private _Period As AccountPeriod
    ''' <summary>
    ''' Only assigned by ShowEdit and stays Nothing in Add mode, so every read of it here sits
    ''' behind an Edit mode check or an Edit-only path.
    ''' </summary>
    Private _Journal As Journal
    Private CurrentMode As Mode
    ''' <summary>
    ''' ShowEdit fills these from the journal: _30days from the open period, _60days and _90daysOver
    ''' from one and two periods back, _Current from three back, and _Deposit from the deposit
    ''' allocation.
    ''' </summary>
    Private _30days, _60days, _90daysOver, _Current, _Deposit As Decimal

    ''' <summary>
    ''' Open period balance before this journal. The getter parses the trimmed text through
    ''' FormatDecimalValue. When the site currency has no decimals, the setter writes Math.Floor of
    ''' the value, so 125.75 shows as 125 and -125.75 as -126.
    ''' </summary>
    Private Property IvBalance() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtIvBalance.Text.Trim)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                Me.txtIvBalance.Text = Value
            Else
                Me.txtIvBalance.Text = Math.Floor(Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern for the bucket one period back.
    ''' </summary>
    Private Property IvBalance30() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtIvBalance30.Text.Trim)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                Me.txtIvBalance30.Text = Value
            Else
                Me.txtIvBalance30.Text = Math.Floor(Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern for the bucket two periods back.
    ''' </summary>
    Private Property IvBalance60() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtIvBalance60.Text.Trim)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                Me.txtIvBalance60.Text = Value
            Else
                Me.txtIvBalance60.Text = Math.Floor(Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern for the bucket three periods back.
    ''' </summary>
    Private Property IvBalance90() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtIvBalance90.Text.Trim)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                Me.txtIvBalance90.Text = Value
            Else
                Me.txtIvBalance90.Text = Math.Floor(Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern for the client's unpaid deposit.
    ''' </summary>
    Private Property IvBalanceDep() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtIvBalanceDep.Text.Trim)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                Me.txtIvBalanceDep.Text = Value
            Else
                Me.txtIvBalanceDep.Text = Math.Floor(Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Part of the net amount applied to the open period; new balance is balance plus allocation,
    ''' so a negative allocation lowers the balance.
    ''' </summary>
    Private Property Allocated() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtAllocated.Text.Trim)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                Me.txtAllocated.Text = Value
            Else
                Me.txtAllocated.Text = Math.Floor(Value)
            End If
        End Set
    End Property

    Private Property Allocated30() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtAllocated30.Text.Trim)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                Me.txtAllocated30.Text = Value
            Else
                Me.txtAllocated30.Text = Math.Floor(Value)
            End If
        End Set
    End Property

    Private Property Allocated60() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtAllocated60.Text.Trim)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                Me.txtAllocated60.Text = Value
            Else
                Me.txtAllocated60.Text = Math.Floor(Value)
            End If
        End Set
    End Property

    Private Property Allocated90() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtAllocated90.Text.Trim)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                Me.txtAllocated90.Text = Value
            Else
                Me.txtAllocated90.Text = Math.Floor(Value)
            End If
        End Set
    End Property
    Private Property AllocatedDep() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtAllocatedDep.Text.Trim)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                Me.txtAllocatedDep.Text = Value
            Else
                Me.txtAllocatedDep.Text = Math.Floor(Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Balance after the journal; unlike the before and allocated getters, this reads the text
    ''' without trimming it.
    ''' </summary>
    Private Property NewBalance() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtNewBalance.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                Me.txtNewBalance.Text = Value
            Else
                Me.txtNewBalance.Text = Math.Floor(Value)
            End If
        End Set
    End Property

    Private Property NewBalance30() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtNewBalance30.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                Me.txtNewBalance30.Text = Value
            Else
                Me.txtNewBalance30.Text = Math.Floor(Value)
            End If
        End Set
    End Property

    Private Property NewBalance60() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtNewBalance60.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                Me.txtNewBalance60.Text = Value
            Else
                Me.txtNewBalance60.Text = Math.Floor(Value)
            End If
        End Set
    End Property

    Private Property NewBalance90() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtNewBalance90.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                Me.txtNewBalance90.Text = Value
            Else
                Me.txtNewBalance90.Text = Math.Floor(Value)
            End If
        End Set
    End Property

    Private Property NewBalanceDep() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtNewBalanceDep.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                Me.txtNewBalanceDep.Text = Value
            Else
                Me.txtNewBalanceDep.Text = Math.Floor(Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Total journal amount. A positive value goes entirely to the open period, while zero or
    ''' negative is spread by AllocateNetAmountOnEach.
    ''' </summary>
    Private Property NetAmount() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(Me.txtNetAmount.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                Me.txtNetAmount.Text = Value
            Else
                Me.txtNetAmount.Text = Math.Floor(Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Passes a computed value through the same string parsing used for typed text, so sums are
    ''' normalised the same way as entered amounts.
    ''' </summary>
    Private Function RoundDecimal(ByVal value As Decimal) As Decimal
        Return CurrentSite.FormatDecimalValue(CStr(value))
    End Function

    ''' <summary>
    ''' Returns only the date part of the picker value.
    ''' </summary>
    Private Property TransDate() As DateTime
        Get
            Return DTPTrans.Value.Date
        End Get
        Set(ByVal Value As DateTime)
            DTPTrans.Value = Value
        End Set
    End Property

    ''' <summary>
    ''' _Period must be set before LoadPeriodDisplay and SetTransDateValue, which both dereference
    ''' it. ResetReceiptRow then zeroes the balances because no client is chosen yet. The form is
    ''' shown modeless.
    ''' </summary>
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add

        txtSiteName.Text = CurrentSite.SiteName
        txtClientName.Text = ""
        ' Placeholder until a number is produced on save.
        txtReceiptNo.Text = "<Calculated>"
        txtClient.Text = ""
        _Period = CurrentSite.GetOpenPeriod
        StatusBar1.Panels(1).Text = "Period: " & _Period.ToDescription
        LoadPeriodDisplay()
        LoadJournalType()
        Me.SetLockTextBox()
        Me.SetTransDateValue()
        ResetReceiptRow()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Loads an existing journal, derives its balances and then locks the client and date controls
    ''' so only amounts, notes and type can change.
    ''' </summary>
    Friend Sub ShowEdit(ByVal Journal As Journal)

        CurrentMode = Mode.Edit

        _Journal = Journal
        Me.Text = "O.T.I.I.S -Edit Journal-"
        _Client = _Journal.Client

        _Period = CurrentSite.GetOpenPeriod

        txtSiteName.Text = CurrentSite.SiteName
        txtClientName.Text = _Journal.Client.CompanyName

        ' A negative journal number is shown as "Not Saved"; CInt requires JournalNo to be
        ' numeric.
        If CInt(_Journal.JournalNo) < 0 Then
            txtReceiptNo.Text = "Not Saved"
        Else
            txtReceiptNo.Text = _Journal.JournalNo
        End If
        txtClient.Text = _Journal.Client.ClientCode
        ' Setting txtClient.Text above raises TextChanged, whose ResetReceiptRow blanks notes and
        ' net amount, so both are filled after the client code.
        txtNotes.Text = _Journal.Notes
        ' Written straight to the textbox, bypassing the NetAmount setter and its flooring.
        txtNetAmount.Text = _Journal.AmountPaid

        Me.SetTransDateValue()

        LoadPeriodDisplay()
        LoadJournalType()
        ' Needs _Journal, _Client and _Period already set, since LoadBalanceForEdit reads all
        ' three.
        ReloadBalance()

        StatusBarPanel1.Text = "Edit Journal in Current Period"
        StatusBar1.Panels(1).Text = "Period: " & _Period.ToDescription

        ' Re-locks the client box after ResetReceiptRow made it editable.
        txtClient.ReadOnly = True
        txtClientName.ReadOnly = True
        btnSearchClient.Enabled = False
        DTPTrans.Enabled = False
        Me.SetLockTextBox()
        Me.Show()
        Me.txtAllocated90.Focus()

        _30days = _Journal.GetAllocatedAmt(_Period)
        _60days = _Journal.GetAllocatedAmt(_Period.GetPreviousPeriod(1))
        _90daysOver = _Journal.GetAllocatedAmt(_Period.GetPreviousPeriod(2))
        _Current = _Journal.GetAllocatedAmt(_Period.GetPreviousPeriod(3))
        _Deposit = _Journal.AllocatedAmtForDeposit
    End Sub

    ''' <summary>
    ''' Fills the combo with journal types whose ID is below 5. In Edit mode it selects the
    ''' journal's type by its position in that filtered list; if the journal's type is not found,
    ''' index 0 is selected. For example, if the filtered IDs are 1, 2, 3, 4 and the journal type is
    ''' 3, index 2 is selected. btnOK passes the combo index to theSystem.GetJournalType, so combo
    ''' order must match the system list order.
    ''' </summary>
    Private Sub LoadJournalType()
        Dim i, selectedIndex As Integer
        Dim theJournalType As JournalType
        Dim theJournalTypes As New ArrayList

        'JournalType < 5 because JournalTypeID = 5 and above is reserved for system use
        For i = 0 To theSystem.JournalTypeCount - 1
            theJournalType = theSystem.GetJournalType(i)
            If theJournalType.JournalTypeID < 5 Then
                theJournalTypes.Add(theJournalType)
            End If
        Next

        For i = 0 To theJournalTypes.Count - 1
            theJournalType = theJournalTypes.Item(i)
            ' Items are appended without clearing, so a second call would duplicate them; each
            ' Show method calls this once.
            cboJournalType.Items.Add(theJournalType.Description)
            If CurrentMode = Mode.Edit AndAlso theJournalType.JournalTypeID = _Journal.JournalType Then
                selectedIndex = i
            End If
        Next

        If selectedIndex > 0 Then
            cboJournalType.SelectedIndex = selectedIndex
        Else
            cboJournalType.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Labels the current column and the three earlier columns; "---" appears where
    ''' GetPreviousPeriod returns Nothing, such as when fewer than three earlier periods exist.
    ''' </summary>
    Private Sub LoadPeriodDisplay()
        lblCurrent.Text = _Period.ToDescription
        If _Period.GetPreviousPeriod(1) Is Nothing Then
            lbl30days.Text = "---"
        Else
            lbl30days.Text = _Period.GetPreviousPeriod(1).ToDescription
        End If

        If _Period.GetPreviousPeriod(2) Is Nothing Then
            lbl60days.Text = "---"
        Else
            lbl60days.Text = _Period.GetPreviousPeriod(2).ToDescription
        End If

        If _Period.GetPreviousPeriod(3) Is Nothing Then
            lbl90days.Text = "---"
        Else
            lbl90days.Text = _Period.GetPreviousPeriod(3).ToDescription
        End If
    End Sub

    ''' <summary>
    ''' Zeroing every box first keeps a previous client's figures from persisting. It also makes the
    ''' Allocated values read as 0 when LoadCurrentBalanceForAdd adds them.
    ''' </summary>
    Private Sub ReloadBalance()
        ' Reset all the textboxes that is used to display balances
        IvBalance90 = 0
        IvBalance60 = 0
        IvBalance30 = 0
        IvBalance = 0
        IvBalanceDep = 0

        NewBalance90 = 0
        NewBalance60 = 0
        NewBalance30 = 0
        NewBalance = 0
        NewBalanceDep = 0

        Allocated90 = 0
        Allocated60 = 0
        Allocated30 = 0
        Allocated = 0
        AllocatedDep = 0

        If CurrentMode = Mode.Add Then
            LoadCurrentBalanceForAdd()
        ElseIf CurrentMode = Mode.Edit Then
            LoadBalanceForEdit()
        End If
    End Sub

    ''' <summary>
    ''' With no client, all boxes remain zero. Otherwise each before-balance is loaded and the
    ''' after-balance starts equal to it, since allocations were just zeroed; an outstanding balance
    ''' of 500 shows 500 in both.
    ''' </summary>
    Private Sub LoadCurrentBalanceForAdd()
        If Not _Client Is Nothing Then

            ' Normal Invoice Balance
            IvBalance = _Client.GetCurrentOutStandingBalance
            NewBalance = RoundDecimal(IvBalance + Me.Allocated)

            ' Each older bucket asks the client for the balance of a progressively earlier period,
            ' using the matching OutStandingType.
            IvBalance30 = _Client.GetOutStandingBalance(_Period.GetPreviousPeriod(1), OutStandingType.eDays30)
            NewBalance30 = RoundDecimal(IvBalance30 + Allocated30)

            IvBalance60 = _Client.GetOutStandingBalance(_Period.GetPreviousPeriod(2), OutStandingType.eDays60)
            NewBalance60 = RoundDecimal(IvBalance60 + Allocated60)

            IvBalance90 = _Client.GetOutStandingBalance(_Period.GetPreviousPeriod(3), OutStandingType.eDays90)
            NewBalance90 = RoundDecimal(IvBalance90 + Allocated90)

            IvBalanceDep = _Client.CurrentUnpaidDeposit
            NewBalanceDep = RoundDecimal(IvBalanceDep + AllocatedDep)
        End If
    End Sub

    ''' <summary>
    ''' Treats the client's stored balances as already including this journal, so they are shown as
    ''' after-balances and the before-balance is derived by subtracting the allocation. For example,
    ''' outstanding 300 with a current allocation of -200 gives a before-balance of 500.
    ''' </summary>
    Private Sub LoadBalanceForEdit()
        NewBalance = _Client.GetCurrentOutStandingBalance
        Allocated = _Journal.AllocatedAmtForCurrent
        IvBalance = (_Client.GetCurrentOutStandingBalance - Allocated)

        Allocated30 = _Journal.GetAllocatedAmt(_Period.GetPreviousPeriod(1))
        NewBalance30 = _Client.GetOutStandingBalance(_Period.GetPreviousPeriod(1), OutStandingType.eDays30)
        IvBalance30 = (NewBalance30 - Allocated30)

        Allocated60 = _Journal.GetAllocatedAmt(_Period.GetPreviousPeriod(2))
        NewBalance60 = _Client.GetOutStandingBalance(_Period.GetPreviousPeriod(2), OutStandingType.eDays60)
        IvBalance60 = (NewBalance60 - Allocated60)

        ' The oldest bucket reads its allocation through GetAllocatedAmtFor90daysOver instead of
        ' GetAllocatedAmt.
        Allocated90 = _Journal.GetAllocatedAmtFor90daysOver(_Period.GetPreviousPeriod(3))
        NewBalance90 = _Client.GetOutStandingBalance(_Period.GetPreviousPeriod(3), OutStandingType.eDays90)
        IvBalance90 = (NewBalance90 - Allocated90)

        AllocatedDep = _Journal.AllocatedAmtForDeposit
        NewBalanceDep = _Client.CurrentUnpaidDeposit
        IvBalanceDep = (NewBalanceDep - AllocatedDep)

    End Sub

    ''' <summary>
    ''' Runs from ShowAdd, F2 and every non-empty change to the client code, so typing a code also
    ''' blanks notes and net amount.
    ''' </summary>
    Private Sub ResetReceiptRow()
        txtNetAmount.Text = 0
        txtNotes.Text = ""

        'to prevent user does not enter the client code
        txtClient.ReadOnly = False

        ReloadBalance()

        StatusBarPanel1.Text = "Enter Receipt Details"
        txtClient.Focus()
    End Sub

    ''' <summary>
    ''' Transactions may be dated into the period until seven days after it ends, judged by server
    ''' time. In Add mode within that window, the earliest date is the period's TransStartDate. Past
    ''' it, the date jumps to server time and the earliest date becomes end plus 7. For example, if
    ''' a period ends on day 31 and server time is ten days later, the picker shows server time with
    ''' minimum day 7 of the next month.
    ''' </summary>
    Private Sub SetTransDateValue()
        If CurrentMode = Mode.Add Then
            If (_Period.EndDate.AddDays(7) > OTIISServerTime()) Then
                DTPTrans.MinDate = _Period.TransStartDate
            Else
                ' Value is set before MinDate so the picker never holds a value below its new
                ' minimum.
                DTPTrans.Value = OTIISServerTime()
                DTPTrans.MinDate = _Period.EndDate.AddDays(7)
            End If
        ElseIf CurrentMode = Mode.Edit Then
            ' In Edit mode, the journal's own date is shown unless the window has passed. In that
            ' case it is replaced by server time, except journals dated before end plus 7 keep
            ' their date and the picker is disabled.
            If (_Period.EndDate.AddDays(7) > OTIISServerTime()) Then
                DTPTrans.Value = _Journal.TransDate
            Else
                DTPTrans.Value = OTIISServerTime()
                If _Journal.TransDate < _Period.EndDate.AddDays(7) Then
                    DTPTrans.Value = _Journal.TransDate
                    DTPTrans.Enabled = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Disables every entry control and OK, leaving only Cancel usable.
    ''' </summary>
    Private Sub SetReadOnly()
        txtIvBalance90.Enabled = False
        txtIvBalance60.Enabled = False
        txtIvBalance30.Enabled = False
        txtIvBalance.Enabled = False
        txtIvBalanceDep.Enabled = False

        txtNewBalance90.Enabled = False
        txtNewBalance60.Enabled = False
        txtNewBalance30.Enabled = False
        txtNewBalance.Enabled = False
        txtNewBalanceDep.Enabled = False

        txtAllocated.Enabled = False
        txtAllocated90.Enabled = False
        txtAllocated60.Enabled = False
        txtAllocated30.Enabled = False
        txtAllocatedDep.Enabled = False

        txtNotes.Enabled = False
        txtNetAmount.Enabled = False
        txtClient.Enabled = False
        txtClientName.Enabled = False
        btnSearchClient.Enabled = False

        btnOK.Enabled = False
        btnCancel.Focus()
    End Sub

    ''' <summary>
    ''' An empty ContextMenu replaces the default edit menu, removing right-click paste into the
    ''' amount boxes; typed keys are filtered by the KeyPress handler instead.
    ''' </summary>
    Private Sub SetLockTextBox()
        Me.txtAllocated.ContextMenu = New ContextMenu
        Me.txtAllocated30.ContextMenu = New ContextMenu
        Me.txtAllocated60.ContextMenu = New ContextMenu
        Me.txtAllocated90.ContextMenu = New ContextMenu
        Me.txtNetAmount.ContextMenu = New ContextMenu
    End Sub

    ''' <summary>
    ''' Opens the client picker seeded with the typed code. On OK, setting the code raises
    ''' TextChanged (row reset), and txtClient_Validated is then called directly to reload balances,
    ''' since focus never left the box.
    ''' </summary>
    Private Sub btnSearchClient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim currClientSelect As New frmSelectClient
        currClientSelect.ShowAllClientsDialog(txtClient.Text.Trim)

        If currClientSelect.DialogResult = Windows.Forms.DialogResult.OK Then
            _Client = currClientSelect.Client
            txtClient.Text = currClientSelect.Client.ClientCode
            txtClientName.Text = _Client.CompanyName
            txtClient_Validated(sender, e)
        End If

        currClientSelect.Dispose()
        txtClient.Focus()
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' In Edit mode the search button is disabled, which also turns off these shortcuts.
        If Not btnSearchClient.Enabled Then Exit Sub
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        End If

        If e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Fires on each keystroke, so every edit of a non-empty code clears the row and reloads
    ''' balances.
    ''' </summary>
    Private Sub txtClient_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        If txtClient.Text.Trim.Length > 0 Then ResetReceiptRow()
    End Sub

    ''' <summary>
    ''' F2 clears the entry row without closing the form.
    ''' </summary>
    Private Sub frmReceipt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F2 Then ResetReceiptRow()
    End Sub

    ''' <summary>
    ''' Alt+Z opens a larger editor for the notes; the text is replaced only if the dialog returns
    ''' OK.
    ''' </summary>
    Private Sub txtNotes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNotes.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            Dim descriptionDialog As New frmDescription
            descriptionDialog.ShowDescription(txtNotes.Text)

            If descriptionDialog.DialogResult = Windows.Forms.DialogResult.OK Then
                txtNotes.Text = descriptionDialog.Desc
                txtNotes.SelectAll()
            End If
            descriptionDialog.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' In Add mode, focusing an existing code selects it so typing replaces it.
    ''' </summary>
    Private Sub txtClient_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.GotFocus
        If CurrentMode <> Mode.Edit Then
            If txtClient.Text.Trim.Length > 0 Then
                txtClient.SelectAll()
            End If
        End If
    End Sub

    ''' <summary>
    ''' In Add mode, clears _Client and looks up the trimmed upper-case code. Cancel is never set,
    ''' so focus can leave with an unknown code; ValidateEntry blocks saving in that case.
    ''' </summary>
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        If Me.CurrentMode <> Mode.Edit Then

            _Client = Nothing
            If txtClient.Text.Trim.Length <= 0 Then
                e.Cancel = False
            Else

                _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)

                If _Client Is Nothing Then
                    StatusBarPanel1.Text = "Client not found in the System"
                Else
                    txtClientName.Text = _Client.CompanyName
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Reloads balances for whatever _Client the lookup left (zeros if none), then normalises the
    ''' code to upper case and zeroes the net amount for a found client.
    ''' </summary>
    Private Sub txtClient_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.Validated

        'refresh form based on the client inserted
        If Me.CurrentMode <> Mode.Edit Then

            ReloadBalance()
            If Not _Client Is Nothing Then
                txtClient.Text = _Client.ClientCode.ToUpper
                NetAmount = 0D
            End If

        End If

    End Sub


    ''' <summary>
    ''' Selecting all on focus or click lets a new amount overwrite the old one.
    ''' </summary>
    Private Sub txtTextField_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNetAmount.GotFocus, txtNetAmount.Click
        If TypeOf sender Is TextBox Then
            Dim txtbox As TextBox = CType(sender, TextBox)
            txtbox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Re-splits only when the net amount differs from the sum of all five allocations, so manual
    ''' splits that already add up survive. For example, with allocations totalling 100 and net
    ''' amount 100 nothing changes, but net amount 150 triggers a new split.
    ''' </summary>
    Private Sub txtNetAmount_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNetAmount.Validated

        If Me.NetAmount <> (Me.Allocated + Me.Allocated90 + Me.Allocated60 + Me.Allocated30 + AllocatedDep) Then
            AllocateNetAmountOnEach(Me.NetAmount)
        End If
    End Sub

    ''' <summary>
    ''' A positive amount goes entirely to the open period, and the other buckets are zeroed. Zero
    ''' or negative is applied first to the unpaid deposit, then to the 90, 60 and 30 day balances
    ''' from oldest to newest, with the remainder going to the open period.
    ''' </summary>
    Private Sub AllocateNetAmountOnEach(ByVal theNetAmount As Decimal)
        If theNetAmount > 0 Then
            Me.AllocatedDep = 0D
            Me.NewBalanceDep = RoundDecimal(Me.IvBalanceDep + Me.AllocatedDep)
            Me.Allocated30 = 0D
            Me.Allocated60 = 0D
            Me.Allocated90 = 0D
            Me.Allocated = RoundDecimal(theNetAmount)
            Me.NewBalance = RoundDecimal(Me.IvBalance + Me.Allocated)
        Else
            ' Index 0, 1 and 2 stand for the 90, 60 and 30 day buckets, matching the order in
            ' balanceArr.
            Dim allocatedAmts(2) As Decimal
            Dim balanceArr() As Decimal = {Me.IvBalance90, Me.IvBalance60, Me.IvBalance30}
            Dim currAmount As Decimal = theNetAmount, i As Integer

            'to ensure the security deposit is deduct first before the credit note account

            _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)

            ' The deposit is taken only when the credit covers it in full. For example, net -300
            ' with deposit 100 leaves -200, allocates -100 and leaves a deposit balance of 0. With
            ' net -50 the deposit allocation is 0 and all -50 moves on.
            If theNetAmount < 0 AndAlso Me.IvBalanceDep > 0 Then

                If (-currAmount) >= IvBalanceDep Then

                    currAmount += IvBalanceDep
                    AllocatedDep = -IvBalanceDep
                    NewBalanceDep = IvBalanceDep + AllocatedDep
                Else
                    AllocatedDep = 0
                    NewBalanceDep = IvBalanceDep

                End If

            End If

            ' Skips buckets with no positive balance. When a balance covers the remaining credit,
            ' it takes all of it and the loop stops; otherwise it takes minus its balance. For
            ' example, -200 left against 50 then 400 gives -50, then -150, leaving 0.
            For i = 0 To 2
                If balanceArr(i) > 0 Then
                    If (balanceArr(i) - (-currAmount)) >= 0 Then
                        allocatedAmts(i) = currAmount
                        currAmount -= allocatedAmts(i)
                        Exit For
                    Else
                        allocatedAmts(i) = -balanceArr(i)
                        currAmount += balanceArr(i)
                    End If
                End If
            Next i

            ' Subtracting the negated allocation equals adding it, so the after-balance is the
            ' before-balance plus the allocation: 50 plus -50 gives 0.
            Me.Allocated90 = RoundDecimal(allocatedAmts(0))
            Me.NewBalance90 = RoundDecimal(Me.IvBalance90 - -allocatedAmts(0))
            Me.Allocated60 = RoundDecimal(allocatedAmts(1))
            Me.NewBalance60 = RoundDecimal(Me.IvBalance60 - -allocatedAmts(1))

            Me.Allocated30 = RoundDecimal(allocatedAmts(2))
            Me.NewBalance30 = RoundDecimal(Me.IvBalance30 - -allocatedAmts(2))
            ' Whatever credit the older buckets could not absorb lands here, even when that pushes
            ' the open period below zero.
            Me.Allocated = RoundDecimal(currAmount)

            Me.NewBalance = RoundDecimal(Me.IvBalance - -Me.Allocated)


        End If
    End Sub

    ''' <summary>
    ''' With a non-zero current allocation, the five allocations must add up to the net amount.
    ''' Otherwise the box is reopened and focus is held; a zero allocation skips the check.
    ''' </summary>
    Private Sub txtAllocated_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtAllocated.Validating
        If Me.Allocated <> 0 Then
            Dim allocatedAmts() As Decimal = {Me.Allocated90, Me.Allocated60, Me.Allocated30, Me.Allocated, Me.AllocatedDep}, i As Integer
            Dim totalAllocated As Decimal

            For i = 0 To 4
                totalAllocated += allocatedAmts(i)
            Next i

            If Me.NetAmount <> totalAllocated Then
                StatusBarPanel1.Text = "Total of Allocated amount must be equal to Net Amount"
                txtAllocated.BackColor = System.Drawing.Color.White
                txtAllocated.ReadOnly = False
                txtAllocated.SelectAll()
                txtAllocated.Focus()
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub txtAllocated_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAllocated.Validated
        ' sender is typed Object, so these property sets are late bound. They lock the box again
        ' after editing.
        sender.ReadOnly = True
        sender.BackColor = Color.LightGray
        If Me.Allocated <> 0 Then
            Me.NewBalance = Me.IvBalance + Me.Allocated
        End If
    End Sub

    ''' <summary>
    ''' Unlocks the box and fills it with the net amount minus the 90, 60 and 30 day allocations;
    ''' net -300 with -50, -150 and 0 gives -100.
    ''' </summary>
    Private Sub txtAllocated_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAllocated.DoubleClick
        txtAllocated.BackColor = System.Drawing.Color.White
        txtAllocated.ReadOnly = False
        txtAllocated.Text = RoundDecimal(Me.NetAmount - (Me.Allocated90 + Me.Allocated60 + Me.Allocated30))
    End Sub

    ''' <summary>
    ''' F5 behaves like a double-click.
    ''' </summary>
    Private Sub txtAllocated_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAllocated.KeyDown
        If e.KeyCode = Keys.F5 Then

            txtAllocated_DoubleClick(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Handles the 30, 60 and 90 day boxes, choosing the bucket by Tag. The after-balance is
    ''' recomputed only when before minus allocation is not negative; for example, 200 and -50 gives
    ''' an after-balance of 150. The box is then locked and the open period's after-balance
    ''' refreshed.
    ''' </summary>
    Private Sub txtAllocated30_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAllocated30.Validated, txtAllocated60.Validated, txtAllocated90.Validated
        Dim textBox As TextBox
        If TypeOf sender Is TextBox Then
            textBox = CType(sender, TextBox)

            Select Case CStr(textBox.Tag)
                Case "30"
                    If Me.IvBalance30 - Me.Allocated30 >= 0 Then Me.NewBalance30 = RoundDecimal(Me.IvBalance30 + Me.Allocated30)
                Case "60"
                    If Me.IvBalance60 - Me.Allocated60 >= 0 Then Me.NewBalance60 = RoundDecimal(Me.IvBalance60 + Me.Allocated60)
                Case "90"
                    If Me.IvBalance90 - Me.Allocated90 >= 0 Then Me.NewBalance90 = RoundDecimal(Me.IvBalance90 + Me.Allocated90)
            End Select

            textBox.ReadOnly = True
            textBox.BackColor = Color.LightGray
            Me.NewBalance = RoundDecimal(Me.IvBalance + Me.Allocated)
        End If
    End Sub

    ''' <summary>
    ''' Checks all three older boxes, not just the sender. The first non-numeric one is selected and
    ''' focus stays put.
    ''' </summary>
    Private Sub txtAllocated30_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtAllocated30.Validating, txtAllocated60.Validating, txtAllocated90.Validating
        If TypeOf sender Is TextBox Then
            Dim textBox As TextBox = CType(sender, TextBox)
            For Each textBox In New TextBox() {txtAllocated90, txtAllocated60, txtAllocated30}
                If TypeOf textBox Is TextBox AndAlso Not IsNumeric(textBox.Text.Trim) Then
                    StatusBarPanel1.Text = "Amount must be numeric value"
                    textBox.SelectAll()
                    e.Cancel = True
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Unlocks the clicked box and fills it through AllocateAmount using its Tag.
    ''' </summary>
    Private Sub txtAllocated30_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAllocated30.DoubleClick, txtAllocated60.DoubleClick, txtAllocated90.DoubleClick
        If TypeOf sender Is TextBox Then
            Dim textBox As TextBox = CType(sender, TextBox)
            textBox.BackColor = Color.White
            textBox.ReadOnly = False
            AllocateAmount(CStr(textBox.Tag))
        End If
    End Sub

    ''' <summary>
    ''' F5 behaves like a double-click.
    ''' </summary>
    Private Sub txtAllocated30_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAllocated30.KeyDown, txtAllocated60.KeyDown, txtAllocated90.KeyDown
        If e.KeyCode = Keys.F5 Then
            txtAllocated30_DoubleClick(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' The remainder is the net amount minus the other two older buckets and the open period; the
    ''' deposit allocation is not included. A zero remainder leaves the bucket unchanged. A positive
    ''' remainder goes straight into the 30 or 60 day bucket. Otherwise the remainder is used when
    ''' the before-balance is at least that large, else the before-balance is used. The final
    ''' assignment sets the after-balance to before plus allocation. For example, net -300 with -50,
    ''' -150 and 0 elsewhere gives -100 for the 30 day bucket and an after-balance of 100 from 200.
    ''' </summary>
    Private Sub AllocateAmount(ByVal Tag As String)
        Dim allocatedAmt As Decimal
        Select Case Tag
            Case "30"
                allocatedAmt = RoundDecimal(Me.NetAmount - (Me.Allocated90 + Me.Allocated60 + Me.Allocated))
                If allocatedAmt = 0 Then Exit Sub
                If allocatedAmt > 0 Then
                    Me.Allocated30 = RoundDecimal(allocatedAmt)
                    Me.NewBalance30 = RoundDecimal(Me.IvBalance30 + Me.Allocated30)
                    Exit Sub
                ElseIf Me.IvBalance30 >= allocatedAmt Then
                    Me.Allocated30 = RoundDecimal(allocatedAmt)
                    Me.NewBalance30 = RoundDecimal(Me.IvBalance30 - Me.Allocated30)
                Else
                    Me.Allocated30 = RoundDecimal(Me.IvBalance30)
                End If
                Me.NewBalance30 = RoundDecimal(Me.IvBalance30 + Me.Allocated30)
            Case "60"
                allocatedAmt = RoundDecimal(Me.NetAmount - (Me.Allocated90 + Me.Allocated30 + Me.Allocated))
                If allocatedAmt = 0 Then Exit Sub
                If allocatedAmt > 0 Then
                    Me.Allocated60 = RoundDecimal(allocatedAmt)
                    Me.NewBalance60 = RoundDecimal(Me.IvBalance60 + Me.Allocated60)
                    Exit Sub
                ElseIf Me.IvBalance60 >= allocatedAmt Then
                    Me.Allocated60 = RoundDecimal(allocatedAmt)
                    Me.NewBalance60 = RoundDecimal(Me.IvBalance60 - Me.Allocated60)
                Else
                    Me.Allocated60 = RoundDecimal(Me.IvBalance60)
                End If
                Me.NewBalance60 = RoundDecimal(Me.IvBalance60 + Me.Allocated60)
            Case "90"
                allocatedAmt = RoundDecimal(Me.NetAmount - (Me.Allocated60 + Me.Allocated30 + Me.Allocated))
                If allocatedAmt = 0 Then Exit Sub
                If Me.IvBalance90 >= allocatedAmt Then
                    Me.Allocated90 = RoundDecimal(allocatedAmt)
                    Me.NewBalance90 = RoundDecimal(Me.IvBalance90 + Me.Allocated90)
                Else
                    Me.Allocated90 = RoundDecimal(Me.IvBalance90)
                End If
                Me.NewBalance90 = RoundDecimal(Me.IvBalance90 + Me.Allocated90)
        End Select
    End Sub

    ''' <summary>
    ''' Closes without saving anything.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Saves only after ValidateEntry passes; on failure the form stays open with the message in
    ''' the status bar. Add mode creates the journal through the client, and Edit mode updates the
    ''' existing journal and its audit data.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            If CurrentMode = Mode.Add Then
                ' Passes DTPTrans.Value directly, including its time part, rather than TransDate.
                _Client.AddJournal(_Period, DTPTrans.Value, Me.NetAmount, Me.txtNotes.Text, Me.Allocated, Me.Allocated30, Me.Allocated60, Me.Allocated90, AllocatedDep, theSystem.GetJournalType(cboJournalType.SelectedIndex).JournalTypeID)
            ElseIf CurrentMode = Mode.Edit Then
                _Journal.AmountPaid = Me.NetAmount
                _Journal.Notes = Me.txtNotes.Text
                _Journal.JournalType = theSystem.GetJournalType(cboJournalType.SelectedIndex).JournalTypeID
                UpdateAllocatedAmt()
                _Journal.UpdateAuditData()
            End If

            Me.Close()
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' The four period amounts are keyed to the open period, and the deposit is updated separately.
    ''' </summary>
    Private Sub UpdateAllocatedAmt()

        _Journal.UpdateJournalAllocation(_Period, Allocated, Allocated30, Allocated60, Allocated90)
        _Journal.UpdateAllocatedDepositAmt(AllocatedDep)
    End Sub

    ''' <summary>
    ''' Runs checks in order, and the first failure focuses the offending control and returns False.
    ''' The checks are: client code, notes, known client, net amount present and numeric with no
    ''' decimals for a whole-unit currency, then each allocation. The last check is that the five
    ''' allocations add up to the net amount.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtClient.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter client code"
            txtClient.Focus()
            Return False
        ElseIf txtNotes.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Note cannot be blank"
            txtNotes.Focus()
            Return False
        ElseIf _Client Is Nothing Then
            StatusBarPanel1.Text = "Client Not Found"
            txtClient.SelectAll()
            txtClient.Focus()
            Return False
        ElseIf txtNetAmount.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter net amount allocated"
            txtNetAmount.Focus()
            Return False
        ElseIf Not IsNumeric(txtNetAmount.Text.Trim) Then
            StatusBarPanel1.Text = "Net Amount must be numeric value"
            txtNetAmount.SelectAll()
            txtNetAmount.Focus()
            Return False
        ElseIf Not CurrentSite.Country.Currency.UseDecimal And InStr(txtNetAmount.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
            StatusBarPanel1.Text = "cannot use decimal value for " & CurrentSite.Country.Currency.Description
            txtNetAmount.SelectAll()
            txtNetAmount.Focus()
            Return False
        Else
            Dim i As TextBox, allocatedAmts() As Decimal, j As Integer, totalAllocated As Decimal
            ' Checks the 90, 60, 30 day and deposit boxes together; the open period box is checked
            ' next with its own message.
            For Each i In New TextBox() {txtAllocated90, txtAllocated60, txtAllocated30, txtAllocatedDep}
                If TypeOf i Is TextBox Then
                    If Not IsNumeric(i.Text.Trim) Then
                        StatusBarPanel1.Text = "Net Amount must be numeric value"
                        i.SelectAll()
                        i.Focus()
                        Return False
                    ElseIf Not CurrentSite.Country.Currency.UseDecimal And InStr(i.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
                        StatusBarPanel1.Text = "cannot use decimal value for " & CurrentSite.Country.Currency.Description
                        i.SelectAll()
                        i.Focus()
                        Return False
                    End If
                End If
            Next
            If Not IsNumeric(txtAllocated.Text.Trim) Then
                StatusBarPanel1.Text = "Allocated value must be numeric value"
                txtAllocated.SelectAll()
                txtAllocated.Focus()
                Return False
            Else
                ' For example, -50, -150, -100, 0 and 0 add up to -300, which passes for a net
                ' amount of -300.
                allocatedAmts = New Decimal() {Me.Allocated90, Me.Allocated60, Me.Allocated30, Me.Allocated, Me.AllocatedDep}
                For j = 0 To 4
                    totalAllocated += allocatedAmts(j)
                Next
                If Me.NetAmount <> totalAllocated Then
                    txtNetAmount.SelectAll()
                    txtNetAmount.Focus()
                    StatusBarPanel1.Text = "Total of Allocated amount must be same as Net Amount"
                    Return False
                Else
                    Return True
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Filters keystrokes for the net amount and the four editable allocation boxes; a rejected key
    ''' sets e.Handled and shows a hint in the status bar.
    ''' </summary>
    Private Sub txtNetAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAllocated90.KeyPress, txtAllocated60.KeyPress, txtAllocated30.KeyPress, txtNetAmount.KeyPress, txtAllocated.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled = True Then StatusBarPanel1.Text = "Please enter numeric value"
    End Sub
End Class
