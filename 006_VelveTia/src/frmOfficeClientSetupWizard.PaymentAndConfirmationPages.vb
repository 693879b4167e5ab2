' Drives the payment, receipt and confirmation pages of the office client setup wizard. The
' payment page is filled once through LoadPaymentPage and its guard flag. Its combo boxes map
' their selected index back onto theSystem's lists, some of them after a leading "- Please select
' -" entry. SetUPGroupBox and EnableReceiptEntry enable or disable the input groups to match the
' chosen payment type and check boxes, and ValidatePaymentPage checks the entries before the
' wizard moves on. LoadReceiptPage rebuilds the proposed invoice from every allocation list and
' computes the totals, and LoadConfirmationPage fills in the seller, commission and contract dates
' from the selected proposed tenancy.
#Region " Imports "

Imports OTIISSystemLib.ProposedContactDataSet
Imports OTIISSystemLib

#End Region


Partial Public Class frmOfficeClientSetupWizard
	Inherits System.Windows.Forms.Form

#Region " Events Handler "

	''' <summary>
	''' Runs for both the Edit button and a double-click on the grid. CurrentRowIndex is -1 when no
	''' row is current. The index is resolved through myTransactionView, so it points at the row as
	''' the view presents it, not at its position in the underlying table.
	''' </summary>
	Private Sub btnEditTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditTrans.Click, dgTransaction.DoubleClick

		If (dgTransaction.CurrentRowIndex > -1) Then
			Dim frmTrans As New frmProposedTransaction
			Dim ProposedTrans As New ProposedTransaction(CType(myTransactionView.Item(dgTransaction.CurrentRowIndex).Row,  ProposedContactDataSet.tblProposedTransactionRow))

			' The edit form works on the ProposedTransaction wrapper built from the selected data
			' row.
			frmTrans.ShowEdit(ProposedTrans)
		End If
	End Sub

	''' <summary>
	''' Deletion needs an explicit Yes. The default button is No, so pressing Enter cancels the
	''' delete.
	''' </summary>
	Private Sub btnDeleteTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteTrans.Click

		If (dgTransaction.CurrentRowIndex > -1) Then
			Dim ProposedTrans As New ProposedTransaction(CType(myTransactionView.Item(dgTransaction.CurrentRowIndex).Row,  ProposedContactDataSet.tblProposedTransactionRow))

			If OTIISMessageBox.Show("Are you sure you wish to remove selected transaction?", _
					"Delete Transaction", MessageBoxButtons.YesNo, _
					MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
				'remove the item in the gridview
				ProposedTrans.Delete()
			End If
		End If
	End Sub

	''' <summary>
	''' The transaction page has no checks, so it always passes.
	''' </summary>
	Private Function ValidateTransactionPage() As Boolean
		Return True
	End Function

	''' <summary>
	''' Index 0 is the "- Please Select -" entry, so combo item k maps to PaymentMethods(k - 1); for
	''' example, index 2 gives the second payment method. Nothing means no method is chosen.
	''' </summary>
	Private ReadOnly Property SelectedPaymentMethod() As PaymentMethod
		Get
			If cboPaymentMethod.SelectedIndex <= 0 Then
				Return Nothing
			Else
				Return CType(theSystem.PaymentMethods.Item(cboPaymentMethod.SelectedIndex - 1), PaymentMethod)
			End If
		End Get
	End Property

	''' <summary>
	''' The same placeholder offset as SelectedPaymentMethod applies, against theSystem.CreditCards.
	''' </summary>
	Private ReadOnly Property SelectedPaymentCreditCard() As CreditCardType
		Get
			If cboPaymentCreditCard.SelectedIndex <= 0 Then
				Return Nothing
			Else
				Return CType(theSystem.CreditCards.Item(cboPaymentCreditCard.SelectedIndex - 1), CreditCardType)
			End If
		End Get
	End Property

	''' <summary>
	''' cboPaymentType has no placeholder, because LoadPaymentType adds the types in index order, so
	''' the combo index is passed straight to GetPaymentType.
	''' </summary>
	Private ReadOnly Property SelectedPaymentType() As PaymentType
		Get
			If cboPaymentType.SelectedIndex <= -1 Then
				Return Nothing
			Else
				Return theSystem.GetPaymentType(cboPaymentType.SelectedIndex)
			End If
		End Get
	End Property

	''' <summary>
	''' cboCreditCardType is also filled without a placeholder, so its index maps directly onto
	''' CreditCards.
	''' </summary>
	Private ReadOnly Property SelectedCreditCard() As CreditCardType
		Get
			If cboCreditCardType.SelectedIndex <= -1 Then
				Return Nothing
			Else
				Return CType(theSystem.CreditCards.Item(cboCreditCardType.SelectedIndex), CreditCardType)
			End If
		End Get
	End Property

	''' <summary>
	''' Fills the page only the first time it is shown, so entries the user has made survive moving
	''' back and forth between wizard pages.
	''' </summary>
	Private Sub LoadPaymentPage()
		If Me._IsPaymentPageLoaded = False Then
			Me.ReloadPaymentPage()
			Me._IsPaymentPageLoaded = True
		End If
	End Sub

	''' <summary>
	''' Resets every payment control to its starting state. It also sets the loaded flag, so calling
	''' it directly has the same effect as a first load.
	''' </summary>
	Private Sub ReloadPaymentPage()

		' The payment method list must be filled before EnableReceiptEntry runs below. That leaves
		' it on the placeholder, so SelectedPaymentMethod returns Nothing and the card combo stays
		' hidden.
		Me.LoadPaymentMethodList()
		Me.LoadPaymentContactList()
		Me.LoadPaymentType()

		' PCI countries show the profile panel instead of raw card entry. The expiry month and
		' year lists are filled only for countries where card details are typed in.
		If CurrentSite.Country.IsPCICountry Then
			Me.pnlProfile.Visible = True
			Me.pnlCreditCard.Visible = False
		Else
			Me.pnlCreditCard.Visible = True
			Me.pnlProfile.Visible = False
			LoadExpiryMonth()
			LoadExpiryYear()
		End If


		Me.LoadCreditCardType()
		Me.LoadDebitDay()

		' Setting Checked to a value it already has raises no CheckedChanged event, so
		' EnableReceiptEntry is called directly to make sure the receipt controls match.
		chkReceipt.Checked = True
		Me.EnableReceiptEntry()
		txtReceiptAmt.Text = 0
		dtpReceiptDate.Value = OTIISSystemLib.Globals.OTIISServerTime.Date


		chkApplyPayment.Checked = False
		chkPayInvoiceAmt.Checked = False
		txtBankName.Text = String.Empty
		txtBSBNumber.Text = String.Empty
		txtAccountName.Text = String.Empty
		txtAccountNo.Text = String.Empty
		txtCardNumber.Text = String.Empty
		txtCardID.Text = String.Empty
		txtAmount.Text = 0
		txtCardHolder.Text = String.Empty
		txtGuichet.Text = String.Empty
		txtPaymentNote.Text = String.Empty

		Me._IsPaymentPageLoaded = True

	End Sub

	''' <summary>
	''' Each contact is shown as its first name followed immediately by its last name, with no
	''' separator added. The first contact is preselected when the list is not empty.
	''' </summary>
	Private Sub LoadPaymentContactList()
		cboPaymentContact.Items.Clear()
		For Each ProposedContact As OTIISSystemLib.ProposedContact In ProposedContactList.GetProposedContactList
			cboPaymentContact.Items.Add(ProposedContact.Firstname & ProposedContact.Lastname)
		Next

		If cboPaymentContact.Items.Count > 0 Then
			cboPaymentContact.SelectedIndex = 0
		End If
	End Sub

	''' <summary>
	''' Fills two combos from the same CreditCards list. Only cboPaymentCreditCard gets the
	''' placeholder, so its indexes run one above those of cboCreditCardType.
	''' </summary>
	Private Sub LoadCreditCardType()
		'populate the credit card combobox
		Dim crCard As CreditCardType
		Me.cboCreditCardType.Items.Clear()
		Me.cboPaymentCreditCard.Items.Clear()
		'add payment field lists
		Me.cboPaymentCreditCard.Items.Add("- Please select -")
		For Each crCard In  theSystem.CreditCards
			Me.cboCreditCardType.Items.Add(crCard.Description)
			'add payment field lists
			Me.cboPaymentCreditCard.Items.Add(crCard.Description)
		Next
		If cboCreditCardType.Items.Count > 0 Then
			Me.cboCreditCardType.SelectedIndex = 0
		End If
		'add payment field lists
		Me.cboPaymentCreditCard.SelectedIndex = 0
	End Sub

    Private Sub LoadPaymentMethodList()
        Me.cboPaymentMethod.Items.Clear()
        Me.cboPaymentMethod.Items.Add("- Please Select -")
        For Each PayMethod As PaymentMethod In  theSystem.PaymentMethods
			Me.cboPaymentMethod.Items.Add(PayMethod.Name)
		Next
        cboPaymentMethod.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' First enables every group, then disables whatever the payment type's code does not use. DD
    ''' disables the card inputs, CC disables direct debit, and PP and HO disable both. Any other
    ''' code leaves them all enabled. gbPayment is never re-enabled here;
    ''' chkApplyPayment_CheckedChanged does that.
    ''' </summary>
    Private Sub SetUPGroupBox()
        Dim PayType As PaymentType
        PayType = theSystem.GetPaymentType(cboPaymentType.SelectedIndex)


        gbCreditCard.Enabled = True
        gbDirectDebit.Enabled = True
        pnlProfile.Enabled = True

        Select Case PayType.PaymentCode
            Case "DD"
                SetCreditCard(False)
            Case "CC"
                SetDirectDebit(False)
            Case "PP"
                SetCreditCard(False)
                SetDirectDebit(False)
            Case "HO"
                SetCreditCard(False)
                SetDirectDebit(False)
        End Select

        ' When no payment is applied, all the payment groups are disabled whatever the type, which
        ' overrides the choices made above.
        If chkApplyPayment.Checked = False Then
            gbPayment.Enabled = False
            gbCreditCard.Enabled = False
            gbDirectDebit.Enabled = False
            pnlProfile.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' The profile panel is switched together with the card group, because it takes the place of
    ''' card entry in PCI countries.
    ''' </summary>
    Private Sub SetCreditCard(ByVal Enabled As Boolean)
        gbCreditCard.Enabled = Enabled
        pnlProfile.Enabled = Enabled
    End Sub

    Private Sub SetDirectDebit(ByVal Enabled As Boolean)
        gbDirectDebit.Enabled = Enabled
    End Sub

	''' <summary>
	''' Lists the months "01" to "12" and selects the current server month; for example, a server
	''' date in March selects index 2, "03".
	''' </summary>
	Private Sub LoadExpiryMonth()
		Dim x As Integer
		Dim i As Integer
		cboMonth.Items.Clear()
		For x = 0 To 11
			cboMonth.Items.Add(Format(x + 1, "00"))
			If OTIISSystemLib.Globals.OTIISServerTime.Month = x + 1 Then
				i = x
			End If
		Next
		If i > -1 Then
			cboMonth.SelectedIndex = i
		Else
			cboMonth.SelectedIndex = 0
		End If
	End Sub

	''' <summary>
	''' Lists eleven years, from the current server year onward, as four-digit text. If no entry
	''' matches the two-digit comparison, the first entry, the current year, is selected.
	''' </summary>
	Private Sub LoadExpiryYear()
		Dim y As Integer
		Dim Num As Integer
		Dim i As Integer = -1
		Dim CurrYear As Integer = OTIISSystemLib.Globals.OTIISServerTime.Year - 2000

        cboYear.Items.Clear()
        Num = OTIISSystemLib.Globals.OTIISServerTime.Year
        For y = 0 To 10
            cboYear.Items.Add(Format(Num + y, "00"))
            If Microsoft.VisualBasic.Right(Num, 2) = Format(Num + y, "00") Then
                i = y
            End If
        Next

        If i > -1 Then
            cboYear.SelectedIndex = i
        Else
            cboYear.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Debit days run only from 01 to 28, so the chosen day exists in every month.
    ''' </summary>
    Private Sub LoadDebitDay()
        Dim i As Integer

        cboDebitDay.Items.Clear()

        For i = 1 To 28
            cboDebitDay.Items.Add(Format(i, "00"))
        Next
        cboDebitDay.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Converts the zero-padded item back to a number; for example, "07" gives 7.
    ''' </summary>
    Private Function GetDebitDate() As Integer
        GetDebitDate = Integer.Parse(cboDebitDay.Items.Item(cboDebitDay.SelectedIndex))
    End Function

    ''' <summary>
    ''' Builds a four-character MMYY string from the two-digit month and the last two characters of
    ''' the year item; for example, month "03" and year "2027" give "0327".
    ''' </summary>
    Private Function GetExpiryDate() As String
        GetExpiryDate = Format(CInt(cboMonth.Items.Item(cboMonth.SelectedIndex)), "00") & Microsoft.VisualBasic.Right(cboYear.Items.Item(cboYear.SelectedIndex), 2)
    End Function

    ''' <summary>
    ''' Types are added in the order of their index, so combo index i stands for GetPaymentType(i).
    ''' </summary>
    Private Sub LoadPaymentType()
        cboPaymentType.Items.Clear()
        Dim type As PaymentType
        For i As Integer = 0 To theSystem.PaymentTypeCount - 1
            type = theSystem.GetPaymentType(i)
            cboPaymentType.Items.Add(type.Description)
        Next
        If cboPaymentType.Items.Count > 0 Then
            cboPaymentType.SelectedIndex = 0
        End If

    End Sub

    Private Sub EnableReceiptEntry()
        cboPaymentMethod.Enabled = chkReceipt.Checked
        ' The card-type combo appears only when a receipt is being entered and the chosen method's
        ' code is CreditCard. The Nothing check guards the placeholder selection.
        cboPaymentCreditCard.Visible = (chkReceipt.Checked AndAlso Me.SelectedPaymentMethod IsNot Nothing AndAlso Me.SelectedPaymentMethod.PaymentCode = OTIISPaymentMethod.CreditCard)
        txtReceiptAmt.Enabled = chkReceipt.Checked
        dtpReceiptDate.Enabled = chkReceipt.Checked
    End Sub

