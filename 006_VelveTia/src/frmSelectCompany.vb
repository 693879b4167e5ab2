' Lists every company returned by theSystem.GetAllCompany in a grid, and opens the selected
' company, or a new one, in frmTeltelinCompany under the same MDI parent. Loadform binds the
' returned view to the grid and sets the count, and ListChanged on that view keeps the count
' current. The constructor hides the add button.
Imports OTIISDBLib
Imports OTIISSystemLib
Imports ValbeRel
Imports ValbeRel.CustomControl
#Region " Class frmCompany "
Partial Public Class frmSelectCompany
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        LoadAllCompanies()
    End Sub

    ''' <summary>
    ''' Declared WithEvents so the ListChanged handler follows whichever view Loadform last
    ''' assigned.
    ''' </summary>
    Private WithEvents theView As System.Data.DataView
    Private Sub LoadAddCompany()
        btnAdd.Visible = True
        Loadform()
    End Sub
    Private Sub LoadAllCompanies()
        btnAdd.Visible = False
        Loadform()
    End Sub
    Private Sub Loadform()
        theView = theSystem.GetAllCompany()
        dgCompany.DataSource = theView
        StatusBarPanel1.Text = "No of Company: " & theView.Count
    End Sub
    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        StatusBarPanel1.Text = "No of Company: " & theView.Count
    End Sub
    Private Sub dgCompany_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgCompany.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row, so the whole row is highlighted
        ' only when one exists.
        If dgCompany.CurrentRowIndex > -1 Then
            dgCompany.Select(dgCompany.CurrentRowIndex)
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgCompany.DoubleClick, btnSelect.Click
        If dgCompany.CurrentRowIndex > -1 Then
            Dim aCompany As Company

            Dim aFrmCompany As New frmTeltelinCompany
            aFrmCompany.MdiParent = Me.MdiParent
            ' The grid row index is applied to theView because the grid is bound to that view, so
            ' both share row order.
            aCompany = New Company(CType(theView(dgCompany.CurrentRowIndex).Row, OTIISDataSet.tblCompanyRow))
            aFrmCompany.ShowEdit(aCompany)
        End If
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim aFrmCompany As New frmTeltelinCompany
        aFrmCompany.MdiParent = Me.MdiParent
        aFrmCompany.ShowAdd()

    End Sub
End Class
#End Region
