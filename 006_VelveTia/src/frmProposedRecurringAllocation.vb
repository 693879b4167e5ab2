''' <summary>
''' Dialog for adding a proposed recurring charge to a proposed contact view, or for editing an
''' existing proposed recurring allocation in place. ShowAdd or ShowEdit must be the entry point:
''' each sets the mode and the target object, fills the controls and shows the form modally. On OK,
''' ValidateEntry gates the save, then the mode picks between adding charges to the contact view and
''' writing the edited fields back onto the allocation. The status-bar panel that shows validation
''' messages is rebuilt by LoadColorPanel on every show, before any handler writes to it.
''' </summary>
Public Class frmProposedRecurringAllocation
    ''' <summary>
    ''' Set only by ShowAdd; Add mode calls its charge methods.
    ''' </summary>
    Private _ProposedContactList As OTIISSystemLib.ProposedContactView
    ''' <summary>
    ''' Set only by ShowEdit; UpdateProposedRecurringAllocation changes this object in place, so the
    ''' caller sees the edits through its own reference.
    ''' </summary>
    Private _ProposedRecurringAllocation As OTIISSystemLib.ProposedRecurringAllocation
    Private CurrentMode As Mode
    ''' <summary>
    ''' Replaces the user's note on the separate first-month charge that
    ''' CreateProposedRecurringAllocation adds.
    ''' </summary>
    Private Const NoteForFirstMonth As String = "First Month Charge"

    Private Enum Mode
        Add
        Edit
    End Enum

#Region "Property"
    ''' <summary>
    ''' Drops the time of day so later month arithmetic and comparisons work on whole dates.
    ''' </summary>
    Private ReadOnly Property StartDate() As Date
        Get
            Return dtpStart.Value.Date
        End Get
    End Property
    Private ReadOnly Property EndDate() As Date
        Get
            Return dtpEnd.Value.Date
        End Get
    End Property
    Private ReadOnly Property Price() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtPrice.Text.Trim)
        End Get
    End Property
    Private ReadOnly Property ListPrice() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtListPrice.Text.Trim)
        End Get
    End Property
    ''' <summary>
    ''' Val reads the leading number and CInt rounds it, so "3.7" gives 4.
    ''' </summary>
    Private ReadOnly Property Qty() As Integer
        Get
            Return CInt(Val(txtQty.Text.Trim))
        End Get
    End Property
    ''' <summary>
    ''' Looks the item up by its trimmed, upper-cased code; ValidateEntry treats a Nothing result as
    ''' no valid item.
    ''' </summary>
    Private ReadOnly Property SelectedItem() As OTIISSystemLib.AvailableItem
        Get
            Return CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
        End Get
    End Property

    Private ReadOnly Property MyProposedContactView() As OTIISSystemLib.ProposedContactView
        Get
            Return _ProposedContactList
        End Get
    End Property
    Private ReadOnly Property MyProposedRecurringAllocation() As OTIISSystemLib.ProposedRecurringAllocation
        Get
            Return _ProposedRecurringAllocation
        End Get
    End Property
#End Region

#Region "Subs"
    Friend Sub ShowAdd(ByVal ProposedContactList As OTIISSystemLib.ProposedContactView, ByVal StartDate As Date, ByVal BaseTerm As Integer)
        ' Must run first so sbpRecurringAllocation exists before any key handler or validation
        ' writes a message to it.
        Me.LoadColorPanel()

        Me.CurrentMode = Mode.Add
        _ProposedContactList = ProposedContactList

        dtpStart.Value = StartDate
        ' Default term ends the day before the same date BaseTerm months later, e.g. start 15 Jan
        ' with BaseTerm 12 ends 14 Jan of the next year.
        dtpEnd.Value = StartDate.AddMonths(BaseTerm).AddDays(-1)
        txtPrice.Text = String.Empty
        txtListPrice.Text = String.Empty
        txtNote.Text = String.Empty
        txtQty.Text = 1
        chkMarkUp.Checked = True

        StatusBarPanel1.Text = String.Empty
        txtItem.Text = String.Empty
        chkCurrent.Checked = True

        Me.ShowDialog()
    End Sub
    Friend Sub ShowEdit(ByVal ProposedRecurringAllocation As OTIISSystemLib.ProposedRecurringAllocation)
        Me.LoadColorPanel()

        Me.CurrentMode = Mode.Edit
        _ProposedRecurringAllocation = ProposedRecurringAllocation

        With MyProposedRecurringAllocation
            dtpStart.Value = .StartDate
            chkCurrent.Checked = .IsCurrent
            If Not .IsCurrent Then
                dtpEnd.Value = .EndDate
            Else
                ' A current allocation has no stored end, so a 12-month default is shown; it is
                ' not saved, because the update writes EndDate only when the allocation is not
                ' current.
                dtpEnd.Value = .StartDate.AddMonths(12).AddDays(-1)
            End If

            txtItem.Enabled = False
            btnSearchItem.Enabled = False

            ' The first-month split choice applies only when creating, so it is disabled and
            ' hidden in Edit mode.
            rbtnNo.Enabled = False
            rbtnYes.Enabled = False
            rbtnNo.Visible = False
            rbtnYes.Visible = False
            lbl1stMonthFull.Visible = False

            txtPrice.Text = .Price
            txtListPrice.Text = .ListPrice
            txtNote.Text = .Note
            txtQty.Text = .Qty
            chkMarkUp.Checked = .AcceptMarkUp

            StatusBarPanel1.Text = String.Empty
            txtItem.Text = .ItemCode
        End With

        Me.ShowDialog()
    End Sub
#End Region

#Region "Events"
    Private Sub chkCurrent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCurrent.CheckedChanged
        ' A current (open-ended) charge has no end date, so the picker is locked while the box is
        ' checked.
        dtpEnd.Enabled = Not chkCurrent.Checked
        If chkCurrent.Checked AndAlso CurrentMode = Mode.Add Then
            Me.rbtnYes.Checked = True
            Me.rbtnNo.Checked = False
        End If
    End Sub
    Private Sub txtQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress
        ValidateIntegerKeyPress(sender, e)
        If e.Handled Then
            sbpRecurringAllocation.Text = "Please enter numeric value"
            Exit Sub
        End If
    End Sub
    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            sbpRecurringAllocation.Text = "Please enter numeric value"
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Handles changes to both quantity and price so the total stays equal to qty × price, and
    ''' clears it while either value is not numeric.
    ''' </summary>
    Private Sub txtQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQty.TextChanged, txtPrice.TextChanged
        If IsNumeric(txtQty.Text.Trim) AndAlso IsNumeric(txtPrice.Text.Trim) Then
            txtTotalPrice.Text = CurrentSite.FormatDecimalValue(Val(txtQty.Text) * (Val(txtPrice.Text)))
        Else
            txtTotalPrice.Text = String.Empty
        End If
    End Sub
    Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown
        ' Alt+Z and F5 both open the same item search as the search button.
        If e.Alt And e.KeyCode = Keys.Z Then
            Me.SearchRecurringItem()
            Exit Sub
        End If

        If e.KeyCode = Keys.F5 Then
            SearchRecurringItem()
            Exit Sub
        End If
    End Sub
    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        SearchRecurringItem()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Close then Dispose, so this instance cannot be shown again; each Add or Edit needs a new
        ' form.
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Nothing is saved and the dialog stays open until every check in ValidateEntry passes.
        If Me.ValidateEntry Then
            If CurrentMode = Mode.Add Then
                Me.CreateProposedRecurringAllocation()
            ElseIf CurrentMode = Mode.Edit Then
                Me.UpdateProposedRecurringAllocation()
            End If
            Me.Close()
            Me.Dispose()
        End If
    End Sub
#End Region

#Region "Privates"
    Private Sub SearchRecurringItem()
        Dim frmSearchItem As New frmSearchItem
        ' The search is seeded with whatever is typed; on OK, the item code and both price boxes
        ' take the item's current price, replacing any price the user typed.
        frmSearchItem.ShowAllRecurringItemsWithoutDiffType(txtItem.Text.Trim)
        If frmSearchItem.DialogResult = Windows.Forms.DialogResult.OK Then
            txtItem.Text = frmSearchItem.SelectedItem.ItemCode
            txtListPrice.Text = frmSearchItem.SelectedItem.CurrentPrice()
            txtPrice.Text = frmSearchItem.SelectedItem.CurrentPrice()
        End If
        txtItem.Focus()
        frmSearchItem.Dispose()
    End Sub
    ''' <summary>
    ''' With rbtnYes, a fixed-term charge is split around the first month. Example: start 10 Mar
    ''' gives a one-month end of 9 Apr. An end of 1 Apr adds one charge to 1 Apr. An end of exactly
    ''' 9 Apr adds only a first-month charge. An end of 30 Jun adds a first-month charge plus a
    ''' charge from 10 Apr to 30 Jun.
    ''' </summary>
    Private Sub CreateProposedRecurringAllocation()
        If rbtnYes.Checked Then
            If chkCurrent.Checked Then
                ' A current charge is added without an end date, whichever radio button is chosen.
                Me.MyProposedContactView.AddProposedRecurringCharge(SelectedItem, StartDate, Price, ListPrice, Qty, txtNote.Text, chkMarkUp.Checked)
            Else
                ' Shorter than one full month, so there is no separate first-month charge; the
                ' period is added as one dated charge.
                If EndDate < Me.StartDate.AddMonths(1).AddDays(-1) Then
                    Me.MyProposedContactView.AddProposedRecurringCharge(Me.SelectedItem, Me.StartDate, Me.EndDate, Me.Price, Me.ListPrice, Me.Qty, Me.txtNote.Text, Me.chkMarkUp.Checked)
                ElseIf EndDate = Me.StartDate.AddMonths(1).AddDays(-1) Then
                    Me.MyProposedContactView.AddFirstMonthProposedRecurringCharge(Me.SelectedItem, Me.StartDate, Me.Price, Me.ListPrice, Me.Qty, NoteForFirstMonth, chkMarkUp.Checked)
                Else
                    Me.MyProposedContactView.AddFirstMonthProposedRecurringCharge(Me.SelectedItem, Me.StartDate, Me.Price, Me.ListPrice, Me.Qty, NoteForFirstMonth, chkMarkUp.Checked)
                    ' The remainder starts one calendar month after the start, right after the
                    ' first-month charge's period, and keeps the user's note.
                    Me.MyProposedContactView.AddProposedRecurringCharge(Me.SelectedItem, Me.StartDate.AddMonths(1), Me.EndDate, Me.Price, Me.ListPrice, Me.Qty, Me.txtNote.Text, Me.chkMarkUp.Checked)
                End If
            End If
            Exit Sub
        Else
            If chkCurrent.Checked Then
                Me.MyProposedContactView.AddProposedRecurringCharge(SelectedItem, StartDate, Price, ListPrice, Qty, txtNote.Text, chkMarkUp.Checked)
            Else
                Me.MyProposedContactView.AddProposedRecurringCharge(SelectedItem, StartDate, EndDate, Price, ListPrice, Qty, txtNote.Text, chkMarkUp.Checked)
            End If
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Writes the edited values back onto the allocation passed to ShowEdit; the item code cannot
    ''' change because its controls are disabled in Edit mode.
    ''' </summary>
    Private Sub UpdateProposedRecurringAllocation()
        With Me.MyProposedRecurringAllocation
            .AcceptMarkUp = chkMarkUp.Checked
            .Note = txtNote.Text()
            .Price = CurrentSite.FormatDecimalValue(txtPrice.Text)
            .Qty = CInt(txtQty.Text)
            .StartDate = dtpStart.Value.Date
            If Not chkCurrent.Checked Then
                .EndDate = dtpEnd.Value.Date
            Else
                .IsCurrent = True
            End If
        End With
    End Sub
#End Region

    Friend WithEvents sbpRecurringAllocation As ValbeRel.CustomControl.ColorPanel
#Region "Colored Panel"
    Private Sub LoadColorPanel()
        ' Clearing first stops repeated shows from stacking extra panels; the owner-drawn panel
        ' paints its text in red and springs to fill the bar.
        Me.StatusBar1.Panels.Clear()
        Me.sbpRecurringAllocation = New ValbeRel.CustomControl.ColorPanel(Me.StatusBar1)
        StatusBar1.Panels.Add(sbpRecurringAllocation)
        With sbpRecurringAllocation
            .ForeColor = Color.Red
            .Style = StatusBarPanelStyle.OwnerDraw
            .BorderStyle = StatusBarPanelBorderStyle.Sunken
            .AutoSize = StatusBarPanelAutoSize.Spring
        End With
    End Sub
#End Region

    ''' <summary>
    ''' Checks run in order, and the first failure shows its message, focuses the offending control
    ''' and returns False. Price may be zero, but quantity must be above zero.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper) Is Nothing Then
            sbpRecurringAllocation.Text = "Invalid Item, please select an item for recurring charge"
            txtItem.Focus() : txtItem.SelectAll()

            Return False

        ElseIf txtPrice.Text.Trim.Length < 0 Then
            sbpRecurringAllocation.Text = "Invalid value, please enter price greater than or equal to zero"
            txtPrice.SelectAll() : txtPrice.Focus()

            Return False

        ElseIf Not IsNumeric(txtPrice.Text.Trim) OrElse Val(txtPrice.Text.Trim) < 0 Then
            sbpRecurringAllocation.Text = "Invalid value, please enter value greater than or equal to zero"
            txtPrice.SelectAll() : txtPrice.Focus()

            Return False

        ElseIf txtQty.Text.Trim.Length = 0 Then
            sbpRecurringAllocation.Text = "Invalid value, please enter value greater than zero"
            txtQty.Focus()
            txtQty.SelectAll()

            Return False


        ElseIf Not IsNumeric(txtQty.Text.Trim) OrElse Val(txtQty.Text.Trim) <= 0 Then
            sbpRecurringAllocation.Text = "Invalid value, please enter value greater than zero"
            txtQty.Focus()
            txtQty.SelectAll()

            Return False

        ElseIf Not Me.chkCurrent.Checked AndAlso Me.dtpEnd.Value < Me.dtpStart.Value Then
            sbpRecurringAllocation.Text = "Invalid Entry. End date cannot be prior to the start date"
            ' Resets the end to one month minus a day after the start, e.g. start 10 Mar becomes 9
            ' Apr. The entry is still rejected, so the user sees the corrected date before
            ' pressing OK again.
            dtpEnd.Value = dtpStart.Value.AddMonths(1).AddDays(-1)

            Return False

        Else
            Return True

        End If
    End Function
End Class
