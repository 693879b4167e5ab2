' Runs a dialog that creates a lease for one client in steps: lease term, suite and rent, a split
' of the term into up to three discounted periods, and a security deposit. ShowWizard fills every
' page's controls, keeps the pages in _Arr and shows only the welcome page. Next validates the
' current page and adds the following page to the tab control; Back removes the current page
' again. Many change handlers feed each other: the month count sets the end date and duration, the
' duration resets the period split, and any period or percentage edit reruns CalculateTotalCharge,
' which also refreshes the deposit. Create Lease checks all pages again, then
' CreateAllSuiteAllocation posts one lease record per period through the client, plus a deposit
' bill.
Imports OTIISSystemLib.Globals
Imports OTIISSystemLib
Imports ValbeRel
Imports ElmeZo



Public Class frmLeaseSetUpWizard


#Region "Local Variables"
    ''' <summary>
    ''' Counts how many leading periods of the split have a positive month count; MyDealType derives
    ''' it and CreateAllSuiteAllocation chooses its branch from it.
    ''' </summary>
    Private Shadows Enum DealType
        NoPeriod = 0
        OnePeriod = 1
        TwoPeriod = 2
        ThreePeriod = 3
    End Enum
    ''' <summary>
    ''' Number of entries in cboBreakDown; it matches the three period fields and the three cases
    ''' handled in cboBreakDown_SelectedIndexChanged.
    ''' </summary>
    Private Const MAXBREAKDOWN As Integer = 3
    ''' <summary>
    ''' The only unit loaded into cboUnitOfLength; comparisons upper-case both sides, and the
    ''' pricing methods return 0 unless this unit is selected.
    ''' </summary>
    Private Const UNITDESCMONTH As String = "Month"
    ''' <summary>
    ''' The page the user is on; it is restored when the tab headers are clicked, validated by Next
    ''' and removed by Back.
    ''' </summary>
    Private _CurrentPage As System.Windows.Forms.TabPage
    ''' <summary>
    ''' All wizard pages in display order; Back indexes it with the current page's Tag minus one, so
    ''' each page's Tag must equal its position here.
    ''' </summary>
    Private _Arr As ArrayList
    ''' <summary>
    ''' Suite chosen for the lease; it is set when the combo changes and reloaded by suite number
    ''' during validation, and its ChargeUnit drives the rent conversions.
    ''' </summary>
    Private _Suite As Suite
    ''' <summary>
    ''' Client that receives the lease records, set by ShowWizard before the dialog opens.
    ''' </summary>
    Private _Client As Client

#End Region

#Region "Local Properties"
    ''' <summary>
    ''' Later periods count only if the earlier ones are positive: FIRST=6, SECOND=0, THIRD=6 gives
    ''' OnePeriod, and FIRST=0 gives NoPeriod, for which no lease record is created.
    ''' </summary>
    Private ReadOnly Property MyDealType() As DealType
        Get
            If Me.FIRST > 0 Then
                If Me.SECOND > 0 Then
                    If Me.THIRD > 0 Then
                        Return DealType.ThreePeriod
                    Else
                        Return DealType.TwoPeriod
                    End If
                Else
                    Return DealType.OnePeriod
                End If
            Else
                Return DealType.NoPeriod
            End If
        End Get

    End Property
    ''' <summary>
    ''' Date drops the time of day, so lease records and month arithmetic start at midnight.
    ''' </summary>
    Private ReadOnly Property StartDate() As Date
        Get
            Return Me.dtpStart.Value.Date
        End Get
    End Property

    Private ReadOnly Property EndDate() As Date
        Get
            Return Me.dtpEnd.Value.Date
        End Get
    End Property

    Private ReadOnly Property RenewDate() As Date
        Get
            Return Me.dtpRenew.Value.Date
        End Get
    End Property
    ''' <summary>
    ''' Val reads the leading numeric part of the text, so non-numeric text yields 0 percent.
    ''' </summary>
    Private ReadOnly Property Deal1() As Decimal
        Get
            Return Val(Me.txtDeal1.Text)
        End Get
    End Property
    Private ReadOnly Property Deal2() As Decimal
        Get
            Return Val(Me.txtDeal2.Text)
        End Get
    End Property

    Private ReadOnly Property Deal3() As Decimal
        Get
            Return Val(Me.txtDeal3.Text)
        End Get
    End Property

    ''' <summary>
    ''' Month count of the first period; the setter writes the text box, which fires
    ''' txtFirst_TextChanged and so reruns the totals.
    ''' </summary>
    Private Property FIRST() As Integer
        Get
            Return Val(Me.txtFirst.Text)
        End Get
        Set(ByVal Value As Integer)
            Me.txtFirst.Text = Value
        End Set
    End Property

    Private Property SECOND() As Integer
        Get
            Return Val(Me.txtSecond.Text)
        End Get
        Set(ByVal Value As Integer)
            Me.txtSecond.Text = Value
        End Set
    End Property

    Private Property THIRD() As Integer
        Get
            Return Val(Me.txtThird.Text)
        End Get
        Set(ByVal Value As Integer)
            Me.txtThird.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' With a decimal currency the rent is rounded to 2 places, otherwise Int truncates it:
    ''' "1234.567" gives 1234.57 or 1234.
    ''' </summary>
    Private ReadOnly Property Rent() As Decimal
        Get
            If CurrentSite.Country.Currency.UseDecimal() = True Then
                Rent = Decimal.Round(CDec(Val(Me.txtRent.Text.Trim)), 2)
            Else
                Rent = Int(Val(Me.txtRent.Text.Trim))
            End If
        End Get

    End Property

    Private ReadOnly Property SuitePrice() As Decimal
        Get
            If CurrentSite.Country.Currency.UseDecimal() = True Then
                SuitePrice = Decimal.Round(CDec(Val(Me.txtSuitePrice.Text.Trim)), 2)
            Else
                SuitePrice = Int(Val(Me.txtSuitePrice.Text.Trim))
            End If
        End Get
    End Property

    ''' <summary>
    ''' Same rounding rule as Rent; this is the amount billed as the deposit.
    ''' </summary>
    Private ReadOnly Property TotalDeposit() As Decimal
        Get
            If CurrentSite.Country.Currency.UseDecimal = True Then
                Return Decimal.Round(CDec(Val(Me.txtTotalDeposit.Text.Trim)), 2)
            Else
                Return Int(Val(Me.txtTotalDeposit.Text.Trim))
            End If
        End Get
    End Property

    ''' <summary>
    ''' SelectedIndex is 0 to 2 for one to three periods, so the result is 1 to 3, or 0 with nothing
    ''' selected.
    ''' </summary>
    Private ReadOnly Property MyDealBreakDown() As Integer
        Get
            Return Me.cboBreakDown.SelectedIndex + 1
        End Get
    End Property

    ''' <summary>
    ''' Total lease length in months; the two-period rebalancing keeps FIRST plus SECOND equal to
    ''' it.
    ''' </summary>
    Private ReadOnly Property MyDurationMonth() As Integer
        Get
            Return Val(Me.txtDuration.Text)
        End Get
    End Property
