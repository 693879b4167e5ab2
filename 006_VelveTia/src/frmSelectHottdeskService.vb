' Lists hotdesk services in a grid bound to a DataView obtained from theSystem and opens
' frmHottdeskService to add or edit them. ShowService must be called first, since it loads the
' view and binds the grid. The status bar count is set on load and refreshed by ListChanged. Add
' and Select open the detail form under this form's MDI parent.
Imports OTIISSystemLib

Public Class frmSelectHottdeskService

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' WithEvents lets theView_ListChanged refresh the status bar count whenever rows in the bound
    ''' view change.
    ''' </summary>
    Private WithEvents theView As DataView

    Friend Sub ShowService()
        ' Applies the site culture to existing table styles before binding; if the grid has no
        ' table styles, nothing is formatted.
        FormatDataGrid()
        'Prepare Data
        theView = theSystem.GetAllHottdeskService()
        'Bind
        dgService.DataSource = theView

        StatusBarPanel1.Text = "No of Service: " & theView.Count
        Show()
    End Sub

    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        If Not theView Is Nothing Then
            StatusBarPanel1.Text = "No of Service:" & theView.Count
        End If
    End Sub

    Private Sub FormatDataGrid()
        'Format Data in Data Grid (Date/Number...)
        Dim aColumn As Object
        Dim aTableStyle As DataGridTableStyle
        For Each aTableStyle In dgService.TableStyles
            For Each aColumn In aTableStyle.GridColumnStyles
                If TypeOf aColumn Is DataGridTextBoxColumn Then
                    CType(aColumn, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                End If
            Next
        Next
    End Sub

    Private Sub dgService_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgService.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row, so selection is skipped.
        If dgService.CurrentRowIndex > -1 Then
            dgService.Select(dgService.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
        Dispose()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim aNewForm As New frmHottdeskService
        aNewForm.MdiParent = Me.MdiParent
        aNewForm.ShowAdd()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgService.DoubleClick
        If dgService.CurrentRowIndex > -1 Then

            'Show Detail Form
            Dim aNewForm As New frmHottdeskService
            aNewForm.MdiParent = Me.MdiParent

            ' The grid is bound to theView, so the grid's current row index also indexes the view.
            ' The typed row is wrapped in a HottdeskService for editing.
            aNewForm.ShowEdit(New HottdeskService(CType(theView.Item(dgService.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblHottdeskServiceRow)))

        End If
    End Sub
End Class
