' A dialog for adding a line to a proposed tenancy invoice, or for editing an existing line.
' ShowAdd ties the form to an invoice line view and starts with blank fields, while ShowEdit ties
' it to one existing line and fills the fields from it. The mode each call records decides what OK
' does. Edits to the quantity or list price recompute the total through MyPrice. On OK,
' ValidateEntry runs first; then Add mode calls AddInvoiceItem on the view, and Edit mode writes
' the values back onto the line object.
Imports OTIISSystemLib

Public Class frmProposedTenancyInvoiceItem
    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' Set by ShowAdd or ShowEdit. Before either runs it holds the enum default 0, which is Add.
    ''' </summary>
    Private CurrentMode As Mode
    ''' <summary>
    ''' Assigned only by ShowEdit. In Add mode it stays Nothing.
    ''' </summary>
    Private _InvoiceItem As ProposedTenancyInvoiceLineViewItem
    ''' <summary>
    ''' Assigned only by ShowAdd. In Edit mode it stays Nothing.
    ''' </summary>
    Private _InvoiceItemView As OTIISSystemLib.ProposedTenancyInvoiceLineView

    Private ReadOnly Property InvoiceItem() As ProposedTenancyInvoiceLineViewItem
        Get
            Return _InvoiceItem
        End Get
    End Property

    Private ReadOnly Property InvoiceItemView() As OTIISSystemLib.ProposedTenancyInvoiceLineView
        Get
            Return _InvoiceItemView
        End Get
    End Property

    ''' <summary>
    ''' Looked up again from the typed code on every read. ValidateEntry treats a Nothing result as
    ''' an invalid item code.
    ''' </summary>
    Private ReadOnly Property SelectedItem() As OTIISSystemLib.AvailableItem
        Get
            Return CurrentSite.GetAvailableItemByCode(txtItem.Text)
        End Get
    End Property

    ''' <summary>
    ''' Add mode takes the language from the view, and Edit mode takes it from the line itself. The
    ''' search handler uses it to pick the item's alternative name.
    ''' </summary>
    Private ReadOnly Property SelectedLanguage() As OTIISSystemLib.OTIISLanguage
        Get
            If CurrentMode = Mode.Add Then
                Return InvoiceItemView.MyLanguage.LanguageID
            ElseIf CurrentMode = Mode.Edit Then
                Return InvoiceItem.LanguageID
            End If
        End Get
    End Property

    ''' <summary>
    ''' Val returns 0 for empty or non-numeric text, so the total never throws while the user is
    ''' typing. CInt rounds the quantity to a whole number with banker's rounding: a quantity of
    ''' "2.5" at a price of "10" gives CInt(2.5) = 2, so the total is 20.
    ''' </summary>
    Private ReadOnly Property MyPrice() As Decimal
        Get
            Return FormatDecimal(CurrentSite.FormatDecimalValue(CInt(Val(txtQty.Text)) * Val(txtListPrice.Text)))
        End Get
    End Property

    Friend Sub ShowAdd(ByVal MyInvoiceItemView As OTIISSystemLib.ProposedTenancyInvoiceLineView)
        _InvoiceItemView = MyInvoiceItemView

        LoadColorPanel()
        CurrentMode = Mode.Add
        txtItem.Text = String.Empty
        txtItemName.Text = String.Empty
        txtDescription.Text = String.Empty
        ' Setting these fields raises TextChanged, so the total is recomputed from quantity 1 and
        ' price 0.
        txtTotalPrice.Text = 0
        txtListPrice.Text = 0
        txtQty.Text = 1
        ' Index 0 means the quantity is displayed, and index 1 means it is hidden. ShowEdit and
        ' btnOK_Click use the same mapping.
        cboDisplayQty.SelectedIndex = 0
        sbpProposedTenancyInvoiceItem.Text = String.Empty
        sbpProposedTenancyInvoiceItem.ForeColor = Color.Red
        MyBase.Show()
    End Sub

    Friend Sub ShowEdit(ByVal InvoiceItem As ProposedTenancyInvoiceLineViewItem)
        _InvoiceItem = InvoiceItem

        LoadColorPanel()
        With InvoiceItem
            txtItem.Text = .ItemCode
            txtItemName.Text = .ItemName
            txtDescription.Text = .Description
            txtListPrice.Text = .UnitPrice
            txtQty.Text = .Qty
            ' The total is set only after both the price and the quantity have been loaded from
            ' the line.
            txtTotalPrice.Text = MyPrice
            If .DisplayQty = True Then
                cboDisplayQty.SelectedIndex = 0
            Else
                cboDisplayQty.SelectedIndex = 1
            End If
        End With
        CurrentMode = Mode.Edit
        sbpProposedTenancyInvoiceItem.Text = String.Empty
        sbpProposedTenancyInvoiceItem.ForeColor = Color.Red
        MyBase.Show()
    End Sub

    ''' <summary>
    ''' One handler serves both boxes, so a change to either one refreshes the total.
    ''' </summary>
    Private Sub txtQty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQty.TextChanged, txtListPrice.TextChanged
        txtTotalPrice.Text = MyPrice
    End Sub

    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim SearchItemForm As New frmSearchItem

        ' The trimmed code typed so far is passed in. The result is read from DialogResult once
        ' the call returns.
        SearchItemForm.ShowAllAvailableItems(txtItem.Text.Trim)
        If SearchItemForm.DialogResult = DialogResult.OK Then
            txtItem.Text = SearchItemForm.SelectedItem.ItemCode
            txtItemName.Text = SearchItemForm.SelectedItem.AltItemName(SelectedLanguage)
            ' Filling the list price raises TextChanged, which updates the total.
            txtListPrice.Text = SearchItemForm.SelectedItem.CurrentPrice(0)
        End If

        txtItem.Focus()
        ' The search form is disposed only after its SelectedItem has been read.
        SearchItemForm.Dispose()
    End Sub

    Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown
        ' Alt+Z and F5 both open the search. Exit Sub stops a second check from running for the
        ' same key.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchItem_Click(sender, e)
            Exit Sub
        End If

        If e.KeyCode = Keys.F5 Then
            btnSearchItem_Click(sender, e)
        End If
    End Sub

    Private Sub txtQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress
        ' Setting e.Handled in KeyPress discards the character, so a rejected key leaves the text
        ' unchanged and shows a hint.
        ValidateIntegerKeyPress(sender, e)
        If e.Handled Then
            sbpProposedTenancyInvoiceItem.Text = "Please enter numeric value"
        End If
    End Sub

    Private Sub txtListPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtListPrice.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            sbpProposedTenancyInvoiceItem.Text = "Please enter numeric value"
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' When validation fails, the form stays open and the status bar shows the reason.
        If ValidateEntry() Then
            If CurrentMode = Mode.Add Then
                InvoiceItemView.AddInvoiceItem(SelectedItem, CurrentSite.FormatDecimalValue(txtListPrice.Text), CInt(Val(txtQty.Text)), txtDescription.Text, cboDisplayQty.SelectedIndex = 0)
            ElseIf CurrentMode = Mode.Edit Then
                ' Edit mode changes the caller's line object in place, so anything holding that
                ' object sees the new values.
                With InvoiceItem
                    .Item = SelectedItem
                    .UnitPrice = CurrentSite.FormatDecimalValue(txtListPrice.Text)
                    .Qty = CInt(Val(txtQty.Text))
                    .Description = txtDescription.Text
                    .DisplayQty = cboDisplayQty.SelectedIndex = 0
                End With
            End If

            Me.Close()
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order. The first failure sets the status text, selects and focuses the
    ''' offending field, and returns False.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtQty.Text.Trim.Length = 0 Then
            sbpProposedTenancyInvoiceItem.Text = "Please enter quantity for the line item"
            txtQty.SelectAll()
            txtQty.Focus()
            Return False
        End If
        ' Text that is not numeric, such as "abc", is rejected, and so are negative values. Zero
        ' passes.
        If Not IsNumeric(txtQty.Text.Trim) OrElse CurrentSite.FormatDecimalValue(txtQty.Text) < 0 Then
            sbpProposedTenancyInvoiceItem.Text = "Price must be positive numeric value"
            txtQty.SelectAll()
            txtQty.Focus()
            Return False
        End If
        If txtListPrice.Text.Trim.Length = 0 Then
            sbpProposedTenancyInvoiceItem.Text = "Please enter price"
            txtListPrice.SelectAll()
            txtListPrice.Focus()
            Return False
        End If
        If Not IsNumeric(txtListPrice.Text.Trim) OrElse CurrentSite.FormatDecimalValue(txtListPrice.Text) < 0 Then
            sbpProposedTenancyInvoiceItem.Text = "Price must be positive numeric value"
            txtListPrice.SelectAll()
            txtListPrice.Focus()
            Return False
        End If
        If txtListPrice.Text.Trim.Length = 0 Then
            sbpProposedTenancyInvoiceItem.Text = "Please enter price"
            txtListPrice.SelectAll()
            txtListPrice.Focus()
            Return False
        End If
        If Me.cboDisplayQty.SelectedIndex = -1 Then
            sbpProposedTenancyInvoiceItem.Text = "Please select display status"
            cboDisplayQty.Focus()
            Return False
        End If
        ' The item code is checked last, so numeric problems are reported before an unknown item.
        If SelectedItem Is Nothing Then
            sbpProposedTenancyInvoiceItem.Text = "Please enter valid item code"
            txtItem.SelectAll()
            txtItem.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Reassigned on each call to LoadColorPanel, so it always refers to the panel currently on the
    ''' status bar.
    ''' </summary>
    Friend WithEvents sbpProposedTenancyInvoiceItem As ValbeRel.CustomControl.ColorPanel

    Private Sub LoadColorPanel()
        ' Clearing the panels first means showing the form again does not stack up extra panels.
        StatusBar1.Panels.Clear()

        sbpProposedTenancyInvoiceItem = New ValbeRel.CustomControl.ColorPanel(StatusBar1)
        StatusBar1.Panels.Add(sbpProposedTenancyInvoiceItem)

        With sbpProposedTenancyInvoiceItem
            .ForeColor = Color.Red
            .Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
            .BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Sunken
            ' Spring makes the panel take up the remaining width of the status bar.
            .AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        End With

    End Sub

End Class
