' Shows a dialog for adding or editing a hotdesk service: its description, whether it is basic or
' optional, the item it is charged against, and the countries it is available in. A caller opens
' it with ShowAdd or ShowEdit, which set CurrentMode and fill the controls; btnOK_Click then
' validates and either creates the service through theSystem or writes the values back into
' _Service. Each country list box is paired with an ArrayList that holds the Country objects in
' the same order, so a list box index is also an index into its array. Nothing is written to the
' service until OK is pressed.
Imports OTIISSystemLib
Imports OTIISSystemLib.HottdeskService
Public Class frmHottdeskService
    Inherits System.Windows.Forms.Form

#Region " Private Members "

    Private _Service As OTIISSystemLib.HottdeskService
    ''' <summary>
    ''' Set by ValidateEntry from the typed code and read by btnOK_Click, so ValidateEntry must run
    ''' before the save.
    ''' </summary>
    Private _Item As ItemMaster

    Private CurrentMode As Mode
    ''' <summary>
    ''' Parallel to LstCountry.Items (not-yet-available countries); ListAvailableCountryArray is
    ''' parallel to LstAvailableCountry.Items. Every move rebuilds the list box from its array to
    ''' keep the two aligned.
    ''' </summary>
    Private ListCountryArray As New ArrayList
    Private ListAvailableCountryArray As New ArrayList

    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' The values 0 and 1 are used as combo box indexes, so they must follow the item order added
    ''' in LoadServiceType.
    ''' </summary>
    Private Enum ServiceType
        BasicService
        OptinalService
    End Enum

#End Region

#Region "Constructor"

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#End Region

    ''' <summary>
    ''' Maps the combo selection to a flag. Index 0 is basic and index 1 is optional, and any other
    ''' index, such as -1 before the items are loaded, reads as not basic.
    ''' </summary>
    Private Property IsBasicService() As Boolean
        Get
            Return cboServiceType.SelectedIndex = ServiceType.BasicService
        End Get
        Set(ByVal Value As Boolean)
            If Value Then
                cboServiceType.SelectedIndex = ServiceType.BasicService
            Else
                cboServiceType.SelectedIndex = ServiceType.OptinalService

            End If
        End Set
    End Property
#Region " Procedures "

    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        txtServiceID.Text = "<Calculated>"
        txtDescription.Text = ""
        StatusBarPanel1.Text = ""
        txtItem.Text = String.Empty
        txtItemName.Text = String.Empty

        ' Setting the selection here raises cboServiceType_SelectedIndexChanged. The lists are
        ' disabled on the following lines so they stay disabled in Add mode, where no countries
        ' are loaded.
        Call LoadServiceType()

        LstAvailableCountry.Enabled = False
        LstCountry.Enabled = False
        txtDescription.Focus()
        Me.Show()
    End Sub
    Friend Sub ShowEdit(ByVal Service As OTIISSystemLib.HottdeskService)
        _Service = Service
        CurrentMode = Mode.Edit
        txtItem.Text = String.Empty
        txtItemName.Text = String.Empty

        txtServiceID.Text = _Service.ServiceID
        txtDescription.Text = _Service.Description
        StatusBarPanel1.Text = String.Empty

        ' A service with no item keeps empty, disabled item boxes.
        If Not _Service.Item Is Nothing Then
            txtItem.Text = _Service.Item.ItemCode
            txtItemName.Text = _Service.Item.ItemName
        Else
            txtItem.Enabled = False
            txtItemName.Enabled = False
        End If

        ' The countries are loaded before the service type, because selecting the type enables or
        ' disables the lists that this call fills.
        Call LoadAllAllocatedCountries()
        Call LoadServiceType()

        txtDescription.Focus()

        Me.Show()
    End Sub

    Private Sub LoadServiceType()
        cboServiceType.Items.Clear()
        cboServiceType.Items.Add("- Basic -")
        cboServiceType.Items.Add("- Optional -")
        If CurrentMode = Mode.Add Then
            cboServiceType.SelectedIndex = ServiceType.BasicService
        Else
            Me.IsBasicService = _Service.IsBasicService
        End If

    End Sub
    ''' <summary>
    ''' In Edit mode the left list gets every system country that the service is not yet available
    ''' in, and the right list gets the service's own countries. In Add mode the left list gets all
    ''' countries and the right list is left empty.
    ''' </summary>
    Private Sub LoadAllAllocatedCountries()
        Dim I As Integer
        Dim Country As OTIISSystemLib.Country

        ListCountryArray = New ArrayList
        ListAvailableCountryArray = New ArrayList
        'List all the available countries
        For I = 0 To theSystem.CountryCount - 1
            Country = theSystem.GetCountry(I)
            If CurrentMode = Mode.Edit Then
                'If service is not available in this country

                If _Service.GetServiceAvailableCountry(Country.CountryCode) Is Nothing Then
                    LstCountry.Items.Add(Country.Description)
                    ListCountryArray.Add(Country)
                End If
            ElseIf CurrentMode = Mode.Add Then
                LstCountry.Items.Add(Country.Description)
                ListCountryArray.Add(Country)
            End If
        Next

        If CurrentMode = Mode.Add Then Exit Sub
        'list the countries where the service is available
        For I = 0 To _Service.CountryCount - 1
            Country = _Service.GetCountry(I)
            LstAvailableCountry.Items.Add(Country.Description)
            ListAvailableCountryArray.Add(Country)
        Next

    End Sub

