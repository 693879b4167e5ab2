' Shows every wireless user account of the current site in a grid, lets the user sort and filter
' the list, and opens the chosen account for editing. ShowWirelessUsers loads the view into the
' grid and resets the search controls and status text before showing the form. The sort and search
' combos map their index onto a column name of the shared view. After an edit the view is
' reloaded, then the filter and the earlier sort are applied again.
Option Strict On
Option Explicit On 

Imports System.ComponentModel
Imports ValbeRel.CustomControl.DataGridFormat

Partial Public Class frmSelectWirelessUser
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Shared by all handlers and Nothing until ShowWirelessUsers runs, which is why the handlers
    ''' test it first.
    ''' </summary>
    Private theView As OTIISSystemLib.WirelessUserView

    Friend Sub ShowWirelessUsers()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The form must already have an MdiParent, because it is dereferenced here and again
            ' in Finally.
            Me.MdiParent.Cursor = Cursors.WaitCursor
            theView = CurrentSite.GetAllWilressUserAccount
            Me.dgWirelessUser.DataSource = theView
            Me.txtCriteria.Text = ""
            ' When the index actually changes, this raises cboSort_SelectedIndexChanged, which
            ' sorts the fresh view by Username.
            Me.cboSort.SelectedIndex = 0
            Me.cboSearch.SelectedIndex = 0

            UpdateStatusbar()

            Me.Show()
        Finally
            Me.Cursor = Cursors.Default
            Me.MdiParent.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub dgWirelessUser_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgWirelessUser.CurrentCellChanged
        ' Selects the whole row of the current cell, so the highlighted row is the one
        ' btnSelect_Click opens.
        If dgWirelessUser.CurrentRowIndex > -1 Then dgWirelessUser.Select(dgWirelessUser.CurrentRowIndex)
    End Sub
    Private Sub cboSort_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSort.SelectedIndexChanged
        If Not theView Is Nothing Then
            ' The item order in cboSort must match these cases; an index outside 0 to 5 leaves the
            ' sort unchanged.
            Select Case Me.cboSort.SelectedIndex
                Case 0
                    theView.Sort = "Username"
                Case 1
                    theView.Sort = "ClientID"
                Case 2
                    theView.Sort = "Firstname"
                Case 3
                    theView.Sort = "Lastname"
                Case 4
                    theView.Sort = "AltFirstname"
                Case 5
                    theView.Sort = "AltLastname"
            End Select
            Me.UpdateStatusbar()
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Me.ApplySearchCriteria()
    End Sub
    Private Sub ApplySearchCriteria()
        If Not theView Is Nothing Then
            Dim strHold As String
            ' The sort is saved before the filter is set and restored at the end, so filtering
            ' keeps the user's chosen order.
            strHold = theView.Sort

            Select Case Me.cboSearch.SelectedIndex
                Case 0
                    theView.SetRowFilter("Username") = Me.txtCriteria.Text.Trim
                Case 1
                    theView.SetRowFilter("ClientID") = Me.txtCriteria.Text.Trim
                Case 2
                    theView.SetRowFilter("Firstname") = Me.txtCriteria.Text.Trim
                Case 3
                    theView.SetRowFilter("Lastname") = Me.txtCriteria.Text.Trim
                Case 4
                    theView.SetRowFilter("AltFirstname") = Me.txtCriteria.Text.Trim
                Case 5
                    theView.SetRowFilter("AltLastname") = Me.txtCriteria.Text.Trim
            End Select
            theView.Sort = strHold
            Me.UpdateStatusbar()
        End If
    End Sub
    ''' <summary>
    ''' While the criteria box has focus, Enter runs the search; once it is left, Validating hands
    ''' Enter back to btnSelect.
    ''' </summary>
    Private Sub txtCriteria_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCriteria.GotFocus
        Me.AcceptButton = Me.btnSearch
    End Sub

    Private Sub txtCriteria_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCriteria.Validating
        Me.AcceptButton = Me.btnSelect
    End Sub
    Private Sub UpdateStatusbar()
        If Not Me.theView Is Nothing Then
            ' For example, a count of 5 gives "5 Wireless Accounts have been found".
            Select Case Me.theView.Count
                Case 0
                    Me.StatusBarPanel1.Text = "No record found"
                Case 1
                    Me.StatusBarPanel1.Text = "1 Wireless Account has been found"
                Case Is >= 2
                    Me.StatusBarPanel1.Text = Me.theView.Count & " Wireless Accounts have been found"
            End Select
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Handles both a double-click on the grid and the Select button.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgWirelessUser.DoubleClick, btnSelect.Click
        Dim strHold As String
        If dgWirelessUser.CurrentRowIndex > -1 Then
            ' The sort of the old view is kept because that view is replaced below.
            strHold = theView.Sort
            Dim wirelessUserEditor As New frmWirelessUser
            wirelessUserEditor.ShowEdit(Me.theView.GetWirelessUser(dgWirelessUser.CurrentRowIndex))
            theView = CurrentSite.GetAllWilressUserAccount
            Me.dgWirelessUser.DataSource = theView
            Me.ApplySearchCriteria()
            theView.Sort = strHold
            wirelessUserEditor.Dispose()
        End If

    End Sub
End Class
