Imports OTIISSystemLib

''' <summary>
''' Adds or edits a task-timer group.
''' </summary>
Public Class frmTaskTimerGroup

    ''' <summary>
    ''' Set only by ShowEdit. Nothing means OK adds a new group.
    ''' </summary>
    Private _Group As TaskTimerGroup

    Friend Sub ShowAdd()
        lblMsg.Text = String.Empty
        Show()
        ' Focus comes after Show, because a control can take focus only once the form is visible.
        txtTitle.Focus()
    End Sub

    Friend Sub ShowEdit(ByVal theGroup As TaskTimerGroup)
        _Group = theGroup
        txtTitle.Text = theGroup.Title
        txtDescription.Text = theGroup.Description
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtTitle.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter Title"
            txtTitle.Focus()
            ' Return leaves the form open so the user can correct the title.
            Return
        End If
        ' Titles are compared case-insensitively against the trimmed input. The group being edited
        ' is skipped through Equals, so saving it with its own title does not count as a clash.
        For Each theGroup As TaskTimerGroup In theSystem.TaskTimerGroups
            If Not theGroup.Equals(_Group) AndAlso theGroup.Title.ToUpper = txtTitle.Text.Trim.ToUpper Then
                lblMsg.Text = txtTitle.Text.Trim & " is already existing in the system"
                txtTitle.Focus()
                Return
            End If
        Next
        If _Group Is Nothing Then
            theSystem.AddTaskTimerGroup(txtTitle.Text.Trim, txtDescription.Text.Trim)
        Else
            _Group.Title = txtTitle.Text.Trim
            _Group.Description = txtDescription.Text.Trim
        End If
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
