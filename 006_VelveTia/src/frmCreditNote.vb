' Records a new credit note for a client, or edits an existing one, and works out its net and
' gross amounts from the item's tax and withholding rates. The gross is then spread over four
' ageing buckets: over 90 days, 60 days, 30 days and the current period. The spread fills the
' oldest positive invoice balance first, and each bucket shows its invoice balance, allocated
' amount and new balance. ShowAdd or ShowEdit must run first, because they set CurrentMode and
' _Period, which ReloadBalance and LoadPeriodDisplay read. Every amount lives in a text box and is
' read back through a decimal property that floors values when the site currency has no decimals.
' OK saves through Client.AddCreditNote plus adjustment journals on add, or rewrites only the
' changed allocations on edit.
Imports OTIISSystemLib
Imports OTIISSystemLib.Globals
Imports OTIISSystemLib.CreditNote
Imports OTIISSystemLib.Journal
Imports System.ComponentModel

Public Class frmCreditNote

    ''' <summary>
    ''' Set by the client search, by txtClient_Validating or by ShowEdit. AllocateNetAmountOnEach
    ''' also looks it up again from the text in txtClient, so it follows whatever code is typed
    ''' there.
    ''' </summary>
    Private _Client As Client
    Private _Item As AvailableItem
    Private _ActivityGroup As ActivityGroup
    ''' <summary>
    ''' The site's open period. The 30, 60 and 90 day buckets are always its GetPreviousPeriod(1),
    ''' (2) and (3), and the current bucket is this period itself.
    ''' </summary>
    Private _Period As AccountPeriod
    Private _PeriodList As ArrayList
    Private _CreditNote As CreditNote
    ''' <summary>
    ''' Chooses between the add and edit loaders in ReloadBalance and the two save paths in
    ''' btnOK_Click. ResetCreditNoteRow sets it back to Add.
    ''' </summary>
    Private CurrentMode As Mode
    ''' <summary>
    ''' These four hold the allocations the credit note had when ShowEdit loaded it.
    ''' UpdateAllocatedAmt compares against them so that only buckets the user changed are written
    ''' back.
    ''' </summary>
    Private _30days As Decimal
    Private _60days As Decimal
    Private _90daysOver As Decimal
    Private _Current As Decimal

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " iNVOICE BALANCE AREA"

    ''' <summary>
    ''' The getter parses the box text through CurrentSite.FormatDecimalValue. The setter writes the
    ''' value as is when the currency uses decimals, and otherwise floors it, so 12.7 is shown as
    ''' 12. Every balance and allocation property below follows this same pattern.
    ''' </summary>
    Private Property IvBalance() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtIvBalance.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtIvBalance.Text = Value
                Return
            End If
            txtIvBalance.Text = Math.Floor(Value)
        End Set

    End Property

    ''' <summary>
    ''' The 30, 60 and 90 day invoice balance getters trim the text before parsing, which the
    ''' current-bucket getter and the allocation and new-balance getters do not.
    ''' </summary>
    Private Property IvBalance30() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtIvBalance30.Text.Trim)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtIvBalance30.Text = Value
                Return
            End If
            txtIvBalance30.Text = Math.Floor(Value)
        End Set
    End Property

    Private Property IvBalance60() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtIvBalance60.Text.Trim)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtIvBalance60.Text = Value
                Return
            End If
            txtIvBalance60.Text = Math.Floor(Value)
        End Set
    End Property

    Private Property IvBalance90() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtIvBalance90.Text.Trim)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtIvBalance90.Text = Value
                Return
            End If
            txtIvBalance90.Text = Math.Floor(Value)
        End Set
    End Property

#End Region

#Region " ALLOCATED AMOUNT SECTION "
    ''' <summary>
    ''' The current period's share of the credit note. The four Allocated boxes together are
    ''' expected to total GrossAmount, and ReloadBalance and the amount validators compare against
    ''' that total to decide whether to redo the spread.
    ''' </summary>
    Private Property Allocated() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtAllocated.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtAllocated.Text = Value
                Return
            End If
            txtAllocated.Text = Math.Floor(Value)
        End Set
    End Property

    Private Property Allocated30() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtAllocated30.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtAllocated30.Text = Value
                Return
            End If
            txtAllocated30.Text = Math.Floor(Value)
        End Set
    End Property

    Private Property Allocated60() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtAllocated60.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtAllocated60.Text = Value
                Return
            End If
            txtAllocated60.Text = Math.Floor(Value)
        End Set
    End Property

    Private Property Allocated90() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtAllocated90.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtAllocated90.Text = Value
                Return
            End If
            txtAllocated90.Text = Math.Floor(Value)
        End Set
    End Property
#End Region

