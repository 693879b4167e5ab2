Imports OTIISSystemLib

''' <summary>
''' Moves or comments a casual booking; OK saves it through theSystem.UpdateBooking, as the
''' calendar does when a booking is dragged, and reports
''' DialogResult.OK so that the calendar reloads.
''' </summary>
Public Class frmCasualBookingView

    Private _Site As Site
    Private _Booking As BookingView

    Friend Sub ShowCasualBookingView(ByVal theSite As Site, ByVal theBooking As BookingView)
        _Site = theSite
        _Booking = theBooking
        txtSite.Text = theSite.SiteName
        txtRefNo.Text = theBooking.RefNo
        txtCompany.Text = theBooking.CompanyName
        dtpStart.Value = theBooking.StartTime
        dtpEnd.Value = theBooking.EndTime
        txtComments.Text = theBooking.Comments
        lblMsg.Text = String.Empty
        ' ShowDialog blocks until the form closes, so the caller can read DialogResult once this
        ' returns.
        ShowDialog()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Equal start and end times are rejected too, and the dialog stays open.
        If dtpEnd.Value <= dtpStart.Value Then
            lblMsg.Text = "The booking must end after it starts"
            Return
        End If
        Try
            ' Only the times and comments come from the form. RefNo and IsComplimentary come from
            ' the loaded booking, and the current user's name is passed with them.
            theSystem.UpdateBooking(_Booking.RefNo, dtpStart.Value, dtpEnd.Value, txtComments.Text.Trim, _Booking.IsComplimentary, CurrentUser.MyCredential.username)
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As ElmeZo.ResourceAlreadyBookedException
            lblMsg.Text = "The resource is already booked at this time"
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Reporting Cancel tells the caller that nothing was saved.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
