Imports OTIISSystemLib

''' <summary>
''' Adds a security group or renames one. Its menu access is set in frmSecurity.
''' </summary>
Public Class frmSecurityGroup

    ''' <summary>
    ''' Nothing when opened through ShowAdd; btnOK_Click uses that to add a group rather than rename
    ''' this one.
    ''' </summary>
    Private _Group As SecurityGroup

    Friend Sub ShowAdd()
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Friend Sub ShowEdit(ByVal theGroup As SecurityGroup)
        _Group = theGroup
        txtGroupName.Text = theGroup.GroupName
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtGroupName.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter Group Name"
            txtGroupName.Focus()
            Return
        End If
        ' Compares the trimmed input and each stored name in upper case, so "Sales" clashes with
        ' "SALES". The group being edited is skipped, so a rename that only changes case, such as
        ' "sales" to "Sales", is allowed.
        For x As Integer = 0 To theSystem.SecuirytGroupCount - 1
            If theSystem.GetSecurityGroup(x) IsNot _Group AndAlso theSystem.GetSecurityGroup(x).GroupName.ToUpper = txtGroupName.Text.Trim.ToUpper Then
                lblMsg.Text = txtGroupName.Text.Trim & " is already existing in the system"
                txtGroupName.Focus()
                Return
            End If
        Next
        If _Group Is Nothing Then
            ' In add mode _Group is Nothing, so the loop above compares against every existing
            ' group.
            theSystem.AddSecurityGroup(txtGroupName.Text.Trim)
        Else
            _Group.GroupName = txtGroupName.Text.Trim
        End If
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
