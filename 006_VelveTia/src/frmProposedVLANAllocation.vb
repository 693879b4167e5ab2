' Collects one VLAN allocation proposal in a modal dialog and turns it into a sequence of rows on
' a ProposedContactView. ShowAdd stores the contact view and base term, fills the term and period
' drop-downs, resets the inputs and shows the form. From then on, edits to price, quantity, period
' lengths and deal percentages recalculate each period's discounted unit price (kept in the
' _DealPrice fields) and line total (shown in the txtVLANPrice boxes). OK runs ValidateEntry, then
' GenerateVLANAllocation writes one dated row per non-zero period. It then either adds an
' open-ended row at the full price or marks the last row ongoing. Messages go to a colour status
' panel built in LoadColorPanel.
Option Explicit On 

Imports OTIISSystemLib
Imports SASPExceptionLib
Imports ElmeZo
Imports System.ComponentModel
Imports ValbeRel


Public Class frmProposedVLANAllocation

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Val reads only leading digits, so blank or non-numeric text gives 0 and "3x" gives 3;
    ''' ValidateEntry rejects a 0 here before its own IsNumeric check.
    ''' </summary>
    Private ReadOnly Property Qty() As Integer
        Get
            Return CType(Val(txtQty.Text.Trim), Integer)
        End Get
    End Property

    ''' <summary>
    ''' Blank text gives 0 through Val; the number is turned back into a string so
    ''' CurrentSite.FormatDecimalValue can format it. UpdateVLANDealLine bases every deal price on
    ''' this value.
    ''' </summary>
    Private ReadOnly Property Price() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(CType(Val(txtPrice.Text.Trim), String))
        End Get
    End Property

    ''' <summary>
    ''' Read the same way as Price, from the list price box, and passed unchanged to every generated
    ''' row.
    ''' </summary>
    Private ReadOnly Property ListPrice() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(CType(Val(txtListPrice.Text.Trim), String))
        End Get
    End Property

    Private ReadOnly Property Note() As String
        Get
            Return txtVLANNotes.Text
        End Get
    End Property

    Private ReadOnly Property MyProposedVLANAllocation() As ProposedVLANAllocation
        Get
            Return _ProposedVLANAllocation
        End Get
    End Property

    Private ReadOnly Property MyProposedContactView() As ProposedContactView
        Get
            Return _ProposedContactList
        End Get
    End Property

    ''' <summary>
    ''' Looked up again from the label text on each access, so every use in GenerateVLANAllocation
    ''' does its own lookup.
    ''' </summary>
    Private ReadOnly Property SelectedVLAN() As VLAN
        Get
            Return CurrentSite.GetVLAN(lblVLAN.Text)
        End Get
    End Property

    ''' <summary>
    ''' Looks up the trimmed code as typed; SelectedItem below upper-cases the code before its
    ''' lookup.
    ''' </summary>
    Private ReadOnly Property SelectedVLANItem() As AvailableItem
        Get
            Return CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim)
        End Get
    End Property

    ''' <summary>
    ''' The term and period combos are read with CInt on the selected item; ValidateEntry requires
    ''' SelectedTerm to equal the sum of the three periods.
    ''' </summary>
    Private ReadOnly Property SelectedTerm() As Integer
        Get
            Return CInt(cboVLANTerm.SelectedItem)
        End Get
    End Property

    Private ReadOnly Property FirstTerm() As Integer
        Get
            Return CInt(cboVLANFirst.SelectedItem)
        End Get
    End Property

    Private ReadOnly Property SecondTerm() As Integer
        Get
            Return CInt(cboVLANSecond.SelectedItem)
        End Get
    End Property

    Private ReadOnly Property ThirdTerm() As Integer
        Get
            Return CType(cboVLANThird.SelectedItem, Integer)
        End Get
    End Property

    Private ReadOnly Property SelectedItem() As AvailableItem
        Get
            Return CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
        End Get
    End Property

    ''' <summary>
    ''' Item last found by txtItem_Validating, the search dialog or ValidateEntry.
    ''' </summary>
    Private _Item As AvailableItem
    Private _VLAN As VLAN
    ''' <summary>
    ''' Term passed to ShowAdd; 0 makes the term combo default to 12 months.
    ''' </summary>
    Private _BaseTerm As Integer
    ''' <summary>
    ''' Per-unit deal prices of the three periods, set by UpdateVLANDealLine and passed as the deal
    ''' price of the matching row.
    ''' </summary>
    Private _DealPrice1 As Decimal
    Private _DealPrice2 As Decimal
    Private _DealPrice3 As Decimal

    Private _ProposedVLANAllocation As ProposedVLANAllocation
    Private _ProposedContactList As ProposedContactView
    Private _IsInternetPageLoaded As Boolean

#Region " Public Methods "
    ''' <summary>
    ''' Show Add dialog
    ''' </summary>
    ''' <param name="ProposedContactList"></param>
    ''' <param name="VLAN"></param>
    ''' <param name="StartDate"></param>
    Friend Sub ShowAdd(ByVal ProposedContactList As ProposedContactView, ByVal VLAN As VLAN, ByVal StartDate As Date, ByVal BaseTerm As Integer)
        _ProposedContactList = ProposedContactList
        _BaseTerm = BaseTerm
        ' The term combo must be filled first, because LoadVLANPeriodDLList copies its selection
        ' into the first-period combo.
        LoadInitialVLANTerm()
        LoadVLANPeriodDLList()

        ' Setting the deal boxes fires their TextChanged handlers; the explicit UpdateVLANDealLine
        ' calls below recompute all three lines once price, item and quantity are reset.
        txtVLANDeal1.Text = CType(0, String)
        txtVLANDeal2.Text = CType(0, String)
        txtVLANDeal3.Text = CType(0, String)
        dtpVLANStartDate.Value = StartDate
        lblVLAN.Text = VLAN.VLAN
        txtVLANNotes.Text = String.Empty
        txtPrice.Text = String.Empty
        txtListPrice.Text = String.Empty
        txtItem.Text = String.Empty
        txtQty.Text = CType(0, String)
        UpdateVLANDealLine(1)
        UpdateVLANDealLine(2)
        UpdateVLANDealLine(3)


        ' The status panel must exist before the dialog opens, since validation messages are
        ' written to it.
        LoadColorPanel()

        ' Blocks until OK or Cancel closes the form; any rows have been added to the contact view
        ' by then.
        ShowDialog()
    End Sub
#End Region
#Region " Private Method "
    'UAT 958
    Private Sub txtItem_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtItem.Validating
        ' An empty code passes here and is rejected later by ValidateEntry. An unknown code
        ' cancels validation, which keeps focus in the box; a found item fills both price boxes
        ' with _Item.CurrentPrice(0.0).
        If txtItem.Text.Trim.Length() <> 0 Then
            ' _Item is looked up when it is Nothing or its code differs from the typed text.
            If _Item Is Nothing OrElse _Item.ItemCode <> txtItem.Text.Trim Then _Item = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim)
            If _Item Is Nothing Then
                e.Cancel = True
                txtItem.SelectAll()
                sbpOfficeSetUpWizard.Text = "Invalid Item Code"
            Else
                txtPrice.Text = CType(_Item.CurrentPrice(0.0), String)
                txtListPrice.Text = CType(_Item.CurrentPrice(0.0), String)
            End If
        End If

    End Sub

    Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtItem.KeyDown
        ' Alt+Z and F5 both open the item search, the same as clicking the search button.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchItem_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnSearchItem_Click(sender, e)
        End If
    End Sub
    Private Sub btnSearchItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim SearchItem As New frmSearchItem()
        SearchItem.ShowAllSmartOfficeItems()
        ' Only an OK result changes the item; a returned Nothing clears the code and both prices.
        ' Focus returns to the code box either way.
        If SearchItem.DialogResult = Windows.Forms.DialogResult.OK Then
            _Item = SearchItem.SelectedItem
            If _Item IsNot Nothing Then
                txtPrice.Text = CType(_Item.CurrentPrice(0.0), String)
                txtListPrice.Text = CType(_Item.CurrentPrice(0.0), String)
                txtItem.Text = _Item.ItemCode
            Else
                txtItem.Text = ""
                txtListPrice.Text = ""
                txtPrice.Text = ""
            End If
        End If
        SearchItem.Dispose()
        txtItem.Focus()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        ' ValidateEntry must pass first; it also refreshes _Item from the typed code.
        If ValidateEntry() = False Then
            Exit Sub
        End If

        _VLAN = CurrentSite.GetVLAN(lblVLAN.Text.Trim)

        ' Any exception while building rows is shown and the form stays open; only success closes
        ' and disposes it.
        Try
            GenerateVLANAllocation()
        Catch ex As Exception
            OTIISMessageBox.Show(ex.Message, "VLAN Allocation", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try

        Close()
        Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        ' Closes without adding any rows.
        Close()
        Dispose()

    End Sub

    ''' <summary>
    ''' Each period ends the day before the next begins. Example: start 15 Jan with periods 6, 4 and
    ''' 2 gives 15 Jan to 14 Jul, 15 Jul to 14 Nov, 15 Nov to 14 Jan, then, if deal 3 is not "0", an
    ''' open-ended row from 15 Jan at Price.
    ''' </summary>
    Private Sub GenerateVLANAllocation()
        Dim ContactDeal As ProposedContactView = MyProposedContactView
        Dim VLAN As VLAN = SelectedVLAN
        Dim Item As AvailableItem = SelectedVLANItem

        Dim StartDate, EndDate As Date

        StartDate = CType(dtpVLANStartDate.Value.Date, Date)
        ' AddMonths clamps to the end of shorter months: a start of 31 Jan with a 1-month first
        ' period ends on 27 Feb in a non-leap year, and the next period starts 28 Feb.
        EndDate = CType(dtpVLANStartDate.Value.Date.AddMonths(FirstTerm).AddDays(-1), Date)


        ' The first row uses the first deal price and the line total parsed from txtVLANPrice1,
        ' and is the only row here passed True as the last argument.
        ContactDeal.AddProposedVLANAllocation(VLAN, Item, StartDate, EndDate, _DealPrice1, CurrentSite.FormatDecimalValue(txtVLANPrice1.Text), ListPrice, Qty, Note, True)

        StartDate = CType((dtpVLANStartDate.Value.AddMonths(FirstTerm)).Date, Date)

        ' With no second period the first period closes the proposal: a deal box holding anything
        ' but the exact text "0" (even "00") adds an open-ended row at the undiscounted Price;
        ' otherwise the first row is changed to ongoing.
        If SecondTerm > 0 Then
            EndDate = CType(StartDate.AddMonths(SecondTerm).AddDays(-1), Date)
            MyProposedContactView.AddProposedVLANAllocation(SelectedVLAN, SelectedVLANItem, StartDate, EndDate, _DealPrice2, CurrentSite.FormatDecimalValue(txtVLANPrice2.Text), ListPrice, Qty, Note)
        Else
            If txtVLANDeal1.Text.Equals("0") = False Then
                MyProposedContactView.AddProposedVLANAllocation(SelectedVLAN, SelectedVLANItem, StartDate, Price, ListPrice, Qty, Note, False)
            Else
                MyProposedContactView.ChangeLastRowToOngoing()
            End If
            Exit Sub
        End If
        ' Moves StartDate past the second period, the same as StartDate.AddMonths(SecondTerm).
        StartDate = CType(StartDate.AddMonths(CInt(cboVLANSecond.SelectedItem)).Date, Date)
        ' A third period of 0 applies the same closing rule as above, keyed on the second deal
        ' box.
        If ThirdTerm > 0 Then
            EndDate = CType(StartDate.AddMonths(ThirdTerm).AddDays(-1), Date)
            MyProposedContactView.AddProposedVLANAllocation(SelectedVLAN, SelectedVLANItem, StartDate, EndDate, _DealPrice3, CurrentSite.FormatDecimalValue(txtVLANPrice3.Text), ListPrice, Qty, Note, False)
        Else
            If txtVLANDeal2.Text.Equals("0") = False Then
                MyProposedContactView.AddProposedVLANAllocation(SelectedVLAN, SelectedVLANItem, StartDate, Price, ListPrice, Qty, Note, False)
            Else
                MyProposedContactView.ChangeLastRowToOngoing()
            End If
            Exit Sub
        End If

        ' After a third period, the third deal box decides between an open-ended row at Price and
        ' marking the last row ongoing.
        If txtVLANDeal3.Text.Equals("0") = False Then
            ' This starts the day after the third period ends.
            MyProposedContactView.AddProposedVLANAllocation(SelectedVLAN, SelectedVLANItem, StartDate.AddMonths(ThirdTerm).Date, Price, ListPrice, Qty, Note, False)
        Else
            MyProposedContactView.ChangeLastRowToOngoing()
        End If

    End Sub

#End Region

#Region " VLAN application setup "
    'UAT 1321 
    Private Sub LoadInitialVLANTerm()
        ' Terms run 24 down to 1 so the longest shows first; the items are boxed Integers, so
        ' SelectedItem must be set to an Integer to match one.
        cboVLANTerm.Items.Clear()
        Dim TermNo As Integer
        For TermNo = 24 To 1 Step -1
            cboVLANTerm.Items.Add(TermNo)
        Next
        'One year contract by default
        If _BaseTerm = 0 Then
            cboVLANTerm.SelectedItem = 12
        Else
            cboVLANTerm.SelectedItem = _BaseTerm
        End If
    End Sub

    ''' <summary>
    ''' The first period defaults to the whole term and the other two to 0, so a new proposal starts
    ''' as a single period. Only the later two lists offer 0, and their maximums drop to 23 and 22.
    ''' </summary>
    Private Sub LoadVLANPeriodDLList()
        Dim TermNo As Integer
        For TermNo = 24 To 1 Step -1
            cboVLANFirst.Items.Add(TermNo)
        Next
        SetSelectedMonthForVLANPeriodDL(CInt(cboVLANTerm.SelectedItem), 1)

        For TermNo = 23 To 0 Step -1
            cboVLANSecond.Items.Add(TermNo)
        Next
        SetSelectedMonthForVLANPeriodDL(0, 2)

        For TermNo = 22 To 0 Step -1
            cboVLANThird.Items.Add(TermNo)
        Next
        SetSelectedMonthForVLANPeriodDL(0, 3)
    End Sub

    Private Sub SetSelectedMonthForVLANPeriodDL(ByVal SelectedMonth As Integer, ByVal BreakDown As Integer)
        Dim ComboBox As ComboBox = Nothing
        ' Callers pass only 1, 2 or 3; any other value leaves ComboBox Nothing.
        Select Case BreakDown
            Case 1
                ComboBox = cboVLANFirst
            Case 2
                ComboBox = cboVLANSecond
            Case 3
                ComboBox = cboVLANThird
        End Select
        ComboBox.SelectedItem = SelectedMonth
    End Sub

    ''' <summary>
    ''' Recomputes one period from Price, Qty and its deal box, read as a percentage discount.
    ''' Example: Price 100, deal 10, Qty 3 gives a unit deal price of 90 and a line total of 270,
    ''' each passed through CurrentSite.FormatDecimalValue.
    ''' </summary>
    Private Sub UpdateVLANDealLine(ByVal LineNo As Integer)
        Select Case LineNo
            Case 2
                ' A second or third period of 0 months zeroes its total and leaves its _DealPrice
                ' untouched, since GenerateVLANAllocation then writes no dated row for it.
                If CInt(cboVLANSecond.SelectedItem) = 0 Then txtVLANPrice2.Text = CType(0, String) : Exit Sub
            Case 3
                If CInt(cboVLANThird.SelectedItem) = 0 Then txtVLANPrice3.Text = CType(0, String) : Exit Sub
        End Select

        ' Nothing is computed while the form has no child controls.
        If Me.Controls.Count > 0 Then
            Dim DealBox As TextBox
            ' Boxes are found by name plus line number, searching nested containers, so the
            ' txtVLANDealN and txtVLANPriceN names must stay in step with LineNo.
            DealBox = CType(Me.Controls.Find("txtVLANDeal" & LineNo, True)(0), TextBox)
            Dim PriceBox As TextBox
            PriceBox = CType(Me.Controls.Find("txtVLANPrice" & LineNo, True)(0), TextBox)
            ' Resetting an emptied deal box fires the deal TextChanged handler, which re-enters
            ' this method for the same line through the box's Tag.
            If DealBox.Text.Length <= 0 Then DealBox.Text = CType(0, String)
            'UAT 983
            If DealBox.Text.Trim.Length > 0 AndAlso IsNumeric(DealBox.Text) AndAlso IsNumeric(txtQty.Text) Then
                ' A deal above 0 and below 100 discounts; 100 or more makes the period free;
                ' exactly 0 keeps Price. A negative deal matches no branch and changes nothing.
                If (Val(DealBox.Text) > 0 And Val(DealBox.Text) < 100) Then
                    'UAT 924
                    Select Case LineNo
                        Case 1
                            _DealPrice1 = CurrentSite.FormatDecimalValue(CType(Price * (1 - (Val(DealBox.Text) / 100)), String))
                        Case 2
                            _DealPrice2 = CurrentSite.FormatDecimalValue(CType(Price * (1 - (Val(DealBox.Text) / 100)), String))
                        Case 3
                            _DealPrice3 = CurrentSite.FormatDecimalValue(CType(Price * (1 - (Val(DealBox.Text) / 100)), String))
                    End Select
                    ' The total multiplies the unrounded unit price by Qty rather than using the
                    ' formatted _DealPrice, then formats it with Globals.FormatDecimal.
                    PriceBox.Text = Globals.FormatDecimal(CurrentSite.FormatDecimalValue(CType(Price * (1 - (Val(DealBox.Text) / 100)) * Qty, String)))
                ElseIf Val(DealBox.Text) >= 100 Then
                    Select Case LineNo
                        Case 1
                            _DealPrice1 = 0D
                        Case 2
                            _DealPrice2 = 0D
                        Case 3
                            _DealPrice3 = 0D
                    End Select
                    PriceBox.Text = CType(0, String)
                    'UAT 924
                ElseIf Val(DealBox.Text) = 0 Then
                    Select Case LineNo
                        Case 1
                            _DealPrice1 = Price
                        Case 2
                            _DealPrice2 = Price
                        Case 3
                            _DealPrice3 = Price
                    End Select
                    PriceBox.Text = Globals.FormatDecimal(Price * Qty)
                End If
            End If
        End If
    End Sub

    ' UAT 145 create color panel used in VLAN forms
    Friend WithEvents sbpOfficeSetUpWizard As ValbeRel.CustomControl.ColorPanel

    ''' <summary>
    ''' Replaces all status-bar panels with one red, owner-drawn ColorPanel that stretches to fill
    ''' the bar; validation messages are written to its Text.
    ''' </summary>
    Private Sub LoadColorPanel()
        StatusBar1.Panels.Clear()
        Me.sbpOfficeSetUpWizard = New ValbeRel.CustomControl.ColorPanel(Me.StatusBar1)
        StatusBar1.Panels.Add(sbpOfficeSetUpWizard)

        With sbpOfficeSetUpWizard
            .ForeColor = Color.Red
            .Style = StatusBarPanelStyle.OwnerDraw
            .BorderStyle = StatusBarPanelBorderStyle.Sunken
            .AutoSize = StatusBarPanelAutoSize.Spring
        End With
    End Sub

    Private Sub txtPrice_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtPrice.TextChanged, txtQty.TextChanged
        ' Price and quantity feed every line, so all three are recomputed.
        UpdateVLANDealLine(1)
        UpdateVLANDealLine(2)
        UpdateVLANDealLine(3)
    End Sub

    Private Sub txtVLANDeal1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtVLANDeal3.TextChanged, txtVLANDeal2.TextChanged, txtVLANDeal1.TextChanged
        ' The sender's Tag is converted to the line number, so each deal box's Tag must hold 1, 2
        ' or 3.
        If TypeOf sender Is TextBox Then
            'UAT 928
            Call UpdateVLANDealLine(CType(CType(sender, TextBox).Tag, Integer))
        End If
    End Sub

    'UAT 969
    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ' Globals.ValidateDecimalKeyPress may mark the key handled; that, or a negative value
        ' already in the box, shows the hint on StatusBar1 itself rather than on the colour panel.
        Globals.ValidateDecimalKeyPress(sender, e, False)
        If e.Handled OrElse Val(txtPrice.Text) < 0 Then
            StatusBar1.Text = "Please enter value greater than or equal to zero"
        End If
    End Sub

    Private Sub cboVLANFirst_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboVLANFirst.SelectedIndexChanged
        ' A period length change affects only that period's total.
        UpdateVLANDealLine(1)
    End Sub

    Private Sub cboVLANSecond_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboVLANSecond.SelectedIndexChanged
        UpdateVLANDealLine(2)
    End Sub

    Private Sub cboVLANThird_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboVLANThird.SelectedIndexChanged
        UpdateVLANDealLine(3)
    End Sub

#End Region

    ''' <summary>
    ''' Validate Entry
    ''' </summary>
    ''' <returns>True if valid entries, else false</returns>
    ''' <remarks>
    ''' Show error message in status bar
    ''' </remarks>
    Private Function ValidateEntry() As Boolean

        ' Checks run in order and stop at the first failure, focusing the offending control: price
        ' blank, non-numeric or negative; quantity 0, which non-numeric text also yields through
        ' Val, so that message comes first; item unknown or not of VLAN or Internet type; then the
        ' term split.
        If txtPrice.Text.Trim.Length = 0 Then
            'UAT 956
            Dim panel As CustomControl.ColorPanel = Me.sbpOfficeSetUpWizard
            panel.Text = "Invalid value, please enter positive numeric value"
            txtPrice.Focus()
            Return False
        ElseIf Not IsNumeric(txtPrice.Text.Trim) Then
            'UAT 956
            Dim panel As CustomControl.ColorPanel = Me.sbpOfficeSetUpWizard
            panel.Text = "Invalid value, please enter positive numeric value"
            txtPrice.SelectAll()
            txtPrice.Focus()
            Return False
        ElseIf CurrentSite.FormatDecimalValue(txtPrice.Text.Trim) < 0 Then
            'UAT 956
            Dim panel As CustomControl.ColorPanel = Me.sbpOfficeSetUpWizard
            panel.Text = "Invalid value, please enter positive numeric value"
            txtPrice.Focus()
            Return False
        ElseIf Me.Qty = 0 Then
            'UAT 886
            Dim panel As CustomControl.ColorPanel = Me.sbpOfficeSetUpWizard
            panel.Text = "Invalid value, please enter Quantity"
            txtQty.SelectAll()
            txtQty.Focus()
            Return False
        ElseIf Not IsNumeric(txtQty.Text.Trim) Then
            'UAT 886
            Dim panel As CustomControl.ColorPanel = Me.sbpOfficeSetUpWizard
            panel.Text = "Invalid value, please enter Unit Quantity"
            txtQty.SelectAll()
            txtQty.Focus()
            Return False
        Else
            'check the item code when clicking the OK button UAT 958
            _Item = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim)
            ' _Item is looked up again whatever was cached, so the OK path always uses the current
            ' code text.
            If _Item Is Nothing Then
                'UAT 956
                Dim panel As CustomControl.ColorPanel = Me.sbpOfficeSetUpWizard
                panel.Text = "Invalid Item Code, please select valid item code"
                txtItem.SelectAll()
                txtItem.Focus()
                Return False

            ElseIf Not (_Item.ItemType = OTIISItemType.VLAN Or _Item.ItemType = OTIISItemType.Internet) Then
                'UAT 956
                Dim panel As CustomControl.ColorPanel = Me.sbpOfficeSetUpWizard
                panel.Text = "Invalid Item Code, please select valid item code"
                txtItem.SelectAll()
                txtItem.Focus()
                Return False
            ElseIf SelectedTerm <> FirstTerm + SecondTerm + ThirdTerm Then
                'UAT 1321
                'UAT 956
                Dim panel As CustomControl.ColorPanel = Me.sbpOfficeSetUpWizard
                ' Example: a term of 12 passes with periods 6, 6 and 0 and fails with 6, 4 and 0.
                panel.Text = "Contract term does not match with the total of terms in the list."
                cboVLANFirst.Focus()
                Return False
            End If
        End If
        ' Reached only when every check passes.
        Return True
    End Function

End Class
