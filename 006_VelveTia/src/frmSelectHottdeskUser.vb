Imports OTIISSystemLib

Partial Public Class frmSelectHottdeskUser

#Region " Property Implementation "

    'Friend property SelectedContact  on the contactView
    ' and outside the current context
    '***************************************************

    Private _SelectedContact As Contact
    ''' <summary>
    ''' Set only in dialog mode, when a row is chosen with Select or a double-click.
    ''' </summary>
    Friend ReadOnly Property SelectedContact() As Contact
        Get
            Return _SelectedContact
        End Get
    End Property

#End Region

#Region " Private member "

    Private theView As ContactView
    Private CurrentMode As Mode

    ''' <summary>
    ''' Decides whether Select hands a contact back to the caller or opens the contact screen, and
    ''' whether Close disposes the form.
    ''' </summary>
    Private Enum Mode
        NonDialog
        Dialog
    End Enum

#End Region

#Region " Overloaded Method for Displaying the Site's document "

    '" Overloaded method:
    ' Display the document from the different entry point on Select Mode "
    '*********************************************************************

    Friend Sub ShowHottdeskUsersDialog()
        Try
            'Set the application to be on Dialog mode
            '*****************************************
            CurrentMode = Mode.Dialog
            Me.Cursor = Cursors.WaitCursor

            '" Retrieve The Document and the applied filter
            '  If exist show it "
            '************************************************
            theView = CType(CurrentSite.GetAllHottdeskUsers(), ContactView)

            '1.1 Show the Document"
            '*********************
            dgHottdeskUser.DataSource = theView

            'Empty the Search Text Box
            '*************************
            txtCriteria.Text = ""

            'Set default Sort to Username
            '****************************
            cboSort.SelectedIndex = 0

            'Set default Search by Username
            '******************************
            cboSearch.SelectedIndex = 0

            'Bind the Total Number found to the Toolbar 
            '********************************************
            UpdateStatusbar()
            ' Transfer is offered only when the window is opened as a browser, not as a picker.
            btnTransfer.Visible = False
            Me.Cursor = Cursors.Default

        Finally
            Me.Cursor = Cursors.Default
        End Try

        ' Called after the Finally block, so the cursor is reset before the modal loop blocks.
        ShowDialog()
    End Sub
#End Region

#Region " Overloaded Method for Displaying the Site's document "

    '" Overloaded method:
    ' Display the document - Main Entry Point the document "
    '*********************************************************

    Friend Sub ShowHottdeskUsers()
        Try
            'Set the application to be on NonDialog mode
            '********************************************
            CurrentMode = Mode.NonDialog
            Me.Cursor = Cursors.WaitCursor
            ' MdiParent must be set before this call, because both this line and the Finally block
            ' use it.
            Me.MdiParent.Cursor = Cursors.WaitCursor

            '" Retrieve The Document and the applied filter
            '  If exist show it "
            '************************************************
            theView = CType(CurrentSite.GetAllHottdeskUsers(), ContactView)

            '1.1 Show the Document"
            '*********************
            dgHottdeskUser.DataSource = theView

            'Empty the Search Text Box
            '*************************
            txtCriteria.Text = ""

            'Set default Sort to Username
            '****************************
            cboSort.SelectedIndex = 0

            'Set default Search by Username
            '******************************
            cboSearch.SelectedIndex = 0

            'Bind the Total Number found to the Toolbar 
            '*******************************************
            UpdateStatusbar()

            ' Show returns at once and the form stays open as an MDI child.
            Me.Show()

        Finally
            Me.Cursor = Cursors.Default
            Me.MdiParent.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#Region " Event Handler for DataGrid: dgHottdeskUser "

    '" Event Handler for DataGrid"
    '****************************************************

    Private Sub dgHottdeskUser_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgHottdeskUser.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no rows. Selecting the row highlights the whole
        ' line, not just one cell.
        If dgHottdeskUser.CurrentRowIndex > -1 Then
            dgHottdeskUser.Select(dgHottdeskUser.CurrentRowIndex)
        End If
    End Sub

#End Region

#Region " Event Handler for ComboBox: cboSort "

    '" Event Handler for ComboBx"
    '****************************************************

    Private Sub cboSort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSort.SelectedIndexChanged
        '1. Sort the view
        If Not (theView Is Nothing) Then
            ' These case numbers follow the order of cboSort.Items. Setting SelectedIndex in the
            ' Show methods raises this handler after theView is bound, which applies the default
            ' Username sort.
            Select Case cboSort.SelectedIndex
                Case 0 ' Sort By HottdeskID
                    theView.Sort = "HottdeskID"
                Case 1 ' Sort By ClientID
                    theView.Sort = "ClientID"
                Case 2
                    theView.Sort = "Firstname"
                Case 3
                    theView.Sort = "lastname"
                Case 4
                    theView.Sort = "AltFirstname"
                Case 5
                    theView.Sort = "AltLastname"
            End Select

            '2. Bind the Total Number found to the Statusbar 
            '************************************************
            UpdateStatusbar()
        End If
    End Sub

#End Region

#Region " Event Handler for Button: Search "

    '" Event Handler for Search Button "
    '****************************************************************************

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        '1. Apply Search Condition
        '*************************
        ApplySearchCriteria()
    End Sub

#End Region

#Region " Private Method: ApplySearchCriteria() "

    '" Method to Apply the Searching Criteria"
    '*********************************************

    Private Sub ApplySearchCriteria()
        Dim SearchCriteria As String = String.Empty
        Dim Keyword As String = EscapeLikeValue(txtCriteria.Text.Trim.Replace("'", "''"))

        '1. Construct SearchCriteria Based on c boSearch 
        ' And txtCriteria.Text Supplied by the Enduser
        '************************************************
        If Not (theView Is Nothing) Then
            '1.1 Save Current Sort
            '*********************
            Dim tempSort As String = theView.Sort

            ' These case numbers follow the order of cboSearch.Items set in the designer.
            ' Reordering or adding items needs a matching change here.
            Select Case cboSearch.SelectedIndex
                Case 0 ' Search by HottdeskID
                    ' Single quotes are doubled so the typed text stays inside the filter's string
                    ' literal, and the trailing % makes this a prefix match. For example, O'Ne
                    ' becomes HottdeskID Like 'O''Ne%'.
                    SearchCriteria = "HottdeskID Like '" & Keyword & "%'"
                Case 1 ' Search by ClientID
                    SearchCriteria = "ClientID Like '" & Keyword & "%'"
                Case 2
                    SearchCriteria = "Firstname Like '" & Keyword & "%'"
                Case 3
                    SearchCriteria = "Lastname Like '" & Keyword & "%'"
                Case 4
                    SearchCriteria = "AltFirstname Like '" & Keyword & "%'"
                Case 5
                    SearchCriteria = "AltLastname Like '" & Keyword & "%'"
            End Select

            '2.2 Retrieve New View
            ' Applied with Search Criteria
            '*********************************
            If txtCriteria.Text.Trim.Length = 0 Then
                ' With a blank keyword the full list is fetched and the filter built above goes
                ' unused.
                theView = CType(CurrentSite.GetAllHottdeskUsers(), ContactView)
            Else
                theView = CType(CurrentSite.GetAllHottdeskUsers(SearchCriteria), ContactView)
            End If

            '2.3 Sort the New View
            ' Set back to previous sort order
            '********************************
            dgHottdeskUser.DataSource = theView
            ' The sort is saved before the lookup replaces theView and put back here, so the order
            ' picked in cboSort still holds after a search.
            theView.Sort = tempSort

            '2.4 Bind the Total Number found to the Statusbar 
            '***************************************************
            UpdateStatusbar()
        End If
    End Sub

#End Region

#Region " Textbox Event Handler: txtCriteria "

    '" Textbox  Event Handler txtCriteria "
    '***************************************

    Private Sub txtCriteria_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCriteria.GotFocus
        ' While the keyword box has focus, Enter runs the search instead of Select.
        Me.AcceptButton = Me.btnSearch
    End Sub

    Private Sub txtCriteria_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCriteria.Validating
        ' Leaving the keyword box makes Enter mean Select again.
        Me.AcceptButton = Me.btnSelect
    End Sub

#End Region

#Region " Private Method to update the status bar "

    Private Sub UpdateStatusbar()
        ' theView is Nothing until one of the Show methods has loaded it.
        If Not (theView Is Nothing) Then
            Dim ItemNo As Integer = theView.Count
            If ItemNo = 0 Then
                Me.StatusBarPanel1.Text = "No record found"
            ElseIf ItemNo = 1 Then
                Me.StatusBarPanel1.Text = "1 hottdesk user has been found"
            ElseIf ItemNo >= 2 Then
                ' Two or more rows take the plural message.
                Me.StatusBarPanel1.Text = theView.Count & " hottdesk user have been found"
            End If
        End If
    End Sub

#End Region

#Region " Event Handler: btnClose "

    '" Event Handler of Close Button "
    '*********************************

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        ' Only the non-dialog form is disposed here. In dialog mode the caller still has to read
        ' SelectedContact after ShowDialog returns.
        If CurrentMode = Mode.NonDialog Then Me.Dispose()
    End Sub

#End Region

#Region " Event Handler: btnSelect "

    '" Event Handler of Select Button "
    '**********************************

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgHottdeskUser.DoubleClick
        If Me.dgHottdeskUser.CurrentRowIndex > -1 Then
            If CurrentMode = Mode.Dialog Then
                'Return the Value
                '****************
                Me.DialogResult = DialogResult.OK
                ' The caller reads this through SelectedContact. It stays Nothing if the dialog
                ' closes without a selection.
                _SelectedContact = CType(theView.GetContact(dgHottdeskUser.CurrentRowIndex), Contact)
                Close()
            Else
                'Open the Contact Document of the selected user
                '***********************************************
                Dim theContact As Contact
                Dim contactForm As New frmContact
                theContact = CType(theView.GetContact(dgHottdeskUser.CurrentRowIndex), Contact)
                ' The contact screen opens inside the same MDI parent as this list.
                contactForm.MdiParent = Me.MdiParent
                contactForm.ShowEditHottdesk(theContact)
            End If
        End If
    End Sub
#End Region

    Private Sub btnTransfer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTransfer.Click
        If Me.dgHottdeskUser.CurrentRowIndex > -1 Then
            Dim theContact As Contact = CType(theView.GetContact(dgHottdeskUser.CurrentRowIndex), Contact)

            ' Transfer needs a personal credential, so a contact without one gets a message and
            ' nothing opens.
            If theContact.MyCredential Is Nothing Then
                OTIISMessageBox.Show("This contact person does not have personal credential", "Credential Not Found", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            Dim ftransfer As New frmTransferCredential
            ftransfer.ShowEdit(theContact)
        End If

    End Sub
End Class
