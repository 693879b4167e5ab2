' Edits an existing extension allocation. ShowExtensionAllocation copies the allocation's values
' into the controls and selects the client's department. It also locks the end date when the
' allocation is current or first-month prorata. The item search dialog and the advanced options
' work on the same allocation object, and the advanced options then refresh which date controls
' are enabled. On OK, ValidateEntry checks the entries and caches the resolved item and
' department, and btnOK_Click writes everything back. Ending a non-current allocation before its
' last billed date can trigger a credit back.
Imports OTIISSystemLib
Imports VelveTia.Globals
Public Class frmExtensionAllocation
    Inherits System.Windows.Forms.Form
    Private _ExtensionAllocation As ExtensionAllocation
    Private _theView As DataView
    ''' <summary>
    ''' Set only by the successful branch of ValidateEntry, so btnOK_Click must validate before
    ''' assigning it to the client.
    ''' </summary>
    Private _Department As Department

    Private Const NoteForFirstMonth As String = "First Month Charge"
    ''' <summary>
    ''' Looked up from the item code in ValidateEntry; btnOK_Click relies on that call having run
    ''' first.
    ''' </summary>
    Private _Item As AvailableItem

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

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
    ''' Parsed from the trimmed text and read only after ValidateEntry has accepted it as a
    ''' non-negative number.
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

    Private ReadOnly Property Note() As String
        Get
            Return txtNote.Text
        End Get
    End Property

    ''' <summary>
    ''' Entry point for the form. Every other handler uses the _ExtensionAllocation set here. The
    ''' form opens non-modally, so the caller continues immediately.
    ''' </summary>
    Friend Sub ShowExtensionAllocation(ByVal Allocation As ExtensionAllocation)
        _ExtensionAllocation = Allocation
        dtpStart.Value = _ExtensionAllocation.StartDate
        txtChargeUnit.Text = _ExtensionAllocation.ChargeUnit.ToString
        txtNote.Text = _ExtensionAllocation.Note
        txtExtensionNo.Text = _ExtensionAllocation.Extension.ExtensionNo
        txtPrice.Text = _ExtensionAllocation.Price
        txtListPrice.Text = _ExtensionAllocation.ListPrice
        txtItemName.Text = _ExtensionAllocation.ItemDesc
        txtItem.Text = _ExtensionAllocation.ItemCode
        chkObretroConnect.Checked = Allocation.IsObretroConnect
        chkFax.Checked = Allocation.IsFax

        ' Must run after _ExtensionAllocation is assigned, because it compares against that
        ' allocation's client department.
        LoadDepartment()

        If _ExtensionAllocation.IsCurrent Then
            dtpEnd.Enabled = False
            ' A current allocation shows a one-month period; for example, a start of 15 March
            ' gives an end of 14 April.
            dtpEnd.Value = dtpStart.Value.AddMonths(1).AddDays(-1)
            chkCurrentAllocation.Checked = True
        Else
            dtpEnd.Value = _ExtensionAllocation.EndDate
            ' For a non-current allocation, whether the end date and the current checkbox can be
            ' edited depends on FirstMonthProrata.
            CheckFirstMonthProrataData()
        End If

        If _ExtensionAllocation.Terminated Then
            StatusBarPanel1.Text = "This allocation was terminated and cannot be modified"
        Else
            StatusBarPanel1.Text = "Edit Extension Allocation Details"
        End If

        Me.Show()
    End Sub

    Private Sub CheckFirstMonthProrataData()
        ' A first-month prorata allocation keeps both the current checkbox and the end date
        ' locked.
        chkCurrentAllocation.Enabled = Not _ExtensionAllocation.FirstMonthProrata
        dtpEnd.Enabled = Not _ExtensionAllocation.FirstMonthProrata
    End Sub

    Private Sub LoadDepartment()
        Dim i As Integer
        Dim thisIndex As Integer = -1

        ' Combo index i matches department index i in theSystem, which ValidateEntry relies on
        ' when it maps SelectedIndex back through GetDepartment.
        For i = 0 To theSystem.DepartmentCount - 1
            cboDepartment.Items.Add(theSystem.GetDepartment(i).Description)
            If theSystem.GetDepartment(i).DepartmentCode = _ExtensionAllocation.Client.Department.DepartmentCode Then
                thisIndex = i
            End If
        Next
        ' Falls back to the first department when the client's department is not listed; the index
        ' stays -1 only if there are no departments.
        If thisIndex > -1 Then
            cboDepartment.SelectedIndex = thisIndex
        ElseIf cboDepartment.Items.Count > 0 Then
            cboDepartment.SelectedIndex = 0
        End If
    End Sub

    Private Sub chkCurrentAllocation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCurrentAllocation.CheckedChanged
        dtpEnd.Enabled = Not chkCurrentAllocation.Checked
    End Sub

    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim F As New frmSearchItem

        F.ShowAllPhoneItems()

        ' Only an OK result copies the code and description; the item itself is resolved later, in
        ' ValidateEntry.
        If F.DialogResult = DialogResult.OK Then
            txtItem.Text = F.SelectedItem.ItemCode
            txtItemName.Text = F.SelectedItem.Description
        End If
        F.Dispose()

        txtItem.Focus()
    End Sub

    Private Sub btnAdvanced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdvanced.Click

        Dim fAdvancedOption As New frmAdvancedOption

        fAdvancedOption.ShowAdvancedOption(_ExtensionAllocation)
        ' The advanced options may change IsCurrent or FirstMonthProrata on the shared allocation,
        ' so control enablement is recomputed from the object rather than from the checkbox.
        dtpEnd.Enabled = Not _ExtensionAllocation.IsCurrent AndAlso Not _ExtensionAllocation.FirstMonthProrata
        chkCurrentAllocation.Enabled = Not _ExtensionAllocation.FirstMonthProrata
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then

            _ExtensionAllocation.StartDate = StartDate
            _ExtensionAllocation.Price = Price
            _ExtensionAllocation.Contact.Client.Department = _Department
            _ExtensionAllocation.Note = Note
            _ExtensionAllocation.SetPhoneItem = _Item
            _ExtensionAllocation.IsObretroConnect = chkObretroConnect.Checked
            _ExtensionAllocation.IsFax = chkFax.Checked

            ' For a non-current allocation, the new end date is saved first so the over-charge
            ' check compares against it.
            If Not chkCurrentAllocation.Checked Then
                _ExtensionAllocation.EndDate = EndDate
                CheckOverCharge()
            Else
                _ExtensionAllocation.SetAsCurrent()
            End If

            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Sub CheckOverCharge()

        ' Example: if billing has run to 31 May and the end date is moved to 15 May with a
        ' positive price, the user is asked. The default button is No, and only Yes credits back
        ' to the end date.
        If _ExtensionAllocation.LastDateBilled > EndDate And _ExtensionAllocation.Price > 0 Then
            If OTIISMessageBox.Show("Up to " & _ExtensionAllocation.LastDateBilled & " has already been charged in last invoice." & vbNewLine & _
                "Do you want to enter credit note for this charge and update last billed date?", "Over Charge", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                _ExtensionAllocation.CreditBack(EndDate)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order. The first failure writes a status message, focuses the offending
    ''' control where one applies, and returns False. Only full success fills _Item and _Department.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtPrice.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Price cannot be blank"
            txtPrice.SelectAll()
            txtPrice.Focus()
            Return False

        ElseIf Not IsNumeric(txtPrice.Text.Trim) Or Val(txtPrice.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "Price must be 0 or positive numeric value"
            txtPrice.SelectAll()
            txtPrice.Focus()
            Return False

        ElseIf Not CurrentSite.Country.Currency.UseDecimal And InStr(txtPrice.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
            StatusBarPanel1.Text = "cannot use decimal value for " & CurrentSite.Country.Currency.Description
            txtPrice.SelectAll()
            txtPrice.Focus()
            Return False

        ElseIf Not chkCurrentAllocation.Checked AndAlso dtpEnd.Value < dtpStart.Value Then

            StatusBarPanel1.Text = "Invalid Entry. End date cannot be prior to the start date"

            ' Resets the end date to one month after the start minus one day, so the next OK
            ' starts from a valid range.
            dtpEnd.Value = dtpStart.Value.AddMonths(1).AddDays(-1)
            Return False

        ElseIf cboDepartment.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select department for Call/IP Billing"
            cboDepartment.SelectAll()
            cboDepartment.Focus()
            Return False

        ElseIf txtItem.Text.Trim.Length <= 0 Then
            StatusBarPanel1.Text = "Please enter Item Code"
            txtItem.SelectAll()
            txtItem.Focus()
            Return False

        Else
            ' The code must match an existing item whose type is PhonesAndFax; both failures show
            ' the same message.
            _Item = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim)

            If _Item Is Nothing Then
                StatusBarPanel1.Text = "Please enter valid Item Code"
                txtItem.SelectAll()
                txtItem.Focus()
                Return False

            ElseIf _Item.ItemType <> OTIISItemType.PhonesAndFax Then
                StatusBarPanel1.Text = "Please enter valid Item Code"
                txtItem.SelectAll()
                txtItem.Focus()
                Return False

            End If
            ' Valid because LoadDepartment filled the combo in the same order as theSystem's
            ' departments.
            _Department = theSystem.GetDepartment(cboDepartment.SelectedIndex)

            Return True
        End If
    End Function

    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress

        ' When the helper sets e.Handled, the keystroke is suppressed and the hint appears in the
        ' status bar.
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then StatusBarPanel1.Text = "Please enter numeric value"

    End Sub

End Class
