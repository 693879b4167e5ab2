Imports OTIISSystemLib

''' <summary>
''' Adds an item that can be booked, or edits its description.
''' </summary>
Public Class frmBookingItemMaster

    ''' <summary>
    ''' Set only by ShowEdit. Nothing means the form is adding a new booking item.
    ''' </summary>
    Private _BookingItemMaster As BookingItemMaster
    ''' <summary>
    ''' Used only in add mode. It stays Nothing until a typed code matches an item master.
    ''' </summary>
    Private _Item As ItemMaster

    Friend Sub ShowAdd()
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Friend Sub ShowEdit(ByVal theBookingItemMaster As BookingItemMaster)
        _BookingItemMaster = theBookingItemMaster
        txtItem.Text = theBookingItemMaster.ItemCode
        ' The code cannot be changed in edit mode, so only the description is editable there.
        txtItem.ReadOnly = True
        txtItemName.Text = theBookingItemMaster.ItemName
        txtDescription.Text = theBookingItemMaster.Description
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Private Sub txtItem_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtItem.Validating
        If _BookingItemMaster Is Nothing Then
            ' The code is trimmed and upper-cased before the lookup, so " abc " searches for
            ' "ABC". An unknown code clears the name and leaves _Item as Nothing, which blocks OK.
            _Item = theSystem.GetItemMasterByCode(txtItem.Text.Trim.ToUpper)
            If _Item Is Nothing Then txtItemName.Text = String.Empty Else txtItemName.Text = _Item.ItemName
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' In add mode OK needs a matched item. In edit mode the existing item is kept.
        If _BookingItemMaster Is Nothing AndAlso _Item Is Nothing Then
            lblMsg.Text = "Please enter an item code"
            txtItem.Focus()
        ElseIf txtDescription.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter Description"
            txtDescription.Focus()
        Else
            If _BookingItemMaster Is Nothing Then
                theSystem.AddBookingItemMaster(_Item, txtDescription.Text.Trim)
            Else
                ' Edit mode changes the existing object in place. Nothing new is added to
                ' theSystem.
                _BookingItemMaster.Description = txtDescription.Text.Trim
            End If
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
