' A dialog that adds a new country or edits an existing one. ShowAdd or ShowEdit sets the mode,
' fills the fields and loads the currency and language combos from theSystem, each with a
' placeholder at index 0. When OK is clicked, VaildateEntry runs; if it passes, the entry is
' passed to theSystem.AddCountry in Add mode, or written onto the held Country in Edit mode. The
' form closes and disposes itself after a successful OK or a Cancel. In Edit mode the combo
' loaders read _Country, so ShowEdit stores it before loading them.
Imports OTIISSystemLib

Partial Public Class frmCountry
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Private _Country As Country
    Private CurrentMode As Mode
    Private Enum Mode
        Add = 0
        Edit = 1
    End Enum

    ''' <summary>
    ''' Combo index 0 is the placeholder and gives Nothing; any other index is shifted down by one,
    ''' so index 3 returns Currencies.Item(2). This works only while the combo lists currencies in
    ''' the same order as theSystem.Currencies.
    ''' </summary>
    Private ReadOnly Property SelectedCurrency() As Currency
        Get
            If cboCurrency.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.Currencies.Item(cboCurrency.SelectedIndex - 1)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedLanguage() As Language
        Get
            If cboLanguage.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.Languages.Item(cboLanguage.SelectedIndex - 1)
            End If
        End Get
    End Property

    Friend Sub ShowAdd()
        CurrentMode = Mode.Add

        txtCountryCode.Text = String.Empty
        txtCountryCode.TextAlign = HorizontalAlignment.Left
        txtCountryCode.ReadOnly = False
        txtCountryCode.BorderStyle = BorderStyle.Fixed3D
        txtCultureCode.Text = String.Empty

        chkTaxOn.Checked = True
        LoadCurrency()
        LoadLanguage()

        txtDescription.Text = String.Empty
        sbpCountry.Text = String.Empty

        Me.Show()
        txtCountryCode.Focus()
    End Sub

    ''' <summary>
    ''' The country code box keeps whatever state it had, because the code cannot be changed in Edit
    ''' mode.
    ''' </summary>
    Friend Sub ShowEdit(ByVal Country As Country)
        _Country = Country
        CurrentMode = Mode.Edit

        txtCountryCode.Text = _Country.CountryCode
        txtDescription.Text = _Country.Description
        txtCultureCode.Text = _Country.CultureInfo.Name
        chkTaxOn.Checked = _Country.TaxOn

        LoadCurrency()
        LoadLanguage()

        sbpCountry.Text = String.Empty

        Me.Show()
        txtDescription.SelectAll()
        txtDescription.Focus()
    End Sub

    Private Sub LoadCurrency()
        ' load currency combo
        cboCurrency.Items.Clear()
        ' This placeholder causes the offset of one in SelectedCurrency.
        cboCurrency.Items.Add("- Please select -")
        For Each Currency As Currency In theSystem.Currencies
            cboCurrency.Items.Add(Currency.Description)
        Next
        cboCurrency.SelectedIndex = 0

        If CurrentMode = Mode.Edit Then
            ' The current currency is matched by its description text, not by its code.
            cboCurrency.SelectedItem = _Country.Currency.Description
        End If
    End Sub

    Private Sub LoadLanguage()
        cboLanguage.Items.Clear()
        cboLanguage.Items.Add("- Please select -")
        For Each Language As Language In theSystem.Languages
            cboLanguage.Items.Add(Language.LanguageName)
        Next
        cboLanguage.SelectedIndex = 0
        If CurrentMode = Mode.Edit Then
            ' The country stores its language as an ID, so the ID is turned into a name here to
            ' match the combo items.
            cboLanguage.SelectedItem = theSystem.GetLanguageByID(_Country.Language).LanguageName
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnOK.Click
        If VaildateEntry() Then
            If CurrentMode = Mode.Add Then
                ' The code is trimmed and upper-cased in the same way as the duplicate check in
                ' VaildateEntry. Validation has already confirmed that a currency and a language
                ' are selected.
                theSystem.AddCountry(txtCountryCode.Text.Trim().ToUpper, txtDescription.Text, _
                    chkTaxOn.Checked, SelectedCurrency.CurrencyCode, SelectedLanguage.LanguageID, _
                    txtCultureCode.Text.Trim())
            ElseIf CurrentMode = Mode.Edit Then
                With _Country
                    .Description = txtDescription.Text
                    .Currency = SelectedCurrency
                    .Language = SelectedLanguage.LanguageID
                    .TaxOn = chkTaxOn.Checked
                    ' The culture name was already checked by VaildateEntry, which calls the same
                    ' GetCultureInfo.
                    .CultureInfo = Globalization.CultureInfo.GetCultureInfo(txtCultureCode.Text)
                End With
            End If
            ' The form is used once: it is disposed after it closes.
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The checks run in order: country code (Add mode only), culture, currency, language. The
    ''' first failure puts its message in the status panel, focuses the field at fault and returns
    ''' False.
    ''' </summary>
    Private Function VaildateEntry() As Boolean
        If CurrentMode = Mode.Add Then
            If txtCountryCode.Text.Trim.Length <> 2 Then
                sbpCountry.Text = "Country Code must be 2 gigits"
                txtCountryCode.Focus()
                Return False
            ElseIf theSystem.GetCountry(txtCountryCode.Text.Trim.ToUpper) IsNot Nothing Then
                sbpCountry.Text = "This Country Code already exists in the system"
                txtCountryCode.SelectAll()
                txtCountryCode.Focus()
                Return False
            End If
        End If
        Try
            ' The length test rejects blank input before it reaches GetCultureInfo. An unknown
            ' culture name throws an exception, so the Catch below is what reports it.
            If txtCultureCode.Text.Trim().Length = 0 OrElse _
                Globalization.CultureInfo.GetCultureInfo(txtCultureCode.Text) Is Nothing Then
                sbpCountry.Text = "Invalid culture code"
                txtCultureCode.Focus()
                txtCultureCode.SelectAll()
                Return False
            End If
        Catch ex As Exception
            sbpCountry.Text = ex.Message
            txtCultureCode.Focus()
            txtCultureCode.SelectAll()
            Return False
        End Try

        If SelectedCurrency Is Nothing Then
            sbpCountry.Text = "Please select currency"
            cboCurrency.Focus()
            Return False
        ElseIf SelectedLanguage Is Nothing Then
            sbpCountry.Text = "Please select language"
            cboLanguage.Focus()
            Return False
        End If
        Return True

    End Function
End Class
