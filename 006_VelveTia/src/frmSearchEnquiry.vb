' Lists enquiry-book rows in a grid and narrows them by a date range, the current site and a
' substring match on one of six name columns. One of the three Show methods must be called first:
' each sets the mode, defaults the dates to the current server month, binds the grid to the site's
' enquiry view and fills the field list, and selecting its first entry runs the first filter. In
' Normal mode the form is modeless and OK opens an edit form for the chosen row. In Dialog mode it
' is modal and hides Add, and OK stores the chosen row in EnquiryBook for the caller to read after
' the dialog closes.
Imports OTIISSystemLib.Application
Imports ValbeRel.CustomControl

Partial Public Class frmSearchEnquiry

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Shared by RefreshView, OK and Delete; the grid's current row index is used as an index into
    ''' this view, so the grid must stay bound to it.
    ''' </summary>
    Private theView As DataView
    Private _EnquiryBook As OTIISSystemLib.EnquiryBook
    ''' <summary>
    ''' Decides what OK, Add and Cancel do, and whether Cancel disposes the form.
    ''' </summary>
    Private Enum Mode
        Dialog
        Normal
    End Enum
    Private CurrentMode As Mode

    ''' <summary>
    ''' Set only by btnOK_Click, so it stays Nothing when the dialog is cancelled or no row was
    ''' chosen.
    ''' </summary>
    Friend ReadOnly Property EnquiryBook() As OTIISSystemLib.EnquiryBook
        Get
            Return Me._EnquiryBook
        End Get
    End Property

    Friend Sub ShowAllEnquiry()
        CurrentMode = Mode.Normal

        ' First day of the server's current month; for a server date of 15 March, From becomes 1
        ' March and the next line gives To as 1 April minus one day, that is 31 March.
        Me.dtpFrom.Value = New Date(OTIISSystemLib.Globals.OTIISServerTime().Year, OTIISSystemLib.Globals.OTIISServerTime().Month, 1)
        Me.dtpTo.Value = Me.dtpFrom.Value.AddMonths(1).AddDays(-1)
        Me.txtCriteria.Text = ""
        ' Setting the dates above runs RefreshView before this assignment, which does nothing on
        ' the first call because theView is still Nothing.
        theView = CurrentSite.GetAllEnquiryBook
        Me.dgEnquiryBook.DataSource = theView

        Me.LoadCriteriField()
        Me.btnOK.Text = "Select"
        ' Delete is offered only to power admins, and only in Normal mode, since the dialog
        ' overloads never make it visible.
        Me.btnDelete.Visible = CurrentUser.IsPowerAdmin
        Me.btnDelete.Location = New Point(8, 456)
        Me.Show()
    End Sub

    '/*------------------------------------------------------------------ 
    ' PURPOSE: NEW FUNCTION TO SHOW ENQUIRY
    '
    ' RETURNS: Nothing   
    '             
    '------------------------------------------------------------------*/ 
    Friend Sub ShowAllEnquiryDialog()
        CurrentMode = Mode.Dialog
        Me.btnAdd.Visible() = False

        Me.dtpFrom.Value = New Date(OTIISSystemLib.Globals.OTIISServerTime().Year, OTIISSystemLib.Globals.OTIISServerTime().Month, 1)
        Me.dtpTo.Value = Me.dtpFrom.Value.AddMonths(1).AddDays(-1)
        Me.txtCriteria.Text = ""
        theView = CurrentSite.GetAllEnquiryBook
        Me.dgEnquiryBook.DataSource = theView

        Me.LoadCriteriField()

        ' Blocks until OK or Cancel closes the form; the caller then checks DialogResult and reads
        ' EnquiryBook.
        ShowDialog()
    End Sub

    '/*------------------------------------------------------------------ 
    ' PURPOSE: NEW FUNCTION TO SHOW ENQUIRY
    '
    ' PARAMETERS:   CompanyName 
    '               
    ' RETURNS: Nothing   
    '             
    '------------------------------------------------------------------*/ 
    Friend Sub ShowAllEnquiryDialog(ByVal CompanyName As String)
        CurrentMode = Mode.Dialog
        btnAdd.Visible() = False

        Me.dtpFrom.Value = New Date(OTIISSystemLib.Globals.OTIISServerTime().Year, OTIISSystemLib.Globals.OTIISServerTime().Month, 1)
        Me.dtpTo.Value = Me.dtpFrom.Value.AddMonths(1).AddDays(-1)
        ' The criteria box is prefilled before LoadCriteriField resets the field to Company Name,
        ' so the first filter searches company names for this value.
        Me.txtCriteria.Text = CompanyName
        theView = CurrentSite.GetAllEnquiryBook
        Me.dgEnquiryBook.DataSource = theView

        Me.LoadCriteriField()

        ShowDialog()
    End Sub

    ''' <summary>
    ''' The item order must match the index cases in RefreshView. Clearing resets SelectedIndex to
    ''' -1, so setting it to 0 always raises SelectedIndexChanged and refilters.
    ''' </summary>
    Private Sub LoadCriteriField()
        cboField.Items.Clear()
        cboField.Items.Add("Company Name")
        cboField.Items.Add("Firstname")
        cboField.Items.Add("Lastname")
        cboField.Items.Add("Local Company Name")
        cboField.Items.Add("Local Firstname")
        cboField.Items.Add("Local Lastname")
        cboField.SelectedIndex = 0
    End Sub

    Private Sub RefreshView()
        If Not theView Is Nothing Then
            Dim theFilter As String
            ' Both bounds compare whole dates and are inclusive, and the site condition keeps
            ' other sites' rows hidden even when they are in the view.
            theFilter = "EnquiryDate >= " + ParseDate(dtpFrom.Value.Date) + _
                        " AND EnquiryDate <= " + ParseDate(dtpTo.Value.Date) + _
                        " AND SiteID = '" + CurrentSite.SiteID + "'"
            ' Single quotes are doubled so the keyword cannot end the filter's string literal. The
            ' result is then wrapped in % wildcards below, giving a contains match.
            Dim keyword As String = EscapeLikeValue(txtCriteria.Text.Trim.Replace("'", "''"))

            '1: Company
            '2: Firstname
            '3: Lastname
            '4: Altefirm
            '5: AltFirstname
            '6: AltLastname
            If cboField.SelectedIndex <= 2 Then
                Select Case cboField.SelectedIndex
                    Case 0
                        theView.RowFilter = theFilter + " AND CompanyName Like '%" + keyword + "%'"
                    Case 1
                        theView.RowFilter = theFilter + " AND Firstname Like '%" + keyword + "%'"
                    Case 2
                        theView.RowFilter = theFilter + " AND Lastname Like '%" + keyword + "%'"
                End Select
                ' Indexes 0 to 2 search the primary name columns and 3 to 5 the Alt columns. The
                ' three grid columns are remapped to match, so the names shown are the ones being
                ' searched.
                SetUpLocalMapping(False)
            Else
                Select Case cboField.SelectedIndex
                    Case 3
                        theView.RowFilter = theFilter + " AND AltCompanyName Like '%" + keyword + "%'"
                    Case 4
                        theView.RowFilter = theFilter + " AND AltFirstname Like '%" + keyword + "%'"
                    Case 5
                        theView.RowFilter = theFilter + " AND AltLastname Like '%" + keyword + "%'"
                End Select
                SetUpLocalMapping(True)
            End If

            ' Count reflects the RowFilter just applied, not the whole table.
            StatusBarPanel1.Text = "No of EnquiryBook:" & theView.Count
        End If
    End Sub

    Private Sub cboField_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboField.SelectedIndexChanged
        RefreshView()
    End Sub

    Private Sub dtp_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpFrom.ValueChanged, dtpTo.ValueChanged
        RefreshView()

    End Sub

    Private Sub dgEnquiryBook_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgEnquiryBook.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid is empty, and selecting then would fail, so the full
        ' row is highlighted only when a row exists.
        If Me.dgEnquiryBook.CurrentRowIndex > -1 Then
            Me.dgEnquiryBook.Select(Me.dgEnquiryBook.CurrentRowIndex)
        End If
    End Sub

    Private Sub txtCriteria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        If e.KeyCode = Keys.Enter Then
            RefreshView()

        End If
    End Sub
    Private Sub SetUpLocalMapping(ByVal SetLocal As Boolean)
        If SetLocal = True Then
            DataGridTextBoxColumn3.MappingName = "AltCompanyName"
            DataGridTextBoxColumn4.MappingName = "AltFirstname"
            DataGridTextBoxColumn5.MappingName = "AltLastname"
        Else
            DataGridTextBoxColumn3.MappingName = "CompanyName"
            DataGridTextBoxColumn4.MappingName = "Firstname"
            DataGridTextBoxColumn5.MappingName = "Lastname"
        End If
    End Sub

    Private Sub txtCriteria_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCriteria.GotFocus
        ' While the criteria box has focus, Enter presses the search button instead of OK.
        AcceptButton = btnSearchClient
    End Sub

    Private Sub txtCriteria_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCriteria.Validating
        ' Leaving the box gives Enter back to OK.
        AcceptButton = btnOK
    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        RefreshView()

    End Sub

    Private Sub btnSearchClient_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnSearchClient.KeyDown
        If e.KeyCode = Keys.Enter Then
            RefreshView()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Close()
        ' Only the modeless instance is disposed. In Dialog mode the caller still owns the form
        ' after ShowDialog returns.
        If CurrentMode = Mode.Normal Then Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click, dgEnquiryBook.DoubleClick
        ' Guards against an empty grid, so a double-click on an empty list only sets the status
        ' text.
        If Me.dgEnquiryBook.CurrentRowIndex <= -1 Then Me.StatusBarPanel1.Text = "There is no enquiry data" : Exit Sub

        ' The index is read in the filtered view's order, which is the order the grid shows, so it
        ' picks the highlighted row.
        Me._EnquiryBook = New OTIISSystemLib.EnquiryBook(CType(Me.theView.Item(Me.dgEnquiryBook.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblEnquiryBookRow))

        If CurrentMode = Mode.Normal Then
            Dim frm As New frmEnquiryBook
            frm.MdiParent = Me.MdiParent
            ' In Normal mode the search form stays open behind the edit form.
            frm.ShowEdit(_EnquiryBook)
            Exit Sub
        End If

        If CurrentMode = Mode.Dialog Then
            DialogResult = DialogResult.OK
            Close()
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If CurrentMode = Mode.Dialog Then Exit Sub

        If CurrentMode = Mode.Normal Then
            Dim frm As New frmEnquiryBook
            frm.MdiParent = Me.MdiParent
            frm.ShowAdd()
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If Not Me.dgEnquiryBook.CurrentRowIndex > -1 Then Exit Sub

        If OTIISMessageBox.Show("Are you sure to delete this enquiry data?", "Delete Enquiry Book", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            ' A DataView with default row-state filtering drops deleted rows, so the row leaves
            ' the grid at once, but the status count is not updated until the next refresh.
            Me.theView.Item(Me.dgEnquiryBook.CurrentRowIndex).Row.Delete()
        End If

    End Sub

End Class
