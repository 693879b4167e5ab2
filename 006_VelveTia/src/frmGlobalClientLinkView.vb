' Shows the client links of one global client in a grid and lets the user add or remove links.
' ShowClientLink must be called first. It stores the global client, fills the name and ID boxes,
' binds the grid to the view the client returns and shows the form. Add and remove each pass the
' change to the stored global client and rebind the grid to the DataView it returns, so theView
' always matches what the grid shows. Each action updates the row count in the status bar, logs
' any exception and shows its message, and restores the cursor in Finally.
Option Strict On
Option Explicit On 

Imports ValbeRel
Imports ElmeZo

Public Class frmGlobalClientLinkView
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Private _GlobalClient As OTIISSystemLib.GlobalClient
    ''' <summary>
    ''' The view currently bound to the grid. Grid row indexes are looked up in it, so it is
    ''' replaced every time the data source is.
    ''' </summary>
    Private theView As DataView

    Private ReadOnly Property MyGlobalClient() As OTIISSystemLib.GlobalClient
        Get
            Return _GlobalClient
        End Get
    End Property

#Region " Public Method "
    Friend Sub ShowClientLink(ByVal GlobalClient As OTIISSystemLib.GlobalClient)
        Try
            Cursor = Cursors.WaitCursor
           
                ' The field must be set before anything reads MyGlobalClient, which only returns
                ' this field.
                _GlobalClient = GlobalClient
                txtGlobalClientName.Text = MyGlobalClient.Description
                txtGlobalID.Text = MyGlobalClient.GlobalID
                theView = MyGlobalClient.GetAllGlobalClientLink
                dgClientLinkView.DataSource = theView

                Me.Show()
            
                Me.StatusBarPanel1.Text = "No of Data:" & theView.Count

            Catch ex As Exception
                LogErr(ex.ToString)
                OTIISMessageBox.Show(ex.Message, "Error in loading Global Client Data", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Finally
                Cursor = Cursors.Default
            End Try
    End Sub
#End Region


    Private Sub dgClientLinkView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgClientLinkView.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row, as with an empty view. Otherwise
        ' the whole row is highlighted, so the user sees which link Remove will act on.
        If dgClientLinkView.CurrentRowIndex > -1 Then
            dgClientLinkView.Select(dgClientLinkView.CurrentRowIndex)
        End If
    End Sub

    Private Sub FormatDataGrid()

        ' Only DataGridTextBoxColumn styles get the current site's culture, so their values are
        ' formatted by its rules. Other column kinds keep their own formatting.
        For Each tblstyle As DataGridTableStyle In dgClientLinkView.TableStyles
            For Each objColumn As Object In tblstyle.GridColumnStyles
                If TypeOf objColumn Is DataGridTextBoxColumn Then
                    CType(objColumn, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                End If
            Next
        Next

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Dispose()
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        ' Nothing happens without a current row. The index is valid for theView because the grid
        ' is bound to that same view.
        If dgClientLinkView.CurrentRowIndex > -1 Then
            Try
                Cursor = Cursors.WaitCursor
                ' Button2 (No) is the default, so pressing Enter does not remove the link.
                If OTIISMessageBox.Show("Are you sure you wish to remove this client from the list?", "Remove Global Link", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    ' The selected DataRowView's Row is cast to the typed view row and wrapped in
                    ' a GlobalClientLink. The view returned after removal replaces the old one.
                    theView = MyGlobalClient.RemoveGlobalClientLink(New OTIISSystemLib.GlobalClientLink(CType(theView.Item(dgClientLinkView.CurrentRowIndex).Row, OTIISDBLib.GlobalClientLinkDataSet.view_GlobalClientLinkRow)))
                    dgClientLinkView.DataSource = theView
                    Me.StatusBarPanel1.Text = "No of Data:" & theView.Count
                End If
            Catch ex As Exception
                LogErr(ex.ToString)
                OTIISMessageBox.Show(ex.Message, "Error in removing Global Link", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Finally
                Cursor = Cursors.Default
            End Try
        End If

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click


        Dim vwSch As New frmSearchClient
        ' The search starts with an empty string. A link is added only if the dialog closes with
        ' OK, and vwSch.Client is then the chosen client.
        vwSch.ShowClientDialog(String.Empty)
        If vwSch.DialogResult = DialogResult.OK Then

            Try
                Cursor = Cursors.WaitCursor
                theView = MyGlobalClient.AddGlobalClientLink(vwSch.Client)
                dgClientLinkView.DataSource = theView
                Me.StatusBarPanel1.Text = "No of Data:" & theView.Count
                OTIISMessageBox.Show("The global link has successfully updated.", "Remove Global Link", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Catch ex As Exception
                LogErr(ex.ToString)
                OTIISMessageBox.Show(ex.Message, "Error in removing Global Link", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Finally
                Cursor = Cursors.Default
            End Try

        End If

    End Sub
End Class
