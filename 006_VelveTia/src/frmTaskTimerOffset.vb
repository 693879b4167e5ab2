Imports OTIISSystemLib

''' <summary>
''' Adds the pricing offset of an item for a task-timer group in a country, or edits one.
''' </summary>
Public Class frmTaskTimerOffset

    Private _OffSet As TaskTimerOffSet
    Private _Country As Country
    ''' <summary>
    ''' Kept trimmed and upper-case. The same value is shown, checked against the item master and
    ''' used to add the offset.
    ''' </summary>
    Private _ItemCode As String

    Friend Sub ShowAdd(ByVal ItemCode As String, ByVal theCountry As Country)
        _ItemCode = ItemCode.Trim.ToUpper
        _Country = theCountry
        txtCountry.Text = theCountry.Description
        txtItemCode.Text = _ItemCode
        ' The combo entries follow the order of TaskTimerGroups. OK passes the selected index to
        ' GetTaskTimerGroup, so this relies on both using the same order.
        For Each theGroup As TaskTimerGroup In theSystem.TaskTimerGroups
            cboGroup.Items.Add(theGroup.Title)
        Next
        ' With no groups the combo stays at -1, and OK then asks for a group.
        If cboGroup.Items.Count > 0 Then cboGroup.SelectedIndex = 0
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Friend Sub ShowEdit(ByVal theOffSet As TaskTimerOffSet)
        _OffSet = theOffSet
        txtCountry.Text = theOffSet.Country.Description
        txtItemCode.Text = theOffSet.ItemCode
        ' Edit mode lists only the offset's own group and disables the combo, so the group cannot
        ' change. This index 0 is never used as a system index.
        cboGroup.Items.Add(theOffSet.TaskTimerGroup.Title)
        cboGroup.SelectedIndex = 0
        cboGroup.Enabled = False
        txtOffSet.Text = CStr(theOffSet.OffSet)
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Private Sub txtOffSet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOffSet.KeyPress
        ValidateDecimalKeyPress(sender, e, True)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not IsNumeric(txtOffSet.Text) Then
            lblMsg.Text = "Please enter the offset"
            txtOffSet.Focus()
        ElseIf _OffSet Is Nothing AndAlso theSystem.GetItemMasterByCode(_ItemCode) Is Nothing Then
            lblMsg.Text = _ItemCode & " is not an item in the system"
        ElseIf _OffSet Is Nothing AndAlso cboGroup.SelectedIndex < 0 Then
            lblMsg.Text = "Please select Task Timer Group"
        Else
            If _OffSet Is Nothing Then
                ' The item is looked up again by code after the check above has passed.
                _Country.AddTaskTimerOffSet(theSystem.GetItemMasterByCode(_ItemCode), theSystem.GetTaskTimerGroup(cboGroup.SelectedIndex), CDec(txtOffSet.Text))
            Else
                ' Editing changes only the offset amount.
                _OffSet.OffSet = CDec(txtOffSet.Text)
            End If
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