#End Region 'Local Properties

#Region "Page Load"

    ''' <summary>
    ''' Order matters: LoadMonth fills cboMonth before LoadDealPage reads its selection, and
    ''' LoadSuitePage selects a suite so _Suite is set before the first total is computed.
    ''' ShowDialog blocks until the wizard closes.
    ''' </summary>
    Friend Sub ShowWizard(ByVal Client As Client)
        Me._Client = Client
        Me.LoadLeaseTermPage()
        Me.LoadSuitePage()
        Me.LoadDealPage()
        Me.LoadSecurityDepositPage()
        Me.SetUpTabPages()
        Me.ShowDialog()
    End Sub

    Private Sub SetUpTabPages()
        Me._Arr = New ArrayList
        ' *** Add Tab pages
        Me._Arr.Add(Me.Welcome)
        Me._Arr.Add(Me.TabPage1)
        Me._Arr.Add(Me.TabPage2)
        Me._Arr.Add(Me.TabPage3)
        Me._Arr.Add(Me.TabPage4)
        Me._Arr.Add(Me.tbpEndPage)

        ' *** Remove Tab pages
        Me.TabControl1.TabPages.Clear()
        ' Clear drops every page added in the designer; only the welcome page is put back, and
        ' Next adds the others one at a time.
        Me.TabControl1.Controls.Add(Me._Arr.Item(0))
        Me.btnBackTo.Enabled = False
        Me._CurrentPage = Me.Welcome
    End Sub
#End Region

#Region "Suite Page"

    Private Sub LoadSuitePage()
        Me.lblView.Text = ""
        Me.lblChargeUnit.Text = ""
        Me.lblStatus.Text = ""
        Me.lblDescription.Text = ""
        Me.txtSuitePrice.Text = ""
        Me.txtRent.Text = ""
        Me.LoadSuiteList()
    End Sub

    ''' <summary>
    ''' Suites are added in CurrentSite order, so a combo index is also a site suite index, which
    ''' cboSuite_SelectedIndexChanged relies on. A site with no suites disables the suite controls.
    ''' </summary>
    Private Sub LoadSuiteList()
        Dim Index As Integer
        For Index = 0 To CurrentSite.SuiteCount - 1
            cboSuite.Items.Add(CurrentSite.GetSuite(Index).SuiteNo)
        Next

        If Me.cboSuite.Items.Count > 0 Then
            Me.cboSuite.SelectedIndex = 0
        Else
            Me.cboSuite.Enabled = False
            Me.gbSuiteDetails.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the suite's details and pre-fills the rent with its unit price, which the user may
    ''' change. A suite in use can still be selected but its detail group is disabled, and
    ''' ValidateSuitePage rejects it.
    ''' </summary>
    Private Sub cboSuite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSuite.SelectedIndexChanged
        If Me.cboSuite.SelectedIndex > -1 Then
            Me._Suite = CurrentSite.GetSuite(Me.cboSuite.SelectedIndex)
            If Not Me._Suite Is Nothing Then
                Me.txtSuitePrice.Text = Me._Suite.UnitPrice
                Me.txtRent.Text = Me._Suite.UnitPrice
                If Me._Suite.ExternalView = True Then
                    Me.lblView.Text = "External View"
                Else
                    Me.lblView.Text = "Internal View"
                End If
                Me.lblChargeUnit.Text = Me._Suite.ChargeUnit.ToString
                Me.lblDescription.Text = Me._Suite.Description
                If Me._Suite.IsInUse = False Then
                    Me.lblStatus.Text = "Currently Available for new Lease"
                    Me.gbSuiteDetails.Enabled = True
                Else
                    If Me._Suite.Client Is Nothing Then
                        Me.lblStatus.Text = "Currently on lease"
                    Else
                        Me.lblStatus.Text = "Currently on lease to " & Me._Suite.Client.ClientCode
                    End If
                    Me.gbSuiteDetails.Enabled = False
                End If
                Me.txtRent.SelectAll()
                Me.txtRent.Focus()
            End If
        End If
    End Sub
