' Drives a form that either creates a new CBS team allocation on the current site or edits one
' passed in. ShowAdd and ShowEdit set the mode and fill the controls, then LoadEndDate and
' LoadCBSClient run; they read CurrentMode and _CBSTeamAllocation, so those must be set first.
' Choosing a combo item loads _CBSClient and copies its note into the name box. The extension is
' chosen from a picker dialog or typed and checked when the box loses focus. On OK, ValidateEntry
' refreshes _Extension and _CBSClient, which btnOK_Click then passes to CurrentSite or writes into
' the edited allocation.
Imports OTIISSystemLib

Public Class frmCBSTeamAllocation

    ''' <summary>
    ''' Decides whether OK creates or updates, and whether choosing a client overwrites the
    ''' description.
    ''' </summary>
    Private CurrentMode As Mode
    Private _Extension As Extension
    Private _CBSClient As CBSClient
    ''' <summary>
    ''' Assigned only by ShowEdit; LoadEndDate treats Nothing as a new allocation that starts out
    ''' current.
    ''' </summary>
    Private _CBSTeamAllocation As CBSTeamAllocation

    Private Enum Mode
        Add
        Edit
    End Enum

#Region " Public Methods "

    Friend Sub ShowAdd()
        CurrentMode = mode.Add
        Me.txtCBSName.Text = String.Empty
        Me.txtExtension.Text = String.Empty
        Me.txtDescription.Text = String.Empty
        ' A new allocation starts on the server's clock, not the local machine's.
        Me.dtpStartDate.Value = OTIISServerTime()
        LoadEndDate()
        LoadCBSClient()
        Me.txtDescription.SelectAll()
        Me.StatusBarPanel1.Text = String.Empty
        Me.Show()
    End Sub

    Friend Sub ShowEdit(ByVal CBSTeamAllocation As CBSTeamAllocation)
        CurrentMode = mode.Edit
        _CBSTeamAllocation = CBSTeamAllocation
        Me.txtCBSName.Text = _CBSTeamAllocation.CBSCode
        Me.txtExtension.Text = _CBSTeamAllocation.ExtensionNo
        Me.txtDescription.Text = _CBSTeamAllocation.Description
        Me.dtpStartDate.Value = _CBSTeamAllocation.StartDate
        ' In edit mode the extension cannot be changed, so OK writes back the number that was
        ' loaded.
        Me.txtExtension.Enabled = False
        Me.txtExtension.ReadOnly = False
        Me.btnExtension.Enabled = False
        LoadEndDate()
        LoadCBSClient()
        Me.txtDescription.SelectAll()
        Me.StatusBarPanel1.Text = String.Empty
        Me.Show()
    End Sub

