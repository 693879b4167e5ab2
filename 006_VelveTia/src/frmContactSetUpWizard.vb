Imports OTIISSystemLib

''' <summary>
''' Adds a contact (with the extension it gets) to the office client set-up's contact list, or
''' edits one of the list. The first contact of an opportunity is prefilled from it.
''' </summary>
Public Class frmContactSetUpWizard

    ''' <summary>
    ''' The list that a new contact is added to when OK is pressed. An edited contact is changed in
    ''' place and is not added again.
    ''' </summary>
    Private _ContactList As ProposedContactView
    ''' <summary>
    ''' Nothing means add mode. Only the index overload sets this, so btnOK_Click then updates that
    ''' object instead of creating a new one.
    ''' </summary>
    Private _Contact As OTIISSystemLib.ProposedContact
    ''' <summary>
    ''' Only the add overload sets this and _Term. They are used only in the AddProposedContact
    ''' call, which runs only for a new contact.
    ''' </summary>
    Private _StartDate As Object
    Private _Term As Integer

    Friend Sub ShowWizardDialog(ByVal ContactList As ProposedContactView, ByVal theProspect As Prospect, ByVal StartDate As Object, ByVal Term As Integer, ByVal FreeTrialExtension As String)
        _ContactList = ContactList
        _StartDate = StartDate
        _Term = Term
        If theProspect IsNot Nothing Then
            txtTitle.Text = theProspect.Salutation
            txtFirstname.Text = theProspect.Firstname
            txtLastname.Text = theProspect.Lastname
            txtEmail.Text = theProspect.Email
            txtPhone.Text = theProspect.Phone
            txtMobile.Text = theProspect.Mobile
        End If
        ' Primary is ticked by default only when the list is still empty, so the first contact
        ' added becomes the primary one unless the user unticks it.
        chkPrimary.Checked = (ContactList.Count = 0)
        ' The extension is prefilled from the caller's free-trial value and can still be changed
        ' or searched for.
        txtExtension.Text = FreeTrialExtension
        lblMsg.Text = String.Empty
        ShowDialog()
    End Sub

    Friend Sub ShowWizardDialog(ByVal ContactList As ProposedContactView, ByVal Index As Integer)
        _ContactList = ContactList
        ' The item at Index must be a ProposedContact, or the cast throws before the form opens.
        _Contact = CType(ContactList.GetProposedContactList(Index), OTIISSystemLib.ProposedContact)
        With _Contact
            txtTitle.Text = .Title
            txtFirstname.Text = .Firstname
            txtLastname.Text = .Lastname
            txtAltFirstname.Text = .AltFirstname
            txtAltLastname.Text = .AltLastname
            txtPositionTitle.Text = .PositionTitle
            txtEmail.Text = .Email
            txtPhone.Text = .Phone
            txtMobile.Text = .Mobile
            chkPrimary.Checked = .IsPrimary
            chkCheckID.Checked = .CheckID
            ' Setting the tick raises chkExtSkip_CheckedChanged when the value changes, so a
            ' contact saved with No Extension opens with the extension box and search button
            ' disabled.
            chkExtSkip.Checked = .ExtSkip
            txtExtension.Text = .ExtensionNo
        End With
        lblMsg.Text = String.Empty
        ShowDialog()
    End Sub

    Private Sub chkExtSkip_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkExtSkip.CheckedChanged
        txtExtension.Enabled = Not chkExtSkip.Checked
        btnSearchExtension.Enabled = Not chkExtSkip.Checked
    End Sub

    Private Sub btnSearchExtension_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchExtension.Click
        Dim frm As New frmSelectAvailableExtension
        frm.ShowExtensions()
        ' The box changes only when the picker reports OK; any other result keeps the typed
        ' extension.
        If frm.DialogResult = DialogResult.OK Then txtExtension.Text = frm.Extension.ExtensionNo
        frm.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' One name part is enough. The contact is rejected only when both first and last names are
        ' blank after trimming, and the extension is required only while No Extension is unticked.
        If txtFirstname.Text.Trim.Length = 0 AndAlso txtLastname.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter the contact's name"
            txtFirstname.Focus()
            Return
        ElseIf Not chkExtSkip.Checked AndAlso txtExtension.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please select an extension or tick No Extension"
            txtExtension.Focus()
            Return
        End If
        Dim isNew As Boolean = _Contact Is Nothing
        If isNew Then _Contact = New OTIISSystemLib.ProposedContact
        With _Contact
            .Title = txtTitle.Text.Trim
            .Firstname = txtFirstname.Text.Trim
            .Lastname = txtLastname.Text.Trim
            .AltFirstname = txtAltFirstname.Text.Trim
            .AltLastname = txtAltLastname.Text.Trim
            .PositionTitle = txtPositionTitle.Text.Trim
            .Email = txtEmail.Text.Trim
            .Phone = txtPhone.Text.Trim
            .Mobile = txtMobile.Text.Trim
            .IsPrimary = chkPrimary.Checked
            .CheckID = chkCheckID.Checked
            .ExtSkip = chkExtSkip.Checked
            ' With No Extension ticked, the stored extension is cleared even if the box still
            ' holds text.
            If chkExtSkip.Checked Then .ExtensionNo = String.Empty Else .ExtensionNo = txtExtension.Text.Trim
        End With
        ' Only a new contact goes to the list, with the start date and term from the add overload.
        ' An edit changes the object obtained from the list and calls nothing on it.
        If isNew Then _ContactList.AddProposedContact(_Contact, _StartDate, _Term)
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
