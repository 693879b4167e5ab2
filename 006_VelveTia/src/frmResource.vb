' Shows a form for adding or editing a resource: its description, status, resource type and six
' priced items (unit, flat rate, weekend, after-hour, after-minute and comp). The ShowAdd
' overloads and ShowEdit set CurrentMode and the shared fields (_Resource, _ObretroTeam,
' _DefaultResourceType), then call LoadStatus and LoadResourceType, which read those fields to
' choose the default selections. While the user edits, each item code box is checked against
' CurrentSite when focus leaves it, and a search dialog can fill a row by button, Alt+Z or F5. On
' OK, ValidateEntry resolves the status, type and every item into fields, and btnOK_Click either
' creates a resource through CurrentSite or writes the values back onto _Resource.
Option Explicit On 

Imports OTIISSystemLib

Partial Public Class frmResource : Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set only by ShowEdit, so it stays Nothing in Add mode. ValidateEntry relies on that to offer
    ''' the bookings prompt only for existing resources.
    ''' </summary>
    Private _Resource As Resource
    Private _DefaultResourceType As ResourceType
    ''' <summary>
    ''' Used as the loop variable in LoadResourceType, then reassigned in ValidateEntry to the
    ''' chosen type. Add mode passes that chosen value on.
    ''' </summary>
    Private _ResourceType As ResourceType
    ''' <summary>
    ''' Rebuilt on every LoadResourceType call in the same order as the combo items, so combo index
    ''' i is the type at position i. Edit mode reads the chosen type back from here by index.
    ''' </summary>
    Private _ResourceTypeList As ArrayList
    Private _ResourceStatus As OTIISResourceStatus
    ''' <summary>
    ''' The item fields are filled by the Validating lookup and again by ValidateEntry, which looks
    ''' up every code afresh when OK is pressed. The values passed to AddResource or to the
    ''' resource's setters are the ones from that last pass.
    ''' </summary>
    Private _UnitItem As AvailableItem
    Private _CompItem As AvailableItem
    Private _FlatRateItem As AvailableItem
    Private _WeekEndRateItem As AvailableItem
    Private _AfterHourRateItem As AvailableItem
    Private _AfterMinRateItem As AvailableItem
    ''' <summary>
    ''' When set by the team overload of ShowAdd, Add mode switches to the secretary-service path: a
    ''' secretary-service type is preselected, the item checks are skipped and AddSecretaryService
    ''' is called instead of AddResource.
    ''' </summary>
    Private _ObretroTeam As ObretroTeam

    Private Enum Mode
        Add
        Edit
    End Enum
    ''' <summary>
    ''' Must be set before LoadStatus and LoadResourceType run, because both choose their default
    ''' selection from it.
    ''' </summary>
    Private CurrentMode As Mode

