' Supplies the right-hand tabs of the client form: smart office/VLAN allocations, recurring
' allocations, sub-clients, payment options and guarantor details. The list tabs bind a DataView
' from _Client to a grid and keep that view in a field, so the select and delete handlers can turn
' the grid's current row index back into a typed row and wrap it in a domain object. The payment
' and guarantor tabs copy _Client values into controls when loaded and write them back in the
' Update methods. The flags _IsPaymentOptionLoaded and _IsGuarantorLoaded ensure a tab's values
' are written back only after that tab has been loaded. CurrentMode (Add or Edit) decides whether
' each combo box selects a default entry or the client's stored value.
Imports System.IO
Imports System.Text
Imports OTIISSystemLib
Imports ElmeZo
Imports OTIISDBLib.OTIISDataSet
Imports System.Drawing
Imports System.Drawing.Imaging
Imports MindFusion.Scheduling

Partial Public Class frmClient
#Region "Right Tabs"

#Region "Smart Office/ VLAN Allocation Page"
    ''' <summary>
    ''' The view is stored in theSmartOfficeView because the select and delete handlers index into
    ''' it with the grid's CurrentRowIndex; the checkbox decides whether past allocations are
    ''' included.
    ''' </summary>
    Private Sub LoadVLANAllocation()
        theSmartOfficeView = _Client.GetAllSmarOfficeConnection(chkShowPastVLANAlloc.Checked)
        dgVLAN.DataSource = theSmartOfficeView
    End Sub

    ''' <summary>
    ''' Serves both the Select button and a double-click on the grid. CurrentRowIndex is -1 when no
    ''' row is current. Otherwise the row at the same position in theSmartOfficeView is cast to a
    ''' VLAN allocation row and opened for editing in a child window of this form's MDI parent.
    ''' </summary>
    Private Sub btnVLANSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectVLAN.Click, dgVLAN.DoubleClick
        If dgVLAN.CurrentRowIndex > -1 Then
            Dim theSmartOffice As New SmartOffice(CType(theSmartOfficeView.Item(dgVLAN.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblVLANAllocationRow))
            Dim frmSmartOffice As New frmSmartOffice
            frmSmartOffice.MdiParent = MdiParent
            frmSmartOffice.ShowEdit(theSmartOffice)
        End If
    End Sub

    Private Sub btnDeleteVLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteVLAN.Click
        If dgVLAN.CurrentRowIndex > -1 Then
            ' Button2 makes "No" the default answer, so pressing Enter does not delete the
            ' allocation.
            If OTIISMessageBox.Show("Are you sure to delete this recurring allocation?", "Remove Recurring Allocation", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                Dim theSmartOffice As New SmartOffice(CType(theSmartOfficeView.Item(dgVLAN.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblVLANAllocationRow))
                theSmartOffice.Delete()
            End If
        End If
    End Sub

    Private Sub btnAddVLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddVLAN.Click

        ' The warning appears only when the site has neither a SmartOffice item nor a VLAN item
        ' available; either one is enough to open the allocation form.
        If CurrentSite.GetAvailableItemByType(OTIISItemType.SmartOffice) Is Nothing AndAlso CurrentSite.GetAvailableItemByType(OTIISItemType.VLAN) Is Nothing Then
            OTIISMessageBox.Show("No SmartOffice item is available for this site", "Item Not Available", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Else
            Dim frmSmartOffice As New frmAllocateSmartOffice
            frmSmartOffice.MdiParent = MdiParent
            frmSmartOffice.ShowAdd(_Client)
        End If

    End Sub

    ''' <summary>
    ''' The handler detaches itself while the view reloads so it cannot run again during the reload.
    ''' The Finally block restores the cursor and reattaches the handler even if LoadVLANAllocation
    ''' throws.
    ''' </summary>
    Private Sub chkShowPastVLANAlloc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowPastVLANAlloc.CheckedChanged
        Try
            Me.Cursor = Cursors.WaitCursor
            RemoveHandler chkShowPastVLANAlloc.CheckedChanged, AddressOf chkShowPastVLANAlloc_CheckedChanged
            LoadVLANAllocation()
        Finally
            Me.Cursor = Cursors.Default
            AddHandler chkShowPastVLANAlloc.CheckedChanged, AddressOf chkShowPastVLANAlloc_CheckedChanged
        End Try
    End Sub
#End Region

#Region "Recurring Allocation Page"

    ''' <summary>
    ''' Same pattern as the VLAN tab: the view is kept in theRecurringView so the remove and select
    ''' handlers can map the grid row back to a tblRecurringAllocationRow.
    ''' </summary>
    Private Sub LoadRecurringPage()
        theRecurringView = _Client.GetAllRecurringAllocation(chkShowPastRecAlloc.Checked)
        dgRecurringAllocation.DataSource = theRecurringView
    End Sub

    Private Sub btnRecurringAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecurringAdd.Click
        ' A site with no available items at all cannot start a recurring allocation, so the item
        ' selection form is not opened.
        If CurrentSite.AvailableItemCount = 0 Then
            OTIISMessageBox.Show("No items are available for recurring allocation in this site", "Itme Not Available", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Else
            Dim frmItemSelection As New frmAllocateRecurringItem
            frmItemSelection.MdiParent = MdiParent
            frmItemSelection.ShowRecurringItemList(_Client)
        End If
    End Sub

    ''' <summary>
    ''' Wraps the current grid row in a RecurringAllocation and deletes it only after the user
    ''' confirms; No is the default button.
    ''' </summary>
    Private Sub btnRecurringRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecurringRemove.Click
        If dgRecurringAllocation.CurrentRowIndex > -1 Then
            If OTIISMessageBox.Show("Are you sure to delete this recurring allocation?", "Remove Recurring Allocation", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                Dim theRecurring As OTIISSystemLib.RecurringAllocation
                theRecurring = New RecurringAllocation(CType(theRecurringView.Item(dgRecurringAllocation.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblRecurringAllocationRow))
                theRecurring.Delete()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Serves both the button and a double-click on the grid; -1 means the grid has no current row.
    ''' </summary>
    Private Sub brnRecurringSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles brnRecurringSelect.Click, dgRecurringAllocation.DoubleClick
        If dgRecurringAllocation.CurrentRowIndex <> -1 Then
            Dim theRecurring As OTIISSystemLib.RecurringAllocation
            theRecurring = New RecurringAllocation(CType(theRecurringView.Item(dgRecurringAllocation.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblRecurringAllocationRow))
            If Not theRecurring Is Nothing Then
                Dim frmRecurringAllocation As New frmRecurringAllocation
                frmRecurringAllocation.MdiParent = MdiParent
                frmRecurringAllocation.ShowEdit(theRecurring)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Detaches itself during the reload and reattaches in Finally, just like
    ''' chkShowPastVLANAlloc_CheckedChanged.
    ''' </summary>
    Private Sub chkShowPastRecAlloc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowPastRecAlloc.CheckedChanged
        Try
            Me.Cursor = Cursors.WaitCursor
            RemoveHandler chkShowPastRecAlloc.CheckedChanged, AddressOf chkShowPastRecAlloc_CheckedChanged
            LoadRecurringPage()
        Finally
            Me.Cursor = Cursors.Default
            AddHandler chkShowPastRecAlloc.CheckedChanged, AddressOf chkShowPastRecAlloc_CheckedChanged
        End Try
    End Sub
#End Region

#Region "Sub Clients"
    ''' <summary>
    ''' Sub-clients have no past/current filter; the view is kept so btnViewSubClient_Click can map
    ''' the grid row back to a tblSubClientRow.
    ''' </summary>
    Private Sub LoadSubClient()
        theSubClientView = _Client.GetAllSubClients()
        dgSubClient.DataSource = theSubClientView
    End Sub

    Private Sub btnAddSubClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddSubClient.Click
        Dim frmSubClient As New frmSubClient
        frmSubClient.MdiParent = MdiParent
        frmSubClient.ShowAdd(_Client)
    End Sub

    ''' <summary>
    ''' Opens the current sub-client row for editing; nothing happens when no row is current.
    ''' </summary>
    Private Sub btnViewSubClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewSubClient.Click, dgSubClient.DoubleClick
        If dgSubClient.CurrentRowIndex > -1 Then
            Dim frmSubClient As New frmSubClient
            frmSubClient.MdiParent = MdiParent
            frmSubClient.ShowEdit(New OTIISSystemLib.SubClient(CType(theSubClientView.Item(dgSubClient.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblSubClientRow)))
        End If
    End Sub
#End Region

#Region "Payment Option Page"

    ''' <summary>
    ''' The order matters: contacts are loaded first, then the apply flag, then either the profile
    ''' panel or the raw card fields, then bank, amount, payment type and debit day. SetUPGroupBox
    ''' runs after LoadPaymentType so the payment type combo has a selection to read. The
    ''' cboPaymentType handler is attached only at the end, and _IsPaymentOptionLoaded is set last,
    ''' which allows UpdatePaymentOption to write the tab's values back.
    ''' </summary>
    Private Sub LoadPaymentOption()

        LoadPaymentContact()

        'Show Default payment option
        chkApplyPayment.Checked = _Client.HasCurrentPaymentOption

        'If Site Belongs to PCI Country then Show Secure Commerce Panel
        If _Client.DefaultSite.Country.IsPCICountry Then
            ' For PCI countries the card number is never placed in a text box; the profile panel
            ' replaces the credit card panel, and switchProfilePanel picks the buttons to show.
            pnlProfile.Visible = True
            pnlCreditCard.Visible = False
            switchProfilePanel()
        Else
            pnlProfile.Visible = False
            pnlCreditCard.Visible = True

            'Load Credit Card Information
            txtCardNumber.Text = MaskCreditCardNumber(_Client.CardNumberNoSpace)
            ' The text box shows only the masked number, while the full number is kept in
            ' _CurrentCreditCardNoEntry; UpdateClientCreditCard saves that field, not the text
            ' box.
            _CurrentCreditCardNoEntry = _Client.CardNumberNoSpace
            txtCardID.Text = _Client.CardID
            txtCardHolder.Text = _Client.CreditCardHolder

            ' The state combo starts disabled. LoadISOCountry sets the country selection, which
            ' raises cboISOCountry_SelectedIndexChanged, and that handler loads and enables the
            ' states when the chosen country has any.
            cboState.Enabled = False
            txtCCPostCode.Text = _Client.CCPostCode
            LoadCreditCardType()
            ' LoadYear and LoadMonth read _Client.CreditCardExpiryDate in Edit mode, with the last
            ' two characters as the year and the first two as the month.
            LoadYear()
            LoadMonth()
            LoadISOCountry()

            'Credit Card Address
            txtCCAddress1.Text = _Client.CreditCardAddress.AddressLine1
            txtCCAddress2.Text = _Client.CreditCardAddress.AddressLine2
            txtCCAddress3.Text = _Client.CreditCardAddress.AddressLine3

        End If

        chkPayInvoiceAmt.Checked = _Client.PayInvoiceAmount
        'Load Bank Information
        txtBankName.Text = _Client.BankName
        txtBSBNumber.Text = _Client.BankBSB
        txtAccountName.Text = _Client.AccountName
        txtAccountNo.Text = _Client.BankAccountNo

        'Others
        txtAmount.Text = CStr(_Client.ProposedAmount)
        txtGuichet.Text = _Client.Guichet
        txtPaymentNote.Text = _Client.PaymentNotes
        LoadPaymentType()
        LoadDebitDay()

        SetUPGroupBox()

        ' The handler is attached here, after the payment type combo has been filled, so that
        ' filling it during the load does not trigger extra group box updates.
        AddHandler cboPaymentType.SelectedIndexChanged, AddressOf cboPaymentType_SelectedIndexChanged
        _IsPaymentOptionLoaded = True
    End Sub

    ''' <summary>
    ''' 20100129 Payment Button function on Payment Option Tab behaviour changed due to Secure Commerce 2 changes
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub switchProfilePanel()
        ' The client's token decides the mode. With a token, the panel is in update mode and the
        ' create controls are hidden. Without a token, it is in create mode and the update
        ' controls are hidden. For CyberSource hosted-payment countries the action button stays
        ' hidden and only the title label shows: green when a profile exists, red when none does.
        ' Otherwise the visible button is enabled only while chkApplyPayment is checked.
        If _Client.HasToken Then
            'CASE 2,3,4,5,A : Update Profile Mode

            'Create Button become invisible
            btnCreate.Visible = False
            lblNewTitle.Visible = False
            lblNewContent.Visible = False

            If Globals.IsCyberSourceHostedPaymentCountry(_Client.DefaultSite.Country.CountryCode) Then
                'Update Button become invisible
                btnUpdate.Visible = False
                lblUpdateTitle.Visible = True
                lblUpdateTitle.ForeColor = Color.Green
                lblUpdateContent.Visible = False
            Else
                'Update Button become visible
                btnUpdate.Visible = True
                btnUpdate.Enabled = chkApplyPayment.Checked
                lblUpdateTitle.Visible = True
                lblUpdateTitle.ForeColor = Color.Green
                lblUpdateContent.Visible = True
            End If

        Else
            'CASE 1, B, C, D, E 
            If Globals.IsCyberSourceHostedPaymentCountry(_Client.DefaultSite.Country.CountryCode) Then
                'Create Button become invisible
                btnCreate.Visible = False
                lblNewTitle.Visible = True
                lblNewTitle.ForeColor = Color.Red
                lblNewContent.Visible = False

            Else
                'Create Button become visible
                btnCreate.Visible = True
                btnCreate.Enabled = chkApplyPayment.Checked
                lblNewTitle.Visible = True
                lblNewTitle.ForeColor = Color.Red
                lblNewContent.Visible = True
            End If

            btnUpdate.Visible = False
            lblUpdateTitle.Visible = False
            lblUpdateContent.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Returns the unmasked card number last loaded or entered through frmCreditCardNumber, which
    ''' is what gets saved.
    ''' </summary>
    Private ReadOnly Property CurrentCreditCardNoEntry() As String
        Get
            Return _CurrentCreditCardNoEntry
        End Get
    End Property

    ''' <summary>
    ''' Masks a card number for display. A blank value, after trimming, gives an empty string, and
    ''' values of 9 or fewer trimmed characters are returned unmasked. Longer values keep the first
    ''' and last four characters and replace the rest with asterisks, based on the untrimmed length.
    ''' For example, the 16-character "4111111111111111" becomes "4111" + 8 asterisks + "1111".
    ''' CardNo must not be Nothing, because Trim is called on it.
    ''' </summary>
    Private Function MaskCreditCardNumber(ByVal CardNo As String) As String

        If CardNo.Trim.Length = 0 Then
            Return String.Empty
        ElseIf CardNo.Trim.Length <= 9 Then
            Return CardNo
        Else
            Dim theFirstFour As String = Strings.Left(CardNo, 4)
            Dim theLastFour As String = Strings.Right(CardNo, 4)

            Dim theNewCardNo As New StringBuilder
            theNewCardNo.Append("*"c, CardNo.Length - 8)
            Return theFirstFour + theNewCardNo.ToString + theLastFour

        End If

    End Function

    Private Sub btnViewCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewCC.Click
        Try
            ' The view of the card number is recorded before the number is shown. If recording
            ' throws, the error is logged, the user is told, and the number entry form is never
            ' opened.
            theSystem.RecordCreditCard(_Client.ClientID)
        Catch ex As Exception
            LogErr(ex.ToString)
            OTIISMessageBox.Show("Failed to load the credit card information." + vbCrLf + "Please contact your local support if the problem persists.", "Failed to load Credit Card Number", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try

        Dim frmCreditcard As New frmCreditCardNumber
        frmCreditcard.ShowEdit(_CurrentCreditCardNoEntry)
        ' Only an OK result replaces the stored unmasked number and refreshes the masked display;
        ' any other result leaves both unchanged.
        If frmCreditcard.DialogResult = DialogResult.OK Then
            _CurrentCreditCardNoEntry = frmCreditcard.CreditCardNumber
            txtCardNumber.Text = MaskCreditCardNumber(frmCreditcard.CreditCardNumber)

        End If
        ' The form is disposed explicitly once its result and number have been read.
        frmCreditcard.Dispose()
    End Sub

    ''' <summary>
    ''' Create, Update Client Profile from CyberSource Secure Commerce
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click

        Dim frmClientProfile As New frmClientProfile

        'Check whether a token is already registered so that the user can confirm loading it
        If ReloadToken() Then

            If OTIISMessageBox.Show("Tokenization Service Profile already registered." & _
                                "Do you wish to load the registered profile?", "Create Profile", _
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'Load from Registered Token
                frmClientProfile.ShowUpdateClientProfile(_Client)
            End If

        Else
            'open the form to create new Token
            frmClientProfile.ShowCreateClientProfile(_Client, True)

        End If

        ' Re-evaluates _Client.HasToken so that, after a profile is created or loaded, the panel
        ' switches from create mode to update mode.
        switchProfilePanel()

    End Sub

    ''' <summary>
    ''' The Finally block resets the cursor even if opening the profile update form throws.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            Dim frmClientProfile As New frmClientProfile
            Me.Cursor = Cursors.WaitCursor

            frmClientProfile.ShowUpdateClientProfile(_Client)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Selects all text in the given box; a Nothing argument is ignored.
    ''' </summary>
    Private Sub txtCardNumber_SelectAll(ByVal pTarget As TextBox)
        If Not pTarget Is Nothing Then
            pTarget.SelectAll()
        End If
    End Sub

    Private Sub chkPayInvoiceAmt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPayInvoiceAmt.CheckedChanged
        ' A manual amount can be typed only when the client does not pay the full invoice amount.
        txtAmount.Enabled = Not chkPayInvoiceAmt.Checked
    End Sub

    ''' <summary>
    ''' Enabling and disabling payment follow the checkbox. Turning it on also forces "pay invoice
    ''' amount" on, which in turn disables txtAmount through its own handler, and reloads the combos
    ''' so their selections again reflect the mode and the stored client values. Turning it off
    ''' leaves the combos and the invoice flag as they are. SetUPGroupBox then applies the rules of
    ''' the current payment type.
    ''' </summary>
    Private Sub chkApplyPayment_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkApplyPayment.CheckedChanged
        gbPayment.Enabled = chkApplyPayment.Checked
        btnCreate.Enabled = chkApplyPayment.Checked
        btnUpdate.Enabled = chkApplyPayment.Checked
        pnlProfile.Enabled = chkApplyPayment.Checked

        If chkApplyPayment.Checked Then
            chkPayInvoiceAmt.Checked = chkApplyPayment.Checked
        End If
        If chkApplyPayment.Checked Then
            LoadPaymentType()
            LoadCreditCardType()
            LoadDebitDay()
            LoadYear()
            LoadMonth()
        End If
        SetUPGroupBox()
    End Sub

    Private Sub cboISOCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboISOCountry.SelectedIndexChanged
        ' Index 0 is the "- N/A -" placeholder and -1 means no selection; in both cases the state
        ' is cleared and locked.
        If cboISOCountry.SelectedIndex <= 0 Then
            cboState.SelectedIndex = -1
            cboState.Enabled = False
        Else
            LoadState()
        End If
    End Sub

    Private Sub btnViewProspect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewProspect.Click
        Dim frmProspect As New frmProspect
        frmProspect.ShowEdit(_Client.MyProspect)
    End Sub

    ''' <summary>
    ''' Contacts are added in _Client's order, so each combo index equals a contact index;
    ''' UpdatePaymentOption relies on this. If several contacts are flagged as payment contact, the
    ''' last one wins. With none flagged, the first contact is selected; with no contacts, nothing
    ''' is selected.
    ''' </summary>
    Private Sub LoadPaymentContact()
        Dim theContact As OTIISSystemLib.Contact
        Dim i As Integer
        Dim PaymentContactIndex As Integer = -1

        'Keep this cboPaymentContact free of handling, because there is no Save for this controls.
        cboPaymentContact.Items.Clear()

        'Load the Contacts from Client
        For i = 0 To _Client.ContactCount - 1
            'Client's Contact Person and find which is the Payment Contact Person
            theContact = _Client.GetContact(i)


            cboPaymentContact.Items.Add(theContact.FullName)

            'Check If is Payment Contact
            If theContact.IsPaymentContact Then
                PaymentContactIndex = i
            End If

        Next i

        If PaymentContactIndex > -1 Then
            'if Client Contact Person is defined previously then display that Payment Contact
            cboPaymentContact.SelectedIndex = PaymentContactIndex
        ElseIf cboPaymentContact.Items.Count > 0 Then
            'if Previous Client Contact hasn't define then display the first Client 
            cboPaymentContact.SelectedIndex = 0
        End If

    End Sub

    ''' <summary>
    ''' In Add mode nothing is written back from this tab.
    ''' </summary>
    Private Sub UpdatePaymentOption()
        If CurrentMode = Mode.Add Then Exit Sub

        Dim theCurrentContact As OTIISSystemLib.Contact

        'Update Contact 
        If cboPaymentContact.SelectedIndex > -1 Then
            For i As Integer = 0 To _Client.ContactCount - 1
                If i <> cboPaymentContact.SelectedIndex Then _Client.GetContact(i).IsPaymentContact = False
            Next i
            theCurrentContact = _Client.GetContact(cboPaymentContact.SelectedIndex)
            theCurrentContact.IsPaymentContact = True
        End If


        'Direct Debit Information
        If _IsPaymentOptionLoaded Then
            _Client.ActivatePaymentOption = chkApplyPayment.Checked

            _Client.PaymentType = GetPaymentType()

            _Client.ProposedAmount = Globals.CurrentSite.FormatDecimalValue(txtAmount.Text)

            _Client.PayInvoiceAmount = chkPayInvoiceAmt.Checked

            _Client.DebitDay = GetDebitDate()
            _Client.PaymentNotes = txtPaymentNote.Text

            UpdateClientBankAccount()

            UpdateClientCreditCard()

        End If
    End Sub

    ''' <summary>
    ''' Repeats the loaded check so this method is also safe to call on its own without overwriting
    ''' bank details with empty text.
    ''' </summary>
    Private Sub UpdateClientBankAccount()
        If _IsPaymentOptionLoaded Then
            _Client.AccountName = txtAccountName.Text
            _Client.BankAccountNo = txtAccountNo.Text
            _Client.BankBSB = txtBSBNumber.Text
            _Client.BankName = txtBankName.Text
            _Client.Guichet = txtGuichet.Text
        End If
    End Sub

    ''' <summary>
    ''' 20100218 Updated Client Credit Card
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateClientCreditCard()
        ' For PCI countries no card fields are stored; only the empty token row is removed.
        ' Otherwise the unmasked number from CurrentCreditCardNoEntry is saved, and the card type
        ' is found by combo index, which matches theSystem's order because LoadCreditCardType
        ' added the types in that order. Country and state are overwritten only when a selection
        ' exists. Each address line is written to both the main and the alternative field.
        If _Client.DefaultSite.Country.IsPCICountry Then
            'Remove ClientCreditCardToken Empty Row
            _Client.RemoveEmptyClientCreditCardTokenRow()
        Else

            'Credit Card Information
            _Client.CardNumber = CurrentCreditCardNoEntry
            _Client.CardID = txtCardID.Text
            _Client.CreditCardHolder = txtCardHolder.Text
            _Client.CreditCardType = theSystem.GetCreditCard(cboCreditCardType.SelectedIndex)
            _Client.CreditCardExpiryDate = GetExpiryDate()
            If Not SelectedISOCountry Is Nothing Then
                _Client.ISOCountryCode = SelectedISOCountry.ISOCountryCode
            End If
            If Not SelectedState Is Nothing Then
                _Client.StateCode = SelectedState.StateCode
            End If
            _Client.CCPostCode = txtCCPostCode.Text

            'Credit Card Address
            _Client.CreditCardAddress.AddressLine1 = txtCCAddress1.Text
            _Client.CreditCardAddress.AltAddressLine1 = txtCCAddress1.Text
            _Client.CreditCardAddress.AddressLine2 = txtCCAddress2.Text
            _Client.CreditCardAddress.AltAddressLine2 = txtCCAddress2.Text
            _Client.CreditCardAddress.AddressLine3 = txtCCAddress3.Text
            _Client.CreditCardAddress.AltAddressLine3 = txtCCAddress3.Text
            _Client.CreditCardAddress.PostCode = txtCCPostCode.Text

        End If
    End Sub

    ''' <summary>
    ''' Descriptions are added in theSystem's order, so the combo index equals the payment type
    ''' index used by GetPaymentType. theCurrentIndex starts at 0, so in Edit mode a client without
    ''' a matching type shows the first entry. Add mode always selects the first entry.
    ''' </summary>
    Private Sub LoadPaymentType()
        Dim i As Integer
        Dim theCurrentIndex As Integer
        Dim theType As PaymentType

        cboPaymentType.Items.Clear()
        For i = 0 To theSystem.PaymentTypeCount - 1
            theType = theSystem.GetPaymentType(i)
            cboPaymentType.Items.Add(theType.Description)

            If CurrentMode = Mode.Edit And Not _Client.PaymentType Is Nothing Then
                If _Client.PaymentType.PaymentCode = theType.PaymentCode Then theCurrentIndex = i
            End If
        Next
        If cboPaymentType.Items.Count > 0 Then
            If CurrentMode = Mode.Add Then
                cboPaymentType.SelectedIndex = 0
            ElseIf CurrentMode = Mode.Edit Then
                cboPaymentType.SelectedIndex = theCurrentIndex
            End If

        End If
    End Sub

    ''' <summary>
    ''' The first type is selected by default; in Edit mode it is replaced by the client's type when
    ''' its CardTypeID matches an entry.
    ''' </summary>
    Private Sub LoadCreditCardType()
        Dim i As Integer
        Dim theCurrentIndex As Integer = -1
        cboCreditCardType.Items.Clear()
        For i = 0 To theSystem.CreditCardTypeCount - 1
            cboCreditCardType.Items.Add(theSystem.GetCreditCard(i).Description)

            If CurrentMode = Mode.Edit And Not _Client.CreditCardType Is Nothing Then
                If _Client.CreditCardType.CardTypeID = theSystem.GetCreditCard(i).CardTypeID Then theCurrentIndex = i
            End If
        Next i

        If cboCreditCardType.Items.Count > 0 Then
            cboCreditCardType.SelectedIndex = 0
            If CurrentMode = Mode.Edit AndAlso theCurrentIndex > -1 Then cboCreditCardType.SelectedIndex = theCurrentIndex
        End If
    End Sub

    ''' <summary>
    ''' Offers days 01 to 28, each of which exists in every month. Day i sits at index i - 1, so a
    ''' stored DebitDay of 15 selects "15" at index 14; a stored day outside 1 to 28 falls back to
    ''' index 0, which is "01".
    ''' </summary>
    Private Sub LoadDebitDay()
        Dim i As Integer
        Dim theCurrentIndex As Integer = 0
        cboDebitDay.Items.Clear()
        For i = 1 To 28
            cboDebitDay.Items.Add(Format(i, "00"))
            If CurrentMode = Mode.Edit AndAlso _Client.DebitDay = i Then theCurrentIndex = i - 1
        Next i

        If CurrentMode = Mode.Add Then
            cboDebitDay.SelectedIndex = 0
        ElseIf CurrentMode = Mode.Edit Then
            cboDebitDay.SelectedIndex = theCurrentIndex
        End If
    End Sub

    ''' <summary>
    ''' The "- N/A -" placeholder takes index 0, so the counter starts at 1 to keep each country's
    ''' combo position. In Edit mode with no matching code, the placeholder stays selected, and the
    ''' resulting index change disables the state combo.
    ''' </summary>
    Private Sub LoadISOCountry()
        Dim i As Integer = 1
        Dim theCurrentIndex As Integer = 0
        Dim theSOUSCountry As OTIISSystemLib.ISOCountry

        cboISOCountry.Items.Clear()

        cboISOCountry.Items.Add("- N/A -")
        For Each theSOUSCountry In theSystem.ISOCountryList
            cboISOCountry.Items.Add(theSOUSCountry.ISOCountryName)
            If CurrentMode = Mode.Edit And Not _Client.ISOCountryCode Is Nothing Then
                If _Client.ISOCountryCode = theSOUSCountry.ISOCountryCode Then theCurrentIndex = i
            End If
            i = i + 1
        Next

        If cboISOCountry.Items.Count > 0 Then
            cboISOCountry.SelectedIndex = 0
            If (CurrentMode = Mode.Edit) AndAlso (theCurrentIndex > 0) Then
                cboISOCountry.SelectedIndex = theCurrentIndex
            End If
        End If
    End Sub

    ''' <summary>
    ''' The state list mirrors the country list: "- N/A -" sits at index 0 and i starts at 1. States
    ''' load only when a country is selected. A country without states leaves just the placeholder
    ''' and keeps the combo disabled. In Edit mode the client's StateCode selects its matching
    ''' entry.
    ''' </summary>
    Private Sub LoadState()
        Dim i As Integer = 1
        Dim theState As OTIISSystemLib.State
        Dim theCurrentIndex As Integer = 0

        cboState.Items.Clear()

        cboState.Items.Add("- N/A -")

        If Not SelectedISOCountry Is Nothing Then
            If SelectedISOCountry.HasState Then
                cboState.Enabled = True
                For Each theState In SelectedISOCountry.GetStateList
                    cboState.Items.Add(theState.StateName)

                    If CurrentMode = Mode.Edit And Not _Client.StateCode Is Nothing Then
                        If _Client.StateCode = theState.StateCode Then theCurrentIndex = i
                    End If
                    i = i + 1
                Next
            Else
                cboState.Enabled = False
            End If

            If cboState.Items.Count > 0 Then
                cboState.SelectedIndex = 0

                If (CurrentMode = Mode.Edit) AndAlso (theCurrentIndex > 0) Then
                    cboState.SelectedIndex = theCurrentIndex
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lists months 01 to 12. In Edit mode, the first two characters of the stored expiry date pick
    ''' the month, so a date starting "09" selects index 8. In Add mode, the server's current month
    ''' is selected. With no match, theCurrentIndex stays 0, which is January.
    ''' </summary>
    Private Sub LoadMonth()
        Dim i As Integer
        Dim theCurrentIndex As Integer

        cboMonth.Items.Clear()
        For i = 0 To 11
            cboMonth.Items.Add(Format(i + 1, "00"))

            If CurrentMode = Mode.Edit Then
                If _Client.CreditCardExpiryDate.Length > 0 Then
                    If Strings.Left(_Client.CreditCardExpiryDate, 2) = Format(i + 1, "00") Then theCurrentIndex = i
                End If
            ElseIf CurrentMode = Mode.Add Then
                If OTIISServerTime.Month = i + 1 Then
                    theCurrentIndex = i
                End If
            End If
        Next i


        If CurrentMode = Mode.Add Then
            cboMonth.SelectedIndex = theCurrentIndex
        ElseIf CurrentMode = Mode.Edit Then
            cboMonth.SelectedIndex = theCurrentIndex
        End If

    End Sub

    ''' <summary>
    ''' Years are handled as two digits and shown as 2000 plus the value. The list holds 15 years
    ''' from theStartYear. In Edit mode, an expiry year earlier than the current year moves the
    ''' start back so the stored year can still be selected. With a current year of 25 and an expiry
    ''' ending "22", the list runs 2022–2036 and index 0 is selected. With an expiry ending "27",
    ''' the start stays 25 and index 2 (2027) is selected. Years beyond the list fall back to index
    ''' 0.
    ''' </summary>
    Private Sub LoadYear()
        Dim i As Integer
        Dim theCurrentIndex As Integer
        Dim theStartYear As Integer
        Dim theCurrentYear As Integer = CInt(Strings.Right(CStr(OTIISServerTime().Year), 2))

        theStartYear = theCurrentYear

        cboYear.Items.Clear()

        If CurrentMode = Mode.Edit Then
            If _Client.CreditCardExpiryDate.Length > 0 Then
                theStartYear = CInt(Strings.Right(_Client.CreditCardExpiryDate, 2))
                If theStartYear > theCurrentYear Then theStartYear = theCurrentYear
            End If
        ElseIf CurrentMode = Mode.Add Then
            theStartYear = theCurrentYear
        End If
        For i = 0 To 14
            cboYear.Items.Add(Format(2000 + theStartYear + i, "####"))

            If CurrentMode = Mode.Edit Then
                If _Client.CreditCardExpiryDate.Length > 0 Then
                    If Strings.Right(_Client.CreditCardExpiryDate, 2) = Format(theStartYear + i, "00") Then theCurrentIndex = i
                End If
            End If
        Next i

        If CurrentMode = Mode.Add Then
            cboYear.SelectedIndex = 0

        ElseIf CurrentMode = Mode.Edit Then
            cboYear.SelectedIndex = theCurrentIndex
        End If
    End Sub

    ''' <summary>
    ''' Re-applies the group box rules whenever the user picks another payment type.
    ''' </summary>
    Private Sub cboPaymentType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPaymentType.SelectedIndexChanged
        SetUPGroupBox()
    End Sub

    ''' <summary>
    ''' Everything is first enabled, then the selected payment code turns off what it does not use.
    ''' "DD" disables the credit card box and profile panel, and "CC" disables direct debit. "PP",
    ''' "HO" and any other code disable both. If payment is not applied, every payment control is
    ''' disabled regardless of the type. The combo must have a valid selection before this runs.
    ''' </summary>
    Private Sub SetUPGroupBox()
        Dim theSelectedPT As PaymentType = theSystem.GetPaymentType(cboPaymentType.SelectedIndex)

        gbCreditCard.Enabled = True
        gbDirectDebit.Enabled = True
        pnlProfile.Enabled = True

        Select Case theSelectedPT.PaymentCode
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
            Case Else
                SetCreditCard(False)
                SetDirectDebit(False)
        End Select

        If Not chkApplyPayment.Checked Then
            gbPayment.Enabled = False
            gbCreditCard.Enabled = False
            gbDirectDebit.Enabled = False
            pnlProfile.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The profile panel follows the credit card box, because both hold card payment details.
    ''' </summary>
    Private Sub SetCreditCard(ByVal Enabled As Boolean)
        gbCreditCard.Enabled = Enabled
        pnlProfile.Enabled = Enabled
    End Sub

    Private Sub SetDirectDebit(ByVal Enabled As Boolean)
        gbDirectDebit.Enabled = Enabled
    End Sub


    ''' <summary>
    ''' Lets the user pick a JPG, GIF or BMP logo and shows it in picLogo.
    ''' </summary>
    Private Sub btnUploadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUploadFile.Click

        Dim theOpenFileDialog As New OpenFileDialog
        theOpenFileDialog.InitialDirectory = Application.StartupPath
        theOpenFileDialog.Filter = "jpg files (*.jpg)|*.jpg|gif files (*.gif)|*.gif|bmp files (*.bmp)|*.bmp"
        theOpenFileDialog.FilterIndex = 1
        theOpenFileDialog.RestoreDirectory = True

        If theOpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            If theOpenFileDialog.CheckFileExists Then
                Dim fs As FileStream = Nothing
                Try
                    ' The stream is opened only to read the file's size; 102400 bytes is the 100
                    ' KB limit.
                    fs = New FileStream(theOpenFileDialog.FileName, FileMode.Open, FileAccess.Read)
                    If fs.Length > 102400 Then
                        OTIISMessageBox.Show("Maximum size of the image file is 100KB", "Exceed max size", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    Else
                        If Not fs Is Nothing Then
                            ' The stream is closed and cleared before the image is loaded, so the
                            ' file is not held open while it is read again and the Finally block
                            ' does not close it a second time.
                            fs.Close()
                            fs = Nothing
                        End If

                        txtFilePath.Text = theOpenFileDialog.FileName
                        ShowImageFile(picLogo, theOpenFileDialog.FileName)
                    End If
                Catch ex As Exception
                    OTIISMessageBox.Show(ex.ToString, "Error in Opening File", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                Finally
                    ' Closes the stream when the method leaves early because the file is too large
                    ' or the open failed.
                    If Not fs Is Nothing Then fs.Close()
                End Try

            Else
                OTIISMessageBox.Show("File was not found", "File Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        End If
    End Sub

#End Region

#Region "Guarantor Page"
    ''' <summary>
    ''' Loads only once per form instance; after that, the flag keeps user edits from being reset.
    ''' Controls are cleared and the dates set to today first, so a missing _Client leaves empty
    ''' fields.
    ''' </summary>
    Private Sub LoadGuarantor()
        If _IsGuarantorLoaded Then Exit Sub

        txtGuarantorName.Text = ""
        txtAltGuarantorName.Text = ""
        txtGuarantorAddress.Text = ""
        txtAltGuarantorAddress.Text = ""
        txtGuarantorContactNo.Text = ""
        txtDriverLicense.Text = ""
        txtDLIssuePlace.Text = ""
        txtPassportNo.Text = ""
        txtPPIssuePlace.Text = ""

        dtpDLIssueDate.Value = Now.Date
        dtpPPIssueDate.Value = Now.Date

        If Not _Client Is Nothing Then
            txtGuarantorName.Text = _Client.GuarantorName
            txtAltGuarantorName.Text = _Client.AltGuarantorName
            txtGuarantorAddress.Text = _Client.GuarantorAddress
            txtAltGuarantorAddress.Text = _Client.AltGuarantorAddress
            txtGuarantorContactNo.Text = _Client.GuarantorContactNo

            txtDriverLicense.Text = _Client.DriverLicenceNo
            txtDLIssuePlace.Text = _Client.DriverLicenceIssuePlace
            txtPassportNo.Text = _Client.PassportNo
            txtPPIssuePlace.Text = _Client.PassportIssuePlace

            dtpDLIssueDate.Value = _Client.DriverLicenceIssueDate
            dtpPPIssueDate.Value = _Client.PassportIssueDate
        End If
        _IsGuarantorLoaded = True
    End Sub

    ''' <summary>
    ''' Writes nothing if the tab was never loaded, so stored guarantor data is not replaced by
    ''' empty controls. Issue dates are saved without their time part.
    ''' </summary>
    Private Sub UpdateGuarantor()
        If Not _IsGuarantorLoaded Then Exit Sub

        _Client.GuarantorName = txtGuarantorName.Text
        _Client.AltGuarantorName = txtAltGuarantorName.Text
        _Client.GuarantorAddress = txtGuarantorAddress.Text
        _Client.AltGuarantorAddress = txtAltGuarantorAddress.Text
        _Client.GuarantorContactNo = txtGuarantorContactNo.Text

        _Client.DriverLicenceNo = txtDriverLicense.Text
        _Client.DriverLicenceIssuePlace = txtDLIssuePlace.Text
        _Client.DriverLicenceIssueDate = dtpDLIssueDate.Value.Date
        _Client.PassportNo = txtPassportNo.Text
        _Client.PassportIssuePlace = txtPPIssuePlace.Text
        _Client.PassportIssueDate = dtpPPIssueDate.Value.Date
    End Sub

#End Region

#End Region


End Class
