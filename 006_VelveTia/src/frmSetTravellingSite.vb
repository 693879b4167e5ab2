''' <summary>
''' Dialog that lets the user change a client's travelling site by picking a country, city, location
''' and site from four cascading combo boxes. Each combo holds only descriptions, and the Selected
''' properties map its SelectedIndex back to the object at the same position in theSystem's
''' collections, so every combo must be filled in the same order as its source collection. ShowSite
''' stores the client, loads the countries and preselects the current travelling site. Each
''' selection change refills the next combo down and selects its first entry, which triggers the
''' next handler in turn. OK writes the chosen site back to the client only after ValidateEntry
''' passes.
''' </summary>
Public Class frmSetTravellingSite
    Inherits System.Windows.Forms.Form

    Private _Client As OTIISSystemLib.Client

#Region " Properties Procedure "

    Private ReadOnly Property SelectedCountry() As OTIISSystemLib.Country
        Get
            If cboCountry.SelectedIndex <= -1 Then
                Return Nothing
            End If
            ' Index lookup is valid only because LoadCountry adds countries in the same order as
            ' theSystem.Countries.
            Return theSystem.Countries(cboCountry.SelectedIndex)
        End Get
    End Property
    Private ReadOnly Property SelectedCity() As OTIISSystemLib.City
        Get
            ' Each level checks the level above it, so the lookup stops as soon as any higher
            ' combo has no selection, even if this combo still shows an index.
            If cboCity.SelectedIndex <= -1 OrElse SelectedCountry Is Nothing Then
                Return Nothing
            End If
            Return SelectedCountry.Cities(cboCity.SelectedIndex)
        End Get
    End Property
    Private ReadOnly Property SelectedLocation() As OTIISSystemLib.Location
        Get
            If cboLocation.SelectedIndex <= -1 OrElse SelectedCity Is Nothing Then
                Return Nothing
            End If
            ' Uses ActiveLocations, the same collection the city handler uses to fill cboLocation,
            ' so the positions line up.
            Return SelectedCity.ActiveLocations(cboLocation.SelectedIndex)
        End Get
    End Property
    Private ReadOnly Property SelectedSite() As OTIISSystemLib.Site
        Get
            If cboSite.SelectedIndex <= -1 OrElse SelectedLocation Is Nothing Then
                Return Nothing
            End If
            Return SelectedLocation.Sites(cboSite.SelectedIndex)
        End Get
    End Property

#End Region

    ' This should only be called once.
    Friend Sub ShowSite(ByVal Client As OTIISSystemLib.Client)
        _Client = Client

        txtClient.Text = _Client.CompanyName
        txtHomeSite.Text = _Client.DefaultSite.SiteName
        ' Order matters here: setting the country selection fires the country handler, which fills
        ' cboCity before the city description is matched below, and each later line relies on the
        ' fill done by the one before it.
        LoadCountry()
        cboCity.SelectedItem = _Client.TravellingSite.Location.City.Description
        cboLocation.SelectedItem = _Client.TravellingSite.Location.Description
        cboSite.SelectedItem = _Client.TravellingSite.SiteName

        StatusBarPanel1.Text = "Select Travelling Site"
        cboSite.Focus()
        ' Blocks until the form is closed by OK or Cancel.
        ShowDialog()
    End Sub
    Private Sub LoadCountry()
        For Each Country As OTIISSystemLib.Country In theSystem.Countries
            cboCountry.Items.Add(Country.Description)
        Next
        cboCountry.SelectedItem = _Client.TravellingSite.Country.Description
    End Sub
    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        ' Also fires while LoadCountry sets the initial country.
        If SelectedCountry Is Nothing Then Exit Sub
        cboCity.Enabled = True
        cboLocation.Enabled = True
        cboSite.Enabled = True
        cboCity.Items.Clear()
        For Each City As OTIISSystemLib.City In SelectedCountry.Cities
            cboCity.Items.Add(City.Description)
        Next
        If cboCity.Items.Count > 0 Then
            ' Selecting index 0 fires the city handler, which fills cboLocation in turn.
            cboCity.SelectedIndex = 0
        Else
            cboCity.Enabled = False
            cboLocation.Enabled = False
            cboSite.Enabled = False
        End If
    End Sub
    Private Sub cboCity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCity.SelectedIndexChanged
        If SelectedCountry Is Nothing Then Exit Sub
        cboLocation.Enabled = True
        cboSite.Enabled = True
        cboLocation.Items.Clear()
        For Each Location As OTIISSystemLib.Location In SelectedCity.ActiveLocations
            cboLocation.Items.Add(Location.Description)
        Next
        If cboLocation.Items.Count > 0 Then
            ' Selecting index 0 fires the location handler, which fills cboSite.
            cboLocation.SelectedIndex = 0
        Else
            cboLocation.Enabled = False
            cboSite.Enabled = False
        End If
    End Sub
    Private Sub cboLocation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLocation.SelectedIndexChanged
        cboSite.Enabled = True
        cboSite.Items.Clear()

        ' A location with no sites leaves cboSite empty and disabled, so ValidateEntry stops at
        ' the site check.
        If SelectedLocation.Sites.Count = 0 Then
            cboSite.Enabled = False
            Return
        End If

        For Each Site As OTIISSystemLib.Site In SelectedLocation.Sites
            cboSite.Items.Add(Site.SiteName)
        Next
        If cboSite.Items.Count > 0 Then
            cboSite.SelectedIndex = 0
        End If
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() = True Then
            ' Stores the site object taken from the selected location's Sites collection, not the
            ' text shown in the combo.
            _Client.TravellingSite = SelectedSite
            Me.Close()
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Checks the levels from top to bottom, and at the first one without a selection it sets the
    ''' status text, focuses that combo and returns False.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If SelectedCountry Is Nothing Then
            StatusBarPanel1.Text = "Please select Country "
            cboCountry.Focus()
            Return False
        ElseIf SelectedCity Is Nothing Then
            cboCity.Focus()
            StatusBarPanel1.Text = "Please select City "
            Return False
        ElseIf SelectedLocation Is Nothing Then
            cboLocation.Focus()
            StatusBarPanel1.Text = "Please select Location"
            Return False
        ElseIf SelectedSite Is Nothing Then
            cboSite.Focus()
            StatusBarPanel1.Text = "Please select Site"
            Return False
        End If
        Return True
    End Function


End Class