#Region " Show Method "
    ''' <summary>
    ''' Stores the type to preselect, then reuses the plain add path. LoadResourceType selects the
    ''' combo entry whose ResourceTypeID matches this type, provided no team is set.
    ''' </summary>
    Friend Overloads Sub ShowAdd(ByVal DefaultResourceType As ResourceType)
        _DefaultResourceType = DefaultResourceType
        Call ShowAdd()
    End Sub

    ''' <summary>
    ''' Blanks every item row, and no item field is set. If the user never enters codes,
    ''' ValidateEntry stops at the first missing required code.
    ''' </summary>
    Friend Overloads Sub ShowAdd()
        CurrentMode = mode.Add
        txtResourceID.Text = "<Calculated>"
        txtDescription.Text = ""
        Call ClearItem()
        Call LoadStatus()
        Call LoadResourceType()
        StatusBarPanel1.Text = ""
        Me.Show()
    End Sub

    Friend Overloads Sub ShowAdd(ByVal ObretroTeam As ObretroTeam)
        CurrentMode = mode.Add
        _ObretroTeam = ObretroTeam
        Me.Text = "O.T.I.I.S - Secretary Service -"
        txtResourceID.Text = "<Calculated>"
        ' The description is built as "- group - name". For example, group "Group" and name "Name"
        ' give "- Group - Name".
        txtDescription.Text = "- " & _ObretroTeam.TaskTimerGroup.Description & " - " & ObretroTeam.FullName
        ClearItem()
        ' The items panel is disabled because a secretary service carries no items. ValidateEntry
        ' returns before any item check when _ObretroTeam is set.
        pItems.Enabled = False
        Me.TabStop = False
        LoadStatus()
        LoadResourceType()
        StatusBarPanel1.Text = ""
        Me.Show()
    End Sub

    Friend Overloads Sub ShowEdit(ByVal Resource As Resource)
        ' Assigned before anything else because LoadStatus and LoadResourceType read _Resource in
        ' Edit mode.
        _Resource = Resource
        CurrentMode = mode.Edit
        txtResourceID.Text = _Resource.ResourceIDDesc
        txtDescription.Text = _Resource.Description
        ' Each code box is filled before its name and price boxes. The code box's TextChanged
        ' handler blanks name and price when the code is empty, so the reverse order could wipe
        ' values just loaded.
        txtItemUnit.Text = _Resource.UnitItemCode
        txtUnitName.Text = _Resource.UnitItemName
        txtUnitPrice.Text = _Resource.UnitItemPrice
        txtItemFlatRate.Text = _Resource.FlatRateItemCode
        txtFlatRateName.Text = _Resource.FlatRateItemName
        txtFlatRatePrice.Text = _Resource.FlatRateItemPrice
        txtItemAfterHour.Text = _Resource.AfterHourRateItemCode
        txtAfterHourName.Text = _Resource.AfterHourRateItemName
        txtAfterHourPrice.Text = _Resource.AfterHourRateItemPrice
        txtItemAfterMin.Text = _Resource.AfterMinuteRateItemCode
        txtAfterMinName.Text = _Resource.AfterMinuteRateItemName
        txtAfterMinPrice.Text = _Resource.AfterMinuteRateItemPrice
        txtItemWeekEnd.Text = _Resource.WeekEndRateItemCode
        txtWeekEndName.Text = _Resource.WeekEndRateItemName
        txtWeekEndPrice.Text = _Resource.WeekEndRateItemPrice
        txtItemComp.Text = _Resource.CompItemCode
        txtCompName.Text = _Resource.CompItemName


        Call LoadStatus()
        Call LoadResourceType()
        ' Item rows are locked for secretary services. ValidateEntry likewise returns early for
        ' them in Edit mode.
        pItems.Enabled = Not _Resource.IsSecretaryService
        StatusBarPanel1.Text = ""
        Me.Show()
    End Sub
