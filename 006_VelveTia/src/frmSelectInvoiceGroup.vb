' Lists the invoice groups from theSystem.GetAllInvoiceGroup in a grid, and lets the user edit
' one, edit its alternate descriptions, or add a new one. LoadInvoiceGroup fills the shared
' DataView that the grid binds to and the status bar counts. The constructor and both Show methods
' call it, so the list is reloaded each time the form is shown. Child forms open under this form's
' MDI parent.
Imports OTIISSystemLib
Imports OTIISDBLib
Imports OTIISSystemLib.Paser
Imports OTIISSystemLib.Services
Imports OTIISSystemLib.InvoiceSearch
Imports OTIISSystemLib.CustomerSearch


Public Class frmSelectInvoiceGroup

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        LoadInvoiceGroup()
    End Sub

    ''' <summary>
    ''' WithEvents lets theView_ListChanged follow whichever view LoadInvoiceGroup last assigned, so
    ''' the count updates as rows change.
    ''' </summary>
    Private WithEvents theView As DataView

    Friend Sub ShowAdd()
        StatusBarPanel1.Text = String.Empty
        LoadInvoiceGroup()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Browse-only entry point: like ShowAdd, but with the Add button hidden.
    ''' </summary>
    Friend Sub ShowInvoiceGroup()
        btnAdd.Visible = False
        StatusBarPanel1.Text = String.Empty
        LoadInvoiceGroup()
        Me.Show()
    End Sub

    Private Sub LoadInvoiceGroup()
        theView = theSystem.GetAllInvoiceGroup()
        dgInvoiceGroup.DataSource = theView
        StatusBarPanel1.Text = "No of Invoice Group: " & theView.Count
    End Sub

    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        StatusBar1.Panels(0).Text = "No of Invoice Group: " & theView.Count
    End Sub


    Private Sub dgInvoiceGroup_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgInvoiceGroup.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row, for example when the list is
        ' empty.
        If dgInvoiceGroup.CurrentRowIndex > -1 Then
            dgInvoiceGroup.Select(dgInvoiceGroup.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Also runs on grid double-click. The grid index points into theView, whose underlying typed
    ''' row is wrapped in an InvoiceGroup for the editor.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgInvoiceGroup.DoubleClick
        If dgInvoiceGroup.CurrentRowIndex > -1 Then
            Dim objfrmInvoiceGroup As New frmInvoiceGroup
            objfrmInvoiceGroup.MdiParent = Me.MdiParent
            objfrmInvoiceGroup.ShowEdit(New InvoiceGroup(CType(theView(dgInvoiceGroup.CurrentRowIndex).Row, OTIISDataSet.tblInvoiceGroupRow)))
        End If

    End Sub

    ''' <summary>
    ''' Uses the same row lookup as btnSelect_Click, but opens the alternate-description editor.
    ''' </summary>
    Private Sub btnLanguage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLanguage.Click
        If dgInvoiceGroup.CurrentRowIndex > -1 Then
            Dim objfrmAltDescription As New frmAltDescription
            objfrmAltDescription.MdiParent = Me.MdiParent
            objfrmAltDescription.ShowEdit(New InvoiceGroup(CType(theView(dgInvoiceGroup.CurrentRowIndex).Row, OTIISDataSet.tblInvoiceGroupRow)))
        End If

    End Sub

    ''' <summary>
    ''' Needs no current row, so it has no index check.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim objfrmInvoiceGroup As New frmInvoiceGroup
        objfrmInvoiceGroup.MdiParent = Me.MdiParent
        objfrmInvoiceGroup.ShowAdd()
    End Sub
End Class
