' Lets a user pick a client, shows how many recurring allocations of each kind it holds, and
' terminates all of its recurring charge allocations from a chosen date. A client is chosen either
' through the search dialog (button, Alt+Z or F5) or by typing a code that is checked when focus
' leaves the box. Both paths store the client in _Client, and LoadClientInfo then refreshes every
' display field from it. On OK, the client is looked up again, and a fixed chain of prompts
' follows: travel site, active suites, virtual office allocations, current period, then final
' confirmation. Several of these prompts can abort before TerminateRecurringAllocation runs.
Imports OTIISSystemLib
Imports OTIISSystemLib.Globals
Public Class frmTerminateClient
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the client being shown. It is set by the search dialog, by validation or by
    ''' ValidateEntry, and cleared when the code box is emptied; LoadClientInfo reads it.
    ''' </summary>
    Private _Client As Client
    Private _TerminationCode As VirtualTerminationCode

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region
    ''' <summary>
    ''' Resets the form each time it is opened and defaults the date to server time rather than the
    ''' local clock. Show returns at once, so the caller is not blocked.
    ''' </summary>
    Friend Sub ShowTerminate()
        txtClient.Text = ""
        txtClientName.Text = ""
        DTPTerminate.Value = OTIISServerTime()
        ResetRecurringDetails()
        StatusBarPanel1.Text = "Enter Date to terminate all recurring charge"
        Me.Show()
        txtClient.Focus()
    End Sub

    Private Sub ResetRecurringDetails()
        txtLease.Text = ""
        txtVirtual.Text = ""
        txtPhone.Text = ""
        txtSmartOffice.Text = ""
        txtRec.Text = ""
        txtHottdesk.Text = ""
    End Sub

    ''' <summary>
    ''' The typed text seeds the search, so a partial code narrows the list. Only an OK result
    ''' replaces _Client; cancelling keeps the previous selection.
    ''' </summary>
    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim myForm As New frmSelectClient
        myForm.ShowAllClientsDialog(txtClient.Text.Trim())
        If myForm.DialogResult = Windows.Forms.DialogResult.OK Then
            _Client = myForm.Client
            LoadClientInfo()
        End If
        myForm.Dispose()
        txtClient.Focus()
    End Sub

    ''' <summary>
    ''' Alt+Z and F5 both reuse the search button handler.
    ''' </summary>
    Private Sub txtClient_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Emptying the box drops the selected client so its old counts are not left on screen. A
    ''' non-empty change triggers no lookup here; that waits for Validating.
    ''' </summary>
    Private Sub txtClient_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        If txtClient.Text.Trim().Length = 0 Then
            _Client = Nothing
            LoadClientInfo()
        End If

    End Sub

    ''' <summary>
    ''' An empty box may be left freely. An unknown code sets e.Cancel, which keeps focus in the
    ''' box. The code is upper-cased before lookup, so "abc01" is searched as "ABC01".
    ''' </summary>
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        If txtClient.Text.Trim.Length <= 0 Then
            e.Cancel = False
            Exit Sub
        End If
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim().ToUpper())
        If _Client Is Nothing Then
            StatusBarPanel1.Text = "Client not found in the System"
            txtClient.SelectAll()
            txtClient.Focus()
            e.Cancel = True
            Exit Sub
        End If
        LoadClientInfo()
    End Sub
    ''' <summary>
    ''' Without a client, every field and the status bar are blanked. Otherwise the counts are shown
    ''' with CStr, and the status bar shows the code and the outstanding balance.
    ''' </summary>
    Private Sub LoadClientInfo()
        If _Client Is Nothing Then
            txtClient.Text = ""
            txtClientName.Text = ""
            txtClient.Text = ""
            txtLease.Text = ""
            txtVirtual.Text = ""
            txtPhone.Text = ""
            txtSmartOffice.Text = ""
            txtRec.Text = ""
            txtHottdesk.Text = ""
            StatusBarPanel1.Text = ""
            Exit Sub
        End If
        txtClient.Text = _Client.ClientCode
        txtClientName.Text = _Client.CompanyName
        txtClient.Text = _Client.ClientCode
        txtLease.Text = CStr(_Client.LeaseCount)
        txtVirtual.Text = CStr(_Client.VirtualMembershipCount)
        txtPhone.Text = CStr(_Client.ExtensionAllocationCount)
        txtSmartOffice.Text = CStr(_Client.SmartOfficeAllocationCount)
        txtRec.Text = CStr(_Client.RecurringAllocationCount)
        txtHottdesk.Text = CStr(_Client.HottdeskAllocationCount)
        StatusBarPanel1.Text = "CLIENT CODE: " & _Client.ClientCode & "  CURRENT BALANCE:" & CStr(_Client.GetCurrentOutStandingBalance())
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' For each YesNoCancel prompt, Cancel aborts the whole operation, while No carries on without
    ''' that step.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim msg As String
        Dim result As DialogResult
        If Not ValidateEntry() Then
            Exit Sub
        End If
        If _Client.OnTravel Then
            msg = _Client.ClientCode & " is currently on travel to " & _
                  _Client.TravellingSite.SiteName & "." & vbNewLine & _
                  "Do you want to locate this client to " & _Client.DefaultSite.SiteName & "?"
            result = OTIISMessageBox.Show(msg, "Client on Travel", _
                    MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            If result = Windows.Forms.DialogResult.Cancel Then Exit Sub
            If result = Windows.Forms.DialogResult.Yes Then
                _Client.ResetTravellingSite()
            End If
        End If

        ' Active suites are released as of the date part of the chosen termination date.
        If _Client.ActiveSuiteCount > 0 Then
            result = OTIISMessageBox.Show("Do you wish to release all active suites before terminating recurring charge?", "Release Active Suite", _
                     MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            If result = Windows.Forms.DialogResult.Cancel Then Exit Sub
            If result = Windows.Forms.DialogResult.Yes Then
                _Client.ReleaseAllActiveSuites(DTPTerminate.Value.Date)
            End If
        End If
        ' Yes opens the virtual sales termination form and then continues. No aborts, since the
        ' message says the termination cannot go ahead while these allocations remain.
        If _Client.VirtualsalesActiveCount > 0 Then
            msg = _Client.ClientCode & " currently has ongoing virtual office allocations." & vbNewLine & _
                       "You would need to terminate these virtual office allocations in order to terminate recurring charge." & vbNewLine & _
                       "Are you wish to terminate virtual office allocations?"
            result = OTIISMessageBox.Show(msg, "Terminate Sales Data", _
                     MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            Select Case result
                Case Windows.Forms.DialogResult.Yes
                    Dim frm = New frmTerminateVirtualSales
                    frm.ShowSales(_Client, DTPTerminate.Value.Date)
                Case Windows.Forms.DialogResult.No
                    Exit Sub
            End Select
        End If

        ' A date on or before the end of the open period needs an extra confirmation, which
        ' defaults to No. For example, if the period ends on the 31st and the chosen date is the
        ' 15th, this prompt appears.
        If DTPTerminate.Value.Date <= CurrentSite.GetOpenPeriod.EndDate Then
            msg = "The termination date is in the current period." & vbNewLine & _
              "Are you sure you wish to terminate recurring charge on this date?"
            result = OTIISMessageBox.Show(msg, "Terminate Recurring Charge", _
                    MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If result = Windows.Forms.DialogResult.No Then
                DTPTerminate.Focus()
                Exit Sub
            End If
        End If

        ' Cancel leaves the form open. No skips the termination but still closes the form. Yes
        ' passes the full picked value plus today's server date.
        result = OTIISMessageBox.Show("Are you sure to terminate all recurring charge allocation " & vbNewLine & _
                    "for " & _Client.CompanyName & " on " & DTPTerminate.Value.ToLongDateString() & " ?", "Terminate Recurring Charge",
                    MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If result = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        If result = Windows.Forms.DialogResult.Yes Then
            _Client.TerminateRecurringAllocation(DTPTerminate.Value, OTIISServerTime.Date)
        End If

        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Deactivates the credential of each contact that has one; contacts without a credential are
    ''' skipped.
    ''' </summary>
    Private Sub TerminateHottdeskAccont()
        Dim i As Integer
        Dim myContact As Contact
        For i = 0 To _Client.ContactCount - 1
            myContact = _Client.GetContact(i)
            If Not myContact.MyCredential Is Nothing Then
                myContact.MyCredential.Active = False
            End If
        Next
    End Sub


    ''' <summary>
    ''' Looks the client up again from the current text rather than relying on _Client, so OK acts
    ''' on whatever code is in the box. If none is found, it reports this, focuses the box and
    ''' returns False.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim())
        If _Client Is Nothing Then
            StatusBarPanel1.Text = "Client Not Found in the system"
            txtClient.SelectAll()
            txtClient.Focus()
            Return False
        End If
        Return True
    End Function

End Class
