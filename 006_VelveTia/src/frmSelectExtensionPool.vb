' A window for reserving phone extensions into a pool and releasing them. ShowExtensionList
' prepares the grid and filter list, then LoadExtensionList fills the grid from the site's phone
' view, narrowed by CurrentFilter. The field theView is shared by every handler, so grid row
' indexes always refer to its current filtered, sorted order. Reserving goes through ValidateEntry
' first, which both checks the extension and clears it from outside systems before the pool flag
' is set.
Imports OTIISSystemLib
Imports ValbeRel
Imports SASPExceptionLib

Partial Public Class frmSelectExtensionPool

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "******** Membership Variable Declaration  *********"

    Private WithEvents theView As PhoneView

#End Region

#Region "******** Properties Declaration  *********"

    ''' <summary>
    ''' Builds a row-filter expression from the filter combo index and the search box. Index 1 shows
    ''' pooled rows, index 2 shows rows neither in use nor pooled, and any other index applies no
    ''' status condition. Search text is a prefix match with single quotes doubled. For example,
    ''' index 1 and search "12'3" give "IsInPool = 1 AND ExtensionNo Like'12''3%'".
    ''' </summary>
    Private ReadOnly Property CurrentFilter() As String
        Get
            '######Return the Current Search Text
            If txtSearch.Text.Trim.Length = 0 Then
                Select Case cboFilter.SelectedIndex
                    Case 1
                        '### IsInPool = True
                        Return "IsInPool = 1"

                    Case 2
                        '### IsInUse = False
                        Return "IsInUse = 0 AND IsInPool = 0"

                    Case Else
                        Return String.Empty
                End Select
            Else
                '### Extension No like "SearchText"
                Dim str As String
                Select Case cboFilter.SelectedIndex
                    Case 1
                        str = "IsInPool = 1 AND ExtensionNo Like'"

                    Case 2
                        str = "IsInUse = 0 AND IsInPool = 0 AND ExtensionNo Like'"

                    Case Else
                        str = "ExtensionNo Like'"
                End Select

                Return str & txtSearch.Text.Trim.Replace("'", "''") & "%'"
            End If
        End Get
    End Property

#End Region

#Region "******** Public Procedure  *********"

    ''' <summary>
    ''' Entry point that resets the search, styles the columns and restores the filter to "Show All"
    ''' before the first load and Show.
    ''' </summary>
    Friend Sub ShowExtensionList()
        '### Show the Busy Cursor
        Me.Cursor = Cursors.WaitCursor

        ' Cleared before the filter is reset, so any load triggered from here sees no search text
        ' and gets the full list.
        txtSearch.Text = String.Empty

        FormatDataGrid()

        LoadFilter()

        '### Set the Status of Status Bar
        StatusBarPanel1.Text = "No of Extensions : "
        LoadExtensionList()

        Me.Show()
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region "******** Private Procedure  *********"

    ''' <summary>
    ''' The order of these items must match the Select Case indexes in CurrentFilter: 0 all, 1
    ''' reserved, 2 available.
    ''' </summary>
    Private Sub LoadFilter()
        cboFilter.Items.Clear()
        cboFilter.Items.Add("- Show All -")
        cboFilter.Items.Add("- Show Reserved Extensions -")
        cboFilter.Items.Add("- Show Available Extensions -")

        cboFilter.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Fetches a fresh view on every call, carrying over the previous sort and the row position so
    ''' a reload after a search or a reserve keeps the user's place.
    ''' </summary>
    Private Sub LoadExtensionList()
        Try
            '### Show the Hourglass cursor
            Me.Cursor = Cursors.WaitCursor

            Dim strSortItem As String = String.Empty
            ' Stays at -1 on the first load, when there is no earlier view, so no row is restored.
            Dim lngCurrentRowIndex As Integer = -1
            If theView IsNot Nothing Then
                strSortItem = theView.Sort
                lngCurrentRowIndex = dgExtension.CurrentRowIndex
            End If

            '### Retrieve all Phones from DB table
            theView = Globals.CurrentSite.GetAllPhoneView
            '### Get the previously selected sort item
            theView.Sort = strSortItem

            '### Add filter
            theView.Filter = CurrentFilter
            '### Set to Datagrid
            dgExtension.DataSource = theView

            '### Retain current row selection
            If lngCurrentRowIndex > -1 AndAlso theView.Count > lngCurrentRowIndex Then
                ' Restored only when the old index is still inside the new row count; a shorter
                ' filtered list leaves the grid on its default row.
                dgExtension.CurrentRowIndex = lngCurrentRowIndex
            End If

            '### set no of Extensions
            StatusBarPanel1.Text = "No of Extensions : " & theView.Count
        Finally
            '### Set the pointer to default
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Applies the site culture to text columns only; other column styles keep their own
    ''' formatting.
    ''' </summary>
    Private Sub FormatDataGrid()
        For Each ts As DataGridTableStyle In dgExtension.TableStyles
            For Each col As Object In ts.GridColumnStyles
                '### Format DataGridTextBox with the site's culture
                If TypeOf col Is DataGridTextBoxColumn Then
                    DirectCast(col, DataGridTextBoxColumn).FormatInfo = Globals.CurrentSite.CultureInfo
                End If
            Next
        Next
    End Sub

#End Region

