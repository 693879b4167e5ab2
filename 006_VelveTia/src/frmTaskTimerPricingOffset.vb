' Shows a grid of task timer offset data for one item master at one site. Callers open the form
' through a ShowTaskPricing overload, which clears the text fields, fills the country combo, picks
' a site and shows the form. Choosing a country refills the site combo, and choosing a site or
' searching for an item reloads the grid through LoadDataView. The item, country and site are
' never stored; they are read back from the text box and combo indexes on each access.
Option Explicit On 

Public Class frmTaskTimerPricingOffset

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

#Region " Local Properties "
	Private ReadOnly Property SelectedItem() As OTIISSystemLib.ItemMaster
		Get
			' Looks the item up by the trimmed code on every access, so it follows whatever is
			' typed at that moment.
			Return theSystem.GetItemMasterByCode(Me.txtItem.Text.Trim)
		End Get
	End Property

	Private ReadOnly Property SelectedSite() As OTIISSystemLib.Site
		Get
			If Me.SelectedCountry Is Nothing Then
				Return Nothing
			ElseIf Me.cboSite.SelectedIndex > -1 Then
				' The combo index can address the country's Sites directly because LoadSite binds
				' cboSite to that same list.
				Return CType(Me.SelectedCountry.Sites(Me.cboSite.SelectedIndex), OTIISSystemLib.Site)
			Else
				Return Nothing
			End If
		End Get
	End Property

	Private ReadOnly Property SelectedCountry() As OTIISSystemLib.Country
		Get
			If Me.cboCountry.SelectedIndex > -1 Then
				Return CType(theSystem.Countries(Me.cboCountry.SelectedIndex), OTIISSystemLib.Country)
			Else
				Return Nothing
			End If
		End Get
	End Property
	''' <summary>
	''' Each ShowTaskPricing overload sets this: All when opened on CurrentSite, SelectedSite when a
	''' site is passed in.
	''' </summary>
	Private CurrentMode As Mode
#End Region

#Region " Local Enums "
	Private Enum Mode
		SelectedSite
		All
	End Enum
#End Region

#Region " Local Variables "
	Private theView As DataView
#End Region


