' Lists the countries from theSystem in a grid, keeps a count in the status bar and opens a
' frmCountry window under this form's MDI parent to add a country or edit the selected one.
' ShowCountry must run first, since it binds the view the other handlers read.
Imports OTIISSystemLib
Imports ValbeRel

Public Class frmSelectCountry

    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Enum Mode
        Interest
        CountryOnly
    End Enum

    Private CurrentMode As Mode
    ''' <summary>
    ''' WithEvents lets ListChanged refresh the status bar count whenever rows change.
    ''' </summary>
    Private WithEvents theView As DataView


    Friend Sub ShowCountry()
        CurrentMode = Mode.CountryOnly
        Me.Text = "O.T.I.I.S - Select Country -"
        theView = theSystem.GetAllCountries
        dgCountry.DataSource = theView
        sbpCountryList.Text = "No of Country: " & theView.Count
        MyBase.Show()
    End Sub

    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        sbpCountryList.Text = "No of Country: " & theView.Count
    End Sub

    Private Sub dgCountry_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgCountry.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row.
        If dgCountry.CurrentRowIndex > -1 Then
            dgCountry.Select(dgCountry.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frmC As New frmCountry
        frmC.MdiParent = Me.MdiParent
        frmC.ShowAdd()
    End Sub

    ''' <summary>
    ''' Double-clicking the grid does the same as pressing Select.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgCountry.DoubleClick

        Dim frmC As frmCountry
        If dgCountry.CurrentRowIndex <> -1 Then
            frmC = New frmCountry
            frmC.MdiParent = Me.MdiParent
            ' The grid row index is used directly as the index into theSystem.Countries.
            frmC.ShowEdit(theSystem.Countries.Item(dgCountry.CurrentRowIndex))
        End If

    End Sub
End Class
