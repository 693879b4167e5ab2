' Provides a dialog for adding a new company or editing an existing one. ShowAdd clears every
' field, while ShowEdit fills the fields from the Company it is given. Each first sets the mode,
' then fills the language and currency lists from theSystem, then shows the form. On OK, the
' entries are validated and copied onto the Company object. In Add mode that object is a new one
' obtained from theSystem and registered with it; in Edit mode it is the caller's object, changed
' in place.
Option Strict On
Imports OTIISSystemLib

Public Class frmTeltelinCompany
    Inherits System.Windows.Forms.Form

#Region " Enumerations "

    ''' <summary>
    ''' Set by ShowAdd or ShowEdit. It decides whether the lists preselect from _Company and whether
    ''' OK creates and registers a new company.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum

#End Region

    ''' <summary>
    ''' In Edit mode this is the caller's own object, so OK writes straight onto it. In Add mode it
    ''' stays Nothing until OK fetches a new object.
    ''' </summary>
    Private _Company As Company
    Private CurrentMode As Mode

    Friend Sub ShowAdd()

        ' The mode must be set before LoadLanguage and LoadCurrency run, because both read it to
        ' choose their default selection.
        CurrentMode = Mode.Add

        txtName.Text = String.Empty
        txtRegisteredNumber.Text = String.Empty
        txtRegisteredName.Text = String.Empty
        txtWebPage.Text = String.Empty
        txtEmail.Text = String.Empty
        txtPhone.Text = String.Empty
        txtFax.Text = String.Empty
        txtAccountNo.Text = String.Empty
        txtAccountName.Text = String.Empty
        txtAddressLine1.Text = String.Empty
        txtAddressLine2.Text = String.Empty
        txtAddressLine3.Text = String.Empty
        txtPostCode.Text = String.Empty
        txtAltName.Text = String.Empty
        txtAltAddressLine1.Text = String.Empty
        txtAltAddressLine2.Text = String.Empty
        txtAltAddressLine3.Text = String.Empty
        txtAltRegisteredName.Text = String.Empty

        '--- Load the Language ---
        LoadLanguage()
        LoadCurrency()
        sbpCompany.Text = String.Empty
        Me.Show()

    End Sub

    Friend Sub ShowEdit(ByVal Company As Company)
        CurrentMode = Mode.Edit
        ' Must be assigned before LoadLanguage and LoadCurrency, which read its language and
        ' currency in Edit mode.
        _Company = Company

        With _Company
            txtName.Text = .CompanyName
            txtRegisteredNumber.Text = .RegisteredNumber
            txtRegisteredName.Text = .RegisteredName
            txtWebPage.Text = .WebPage
            txtEmail.Text = .Email
            txtPhone.Text = .Phone
            txtFax.Text = .Fax
            txtAccountNo.Text = .BankAccountNo
            txtAccountName.Text = .BankAccoutName
            txtAddressLine1.Text = .AddressLine1
            txtAddressLine2.Text = .AddressLine2
            txtAddressLine3.Text = .AddressLine3
            txtPostCode.Text = .PostCode
            txtAltName.Text = .AltName
            txtAltAddressLine1.Text = .AltAddressLine1
            txtAltAddressLine2.Text = .AltAddressLine2
            txtAltAddressLine3.Text = .AltAddressLine3
            txtAltRegisteredName.Text = .AltRegisteredName
        End With

        '--- Load the Language ---
        LoadLanguage()
        LoadCurrency()
        sbpCompany.Text = String.Empty
        Me.Show()
    End Sub

    Private Sub LoadLanguage()

        Dim strLanguage As String
        Dim lang As Language

        cboLanguage.Items.Clear()
        ' Names are added in collection order, so a list index equals the position in
        ' theSystem.Languages. btnOK_Click depends on this to map the selection back to a
        ' Language.
        For Each lang In theSystem.Languages
            cboLanguage.Items.Add(lang.LanguageName)
        Next

        If CurrentMode = Mode.Edit Then
            strLanguage = _Company.DefaultLanguage.LanguageName
            ' Selection is matched by the name string, so the company's language must appear in
            ' the list under the same name.
            cboLanguage.SelectedItem = strLanguage
        Else
            ' A new company defaults to the first language. An empty list leaves nothing selected.
            If cboLanguage.Items.Count > 0 Then cboLanguage.SelectedIndex = 0
        End If

    End Sub

    Private Sub LoadCurrency()
        Dim i As Integer
        Dim objCurrency As Currency

        cboCurrency.Items.Clear()
        ' Item i is taken from GetCurrency(i), so the list index lines up with the index that
        ' btnOK_Click passes back to GetCurrency.
        For i = 0 To theSystem.CurrencyCount - 1
            objCurrency = theSystem.GetCurrency(i)
            cboCurrency.Items.Add(objCurrency.Description)
        Next

        If CurrentMode = Mode.Edit Then
            cboCurrency.SelectedItem = _Company.Currency.Description
        Else
            If cboCurrency.Items.Count > 0 Then cboCurrency.SelectedIndex = 0
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        '--- Cancel the add company function ---
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' If validation fails, nothing is written and the form stays open showing the status
        ' message.
        If ValidateEntry() = True Then
            ' Only Add mode creates an object. In Edit mode the fields below overwrite the company
            ' passed to ShowEdit.
            If CurrentMode = Mode.Add Then _Company = theSystem.GetNewCompanyObject()
            With _Company
                .CompanyName = txtName.Text.Trim
                .RegisteredNumber = txtRegisteredNumber.Text
                .RegisteredName = txtRegisteredName.Text
                .WebPage = txtWebPage.Text
                .Email = txtEmail.Text
                .Phone = txtPhone.Text.Trim
                .Fax = txtFax.Text
                .BankAccountNo = txtAccountNo.Text.Trim
                .BankAccoutName = txtAccountName.Text
                .AddressLine1 = txtAddressLine1.Text
                .AddressLine2 = txtAddressLine2.Text
                .AddressLine3 = txtAddressLine3.Text
                .PostCode = txtPostCode.Text
                .AltName = txtAltName.Text
                .AltAddressLine1 = txtAltAddressLine1.Text
                .AltAddressLine2 = txtAltAddressLine2.Text
                .AltAddressLine3 = txtAltAddressLine3.Text
                .PostCode = txtPostCode.Text
                .AltRegisteredName = txtAltRegisteredName.Text
                ' Relies on the list being filled in collection order, so SelectedIndex is also
                ' the Language's position.
                .DefaultLanguage = CType(theSystem.Languages.Item(cboLanguage.SelectedIndex), Language)
                .Currency = theSystem.GetCurrency(cboCurrency.SelectedIndex)
                ' Only a new company is handed to theSystem. An edited one was already theSystem's
                ' object and is just modified.
                If CurrentMode = Mode.Add Then theSystem.AddCompany(_Company)
            End With
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Function ValidateEntry() As Boolean

        If txtName.Text.Trim.Length = 0 Then
            sbpCompany.Text = "Please enter Company Name"
            txtName.Focus()
            ValidateEntry = False
            Return False
        End If

        If txtRegisteredName.Text.Trim.Length = 0 Then
            sbpCompany.Text = "Please enter Company's registered Name"
            txtRegisteredName.Focus()
            ValidateEntry = False
            Return False
        End If

        If txtAddressLine1.Text.Trim.Length = 0 Then
            sbpCompany.Text = "Please enter company address "
            txtAddressLine1.Focus()
            ValidateEntry = False
            Return False
        End If
        Return True
    End Function

End Class
