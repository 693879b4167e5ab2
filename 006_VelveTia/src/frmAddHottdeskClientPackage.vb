' Shows a dialog that assigns a hot-desk package to one contact of a client, either as an active
' package or as a non-active one. A ShowAdd entry point sets the mode, fills the client fields and
' contact list, and then resets the price and dates, loads the active packages and shows the form.
' The selection handlers keep the price, username, _Client and _Contact in step with the combos.
' OK runs ValidateEntry, which resolves the client, contact and package again from the controls.
' AddHottdeskPackage then calls the Contact method that matches CurrentMode.
Option Explicit On 

Imports OTIISSystemLib

Public Class frmAddHottdeskClientPackage
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Private _Client As Client
    Private _Contact As Contact
    ''' <summary>
    ''' Holds the listed packages in the same order as cboPackage items, so a combo index is used
    ''' directly as an index into this list.
    ''' </summary>
    Private _Packagelist As ArrayList
    ''' <summary>
    ''' Set only by ValidateEntry, just before AddHottdeskPackage reads it.
    ''' </summary>
    Private _Package As HottdeskPackage
    ''' <summary>
    ''' Decides which Contact add method AddHottdeskPackage calls and whether ValidateEntry checks
    ''' for a duplicate.
    ''' </summary>
    Private CurrentMode As Mode

#End Region

    ''' <summary>
    ''' Opens blank, so the user must type or search for a client before a contact can be picked.
    ''' </summary>
    Friend Sub ShowAddActive()
        CurrentMode = Mode.Active
        txtClient.Text = ""
        txtClientName.Text = ""
        LoadBaseFormActive()
    End Sub

    ''' <summary>
    ''' Preselects the client and the given contact, and shows that contact's username when it has a
    ''' credential.
    ''' </summary>
    Friend Sub ShowAddActive(ByVal Contact As Contact)
        CurrentMode = Mode.Active
        txtClient.Text = Contact.Client.ClientCode
        txtClientName.Text = Contact.Client.CompanyName

        If Contact.MyCredential Is Nothing Then
            txtUsername.Text = String.Empty
        Else
            txtUsername.Text = Contact.MyCredential.username
        End If

        ' Passes the contact, so that contact is selected.
        LoadContact(Contact)
        LoadBaseFormActive()
    End Sub

    Private Sub LoadBaseFormActive()
        txtPrice.Text = ""
        ' An empty contact combo (as after the blank overload) clears the username; otherwise the
        ' value set by the contact selection is kept.
        If cboContact.SelectedIndex = -1 Then txtUsername.Text = ""
        StatusBarPanel1.Text = ""
        ' Defaults to one month less a day, e.g. today 15 March gives 15 April, then 14 April.
        dtpEndDate.Value = Today.AddMonths(1).AddDays(-1).Date
        ' Checking disables the end date through chkCurrent_CheckedChanged, and in Active mode
        ' selects the add call without an end date.
        chkCurrent.Checked = True
        LoadHottdeskPackage()
        Me.Show()
    End Sub

    Friend Sub ShowAddNonActive()
        CurrentMode = Mode.NonActive
        txtClient.Text = ""
        txtClientName.Text = ""
        LoadBaseFormNonActive()
    End Sub

    Friend Sub ShowAddNonActive(ByVal Contact As Contact)
        CurrentMode = Mode.NonActive
        txtClient.Text = Contact.Client.ClientCode
        txtClientName.Text = Contact.Client.CompanyName

        If Contact.MyCredential Is Nothing Then
            txtUsername.Text = String.Empty
        Else
            txtUsername.Text = Contact.MyCredential.username
        End If

        LoadContact(Contact)
        LoadBaseFormNonActive()
    End Sub

    Private Sub LoadBaseFormNonActive()
        txtPrice.Text = ""
        dtpEndDate.Value = Today.AddMonths(1).AddDays(-1).Date
        StatusBarPanel1.Text = String.Empty
        LoadHottdeskPackage()
        ' AddHottdeskPackage ignores the checkbox in NonActive mode, so it is hidden rather than
        ' reset.
        chkCurrent.Visible = False
        Me.Show()
    End Sub

    ''' <summary>
    ''' Rebuilds the combo and _Packagelist together, taking only packages whose status is Active.
    ''' The selection is the first default package, else the first item, else nothing.
    ''' </summary>
    Private Sub LoadHottdeskPackage()
        Dim i As Integer
        Dim SelectedIndex As Integer = -1
        Dim Cpackage As HottdeskPackage

        _Packagelist = New ArrayList()
        cboPackage.Items.Clear()

        For i = 0 To CurrentSite.HottdeskPackageCount - 1
            Cpackage = CurrentSite.GetHottdeskPackage(i)
            If Cpackage.Status = OTIISPackageStatus.Active Then
                cboPackage.Items.Add(Cpackage.Description)
                _Packagelist.Add(Cpackage)
            End If
        Next i

        ' Searches the filtered list, so the found index is also the combo index.
        For i = 0 To _Packagelist.Count - 1
            Cpackage = CType(_Packagelist.Item(i), HottdeskPackage)
            If Cpackage.IsDefaultPackage = True Then
                SelectedIndex = i
                Exit For
            End If
        Next i

        If SelectedIndex > -1 Then
            ' Setting SelectedIndex raises cboPackage_SelectedIndexChanged, which fills in the
            ' prices.
            cboPackage.SelectedIndex = SelectedIndex
        Else
            If _Packagelist.Count > 0 Then
                cboPackage.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub cboPackage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPackage.SelectedIndexChanged
        If cboPackage.SelectedIndex > -1 Then
            ' The combo index maps onto _Packagelist because both were filled in the same loop.
            Dim pack As HottdeskPackage = CType(_Packagelist.Item(cboPackage.SelectedIndex), HottdeskPackage)

            If pack Is Nothing Then
                txtPrice.Text = 0
            Else
                txtPrice.Text = pack.GetPrice(CurrentSite)
                ' Both boxes start at the package's price for the current site; only txtPrice is
                ' used when adding.
                txtListPrice.Text = pack.GetPrice(CurrentSite) ' Phase67: Set the listprice also as price
                _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim())

                If Not _Client Is Nothing Then
                    ' The contact combo index works as a contact index because LoadContact adds
                    ' names in the client's contact order.
                    _Contact = _Client.GetContact(cboContact.SelectedIndex)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enables OK only when the selected contact has a credential, and shows its username.
    ''' </summary>
    Private Sub cboContact_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboContact.SelectedIndexChanged
        If cboContact.SelectedIndex > -1 Then
            _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim())

            If _Client Is Nothing Then
                ResetContact()
                StatusBarPanel1.Text = ""
            Else
                _Contact = _Client.GetContact(cboContact.SelectedIndex)

                If _Contact.MyCredential Is Nothing Then
                    txtUsername.Text = ""
                    StatusBarPanel1.Text = "Hottdesk User not found for the contact"
                    btnOK.Enabled = False
                Else
                    txtUsername.Text = _Contact.MyCredential.username
                    btnOK.Enabled = True
                    StatusBarPanel1.Text = ""
                End If
            End If
        End If
    End Sub

    Private Sub chkCurrent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCurrent.CheckedChanged
        dtpEndDate.Enabled = Not chkCurrent.Checked
    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim frm As frmSelectClient
        Dim _ClientCode As String = ""

        ' A code that already resolves to a client opens the search unfiltered (empty filter); an
        ' unknown code is passed as the search text.
        If CurrentSite.GetClientByCode(txtClient.Text.Trim()) Is Nothing Then
            _ClientCode = txtClient.Text.Trim()
        End If

        frm = New frmSelectClient()
        frm.ShowAllClientsDialog(_ClientCode)

        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            _Client = frm.Client
            txtClient.Text = frm.Client.ClientCode
            txtClientName.Text = frm.Client.CompanyName
            ' Refills contacts and selects the first one, which updates the username and OK
            ' button.
            LoadContact(_Client)
        End If

        frm.Dispose()
        txtClient.Focus()
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 both open the client search.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    Private Sub txtClient_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        ' Only a fully cleared box drops the client and contacts; partial edits are handled when
        ' the box is validated.
        If txtClient.Text.Trim().Length = 0 Then
            _Client = Nothing
            txtClientName.Text = ""
            ResetContact()
        End If
    End Sub

    Private Sub txtClient_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.GotFocus
        If txtClient.Text.Trim().Length > 0 Then
            txtClient.SelectAll()
        End If
    End Sub

    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        ' Never sets Cancel to True, so focus can leave even when the code is unknown; the contact
        ' list is emptied instead.
        If txtClient.Text.Trim().Length <= 0 Then
            e.Cancel = False
            ResetContact()
        Else
            ' This local variable shadows the field, so validation does not change the form's
            ' _Client; the lookup upper-cases the code, unlike the other lookups.
            Dim _Client As Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)

            If _Client Is Nothing Then
                StatusBarPanel1.Text = "Client not found in the System"
                ResetContact()
            Else
                txtClientName.Text = _Client.CompanyName
                LoadContact(_Client)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lists contacts in index order and selects the first one, which raises
    ''' cboContact_SelectedIndexChanged.
    ''' </summary>
    Private Sub LoadContact(ByVal Client As Client)
        Dim i As Integer

        ResetContact()

        For i = 0 To Client.ContactCount - 1
            cboContact.Items.Add(Client.GetContact(i).FullName)
        Next i

        If cboContact.Items.Count > 0 Then
            cboContact.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Selects the entry whose ContactNo matches the given contact; with duplicate numbers the last
    ''' match wins, and with no match the first entry is used.
    ''' </summary>
    Private Sub LoadContact(ByVal Contact As Contact)
        Dim i As Integer
        Dim SelectedIndex As Integer = -1
        Dim CContact As Contact

        ResetContact()

        For i = 0 To Contact.Client.ContactCount - 1
            CContact = Contact.Client.GetContact(i)
            cboContact.Items.Add(CContact.FullName)
            If CContact.ContactNo = Contact.ContactNo Then
                SelectedIndex = i
            End If
        Next i

        If SelectedIndex > -1 Then
            cboContact.SelectedIndex = SelectedIndex
        Else
            If cboContact.Items.Count > 0 Then
                cboContact.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears only the items; the username, status text and OK button keep their current state.
    ''' </summary>
    Private Sub ResetContact()
        cboContact.Items.Clear()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Validation fills _Client, _Contact and _Package; the confirmation defaults to No, so
        ' nothing is added unless Yes is chosen.
        If ValidateEntry() = False Then Exit Sub

        If OTIISMessageBox.Show("Are you sure you wish to add this package to this user?", "O.T.I.I.S - Add Basic Package -", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question, System.Windows.Forms.MessageBoxDefaultButton.Button2) = DialogResult.No Then Exit Sub

        AddHottdeskPackage()

        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Active mode passes dates without a time part and omits the end date when chkCurrent is
    ''' checked. NonActive mode passes the picker values with their time and False.
    ''' </summary>
    Private Sub AddHottdeskPackage()

        Select Case CurrentMode
            Case Mode.Active
                If chkCurrent.Checked = True Then
                    _Contact.AddHottdeskClientPackageActive(_Package, dtpStart.Value.Date, CurrentSite.FormatDecimalValue(txtPrice.Text))
                Else
                    _Contact.AddHottdeskClientPackageActive(_Package, dtpStart.Value.Date, dtpEndDate.Value.Date, CurrentSite.FormatDecimalValue(txtPrice.Text))
                End If

            Case Mode.NonActive
                _Contact.AddHottdeskClientPackage(_Package, dtpStart.Value, dtpEndDate.Value, CurrentSite.FormatDecimalValue(txtPrice.Text), False)
        End Select
    End Sub

    ''' <summary>
    ''' Resolves everything again from the controls in this order: client, contact, credential,
    ''' package, then a duplicate check. The first failure sets a status message, moves focus and
    ''' returns False.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim)

        If _Client Is Nothing Then
            StatusBarPanel1.Text = "Cilent Not Found"
            txtClient.SelectAll()
            txtClient.Focus()
            Return False
        ElseIf cboContact.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select cotact person"
            cboContact.Focus()
            Return False
        End If

        _Contact = _Client.GetContact(cboContact.SelectedIndex)

        If _Contact Is Nothing Then
            StatusBarPanel1.Text = "Please select cotact person"
            cboContact.Focus()
            Return False
        ElseIf _Contact.MyCredential Is Nothing Then
            StatusBarPanel1.Text = "This contact person does not have Hottdesk User account"
            cboContact.Focus()
            Return False
        ElseIf cboPackage.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select Hottdesk Package"
            cboPackage.Focus()
            Return False
        End If

        ' Index is valid here because the combo and _Packagelist share ordering and SelectedIndex
        ' was checked above.
        _Package = CType(_Packagelist.Item(cboPackage.SelectedIndex), HottdeskPackage)

        ' Only Active mode rejects a package whose PackageID the contact already holds as active;
        ' NonActive mode has no such check.
        If CurrentMode = Mode.Active Then
            If _Contact.GetHottdeskClientPackageActive(_Package.PackageID) Is Nothing Then
                Return True
            Else
                StatusBarPanel1.Text = "This hottdesk user already have the selected package allocated"
                cboPackage.Focus()
                Return False
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' Chooses between the active add path and the non-active add path used by AddHottdeskPackage.
    ''' </summary>
    Private Enum Mode
        Active
        NonActive
    End Enum

End Class