#End Region
#Region " Private Methods "

    ''' <summary>
    ''' Sets the Current box, whose CheckedChanged handler enables or disables the end date picker.
    ''' The stored end date is copied only when the allocation is not current; otherwise the picker
    ''' keeps its existing value.
    ''' </summary>
    Private Sub LoadEndDate()
        If _CBSTeamAllocation Is Nothing Then
            Me.chkCurrent.Checked = True
        Else
            Me.chkCurrent.Checked = _CBSTeamAllocation.IsCurrent
            If _CBSTeamAllocation.IsCurrent = False Then
                Me.dtpEndDate.Value = _CBSTeamAllocation.EndDate
            End If
        End If

    End Sub

    ''' <summary>
    ''' Adds client codes in index order, so a combo index can be passed straight to GetCBSClient.
    ''' For example, if the edited allocation's code matches client 2, index 2 is selected. With no
    ''' match, or in add mode, index 0 is selected. An empty list leaves nothing selected.
    ''' </summary>
    Private Sub LoadCBSClient()
        Dim ctr As Integer
        Dim iSelectedIndex As Integer = -1
        Me.cboCBSClient.Items.Clear()
        For ctr = 0 To CurrentSite.CBSTeamCount - 1
            Me.cboCBSClient.Items.Add(CurrentSite.GetCBSClient(ctr).CBSCode)
            ' After the loop, the name box holds the last client's note; in add mode the
            ' description does too. Selecting an index below raises SelectedIndexChanged, which
            ' replaces them with the chosen client's note.
            Me.txtCBSName.Text = CurrentSite.GetCBSClient(ctr).Note
            If CurrentMode = mode.Edit Then
                If CurrentSite.GetCBSClient(ctr).CBSCode = _CBSTeamAllocation.CBSCode Then
                    iSelectedIndex = ctr
                End If
            Else
                Me.txtDescription.Text = Me.txtCBSName.Text
            End If
        Next

        If Me.cboCBSClient.Items.Count > 0 Then
            If iSelectedIndex > -1 Then
                Me.cboCBSClient.SelectedIndex = iSelectedIndex
            Else
                Me.cboCBSClient.SelectedIndex = 0
            End If
        End If

    End Sub

    Private Sub cboCBSClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCBSClient.SelectedIndexChanged
        ' The index is -1 while the list is cleared, so nothing is looked up then.
        If cboCBSClient.SelectedIndex > -1 Then
            Me._CBSClient = CurrentSite.GetCBSClient(cboCBSClient.SelectedIndex)
            Me.txtCBSName.Text = _CBSClient.Note
            ' Only new allocations take the client note as their description, so an edited
            ' allocation keeps its stored text.
            If Me.CurrentMode = mode.Add Then
                Me.txtDescription.Text = _CBSClient.Note

            End If
        End If

    End Sub

    Private Sub chkCurrent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCurrent.CheckedChanged
        ' The end date can be entered only when the allocation is marked not current.
        Me.dtpEndDate.Enabled = (Me.chkCurrent.Checked = False)
    End Sub

    Private Sub btnExtension_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExtension.Click
        ' The result is read once ShowExtensions returns; the form is disposed on every path.
        Dim oForm As New frmSelectAvailableExtension
        oForm.StartPosition = FormStartPosition.CenterScreen
        oForm.ShowExtensions()
        If oForm.DialogResult = DialogResult.OK Then
            ' An in-use extension is refused here and the text box keeps its previous value.
            If oForm.Extension.IsInUse Then

                OTIISMessageBox.Show("This extension is currently in use", "Extension in Use", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                oForm.Dispose()
                Exit Sub

            End If
            Me.txtExtension.Text = oForm.Extension.ExtensionNo

        End If
        oForm.Dispose()

    End Sub

    Private Sub txtExtension_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtExtension.Validating

        ' Blank text is not checked here. An unknown number cancels validation, so focus stays in
        ' the box until it is fixed or cleared.
        If Me.txtExtension.Text.Trim().Length <> 0 Then
            Me._Extension = CurrentSite.Location.GetExtension(Me.txtExtension.Text.Trim())
            If _Extension Is Nothing Then
                OTIISMessageBox.Show("This is not a valid extension number", "Invalid Extension Number", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Me.txtExtension.SelectAll()
                Me.txtExtension.Focus()
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub txtExtension_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtExtension.KeyDown
        ' Alt+Z and F5 open the same picker as the button.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnExtension_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            btnExtension_Click(sender, e)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' ValidateEntry also sets _Extension and _CBSClient, which are used below.
        If ValidateEntry() = True Then
            If CurrentMode = Mode.Add Then
                ' The end date is passed only when the allocation is not current.
                If chkCurrent.Checked Then
                    CurrentSite.AddCBSTeamAllocation(_Extension, _CBSClient, txtDescription.Text, dtpStartDate.Value)
                Else
                    CurrentSite.AddCBSTeamAllocation(_Extension, _CBSClient, txtDescription.Text, dtpStartDate.Value, dtpEndDate.Value)
                End If
            ElseIf CurrentMode = Mode.Edit Then
                ' Edit mode updates the passed object in place; no CurrentSite method is called
                ' for it here.
                _CBSTeamAllocation.CBSCode = _CBSClient.CBSCode
                _CBSTeamAllocation.DepartmentCode = _CBSClient.DepartmentCode
                _CBSTeamAllocation.Description = Me.txtDescription.Text
                If chkCurrent.Checked Then
                    _CBSTeamAllocation.IsCurrent = True
                Else
                    _CBSTeamAllocation.EndDate = Me.dtpEndDate.Value
                End If
                _CBSTeamAllocation.StartDate = Me.dtpStartDate.Value
                _CBSTeamAllocation.ExtensionNo = Me.txtExtension.Text.Trim()
            End If
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure: a client must be selected and the
    ''' extension must exist on the location. In add mode only, the extension must also not be in
    ''' use, not be in the pool, and be available on the server. Missing input is reported in the
    ''' status bar, and availability problems in a message box.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If CboCBSCLient.SelectedIndex <= -1 Then
            Me.StatusBarPanel1.Text = "Please select CBS Code"
            Me.cboCBSClient.Focus()
            Return False
        ElseIf CurrentSite.Location.GetExtension(Me.txtExtension.Text.Trim()) Is Nothing Then
            Me.StatusBarPanel1.Text = "Please select a valid Extension"
            Me.txtExtension.SelectAll()
            Me.txtExtension.Focus()
            Return False
        Else
            Me._Extension = CurrentSite.Location.GetExtension(Me.txtExtension.Text.Trim())
            If _Extension Is Nothing Then
                OTIISMessageBox.Show("This is not a valid extension number", "Invalid Extension Number", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Me.txtExtension.SelectAll()
                Me.txtExtension.Focus()
                Return False
            ElseIf _Extension.IsInUse And CurrentMode = mode.Add Then
                OTIISMessageBox.Show("This extension is currently in use. Please check active extension", "Extension Not available", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Me.txtExtension.SelectAll()
                Me.txtExtension.Focus()
                Return False
            ElseIf _Extension.IsInPool And CurrentMode = mode.Add Then
                OTIISMessageBox.Show("This extension is currently reserved for online sales.", "Extension Not available", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Me.txtExtension.SelectAll()
                Me.txtExtension.Focus()
                Return False
            ElseIf Not _Extension.IsAvailableOnServer() And CurrentMode = mode.Add Then
                OTIISMessageBox.Show("This extension is currently in use in other site. Please check active extension", "Extension Not available", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Me.txtExtension.SelectAll()
                Me.txtExtension.Focus()
                Return False
            Else
                ' _CBSClient is reloaded from the current combo index so it matches the selection
                ' even if the selection event did not run.
                _CBSClient = CurrentSite.GetCBSClient(cboCBSClient.SelectedIndex)
                Return True
            End If
        End If
    End Function

#End Region

End Class
