' Lets the user pick a country and one of its taxes, lists that tax's rates in a grid, and opens
' frmTaxRate to add or edit a rate. ShowTaxRate fills the country combo, and selecting its first
' entry sets off the two SelectedIndexChanged handlers, which refill the tax combo and then bind
' the grid. Each handler maps combo positions straight back to indexes in theSystem's country list
' and the chosen country's tax list. _Country and _Tax keep the latest country and tax found that
' way.
Option Strict Off
Option Explicit On
Imports OTIISSystemLib
Partial Public Class frmSelectTaxRate
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    'Variables declaration
    Dim theView As DataView
    Dim _Country As Country
    Dim _Tax As Tax

    Friend Sub ShowTaxRate()



        ' Selecting the first country here fires the country handler, which selects the first tax,
        ' so the form opens with both combos and the grid already filled.
        LoadCountry()
        'Show
        Me.Show()
    End Sub

    Private Sub LoadCountry()
        Dim iCtr As Integer
        ' Country descriptions are added in index order, so combo position i matches
        ' theSystem.GetCountry(i), which every handler relies on.
        For iCtr = 0 To theSystem.CountryCount - 1
            cboCountry.Items.Add(theSystem.GetCountry(iCtr).Description)

        Next


        If cboCountry.Items.Count > 0 Then
            cboCountry.SelectedIndex = 0
        End If
    End Sub


    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        If cboCountry.SelectedIndex > -1 Then

            Dim theCountry As Country
            theCountry = theSystem.GetCountry(cboCountry.SelectedIndex)

            Dim iCtr As Integer
            cboTax.Enabled = True
            cboTax.Items.Clear()
            ' Tax names are added in index order, so cboTax's position matches the index given to
            ' GetTax.
            For iCtr = 0 To theCountry.TaxCount - 1

                cboTax.Items.Add(theCountry.GetTax(iCtr).TaxName)
            Next
            If cboTax.Items.Count > 0 Then
                cboTax.SelectedIndex = 0


            Else
                ' A country with no taxes gets a placeholder entry and a disabled combo, and the
                ' grid is unbound so no earlier country's rates stay shown.
                cboTax.Items.Add("No Tax Rate set for " & theCountry.Description)
                cboTax.Enabled = False
                dgTaxCode.DataSource = Nothing
            End If
        End If
    End Sub
    Private Sub cboTax_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTax.SelectedIndexChanged
        If cboCountry.SelectedIndex > -1 Then
            _Country = theSystem.GetCountry(cboCountry.SelectedIndex)
            ' If no tax exists at the selected position, the grid is cleared and the status bar
            ' calls the country tax free.
            If cboTax.Items.Count > 0 AndAlso Not _Country.GetTax(cboTax.SelectedIndex) Is Nothing Then
                theView = _Country.GetTax(cboTax.SelectedIndex).GetAllTaxRate
                dgTaxCode.DataSource = theView
                ' For example, a view with 3 rows shows "No of Tax Settings:3".
                StatusBarPanel1.Text = "No of Tax Settings:" & theView.Count
            Else
                dgTaxCode.DataSource = Nothing
                StatusBarPanel1.Text = theSystem.GetCountry(cboCountry.SelectedIndex).Description & " is set Tax Free"
            End If
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        _Tax = theSystem.GetCountry(cboCountry.SelectedIndex).GetTax(cboTax.SelectedIndex)
        'To Call add tax rate
        If Not _Tax Is Nothing Then
            ' The new form shares this form's MDI parent, so it opens as a sibling window.
            Dim taxRateForm As New frmTaxRate
            taxRateForm.MdiParent = Me.MdiParent
            taxRateForm.ShowAdd(_Tax)
        End If


    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Double-clicking the grid runs the same edit path as the Select button.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgTaxCode.DoubleClick
        If cboCountry.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "No Tax Rate Data found"
            Exit Sub
        End If

        If cboTax.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "No Tax Rate Data found"
            Exit Sub
        End If
        _Tax = theSystem.GetCountry(cboCountry.SelectedIndex).GetTax(cboTax.SelectedIndex)
        If Not _Tax Is Nothing Then
            ' The grid's current row position is used as the index into the tax's rates.
            If Not _Tax.GetTaxRate(dgTaxCode.CurrentRowIndex) Is Nothing Then
                Dim taxRateForm As New frmTaxRate
                taxRateForm.MdiParent = Me.MdiParent
                taxRateForm.ShowEdit(_Tax.GetTaxRate(dgTaxCode.CurrentRowIndex), _Tax)
            Else
                StatusBarPanel1.Text = "No Tax Rate Data found"
                Exit Sub

            End If
        End If
    End Sub


End Class