#End Region

#Region " Event Handlers "

    ''' <summary>
    ''' Opens the item search seeded with the typed code, and copies the chosen code and name only
    ''' when the search ends with OK.
    ''' </summary>
    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim frmSI As New frmSearchItemMaster
        frmSI.ShowAllItemMaster(txtItem.Text.Trim)
        If frmSI.DialogResult = DialogResult.OK Then
            txtItem.Text = frmSI.SelectedItem.ItemCode
            txtItemName.Text = frmSI.SelectedItem.ItemName
        End If
        txtItem.Focus()
        frmSI.Dispose()
    End Sub


    Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown
        ' Alt+Z and F5 are keyboard shortcuts for the search button.
        If e.Alt And e.KeyCode = Keys.Z Then
            Call btnSearchItem_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            Call btnSearchItem_Click(sender, e)
        End If
    End Sub

    Private Sub txtItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItem.TextChanged
        If txtItem.Text.Trim.Length = 0 Then
            txtItemName.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' An empty code is allowed. A code that is not found keeps focus in the box by cancelling
    ''' validation. A code that is found is replaced by the stored ItemCode, which corrects its
    ''' case.
    ''' </summary>
    Private Sub txtItem_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtItem.Validating
        Dim Item As ItemMaster
        If txtItem.Text.Trim.Length = 0 Then
            e.Cancel = False
            Exit Sub
        End If
        Item = theSystem.GetItemMasterByCode(txtItem.Text.Trim.ToUpper)
        If Item Is Nothing Then
            StatusBarPanel1.Text = "Item not found in the System"
            txtItem.SelectAll()
            e.Cancel = True
        Else
            txtItem.Text = Item.ItemCode
            txtItemName.Text = Item.ItemName
        End If
    End Sub

    ''' <summary>
    ''' Moves the selected country to the available list. For example, with A, B, C on the left and
    ''' B selected, B is appended on the right and the left list is rebuilt as A, C with A selected.
    ''' </summary>
    Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click
        If LstCountry.SelectedIndex > -1 Then
            Dim Country As Country
            Country = CType(ListCountryArray.Item(LstCountry.SelectedIndex), Country)
            LstAvailableCountry.Items.Add(Country.Description)
            ListAvailableCountryArray.Add(Country)
            ListCountryArray.RemoveAt(LstCountry.SelectedIndex)
            LstCountry.Items.Clear()
            For Each Country In ListCountryArray
                LstCountry.Items.Add(Country.Description)
            Next
            If LstCountry.Items.Count > 0 Then LstCountry.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnForwardAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForwardAll.Click
        ' Clears both sides first, so every system country ends up on the right exactly once.
        Call ClearList()
        Dim I As Integer
        Dim Country As OTIISSystemLib.Country
        For I = 0 To theSystem.CountryCount - 1
            Country = theSystem.GetCountry(I)
            LstAvailableCountry.Items.Add(Country.Description)
            ListAvailableCountryArray.Add(Country)
        Next
    End Sub


    ''' <summary>
    ''' The mirror of btnForward_Click: the country goes back to the end of the left list.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        If LstAvailableCountry.SelectedIndex > -1 Then
            Dim Country As Country
            Country = CType(ListAvailableCountryArray.Item(LstAvailableCountry.SelectedIndex), Country)
            LstCountry.Items.Add(Country.Description)
            ListCountryArray.Add(Country)
            ListAvailableCountryArray.RemoveAt(LstAvailableCountry.SelectedIndex)
            LstAvailableCountry.Items.Clear()
            For Each Country In ListAvailableCountryArray
                LstAvailableCountry.Items.Add(Country.Description)
            Next
            If LstAvailableCountry.Items.Count > 0 Then LstAvailableCountry.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnBackAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackAll.Click
        Call ClearList()
        Dim I As Integer
        Dim Country As OTIISSystemLib.Country
        For I = 0 To theSystem.CountryCount - 1
            Country = theSystem.GetCountry(I)
            LstCountry.Items.Add(Country.Description)
            ListCountryArray.Add(Country)
        Next
    End Sub

    Private Sub ClearList()
        ListAvailableCountryArray.Clear()
        LstAvailableCountry.Items.Clear()
        ListCountryArray.Clear()
        LstCountry.Items.Clear()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then Exit Sub

        ' Add mode passes no country selection. Only description, type and item go to
        ' AddHottdeskService.
        If CurrentMode = Mode.Add Then
            theSystem.AddHottdeskService(txtDescription.Text, Me.IsBasicService, _Item)
        ElseIf CurrentMode = Mode.Edit Then
            _Service.Item = _Item
            _Service.Description = txtDescription.Text
            _Service.IsBasicService = Me.IsBasicService
            ' Availability is synced only for optional services. A service switched to basic keeps
            ' its stored countries.
            If Not Me.IsBasicService Then
                Call UpdateServiceAvailability()
            End If
        End If
        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Syncs the service's stored countries with the right-hand list. For example, if the service
    ''' has X, Y and the list shows Y, Z, the code adds Z and removes X.
    ''' </summary>
    Private Sub UpdateServiceAvailability()
        Dim Country As Country
        Dim I As Integer
        ' Set to False when the stored country appears in the list, and reset to True after each
        ' country is checked.
        Dim Add As Boolean = True
        Dim CountryArray As New ArrayList
        For I = 0 To _Service.CountryCount - 1
            Country = _Service.GetCountry(I)
            'Check if item exists in the available country list
            For Each Country2 As Country In ListAvailableCountryArray
                If Country2.CountryCode = Country.CountryCode Then
                    Add = False
                End If
            Next
            If Add Then
                CountryArray.Add(Country.CountryCode)
            Else
                Add = True
            End If
        Next

        'Add..
        For Each Country In ListAvailableCountryArray
            If _Service.GetServiceAvailableCountry(Country.CountryCode) Is Nothing Then
                _Service.AddAvailability(Country.CountryCode)
            End If
        Next
        'Remove
        For Each ctryCode As String In CountryArray
            _Service.RemoveAvailability(ctryCode)
        Next
    End Sub

    ''' <summary>
    ''' A basic service always passes. An optional one needs an item code that theSystem can
    ''' resolve, and it stores the found item in _Item for btnOK_Click.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If IsBasicService Then Return True

        _Item = theSystem.GetItemMasterByCode(txtItem.Text.Trim.ToUpper)
        If _Item Is Nothing AndAlso Not IsBasicService Then
            StatusBarPanel1.Text = "Invalid item. Item must be selected for the optinal service"
            txtItem.SelectAll()
            txtItem.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub cboServiceType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboServiceType.SelectedIndexChanged
        ' The country lists can be edited only while Optional is selected.
        LstCountry.Enabled = Not Me.IsBasicService
        LstAvailableCountry.Enabled = Not Me.IsBasicService
    End Sub

#End Region


End Class