#Region "******** Event Handler  *********"
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadExtensionList()
    End Sub

    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        If e.KeyCode = Keys.Enter Then LoadExtensionList()
    End Sub

    ''' <summary>
    ''' Skips -1, which the combo reports while its items are cleared and refilled.
    ''' </summary>
    Private Sub cboFilter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFilter.SelectedIndexChanged
        If cboFilter.SelectedIndex > -1 Then LoadExtensionList()
    End Sub

    Private Sub dgExtension_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgExtension.CurrentCellChanged
        '### Make sure only one row is highlighted
        If dgExtension.CurrentRowIndex > -1 Then
            dgExtension.Select(dgExtension.CurrentRowIndex)
        End If
    End Sub

    ''' <summary>
    ''' Dispose follows Close, so this window cannot be shown again after closing.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Sets the pool flag only when ValidateEntry returns True, which happens after the external
    ''' clean-up has also succeeded.
    ''' </summary>
    Private Sub btnReserve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReserve.Click
        If dgExtension.CurrentRowIndex > -1 Then
            '### Get Selected Extension
            Dim theExtension As Extension = theView.GetExtension(dgExtension.CurrentRowIndex)

            '### Validate entry
            If ValidateEntry() = True Then
                '### Set Pool
                theExtension.ExtensionPool = True

                OTIISMessageBox.Show("This extension has been successfully reserved", "Extension Reserved", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

                '### Reload
                LoadExtensionList()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Releasing needs no validation; it only clears the pool flag on an extension that is already
    ''' pooled, then reloads so the row moves between filters.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If dgExtension.CurrentRowIndex > -1 Then
            '### Get Selected Extension
            Dim theExtension As Extension = theView.GetExtension(dgExtension.CurrentRowIndex)

            '### Unpool the selected extension
            If theExtension IsNot Nothing AndAlso theExtension.IsInPool Then
                theExtension.ExtensionPool = False

                '### Reload
                LoadExtensionList()
            End If
        End If
    End Sub

#End Region

#Region "******** Private function  *********"

    ''' <summary>
    ''' Checks run in order and stop at the first failure: already pooled, not active, then in use.
    ''' After that, this function does more than check: it removes the phone through RemovePhone
    ''' when ValidatePhoneInCUCM reports it, then clears the organisation data. It returns True only
    ''' when every step has passed.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        '### Get the selected Extension
        Dim theExtension As Extension = theView.GetExtension(dgExtension.CurrentRowIndex)

        '### Check if phone is already in the pool
        If theExtension.IsInPool Then
            StatusBarPanel1.Text = "This extension is already reserved for online sales"
            Return False

            '### Phone has not been validated to ensure it is a correct number
        ElseIf Not theExtension.Active Then
            StatusBarPanel1.Text = "This extension is not valid external number"
            Return False

            '### Phone is currently in use in O.T.I.I.S         
        ElseIf theExtension.IsInUse Then
            OTIISMessageBox.Show("This extension is currently active in O.T.I.I.S", "Extension Active", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Return False
        End If


        '### First remove phone from CallManager
        If Globals.CurrentSite.ValidatePhoneInCUCM(theExtension) Then
            ' The Finally block restores the cursor and clears the status text on success and on
            ' every Return False below.
            Try
                Me.Cursor = Cursors.WaitCursor
                StatusBarPanel1.Text = "Removing directory number/phone from Call Manager, please wait..."
                Globals.CurrentSite.RemovePhone(theExtension)
                StatusBarPanel1.Text = "The extension has been cleared from Call Manager"

            Catch ex As DirectoryNumberInUseException
                StatusBarPanel1.Text = String.Empty
                OTIISMessageBox.Show("Please log a ticket to IT Ops to have the Directory Number deleted and try again.", "Configuration Issue", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                Return False

            Catch ex As Exception
                LogErr(ex.ToString)
                OTIISMessageBox.Show("There is a problem connecting to Call Manager", "Network Issue", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                Return False
            Finally
                Me.Cursor = Cursors.Default
                StatusBarPanel1.Text = String.Empty
            End Try
        Else
            StatusBarPanel1.Text = "The extension has been cleared from Call Manager"
        End If


        '### Remove the data saved by WorkSmart
        Try
            Me.Cursor = Cursors.WaitCursor
            StatusBarPanel1.Text = "Checking data in WorkSmart..."
            ' The lookup is made by extension number. When data exists, the user must confirm
            ' before it is removed. Choosing No ends validation without reserving.
            Dim tmpOrg As WSOrganisation = Globals.CurrentSite.GetWorkSmartOrgData(theExtension.ExtensionNo)
            If tmpOrg.IsExitsInWS Then
                '### Remove saved data inside WS => get confirmation from consultant
                If OTIISMessageBox.Show("Extension " & theExtension.ExtensionNo & " is allocated to " & tmpOrg.OrgName & " in WorkSmart." & vbCrLf & "Do you wish to clear this data and continue?", "Data Found in WorkSmart for " & theExtension.ExtensionNo, MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                    Return False
                End If
            End If

            StatusBarPanel1.Text = "Clearing data in WorkSmart..."

            '###Remove
            Globals.CurrentSite.RemoveWorkSmartData(theExtension.ExtensionNo)

            '### Update SR / Remove Phone from WS
            StatusBarPanel1.Text = "The extension has been cleared from WorkSmart"

        Catch ex As Exception
            ' Any failure in the lookup or the removal lands here and blocks the reserve, so the
            ' pool flag is never set on a failed clean-up.
            OTIISMessageBox.Show("There is a problem connecting to WorkSmart", "Network Issues", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Return False
        Finally
            Me.Cursor = Cursors.Default
            StatusBarPanel1.Text = String.Empty
        End Try

        Return True
    End Function

#End Region

End Class