#End Region

#Region " Event Handlers (page 2) "

	Private Sub chkReceipt_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkReceipt.CheckedChanged
		EnableReceiptEntry()
	End Sub

	''' <summary>
	''' Placeholder or no selection hides the card-type combo. TabStop follows visibility so that a
	''' hidden combo is not reached with Tab. Each change of method puts the card type back on its
	''' placeholder.
	''' </summary>
	Private Sub cboPaymentMethod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPaymentMethod.SelectedIndexChanged
		If Me.cboPaymentMethod.SelectedIndex <= 0 Then
			Me.cboPaymentCreditCard.Visible = False
			Me.cboPaymentCreditCard.TabStop = False
			Exit Sub
		End If
		Dim PayMethod As PaymentMethod = CType(theSystem.PaymentMethods.Item(Me.cboPaymentMethod.SelectedIndex - 1), PaymentMethod)
		Me.cboPaymentCreditCard.Visible = (PayMethod.PaymentCode = OTIISPaymentMethod.CreditCard)
		Me.cboPaymentCreditCard.TabStop = Me.cboPaymentCreditCard.Visible
		If Me.cboPaymentCreditCard.Items.Count > 0 Then
			Me.cboPaymentCreditCard.SelectedIndex = 0
		End If
	End Sub

	Private Sub cboPaymentType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPaymentType.SelectedIndexChanged
		SetUPGroupBox()
	End Sub

	Private Sub chkApplyPayment_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkApplyPayment.CheckedChanged
		gbPayment.Enabled = chkApplyPayment.Checked
		SetUPGroupBox()
	End Sub

	''' <summary>
	''' Shared by both amount boxes. When ValidateDecimalKeyPress marks the key as handled, WinForms
	''' drops the character and the status bar explains why.
	''' </summary>
	Private Sub txtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtReceiptAmt.KeyPress, txtAmount.KeyPress
		ValidateDecimalKeyPress(sender, e, False)
		If e.Handled Then
			sbpOfficeSetUpWizard.Text = "Please enter numeric value"
		End If
	End Sub

	''' <summary>
	''' Checks run in order and stop at the first failure, which puts the focus on the offending
	''' control and returns False. The receipt block runs only when a receipt is ticked, and the
	''' applied-payment block only when Apply Payment is ticked.
	''' </summary>
	Private Function ValidatePaymentPage() As Boolean
		'add payment method validation
		If Me.chkReceipt.Checked Then
			If cboPaymentMethod.SelectedIndex <= 0 Then
				sbpOfficeSetUpWizard.Text = "Please select a payment method"
				cboPaymentMethod.SelectAll()
				cboPaymentMethod.Focus()
				Return False
			End If
			If Me.SelectedPaymentMethod.PaymentCode = OTIISPaymentMethod.CreditCard Then
				If Me.cboPaymentCreditCard.SelectedIndex <= 0 Then
					sbpOfficeSetUpWizard.Text = "Please select a payment credit card type"
					cboPaymentCreditCard.SelectAll()
					cboPaymentCreditCard.Focus()
					Return False
				End If
			End If
			If Me.txtReceiptAmt.Text.Trim.Length = 0 Then
				sbpOfficeSetUpWizard.Text = "Amount cannot be blank"
				txtReceiptAmt.Focus()
				Return False
			End If
			If Not IsNumeric(Me.txtReceiptAmt.Text.Trim) Then
				sbpOfficeSetUpWizard.Text = "Amount must be numeric value"
				txtReceiptAmt.SelectAll()
				txtReceiptAmt.Focus()
				Return False
			End If
			' Val reads the text as a number; for example, "0" or "-5" fails here, while "12"
			' passes.
			If Val(Me.txtReceiptAmt.Text) <= 0 Then
				sbpOfficeSetUpWizard.Text = "Amount must be greater than 0"
				txtReceiptAmt.SelectAll()
				txtReceiptAmt.Focus()
				Return False
			End If
			' For a currency without decimals, any decimal separator is rejected; for example,
			' "12.50" fails when the site separator is ".".
			If (Not CurrentSite.Country.Currency.UseDecimal) And InStr(Me.txtReceiptAmt.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
				sbpOfficeSetUpWizard.Text = "cannot use decimal value for " & CurrentSite.Country.Currency.Description
				Me.txtReceiptAmt.SelectAll()
				Me.txtReceiptAmt.Focus()
				Return False
			End If
		End If

		' Unlike the receipt amount, the applied amount is not checked for being greater than
		' zero.
		If chkApplyPayment.Checked Then
			If txtAmount.Text.Trim.Length = 0 Then
				sbpOfficeSetUpWizard.Text = "Amount cannot be blank"
				txtAmount.Focus()
				Return False
			End If

			If Not IsNumeric(txtAmount.Text.Trim) Then
				sbpOfficeSetUpWizard.Text = "Amount must be numeric value"
				txtAmount.SelectAll()
				txtAmount.Focus()
				Return False
			End If

			If (Not CurrentSite.Country.Currency.UseDecimal) And InStr(Me.txtAmount.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
				sbpOfficeSetUpWizard.Text = "cannot use decimal value for " & CurrentSite.Country.Currency.Description
				Me.txtAmount.SelectAll()
				Me.txtAmount.Focus()
				Return False
			End If

			' Only CC and DD have extra requirements; every other payment code passes once the
			' amount checks succeed.
			Select Case GetPaymentType().PaymentCode
				Case "CC"
					Return CheckCreditCardRequirements()
				Case "DD"
					Return CheckDirectDebitRequirements()
			End Select

		End If
		Return True
	End Function

	''' <summary>
	''' Card number and expiry are required only outside PCI countries, where the card details are
	''' typed into this form.
	''' </summary>
	Private Function CheckCreditCardRequirements() As Boolean
		If Not CurrentSite.Country.IsPCICountry Then
			If Me.txtCardNumber.Text.Trim.Length = 0 Then
				sbpOfficeSetUpWizard.Text = "Credit Card Number cannot be blank for this payment type"
				txtCardNumber.Focus()
				Return False
			End If
			If Me.cboMonth.SelectedIndex = -1 Then
				sbpOfficeSetUpWizard.Text = "Please enter expiry date"
				cboMonth.Focus()
				Return False
			End If
			If Me.cboYear.SelectedIndex = -1 Then
				sbpOfficeSetUpWizard.Text = "Please enter expiry date"
				cboYear.Focus()
				Return False
			End If
		End If
		Return True
	End Function

	''' <summary>
	''' All four bank fields must be non-blank after trimming; the first empty one, in screen order,
	''' gets the focus.
	''' </summary>
	Private Function CheckDirectDebitRequirements() As Boolean

		If txtBankName.Text.Trim.Length = 0 Then
			sbpOfficeSetUpWizard.Text = "Bank name cannot be blank"
			txtBankName.Focus()
			Return False
		End If

		If txtBSBNumber.Text.Trim.Length = 0 Then
			sbpOfficeSetUpWizard.Text = "BSB Number cannot be blank"
			txtBSBNumber.Focus()
			Return False
		End If

		If txtAccountName.Text.Trim.Length = 0 Then
			sbpOfficeSetUpWizard.Text = "Accout Name cannot be blank"
			txtAccountName.Focus()
			Return False
		End If

		If txtAccountNo.Text.Trim.Length = 0 Then
			sbpOfficeSetUpWizard.Text = "Accout No cannot be blank"
			txtAccountNo.Focus()
			Return False
		End If
		Return True

	End Function

	''' <summary>
	''' Falls back to the first payment type when nothing is selected, so callers always receive a
	''' type from theSystem.
	''' </summary>
	Private Function GetPaymentType() As PaymentType

		If cboPaymentType.SelectedIndex <= -1 Then
			Return theSystem.GetPaymentType(0)
		Else
			Return theSystem.GetPaymentType(cboPaymentType.SelectedIndex)
		End If

	End Function

#End Region

#Region " Load Pages "

	''' <summary>
	''' Clearing the proposed invoice first stops items being added twice when the receipt page is
	''' visited again.
	''' </summary>
	Private Sub LoadReceiptPage()

		'remove unuse payment here
		ProposedContactList.ClearProposedInvoice()

		'order is important here
		LoadSuiteInovoiceLineItems()
		' Each loader appends lines to ProposedContactList's proposed invoice, which the grid and
		' the totals below read.
		LoadRecurringInvoiceItems()
		ReloadExtensionAllocationList()
		LoadPhoneInvoiceItems()
		LoadVLANInvoiceItems()
		LoadTransactionInvoiceItems()

		dgReceipt.DataSource = ProposedContactList.GetProposedInvoice

		Dim SubTotal As Decimal = ProposedContactList.SubTotal
		Dim TotalTax As Decimal = ProposedContactList.TotalTax
		Dim SecurityDeposit As Decimal = 0
		Dim Receipt As Object = 0

		'Security Deposit amount

		If SelectedProposedTenancy IsNot Nothing Then
			' The deposit is the deposit term times the tenancy's total list price; for example, a
			' term of 2 and a list price of 1500 give 3000.
			SecurityDeposit = SelectedProposedTenancy.InitialInvoice.SecurityDepositTerm * SelectedProposedTenancy.TotalListPrice
			Receipt = SelectedProposedTenancy.InitialInvoice.GrandTotal
		End If

		Dim TotalAmount As Decimal = SubTotal + TotalTax + SecurityDeposit
		' For example, a subtotal of 1000, tax of 100 and a deposit of 3000 make a total of 4100.
		' A receipt of 1100 then leaves a balance of 3000. With no tenancy, the deposit and
		' receipt stay at 0.
		Dim Balance As Decimal = TotalAmount - Receipt

		Me.lblSubTotal.Text = Globals.FormatDecimal(SubTotal)
		Me.lblTax.Text = Globals.FormatDecimal(TotalTax)
		Me.lblTotal.Text = Globals.FormatDecimal(TotalAmount)
		Me.lblSecurityDeposit.Text = Globals.FormatDecimal(SecurityDeposit)
		Me.lblReceipt.Text = Globals.FormatDecimal(Receipt)
		Me.lblBalance.Text = Globals.FormatDecimal(Balance)

	End Sub

#Region " Loading Invoice Items "

	''' <summary>
	''' Adds one rent line for each suite allocation that matches a selected suite by SuiteNo. The
	''' period runs from the start date to one month later less a day; for example, a start of 1
	''' March gives 1 March to 31 March.
	''' </summary>
	Private Sub LoadSuiteInovoiceLineItems()
		Dim SuiteItem As AvailableItem = CurrentSite.GetAvailableItemByType(OTIISItemType.SuiteRent)
		Dim SuiteInternet As AvailableItem = CurrentSite.GetAvailableItemByType(OTIISItemType.Internet)
		Dim TotalDiscount As Decimal = 0

		If SelectedProposedTenancy IsNot Nothing Then

			For Each Allocation As ProposedTenancySuiteAllocation In SelectedProposedTenancy.GetAllSuiteAllocations
				For counter As Integer = 0 To Me.SelectedSuiteList.Count - 1
					Dim tmpSuite As Suite = SelectedSuiteList.GetSuite(counter)

					If tmpSuite.SuiteNo = Allocation.SuiteNo Then
						ProposedContactList.AddProposedInvoiceItem(SuiteItem, GetRent1(tmpSuite), 1, "(" & tmpSuite.SuiteNo & ") " & dtpStartDate.Value.Date.ToShortDateString & " - " & dtpStartDate.Value.Date.AddMonths(1).AddDays(-1), False, CurrentSite.Location.City.Country.Language)
					End If
				Next
			Next
			' The Outgoing values of every selected suite are summed into a single internet line,
			' which is added only when the sum is positive and the site has an internet item.
			If SuiteInternet IsNot Nothing Then
				For counter As Integer = 0 To Me.SelectedSuiteList.Count - 1
					TotalDiscount += SelectedSuiteList.GetSuite(counter).Outgoing
				Next
				If TotalDiscount > 0 Then
					ProposedContactList.AddProposedInvoiceItem(SuiteInternet, TotalDiscount, 1, String.Empty, False, CurrentSite.Location.City.Country.Language)
				End If
			End If

		End If

	End Sub

	''' <summary>
	''' The not-charge flag is set for any item whose ChargeType is not Charge; the price, quantity
	''' and note come from the allocation.
	''' </summary>
	Private Sub LoadRecurringInvoiceItems()

		For Each alloc As ProposedRecurringAllocation In ProposedContactList.GetAllProposedRecurringAllocationList
			Dim Item As AvailableItem = CurrentSite.GetAvailableItem(alloc.ItemID)
			Dim NotCharge As Boolean = (Item.ChargeType <> OTIISChargeType.Charge)
			ProposedContactList.AddProposedInvoiceItem(Item, _
						alloc.Price, _
						alloc.Qty, _
						alloc.Note, _
						NotCharge, CurrentSite.Location.City.Country.Language)
		Next

	End Sub

	''' <summary>
	''' Each phone extension adds one line with a quantity of 1, no note and the not-charge flag
	''' set.
	''' </summary>
	Private Sub LoadPhoneInvoiceItems()

		For Each Phone As OTIISSystemLib.ProposedExtensionAllocation In ProposedContactList.GetAllProposedExtensionAllocationList
			ProposedContactList.AddProposedInvoiceItem(CurrentSite.GetAvailableItem(Phone.ItemID), _
					Phone.Price, _
					1, _
					String.Empty, _
					True, CurrentSite.Location.City.Country.Language)
		Next

	End Sub

	''' <summary>
	''' VLAN lines use the allocation's own Item and quantity, always with the not-charge flag set.
	''' </summary>
	Private Sub LoadVLANInvoiceItems()

		For Each ProposedVLAN As OTIISSystemLib.ProposedVLANAllocation In ProposedContactList.GetAllProposedVLANAllocationList
			ProposedContactList.AddProposedInvoiceItem(ProposedVLAN.Item, _
					ProposedVLAN.Price, _
					ProposedVLAN.Qty, _
					String.Empty, True, CurrentSite.Location.City.Country.Language)
		Next

	End Sub

	''' <summary>
	''' Transactions follow the same charge-type rule as the recurring items.
	''' </summary>
	Private Sub LoadTransactionInvoiceItems()
		For Each trans As ProposedTransaction In ProposedContactList.GetAllProposedTransactionsList
			Dim Item As AvailableItem = CurrentSite.GetAvailableItem(trans.ItemID)
			Dim NotCharge As Boolean = (Item.ChargeType <> OTIISChargeType.Charge)
			ProposedContactList.AddProposedInvoiceItem(Item, _
						trans.Price, _
						trans.Qty, _
						trans.Note, _
						NotCharge, CurrentSite.Location.City.Country.Language)
		Next
	End Sub

#End Region

#End Region

#Region " Load Pages (page 2)"

	''' <summary>
	''' Without a tenancy, chkNewSale is set to True and then to False. The change to False always
	''' raises CheckedChanged, so the seller and commission controls are disabled even if the box
	''' was already unticked.
	''' </summary>
	Private Sub LoadConfirmationPage()

		If rbtnNoTenancy.Checked = True Then
			grpLeaseAgreement.Visible = False
			chkNewSale.Checked = True
			chkNewSale.Checked = False
			txtSeller.Text = String.Empty
			txtCommissionAmount.Text = 0
			txtCommissionPaidTo.Text = String.Empty
		Else
			grpLeaseAgreement.Visible = True

			chkNewSale.Checked = True

			' The seller defaults to the user the prospect is assigned to, and otherwise to the
			' current user.
			If SelectedProspect IsNot Nothing AndAlso _
					SelectedProspect.AssignTo IsNot Nothing Then
				SelectedSeller = SelectedProspect.AssignTo
			Else
				SelectedSeller = CurrentUser
			End If
			showSelectedSeller()
			txtCommissionAmount.Text = 0
			txtCommissionPaidTo.Text = String.Empty
			If SelectedProposedTenancy IsNot Nothing Then
				_InitialContractTerm = SelectedProposedTenancy.InitialTerm
				txtInitialContractTerm.Text = _InitialContractTerm.ToString()
				_StartDate = SelectedProposedTenancy.StartDate
				txtStartDate.Text = _StartDate.ToString("d")
				' The end date is the start date plus the initial term in months, less one day;
				' for example, a start of 1 January with 12 months gives 31 December.
				_EndDate = SelectedProposedTenancy.StartDate.AddMonths(SelectedProposedTenancy.InitialTerm).AddDays(-1)
				txtEndDate.Text = _EndDate.ToString("d")
				' Terms shorter than six months are reviewed six months after the start; for
				' example, a three-month term from 1 January is reviewed on 30 June. Longer terms
				' are reviewed on the end date.
				If _InitialContractTerm < 6 Then
					dtpRentalReviewDate.Value = _StartDate.AddMonths(6).AddDays(-1)
				Else
					dtpRentalReviewDate.Value = _EndDate
				End If
				' Shows placeholder text instead of a date until the user picks one;
				' dtpSignedDate_ValueChanged then switches to the site's short date pattern.
				dtpSignedDate.CustomFormat = "'- Please Select -'"
			End If
		End If
	End Sub

	Private Property SelectedSeller() As User

	''' <summary>
	''' Shows the seller as "First Last (username)", or clears the box when no seller is set.
	''' </summary>
	Private Sub showSelectedSeller()
		If SelectedSeller Is Nothing Then
			txtSeller.Text = String.Empty
		Else
			With SelectedSeller
				Me.txtSeller.Text = String.Format("{0} {1} ({2})", .Firstname, .Lastname, .Username)
			End With
		End If
	End Sub

	''' <summary>
	''' Ticking New Sale enables the seller picker, sale date and commission fields. Unticking
	''' disables them and greys the seller box.
	''' </summary>
	Private Sub chkNewSale_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNewSale.CheckedChanged
		If chkNewSale.Checked = True Then
			txtSeller.Enabled = True
			txtSeller.BackColor = System.Drawing.Color.White
			btnSeller.Enabled = True
			dtpDateOfSale.Enabled = True
			txtCommissionAmount.Enabled = True
			txtCommissionPaidTo.Enabled = True
		Else
			txtSeller.Enabled = False
			txtSeller.BackColor = System.Drawing.SystemColors.Control
			dtpDateOfSale.Enabled = False
			txtCommissionAmount.Enabled = False
			txtCommissionPaidTo.Enabled = False
			btnSeller.Enabled = False
		End If
	End Sub

	''' <summary>
	''' The seller changes only when the dialog returns OK. The dialog is disposed in either case.
	''' </summary>
	Private Sub btnSeller_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeller.Click
		Dim frmSelectSeller As New frmSelectUser
		Dim sUser As User

		frmSelectSeller.ShowUserDialog(String.Empty)

		If frmSelectSeller.DialogResult = DialogResult.OK Then
			sUser = frmSelectSeller.SelectedUser
			SelectedSeller = sUser
			showSelectedSeller()
		End If
		frmSelectSeller.Dispose()
	End Sub

	''' <summary>
	''' Replaces the placeholder format once a real date is chosen.
	''' </summary>
	Private Sub dtpSignedDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpSignedDate.ValueChanged
		dtpSignedDate.CustomFormat = Globals.CurrentSite.CultureInfo.DateTimeFormat.ShortDatePattern
	End Sub

	''' <summary>
	''' Rejected keys are dropped by ValidateDecimalKeyPress, and the status bar reports it.
	''' </summary>
	Private Sub txtCommissionAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCommissionAmount.KeyPress
		Globals.ValidateDecimalKeyPress(sender, e, False)
		If e.Handled Then
			sbpOfficeSetUpWizard.Text = "Please enter a valid amount"
		End If
	End Sub

#End Region

End Class
