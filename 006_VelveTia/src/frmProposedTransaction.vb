' Drives a modal dialog for adding or editing one proposed transaction. ShowAdd or ShowEdit fills
' the fields and opens the dialog, and the field values are read back through the private
' properties. Changes to price or quantity recompute the billing amount, and the search buttons
' fill the item and activity codes. On OK, ValidateEntry checks the fields in order. The entry
' then goes either to the contact view (Add) or straight onto the held transaction (Edit).
Imports System.ComponentModel

Public Class frmProposedTransaction

#Region " Private Members "
    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' Starts as Add, the enum's default value, because ShowAdd never assigns it, and only ShowEdit
    ''' switches it to Edit. btnOK_Click reads it to pick which of the two fields below gets the
    ''' result.
    ''' </summary>
    Private CurrentMode As Mode

    Private _Transaction As OTIISSystemLib.ProposedTransaction
    Private _MyConactList As OTIISSystemLib.ProposedContactView

#End Region

#Region " Private Property "

    ''' <summary>
    ''' Price and BaseCost both read txtPrice. For a mark-up item the same box holds the unit cost,
    ''' and for other items it holds the unit price.
    ''' </summary>
    Private ReadOnly Property Price() As Decimal
        Get
            Return Globals.CurrentSite.FormatDecimalValue(txtPrice.Text.Trim)
        End Get
    End Property

    Private ReadOnly Property TransDate() As Date
        Get
            Return dtpTrans.Value.Date
        End Get
    End Property

    Private ReadOnly Property Qty() As Integer
        Get
            ' Val reads leading digits and ignores the rest, so "3x" gives 3 and empty text gives
            ' 0. UpdateBillingAmt treats a value of 0 as "bill nothing".
            Return CInt(Val(txtQty.Text.Trim))
        End Get
    End Property

    Private ReadOnly Property SelectedItem() As OTIISSystemLib.AvailableItem
        Get
            ' The lookup returns Nothing when no item matches the code, and every caller checks
            ' for that before using the item.
            Return Globals.CurrentSite.GetAvailableItemByCode(txtItem.Text)
        End Get
    End Property

    Private ReadOnly Property SelectedActivityGroup() As OTIISSystemLib.ActivityGroup
        Get
            Return Globals.theSystem.GetActivityGroupByCode(txtActivity.Text)
        End Get
    End Property

    Private ReadOnly Property BaseCost() As Decimal
        Get
            Return Globals.CurrentSite.FormatDecimalValue(txtPrice.Text.Trim)
        End Get
    End Property

    Private ReadOnly Property MyTransaction() As OTIISSystemLib.ProposedTransaction
        Get
            Return _Transaction
        End Get
    End Property

#End Region

#Region " Public "

    ''' <summary>
    ''' The assignments to txtPrice and txtQty raise TextChanged, so UpdateBillingAmt runs while the
    ''' fields are being reset.
    ''' </summary>
    Friend Sub ShowAdd(ByVal MyConactList As OTIISSystemLib.ProposedContactView)
        _MyConactList = MyConactList
        txtActivity.Text = String.Empty
        txtBilling.Text = CStr(0)
        txtPrice.Text = CStr(0)
        txtDescription.Text = String.Empty
        txtItem.Text = String.Empty
        txtQty.Text = CStr(1)
        dtpTrans.Value = Today
        txtItem.Focus()

        ShowDialog()
    End Sub

    Friend Sub ShowEdit(ByVal Transaction As OTIISSystemLib.ProposedTransaction)
        _Transaction = Transaction
        CurrentMode = Mode.Edit

        ' Setting txtPrice and txtQty here raises TextChanged, so the billing box shows the stored
        ' values before the dialog opens.
        With MyTransaction
            txtActivity.Text = .ActivityCode
            txtItem.Text = .ItemCode
            txtPrice.Text = CStr(.Price)
            txtQty.Text = CStr(.Qty)
            txtDescription.Text = .Note
            dtpTrans.Value = .TransDate
        End With
        txtQty.SelectAll()
        txtQty.Focus()

        ShowDialog()
    End Sub

#End Region

#Region " Behaviors "

    ''' <summary>
    ''' Mark-up items bill Qty times the price the item derives from the entered cost. Other items
    ''' bill Qty times the entered price, so a quantity of 3 at 2.50 gives 7.5. When the code
    ''' matches no item and Qty is above 0, the billing text is left unchanged.
    ''' </summary>
    Private Sub UpdateBillingAmt()
        Dim myItem As OTIISSystemLib.AvailableItem = SelectedItem
        If Qty > 0 Then
            If Not myItem Is Nothing Then
                If myItem.IsMarkUpItem Then
                    txtBilling.Text = CStr(Qty * myItem.CurrentPrice(BaseCost))
                Else
                    txtBilling.Text = CStr(Qty * Price)
                End If
            End If
        Else
            txtBilling.Text = CStr(0)
        End If
    End Sub

    ''' <summary>
    ''' Labels the price box as a cost (tinted) for mark-up items and as a unit price otherwise.
    ''' Assigning New Color clears the tint.
    ''' </summary>
    Private Sub UpdateUnitChargeLabel()
        Dim myItem As OTIISSystemLib.AvailableItem = SelectedItem
        If myItem Is Nothing Then
            lblPrice.BackColor = New Color
            lblPrice.Text = "Unit Price"
            txtQty.ReadOnly = False
            txtPrice.ReadOnly = False
        Else
            If myItem.IsMarkUpItem Then
                txtPrice.ReadOnly = False
                txtQty.ReadOnly = False
                lblPrice.Text = "Unit Cost"
                lblPrice.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(250, Byte), CType(234, Byte))
            Else
                txtQty.ReadOnly = False
                ' A non-mark-up item's price is editable only when it allows a discount. The list
                ' price written on the next line raises TextChanged, which refreshes the billing
                ' amount.
                txtPrice.ReadOnly = Not myItem.AllowDiscount
                txtPrice.Text = CStr(myItem.CurrentPrice(0))
                lblPrice.BackColor = New Color()
                lblPrice.Text = "Unit Price"
            End If
        End If
    End Sub
