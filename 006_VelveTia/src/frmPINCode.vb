' Provides a form for creating a PIN and fax code for a client contact at a site, or for changing
' an existing PIN code record. The ShowAdd or ShowEdit entry points set the mode and working
' objects, fill the site and contact combos, and show the form without waiting. The site combo
' lists site IDs while _SiteList holds the matching Site objects at the same indexes, and the
' contact combo follows the client's contact order, so both selections are turned back into
' objects by index. On OK, ValidateEntry resolves the site, client and contact, and the click
' handler then either adds a PIN code through the contact or writes the fields onto the edited
' record.
Option Explicit On
Option Strict On

Imports OTIISSystemLib

Public Class frmPINCode
    Inherits System.Windows.Forms.Form

#Region " Modal form setup "

    ''' <summary>
    ''' Add creates a new PIN code through the chosen contact on OK; Edit writes the entered values
    ''' onto the record passed to ShowEdit.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum

    Private CurrentMode As Mode
    Private _Client As Client
    ''' <summary>
    ''' Set only by ShowEdit, so it is read only on Edit-mode paths.
    ''' </summary>
    Private _PINCode As PINCode
    Private _SiteList As ArrayList 'Keeping the list of site here for later index retrieval
    ''' <summary>
    ''' _Contact and _Site are set only inside ValidateEntry, right before btnOK_Click reads them.
    ''' </summary>
    Private _Contact As Contact 'Contact person grabbed from combo list of contact
    Private _Site As Site 'Site selected



    ''' <summary>
    ''' Opens the form for a new PIN code with no client chosen, so the contact combo stays empty
    ''' until a client is entered or found.
    ''' </summary>
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add

        txtClient.Text = ""

        LoadallocatedSite()
        LoadAllContact()

        txtPinCode.Text = "<New PIN CODE>"
        txtFAXCode.Text = "<New FAX CODE>"
        StatusBarPanel1.Text = ""

        ' New codes default to shared.
        chkSharedByOther.Checked = True

        ' Selecting the placeholder lets the first keystroke replace it; blank or placeholder
        ' entries are rejected on OK.
        txtPinCode.SelectAll()
        txtPinCode.Focus()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Same as the parameterless ShowAdd but with the client preset, so LoadAllContact lists that
    ''' client's contacts straight away.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Client As Client)
        _Client = Client

        CurrentMode = Mode.Add

        txtClient.Text = Client.ClientCode

        LoadallocatedSite()
        LoadAllContact()

        txtPinCode.Text = "<New PIN CODE>"
        txtFAXCode.Text = "<New FAX CODE>"
        StatusBarPanel1.Text = ""

        chkSharedByOther.Checked = True

        txtPinCode.SelectAll()
        txtPinCode.Focus()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Site and contact combos are disabled here, so OK writes back the preselected site, which is
    ''' the record's own site when it is among the user's allocated sites, otherwise the first
    ''' allocated site.
    ''' </summary>
    Friend Sub ShowEdit(ByVal PINCode As PINCode)
        _PINCode = PINCode
        _Client = _PINCode.Client

        ' Must be set before the two loaders run, since they read _PINCode only in Edit mode.
        CurrentMode = Mode.Edit

        txtClient.Text = _PINCode.Client.ClientCode


        txtPinCode.Text = _PINCode.PinCode
        txtFAXCode.Text = _PINCode.FAXCode
        chkSharedByOther.Checked = _PINCode.SharedByOther


        cboSite.Enabled = False
        cboContact.Enabled = False

        StatusBarPanel1.Text = ""

        LoadallocatedSite()
        LoadAllContact()

        txtPinCode.SelectAll()
        txtPinCode.Focus()
        Me.Show()
    End Sub

#End Region

    ''' <summary>
    ''' Rebuilds the site combo and _SiteList from the current user's allocated sites. Example:
    ''' three allocated sites with the current site second gives SelectedIndex 1; with none
    ''' matching, index 0. With no allocated sites nothing is selected, which ValidateEntry reports.
    ''' </summary>
    Private Sub LoadallocatedSite()
        Dim Site As Site
        Dim i As Integer
        Dim SiteIndex As Integer = -1

        cboSite.Items.Clear()

        ' A fresh list on each load keeps its indexes aligned with the combo items cleared just
        ' above.
        _SiteList = New ArrayList

        For i = 0 To CurrentUser.AllocatedSiteCount - 1
            Site = CurrentUser.GetAllocatedSite(i)
            _SiteList.Add(Site)

            cboSite.Items.Add(Site.SiteID)

            ' Preselects the PIN's own site in Edit mode, else the user's current site; if it is
            ' not among the allocated sites the first one is used.
            If CurrentMode = Mode.Edit Then
                If Site.SiteID = _PINCode.SiteID Then SiteIndex = i
            ElseIf Site.SiteID = CurrentSite.SiteID Then
                SiteIndex = i
            End If
        Next

        If cboSite.Items.Count > 0 Then
            If SiteIndex > -1 Then
                cboSite.SelectedIndex = SiteIndex
            Else
                cboSite.SelectedIndex = 0
            End If
        End If

    End Sub

    ''' <summary>
    ''' Lists the client's contacts by full name in the client's own order, which ValidateEntry
    ''' relies on when it calls GetContact with the combo index. In Edit mode the record's contact
    ''' is preselected by ContactNo; otherwise the first contact is.
    ''' </summary>
    Private Sub LoadAllContact()
        Dim Contact As Contact
        Dim i As Integer
        Dim ContactIndex As Integer = -1

        cboContact.Items.Clear()

        ' Add mode with no client leaves the contact combo empty.
        If (CurrentMode = Mode.Add) And (_Client Is Nothing) Then Exit Sub

        For i = 0 To _Client.ContactCount - 1
            Contact = _Client.GetContact(i)
            cboContact.Items.Add(Contact.FullName)

            If (CurrentMode = Mode.Edit) Then
                If _PINCode.ContactNo = Contact.ContactNo Then
                    ContactIndex = i
                End If
            End If
        Next

        If cboContact.Items.Count > 0 Then
            If ContactIndex > -1 Then
                cboContact.SelectedIndex = ContactIndex
            Else
                cboContact.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the client picker seeded with the typed text; only an OK result replaces _Client and
    ''' reloads contacts, and the dialog is disposed either way.
    ''' </summary>
    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim Dialog As New frmSelectClient

        Dialog.ShowAllClientsDialog(txtClient.Text.Trim)
        If Dialog.DialogResult = Windows.Forms.DialogResult.OK Then
            _Client = Dialog.Client
            txtClient.Text = Dialog.Client.ClientCode
            LoadAllContact()
        End If

        txtClient.Focus()

        Dialog.Dispose()
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        '****************************************************************************
        '*Function   : Short cut for client searching
        '****************************************************************************
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        End If

        If e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If

    End Sub

    Private Sub txtClient_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        '****************************************************************************
        '*Function   : Event for client text box text changed, reset client object
        '****************************************************************************
        If txtClient.Text.Trim.Length = 0 Then
            ' Clearing the code drops the chosen client so the contact list empties with it.
            _Client = Nothing
            LoadAllContact()
        End If
    End Sub

    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        '****************************************************************************
        '*Function   : Validation of client code entered
        '****************************************************************************
        If txtClient.Text.Trim.Length > 0 Then
            ' The lookup uses trimmed, upper-cased text; a miss cancels validation so focus stays
            ' in the box, and a hit rewrites the box with the stored code and reloads contacts.
            _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)

            If _Client Is Nothing Then
                StatusBarPanel1.Text = "Client not found in the System"
                txtClient.SelectAll()
                txtClient.Focus()
                e.Cancel = True
            Else
                txtClient.Text = _Client.ClientCode
                LoadAllContact()
            End If
        Else
            ' Empty text may leave the box; ValidateEntry catches it on OK.
            e.Cancel = False
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        '****************************************************************************
        '*Function   : Button cancel click event procedure
        '****************************************************************************
        Me.Close()
        ' Nothing is written to the record or contact; edits are discarded with the form.
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        '****************************************************************************
        '*Function   : Button ok click event procedure
        '****************************************************************************

        If ValidateEntry() Then


            ' Add mode creates the code through the contact and site resolved in ValidateEntry;
            ' Edit mode updates the existing record's properties in place.
            If CurrentMode = Mode.Add Then
                _Contact.AddPINCode(txtPinCode.Text.Trim, txtFAXCode.Text.Trim, _Site.SiteID, chkSharedByOther.Checked)
            Else
                _PINCode.SiteID = _Site.SiteID
                _PINCode.PinCode = txtPinCode.Text.Trim
                _PINCode.FAXCode = txtFAXCode.Text.Trim
                _PINCode.SharedByOther = chkSharedByOther.Checked
            End If

            Me.Close()
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Checks fields in a fixed order, PIN, fax, site, client, contact, and stops at the first
    ''' failure with a status message and focus on that control. Only after all pass does it set
    ''' _Site and _Contact for btnOK_Click.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        '****************************************************************************
        '*Function   : Button ok validation function
        '****************************************************************************


        If txtPinCode.Text.Trim.Length = 0 OrElse _
           (CurrentMode = Mode.Add AndAlso txtPinCode.Text.Trim = "<New PIN CODE>") Then
            ' The placeholder counts as empty only in Add mode, since Edit mode fills the box with
            ' the stored code.
            StatusBarPanel1.Text = "Please enter the PIN Code"
            txtPinCode.Focus()
            Return False
        End If

        If txtFAXCode.Text.Trim.Length = 0 OrElse _
           (CurrentMode = Mode.Add AndAlso txtFAXCode.Text.Trim = "<New FAX CODE>") Then
            StatusBarPanel1.Text = "Please enter the FAX Code"
            txtFAXCode.Focus()
            Return False
        End If


        If cboSite.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select the Site "
            cboSite.Focus()
            Return False
        End If


        If txtClient.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter Client Code"
            txtClient.Focus()
            Return False
        Else
            ' The client is looked up again from the text instead of reusing _Client, so the
            ' contact index below is applied to the client currently named in the box.
            _Client = CurrentSite.GetClientByCode(txtClient.Text)
        End If

        If _Client Is Nothing Then
            StatusBarPanel1.Text = "Please enter valid client code"
            txtClient.SelectAll()
            txtClient.Focus()
            Return False
        End If

        If cboContact.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select the contact person "
            cboContact.Focus()
            Return False
        End If

        ' Example: cboSite.SelectedIndex 2 picks _SiteList(2), the Site whose ID is the third
        ' combo item.
        _Site = CType(_SiteList(cboSite.SelectedIndex), Site)
        _Contact = _Client.GetContact(cboContact.SelectedIndex)

        If CurrentMode = Mode.Edit Then
            Return True
        Else
            ' In Add mode a contact that already has a PIN code for the chosen site triggers a
            ' prompt; Yes still returns True, so btnOK_Click goes on to call AddPINCode, while No
            ' keeps the form open.
            If Not _Contact.GetPINCode(_Site.SiteID) Is Nothing Then
                If OTIISMessageBox.Show("The contact person has already had its PIN Code allocated, update PIN Code instead?", _
                                        "Update PIN Code", _
                                        MessageBoxButtons.YesNo, _
                                        MessageBoxIcon.Question, _
                                        MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                    Return True
                Else
                    StatusBarPanel1.Text = "This contact person has already has its PIN Code allocated"
                    cboContact.Focus()

                    Return False
                End If
            Else
                Return True
            End If
        End If
    End Function

End Class
