' Lists journals in a read-only four-column grid and lets the user narrow the list to one client,
' open a journal for editing or delete it. The form keeps a single DataView in theView, and each
' path that changes the list replaces theView and rebinds the grid to it: the initial show, the
' client search dialog, validating a typed code, and clearing the code. The cell formatter and the
' row actions read that same view by the grid's current row index. ShowAllCurrentJournals must run
' first, because it installs the column styles and the cell-format handler before binding.
' Journals linked to a credit note are refused for both edit and delete.
Imports OTIISSystemLib
Imports System.Data.SqlClient
Imports ValbeRel.CustomControl.DataGridFormat
Imports OTIISDBLib
Imports ElmeZo
Imports System.ComponentModel

Partial Public Class frmSelectJournal

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Client resolved from txtClient by validation or by the search dialog; Nothing when the box
    ''' is empty or the code is unknown, which Validated uses to decide whether to upper-case the
    ''' text.
    ''' </summary>
    Private _Client As OTIISSystemLib.Client
    ''' <summary>
    ''' Journals currently bound to the grid; grid row indexes are positions in this view and are
    ''' used to fetch the underlying tblJournalRow.
    ''' </summary>
    Private theView As DataView

    ''' <summary>
    ''' Entry point for the form: clears the client fields, loads every site journal, builds the
    ''' grid styles before binding so the tblJournal mapping applies, then shows the form.
    ''' </summary>
    Friend Sub ShowAllCurrentJournals()
        'Show All Journals
        Me.AcceptButton = btnSelect
        Me.Text = "O.T.I.I.S -Select Journal-"
        Me.txtClient.Text = ""
        Me.txtClientName.Text = ""
        Me.theView = CurrentSite.GetAllJournals
        'Cell Formatting Column Styles
        Me.AddCellFormattingColumnStyles(Me.dgJournal, New FormatCellEventHandler(AddressOf FormatGridCells))
        Me.dgJournal.DataSource = Me.theView
        ' The count is taken from the view, so 12 loaded rows gives "No of Journals:12".
        Me.StatusBarPanel1.Text = "No of Journals:" & Me.theView.Count
        Me.StatusBarPanel2.Text = ""
        Me.txtClient.Focus()
        MyBase.Show()
    End Sub

    ''' <summary>
    ''' Refreshes the count after theView is replaced and returns without change when no view is
    ''' loaded yet; every case writes the same text, so a count of 0 shows "No of Journals:0".
    ''' </summary>
    Private Sub UpdateStatusbar()
        If Me.theView Is Nothing Then Exit Sub
        Select Case Me.theView.Count
            Case 0
                Me.StatusBarPanel1.Text = "No of Journals:" & Me.theView.Count
            Case 1
                Me.StatusBarPanel1.Text = "No of Journals:" & Me.theView.Count
            Case Is >= 2
                Me.StatusBarPanel1.Text = "No of Journals:" & Me.theView.Count
        End Select
    End Sub

    Private Sub dgJournal_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgJournal.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no rows, so nothing is selected then; otherwise
        ' the whole current row is highlighted as the cell moves.
        If Me.dgJournal.CurrentRowIndex > -1 Then
            Me.dgJournal.Select(Me.dgJournal.CurrentRowIndex)
        End If
    End Sub
    ''' <summary>
    ''' Rebuilt by AddGridColumnStyles on each call; AddCellFormattingColumnStyles reaches the
    ''' columns by index 0 to 3 rather than through these fields.
    ''' </summary>
    Friend WithEvents DataGridFormattableTableStyle1 As DataGridTableStyle
    Friend WithEvents DataGridFormattableTextBoxColumn1 As DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn2 As DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn3 As DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn4 As DataGridFormattableTextBoxColumn
    ''' <summary>
    ''' Clears the grid's table styles, rebuilds them, then attaches the handler to the
    ''' SetCellFormat event of each of the four columns. The loop bound of 3 must match the four
    ''' columns added: more columns would go unformatted, fewer would fail on the index.
    ''' </summary>
    Private Sub AddCellFormattingColumnStyles(ByVal DataGrid As DataGrid, ByVal handler As FormatCellEventHandler)

        Dim intColIndex As Integer = 0

        DataGrid.TableStyles.Clear()

        ' Defines the Default TableStyle
        Me.AddGridColumnStyles()

        'Add Format Cell Event Handler
        For intColIndex = 0 To 3
            ' The cast is needed because GridColumnStyles returns the base column type, which
            ' lacks the SetCellFormat event.
            AddHandler CType(Me.DataGridFormattableTableStyle1.GridColumnStyles(intColIndex), DataGridFormattableTextBoxColumn).SetCellFormat, handler
        Next

    End Sub
    ''' <summary>
    ''' Raised per cell as it paints: ordinary rows get white on black text, the grid's current row
    ''' gets navy with white text. The loop only checks that e.Row lies inside the view; rows
    ''' outside it keep the event's brushes. With 5 rows and current row 2, a cell in row 2 is navy,
    ''' row 4 white, and row 7 is left untouched.
    ''' </summary>
    Private Sub FormatGridCells(ByVal sender As Object, ByVal e As DataGridFormatCellEventArgs)
        Dim intRowIndex As Integer = 0
        If Me.theView Is Nothing Then Exit Sub
        For intRowIndex = 0 To Me.theView.Count - 1

            If intRowIndex = e.Row Then
                e.BackBrush = Brushes.White
                e.ForeBrush = Brushes.Black

                If intRowIndex = Me.dgJournal.CurrentRowIndex Then
                    e.BackBrush = Brushes.Navy
                    e.ForeBrush = Brushes.White
                End If

                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Builds one table style mapped to "tblJournal"; the grid applies it only when the bound
    ''' data's table has that name, otherwise default columns appear.
    ''' </summary>
    Private Sub AddGridColumnStyles()

        Dim intColIndex As Integer

        ' Create a new TableStyle. Set the MappingName to the name of the table
        ' in your DataSet from which you want to show data, e.g. Orders.

        ' Remove any existing table styles
        Me.dgJournal.TableStyles.Clear()

        ' Adds The DefaultTable Style
        Me.DataGridFormattableTableStyle1 = New DataGridTableStyle()
        Me.DataGridFormattableTableStyle1.MappingName = "tblJournal"
        ' Add your new TableStyle to the DataGridControl's
        ' TableStyles collection before adding column styles.
        Me.dgJournal.TableStyles.Add(Me.DataGridFormattableTableStyle1)

        'Remove any existing column sytles
        Me.DataGridFormattableTableStyle1.GridColumnStyles.Clear()

        'Define The Grid Column Style Styles
        Me.DataGridFormattableTextBoxColumn1 = New DataGridFormattableTextBoxColumn(0)
        Me.DataGridFormattableTextBoxColumn2 = New DataGridFormattableTextBoxColumn(1)
        Me.DataGridFormattableTextBoxColumn3 = New DataGridFormattableTextBoxColumn(2)
        Me.DataGridFormattableTextBoxColumn4 = New DataGridFormattableTextBoxColumn(3)

        Me.DataGridFormattableTextBoxColumn1.Format = ""
        Me.DataGridFormattableTextBoxColumn1.FormatInfo = CurrentSite.CultureInfo
        Me.DataGridFormattableTextBoxColumn1.HeaderText = "Client Code"
        Me.DataGridFormattableTextBoxColumn1.MappingName = "ClientCode"
        Me.DataGridFormattableTextBoxColumn1.NullText = ""
        Me.DataGridFormattableTextBoxColumn1.ReadOnly = True
        Me.DataGridFormattableTextBoxColumn1.Width = 90

        ' "N" formats amounts with the site culture's group and decimal separators and its default
        ' number of decimal digits.
        Me.DataGridFormattableTextBoxColumn2.Format = "N"
        Me.DataGridFormattableTextBoxColumn2.FormatInfo = CurrentSite.CultureInfo
        Me.DataGridFormattableTextBoxColumn2.HeaderText = "Amount Paid"
        Me.DataGridFormattableTextBoxColumn2.MappingName = "AmountPaid"
        Me.DataGridFormattableTextBoxColumn2.NullText = ""
        Me.DataGridFormattableTextBoxColumn2.Alignment = HorizontalAlignment.Right
        Me.DataGridFormattableTextBoxColumn2.TextBox.TextAlign = HorizontalAlignment.Right
        Me.DataGridFormattableTextBoxColumn2.ReadOnly = True
        Me.DataGridFormattableTextBoxColumn2.Width = 90

        Me.DataGridFormattableTextBoxColumn3.Alignment = HorizontalAlignment.Center
        Me.DataGridFormattableTextBoxColumn3.Format = ""
        Me.DataGridFormattableTextBoxColumn3.FormatInfo = CurrentSite.CultureInfo
        Me.DataGridFormattableTextBoxColumn3.HeaderText = "Trans Date"
        Me.DataGridFormattableTextBoxColumn3.MappingName = "TransDate"
        Me.DataGridFormattableTextBoxColumn3.NullText = ""
        Me.DataGridFormattableTextBoxColumn3.ReadOnly = True
        Me.DataGridFormattableTextBoxColumn3.Width = 80

        Me.DataGridFormattableTextBoxColumn4.Alignment = HorizontalAlignment.Left
        Me.DataGridFormattableTextBoxColumn4.Format = ""
        Me.DataGridFormattableTextBoxColumn4.FormatInfo = CurrentSite.CultureInfo
        Me.DataGridFormattableTextBoxColumn4.HeaderText = "Notes"
        Me.DataGridFormattableTextBoxColumn4.MappingName = "Notes"
        Me.DataGridFormattableTextBoxColumn4.NullText = ""
        Me.DataGridFormattableTextBoxColumn4.ReadOnly = True
        Me.DataGridFormattableTextBoxColumn4.Width = 300
        ' Add DataGrid column styles to the DataGridTableStyle
        Me.DataGridFormattableTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridFormattableTextBoxColumn1, Me.DataGridFormattableTextBoxColumn2, Me.DataGridFormattableTextBoxColumn3, Me.DataGridFormattableTextBoxColumn4})

    End Sub
    ''' <summary>
    ''' Opens the client picker and, on OK, loads that client's journals; on any other result the
    ''' current list and client are left unchanged.
    ''' </summary>
    Private Sub btnSearchClient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        'Search Journals BY Client
        Dim form As frmSelectClient
        Dim clientCode As String = ""

        ' An unknown code such as "ABC" is handed to the picker as its starting value; a code that
        ' matches a client passes an empty string instead.
        If CurrentSite.GetClientByCode(Me.txtClient.Text.Trim) Is Nothing Then
            clientCode = Me.txtClient.Text.Trim
        End If

        form = New frmSelectClient
        form.ShowAllClientsDialog(clientCode)

        ' The result is read from the picker after ShowAllClientsDialog returns, and the picker is
        ' disposed at the end either way.
        If form.DialogResult = Windows.Forms.DialogResult.OK Then
            Me._Client = form.Client
            Me.txtClient.Text = form.Client.ClientCode
            Me.txtClientName.Text = Me._Client.CompanyName

            Me.theView = Me._Client.GetAllJournals
            Me.dgJournal.DataSource = Me.theView
            Me.UpdateStatusbar()
        End If

        Me.txtClient.Focus()
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Emptying the box restores the full site list; partial text leaves the view alone until
    ''' Validating runs. The status bar count is not refreshed here.
    ''' </summary>
    Private Sub txtClient_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        'Show All Journals
        If Me.txtClient.Text.Trim.Length = 0 Then
            Me.txtClientName.Text = ""
            Me.theView = CurrentSite.GetAllJournals
            Me.dgJournal.DataSource = Me.theView
        End If
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 both open the search; Alt+F5 runs it once, since the first test needs Z.
        If e.Alt And e.KeyCode = Keys.Z Then
            Me.btnSearchClient_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            Me.btnSearchClient_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Runs when focus leaves txtClient. The code is upper-cased for lookup; an unknown code
    ''' selects the text and cancels, keeping focus in the box, while empty text is accepted with
    ''' the client cleared.
    ''' </summary>
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        Me._Client = Nothing

        If Me.txtClient.Text.Trim.Length > 0 Then
            Me._Client = CurrentSite.GetClientByCode(Me.txtClient.Text.Trim.ToUpper)

            If Me._Client Is Nothing Then
                Me.StatusBarPanel1.Text = "Client not found in the System"
                Me.txtClient.SelectAll()
                e.Cancel = True
            Else
                Me.txtClientName.Text = Me._Client.CompanyName
                Me.theView = Me._Client.GetAllJournals
                Me.dgJournal.DataSource = Me.theView
                Me.UpdateStatusbar()
            End If
        Else
            e.Cancel = False
        End If
    End Sub

    ''' <summary>
    ''' Runs only after Validating did not cancel; when a client was found the displayed code is
    ''' upper-cased, and since the text stays non-empty TextChanged leaves the view alone.
    ''' </summary>
    Private Sub txtClient_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.Validated
        If Not Me._Client Is Nothing Then
            Me.txtClient.Text = Me.txtClient.Text.ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Wraps the current view row in a Journal, refuses when it is linked to a credit note, and
    ''' otherwise asks for confirmation with No as the default button.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        'Delete
        If Me.dgJournal.CurrentRowIndex > -1 Then
            Dim journal As New Journal(CType(Me.theView.Item(Me.dgJournal.CurrentRowIndex).Row, OTIISDataSet.tblJournalRow))

            If journal.CreditNoteJournalExists Then
                OTIISMessageBox.Show("This journal cannot be removed as it linked to the credit note to offset the outstanding balance." & vbCrLf & _
                "Please remove the credit note to delete related journals", "Delete Journal", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If

            If OTIISMessageBox.Show("Are you sure to remove this Journal?", "Delete Journal", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                journal.Delete()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Also handles a grid double-click. The editor is created before the credit note check as a
    ''' child of this form's MDI parent, and is disposed unshown when the journal is linked to a
    ''' credit note.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgJournal.DoubleClick
        'Select
        If Me.dgJournal.CurrentRowIndex > -1 Then
            Dim journalForm As New frmJournal
            journalForm.MdiParent = Me.MdiParent

            If (New Journal(CType(Me.theView.Item(Me.dgJournal.CurrentRowIndex).Row, OTIISDataSet.tblJournalRow))).CreditNoteJournalExists Then
                OTIISMessageBox.Show("This journal cannot be modified as it linked to the credit note to offset the outstanding balance." & vbCrLf & _
                "Please modify the credit note to update related journals", "Select Journal", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                journalForm.Dispose()
            Else

                journalForm.ShowEdit(New Journal(CType(Me.theView.Item(Me.dgJournal.CurrentRowIndex).Row, OTIISDataSet.tblJournalRow)))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes the form and then disposes it.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        'Close
        Me.Close()
        MyBase.Dispose()
    End Sub

End Class
