' Lists the active extensions of the current site in a grid and lets the user filter, release or
' divert them, or open a form to add one. ShowActiveExtensions must run first: it fills theView
' and shows the form, and the search, release and diversion handlers all read theView. Every
' handler that acts on a row turns the grid's current row index into a position in theView. So the
' grid must stay bound to the view most recently assigned to theView. The status bar count is
' refreshed after each reload or release.
Imports OTIISSystemLib
Public Class frmSelectActiveExtension
	Inherits System.Windows.Forms.Form

	Public Sub New()
		InitializeComponent()
	End Sub

#Region "Display Active Extensions"
	''' <summary>
	''' Declared WithEvents so that each reassignment moves the ListChanged handler to the new
	''' view. The reassignment raises no event, so each one also sets the status count.
	''' </summary>
	Private WithEvents theView As ActiveExtensionView

	''' <summary>
	''' Loads every active extension, binds the grid, clears the search text and rebuilds the filter
	''' list before showing the form non-modally. Focus is set only after Show, because a control on
	''' a form that is not yet visible cannot take focus.
	''' </summary>
	Friend Sub ShowActiveExtensions()
		theView = CurrentSite.GetAllActiveExtensions
		dgActiveExtension.DataSource = theView
		StatusBarPanel1.Text = "Extensions in Use/Hold:" & theView.Count
		txtSearch.Text = ""
		LoadSearchType()
		MyBase.Show()
		btnRelease.Focus()
	End Sub

	''' <summary>
	''' The item order is a contract with LoadActiveExtensionView, whose Select Case maps index 0 to
	''' extension number and index 1 to client ID. Clearing first keeps a repeated
	''' ShowActiveExtensions call from adding the items twice.
	''' </summary>
	Private Sub LoadSearchType()
		cboFilter.Items.Clear()
		cboFilter.Items.Add("- Extension No -")
		cboFilter.Items.Add("- Client ID -")
		cboFilter.SelectedIndex = 0
	End Sub

	Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
		LoadActiveExtensionView()
	End Sub

	''' <summary>
	''' Pressing Enter runs the same search as the Search button.
	''' </summary>
	Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
		If e.KeyCode = Keys.Enter Then
			LoadActiveExtensionView()
		End If
	End Sub

	Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
		StatusBarPanel1.Text = "Extensions in Use/Hold:" & theView.Count
	End Sub

	''' <summary>
	''' Replaces theView with a fresh query and passes the search text unchanged, including an empty
	''' string. For example, index 1 with text C01 calls GetAllActiveExtensions("C01"). The -1 guard
	''' skips the search when no filter is selected.
	''' </summary>
	Private Sub LoadActiveExtensionView()
		If cboFilter.SelectedIndex > -1 Then
			Select Case cboFilter.SelectedIndex
				Case 0 ' by extension no 
					theView = CurrentSite.GetAllActiveExtensionsByExtNo(txtSearch.Text)
				Case 1 'by client id 
					theView = CurrentSite.GetAllActiveExtensions(txtSearch.Text)
			End Select
			dgActiveExtension.DataSource = theView
			StatusBarPanel1.Text = "Extensions in Use/Hold:" & theView.Count
		End If
	End Sub

	Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
		Me.Close()
		Me.Dispose()
	End Sub

	''' <summary>
	''' The add form is disposed as soon as ShowAdd returns.
	''' </summary>
	Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
		Dim frm As New frmActiveExtension
		frm.StartPosition = FormStartPosition.CenterScreen
		frm.ShowAdd()
		frm.Dispose()
	End Sub

	''' <summary>
	''' Handles both the Release button and a double-click on the grid. The checks run in order and
	''' the first match wins. Three cases only warn: an ongoing allocation, an allocation at another
	''' site, and an ongoing team allocation for a team-used extension. An extension still in use is
	''' released after a Yes/No prompt that defaults to No. Any other extension is released at once.
	''' </summary>
	Private Sub btnRelease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRelease.Click, dgActiveExtension.DoubleClick
		Dim selExtension As ActiveExtension
		If dgActiveExtension.CurrentRowIndex > -1 Then
			selExtension = theView.GetActiveExtension(dgActiveExtension.CurrentRowIndex)
			If selExtension.HasOngoingAllocation Then
				OTIISMessageBox.Show("The allocation for this extension has not been ended for client " & selExtension.Contact.Client.ClientCode & " - please end the allocation prior to release", "Extension has ongoing allocation", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
			ElseIf CurrentSite.IsExensionAllocated(selExtension.ExtensionNo) Then
				OTIISMessageBox.Show("The extension has ongoing allocation in other site - please end the allocation prior to release", "Extension has ongoing allocation", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
			ElseIf selExtension.UsedByCBSTeam And selExtension.HasOngoingTeamAllocation Then
				OTIISMessageBox.Show("Currently this extension is allocated as Team extension. - please end the team extension allocation first", "Extension has ongoing allocation", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
			ElseIf selExtension.Extension.IsInUse Then
				If OTIISMessageBox.Show("Currently extension " & selExtension.ExtensionNo & " is assigned to " & selExtension.ClientID & vbCrLf & "Are you sure to release this extension?", "Release Active Extension", System.Windows.Forms.MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
					selExtension.Release(OTIISSystemLib.Globals.OTIISServerTime, False)
					StatusBarPanel1.Text = "Extensions in Use/Hold:" & theView.Count
				End If
			Else
				selExtension.Release(OTIISSystemLib.Globals.OTIISServerTime, False)
				StatusBarPanel1.Text = "Extensions in Use/Hold:" & theView.Count
			End If
		End If
	End Sub

	Private Sub btnReleaseAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

		If dgActiveExtension.CurrentRowIndex > -1 Then
			Dim frm As New frmSelectClient
			frm.ShowAllClientsDialog(String.Empty)
			If frm.DialogResult = Windows.Forms.DialogResult.OK Then '' Select Client 
				If frm.Client.ActiveExtensionCount > 0 Then
					If OTIISMessageBox.Show("This terminates all extension allocations for " & frm.Client.ClientCode & vbCrLf & "Are you sure to release all active extensions?", "Release All", System.Windows.Forms.MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
						frm.Client.ReleaseAllActiveExtensions(OTIISSystemLib.Globals.OTIISServerTime.Date)
					End If
				Else
					OTIISMessageBox.Show("There is no active extension for the selected client", "Release All", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
				End If
			End If
			StatusBarPanel1.Text = "Extensions in Use/Hold:" & theView.Count
		End If
	End Sub

	''' <summary>
	''' The diversion form becomes a sibling MDI child of this form's parent, so it stays open
	''' alongside this list. It receives the ActiveExtension at the grid's current row.
	''' </summary>
	Private Sub btnDivertion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDivertion.Click
		If dgActiveExtension.CurrentRowIndex > -1 Then
			Dim frm As New frmCallDivertion
			frm.MdiParent = Me.MdiParent
			frm.ShowCallDiversion(theView.GetActiveExtension(dgActiveExtension.CurrentRowIndex))
		End If
	End Sub
#End Region

End Class
