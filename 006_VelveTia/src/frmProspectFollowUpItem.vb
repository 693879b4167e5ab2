Imports OTIISSystemLib

''' <summary>
''' Adds or edits a follow-up item (an action with a date, or a note) of an opportunity, as
''' frmFollowUpItem does for an enquiry.
''' </summary>
Public Class frmProspectFollowUpItem

    Private _Prospect As Prospect
    ''' <summary>
    ''' Nothing in add mode and set only by ShowEdit; btnOK_Click tests it to choose between adding
    ''' to _Prospect and updating this item.
    ''' </summary>
    Private _FollowUpItem As FollowUpItem

    Friend Sub ShowAdd(ByVal theProspect As Prospect)
        _Prospect = theProspect
        DTActionDate.Value = Today
        rbtnActionItem.Checked = True
        ' A new item cannot start out completed, so the box stays disabled in add mode.
        chkCompleted.Enabled = False
        lblMsg.Text = String.Empty
        Me.Text = "O.T.I.I.S -Add New Action Item-"
        ' Show is modeless and returns at once, after the form is visible, so focusing the text
        ' box afterwards takes effect.
        Show()
        txtActionItem.Focus()
    End Sub

    Friend Sub ShowEdit(ByVal theFollowUpItem As FollowUpItem)
        _FollowUpItem = theFollowUpItem
        txtActionItem.Text = theFollowUpItem.ActionItem
        rbtnActionItem.Checked = theFollowUpItem.IsActionItem
        rbtnNote.Checked = Not theFollowUpItem.IsActionItem
        ' A note keeps no meaningful date, so the picker shows today instead of the stored value.
        If theFollowUpItem.IsActionItem Then DTActionDate.Value = theFollowUpItem.ActionDate Else DTActionDate.Value = Today
        chkCompleted.Checked = theFollowUpItem.Completed
        lblMsg.Text = String.Empty
        Me.Text = "O.T.I.I.S -Edit Action Item-"
        Show()
    End Sub

    Private Sub rbtnActionItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnActionItem.CheckedChanged
        ' The picker is usable only for action items, which matches btnOK_Click storing the date
        ' on an edit only when the action option is checked.
        DTActionDate.Enabled = rbtnActionItem.Checked
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtActionItem.Text.Trim.Length = 0 Then
            lblMsg.Text = "Action Item cannot be blank"
            txtActionItem.Focus()
            Return
        End If
        If _FollowUpItem Is Nothing Then
            ' In add mode the picker's date is passed even when the item is a note.
            _Prospect.AddFollowUpItem(txtActionItem.Text, DTActionDate.Value, rbtnActionItem.Checked)
        Else
            ' The text is stored untrimmed, although only its trimmed length was checked above.
            _FollowUpItem.ActionItem = txtActionItem.Text
            _FollowUpItem.Completed = chkCompleted.Checked
            _FollowUpItem.IsActionItem = rbtnActionItem.Checked
            ' For a note the item's earlier ActionDate is left as it was rather than cleared.
            If rbtnActionItem.Checked Then _FollowUpItem.ActionDate = DTActionDate.Value
            ' Called only on the edit path, after all fields are updated.
            _FollowUpItem.UpdateAuditData()
        End If
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
