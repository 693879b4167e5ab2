' Lists a site's Obretro team members in a grid, optionally filtered by task timer group, and
' opens add, edit, remove and resource actions for the selected row. ShowObretroTeam fills the
' site fields and the group combo. Setting the combo's index runs the selection handler, which
' builds theView and binds it to the grid. The row handlers rebuild an ObretroTeam from the row in
' theView at the grid's current row index.
Option Explicit On 

Imports OTIISDBLib.OTIISDataSet
Imports OTIISSystemLib

Public Class frmSelectObretroTeam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bound to the grid, so a grid row index is used directly as an index into this view.
    ''' </summary>
    Private theView As DataView
    ''' <summary>
    ''' Holds the group last picked in the combo.
    ''' </summary>
    Private _Group As TaskTimerGroup

    Friend Sub ShowObretroTeam()

        txtSiteID.Text = CurrentSite.SiteID
        txtSiteName.Text = CurrentSite.SiteName
        btnSetAsResource.Enabled = False

        ' Clearing the items resets the index to -1, so setting it to 0 raises
        ' SelectedIndexChanged, which assigns theView before the count below reads it.
        LoadTaskTimerGroup()

        StatusBarPanel1.Text = "No of Obretro Team: " & theView.Count
        Me.Show()

    End Sub

    Private Sub LoadTaskTimerGroup()

        cboTaskTimerGroup.Items.Clear()
        ' Item 0 is the unfiltered entry, so combo index n maps to group n-1 in
        ' theSystem.TaskTimerGroups; for example, index 3 picks the group at position 2.
        cboTaskTimerGroup.Items.Add("- View All - ")
        For Each i As TaskTimerGroup In theSystem.TaskTimerGroups
            cboTaskTimerGroup.Items.Add(i.Description)
        Next

        cboTaskTimerGroup.SelectedIndex = 0

    End Sub
    Private Sub cboTaskTimerGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTaskTimerGroup.SelectedIndexChanged

        ' The index is -1 when nothing is selected, as just after Items.Clear. Skipping that case
        ' leaves the current view bound.
        If cboTaskTimerGroup.SelectedIndex > -1 Then

            Select Case cboTaskTimerGroup.SelectedIndex

                Case 0 'View all

                    theView = CurrentSite.GetAllObretroTeam()

                Case Is > 0

                    _Group = CType(theSystem.TaskTimerGroups.Item(cboTaskTimerGroup.SelectedIndex - 1), TaskTimerGroup)

                    theView = CurrentSite.GetAllObretroTeam(_Group.GroupID)

            End Select

            dgObretroTeam.DataSource = theView

            StatusBarPanel1.Text = "No of Obretro Team:" & theView.Count

        End If

    End Sub

    ''' <summary>
    ''' Gives every text column of each table style the site's culture, so its values are formatted
    ''' for that site.
    ''' </summary>
    Private Sub FormatDataGrid()

        Dim theColumn As Object
        Dim at As DataGridTableStyle

        For Each at In dgObretroTeam.TableStyles
            For Each theColumn In at.GridColumnStyles
                If TypeOf theColumn Is DataGridTextBoxColumn Then
                    DirectCast(theColumn, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                End If
            Next
        Next
    End Sub

    Private Sub dgObretroTeam_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgObretroTeam.CurrentCellChanged

        ' CurrentRowIndex is -1 when the grid has no current row, so no row is read.
        If dgObretroTeam.CurrentRowIndex > -1 Then

            dgObretroTeam.Select(dgObretroTeam.CurrentRowIndex)

            Dim _serverTeam As New ObretroTeam(DirectCast(theView.Item(dgObretroTeam.CurrentRowIndex).Row, tblObretroTeamRow))

            ' The button is enabled only for a member who is not yet a secretarial resource.
            btnSetAsResource.Enabled = (_serverTeam.SecretaryService Is Nothing)

        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click

        If dgObretroTeam.CurrentRowIndex > -1 Then

            Dim theFrm As New frmObretroTeam
            theFrm.MdiParent = Me.MdiParent
            theFrm.ShowEdit(New ObretroTeam(DirectCast(theView.Item(dgObretroTeam.CurrentRowIndex).Row, tblObretroTeamRow)))

        End If

    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click

        If dgObretroTeam.CurrentRowIndex > -1 Then

            Dim _team As New ObretroTeam(DirectCast(theView.Item(dgObretroTeam.CurrentRowIndex).Row, tblObretroTeamRow))

            ' A member who is a resource with current bookings is refused with a status message,
            ' before any confirmation is shown.
            If Not _team.SecretaryService Is Nothing Then

                If _team.SecretaryService.HasCurrentBooking Then

                    StatusBarPanel1.Text = "This team member cannot be removed as this member has current bookings as resource"
                    Exit Sub

                End If
            End If

            ' Button2 is the default, so pressing Enter answers No and nothing is removed.
            If OTIISMessageBox.Show("Are you sure you wish to remove this user from the list of 'Your Obretro team'", "Remove Obretro Team", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                CurrentSite.RemoveObretroTeam(_team)
            End If

        End If

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim theFrm As New frmObretroTeam
        theFrm.MdiParent = Me.MdiParent
        theFrm.ShowAdd()

    End Sub

    Private Sub btnSetAsResource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetAsResource.Click

        If dgObretroTeam.CurrentRowIndex > -1 Then

            Dim _team As New ObretroTeam(DirectCast(theView.Item(dgObretroTeam.CurrentRowIndex).Row, tblObretroTeamRow))

            ' A member without a resource gets a new one after confirmation. An existing resource
            ' opens for editing with no prompt.
            If _team.SecretaryService Is Nothing Then

                If OTIISMessageBox.Show("Are you sure you wish to set this team member as Secretarial Service on Hottdesk?", "Set As Booking Resource", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    Dim thefrm As New frmResource
                    thefrm.MdiParent = MdiParent
                    thefrm.ShowAdd(_team)
                End If

            Else

                Dim thefrm As New frmResource
                thefrm.MdiParent = MdiParent
                thefrm.ShowEdit(_team.SecretaryService)

            End If
        End If

    End Sub

End Class
