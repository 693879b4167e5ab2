' Builds the invoice lines for a proposed tenancy, turns the wizard's fields into a
' ProposedTenancy, and requests a tenancy agreement document from one of the templates.
' LoadPreviewPage fills the lazily created invoice line view. In proposal mode it uses the site's
' default items, otherwise the existing agreement's initial invoice, and in both cases suite rent
' and one combined outgoing line are added first. Later visits rebuild only the suite lines.
' ValidatePreviewPage writes every field into the tenancy through
' CreateNewProposedTenancyAgreement and shows it for confirmation, and only an OK result fills the
' template list. Totals are recomputed whenever the line view raises ListChanged.
Imports OTIISSystemLib
Imports MindFusion.Scheduling
Imports System.Collections.Generic
Imports ElmeZo
Imports OTIISSystemLib.OTIISSystem
Imports DocGenDBLib
Imports DocGenLib
Imports System
Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class frmProposedTenancyWizard
    Inherits System.Windows.Forms.Form

#Region "Preview Page"
    Private ReadOnly Property MyInvoiceLineView() As ProposedTenancyInvoiceLineView
        Get
            If _MyInvoiceLineView Is Nothing Then
                If CurrentMode = ProspectTenancyMode.Proposal Then
                    ' A prospect whose language is the site country's language or English gets
                    ' invoice text in that language; any other prospect language falls back to
                    ' English.
                    If MyPropspect.MyLanguage.LanguageID = CurrentSite.Country.Language OrElse MyPropspect.MyLanguage.LanguageID = OTIISLanguage.ENG Then
                        _MyInvoiceLineView = New ProposedTenancyInvoiceLineView(MyPropspect.MyLanguage)
                    Else
                        _MyInvoiceLineView = New ProposedTenancyInvoiceLineView(theSystem.GetLanguageByID(OTIISLanguage.ENG))
                    End If
                Else
                    ' Outside proposal mode the language comes from the existing agreement's
                    ' language code, with no fallback.
                    _MyInvoiceLineView = New ProposedTenancyInvoiceLineView(theSystem.GetLanguageByID(MyTenancyAgreement.LanguageCode))
                End If
            End If
            Return _MyInvoiceLineView
        End Get
    End Property
    Private ReadOnly Property MyDefaultInvoiceLineItems() As ArrayList
        Get
            ' Fetched from the site once and cached, so later visits to the page reuse the same
            ' list.
            If _MyDefaultItems Is Nothing Then
                _MyDefaultItems = CurrentSite.GetAllDefaultProposedTenancyDefaultItems
            End If
            Return _MyDefaultItems
        End Get
    End Property

    Private ReadOnly Property TotalDepositPrice() As Decimal
        Get
            ' Re-parsed from the deposit text box on every read, so totals and the saved deposit
            ' follow whatever is typed at that moment.
            Return CurrentSite.FormatDecimalValue(txtDeposit.Text)
        End Get
    End Property

    Private Sub LoadPreviewPage()
        ' The first visit builds the whole view. Later visits keep user-added or edited lines and
        ' replace only the suite rent and outgoing lines, because suites or the start date may
        ' have changed on earlier pages.
        If _IsInvoiceItemPageLoaded = False Then
            If CurrentMode = ProspectTenancyMode.Proposal Then
                LoadDefaultInvoiceLineItems()
            Else
                LoadTenancyInvoiceLineItems()
            End If
        Else
            ReLoadTenancyInvoiceLineItems()
        End If

        ' Rebinding comes after loading because the load methods dispose the old view and the
        ' property creates a fresh instance.
        dgPreview.DataSource = MyInvoiceLineView
        UpdatePreviewPageBtnControll()
        txtTotalDeposit.Text = FormatDecimal(TotalDepositPrice)
        UpdateTotal()
        btnSelectInvoiceLine.Focus()
        _IsInvoiceItemPageLoaded = True
    End Sub

    Private Function ValidatePreviewPage() As Boolean
        ' A False result keeps the wizard on this page; the confirmation page is loaded only after
        ' the user accepts the preview.
        If ReviewTenancyAgreement() = False Then
            Return False
        Else
            LoadConfirmationPage()
            Return True
        End If
    End Function

    Private Function ReviewTenancyAgreement() As Boolean
        ' Every field is copied into the tenancy object before it is shown, so the preview
        ' reflects the current state of the wizard.
        CreateNewProposedTenancyAgreement()

        Dim frm As New frmPreviewProposedTenancy
        frm.ShowConfirmation(MyProposedTenancy)
        If frm.DialogResult = DialogResult.OK Then
            Return True
        Else
            ' Only the reference is dropped. In tenancy mode the values already written belong to
            ' the existing agreement object itself, and they stay there.
            _MyProposedTenancy = Nothing
            Return False
        End If
    End Function
    ''' <summary>
    ''' Wired to both the button and a grid double-click. Rent lines and split-rate lines are
    ''' derived from the suites, so they never open in the editor.
    ''' </summary>
    Private Sub btnSelectInvoiceLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectInvoiceLine.Click, dgPreview.DoubleClick
        If dgPreview.CurrentRowIndex > -1 Then
            Dim MyRentalItem As AvailableItem = CurrentSite.GetAvailableItemByType(OTIISItemType.RentItem)
            Dim MyOutgoingItem As AvailableItem = CurrentSite.GetAvailableItemByType(OTIISItemType.OutGoing)

            Dim SplitRateItemID As String = String.Empty
            If CurrentSite.MyServiceSplitRate IsNot Nothing Then
                SplitRateItemID = CurrentSite.MyServiceSplitRate.ItemID
            End If
            Dim Item As ProposedTenancyInvoiceLineViewItem = MyInvoiceLineView.GetItem(dgPreview.CurrentRowIndex)
            ' If the site has no rent item, only the split-rate check applies. If there is no
            ' split rate, SplitRateItemID stays empty and blocks nothing except an item with an
            ' empty ID.
            If (MyRentalItem Is Nothing OrElse Item.ItemID <> MyRentalItem.ItemID) AndAlso Item.ItemID <> SplitRateItemID Then
                Dim frm As New frmProposedTenancyInvoiceItem
                frm.MdiParent = Me.MdiParent
                frm.ShowEdit(Item)
            End If
        End If
    End Sub
    Private Sub btnNewInvoiceLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewInvoiceLine.Click
        Dim frm As New frmProposedTenancyInvoiceItem
        frm.MdiParent = Me.MdiParent()
        frm.ShowAdd(MyInvoiceLineView)
    End Sub
    Private Sub btnRemoveInvoiceLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveInvoiceLine.Click
        If dgPreview.CurrentRowIndex > -1 Then
            ' Removing a row raises ListChanged, and its handler refreshes the totals.
            MyInvoiceLineView.RemoveItem(dgPreview.CurrentRowIndex)
        End If
    End Sub
    Private Sub _MyInvoiceLineView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles _MyInvoiceLineView.ListChanged
        UpdateTotal()
    End Sub
    Private Sub txtDeposit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateTotal()
    End Sub
    Private Sub dgPreview_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgPreview.CurrentCellChanged
        If dgPreview.CurrentRowIndex > -1 Then
            ' Selects the whole row so the highlighted row matches the one the edit and remove
            ' buttons act on.
            dgPreview.Select(dgPreview.CurrentRowIndex)
        End If
        UpdatePreviewPageBtnControll()
    End Sub

    Private Sub LoadDefaultInvoiceLineItems()
        If _MyInvoiceLineView IsNot Nothing Then
            ' Disposing and clearing the field makes the property build a new view with the
            ' current language rules. Assigning the new instance also re-attaches the ListChanged
            ' handler.
            _MyInvoiceLineView.Dispose()
            _MyInvoiceLineView = Nothing
        End If

        LoadSuiteInovoiceLineItems()
        Dim i As Integer = SelectedSuiteList.Count + 1
        For Each MyDefaultCapexItem As AvailableItem In MyDefaultInvoiceLineItems
            ' Single-charge items are added with quantity display off, and every other charge type
            ' with it on. The last argument is the same DisplayQty flag that existing invoice
            ' items carry.
            If MyDefaultCapexItem.ChargeType = OTIISChargeType.Single Then
                MyInvoiceLineView.AddInvoiceItem(MyDefaultCapexItem, MyDefaultCapexItem.CurrentPrice(Decimal.Zero), GetDefaultQty(MyDefaultCapexItem.ItemID), String.Empty, False)
            Else
                MyInvoiceLineView.AddInvoiceItem(MyDefaultCapexItem, MyDefaultCapexItem.CurrentPrice(Decimal.Zero), GetDefaultQty(MyDefaultCapexItem.ItemID), String.Empty, True)
            End If
            i += 1
        Next
    End Sub
    Private Sub LoadTenancyInvoiceLineItems()
        'Reload ProposedTenancyInvoiceLineView
        If _MyInvoiceLineView IsNot Nothing Then
            _MyInvoiceLineView.Dispose()
            _MyInvoiceLineView = Nothing
        End If

        LoadSuiteInovoiceLineItems()
        Dim thisCapexItem As AvailableItem
        Dim MyRentalItem As AvailableItem = CurrentSite.GetAvailableItemByType(OTIISItemType.RentItem)
        Dim MyOutgoingItem As AvailableItem = CurrentSite.GetAvailableItemByType(OTIISItemType.OutGoing)

        Dim SplitRateItemID As String = String.Empty
        If CurrentSite.MyServiceSplitRate IsNot Nothing Then
            SplitRateItemID = CurrentSite.MyServiceSplitRate.ItemID
        End If
        ' Rent, outgoing and split-rate lines from the saved invoice are skipped because
        ' LoadSuiteInovoiceLineItems has just rebuilt them from the current suites. Only the other
        ' items are copied, with their saved price, description and quantity display.
        For Each MyCapexItem As ProposedTenancyInvoiceItem In MyTenancyAgreement.InitialInvoice.InvoiceItems
            thisCapexItem = CurrentSite.GetAvailableItem(MyCapexItem.ItemID)
            'By pass the outgoing item (to be reaccummulated in MyInvoiceLineView)
            If (MyRentalItem Is Nothing OrElse thisCapexItem.ItemID <> MyRentalItem.ItemID) AndAlso (MyOutgoingItem Is Nothing OrElse thisCapexItem.ItemID <> MyOutgoingItem.ItemID) AndAlso thisCapexItem.ItemID <> SplitRateItemID Then
                MyInvoiceLineView.AddInvoiceItem(thisCapexItem, MyCapexItem.UnitPrice, GetRevisitInitialPerPersonItemQty(MyCapexItem), MyCapexItem.Description, MyCapexItem.DisplayQty)
            End If
        Next
    End Sub

    Private Function GetRevisitInitialPerPersonItemQty(ByVal PItem As ProposedTenancyInvoiceItem) As Integer
        'Case 6970 - TenancyInvoice - By default, set the revisit invoice for per person charge item to the num of people.
        If CurrentSite.IsPerPersonBillingItem(PItem.ItemID) AndAlso txtInitialNoOfPeople.Text.Equals(txtNoOfPeople.Text) = False Then
            Return Val(txtNoOfPeople.Text)
        Else
            Return PItem.Qty
        End If
    End Function

    Private Sub ReLoadTenancyInvoiceLineItems()
        'Reload ProposedTenancyInvoiceLineView
        MyInvoiceLineView.RemoveAllSuiteItem()
        LoadSuiteInovoiceLineItems()
        'Reorder the Capex
        MyInvoiceLineView.ReorderItems()
    End Sub

    Private Function GetDefaultQty(ByVal ItemID As String) As Integer
        'Subjected to change (May need to read from db)
        If CInt(Val(txtNoOfPeople.Text)) = 1 Then
            Return 1
        Else
            If CurrentSite.IsPerPersonBillingItem(ItemID) Then
                Return Val(txtNoOfPeople.Text)
            Else
                Return 1
            End If
        End If
    End Function

    Private Sub LoadSuiteInovoiceLineItems()
        'Get item for rental and outgoing
        Dim MyRentalItem As AvailableItem = CurrentSite.GetAvailableItemByType(OTIISItemType.RentItem)
        Dim MyOutgoingItem As AvailableItem = CurrentSite.GetAvailableItemByType(OTIISItemType.OutGoing)

        ' These warnings appear on each call, that is, on each visit to the preview page while the
        ' site lacks the items.
        If MyRentalItem Is Nothing Then
            If MyOutgoingItem Is Nothing Then
                OTIISMessageBox.Show("Item for Suite Rental and outgoing are not found, they will not be included in the item list.", "Item Not Found", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Else
                OTIISMessageBox.Show("Item for Suite Rental was not found, rental will not be included in the item list.", "Item Not Found", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            End If
        Else
            If MyOutgoingItem Is Nothing Then
                OTIISMessageBox.Show("Item for ougoing was not found, outgoing will not be included in the item list.", "Outgoing Item Not Found", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            End If
        End If

        Dim i As Integer = 0
        Dim MyOutgoing As Decimal = Decimal.Zero
        ' Each suite gets its own rent line, but outgoing is summed. Suites with outgoing of 100
        ' and 250 produce a single outgoing line of 350 with quantity 1.
        For i = 0 To _MySuiteList.Count - 1
            Dim Suite As ProposedTenancySelectedSuite = _MySuiteList.GetSelectedSuite(i)
            If MyRentalItem IsNot Nothing Then
                AddSuiteInvoice(MyRentalItem, Suite)
            End If
            If MyOutgoingItem IsNot Nothing Then
                MyOutgoing = MyOutgoing + Suite.Outgoing
            End If
        Next
        'Add outgoing capexitem
        If MyOutgoingItem IsNot Nothing Then
            ' A zero or negative total adds no outgoing line at all.
            If MyOutgoing > Decimal.Zero Then
                MyInvoiceLineView.AddInvoiceItem(MyOutgoingItem, MyOutgoing, 1, String.Empty, False)
            End If
        End If
    End Sub

    Private Sub AddSuiteInvoice(ByVal SuiteItem As AvailableItem, ByVal Suite As ProposedTenancySelectedSuite)
        Dim MySplitRate As ServiceItemSplitRate = CurrentSite.GetServiceItemSplitRate
        ' The description is "(SuiteNo) start - end", where the end is one month after the start
        ' less one day; a start of 15 March gives 14 April.
        If MySplitRate Is Nothing Then
            MyInvoiceLineView.AddInvoiceItem(SuiteItem, GetRent1(Suite), 1, "(" + Suite.SuiteNo + ") " + dtpStartDate.Value.Date.ToShortDateString + " - " + CDate(dtpStartDate.Value.Date.AddMonths(1).AddDays(-1)), False)
        Else
            ' With a split rate, the rent is divided between two lines. Rent 1000 at a 20 percent
            ' split gives a rent line of 800 and a split-rate item line of 200, so the combined
            ' amount is unchanged.
            MyInvoiceLineView.AddInvoiceItem(SuiteItem, GetRent1(Suite) - (GetRent1(Suite) * MySplitRate.SplitRate / 100), 1, "(" + Suite.SuiteNo + ") " + dtpStartDate.Value.Date.ToShortDateString + " - " + CDate(dtpStartDate.Value.Date.AddMonths(1).AddDays(-1)), False)
            MyInvoiceLineView.AddInvoiceItem(CurrentSite.GetAvailableItem(MySplitRate.ItemID), GetRent1(Suite) * MySplitRate.SplitRate / 100, 1, String.Empty, False)
        End If
    End Sub

#Region "Update Total"
    Private Sub UpdateTotal()
        ' The deposit is added only to the grand total and never to the taxed subtotal. Subtotal
        ' 1000, tax 100 and deposit 500 give a total of 1600.
        txtSubTotal.Text = FormatDecimal(MyInvoiceLineView.SubTotal)
        txtTax.Text = FormatDecimal(MyInvoiceLineView.TotalTax)
        txtTotal.Text = FormatDecimal(MyInvoiceLineView.SubTotal + MyInvoiceLineView.TotalTax + TotalDepositPrice)
    End Sub
#End Region
#Region "Button & Control Update"
    Private Sub UpdatePreviewPageBtnControll()
        ' There are three tiers: rent and split-rate lines are locked, outgoing can be edited but
        ' not removed, and any other line allows both. With no current row, both buttons are
        ' disabled.
        If dgPreview.CurrentRowIndex > -1 Then
            Dim MyRentalItem As AvailableItem = CurrentSite.GetAvailableItemByType(OTIISItemType.RentItem)
            Dim MyOutgoingItem As AvailableItem = CurrentSite.GetAvailableItemByType(OTIISItemType.OutGoing)

            Dim SplitRateItemID As String = String.Empty
            If CurrentSite.MyServiceSplitRate IsNot Nothing Then
                SplitRateItemID = CurrentSite.MyServiceSplitRate.ItemID
            End If

            Dim Item As ProposedTenancyInvoiceLineViewItem = MyInvoiceLineView.GetItem(dgPreview.CurrentRowIndex)
            If (MyRentalItem IsNot Nothing AndAlso Item.ItemID = MyRentalItem.ItemID) OrElse Item.ItemID = SplitRateItemID Then
                btnSelectInvoiceLine.Enabled = False
                btnRemoveInvoiceLine.Enabled = False
            ElseIf MyOutgoingItem IsNot Nothing AndAlso Item.ItemID = MyOutgoingItem.ItemID Then
                btnSelectInvoiceLine.Enabled = True
                btnRemoveInvoiceLine.Enabled = False
            Else
                btnSelectInvoiceLine.Enabled = True
                btnRemoveInvoiceLine.Enabled = True
            End If
        Else
            btnSelectInvoiceLine.Enabled = False
            btnRemoveInvoiceLine.Enabled = False
        End If
    End Sub
#End Region
#Region "Create New Proposed Tenancy Agreement"
    Private ReadOnly Property MyProposedTenancy() As ProposedTenancy
        Get
            Return _MyProposedTenancy
        End Get
    End Property

    Private Sub CreateNewProposedTenancyAgreement()
        ' Proposal mode creates a new tenancy from the prospect and selected proposal. Other modes
        ' write straight into the existing agreement object.
        If CurrentMode = ProspectTenancyMode.Proposal Then
            _MyProposedTenancy = MyPropspect.GetNewProposedTenancy(SelectedProposal)
        Else
            _MyProposedTenancy = MyTenancyAgreement
        End If
        With MyProposedTenancy
            .CompanyName = txtCompanyName.Text
            .AddressLine1 = txtAddressLine1.Text
            .AddressLine2 = txtAddressLine2.Text
            .AddressLine3 = txtAddressLine3.Text
            .PostCode = txtPostCode.Text
            .PhoneNo = txtPhoneNo.Text
            .Email = txtEmail.Text
            .Mobile = txtMobile.Text
            .WebAddress = txtWebAddress.Text
            .BusinessRegNumber = txtBusinessNumber.Text

            .HeadOffice.ContactName = txtHOContactName.Text
            .HeadOffice.CompanyName = txtHOCompanyName.Text
            .HeadOffice.AddressLine1 = txtHOAddessLine1.Text
            .HeadOffice.AddressLine2 = txtHOAddessLine2.Text
            .HeadOffice.AddressLine3 = txtHOAddessLine3.Text
            .HeadOffice.PhoneNo = txtHOPOhoneNo.Text
            .HeadOffice.PostCode = txtHOPostCode.Text
            .HeadOffice.Email = txtHOEmail.Text

            .Guarantor.CompanyName = txtGrName.Text
            .Guarantor.AddressLine1 = txtGrAddressLine1.Text
            .Guarantor.AddressLine2 = txtGrAddressLine2.Text
            .Guarantor.AddressLine3 = txtGrAddressLine3.Text
            .Guarantor.DateIssued = dtpDateIssued.Value.Date
            .Guarantor.Email = txtGrEmail.Text
            .Guarantor.IDNumber = txtGrIDNumber.Text
            .Guarantor.IssuingState = txtGrPlaceIssue.Text
            .Guarantor.PhoneNo = txtGrPhoneNo.Text
            .Guarantor.PostCode = txtGrPostCode.Text
            ' The combo's index is cast directly to the enum, so the combo items must follow the
            ' enum's order.
            .Guarantor.TypeOfID = CType(cboTypeofID.SelectedIndex, GuarantorDocumentType)

            ''Save commercial Reference
            .RemoveAllCommercialReference()
            .AddCommercialReference(txtCrCompanyName1.Text, txtCrContactName1.Text, txtCrContactNo1.Text)
            .AddCommercialReference(txtCrCompanyName2.Text, txtCrContactName2.Text, txtCrContactNo2.Text)

            ''Save bank account
            .BankName = txtBankName.Text
            .BranchNo = txtBSB.Text
            .AccountNo = txtAccountnumber.Text
            .AccountName = txtAccountName.Text
            .SwiftCode = txtSwitftCode.Text
            .IBAN = txtIBAN.Text
            ' An unchecked direct debit option explicitly clears the debit start date, so a date
            ' set on an earlier review does not stay behind.
            If chkShowDirectDebit.Checked Then
                .StartDateOfDebit = dtpDebitDate.Value.Date
            Else
                .SetNOStartDateofDebit()
            End If

            ''Add selected suite
            AddSelectedSuites()
            ''Save Furniture Requirement.
            .ExecutiveChair = Val(txtExecutiveCharis.Text)
            .ExecutiveDesk = Val(txtExecutiveDesks.Text)
            .Cabinet = Val(txtCabinet.Text)
            .VisitorsChar = Val(txtVisitorChairs.Text)

            ''Save Move in Date
            .MoveInDate = dtpMoveInDate.Value
            .InitialInvoice.SecurityDeposit = TotalDepositPrice
            .InitialInvoice.SecurityDepositTerm = cboSecurityDeposit.SelectedItem
            .InitialTerm = cboTerm.SelectedItem

            ''Save invoices
            AddInvoiceItems()
            .Comment = txtComments.Text

            ''Save note page
            .NoOfPeople = Val(txtNoOfPeople.Text)
            .StartDate = dtpStartDate.Value.Date
            .NoticePeriod = cboNoticePeriod.Text
            .NoOfExt = Val(txtNoOfExt.Text)
            .NoOfInternet = Val(txtNoOfInternet.Text)

            .Deal.DealComments = txtDealComment.Text
            .Deal.AuthCode = txtAuthCode.Text
            ' CInt and Decimal.Parse throw on non-numeric text, so these combos and boxes must
            ' hold numbers by now; an exception escapes through ReviewTenancyAgreement.
            .Deal.DiscountTerm1 = CInt(cboFirst.Text)
            .Deal.DiscountTerm2 = CInt(cboSecond.Text)
            .Deal.DiscountTerm3 = CInt(cboThird.Text)
            .Deal.DiscountRate1 = Decimal.Parse(txtDeal1.Text)
            .Deal.DiscountRate2 = Decimal.Parse(txtDeal2.Text)
            .Deal.DiscountRate3 = Decimal.Parse(txtDeal3.Text)

            ''Save Renew Plan
            .Deal.ShowRenewPlan = chkShowOnTenancyAgreement.Checked
            ' Renew plan codes run 1 to 4 in the order of the radio buttons. If none is checked,
            ' the existing code is left unchanged.
            If rbtnRentUp.Checked Then
                .Deal.RentRenewPlanCode = 1
                .Deal.Percentage = CurrentSite.FormatDecimalValue(txtRentUp.Text)
            ElseIf rbtnDealDefined.Checked Then
                .Deal.RentRenewPlanCode = 2
                .Deal.DealDefined = CurrentSite.FormatDecimalValue(txtDealDefined.Text)
            ElseIf rbtnRentUpToListPrice.Checked Then
                .Deal.RentRenewPlanCode = 3
            ElseIf rbtnRentUpToFeasibilityPrice.Checked Then
                .Deal.RentRenewPlanCode = 4
            End If
        End With
    End Sub

    Private Sub AddSelectedSuites()
        ' Suites are rebuilt from scratch on each call. Rent allocations are linked to a suite by
        ' matching suite number, and open-ended allocations use the overload without an end date.
        MyProposedTenancy.RemoveAllSuite()
        For i As Integer = 0 To SelectedSuiteList.Count - 1
            Dim MyOtiisSuite As ProposedTenancySelectedSuite = SelectedSuiteList.GetSelectedSuite(i)
            Dim MySuite As ProposedTenancySuite = MyProposedTenancy.AddSuite(MyOtiisSuite.ListPrice, MyOtiisSuite.Outgoing, MyOtiisSuite.SuiteNo)
            For Each Alloc As RentAllocation In _RentAllocationList
                If Alloc.SuiteNo = MyOtiisSuite.SuiteNo Then
                    If Alloc.IsNoEndDate Then
                        MySuite.AddSuiteAllocation(Alloc.StartDate, Alloc.Rent)
                    Else
                        MySuite.AddSuiteAllocation(Alloc.StartDate, Alloc.EndDate, Alloc.Rent)
                    End If
                End If
            Next
        Next
        MyProposedTenancy.InitialInvoice.SecurityDeposit = TotalDepositPrice
    End Sub

    Private Sub AddInvoiceItems()
        MyProposedTenancy.InitialInvoice.RemoveAllInvoiceItem()
        For i As Integer = 0 To MyInvoiceLineView.Count - 1
            Dim MyItem As ProposedTenancyInvoiceLineViewItem = MyInvoiceLineView.GetItem(i)
            Dim MyCapexItem As AvailableItem = CurrentSite.GetAvailableItem(MyItem.ItemID)
            MyProposedTenancy.InitialInvoice.AddInvoiceItem(MyCapexItem, MyItem.UnitPrice, MyItem.Qty, MyItem.Description, i + 1, MyItem.DisplayQty)
        Next
    End Sub
#End Region
#Region "Confirmation Page"
    Private ReadOnly Property MyReportTemplates() As ArrayList
        Get
            ' Cached after the first lookup. If the document language has no templates, the
            ' English set is used instead.
            If _MyReportTemplates Is Nothing Then
                If CurrentMode = ProspectTenancyMode.Proposal Then
                    _MyReportTemplates = DocGenSystem.GetAllTenancyAgreementTemplates(CurrentSite.Country.CountryCode, MyPropspect.MyLanguage.LanguageCode)
                Else
                    _MyReportTemplates = DocGenSystem.GetAllTenancyAgreementTemplates(CurrentSite.Country.CountryCode, theSystem.GetLanguageByID(MyTenancyAgreement.LanguageCode).LanguageCode)
                End If
                If _MyReportTemplates.Count = 0 Then
                    _MyReportTemplates = DocGenSystem.GetAllTenancyAgreementTemplates(CurrentSite.Country.CountryCode, "ENG")
                End If
            End If
            Return _MyReportTemplates
        End Get
    End Property

    Private ReadOnly Property SelectedReportTemplate() As DocTemplate
        Get
            If cboReportTemplate.SelectedIndex > -1 Then
                Return CType(MyReportTemplates(cboReportTemplate.SelectedIndex), DocTemplate)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property MyReportParams() As ArrayList
        Get
            If cboReportTemplate.SelectedIndex > -1 Then
                Return CType(MyReportTemplates(cboReportTemplate.SelectedIndex), ArrayList)
            Else
                Return Nothing
            End If
        End Get
    End Property
    Private Sub LoadConfirmationPage()
        LoadReportTemplate()
        btnConfirm.Focus()
    End Sub
    Private Sub LoadReportTemplate()
        cboReportTemplate.Items.Clear()
        ' With no templates, report requesting is switched off. With exactly one, it is selected.
        ' With several, combo positions match list positions, which SelectedReportTemplate depends
        ' on.
        If MyReportTemplates.Count = 0 Then
            cboReportTemplate.Enabled = False
            chkRequestReport.Checked = False
            chkRequestReport.Enabled = False
        ElseIf MyReportTemplates.Count = 1 Then
            cboReportTemplate.Items.Add(CType(MyReportTemplates(0), DocTemplate).DocumentTitle)
            cboReportTemplate.SelectedIndex = 0
        Else
            Dim i As Integer
            Dim DefaultIndex As Integer = -1
            Dim LanguageCode As String
            If CurrentMode = ProspectTenancyMode.Proposal Then
                LanguageCode = MyPropspect.MyLanguage.LanguageCode
            Else
                LanguageCode = theSystem.GetLanguageByID(MyTenancyAgreement.LanguageCode).LanguageCode
            End If
            For Each MyDoc As DocTemplate In MyReportTemplates
                cboReportTemplate.Items.Add(MyDoc.DocumentTitle)
                ' If several templates match the language, the last one wins. If none match,
                ' nothing is preselected.
                If MyDoc.LanguageCode = LanguageCode Then
                    DefaultIndex = i
                End If
                i += 1
            Next
            If DefaultIndex > -1 Then
                cboReportTemplate.SelectedIndex = DefaultIndex
            End If
        End If
    End Sub
    Private Function GetDocParams() As ArrayList
        Dim TotalParams As New ArrayList
        ' Requires a selected template. Only parameters whose database field name matches the
        ' proposal-number field, ignoring case, are filled with the proposal number; other
        ' parameters are left out.
        For i As Integer = 0 To SelectedReportTemplate.DocParamInfoCount - 1
            Dim thisParam As DocParamInfo = SelectedReportTemplate.GetDocParamInfo(i)
            If thisParam.DBFieldName.ToUpper = DBFieldNameTenancyProposalNo.ToUpper Then
                Dim dgParam As New DocGenWebReference.DGParameter
                dgParam.Param = thisParam.ParamName
                dgParam.ParamValue = MyProposedTenancy.TenancyProposalNo
                TotalParams.Add(dgParam)
            End If
        Next
        Return TotalParams
    End Function
    Private Sub RequestDocument()
        Dim tmpParams As ArrayList
        tmpParams = GetDocParams()
        ' The list is copied into a typed array for the request call. An empty list gives a
        ' zero-length array, since an upper bound of -1 declares no elements.
        Dim TotalParams(tmpParams.Count - 1) As DocGenWebReference.DGParameter
        Dim i As Integer
        For i = 0 To tmpParams.Count - 1
            TotalParams(i) = tmpParams(i)
        Next
        Dim RequestID As Integer
        ' A PDF is requested. On failure the error is logged, the user is warned, and the method
        ' returns without offering the listener form.
        Try
            RequestID = DocGenSystem.RequestReport(CurrentUser.Username, SelectedReportTemplate.DocumentTitle, SelectedReportTemplate.DocumentID, DateAndTime.Now, TotalParams, DocGenExtensionType.PDF)
        Catch ex As Exception
            LogErr(ex.ToString)
            OTIISMessageBox.Show("Error occured while requesting the tenancy agreement report." & ControlChars.CrLf & "Please report to the problem to your local IT support team", "Error - saving tenancy agreement", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try

        If OTIISMessageBox.Show("Do you wish to open the form to view your request of tenancy agreement proposal?", "Open Tenancy Agreement", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Dim listenerFrm As New frmDocGenListener
            listenerFrm.MdiParent = Me.MdiParent
            listenerFrm.ShowRequests()
        End If
    End Sub
#End Region
#End Region

    Private Sub btnReview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReview.Click
        ' Shows a read-only preview of the current tenancy and disposes the form once it closes.
        Dim Frm As New frmPreviewProposedTenancy
        Frm.ShowPreview(MyProposedTenancy)
        Frm.Dispose()
    End Sub
End Class
