Imports OTIISSystemLib

''' <summary>
''' Adds a zone to a courier, or edits a zone's description.
''' </summary>
Public Class frmCourierZone

    Private _Courier As Courier
    ''' <summary>
    ''' Nothing means add mode. ShowAdd sets only _Courier, and ShowEdit sets only this field.
    ''' </summary>
    Private _CourierZone As CourierZone

    Friend Sub ShowAdd(ByVal theCourier As Courier)
        _Courier = theCourier
        txtCourier.Text = theCourier.CourierCode
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Friend Sub ShowEdit(ByVal theCourierZone As CourierZone)
        _CourierZone = theCourierZone
        txtCourier.Text = theCourierZone.Courier.CourierCode
        txtZoneCode.Text = theCourierZone.ZoneCode
        ' The zone code identifies the zone and cannot be changed in edit mode; only the
        ' description is saved.
        txtZoneCode.ReadOnly = True
        txtDescription.Text = theCourierZone.Description
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtZoneCode.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter Zone Code"
            txtZoneCode.Focus()
            Return
        End If
        If _CourierZone Is Nothing Then
            For i As Integer = 0 To _Courier.ZoneCount - 1
                ' The code is trimmed and upper-cased before it is compared and stored, so " a1"
                ' matches an existing "A1". The comparison is case-sensitive against the stored
                ' code.
                If _Courier.GetCourierZone(i).ZoneCode = txtZoneCode.Text.Trim.ToUpper Then
                    lblMsg.Text = "Zone " & txtZoneCode.Text.Trim.ToUpper & " is already existing"
                    txtZoneCode.Focus()
                    Return
                End If
            Next
            _Courier.AddCourierZone(txtZoneCode.Text.Trim.ToUpper, txtDescription.Text.Trim)
        Else
            _CourierZone.Description = txtDescription.Text.Trim
        End If
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
