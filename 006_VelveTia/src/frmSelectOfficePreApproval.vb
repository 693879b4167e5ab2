' Lists office pre-approval records for a chosen country in a data grid, showing active ones or
' all of them, and opens records for adding or editing. ShowOfficePreApproval fills the country
' and status combos and only then attaches their change handlers, so their initial selections do
' not trigger loads; it then loads once. Each later combo change, add or edit reloads through
' LoadPreApproval. The theView field holds the DataView bound to the grid, and the Select button
' maps the grid's current row index back into it.
Imports OTIISSystemLib
Imports OTIISSystemLib.OTIISDataView
Partial Public Class frmSelectOfficePreApproval
    Dim theView As System.Data.DataView
    ''' <summary>
    ''' Same setup as ShowOfficePreApproval, but with the add and select buttons hidden.
    ''' </summary>
    Friend Overloads Sub ShowViewOfficePreApproval()
        Me.btnAdd.Visible = False
        Me.btnSelect.Visible = False
        ShowOfficePreApproval()

    End Sub
    Friend Overloads Sub ShowOfficePreApproval()
        FormatDataGrid()
        LoadCountry()
        LoadStatus()
        AddHandler cboCountry.SelectedIndexChanged, AddressOf cboCountry_SelectedIndexChanged
        AddHandler cboStatus.SelectedIndexChanged, AddressOf cboStatus_SelectedIndexChanged
        LoadPreApproval()
        Me.Show()

    End Sub
    Private ReadOnly Property SelectedStatus() As Integer
        Get
            ' The Boolean comparison becomes an Integer: index 0 ("- Active -") gives -1, any
            ' other index gives 0. CBool in LoadPreApproval turns these back into True and False.
            Return Me.cboStatus.SelectedIndex = 0
        End Get
    End Property
    Private ReadOnly Property SelectedCountry() As OTIISSystemLib.Country
        Get
            If cboCountry.SelectedIndex > -1 Then
                ' Uses the combo index as an index into theSystem.Countries, which works because
                ' LoadCountry adds the descriptions in that collection's order.
                Return theSystem.Countries(cboCountry.SelectedIndex)
            Else
                Return Nothing
            End If
        End Get
    End Property
    Private Sub LoadStatus()
        cboStatus.Items.Add("- Active -")
        cboStatus.Items.Add("- View All -")
        cboStatus.SelectedIndex = 0
    End Sub
    Private Sub LoadPreApproval()
        Dim FindString As String = String.Empty
        If Not (theView Is Nothing) Then
            theView = SelectedCountry.GetAllOfficePreApproval(CBool(SelectedStatus))
            FindString = ("" & theView.Sort)
        Else
            theView = SelectedCountry.GetAllOfficePreApproval(CBool(SelectedStatus))
        End If
        ' The grid's row positions follow this view's order, which btnSelect_Click relies on.
        dgOfficePreApproval.DataSource = theView
        StatusBarPanel1.Text = "No of Data:" & theView.Count
    End Sub
    Private Sub cboStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.cboStatus.SelectedIndex > -1 Then
            LoadPreApproval()
        End If
    End Sub
    Private Sub dgOfficePreApproval_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgOfficePreApproval.CurrentCellChanged
        If Me.dgOfficePreApproval.CurrentRowIndex > -1 Then
            ' Highlights the whole row whenever any cell in it becomes current.
            Me.dgOfficePreApproval.Select(dgOfficePreApproval.CurrentRowIndex)
        End If
    End Sub
    Private Sub LoadCountry()
        Dim theCountry As Country
        For Each theCountry In theSystem.Countries
            Me.cboCountry.Items.Add(theCountry.Description)
        Next
        If Me.cboCountry.Items.Count > 0 Then
            ' Preselects the current site's country by matching its description text.
            Me.cboCountry.SelectedItem = CurrentSite.Country.Description
        End If
    End Sub
    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.cboCountry.SelectedIndex > -1 Then
            LoadPreApproval()
        End If
    End Sub
    Private Sub FormatDataGrid()
        'format the data grid to accomodate language date format
        Dim theCol As Object
        For Each theTable As DataGridTableStyle In Me.dgOfficePreApproval.TableStyles
            For Each theCol In theTable.GridColumnStyles
                If TypeOf theCol Is DataGridTextBoxColumn Then
                    ' The column is held as Object, so this assignment is late-bound. Only text
                    ' box columns get the site's culture for formatting.
                    theCol.FormatInfo = CurrentSite.CultureInfo
                End If
            Next
        Next
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim newOfficePreApproval As New frmOfficePreApproval
        newOfficePreApproval.ShowAdd(SelectedCountry)
        LoadPreApproval()
    End Sub
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If Me.dgOfficePreApproval.CurrentRowIndex > -1 Then
            Dim newOfficePreApproval As New frmOfficePreApproval
            ' Reads the row at the grid's current index from theView, casts it to the typed row,
            ' and wraps it for editing.
            newOfficePreApproval.ShowEdit(New OfficePreApproval(CType(theView(Me.dgOfficePreApproval.CurrentRowIndex).Row, view_OfficePreApprovalRow)))
            LoadPreApproval()
        End If
    End Sub
End Class
