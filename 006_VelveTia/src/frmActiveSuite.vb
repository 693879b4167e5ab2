' Shows a modal dialog that either allocates one of the current site's suites to a client as an
' active suite, or changes the review date of an existing lease or active suite. Each Show method
' sets the mode and fills the client fields and review date, then calls LoadSuite before opening
' the dialog. In add mode, the client comes from the typed code or from the selection dialog, and
' ValidateEntry checks both client and suite before the OK button allocates the suite. In the two
' edit modes, only the review date is written back.
Imports System.ComponentModel
Imports OTIISSystemLib

Public Class frmActiveSuite

#Region " Declarations "

    Private _Client As Client
    Private _Suite As Suite
    Private _Lease As Lease
    Private _ActiveSuite As ActiveSuite

#End Region

#Region " Properties "

    ''' <summary>
    ''' Must be set before LoadSuite runs, because LoadSuite, the suite selection handler and the OK
    ''' button all branch on it.
    ''' </summary>
    Private _CurrentMode As Mode

    Private Enum Mode
        Add
        Edit
        ActiveSuite
    End Enum

#End Region

#Region " Methods "

    Friend Sub ShowAdd()

        _CurrentMode = Mode.Add

        txtClient.Text = ""
        txtClientName.Text = ""
        ' AddMonths keeps the day of the month where it can and clamps it otherwise, so a server
        ' date of the 31st becomes the last day of a shorter target month.
        dtpDateToReview.Value = OTIISSystemLib.Globals.OTIISServerTime.Date.AddMonths(5)

        LoadSuite()

        StatusBarPanel1.Text = "Add Active Suite"

        ShowDialog()

    End Sub

    Friend Sub ShowEdit(ByVal Lease As Lease)

        _CurrentMode = Mode.Edit
        ' Assigned before LoadSuite, which reads _Lease.Suite in this mode to find the suite to
        ' preselect.
        _Lease = Lease

        txtClient.Text = _Lease.Client.ClientCode
        txtClientName.Text = _Lease.Client.CompanyName
        dtpDateToReview.Value = _Lease.DateToReview

        LoadSuite()

        txtClient.Enabled = False
        btnSearchClient.Enabled = False

        StatusBarPanel1.Text = "View Active Suite"
        dtpDateToReview.Focus()

        ShowDialog()

    End Sub

    ''' <summary>
    ''' LoadSuite only preselects a suite in Edit mode, so here the combo stays enabled and starts
    ''' on the first suite, but OK only saves the review date.
    ''' </summary>
    Friend Sub ShowEdit(ByVal ActiveSuite As ActiveSuite)

        _CurrentMode = Mode.ActiveSuite
        _ActiveSuite = ActiveSuite

        txtClient.Text = ActiveSuite.Client.ClientCode
        txtClientName.Text = ActiveSuite.Client.CompanyName
        dtpDateToReview.Value = ActiveSuite.DateToReview

        LoadSuite()

        txtClient.Enabled = False
        btnSearchClient.Enabled = False

        StatusBarPanel1.Text = "View Active Suite"
        dtpDateToReview.Focus()

        ShowDialog()

    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click

        Dim frmSelectClient As frmSelectClient

        Dim ClientCode As String = ""

        ' A code that already matches a client is not passed on, so the selection dialog opens
        ' unfiltered; unmatched text is passed as the starting code.
        If Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim) Is Nothing Then
            ClientCode = txtClient.Text.Trim
        End If

        frmSelectClient = New frmSelectClient
        frmSelectClient.ShowAllClientsDialog(ClientCode)

        If frmSelectClient.DialogResult = DialogResult.OK Then

            _Client = frmSelectClient.Client

            txtClient.Text = frmSelectClient.Client.ClientCode
            txtClientName.Text = frmSelectClient.Client.CompanyName

        End If

        frmSelectClient.Dispose()

        txtClient.Focus()

    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 both open the client search from the code box.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    Private Sub txtClient_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        If txtClient.Text.Trim.Length = 0 Then
            ' Dropping the resolved client when the box is emptied stops an earlier client from
            ' being allocated by mistake.
            _Client = Nothing
            txtClientName.Text = ""
        End If
    End Sub

    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        If txtClient.Text.Trim.Length > 0 Then
            ' Cancelling keeps focus in the box until the code matches a client or is cleared; on
            ' a match, the text is upper-cased so it agrees with the lookup.
            _Client = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
            If _Client Is Nothing Then
                StatusBarPanel1.Text = "Client not found in the System"
                txtClient.SelectAll()
                txtClient.Focus()
                e.Cancel = True
            Else
                txtClient.Text = txtClient.Text.ToUpper()
            End If
        Else
            e.Cancel = False
        End If
    End Sub

    Private Sub LoadSuite()

        Dim index As Integer
        Dim tmpIndex As Integer

        cboSuite.Items.Clear()

        ' Items are added in site index order, so a combo index can be passed straight to
        ' GetSuite; this mapping is relied on in two other places.
        For index = 0 To Globals.CurrentSite.SuiteCount - 1

            _Suite = Globals.CurrentSite.GetSuite(index)

            If _Suite.IsInUse Then
                cboSuite.Items.Add(_Suite.SuiteNo & " -" & _Suite.Client.ClientCode)
            Else
                cboSuite.Items.Add(_Suite.SuiteNo & " - Available")
            End If

            ' If no suite number matches the lease's suite, tmpIndex stays 0 and the first suite
            ' is shown.
            If _CurrentMode = Mode.Edit AndAlso _Suite.SuiteNo = _Lease.Suite.SuiteNo Then
                tmpIndex = index
            End If

        Next

        If cboSuite.Items.Count > 0 Then
            If _CurrentMode = Mode.Edit Then
                cboSuite.SelectedIndex = tmpIndex
                ' The lease's suite cannot be changed from this dialog.
                cboSuite.Enabled = False
            Else
                cboSuite.Enabled = True
                cboSuite.SelectedIndex = 0
            End If
        Else
            cboSuite.Enabled = False
        End If

    End Sub

    Private Sub cboSuite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSuite.SelectedIndexChanged
        If cboSuite.SelectedIndex > -1 Then
            If _CurrentMode = Mode.Add Then
                ' In the edit modes, _Suite is left as whatever LoadSuite last assigned and is not
                ' used again.
                _Suite = Globals.CurrentSite.GetSuite(cboSuite.SelectedIndex)
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        DialogResult = DialogResult.Cancel

        Hide()
        Close()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If ValidateEntry() Then

            If _CurrentMode = Mode.Add Then

                ' Only the date part of the picker value is stored, here and in both edit
                ' branches.
                _Suite.AllocateActiveSuite(_Client, dtpDateToReview.Value.Date)

            ElseIf _CurrentMode = Mode.Edit Then

                _Lease.DateToReview = dtpDateToReview.Value.Date

            ElseIf _CurrentMode = Mode.ActiveSuite Then

                _ActiveSuite.DateToReview = dtpDateToReview.Value.Date

            End If

            DialogResult = DialogResult.OK

            Hide()
            Close()

        End If

    End Sub

    Private Function ValidateEntry() As Boolean

        ' The edit modes only change the review date, so no client or suite checks apply.
        If _CurrentMode = Mode.Edit Or _CurrentMode = Mode.ActiveSuite Then
            Return True
        Else
            ' Looks up the trimmed code as typed; Validating has normally upper-cased it already.
            _Client = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim)

            If _Client Is Nothing Then

                StatusBarPanel1.Text = "Please select client"
                txtClient.SelectAll()
                txtClient.Focus()

                Return False

            ElseIf cboSuite.SelectedIndex <= -1 Then

                StatusBarPanel1.Text = "Please select suite"
                cboSuite.Focus()

                Return False

            Else

                ' The suite is fetched again by index so the allocation uses the entry selected
                ' when OK is pressed.
                _Suite = Globals.CurrentSite.GetSuite(cboSuite.SelectedIndex)

                ' An inactive suite is still listed as Available by LoadSuite, so this check is
                ' what rejects it.
                If _Suite.Active = False Then

                    StatusBarPanel1.Text = "Suite " & _Suite.SuiteNo & " is not currently activated"
                    cboSuite.SelectAll()
                    cboSuite.Focus()

                    Return False

                ElseIf _Suite.IsInUse = True Then

                    StatusBarPanel1.Text = "Suite " & _Suite.SuiteNo & " is already in use"
                    cboSuite.SelectAll()
                    cboSuite.Focus()

                    Return False

                Else

                    Return True

                End If

            End If

        End If

    End Function

#End Region

End Class
