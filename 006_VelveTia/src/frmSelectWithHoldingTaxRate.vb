' Lets the user pick a country and one of its withholding taxes, shows that tax's rates in a grid,
' and opens frmWithHoldingTaxRate to add or edit a rate. ShowWithHoldingTax fills the country
' list. Choosing a country refills the tax list and selects its first entry, which runs the tax
' handler that binds the grid. Combo positions double as indexes into theSystem.GetCountry and
' Country.GetWithHoldingTax, and the grid's current row is passed as the rate index. Add and edit
' open a new rate form under this form's MDI parent.
Imports System.Data.SqlClient

Imports OTIISSystemLib
Imports OTIISDBLib
Imports VelveTia.Globals

Public Class frmSelectWithHoldingTaxRate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rate view currently bound to the grid, replaced each time a tax is chosen.
    ''' </summary>
    Private theView As DataView
    Private isFirst As Boolean
    Private CurrentIdx As Integer


#Region "Show Form"
    '----------------------------------------------------------------
    Friend Sub ShowWithHoldingTax()
        'Load Countries into combo box
        isFirst = True
        LoadCountry()
        isFirst = False

        ' The form is shown non-modelessly, so the add and edit forms it opens can stay open
        ' beside it.
        Me.Show()
        cboCountry.Focus()
    End Sub
#End Region

#Region "Load Country"
    '----------------------------------------------------------------
    Private Sub LoadCountry()
        Dim i As Integer
        'load country code combo box with country code
        For i = 0 To theSystem.CountryCount - 1
            ' Countries are added in system order, so a combo index maps straight back to
            ' GetCountry(i).
            cboCountry.Items.Add(theSystem.GetCountry(i).Description)
        Next

        'select the first country
        cboCountry.SelectedIndex = 0
        CurrentIdx = cboCountry.SelectedIndex
    End Sub
#End Region

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        ' display information for the selected country
        If cboCountry.SelectedIndex <> -1 Then
            Dim i As Integer
            ' Relies on the combo order matching theSystem's country order, as built by
            ' LoadCountry.
            Dim selCountry As Country = theSystem.GetCountry(cboCountry.SelectedIndex)
            cboTax.Enabled = True
            ' Clearing first stops taxes of the previously selected country from staying in the
            ' list.
            cboTax.Items.Clear()
            For i = 0 To selCountry.WithHoldingTaxCount - 1
                cboTax.Items.Add(selCountry.GetWithHoldingTax(i).TaxName)
            Next

            If cboTax.Items.Count > 0 Then
                ' Selecting the first tax raises cboTax_SelectedIndexChanged, which binds that
                ' tax's rates to the grid.
                cboTax.SelectedIndex = 0
            Else
                StatusBar1.Text = selCountry.Description + " is set Withholding Tax Free"
                ' With no taxes, a placeholder text item fills the list and the combo is locked,
                ' so a country with zero taxes shows the message and an empty grid.
                cboTax.Items.Add("No WithHolding Tax Rate set for" + selCountry.Description)
                cboTax.SelectedIndex = 0
                cboTax.Enabled = False
                dgWithHoldingTaxRate.DataSource = Nothing
            End If

        End If
    End Sub
    Private Sub cboTax_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTax.SelectedIndexChanged

        Dim theCountry As Country = theSystem.GetCountry(cboCountry.SelectedIndex)
        ' AndAlso skips the GetWithHoldingTax call when the tax list is empty.
        If (cboTax.Items.Count > 0) AndAlso (theCountry.GetWithHoldingTax(cboTax.SelectedIndex) IsNot Nothing) Then

            theView = theCountry.GetWithHoldingTax(cboTax.SelectedIndex).GetAllWithHoldingTaxRate
            dgWithHoldingTaxRate.DataSource = theView

            ' Shows the row count of the bound view, so a tax with 3 rates shows "No of Tax Rate
            ' Records:3".
            StatusBar1.Panels(0).Text = "No of Tax Rate Records:" & theView.Count
        Else
            dgWithHoldingTaxRate.DataSource = Nothing
            StatusBar1.Panels(0).Text = theSystem.GetCountry(cboCountry.SelectedIndex).Description & " is set WithHolding Tax Free"
        End If


    End Sub


#Region "Data Grid Selection"
    ''' <summary>
    ''' Highlights the whole row of the current cell, which makes clear which rate edit will open.
    ''' </summary>
    Private Sub dgWithHoldingTaxRate_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgWithHoldingTaxRate.CurrentCellChanged
        ' check for the row the cell is selected.
        If Me.dgWithHoldingTaxRate.CurrentRowIndex > -1 Then
            ' select this row
            Me.dgWithHoldingTaxRate.Select(Me.dgWithHoldingTaxRate.CurrentRowIndex)
        End If
    End Sub
#End Region

#Region "Add WithHolding Tax Rate"
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' Add needs both a country and a tax selected and a tax object behind that index,
        ' otherwise nothing happens.
        If cboCountry.SelectedIndex > -1 Then
            Dim theCountry As Country = theSystem.GetCountry(cboCountry.SelectedIndex)
            If cboTax.SelectedIndex > -1 Then

                Dim theTax As WithHoldingTax = theCountry.GetWithHoldingTax(cboTax.SelectedIndex)

                If theTax IsNot Nothing Then

                    Dim tmpfrmAddWithHoldingTaxRate As New frmWithHoldingTaxRate
                    tmpfrmAddWithHoldingTaxRate.MdiParent = Me.MdiParent
                    ' A new rate form is created per click, opened in add mode for the chosen tax.
                    tmpfrmAddWithHoldingTaxRate.ShowAdd(theTax)

                End If
            End If
        End If
    End Sub
#End Region

#Region "Close tax rate form"
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        ' The form is disposed after closing, so it cannot be shown again.
        Me.Dispose()
    End Sub
#End Region

#Region "Edit WithHolding Tax Rate"
    ''' <summary>
    ''' Handles both the Select button and a double-click on the grid.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgWithHoldingTaxRate.DoubleClick
        ' Without a current grid row there is no rate to edit.
        If dgWithHoldingTaxRate.CurrentRowIndex < 0 Then Exit Sub


        'declaration variables
        Dim theWithHoldingTax As WithHoldingTax = theSystem.GetCountry(cboCountry.SelectedIndex).GetWithHoldingTax(cboTax.SelectedIndex)

        If theWithHoldingTax IsNot Nothing Then
            ' The grid row position is taken as the rate's index within the selected tax.
            If theWithHoldingTax.GetWithHoldingTaxRate(dgWithHoldingTaxRate.CurrentRowIndex) IsNot Nothing Then

                Dim frmEditwithHoldingTaxRate As New frmWithHoldingTaxRate
                frmEditwithHoldingTaxRate.MdiParent = Me.MdiParent

                frmEditwithHoldingTaxRate.ShowEdit(theWithHoldingTax.GetWithHoldingTaxRate(dgWithHoldingTaxRate.CurrentRowIndex), theWithHoldingTax)

            Else
                StatusBar1.Panels(0).Text = "NO WithHolding Tax Rate Data found"
            End If
        End If

    End Sub
#End Region

End Class
