' Lists online virtual office sales prospects for a date range and search text, and lets the user
' view, activate, email, delete or turn a selected prospect into a client. ShowClientDialog
' prepares the filters, runs the first search and opens the form modally. SearchOnlineApplication
' reloads the shared DataView theView and rebinds the grid. Each action handler rebuilds a
' VirtualApplication from the current grid row of theView, so the grid and theView must stay bound
' to each other.
Imports OTIISSystemLib
Imports OTIISDBLib.VOProsectClientDataSet

Public Class frmSelectOnlineSaleProspect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the latest search result. It is Nothing until the first search succeeds, and the
    ''' grid's row indexes map directly onto it.
    ''' </summary>
    Private theView As DataView
    ''' <summary>
    ''' NoDialog is the enum's zero value, so the field stays NoDialog unless ShowClientDialog sets
    ''' Dialog.
    ''' </summary>
    Private CurrentMode As Mode

    Private Enum Mode
        NoDialog
        Dialog
    End Enum

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Entry point for modal use. It must set the mode and filters before the first search so the
    ''' search reads a valid date range.
    ''' </summary>
    Friend Sub ShowClientDialog()

        CurrentMode = Mode.Dialog

        txtCriteria.Text = String.Empty
        StatusBarPanel1.Text = String.Empty
        StatusBarPanel1.Text = "No of online virtual office application found : 0"

        ' The range runs from one month ago to tomorrow, both at midnight, so records from all of
        ' today fall inside it.
        dtpTo.Value = Today.AddDays(1).Date
        dtpFrom.Value = Today.AddMonths(-1).Date

        ' Setting SelectedIndex here raises cboStatus_SelectedIndexChanged, which updates the
        ' status bar before any search has filled theView.
        LoadStatusFilter()

        txtCriteria.Focus()
        txtCriteria.SelectAll()

        ' The first search runs before the date handlers are attached.
        SearchOnlineApplication()

        btnActivate.Visible = CurrentUser.IsPowerAdmin

        ' The handlers are attached only after the dates above are set, so those assignments do
        ' not start extra searches. From here on, each date change reloads the grid.
        AddHandler dtpFrom.ValueChanged, AddressOf dtpFrom_ValueChanged
        AddHandler dtpTo.ValueChanged, AddressOf dtpTo_ValueChanged

        ShowDialog()

    End Sub

    ''' <summary>
    ''' Gives every text box column in the grid's table styles the site culture, so dates and
    ''' numbers are formatted for that site.
    ''' </summary>
    Private Sub FormatDataGrid()

        Dim CS As DataGridTableStyle
        Dim CC As DataGridTextBoxColumn

        For Each CS In dgProspect.TableStyles
            For Each CC In CS.GridColumnStyles
                If TypeOf CC Is DataGridTextBoxColumn Then
                    CC.FormatInfo = CurrentSite.CultureInfo
                End If
            Next
        Next
    End Sub

    Private Sub LoadStatusFilter()

        ' Only one fixed entry is loaded, so the combo box never offers another choice.
        cboStatus.Items.Clear()
        cboStatus.Items.Add(" - New Online Sales -")
        cboStatus.SelectedIndex = 0

    End Sub

    Private Sub cboStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStatus.SelectedIndexChanged
        ApplyFilter()
    End Sub

    Private Sub dtpFrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SearchOnlineApplication()
    End Sub

    Private Sub dtpTo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SearchOnlineApplication()
    End Sub

    ''' <summary>
    ''' Despite its name, this does not filter the rows. It only writes the row count of theView to
    ''' the status bar, or zero when no search has succeeded.
    ''' </summary>
    Private Sub ApplyFilter()

        If theView Is Nothing Then
            StatusBarPanel1.Text = "No of online virtual office application found: 0"
        Else
            StatusBarPanel1.Text = "No of online virtual office application found: " & theView.Count
        End If
    End Sub

    ''' <summary>
    ''' Highlights the whole current row. It enables Activate only for accounts that are not yet
    ''' activated, and Create Client only for accounts that are.
    ''' </summary>
    Private Sub dgProspect_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProspect.CurrentCellChanged

        If dgProspect.CurrentRowIndex > -1 Then
            dgProspect.Select(dgProspect.CurrentRowIndex)
            Dim VirtualApp As New VirtualApplication(DirectCast(theView(dgProspect.CurrentRowIndex).Row, view_NewVOProspectClientRow))


            btnActivate.Enabled = Not VirtualApp.IsActivated
            btnCreateClient.Enabled = VirtualApp.IsActivated

        End If
    End Sub
    Private Sub txtCriteria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown

        If e.KeyCode = Keys.Enter Then
            SearchOnlineApplication()
        End If

    End Sub
    ''' <summary>
    ''' Reloads theView from the trimmed search text and the date-only bounds, then rebinds the
    ''' grid. Any exception is logged and shown, and the Finally block always restores the cursor.
    ''' </summary>
    Private Sub SearchOnlineApplication()

        Try
            Cursor = Cursors.WaitCursor
            Dim DG As Integer = -1

            ' The row index is saved before rebinding so the same position can be selected again
            ' afterwards.
            DG = dgProspect.CurrentRowIndex

            theView = CurrentSite.GetAllVOProspects(txtCriteria.Text.Trim, dtpFrom.Value.Date, dtpTo.Value.Date)

            dgProspect.DataSource = theView

            ' The saved position is restored only when it was above zero.
            If DG > 0 Then
                dgProspect.CurrentRowIndex = DG
            End If

            ApplyFilter()

        Catch ex As Exception
            LogErr(ex.ToString)

            OTIISMessageBox.Show(ex.Message, "Error in Online Sales Search", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        Finally
            Cursor = System.Windows.Forms.Cursors.Default
        End Try

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        SearchOnlineApplication()
    End Sub

    ''' <summary>
    ''' A form shown through ShowDialog is left for its caller to dispose. In NoDialog mode the form
    ''' disposes itself after closing.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Close()
        If CurrentMode = Mode.NoDialog Then
            MyBase.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when a grid row is current. Otherwise it writes a prompt to the status
    ''' bar.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If dgProspect.CurrentRowIndex > -1 Then
            Return True
        Else
            StatusBarPanel1.Text = "Please select client"
            Return False
        End If
    End Function

    ''' <summary>
    ''' Handles both the button and a double-click on the grid. It refuses accounts that are not
    ''' activated or that are already clients, and only then runs the setup wizard, which is
    ''' disposed when it returns.
    ''' </summary>
    Private Sub btnCreateClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateClient.Click, dgProspect.DoubleClick

        If dgProspect.CurrentRowIndex > -1 Then
            Dim CurrentVirtualApp As New VirtualApplication(DirectCast(theView(dgProspect.CurrentRowIndex).Row, view_NewVOProspectClientRow))

            If Not CurrentVirtualApp.IsActivated Then
                OTIISMessageBox.Show("This new user account is not activated yet by the customer", "Account Not Active", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Exit Sub
            ElseIf CurrentVirtualApp.IsClientAlready Then
                OTIISMessageBox.Show("This sale data is already processed as O.T.I.I.S Client before", "Already Client", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If

            Dim frmSetUp As New frmOnlineVirtualSetUpWizard

            frmSetUp.ShowWizard(CurrentVirtualApp)

            frmSetUp.Dispose()

        End If

    End Sub

    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click

        If dgProspect.CurrentRowIndex > -1 Then
            ' Button1 is Yes, so Yes is the default answer to this confirmation.
            If OTIISMessageBox.Show("Customer has not activated this account, are you really sure to activate on behalf of YOUR CLIENT?", "Account Activation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1) = DialogResult.No Then Exit Sub
            Dim CurrentVirtualApp As New VirtualApplication(DirectCast(theView(dgProspect.CurrentRowIndex).Row, view_NewVOProspectClientRow))

            ' Activation state is checked again on a fresh VirtualApplication, even though the
            ' button is enabled only for rows that are not activated.
            If CurrentVirtualApp.IsActivated Then
                OTIISMessageBox.Show("This new user account is already activated by the customer", "Account Active", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Exit Sub
            Else
                ' A False result from ActivateProspect is reported as the account already being
                ' activated.
                If CurrentSite.ActivateProspect(CurrentVirtualApp) Then
                    ' Because AndAlso short-circuits, the register-phone question is asked only
                    ' when an extension is assigned but not yet activated.
                    If CurrentVirtualApp.IsExtensionAssigned AndAlso Not CurrentVirtualApp.IsExtensionActivated AndAlso _
                        OTIISMessageBox.Show("The new user purchased extension number , however it is not yet activated." & vbCrLf & _
                                      "Do you wish to register extension " & CurrentVirtualApp.ExtensionNo & "?", "Register Phone", MessageBoxButtons.YesNo, _
                                      MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then

                        Dim frmPhone As New frmRegisterPhone

                        frmPhone.ShowRegisteredPhone(CurrentVirtualApp)

                    End If

                    ' Refreshes the grid after a successful activation, whatever the answer about
                    ' the phone, so the activation state and button states are up to date.
                    SearchOnlineApplication()
                Else
                    OTIISMessageBox.Show("This new user account is already activated by the customer", "Account Active", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If


            End If
        End If
    End Sub

    ''' <summary>
    ''' Both branches send the same email. They differ only in the warning text, and each defaults
    ''' to No (Button2) so that pressing Enter does not send.
    ''' </summary>
    Private Sub btnSendActivationEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendActivationEmail.Click

        If dgProspect.CurrentRowIndex > -1 Then
            Dim CurrentVirtualApp As New VirtualApplication(DirectCast(theView(dgProspect.CurrentRowIndex).Row, view_NewVOProspectClientRow))

            If CurrentVirtualApp.IsActivated Then

                If OTIISMessageBox.Show("This new user account is already activated by the customer, do you still wish to send activation email anyway?", "Account Active", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                    CurrentSite.SendActivationEmail(CurrentVirtualApp.ProspectID, CurrentVirtualApp.LanguageID)

                End If
            Else
                If OTIISMessageBox.Show("Do you wish to send activation email?", "Send Activation Email", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                    CurrentSite.SendActivationEmail(CurrentVirtualApp.ProspectID, CurrentVirtualApp.LanguageID)

                End If

            End If


        End If
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        Dim frmClientProp As frmOnlineSaleProspect

        If dgProspect.CurrentRowIndex > -1 Then
            Dim CurrentVirtualApp As New VirtualApplication(DirectCast(theView(dgProspect.CurrentRowIndex).Row, view_NewVOProspectClientRow))

            frmClientProp = New frmOnlineSaleProspect
            frmClientProp.ShowVirtualApp(CurrentVirtualApp)

            ' The list is reloaded only when the prospect form reports OK.
            If frmClientProp.DialogResult = DialogResult.OK Then
                SearchOnlineApplication()
            End If

            frmClientProp.Dispose()

        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation with Yes as the default, then deletes the prospect behind the current
    ''' row.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgProspect.CurrentRowIndex > -1 Then
            If OTIISMessageBox.Show("Are you sure you wish to delete this online sales record?", _
                                    "Achieve Online Sales Data", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, _
                                    MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                Dim CurrentVirtualApp As New VirtualApplication(DirectCast(theView(dgProspect.CurrentRowIndex).Row, view_NewVOProspectClientRow))
                CurrentVirtualApp.Delete()
            End If
        End If
    End Sub
End Class
