Imports OTIISSystemLib

''' <summary>
''' Shows a hot-desk package of a client, active or terminated, and lets its item, dates and price
''' be corrected, as frmRentanixClientPackage does for Rentanix packages.
''' </summary>
Public Class frmHottdeskClientPackage

    ''' <summary>
    ''' Only one of these two is set, depending on which Show method opened the form. OK checks
    ''' _ClientPackageActive to decide which object to update.
    ''' </summary>
    Private _ClientPackage As HottdeskClientPackage
    Private _ClientPackageActive As HottdeskClientPackageActive

    Friend Sub ShowHottdeskClientPackage(ByVal ClientPackage As HottdeskClientPackage)
        _ClientPackage = ClientPackage
        LoadPackage(ClientPackage)
        ' A terminated package shows its stored end date and the Current box is locked off, so OK
        ' always saves dtpEnd as its end date.
        dtpEnd.Value = ClientPackage.EndDate
        chkCurrent.Checked = False
        chkCurrent.Enabled = False
        lblMsg.Text = "This package was terminated"
        Show()
    End Sub

    Friend Sub ShowHottdeskClientPackageActive(ByVal ClientPackageActive As HottdeskClientPackageActive)
        _ClientPackageActive = ClientPackageActive
        LoadPackage(ClientPackageActive)
        chkCurrent.Checked = ClientPackageActive.IsCurrent
        ' For a current package the end shown is one month after the start, less a day: a start of
        ' 15 Mar gives 14 Apr. OK does not save this date; it calls SetAsCurrent instead.
        If ClientPackageActive.IsCurrent Then dtpEnd.Value = dtpStart.Value.AddMonths(1).AddDays(-1) Else dtpEnd.Value = ClientPackageActive.EndDate
        dtpEnd.Enabled = Not ClientPackageActive.IsCurrent
        lblMsg.Text = "This package is active"
        Show()
    End Sub

    ''' <summary>
    ''' Takes Object and reads its members late-bound, so it works for either package type as long
    ''' as each has these member names.
    ''' </summary>
    Private Sub LoadPackage(ByVal thePackage As Object)
        txtClientID.Text = thePackage.Client.ClientCode
        txtUsername.Text = thePackage.HottdeskID
        txtPackage.Text = thePackage.HottdeskPackage.Description
        txtItem.Text = thePackage.ItemCode
        dtpStart.Value = thePackage.StartDate
        txtListPrice.Text = CStr(thePackage.ListPrice)
        txtPrice.Text = CStr(thePackage.Price)
    End Sub

    Private Sub chkCurrent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCurrent.CheckedChanged
        ' Ticking Current disables the end date, because OK then calls SetAsCurrent and does not
        ' save the picked end date.
        dtpEnd.Enabled = Not chkCurrent.Checked
    End Sub

    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ValidateDecimalKeyPress(sender, e)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The upper-cased item code must be available at this site. It is checked first, so an
        ' unknown item is reported before a bad price.
        Dim Item As AvailableItem = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
        If Item Is Nothing Then
            lblMsg.Text = "Item " & txtItem.Text.Trim & " is not available at this site"
            txtItem.Focus()
        ElseIf Not IsNumeric(txtPrice.Text.Trim) OrElse Val(txtPrice.Text.Trim) < 0 Then
            lblMsg.Text = "Price must be positive numeric value"
            txtPrice.Focus()
        ElseIf OTIISMessageBox.Show("Are you sure you wish to update the hot desk package allocation?", "Update Client Hot Desk Package", _
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            If _ClientPackageActive IsNot Nothing Then
                ' Dates are saved without their time part.
                _ClientPackageActive.StartDate = dtpStart.Value.Date
                _ClientPackageActive.Price = CurrentSite.FormatDecimalValue(txtPrice.Text.Trim)
                If chkCurrent.Checked Then _ClientPackageActive.SetAsCurrent() Else _ClientPackageActive.EndDate = dtpEnd.Value.Date
                _ClientPackageActive.Item = Item
            Else
                _ClientPackage.StartDate = dtpStart.Value.Date
                _ClientPackage.Price = CurrentSite.FormatDecimalValue(txtPrice.Text.Trim)
                _ClientPackage.EndDate = dtpEnd.Value.Date
                _ClientPackage.Item = Item
            End If
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