#End Region

#Region "Lease Term Page"
    ''' <summary>
    ''' Setting dtpStart fires dtpStart_ValueChanged, which derives the end and renew dates from the
    ''' month count, so LoadMonth must run first.
    ''' </summary>
    Private Sub LoadLeaseTermPage()
        Me.LoadMonth()
        Me.dtpStart.Value = OTIISSystemLib.Globals.OTIISServerTime.Date
        Me.rtxtNote.Clear()
    End Sub

    Private Sub dtpStart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpStart.ValueChanged
        Me.txtCommencementDate.Text = Me.dtpStart.Value.ToLongDateString
        ' The end date is start plus the months, less one day, so 12 months from day 1 ends on the
        ' last day of the twelfth month. cboMonth_SelectedIndexChanged sets the same end date,
        ' and the review date one month before that.
        Me.dtpEnd.Value = Me.dtpStart.Value.AddMonths(cboMonth.SelectedItem()).AddDays(-1)
        ' Here the renew date is the end date itself; the month handler later moves it one month
        ' earlier.
        Me.dtpRenew.Value = Me.dtpEnd.Value
        UpdateDurationValue()
    End Sub

    ''' <summary>
    ''' Any change to the end date, including those made by the start and month handlers, resets the
    ''' split to a single period covering the whole duration.
    ''' </summary>
    Private Sub dtpEnd_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpEnd.ValueChanged
        UpdateDurationValue()
        Me.dtpRenew.Value = Me.dtpEnd.Value.Date

        Me.txtFirst.Text = Me.txtDuration.Text
        Me.txtSecond.Text = 0
        Me.txtThird.Text = 0

    End Sub

    Private Sub dtpEnd_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpEnd.EnabledChanged
        UpdateDurationValue()
    End Sub

    ''' <summary>
    ''' Copies the month count into the duration only for the Month unit and a month index above 0,
    ''' so choosing the first entry (1 month) leaves the duration to cboMonth_SelectedIndexChanged.
    ''' </summary>
    Private Sub UpdateDurationValue()
        If Not Me.cboUnitOfLength.SelectedItem Is Nothing Then
            If Me.cboUnitOfLength.SelectedItem.ToString.ToUpper = UNITDESCMONTH.ToUpper Then
                If Me.cboMonth.SelectedIndex > 0 Then
                    Me.txtDuration.Text = cboMonth.SelectedItem
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Offers 1 to 12 months and selects 12; that selection fires cboMonth_SelectedIndexChanged.
    ''' </summary>
    Private Sub LoadMonth()
        Dim Index As Integer

        Me.cboMonth.Items.Clear()
        For Index = 1 To 12
            Me.cboMonth.Items.Add(Index)
        Next
        Me.cboMonth.SelectedIndex = Me.cboMonth.Items.Count - 1

    End Sub

    ''' <summary>
    ''' Example: start 15 Mar and 6 months gives end 14 Sep and renew 14 Aug. The split is reset
    ''' only once cboBreakDown has items, so the first call from LoadMonth skips it.
    ''' </summary>
    Private Sub cboMonth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMonth.SelectedIndexChanged
        Me.dtpEnd.Value = Me.dtpStart.Value.AddMonths(cboMonth.SelectedItem).AddDays(-1)
        If Me.cboBreakDown.Items.Count > 0 Then
            Me.txtFirst.Text = cboMonth.SelectedItem
            Me.cboBreakDown.SelectedIndex = 0
        End If
        If Me.cboMonth.SelectedIndex > -1 Then
            Me.txtDuration.Text = Me.cboMonth.SelectedItem
        End If
        ' Must come last, because setting dtpEnd above fires dtpEnd_ValueChanged, which sets the
        ' renew date equal to the end date.
        Me.dtpRenew.Value = Me.dtpEnd.Value.AddMonths(-1)
    End Sub

    Private Sub txtRent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRent.TextChanged
        CalculateTotalCharge()
    End Sub
#End Region

#Region "Deal Page"
    ''' <summary>
    ''' Defaults to one period of the full month count at 100 percent. Selecting the unit fires its
    ''' handler, which sets the duration, and LoadBreadDown selects the single-period split.
    ''' </summary>
    Private Sub LoadDealPage()
        Me.txtDeal1.Text = 100
        Me.txtDeal2.Text = 100
        Me.txtDeal3.Text = 100

        Me.txtFirst.Text = cboMonth.SelectedItem
        Me.txtSecond.Text = 0
        Me.txtThird.Text = 0
        Me.LoadUnit()
        Me.LoadBreadDown()
        CalculateTotalCharge()
    End Sub

    ''' <summary>
    ''' Entries 1 to MAXBREAKDOWN; index 0 stands for one period.
    ''' </summary>
    Private Sub LoadBreadDown()
        Dim Index As Integer
        Me.cboBreakDown.Items.Clear()
        For Index = 1 To MAXBREAKDOWN
            Me.cboBreakDown.Items.Add(Index)
        Next

        If Me.cboBreakDown.Items.Count > 0 Then
            Me.cboBreakDown.SelectedIndex = 0
        End If
    End Sub

    Private Sub LoadUnit()
        Me.cboUnitOfLength.Items.Clear()
        Me.cboUnitOfLength.Items.Add(UNITDESCMONTH)
        Me.cboUnitOfLength.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' A new duration discards any earlier split. txtDuration is also wired to
    ''' txtFirst_TextChanged, so the totals are computed twice per change.
    ''' </summary>
    Private Sub txtDuration_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDuration.TextChanged
        Me.txtFirst.Text = Me.txtDuration.Text
        Me.txtSecond.Text = 0
        Me.txtThird.Text = 0

        CalculateTotalCharge()
    End Sub

    ''' <summary>
    ''' Splits the duration so the last period gets the larger half and sets default percentages.
    ''' For two periods and 7 months, SECOND = ceil(7 - 3.5) = 4 and FIRST = 3. For three periods
    ''' and 7 months, THIRD = 4, SECOND = ceil(3 / 2) = 2 and FIRST = 1; 12 months gives 3, 3 and 6.
    ''' Earlier periods are discounted: 80/100 for two periods, 50/80/100 for three.
    ''' </summary>
    Private Sub cboBreakDown_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBreakDown.SelectedIndexChanged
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
                Me.txtSecond.Text = Math.Ceiling(Val(Me.txtDuration.Text) - Val(Me.txtDuration.Text) / 2)
                Me.txtFirst.Text = CInt(Val(Me.txtDuration.Text) - Val(Me.txtSecond.Text))
                Me.txtDeal1.Text = 80
                Me.txtDeal2.Text = 100
                Me.txtDeal3.Text = 100
            Case 2
                Me.txtSecond.Enabled = True
                Me.txtThird.Enabled = True
                Me.txtThird.Text = Math.Ceiling(Val(Me.txtDuration.Text) - Val(Me.txtDuration.Text) / 2)
                Me.txtSecond.Text = Math.Ceiling((Val(Me.txtDuration.Text) - Val(Me.txtThird.Text)) / 2)
                Me.txtFirst.Text = CInt(Val(Me.txtDuration.Text) - Val(Me.txtSecond.Text) - Val(Me.txtThird.Text))
                Me.txtDeal1.Text = 50
                Me.txtDeal2.Text = 80
                Me.txtDeal3.Text = 100
        End Select
    End Sub

    ''' <summary>
    ''' Resets the labels and takes the duration from the month count again; this is the only unit
    ''' there is.
    ''' </summary>
    Private Sub cboUnitOfLength_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUnitOfLength.SelectedIndexChanged
        Dim ID As String
        ID = Me.cboUnitOfLength.SelectedItem.ToString.ToUpper
        Select Case ID
            Case UNITDESCMONTH.ToUpper
                Me.lblFirst.Text = UNITDESCMONTH
                Me.lblSecond.Text = UNITDESCMONTH
                Me.lblThird.Text = UNITDESCMONTH
                Me.lblDuration.Text = UNITDESCMONTH

                Me.txtDuration.Text = Me.cboMonth.SelectedItem
        End Select
    End Sub

    ''' <summary>
    ''' Keeps the second period's label and percentage field usable only while its month field is
    ''' enabled.
    ''' </summary>
    Private Sub txtSecond_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecond.EnabledChanged
        Me.lblSecond.Enabled = Me.txtSecond.Enabled
        Me.lblDeal2.Enabled = Me.txtSecond.Enabled
        Me.txtDeal2.Enabled = Me.txtSecond.Enabled
    End Sub

    ''' <summary>
    ''' Same as the second period, for the third.
    ''' </summary>
    Private Sub txtThird_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtThird.EnabledChanged
        Me.lblThird.Enabled = Me.txtThird.Enabled
        Me.lblDeal3.Enabled = Me.txtThird.Enabled
        Me.txtDeal3.Enabled = Me.txtThird.Enabled
    End Sub

    ''' <summary>
    ''' Recomputes the total. For a two-period split it keeps the sum equal to the duration: with
    ''' duration 12, typing FIRST 8 sets SECOND to 4. That write fires this handler again from the
    ''' other box, the sum now matches, and the chain stops. Three-period splits are not rebalanced;
    ''' ValidateDealPage checks their sum.
    ''' </summary>
    Private Sub txtFirst_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFirst.TextChanged, txtThird.TextChanged, txtDeal3.TextChanged, txtDeal2.TextChanged, txtSecond.TextChanged, txtDeal1.TextChanged, txtDuration.TextChanged
        CalculateTotalCharge()
        If MyDealType = DealType.TwoPeriod Then
            If (FIRST + SECOND) <> MyDurationMonth Then
                If CType(sender, System.Object) Is Me.txtFirst Then
                    SECOND = MyDurationMonth - FIRST
                ElseIf CType(sender, System.Object) Is Me.txtSecond Then
                    FIRST = MyDurationMonth - SECOND
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Adds the three period amounts: monthly rent 1000, 6 months at 80 and 6 months at 100 gives
    ''' 4800 + 6000 = 10800. The total shows 0 when no unit is selected. The deposit field is
    ''' recalculated every time, which replaces any amount the user typed.
    ''' </summary>
    Private Sub CalculateTotalCharge()
        Dim MyRent As Decimal
        Dim MyTotalAmount As Decimal
        MyRent = Val(Me.txtRent.Text.Trim)
        MyTotalAmount = 0

        Me.txtTotal.Text = MyTotalAmount
        If Me.cboUnitOfLength.SelectedIndex > -1 Then
            MyTotalAmount = MyTotalAmount + Me.GetDealAmount(Val(txtFirst.Text), Val(Me.txtDeal1.Text))
            MyTotalAmount = MyTotalAmount + Me.GetDealAmount(Val(txtSecond.Text), Val(Me.txtDeal2.Text))
            MyTotalAmount = MyTotalAmount + Me.GetDealAmount(Val(txtThird.Text), Val(Me.txtDeal3.Text))
            If CurrentSite.Country.Currency.UseDecimal = True Then
                Me.txtTotal.Text = Val(Decimal.Round(MyTotalAmount, 2))

            Else
                Me.txtTotal.Text = Convert.ToInt32(MyTotalAmount)
            End If

            Me.txtTotalDeposit.Text = Me.CalculateDeposit
        End If
    End Sub

    ''' <summary>
    ''' Months times monthly price times percent / 100, e.g. 6 x 1000 x 80 / 100 = 4800; a percent
    ''' of zero or less gives 0. Both arguments are Integer, so fractional text is rounded to whole
    ''' numbers when passed.
    ''' </summary>
    Private Function GetDealAmount(ByVal Rength As Integer, ByVal DealPercent As Integer) As Decimal
        If DealPercent > 0 Then
            If Me.cboUnitOfLength.SelectedItem.ToString.ToUpper = UNITDESCMONTH.ToUpper Then
                Return ((Me.GetMonthlyPrice * Rength) * DealPercent / 100)
            End If
        ElseIf DealPercent = 100 Then
            If Me.cboUnitOfLength.SelectedItem.ToString.ToUpper = UNITDESCMONTH.ToUpper Then
                Return (Me.GetMonthlyPrice * Rength)
            End If
        End If
        Return 0
    End Function

    ''' <summary>
    ''' A monthly rent is spread over 365 days (1000 x 12 / 365, about 32.88); a weekly rent is
    ''' divided by 7.
    ''' </summary>
    Private Function GetDailyPrice() As Decimal
        ' *** It is entered by the user on a monthly basis or weekly basi
        If _Suite Is Nothing Then
            Return 0
        ElseIf _Suite.ChargeUnit = OTIISChargeUnit.Monthly Then
            Return (Val(Me.txtRent.Text.Trim) * 12 / 365)
        ElseIf _Suite.ChargeUnit = OTIISChargeUnit.Weekly Then
            Return (Val(Me.txtRent.Text.Trim) / 7)
        End If
        Return 0
    End Function

    ''' <summary>
    ''' A weekly rent is converted through a daily rate: 70 per week is 10 per day, times 365 / 12,
    ''' about 304.17 per month. Other charge units, or no suite, give 0. It reads the raw rent text,
    ''' not the rounded Rent.
    ''' </summary>
    Private Function GetMonthlyPrice() As Decimal
        ' *** It is entered by the user on a monthly basis or weekly basi
        If _Suite Is Nothing Then
            Return 0
        ElseIf _Suite.ChargeUnit = OTIISChargeUnit.Monthly Then
            Return (Val(Me.txtRent.Text.Trim))
        ElseIf _Suite.ChargeUnit = OTIISChargeUnit.Weekly Then
            Return (Val(Me.txtRent.Text.Trim) / 7 * 365 / 12)
        End If
        Return 0
    End Function