#End Region

#Region " Control Events "

    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim searchForm As frmSearchItem = New frmSearchItem()
        Dim itemCode As String = txtItem.Text.Trim
        ' When the activity box names a known group, the search is limited to that group.
        ' Otherwise it covers all consumable items.
        If txtActivity.Text.Trim.Length > 0 Then
            Dim myActivityGroup As OTIISSystemLib.ActivityGroup = SelectedActivityGroup
            If Not myActivityGroup Is Nothing Then
                searchForm.ShowAllConsumableItems(myActivityGroup, itemCode)
            Else
                searchForm.ShowAllConsumableItems(itemCode)
            End If
        Else
            searchForm.ShowAllConsumableItems(itemCode)
        End If

        If searchForm.DialogResult = Windows.Forms.DialogResult.OK Then
            txtItem.Text = searchForm.SelectedItem.ItemCode
            ' The chosen item also overwrites the activity code, so both boxes stay consistent
            ' with the selection.
            txtActivity.Text = searchForm.SelectedItem.ActivityCode
            UpdateUnitChargeLabel()
        End If

        searchForm.Dispose()
        txtItem.Focus()
    End Sub

    Private Sub btnActivity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivity.Click
        Dim MySearchActivity As New frmSearchActivity

        MySearchActivity.ShowActivityDiaglog(txtActivity.Text.Trim)

        If MySearchActivity.DialogResult = Windows.Forms.DialogResult.OK Then
            txtActivity.Text = MySearchActivity.ActivityGroup.ActivityCode
        End If

        MySearchActivity.Dispose()
        txtActivity.Focus()
    End Sub

    ''' <summary>
    ''' Handles both boxes, so editing either the price or the quantity recomputes the billing
    ''' amount.
    ''' </summary>
    Private Sub txtQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrice.TextChanged, txtQty.TextChanged
        UpdateBillingAmt()
    End Sub

    Private Sub txtPrice_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        Globals.ValidateDecimalKeyPress(sender, e, False)
        ' A key the helper marks as handled is not entered into the box, so the status bar
        ' explains why it was dropped.
        If e.Handled = True Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

    Private Sub txtQty_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress
        Globals.ValidateIntegerKeyPress(sender, e)
        If e.Handled = True Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

#End Region

#Region " Control Button "

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
        Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            ' In Add mode the contact view builds the new transaction. In Edit mode the held
            ' transaction is updated in place.
            If CurrentMode = Mode.Add Then
                _MyConactList.AddProposedTransaction(SelectedItem, Price, Qty, txtDescription.Text, TransDate)
            Else
                With MyTransaction
                    .Note = txtDescription.Text
                    .Qty = Qty
                    ' For a mark-up item only Cost is written, and the price fields are left as
                    ' they were. For other items the total is the entered price times the
                    ' quantity, so 4 × 5 gives 20.
                    If SelectedItem.IsMarkUpItem Then
                        .Cost = BaseCost
                    Else
                        .Price = Price
                        .ListPrice = SelectedItem.CurrentPrice(0)
                        .TotalPrice = Price * Qty
                    End If
                    .Item = SelectedItem
                    .TransDate = dtpTrans.Value
                End With
            End If
            Close()
            Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order, and the first failure stops the save. It puts a message in the
    ''' status bar and focuses the offending box so the user can correct it there.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtItem.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please select Item for this transaction"
            txtItem.Focus()
            Return False
        End If

        ' Returns False when no item matches the trimmed, upper-cased code. This guarantees
        ' TransItem is set for the mark-up check below.
        Dim TransItem As OTIISSystemLib.AvailableItem = Globals.CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper())
        If TransItem Is Nothing Then
            StatusBarPanel1.Text = "Item not found in the System"
            txtItem.SelectAll()
            txtItem.Focus()
            Return False
        End If

        'allow 0 value
        If txtPrice.Text.Trim.Length = 0 OrElse Not IsNumeric(txtPrice.Text) Then
            StatusBarPanel1.Text = "Price must be value greater than or equal to zero"
            txtPrice.SelectAll()
            txtPrice.Focus()
            Return False
        End If

        'required > 0
        If txtQty.Text.Trim.Length = 0 OrElse Not IsNumeric(txtQty.Text) Then
            StatusBarPanel1.Text = "Qty must be value greater than zero"
            txtQty.SelectAll()
            txtQty.Focus()
            Return False
        End If
        ' CInt is reached only after IsNumeric passed, so this conversion rejects zero and
        ' negative quantities rather than failing on text.
        If CInt(txtQty.Text) <= 0 Then
            StatusBarPanel1.Text = "Qty must be value greater than zero"
            txtQty.SelectAll()
            txtQty.Focus()
            Return False
        End If

        ' A mark-up item's billing derives from its cost, so the cost must be above zero. A plain
        ' price may be zero.
        If TransItem.IsMarkUpItem AndAlso BaseCost <= 0 Then
            StatusBarPanel1.Text = "Cost must be positive numeric value"
            txtPrice.SelectAll()
            txtPrice.Focus()
            Return False
        End If

        Return True
    End Function

#End Region

End Class
