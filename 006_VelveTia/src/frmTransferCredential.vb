' Modal dialog that moves a contact's personal credential to a contact of a chosen client.
' ShowEdit stores the source contact, fills the read-only "from" fields and opens the dialog. The
' user then picks a destination client through the client search dialog, which loads that client's
' contacts into both the combo box and a parallel list. The combo index doubles as the list index,
' so the two must always be filled together. OK validates the chosen contact and calls
' TransferPersonalCredential on the source contact before closing.
Imports OTIISSystemLib

Public Class frmTransferCredential

    Private _ToClient As Client
    Private _CurrentContact As Contact
    ''' <summary>
    ''' Holds contacts in the same order as the cboContact items, so a combo index maps straight to
    ''' its Contact.
    ''' </summary>
    Private _ContactList As ArrayList

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Friend Overloads Sub ShowEdit(ByVal Contact As Contact)
        _CurrentContact = Contact
        txtClientFrom.Text = Contact.Client.ClientCode
        txtCompanyNameFrom.Text = Contact.Client.CompanyName
        txtSiteFrom.Text = Contact.Client.DefaultSite.SiteID
        txtContactFrom.Text = Contact.FullName
        txtUsernameFrom.Text = String.Empty
        If Not Contact.MyCredential Is Nothing Then
            txtUsernameFrom.Text = Contact.MyCredential.username
        Else
            'do nothing
        End If
        ' Clears any destination left over from an earlier showing before the dialog opens.
        ResetClient()
        StatusBarPanel1.Text = String.Empty
        Me.ShowDialog()
    End Sub

    Private Sub LoadContact()
        Dim i As Integer
        Dim lsContact As Contact
        ' Rebuilt on each load so its indices restart at zero alongside the cleared combo box.
        _ContactList = New ArrayList
        cboContact.Items.Clear()
        For i = 0 To _ToClient.ContactCount - 1
            lsContact = _ToClient.GetContact(i)
            _ContactList.Add(lsContact)
            cboContact.Items.Add(lsContact.FullName)
        Next
        If cboContact.Items.Count > 0 Then
            ' Moving from -1 to 0 raises SelectedIndexChanged, which fills the username box for
            ' the first contact.
            cboContact.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboContact_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboContact.SelectedIndexChanged
        If cboContact.SelectedIndex > -1 Then
            Dim c As Contact = _ContactList(cboContact.SelectedIndex)
            ' The username box is enabled only when the contact already has a credential, which
            ' ValidateEntry will later reject as a target.
            txtUsername.Enabled = Not c.MyCredential Is Nothing
            If c.MyCredential Is Nothing Then
                StatusBarPanel1.Text = "This contact person does not have personal credential"
                txtUsername.Text = String.Empty
            Else
                txtUsername.Text = c.MyCredential.username
            End If
        End If
    End Sub

    Private Sub ResetClient()
        _ToClient = Nothing
        ' Clearing the items sets SelectedIndex to -1, so ValidateEntry refuses OK until a new
        ' client is searched.
        cboContact.Items.Clear()
        txtClient.Text = String.Empty
        txtClientName.Text = String.Empty
        txtSite.Text = String.Empty
        txtUsername.Text = String.Empty
    End Sub

    Private Sub txtClient_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        ' Emptying the code box drops the chosen client; typing a code looks nothing up, since
        ' only the search button sets _ToClient.
        If txtClient.Text.Trim.Length = 0 Then
            Call ResetClient()
        End If
    End Sub

    Private Sub txtClient_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.GotFocus
        If txtClient.Text.Trim.Length > 0 Then
            txtClient.SelectAll()
        End If
    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim fx As New frmGlobalClientSearch
        fx.ShowClientDialog()
        ' Only an OK result replaces the destination; a cancelled search keeps the current one.
        If fx.DialogResult = System.Windows.Forms.DialogResult.OK Then
            _ToClient = fx.Client
            txtClient.Text = _ToClient.ClientCode
            txtClientName.Text = _ToClient.CompanyName
            txtSite.Text = _ToClient.DefaultSite.SiteID
            Call LoadContact()
        End If
        fx.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            ' ValidateEntry has already confirmed an index above -1, so this lookup is in range.
            Dim c As Contact = _ContactList(cboContact.SelectedIndex)
            _CurrentContact.TransferPersonalCredential(c)
            Me.Close()
            MyBase.Dispose()
        Else
            'do nothing
        End If
    End Sub

    Private Function ValidateEntry() As Boolean
        ' Checks run in order: a selection, then no existing credential on the target, then a
        ' valid email. The first failure shows a status text or message box and keeps the dialog
        ' open.
        If cboContact.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select contact person"
            Return False
        Else
            'do nothing
        End If
        Dim c As Contact = _ContactList(cboContact.SelectedIndex)
        If Not c.MyCredential Is Nothing Then
            OTIISMessageBox.Show("Selected Contact already has personal credential. " & Microsoft.VisualBasic.vbCrLf & "Please choose different contact.", "Credential Exists", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        ElseIf Not c.HasValidEmail Then
            OTIISMessageBox.Show("Selected contact person does not have vaild email address.", "Valid Email Not Registered", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        Else
            'do nothing
        End If
        Return True
    End Function

End Class
