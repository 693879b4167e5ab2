' Dialog for adding a proposed virtual package line to a caller's list, or for changing the
' quantity and price of an existing one. ShowAdd keeps the caller's ArrayList, ShowEdit keeps the
' package being changed, and each sets the mode before opening the form modally. The OK handler
' runs ValidateEntry first. Only if it passes does the handler append a new package or write back
' to the edited one. The search button and the key-press handlers fill and filter the text boxes,
' and every rejection is reported in the status bar.
Imports OTIISSystemLib

Public Class frmProposedVirtualPackage
    Private Enum Mode
        Add
        Edit
    End Enum

    Private _Package As ProposedVirtualPackage
    Private _PackageList As ArrayList
    Private _Item As AvailableItem
    ''' <summary>
    ''' Decides which of _PackageList or _Package the OK and validation code uses; each Show method
    ''' sets only the one its mode needs.
    ''' </summary>
    Private CurrentMode As Mode

    Friend Sub ShowAdd(ByVal PackageList As ArrayList)
        _PackageList = PackageList
        Me.CurrentMode = Mode.Add
        Me.txtItem.Text = String.Empty
        Me.btnSearchItem.Enabled = True
        Me.txtItemName.Text = String.Empty
        ' Quantity defaults to one for a new line.
        Me.txtQty.Text = 1
        Me.txtPrice.Text = String.Empty
        Me.StatusBarPanel1.Text = String.Empty
        MyBase.ShowDialog()
    End Sub

    Friend Sub ShowEdit(ByVal Package As ProposedVirtualPackage)
        _Package = Package
        Me.CurrentMode = Mode.Edit
        Me.txtItem.Text = Package.ItemCode
        ' Item lookup is locked in edit mode because OK writes back only price and quantity.
        Me.btnSearchItem.Enabled = False
        Me.txtItemName.Text = Package.Description
        Me.txtQty.Text = Package.Qty
        Me.txtPrice.Text = Package.Price
        Me.StatusBarPanel1.Text = String.Empty
        MyBase.ShowDialog()
    End Sub

    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim objFrmSearchItem As New frmSearchItem
        objFrmSearchItem.ShowAllVirtualItems(Me.txtItem.Text.Trim)
        ' If the search is not accepted, the current field values stay as they are.
        If objFrmSearchItem.DialogResult = Windows.Forms.DialogResult.OK Then
            _Item = objFrmSearchItem.SelectedItem
            ' An accepted search with no selected item clears the item, name and price boxes.
            If Not _Item Is Nothing Then
                Me.txtPrice.Text = _Item.CurrentPrice()
                Me.txtItem.Text = _Item.ItemCode
                Me.txtItemName.Text = _Item.ItemName
            Else
                Me.txtItem.Text = String.Empty
                Me.txtPrice.Text = String.Empty
                Me.txtItemName.Text = String.Empty
            End If
        End If
        objFrmSearchItem.Dispose()
        Me.txtItem.Focus()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            If Me.CurrentMode = Mode.Add Then
                ' _Item here is the item ValidateEntry just resolved from the typed code.
                _PackageList.Add(New ProposedVirtualPackage(_Item, Me.txtQty.Text.Trim, Me.txtPrice.Text))
            ElseIf Me.CurrentMode = Mode.Edit Then
                _Package.Price = Me.txtPrice.Text.Trim
                _Package.Qty = Me.txtQty.Text.Trim
            End If
            Me.Close()
            MyBase.Dispose()
        End If
    End Sub

    Private Function ValidateEntry() As Boolean
        If Me.CurrentMode = Mode.Add Then
            'check if the item already added
            For Each Package As ProposedVirtualPackage In _PackageList
                ' The match ignores case and surrounding spaces, so " abc" in the box collides
                ' with a listed "ABC".
                If Package.ItemCode.Trim.ToUpper = Me.txtItem.Text.Trim.ToUpper Then
                    Me.StatusBarPanel1.Text = "This item is already added in the list"
                    Me.txtItem.SelectAll()
                    Me.txtItem.Focus()
                    Return False
                End If
            Next
            'check if the item exist i the data
            _Item = Globals.CurrentSite.GetAvailableItemByCode(Me.txtItem.Text.Trim)
            ' _Item was just re-fetched from the typed code, replacing any item picked in the
            ' search dialog, so the added package always matches the code in the text box.
            If _Item Is Nothing Then
                Me.StatusBarPanel1.Text = "Item not found in the system"
                Me.txtItem.SelectAll()
                Me.txtItem.Focus()
                Return False
            End If
        End If
        'check if the price is valid
        If Me.txtPrice.Text.Trim.Length = 0 Then
            Me.StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            Me.txtPrice.Focus()
            Return False
        ElseIf Not IsNumeric(Me.txtPrice.Text.Trim) Then
            Me.StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            Me.txtPrice.Focus()
            Return False
        ElseIf Val(Me.txtPrice.Text.Trim) < 0 Then
            Me.StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            Me.txtPrice.Focus()
            Return False
        End If
        'check if the qty valid
        If Me.txtQty.Text.Trim.Length = 0 Then
            Me.StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            Me.txtQty.Focus()
            Return False
        ElseIf Not IsNumeric(Me.txtQty.Text.Trim) Then
            Me.StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            Me.txtQty.Focus()
            Return False
        ElseIf Val(Me.txtQty.Text.Trim) <= 0 Then
            Me.StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            Me.txtQty.Focus()
            Return False
        ElseIf InStr(Me.txtQty.Text, ".") > 0 Then
            Me.StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            Me.txtQty.SelectAll()
            Me.txtQty.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub txtQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress
        ' When the helper marks the key as handled, the keystroke is dropped and the status bar
        ' explains why.
        ValidateIntegerKeyPress(sender, e)
        If e.Handled Then
            Me.StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ' Same pattern as the quantity box, using the decimal filter for price.
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            Me.StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub
End Class