#End Region

#Region "Security Deposit Page"
    ''' <summary>
    ''' The deposit is billed by default, starting from 0 until the totals are computed.
    ''' </summary>
    Private Sub LoadSecurityDepositPage()
        Me.txtTotalDeposit.Text = 0
        Me.LoadDepositAmt()
        Me.chkBillDeposit.Checked = True
    End Sub

    ''' <summary>
    ''' The deposit is chosen as 1 to 6 months of rent, defaulting to 1.
    ''' </summary>
    Private Sub LoadDepositAmt()
        Dim Index As Integer
        For Index = 1 To 6
            Me.cboDepositAmt.Items.Add(Index)
        Next
        cboDepositAmt.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Monthly price times the months chosen, rounded to 2 places or to a whole number: 304.17 x 2
    ''' gives 608.34 or 608.
    ''' </summary>
    Private Function CalculateDeposit() As Decimal
        If Me.cboDepositAmt.SelectedIndex > -1 Then
            If Me.cboUnitOfLength.SelectedItem.ToString.ToUpper = UNITDESCMONTH.ToUpper Then
                If CurrentSite.Country.Currency.UseDecimal = True Then
                    Return Decimal.Round(Me.GetMonthlyPrice() * CInt(Me.cboDepositAmt.SelectedItem), 2)
                Else
                    Return Convert.ToInt32(Me.GetMonthlyPrice() * CInt(Me.cboDepositAmt.SelectedItem))
                End If
            End If
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' The user may still type another amount, but the next total recalculation replaces it.
    ''' </summary>
    Private Sub cboDepositAmt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDepositAmt.SelectedIndexChanged
        If Me.cboDepositAmt.SelectedIndex <= -1 Then
            Me.txtTotalDeposit.Text = 0
        End If
        Me.txtTotalDeposit.Text = Me.CalculateDeposit

    End Sub

    ''' <summary>
    ''' Unchecking disables the deposit group; validation then passes without an amount and no
    ''' deposit is billed.
    ''' </summary>
    Private Sub chkBillDeposit_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBillDeposit.CheckedChanged
        Me.gbSecurityDeposit.Enabled = Me.chkBillDeposit.Checked
    End Sub
#End Region

#Region "Navigate Code"

    ''' <summary>
    ''' On the end page this button closes the wizard. Otherwise the next page is taken from _Arr at
    ''' SelectedIndex + 1, which works because the pages visited so far sit in the tab control in
    ''' _Arr order. Next stays disabled on the end page until the lease is created.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If Me.TabControl1.SelectedTab Is Me.tbpEndPage Then
            Me.Close()
        Else
            If Me.ValidatePage(Me._CurrentPage) Then
                Dim Page As TabPage = Me.GetTabPage(Me.TabControl1.SelectedIndex + 1)
                If Not Page Is Nothing Then
                    ' *** Add page back
                    Me.TabControl1.TabPages.Add(Page)
                    Me.TabControl1.SelectedTab = Page
                    Me.btnBackTo.Enabled = True
                    Me._CurrentPage = Page
                End If
                If Me.TabControl1.SelectedTab Is Me.tbpEndPage Then
                    Me.lblCreateLease.Visible = True
                    Me.lblEnd1.Visible = False
                    Me.lblEnd2.Visible = False
                    Me.lblEnd3.Visible = False
                    Me.btnNext.Enabled = False
                    Me.btnNext.Text = "Finish"
                Else
                    Me.btnNext.Enabled = True
                    Me.btnNext.Text = "Next>"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removing the current page makes the previous one the last page. If the removal leaves no
    ''' pages, the welcome page is added back and Back is disabled.
    ''' </summary>
    Private Sub btnBackTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackTo.Click
        Dim Page As TabPage = Me.GetTabPage(CInt(Me._CurrentPage.Tag) - 1)

        ' *** Remove current Tab page
        Me.TabControl1.TabPages.Remove(Me._CurrentPage)
        If Not Page Is Nothing Then
            ' *** Show previous Tab Page
            Me.TabControl1.SelectedTab = Page
            Me._CurrentPage = Page
            Me.btnNext.Enabled = True
            Me.btnNext.Text = "Next>"
        End If

        If Me.TabControl1.TabPages.Count = 0 Then
            ' *** Auto add the first page again
            Me.TabControl1.TabPages.Clear()
            Me.TabControl1.TabPages.Add(Me._Arr.Item(0))
            Me.TabControl1.SelectedTab = Me._Arr.Item(0)
            Me._CurrentPage = Me._Arr.Item(0)
            Me.btnBackTo.Enabled = False
        Else
            Me.btnBackTo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Returns Nothing for a negative index, so Back then only removes the page.
    ''' </summary>
    Private Function GetTabPage(ByVal TagNo As Integer) As TabPage
        If TagNo < 0 Or TagNo > Me._Arr.Count Then
            Return Nothing
        Else
            Return CType(Me._Arr.Item(TagNo), TabPage)
        End If
    End Function

    ''' <summary>
    ''' Any click on the tab headers snaps back to the current page, so pages cannot be reached
    ''' without Next's validation.
    ''' </summary>
    Private Sub TabControl1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseDown
        Me.ShowWarningMessage("Please use navigate buttons")
        Me.TabControl1.SelectedTab = Me._CurrentPage
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' All pages are validated again because the user may have gone back and edited them.
    ''' Afterwards Create, Cancel and Back are locked so the lease cannot be created twice, and Next
    ''' closes the wizard.
    ''' </summary>
    Private Sub btnCreateLease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateLease.Click
        If Me.ValidateEntry Then
            Me.CreateAllSuiteAllocation()
            Me.lblCreateLease.Visible = False
            Me.lblEnd1.Visible = True
            Me.lblEnd2.Visible = True
            Me.lblEnd3.Visible = True
            Me.btnCreateLease.Visible = False
            Me.btnNext.Enabled = True
            Me.btnCancel.Enabled = False
            Me.btnBackTo.Enabled = False
        End If
    End Sub
#End Region
#Region "CreateClientBilling"
    ''' <summary>
    ''' Each period is charged at Rent x DealN / 100, and the last period's record has no end date.
    ''' A start on the 1st opens the first period on that date. Any other start gets a first-month
    ''' record, and the regular records begin one month later. Example: start 15 Jan, two periods,
    ''' FIRST 3 gives a first-month record from 15 Jan, then 15 Feb to 14 Apr at Deal1, then from 15
    ''' Apr at Deal2.
    ''' </summary>
    Private Sub CreateAllSuiteAllocation()
        Dim DealType As DealType
        DealType = Me.MyDealType
        Select Case DealType
            Case DealType.OnePeriod
                If Me.StartDate.Day = 1 Then
                    Me._Client.CreateNewlease(Me._Suite, Me.StartDate, Me.Rent * Me.Deal1 / 100, Me.SuitePrice, RenewDate, Me.rtxtNote.Text)
                Else
                    ' *** First Month Lease to park all days to the assigned month
                    Me._Client.CreateFirstMonthLease(Me._Suite, Me.StartDate, Me.Rent * Me.Deal1 / 100, Me.SuitePrice, Me.RenewDate)
                    Me._Client.CreateNewlease(Me._Suite, Me.StartDate.AddMonths(1), Me.Rent * Me.Deal1 / 100, Me.SuitePrice, Me.RenewDate, Me.rtxtNote.Text)
                End If

            Case DealType.TwoPeriod
                Dim MyMidStartDate As Date = Me.StartDate.AddMonths(Me.FIRST)

                If Me.StartDate.Day = 1 Then
                    Me._Client.CreateNewlease(Me._Suite, Me.StartDate, Me.StartDate.AddMonths(Me.FIRST).AddDays(-1), Me.Rent * Me.Deal1 / 100, Me.SuitePrice, Me.RenewDate, Me.rtxtNote.Text)
                    Me._Client.CreateNewlease(Me._Suite, MyMidStartDate, Me.Rent * Me.Deal2 / 100, Me.SuitePrice, RenewDate, Me.rtxtNote.Text)
                Else
                    ' *** First Month Lease to park all days to the assigned month
                    Me._Client.CreateFirstMonthLease(Me._Suite, Me.StartDate, Me.Rent * Me.Deal1 / 100, Me.SuitePrice, Me.RenewDate)

                    ' With a one-month first period, the first-month record covers it alone and
                    ' the second period starts right after.
                    If Me.FIRST > 1 Then
                        Me._Client.CreateNewlease(Me._Suite, Me.StartDate.AddMonths(1), MyMidStartDate.AddDays(-1), Me.Rent * Me.Deal1 / 100, Me.SuitePrice, Me.RenewDate, Me.rtxtNote.Text)
                    End If

                    Me._Client.CreateNewlease(Me._Suite, MyMidStartDate, Me.Rent * Me.Deal2 / 100, Me.SuitePrice, RenewDate, Me.rtxtNote.Text)
                End If

            Case DealType.ThreePeriod
                Dim MyMidStartDate1 As Date = Me.StartDate.AddMonths(Me.FIRST)
                Dim MyMidStartDate2 As Date = MyMidStartDate1.AddMonths(Me.SECOND)

                If Me.StartDate.Day = 1 Then
                    Me._Client.CreateNewlease(Me._Suite, Me.StartDate, Me.StartDate.AddMonths(Me.FIRST).AddDays(-1), Me.Rent * Me.Deal1 / 100, Me.SuitePrice, Me.RenewDate, Me.rtxtNote.Text)
                    Me._Client.CreateNewlease(Me._Suite, MyMidStartDate1, MyMidStartDate1.AddMonths(Me.SECOND).AddDays(-1), Me.Rent * Me.Deal2 / 100, Me.SuitePrice, Me.RenewDate, Me.rtxtNote.Text)
                    Me._Client.CreateNewlease(Me._Suite, MyMidStartDate2, Me.Rent * Me.Deal3 / 100, Me.SuitePrice, RenewDate, Me.rtxtNote.Text)
                Else
                    ' *** First Month Lease to park all days to the assigned month
                    Me._Client.CreateFirstMonthLease(Me._Suite, Me.StartDate, Me.Rent * Me.Deal1 / 100, Me.SuitePrice, Me.RenewDate)
                    If Me.FIRST > 1 Then
                        Me._Client.CreateNewlease(Me._Suite, Me.StartDate.AddMonths(1), Me.StartDate.AddMonths(Me.FIRST).AddDays(-1), Me.Rent * Me.Deal1 / 100, Me.SuitePrice, Me.RenewDate, Me.rtxtNote.Text)
                    End If
                    Me._Client.CreateNewlease(Me._Suite, MyMidStartDate1, MyMidStartDate1.AddMonths(Me.SECOND).AddDays(-1), Me.Rent * Me.Deal2 / 100, Me.SuitePrice, Me.RenewDate, Me.rtxtNote.Text)
                    Me._Client.CreateNewlease(Me._Suite, MyMidStartDate2, Me.Rent * Me.Deal3 / 100, Me.SuitePrice, RenewDate, Me.rtxtNote.Text)
                End If

        End Select
        ' The deposit is billed once, against the site's security-deposit item and dated with
        ' server time, whatever the deal type.
        If Me.chkBillDeposit.Checked = True Then
            Me._Client.AddDepositBilled(CurrentSite.GetAvailableItemByType(OTIISItemType.SecurityDepoist), Me.TotalDeposit, OTIISServerTime.Date, String.Empty)
        End If
    End Sub

