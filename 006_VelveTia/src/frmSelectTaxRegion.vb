' Lists tax regions in a grid, optionally filtered by the country picked in a combo box, and opens
' a separate tax region form for adding or editing. The combo holds a "View All" entry followed by
' the countries in theSystem.Countries order, and SelectedCountry relies on that one-place offset.
' Each country change calls UpdateView, which rebinds the grid to a new DataView. The Select
' button and a grid double-click both open the current row for editing.
Option Explicit On 
Option Strict On

Imports OTIISDBLib
Imports OTIISSystemLib
Imports ElmeZo
Imports OTIISDBLib.OTIISDataSet
Imports VelveTia.Globals


Public Class frmSelectTaxRegion
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private WithEvents theView As DataView


    ''' <summary>
    ''' Combo index 0 is "View All" and returns Nothing, meaning no filter; index 3 maps to
    ''' Countries item 2.
    ''' </summary>
    Private ReadOnly Property SelectedCountry() As Country
        Get
            If Me.cboCountry.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.Countries.Item(Me.cboCountry.SelectedIndex - 1), Country)
            End If
        End Get
    End Property

    Friend Sub ShowSelectTaxRegion()
        LoadCountry()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Setting SelectedIndex to 0 raises SelectedIndexChanged, which fills the grid for the first
    ''' time.
    ''' </summary>
    Private Sub LoadCountry()
        Me.cboCountry.Items.Clear()
        Me.cboCountry.Items.Add("- View All -")

        Dim theCountry As Country
        For Each theCountry In theSystem.Countries
            Me.cboCountry.Items.Add(theCountry.Description)
        Next

        Me.cboCountry.SelectedIndex = 0
    End Sub

    Private Sub UpdateView()

        If Not SelectedCountry Is Nothing Then
            Me.theView = SelectedCountry.GetTaxRegion
            Me.dgTaxRegion.DataSource = Me.theView
        Else
            Me.theView = theSystem.GetAllTaxRegions
            Me.dgTaxRegion.DataSource = Me.theView
        End If

        ' Update the status bar
        Me.StatusBarPanel1.Text = "No of Tax Regions: " & theView.Count
    End Sub

    ''' <summary>
    ''' theView is declared WithEvents, so each new view assigned in UpdateView raises this, keeping
    ''' the count current after rows are added or deleted.
    ''' </summary>
    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        Me.StatusBarPanel1.Text = "No of Tax regions: " & theView.Count
    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        ' An index of -1 means nothing is selected, so there is no country to filter by.
        If Me.cboCountry.SelectedIndex > -1 Then
            Call UpdateView()
        End If
    End Sub

    Private Sub dgTaxRegion_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgTaxRegion.CurrentCellChanged
        If Me.dgTaxRegion.CurrentRowIndex > -1 Then
            Me.dgTaxRegion.Select(Me.dgTaxRegion.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frmTaxRegion As New frmTaxRegion

        frmTaxRegion.MdiParent = Me.MdiParent
        ' Passes Nothing when "View All" is selected.
        frmTaxRegion.ShowAdd(SelectedCountry)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, _
    dgTaxRegion.DoubleClick

        If Me.dgTaxRegion.CurrentRowIndex > -1 Then
            Dim frmTaxRegion As New frmTaxRegion
            frmTaxRegion.MdiParent = Me.MdiParent

            ' The grid is bound to theView, so its current row index is used to look up the row in
            ' the view.
            Dim tblrow As tblTaxRegionRow = _
             CType(theView.Item(Me.dgTaxRegion.CurrentRowIndex).Row, tblTaxRegionRow)

            frmTaxRegion.ShowEdit(New TaxRegion(tblrow))
        End If

    End Sub
End Class
