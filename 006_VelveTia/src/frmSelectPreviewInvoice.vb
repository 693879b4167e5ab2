''' <summary>
''' Lists invoice previews for the current site in a grid, either for all clients or filtered to one
''' client chosen by code or through a client search dialog. From the selected row it opens invoice,
''' variation or outstanding forms. ShowAllInvoicePreview is the entry point: it generates preview
''' data if the site has none, binds the unfiltered view and shows the form. The shared DataView
''' field theView is rebound whenever the client filter changes, and each row-based action indexes
''' it with the grid's current row, so the grid and theView must stay bound to the same view.
''' Processing regenerates previews for a chosen transaction close date and can optionally save them
''' over the stored preview data.
''' </summary>
Public Class frmSelectPreviewInvoice
    Inherits System.Windows.Forms.Form

#Region " Member Variable "
    ''' <summary>
    ''' Current grid source; row indexes read from dgInvoice are applied directly to it, so it must
    ''' be the same view assigned to dgInvoice.DataSource.
    ''' </summary>
    Private theView As DataView
#End Region

#Region " Public Property "
    Private _Client As OTIISSystemLib.Client
    ''' <summary>
    ''' Looks the client up again whenever the code box is non-blank; on a blank box it returns
    ''' whatever _Client last held rather than clearing it.
    ''' </summary>
    Private ReadOnly Property Client() As OTIISSystemLib.Client
        Get
            If txtClient.Text.Trim.Length > 0 Then
                _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim)
            End If
            Return _Client
        End Get
    End Property
#End Region
#Region " Private Property"
    Private _Period As OTIISSystemLib.AccountPeriod
    ''' <summary>
    ''' Cached result of GetLastUserForPreviewData, fetched lazily and refreshed after processing;
    ''' element 0 is shown as the creator and elements 0 and 1 feed PreviewSaveMessage.
    ''' </summary>
    Private _LastUserAndTime As String()
    Private ReadOnly Property LastUser() As String
        Get
            If _LastUserAndTime Is Nothing Then
                _LastUserAndTime = CurrentSite.GetLastUserForPreviewData()
            End If
            ' Requires at least two elements, so a one-element result yields an empty string just
            ' as Nothing does.
            If Not _LastUserAndTime Is Nothing AndAlso _LastUserAndTime.Length > 1 Then
                Return "Created by : " & _LastUserAndTime(0)
            Else : Return ""
            End If
        End Get
    End Property
#End Region

#Region " Public Methods "

    Friend Sub ShowAllInvoicePreview()
        txtClient.Text = ""
        txtClientName.Text = ""

        ' Generates previews first, so the view fetched next can include freshly created rows.
        DownloadPreviewData()
        ' An empty client ID is used throughout the form to request previews for all clients.
        theView = CurrentSite.GetAllInvoicePreviews("")
        dgInvoice.DataSource = theView
        StatusBarPanel1.Text = "No of Invoices Preview: " & theView.Count
        UpdateStatusBar()
        MyBase.Show()
        ' Applies the site's culture to every column's formatting; the cast expects each column
        ' style to be a DataGridTextBoxColumn.
        FormatDataGrid()
        txtClient.Focus()
    End Sub

