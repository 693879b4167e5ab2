' Lists every country from theSystem in a grid so the user can pick one and open its interest-rate
' editor. Call one of the two Show methods first, since they load the view that the grid, count
' and Select button read.
Option Strict On
Public Class frmSelectInterestRate
    Inherits System.Windows.Forms.Form


    Private CurrentMode As Mode

    Private Enum Mode As Integer
        Interest = 0
        CountryOnly = 1
    End Enum

    Friend Sub ShowCountryForInterest()
        CurrentMode = Mode.Interest
        Me.Text = "O.T.I.I.S - Select Country for Interest Charge Settings -"
        ' The grid is bound to this view, so the Select button can turn the grid's current row
        ' index back into a view row.
        theView = theSystem.GetAllCountries()
        dgCountry.DataSource = theView

        StatusBar1.Panels.Item(0).Text = "No of Country: " & theView.Count

        Me.Show()


    End Sub

    Friend Sub ShowCountry()
        CurrentMode = Mode.CountryOnly
        Me.Text = "O.T.I.I.S - Select Country -"
        theView = theSystem.GetAllCountries()
        dgCountry.DataSource = theView
        StatusBarPanel1.Text = "No of Country: " & theView.Count
        Me.Show()


    End Sub

    Private WithEvents theView As DataView

    ''' <summary>
    ''' Keeps the status count current whenever the view's rows change.
    ''' </summary>
    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        StatusBar1.Panels.Item(0).Text = "No of Country: " & theView.Count

    End Sub

    Private Sub dgCountry_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgCountry.CurrentCellChanged
        ' The index is -1 when there is no current row; otherwise the whole row is highlighted.
        If dgCountry.CurrentRowIndex > -1 Then
            dgCountry.Select(dgCountry.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgCountry.DoubleClick

        If dgCountry.CurrentRowIndex = -1 Then Exit Sub
        Dim frmEdit As New frmInterestRate
        frmEdit.MdiParent = Me.MdiParent
        ' The edit form opens under the same MDI parent as this form.
        frmEdit.ShowEdit(theSystem.GetCountry(CStr(theView(dgCountry.CurrentRowIndex).Row("CountryCode"))))

    End Sub
End Class
