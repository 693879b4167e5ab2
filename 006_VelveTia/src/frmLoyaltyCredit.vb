' Lets the user manually add loyalty credit points to a client for a chosen month.
' ShowLoyaltyCredit fills the period list, pre-fills the client if one is given, clears the inputs
' and shows the form. The client can be typed in or picked through the search dialog, opened by
' the button, Alt+Z or F5. On OK, ValidateEntry looks the client up again from the code box and
' checks the credit and the note. After a Yes/No confirmation, the amount is posted through
' CurrentSite.AddLoyaltyCreditPoint and the form closes with OK, with _Client carrying the client
' between these steps.
Imports OTIISSystemLib

Public Class frmLoyaltyCredit

    Private _Client As Client
    Private _PeriodList As ArrayList

#Region " Private Properties "

    ''' <summary>
    ''' Gives the selected combo text, which is a year-plus-two-digit-month code built by
    ''' LoadPeriodList.
    ''' </summary>
    Private ReadOnly Property SelectedPeriodCode() As String
        Get
            Return CStr(cboPeriod.SelectedItem)
        End Get
    End Property

#End Region

#Region " Public Methods "

    ''' <summary>
    ''' Passing Nothing opens the form with an empty client box.
    ''' </summary>
    Friend Sub ShowLoyaltyCredit(ByVal Client As Client)
        LoadPeriodList()
        txtClient.Text = String.Empty
        txtClientName.Text = String.Empty
        If Client IsNot Nothing Then
            _Client = Client
            txtClient.Text = Client.ClientCode
            txtClientName.Text = Client.CompanyName
        End If
        txtLoyaltyCredit.Text = String.Empty
        StatusBarPanel1.Text = String.Empty
        txtNote.Text = String.Empty
        Me.Show()
        txtLoyaltyCredit.SelectAll()
        txtLoyaltyCredit.Focus()
    End Sub

    Private Sub LoadPeriodList()
        _PeriodList = New ArrayList
        Dim currentPeriod As Date
        Dim intCookie As Integer
        ' Counting starts from the start date of the site's open period.
        currentPeriod = CurrentSite.GetOpenPeriod.StartDate


        ' Builds 24 codes, newest first, where Format "00" pads the month; a start in month 3 of
        ' year Y gives Y & "03", then Y & "02", Y & "01", then the previous year's "12".
        For intCookie = 0 To 23
            _PeriodList.Add(currentPeriod.Year & Format(currentPeriod.Month, "00"))
            currentPeriod = currentPeriod.AddMonths(-1)
        Next
        For intCookie = 0 To _PeriodList.Count - 1
            cboPeriod.Items.Add(CStr(_PeriodList(intCookie)))
        Next

        ' Index 0 is the open period itself, so it is the default.
        cboPeriod.SelectedIndex = 0

    End Sub

#End Region

#Region " Private Methods "

    Private Sub btnSearchClient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click

        Dim objfrmSelectClient As frmSelectClient
        Dim strClientCode As String

        strClientCode = String.Empty

        ' Only a code that matches no client is handed to the dialog as search text; a code that
        ' already resolves is not passed on.
        If CurrentSite.GetClientByCode(txtClient.Text.Trim) Is Nothing Then
            strClientCode = txtClient.Text.Trim
        End If


        objfrmSelectClient = New frmSelectClient
        objfrmSelectClient.ShowAllClientsDialog(strClientCode)

        ' Cancelling keeps the current client and text, and the dialog is disposed either way.
        If objfrmSelectClient.DialogResult = DialogResult.OK Then
            _Client = objfrmSelectClient.Client
            txtClient.Text = objfrmSelectClient.Client.ClientCode
            txtClientName.Text = objfrmSelectClient.Client.CompanyName
            txtLoyaltyCredit.SelectAll()
            txtLoyaltyCredit.Focus()
        End If
        objfrmSelectClient.Dispose()

    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown

        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)

        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Function ValidateEntry() As Boolean


        If txtClient.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter client code"
            txtClient.Focus()
            Return False
        Else
            ' Looks the client up again from the text box, so the code on screen wins over any
            ' earlier selection.
            _Client = CurrentSite.GetClientByCode(txtClient.Text)
            If _Client Is Nothing Then
                StatusBarPanel1.Text = "Client Not Found"
                txtClient.SelectAll()
                txtClient.Focus()
                Return False
            End If
        End If

        ' Checks run in order (empty, non-numeric, zero), and the first failure sets the status
        ' message and focus and stops validation.
        If txtLoyaltyCredit.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter valid loyalty Credit"
            txtLoyaltyCredit.Focus()
            Return False
        ElseIf Not IsNumeric(txtLoyaltyCredit.Text.Trim) Then
            StatusBarPanel1.Text = "loyalty Credit must be numeric value"
            txtLoyaltyCredit.SelectAll()
            txtLoyaltyCredit.Focus()
            Return False
        ElseIf Val(txtLoyaltyCredit.Text) = 0 Then
            StatusBarPanel1.Text = "Loyalty Credit value cannot be zero"
            txtLoyaltyCredit.SelectAll()
            txtLoyaltyCredit.Focus()
            Return False
        End If

        If txtNote.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Note cannot be blank"
            txtNote.SelectAll()
            txtNote.Focus()
            Return False
        End If

        Return True

    End Function

    Private Sub txtLoyaltyCredit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLoyaltyCredit.KeyPress
        ValidateDecimalKeyPress(sender, e, False)

        ' ValidateDecimalKeyPress marks rejected keys as Handled, and the status bar then explains
        ' the rejection.
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If ValidateEntry() Then
            ' The No button is the default, and any answer other than No goes ahead.
            If OTIISMessageBox.Show("Are you sure to manually update Loyalty Credit Point?", "Update Loyalty Credit", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.No Then
                ' The amount passes through FormatDecimalValue and is posted with the selected
                ' period code and the client resolved in ValidateEntry.
                CurrentSite.AddLoyaltyCreditPoint(CurrentSite.FormatDecimalValue(txtLoyaltyCredit.Text), SelectedPeriodCode, _Client, txtNote.Text)
                Me.DialogResult = DialogResult.OK
                Me.Close()

            End If
        End If
    End Sub

#End Region

End Class