#End Region

    ''' <summary>
    ''' The items are added in the order Active, Inactive, Deleted. The combo position is treated as
    ''' the OTIISResourceStatus value in both directions: here when selecting, and in ValidateEntry
    ''' and btnOK_Click when reading back.
    ''' </summary>
    Private Sub LoadStatus()
        cboStatus.Items.Clear()
        cboStatus.Items.Add(OTIISResourceStatus.Active.ToString)
        cboStatus.Items.Add(OTIISResourceStatus.Inactive.ToString)
        cboStatus.Items.Add(OTIISResourceStatus.Deleted.ToString)
        If CurrentMode = mode.Add Then
            ' Index 1 is the second item added, Inactive, so a new resource starts out Inactive
            ' unless the user changes it.
            cboStatus.SelectedIndex = 1
        ElseIf CurrentMode = mode.Edit Then
            cboStatus.SelectedIndex = _Resource.Status
        End If
    End Sub

    Private Sub LoadResourceType()
        cboResourceType.Items.Clear()
        _ResourceTypeList = New ArrayList
        Dim i As Integer
        Dim SelectedIndex As Integer = -1

        ' The types are copied from theSystem in index order. ValidateEntry later calls
        ' theSystem.GetResourceType with the combo index, which matches only while this order
        ' holds.
        For i = 0 To theSystem.ResourceTypeCount - 1
            _ResourceTypeList.Add(theSystem.GetResourceType(i))
        Next

        For i = 0 To _ResourceTypeList.Count - 1
            _ResourceType = CType(_ResourceTypeList(i), ResourceType)
            cboResourceType.Items.Add(_ResourceType.Description)
            ' SelectedIndex is overwritten on every match, so the last match wins. For example,
            ' with types [A, B(secretary), C(secretary)] and a team set, the result is 2 and C is
            ' selected.
            If CurrentMode = mode.Edit Then
                If _Resource.ResourceType.ResourceTypeID = _ResourceType.ResourceTypeID Then
                    SelectedIndex = i
                End If

            ElseIf CurrentMode = mode.Add Then

                If _ObretroTeam IsNot Nothing Then
                    If _ResourceType.SecretaryService Then
                        SelectedIndex = i
                    End If
                ElseIf _DefaultResourceType IsNot Nothing Then
                    If _DefaultResourceType.ResourceTypeID = _ResourceType.ResourceTypeID Then
                        SelectedIndex = i
                    End If
                End If
            End If

        Next
        ' With no match the first type is selected. With no types at all nothing is selected, and
        ' ValidateEntry then stops with "Select resource type of this resource".
        If SelectedIndex > -1 Then
            cboResourceType.SelectedIndex = SelectedIndex

        Else

            If cboResourceType.Items.Count > 0 Then
                cboResourceType.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies a found item into the row named by the tag; the tag is compared upper-cased and
    ''' trimmed. An unrecognised tag changes nothing.
    ''' </summary>
    Private Sub LoadItem(ByVal TagName As String, ByVal Item As AvailableItem)
        Select Case TagName.ToUpper.Trim
            Case "UNIT"
                txtItemUnit.Text = Item.ItemCode
                txtUnitName.Text = Item.ItemName
                txtUnitPrice.Text = Item.CurrentPrice
            Case "AFTERHOUR"
                txtItemAfterHour.Text = Item.ItemCode
                txtAfterHourName.Text = Item.ItemName
                txtAfterHourPrice.Text = Item.CurrentPrice
            Case "AFTERMIN"
                txtItemAfterMin.Text = Item.ItemCode
                txtAfterMinName.Text = Item.ItemName
                txtAfterMinPrice.Text = Item.CurrentPrice
            Case "FLATRATE"
                txtItemFlatRate.Text = Item.ItemCode
                txtFlatRateName.Text = Item.ItemName
                txtFlatRatePrice.Text = Item.CurrentPrice
            Case "WEEKEND"
                txtItemWeekEnd.Text = Item.ItemCode
                txtWeekEndName.Text = Item.ItemName
                txtWeekEndPrice.Text = Item.CurrentPrice
            ' The comp row has no price box, so only the code and name are filled.
            Case "COMP"
                txtItemComp.Text = Item.ItemCode
                txtCompName.Text = Item.ItemName
        End Select

    End Sub

    ''' <summary>
    ''' Fills every row from a resource with the same mapping that ShowEdit uses inline.
    ''' </summary>
    Private Sub LoadItem(ByVal Resource As Resource)
        txtItemUnit.Text = Resource.UnitItemCode
        txtUnitName.Text = Resource.UnitItemName
        txtUnitPrice.Text = Resource.UnitItemPrice
        txtItemFlatRate.Text = Resource.FlatRateItemCode
        txtFlatRateName.Text = Resource.FlatRateItemName
        txtFlatRatePrice.Text = Resource.FlatRateItemPrice
        txtItemAfterHour.Text = Resource.AfterHourRateItemCode
        txtAfterHourName.Text = Resource.AfterHourRateItemName
        txtAfterHourPrice.Text = Resource.AfterHourRateItemPrice
        txtItemAfterMin.Text = Resource.AfterMinuteRateItemCode
        txtAfterMinName.Text = Resource.AfterMinuteRateItemName
        txtAfterMinPrice.Text = Resource.AfterMinuteRateItemPrice
        txtItemWeekEnd.Text = Resource.WeekEndRateItemCode
        txtWeekEndName.Text = Resource.WeekEndRateItemName
        txtWeekEndPrice.Text = Resource.WeekEndRateItemPrice
        txtItemComp.Text = Resource.CompItemCode
        txtCompName.Text = Resource.CompItemName
    End Sub

    ''' <summary>
    ''' Runs from the code box's Validating event. It looks up the typed code, stores the found item
    ''' in the matching field and refreshes that row's name and price.
    ''' </summary>
    Private Sub LoadItem(ByVal TagName As String, ByVal e As System.ComponentModel.CancelEventArgs)
        Select Case TagName.ToUpper
            Case "UNIT"
                _UnitItem = CurrentSite.GetAvailableItemByCode(txtItemUnit.Text.Trim)
                ' Setting Cancel keeps focus in the code box until a valid code is typed or the
                ' box is emptied. An empty box is let through earlier, in txtItem_Validating.
                If _UnitItem Is Nothing Then
                    StatusBarPanel1.Text = "Item Not found in the system"
                    e.Cancel = True
                    Exit Sub
                Else
                    Call LoadItem(TagName.ToUpper.Trim, _UnitItem)
                End If
            Case "AFTERHOUR"
                _AfterHourRateItem = CurrentSite.GetAvailableItemByCode(txtItemAfterHour.Text.Trim.ToUpper)
                If _AfterHourRateItem Is Nothing Then
                    StatusBarPanel1.Text = "Item Not found in the system"
                    e.Cancel = True
                    Exit Sub
                Else
                    Call LoadItem(TagName.ToUpper.Trim, _AfterHourRateItem)
                End If
            Case "AFTERMIN"
                _AfterMinRateItem = CurrentSite.GetAvailableItemByCode(txtItemAfterMin.Text.Trim.ToUpper)
                If _AfterMinRateItem Is Nothing Then
                    StatusBarPanel1.Text = "Item Not found in the system"
                    e.Cancel = True
                    Exit Sub
                Else
                    Call LoadItem(TagName.ToUpper.Trim, _AfterMinRateItem)
                End If
            Case "FLATRATE"
                _FlatRateItem = CurrentSite.GetAvailableItemByCode(txtItemFlatRate.Text.Trim.ToUpper)
                If _FlatRateItem Is Nothing Then
                    StatusBarPanel1.Text = "Item Not found in the system"
                    e.Cancel = True
                    Exit Sub
                Else
                    Call LoadItem(TagName.ToUpper.Trim, _FlatRateItem)
                End If
            Case "WEEKEND"
                _WeekEndRateItem = CurrentSite.GetAvailableItemByCode(txtItemWeekEnd.Text.Trim.ToUpper)
                If _WeekEndRateItem Is Nothing Then
                    StatusBarPanel1.Text = "Item Not found in the system"
                    e.Cancel = True
                    Exit Sub
                Else
                    Call LoadItem(TagName.ToUpper.Trim, _WeekEndRateItem)
                End If
            Case "COMP"
                _CompItem = CurrentSite.GetAvailableItemByCode(txtItemComp.Text.Trim.ToUpper)
                If _CompItem Is Nothing Then
                    StatusBarPanel1.Text = "Item Not found in the system"
                    e.Cancel = True
                    Exit Sub
                Else
                    Call LoadItem(TagName.ToUpper.Trim, _CompItem)
                End If
        End Select
        ' Reached when the item was found or the tag matched no case; either way focus may move
        ' on.
        e.Cancel = False
    End Sub

    Private Sub ClearItem()
        txtItemUnit.Text = ""
        txtUnitName.Text = ""
        txtUnitPrice.Text = ""
        txtItemFlatRate.Text = ""
        txtFlatRateName.Text = ""
        txtFlatRatePrice.Text = ""
        txtItemAfterHour.Text = ""
        txtAfterHourName.Text = ""
        txtAfterHourPrice.Text = ""
        txtItemAfterMin.Text = ""
        txtAfterMinName.Text = ""
        txtAfterMinPrice.Text = ""
        txtItemWeekEnd.Text = ""
        txtWeekEndName.Text = ""
        txtWeekEndPrice.Text = ""
        txtItemComp.Text = ""
        txtCompName.Text = ""

    End Sub

    ''' <summary>
    ''' Blanks a row's name and price only when its code box is empty. A partly edited code keeps
    ''' the old name and price until the Validating lookup reloads them.
    ''' </summary>
    Private Sub ClearItem(ByVal TagName As String)
        Select Case TagName.ToUpper.Trim
            Case "UNIT"
                If txtItemUnit.Text.Trim.Length = 0 Then
                    txtUnitName.Text = ""
                    txtUnitPrice.Text = ""
                End If
            Case "AFTERHOUR"
                If txtItemAfterHour.Text.Trim.Length = 0 Then
                    txtAfterHourName.Text = ""
                    txtAfterHourPrice.Text = ""
                End If
            Case "AFTERMIN"
                If txtItemAfterMin.Text.Trim.Length = 0 Then
                    txtAfterMinName.Text = ""
                    txtAfterMinPrice.Text = ""
                End If
            Case "FLATRATE"
                If txtItemFlatRate.Text.Trim.Length = 0 Then
                    txtFlatRateName.Text = ""
                    txtFlatRatePrice.Text = ""
                End If
            Case "WEEKEND"
                If txtItemWeekEnd.Text.Trim.Length = 0 Then
                    txtWeekEndName.Text = ""
                    txtWeekEndPrice.Text = ""
                End If
            Case "COMP"
                If txtItemComp.Text.Trim.Length = 0 Then
                    txtCompName.Text = ""
                End If
        End Select
    End Sub


