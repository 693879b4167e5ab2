Imports OTIISSystemLib

''' <summary>
''' Adds or edits an invoice group, which groups the lines printed on an invoice.
''' </summary>
Public Class frmInvoiceGroup

    ''' <summary>
    ''' Nothing in add mode and set in edit mode. ValidateEntry and OK both use it to tell the two
    ''' modes apart.
    ''' </summary>
    Private _InvoiceGroup As InvoiceGroup

    Friend Sub ShowAdd()
        lblMsg.Text = String.Empty
        Show()
        txtInvoiceCode.Focus()
    End Sub

    Friend Sub ShowEdit(ByVal theInvoiceGroup As InvoiceGroup)
        _InvoiceGroup = theInvoiceGroup
        txtInvoiceCode.Text = theInvoiceGroup.InvoiceCode
        ' The code can't change in edit mode. OK only updates the description.
        txtInvoiceCode.ReadOnly = True
        txtDescription.Text = theInvoiceGroup.Description
        lblMsg.Text = String.Empty
        Show()
    End Sub

    ''' <summary>
    ''' Stops at the first failing check, shows its message and focuses its box. The order is code,
    ''' then description, then uniqueness.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtInvoiceCode.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter Invoice Code"
            txtInvoiceCode.Focus()
            Return False
        ElseIf txtDescription.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter Description"
            txtDescription.Focus()
            Return False
        End If
        ' Duplicates are checked only when adding. The entry is trimmed and upper-cased before the
        ' comparison, so "ab " clashes with an existing "AB". Stored codes are compared as they
        ' are.
        If _InvoiceGroup Is Nothing Then
            For i As Integer = 0 To theSystem.InvoiceGroupCount - 1
                If theSystem.GetInvoiceGroup(i).InvoiceCode = txtInvoiceCode.Text.Trim.ToUpper Then
                    lblMsg.Text = txtInvoiceCode.Text.Trim.ToUpper & " is already existing in the system"
                    txtInvoiceCode.Focus()
                    Return False
                End If
            Next
        End If
        Return True
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            If _InvoiceGroup Is Nothing Then
                ' The code is stored trimmed and upper-cased, the same form the duplicate check
                ' compares.
                theSystem.AddInvoiceGroup(txtInvoiceCode.Text.Trim.ToUpper, txtDescription.Text.Trim)
            Else
                _InvoiceGroup.Description = txtDescription.Text.Trim
            End If
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