#Region " Interface "
	Friend Sub ShowTaskPricing()
		CurrentMode = Mode.All
		ResetForm()
		' Binding the country list raises cboCountry_SelectedIndexChanged, which fills the site
		' combo; SetSelectedSite must come after this or it finds no site names.
		LoadCountry(CurrentSite)
		SetSelectedSite(CurrentSite)
		MyBase.Show()
		Me.txtItem.Focus()
	End Sub

	Friend Sub ShowTaskPricing(ByVal Item As OTIISSystemLib.ItemMaster)
		CurrentMode = Mode.All
		ResetForm()
		Me.txtItem.Text = Item.ItemCode
		Me.txtItemName.Text = Item.ItemName
		LoadCountry(CurrentSite)
		SetSelectedSite(CurrentSite)
		MyBase.Show()
		Me.txtItem.Focus()
	End Sub

	''' <summary>
	''' Here the passed site, not CurrentSite, decides which country and site are preselected.
	''' </summary>
	Friend Sub ShowTaskPricing(ByVal Item As OTIISSystemLib.ItemMaster, ByVal SelectedSite As OTIISSystemLib.Site)
		ResetForm()
		Me.txtItem.Text = Item.ItemCode
		Me.txtItemName.Text = Item.ItemName
		CurrentMode = Mode.SelectedSite
		LoadCountry(SelectedSite)
		SetSelectedSite(SelectedSite)
		MyBase.Show()
		Me.txtItem.Focus()
	End Sub

	Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSite.SelectedIndexChanged
		If Not Me.SelectedSite Is Nothing Then
			LoadDataView()
		End If
	End Sub
#End Region

	Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown
		If e.Alt And e.KeyCode = Keys.Z Then
			Me.btnSearchItem_Click(sender, e)
		ElseIf e.KeyCode = Keys.F5 Then
			Me.btnSearchItem_Click(sender, e)
		End If
	End Sub

	Private Sub btnSearchItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
		Dim frmSearchItem As New frmSearchItem
		' The current text seeds the search, and the choice is read from DialogResult once the
		' call returns.
		frmSearchItem.ShowAllTaskTimerItems(Me.txtItem.Text.Trim)
		If frmSearchItem.DialogResult = DialogResult.OK Then
			Me.txtItem.Text = frmSearchItem.SelectedItemMaster.ItemCode
			Me.txtItem.Text = frmSearchItem.SelectedItemMaster.ItemCode
			Me.txtItemName.Text = frmSearchItem.SelectedItemMaster.ItemName
			LoadDataView()
		End If
		frmSearchItem.Dispose()
	End Sub

	Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
		Me.Close()
		Me.Dispose()
	End Sub

	''' <summary>
	''' Reports a missing item or site in the status panel and moves focus to the field at fault
	''' instead of loading.
	''' </summary>
	Private Sub btnCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs)
		If Me.SelectedItem Is Nothing Then
			Me.sbpTaskTimerPrice.Text = "Item Master not found"
			Me.txtItem.SelectAll()
			Me.txtItem.Focus()
			Exit Sub
		ElseIf Me.SelectedSite Is Nothing Then
			Me.sbpTaskTimerPrice.Text = "Site not found"
			Me.cboSite.Focus()
			Exit Sub
		Else
			LoadDataView()
		End If
	End Sub

	Private Sub ResetForm()
		Me.txtItem.Text = String.Empty
		Me.txtItemName.Text = String.Empty

		Me.sbpTaskTimerPrice.Text = String.Empty
	End Sub

	Private Sub LoadCountry(ByVal TargetSite As OTIISSystemLib.Site)
		Me.cboCountry.DataSource = theSystem.Countries
		Me.cboCountry.DisplayMember = "Description"
		If TargetSite Is Nothing Then
			' With no target, this falls back to CurrentSite's country; FindStringExact gives -1
			' when no name matches, leaving no country selected.
			Me.cboCountry.SelectedIndex = Me.cboCountry.FindStringExact(CurrentSite.Country.Description)
		Else
			cboCountry.SelectedIndex = cboCountry.FindStringExact(TargetSite.Country.Description)
		End If
	End Sub

	Private Sub LoadSite()
		Me.cboSite.DataSource = Me.SelectedCountry.Sites
		Me.cboSite.DisplayMember = "SiteName"
	End Sub

	Private Sub SetSelectedSite(ByVal MySite As OTIISSystemLib.Site)
		' A name not in the list yields index -1, so SelectedSite returns Nothing and no grid load
		' follows.
		Me.cboSite.SelectedIndex = Me.cboSite.FindStringExact(MySite.SiteName)
	End Sub

	Private Sub LoadDataView()
		If Me.SelectedItem Is Nothing Or Me.SelectedSite Is Nothing Then
			Exit Sub
		End If

		' The previous view is disposed before it is replaced by the new one.
		If Me.theView Is Nothing = False Then
			Me.theView.Dispose()
		End If

		theView = theSystem.GetAllTaskTimerOffSetView(Me.SelectedItem, Me.SelectedSite)

		Me.dgTaskTimerPrice.TableStyles.Add(New DataGridTableStyle(False))

		Me.dgTaskTimerPrice.TableStyles(0).PreferredColumnWidth = 75


		' Mapping the style to the view's table name makes the grid apply the 75-pixel default
		' column width.
		Me.dgTaskTimerPrice.TableStyles(0).MappingName = theView.Table.TableName

		Me.dgTaskTimerPrice.DataSource = theView
	End Sub

	Private Sub cboCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
		If Me.SelectedCountry Is Nothing Then
			' With no country, SelectedSite returns Nothing whatever the site combo holds, so the
			' grid is not reloaded.
			cboSite.Items.Clear()
		Else
			LoadSite()
		End If
	End Sub
End Class
