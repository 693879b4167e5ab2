' Enters a new client receipt, or edits an existing one, and splits its net amount across five
' buckets: current, 30 days, 60 days, 90 days and over, and an unpaid deposit. ShowAdd or ShowEdit
' sets the mode, the open period and the combo lists, then ReloadBalance fills each bucket's
' invoice balance, allocated amount and new balance. These values live as text in the boxes and
' are read back through the decimal properties below. Typing a net amount spreads it over the
' deposit first and then the 90, 60 and 30 day buckets, while double-click or F5 fills one bucket
' with the unallocated remainder, and the Validating and Validated handlers check and lock each
' bucket. OK runs ValidateEntry, then either adds the receipt through the client or writes back
' only the allocations that differ from the snapshot ShowEdit took.
Imports OTIISSystemLib
Public Class frmReceipt

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Stays Nothing in add mode until txtClient validates or a search picks a client;
    ''' LoadCurrentBalanceForAdd loads nothing while it is Nothing, and ValidateEntry refuses to
    ''' save without it.
    ''' </summary>
    Private _Client As OTIISSystemLib.Client 'The selected client for transaction
    Private _Period As OTIISSystemLib.AccountPeriod  'The period for the transaction
    Private _Receipt As OTIISSystemLib.Receipt 'For Edit Mode 
    ''' <summary>
    ''' Holds the payment methods shown in cboPayment, without PDS; entry i sits at combo index i +
    ''' 1 because index 0 holds the "- Please select -" prompt.
    ''' </summary>
    Private _PaymentList As ArrayList 'The list of payment method
    'To show the current mode of the form
    Private CurrentMode As Mode
    ''' <summary>
    ''' Set by ShowAdd or ShowEdit before anything else; the loaders and handlers read it to choose
    ''' between the add path and the edit path.
    ''' </summary>
    Private Enum Mode
        Add                 ' Represents  in adding of receipt 
        Edit                ' Represents in editing of receipt 
    End Enum

    ''' <summary>
    ''' Raised by btnOK_Click only after an edited receipt has been written back, so a listener can
    ''' refresh; adding a receipt does not raise it.
    ''' </summary>
    Friend Event ReceiptModified()

    'Public Properties

    ''' <summary>
    ''' Local Property to handle IvBalance
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property IvBalance() As Decimal
        Get
            ' The box, not a field, holds the value: the getter parses the trimmed text through
            ' CurrentSite.FormatDecimalValue, and every bucket property below follows the same
            ' text-backed pattern.
            IvBalance = CurrentSite.FormatDecimalValue(Me.txtIvBalance.Text.Trim)
        End Get
        Set(ByVal Value As Decimal)
            ' When the currency has no minor unit the value is floored before display, e.g. 12.75
            ' shows as 12 and -0.5 as -1, because Math.Floor rounds toward negative infinity.
            If CurrentSite.Country.Currency.UseDecimal Then
                txtIvBalance.Text = Value
            Else
                txtIvBalance.Text = Math.Floor(Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Local Property to handle IvBalance30
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property IvBalance30() As Decimal
        Get
            ' Invoice balance of the 30-day bucket, which is loaded from the first previous
            ' period.
            IvBalance30 = CurrentSite.FormatDecimalValue(Me.txtIvBalance30.Text.Trim)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtIvBalance30.Text = Value
            Else
                txtIvBalance30.Text = Math.Floor(Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Local Property to handle IvBalance60
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property IvBalance60() As Decimal
        Get
            IvBalance60 = CurrentSite.FormatDecimalValue(Me.txtIvBalance60.Text.Trim)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtIvBalance60.Text = Value
            Else
                txtIvBalance60.Text = Math.Floor(Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Local Property to handle IvBalance90
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property IvBalance90() As Decimal
        Get
            ' Balance for 90 days and over, which is loaded against the third previous period.
            IvBalance90 = CurrentSite.FormatDecimalValue(Me.txtIvBalance90.Text.Trim)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtIvBalance90.Text = Value
            Else
                txtIvBalance90.Text = Math.Floor(Value)
            End If

        End Set
    End Property
    ''' <summary>
    ''' Local Property to handle Ivbalance for Deposit
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property IvBalanceDep() As Decimal
        Get
            ' Unpaid deposit owed by the client; the allocation code settles it all or nothing.
            IvBalanceDep = CurrentSite.FormatDecimalValue(Me.txtIvBalanceDep.Text.Trim)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtIvBalanceDep.Text = Value
            Else
                txtIvBalanceDep.Text = Math.Floor(Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Local property to handle Allocated amount
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property Allocated() As Decimal
        Get
            ' Share of the receipt put against the current period; unlike the NewBalance getters,
            ' which pass the text untrimmed, this getter trims the text.
            Allocated = CurrentSite.FormatDecimalValue(Me.txtAllocated.Text.Trim())
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtAllocated.Text = Value
            Else
                txtAllocated.Text = Math.Floor(Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Local Property to handle Allocated30
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property Allocated30() As Decimal
        Get
            Allocated30 = CurrentSite.FormatDecimalValue(Me.txtAllocated30.Text.Trim())
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtAllocated30.Text = Value
            Else
                txtAllocated30.Text = Math.Floor(Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Local Property to handle Allocated60
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property Allocated60() As Decimal
        Get
            Allocated60 = CurrentSite.FormatDecimalValue(Me.txtAllocated60.Text.Trim())
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtAllocated60.Text = Value
            Else
                txtAllocated60.Text = Math.Floor(Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Local Property to handle Allocated90
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property Allocated90() As Decimal
        Get
            Allocated90 = CurrentSite.FormatDecimalValue(Me.txtAllocated90.Text.Trim())
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtAllocated90.Text = Value
            Else
                txtAllocated90.Text = Math.Floor(Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Local property to handle allocated amount for Deposit
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property AllocatedDep() As Decimal
        Get
            AllocatedDep = CurrentSite.FormatDecimalValue(Me.txtAllocatedDep.Text.Trim())
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtAllocatedDep.Text = Value
            Else
                txtAllocatedDep.Text = Math.Floor(Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Local Property to handle NewBalance
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property NewBalance() As Decimal
        Get
            ' The NewBalance boxes show each bucket's invoice balance less its allocation and are
            ' written by the balance and allocation routines.
            NewBalance = CurrentSite.FormatDecimalValue(Me.txtNewBalance.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtNewBalance.Text = Value
            Else
                txtNewBalance.Text = Math.Floor(Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Local Property to handle NewBalance30
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property NewBalance30() As Decimal
        Get
            NewBalance30 = CurrentSite.FormatDecimalValue(Me.txtNewBalance30.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtNewBalance30.Text = Value
            Else
                txtNewBalance30.Text = Math.Floor(Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Local Property to handle NewBalance60
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property NewBalance60() As Decimal
        Get
            NewBalance60 = CurrentSite.FormatDecimalValue(Me.txtNewBalance60.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtNewBalance60.Text = Value
            Else
                txtNewBalance60.Text = Math.Floor(Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Local Property to handle NewBalance90
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property NewBalance90() As Decimal
        Get
            NewBalance90 = CurrentSite.FormatDecimalValue(Me.txtNewBalance90.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtNewBalance90.Text = Value
            Else
                txtNewBalance90.Text = Math.Floor(Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Local property to handle new balance for Deposit
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property NewBalanceDep() As Decimal
        Get
            NewBalanceDep = CurrentSite.FormatDecimalValue(Me.txtNewBalanceDep.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtNewBalanceDep.Text = Value
            Else
                txtNewBalanceDep.Text = Math.Floor(Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Local property to handle NetAmount
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property NetAmount() As Decimal
        Get
            ' Net amount of the receipt as typed; the allocation routines and ValidateEntry
            ' compare the five bucket allocations against it.
            NetAmount = CurrentSite.FormatDecimalValue(Me.txtNetAmount.Text)
        End Get
        Set(ByVal Value As Decimal)
            If CurrentSite.Country.Currency.UseDecimal Then
                txtNetAmount.Text = Value
            Else
                txtNetAmount.Text = Math.Floor(Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Local function to round off decimal value and returns 
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function RoundDecimal(ByVal value As Decimal) As Decimal
        ' Sends the decimal through the site's formatting, so every derived balance is rounded the
        ' same way as values read back from the boxes.
        Return CurrentSite.FormatDecimalValue(value)
    End Function

    ''' <summary>
    ''' Local property to store transaction date
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property TransDate() As Date
        Get
            ' Drops the time part of the picker value.
            TransDate = Me.DTPTrans.Value.Date
        End Get
        Set(ByVal Value As Date)
            Me.DTPTrans.Value = Value
        End Set
    End Property

    Private ReadOnly Property IsPCICountry()
        Get
            ' Decides whether the extra TOKEN card entry appears and whether the authorization
            ' number can be edited in edit mode.
            IsPCICountry = CurrentSite.Country.IsPCICountry
        End Get
    End Property
    ''' <summary>
    ''' Load default data for add receipt
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub ShowAdd()
        ' Mode and period must be set first, because LoadAffinityRate, LoadPaymentList,
        ' LoadCreditCardType and SetTransDateValue branch on CurrentMode, and LoadPeriodDisplay
        ' and SetTransDateValue read _Period.
        CurrentMode = Mode.Add
        _Period = CurrentSite.GetOpenPeriod()
        txtSiteName.Text = CurrentSite.SiteName
        txtClientName.Text = ""
        txtReceiptNo.Text = "<Calculated>"
        txtClient.Text = ""
        ' Enabled again by cboPayment_SelectedIndexChanged once a credit payment method is chosen.
        txtAuthorizationNo.Enabled = False
        StatusBar1.Panels(1).Text = "Period: " + _Period.ToDescription()
        LoadAffinityRate()
        LoadPeriodDisplay()
        LoadPaymentList()
        LoadCreditCardType()
        SetTransDateValue()
        ' The form is shown before ResetReceiptRow and the focus calls, because Focus only takes
        ' effect on a visible control.
        MyBase.Show()
        ' No client is set yet, so ReloadBalance leaves every bucket at zero.
        ResetReceiptRow()
        SetLockTextBox()
        cboPayment.Focus()
    End Sub
    ''' <summary>
    ''' Load data for editing of receipt
    ''' </summary>
    ''' <param name="aReceipt"></param>
    ''' <remarks></remarks>
    Friend Sub ShowEdit(ByVal aReceipt As Receipt)
        CurrentMode = Mode.Edit
        ' The receipt supplies the client, so the client box and search button are locked further
        ' down and the client cannot change while editing.
        _Receipt = aReceipt
        _Client = _Receipt.Client
        _Period = CurrentSite.GetOpenPeriod()
        Me.Text = "O.T.I.I.S -Edit Receipt-"
        txtSiteName.Text = CurrentSite.SiteName
        txtClientName.Text = _Receipt.Client.CompanyName
        ' A negative receipt number marks a receipt that has not been saved yet.
        If CInt(_Receipt.ReceiptNo) < 0 Then
            txtReceiptNo.Text = "Not Saved"
        Else
            txtReceiptNo.Text = _Receipt.ReceiptNo
        End If
        txtClient.Text = _Receipt.Client.ClientCode
        txtNotes.Text = _Receipt.Notes
        ' The net amount must be in the box before ReloadBalance, because LoadBalanceForEdit ends
        ' by recomputing the 90-day allocation from NetAmount.
        txtNetAmount.Text = _Receipt.AmountPaid
        txtAuthorizationNo.Text = _Receipt.AuthorizationNo
        SetTransDateValue()
        LoadPeriodDisplay()
        ReloadBalance()
        StatusBarPanel1.Text = "Edit Receipt in Current Period"
        StatusBar1.Panels(1).Text = "Period: " + _Period.ToDescription()
        txtClient.ReadOnly = True
        txtClientName.ReadOnly = True
        btnSearchClient.Enabled = False
        ' The transaction date is fixed in edit mode, whatever SetTransDateValue decided above.
        DTPTrans.Enabled = False
        txtAuthorizationNo.Enabled = Not IsPCICountry
        LoadPaymentList()
        LoadCreditCardType()
        LoadAffinityRate()
        MyBase.Show()
        ' Dishonoured receipts and negative-amount receipts open view-only, and btnOK_Click also
        ' refuses to save them.
        If _Receipt.IsDishonoured Or _Receipt.AmountPaid < 0 Then
            SetReadOnly()
        Else
            txtAllocated90.Focus()
        End If
        ' Records the receipt's stored allocation for each bucket, taken from the receipt rather
        ' than the boxes; UpdateAllocatedAmt compares against these so that only changed buckets
        ' are written back.
        _Current = _Receipt.GetAllocatedAmt(_Period)
        _30days = _Receipt.GetAllocatedAmt(_Period.GetPreviousPeriod(1))
        _60days = _Receipt.GetAllocatedAmt(_Period.GetPreviousPeriod(2))
        _90daysOver = _Receipt.GetAllocatedAmtFor90daysOver(_Period.GetPreviousPeriod(3))
        _Deposit = _Receipt.AllocatedAmtForDeposit
        SetLockTextBox()
        cboPayment.Focus()
    End Sub

    Private Sub ResetReceiptRow()
        ' Clears the entry part of the row but keeps _Client, so the balances are reloaded for
        ' whichever client is currently held.
        txtNetAmount.Text = 0
        txtNotes.Text = ""
        txtAuthorizationNo.Text = ""
        txtClient.ReadOnly = False
        ReloadBalance()
        StatusBarPanel1.Text = "Enter Receipt Details"
        txtClient.Focus()
    End Sub
    Private Sub LoadCreditCardType()
        Dim Index As Integer
        Dim theCreditCard As CreditCardType
        Dim aSelect As Integer
        cboCreditCard.Items.Clear()
        ' Combo positions follow theSystem's credit card order, and btnOK_Click relies on this
        ' when it maps SelectedIndex back through GetCreditCard.
        For Index = 0 To theSystem.CreditCardTypeCount - 1
            theCreditCard = theSystem.GetCreditCard(Index)
            cboCreditCard.Items.Add(theCreditCard.Description)
            ' In edit mode the receipt's card is matched by CardTypeID; if nothing matches,
            ' aSelect stays 0 and the first card is shown.
            If CurrentMode = Mode.Edit Then
                If _Receipt.IsPaidbyCreditCard AndAlso _
                   _Receipt.CreditCard = theCreditCard.CardTypeID Then
                    aSelect = Index
                End If
            End If
        Next
        If CurrentMode = Mode.Edit Then
            cboCreditCard.SelectedIndex = aSelect
            ' The card type of an existing receipt cannot be changed.
            cboCreditCard.Enabled = False
        ElseIf cboCreditCard.Items.Count > 0 Then
            cboCreditCard.SelectedIndex = 0
        End If
        '/* Load the TOKEN if it is the PCI Country */
        If IsPCICountry Then
            ' Runs after the normal cards are added, so TOKEN comes after them and its index is
            ' never passed to GetCreditCard in btnOK_Click.
            SetSelectionForPCICountry()
        End If
    End Sub

    ''' <summary>
    ''' Set Selection for PCI Countries in the Credit Card List
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetSelectionForPCICountry()
        'Add the Token In the list
        cboCreditCard.Items.Add("TOKEN")
        'Set the Selection if the receipt was paid by token
        If CurrentMode = Mode.Edit AndAlso _Receipt.IsPaidbyTokenization Then
            ' Selecting by item text changes the index, which raises
            ' cboCreditCard_SelectedIndexChanged and, for a credit payment, disables the
            ' authorization box.
            cboCreditCard.SelectedItem = "TOKEN"
        End If
    End Sub

    Private Sub cboCreditCard_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCreditCard.SelectedIndexChanged
        ' Acts only once a real payment method is picked, because the placeholder at index 0 has
        ' no entry in _PaymentList.
        If Me.cboPayment.SelectedIndex > 0 Then
            If CType(_PaymentList(Me.cboPayment.SelectedIndex - 1), PaymentMethod).PaymentCode = OTIISPaymentMethod.Credit Then
                txtAuthorizationNo.TabStop = True
                txtAuthorizationNo.Enabled = True
                'Check if it the PCI Country
                If Me.cboCreditCard.SelectedItem = "TOKEN" Then
                    ' A TOKEN selection overrides the enabling just above and takes the
                    ' authorization box out of use.
                    txtAuthorizationNo.TabStop = False
                    txtAuthorizationNo.Enabled = False
                End If
            Else
                txtAuthorizationNo.TabStop = False
            End If
        End If
    End Sub
    Private Sub ReloadBalance()
        'Reset the value to zero before reload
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
    Private Sub LoadPeriodDisplay()
        ' Labels the four ageing columns; a previous period that comes back as Nothing is shown as
        ' ---.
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
    Private Sub LoadCurrentBalanceForAdd()
        ' With no client selected nothing is loaded and the zeros from ReloadBalance remain. The
        ' current bucket uses the client's whole current outstanding balance, while each ageing
        ' bucket asks for one previous period with its ageing type.
        If Not (_Client Is Nothing) Then
            'Current Balance
            IvBalance = _Client.GetCurrentOutStandingBalance()
            ' Gives the invoice balance unchanged here, since ReloadBalance has just set Allocated
            ' to 0.
            NewBalance = RoundDecimal(IvBalance - Allocated)
            '30 Days Old 
            IvBalance30 = _Client.GetOutStandingBalance(_Period.GetPreviousPeriod(1), OutStandingType.Days30)
            NewBalance30 = RoundDecimal(IvBalance30 - Allocated30)
            '60 Days
            IvBalance60 = _Client.GetOutStandingBalance(_Period.GetPreviousPeriod(2), OutStandingType.Days60)
            NewBalance60 = RoundDecimal(IvBalance60 - Allocated60)
            '90 days and over
            IvBalance90 = _Client.GetOutStandingBalance(_Period.GetPreviousPeriod(3), OutStandingType.Day90over)
            NewBalance90 = RoundDecimal(IvBalance90 - Allocated90)
            'Amt For Deposit
            IvBalanceDep = Val(_Client.CurrentUnpaidDeposit)
            NewBalanceDep = RoundDecimal(IvBalanceDep - Allocated)
        End If
    End Sub
    Private Sub LoadBalanceForEdit()
        'For IvBalance
        IvBalance = 0
        If _Client.GetCurrentOutStandingBalance >= 0 Then
            IvBalance = _Client.GetCurrentOutStandingBalance
        End If

        'For Allocated
        'If we change the current allocation to nothing,
        'it will check with the tran if it is found deos not update it
        'just add the allocate amount back to the iv balance
        Allocated = _Receipt.AllocatedAmtForCurrent
        ' Adds this receipt's current allocation back to rebuild the balance as it stood before
        ' the receipt, unless the receipt is dishonoured. For example, outstanding 40 with 60
        ' allocated gives IvBalance 100 and NewBalance 40.
        If _Receipt.AllocatedAmtForCurrent > 0 Then
            If Not _Receipt.IsDishonoured Then
                IvBalance = IvBalance + Allocated
            End If
            If _Client.GetCurrentOutStandingBalance < 0 Then
                NewBalance = IvBalance - Allocated
            Else
                NewBalance = IvBalance - Allocated
            End If
        Else
            If _Client.GetCurrentOutStandingBalance < 0 Then
                NewBalance = IvBalance - Allocated
            Else
                NewBalance = IvBalance - Allocated
            End If
        End If
        'At Add Mode we get the outstanding amount and minus withthe allocate amount
        'So the balance is always the allocate amount used to allocate

        '30Days Balance, we get the next period balance without going back to the current period

        Allocated30 = _Receipt.GetAllocatedAmt(_Period.GetPreviousPeriod(1))
        ' The stored outstanding balance already reflects this receipt, so it becomes the new
        ' balance and the invoice balance is rebuilt by adding the allocation back. For a
        ' dishonoured receipt the two stay equal; the 60-day, 90-day and deposit buckets below
        ' follow the same rule.
        NewBalance30 = _Client.GetOutStandingBalance(_Period.GetPreviousPeriod(1), OutStandingType.Days30)
        If Not _Receipt.IsDishonoured Then
            IvBalance30 = NewBalance30 + Allocated30
        Else
            IvBalance30 = NewBalance30
        End If

        'for 60 days
        Allocated60 = _Receipt.GetAllocatedAmt(_Period.GetPreviousPeriod(2))
        NewBalance60 = _Client.GetOutStandingBalance(_Period.GetPreviousPeriod(2), OutStandingType.Days60)
        If Not _Receipt.IsDishonoured Then
            IvBalance60 = NewBalance60 + Allocated60
        Else
            IvBalance60 = NewBalance60
        End If
        'For 90Days and Over
        Allocated90 = _Receipt.GetAllocatedAmtFor90daysOver(_Period.GetPreviousPeriod(3))
        NewBalance90 = _Client.GetOutStandingBalance(_Period.GetPreviousPeriod(3), OutStandingType.Day90over)
        If Not _Receipt.IsDishonoured Then
            IvBalance90 = NewBalance90 + Allocated90
        Else
            IvBalance90 = NewBalance90
        End If
        'For Deposit
        AllocatedDep = _Receipt.AllocatedAmtForDeposit
        ' The deposit uses the client's current unpaid deposit as its new balance.
        NewBalanceDep = _Client.CurrentUnpaidDeposit
        If Not _Receipt.IsDishonoured Then
            IvBalanceDep = NewBalanceDep + AllocatedDep
        Else
            IvBalanceDep = NewBalanceDep
        End If

        'to calculate the new balance, we need to deduct again the current allocate value
        txtAllocated30_DoubleClick(txtAllocated90, Nothing)
        txtAllocated30_Validated(txtAllocated90, Nothing)

    End Sub

    Private Sub SetAffinityRate()
        Dim j As Integer
        ' Selects the combo entry equal to the client's affinity rate; if no entry matches, the
        ' selection is left as it was.
        If Not _Client Is Nothing Then
            For j = 0 To cboRate.Items.Count - 1
                If CType(cboRate.Items(j), Integer) = _Client.AffinityRate Then
                    cboRate.SelectedIndex = j
                    Exit For
                End If
            Next
        End If
    End Sub
    Private Sub LoadAffinityRate()
        Dim i As Integer
        Dim aSelect As Integer = 0
        cboRate.Items.Clear()
        For i = 0 To theSystem.AffinityRateCount - 1
            cboRate.Items.Add(theSystem.GetAffinityRate(i))
            'Set Affinity Rate
            If CurrentMode = Mode.Edit Then
                ' Edit mode preselects the receipt client's rate; if it is the first rate or is
                ' not found, aSelect stays 0 and index 0 is used.
                If _Receipt.Client.AffinityRate = theSystem.GetAffinityRate(i) Then
                    aSelect = i
                End If
            End If
        Next
        If CurrentMode = Mode.Add Then
            If cboRate.Items.Count > 0 Then
                cboRate.SelectedIndex = 0
            End If
        Else
            If aSelect > 0 Then
                cboRate.SelectedIndex = aSelect
            Else
                cboRate.SelectedIndex = 0
            End If
        End If

    End Sub
    Private Sub LoadPaymentList()
        Dim i As Integer
        Dim aPaymentMethod As PaymentMethod
        Dim aSelect As Integer
        cboPayment.Items.Clear()
        ' The placeholder at index 0 forces an explicit choice, and ValidateEntry rejects a save
        ' while it is selected.
        cboPayment.Items.Add("- Please select -")
        _PaymentList = New ArrayList
        For i = 0 To theSystem.PaymentMethodCount - 1
            aPaymentMethod = theSystem.GetPaymentMethod(i)
            ' PDS payment methods are not offered on this form.
            If Not (aPaymentMethod.PaymentCode = OTIISPaymentMethod.PDS) Then
                _PaymentList.Add(aPaymentMethod)
            End If
        Next
        For i = 0 To _PaymentList.Count - 1
            aPaymentMethod = _PaymentList(i)
            cboPayment.Items.Add(aPaymentMethod.Name)
            If CurrentMode = Mode.Edit Then
                If _Receipt.PaymentCode = aPaymentMethod.PaymentCode Then
                    aSelect = i
                End If
            End If
        Next
        If CurrentMode = Mode.Edit Then
            ' Shifts by one for the placeholder; if the receipt's code matches no listed method,
            ' aSelect stays 0 and the first method is shown.
            cboPayment.SelectedIndex = aSelect + 1
            cboPayment.Enabled = False
        Else
            If cboPayment.Items.Count > 0 Then
                cboPayment.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub cboPayment_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPayment.SelectedIndexChanged
        ' With the placeholder selected there is no card type and no tab stop on the authorization
        ' box.
        If cboPayment.SelectedIndex <= 0 Then
            txtAuthorizationNo.TabStop = False
            Me.cboCreditCard.Enabled = False
            cboCreditCard.TabStop = False
        Else
            Dim thePaymentMethod As PaymentMethod
            thePaymentMethod = _PaymentList(Me.cboPayment.SelectedIndex - 1)
            ' The authorization number and the card type apply only to credit payments.
            txtAuthorizationNo.TabStop = (thePaymentMethod.PaymentCode = OTIISPaymentMethod.Credit)
            txtAuthorizationNo.Enabled = (thePaymentMethod.PaymentCode = OTIISPaymentMethod.Credit)
            Me.cboCreditCard.Enabled = (thePaymentMethod.PaymentCode = OTIISPaymentMethod.Credit)
            Me.cboCreditCard.TabStop = cboCreditCard.Enabled
            If Me.cboCreditCard.Items.Count > 0 Then
                ' Resets the card to the first entry; when this changes the selection,
                ' cboCreditCard_SelectedIndexChanged runs again and rechecks TOKEN.
                Me.cboCreditCard.SelectedIndex = 0
            End If
        End If
    End Sub
    Private Sub SetTransDateValue()
        ' Postings into the open period are allowed until four days after its end date, measured
        ' against server time rather than the local clock.
        If CurrentMode = Mode.Add Then
            If _Period.EndDate.AddDays(4) > OTIISSystemLib.Globals.OTIISServerTime() Then
                ' Still inside that window, so any date from the period's transaction start date
                ' can be picked.
                Me.DTPTrans.MinDate = _Period.TransStartDate
            Else
                ' The window has passed, so the date defaults to now and the earliest allowed date
                ' becomes period end plus 4 days.
                Me.DTPTrans.Value = OTIISSystemLib.Globals.OTIISServerTime()
                Me.DTPTrans.MinDate = _Period.EndDate.AddDays(4)
            End If
        ElseIf CurrentMode = Mode.Edit Then
            If _Period.EndDate.AddDays(4) > OTIISSystemLib.Globals.OTIISServerTime() Then
                ' Edit mode keeps the receipt's own date while the window is still open.
                Me.DTPTrans.Value = _Receipt.ReceiptDate
            Else
                Me.DTPTrans.Value = OTIISSystemLib.Globals.OTIISServerTime()
                ' A receipt dated before the end of the window keeps its date, and the picker is
                ' locked.
                If _Receipt.ReceiptDate < _Period.EndDate.AddDays(4) Then
                    Me.DTPTrans.Value = _Receipt.ReceiptDate
                    Me.DTPTrans.Enabled = False
                End If
            End If
        End If
    End Sub
    Private Sub SetLockTextBox()
        ' Assigning an empty ContextMenu replaces the default right-click edit menu on the amount
        ' boxes.
        txtAllocated.ContextMenu = New ContextMenu
        txtAllocated30.ContextMenu = New ContextMenu
        txtAllocated60.ContextMenu = New ContextMenu
        txtAllocated90.ContextMenu = New ContextMenu
        txtNetAmount.ContextMenu = New ContextMenu
    End Sub
    Private Sub SetReadOnly()
        ' Disables the balance, allocation, notes, client and OK controls, leaving the receipt for
        ' viewing only.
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
        ' A positive amount marks the original dishonoured receipt, while zero or a negative
        ' amount marks the transaction recorded for the dishonour.
        If _Receipt.AmountPaid > 0 And _Receipt.IsDishonoured Then
            StatusBarPanel1.Text = "This receipt has been dishonoured"

        ElseIf _Receipt.AmountPaid <= 0 And _Receipt.IsDishonoured Then
            StatusBarPanel1.Text = "This is the transaction for dishonoured receipt"
        End If
        cboPayment.Enabled = False
        LoadAffinityRate()
        btnCancel.Focus()
    End Sub
    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        'Search for Client code
        Dim aSelectClient As New frmSelectClient
        aSelectClient.ShowAllClientsDialog(Me.txtClient.Text.Trim)
        If aSelectClient.DialogResult = Windows.Forms.DialogResult.OK Then
            _Client = aSelectClient.Client
            txtClient.Text = aSelectClient.Client.ClientCode
            txtClientName.Text = _Client.CompanyName
            ' Runs the Validated handler directly to reload balances, upper-case the code and
            ' apply the client's affinity rate for the picked client.
            Call txtClient_Validated(sender, e)
        End If
        aSelectClient.Dispose()
        txtClient.Focus()
    End Sub


    Private Sub txtClient_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' The search shortcuts do nothing in edit mode, where the search button is disabled.
        If Not btnSearchClient.Enabled Then Exit Sub
        If e.Alt = True And e.KeyCode = Windows.Forms.Keys.Z Then
            Call btnSearchClient_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            Call btnSearchClient_Click(sender, e)
        End If
    End Sub

    Private Sub txtClient_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        ' Any non-empty edit of the code clears the net amount, notes and authorization and
        ' reloads balances for the client still held in _Client, which is replaced only on
        ' validation.
        If txtClient.Text.Trim.Length > 0 Then
            ResetReceiptRow()
        End If
    End Sub

    Private Sub frmReceipt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' F2 clears the receipt row without changing the client.
        If e.KeyCode = Keys.F2 Then
            ResetReceiptRow()
        End If
    End Sub
    Private Sub txtNotes_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNotes.KeyDown
        ' Alt+Z opens a larger editor for the notes, and the text is replaced only when that
        ' editor returns OK.
        If e.Alt = True And e.KeyCode = Windows.Forms.Keys.Z Then
            Dim aDescription As New frmDescription
            aDescription.ShowDescription(txtNotes.Text)
            If aDescription.DialogResult = Windows.Forms.DialogResult.OK Then
                txtNotes.Text = aDescription.Desc
                txtNotes.SelectAll()
            End If
            aDescription.Dispose()
        End If
    End Sub
    Private Sub txtClient_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.GotFocus
        ' Selects the whole code on entry so that typing replaces it; this is skipped in edit
        ' mode, where the box is read-only.
        If Me.CurrentMode <> Mode.Edit AndAlso txtClient.Text.Trim.Length > 0 Then
            txtClient.SelectAll()
        End If
    End Sub

    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        If CurrentMode <> Mode.Edit Then
            ' Cleared before the lookup so that an unknown code cannot leave the client from an
            ' earlier entry in place.
            _Client = Nothing
            If txtClient.Text.Trim.Length > 0 Then
                ' Codes are looked up upper-cased. A miss only shows a message and does not
                ' cancel, so focus can move on and ValidateEntry later blocks the save.
                _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
                If _Client Is Nothing Then
                    StatusBarPanel1.Text = "Client not found in the System"
                Else
                    txtClientName.Text = _Client.CompanyName
                End If
            Else
                e.Cancel = False
            End If
        End If
    End Sub

    Private Sub txtClient_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.Validated
        If CurrentMode <> Mode.Edit Then
            ' Balances reload even when the lookup failed, so an unknown code zeroes every bucket.
            ReloadBalance()
            If Not (_Client Is Nothing) Then
                txtClient.Text = _Client.ClientCode.ToUpper
                SetAffinityRate()
                ' Zeroing the net amount starts the allocation afresh for the newly chosen client.
                NetAmount = 0
            End If
        End If
    End Sub
    Private Sub txtTextField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNetAmount.GotFocus, txtNetAmount.Click
        ' Shared by the net amount click and focus events, so the whole value is selected for
        ' overtyping.
        If TypeOf sender Is System.Windows.Forms.TextBox Then
            CType(sender, System.Windows.Forms.TextBox).SelectAll()
        End If
    End Sub

    Private Sub txtBillingAmt_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtBillingAmt.Validating
        ' Reads NetAmount and keeps focus in the box while that amount is negative.
        If NetAmount < 0 Then
            StatusBarPanel1.Text = "Value cannot be negative"
            e.Cancel = True
        End If

    End Sub


    Private Sub txtNetAmount_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNetAmount.Validated, txtBillingAmt.Validated
        ' Redistributes only when the net amount differs from the sum of the five allocations, so
        ' leaving the box with an unchanged amount keeps manual allocations. For example, net 300
        ' with allocations already summing to 300 does nothing.
        If NetAmount <> Allocated + Allocated90 + Allocated60 + Allocated30 + AllocatedDep Then
            AllocateNetAmountOnEach(NetAmount)
        End If
    End Sub
    Private Sub AllocateNetAmountOnEach(ByVal theNetAmount As Decimal)
        ' Copies the ageing balances, oldest first, before any box changes; the current bucket is
        ' left out because it takes whatever remains.
        Dim OutstandingArray() As Decimal = {IvBalance90, IvBalance60, IvBalance30}
        Dim AllocatedArray(2) As Decimal
        Dim k As Integer
        ' This local shadows the IvBalance property and holds the unallocated remainder;
        ' Me.IvBalance further down still means the property.
        Dim IvBalance As Decimal = theNetAmount
        ' Refreshes _Client from the code in the box before allocating.
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)

        ' The deposit is settled all or nothing and before any ageing bucket. If the net covers
        ' it, the whole deposit is taken; otherwise the deposit gets 0 and the full net flows to
        ' the buckets. A deposit that is not positive leaves its boxes untouched.
        If IvBalanceDep > 0 Then
            If IvBalance >= IvBalanceDep Then
                IvBalance = IvBalance - IvBalanceDep
                AllocatedDep = IvBalanceDep
                NewBalanceDep = IvBalanceDep - AllocatedDep
            Else
                AllocatedDep = 0
                NewBalanceDep = IvBalanceDep - AllocatedDep
            End If
        End If
        ' Fills the 90, 60 and 30 day buckets in that order, each up to its balance, and stops
        ' once the remainder fits; buckets without a positive balance are skipped. For example,
        ' net 300, deposit 50 and balances 100, 80 and 200 give deposit 50, then 100, 80 and 70,
        ' leaving 0 for current.
        For k = 0 To 2
            If OutstandingArray(k) > 0 Then
                If (OutstandingArray(k) - IvBalance) >= 0 Then
                    AllocatedArray(k) = IvBalance
                    IvBalance = IvBalance - AllocatedArray(k)
                    Exit For
                Else
                    AllocatedArray(k) = OutstandingArray(k)
                    IvBalance = IvBalance - OutstandingArray(k)
                End If
            End If
        Next
        'No 0, 90 days and Over Category
        Allocated90 = RoundDecimal(AllocatedArray(0))
        NewBalance90 = RoundDecimal(IvBalance90 - AllocatedArray(0))

        'No 1, 60 Days
        Allocated60 = RoundDecimal(AllocatedArray(1))
        NewBalance60 = RoundDecimal(IvBalance60 - AllocatedArray(1))

        'No 2, for 30 days
        Allocated30 = RoundDecimal(AllocatedArray(2))
        NewBalance30 = RoundDecimal(IvBalance30 - AllocatedArray(2))

        'No 3, for current
        Allocated = RoundDecimal(IvBalance)

        ' Whatever is left after the ageing buckets has gone to the current period, even beyond
        ' its balance, and the current new balance is that balance less this amount.
        If Me.IvBalance < 0 Then
            NewBalance = RoundDecimal(Me.IvBalance + (-1 * Allocated))
        Else
            NewBalance = RoundDecimal(Me.IvBalance - Allocated)
        End If
    End Sub

    Private Sub txtAllocated_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtAllocated.Validating
        ' Gathers all five allocations, so the check covers the current bucket as well.
        Dim amounts() As Decimal = {Allocated90, Allocated60, Allocated30, Allocated, AllocatedDep}
        Dim k As Integer
        Dim theCurrentAllocation As Decimal

        For k = 0 To 4
            theCurrentAllocation += amounts(k)
        Next
        ' If the total exceeds the net, leaving the box is cancelled and the current box reopens
        ' white and editable for correction. A total below the net passes here and is caught by
        ' ValidateEntry.
        If NetAmount < theCurrentAllocation Then
            StatusBarPanel1.Text = "Total of Allocated amount must be equal to Net Amount"
            txtAllocated.BackColor = Color.White
            txtAllocated.ReadOnly = False
            txtAllocated.SelectAll()
            txtAllocated.Focus()
            e.Cancel = True
        End If
    End Sub

    Private Sub txtAllocated_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAllocated.Validated
        ' Recomputes the current new balance; both branches give the balance less the allocation.
        If IvBalance < 0 Then
            NewBalance = Me.IvBalance + (-1 * Allocated)
        Else
            NewBalance = Me.IvBalance - Allocated
        End If
        ' Locks the box grey again, and a double-click or F5 reopens it.
        sender.ReadOnly = True
        sender.BackColor = Color.LightGray
        'QA IR no 3, validate the NetAmount and total allocated amount when the user press TAB
        If CurrentMode <> Mode.Add Then
            ' In edit mode the total is rebuilt from the box text plus the deposit. If it exceeds
            ' the net, aTextBox is still the last box of the array, txtAllocated, so focus returns
            ' there with the box locked.
            Dim aTextBox As TextBox
            Dim TextBoxArray() As TextBox = {txtAllocated90, txtAllocated60, txtAllocated30, txtAllocated}
            Dim theTotal As Decimal = Me.AllocatedDep
            Dim k As Integer
            For k = 0 To TextBoxArray.Length - 1
                aTextBox = TextBoxArray(k)
                theTotal = theTotal + Val(aTextBox.Text.Trim)
            Next
            If NetAmount < theTotal Then
                StatusBarPanel1.Text = "Total of Allocated amount must match with Net Amount"
                txtAllocated.BackColor = Color.LightGray
                txtAllocated.ReadOnly = True
                aTextBox.SelectAll()
                aTextBox.Focus()
            End If
        End If


    End Sub

    Private Sub txtAllocated_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAllocated.DoubleClick
        txtAllocated.BackColor = Color.White
        txtAllocated.ReadOnly = False
        ' Fills the current box with what remains of the net after the other four buckets, e.g.
        ' net 300 less 250 allocated gives 50; if those buckets already equal the net, the text is
        ' kept.
        If Not (NetAmount = Allocated90 + Allocated60 + Allocated30 + AllocatedDep) Then
            txtAllocated.Text = RoundDecimal(NetAmount - (Allocated90 + Allocated60 + Allocated30 + AllocatedDep))
        End If
    End Sub

    Private Sub txtAllocated_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAllocated.KeyDown
        ' F5 performs the same fill as a double-click.
        If e.KeyCode = Keys.F5 Then
            Call txtAllocated_DoubleClick(sender, e)
        End If
    End Sub
    Private Sub txtAllocated30_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAllocated30.Validated, txtAllocated60.Validated, txtAllocated90.Validated, txtAllocatedDep.Validated
        If TypeOf sender Is System.Windows.Forms.TextBox Then
            Dim aTextBox As TextBox = CType(sender, TextBox)
            ' The box's Tag selects the bucket, so one handler serves the 30, 60, 90 and deposit
            ' boxes.
            Select Case CStr(aTextBox.Tag)
                Case "30"
                    ' The new balance is refreshed only when the allocation does not exceed the
                    ' bucket's balance; otherwise the previous figure stays.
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
                Case "DEPOSIT"
                    ' The deposit's new balance is refreshed only when the deposit is allocated
                    ' exactly.
                    If IvBalanceDep - AllocatedDep = 0 Then
                        NewBalanceDep = RoundDecimal(IvBalanceDep - AllocatedDep)
                    End If
            End Select
            aTextBox.ReadOnly = True
            aTextBox.BackColor = Color.LightGray
            ' Every validated bucket also refreshes the current new balance.
            If IvBalance < 0 Then
                NewBalance = RoundDecimal(IvBalance + (-1 * Allocated))
            Else
                NewBalance = RoundDecimal(IvBalance - Allocated)
            End If

        End If
    End Sub

    Private Sub txtAllocated30_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtAllocatedDep.Validating, txtAllocated30.Validating, txtAllocated60.Validating, txtAllocated90.Validating
        If TypeOf sender Is System.Windows.Forms.TextBox Then
            Dim aTextBox As TextBox = CType(sender, TextBox)
            ' An amount that formats to zero passes straight away, so a bucket can be cleared
            ' without the total checks.
            If CurrentSite.FormatDecimalValue(aTextBox.Text) = 0 Then
                e.Cancel = False
            Else
                Dim TotalAllocated As Decimal 'Local variable to calculate the total of allocated amount
                Select Case CStr(aTextBox.Tag)
                    Case "30"
                        ' Cancels when the allocation exceeds the bucket's invoice balance; for
                        ' example, IvBalance30 80 with 100 allocated gives -20.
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

                    Case "DEPOSIT"
                        ' The deposit allocation must be either zero or exactly the owing balance.
                        If Not (AllocatedDep = 0) AndAlso Not (IvBalanceDep - AllocatedDep = 0) Then
                            StatusBarPanel1.Text = "Allocated amount must be equal to owing balance"
                            txtAllocatedDep.SelectAll()
                            e.Cancel = True
                            Exit Sub
                        End If
                End Select
                'Check for Total Allocated Amount
                Dim TextBoxArray() As TextBox = {txtAllocated90, txtAllocated60, txtAllocated30}
                ' Builds the total of the deposit plus the 90, 60 and 30 boxes one box at a time,
                ' so the first box that pushes it above the net is the one selected. The current
                ' box is not counted here.
                TotalAllocated = Me.AllocatedDep
                For Each aTextBox In TextBoxArray
                    If TypeOf aTextBox Is TextBox Then
                        TotalAllocated += Val(aTextBox.Text.Trim)
                        ' Non-numeric or negative text in any of the three boxes cancels, even
                        ' when it is not the box being validated.
                        If Not (IsNumeric(aTextBox.Text.Trim)) Or Val(aTextBox.Text.Trim) < 0 Then
                            StatusBarPanel1.Text = "Total Amount cannot be negative value"
                            aTextBox.SelectAll()
                            e.Cancel = True
                            Exit Sub
                        ElseIf Me.NetAmount < Val(TotalAllocated) Then
                            'Check if the Total for allocated less than Net Amount
                            StatusBarPanel1.Text = "Total of Allocated amount cannot be greater than Net Amount"
                            aTextBox.SelectAll()
                            aTextBox.Focus()
                            e.Cancel = True
                            Exit Sub
                        End If
                    End If
                Next

            End If
        End If
    End Sub

    Private Sub txtAllocated30_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAllocated30.DoubleClick, txtAllocated60.DoubleClick, txtAllocated90.DoubleClick
        If TypeOf sender Is System.Windows.Forms.TextBox Then
            Dim aTextBox As TextBox = CType(sender, TextBox)
            ' Boxes holding a negative amount are skipped.
            If Val(aTextBox.Text.Trim) >= 0 Then
                aTextBox.BackColor = Color.White
                aTextBox.ReadOnly = False
                ' Compares the net with the sum of the other four buckets; if they already equal
                ' it, the box is only unlocked.
                If NetAmount <> Allocated90 + Allocated60 + Allocated30 + Allocated + AllocatedDep - CurrentSite.FormatDecimalValue(aTextBox.Text.Trim) Then
                    Dim ATotalAmount As Decimal
                    Select Case CStr(aTextBox.Tag)
                        Case "30"
                            ' Works out the remainder left for this bucket. When it is zero there
                            ' is nothing to fill, and the box stays unlocked with its current
                            ' text.
                            ATotalAmount = RoundDecimal(NetAmount - (Allocated90 + Allocated60 + Allocated + AllocatedDep))
                            If ATotalAmount = 0 Then
                                Exit Sub
                            ElseIf IvBalance30 >= ATotalAmount Then 'Check for the difference if less than Iv Balance
                                'Change the Allocated30 only if the Iv Balance >= total
                                Allocated30 = RoundDecimal(Val(ATotalAmount))
                                NewBalance30 = RoundDecimal(Me.IvBalance30 - Allocated30)
                            Else
                                ' When the remainder exceeds the bucket's balance, the bucket
                                ' takes its full balance and the rest stays unallocated; for
                                ' example, remainder 150 against IvBalance30 80 gives 80 and
                                ' NewBalance30 0.
                                Allocated30 = RoundDecimal(Me.IvBalance30)
                            End If
                            NewBalance30 = RoundDecimal(IvBalance30 - Allocated30)
                        Case "60"
                            'Check for total
                            ATotalAmount = RoundDecimal(NetAmount - (Allocated90 + Allocated30 + Allocated + AllocatedDep))
                            If ATotalAmount = 0 Then
                                Exit Sub
                            ElseIf Me.IvBalance60 >= ATotalAmount Then 'Check for the difference if less than Iv Balance
                                'Change the Allocated60 only if the Iv Balance >= total
                                Allocated60 = RoundDecimal(Val(ATotalAmount))
                                NewBalance60 = RoundDecimal(Me.IvBalance60 - Allocated60)
                            Else
                                Allocated60 = RoundDecimal(Me.IvBalance60)
                            End If
                            NewBalance60 = RoundDecimal(IvBalance60 - Allocated60)
                        Case "90"
                            'Check for total
                            ATotalAmount = RoundDecimal(NetAmount - (Allocated60 + Allocated30 + Allocated + AllocatedDep))
                            If ATotalAmount = 0 Then
                                Exit Sub
                            ElseIf Me.IvBalance90 >= ATotalAmount Then 'Check for the difference if less than Iv Balance
                                'Change the Allocated90 only if the Iv Balance >= total
                                Allocated90 = RoundDecimal(Val(ATotalAmount))
                                NewBalance90 = RoundDecimal(Me.IvBalance90 - Allocated90)
                            Else
                                Allocated90 = RoundDecimal(Me.IvBalance90)
                            End If
                            NewBalance90 = RoundDecimal(IvBalance90 - Allocated90)
                        Case "DEPOSIT"
                            ATotalAmount = RoundDecimal(NetAmount - (Allocated90 + Allocated60 + Allocated30 + Allocated + AllocatedDep))
                            If ATotalAmount = 0 Then
                            Else
                                If Me.IvBalanceDep <= ATotalAmount Then
                                    AllocatedDep = RoundDecimal(ATotalAmount)
                                    NewBalanceDep = RoundDecimal(Me.IvBalanceDep - Me.AllocatedDep)
                                Else
                                    AllocatedDep = 0
                                End If
                                NewBalanceDep = RoundDecimal(Me.IvBalanceDep - Me.AllocatedDep)
                            End If
                    End Select
                End If

            End If
        End If
    End Sub

    Private Sub txtAllocated30_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAllocated30.KeyDown, txtAllocated60.KeyDown, txtAllocated90.KeyDown
        If e.KeyCode = Keys.F5 Then
            Call txtAllocated30_DoubleClick(sender, e)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes and disposes the form without saving anything entered.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Nothing is written unless every check in ValidateEntry passes; on failure the form stays
        ' open with a status message.
        If ValidateEntry() Then
            Dim theCreditCard As CreditCardType = Nothing
            Dim thePaymentMethod As PaymentMethod
            ' The index is shifted by one for the placeholder, and ValidateEntry has already made
            ' sure a method is selected.
            thePaymentMethod = Me._PaymentList(Me.cboPayment.SelectedIndex - 1)
            'Check if the payment method is Credit Card or PDS and if it is the PCI Country
            If thePaymentMethod.PaymentCode <> OTIISPaymentMethod.Credit OrElse _
                (thePaymentMethod.PaymentCode = OTIISPaymentMethod.Credit And Me.cboCreditCard.SelectedItem = "TOKEN") Then
                'If the user select for token, then set the value of the creditcard to nothing
                theCreditCard = Nothing
            Else
                ' Card positions match theSystem's order, so the combo index maps straight to
                ' GetCreditCard; non-credit and TOKEN payments never get here.
                If Me.cboCreditCard.SelectedIndex > -1 Then
                    theCreditCard = theSystem.GetCreditCard(Me.cboCreditCard.SelectedIndex)
                End If
            End If
            If CurrentMode = Mode.Add Then
                ' Uses the AddReceipt call without a card ID for non-card and TOKEN payments, and
                ' the call with the card type ID otherwise.
                If theCreditCard Is Nothing Then
                    _Client.AddReceipt(_Period, Me.DTPTrans.Value, Me.NetAmount, txtNotes.Text, _
                                       Me.Allocated, Me.Allocated30, Me.Allocated60, Me.Allocated90, _
                                         thePaymentMethod.PaymentCode, txtAuthorizationNo.Text.Trim)
                Else
                    _Client.AddReceipt(_Period, Me.DTPTrans.Value, Me.NetAmount, txtNotes.Text, _
                                         Me.Allocated, Me.Allocated30, Me.Allocated60, Me.Allocated90, _
                                           thePaymentMethod.PaymentCode, txtAuthorizationNo.Text.Trim, theCreditCard.CardTypeID)
                End If
            ElseIf CurrentMode = Mode.Edit Then
                ' Guards again against view-only receipts being saved.
                If _Receipt.IsDishonoured Or _Receipt.AmountPaid < 0 Then
                    Exit Sub
                End If
                _Receipt.AmountPaid = Me.NetAmount
                _Receipt.Notes = txtNotes.Text
                ' Writes only the buckets whose allocation differs from the snapshot taken in
                ' ShowEdit.
                UpdateAllocatedAmt()
                _Receipt.PaymentCode = thePaymentMethod.PaymentCode
                ' The card type is left unchanged when no card was resolved, as with TOKEN.
                If Not (theCreditCard Is Nothing) Then
                    _Receipt.CreditCard = theCreditCard.CardTypeID
                End If
                _Receipt.AuthorizationNo = txtAuthorizationNo.Text.Trim
                _Receipt.UpdateAuditData()
                RaiseEvent ReceiptModified()
            End If
            ' The chosen affinity rate is written to the client in both modes; the combo index
            ' matches theSystem's rate order as built in LoadAffinityRate.
            If Me.cboRate.SelectedIndex > -1 Then
                _Client.AffinityRate = theSystem.GetAffinityRate(Me.cboRate.SelectedIndex)
            End If

            Me.Close()
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Allocations stored on the receipt when ShowEdit ran; in add mode they stay 0, because
    ''' UpdateAllocatedAmt is called only when editing.
    ''' </summary>
    Private _Current As Decimal
    Private _30days As Decimal
    Private _60days As Decimal
    Private _90daysOver As Decimal
    Private _Deposit As Decimal
    Private Sub UpdateAllocatedAmt()
        'To compare and update where is nessary, use the values stored while loading
        'So we only update those changes and avoid those hundreds of transactions for updating all the transation amount
        If _Current <> Allocated Then
            ' Uses the current period here; 30 and 60 days use the first and second previous
            ' periods, 90 days and over has its own receipt method on the third, and the deposit
            ' takes no period.
            _Receipt.UpdateAllocatedAmt(_Period, Allocated)
        End If
        If _30days <> Allocated30 Then
            _Receipt.UpdateAllocatedAmt(_Period.GetPreviousPeriod(1), Allocated30)
        End If
        If _60days <> Allocated60 Then
            _Receipt.UpdateAllocatedAmt(_Period.GetPreviousPeriod(2), Allocated60)
        End If
        If _90daysOver <> Allocated90 Then
            _Receipt.UpdateAmtFor90daysOver(_Period.GetPreviousPeriod(3), Allocated90)

        End If
        If _Deposit <> AllocatedDep Then
            _Receipt.UpdateAllocatedDepositAmt(AllocatedDep)
        End If
    End Sub
    Private Function ValidateEntry() As Boolean
        ' The checks run in a fixed order and stop at the first failure, which sets a status
        ' message and usually focuses the field to fix.
        If txtClient.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter client code"
            txtClient.Focus()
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
            StatusBarPanel1.Text = "cannot use decimal value for " + CurrentSite.Country.Currency.Description
            txtNetAmount.SelectAll()
            txtNetAmount.Focus()
            Return False
        ElseIf Val(txtNetAmount.Text.Trim) <= 0 Then
            StatusBarPanel1.Text = "Net Amount cannot be negative or zero value"
            txtNetAmount.SelectAll()
            txtNetAmount.Focus()
            Return False
        End If
        Dim txtFocus As TextBox
        ' The three ageing boxes must be numeric, not negative and, for whole-number currencies,
        ' free of separators; the current box is checked separately below.
        For Each txtFocus In {txtAllocated90, txtAllocated60, txtAllocated30}
            If TypeOf txtFocus Is TextBox Then
                If Not (IsNumeric(txtFocus.Text.Trim)) Or Val(txtFocus.Text.Trim) < 0 Then
                    StatusBarPanel1.Text = "Net Amount cannot be negative value"
                    txtFocus.SelectAll()
                    txtFocus.Focus()
                    Return False
                ElseIf Not CurrentSite.Country.Currency.UseDecimal And InStr(txtFocus.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
                    StatusBarPanel1.Text = "cannot use decimal value for " + CurrentSite.Country.Currency.Description
                    txtFocus.SelectAll()
                    txtFocus.Focus()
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
            Dim aDecimal As Decimal
            Dim amounts() As Decimal = {Allocated90, Allocated60, Allocated30, Allocated, AllocatedDep}
            Dim k As Integer
            For k = 0 To 4
                aDecimal += amounts(k)
            Next
            ' The five allocations must add up to the net exactly, e.g. net 300 with allocations
            ' 100, 80, 70, 0 and 50; a shortfall or an excess both fail.
            If Not NetAmount = aDecimal Then
                txtNetAmount.SelectAll()
                txtNetAmount.Focus()
                StatusBarPanel1.Text = "Total of Allocated amount must be same as Net Amount"
                Return False
            ElseIf cboPayment.SelectedIndex <= 0 Then
                cboPayment.Focus()
                StatusBarPanel1.Text = "Please select payment method for this receipt"
                Return False
            ElseIf CType(_PaymentList(Me.cboPayment.SelectedIndex - 1), PaymentMethod).PaymentCode = OTIISPaymentMethod.Credit AndAlso _
                   Me.cboCreditCard.SelectedIndex <= -1 Then
                ' A credit payment also needs a card item selected, and TOKEN counts as one.
                StatusBarPanel1.Text = "Please select credit card type for this receipt"
                Return False
            End If
        End If
        Return True
    End Function

    Private Sub txtNetAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBillingAmt.KeyPress, txtNetAmount.KeyPress, txtAllocated90.KeyPress, txtAllocated60.KeyPress, txtAllocated30.KeyPress, txtAllocated.KeyPress
        ' When the shared key filter marks the key as handled, the key is not accepted and the
        ' status bar asks for a numeric value.
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub
End Class
