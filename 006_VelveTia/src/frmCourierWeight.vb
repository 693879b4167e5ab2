Imports OTIISSystemLib

''' <summary>
''' Adds a weight band to a courier, or edits a band's description.
''' </summary>
Public Class frmCourierWeight

    Private _Courier As Courier
    ''' <summary>
    ''' Nothing means add mode. ShowAdd sets only _Courier, and ShowEdit sets only this field.
    ''' </summary>
    Private _CourierWeight As CourierWeight

    Friend Sub ShowAdd(ByVal theCourier As Courier)
        _Courier = theCourier
        txtCourier.Text = theCourier.CourierCode
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Friend Sub ShowEdit(ByVal theCourierWeight As CourierWeight)
        _CourierWeight = theCourierWeight
        txtCourier.Text = theCourierWeight.Courier.CourierCode
        txtWeight.Text = CStr(theCourierWeight.Weight)
        ' The weight identifies the band and cannot be changed in edit mode; only the description
        ' is saved.
        txtWeight.ReadOnly = True
        txtDescription.Text = theCourierWeight.Description
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Private Sub txtWeight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWeight.KeyPress
        ValidateDecimalKeyPress(sender, e, True)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The weight must be numeric and above zero, so "0", "-1" or blank is rejected and the
        ' form stays open.
        If Not IsNumeric(txtWeight.Text) OrElse CDec(txtWeight.Text) <= 0 Then
            lblMsg.Text = "Please enter the weight"
            txtWeight.Focus()
            Return
        End If
        If _CourierWeight Is Nothing Then
            For i As Integer = 0 To _Courier.WeightCount - 1
                ' The duplicate check compares decimal values, so "2.50" matches an existing
                ' weight of 2.5.
                If _Courier.GetCourierWeight(i).Weight = CDec(txtWeight.Text) Then
                    lblMsg.Text = "This weight is already existing"
                    txtWeight.Focus()
                    Return
                End If
            Next
            _Courier.AddCourierWeight(CDec(txtWeight.Text), txtDescription.Text.Trim)
        Else
            _CourierWeight.Description = txtDescription.Text.Trim
        End If
        ' The form closes without setting a DialogResult.
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
