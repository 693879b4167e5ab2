' Edits one client's Rentanix package allocation, either a terminated package passed to
' ShowRentanixClientPackage or an active one passed to ShowRentanixClientPackageActive. Each show
' routine stores the object and the mode, fills the controls from it, and shows the form
' modelessly. On OK, ValidateEntry checks the price text and a confirmation prompt follows. A Yes
' answer writes the start date, price, end date or current flag, and item back onto whichever
' object CurrentMode selects. The Advanced button passes that same object on to frmAdvancedOption.
Imports OTIISSystemLib

Public Class frmRentanixClientPackage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each show routine fills only one of these two fields, and CurrentMode records which one the
    ''' OK and Advanced handlers must use.
    ''' </summary>
    Private _ClientPackage As OTIISSystemLib.RentanixClientPackage
    Private _ClientPackageActive As OTIISSystemLib.RentanixClientPackageActive
    Private _theView As DataView
    Private CurrentMode As Mode

#Region " Properties "
    ''' <summary>
    ''' StartDate and EndDate drop the time part of the pickers, so only calendar dates are written
    ''' back.
    ''' </summary>
    Private ReadOnly Property StartDate() As Date
        Get
            Return dtpStart.Value.Date
        End Get
    End Property
    Private ReadOnly Property EndDate() As Date
        Get
            Return dtpEnd.Value.Date
        End Get
    End Property
    ''' <summary>
    ''' Price and ListPrice convert the trimmed text through CurrentSite.FormatDecimalValue, and
    ''' Price is read only after ValidateEntry has accepted the text.
    ''' </summary>
    Private ReadOnly Property Price() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtPrice.Text.Trim)
        End Get
    End Property
    Private ReadOnly Property ListPrice() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtListPrice.Text.Trim)
        End Get
    End Property
#End Region

