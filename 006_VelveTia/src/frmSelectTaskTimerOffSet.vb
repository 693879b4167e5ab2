' Lists the task timer offsets for one country, optionally narrowed to one item, and opens forms
' to add, edit, price or export them. ShowTaskTimerOffSetList clears the item fields and fills the
' country combo, and each later change of country or item reruns SetUpFilter, which rebinds the
' grid to theView. The edit button reads rows from theView by the grid's row index, so theView
' must stay the grid's data source.
Imports OTIISSystemLib

Public Class frmSelectTaskTimerOffSet
    Private theView As DataView
    Private _MyItemMaster As ItemMaster

    Public Sub New()
        MyBase.New()
        InitializeComponent()

    End Sub

    Private ReadOnly Property SelectedItemMaster() As ItemMaster
        Get

            ' Each read looks the item up again from the trimmed, upper-cased text and overwrites
            ' the cached field. Callers treat a Nothing result as no item filter.
            _MyItemMaster = theSystem.GetItemMasterByCode(txtItemCode.Text.Trim.ToUpper)
            Return _MyItemMaster

        End Get

    End Property

    Private ReadOnly Property SelectedCountry() As Country
        Get
            If cboCountry.SelectedIndex <= -1 Then
                Return Nothing
            Else
                ' LoadCountry adds descriptions in the same order as theSystem.Countries, so the
                ' combo index is also the index into that collection.
                Return CType(theSystem.Countries(cboCountry.SelectedIndex), Country)
            End If
        End Get
    End Property

    Friend Sub ShowTaskTimerOffSetList()

        txtItemCode.Text = String.Empty
        ' The code box cannot be typed into, so it only changes through the search dialog.
        txtItemCode.ReadOnly = True
        txtItemName.Text = String.Empty
        Me.Cursor = Cursors.WaitCursor
        ' Choosing the site's country inside LoadCountry raises SelectedIndexChanged, so the grid
        ' is filled before the form appears.
        LoadCountry()
        Me.Show()
        Me.Cursor = Cursors.Default
        txtItemCode.Focus()

    End Sub

    Private Sub LoadCountry()
        cboCountry.Items.Clear()

        For Each myCountry As Country In theSystem.Countries
            cboCountry.Items.Add(myCountry.Description)
        Next

        ' If no description matches, the index stays -1 and no filter runs until the user picks a
        ' country.
        cboCountry.SelectedItem = CurrentSite.Country.Description
    End Sub

    Private Sub SetUpFilter()

        If Not SelectedCountry Is Nothing Then
            If SelectedItemMaster Is Nothing Then
                ' With no item chosen, every offset for the country is listed.
                theView = SelectedCountry.GetAllTaskTimerOffSet
            Else
                theView = SelectedCountry.GetAllTaskTimerOffSet(SelectedItemMaster.ItemID)
            End If
        Else
            ' With no country and no earlier view, the grid is cleared and the count shows 0.
            If theView Is Nothing Then
                dgTaskTimerOffSet.DataSource = Nothing
                StatusBarPanel1.Text = "No of Task Timer Offset: 0"
                Exit Sub
            End If
            ' The filter 1=2 matches no row, so the existing view is kept but shown empty and the
            ' count below becomes 0.
            theView.RowFilter = "1=2"
        End If

        dgTaskTimerOffSet.DataSource = theView
        StatusBarPanel1.Text = "No of Task Timer Offset: " & theView.Count

    End Sub

    Private Sub SearchItem()
        Dim frm As New frmSelectItemMaster

        ' The current code seeds the dialog. On OK both boxes are set before SetUpFilter, so
        ' SelectedItemMaster reads the new code.
        frm.ShowAllTaskTimerItemsDialog(txtItemCode.Text.Trim)

        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            txtItemCode.Text = frm.ItemMaster.ItemCode
            txtItemName.Text = frm.ItemMaster.ItemName
            SetUpFilter()
        End If

        frm.Dispose()
    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        If cboCountry.SelectedIndex > -1 Then
            SetUpFilter()
        End If
    End Sub

    Private Sub txtItemCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItemCode.KeyDown
        If (e.Alt And e.KeyCode = Keys.Z) Or e.KeyCode = Keys.F5 Then
            SearchItem()
        End If
    End Sub

    Private Sub dgTaskTimerOffset_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgTaskTimerOffset.CurrentCellChanged
        If dgTaskTimerOffset.CurrentRowIndex > -1 Then
            ' Highlighting the whole row marks the row that Select, double-click and Show Price
            ' act on.
            dgTaskTimerOffset.Select(dgTaskTimerOffset.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        SearchItem()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If cboCountry.SelectedIndex > -1 Then
            Dim frm As New frmTaskTimerOffset
            frm.MdiParent = MdiParent
            ' The raw item text is passed, which is empty when no item has been chosen.
            frm.ShowAdd(txtItemCode.Text, SelectedCountry)
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgTaskTimerOffset.DoubleClick
        If dgTaskTimerOffset.CurrentRowIndex > -1 Then
            Dim frm As New frmTaskTimerOffset
            frm.MdiParent = MdiParent
            ' Because the grid is bound to theView, its row index picks the same row in the view.
            ' That row is wrapped in a TaskTimerOffSet for editing.
            frm.ShowEdit(New TaskTimerOffSet(CType(theView.Item(dgTaskTimerOffSet.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblTaskTimerOffSetRow)))
        End If
    End Sub

    Private Sub btnShowPrice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowPrice.Click
        If dgTaskTimerOffset.CurrentRowIndex > -1 Then
            Dim frm As New frmTaskTimerPricingOffset
            frm.MdiParent = MdiParent
            ' A grid row must be current, but pricing opens for the chosen item, or without an
            ' item when the code box is empty.
            If SelectedItemMaster Is Nothing Then
                frm.ShowTaskPricing()
            Else
                frm.ShowTaskPricing(SelectedItemMaster)
            End If
        End If
    End Sub

    Private Sub btnModVal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModVal.Click
        If Not SelectedCountry Is Nothing Then
            Dim frm As New frmCountry
            frm.ShowEdit(SelectedCountry)
        End If
    End Sub

    Private Sub btnCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCSV.Click
        Dim frm As New frmCSVReport

        If cboCountry.SelectedIndex > -1 Then
            Try
                frm.ShowCSVRequest(frmCSVReport.CSVType.TSItem, SelectedCountry)

                If frm.DialogResult = Windows.Forms.DialogResult.OK Then
                    Me.Cursor = Cursors.WaitCursor
                    MdiParent.Cursor = Cursors.WaitCursor
                    ' The file is written with tab separators to the path and header choice from
                    ' the dialog. Any exception is shown and logged, and Finally restores both
                    ' cursors.
                    CurrentSite.GenerateTaskTimerItemFile(SelectedCountry, frm.CSVFileName, frm.IncludeHeader, vbTab)
                    If OTIISMessageBox.Show("Do you want to open this file now?", "Open CSV file", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                        Process.Start(frm.CSVFileName)
                    End If
                End If
            Catch ex As Exception
                OTIISMessageBox.Show(ex.Message, "Error in Generating CSV File", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                LogErr(ex.ToString)
            Finally
                Me.Cursor = Cursors.Default
                MdiParent.Cursor = Cursors.Default
            End Try

            frm.Dispose()
        End If
    End Sub

End Class
