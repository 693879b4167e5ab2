' Dialog for adding or editing one default invoice item in a proposed tenancy view. The caller
' opens it with ShowAdd or ShowEdit. Both store the view, rebuild the status bar panel, fill the
' fields, set the mode and show the form modelessly. OK runs ValidateEntry and then either asks
' the view to add a row by item ID or writes the new values into the held item and has the view
' update it by order index. Validation messages appear in the status panel that LoadColorPanel
' creates.
Imports OTIISSystemLib
Imports ValbeRel.CustomControl
Imports OTIISSystemLib.OTIISEnumSystem
Imports System.Drawing
Public Class frmDefaultInvoiceItem
    Private Enum Mode
        Add
        Edit
    End Enum
    Private CurrentMode As Mode

    Private _DefaultItem As ProposedTenancyDefaultInvoiceItem
    Private _theView As ProposedTenancyDefaultItemView

    Private ReadOnly Property DefaultItem() As ProposedTenancyDefaultInvoiceItem
        Get
            Return _DefaultItem
        End Get
    End Property
    ''' <summary>
    ''' Each read queries theSystem again with the current text, so an unknown code gives Nothing.
    ''' btnOK uses it only after ValidateEntry has returned True.
    ''' </summary>
    Private ReadOnly Property SelectedItem() As ItemMaster
        Get
            Return theSystem.GetItemMasterByCode(txtItem.Text)
        End Get
    End Property
    Friend Sub ShowAdd(ByVal theView As ProposedTenancyDefaultItemView)
        _theView = theView

        ' Must run before the status panel lines below, because it creates the panel they set.
        LoadColorPanel()

        Me.CurrentMode = Mode.Add
        Me.txtItem.Text = String.Empty
        Me.txtItemName.Text = String.Empty
        ' Quantity starts at 1 for a new row. Edit mode instead loads the stored DefaultQty.
        Me.txtQty.Text = 1
        Me.sbpProposedTenancyDefaultItem.Text = String.Empty
        Me.sbpProposedTenancyDefaultItem.ForeColor = Color.Red
        Me.txtItem.Focus()

        Me.Show()
    End Sub
    Friend Sub ShowEdit(ByVal DefaultItem As ProposedTenancyDefaultInvoiceItem, ByVal theView As ProposedTenancyDefaultItemView)
        _theView = theView
        ' OK later changes this same object and hands it to UpdateItemByOrderIndex.
        _DefaultItem = DefaultItem
        LoadColorPanel()
        With DefaultItem
            Me.txtItem.Text = .ItemCode
            Me.txtItemName.Text = .ItemName
            Me.txtQty.Text = .DefaultQty
            Me.chkIsPerPerson.Checked = .IsPerPerson
        End With
        Me.CurrentMode = Mode.Edit
        Me.sbpProposedTenancyDefaultItem.Text = String.Empty
        Me.sbpProposedTenancyDefaultItem.ForeColor = Color.Red
        Me.txtQty.Focus()
        Me.txtQty.Select()
        Me.Show()
    End Sub

#Region "Button Search Item"
    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim frm As New frmSelectItemMaster
        frm.ShowAllDialog()
        ' Only an OK result copies the chosen code and name. Cancelling leaves the fields as they
        ' were.
        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.txtItem.Text = frm.ItemMaster.ItemCode
            Me.txtItemName.Text = frm.ItemMaster.ItemName
        End If
        Me.txtItem.Focus()
        frm.Dispose()
    End Sub
#End Region

#Region "Text Maintenance Position"
    Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown
        ' Alt+Z and F5 both open the same item search as the button.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchItem_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnSearchItem_Click(sender, e)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            If CurrentMode = Mode.Add Then
                ' Val reads the leading numeric part of the text and CInt rounds it, so "2.6" is
                ' stored as 3.
                _theView.AddDefaultItem(SelectedItem.ItemID, CInt(Val(Me.txtQty.Text)), chkIsPerPerson.Checked)
            ElseIf CurrentMode = Mode.Edit Then
                With DefaultItem
                    .Item = SelectedItem
                    .DefaultQty = CInt(Val(Me.txtQty.Text))
                    .IsPerPerson = chkIsPerPerson.Checked
                End With
                _theView.UpdateItemByOrderIndex(DefaultItem)
            End If
            Me.Close()
            Me.Dispose()
        End If
    End Sub
    Private Function ValidateEntry() As Boolean
        If SelectedItem Is Nothing Then
            sbpProposedTenancyDefaultItem.Text = "Please enter valid Item code"
            Me.txtItem.SelectAll()
            Me.txtItem.Focus()
            Return False
        End If

        If Me.txtQty.Text.Trim.Length = 0 Then
            sbpProposedTenancyDefaultItem.Text = "Please enter quantity for the line item"
            Me.txtQty.SelectAll()
            Me.txtQty.Focus()
            Return False
        End If

        ' Rejects text that is not numeric or whose formatted value is negative. Zero passes this
        ' check.
        If Not IsNumeric(Me.txtQty.Text.Trim) OrElse theSystem.CurrentSite.FormatDecimalValue(Me.txtQty.Text) < 0 Then
            sbpProposedTenancyDefaultItem.Text = "Price must be positive numeric value"
            Me.txtQty.SelectAll()
            Me.txtQty.Focus()
            Return False
        End If

        ' Looks up the chosen item among the rows already in the view. In add mode, any match is a
        ' duplicate. In edit mode, a match with the same OrderIndex is the row being edited, so
        ' keeping its item is allowed. A match on a different row is rejected.
        Dim InvoiceItem As ProposedTenancyDefaultInvoiceItem = _theView.GetItem(SelectedItem.ItemID)
        If CurrentMode = Mode.Add Then
            If InvoiceItem IsNot Nothing Then
                sbpProposedTenancyDefaultItem.Text = "The selected Item is already in the list"
                Me.txtItem.SelectAll()
                Me.txtItem.Focus()
                Return False
            End If
        Else ' edit
            If InvoiceItem IsNot Nothing AndAlso InvoiceItem.OrderIndex <> DefaultItem.OrderIndex Then
                sbpProposedTenancyDefaultItem.Text = "The selected Item is already in the list"
                Me.txtItem.SelectAll()
                Me.txtItem.Focus()
                Return False
            End If
        End If
        Return True
    End Function
    Private Sub txtQty_KeyPress(ByVal sender As System.Object, _
                             ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress
        ' When the shared filter sets Handled, the keystroke is dropped and the status panel
        ' explains why.
        ValidateIntegerKeyPress(sender, e)
        If e.Handled Then
            sbpProposedTenancyDefaultItem.Text = "Please enter numeric value"
        End If

    End Sub
#End Region

#Region "Status Bar"
    Friend WithEvents sbpProposedTenancyDefaultItem As ColorPanel
    Private Sub LoadColorPanel()
        ' The old panels are cleared first, so each ShowAdd or ShowEdit call leaves exactly one
        ' panel. Spring makes that panel fill the bar.
        sbdefaultInvoiceItem.Panels.Clear()
        sbpProposedTenancyDefaultItem = New ColorPanel(Me.sbdefaultInvoiceItem)
        sbdefaultInvoiceItem.Panels.Add(sbpProposedTenancyDefaultItem)

        With sbpProposedTenancyDefaultItem
            .ForeColor = Color.Red
            .Style = StatusBarPanelStyle.OwnerDraw
            .BorderStyle = StatusBarPanelBorderStyle.Sunken
            .AutoSize = StatusBarPanelAutoSize.Spring
        End With

    End Sub
#End Region


End Class