#Region " Routine "
    Friend Sub ShowRentanixClientPackage(ByVal ClientPackage As OTIISSystemLib.RentanixClientPackage)

        _ClientPackage = ClientPackage
        CurrentMode = Mode.Terminated
        txtClientID.Text = _ClientPackage.Client.ClientCode
        dtpStart.Value = _ClientPackage.StartDate
        dtpEnd.Value = _ClientPackage.EndDate
        txtUsername.Text = _ClientPackage.RentanixID
        txtPackage.Text = _ClientPackage.RentanixPackage.Description
        txtPrice.Text = _ClientPackage.Price
        txtListPrice.Text = _ClientPackage.ListPrice
        StatusBarPanel1.Text = "This package was terminated"
        txtItem.Text = _ClientPackage.ItemCode
        ' The checkbox is cleared and locked for a terminated package, so UpdatePackageAllocation
        ' writes the picker's end date.
        chkCurrent.Checked = False
        chkCurrent.Enabled = False

        Me.Show()
    End Sub
    Friend Sub ShowRentanixClientPackageActive(ByVal ClientPackageActive As OTIISSystemLib.RentanixClientPackageActive)
        _ClientPackageActive = ClientPackageActive
        CurrentMode = Mode.Active
        txtClientID.Text = _ClientPackageActive.Client.ClientCode
        dtpStart.Value = _ClientPackageActive.StartDate
        ' A current package has no fixed end, so the picker is locked and shows one month after
        ' the start, minus one day. For example, a start of 15 March displays an end of 14 April.
        dtpEnd.Enabled = Not _ClientPackageActive.IsCurrent
        If _ClientPackageActive.IsCurrent Then
            dtpEnd.Value = dtpStart.Value.AddMonths(1).AddDays(-1)
        Else
            dtpEnd.Value = _ClientPackageActive.EndDate
        End If
        txtPackage.Text = _ClientPackageActive.RentanixPackage.Description
        txtUsername.Text = _ClientPackageActive.RentanixID
        txtPrice.Text = _ClientPackageActive.Price
        txtListPrice.Text = _ClientPackageActive.ListPrice
        StatusBarPanel1.Text = "This package is active"
        txtItem.Text = _ClientPackageActive.ItemCode
        chkCurrent.Checked = _ClientPackageActive.IsCurrent
        ' The checkbox stays editable in active mode, and chkCurrent_CheckedChanged keeps the end
        ' picker's enabled state opposite to it.
        chkCurrent.Enabled = True

        Me.Show()
    End Sub
    Private Sub chkCurrent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCurrent.CheckedChanged
        dtpEnd.Enabled = (Not chkCurrent.Checked)
    End Sub
    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim Search As New frmSearchItem
        Search.ShowAllAvailableItems(txtItem.Text.Trim)
        ' Only an OK result copies the chosen item's code and its CurrentPrice into the form, and
        ' any other result leaves both boxes unchanged.
        If Search.DialogResult = Windows.Forms.DialogResult.OK Then
            txtItem.Text = Search.SelectedItem.ItemCode
            txtPrice.Text = Search.SelectedItem.CurrentPrice(0D)
        End If
        txtItem.Focus()
        Search.Dispose()
    End Sub
    Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown

        ' Alt+Z and F5 in the item box open the same search as the button.
        If e.Alt And e.KeyCode() = Keys.Z Then
            btnSearchItem_Click(sender, e)
        Else
            If e.KeyCode = Keys.F5 Then
                btnSearchItem_Click(sender, e)
            End If
        End If
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            Dim Response As DialogResult
            ' Cancel keeps the form open with its edits. No closes the form without writing
            ' anything, and Yes writes the changes and then closes.
            Response = OTIISMessageBox.Show("Package selection was defined by Rentanix User and changing data will result in charging the differnt price/items for a client" & vbCrLf & _
                "Are you sure you wish to update the Rentanix Package allocation?", "Update Client Rentanix Package", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Not Response = Windows.Forms.DialogResult.Cancel Then
                If Response = Windows.Forms.DialogResult.Yes Then
                    Select Case CurrentMode
                        Case Mode.Active
                            UpdateActivePackageAllocation()
                        Case Mode.Terminated
                            UpdatePackageAllocation()
                    End Select
                End If
                Me.Close()
                Me.Dispose()
            End If
        End If
    End Sub

    Private Sub UpdateActivePackageAllocation()
        ' The item is looked up by its trimmed, upper-cased code, and the result is assigned
        ' exactly as returned.
        Dim Item As AvailableItem = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
        _ClientPackageActive.StartDate = StartDate
        _ClientPackageActive.Price = Price
        ' When Current is checked, SetAsCurrent is called instead of storing the displayed
        ' one-month end date.
        If Not chkCurrent.Checked Then
            _ClientPackageActive.EndDate = dtpEnd.Value.Date
        Else
            _ClientPackageActive.SetAsCurrent()
        End If
        _ClientPackageActive.Item = Item
    End Sub
    Private Sub UpdatePackageAllocation()
        Dim Item As AvailableItem = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
        _ClientPackage.StartDate = StartDate
        _ClientPackage.Price = Price
        _ClientPackage.EndDate = EndDate
        _ClientPackage.Item = Item
    End Sub
    Private Function ValidateEntry() As Boolean
        If txtPrice.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Price cannot be blank"
            txtPrice.SelectAll()
            txtPrice.Focus()
            Return False
        ElseIf Not IsNumeric(txtPrice.Text.Trim) Or Val(txtPrice.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "Price must be positive numeric value"
            txtPrice.SelectAll()
            txtPrice.Focus()
            Return False
        ElseIf Not CurrentSite.Country.Currency.UseDecimal And InStr(txtPrice.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
            StatusBarPanel1.Text = "cannot use decimal value for " & CurrentSite.Country.Currency.Description
            txtPrice.SelectAll()
            txtPrice.Focus()
            Return False
        End If
        Return True
    End Function
    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ' ValidateDecimalKeyPress decides whether the key is suppressed, and the message appears
        ' only when it sets Handled.
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub
    Private Sub btnAdvanced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdvanced.Click
        Dim Advanced As New frmAdvancedOption
        ' The advanced options form receives whichever package object the current mode selects.
        Select Case CurrentMode
            Case Mode.Active
                Advanced.ShowAdvancedOption(_ClientPackageActive)
            Case Mode.Terminated
                Advanced.ShowAdvancedOption(_ClientPackage)
        End Select
    End Sub
#End Region

    ''' <summary>
    ''' The value chosen here decides which package object the OK and Advanced handlers act on.
    ''' </summary>
    Private Enum Mode As Integer
        Active
        Terminated
        AddNew
    End Enum
End Class
