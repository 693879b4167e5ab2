' A Windows Forms screen that lists the current site's deposit increases in a grid bound to a view
' object from CurrentSite. ShowDepositIncreaseView loads the view, sets up the grid columns and
' fills the client-type filter before showing the form. The search text and the client-type choice
' both narrow the view through UpdateView, and a chosen row opens in a separate frmDepositIncrease
' form. Edits stay pending in the view until Apply commits them with the note text, Undo reverts
' them, or the closing prompt decides what happens to them.
Imports OTIISSystemLib

Public Class frmSelectDepositIncrease

    ''' <summary>
    ''' Every handler shares this view, and Apply replaces it with a freshly fetched instance.
    ''' </summary>
    Private theView As DepositIncreaseView

    Friend Sub ShowDepositIncreaseView()

        txtNote.Text = String.Empty
        StatusBarPanel1.Text = String.Empty

        txtCriteria.Text = String.Empty
        txtSite.Text = CurrentSite.SiteID

        ' This has to run before FormatDataGrid, because the grid's column names are read from
        ' this view.
        theView = CurrentSite.GetDepositIncreaseView()
        dgDepositList.DataSource = theView

        FormatDataGrid()


        ' Get Client Type
        LoadClientType()

        txtPeriod.Text = theView.PeriodDesc
        Me.Show()

    End Sub
    Private Sub LoadClientType()
        Dim iCount As Integer
        cboType.Items.Clear()
        cboType.Items.Add("- View All -")
        ' The list is offset by one, so combo item i+1 holds client type i. UpdateView relies on
        ' this offset when it looks a type up.
        For iCount = 0 To theSystem.ClientTypeCount - 1
            cboType.Items.Add(theSystem.GetClientType(iCount).Description)
        Next
        ' After Clear the index is -1, so setting it to 0 raises SelectedIndexChanged. That runs
        ' UpdateView, which applies the first filter and shows the client count.
        cboType.SelectedIndex = 0
    End Sub

    Private Sub cboType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboType.SelectedIndexChanged
        Call UpdateView()
    End Sub

    Private Sub UpdateView()
        Dim oClientType As ClientType
        ' When nothing is selected, the filter is cleared and the search text is ignored.
        If cboType.SelectedIndex <= -1 Then
            theView.SetRowFilter(String.Empty)
            StatusBarPanel1.Text = "No of Clients:" & theView.Count

        ElseIf cboType.SelectedIndex = 0 Then
            ' Index 0 ("View All") filters by the trimmed, upper-cased search text only.
            theView.SetRowFilter(txtCriteria.Text.Trim.ToUpper)
            StatusBarPanel1.Text = "No of Clients:" & theView.Count
        Else
            ' The offset is undone here: for example, combo index 3 gives client type 2.
            oClientType = theSystem.GetClientType(cboType.SelectedIndex - 1)
            theView.SetRowFilter(txtCriteria.Text.Trim.ToUpper, oClientType)
            StatusBarPanel1.Text = "No of Clients:" & theView.Count
        End If

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Call UpdateView()
    End Sub

    Private Sub txtCriteria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call UpdateView()
        End If
    End Sub

    Private Sub FormatDataGrid()
        ' The three month columns take both their header and their mapping name from the view, so
        ' they follow the view's period.
        DataGridTextBoxColumn2.HeaderText = theView.colThreeMonthAgo
        DataGridTextBoxColumn2.MappingName = theView.colThreeMonthAgo
        DataGridTextBoxColumn3.HeaderText = theView.colTwoMonthAgo
        DataGridTextBoxColumn3.MappingName = theView.colTwoMonthAgo
        DataGridTextBoxColumn4.HeaderText = theView.colLastMonth
        DataGridTextBoxColumn4.MappingName = theView.colLastMonth

        Dim oCol As Object
        Dim oTableStyle As DataGridTableStyle
        For Each oTableStyle In dgDepositList.TableStyles
            For Each oCol In oTableStyle.GridColumnStyles
                If TypeOf oCol Is DataGridTextBoxColumn Then
                    ' Each text column formats its values with the site's culture.
                    CType(oCol, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                End If
            Next
        Next
    End Sub


    Private Sub dgDepositList_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgDepositList.CurrentCellChanged
        If dgDepositList.CurrentRowIndex > -1 Then
            ' The whole row is highlighted whenever the current cell moves within it.
            dgDepositList.Select(dgDepositList.CurrentRowIndex)
        End If
    End Sub

    Private Sub dgDepositList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgDepositList.DoubleClick
        If dgDepositList.CurrentRowIndex > -1 Then
            Dim oDepositIncrease As DepositIncrease = theView.GetDepositIncrease(dgDepositList.CurrentRowIndex)
            ' A double-click opens only rows whose Bill flag is False, while the Select button
            ' opens any row.
            If oDepositIncrease.Bill = False Then
                Dim form As New frmDepositIncrease()
                form.ShowDepositIncrease(oDepositIncrease)
            End If
        End If

    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If dgDepositList.CurrentRowIndex > -1 Then
            Dim form As New frmDepositIncrease()
            form.ShowDepositIncrease(theView.GetDepositIncrease(dgDepositList.CurrentRowIndex))
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUndo.Click
        theView.UndoChanges()


    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        theView.UpdateChanges(txtNote.Text)
        ' After committing, the view is fetched again and rebound so the grid shows the saved
        ' data.
        theView = CurrentSite.GetDepositIncreaseView()

        dgDepositList.DataSource = theView
    End Sub

    Private Sub frmSelectDepositIncrease_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' The prompt appears only when changes are pending. Yes commits them with the note, No
        ' discards them, and both let the form close. Cancel keeps the form open.
        If theView.HasChanges Then

            Select Case OTIISMessageBox.Show( _
                    "Data has been changed, yet not commited" & ControlChars.CrLf & _
                    "Do you wish to apply the changes?", _
                    "Apply Changes", _
                    MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

                Case Windows.Forms.DialogResult.Yes
                    theView.UpdateChanges(txtNote.Text)
                    e.Cancel = False
                    Me.Dispose()
                Case Windows.Forms.DialogResult.No
                    e.Cancel = False
                    Me.Dispose()
                Case Windows.Forms.DialogResult.Cancel
                    e.Cancel = True
            End Select
        End If
    End Sub

End Class
