' Shows the current site's recurring charge items with a proposed mark-up, in one of two modes
' chosen by the entry method. Both entry methods fill the site fields, default the mark-up to 10,
' limit the date to the open period's recurring start, load the item view from the site and filter
' it; view-only entry also hides the processing controls and drops a grid column. The item view is
' the shared state: the category checkboxes, mark-up update, select-all, reset and apply all act
' on it. Apply passes the view, the exclude-deal flag and the chosen date to the site for
' processing.
Option Strict On
Option Explicit On 
Imports OTIISSystemLib
Public Class frmSelectRecurringChargeMarkUp
    Inherits System.Windows.Forms.Form

    Private Enum Mode
        MarkUp
        ViewOnly
    End Enum

    Private theView As RecurringItemView
    Private CurrentMode As Mode

    ''' <summary>
    ''' Val reads only leading numeric characters, so "12abc" gives 12 and text with no leading
    ''' number gives 0 rather than throwing.
    ''' </summary>
    Private ReadOnly Property MarkUpValue() As Decimal
        Get
            Return CDec(Val(txtMarkup.Text))
        End Get
    End Property

    Friend Sub ShowMarkUp()
        CurrentMode = Mode.MarkUp
        txtSite.Text = CurrentSite.SiteID
        txtSiteName.Text = CurrentSite.SiteName
        chkExcludeDeal.Checked = False
        ' This default of 10 is the mark-up used to build the initial view a few lines below.
        txtMarkup.Text = CStr(10)
        dtpMarkupDate.Value = CurrentSite.GetOpenPeriod.RecStartDate
        ' Value and MinDate get the same date, so the picker cannot go earlier than the open
        ' period's recurring start.
        dtpMarkupDate.MinDate = CurrentSite.GetOpenPeriod.RecStartDate

        ' Formatting runs before the view is bound, so text columns show values using the site's
        ' culture.
        FormatDataGrid()
        theView = CurrentSite.GetAllMarkUpRecurringItem(MarkUpValue)
        dgRecurringItem.DataSource = theView
        UpdateStatusBar()
        ' Filters the rows by the category checkboxes and puts the target item count in the status
        ' bar.
        ApplyFilter()
        txtMarkup.SelectAll()
        txtMarkup.Focus()
        Show()
    End Sub

    Friend Sub ShowMarkUpOnly()
        CurrentMode = Mode.ViewOnly
        txtSite.Text = CurrentSite.SiteID
        txtSiteName.Text = CurrentSite.SiteName
        chkExcludeDeal.Checked = False
        txtMarkup.Text = CStr(10)
        dtpMarkupDate.Value = CurrentSite.GetOpenPeriod.RecStartDate
        dtpMarkupDate.MinDate = CurrentSite.GetOpenPeriod.RecStartDate

        FormatDataGrid()
        theView = CurrentSite.GetAllMarkUpRecurringItem(MarkUpValue)
        dgRecurringItem.DataSource = theView
        UpdateStatusBar()
        ApplyFilter()
        txtMarkup.SelectAll()
        txtMarkup.Focus()

        ' In view-only mode the Select button takes the place of the hidden Apply button.
        btnSelect.Location = btnApply.Location
        btnApply.Visible = False
        btnSelectAll.Visible = False
        btnReset.Visible = False
        dtpMarkupDate.Enabled = False
        ' Removes this boolean column from the table style, so the view-only grid shows one fewer
        ' column than mark-up mode.
        DataGridTableStyle1.GridColumnStyles.Remove(DataGridBoolColumn2)
        Show()
    End Sub
    Private Sub UpdateStatusBar()
        StatusBarPanel2.Text = "No of clients exempt: " & CurrentSite.NoofClientExempt & " / " & CurrentSite.ClientCount
    End Sub

    Private Sub dgRecurringItem_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgRecurringItem.DoubleClick
        ' Only rows whose Apply flag is set open a form; AndAlso skips the item lookup when there
        ' is no current row (-1).
        If dgRecurringItem.CurrentRowIndex > -1 AndAlso theView.GetRecurringMarkUpItem(dgRecurringItem.CurrentRowIndex).Apply Then
            Select Case CurrentMode
                Case Mode.MarkUp
                    OpenNewPriceForm()
                Case Mode.ViewOnly
                    OpenRecurringMarkUpItem()
            End Select
        End If
    End Sub

    Private Sub OpenRecurringMarkUpItem()
        Dim frm As New frmRecurringMarkUpItem
        frm.MdiParent = MdiParent
        frm.ShowEdit(theView.GetRecurringMarkUpItem(dgRecurringItem.CurrentRowIndex))
    End Sub

    Private Sub OpenNewPriceForm()
        Dim frm As New frmNewPrice
        frm.MdiParent = MdiParent
        frm.ShowNewPrice(theView.GetRecurringMarkUpItem(dgRecurringItem.CurrentRowIndex))
    End Sub

    ''' <summary>
    ''' Walks every table style and sets the site culture only on text box columns; other column
    ''' styles keep their formatting.
    ''' </summary>
    Private Sub FormatDataGrid()
        Dim col As DataGridColumnStyle
        Dim TableStyle As DataGridTableStyle
        For Each TableStyle In dgRecurringItem.TableStyles
            For Each col In TableStyle.GridColumnStyles
                If TypeOf col Is DataGridTextBoxColumn Then
                    CType(col, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                End If
            Next
        Next
    End Sub

    Private Sub dgRecurringItem_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgRecurringItem.CurrentCellChanged
        If dgRecurringItem.CurrentRowIndex > -1 Then
            ' Selects the whole row whenever the current cell moves, so the highlight follows the
            ' cursor.
            dgRecurringItem.Select(dgRecurringItem.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnUpdateMarkUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateMarkUp.Click
        If ValidateMarkUp() Then
            ' Recalculates prices in the view with the validated mark-up, then refilters so the
            ' status bar count is refreshed.
            theView.UpdateMarkUpPrice(MarkUpValue)
            ApplyFilter()
        End If
    End Sub

    ''' <summary>
    ''' Rejects empty, non-numeric, zero and negative input; for example "0" passes IsNumeric but
    ''' fails the Val check, while "5" is accepted.
    ''' </summary>
    Private Function ValidateMarkUp() As Boolean
        If txtMarkup.Text.Trim.Length = 0 Then
            txtMarkup.Focus()
            StatusBarPanel1.Text = "Please enter numerice value"
            Return False
        ElseIf Not IsNumeric(txtMarkup.Text) Then
            txtMarkup.Focus()
            txtMarkup.SelectAll()
            StatusBarPanel1.Text = "Please enter numerice value"
            Return False
        ElseIf Val(txtMarkup.Text) <= 0 Then
            txtMarkup.Focus()
            txtMarkup.SelectAll()
            StatusBarPanel1.Text = "Please enter positive numerice value"
            Return False
        Else
            Return True
        End If
    End Function
    Private Sub ApplyFilter()
        ' TypeOf is False when theView is Nothing, so checkbox events raised before the view is
        ' loaded do nothing.
        If TypeOf theView Is RecurringItemView Then
            theView.SetRowFilter(chkExtension.Checked, chkHottdesk.Checked, chkSmartOffice.Checked, chkVirtual.Checked, chkRecurring.Checked)
            StatusBarPanel1.Text = "No of Target Items: " & theView.Count
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all five category checkboxes, so any change refilters the view.
    ''' </summary>
    Private Sub chkVirtual_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVirtual.CheckedChanged, chkSmartOffice.CheckedChanged, chkRecurring.CheckedChanged, chkHottdesk.CheckedChanged, chkExtension.CheckedChanged
        ApplyFilter()
    End Sub

    Private Sub btnException_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnException.Click
        Dim frm As New frmSelectClient
        frm.ShowAllClientsMarkUpDialog()
        ' Refreshes the exempt-client count after the client dialog is shown.
        UpdateStatusBar()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
        Dispose()
    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        Dim excludeDeal As Boolean
        Try
            ' At least one selected row is required before any processing or confirmation.
            If theView.SelectedRowCount <= 0 Then
                OTIISMessageBox.Show("Please select at lease one item", "Item Not Selected for Mark Up", _
                MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ' No is the default button, so pressing Enter cancels the run.
            If OTIISMessageBox.Show("Are you sure you wish to apply mark up for the current recurring allocations?", _
                 "Process Globals Mark Up", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                 MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                Cursor = Cursors.WaitCursor
                excludeDeal = chkExcludeDeal.Checked
                ' Only the date part of the picker value is passed, with the time dropped.
                CurrentSite.ProcesGlobalMarkUp(theView, excludeDeal, dtpMarkupDate.Value.Date)
                OTIISMessageBox.Show("Globals Mark Up has succesfully been completed", "Complete Processing Mark Up", _
                MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
        Finally
            ' Finally restores the cursor even when processing throws or the method exits early.
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        If TypeOf theView Is RecurringItemView Then
            ' Guarded like ApplyFilter so the button does nothing before a view exists.
            theView.ApplyAll()
        End If
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        If TypeOf theView Is RecurringItemView Then
            theView.ResetAll()
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Unlike a double-click, this opens the item form for the current row without checking its
        ' Apply flag.
        If dgRecurringItem.CurrentRowIndex > -1 Then
            OpenRecurringMarkUpItem()
        End If
    End Sub

    Private Sub txtMarkUp_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMarkup.KeyPress
        ' When the helper rejects the key it sets e.Handled, which blocks the character and
        ' triggers the message below.
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub
End Class