#End Region
#Region " Private methods"
    Private Sub UpdateStatusBar()
        StatusBarPanel2.Text = CurrentSite.GetOpenPeriod().ToDescription
    End Sub
    ''' <summary>
    ''' Generates only when the site reports no preview yet; errors are logged and swallowed,
    ''' leaving the form to list whatever previews exist. The wait cursor is also set on the MDI
    ''' parent, so the form must have an MdiParent when this runs.
    ''' </summary>
    Friend Sub DownloadPreviewData()
        If Not CurrentSite.IsPreviewCreated Then
            Try
                Cursor = Cursors.WaitCursor
                Me.MdiParent.Cursor = Cursors.WaitCursor
                CurrentSite.GeneratePreviewInvoices(True)
                UpdateStatusBar()
            Catch ex As Exception
                LogErr(ex.ToString)
            Finally
                Cursor = Cursors.Default
                Me.MdiParent.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    Private Sub FormatDataGrid()
        Dim d As DataGridTableStyle
        Dim c As DataGridColumnStyle
        For Each d In dgInvoice.TableStyles
            For Each c In d.GridColumnStyles
                CType(c, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo()
            Next c
        Next d
    End Sub

#End Region
#Region " Object Events "

    Private Sub dgInvoice_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgInvoice.CurrentCellChanged
        ' Selects the whole row whenever the current cell moves, so the row the buttons act on is
        ' visibly highlighted.
        If dgInvoice.CurrentRowIndex > -1 Then dgInvoice.Select(dgInvoice.CurrentRowIndex)
    End Sub

    ''' <summary>
    ''' If the dialog is cancelled, theView keeps its previous filter, but the rebind and count
    ''' below still run.
    ''' </summary>
    Private Sub btnSearchClient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim frmClient As New frmSelectClient
        frmClient.ShowAllClientsDialog(txtClient.Text.Trim)
        If frmClient.DialogResult = DialogResult.OK Then
            _Client = frmClient.Client
            txtClient.Text = frmClient.Client.ClientCode
            txtClient.SelectAll()
            txtClientName.Text = _Client.CompanyName
            theView = CurrentSite.GetAllInvoicePreviews(_Client.ClientID)

        End If
        dgInvoice.DataSource = theView
        StatusBarPanel1.Text = "No of Invoices Preview: " & theView.Count
        frmClient.Dispose()
        txtClient.SelectAll()
        txtClient.Focus()
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 both open the client search, passing the key event through as the click
        ' arguments.
        If e.Alt And e.KeyCode = Keys.Z Then btnSearchClient_Click(sender, e)

        If e.KeyCode = Keys.F5 Then btnSearchClient_Click(sender, e)
    End Sub


    ''' <summary>
    ''' A blank code passes and leaves _Client as Nothing. For an unknown code, Exit Sub skips the
    ''' final count line so the not-found message stays visible. Validation is never cancelled, so
    ''' focus can still leave the box.
    ''' </summary>
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        _Client = Nothing
        If txtClient.Text.Trim.Length <= 0 Then
            e.Cancel = False
        Else
            _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
            If _Client Is Nothing Then
                StatusBarPanel1.Text = "Client not found in the System"
                Exit Sub
            Else
                txtClientName.Text = _Client.CompanyName
                theView = CurrentSite.GetAllInvoicePreviews(_Client.ClientID)
                dgInvoice.DataSource = theView
                StatusBarPanel1.Text = "No of Invoice Preview:" & theView.Count

            End If
        End If
        ' Reached for a blank code or a found client; for a blank code, theView is whatever the
        ' last filter bound.
        StatusBarPanel1.Text = "No of Invoice Preview:" & theView.Count

    End Sub

    Private Sub txtClient_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.Validated
        ' Upper-cases the code only after a successful lookup; changing the text raises
        ' TextChanged again.
        If Not _Client Is Nothing Then txtClient.Text = txtClient.Text.ToUpper
    End Sub

    Private Sub txtClient_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        ' Re-filters on each edit. Blank text restores all previews, and a code matching a client
        ' filters to that client. A partial or unknown code, such as the first letters of a longer
        ' code, leaves the current filter unchanged.
        If txtClient.Text.Trim.Trim.Length = 0 Then
            _Client = Nothing
            txtClientName.Text = ""
            theView = CurrentSite.GetAllInvoicePreviews("")
            dgInvoice.DataSource = theView
            StatusBarPanel1.Text = "No of Invoice Preview:" & theView.Count
            Exit Sub
        Else
            If CurrentSite.GetClientByCode(txtClient.Text.Trim) Is Nothing Then
                Exit Sub
            Else
                _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim)
                txtClientName.Text = _Client.CompanyName
                theView = CurrentSite.GetAllInvoicePreviews(_Client.ClientID)
                dgInvoice.DataSource = theView
                StatusBarPanel1.Text = "No of Invoice Preview:" & theView.Count
                Exit Sub
            End If
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' CurrentRowIndex is -1 when there is no current row, so nothing opens on an empty grid;
        ' otherwise the typed row at that index is wrapped in an InvoicePreview and shown in a new
        ' MDI child.
        If dgInvoice.CurrentRowIndex > -1 Then
            Dim frmPreviewInvoice As New frmInvoice
            frmPreviewInvoice.MdiParent = MdiParent
            frmPreviewInvoice.ShowPreivewInvoice(New OTIISSystemLib.InvoicePreview(CType(theView(dgInvoice.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblInvoicePreviewRow)))
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Steps run in order: the close-date dialog, regeneration for that date, rebinding all
    ''' previews, then an offer to overwrite stored preview data unless data is read-only. The
    ''' prompt defaults to No. On a WebException, Retry calls this handler again, starting over from
    ''' the close-date dialog.
    ''' </summary>
    Private Sub btnProcessPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcessPreview.Click
        Dim frmSelectClose = New frmSelectCloseDate
        frmSelectClose.ShowCloseDate()
        If frmSelectClose.DialogResult <> DialogResult.OK Then
            frmSelectClose.Dispose()
            Exit Sub
        End If
        Dim saveOnce As Boolean = True
        Try

            Cursor = Cursors.WaitCursor
            Me.MdiParent.Cursor = Cursors.WaitCursor
            ' The chosen close date is set on the open period before GeneratePreviewInvoices runs.
            CurrentSite.GetOpenPeriod().TransCloseDate = frmSelectClose.TransCloseDate
            CurrentSite.GeneratePreviewInvoices(False)
            theView = CurrentSite.GetAllInvoicePreviews("")
            dgInvoice.DataSource = theView

            Dim lastUserInfo As String() = CurrentSite.GetLastUserForPreviewData
            If Not DataReadOnly AndAlso _
               OTIISMessageBox.Show(PreviewSaveMessage(lastUserInfo(0), lastUserInfo(1)), "Override Preview Data", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' saveOnce starts True and is cleared at the end of the body, so the save runs
                ' once.
                While saveOnce
                    ShowSaveSplashScreen()
                    CurrentSite.UpdateInvoicePreviewData()
                    CloseSplashForm()
                    saveOnce = False
                End While
            End If

            ' Refreshes the cache so LastUser reflects the save just made.
            _LastUserAndTime = CurrentSite.GetLastUserForPreviewData
            StatusBarPanel1.Text = "No of Invoice: " & theView.Count
            UpdateStatusBar()

        Catch wexec As Net.WebException
            CloseSplashForm()
            LogErr("Failed to save data to " & OTIISSystemLib.OTIISSystem.WebServiceDisco & vbCrLf & wexec.ToString)
            If OTIISMessageBox.Show("Could not connect to " & OTIISSystemLib.OTIISSystem.WebServiceDisco & vbCrLf & _
                  "Network issues are preventing your connection to communicate with O.T.I.I.S Web Server. " & vbCrLf & _
                  "If the problem continues to occur, contact your local support team", "Network Problem", MessageBoxButtons.RetryCancel, _
                  MessageBoxIcon.Error, MessageBoxDefaultButton.Button1) = DialogResult.Retry Then
                btnProcessPreview_Click(sender, e)
            End If
        Catch ex As Exception
            CloseSplashForm()
            LogErr(ex.ToString)
            OTIISMessageBox.Show(ex.Message, "Variation Data", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            ' CloseSplashForm runs in the catch blocks and again here, including paths where no
            ' splash was shown; the close-date form is disposed on every path past the OK check.
            CloseSplashForm()
            frmSelectClose.Dispose()
            Cursor = Cursors.Default
            Me.MdiParent.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Also handles the grid's DoubleClick, so double-clicking a row opens its variation
    ''' transactions.
    ''' </summary>
    Private Sub btnVariation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVariation.Click, dgInvoice.DoubleClick
        If dgInvoice.CurrentRowIndex > -1 Then
            Dim thePreviewVariation = New frmVariation
            thePreviewVariation.MdiParent = MdiParent
            thePreviewVariation.ShowPreviewTransactions(New OTIISSystemLib.InvoicePreview(CType(theView(dgInvoice.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblInvoicePreviewRow)))
        End If
    End Sub

    ''' <summary>
    ''' Uses the same row-to-InvoicePreview pattern as btnSelect_Click, opening outstanding comments
    ''' for the selected row.
    ''' </summary>
    Private Sub btnOutstanding_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If dgInvoice.CurrentRowIndex > -1 Then
            Dim theOutstanding = New frmOutstanding
            theOutstanding.MdiParent = MdiParent
            theOutstanding.ShowOutstandingComments(New OTIISSystemLib.InvoicePreview(CType(theView(dgInvoice.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblInvoicePreviewRow)))
        End If
    End Sub

#End Region

End Class