#Region " NEW BALANCE AREA"

    ''' <summary>
    ''' The invoice balance left after the allocation, shown for each bucket.
    ''' </summary>
    Private Property NewBalance() As Decimal

        Get
            Return CurrentSite.FormatDecimalValue(txtNewBalance.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtNewBalance.Text = Value
                Return
            End If
            txtNewBalance.Text = Math.Floor(Value)
        End Set
    End Property

    Private Property NewBalance30() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtNewBalance30.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtNewBalance30.Text = Value
                Return
            End If
            txtNewBalance30.Text = Math.Floor(Value)
        End Set
    End Property

    Private Property NewBalance60() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtNewBalance60.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtNewBalance60.Text = Value
                Return
            End If
            txtNewBalance60.Text = Math.Floor(Value)
        End Set
    End Property

    Private Property NewBalance90() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtNewBalance90.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtNewBalance90.Text = Value
                Return
            End If
            txtNewBalance90.Text = Math.Floor(Value)
        End Set
    End Property
#End Region

    ''' <summary>
    ''' The credit amount before tax and withholding. UpdateNetAmount derives it from the gross, and
    ''' UpdateGrossAmount derives the gross from it.
    ''' </summary>
    Private Property NetAmount() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtNetAmount.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtNetAmount.Text = Value
                Return
            End If
            txtNetAmount.Text = Math.Floor(Value)
        End Set
    End Property

    ''' <summary>
    ''' Unlike the other amount properties, non-numeric text reads as 0 instead of going through
    ''' FormatDecimalValue. It also floors on read when the currency has no decimals, so a typed
    ''' 115.6 reads as 115.
    ''' </summary>
    Private Property GrossAmount() As Decimal
        Get
            If Not IsNumeric(txtGrossAmt.Text) Then Return 0
            If CurrentSite.Country.Currency.UseDecimal Then
                Return Decimal.Parse(txtGrossAmt.Text.Trim, CurrentSite.NumberFormat)
            Else
                Return Math.Floor(Decimal.Parse(txtGrossAmt.Text.Trim, CurrentSite.NumberFormat))
            End If
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtGrossAmt.Text = Value
                Return
            End If
            txtGrossAmt.Text = Math.Floor(Value)
        End Set
    End Property

    ''' <summary>
    ''' A percentage, so 15 means 15 percent. Non-numeric text reads as 0, and no flooring is
    ''' applied in either direction.
    ''' </summary>
    Private Property TaxRate() As Decimal
        Get
            If Not IsNumeric(txtTax.Text) Then Return 0
            Return Decimal.Parse(txtTax.Text.Trim, CurrentSite.NumberFormat)
        End Get
        Set(ByVal Value As Decimal)
            txtTax.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' The withholding percentage. It is subtracted from the tax rate when net is derived from
    ''' gross, and it can be non-zero even when the site does not apply withholding.
    ''' </summary>
    Private Property WithHoldingTaxRate() As Decimal
        Get
            If Not IsNumeric(txtWithHeldTax.Text) Then Return 0
            Return Decimal.Parse(txtWithHeldTax.Text.Trim, CurrentSite.NumberFormat)
        End Get
        Set(ByVal Value As Decimal)
            txtWithHeldTax.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Rounds to the currency's DecimalPoint digits, or floors when the currency has no decimals.
    ''' With two digits 10.456 becomes 10.46; with no decimals 10.9 becomes 10.
    ''' </summary>
    Private Function RoundDecimal(ByVal value As Decimal) As Decimal
        If CurrentSite.Country.Currency.UseDecimal Then
            Return Decimal.Round(value, CurrentSite.Country.Currency.DecimalPoint)
        End If
        Return Math.Floor(value)
    End Function

    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' Only the date part of the picker is returned, so the time of day never reaches the saved
    ''' credit note or journals.
    ''' </summary>
    Private Property TransDate() As Date
        Get
            Return dtpTrans.Value.Date
        End Get
        Set(ByVal Value As Date)
            dtpTrans.Value = Value
        End Set
    End Property

    ''' <summary>
    ''' _Period must be set before LoadPeriodDisplay and ReloadBalance, because both dereference it.
    ''' ReloadBalance only fills balances once a client is known, so on a fresh add every bucket
    ''' shows zero until a client is entered.
    ''' </summary>
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        _Period = CurrentSite.GetOpenPeriod()
        txtClientName.Text = ""
        txtCreditID.Text = "<Calculated>"
        txtItem.Text = ""
        txtClient.Text = ""
        txtActivity.Text = ""
        txtNotes.Text = ""
        lblWithHeldTax.Enabled = CurrentSite.ApplyWithHoldingTax
        txtWithHeldTax.Enabled = CurrentSite.ApplyWithHoldingTax
        StatusBar1.Panels(1).Text = "Period: " & _Period.PeriodCode
        ' While the open period ended less than four days before server time, dates back to the
        ' period's transaction start stay selectable. Later on, the date jumps to server time and
        ' nothing before the period end plus four days can be picked.
        If _Period.EndDate.AddDays(4) > OTIISServerTime() Then
            dtpTrans.MinDate = _Period.TransStartDate
        Else
            dtpTrans.Value = OTIISServerTime()
            dtpTrans.MinDate = _Period.EndDate.AddDays(4)
        End If
        ReloadBalance()
        LoadPeriodDisplay()
        SetLockTextBox()
        MyBase.Show()
        ' Runs after Show and zeroes the tax, withholding and amount boxes, which also fires their
        ' TextChanged handlers.
        ResetCreditNoteRow()
        txtClient.Focus()
    End Sub

    ''' <summary>
    ''' Loads an existing credit note into the boxes, with the client and date locked. A negative
    ''' CreditNoteID is displayed as "Not Saved" instead of the number.
    ''' </summary>
    Friend Sub ShowEdit(ByVal aCreditNote As CreditNote)
        CurrentMode = Mode.Edit
        _CreditNote = aCreditNote
        _Client = _CreditNote.Client
        _Period = CurrentSite.GetOpenPeriod
        If CInt(_CreditNote.CreditNoteID) < 0 Then
            txtCreditID.Text = "Not Saved"
        Else
            txtCreditID.Text = _CreditNote.CreditNoteID
        End If
        Text = "O.T.I.I.S -Edit Credit Note-"
        txtClientName.Text = _CreditNote.Client.CompanyName
        txtItem.Text = _CreditNote.ItemCode
        txtClient.Text = _CreditNote.Client.ClientCode
        txtActivity.Text = _CreditNote.ActivityCode
        txtNotes.Text = _CreditNote.Notes
        ' Setting the tax and amount text fires the TextChanged handlers while the form is still
        ' loading, so the ReloadBalance call below redoes the figures once every box is filled.
        txtTax.Text = _CreditNote.Tax
        lblWithHeldTax.Enabled = CurrentSite.ApplyWithHoldingTax
        txtWithHeldTax.Enabled = CurrentSite.ApplyWithHoldingTax
        txtWithHeldTax.Text = _CreditNote.WithHeldTax
        txtNetAmount.Text = _CreditNote.NetAmount
        txtGrossAmt.Text = _CreditNote.GrossAmt
        dtpTrans.Value = _CreditNote.TransDate
        lblTax.Text = "Tax"
        StatusBarPanel1.Text = "Edit Credit Note in Current Period"
        StatusBar1.Panels(1).Text = "Period: " & _Period.PeriodCode
        txtClient.ReadOnly = True
        btnSearchClient.Enabled = False
        dtpTrans.Enabled = False
        ' Captures the per-bucket allocations as the baseline for UpdateAllocatedAmt. This must
        ' happen before any box is edited.
        _Current = _CreditNote.GetAllocatedAmt(_Period)
        _30days = _CreditNote.GetAllocatedAmt(_Period.GetPreviousPeriod(1))
        _60days = _CreditNote.GetAllocatedAmt(_Period.GetPreviousPeriod(2))
        _90daysOver = _CreditNote.GetAllocatedAmt(_Period.GetPreviousPeriod(3))
        LoadPeriodDisplay()
        ReloadBalance()
        SetLockTextBox()
        MyBase.Show()
        txtGrossAmt.Focus()
    End Sub

    ''' <summary>
    ''' Clears the item and amounts for a fresh entry but keeps the client and the date. Zeroing
    ''' txtTax and txtWithHeldTax fires their TextChanged recalculations.
    ''' </summary>
    Private Sub ResetCreditNoteRow()
        _Item = Nothing
        _ActivityGroup = Nothing
        txtTax.Text = 0
        txtWithHeldTax.Text = 0
        txtNetAmount.Text = 0
        txtGrossAmt.Text = 0
        txtNotes.Text = ""
        CurrentMode = Mode.Add
        txtClient.ReadOnly = False
        StatusBarPanel1.Text = "Enter Credit Note"
        txtItem.Focus()
    End Sub

    ''' <summary>
    ''' Assigning an empty ContextMenu replaces the default text box right-click menu, so these
    ''' amount boxes offer no cut, copy or paste menu items.
    ''' </summary>
    Private Sub SetLockTextBox()
        txtAllocated.ContextMenu = New ContextMenu
        txtAllocated30.ContextMenu = New ContextMenu
        txtAllocated60.ContextMenu = New ContextMenu
        txtAllocated90.ContextMenu = New ContextMenu
        txtNetAmount.ContextMenu = New ContextMenu
        txtGrossAmt.ContextMenu = New ContextMenu
    End Sub

    ''' <summary>
    ''' All twelve boxes are zeroed first, so figures from an earlier client do not remain when the
    ''' add loader returns early with no client. The order then matters: balances are loaded, net
    ''' and gross are reconciled, and only then is the spread checked against the gross.
    ''' </summary>
    Private Sub ReloadBalance()
        IvBalance90 = 0
        IvBalance60 = 0
        IvBalance30 = 0
        IvBalance = 0
        NewBalance90 = 0
        NewBalance60 = 0
        NewBalance30 = 0
        NewBalance = 0
        Allocated90 = 0
        Allocated60 = 0
        Allocated30 = 0
        Allocated = 0
        If CurrentMode = Mode.Add Then
            LoadCurrentBalanceForAdd()
        ElseIf CurrentMode = Mode.Edit Then
            LoadBalanceForEdit()
        End If
        UpdateNetAmount()
        UpdateGrossAmount()
        ' The spread is redone only when the four allocations no longer total GrossAmount, which
        ' is the amount spread.
        If GrossAmount <> Allocated + Allocated90 + Allocated60 + Allocated30 Then
            AllocateNetAmountOnEach(GrossAmount)
        End If
    End Sub

    ''' <summary>
    ''' Labels each bucket column with its period description. A column shows "---" when
    ''' GetPreviousPeriod returns Nothing for that offset.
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
    ''' The allocation boxes were just zeroed by ReloadBalance, so each new balance starts out equal
    ''' to its rounded invoice balance until AllocateNetAmountOnEach spreads the gross. The bucket
    ''' index 1, 2 or 3 is passed together with the matching earlier period.
    ''' </summary>
    Private Sub LoadCurrentBalanceForAdd()
        If _Client Is Nothing Then Return
        IvBalance = _Client.GetCurrentOutStandingBalance
        NewBalance = RoundDecimal(IvBalance - Allocated)

        IvBalance30 = _Client.GetOutStandingBalance(_Period.GetPreviousPeriod(1), 1)
        NewBalance30 = RoundDecimal(IvBalance30 - Allocated30)

        IvBalance60 = _Client.GetOutStandingBalance(_Period.GetPreviousPeriod(2), 2)
        NewBalance60 = RoundDecimal(IvBalance60 - Allocated60)

        IvBalance90 = _Client.GetOutStandingBalance(_Period.GetPreviousPeriod(3), 3)
        NewBalance90 = RoundDecimal(IvBalance90 - Allocated90)
    End Sub

    ''' <summary>
    ''' The client's outstanding balance is shown as the new balance, and the invoice balance is
    ''' rebuilt from it and this note's own allocation. _Client must already be set, which ShowEdit
    ''' ensures.
    ''' </summary>
    Private Sub LoadBalanceForEdit()
        NewBalance = _Client.GetCurrentOutStandingBalance
        Allocated = _CreditNote.AllocatedAmtForCurrent

        ' For the current bucket, the signs of the allocation and of the outstanding balance
        ' decide whether it is added back or taken off. For example, -200 outstanding with 50
        ' allocated gives an invoice balance of -150, while 200 outstanding gives 250.
        If _CreditNote.AllocatedAmtForCurrent > 0 Then
            If _Client.GetCurrentOutStandingBalance < 0 Then
                IvBalance = NewBalance + Allocated
            Else
                IvBalance = NewBalance + Allocated
            End If

        Else
            If _Client.GetCurrentOutStandingBalance < 0 Then
                IvBalance = NewBalance - Allocated
            Else
                IvBalance = NewBalance + Allocated
            End If
        End If

        ' For the older buckets the allocation is always added back. For example, 300 outstanding
        ' with 100 allocated shows an invoice balance of 400.
        Allocated30 = _CreditNote.GetAllocatedAmt(_Period.GetPreviousPeriod(1))
        NewBalance30 = _Client.GetOutStandingBalance(_Period.GetPreviousPeriod(1), 1)
        IvBalance30 = NewBalance30 + Allocated30

        Allocated60 = _CreditNote.GetAllocatedAmt(_Period.GetPreviousPeriod(2))
        NewBalance60 = _Client.GetOutStandingBalance(_Period.GetPreviousPeriod(2), 2)
        IvBalance60 = NewBalance60 + Allocated60

        ' The over-90 bucket reads its allocation through GetAllocatedAmtFor90daysOver rather than
        ' GetAllocatedAmt.
        Allocated90 = _CreditNote.GetAllocatedAmtFor90daysOver(_Period.GetPreviousPeriod(3))
        NewBalance90 = _Client.GetOutStandingBalance(_Period.GetPreviousPeriod(3), 3)
        IvBalance90 = NewBalance90 + Allocated90
    End Sub

    ''' <summary>
    ''' When the typed code already matches a client, the search opens with an empty filter; only
    ''' unmatched text is passed as the starting search. Balances are not reloaded here, but
    ''' returning focus to txtClient means leaving it again runs txtClient_Validating, which reloads
    ''' them.
    ''' </summary>
    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim aClientCode As String
        aClientCode = ""
        If CurrentSite.GetClientByCode(txtClient.Text.Trim) Is Nothing Then
            aClientCode = txtClient.Text.Trim
        End If
        Dim frm As New frmSelectClient
        frm.ShowAllClientsDialog(aClientCode)
        If frm.DialogResult = DialogResult.OK Then
            _Client = frm.Client
            txtClient.Text = frm.Client.ClientCode
            txtClientName.Text = frm.Client.CompanyName
            lblDesc.Text = "Note (" & frm.Client.DefaultLanguage.LanguageName & ")"
        End If
        frm.Dispose()
        txtClient.Focus()
    End Sub

    ''' <summary>
    ''' Alt+Z or F5 opens the client search. Nothing happens while the search button is disabled, as
    ''' it is in edit mode.
    ''' </summary>
    Private Sub txtClient_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        If Not btnSearchClient.Enabled Then Exit Sub
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
            Return
        End If
        If e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' When txtActivity holds a known activity code, the item search is limited to that group;
    ''' otherwise all available items are listed. Only the tax rate is filled here, using the picked
    ''' date. The withholding rate and _Item are set by txtItem_Validating when focus leaves the
    ''' item box.
    ''' </summary>
    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim frm As New frmSearchItem
        If txtActivity.Text.Trim.Length <= 0 Then
            frm.ShowAllAvailableItems(txtItem.Text.Trim)
        Else
            _ActivityGroup = theSystem.GetActivityGroupByCode(txtActivity.Text.Trim)
            If Not _ActivityGroup Is Nothing Then
                frm.ShowAllAvailableItems(_ActivityGroup, txtItem.Text.Trim)
            Else
                frm.ShowAllAvailableItems(txtItem.Text.Trim)
            End If
        End If
        If frm.DialogResult = DialogResult.OK Then
            txtItem.Text = frm.SelectedItem.ItemCode
            txtActivity.Text = frm.SelectedItem.ActivityCode
            txtTax.Text = frm.SelectedItem.TaxRate(dtpTrans.Value)
        End If
        txtItem.Focus()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Alt+Z or F5 opens the item search.
    ''' </summary>
    Private Sub txtItem_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchItem_Click(sender, e)
            Return
        End If
        If e.KeyCode = Keys.F5 Then
            btnSearchItem_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' _ActivityGroup is cleared first, so cancelling the search leaves it as Nothing rather than
    ''' holding the previous group.
    ''' </summary>
    Private Sub btnActivity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivity.Click
        _ActivityGroup = Nothing
        Dim frm As New frmSearchActivity
        frm.ShowActivityDiaglog(txtActivity.Text)
        If frm.DialogResult = DialogResult.OK Then
            _ActivityGroup = frm.ActivityGroup
            txtActivity.Text = _ActivityGroup.ActivityCode
        End If
        txtActivity.Focus()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Alt+Z or F5 opens the activity search.
    ''' </summary>
    Private Sub txtActivity_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtActivity.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            btnActivity_Click(sender, e)
            Return
        End If
        If e.KeyCode = Keys.F5 Then
            btnActivity_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' F5 or Alt+Z opens a larger description editor. On OK the note text is replaced and selected.
    ''' Focus is put back on the notes box after every key, not only these two.
    ''' </summary>
    Private Sub txtNotes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNotes.KeyDown
        If e.KeyCode = Keys.F5 Or (e.Alt And e.KeyCode = Keys.Z) Then
            Dim frm As New frmDescription
            frm.ShowDescription(txtNotes.Text)
            If frm.DialogResult = DialogResult.OK Then
                txtNotes.Text = frm.Desc
                txtNotes.SelectAll()
            End If
            frm.Dispose()
        End If
        txtNotes.Focus()
    End Sub

    ''' <summary>
    ''' Clearing the code drops the client at once and zeroes the balances. Non-empty text waits for
    ''' txtClient_Validating before any lookup happens.
    ''' </summary>
    Private Sub txtClient_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        If txtClient.Text.Trim.Length = 0 Then
            _Client = Nothing
            txtClientName.Text = ""
            lblDesc.Text = "Note"
            ReloadBalance()
        End If
    End Sub

    Private Sub txtClient_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.GotFocus
        If txtClient.Text.Trim.Length > 0 Then
            txtClient.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Never cancels, so focus can leave even with an unknown code. In that case _Client becomes
    ''' Nothing, the balances reload as zeros, and ValidateEntry stops the save later. The code is
    ''' upper-cased before the lookup.
    ''' </summary>
    Private Sub txtClient_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        If txtClient.Text.Trim.Length <= 0 Then
            e.Cancel = False
        Else
            _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
            If _Client Is Nothing Then
                StatusBarPanel1.Text = "Client not found in the System"
            Else
                txtClientName.Text = _Client.CompanyName
                lblDesc.Text = "Note (" & _Client.DefaultLanguage.LanguageName & ")"
            End If
        End If
        ReloadBalance()
    End Sub

    Private Sub txtItem_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.GotFocus
        If txtItem.Text.Trim.Length > 0 Then
            txtItem.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Emptying the item code also clears the activity that the item had filled in.
    ''' </summary>
    Private Sub txtItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.TextChanged
        If txtItem.Text.Trim.Length = 0 Then
            txtActivity.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' An empty code may be left, but an unknown code cancels and keeps focus in the box. For a
    ''' known item, its tax and withholding rates are read for the picker's current date. Setting
    ''' those boxes fires their TextChanged handlers, which recompute the amounts.
    ''' </summary>
    Private Sub txtItem_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtItem.Validating
        _Item = Nothing
        If txtItem.Text.Trim.Length = 0 Then
            e.Cancel = False
            Return
        End If
        _Item = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
        If _Item Is Nothing Then
            StatusBarPanel1.Text = "Item not available or not registered in the System"
            txtItem.SelectAll()
            e.Cancel = True
        Else
            txtItem.Text = _Item.ItemCode
            txtTax.Text = _Item.TaxRate(dtpTrans.Value)
            txtWithHeldTax.Text = _Item.WithHoldingTaxRate(dtpTrans.Value)
            txtActivity.Text = _Item.ActivityCode
        End If
    End Sub

    ''' <summary>
    ''' Applies the item's code, tax rate and activity again once validation has succeeded. It does
    ''' nothing when the box was left empty.
    ''' </summary>
    Private Sub txtItem_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.Validated
        If Not _Item Is Nothing Then
            txtItem.Text = _Item.ItemCode
            txtTax.Text = _Item.TaxRate(dtpTrans.Value)
            txtActivity.Text = _Item.ActivityCode
        End If
    End Sub

    Private Sub txtActivity_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtActivity.Validating
        'nothing at this stage
    End Sub

    Private Sub txtTax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTax.TextChanged
        ' This also runs when the rate is set in code, such as when an item is picked or the row
        ' is reset, so the amounts are refreshed each time, and the spread when it no longer
        ' totals the gross.
        UpdateNetAmount()
        UpdateGrossAmount()
        If GrossAmount <> Allocated + Allocated90 + Allocated60 + Allocated30 Then
            AllocateNetAmountOnEach(GrossAmount)
        End If

    End Sub

    ''' <summary>
    ''' A plain percentage of the net: 200 at 15 gives 30.
    ''' </summary>
    Private Function CalculateTax() As Decimal
        Return NetAmount * (TaxRate / 100)
    End Function

    ''' <summary>
    ''' Returns 0 whenever the site does not apply withholding, whatever the rate box holds.
    ''' </summary>
    Private Function GetWithHoldingTax() As Decimal
        If Not CurrentSite.ApplyWithHoldingTax Then
            Return 0
        End If
        Return NetAmount * (WithHoldingTaxRate / 100)
    End Function

    ''' <summary>
    ''' Rebuilds the gross straight from net and both rates without rounding each tax part. For
    ''' example, net 100 at 15 percent with 5 percent withheld gives 110. Only the gross box changes
    ''' here; the net and the spread keep their values.
    ''' </summary>
    Private Sub txtWithHeldTax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWithHeldTax.TextChanged
        GrossAmount = NetAmount + (NetAmount * TaxRate) / 100 - (NetAmount * WithHoldingTaxRate) / 100
    End Sub

    ''' <summary>
    ''' Selecting the whole amount on click or focus makes the next typed digits replace it rather
    ''' than append to it.
    ''' </summary>
    Private Sub txtTextField_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGrossAmt.Click, txtNetAmount.Click, txtNetAmount.GotFocus, txtGrossAmt.GotFocus
        If TypeOf sender Is TextBox Then
            DirectCast(sender, TextBox).SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' With a zero gross it returns and leaves the net as it was, which avoids wiping a typed net
    ''' before the gross is known.
    ''' </summary>
    Private Sub UpdateNetAmount()
        If GrossAmount = 0 Then Return
        If CurrentSite.Country.Currency.UseDecimal Then
            ' Net is backed out of gross less withheld tax, so 115 at 15% gives 100, and 110 at
            ' 15% with 5% withheld gives 100 too.
            NetAmount = Decimal.Round(GrossAmount / (1 + ((TaxRate - WithHoldingTaxRate) / 100)), CurrentSite.Country.Currency.DecimalPoint)
            Return
        End If
        ' Without decimals the net is rounded up. A gross of 1000 at 15 percent gives 869.56, so
        ' the net is 870, and UpdateGrossAmount then gives 870 plus floor(130.5), which is 1000
        ' again.
        NetAmount = Math.Ceiling(GrossAmount / (1 + ((TaxRate - WithHoldingTaxRate) / 100)))
    End Sub

    ''' <summary>
    ''' Tax and withholding are rounded separately before being combined. Net 100.05 at 15 percent
    ''' with two decimals gives tax 15.0075, rounded to 15.01, for a gross of 115.06. A zero net
    ''' leaves the gross unchanged.
    ''' </summary>
    Private Sub UpdateGrossAmount()
        If NetAmount = 0 Then Return
        If CurrentSite.Country.Currency.UseDecimal Then
            GrossAmount = NetAmount + Decimal.Round(NetAmount * (TaxRate / 100), CurrentSite.Country.Currency.DecimalPoint) - Decimal.Round(NetAmount * (WithHoldingTaxRate / 100), CurrentSite.Country.Currency.DecimalPoint)
            Return
        End If
        GrossAmount = NetAmount + Math.Floor(NetAmount * (TaxRate / 100)) - Math.Floor(NetAmount * (WithHoldingTaxRate / 100))
    End Sub

    Private Sub txtGrossAmt_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGrossAmt.Validating
        ' Net is derived first and gross is rebuilt from it, so the gross box ends up as net plus
        ' rounded tax less rounded withheld tax.
        UpdateNetAmount()
        UpdateGrossAmount()

        If GrossAmount <> Allocated + Allocated90 + Allocated60 + Allocated30 Then
            AllocateNetAmountOnEach(GrossAmount)
        End If

        txtAllocated.Focus()
    End Sub

    ''' <summary>
    ''' Here the order is reversed: the typed net sets the gross first, and the net is then derived
    ''' back from that gross. With net 100 at 15 percent the gross becomes 115, and the net stays
    ''' 100.
    ''' </summary>
    Private Sub txtNetAmount_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNetAmount.Validating
        UpdateGrossAmount()
        UpdateNetAmount()

        If GrossAmount <> Allocated + Allocated90 + Allocated60 + Allocated30 Then
            AllocateNetAmountOnEach(GrossAmount)
        End If

    End Sub

    ''' <summary>
    ''' Every caller passes GrossAmount, so this spreads the gross, not the net. The loop walks the
    ''' 90, 60 and 30 day balances in that order and skips any that are not positive. Each bucket
    ''' takes as much as its balance allows, and the first bucket that can hold the rest takes it
    ''' and stops the loop. Whatever is left after the three goes to the current bucket, with no
    ''' cap. For example, gross 500 against balances of 100, 0 and 300 gives 100, 0, 300 and current
    ''' 100.
    ''' </summary>
    Private Sub AllocateNetAmountOnEach(ByVal theNetAmount As Decimal)
        Dim Allocated(2) As Decimal
        Dim CurrentIdx As Integer
        Dim Ivbal() As Decimal = New Decimal() {IvBalance90, _
                                                 IvBalance60, _
                                                 IvBalance30}
        Dim NetAmt As Decimal = theNetAmount
        ' The client is fetched again from the code box on every spread, so a blank or unknown
        ' code leaves _Client as Nothing.
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)

        For CurrentIdx = 0 To 2
            If Ivbal(CurrentIdx) > 0 Then
                If Ivbal(CurrentIdx) - NetAmt >= 0 Then
                    Allocated(CurrentIdx) = NetAmt
                    ' Once a bucket covers the rest, NetAmt drops to zero, so the current bucket
                    ' receives nothing.
                    NetAmt = NetAmt - Allocated(CurrentIdx)
                    Exit For
                Else
                    Allocated(CurrentIdx) = Ivbal(CurrentIdx)
                    NetAmt = NetAmt - Ivbal(CurrentIdx)
                End If
            End If
        Next
        Allocated90 = RoundDecimal(Allocated(0))
        NewBalance90 = RoundDecimal(IvBalance90 - Allocated(0))
        Allocated60 = RoundDecimal(Allocated(1))
        NewBalance60 = RoundDecimal(IvBalance60 - Allocated(1))
        Allocated30 = RoundDecimal(Allocated(2))
        NewBalance30 = RoundDecimal(IvBalance30 - Allocated(2))
        Me.Allocated = RoundDecimal(NetAmt)

        ' With a negative current balance the allocation pushes it further down. For example, -200
        ' with 50 allocated gives a new balance of -250.
        If IvBalance < 0 Then
            NewBalance = RoundDecimal(IvBalance + ((-1) * Me.Allocated))
            Return
        End If

        NewBalance = RoundDecimal(IvBalance - Me.Allocated)
    End Sub

    ''' <summary>
    ''' A zero current allocation is always accepted. Only a total above GrossAmount cancels: gross
    ''' 500 with 100, 0, 300 and 150 sums to 550, so focus stays in the box. A total below the gross
    ''' passes this check.
    ''' </summary>
    Private Sub txtAllocated_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtAllocated.Validating

        If Allocated = 0 Then Return

        Dim allocamt() As Decimal = {Allocated90, Allocated60, Allocated30, Allocated}
        Dim TotalAllocatedAmt As Integer
        Dim theSum As Decimal

        For TotalAllocatedAmt = 0 To 3
            theSum = theSum + allocamt(TotalAllocatedAmt)
        Next

        If GrossAmount < theSum Then
            StatusBarPanel1.Text = "Total of Allocated amount must be equal to Gross Amount"
            txtAllocated.BackColor = Color.White
            txtAllocated.ReadOnly = False
            txtAllocated.SelectAll()
            txtAllocated.Focus()
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Recomputes the current new balance, then greys the box and makes it read-only. It stays that
    ''' way until a double-click or F5 reopens it.
    ''' </summary>
    Private Sub txtAllocated_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAllocated.Validated

        If IvBalance < 0 Then
            NewBalance = RoundDecimal(IvBalance + ((-1) * Allocated))
        Else
            NewBalance = IvBalance - Allocated
        End If

        With sender
            .ReadOnly = True
            .BackColor = Color.LightGray
        End With

    End Sub

    ''' <summary>
    ''' Reopens the box and fills it with whatever part of the gross the three older buckets do not
    ''' hold. Gross 500 with 100, 0 and 300 in those buckets gives 100.
    ''' </summary>
    Private Sub txtAllocated_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAllocated.DoubleClick
        txtAllocated.BackColor = Color.White
        txtAllocated.ReadOnly = False

        txtAllocated.Text = RoundDecimal(GrossAmount - (Allocated90 + Allocated60 + Allocated30))

    End Sub

    ''' <summary>
    ''' F5 does the same as a double-click.
    ''' </summary>
    Private Sub txtAllocated_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAllocated.KeyDown
        If e.KeyCode = Keys.F5 Then
            txtAllocated_DoubleClick(sender, e)

        End If
    End Sub

    ''' <summary>
    ''' One handler serves all three older-bucket boxes and tells them apart by Tag, read as the
    ''' strings "30", "60" or "90"; any other Tag changes no bucket. A bucket's new balance is
    ''' recomputed only when its allocation does not exceed its invoice balance. The box is then
    ''' locked and the current new balance refreshed.
    ''' </summary>
    Private Sub txtAllocated30_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAllocated60.Validated, txtAllocated90.Validated, txtAllocated30.Validated

        If TypeOf sender Is TextBox Then
            Dim aTxtBox As TextBox
            aTxtBox = DirectCast(sender, TextBox)
            Select Case CStr(aTxtBox.Tag)
                Case "30"
                    If IvBalance30 - Allocated30 >= 0 Then
                        NewBalance30 = RoundDecimal(IvBalance30 - Allocated30)
                    End If

                Case "60"
                    If IvBalance60 - Allocated60 >= 0 Then
                        NewBalance60 = RoundDecimal(IvBalance60 - Allocated60)
                    End If

                Case "90"
                    If IvBalance90 - Allocated90 >= 0 Then
                        NewBalance90 = RoundDecimal(IvBalance90 - Allocated90)
                    End If

                Case Else

            End Select
            aTxtBox.ReadOnly = True
            aTxtBox.BackColor = Color.LightGray

            If IvBalance < 0 Then
                NewBalance = RoundDecimal(IvBalance + ((-1) * Allocated))
            Else
                NewBalance = RoundDecimal(IvBalance - Allocated)
            End If
        End If

    End Sub

    ''' <summary>
    ''' A zero amount always passes. For a non-zero amount, the box being left may not hold more
    ''' than its bucket's invoice balance.
    ''' </summary>
    Private Sub txtAllocated30_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtAllocated60.Validating, txtAllocated90.Validating, txtAllocated30.Validating

        If TypeOf sender Is TextBox Then
            Dim aTxtBox As TextBox
            aTxtBox = DirectCast(sender, TextBox)
            If CurrentSite.FormatDecimalValue(aTxtBox.Text) = 0 Then
                e.Cancel = False
                Return
            End If

            Dim totalDueAmount, DueAmount30 As Decimal
            Select Case CStr(aTxtBox.Tag)
                Case "30"
                    If IvBalance30 - Allocated30 < 0 Then
                        StatusBarPanel1.Text = "Allocated amount cannot be greater than Invoice Balance"
                        txtAllocated30.SelectAll()
                        e.Cancel = True
                        Exit Sub
                    End If
                Case "60"
                    If IvBalance60 - Allocated60 < 0 Then
                        StatusBarPanel1.Text = "Allocated amount cannot be greater than Invoice Balance"
                        txtAllocated60.SelectAll()
                        e.Cancel = True
                        Exit Sub
                    End If
                Case "90"
                    If IvBalance90 - Allocated90 < 0 Then
                        StatusBarPanel1.Text = "Allocated amount cannot be greater than Invoice Balance"
                        txtAllocated90.SelectAll()
                        e.Cancel = True
                        Exit Sub
                    End If
                Case Else
            End Select

            ' All three older-bucket boxes are checked for negatives, not only the one being left.
            ' The first negative one found is selected and the move is cancelled.
            For Each aTxtBox In New TextBox() {txtAllocated90, txtAllocated60, txtAllocated30}
                If TypeOf aTxtBox Is TextBox AndAlso IsNumeric(aTxtBox.Text.Trim) Then
                    DueAmount30 = Decimal.Parse(aTxtBox.Text.Trim, CurrentSite.NumberFormat)
                    totalDueAmount = totalDueAmount + DueAmount30
                    If DueAmount30 < 0 Then
                        StatusBarPanel1.Text = "amount cannot be negative value"
                        aTxtBox.SelectAll()
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            Next

        End If


    End Sub

    ''' <summary>
    ''' Reopens a locked bucket and tops it up with the part of the gross the other three boxes do
    ''' not hold, capped at that bucket's invoice balance. For example, gross 500 with 100 in the 90
    ''' day box, 0 in the 60 day box and 100 current gives 300 for the 30 day box. If IvBalance30 is
    ''' 250, it receives 250 and its new balance becomes 0.
    ''' </summary>
    Private Sub txtAllocated30_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAllocated60.DoubleClick, txtAllocated30.DoubleClick, txtAllocated90.DoubleClick
        If TypeOf sender Is TextBox Then
            Dim aTxtBox As TextBox
            aTxtBox = DirectCast(sender, TextBox)
            ' Non-numeric or negative text leaves the box locked and unchanged.
            If Not IsNumeric(aTxtBox.Text) OrElse Decimal.Parse(aTxtBox.Text.Trim, CurrentSite.NumberFormat) < 0 Then Return
            aTxtBox.BackColor = Color.White
            aTxtBox.ReadOnly = False
            Dim TheDifference As Decimal

            If GrossAmount = Allocated90 + Allocated60 + Allocated Then
                Return
            End If
            Select Case CStr(aTxtBox.Tag)
                Case "30"
                    TheDifference = RoundDecimal(GrossAmount - (Allocated90 + Allocated60 + Allocated))

                    If TheDifference = 0 Then Return
                    If IvBalance30 >= TheDifference Then
                        Allocated30 = RoundDecimal(Val(TheDifference))
                        NewBalance30 = RoundDecimal(IvBalance30 - Allocated30)
                    Else
                        Allocated30 = RoundDecimal(IvBalance30)
                    End If
                    NewBalance30 = RoundDecimal(IvBalance30 - Allocated30)
                Case "60"
                    TheDifference = RoundDecimal(GrossAmount - (Allocated90 + Allocated30 + Allocated))
                    If TheDifference = 0 Then Return
                    If IvBalance60 >= TheDifference Then
                        Allocated60 = RoundDecimal(Val(TheDifference))
                        NewBalance60 = RoundDecimal(IvBalance60 - Allocated60)
                    Else
                        Allocated60 = RoundDecimal(IvBalance60)
                    End If
                    NewBalance60 = RoundDecimal(IvBalance60 - Allocated60)
                Case "90"
                    TheDifference = RoundDecimal(GrossAmount - (Allocated60 + Allocated30 + Allocated))
                    If TheDifference = 0 Then Return
                    If IvBalance90 >= TheDifference Then
                        Allocated90 = RoundDecimal(Val(TheDifference))
                        NewBalance90 = RoundDecimal(IvBalance90 - Allocated90)
                    Else
                        Allocated90 = RoundDecimal(IvBalance90)
                    End If
                    NewBalance90 = RoundDecimal(IvBalance90 - Allocated90)
                Case Else
            End Select
        End If

    End Sub

    ''' <summary>
    ''' F5 does the same as a double-click on these boxes.
    ''' </summary>
    Private Sub txtAllocated30_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAllocated60.KeyDown, txtAllocated30.KeyDown, txtAllocated90.KeyDown
        If e.KeyCode = Keys.F5 Then
            txtAllocated30_DoubleClick(sender, e)

        End If
    End Sub

    ''' <summary>
    ''' Closes and disposes the form without saving anything.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Nothing is saved until ValidateEntry passes. Add creates the credit note with all four
    ''' allocations and then posts its adjustment journals. Edit writes back only the net, the notes
    ''' and the allocations, followed by the audit data.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then Return
        If CurrentMode = Mode.Add Then
            Dim aCreditNote As CreditNote = _Client.AddCreditNote(_Item, TransDate, NetAmount, Allocated, Allocated30, Allocated60, Allocated90, txtNotes.Text)
            AddAdjustment(aCreditNote)
        ElseIf CurrentMode = Mode.Edit Then
            _CreditNote.NetAmount = NetAmount
            _CreditNote.Notes = txtNotes.Text
            UpdateAllocatedAmt()
            _CreditNote.UpdateAuditData()

        End If
        Me.Close()
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Does nothing in edit mode or when no older bucket received a positive allocation. It posts
    ''' two journals that cancel out. The first carries the negated 30, 60 and 90 day allocations,
    ''' and its total is their sum. The second carries the opposite total in the slot the first
    ''' journal left at zero. For example, allocations of 300 in the 30 day bucket and 100 in the 90
    ''' day bucket give a first journal of -400, with -300 and -100 in those buckets, and a second
    ''' journal of +400.
    ''' </summary>
    Private Sub AddAdjustment(ByVal CreditNote As CreditNote)
        'the adjusment entries are useful if the item is move out of journal for Printing. 
        If CurrentMode = Mode.Edit Then Return
        If Allocated30 <= 0 And Allocated60 <= 0 And Allocated90 <= 0 Then Return

        Dim Allocateddays30 As Decimal = 0
        If Allocated30 > 0 Then
            Allocateddays30 = (-1) * Allocated30
        End If

        Dim Allocateddays60 As Decimal = 0
        If Allocated60 > 0 Then
            Allocateddays60 = (-1) * Allocated60
        End If

        Dim Allocateddays90 As Decimal = 0
        If Allocated90 > 0 Then
            Allocateddays90 = (-1) * Allocated90
        End If

        Dim theTotal As Decimal
        theTotal = Allocateddays30 + Allocateddays60 + Allocateddays90

        _Client.AddJournal(CurrentSite.GetOpenPeriod, _
                           TransDate, _
                           theTotal, "Credit Note balance adjustment", _
                           0, _
                           Allocateddays30, _
                           Allocateddays60, _
                           Allocateddays90, _
                           0, _
                           OTIISJournalType.CreditNote, CreditNote)

        _Client.AddJournal(CurrentSite.GetOpenPeriod, _
                              TransDate, _
                              (-1) * theTotal, "Credit Note balance adjustment", _
                              (-1) * theTotal, _
                              0, _
                              0, _
                              0, _
                              0, _
                              OTIISJournalType.CreditNote, CreditNote)

    End Sub

    ''' <summary>
    ''' Each bucket's allocation is written only when it differs from the value captured by
    ''' ShowEdit. The journal amounts are always rewritten against the open period, using the sum of
    ''' the three older buckets.
    ''' </summary>
    Private Sub UpdateAllocatedAmt()

        If _Current <> Allocated Then
            _CreditNote.UpdateAllocatedAmt(_Period, Allocated)
        End If

        If _30days <> Allocated30 Then
            _CreditNote.UpdateAllocatedAmt(_Period.GetPreviousPeriod(1), Allocated30)
        End If

        If _60days <> Allocated60 Then
            _CreditNote.UpdateAllocatedAmt(_Period.GetPreviousPeriod(2), Allocated60)
        End If

        If _90daysOver <> Allocated90 Then
            _CreditNote.UpdateAllocatedAmt(_Period.GetPreviousPeriod(3), Allocated90)
        End If

        Dim theTotalIn30To90 As Decimal = Allocated30 + Allocated60 + Allocated90
        _CreditNote.UpdateAllocatedJournalAmt(CurrentSite.GetOpenPeriod, theTotalIn30To90, Allocated30, Allocated60, Allocated90)

    End Sub

    ''' <summary>
    ''' The checks run in order, and the first one that fails reports on the status bar, focuses its
    ''' box and stops the save. The item lookup is required only in Add mode, because edit mode
    ''' never sets _Item.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtClient.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter client code"
            txtClient.Focus()
            Return False
        End If
        If _Client Is Nothing Then
            StatusBarPanel1.Text = "Client Not Found"
            txtClient.SelectAll()
            txtClient.Focus()
            Return False
        End If
        If txtItem.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please select Item for this credit note"
            txtItem.Focus()
            Return False
        End If
        If _Item Is Nothing And CurrentMode = Mode.Add Then
            StatusBarPanel1.Text = "Item Not found in the system"
            txtItem.SelectAll()
            txtItem.Focus()
            Return False
        End If
        If txtNotes.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Note should not be blank"
            txtNotes.Focus()
            Return False
        End If
        If txtNetAmount.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter net amount allocated"
            txtNetAmount.Focus()
            Return False
        End If
        If Not IsNumeric(txtNetAmount.Text.Trim) Then
            StatusBarPanel1.Text = "Net Amount must be numeric value"
            txtNetAmount.SelectAll()
            txtNetAmount.Focus()
            Return False
        End If
        If Not IsNumeric(txtGrossAmt.Text.Trim) Then
            StatusBarPanel1.Text = "Gross Amount must be numeric value"
            txtGrossAmt.SelectAll()
            txtGrossAmt.Focus()
            Return False
        End If
        ' A net or gross of zero or less is rejected, and focus goes to the gross box.
        If NetAmount <= 0 Or GrossAmount <= 0 Then
            StatusBarPanel1.Text = "Amount cannot be negative value or 0"
            txtGrossAmt.SelectAll()
            txtGrossAmt.Focus()
            Return False
        End If
        ' For a currency without decimals, a net amount typed with the decimal separator is
        ' refused.
        If Not CurrentSite.Country.Currency.UseDecimal And InStr(txtNetAmount.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
            StatusBarPanel1.Text = "cannot use decimal value for " & CurrentSite.Country.Currency.Description
            txtNetAmount.SelectAll()
            txtNetAmount.Focus()
            Return False
        End If
        ' An archived client needs explicit confirmation, and the dialog defaults to No.
        If _Client.Terminated Then
            If OTIISMessageBox.Show("This client is marked as archieved. Are you sure to proceed?", "Ex Client", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                StatusBarPanel1.Text = "Client is marked as archieved "
                txtClient.SelectAll()
                txtClient.Focus()
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Both amount boxes share this key filter. When ValidateDecimalKeyPress marks the key as
    ''' handled, the character is dropped and the status bar asks for a numeric value.
    ''' </summary>
    Private Sub txtNetAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGrossAmt.KeyPress, txtNetAmount.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then StatusBarPanel1.Text = "Please enter numeric value"
    End Sub


End Class
