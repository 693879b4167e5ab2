Imports OTIISSystemLib

''' <summary>
''' The charge rules of the site's bookable resources: the items charged per unit, after hours,
''' per minute after hours, at weekends and as a flat rate. Changes are sent with File > Save.
''' </summary>
Public Class frmBookingAfterHourCharge

    Private theView As DataView

    Friend Sub ShowBookingChargeType()
        theView = CurrentSite.GetAllResource()
        theView.AllowNew = False
        theView.AllowDelete = False
        dgList.DataSource = theView
        lblStatus.Text = "No of Resources: " & theView.Count
        Show()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Me.BindingContext(theView).EndCurrentEdit()
        lblStatus.Text = "The rules are kept; use File > Save to send them to the server"
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.BindingContext(theView).EndCurrentEdit()
        Me.Close()
    End Sub
End Class
