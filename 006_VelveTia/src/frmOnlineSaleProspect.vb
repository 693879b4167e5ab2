Imports OTIISSystemLib

''' <summary>
''' Shows an online virtual-office application. Delete removes it and reports DialogResult.OK
''' so that the list reloads.
''' </summary>
Public Class frmOnlineSaleProspect

    ''' <summary>
    ''' The application shown by the last ShowVirtualApp call; btnDelete_Click deletes this same
    ''' object.
    ''' </summary>
    Private _App As VirtualApplication

    ''' <summary>
    ''' Fills every box before ShowDialog, which blocks until the form closes, so the caller reads
    ''' DialogResult afterwards to decide whether to reload.
    ''' </summary>
    Friend Sub ShowVirtualApp(ByVal theApp As VirtualApplication)
        _App = theApp
        txtOrderNo.Text = theApp.OrderNo
        txtCompany.Text = theApp.CompanyName
        txtName.Text = theApp.Salutation & " " & theApp.Firstname & " " & theApp.Lastname
        txtEmail.Text = theApp.Email
        txtPhone.Text = theApp.Phone & " / " & theApp.Mobile
        txtAddress.Text = theApp.Address & vbCrLf & theApp.City & " " & theApp.PostCode
        txtExtensionNo.Text = theApp.ExtensionNo
        txtAmountPaid.Text = FormatDecimal(theApp.AmountPaid)
        txtPaymentDate.Text = theApp.PaymentDate.ToShortDateString
        ' IsClientAlready is checked first, so an application that is both activated and a client
        ' shows "Client created".
        If theApp.IsClientAlready Then
            txtStatus.Text = "Client created"
        ElseIf theApp.IsActivated Then
            txtStatus.Text = "Activated"
        Else
            txtStatus.Text = "New application"
        End If
        ' Once a client has been created, the application can no longer be deleted from this form.
        btnDelete.Enabled = Not theApp.IsClientAlready
        lblMsg.Text = String.Empty
        ShowDialog()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Button2 is the default, so pressing Enter answers No and nothing is deleted.
        If OTIISMessageBox.Show("Are you sure you wish to delete this application?", "Delete Application", _
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            ' Delete runs before DialogResult is set, so if it throws, the form stays open and OK
            ' is not reported.
            _App.Delete()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
