' Shows one client hot-desk service, either terminated or active, and lets the user change its
' item, start and end dates and price. One of the two Show methods must run first: each stores its
' service object, sets CurrentMode, fills the controls and shows the form. The OK handler
' validates the price and asks for confirmation. It then picks the update method that matches
' CurrentMode, and that method writes the values read through the date and price properties back
' onto the stored object. CurrentMode also decides which object the advanced-options dialog
' receives.
Imports OTIISSystemLib

Public Class frmHottdeskClientService
    Inherits System.Windows.Forms.Form

    Private _ClientService As HottdeskClientService
    Private _ClientServiceActive As HottdeskClientServiceActive
    Private _theView As DataView
    ''' <summary>
    ''' Set only by the two Show methods. It selects which of the two service fields the OK and
    ''' Advanced handlers use, so only the field for the chosen mode is populated.
    ''' </summary>
    Private CurrentMode As Mode

    Private Enum Mode
        Active
        Terminated
        [AddNew]
    End Enum

    ''' <summary>
    ''' Taking Date drops the picker's time of day, so the start and end values written back are
    ''' whole dates.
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
    ''' FormatDecimalValue turns the trimmed text into a number using the site's settings;
    ''' btnOK_Click reads it only after ValidateEntry has accepted the text.
    ''' </summary>
    Private ReadOnly Property Price() As Decimal
        Get
            Return Globals.CurrentSite.FormatDecimalValue(Me.txtPrice.Text.Trim)
        End Get
    End Property

    Private ReadOnly Property ListPrice() As Decimal
        Get
            Return Globals.CurrentSite.FormatDecimalValue(Me.txtListPrice.Text.Trim)
        End Get
    End Property

    ''' <summary>
    ''' Terminated mode: the current flag is cleared and disabled, so the end date saved on OK
    ''' always comes from the end picker.
    ''' </summary>
    Friend Sub ShowHottdeskClientService(ByVal ClientService As HottdeskClientService)
        _ClientService = ClientService
        CurrentMode = Mode.Terminated
        txtClientID.Text = _ClientService.Client.ClientCode
        dtpStart.Value = _ClientService.StartDate
        dtpEnd.Value = _ClientService.EndDate
        txtUsername.Text = _ClientService.HottdeskUsername
        txtPackage.Text = _ClientService.Description
        txtPrice.Text = _ClientService.Price
        txtListPrice.Text = _ClientService.ListPrice
        StatusBarPanel1.Text = "This service was terminated"
        txtItem.Text = _ClientService.ItemCode
        chkCurrent.Checked = False
        chkCurrent.Enabled = False
        Me.Show()
    End Sub

    Friend Sub ShowHottdeskClientServiceActive(ByVal ClientServiceActive As HottdeskClientServiceActive)
        _ClientServiceActive = ClientServiceActive
        CurrentMode = Mode.Active
        txtClientID.Text = _ClientServiceActive.Client.ClientCode
        dtpStart.Value = _ClientServiceActive.StartDate
        ' A current service has no fixed end, so the end picker is locked and shows a one-month
        ' period: a start of 15 Mar gives AddMonths(1) = 15 Apr, minus one day = 14 Apr.
        dtpEnd.Enabled = Not (_ClientServiceActive.IsCurrent)
        If _ClientServiceActive.IsCurrent Then
            dtpEnd.Value = dtpStart.Value.AddMonths(1).AddDays(-1)
        Else
            dtpEnd.Value = _ClientServiceActive.EndDate
        End If
        txtPackage.Text = _ClientServiceActive.Description
        txtUsername.Text = _ClientServiceActive.HottdeskUsername
        txtPrice.Text = _ClientServiceActive.Price
        txtListPrice.Text = _ClientServiceActive.ListPrice
        StatusBarPanel1.Text = "This package is active"
        txtItem.Text = _ClientServiceActive.ItemCode
        ' Setting Checked raises CheckedChanged when the value changes, which applies the same
        ' enable rule as above.
        chkCurrent.Checked = _ClientServiceActive.IsCurrent
        chkCurrent.Enabled = True
        Me.Show()
    End Sub

    Private Sub chkCurrent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCurrent.CheckedChanged
        ' While the service is marked current, its end date cannot be edited.
        dtpEnd.Enabled = Not (chkCurrent.Checked)
    End Sub

    ''' <summary>
    ''' Opens the item search seeded with the typed code; on OK both the item code and the price are
    ''' replaced by the chosen item's values, overwriting any price typed by hand.
    ''' </summary>
    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim _fSearchItem As New frmSearchItem
        _fSearchItem.ShowAllAvailableItems(txtItem.Text.Trim)
        If _fSearchItem.DialogResult = DialogResult.OK Then
            Me.txtItem.Text = _fSearchItem.SelectedItem.ItemCode
            Me.txtPrice.Text = _fSearchItem.SelectedItem.CurrentPrice
        End If
        txtItem.Focus()
        _fSearchItem.Dispose()
    End Sub

    Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown
        ' Alt+Z and F5 both run the same search as the button.
        If e.Alt And e.KeyCode = Keys.Z Then
            ' Search press ALT+Z
            btnSearchItem_Click(sender, e)
        ElseIf (e.KeyCode = Keys.F5) Then
            ' searh press F5
            btnSearchItem_Click(sender, e)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If ValidateEntry() Then
            Dim _MessageBoxResult As DialogResult = OTIISMessageBox.Show("Service is directly selected by Hottdesk User and changing data will result in charging the differnt price/items for a client" & vbCrLf & _
                   "Are you sure you wish to update the Hottdesk Service allocation?", "Update Client Hottdesk Service", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            ' Cancel leaves the form open for more editing; No closes without saving; Yes saves
            ' for the Active or Terminated mode, then closes.
            If Not _MessageBoxResult = DialogResult.Cancel Then
                If _MessageBoxResult = DialogResult.Yes Then
                    ' 23 sep 12: change allocation
                    Select Case CurrentMode
                        Case Mode.Active
                            UpdateActiveServiceAllocation()
                        Case Mode.Terminated
                            UpdateServiceAllocation()
                    End Select
                End If

                Me.Close()
                Me.Dispose()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Writes the start date and price; a non-current service gets the picker's end date, while a
    ''' current one calls SetAsCurrent instead, so the one-month display value is never stored.
    ''' </summary>
    Private Sub UpdateActiveServiceAllocation()
        Dim ProductItem As AvailableItem = Globals.CurrentSite.GetAvailableItemByCode(Me.txtItem.Text.Trim.ToUpper)
        _ClientServiceActive.StartDate = Me.StartDate
        _ClientServiceActive.Price = Me.Price
        If Not chkCurrent.Checked Then
            _ClientServiceActive.EndDate = dtpEnd.Value.Date
        Else
            _ClientServiceActive.SetAsCurrent()
        End If
    End Sub

    Private Sub UpdateServiceAllocation()
        ' copied from active
        Dim ProductItem As AvailableItem = Globals.CurrentSite.GetAvailableItemByCode(Me.txtItem.Text.Trim.ToUpper)
        _ClientService.StartDate = Me.StartDate
        _ClientService.Price = Me.Price
        _ClientService.EndDate = Me.EndDate
    End Sub

    ''' <summary>
    ''' Checks run in order: blank, then non-numeric or below zero (zero passes), then a decimal
    ''' separator when the site currency has no decimals. Each failure shows a message, selects the
    ''' price text and focuses it.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtPrice.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Price cannot be blank"
            txtPrice.SelectAll()
            txtPrice.Focus()
            Return False
        ElseIf Not IsNumeric(txtPrice.Text.Trim) Or _
               Val(txtPrice.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "Price must be positive numeric value"
            txtPrice.SelectAll()
            txtPrice.Focus()
            Return False
        ElseIf Not Globals.CurrentSite.Country.Currency.UseDecimal And _
         InStr(txtPrice.Text, Globals.CurrentSite.CurrencyDecimalSeparator) > 0 Then
            StatusBarPanel1.Text = "cannot use decimal value for " & Globals.CurrentSite.Country.Currency.Description
            txtPrice.SelectAll()
            txtPrice.Focus()
            Return False
        End If
        Return True
    End Function


    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ' ValidateDecimalKeyPress sets e.Handled for a key it rejects, which is the signal to show
        ' the hint.
        Globals.ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

    Private Sub btnAdvanced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdvanced.Click
        Dim _fAdvancedOption As New frmAdvancedOption
        ' Passes the advanced-options dialog the service object that belongs to the current mode.
        If (CurrentMode = Mode.Active) Then
            _fAdvancedOption.ShowAdvancedOption(_ClientServiceActive)
        ElseIf (CurrentMode = Mode.Terminated) Then
            _fAdvancedOption.ShowAdvancedOption(_ClientService)
        End If
    End Sub
End Class
