' Lists one kind of external billing transaction for the current site in a grid, lets the user
' narrow the list to one client, and deletes the selected transaction. ShowExternalTransactions
' must run first, because it sets CurrentMode and theView, which every client and delete handler
' uses. Client filtering replaces theView.RowFilter with a client chosen in frmSelectClient or a
' typed code resolved through CurrentSite.GetClientByCode. The status bar count is refreshed after
' each filter change. Deletion reads the grid's current row through theView and refuses amounts
' above the site limit for the current mode.
Imports System.ComponentModel
Imports ValbeRel
Imports OTIISSystemLib
Imports OtiisDBLib.OTIISDataSet
Imports ElmeZo
Imports SASPExceptionLib
Imports ValbeRel.Common.Collection


Public Class frmSelectExternalTransaction
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


   ''' <summary>
   ''' Shared by all handlers. Each RowFilter assignment replaces the previous one, so the view
   ''' shows either the site's rows or one client's rows, never both conditions together.
   ''' </summary>
   Private theView As DataView
   Private _Client As Client
   ''' <summary>
   ''' Decides which typed row btnDelete casts the current view row to, so it must match the table
   ''' loaded into theView.
   ''' </summary>
   Private CurrentMode As Mode

   ''' <summary>
   ''' FormatDataGrid runs before binding so the columns use the site's culture. Only the
   ''' CallBilling and InternetBilling types load a view.
   ''' </summary>
   Friend Sub ShowExternalTransactions(ByVal TransType As OTIISExternalTransType)
      FormatDataGrid()
      Select Case TransType
         Case OTIISSystemLib.OTIISExternalTransType.CallBilling
            CurrentMode = Mode.CallBilling
            theView = CurrentSite.GetAllCallBililngTransaction()
            ' The first table style applies only when its MappingName equals the bound table's
            ' name. Otherwise the grid falls back to default columns.
            dgExternalTransaction.TableStyles(0).MappingName = theView.Table.TableName
            dgExternalTransaction.DataSource = theView
         Case OTIISSystemLib.OTIISExternalTransType.InternetBilling
            CurrentMode = Mode.InternetBilling
            theView = CurrentSite.GetAllExternalTransaction()
            dgExternalTransaction.TableStyles(0).MappingName = theView.Table.TableName
            dgExternalTransaction.DataSource = theView
      End Select
      ' If the box held text, clearing it raises TextChanged, which resets the filter to the
      ' current site.
      txtClient.Text = ""
      txtClientName.Text = ""
      StatusBarPanel1.Text = "No of External Transactions: " & CStr(theView.Count)
      Show()
   End Sub

  Private Enum Mode
    CallBilling
    InternetBilling
  End Enum
   Private Sub dgExternalTransaction_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgExternalTransaction.CurrentCellChanged
      ' Highlights the whole row on every cell move so the visible selection is the row btnDelete
      ' acts on. CurrentRowIndex is -1 when the grid has no current row.
      If dgExternalTransaction.CurrentRowIndex > -1 Then
         dgExternalTransaction.Select(dgExternalTransaction.CurrentRowIndex)
      End If
   End Sub


   ''' <summary>
   ''' Every text column of every table style formats its values with the site's culture.
   ''' </summary>
   Private Sub FormatDataGrid()
      Dim TableStyles As DataGridTableStyle
      Dim Col As DataGridTextBoxColumn
      For Each TableStyles In dgExternalTransaction.TableStyles
         For Each Col In TableStyles.GridColumnStyles
            Col.FormatInfo = CurrentSite.CultureInfo
         Next
      Next
   End Sub

#End Region


   Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
      Dim frm As New frmSelectClient
      frm.ShowAllClientsDialog(txtClient.Text.Trim)
      ' The site filter is restored before the result is checked, so a cancelled search shows all
      ' of the site's transactions again.
      theView.RowFilter = "SiteID='" & CurrentSite.SiteID & "'"

      If frm.DialogResult = DialogResult.OK Then
         _Client = frm.Client
         txtClient.Text = frm.Client.ClientCode
         txtClient.SelectAll()
         txtClientName.Text = _Client.CompanyName
         theView.RowFilter = "ClientID='" & _Client.ClientID & "'"
      End If

      dgExternalTransaction.DataSource = theView
      StatusBarPanel1.Text = "No of Transactions:" & CStr(theView.Count)
      frm.Dispose()
      txtClient.SelectAll()
      txtClient.Focus()
   End Sub

   Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
      ' Alt+Z and F5 both open the client search as shortcuts.
      If e.Alt And (e.KeyCode = Keys.Z) Then btnSearchClient_Click(sender, e)
      If e.KeyCode = Keys.F5 Then btnSearchClient_Click(sender, e)
   End Sub
   ''' <summary>
   ''' Never cancels focus. Empty text keeps the site filter. An unknown code shows a message and
   ''' exits with the site filter still applied. A known code is looked up in upper case and filters
   ''' the view to that client.
   ''' </summary>
   Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
      _Client = Nothing
      theView.RowFilter = "SiteID='" & CurrentSite.SiteID & "'"

      If txtClient.Text.Trim.Length <= 0 Then
         e.Cancel = False
      Else
         _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)

         If _Client Is Nothing Then
            StatusBar1.Panels(0).Text = "Client not found in the System"
            txtClientName.Text = ""
            Exit Sub
         Else
            txtClientName.Text = _Client.CompanyName

            theView.RowFilter = "ClientID='" & _Client.ClientID & "'"

            dgExternalTransaction.DataSource = theView
            StatusBarPanel1.Text = "No of Transactions:" & CStr(theView.Count)
         End If
      End If
      StatusBarPanel1.Text = "No of Transactions:" & CStr(theView.Count)

   End Sub
   Private Sub txtClient_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.Validated
      'Re-format the Client Name in case the Auto-complete function is used
      'To keep the format of the code in upper case
      If _Client IsNot Nothing Then txtClient.Text = txtClient.Text.ToUpper
   End Sub
   ''' <summary>
   ''' Filters while typing, but the lookup uses the text as typed, without upper-casing. Text that
   ''' matches no client leaves the previous _Client and filter in place.
   ''' </summary>
   Private Sub txtClient_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
      'Bind the Client information to the control
      If txtClient.Text.Trim.Trim.Length = 0 Then
         _Client = Nothing
         txtClientName.Text = ""
         theView.RowFilter = "SiteID='" & CurrentSite.SiteID & "'"
         StatusBarPanel1.Text = "No of Transactions:" & CStr(theView.Count)
      Else
         If CurrentSite.GetClientByCode(txtClient.Text.Trim) IsNot Nothing Then
            _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim)
            txtClientName.Text = _Client.CompanyName
            theView.RowFilter = "ClientID='" & _Client.ClientID & "'"
            StatusBarPanel1.Text = "No of Transactions:" & CStr(theView.Count)

         End If

      End If
   End Sub

   ''' <summary>
   ''' Close is followed by Dispose because the form was opened with Show, not as a dialog.
   ''' </summary>
   Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
      Close()
      Dispose()
   End Sub

   Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
      ' The grid's row index is used as an index into theView. This holds because the grid is
      ' bound to that view, so grid rows follow the view's sort and filter.
      If dgExternalTransaction.CurrentRowIndex > -1 Then
         Select Case CurrentMode
            Case Mode.CallBilling
               Dim Trans As New CallBillingTransaction(CType(theView.Item(dgExternalTransaction.CurrentRowIndex).Row, OtiisDBLib.OTIISDataSet.tblCallBillingTransactionRow))
               ' With a limit of 100, an amount of 150 is refused outright. An amount of 80
               ' reaches the confirmation prompt, whose default button is No.
               If Trans.BillingAmount > CurrentSite.CallTransactionLimit Then
                  OTIISMessageBox.Show("This transaction cannot be removed, please contact billing team in the Head Office", "External Transactions", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                  Exit Sub
               End If
               If OTIISMessageBox.Show("This transaction cannot be entered by this application." & vbNewLine _
                  & "Are you sure to delete this transaction? ", "Delete Transaction", _
                  MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                  Trans.Delete()
               End If
            Case Mode.InternetBilling
               ' Same flow as the call billing branch, but the row is cast to the external
               ' transaction row type and checked against the internet usage limit.
               Dim Trans As New ExternalTransaction(CType(theView.Item(dgExternalTransaction.CurrentRowIndex).Row, OtiisDBLib.OTIISDataSet.tblExternalTransactionRow))
               If Trans.BillingAmount > CurrentSite.InternetUsageTransactionLimit Then
                  OTIISMessageBox.Show("This transaction cannot be removed, please contact billing team in the Head Office", "External Transactions", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                  Exit Sub
               End If
               If OTIISMessageBox.Show("This transaction cannot be entered by this application." & vbNewLine _
                  & "Are you sure to delete this transaction? ", "Delete Transaction", _
                  MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                  ' Unlike the call billing branch, Delete is called here with True.
                  Trans.Delete(True)
               End If

         End Select

      End If

   End Sub
End Class
