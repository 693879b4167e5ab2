' Adds a new location or edits an existing one through a single form. ShowAdd or ShowEdit sets
' CurrentMode (and _Location when editing), fills the billing fields, country and city lists and
' billing type, then shows the form. Every loader reads CurrentMode and _Location, so both must be
' set before the loaders run. Choosing a country fires cboCountry_SelectedIndexChanged, which
' reloads the cities. btnOK runs ValidateEntry, then creates a location under the chosen city or
' updates the existing one, and closes the form.
Imports OTIISSystemLib
Imports OTIISDBLib

Public Class frmLocation

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Holds the location's sites in the same order as the primary-site combo items after its
    ''' placeholder, so combo index n maps to list index n - 1.
    ''' </summary>
    Private _SiteList As ArrayList
    ''' <summary>
    ''' Stays Nothing in add mode until btnOK creates the location; ShowEdit sets it before any
    ''' loader reads it.
    ''' </summary>
    Dim _Location As OTIISSystemLib.Location
    Private Enum Mode
        Add
        Edit
    End Enum
    ''' <summary>
    ''' Defaults to Mode.Add, the enum's first member, until ShowAdd or ShowEdit sets it.
    ''' </summary>
    Dim CurrentMode As Mode

    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        ' In add mode this only resets the billing fields to their defaults, because _Location is
        ' not yet set.
        LoadBillingPage()
        txtDescription.Text = String.Empty
        txtLocationCode.Text = String.Empty
        txtAltDescription.Text = String.Empty
        txtPhoneNo.Text = String.Empty
        txtFaxNo.Text = String.Empty
        ' Selects the first country, and the resulting SelectedIndexChanged event loads that
        ' country's cities.
        LoadCountry()
        LoadChargeType()
        Me.StatusBarPanel1.Text = "Enter Location Details"
        txtLocationCode.Focus()
        txtProxyURL.Text = String.Empty
        txtCountryPrefix.Text = String.Empty
        txtAreaPrefix.Text = String.Empty
        txtPrefix.Text = String.Empty
        ' The test button stays disabled and no site list is loaded, so a new location gets no
        ' primary site.
        btnTest.Enabled = False
        Me.Show()

    End Sub

    Friend Sub ShowEdit(ByVal aLocation As OTIISSystemLib.Location)
        CurrentMode = Mode.Edit
        _Location = aLocation
        ' Fills the billing fields from _Location; the lines below assign the same values again.
        LoadBillingPage()
        txtLocationCode.Text = _Location.LocationCode
        ' The code cannot change once a location exists, which is why ValidateEntry checks the
        ' code only in add mode.
        txtLocationCode.ReadOnly = True
        txtLocationCode.BackColor = Color.White
        txtLocationCode.BorderStyle = BorderStyle.FixedSingle
        txtDescription.Text = _Location.Description
        txtAltDescription.Text = _Location.AltDescription
        txtPhoneNo.Text = _Location.ContactPhone
        txtFaxNo.Text = _Location.ContactFax
        Me.StatusBarPanel1.Text = "Enter Location Details"
        txtChargePerMin.Text = CStr(_Location.DefaultChargePerMin)
        txtChargePerMB.Text = CStr(_Location.DefaultChargePerMB)
        txtComplementary.Text = CStr(_Location.DefaultComplementary)
        txtMinMBPerDay.Text = CStr(_Location.MinimumMBPerDay)
        LoadChargeType()
        ' In edit mode this selects the location's country, and the change event then selects the
        ' location's city.
        LoadCountry()
        txtProxyURL.Text = _Location.ProxyURL
        txtCountryPrefix.Text = _Location.CountryPrefix
        txtAreaPrefix.Text = _Location.AreaPrefix
        txtPrefix.Text = _Location.DefautlPrefix
        txtDescription.SelectAll()
        txtDescription.Focus()
        ' Only power admin users may use the test button.
        btnTest.Enabled = Globals.CurrentUser.IsPowerAdmin
        LoadSite()
        Me.Show()

    End Sub

    ''' <summary>
    ''' Fills the primary-site combo with a placeholder at index 0 meaning no primary site, followed
    ''' by each site of the location. A site's combo index is therefore its loop index plus one. For
    ''' example, with sites A, B and C where B is primary, B is found at i = 1 and index 2 is
    ''' selected. If no site matches, or no primary is set, the placeholder is selected.
    ''' </summary>
    Private Sub LoadSite()
        Dim i As Integer
        Dim theSelectedIndex As Integer = -1
        Dim aVirtualSite As Site

        _SiteList = New ArrayList
        cboPrimaryVirtualSite.Items.Add("- Do Not Set Primary Site -")

        For i = 0 To _Location.SiteCount - 1
            aVirtualSite = _Location.GetSite(i)
            _SiteList.Add(aVirtualSite)
            cboPrimaryVirtualSite.Items.Add(aVirtualSite.SiteName)
            If Not _Location.PrimaryVirtualSite Is Nothing Then
                If _Location.PrimaryVirtualSite.SiteID = aVirtualSite.SiteID Then
                    theSelectedIndex = i + 1
                End If
            End If
        Next

        If theSelectedIndex > -1 Then
            cboPrimaryVirtualSite.SelectedIndex = theSelectedIndex
        Else
            cboPrimaryVirtualSite.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Maps the combo selection back to a site. Index 0, the placeholder, returns Nothing; index 2
    ''' returns _SiteList(1).
    ''' </summary>
    Private ReadOnly Property SelectedVirtualPrimarySite() As Site
        Get
            If cboPrimaryVirtualSite.SelectedIndex > 0 Then
                Return CType(_SiteList(cboPrimaryVirtualSite.SelectedIndex - 1), Site)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Rebuilds the city combo for the given country. theSelectedIndex starts at 0, so the first
    ''' city is chosen in add mode or when no city code matches the edited location's city.
    ''' </summary>
    Private Sub LoadCity(ByVal aCountry As OTIISSystemLib.Country)
        Dim i As Integer
        Dim theSelectedIndex As Integer
        Dim aCity As OTIISSystemLib.City

        cboCity.Items.Clear()

        For i = 0 To aCountry.CityCount - 1
            aCity = aCountry.GetCity(i)
            cboCity.Items.Add(aCity.Description)
            If CurrentMode = Mode.Edit Then
                If _Location.City.CityCode = aCity.CityCode Then
                    theSelectedIndex = i
                End If
            End If
        Next

        ' Setting SelectedIndex on an empty combo would throw, so a country with no cities leaves
        ' the combo without a selection.
        If cboCity.Items.Count > 0 Then
            cboCity.SelectedIndex = theSelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Combo positions match theSystem's country order, which cboCountry_SelectedIndexChanged and
    ''' btnOK rely on when they pass SelectedIndex to GetCountry.
    ''' </summary>
    Private Sub LoadCountry()
        Dim i As Integer
        Dim theSelectedIndex As Integer
        Dim aCountry As OTIISSystemLib.Country

        cboCountry.Items.Clear()
        For i = 0 To theSystem.CountryCount - 1
            aCountry = theSystem.GetCountry(i)
            cboCountry.Items.Add(aCountry.Description)
            If CurrentMode = Mode.Edit Then
                If _Location.City.Country.CountryCode = aCountry.CountryCode Then
                    theSelectedIndex = i
                End If
            End If
        Next

        ' In edit mode the matched country is selected, or the first one if none matches; in add
        ' mode the first country is selected when there is any.
        If CurrentMode = Mode.Edit Then
            cboCountry.SelectedIndex = theSelectedIndex
        Else
            If cboCountry.Items.Count > 0 Then
                cboCountry.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' SelectedIndex becomes -1 when LoadCountry clears the items, so the city list is emptied
    ''' instead of being loaded.
    ''' </summary>
    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        If cboCountry.SelectedIndex > -1 Then
            LoadCity(theSystem.GetCountry(cboCountry.SelectedIndex))
        Else
            cboCity.Items.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Items are ordered Fixed then Voluntary. btnOK saves SelectedIndex + 1 cast to the billing
    ''' type, so combo index 0 is stored as value 1 and index 1 as value 2. New locations default to
    ''' Voluntary, and an edited location with any other type shows Fixed.
    ''' </summary>
    Private Sub LoadChargeType()
        cboBillingType.Items.Clear()
        cboBillingType.Items.Add(OTIISNetBillingType.Fixed.ToString)
        cboBillingType.Items.Add(OTIISNetBillingType.Voluntary.ToString)
        If CurrentMode = Mode.Add Then
            cboBillingType.SelectedIndex = 1
        ElseIf CurrentMode = Mode.Edit Then
            If _Location.DefaultChargeType = OTIISNetBillingType.Fixed Then
                cboBillingType.SelectedIndex = 0
            ElseIf _Location.DefaultChargeType = OTIISNetBillingType.Voluntary Then
                cboBillingType.SelectedIndex = 1
            Else
                cboBillingType.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the defaults of 0 for the charges and complementary and 0.5 for the minimum MB per day;
    ''' edit mode then overwrites them with the location's stored values.
    ''' </summary>
    Private Sub LoadBillingPage()
        txtChargePerMB.Text = CStr(0)
        txtChargePerMin.Text = CStr(0)
        txtComplementary.Text = CStr(0)
        txtMinMBPerDay.Text = CStr(0.5)

        If CurrentMode = Mode.Edit Then
            txtChargePerMB.Text = CStr(_Location.DefaultChargePerMB)
            txtChargePerMin.Text = CStr(_Location.DefaultChargePerMin)
            txtComplementary.Text = CStr(_Location.DefaultComplementary)
            txtMinMBPerDay.Text = CStr(_Location.MinimumMBPerDay)
        End If
    End Sub

    ''' <summary>
    ''' Closes without writing anything to _Location.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim aCities As OTIISSystemLib.City
        Dim theOpenPeriods As ArrayList
        If ValidateEntry() Then
            CurrentSite.GetOpenPeriod()
            CurrentSite.GetOpenPeriod()
            theOpenPeriods = New ArrayList
            theOpenPeriods.Sort()

            ' Add path: the location is created under the city chosen by the country and city
            ' combo indexes, and is then filled in.
            If CurrentMode = Mode.Add Then
                aCities = theSystem.GetCountry(cboCountry.SelectedIndex).GetCity(cboCity.SelectedIndex)
                ' The new code is trimmed and upper-cased, matching the case-insensitive duplicate
                ' check in ValidateEntry.
                aCities.AddLocation(txtLocationCode.Text.Trim.ToUpper, txtDescription.Text)
                _Location = aCities.GetLocation(txtLocationCode.Text)
                ' Val reads the leading numeric part with a period as the decimal point; "12.5"
                ' becomes 12.5 before CDec converts it.
                _Location.DefaultChargePerMB = CDec(Val(txtChargePerMB.Text.Trim))
                _Location.DefaultChargePerMin = CDec(Val(txtChargePerMin.Text.Trim))
                _Location.DefaultComplementary = CDec(Val(txtComplementary.Text.Trim))
                ' Converts the combo position to the billing type value, as set up in
                ' LoadChargeType.
                _Location.DefaultChargeType = CType(cboBillingType.SelectedIndex + 1, OTIISNetBillingType)
                _Location.AltDescription = txtAltDescription.Text.Trim
                _Location.ProxyURL = txtProxyURL.Text.Trim
                _Location.MinimumMBPerDay = CDec(Val(txtMinMBPerDay.Text))
                _Location.ContactPhone = txtPhoneNo.Text.Trim
                _Location.ContactFax = txtFaxNo.Text.Trim
                _Location.CountryPrefix = txtCountryPrefix.Text.Trim
                _Location.AreaPrefix = txtAreaPrefix.Text.Trim
                _Location.DefautlPrefix = txtPrefix.Text.Trim
                _Location.ProxyURL = txtProxyURL.Text.Trim


            Else
                _Location.Description = txtDescription.Text
                _Location.AltDescription = txtAltDescription.Text.Trim
                ' Edit path: the location moves to whichever country and city are selected now.
                _Location.City = theSystem.GetCountry(cboCountry.SelectedIndex).GetCity(cboCity.SelectedIndex)
                _Location.DefaultChargePerMB = CDec(Val(txtChargePerMB.Text.Trim))
                _Location.DefaultChargePerMin = CDec(Val(txtChargePerMin.Text.Trim))
                _Location.DefaultComplementary = CDec(Val(txtComplementary.Text.Trim))
                _Location.DefaultChargeType = CType(cboBillingType.SelectedIndex + 1, OTIISNetBillingType)
                _Location.ProxyURL = txtProxyURL.Text.Trim
                _Location.MinimumMBPerDay = CDec(Val(txtMinMBPerDay.Text))
                _Location.ContactPhone = txtPhoneNo.Text.Trim
                _Location.ContactFax = txtFaxNo.Text.Trim
                _Location.CountryPrefix = txtCountryPrefix.Text.Trim
                _Location.AreaPrefix = txtAreaPrefix.Text.Trim
                _Location.DefautlPrefix = txtPrefix.Text.Trim
                _Location.ProxyURL = txtProxyURL.Text.Trim
                ' The placeholder yields Nothing, which clears the primary site.
                _Location.PrimaryVirtualSite = Me.SelectedVirtualPrimarySite

            End If
            ' The form closes only after validation passes; otherwise it stays open with the
            ' status message set by ValidateEntry.
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Runs its checks in order and stops at the first failure, setting the status message and
    ''' focusing the field at fault. In add mode the code must not already exist, compared trimmed
    ''' and upper-cased, and must be exactly 3 characters long. Each numeric field must then be
    ''' non-empty, pass IsNumeric, and have a Val of 0 or more.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        Dim aLocation As OTIISSystemLib.Location
        Dim i As Integer
        If CurrentMode = Mode.Add Then
            For i = 0 To theSystem.LocationCount - 1
                aLocation = theSystem.GetLocation(i)
                If txtLocationCode.Text.Trim.ToUpper = aLocation.LocationCode.Trim.ToUpper Then
                    Me.StatusBarPanel1.Text = "This location Code is already in use"
                    txtLocationCode.Focus()
                    Return False
                End If
            Next
        End If
        If CurrentMode = Mode.Add Then
            If txtLocationCode.Text.Trim.Length <> 3 Then
                Me.StatusBarPanel1.Text = "Location Code must be 3 digits"
                txtLocationCode.Focus()
                Return False
            End If
        End If

        If txtChargePerMB.Text.Trim.Length = 0 Then
            Me.StatusBarPanel1.Text = "Please enter default charge rate"
            txtChargePerMB.Focus()
            Return False
        ElseIf Not (IsNumeric(txtChargePerMB.Text.Trim) = True) Or Val(txtChargePerMB.Text.Trim) < 0 Then
            Me.StatusBarPanel1.Text = "value must be positive numeric"
            txtChargePerMB.Focus()
            Return False
        ElseIf txtChargePerMin.Text.Trim.Length = 0 Then
            Me.StatusBarPanel1.Text = "Please enter default charge rate"
            txtChargePerMin.Focus()
            Return False
        ElseIf Not (IsNumeric(txtChargePerMin.Text.Trim) = True) Or Val(txtChargePerMin.Text.Trim) < 0 Then
            Me.StatusBarPanel1.Text = "value must be positive numeric"
            txtChargePerMin.Focus()
            Return False
        ElseIf txtComplementary.Text.Trim.Length = 0 Then
            Me.StatusBarPanel1.Text = "Please enter default complementary"
            txtComplementary.Focus()
            Return False
        ElseIf Not (IsNumeric(txtComplementary.Text.Trim) = True) Or Val(txtComplementary.Text.Trim) < 0 Then
            Me.StatusBarPanel1.Text = "value must be positive numeric"
            txtComplementary.Focus()
            Return False
        ElseIf txtMinMBPerDay.Text.Trim.Length = 0 Then
            Me.StatusBarPanel1.Text = "Please enter minimum MB to be counted for IBS"
            txtMinMBPerDay.Focus()
            Return False
        ElseIf Not (IsNumeric(txtMinMBPerDay.Text.Trim) = True) Or InStr(txtMinMBPerDay.Text, ",") > 0 Or Val(txtMinMBPerDay.Text.Trim) < 0 Then
            Me.StatusBarPanel1.Text = "value must be positive numeric"
            txtMinMBPerDay.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' The shared decimal filter for both charge fields marks a rejected key as Handled, so the
    ''' character is dropped and a hint is shown. txtMinMBPerDay has no key filter and relies on
    ''' ValidateEntry alone.
    ''' </summary>
    Private Sub txtChargePerMB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtChargePerMin.KeyPress, txtChargePerMB.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            Me.StatusBarPanel1.Text = "Please enter numeric value"

        End If
    End Sub

    ''' <summary>
    ''' Complementary accepts integer keystrokes only, although the value is saved as a Decimal.
    ''' </summary>
    Private Sub txtComplementary_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtComplementary.KeyPress
        ValidateIntegerKeyPress(sender, e)
        If e.Handled Then
            Me.StatusBarPanel1.Text = "Please enter numeric value"

        End If
    End Sub

End Class
