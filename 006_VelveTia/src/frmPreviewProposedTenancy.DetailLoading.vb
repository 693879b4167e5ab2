' Fills a tenancy preview dialog from the shared MyTenancyAgreement and CurrentSite objects, and
' closes it with an OK or Cancel result. Each Load routine reads one area of the agreement (site
' and tenant bank details, head office contact, up to two commercial references, initial invoice
' lines and totals, included furniture, suites and term) and writes it straight into labels or
' grids. Money values are passed through CurrentSite.FormatDecimalValue and then formatted with
' "N" in the site country's culture. FormatDataGrid applies the site culture to the column styles
' of the three grids. MyTenancyAgreement must already be assigned before any Load routine runs,
' since each one dereferences it directly.
Imports OTIISSystemLib
Imports OTIISSystemLib.Mail
Partial Public Class frmPreviewProposedTenancy
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Alternate-language bank, branch and account names are used only when the selected language
    ''' is not English and equals the site country's language; every other case shows the English
    ''' names. Account number, swift code, branch number and BSBNumber are the same values in all
    ''' three branches.
    ''' </summary>
    Private Sub LoadBankDetails()

        Dim oTenancy As ProposedTenancy = MyTenancyAgreement

        If SelecedLanguage = OTIISLanguage.English Then
            Me.lblTELTELINAccountName.Text = CurrentSite.AccountName
            Me.lblTELTELINAccountNo.Text = CurrentSite.AccountNo
            Me.lblTELTELINBankName.Text = CurrentSite.BankName
            Me.lblTELTELINBranchName.Text = CurrentSite.BranchName
            Me.lblTELTELINSwift.Text = CurrentSite.SwiftCode
            Me.lblSRVBSB.Text = CurrentSite.BranchNumber
            Me.lblSRVIBAN.Text = CurrentSite.BSBNumber
        Else
            If CurrentSite.Country.Language = SelecedLanguage Then
                Me.lblTELTELINAccountName.Text = CurrentSite.AltAccountName
                Me.lblTELTELINAccountNo.Text = CurrentSite.AccountNo
                Me.lblTELTELINBankName.Text = CurrentSite.AltBankName
                Me.lblTELTELINBranchName.Text = CurrentSite.AltBranchName
                Me.lblTELTELINSwift.Text = CurrentSite.SwiftCode
                Me.lblSRVBSB.Text = CurrentSite.BranchNumber
                Me.lblSRVIBAN.Text = CurrentSite.BSBNumber
            Else
                Me.lblTELTELINAccountName.Text = CurrentSite.AccountName
                Me.lblTELTELINAccountNo.Text = CurrentSite.AccountNo
                Me.lblTELTELINBankName.Text = CurrentSite.BankName
                Me.lblTELTELINBranchName.Text = CurrentSite.BranchName
                Me.lblTELTELINSwift.Text = CurrentSite.SwiftCode
                Me.lblSRVBSB.Text = CurrentSite.BranchNumber
                Me.lblSRVIBAN.Text = CurrentSite.BSBNumber
            End If

        End If

        ' The tenant's own bank details come from the agreement and do not depend on the selected
        ' language.
        Me.lblBankName.Text = oTenancy.BankName
        Me.lblBSB.Text = oTenancy.BranchNo
        Me.lblAccountName.Text = oTenancy.AccountName
        Me.lblAccountNo.Text = oTenancy.AccountNo
        Me.lblSwift.Text = oTenancy.SwiftCode
        Me.lblIBAN.Text = oTenancy.IBAN


        oTenancy = Nothing
    End Sub
    ''' <summary>
    ''' Copies the head office contact fields as they are, so HeadOffice must already be populated
    ''' on the agreement.
    ''' </summary>
    Private Sub LoadHOAddress()

        Dim oHO As ProposedTenancyHeadOffice
        oHO = MyTenancyAgreement.HeadOffice
        Me.lblHOAddressLine1.Text = oHO.AddressLine1
        Me.lblHOAddressLine2.Text = oHO.AddressLine2
        Me.lblHOAddressLine3.Text = oHO.AddressLine3
        Me.lblHOPostCode.Text = oHO.PostCode
        Me.lblHOEmail.Text = oHO.Email
        Me.lblHOPhoneNo.Text = oHO.PhoneNo
        Me.lblHOContactName.Text = oHO.ContactName
        oHO = Nothing

    End Sub
    ''' <summary>
    ''' Labels are blanked first so that a missing reference leaves its row empty instead of showing
    ''' earlier text.
    ''' </summary>
    Private Sub LoadCommercialReferences()

        Me.lblCrCompanyName1.Text = String.Empty
        Me.lblCrContactName1.Text = String.Empty
        Me.lblCrContactNumber1.Text = String.Empty
        Me.lblCrContactName2.Text = String.Empty
        Me.lblCrCompanyName2.Text = String.Empty
        Me.lblCrContactNumber2.Text = String.Empty

        Dim oTenancy As ProposedTenancy
        Dim oRef As ProposedTenancyCommericalReference
        oTenancy = MyTenancyAgreement

        ' Each slot is filled only when the count reaches it; with a count of 1, only reference 1
        ' is shown and row 2 stays blank.
        If oTenancy.CommercialReferenceCount >= 2 Then
            oRef = oTenancy.GetCommericalReference(2)
            Me.lblCrContactName2.Text = oRef.ContactName
            Me.lblCrCompanyName2.Text = oRef.CompanyName
            Me.lblCrContactNumber2.Text = oRef.ContactNumber
        End If

        If oTenancy.CommercialReferenceCount >= 1 Then
            oRef = oTenancy.GetCommericalReference(1)
            Me.lblCrCompanyName1.Text = oRef.CompanyName
            Me.lblCrContactName1.Text = oRef.ContactName
            Me.lblCrContactNumber1.Text = oRef.ContactNumber
        End If
        oTenancy = Nothing
    End Sub
    ''' <summary>
    ''' List 2 is bound as recurring items and list 1 as consumables, and each subtotal is the sum
    ''' of its items' Price values.
    ''' </summary>
    Private Sub LoadInvoiceItems()

        Dim oInvoice As ProposedTenancyInovice
        Dim alRecurring As ArrayList
        Dim alConsumable As ArrayList
        Dim dTotal As Double
        Dim oItem As ProposedTenancyInvoiceItem

        oInvoice = MyTenancyAgreement.InitialInvoice
        alRecurring = oInvoice.GetInvoiceItems(2)
        alConsumable = oInvoice.GetInvoiceItems(1)

        Me.dgInoviceRecurringItems.DataSource = alRecurring

        For Each oItem In alRecurring
            dTotal += Convert.ToDouble(oItem.Price)
        Next
        ' The total is turned into a string with CStr and passed to FormatDecimalValue, and the
        ' result is formatted with "N" in the country culture.
        Me.lblRecurringSubTotal.Text = CurrentSite.FormatDecimalValue(CStr(dTotal)).ToString("N", Globals.CurrentSite.Country.CultureInfo)
        Me.dgInoviceConsumableItems.DataSource = alConsumable

        ' The total is reset here so the consumable subtotal does not carry the recurring sum; for
        ' example, recurring prices 100 and 50 give 150, and a single consumable at 20 then gives
        ' 20 rather than 170.
        dTotal = 0

        For Each oItem In alConsumable
            dTotal += Convert.ToDouble(oItem.Price)
        Next
        Me.lblConsumableSubTotal.Text = CurrentSite.FormatDecimalValue(CStr(dTotal)).ToString("N", Globals.CurrentSite.Country.CultureInfo)


        ' The overall subtotal, tax, deposit and grand total are read from the invoice, not
        ' derived from the two sums above.
        Me.lblSubTotal.Text = CurrentSite.FormatDecimalValue(CStr(oInvoice.SubTotal)).ToString("N", Globals.CurrentSite.Country.CultureInfo)
        Me.lblTax.Text = CurrentSite.FormatDecimalValue(CStr(oInvoice.Tax)).ToString("N", Globals.CurrentSite.Country.CultureInfo)
        Me.lblDeposit.Text = CurrentSite.FormatDecimalValue(CStr(oInvoice.SecurityDeposit)).ToString("N", Globals.CurrentSite.Country.CultureInfo)
        Me.lblTotal.Text = CurrentSite.FormatDecimalValue(CStr(oInvoice.GrandTotal)).ToString("N", Globals.CurrentSite.Country.CultureInfo)

        oInvoice = Nothing

    End Sub
    ''' <summary>
    ''' Copies the included furniture values from the agreement as label text.
    ''' </summary>
    Private Sub LoadIncludeItems()

        Dim oTenancy As ProposedTenancy
        oTenancy = MyTenancyAgreement

        Me.lblExecutiveChair.Text = oTenancy.ExecutiveChair
        Me.lblVisitorChair.Text = oTenancy.VisitorsChar
        Me.lblExecutivedesk.Text = oTenancy.ExecutiveDesk
        Me.lblCabinet.Text = oTenancy.Cabinet

        oTenancy = Nothing

    End Sub
    Private Sub LoadObretroUse()

        Dim oTenancySuite As ProposedTenancySuite
        Dim sSiteName As String
        Dim sSuiteList As String

        sSiteName = String.Empty
        sSuiteList = String.Empty

        If SelecedLanguage = OTIISSystemLib.OTIISLanguage.English Then
            sSiteName = CurrentSite.SiteName & " "
        Else
            If CurrentSite.Company.DefaultLanguage.LanguageID = SelecedLanguage Then
                sSiteName = CurrentSite.AltSiteName & " "
            Else
                sSiteName = CurrentSite.SiteName & " "
            End If
        End If

        ' A single suite is shown as its number alone. Otherwise each number is prefixed with ", "
        ' and the first two characters are then cut; suites 101 and 102 build ", 101, 102" and
        ' display "101, 102", and no suites leaves the label empty.
        If MyTenancyAgreement.GetAllSelectedSuites().Count = 1 Then
            Me.lblSuiteList.Text = CType(MyTenancyAgreement.GetAllSelectedSuites()(0), ProposedTenancySuite).SuiteNo
        Else

            For Each oTenancySuite In MyTenancyAgreement.GetAllSelectedSuites()
                sSuiteList = sSuiteList & ", " & oTenancySuite.SuiteNo
            Next

            If sSuiteList.Length >= 2 Then
                sSuiteList = Strings.Right(sSuiteList, sSuiteList.Length - 2)
            End If

            Me.lblSuiteList.Text = sSuiteList
        End If


        Me.lblTotalListPrice.Text = MyTenancyAgreement.TotalListPrice.ToString("N", Globals.CurrentSite.Country.CultureInfo)
        Me.lblOutgoing.Text = MyTenancyAgreement.TotalOutgoing.ToString("N", Globals.CurrentSite.Country.CultureInfo)
        Me.lblNoticePeriod.Text = MyTenancyAgreement.NoticePeriod.ToString
        Me.lblStartDate.Text = MyTenancyAgreement.StartDate.ToShortDateString
        ' The end date is the start date plus InitialTerm months, minus one day, so a 12-month
        ' term that starts on the first of a month ends on the last day of the previous month a
        ' year later.
        Me.lblEndDate.Text = MyTenancyAgreement.StartDate.AddMonths(MyTenancyAgreement.InitialTerm).AddDays(-1).ToShortDateString
        Me.lblInitialTerm.Text = MyTenancyAgreement.InitialTerm.ToString
        Me.lblNoOfPeople.Text = MyTenancyAgreement.NoOfPeople
        ' Deal.ShowRenewPlan is passed through to decide what the allocation summary contains.
        Me.dgSuiteAllocation.DataSource = MyTenancyAgreement.GetSuiteAllocationsSummary(MyTenancyAgreement.Deal.ShowRenewPlan)

    End Sub


#Region "Code to format Foreign Currency"
    ''' <summary>
    ''' DialogResult is set before Close so that the code that showed this dialog receives OK.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' AutoScrollPosition returns negative offsets but is set with positive ones, so the Y value is
    ''' negated. With Y = -120 and Delta = 120 (wheel up), the new position is -(-120 + 10) = 110,
    ''' which scrolls up by 10 pixels.
    ''' </summary>
    Private Sub Form1_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Panel11.AutoScrollPosition = New System.Drawing.Point(0, CInt(-(Me.Panel11.AutoScrollPosition.Y + e.Delta / 12)))
    End Sub

    ''' <summary>
    ''' Each grid's table styles have their column FormatInfo set to
    ''' Globals.CurrentSite.CultureInfo, which is the site culture rather than the country culture
    ''' used for the labels. The For Each loops cast every column style to DataGridTextBoxColumn, so
    ''' all the column styles must be of that type.
    ''' </summary>
    Private Sub FormatDataGrid()
        Dim ts As DataGridTableStyle
        For Each ts In Me.dgSuiteAllocation.TableStyles
            Dim col As DataGridTextBoxColumn
            For Each col In ts.GridColumnStyles
                col.FormatInfo = Globals.CurrentSite.CultureInfo
            Next
        Next

        For Each ts In Me.dgInoviceRecurringItems.TableStyles
            Dim col As DataGridTextBoxColumn
            For Each col In ts.GridColumnStyles
                col.FormatInfo = Globals.CurrentSite.CultureInfo
            Next
        Next

        For Each ts In Me.dgInoviceConsumableItems.TableStyles
            Dim col As DataGridTextBoxColumn
            For Each col In ts.GridColumnStyles
                col.FormatInfo = Globals.CurrentSite.CultureInfo
            Next
        Next
    End Sub

#End Region


End Class
