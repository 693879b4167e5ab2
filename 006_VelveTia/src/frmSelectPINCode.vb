' Lists PIN codes in a grid bound to a shared DataView, either every PIN code of the current site
' or only those of one client picked by typed code or through a search dialog. Each change of
' client filter replaces theView, rebinds the grid to it and refreshes the status bar count, and
' ListChanged on the view keeps that count current after deletions. ShowPINCode fills the view and
' must run before anything reads theView. Add and edit open a separate PIN code form as a sibling
' MDI child, while delete acts on the bound row directly.
Imports OTIISSystemLib.Common
Imports OTIISSystemLib.Currency
Imports OTIISDataSet = OTIISDBLib.OTIISDataSet
Imports DataView = System.Data.DataView
Imports ControlChars = Microsoft.VisualBasic.ControlChars
Imports System.ComponentModel
Partial Public Class frmSelectPINCode

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub

#Region "Data"

    ''' <summary>
    ''' Declared WithEvents so its ListChanged handler follows whichever view is currently assigned;
    ''' each rebind swaps this reference.
    ''' </summary>
    Private WithEvents theView As DataView
    ''' <summary>
    ''' Client whose PIN codes are shown; Nothing means the site-wide list.
    ''' </summary>
    Private _Client As OTIISSystemLib.Client

#End Region

#Region "Functions/ subs"
    ''' <summary>
    ''' Clears the client fields, binds all site PIN codes, then shows the form, so the status bar
    ''' never reads an unassigned view.
    ''' </summary>
    Friend Sub ShowPINCode()
        txtClient.Text = ""
        txtClientName.Text = ""
        theView = CurrentSite.GetAllPINCode
        dgPINCode.DataSource = theView
        UpdateStatusBar()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Fires when rows are added to or removed from the view, e.g. after a delete, so the count
    ''' stays accurate.
    ''' </summary>
    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs) Handles theView.ListChanged
        UpdateStatusBar()
    End Sub

    Private Sub UpdateStatusBar()
        ' A view holding 12 rows shows "No of PIN Code: 12".
        StatusBarPanel1.Text = "No of PIN Code: " & theView.Count
    End Sub

    ''' <summary>
    ''' Gives text columns of existing table styles the site culture so values format per site;
    ''' styles added later are unaffected.
    ''' </summary>
    Private Sub FormatDataGrid()

        For Each tableStyle As DataGridTableStyle In dgPINCode.TableStyles
            For Each columnStyle As Object In tableStyle.GridColumnStyles
                If TypeOf columnStyle Is DataGridTextBoxColumn Then
                    DirectCast(columnStyle, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                End If
            Next
        Next

    End Sub

#End Region

#Region "Event Handlers "

    ''' <summary>
    ''' Seeds the search dialog with the typed text; only an OK result switches the grid to that
    ''' client's PIN codes.
    ''' </summary>
    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim frm As New frmSelectClient
        frm.ShowAllClientsDialog(txtClient.Text.Trim)
        If frm.DialogResult = DialogResult.OK Then
            _Client = frm.Client
            txtClient.Text = frm.Client.ClientCode
            theView = _Client.GetAllPINCode
            dgPINCode.DataSource = theView
            txtClient.Focus()
            UpdateStatusBar()
        End If
        txtClient.Focus()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Alt+Z and F5 are both shortcuts for the client search; the two checks are independent.
    ''' </summary>
    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Check to see if the Alt + Z keys are pressed
        If e.Alt And (e.KeyCode = Keys.Z) Then
            btnSearchClient_Click(sender, e)
        End If

        ' Check to see if the F5 key is pressed
        If e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Emptying the box drops the client filter and restores the site-wide list.
    ''' </summary>
    Private Sub txtClient_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        If txtClient.Text.Trim.Length = 0 Then
            _Client = Nothing
            txtClientName.Text = ""
            theView = CurrentSite.GetAllPINCode
            dgPINCode.DataSource = theView
            UpdateStatusBar()
        End If
    End Sub

    ''' <summary>
    ''' Looks the code up in upper case; an unknown code cancels validation, keeping focus in the
    ''' box until a valid code is entered or the box is cleared.
    ''' </summary>
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        If txtClient.Text.Trim.Length > 0 Then
            _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
            If _Client Is Nothing Then
                StatusBarPanel1.Text = "Client not found in the System"
                txtClient.SelectAll()
                txtClient.Focus()
                e.Cancel = True
            Else
                txtClient.Text = _Client.ClientCode
                txtClientName.Text = _Client.CompanyName
                theView = _Client.GetAllPINCode
                dgPINCode.DataSource = theView
                UpdateStatusBar()
            End If
        Else
            e.Cancel = False
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The client is re-resolved from the current text; if none matches, the add form opens
        ' without a preset client.
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim)
        Dim frm As New frmPINCode
        frm.MdiParent = MdiParent
        If _Client Is Nothing Then
            frm.ShowAdd()
        Else
            frm.ShowAdd(_Client)
        End If
    End Sub

    ''' <summary>
    ''' Also handles grid double-clicks; a row index of -1 means no row is current. The grid index
    ''' is used directly on theView, which the grid is bound to.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgPINCode.DoubleClick
        If dgPINCode.CurrentRowIndex > -1 Then
            Dim frm As New frmPINCode
            frm.MdiParent = MdiParent
            frm.ShowEdit(New OTIISSystemLib.PINCode(DirectCast(theView(dgPINCode.CurrentRowIndex).Row, OTIISDataSet.tblPINCodeRow)))
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgPINCode.CurrentRowIndex > -1 Then
            If OTIISMessageBox.Show("Are you sure you wish to remove this PIN Code?", "Remove PIN Code", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' Deleting the underlying row removes it from the view, which raises ListChanged
                ' and updates the count.
                theView(dgPINCode.CurrentRowIndex).Row.Delete()
            End If
        Else
            'nothing to delete
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

End Class
