' Lists the email addresses a site holds for one of two application types, and lets the user open
' an add form or remove an entry. ShowSiteEmail fills the type combo and then the site combo. A
' selection change in either combo reloads the grid through LoadSiteEmailList, which reads both
' selections and binds the returned DataView. SelectedSite depends on the site combo's indexes
' matching the sorted _SiteList.
Imports OTIISSystemLib.Site
Imports ValbeRel.CustomControl.DataGridFormat

Public Class frmSelectSiteEmail
	Inherits System.Windows.Forms.Form

#Region "Private Variables"
	Private theView As DataView
	Private _AppTypeList As ArrayList
	Private _SiteList As ArrayList
#End Region

#Region "Private Property"
	Private ReadOnly Property SelectedSite() As OTIISSystemLib.Site
		Get
			If cboSite.SelectedIndex > -1 Then
				Return CType(_SiteList.Item(cboSite.SelectedIndex), OTIISSystemLib.Site)
			Else
				Return Nothing
			End If
		End Get
	End Property

	''' <summary>
	''' The combo holds ApplicationType values, so this yields 1 or 10. With no selection it falls
	''' through and returns the Integer default, 0.
	''' </summary>
	Private ReadOnly Property SelectedAppType() As Integer
		Get
			If cboAppType.SelectedIndex > -1 Then
				Return CInt(cboAppType.SelectedItem)
			End If
		End Get
	End Property

	Private Enum ApplicationType
		VirtualOfficeApplicationEmail = 1
		FreeTrialConfirmationEmail = 10
	End Enum

#End Region

#Region "Data Grid Methods"
	Friend Sub ShowSiteEmail()
		LoadAppTypeFilter()
		LoadSiteFilter()
		Show()
	End Sub

	Private Sub LoadAppTypeFilter()
		cboAppType.Items.Clear()

		_AppTypeList = New ArrayList
		_AppTypeList.Add("Online Virutal Application Email")
		_AppTypeList.Add("Free Trial Confirmation Email")
		' Enum values are added rather than text, so SelectedItem can be converted straight to the
		' numeric type.
		cboAppType.Items.Add(ApplicationType.VirtualOfficeApplicationEmail)
		cboAppType.Items.Add(ApplicationType.FreeTrialConfirmationEmail)
		cboAppType.SelectedIndex = 0
	End Sub

	Private Sub cboAppType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAppType.SelectedIndexChanged
		LoadSiteEmailList()
	End Sub

	Private Sub LoadSiteFilter()
		cboSite.Items.Clear()
		_SiteList = New ArrayList
		Dim theSite As OTIISSystemLib.Site
		Dim intCurrentSite As Integer = -1

		For cntr As Integer = 0 To theSystem.SiteCount - 1
			theSite = theSystem.GetSite(cntr)
			_SiteList.Add(theSite)
		Next

		' Sorting happens before the combo is filled so that each combo index matches the same
		' position in _SiteList.
		_SiteList.Sort()

		For cntr As Integer = 0 To _SiteList.Count - 1
			cboSite.Items.Add(CType(_SiteList.Item(cntr), OTIISSystemLib.Site).SiteName)
			' Picks out the application's current site so it starts selected.
			If CType(_SiteList.Item(cntr), OTIISSystemLib.Site).SiteID = CurrentSite.SiteID Then
				intCurrentSite = cntr
			End If
		Next

		If intCurrentSite > -1 Then '-1 is a no object selected value
			cboSite.SelectedIndex = intCurrentSite
		Else
			cboSite.SelectedIndex = 0
		End If
	End Sub

	Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSite.SelectedIndexChanged
		LoadSiteEmailList()
	End Sub

	Private Sub LoadSiteEmailList()

		' Setting the type combo's index during LoadAppTypeFilter fires this before any site is
		' loaded, so the empty site combo must be skipped here.
		If SelectedSite Is Nothing Then Exit Sub

		theView = SelectedSite.GetAllEmailList(SelectedAppType)

		dgSiteEmail.DataSource = theView
		StatusBarPanel1.Text = "No of Data:" & theView.Count
	End Sub

	Private Sub dgSiteEmail_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSiteEmail.CurrentCellChanged
		' Highlights the whole row whenever a cell gains focus.
		If dgSiteEmail.CurrentRowIndex > -1 Then
			dgSiteEmail.Select(dgSiteEmail.CurrentRowIndex)
		End If
	End Sub

#End Region

	Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
		Close()
		Dispose()
	End Sub

	Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
		Dim add As New frmSiteEmail
		add.ShowAdd(SelectedSite, SelectedAppType)
	End Sub

	Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
		If theView Is Nothing OrElse dgSiteEmail.CurrentRowIndex < 0 Then Exit Sub

		If OTIISMessageBox.Show("Are you sure you wish to remove this email address from the distribution list?", "Remove Email", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
			' The grid is bound to theView, so the grid row index addresses the same row in the
			' view.
			theView(dgSiteEmail.CurrentRowIndex).Row.Delete()
		End If
	End Sub

End Class
