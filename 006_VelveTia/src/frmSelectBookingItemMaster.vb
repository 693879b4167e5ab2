' Lists every booking item master record returned by theSystem in a grid and opens
' frmBookingItemMaster to add a new record or edit the chosen row, with both forms sharing this
' form's MDI parent. ShowBookingItemMaster must run first because it fills theView, which the
' status count, the row lookup and the ListChanged handler all rely on.
Imports OTIISSystemLib
Imports OTIISDBLib.OTIISDataSet

Public Class frmSelectBookingItemMaster

	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	Public Sub New()
		InitializeComponent()
	End Sub

#End Region

	Friend Sub ShowBookingItemMaster()
		theView = theSystem.GetAllBookingItemMaster
		dgBookingItemMaster.DataSource = theView
		StatusBarPanel1.Text = "No of Booking Item Master:" & theView.Count
		Show()
	End Sub

	''' <summary>
	''' Declared WithEvents so that any change to the view's rows refreshes the count in the status
	''' bar.
	''' </summary>
	Private WithEvents theView As DataView

	Private Sub FormatDataGrid()
		Dim i As DataGridTableStyle
		Dim x As Object
		For Each i In dgBookingItemMaster.TableStyles
			For Each x In i.GridColumnStyles
				If TypeOf (x) Is DataGridTextBoxColumn Then
					CType(x, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
				End If
			Next
		Next
	End Sub

	Private Sub dgBookingItemMaster_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgBookingItemMaster.CurrentCellChanged
		If dgBookingItemMaster.CurrentRowIndex > -1 Then
			' Highlights the whole row under the current cell. CurrentRowIndex is -1 when the grid
			' has no rows.
			dgBookingItemMaster.Select(dgBookingItemMaster.CurrentRowIndex)

		End If
	End Sub

	Private Sub UpdateView()

		StatusBarPanel1.Text = "No of BookingItemMaster:" & theView.Count
	End Sub

	Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
		UpdateView()
	End Sub

	Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
		Dim frmBookingItemMaster As New frmBookingItemMaster
		frmBookingItemMaster.MdiParent = Me.MdiParent
		frmBookingItemMaster.ShowAdd()
	End Sub

	Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgBookingItemMaster.DoubleClick
		Dim theBookingItemMaster As BookingItemMaster
		' Double-clicking the grid also runs this handler. The grid index is used directly as the
		' position in the bound theView, and that row is wrapped for the edit form.
		If dgBookingItemMaster.CurrentRowIndex > -1 Then

			Dim frmBookingItemMaster As New frmBookingItemMaster
			frmBookingItemMaster.MdiParent = Me.MdiParent
			theBookingItemMaster = New BookingItemMaster(CType(theView.Item(dgBookingItemMaster.CurrentRowIndex).Row, tblBookingItemMasterRow))
			frmBookingItemMaster.ShowEdit(theBookingItemMaster)
		End If
	End Sub

	Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
		Me.Close()
		Me.Dispose()
	End Sub
End Class
