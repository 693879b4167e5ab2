' Lists credit notes in a grid, showing either every note of the current site or only the current
' notes of one client, and opens or deletes the selected note. ShowAllCreditNotes loads the
' site-wide view and shows the form. Typing a client code or picking a client through the search
' dialog replaces theView with that client's notes. _Client and theView are shared state: _Client
' decides which count check btnSelect_Click uses, and theView is indexed by the grid's current row
' to build the CreditNote that is edited or deleted.
Option Explicit On 
Imports OTIISSystemLib
Imports OTIISDBLib.OTIISDataSet
Imports ElmeZo.OTIISException
Imports System.Globalization
Imports System.Data
Imports SASPExceptionLib.SASPException
Imports SASPExceptionLib.frmException
Imports System.ComponentModel
Public Class frmSelectCreditNote
    Inherits System.Windows.Forms.Form

#Region " Private Variable "
    ''' <summary>
    ''' Set by the client search or by validating the code box; Nothing means no client is chosen
    ''' and the site-wide count check applies.
    ''' </summary>
    Private _Client As Client
    Private _CreditNote As CreditNote
    ''' <summary>
    ''' Holds the grid's data source, so the grid's current row index addresses the same rows in
    ''' this view.
    ''' </summary>
    Private theView As DataView
#End Region

#Region "Private Module "
    ''' <summary>
    ''' Clears the client boxes, binds every credit note of the site, then shows the form without
    ''' blocking and puts focus in the client code box.
    ''' </summary>
    Friend Sub ShowAllCreditNotes()
        Me.txtClient.Text = String.Empty
        Me.txtClientName.Text = String.Empty
        theView = Globals.CurrentSite.GetAllCreditNotes()
        Me.dgCreditNote.DataSource = theView
        Me.StatusBarPanel1.Text = "No of Credit Note:" & theView.Count
        Me.StatusBarPanel2.Text = String.Empty
        FormatDataGrid()
        Me.Show()
        Me.txtClient.Focus()
    End Sub
#End Region

#Region "FormatDataGrid"
    ''' <summary>
    ''' Gives each text box column of every table style the site's CultureInfo, so grid dates and
    ''' numbers follow the site rather than the PC.
    ''' </summary>
    Private Sub FormatDataGrid()
        'Format the DataGrid on the basis of current PC's Culture Info
        For Each ts As DataGridTableStyle In dgCreditNote.TableStyles
            For Each tb As DataGridTextBoxColumn In ts.GridColumnStyles
                tb.FormatInfo = Globals.CurrentSite.CultureInfo
            Next
        Next
    End Sub
#End Region

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub


#End Region
    Private Sub dgCreditNote_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgCreditNote.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row; otherwise any cell move
        ' highlights the whole row.
        If Me.dgCreditNote.CurrentRowIndex > -1 Then
            Me.dgCreditNote.Select(Me.dgCreditNote.CurrentRowIndex)
        End If
    End Sub
    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim frmClientSearchDialog As New frmSelectClient
        ' The typed code seeds the search, and the outcome is read from DialogResult once the call
        ' returns.
        frmClientSearchDialog.ShowAllClientsDialog(Me.txtClient.Text.Trim())
        If frmClientSearchDialog.DialogResult = DialogResult.OK Then
            _Client = frmClientSearchDialog.Client
            Me.txtClient.Text = frmClientSearchDialog.Client.ClientCode
            theView = _Client.GetAllCurrentCreditNote
            Me.dgCreditNote.DataSource = theView
            Me.StatusBar1.Panels(0).Text = "No of Credit Note:" & theView.Count
        End If
        Me.txtClient.Focus()
        frmClientSearchDialog.Dispose()
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z in the code box opens the same client search as the button.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        ' Reset first so an empty or unknown code keeps no client from an earlier entry.
        Me._Client = Nothing
        If Me.txtClient.Text.Trim.Length > 0 Then
            ' Codes are looked up upper-cased, so "ab12" is searched as "AB12".
            Me._Client = Globals.CurrentSite.GetClientByCode(Me.txtClient.Text.Trim.ToUpper)
            If Me._Client Is Nothing Then
                Me.StatusBar1.Panels(0).Text = "Client not found in the System"
                Me.txtClient.SelectAll()
                ' Cancelling keeps focus in the box until the code is known or the box is emptied.
                e.Cancel = True
            Else
                Me.txtClientName.Text = Me._Client.CompanyName()
                theView = Me._Client.GetAllCurrentCreditNote()
                Me.dgCreditNote.DataSource = theView
                Me.StatusBar1.Panels(0).Text = "No of Credit Note:" & theView.Count
            End If
        Else
            ' An empty box is accepted and leaves _Client as Nothing.
            e.Cancel = False
        End If
    End Sub

    Private Sub txtClient_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.Validated
        If Not _Client Is Nothing Then
            ' The shown text is upper-cased only after a client was found.
            Me.txtClient.Text = Me.txtClient.Text.ToUpper
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgCreditNote.DoubleClick
        If Me.dgCreditNote.CurrentRowIndex > -1 AndAlso Not theView Is Nothing Then
            If _Client Is Nothing Then
                ' With no client, the site's count is checked, otherwise the client's count; a
                ' count of zero opens no edit form.
                If Globals.CurrentSite.CredtiNoteCount() <> 0 Then
                    Dim frmEdit As New frmCreditNote
                    frmEdit.MdiParent = Me.MdiParent
                    Dim _CreditNote As New CreditNote(Me.theView(Me.dgCreditNote.CurrentRowIndex).Row)
                    frmEdit.ShowEdit(_CreditNote)
                End If
            ElseIf _Client.CreditNoteCount() <> 0 Then
                Dim frmEdit As New frmCreditNote
                frmEdit.MdiParent = Me.MdiParent
                Dim _CreditNote As New CreditNote(Me.theView(Me.dgCreditNote.CurrentRowIndex).Row)
                frmEdit.ShowEdit(_CreditNote)
            End If
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgCreditNote.CurrentRowIndex > -1 Then
            ' Button2 makes No the default answer.
            If OTIISMessageBox.Show("Are you sure to delete the selected credit note?", "Delete Credit Note", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                Dim _CreditNote As New CreditNote(Me.theView(Me.dgCreditNote.CurrentRowIndex).Row)
                ' The selected row is wrapped in a CreditNote and deleted through it.
                _CreditNote.Delete()
            End If
        End If
    End Sub


End Class
