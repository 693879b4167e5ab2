' A modal dialog that allocates an active extension to one contact of a client. The user chooses a
' client by typing its code or searching, which fills the contact list through LoadContact, then
' chooses an extension by typing or from a selection dialog. Pressing OK runs ValidateEntry and
' only then calls AllocateActiveExtension. The fields _Client, _Contact and _Extension are shared
' by the handlers, but ValidateEntry looks up the client and extension again from the text boxes,
' so the box contents are what count at OK time.
Imports OTIISSystemLib

Partial Public Class frmActiveExtension

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Working selection written by several handlers; ValidateEntry reassigns all three before
    ''' btnOK_Click uses them.
    ''' </summary>
    Private _Client As Client
    Private _Contact As Contact
    Private _Extension As Extension
    ''' <summary>
    ''' Clears the inputs and shows the form modally, so the caller reads DialogResult once btnOK or
    ''' btnCancel hides the form.
    ''' </summary>
    Friend Sub ShowAdd()
        txtClient.Text = ""
        txtClientName.Text = ""
        txtExtension.Text = ""
        StatusBarPanel1.Text = "Add Active Extension"
        Me.ShowDialog()
    End Sub
    ''' <summary>
    ''' Looks up the client from the trimmed code, not upper-cased, and lists contact names in
    ''' GetContact index order, so a combo index can be passed straight back to GetContact.
    ''' </summary>
    Private Sub LoadContact()
        Dim x As Integer
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim)
        cboContact.Items.Clear()
        ' An unknown code leaves the list empty and disabled.
        If _Client Is Nothing Then
            cboContact.Enabled = False
            Exit Sub
        End If
        For x = 0 To _Client.ContactCount - 1
            cboContact.Items.Add(_Client.GetContact(x).FullName)
        Next
        If cboContact.Items.Count > 0 Then
            cboContact.Enabled = True
            ' Selecting the first contact raises SelectedIndexChanged, which sets _Contact.
            cboContact.SelectedIndex = 0
        Else
            cboContact.Enabled = False
        End If

    End Sub

    Private Sub cboContact_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboContact.SelectedIndexChanged
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim)
        If Not _Client Is Nothing Then
            ' Clearing Items in LoadContact sets SelectedIndex to -1, which this guard skips.
            If cboContact.SelectedIndex > -1 Then
                _Contact = _Client.GetContact(cboContact.SelectedIndex)
            End If
        End If
    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim frmSearch As frmSelectClient
        Dim clientCode As String = ""
        ' Only a code that matches no client is passed as search text; a valid code opens the
        ' search with an empty string.
        If CurrentSite.GetClientByCode(txtClient.Text.Trim) Is Nothing Then
            clientCode = txtClient.Text.Trim
        End If
        frmSearch = New frmSelectClient
        frmSearch.ShowAllClientsDialog(clientCode)
        If frmSearch.DialogResult = DialogResult.OK Then
            _Client = frmSearch.Client
            txtClient.Text = frmSearch.Client.ClientCode
            txtClientName.Text = frmSearch.Client.CompanyName
            Call LoadContact()
        End If
        frmSearch.Dispose()
        txtClient.Focus()
    End Sub

    ''' <summary>
    ''' Alt+Z and F5 both open the client search.
    ''' </summary>
    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    Private Sub txtClient_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        ' Only an emptied box resets the client; partial codes are left for Validating.
        If txtClient.Text.Trim.Length = 0 Then
            _Client = Nothing
            txtClientName.Text = ""
            LoadContact()
        End If

    End Sub
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        ' An empty box may lose focus; ValidateEntry rejects it later.
        If txtClient.Text.Trim.Length <= 0 Then
            e.Cancel = False
            Exit Sub
        End If
        ' The code is upper-cased for this lookup, so "abc" can match a client, and on success the
        ' box is rewritten with the stored ClientCode.
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
        If _Client Is Nothing Then
            Call LoadContact()
            StatusBarPanel1.Text = "Client not found in the System"
            txtClient.SelectAll()
            txtClient.Focus()

            ' Cancelling keeps focus in the box until a known code is entered or the box is
            ' emptied.
            e.Cancel = True
        Else
            Call LoadContact()
            txtClient.Text = _Client.ClientCode
            txtClientName.Text = _Client.CompanyName
        End If

    End Sub

    Private Sub btnExtension_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExtension.Click
        Dim frmSelectExtension As frmSelectAvailableExtension
        frmSelectExtension = New frmSelectAvailableExtension
        frmSelectExtension.StartPosition = _
            FormStartPosition.CenterScreen
        frmSelectExtension.ShowExtensions()
        ' Only an OK result copies the number; txtExtension_Validating checks it when focus leaves
        ' the box.
        If frmSelectExtension.DialogResult = DialogResult.OK Then
            txtExtension.Text = frmSelectExtension.Extension.ExtensionNo
        End If
        frmSelectExtension.Dispose()

    End Sub

    Private Sub txtExtension_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtExtension.Validating
        ' An empty extension passes here; ValidateEntry still looks it up when OK is pressed.
        If txtExtension.Text.Trim.Length = 0 Then
            Exit Sub
        End If
        _Extension = CurrentSite.Location.GetExtension(txtExtension.Text.Trim)
        If _Extension Is Nothing Then
            OTIISMessageBox.Show("This is not a valid extension number", "Invalid Extension Number", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            txtExtension.SelectAll()
            txtExtension.Focus()
            e.Cancel = True
        End If


    End Sub

    ''' <summary>
    ''' Alt+Z and F5 both open the extension selection, matching the client box.
    ''' </summary>
    Private Sub txtExtension_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtExtension.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            btnExtension_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnExtension_Click(sender, e)

        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' DialogResult is set before hiding so the caller of ShowDialog sees Cancel.
        DialogResult = DialogResult.Cancel
        Me.Hide()
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' A failed check leaves the form open with a message in the status bar.
        If Not ValidateEntry() Then Exit Sub

        _Extension.AllocateActiveExtension(_Contact)
        DialogResult = DialogResult.OK
        Me.Hide()
        Me.Close()

    End Sub
    ''' <summary>
    ''' Runs the checks in order: client, contact, extension exists, active, not in use, not
    ''' reserved for a prospect, then free on the server. The first failure sets the status text and
    ''' focus and returns False.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim)
        If _Client Is Nothing Then
            StatusBarPanel1.Text = "Please select client"
            txtClient.SelectAll()
            txtClient.Focus()
            Return False
        End If
        If cboContact.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select contact"
            cboContact.Focus()
            Return False
        End If
        ' Valid because LoadContact added contacts in index order.
        _Contact = _Client.GetContact(cboContact.SelectedIndex)
        _Extension = CurrentSite.Location. _
               GetExtension(txtExtension.Text.Trim)
        If _Extension Is Nothing Then
            StatusBarPanel1.Text = "Invalid Extension "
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
        If _Extension.IsInUse Then
            StatusBarPanel1.Text = "Extension " & _
                 _Extension.ExtensionNo & " is already in use"
            txtExtension.SelectAll()
            txtExtension.Focus()
            Return False
        End If
        If _Extension.IsReservedForProspect Then
            StatusBarPanel1.Text = "Extension " & _
                 _Extension.ExtensionNo & " is reserved for online sales"
            txtExtension.SelectAll()
            txtExtension.Focus()
            Return False
        End If
        ' The server check runs last, after every local property check has passed.
        If Not _Extension.IsAvailableOnServer() Then
            StatusBarPanel1.Text = "Extension " & _
            _Extension.ExtensionNo & " on O.T.I.I.S server already taken by other users"
            txtExtension.SelectAll()
            txtExtension.Focus()
            Return False
        End If
        Return True
    End Function

End Class
