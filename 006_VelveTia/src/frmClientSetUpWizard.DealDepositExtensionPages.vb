' Drives the deal, security deposit, extension and logo steps of the client set-up wizard form.
' The deal step splits a duration in months into up to three periods, each billed at a percentage
' of the monthly price. Most deal controls feed into CalculateTotalCharge, which sums the periods
' and also refreshes the deposit figure. Monthly and daily prices come from the rent box for floor
' clients or the virtual price box for virtual clients, converted by the charge unit of the chosen
' suite or virtual item. Typed extension numbers are checked against the current site's location,
' and a logo image of at most 100KB can be loaded into the picture box.
#Region " Imports "
Imports System.IO
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports MindFusion.Scheduling
Imports Xceed.Grid
Imports Xceed.Editors
Imports Xceed.Validation
Imports OTIISSystemLib
Imports ValbeRel
Imports OTIISDBLib
Imports SASPExceptionLib
#End Region

Partial Public Class frmClientSetUpWizard
    Inherits System.Windows.Forms.Form


#Region " Get Default Virtual Item"
    ''' <summary>
    ''' Picks the virtual item at the same position as the combo entry, so the combo must be filled
    ''' in the same order as _VirtualItems.
    ''' </summary>
    Private Sub cboVirtualItem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboVirtualItem.SelectedIndexChanged

        If Me.cboVirtualItem.SelectedIndex > -1 Then
            Me._VirtualItem = CType(Me._VirtualItems.Item(Me.cboVirtualItem.SelectedIndex), AvailableItem)
            If Not Me._VirtualItem Is Nothing Then
                ' Both the list price and the editable price start at the item's current price;
                ' selecting and focusing the price box lets the user overwrite the offer straight
                ' away.
                Me.txtVirtualListPrice.Text = Me._VirtualItem.CurrentPrice()
                Me.txtVirtualPrice.Text = Me._VirtualItem.CurrentPrice()
                Me.lblVirtualChargeUnit.Text = Me._VirtualItem.ChargeUnit.Description()
                Me.lblVirtualDescription.Text = Me._VirtualItem.ItemName
                Me.txtVirtualPrice.SelectAll()
                Me.txtVirtualPrice.Focus()
            End If
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Resets the deal step to a single period at 100% covering the whole chosen month count, then
    ''' lets the unit and breakdown loaders fire their change handlers before the total is
    ''' recalculated once more.
    ''' </summary>
    Private Sub LoadDealPage()
        Me.txtDeal1.Text = 100
        Me.txtDeal2.Text = 100
        Me.txtDeal3.Text = 100
        Me.txtFirst.Text = CInt(Me.cboMonth.SelectedItem)
        Me.txtSecond.Text = 0
        Me.txtThird.Text = 0
        ' Clearing the unit combo drops its selection to -1, so selecting index 0 in LoadUnit
        ' raises cboUnitOfLength_SelectedIndexChanged, which copies the month count into
        ' txtDuration.
        Me.LoadUnit()
        Me.LoadBreadDown()
        Me.CalculateTotalCharge()
    End Sub

    ''' <summary>
    ''' Offers one, two or three deal periods; selecting index 0 runs the breakdown handler for the
    ''' single-period layout.
    ''' </summary>
    Private Sub LoadBreadDown()

        Me.cboBreakDown.Items.Clear()
        For n As Integer = 1 To 3
            Me.cboBreakDown.Items.Add(n)
        Next

        If Me.cboBreakDown.Items.Count > 0 Then
            Me.cboBreakDown.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Offers only the month unit, so GetDealAmount and CalculateDeposit always find the month case
    ''' when a unit is selected.
    ''' </summary>
    Private Sub LoadUnit()
        Me.cboUnitOfLength.Items.Clear()

        Me.cboUnitOfLength.Items.Add(UNITDESCMONTH)
        Me.cboUnitOfLength.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' A new duration always goes back into the first period in full and zeroes the other two; this
    ''' runs alongside txtFirst_TextChanged, which also handles txtDuration.TextChanged.
    ''' </summary>
    Private Sub txtDuration_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDuration.TextChanged
        Me.txtFirst.Text = Me.txtDuration.Text
        Me.txtSecond.Text = 0
        Me.txtThird.Text = 0
        Me.CalculateTotalCharge()
    End Sub

    ''' <summary>
    ''' Splits the duration across the enabled periods and applies the discount ladder for that
    ''' breakdown. Each text assignment raises txtFirst_TextChanged, so the total is recalculated
    ''' several times and the last assignment decides the result.
    ''' </summary>
    Private Sub cboBreakDown_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboBreakDown.SelectedIndexChanged
        Select Case Me.cboBreakDown.SelectedIndex
            Case 0
                Me.txtFirst.Text = Me.txtDuration.Text
                Me.txtSecond.Text = 0
                Me.txtThird.Text = 0
                Me.txtSecond.Enabled = False
                Me.txtThird.Enabled = False
                Me.txtDeal1.Text = 100
                Me.txtDeal2.Text = 100
                Me.txtDeal3.Text = 100

            Case 1
                Me.txtSecond.Enabled = True
                Me.txtThird.Enabled = False
                Me.txtThird.Text = 0
                ' Two periods: the second gets the larger half, the first gets the rest, e.g. 7
                ' months gives second = Ceiling(7 - 3.5) = 4 and first = 7 - 4 = 3, billed at 80%
                ' and 100%.
                Me.txtSecond.Text = Math.Ceiling(Val(Me.txtDuration.Text) - Val(Me.txtDuration.Text) / 2)
                Me.txtFirst.Text = CInt(Val(Me.txtDuration.Text) - Val(Me.txtSecond.Text))
                Me.txtDeal1.Text = 80
                Me.txtDeal2.Text = 100
                Me.txtDeal3.Text = 100
            Case 2
                Me.txtSecond.Enabled = True
                Me.txtThird.Enabled = True
                ' Three periods: the third gets the larger half, the second the larger half of
                ' what remains, the first the rest, e.g. 12 months gives 6, 3 and 3, billed at
                ' 50%, 80% and 100%; 7 months gives third 4, second Ceiling(1.5) = 2, first 1.
                Me.txtThird.Text = Math.Ceiling(Val(Me.txtDuration.Text) - Val(Me.txtDuration.Text) / 2)
                Me.txtSecond.Text = Math.Ceiling((Val(Me.txtDuration.Text) - Val(Me.txtThird.Text)) / 2)
                Me.txtFirst.Text = CInt(Val(Me.txtDuration.Text) - Val(Me.txtSecond.Text) - Val(Me.txtThird.Text))
                Me.txtDeal1.Text = 50
                Me.txtDeal2.Text = 80
                Me.txtDeal3.Text = 100
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Only a selected item whose text upper-cases to MONTH relabels the period boxes and reloads
    ''' the duration from cboMonth; any other text leaves the labels and duration as they are.
    ''' </summary>
    Private Sub cboUnitOfLength_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUnitOfLength.SelectedIndexChanged
        Dim strUnit As String = CStr(Me.cboUnitOfLength.SelectedItem)
        Select Case strUnit.ToUpper
            Case "MONTH"
                Me.lblFirst.Text = UNITDESCMONTH
                Me.lblSecond.Text = UNITDESCMONTH
                Me.lblThird.Text = UNITDESCMONTH
                Me.lblDuration.Text = UNITDESCMONTH
                Me.txtDuration.Text = CInt(Me.cboMonth.SelectedItem)
        End Select
    End Sub

    ''' <summary>
    ''' Keeps the label and deal box of the second period in step with its length box. On disable it
    ''' forces 0 length at 100%, so the period adds nothing to the total.
    ''' </summary>
    Private Sub txtSecond_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecond.EnabledChanged
        Me.lblSecond.Enabled = Me.txtSecond.Enabled
        Me.lblDeal2.Enabled = Me.txtSecond.Enabled
        Me.txtDeal2.Enabled = Me.txtSecond.Enabled
        If Me.txtSecond.Enabled = False Then
            Me.txtSecond.Text = 0
            Me.txtDeal2.Text = 100
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the second period: a disabled third period is reset to 0 length at 100% and
    ''' contributes nothing.
    ''' </summary>
    Private Sub txtThird_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtThird.EnabledChanged
        Me.lblThird.Enabled = Me.txtThird.Enabled
        Me.lblDeal3.Enabled = Me.txtThird.Enabled
        Me.txtDeal3.Enabled = Me.txtThird.Enabled
        If Me.txtThird.Enabled = False Then
            Me.txtThird.Text = 0
            Me.txtDeal3.Text = 100
        End If
    End Sub

    ''' <summary>
    ''' Shared by every period, percentage and duration box, so any edit recalculates the total. For
    ''' a TwoPeriod deal whose FIRST plus SECOND differ from MyDurationMonth, the box not being
    ''' edited is recomputed, e.g. MyDurationMonth 12 with FIRST edited to 5 sets SECOND to 7.
    ''' </summary>
    Private Sub txtFirst_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFirst.TextChanged, txtSecond.TextChanged, txtThird.TextChanged, txtDeal1.TextChanged, txtDeal2.TextChanged, txtDeal3.TextChanged, txtDuration.TextChanged
        Me.CalculateTotalCharge()
        If MyDealType = frmClientSetUpWizard.DealType.TwoPeriod Then
            If FIRST + SECOND <> MyDurationMonth Then
                If sender Is Me.txtFirst Then
                    SECOND = MyDurationMonth - FIRST
                ElseIf sender Is Me.txtSecond Then
                    FIRST = MyDurationMonth - SECOND
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The total is written as 0 first so it reads 0 while no unit is selected. Otherwise each
    ''' period adds length × monthly price × percent / 100, e.g. a monthly price of 1000 with
    ''' periods 3 at 50%, 3 at 80% and 6 at 100% gives 1500 + 2400 + 6000 = 9900.
    ''' </summary>
    Private Sub CalculateTotalCharge()
        Dim totalAmount As Decimal = 0
        Me.txtTotal.Text = totalAmount
        If Me.cboUnitOfLength.SelectedIndex > -1 Then
            ' Val returns a Double, so lengths and percentages are rounded to whole numbers when
            ' passed to the Integer parameters of GetDealAmount.
            totalAmount += Me.GetDealAmount(Val(Me.txtFirst.Text), Val(Me.txtDeal1.Text))
            totalAmount += Me.GetDealAmount(Val(Me.txtSecond.Text), Val(Me.txtDeal2.Text))
            totalAmount += Me.GetDealAmount(Val(Me.txtThird.Text), Val(Me.txtDeal3.Text))

            ' Currencies with decimals keep two places; others are converted with Convert.ToInt32,
            ' which rounds halves to the even number (2.5 becomes 2).
            If Globals.CurrentSite.Country.Currency.UseDecimal Then
                Me.txtTotal.Text = Val(Decimal.Round(totalAmount, 2))
            Else
                Me.txtTotal.Text = Convert.ToInt32(totalAmount)
            End If
            ' The deposit depends on the same monthly price, so it is refreshed whenever the total
            ' is.
            Me.txtTotalDeposit.Text = Me.CalculateDeposit
        End If
    End Sub

    ''' <summary>
    ''' Returns the charge for one period: monthly price × length × percent / 100, e.g. 1000 × 3 ×
    ''' 80 / 100 = 2400. A period of length 0 yields 0, and units other than month yield 0.
    ''' </summary>
    Private Function GetDealAmount(ByVal Rength As Integer, ByVal DealPercent As Integer) As Decimal
        Dim amount As Decimal = 0
        If DealPercent > 0 Then
            Select Case CStr(Me.cboUnitOfLength.SelectedItem).ToUpper
                Case UNITDESCMONTH.ToUpper
                    amount = (Me.GetMonthlyPrice() * Rength * DealPercent) / 100
                Case Else
            End Select
        Else
            If DealPercent = 100 Then
                Select Case CStr(Me.cboUnitOfLength.SelectedItem).ToUpper
                    Case UNITDESCMONTH.ToUpper
                        amount = Me.GetMonthlyPrice() * Rength
                    Case Else
                End Select
            End If
        End If
        Return amount
    End Function

    '' Daily price per Single; If the charge unit is month, daily price = (monthlyPrice * 12) / 365
    Private Function GetDailyPrice() As Decimal
        ' Returns 0 when no client type is chosen or when the suite or virtual item for that type
        ' is missing, so UnitChargeOnCurrentItem is only reached once that object exists.
        If Me.SelectedClientType Is Nothing Then
            Return 0
        Else
            Dim price As Decimal
            If Me.SelectedClientType.ID = OTIISClientType.Floor Then
                If Me._Suite Is Nothing Then
                    Return 0
                Else
                    price = Val(Me.txtRent.Text.Trim)
                End If
            ElseIf Me.SelectedClientType.ID = OTIISClientType.Virtual Then
                If Me._VirtualItem Is Nothing Then

                    Return 0
                Else
                    price = Val(Me.txtVirtualPrice.Text.Trim)
                End If
            End If

            ' Monthly prices are spread over 365 days via a year of twelve months, e.g. 365 a
            ' month gives 365 × 12 / 365 = 12 a day; weekly prices divide by 7, e.g. 70 gives 10.
            If Me.UnitChargeOnCurrentItem = OTIISChargeUnit.Monthly Then
                Return price * 12 / 365
            ElseIf Me.UnitChargeOnCurrentItem = OTIISChargeUnit.Weekly Then
                Return price / 7
            Else
                Return 0
            End If
        End If
    End Function

    '' Monthly price per Single; If the charge unit is Week, monthly price = (weeklyPrice / 7 * 365) / 12
    Private Function GetMonthlyPrice() As Decimal
        Dim price As Decimal = 0
        ' Same guards as GetDailyPrice: no client type, or no suite or virtual item for it, gives
        ' 0. For other client types price stays 0, so the result is 0 whatever the unit.
        If Me.SelectedClientType Is Nothing Then
            Return 0
        Else
            If Me.SelectedClientType.ID = OTIISClientType.Floor Then
                If Me._Suite Is Nothing Then
                    Return 0
                Else
                    price = Val(Me.txtRent.Text.Trim)
                End If
            ElseIf Me.SelectedClientType.ID = OTIISClientType.Virtual Then
                If Me._VirtualItem Is Nothing Then
                    Return 0
                Else
                    price = Val(Me.txtVirtualPrice.Text.Trim)
                End If
            End If
            If Me.UnitChargeOnCurrentItem = OTIISChargeUnit.Monthly Then
                Return price
            ElseIf Me.UnitChargeOnCurrentItem = OTIISChargeUnit.Weekly Then
                ' Weekly prices become monthly through the daily rate and a 365-day year, e.g. 70
                ' a week gives 10 × 365 / 12 ≈ 304.17.
                Return (price / 7) * 365 / 12
            Else
                Return 0
            End If
        End If


    End Function

    ''' <summary>
    ''' Reads the unit from the suite for floor clients and from the virtual item's charge unit code
    ''' for virtual clients. Any other client type counts as monthly. It dereferences the suite or
    ''' item directly, so callers must have checked them first as the price functions do.
    ''' </summary>
    Private Function UnitChargeOnCurrentItem() As OTIISSystemLib.OTIISChargeUnit
        Select Case Me.SelectedClientType.ID
            Case OTIISClientType.Floor
                Return Me._Suite.ChargeUnit
            Case OTIISClientType.Virtual
                Return Me._VirtualItem.ChargeUnit.UnitCode
            Case Else
                Return OTIISChargeUnit.Monthly
        End Select
    End Function

    ''  For Security deposit
    Private Sub LoadSecurityDepositPage()
        ' Clears the card details and reloads every combo with its default selection. Setting
        ' chkBillDeposit to True raises its CheckedChanged handler only when it was unchecked.
        Me.txtTotalDeposit.Text = 0
        Me.LoadDepositAmt()
        Me.txtCardHolder.Text = String.Empty
        Me.txtCardNumber.Text = String.Empty
        Me.txtCardID.Text = String.Empty
        Me.LoadCreditCardType()
        Me.LoadExpiryMonth()
        Me.LoadExpiryYear()
        Me.LoadDebitDay()
        Me.chkBillDeposit.Checked = True

    End Sub

    Private Sub LoadCreditCardType()

        Me.cboCreditCardType.Items.Clear()
        Dim n As Integer
        ' Card types are listed by description in the same order as theSystem's credit card list,
        ' with the first one preselected.
        For n = 0 To Globals.theSystem.CreditCardTypeCount - 1
            Me.cboCreditCardType.Items.Add(Globals.theSystem.GetCreditCard(n).Description)
        Next
        If Me.cboCreditCardType.Items.Count > 0 Then
            Me.cboCreditCardType.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Lists months 01 to 12 and preselects the month of the server time; that month always falls
    ''' in 1 to 12, so one of the entries always matches.
    ''' </summary>
    Private Sub LoadExpiryMonth()
        Me.cboExpiryMonth.Items.Clear()
        Dim n As Integer = 0
        Dim selectIndex As Integer
        Do While n < 12
            cboExpiryMonth.Items.Add(Format(n + 1, "00"))
            If OTIISSystemLib.Globals.OTIISServerTime.Month = n + 1 Then
                selectIndex = n
            End If
            n += 1
        Loop
        If selectIndex > -1 Then
            Me.cboExpiryMonth.SelectedIndex = selectIndex
        Else
            Me.cboExpiryMonth.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Lists the current server year and the following ten years (eleven entries). The first entry,
    ''' the current year, is selected when the comparison finds no match.
    ''' </summary>
    Private Sub LoadExpiryYear()
        Dim n As Integer
        Dim selectIndex As Integer = -1
        Dim strCurrentYear As String = OTIISSystemLib.Globals.OTIISServerTime.Year - 2000

        Me.cboExpiryYear.Items.Clear()
        Dim CurrentYear As Integer = OTIISSystemLib.Globals.OTIISServerTime.Year()
        For n = 0 To 10
            cboExpiryYear.Items.Add(Format((CurrentYear + n), "00"))
            If Strings.Right(CStr(CurrentYear), 2) = (Format((CurrentYear + n), "00")) Then
                selectIndex = n
            End If
        Next

        If selectIndex > -1 Then
            Me.cboExpiryYear.SelectedIndex = selectIndex
        Else
            Me.cboExpiryYear.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Days 01 to 28 exist in every month, so any debit day chosen here can be honoured each month.
    ''' </summary>
    Private Sub LoadDebitDay()
        Me.cboDebitDay.Items.Clear()
        For n As Integer = 1 To 28
            Me.cboDebitDay.Items.Add(Format(n, "00"))
        Next

        Me.cboDebitDay.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The deposit is a multiple of one to six monthly prices, used as the multiplier by
    ''' CalculateDeposit.
    ''' </summary>
    Private Sub LoadDepositAmt()
        Me.cboDepositAmt.Items.Clear()
        For n As Integer = 1 To 6
            Me.cboDepositAmt.Items.Add(n)
        Next

        Me.cboDepositAmt.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Deposit = monthly price × the chosen multiple, e.g. 1000 × 3 = 3000, rounded like the total:
    ''' two places for decimal currencies, Convert.ToInt32 otherwise. Virtual clients need a chosen
    ''' virtual item or get 0; other client types are priced only when the month unit is selected.
    ''' </summary>
    Private Function CalculateDeposit() As Decimal
        If Me.cboDepositAmt.SelectedIndex > -1 Then
            If Me.SelectedClientType.ID = OTIISSystemLib.OTIISClientType.Virtual Then
                If Not Me._VirtualItem Is Nothing Then
                    If Globals.CurrentSite.Country.Currency.UseDecimal Then
                        Return Decimal.Round((Me.GetMonthlyPrice() * CInt(Me.cboDepositAmt.SelectedItem)), 2)
                    Else
                        Return Convert.ToInt32((Me.GetMonthlyPrice() * CInt(Me.cboDepositAmt.SelectedItem)))
                    End If
                Else
                    Return 0
                End If
            Else
                If CStr(Me.cboUnitOfLength.SelectedItem).ToUpper = UNITDESCMONTH.ToUpper Then
                    If Globals.CurrentSite.Country.Currency.UseDecimal Then
                        Return Decimal.Round(Me.GetMonthlyPrice() * CInt(Me.cboDepositAmt.SelectedItem), 2)
                    Else
                        Return Convert.ToInt32(Me.GetMonthlyPrice() * CInt(Me.cboDepositAmt.SelectedItem))
                    End If
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Recalculates the deposit whenever the number of months changes; the second assignment always
    ''' runs and overwrites the 0.
    ''' </summary>
    Private Sub cboDepositAmt_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDepositAmt.SelectedIndexChanged
        If Me.cboDepositAmt.SelectedIndex <= -1 Then
            Me.txtTotalDeposit.Text = 0
        End If
        Me.txtTotalDeposit.Text = Me.CalculateDeposit
    End Sub


    ''' <summary>
    ''' For virtual clients the box switches between billing the deposit and taking card details:
    ''' checked shows the deposit group and hides the card group, unchecked does the reverse. Floor
    ''' clients only enable or disable the deposit group. Regional office clients only get the
    ''' caption. Other types change nothing.
    ''' </summary>
    Private Sub chkBillDeposit_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBillDeposit.CheckedChanged
        Select Case Me.SelectedClientType.ID
            Case OTIISClientType.Virtual
                Me.chkBillDeposit.Text = "Bill Security Deposit (Tick this box if the client do not pay by credit card)"
                Me.gbSecurityDeposit.Visible = Me.chkBillDeposit.Checked
                Me.gbSecurityDeposit.Enabled = Me.chkBillDeposit.Checked
                Me.gbCreditCard.Visible = Not Me.chkBillDeposit.Checked
                Me.gbCreditCard.Enabled = Not Me.chkBillDeposit.Checked

                Me.txtTotalDeposit.Text = Me.CalculateDeposit()
            Case OTIISClientType.Floor
                Me.chkBillDeposit.Text = "Bill Security Deposit "
                Me.gbSecurityDeposit.Enabled = Me.chkBillDeposit.Checked
                Me.txtTotalDeposit.Text = Me.CalculateDeposit()
            Case OTIISClientType.RegionalOffice
                Me.chkBillDeposit.Text = "Bill Security Deposit "
        End Select
    End Sub

#Region " Extension "
    ''' <summary>
    ''' Resets the extension step. In free trial mode the prospect's extension is fixed and
    ''' read-only and the picker button is disabled. The allocation list is replaced with a new
    ''' empty one each time the page loads.
    ''' </summary>
    Private Sub LoadExtensionPage()
        Me.txtExtension.Text = String.Empty
        Me.pExtension.Visible = False

        If Me.CurrentMode = Mode.FreeTrial Then

            Me.txtExtension.Text = Me.SelectedProspect.ExtensionNo
            Me.txtExtension.ReadOnly = True
            Me.txtExtension.BorderStyle = BorderStyle.FixedSingle

            Me.btnExtension.Enabled = False
            Me.txtExtension.BackColor = Color.White
        End If
        Me.dtpExtensionStart.Value = Me.dtpStart.Value
        Me.dtpExtensionEnd.Value = Me.dtpEnd.Value
        ' The check box is set to False here and to True further down, so its CheckedChanged
        ' handler runs with Checked true and the end date picker ends up disabled whatever its
        ' earlier state.
        Me.chkExtensionCurrent.Checked = False
        Me.txtExtItem.Text = String.Empty
        Me._ExtensionAllocList = New ArrayList
        Me.chkExtensionCurrent.Enabled = True
        Me.chkExtensionCurrent.Visible = True

        Me.txtExtPrice.Text = 0
        Me.txtExtListPrice.Text = 0
        Me.lblExtension1.Text = "* Floor Client (client who take a suite) should have at least one extension allocated. "
        Me.lblExtension2.Text = "If you are sure the client does not require extension allocation (Phone connection), click next"
        Me.lblExtension3.Text = "* Enter the start date and end date"
        Me.LoadDepartment()

        Me.chkExtensionCurrent.Checked = True

        ' When the site has no extensions, every extension input is disabled and hidden, and only
        ' the message telling the user to click next remains.
        If Globals.CurrentSite.Location.ExtensionCount = 0 Then
            Me.txtExtension.Text = String.Empty
            Me.txtExtension.Enabled = False
            Me.btnExtension.Enabled = False
            Me.txtExtPrice.Text = ""
            Me.txtExtListPrice.Text = ""
            Me.txtExtension.Enabled = False
            Me.txtExtPrice.Enabled = False
            Me.lblExtension1.Text = "* No extension is avaialbe in the current site, click next to continue."
            Me.lblExtension2.Text = ""
            Me.lblExtension3.Text = ""
            Me.dtpExtensionStart.Enabled = False
            Me.dtpExtensionEnd.Enabled = False
            Me.chkExtensionCurrent.Enabled = False
            Me.btnExtension.Enabled = False
            Me.pExtension.Visible = False
            Me.lblDepartment.Visible = False
            Me.cboDepartment.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Fills the department codes in theSystem's order and preselects the default department, or
    ''' the first one when none is marked default; SelectedDepartment relies on this order matching
    ''' GetDepartment indexes.
    ''' </summary>
    Private Sub LoadDepartment()
        Dim n As Integer
        Dim selectedIndex As Integer = -1
        Me.cboDepartment.Items.Clear()
        For n = 0 To Globals.theSystem.DepartmentCount - 1
            Me.cboDepartment.Items.Add(Globals.theSystem.GetDepartment(n).DepartmentCode)
            If Globals.theSystem.GetDepartment(n).IsDefault Then
                selectedIndex = n
            End If
        Next

        If selectedIndex > -1 Then
            Me.cboDepartment.SelectedIndex = selectedIndex
        Else
            If Me.cboDepartment.Items.Count > 0 Then
                Me.cboDepartment.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' With no combo selection it falls back to the default department, and if none is marked
    ''' default it returns whatever _Department last held. Otherwise it maps the combo index
    ''' straight to GetDepartment.
    ''' </summary>
    Private ReadOnly Property SelectedDepartment() As Department
        Get
            If Me.cboDepartment.SelectedIndex <= -1 Then
                Dim n As Integer
                For n = 0 To Globals.theSystem.DepartmentCount - 1
                    If Globals.theSystem.GetDepartment(n).IsDefault Then
                        Me._Department = Globals.theSystem.GetDepartment(n)
                        Exit For
                    End If
                Next
            Else
                Me._Department = Globals.theSystem.GetDepartment(Me.cboDepartment.SelectedIndex)
            End If
            Return Me._Department
        End Get
    End Property


    ''' <summary>
    ''' Only floor and regional office clients get the item's current price as the default; all
    ''' other types, or no item, leave 0.
    ''' </summary>
    Private Sub UpdateExtensionDefaultPrice()
        Me.txtExtPrice.Text = 0
        If Not Me.SelectedExtItem Is Nothing Then
            Select Case Me.SelectedClientType.ID
                Case OTIISClientType.Floor, OTIISClientType.RegionalOffice
                    Me.txtExtPrice.Text = Me.SelectedExtItem.CurrentPrice()
            End Select
        End If
    End Sub


    ''' <summary>
    ''' Ticking the current box means the extension has no fixed end, so the end date cannot be
    ''' edited.
    ''' </summary>
    Private Sub chkExtensionCurrent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkExtensionCurrent.CheckedChanged
        Me.dtpExtensionEnd.Enabled = Not Me.chkExtensionCurrent.Checked
    End Sub

    ''' <summary>
    ''' DialogResult is read after ShowExtensions returns; only OK copies the chosen extension
    ''' number, and the form is disposed either way.
    ''' </summary>
    Private Sub btnExtension_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExtension.Click
        Dim frm As New frmSelectAvailableExtension()
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowExtensions()
        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.txtExtension.Text = frm.Extension.ExtensionNo

        End If
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' An empty box skips validation, since a non-zero length counts as True. An unknown number
    ''' cancels the move so focus stays in the box. In normal mode an extension already in use is
    ''' rejected as well; other modes accept it.
    ''' </summary>
    Private Sub txtExtension_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtExtension.Validating
        If Me.txtExtension.Text.Trim.Length Then
            Dim ext As Extension = Globals.CurrentSite.Location.GetExtension(Me.txtExtension.Text.Trim)
            If ext Is Nothing Then
                OTIISMessageBox.Show("The extension number is not found", "Invalid Extension Number", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                Me.txtExtension.SelectAll()
                e.Cancel = True
            ElseIf Me.CurrentMode = Mode.Normal Then
                If ext.IsInUse Then
                    OTIISMessageBox.Show(ext.ExtensionNo & " is already allocated to the other client", "Allocated Extension Number", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                    Me.txtExtension.SelectAll()
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    Private Sub txtExtension_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtExtension.TextChanged
        ' The extension panel is shown only for exactly four characters that match an extension at
        ' the current site's location.
        If Me.txtExtension.Text.Trim.Length <> 4 Then
            Me.pExtension.Visible = False
        Else
            If Globals.CurrentSite.Location.GetExtension(Me.txtExtension.Text.Trim) Is Nothing Then
                Me.pExtension.Visible = False
            Else
                Me.pExtension.Visible = True
            End If
        End If
    End Sub

    Private Sub txtExtension_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtExtension.KeyDown
        ' Alt+Z and F5 both open the same extension picker as the button.
        If e.Alt And e.KeyCode = Keys.Z Then
            Me.btnExtension_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            Me.btnExtension_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Passes the wizard's allocation list to the list form; afterwards the count label is
    ''' refreshed from that list and the button is hidden once the list is empty.
    ''' </summary>
    Private Sub btnViewExtList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewExtList.Click
        Dim frm As New frmExtAllocationList()
        frm.ShowExtensionList(Me._ExtensionAllocList)
        frm.Dispose()
        Me.lblNoOfExt.Text = "No of Extension No: " & Me._ExtensionAllocList.Count
        Me.btnViewExtList.Visible = Me._ExtensionAllocList.Count > 0
    End Sub

    ''' <summary>
    ''' A picked phone item fills the code and sets both the list price and the editable price to
    ''' its current price; focus returns to the item box in every case.
    ''' </summary>
    Private Sub btnSearchExtItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchExtItem.Click
        Dim frm As New frmSearchItem()
        frm.ShowAllPhoneItems()
        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.txtExtItem.Text = frm.SelectedItem.ItemCode
            Me.txtExtListPrice.Text = frm.SelectedItem.CurrentPrice()
            Me.txtExtPrice.Text = frm.SelectedItem.CurrentPrice()
        End If
        frm.Dispose()
        Me.txtExtItem.Focus()
    End Sub

    ''' <summary>
    ''' A typed item code is checked through SelectedExtItem; when it resolves, both prices take the
    ''' item's current price, and an unknown code leaves the prices unchanged.
    ''' </summary>
    Private Sub txtExtItem_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtExtItem.Validating
        If Me.txtExtItem.Text.Trim.Length Then
            If Not Me.SelectedExtItem Is Nothing Then
                Me.txtExtPrice.Text = Me.SelectedExtItem.CurrentPrice()
                Me.txtExtListPrice.Text = Me.SelectedExtItem.CurrentPrice()
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Loads a JPG, GIF or BMP file of at most 100KB as the logo.
    ''' </summary>
    Private Sub btnUploadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUploadFile.Click
        Dim f As New OpenFileDialog()
        f.InitialDirectory = Application.StartupPath
        f.Filter = "jpg files (*.jpg)|*.jpg|gif files (*.gif)|*.gif|bmp files (*.bmp)|*.bmp"
        f.FilterIndex = 1
        f.RestoreDirectory = True
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            If f.CheckFileExists Then
                Dim fs As FileStream = Nothing
                Try
                    fs = New FileStream(f.FileName, FileMode.Open, FileAccess.Read)
                    ' 102400 bytes is 100 × 1024. The Return still runs the Finally block, so the
                    ' stream is closed on this path too.
                    If fs.Length > 102400 Then ' validate image's size must less than 100KB
                        OTIISMessageBox.Show("Maximum size of the image file is 100KB", "Exceed max size", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

                        Return
                    Else
                        ' The size-check stream is closed before Image.FromFile opens the same
                        ' file again.
                        If Not fs Is Nothing Then
                            fs.Close()
                            fs = Nothing
                        End If
                        ' The previous image is disposed only after the new one is assigned, so
                        ' the picture box never shows a disposed image.
                        Dim oldImage As Image = Me.picLogo.Image
                        Me.picLogo.Image = Image.FromFile(f.FileName, False)
                        If Not oldImage Is Nothing Then
                            oldImage.Dispose()
                        End If

                    End If

                Catch ex As Exception
                    ' Any failure while reading or decoding the file is shown in full and leaves
                    ' the current logo in place.
                    OTIISMessageBox.Show(ex.ToString, "Error in Opening File", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Finally
                    If Not fs Is Nothing Then
                        fs.Close()
                    End If
                End Try
            Else
                OTIISMessageBox.Show("File was not found", "File Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End If
    End Sub


End Class
