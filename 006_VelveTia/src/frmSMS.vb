Imports OTIISSystemLib

''' <summary>
''' Sends an SMS through the site's SMS gateway and lists the messages sent from the site.
''' </summary>
Public Class frmSMS

    Friend Sub ShowSMS()
        LoadSMS()
        Show()
    End Sub

    Private Sub LoadSMS()
        Dim theView As DataView = CurrentSite.GetAllSMS()
        dgList.DataSource = theView
        ' The count comes from the view, so it matches the rows the grid shows.
        lblStatus.Text = "No of Messages: " & theView.Count
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        ' Allows an optional leading plus, then 6 to 20 digits or spaces. For example "+12 345
        ' 678" passes, while "123-456" fails on the hyphen.
        If Not System.Text.RegularExpressions.Regex.IsMatch(txtMobile.Text.Trim, "^\+?[0-9 ]{6,20}$") Then
            lblStatus.Text = "Please enter a valid mobile number"
            txtMobile.Focus()
        ElseIf txtMessage.Text.Trim.Length = 0 Then
            lblStatus.Text = "Please enter the message"
            txtMessage.Focus()
        Else
            Try
                Me.Cursor = Cursors.WaitCursor
                CurrentSite.SendSMS(txtMobile.Text.Trim, txtMessage.Text.Trim)
                ' The message is cleared and the list reloaded only after SendSMS returns. On an
                ' exception the text stays so it can be sent again.
                txtMessage.Text = String.Empty
                LoadSMS()
            Catch ex As Exception
                ' An exception from the send or from the reload is logged, and the form shows it
                ' as a gateway failure.
                LogErr(ex.ToString)
                lblStatus.Text = "The SMS gateway could not be reached"
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
