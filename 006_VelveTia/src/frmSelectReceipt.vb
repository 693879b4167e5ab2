''' <summary>
''' A form that lists receipts in a read-only grid and lets the user narrow the list to one client,
''' then open, delete or dishonour the receipt in the current row. ShowAllCurrentReceipt sets up the
''' form: it builds the column styles, binds the grid to all of the site's receipts and shows the
''' form. The theView field is shared by the grid binding, the cell painter, the status bar and
''' every button handler, which all read receipts by the grid's current row index. Entering or
''' searching for a client rebinds theView to that client's receipts, choosing the query by
''' CurrentMode. Deleting a receipt, clearing the client code, or a change event from a child
''' receipt or dishonour form reloads the full site list.
''' </summary>
Public Class frmSelectReceipt
    Inherits System.Windows.Forms.Form

    Private _Client As OTIISSystemLib.Client
    Private _Receipt As OTIISSystemLib.Receipt
    ''' <summary>
    ''' Current data source for dgReceipt; handlers fetch receipts from it with the grid's
    ''' CurrentRowIndex, so it must be replaced together with the grid's DataSource.
    ''' </summary>
    Private theView As OTIISSystemLib.ReceiptView
    ''' <summary>
    ''' Created once and reused for every dishonoured cell, so painting does not create a brush per
    ''' cell.
    ''' </summary>
    Private ReadOnly _DishonouredBrush As New SolidBrush(Color.FromArgb(255, 210, 210))

    ''' <summary>
    ''' Chooses between the client's full receipt list and its receipts to dishonour when a client
    ''' is picked; ShowAllCurrentReceipt sets it to Receipt.
    ''' </summary>
    Friend CurrentMode As Mode
    Friend Enum Mode
        Receipt
        Dishonour
    End Enum
    ''' <summary>
    ''' Entry point that prepares and shows the form in Receipt mode with every receipt of the
    ''' current site, clearing any earlier client filter.
    ''' </summary>
    Friend Sub ShowAllCurrentReceipt()


        'REQ054

        Me.CurrentMode = Mode.Receipt

        ' Pressing Enter on the form opens the selected receipt through btnSelect_Click.
        Me.AcceptButton = Me.btnSelect
        Me.Text = "O.T.I.I.S -Select Receipt-"

        Me.txtClient.Text = ""
        Me.txtClientName.Text = ""

        theView = Globals.CurrentSite.GetAllReceipts()
        ' Column styles and cell-format handlers are set up before the DataSource is assigned, so
        ' the grid binds with the custom columns already present.
        AddCellFormattingColumnStyles(dgReceipt, AddressOf Me.FormatGridCells)
        Me.dgReceipt.DataSource = theView
        Me.StatusBar1.Panels(0).Text = "No of Receipt:" & theView.Count
        Me.StatusBar1.Panels(1).Text = ""
        Me.txtClient.Focus()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Only panel 0 is refreshed, and nothing happens while theView is Nothing; each count case
    ''' writes the same "No of Receipt:" text.
    ''' </summary>
    Private Sub UpdateStatusbar()

        If Not theView Is Nothing Then
            Select Case theView.Count
                Case 0
                    StatusBar1.Panels(0).Text = "No of Receipt:" & theView.Count
                Case 1
                    StatusBar1.Panels(0).Text = "No of Receipt:" & theView.Count
                Case Is >= 2
                    StatusBar1.Panels(0).Text = "No of Receipt:" & theView.Count
            End Select
        End If
    End Sub
    Private Sub dgReceipt_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgReceipt.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row, for example an empty list;
        ' selecting the row then highlights the whole row rather than one cell.
        If dgReceipt.CurrentRowIndex > -1 Then
            dgReceipt.Select(dgReceipt.CurrentRowIndex)
        End If

    End Sub


    Friend WithEvents DataGridFormattableTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridFormattableTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn3 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn4 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn5 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn

    ''' <summary>
    ''' Rebuilds the table style from scratch through AddGridColumnStyles, then attaches the handler
    ''' to the five new column objects; because the columns are new on each call, handlers do not
    ''' pile up on repeated calls.
    ''' </summary>
    Private Sub AddCellFormattingColumnStyles(ByVal DataGrid As DataGrid, ByVal handler As ValbeRel.CustomControl.DataGridFormat.FormatCellEventHandler)

        Dim i As Integer = 0

        DataGrid.TableStyles.Clear()
        AddGridColumnStyles()

        ' The bound 4 matches the five columns created in AddGridColumnStyles; adding or removing
        ' a column requires changing it, or Item(i) fails or a column paints without formatting.
        For i = 0 To 4
            'Each column style must be given the event handler. Once the
            'DataGridFormattableTextBoxColumn receives the ColumnResize, Scroll and Paint
            'events it will format each cell that it paints.
            AddHandler CType(DataGridFormattableTableStyle1.GridColumnStyles.Item(i), ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn).SetCellFormat, handler
        Next

    End Sub

    ''' <summary>
    ''' Colours one cell according to its row: pink background for a dishonoured receipt, white
    ''' otherwise, and navy with white text for the grid's current row, which overrides both. When
    ''' e.Row lies outside theView, the brushes are left as the column supplied them.
    ''' </summary>
    Private Sub FormatGridCells(ByVal sender As Object, ByVal e As ValbeRel.CustomControl.DataGridFormat.DataGridFormatCellEventArgs)

        Dim i As Integer

        If Not theView Is Nothing Then

            ' The loop only finds the index equal to e.Row, so a row is formatted just when e.Row
            ' is between 0 and Count - 1.
            For i = 0 To theView.Count - 1
                If i = e.Row Then

                    ' The Dishonoured column value is tested as a Boolean; the colour depends on
                    ' its value in the bound row at paint time.
                    If theView(i).Row("Dishonoured") Then
                        e.BackBrush = _DishonouredBrush
                        e.ForeBrush = Brushes.Black
                    Else
                        e.BackBrush = Brushes.White
                        e.ForeBrush = Brushes.Black
                    End If

                    If i = dgReceipt.CurrentRowIndex Then
                        e.BackBrush = Brushes.Navy
                        e.ForeBrush = Brushes.White
                    End If
                    Exit Sub
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Builds a fresh table style with five read-only text columns: client code, amount, payment
    ''' description, receipt date and notes.
    ''' </summary>
    Private Sub AddGridColumnStyles()
        dgReceipt.TableStyles.Clear()

        DataGridFormattableTableStyle1 = New DataGridTableStyle
        ' A DataGrid applies a table style only when its MappingName matches the list name of the
        ' bound source, so the receipt views must expose their data under "tblReceipt" for these
        ' columns to appear.
        DataGridFormattableTableStyle1.MappingName = "tblReceipt"
        dgReceipt.TableStyles.Add(DataGridFormattableTableStyle1)
        'make sure the collection is empty
        DataGridFormattableTableStyle1.GridColumnStyles.Clear()

        'add the columnstyles
        DataGridFormattableTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(0)
        DataGridFormattableTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(1)
        DataGridFormattableTextBoxColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(2)
        DataGridFormattableTextBoxColumn4 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(3)
        DataGridFormattableTextBoxColumn5 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(4)
        'Add mapping and other info
        With DataGridFormattableTextBoxColumn1
            .Format = ""
            .FormatInfo = Nothing
            .HeaderText = "Client Code"
            .MappingName = "ClientCode"
            .NullText = ""
            .ReadOnly = True
            .Width = 75

        End With

        With DataGridFormattableTextBoxColumn2
            ' "N" formats the amount as a number with the site culture's group and decimal
            ' separators.
            .Format = "N"
            .FormatInfo = Globals.CurrentSite.CultureInfo
            .HeaderText = "Amount"
            .MappingName = "AmountPaid"
            .NullText = ""
            .Alignment = HorizontalAlignment.Right
            .TextBox.TextAlign = HorizontalAlignment.Right
            .ReadOnly = True
            .Width = 75
        End With

        With DataGridFormattableTextBoxColumn3
            .Alignment = HorizontalAlignment.Center
            .Format = ""
            .FormatInfo = Globals.CurrentSite.CultureInfo
            .HeaderText = "Payment"
            .MappingName = "PaymentCodeDesc"
            .NullText = ""
            .ReadOnly = True
            .Width = 70

        End With

        With DataGridFormattableTextBoxColumn4
            .Alignment = HorizontalAlignment.Left
            ' "d" shows the receipt date in the site culture's short date pattern.
            .Format = "d"
            .FormatInfo = Globals.CurrentSite.CultureInfo
            .HeaderText = "Receipt Date"
            .MappingName = "ReceiptDate"
            .NullText = ""
            .ReadOnly = True
            .Width = 75
        End With

        With DataGridFormattableTextBoxColumn5
            .Alignment = HorizontalAlignment.Left
            .Format = ""
            .FormatInfo = Globals.CurrentSite.CultureInfo
            .HeaderText = "Notes"
            .MappingName = "Notes"
            .NullText = ""
            .ReadOnly = True
            .Width = 270

        End With

        DataGridFormattableTableStyle1.GridColumnStyles.AddRange( _
          New Windows.Forms.DataGridColumnStyle() _
          {DataGridFormattableTextBoxColumn1, _
            DataGridFormattableTextBoxColumn2, _
            DataGridFormattableTextBoxColumn3, _
            DataGridFormattableTextBoxColumn4, _
            DataGridFormattableTextBoxColumn5})

    End Sub
    'REQ054
    'When the select button is clicked
    '1. Instantiate a new Receipt form object
    '2. Set the MDIParent property to the MDIParent object, 
    '   which is the main form of the application
    '3. Call Receipt's ShowEdit method and pass in the receipt object selected
    '   for editing.
    '4. Show the receipt form

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim frm As frmSelectClient
        Dim requiredClientCode As String = ""

        'Check if record with clientID entered exist.
        'If exist AND is the only record with this client ID then get the record
        If Globals.CurrentSite.GetClientByCode(Me.txtClient.Text.Trim) Is Nothing Then
            requiredClientCode = Me.txtClient.Text.Trim
        End If

        frm = New frmSelectClient

        frm.ShowAllClientsDialog(requiredClientCode)
        ' DialogResult is read after ShowAllClientsDialog returns; the grid and the client fields
        ' change only when the user confirmed a client.
        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            Me._Client = frm.Client
            Me.txtClient.Text = frm.Client.ClientCode
            Me.txtClientName.Text = Me._Client.CompanyName

            ' In Dishonour mode only the client's receipts to dishonour are listed; in Receipt
            ' mode all of the client's receipts are listed.
            If CurrentMode = Mode.Dishonour Then
                theView = _Client.GetAllReceiptsToDishonour
            ElseIf CurrentMode = Mode.Receipt Then
                theView = _Client.GetAllReceipts
            End If

            Me.dgReceipt.DataSource = theView
            Me.UpdateStatusbar()

        End If

        Me.txtClient.Focus()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' The grid is bound to theView, so row indexes read from theView elsewhere match the grid.
    ''' Clearing the code shows all receipts in either mode.
    ''' </summary>
    Private Sub txtClient_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        If Me.txtClient.Text.Trim.Length = 0 Then
            Me.txtClientName.Text = ""
            theView = Globals.CurrentSite.GetAllReceipts
            Me.dgReceipt.DataSource = theView
        End If
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 in the client box both open the client search, the same as clicking the
        ' search button.
        If e.Alt And e.KeyCode = Windows.Forms.Keys.Z Then
            Me.btnSearchClient_Click(sender, e)
        End If

        If e.KeyCode = Windows.Forms.Keys.F5 Then Me.btnSearchClient_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Runs when focus leaves the client box. An unknown code cancels the move so the user stays in
    ''' the box with the text selected, while an empty code lets focus leave freely.
    ''' </summary>
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating

        'If the Client code typed in the textbox is not empty
        Me._Client = Nothing

        If Me.txtClient.Text.Trim.Length > 0 Then

            'Check if record with clientID entered exist.
            'If exist AND is the only record with this client ID then get the record

            Me._Client = Globals.CurrentSite.GetClientByCode(Me.txtClient.Text.Trim.ToUpper)

            If Me._Client Is Nothing Then
                Me.StatusBar1.Panels.Item(0).Text = "Client not found in the System"
                Me.txtClient.SelectAll()
                e.Cancel = True
            Else
                Me.txtClientName.Text = Me._Client.CompanyName
                If CurrentMode = Mode.Dishonour Then
                    theView = _Client.GetAllReceiptsToDishonour
                ElseIf CurrentMode = Mode.Receipt Then
                    theView = _Client.GetAllReceipts
                End If
                Me.dgReceipt.DataSource = theView
                Me.UpdateStatusbar()

            End If
        Else
            e.Cancel = False
        End If
    End Sub

    Private Sub txtClient_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.Validated
        ' _Client is reset at the start of validation, so the text is upper-cased only after a
        ' successful lookup. The new text is non-empty, so the TextChanged handler does not reload
        ' the grid.
        If Not Me._Client Is Nothing Then
            Me.txtClient.Text = Me.txtClient.Text.ToUpper
        End If
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' The first table style supplies the columns used for the clipboard copy of the current
        ' view.
        Globals.CopyToClipboard(theView, Me.dgReceipt.TableStyles.Item(0))
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' The confirmation defaults to No (Button2), so pressing Enter on the prompt does not
        ' delete.
        If Me.dgReceipt.CurrentRowIndex > -1 AndAlso OTIISMessageBox.Show("Are you sure to remove this receipt?", "Delete Receipt", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            theView.GetReceipt(Me.dgReceipt.CurrentRowIndex).Delete()
            ' The row index is captured before rebinding, which resets the grid's position; the
            ' old sort string is saved for the same reason.
            Dim currRecordIndex As Integer = Me.dgReceipt.CurrentRowIndex
            Dim tmp As String = theView.Sort
            ' After a delete the grid reloads every receipt of the site, whatever client or mode
            ' was shown before.
            Me.theView = Globals.CurrentSite.GetAllReceipts
            Me.dgReceipt.DataSource = Me.theView
            ' The old position is restored only if it still exists. For example, deleting from a
            ' list of 5 at index 3 leaves 4 rows, and 4 >= 4 restores row 3; deleting at index 4
            ' gives 4 >= 5, which is false, so the position and the sort are both left as reset.
            If theView.Count >= (currRecordIndex + 1) Then
                Me.dgReceipt.CurrentRowIndex = currRecordIndex
                theView.Sort = tmp
            End If

        End If

    End Sub

    ''' <summary>
    ''' Also handles a double-click on the grid. The receipt form is kept in a WithEvents field so
    ''' its ReceiptModified event reloads this grid.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgReceipt.DoubleClick
        If dgReceipt.CurrentRowIndex > -1 Then

            Me.frmReceipt = New frmReceipt
            Me.frmReceipt.MdiParent = Me.MdiParent
            'REQ054

            Me.frmReceipt.ShowEdit(theView.GetReceipt(Me.dgReceipt.CurrentRowIndex))
        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Friend WithEvents frmDishonour As frmDishonourReceipt
    Friend WithEvents frmReceipt As frmReceipt
    ''' <summary>
    ''' Handles both a dishonour and a receipt edit from the child forms by reloading every receipt
    ''' of the site, which drops any client filter.
    ''' </summary>
    Private Sub frmDishonour_ReceiptDishonoured() Handles frmDishonour.ReceiptDishonoured, frmReceipt.ReceiptModified
        theView = Globals.CurrentSite.GetAllReceipts()
        dgReceipt.DataSource = theView
    End Sub
    'REQ054
    Private Sub btnDishonour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDishonour.Click
        Dim tmprct As OTIISSystemLib.Receipt
        If dgReceipt.CurrentRowIndex > -1 Then
            tmprct = theView.GetReceipt(dgReceipt.CurrentRowIndex)
            If Not tmprct Is Nothing Then
                ' An already dishonoured receipt is refused with a status message and no dishonour
                ' form is opened; a missing receipt is ignored silently.
                If tmprct.IsDishonoured Then
                    StatusBarPanel1.Text = "This receipt has already been dishonoured"
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
            ' Kept in a WithEvents field so the ReceiptDishonoured event from this form refreshes
            ' the grid.
            frmDishonour = New frmDishonourReceipt
            frmDishonour.MdiParent = Me.MdiParent
            frmDishonour.ShowReceipt(tmprct)
        End If
    End Sub

End Class
