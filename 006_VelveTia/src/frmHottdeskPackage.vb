' Lets the user create or edit a hot desk package: its country, charge item, description, default
' flag, status and the services it includes. ShowAdd or ShowEdit sets the mode, then fills the
' country combo, the two service lists and the status combo before showing the form. Services move
' between LstService (not chosen) and LstAvailableService (chosen), each list box kept
' index-for-index in step with an ArrayList of service objects. On OK, ValidateEntry resolves the
' item and country, the package is created through that country or updated in place, and
' UpdateServiceOnPackage makes the package's services match the chosen list.
Imports OTIISSystemLib
Imports VelveTia.Globals

Partial Public Class frmHottdeskPackage

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Nothing in Add mode until OK creates the package through _Country; in Edit mode it is the
    ''' package passed to ShowEdit and is changed directly.
    ''' </summary>
    Private _Package As HottdeskPackage
    ''' <summary>
    ''' Set by ValidateEntry from the combo selection and used in Add mode to create the package.
    ''' </summary>
    Private _Country As Country
    ''' <summary>
    ''' Country code that LoadCountry preselects in Add mode; the parameterless ShowAdd sets it to
    ''' String.Empty.
    ''' </summary>
    Private _DefaultCountryCode As String
    Private CurrentMode As Mode
    ''' <summary>
    ''' Charge item resolved from the typed code, first by txtItem_Validating and again by
    ''' ValidateEntry before saving.
    ''' </summary>
    Private _Item As ItemMaster
    ''' <summary>
    ''' Country objects in combo order, offset by one because combo index 0 is the "- Select Country
    ''' -" placeholder.
    ''' </summary>
    Private _CountryList As ArrayList

    ''' <summary>
    ''' Parallel to LstService: item i of the list box shows the description of service i here, so a
    ''' selected index can be used directly on this array.
    ''' </summary>
    Private ListServiceArray As ArrayList
    ''' <summary>
    ''' Parallel to LstAvailableService in the same way; its contents become the package's services
    ''' on OK.
    ''' </summary>
    Private ListAvailableServiceArray As ArrayList

    Private Enum Mode
        Add = 0
        Edit = 1
    End Enum

    Friend Sub ShowAdd()
        _Package = Nothing
        _DefaultCountryCode = String.Empty

        LoadCountry()
        CurrentMode = Mode.Add
        txtPackageID.Text = "<Calculated>"
        txtItem.Text = ""
        txtItemName.Text = ""
        txtDescription.Text = ""
        ListServiceArray = New ArrayList
        ListAvailableServiceArray = New ArrayList
        LoadAllAllocatedServices()
        LoadStatus()
        StatusBarPanel1.Text = "Select Items"
        LstService.Focus()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Same as the parameterless ShowAdd, except that the given country is preselected in the
    ''' country combo.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Country As Country)
        _Package = Nothing
        _DefaultCountryCode = Country.CountryCode

        LoadCountry()
        CurrentMode = Mode.Add
        txtPackageID.Text = "<Calculated>"
        txtItem.Text = ""
        txtItemName.Text = ""
        txtDescription.Text = ""
        ListServiceArray = New ArrayList
        ListAvailableServiceArray = New ArrayList
        LoadAllAllocatedServices()
        LoadStatus()
        StatusBarPanel1.Text = "Select Items"
        LstService.Focus()
        Me.Show()
    End Sub


    ''' <summary>
    ''' CurrentMode is set before LoadCountry because LoadCountry reads it and, in Edit mode,
    ''' matches against _Package.CountryCode.
    ''' </summary>
    Friend Sub ShowEdit(ByVal Package As HottdeskPackage)
        _Package = Package
        CurrentMode = Mode.Edit
        LoadCountry()

        txtPackageID.Text = _Package.PackageID
        _Item = _Package.ChargeItem
        txtItem.Text = _Package.ChargeItem.ItemCode
        txtItemName.Text = _Package.ChargeItem.ItemName
        txtDescription.Text = _Package.Description
        ListServiceArray = New ArrayList
        ListAvailableServiceArray = New ArrayList

        LoadAllAllocatedServices()
        chkDefault.Checked = _Package.IsDefaultPackage

        StatusBarPanel1.Text = "Select Items"
        LoadStatus()
        LstService.Focus()

        Me.Show()
    End Sub

    Private Sub LoadCountry()
        Dim LoopX As Integer
        Dim CountryObj As Country
        Dim SelectedIndex As Integer = -1

        cboCountry.Items.Clear()
        _CountryList = New ArrayList
        ' The placeholder takes index 0, so the country at _CountryList index i sits at combo
        ' index i + 1.
        cboCountry.Items.Add("- Select Country -")
        For LoopX = 0 To theSystem.CountryCount - 1
            CountryObj = theSystem.GetCountry(LoopX)
            cboCountry.Items.Add(CountryObj.Description)
            _CountryList.Add(CountryObj)

            If CurrentMode = Mode.Edit Then
                If _Package.CountryCode = CountryObj.CountryCode Then
                    ' For example, a match on the third country (LoopX = 2) selects combo index 3;
                    ' ValidateEntry subtracts one to get back to _CountryList index 2.
                    SelectedIndex = LoopX + 1
                End If
            ElseIf CurrentMode = Mode.Add Then
                If _DefaultCountryCode = CountryObj.CountryCode Then
                    SelectedIndex = LoopX + 1
                End If
            End If
        Next

        ' With no match, the placeholder stays selected, and ValidateEntry refuses to save until a
        ' real country is picked.
        If SelectedIndex > -1 Then
            cboCountry.SelectedIndex = SelectedIndex
        Else
            cboCountry.SelectedIndex = 0
        End If

    End Sub

    Private Sub LoadAllAllocatedServices()
        Dim LoopX As Integer
        Dim HottdeskService As HottdeskService

        For LoopX = 0 To theSystem.HottdeskServiceCount - 1
            HottdeskService = theSystem.GetHottdeskService(LoopX)
            ' In Edit mode the left list offers only services the package does not hold, found by
            ' looking each up by ServiceID; in Add mode every system service is offered.
            If CurrentMode = Mode.Edit Then
                If _Package.GetHottdeskService(HottdeskService.ServiceID) Is Nothing Then
                    LstService.Items.Add(HottdeskService.Description)
                    ListServiceArray.Add(HottdeskService)
                End If
            ElseIf CurrentMode = Mode.Add Then
                Me.LstService.Items.Add(HottdeskService.Description)
                ListServiceArray.Add(HottdeskService)
            End If
        Next


        ' The package's existing services fill the chosen list, so together the two lists hold
        ' each system service once.
        If CurrentMode <> Mode.Add Then
            For LoopX = 0 To _Package.HottdeskServiceCount - 1
                HottdeskService = _Package.GetHottdeskService(LoopX)
                LstAvailableService.Items.Add(HottdeskService.Description)
                ListAvailableServiceArray.Add(HottdeskService)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Combo index 0 means not active and 1 active; the index is cast straight to and from
    ''' OTIISPackageStatus, so the items must stay in this order.
    ''' </summary>
    Private Sub LoadStatus()
        cboStatus.Items.Clear()
        cboStatus.Items.Add("- Not Active -")
        cboStatus.Items.Add("- Active -")

        If CurrentMode = Mode.Edit Then
            cboStatus.SelectedIndex = _Package.Status
        Else
            ' New packages default to active.
            cboStatus.SelectedIndex = 1
        End If
    End Sub

    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim FormItemSearch As New frmSearchItemMaster
        ' The current text is passed to the search form; only a DialogResult of OK copies the
        ' chosen item back.
        FormItemSearch.ShowAllItemMaster(txtItem.Text.Trim)
        If FormItemSearch.DialogResult = DialogResult.OK Then
            txtItem.Text = FormItemSearch.SelectedItem.ItemCode
            txtItemName.Text = FormItemSearch.SelectedItem.ItemName

        End If
        txtItem.Focus()
        FormItemSearch.Dispose()
    End Sub

    Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown
        ' Alt+Z and F5 are keyboard shortcuts for the item search.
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
    ''' A blank code is allowed to leave the box; an unknown code sets e.Cancel so focus stays until
    ''' it is fixed or cleared.
    ''' </summary>
    Private Sub txtItem_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtItem.Validating
        _Item = Nothing
        If txtItem.Text.Trim.Length = 0 Then
            e.Cancel = False
        Else
            ' Codes are trimmed and upper-cased before lookup, and the box is then rewritten with
            ' the stored code.
            _Item = theSystem.GetItemMasterByCode(txtItem.Text.Trim.ToUpper)
            If _Item Is Nothing Then
                StatusBarPanel1.Text = "Item not found in the System"
                txtItem.SelectAll()
                e.Cancel = True
            Else
                txtItem.Text = _Item.ItemCode
                txtItemName.Text = _Item.ItemName
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the resolved item back again after validation completes, in case the text changed in
    ''' between.
    ''' </summary>
    Private Sub txtItem_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.Validated
        If Not _Item Is Nothing Then
            txtItem.Text = _Item.ItemCode
            txtItemName.Text = _Item.ItemName
        End If
    End Sub

    Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click
        If Me.LstService.SelectedIndex > -1 Then
            Dim SelectedHottdeskService As HottdeskService = Me.ListServiceArray.Item(Me.LstService.SelectedIndex)
            Me.LstAvailableService.Items.Add(SelectedHottdeskService.Description)
            Me.ListAvailableServiceArray.Add(SelectedHottdeskService)
            ' The service is removed from the array and the list box is rebuilt from it, so list
            ' index and array index stay aligned after the removal.
            Me.ListServiceArray.RemoveAt(Me.LstService.SelectedIndex)
            Me.LstService.Items.Clear()
            For Each SelectedHottdeskService In ListServiceArray
                Me.LstService.Items.Add(SelectedHottdeskService.Description)
            Next
            If Me.LstService.Items.Count > 0 Then
                ' Selecting the first remaining item lets repeated clicks keep moving services
                ' across.
                Me.LstService.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub btnForwardAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForwardAll.Click
        Dim LoopCounter As Integer
        Dim SelectedHottdeskService As HottdeskService
        ' Both lists are emptied first, then every system service is put on the chosen side,
        ' whatever was selected before.
        Call ClearList()

        For LoopCounter = 0 To theSystem.HottdeskServiceCount - 1
            SelectedHottdeskService = theSystem.GetHottdeskService(LoopCounter)
            Me.LstAvailableService.Items.Add(SelectedHottdeskService.Description)
            Me.ListAvailableServiceArray.Add(SelectedHottdeskService)
        Next

    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        If Me.LstAvailableService.SelectedIndex > -1 Then
            Dim SelectedHottdeskService As HottdeskService = Me.ListAvailableServiceArray.Item(Me.LstAvailableService.SelectedIndex)
            Me.LstService.Items.Add(SelectedHottdeskService.Description)
            Me.ListServiceArray.Add(SelectedHottdeskService)
            Me.ListAvailableServiceArray.RemoveAt(Me.LstAvailableService.SelectedIndex)
            Me.LstAvailableService.Items.Clear()
            For Each SelectedHottdeskService In ListAvailableServiceArray
                Me.LstAvailableService.Items.Add(SelectedHottdeskService.Description)
            Next
            If Me.LstAvailableService.Items.Count > 0 Then
                Me.LstAvailableService.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub btnBackAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackAll.Click
        Dim LoopCounter As Integer
        Dim SelectedHottdeskService As HottdeskService
        ' Same as btnForwardAll_Click, but every system service returns to the unchosen side.
        Call ClearList()

        For LoopCounter = 0 To theSystem.HottdeskServiceCount - 1
            SelectedHottdeskService = theSystem.GetHottdeskService(LoopCounter)
            Me.LstService.Items.Add(SelectedHottdeskService.Description)
            Me.ListServiceArray.Add(SelectedHottdeskService)
        Next
    End Sub

    ''' <summary>
    ''' Clears each array together with its list box so the index pairing holds for the loops that
    ''' refill them.
    ''' </summary>
    Private Sub ClearList()
        Me.ListAvailableServiceArray.Clear()
        Me.LstAvailableService.Items.Clear()
        Me.ListServiceArray.Clear()
        Me.LstService.Items.Clear()
    End Sub

    ''' <summary>
    ''' Closes without saving, so edits to the package are discarded.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' ValidateEntry also sets _Item and _Country, which the save below depends on.
        If ValidateEntry() Then
            If CurrentMode = Mode.Add Then
                _Package = _Country.AddHottdeskPackage(txtDescription.Text, _Item, chkDefault.Checked, CType(cboStatus.SelectedIndex, OTIISPackageStatus))
            ElseIf CurrentMode = Mode.Edit Then
                _Package.Description = txtDescription.Text
                _Package.ChargeItem = _Item
                _Package.IsDefaultPackage = chkDefault.Checked
                _Package.Status = CType(cboStatus.SelectedIndex, OTIISPackageStatus)
            End If
            ' Runs for both modes, after _Package has been created or updated.
            Call UpdateServiceOnPackage()
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Sub UpdateServiceOnPackage()
        Dim LoopY As Integer
        Dim HottdeskService As HottdeskService
        Dim PackageHottdeskService As HottdeskService
        ' Starts True and is reset to True after each match, so each package service begins its
        ' scan as "not kept".
        Dim blnFoundFlag As Boolean = True
        Dim ArrayService As New ArrayList

        ' First pass collects the IDs of package services missing from the chosen list; removals
        ' are deferred so the package is not changed while indexed through.
        For LoopY = 0 To _Package.HottdeskServiceCount - 1
            PackageHottdeskService = _Package.GetHottdeskService(LoopY)
            For Each HottdeskService In Me.ListAvailableServiceArray
                If HottdeskService.ServiceID = PackageHottdeskService.ServiceID Then
                    blnFoundFlag = False
                End If
            Next
            If blnFoundFlag Then
                ArrayService.Add(PackageHottdeskService.ServiceID)
            Else
                blnFoundFlag = True
            End If
        Next

        ' Second pass adds chosen services the package lacks. Example: package holds A and B,
        ' chosen list holds B and C: A is queued, C is added, then A is removed, leaving B and C.
        For Each HottdeskService In Me.ListAvailableServiceArray
            If _Package.GetHottdeskService(HottdeskService.ServiceID) Is Nothing Then
                _Package.AddHottdeskService(HottdeskService)
            End If
        Next

        For Each strValue As String In ArrayService
            _Package.RemoveHottdeskService(strValue)
        Next


    End Sub

    Private Function ValidateEntry() As Boolean
        ' The item is looked up again from the current text, so a cleared or changed code is
        ' caught even if validation was skipped.
        _Item = theSystem.GetItemMasterByCode(txtItem.Text.ToUpper.Trim)

        If _Item Is Nothing Then
            StatusBarPanel1.Text = "Item Not found in the system"
            txtItem.SelectAll()
            txtItem.Focus()
            Return False
        ElseIf cboStatus.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please set the status of the package"
            cboStatus.Focus()
            Return False
        ElseIf cboCountry.SelectedIndex <= 0 Then
            StatusBarPanel1.Text = "Please select country"
            cboCountry.Focus()
            Return False
        Else
            ' Subtracting one undoes the placeholder offset; index 0 was rejected just above.
            _Country = _CountryList.Item(cboCountry.SelectedIndex - 1)
            Return True
        End If

    End Function

    ''' <summary>
    ''' Has no Handles clause, so it runs only where a handler is attached to it; it reports a
    ''' status message when ValidateDecimalKeyPress marks the key as handled.
    ''' </summary>
    Private Sub txtOffset_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub
End Class
