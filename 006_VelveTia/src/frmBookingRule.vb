Imports OTIISSystemLib

''' <summary>
''' Adds a public holiday (a day the current site is closed for bookings), or edits one.
''' </summary>
Public Class frmBookingRule

    ''' <summary>
    ''' Nothing in add mode. ShowEdit sets it to the rule being edited.
    ''' </summary>
    Private _Rule As BookingHolidayRule

    Friend Sub ShowAdd()
        txtSite.Text = CurrentSite.SiteName
        ' A new holiday defaults to today's server date.
        dtpCloseDate.Value = OTIISServerTime.Date
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Friend Sub ShowEdit(ByVal theRule As BookingHolidayRule)
        _Rule = theRule
        txtSite.Text = CurrentSite.SiteName
        dtpCloseDate.Value = theRule.CloseDate
        txtNote.Text = theRule.Note
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' A note is required, and whitespace alone is rejected because the text is trimmed first.
        If txtNote.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter the holiday's name in Note"
            txtNote.Focus()
        Else
            If _Rule Is Nothing Then
                ' Only the date part is stored, so any time of day on the picker is dropped. Edit
                ' mode changes the existing rule in place.
                CurrentSite.AddBookingHolidayRule(dtpCloseDate.Value.Date, txtNote.Text.Trim)
            Else
                _Rule.CloseDate = dtpCloseDate.Value.Date
                _Rule.Note = txtNote.Text.Trim
            End If
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
