'Controller queries Interaction Diagram Which belongs to System Screens.

#Region "   imports"
Imports OTIISSystemLib
Imports ElmeZo
#End Region
Public Class frmSelectWallPort
    Inherits System.Windows.Forms.Form

#Region "   class data"
	Private WithEvents theView As OTIISSystemLib.WallPortView
	Private _Site As Site
	Private _SiteList As ArrayList

#End Region

#Region "   public interface"
    Friend Sub ShowAllWallPorts()
        '
        ' this function is called from the system screen.
        ' it initialises the form & then brings up the search screen.  from the selected
        ' wallport, we have access to all information.
        '

        Cursor = Cursors.WaitCursor

        '' 1. init storage variables
        ''----------------------------
        _SiteList = New ArrayList

        '' 2. load combo boxes on form
        ''-----------------------------
        LoadSite()

        StatusBarPanel1.Text = ""
        Me.Show()
        btnSelect.Focus()

        Cursor = Cursors.Default
    End Sub
#End Region

#Region "   helper functions"
    Private Sub LoadSite()
        ' load site combo
        Dim theCount, prevSelectedIndex As Integer
        prevSelectedIndex = - 1

        With Globals.theSystem
            For theCount = 0 To .SiteCount - 1
                Me._Site = .GetSite(theCount)
                Me.cboSite.Items.Add(Me._Site.SiteName)

                ' store site in my collection
                Me._SiteList.Add(Me._Site)

                ' The site matching Globals.CurrentSite is remembered so the combo reopens on it;
                ' prevSelectedIndex stays -1 when no site matches.
                If Me._Site.SiteID = Globals.CurrentSite.SiteID Then
                    prevSelectedIndex = theCount
                End If

            Next theCount
        End With

        'Return index of previously selected site if applicable
        If prevSelectedIndex > - 1 Then
            ' Setting SelectedIndex raises SelectedIndexChanged, which loads the wall ports, so
            ' _SiteList must already be filled at this point.
            cboSite.SelectedIndex = prevSelectedIndex
        Else
            If cboSite.Items.Count > 0 Then
                cboSite.SelectedIndex = 0
            End If
        End If

    End Sub

    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSite.SelectedIndexChanged
        If Me.cboSite.SelectedIndex > - 1 Then
            Me.LoadWallPortData()
        End If
    End Sub

    Private Sub LoadWallPortData()
        Try
            Cursor = Cursors.WaitCursor

            ' retrieve the specific site selected & get number of buildings / suite
            ' then load phase and wallport
            '' get the selected site
            ''-----------------------------------------------
            Me._Site = CType(Me._SiteList(Me.cboSite.SelectedIndex), Site)
            ' Suites are fetched before SuiteCount and WallPortCount are read for the boxes below.
            Me._Site.GetAllSuites()

            Me.txtNoOfSuite.Text = Me._Site.SuiteCount
            Me.txtNoOfWallPorts.Text = Me._Site.WallPortCount

            Me.theView = Me._Site.GetAllWallPorts()
            Me.dgWallPort.DataSource = Me.theView

            Me.StatusBarPanel1.Text = "No of Wall Ports:" & Me.theView.Count
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub dgWallPort_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgWallPort.CurrentCellChanged
        If dgWallPort.CurrentRowIndex > -1 Then
            ' The whole row is highlighted whenever a cell becomes current, so the visible row is
            ' the one Select and Remove act on.
            dgWallPort.Select(dgWallPort.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgWallPort.DoubleClick
        If dgWallPort.CurrentRowIndex > -1 Then
            Dim newfrmWallPort As New frmWallPort
            newfrmWallPort.MdiParent = Me.MdiParent
            ' The grid row index is used directly as the position in theView.
            newfrmWallPort.ShowEdit(theView.GetWallPort(dgWallPort.CurrentRowIndex))
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' add a new wallport to the selected site
        If cboSite.SelectedIndex > -1 Then
            Dim newfrmWallPort As New frmWallPort
            newfrmWallPort.MdiParent = Me.MdiParent
            ' The combo index is passed to Globals.theSystem.GetSite, which relies on the system
            ' site order being the one LoadSite read.
            newfrmWallPort.ShowAdd(Globals.theSystem.GetSite(cboSite.SelectedIndex))
        End If
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Dim theUserResponse As DialogResult
        '
        ' ask user if they want to remove wallport
        '
        If Me.dgWallPort.CurrentRowIndex > -1 Then
            ' Button2 makes No the default, so pressing Enter does not remove the wall port.
            theUserResponse = OTIISMessageBox.Show("Are you sure you wish to remove this wallport from O.T.I.I.S?", "Remove WallPort", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If theUserResponse = DialogResult.Yes Then
                theView.GetWallPort(dgWallPort.CurrentRowIndex).Delete()
            End If
        End If

    End Sub


#End Region

End Class
