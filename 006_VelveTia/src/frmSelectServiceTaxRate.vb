' Lets the user pick a country and then one of its service taxes, shows that tax's rates in a
' grid, and opens a separate rate form to add or edit a rate. ShowTaxRate fills the country list
' and shows the form. Selecting the first country fills the tax list, and selecting a tax loads
' the grid. The selected country and tax are looked up from combo indexes, so list order must
' match the order of the system's countries and each country's taxes. theView holds the rows shown
' in the grid, and the select handler reads it to find the row to edit.
Imports OTIISSystemLib
Imports OTIISDBLib.OTIISDataSet.tblServiceTaxRateDataTable

Public Class frmSelectServiceTaxRate

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Private ReadOnly Properties"
    ''' <summary>
    ''' The combo index is used directly as a country index, which matches because LoadCountry adds
    ''' countries in system order.
    ''' </summary>
    Private ReadOnly Property SelectedCountry() As OTIISSystemLib.Country
        Get
            If cboCountry.SelectedIndex <= -1 Then Return Nothing

            Return theSystem.GetCountry(cboCountry.SelectedIndex)
        End Get
    End Property

    ''' <summary>
    ''' The tax count check matters because a country with no taxes gets a placeholder entry whose
    ''' index has no tax behind it.
    ''' </summary>
    Private ReadOnly Property SelectedServiceTax() As OTIISSystemLib.ServiceTax
        Get
            If SelectedCountry Is Nothing Then Return Nothing
            If cboServiceTax.SelectedIndex <= -1 Then Return Nothing
            If SelectedCountry.ServiceTaxCount = 0 Then Return Nothing

            Return SelectedCountry.GetServiceTax(cboServiceTax.SelectedIndex)
        End Get
    End Property
#End Region


#Region "Public Methods"
    ''' <summary>
    ''' LoadCountry runs before Show so the form first appears with a country, its taxes and its
    ''' rates already loaded.
    ''' </summary>
    Friend Sub ShowTaxRate()
        LoadCountry()
        Show()
    End Sub
#End Region


#Region "Private Methods"
    Private Sub LoadCountry()
        Dim intCount As Int32

        For intCount = 0 To theSystem.CountryCount - 1
            cboCountry.Items.Add(theSystem.GetCountry(intCount).Description)
        Next

        If cboCountry.Items.Count > 0 Then
            ' Setting index 0 raises cboCountry_SelectedIndexChanged, which fills the tax list
            ' and, through it, the grid.
            cboCountry.SelectedIndex = 0
        End If
    End Sub

#End Region
    Dim theView As DataView

#Region " event procedures"

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        Dim i As Integer

        If SelectedCountry Is Nothing Then
            Return
        End If

        cboServiceTax.Enabled = True

        ' Refresh the Tax list
        cboServiceTax.Items.Clear()

        For i = 0 To SelectedCountry.ServiceTaxCount - 1

            cboServiceTax.Items.Add(SelectedCountry.GetServiceTax(i).TaxName)
        Next

        If cboServiceTax.Items.Count > 0 Then
            ' Selecting index 0 raises cboServiceTax_SelectedIndexChanged, which loads that tax's
            ' rates.
            cboServiceTax.SelectedIndex = 0

        Else

            ' The placeholder is added but not selected; the list is disabled and the grid cleared
            ' so no earlier rates stay visible.
            cboServiceTax.Items.Add("No Tax Rate set for" & SelectedCountry.Description)

            cboServiceTax.Enabled = False
            dgTaxCode.DataSource = Nothing

        End If

    End Sub

    Private Sub cboServiceTax_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboServiceTax.SelectedIndexChanged

        If SelectedCountry Is Nothing Then
            dgTaxCode.DataSource = Nothing
            StatusBarPanel1.Text = theSystem.GetCountry(cboCountry.SelectedIndex).Description & " is set Tax Free"
            Return
        End If

        If SelectedServiceTax Is Nothing Then Return
        ' The view is kept so the select handler can map the grid's current row back to a data
        ' row.
        theView = SelectedServiceTax.GetAllServiceTaxRate()
        dgTaxCode.DataSource = theView
        StatusBarPanel1.Text = "No of Tax Settings:" & theView.Count
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If SelectedCountry Is Nothing Then Return
        If SelectedServiceTax Is Nothing Then Return
        ' The add form shares this form's MDI parent and receives the selected tax.
        Dim theServcieTaxRate As New frmServiceTaxRate

        theServcieTaxRate.MdiParent = MdiParent
        theServcieTaxRate.ShowAdd(SelectedServiceTax)
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Also runs on a grid double-click.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgTaxCode.DoubleClick

        If SelectedCountry Is Nothing Then
            StatusBarPanel1.Text = "No Tax Rate Data found"
            Return
        End If

        If SelectedServiceTax Is Nothing Then
            StatusBarPanel1.Text = "No Tax Rate Data found"
            Return
        End If

        If SelectedServiceTax Is Nothing Then Return

        ' The grid's current row index must fall inside the view before it is used to index it.
        If theView Is Nothing OrElse dgTaxCode.CurrentRowIndex < 0 OrElse dgTaxCode.CurrentRowIndex >= theView.Count Then
            StatusBarPanel1.Text = "No Tax Rate Data found"
            Return
        End If

        ' Get the Tax Rate from DataView
        Dim thetblServiceTaxRateRow As OTIISDBLib.OTIISDataSet.tblServiceTaxRateRow
        Dim theServcieTaxRate As New frmServiceTaxRate
        theServcieTaxRate.MdiParent = MdiParent
        ' The current grid row indexes theView, the grid's data source, and its row is wrapped in
        ' a ServiceTaxRate for the edit form.
        thetblServiceTaxRateRow = CType(theView(dgTaxCode.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblServiceTaxRateRow)
        theServcieTaxRate.ShowEdit(New ServiceTaxRate(thetblServiceTaxRateRow))

        StatusBarPanel1.Text = "No Tax Rate Data found"

    End Sub

#End Region
   
End Class