#End Region

#Region "Validation Code"

    ''' <summary>
    ''' Every warning in the wizard uses this one title and an OK button.
    ''' </summary>
    Private Sub ShowWarningMessage(ByVal msg As String)
        OTIISMessageBox.Show(msg, "Client Set up Wizard", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
    End Sub

    ''' <summary>
    ''' Checks the pages in wizard order and moves to the first page that fails.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If Me.ValidateLeaseTermPage = False Then
            Me.TabControl1.SelectedTab = Me.TabPage1
            Return False
        ElseIf Me.ValidateSuitePage() = False Then
            Me.TabControl1.SelectedTab = Me.TabPage2
            Return False
        ElseIf Me.ValidateDealPage = False Then
            Me.TabControl1.SelectedTab = Me.TabPage3
            Return False
        ElseIf Me.ValidateSecurityDepositPage = False Then
            Me.TabControl1.SelectedTab = Me.TabPage4
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Dispatches on the page Tag; pages with other tags, such as the welcome and end pages, always
    ''' pass.
    ''' </summary>
    Private Function ValidatePage(ByVal Page As TabPage) As Boolean
        Select Case CType(Page.Tag, String)
            Case "1"
                Return Me.ValidateLeaseTermPage()
            Case "2"
                Return Me.ValidateSuitePage()
            Case "3"
                Return Me.ValidateDealPage()
            Case "4"
                Return Me.ValidateSecurityDepositPage()
            Case Else
                Return True
        End Select
    End Function

    ''' <summary>
    ''' The end date must be at least one whole day after the start; an equal or earlier date fails.
    ''' On success, focus moves ahead to the rent field on the suite page.
    ''' </summary>
    Private Function ValidateLeaseTermPage() As Boolean
        If Me.dtpEnd.Value.Subtract(Me.dtpStart.Value).Days <= 0 Then
            ShowWarningMessage("End Date cannot be prior to the Start Date")
            Me.dtpEnd.Focus()
            Return False
        Else
            Me.txtRent.SelectAll()
            Me.txtRent.Focus()
            Return True
        End If
    End Function

    ''' <summary>
    ''' Looks the suite up again by number, so a suite that came into use since it was selected is
    ''' rejected here.
    ''' </summary>
    Private Function ValidateSuitePage() As Boolean
        Me._Suite = CurrentSite.GetSuite(CStr(Me.cboSuite.SelectedItem))
        If Me._Suite Is Nothing Then
            ShowWarningMessage("Suite not found in the system")
            Me.cboSuite.Focus()
            Return False
        ElseIf Me._Suite.IsInUse Then
            If Me._Suite.Client Is Nothing Then
                ShowWarningMessage("Suite No:" & Me._Suite.SuiteNo & " is already allocated")
            Else
                ShowWarningMessage("Suite No:" & Me._Suite.SuiteNo & " is already allocated to " & Me._Suite.Client.CompanyName)
            End If
            Me.cboSuite.Focus()
            Return False
        End If
        Me.txtFirst.SelectAll()
        Me.txtFirst.Focus()
        Return True


    End Function


    ''' <summary>
    ''' FIRST must be above 0, the other months and the percentages at least 0, and the three months
    ''' must add up to the duration: duration 12 with 6 + 4 + 0 fails. Focus then goes to the last
    ''' enabled non-zero period; if there is none, FIRST is reset to the duration.
    ''' </summary>
    Private Function ValidateDealPage() As Boolean
        If (Not IsNumeric(Me.txtFirst.Text)) Or Val(Me.txtFirst.Text) <= 0 Then
            ShowWarningMessage("Value must be positive numeric value")
            Me.txtFirst.SelectAll()
            Me.txtFirst.Focus()
            Return False
        ElseIf (Not IsNumeric(Me.txtSecond.Text)) Or Val(Me.txtSecond.Text) < 0 Then
            ShowWarningMessage("Value must be positive numeric value")
            Me.txtSecond.SelectAll()
            Me.txtSecond.Focus()
            Return False
        ElseIf (Not IsNumeric(Me.txtThird.Text)) Or Val(Me.txtThird.Text) < 0 Then
            ShowWarningMessage("Value must be positive numeric value")
            Me.txtThird.SelectAll()
            Me.txtThird.Focus()
            Return False
        ElseIf (Not IsNumeric(Me.txtDeal1.Text)) Or Val(Me.txtDeal1.Text) < 0 Then
            ShowWarningMessage("Value must be positive numeric value")
            Me.txtDeal1.SelectAll()
            Me.txtDeal1.Focus()
            Return False
        ElseIf (Not IsNumeric(Me.txtDeal2.Text)) Or Val(Me.txtDeal2.Text) < 0 Then
            ShowWarningMessage("Value must be positive numeric value")
            Me.txtDeal2.SelectAll()
            Me.txtDeal2.Focus()
            Return False
        ElseIf (Not IsNumeric(Me.txtDeal3.Text)) Or Val(Me.txtDeal3.Text) < 0 Then
            ShowWarningMessage("Value must be positive numeric value")
            Me.txtDeal3.SelectAll()
            Me.txtDeal3.Focus()
            Return False
        ElseIf (CInt(Val(Me.txtFirst.Text.Trim)) + CInt(Val(Me.txtSecond.Text.Trim)) + CInt(Val(Me.txtThird.Text.Trim))) <> CInt(Val(Me.txtDuration.Text.Trim)) Then
            ShowWarningMessage("Incorrect Break down value. Total of break down value must be the same as the duration")

            If Me.txtThird.Enabled = True And Val(Me.txtThird.Text) > 0 Then
                Me.txtThird.SelectAll()
                Me.txtThird.Focus()
            ElseIf Me.txtSecond.Enabled = True And Val(Me.txtSecond.Text) > 0 Then
                Me.txtSecond.SelectAll()
                Me.txtSecond.Focus()
            Else
                Me.txtFirst.Text = Me.txtDuration.Text
                Me.txtFirst.SelectAll()
                Me.txtFirst.Focus()
            End If
            Return False
        Else
            Me.txtTotalDeposit.SelectAll()
            Me.txtTotalDeposit.Focus()
            Return True
        End If
    End Function

    ''' <summary>
    ''' The deposit is checked only while billing is ticked; it must then be present, numeric and
    ''' above zero.
    ''' </summary>
    Private Function ValidateSecurityDepositPage() As Boolean
        If Me.chkBillDeposit.Checked = False Then
            Return True
        ElseIf Me.txtTotalDeposit.Text.Trim.Length = 0 Then
            Me.ShowWarningMessage("Please enter Security Deposit Amount or uncheck 'Bill Security Deposit'")
            Me.txtTotalDeposit.Focus()
            Return False
        ElseIf (Not IsNumeric(Me.txtTotalDeposit.Text.Trim)) Or Val(Me.txtTotalDeposit.Text) <= 0 Then
            Me.ShowWarningMessage("Security Deposit Amount must be positive numeric value")
            Me.txtTotalDeposit.Focus()
            Return False
        End If
        Return True
    End Function
#End Region

#Region "EventHandle"

    ''' <summary>
    ''' Month counts and percentages share the integer key filter; the rent and deposit fields below
    ''' use the decimal filter.
    ''' </summary>
    Private Sub txtVLAN_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDeal1.KeyPress, txtDeal2.KeyPress, txtDeal3.KeyPress, txtFirst.KeyPress, txtSecond.KeyPress, txtThird.KeyPress
        ValidateIntegerKeyPress(sender, e)
    End Sub

    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRent.KeyPress, txtTotalDeposit.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
    End Sub

#End Region

End Class
