' Allocates a phone extension to a contact. ShowAdd resets the fields and loads departments, and
' the user then picks an extension and a phone-line item. btnOK_Click runs ValidateEntry and
' CheckExtensionAvailability before AllocateExtension posts one or two allocation records through
' CurrentSite. ValidateEntry fills the shared fields _Extension, _Item and _Department that
' AllocateExtension reads, so validation must always come first. An extension flagged as intercept
' can then get an extra recurring charge, and the form closes with OK whether or not allocation
' raised an error.
Imports OTIISSystemLib

Public Class frmAllocateExtension

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private theView As DataView
    ''' <summary>
    ''' Contact passed to ShowAdd; LoadDepartment and every ownership check compare against it, so
    ''' ShowAdd must run before anything else.
    ''' </summary>
    Private _Contact As Contact
    Private _Item As AvailableItem
    ''' <summary>
    ''' Set by the Validating handler, btnOK_Click and ValidateEntry, each by looking up the trimmed
    ''' text in CurrentSite.Location; Nothing when the number is unknown.
    ''' </summary>
    Private _Extension As Extension
    ''' <summary>
    ''' Filled only by ValidateEntry from the combo index and written back onto the client at the
    ''' end of AllocateExtension.
    ''' </summary>
    Private _Department As Department
    ''' <summary>
    ''' Note used on first-month records in place of the user's note, which goes only on the ongoing
    ''' or ranged record.
    ''' </summary>
    Private Const NoteForFirstMonth As String = "First Month Charge"

    ''' <summary>
    ''' Exposes whichever extension the last lookup resolved, so callers see Nothing until a valid
    ''' number was looked up.
    ''' </summary>
    Friend ReadOnly Property Extension() As Extension
        Get
            Return _Extension
        End Get
    End Property

    ''' <summary>
    ''' Strips the time of day so the month-boundary comparisons in AllocateExtension compare whole
    ''' days only.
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

    Private ReadOnly Property Price() As Decimal
        Get
            ' Parsed on each read from the trimmed text; ValidateEntry checks the text is numeric
            ' before AllocateExtension reads this.
            Return CurrentSite.FormatDecimalValue(txtPrice.Text.Trim)
        End Get
    End Property

    Private ReadOnly Property ListPrice() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtListPrice.Text.Trim)
        End Get
    End Property

    Private ReadOnly Property Note() As String
        Get
            Return txtNote.Text
        End Get
    End Property


    ''' <summary>
    ''' Resets every input for a new allocation; resellers get a price of 0 filled in, and other
    ''' client types start blank.
    ''' </summary>
    Friend Sub ShowAdd(ByVal aContact As Contact)
        _Contact = aContact
        txtExtension.Text = ""
        If _Contact.Client.ClientType.ID = OTIISClientType.Reseller Then
            txtPrice.Text = 0
        Else
            txtPrice.Text = ""
        End If
        txtListPrice.Text = ""
        txtItem.Text = ""
        txtChargeUnit.Text = ""

        dtpStart.Value = OTIISServerTime.Date
        ' Default end is one day short of the same date next month, e.g. a start of 15 March gives
        ' an end of 14 April.
        dtpEnd.Value = OTIISServerTime.AddMonths(1).AddDays(-1)

        chkCurrent.Checked = True
        ' Checking chkCurrent just above fires its CheckedChanged handler, which selects No; these
        ' two lines then switch back to Yes, so the default is an open-ended allocation with a
        ' first-month charge.
        rbtnYes.Checked = True
        rbtnNo.Checked = False
        txtNote.Text = ""
        chkMarkUp.Checked = True
        chkObretroConnect.Checked = False
        chkFax.Checked = False
        ' Needs _Contact already set, because the client's department picks the default entry.
        LoadDepartment()
        dtpStart.Focus()
        Me.Show()
        StatusBarPanel1.Text = "Select Extension No"
    End Sub

    ''' <summary>
    ''' Adds departments in the same order as theSystem.GetDepartment, so a combo index maps
    ''' straight back to a department; ValidateEntry relies on that mapping.
    ''' </summary>
    Private Sub LoadDepartment()
        Dim i As Integer
        Dim SelectedIndex As Integer = -1
        For i = 0 To theSystem.DepartmentCount - 1
            cboDepartment.Items.Add(theSystem.GetDepartment(i).Description)
            If theSystem.GetDepartment(i).DepartmentCode = _Contact.Client.Department.DepartmentCode Then SelectedIndex = i
        Next
        If SelectedIndex > -1 Then
            cboDepartment.SelectedIndex = SelectedIndex
        Else
            ' With no matching department, a fixed index is chosen per client type; if the list is
            ' too short, setting SelectedIndex throws and the catch falls back to the first entry.
            ' Other client types leave nothing selected, and ValidateEntry then asks for a
            ' department.
            If cboDepartment.Items.Count > 0 Then
                Try
                    Select Case _Contact.Client.ClientType.ID
                        Case OTIISClientType.Reseller
                            cboDepartment.SelectedIndex = 1
                        Case OTIISClientType.ClientClient
                            cboDepartment.SelectedIndex = 13
                        Case OTIISClientType.ClientReseller
                            cboDepartment.SelectedIndex = 13
                    End Select
                Catch ex As Exception
                    cboDepartment.SelectedIndex = 0
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' An open-ended allocation has no end date, so the picker is disabled; turning it on also
    ''' selects No for the first-month charge, which the user can change back.
    ''' </summary>
    Private Sub chkCurrentAllocation_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCurrent.CheckedChanged
        dtpEnd.Enabled = Not (chkCurrent.Checked)
        If chkCurrent.Checked Then
            rbtnYes.Checked = False
            rbtnNo.Checked = True
        End If
    End Sub

    Private Sub btnExtension_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExtension.Click
        Dim theForm As New frmSelectAvailableExtension
        theForm.StartPosition = FormStartPosition.CenterScreen
        ' DialogResult is read as soon as ShowExtensions returns; only OK copies the chosen number
        ' into the text box.
        theForm.ShowExtensions()
        If theForm.DialogResult = DialogResult.OK Then
            Me.txtExtension.Text = theForm.Extension.ExtensionNo
        End If
        theForm.Dispose()
    End Sub

    Private Sub txtExtension_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtExtension.Validating
        ' Blank input is accepted here and leaves _Extension as it was; ValidateEntry rejects
        ' blank later.
        If txtExtension.Text.Trim.Length = 0 Then
            Return
        End If
        _Extension = CurrentSite.Location.GetExtension(txtExtension.Text.Trim)
        If _Extension Is Nothing Then
            OTIISMessageBox.Show("This is not a valid extension number", "Invalid Extension Number", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            txtExtension.SelectAll()
            txtExtension.Focus()
            ' Cancelling keeps focus in the box until the number is valid or cleared.
            e.Cancel = True
        End If
    End Sub

    Private Sub txtExtension_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtExtension.KeyDown
        ' Alt+Z and F5 both open the same picker as the button.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnExtension_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnExtension_Click(sender, e)
        End If
    End Sub

    Private Sub btnSearchItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim theForm As New frmSearchItem
        ' Price and list price both start at the item's CurrentPrice(0); ValidateEntry looks the
        ' item up again by the code in txtItem, so a code edited by hand replaces the one picked
        ' here.
        theForm.ShowAllPhoneItems()
        If theForm.DialogResult = DialogResult.OK Then
            _Item = theForm.SelectedItem
            If Not _Item Is Nothing Then
                txtPrice.Text = _Item.CurrentPrice(0)
                txtListPrice.Text = _Item.CurrentPrice(0)
                txtItem.Text = _Item.ItemCode
                txtChargeUnit.Text = _Item.ChargeUnit.Description
            Else
                txtItem.Text = ""
                txtListPrice.Text = ""
                txtPrice.Text = ""
                txtChargeUnit.Text = ""
            End If
        End If
        theForm.Dispose()
        txtItem.Focus()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Looked up again because the text may have changed without Validating firing;
        ' ValidateEntry repeats the lookup anyway.
        _Extension = CurrentSite.Location.GetExtension(txtExtension.Text.Trim)
        If ValidateEntry() = False Then Return
        Dim anExtension As Extension = _Extension
        Dim theInterceptItem As AvailableItem = Nothing
        ' Fetched before allocating; if the site has no intercept-type item, the intercept prompt
        ' is skipped.
        If anExtension.IsInterceptNo Then theInterceptItem = CurrentSite.GetAvailableItemByType(OTIISItemType.InterceptNo)
        Try
            AllocateExtension()
            If Not theInterceptItem Is Nothing Then
                If OTIISMessageBox.Show(anExtension.ExtensionNo & " is configured as Intercept No" & vbCrLf & _
                    "Do you want to set up recurring charge for Intercept Service?", "Recurring Allocation for Intercept", _
                    MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                    Dim aString As String = "Intercept No for " & anExtension.ExtensionNo
                    ' The recurring intercept charge starts on the allocation start date and uses
                    ' the intercept item's current price for both price arguments.
                    _Contact.Client.CreateRecurringAllocation(theInterceptItem, StartDate, theInterceptItem.CurrentPrice(0), theInterceptItem.CurrentPrice(0), 1, aString, chkMarkUp.Checked)
                    OTIISMessageBox.Show("Extension has been set up successfully with Intercept", "Extension Allocation", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1)
                End If
            End If
        Catch ex As Exception
            ' Any error from allocation or the intercept charge is only shown; execution continues
            ' and the form still closes with OK.
            OTIISMessageBox.Show(ex.Message, "Cannot allocate extension", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        Me.DialogResult = DialogResult.OK
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Chooses how many records to post. Yes means a separate first-month charge. Example with a
    ''' start of 10 Jan, where the month boundary is 9 Feb: open-ended posts a first-month record at
    ''' 10 Jan, then an ongoing one from 10 Feb. An end of 31 Jan posts one ranged record with no
    ''' first-month split; an end of 9 Feb posts only the first-month record; an end of 30 Apr posts
    ''' first-month plus 10 Feb to 30 Apr. No posts a single open or ranged record.
    ''' </summary>
    Private Sub AllocateExtension()
        If rbtnYes.Checked Then
            If chkCurrent.Checked Then
                ' The first-month calls take no mark-up flag; only the ongoing or ranged records
                ' receive chkMarkUp.
                CurrentSite.AllocateExtensionForFirstMonth(_Item, _Contact, _Extension, StartDate, Price, NoteForFirstMonth, chkObretroConnect.Checked, chkFax.Checked)
                CurrentSite.AllocateExtension(_Item, _Contact, _Extension, StartDate.AddMonths(1).Date, Price, Note, chkMarkUp.Checked, chkObretroConnect.Checked, chkFax.Checked)
            Else
                If EndDate < StartDate.AddMonths(1).AddDays(-1) Then
                    ' only full charge
                    CurrentSite.AllocateExtension(_Item, _Contact, _Extension, StartDate, EndDate, Price, Note, chkMarkUp.Checked, chkObretroConnect.Checked, chkFax.Checked)
                ElseIf EndDate = StartDate.AddMonths(1).AddDays(-1) Then
                    ' only first month
                    CurrentSite.AllocateExtensionForFirstMonth(_Item, _Contact, _Extension, StartDate, Price, NoteForFirstMonth, chkObretroConnect.Checked, chkFax.Checked)
                Else
                    CurrentSite.AllocateExtensionForFirstMonth(_Item, _Contact, _Extension, StartDate, Price, NoteForFirstMonth, chkObretroConnect.Checked, chkFax.Checked)
                    CurrentSite.AllocateExtension(_Item, _Contact, _Extension, StartDate.AddMonths(1).Date, EndDate, Price, Note, chkMarkUp.Checked, chkObretroConnect.Checked, chkFax.Checked)
                End If
            End If
        Else
            If chkCurrent.Checked Then
                CurrentSite.AllocateExtension(_Item, _Contact, _Extension, StartDate, Price, Note, chkMarkUp.Checked, chkObretroConnect.Checked, chkFax.Checked)
            Else
                CurrentSite.AllocateExtension(_Item, _Contact, _Extension, StartDate, EndDate, Price, Note, chkMarkUp.Checked, chkObretroConnect.Checked, chkFax.Checked)
            End If
        End If
        ' Runs only after every allocation call succeeds; if one throws, the client's department
        ' stays unchanged.
        _Contact.Client.Department = _Department
    End Sub

    ''' <summary>
    ''' Checks in order and stops at the first failure, which writes the status bar, focuses the
    ''' offending control and returns False. On success, _Extension, _Item and _Department are set
    ''' for AllocateExtension.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtExtension.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter Extension Number"
            txtExtension.Focus()
            Return False
        Else
            _Extension = CurrentSite.Location.GetExtension(txtExtension.Text.Trim)
        End If
        If _Extension Is Nothing Then
            StatusBarPanel1.Text = "Extension could not be found"
            txtExtension.SelectAll()
            txtExtension.Focus()
            Return False
        End If
        If _Extension.Active = False Then
            StatusBarPanel1.Text = "This extension is currently not active"
            txtExtension.SelectAll()
            txtExtension.Focus()
            Return False
        End If
        If Not _Extension.Contact Is Nothing Then
            ' An extension already linked to a contact passes only when both the contact number
            ' and the client ID match this contact.
            If Not (_Extension.Contact.ContactNo = _Contact.ContactNo And _Extension.Contact.Client.ClientID = _Contact.Client.ClientID) Then
                StatusBarPanel1.Text = "(" & _Extension.ExtensionNo & ") is taken by " & _Extension.Contact.Client.ClientCode & " " & _Extension.Contact.FullName
                txtExtension.SelectAll()
                txtExtension.Focus()
                Return False
            End If
        End If
        If _Extension.IsInPool Then
            StatusBarPanel1.Text = "(" & _Extension.ExtensionNo & ") is reserved for online sales"
            txtExtension.SelectAll()
            txtExtension.Focus()
            Return False
        End If
        If _Extension.IsReservedForProspect Then
            StatusBarPanel1.Text = "(" & _Extension.ExtensionNo & ") is reserved for online sales"
            txtExtension.SelectAll()
            txtExtension.Focus()
            Return False
        End If
        ' An extension in use by another client is refused; one not in use must still report
        ' itself available on the server.
        If _Extension.IsInUse Then
            If Not _Extension.Contact Is Nothing Then
                If _Extension.Contact.Client.ClientID <> _Contact.Client.ClientID Then
                    StatusBarPanel1.Text = "(" & _Extension.ExtensionNo & ") is currently in use by other user at the server level."
                    txtExtension.SelectAll()
                    txtExtension.Focus()
                    Return False
                End If
            End If
        Else
            If Not _Extension.IsAvailableOnServer Then
                StatusBarPanel1.Text = "(" & _Extension.ExtensionNo & ") is already taken by other user at the server level."
                txtExtension.SelectAll()
                txtExtension.Focus()
                Return False
            End If
        End If
        _Item = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim)
        If _Item Is Nothing Then
            StatusBarPanel1.Text = "Please select valid Item Code for this allocation"
            txtItem.SelectAll()
            txtItem.Focus()
            Return False
        End If
        ' Only phone-line items can back an extension allocation.
        If _Item.ItemType <> OTIISItemType.PhoneLine Then
            StatusBarPanel1.Text = "Please select valid Item code for this allocation"
            txtItem.SelectAll()
            txtItem.Focus()
            Return False
        End If
        If txtPrice.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Invalid Entry, please enter positive numeric value"
            txtPrice.Focus()
            Return False
        End If
        If Not IsNumeric(txtPrice.Text) Then
            StatusBarPanel1.Text = "Invalid Entry, please enter positive numeric value"
            txtPrice.Focus()
            Return False
        End If
        ' For a currency without decimals, any decimal separator is refused; e.g. with "." as the
        ' separator, "12.50" fails and "12" passes.
        If Not CurrentSite.Country.Currency.UseDecimal And InStr(txtPrice.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
            StatusBarPanel1.Text = "cannot use decimal value for " & CurrentSite.Country.Currency.Description
            txtPrice.SelectAll()
            txtPrice.Focus()
            Return False
        End If
        If cboDepartment.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select department for Call/IP Billing"
            cboDepartment.SelectAll()
            cboDepartment.Focus()
            Return False
        Else
            ' Valid because the combo was filled in theSystem's department order.
            _Department = theSystem.GetDepartment(cboDepartment.SelectedIndex)
        End If
        If txtItem.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please select Item Code for this allocation"
            txtItem.SelectAll()
            txtItem.Focus()
            Return False
        End If
        ' The overlap and date-order checks run last, once extension and item are known to be
        ' valid.
        Return CheckExtensionAvailability()
    End Function

    ''' <summary>
    ''' The server-availability check repeats ValidateEntry's for an extension held by another
    ''' client's contact. The overlap checks reject only an existing allocation that belongs to this
    ''' same client and contact.
    ''' </summary>
    Private Function CheckExtensionAvailability() As Boolean
        If Not _Extension Is Nothing Then
            If Not _Extension.Contact Is Nothing Then
                If Not _Extension.Contact.Client.ClientID = _Contact.Client.ClientID Then
                    If Not _Extension.IsAvailableOnServer Then
                        StatusBarPanel1.Text = "This extension is currently in use by other clients"
                        txtExtension.SelectAll()
                        txtExtension.Focus()
                        Return False
                    End If
                End If
            End If
        End If
        If chkCurrent.Checked Then
            ' compare start date
            Dim anAlloc As ExtensionAllocation = _Extension.GetExtensionAllocation(dtpStart.Value.Date)
            If Not anAlloc Is Nothing Then
                If anAlloc.Client.ClientID = _Contact.Client.ClientID And anAlloc.Contact.ContactNo = _Contact.ContactNo Then
                    StatusBarPanel1.Text = "The Extension is aleady in use for the requested period and cannot be allocated"
                    dtpStart.Focus()
                    Return False
                End If
            End If
        Else
            ' Ranged allocations are checked against any allocation in the chosen start-to-end
            ' span.
            Dim anAlloc As ExtensionAllocation = _Extension.GetExtensionAllocation(dtpStart.Value.Date, dtpEnd.Value.Date)
            If Not anAlloc Is Nothing Then
                If anAlloc.Client.ClientID = _Contact.Client.ClientID And anAlloc.Contact.ContactNo = _Contact.ContactNo Then
                    StatusBarPanel1.Text = "The Extension is aleady in use for the requested period and cannot be allocated"
                    dtpStart.Focus()
                    Return False
                End If
            End If
            ' Runs after the overlap lookup. A reversed range resets the end to the default
            ' one-month span (e.g. start 15 March gives 14 April) and fails, so the user must
            ' press OK again.
            If dtpEnd.Value < dtpStart.Value Then
                StatusBarPanel1.Text = "Invalid Entry. End date cannot be prior to the start date"
                dtpEnd.Value = dtpStart.Value.AddMonths(1).AddDays(-1)
                Return False
            End If
        End If
        Return True
    End Function

    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ' Rejected keys come back with e.Handled set, so the keystroke is dropped and the status
        ' bar explains why.
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then StatusBarPanel1.Text = "Please enter numeric value"
    End Sub

End Class