#Region " Form Controls Events "

    ''' <summary>
    ''' One handler serves all six search buttons, and txtItem_KeyDown also calls it with a code
    ''' text box as the sender. The sender's Tag names the row to fill.
    ''' </summary>
    Private Sub btnItemUnit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItemAfterHour.Click, btnItemAfterMin.Click, btnComp.Click, btnItemFlatRate.Click, btnItemUnit.Click, btnItemWeekEnd.Click
        Dim frmSearchItem As New frmSearchItem
        Dim SelectedControl As Control = CType(sender, Control)
        ' The sender's Text seeds the search. From a button this is the button caption; from a
        ' text box it is the code typed so far.
        frmSearchItem.ShowAllConsumableItems(SelectedControl.Text)
        ' Any result other than OK disposes the dialog and leaves the row unchanged.
        If frmSearchItem.DialogResult <> DialogResult.OK Then
            frmSearchItem.Dispose()
            Exit Sub
        End If

        ' Only the text boxes are filled here, not the item field. ValidateEntry resolves the code
        ' again when OK is pressed.
        Call LoadItem(CStr(SelectedControl.Tag).ToUpper, frmSearchItem.SelectedItem)
        frmSearchItem.Dispose()
    End Sub

    Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItemAfterHour.KeyDown, txtItemAfterMin.KeyDown, txtItemComp.KeyDown, txtItemFlatRate.KeyDown, txtItemUnit.KeyDown, txtItemWeekEnd.KeyDown
        ' Comparison binds tighter than And, so this reads as Alt held and the key being Z. F5
        ' opens the same search without a modifier.
        If e.Alt And e.KeyCode = Keys.Z Then
            Call btnItemUnit_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            Call btnItemUnit_Click(sender, e)
        End If
    End Sub

    Private Sub txtItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemAfterHour.TextChanged, txtItemAfterMin.TextChanged, txtItemComp.TextChanged, txtItemFlatRate.TextChanged, txtItemUnit.TextChanged, txtItemWeekEnd.TextChanged
        If TypeOf sender Is TextBox Then
            Dim txtItem As TextBox = CType(sender, TextBox)
            ' A nonzero tag length counts as True, so rows without a tag are ignored.
            If CStr(txtItem.Tag).Trim.Length Then Call ClearItem(CStr(txtItem.Tag))
        End If
    End Sub

    Private Sub txtItem_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtItemAfterHour.Validating, txtItemAfterMin.Validating, txtItemComp.Validating, txtItemFlatRate.Validating, txtItemUnit.Validating, txtItemWeekEnd.Validating
        If Not TypeOf sender Is TextBox Then
            e.Cancel = False
            Exit Sub
        End If
        Dim tmpControl As TextBox = CType(sender, TextBox)
        ' An empty code may be left without a lookup. For the unit, flat-rate, weekend and
        ' after-hour rows, ValidateEntry enforces the code later.
        If tmpControl.Text.Trim.Length = 0 Or CStr(tmpControl.Tag).Trim.Length = 0 Then
            e.Cancel = False
            Exit Sub
        End If
        Call LoadItem(CStr(tmpControl.Tag), e)
    End Sub

    ''' <summary>
    ''' Nothing is written to the site or the resource. The form is closed and then disposed.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Nothing is saved unless ValidateEntry passes, and it is ValidateEntry that fills
    ''' _ResourceStatus, _ResourceType and the item fields used below.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            If CurrentMode = mode.Add Then
                If _ObretroTeam Is Nothing Then
                    CurrentSite.AddResource(txtDescription.Text, _
                                            _ResourceType, _
                                            _ResourceStatus, _
                                            _UnitItem, _
                                            _FlatRateItem, _
                                            _WeekEndRateItem, _
                                            _AfterHourRateItem, _
                                            _AfterMinRateItem, _
                                            _CompItem, False)
                Else
                    ' The secretary-service path passes no items; only the team, description, type
                    ' and status go to the site.
                    CurrentSite.AddSecretaryService(_ObretroTeam, txtDescription.Text, _ResourceType, _ResourceStatus, False)
                End If
            ElseIf CurrentMode = mode.Edit Then
                _Resource.SetUnitItem = _UnitItem
                _Resource.SetFlatRateItem = _FlatRateItem
                _Resource.SetWeekEndRateItem = _WeekEndRateItem
                _Resource.SetAfterHourRateItem = _AfterHourRateItem
                _Resource.SetAfterMinuteRateItem = _AfterMinRateItem
                _Resource.SetCompItem = _CompItem
                ' Edit mode takes the type from the list captured when the form loaded, indexed by
                ' the combo selection.
                _Resource.ResourceType = CType(_ResourceTypeList(cboResourceType.SelectedIndex), ResourceType)
                ' The combo index is cast straight to the status, following the item order set up
                ' in LoadStatus.
                _Resource.Status = CType(cboStatus.SelectedIndex, OTIISResourceStatus)
                _Resource.Description = txtDescription.Text
            End If

            Me.Close()
            Me.Dispose()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Checks run in a fixed order, and the first failure writes a status bar message, focuses the
    ''' offending control and returns False. On success the status, type and, outside the secretary
    ''' path, all six item fields hold the resolved values.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        If cboStatus.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Select status for this resource"
            cboStatus.Focus()
            Return False
        End If

        ' The combo index is converted implicitly to OTIISResourceStatus. For example, index 1
        ' becomes the status compared against Inactive below.
        _ResourceStatus = cboStatus.SelectedIndex

        If cboResourceType.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Select resource type of this resource"
            cboResourceType.Focus()
            Return False
        End If

        ' Only an existing resource with current bookings triggers the prompt. The default button
        ' is No, so pressing Enter keeps the resource from being inactivated and the save is
        ' stopped.
        If _ResourceStatus = OTIISResourceStatus.Inactive Then
            If Not _Resource Is Nothing Then
                If _Resource.HasCurrentBooking Then
                    If OTIISMessageBox.Show( _
                            "There are bookings for this resource, are you sure you wish to inactivate this resource?", _
                            "Inactivate Resource", _
                              MessageBoxButtons.YesNo, _
                              MessageBoxIcon.Question, _
                              MessageBoxDefaultButton.Button2 _
                            ) = DialogResult.No Then
                        StatusBarPanel1.Text = "Cannot be diactivated as this resource has bookings"
                        cboResourceType.Focus()
                        Return False
                    End If
                End If

            End If
        End If

        ' Reads the type from theSystem by combo index, relying on the order captured in
        ' LoadResourceType.
        _ResourceType = theSystem.GetResourceType(cboResourceType.SelectedIndex)

        ' if add mode and obretroTeam is set then no need to check other items
        If CurrentMode = mode.Add AndAlso Not _ObretroTeam Is Nothing Then Return True
        ' A secretary service being edited has no items to check, so validation ends here.
        If CurrentMode = mode.Edit AndAlso _Resource.IsSecretaryService Then Return True


        ' The unit, flat-rate, weekend and after-hour codes must be non-empty and must each
        ' resolve to an item.
        If txtItemUnit.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter Item Code"
            txtItemUnit.Focus()
            Return False
        End If
        _UnitItem = CurrentSite.GetAvailableItemByCode(txtItemUnit.Text.Trim)

        If _UnitItem Is Nothing Then
            StatusBarPanel1.Text = "Invalid code. The item is not found in the system"
            txtItemUnit.SelectAll()
            txtItemUnit.Focus()
            Return False
        End If

        If txtItemFlatRate.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter Item Code"
            txtItemFlatRate.Focus()
            Return False
        End If
        _FlatRateItem = CurrentSite.GetAvailableItemByCode(txtItemFlatRate.Text.Trim)

        If _FlatRateItem Is Nothing Then
            StatusBarPanel1.Text = "Invalid code. The item is not found in the system"
            txtItemFlatRate.SelectAll()
            txtItemFlatRate.Focus()
            Return False
        End If

        If txtItemWeekEnd.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter Item Code"
            txtItemWeekEnd.Focus()
            Return False
        End If
        _WeekEndRateItem = CurrentSite.GetAvailableItemByCode(txtItemWeekEnd.Text.Trim)

        If _WeekEndRateItem Is Nothing Then
            StatusBarPanel1.Text = "Invalid code. The item is not found in the system"
            txtItemWeekEnd.SelectAll()
            txtItemWeekEnd.Focus()
            Return False
        End If

        If txtItemAfterHour.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter Item Code"
            txtItemAfterHour.Focus()
            Return False
        End If
        _AfterHourRateItem = CurrentSite.GetAvailableItemByCode(txtItemAfterHour.Text.Trim)

        If _AfterHourRateItem Is Nothing Then
            StatusBarPanel1.Text = "Invalid code. The item is not found in the system"
            txtItemAfterHour.SelectAll()
            txtItemAfterHour.Focus()
            Return False
        End If

        ' The after-minute and comp codes have no empty check. Whatever is typed goes straight to
        ' the lookup and must return an item to pass.
        _AfterMinRateItem = CurrentSite.GetAvailableItemByCode(txtItemAfterMin.Text.Trim)

        If _AfterMinRateItem Is Nothing Then
            StatusBarPanel1.Text = "Invalid code. The item is not found in the system"
            txtItemAfterMin.SelectAll()
            txtItemAfterMin.Focus()
            Return False
        End If

        _CompItem = CurrentSite.GetAvailableItemByCode(txtItemComp.Text.Trim)

        If _CompItem Is Nothing Then
            StatusBarPanel1.Text = "Invalid code. The item is not found in the system"
            txtItemComp.SelectAll()
            txtItemComp.Focus()
            Return False
        End If

        ' Reached only when all six lookups returned an item, so every item field is set for
        ' btnOK_Click.
        Return True
    End Function

End Class
