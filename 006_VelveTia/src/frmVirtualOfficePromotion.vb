Imports OTIISSystemLib

''' <summary>
''' Adds a promotion for a virtual-office or coworking item in a country (one site or all), or
''' edits one. OK reports DialogResult.OK so that the list reloads.
''' </summary>
Public Class frmVirtualOfficePromotion

    ''' <summary>
    ''' Declared as Object, so its members are bound late, at run time. Nothing means add mode.
    ''' </summary>
    Private _Promotion As Object
    Private _Country As Country
    ''' <summary>
    ''' Nothing means the promotion covers all sites of the country. It is passed on to
    ''' AddVirtualOfficePromotion as Nothing.
    ''' </summary>
    Private _Site As Site
    ''' <summary>
    ''' May be Nothing when no item was selected. OK then refuses to add.
    ''' </summary>
    Private _Item As ItemMaster

    Friend Sub ShowAdd(ByVal theCountry As Country, ByVal theSite As Site, ByVal theItem As ItemMaster)
        _Country = theCountry
        _Site = theSite
        _Item = theItem
        txtCountry.Text = theCountry.Description
        If theSite Is Nothing Then txtSite.Text = "All Sites" Else txtSite.Text = theSite.SiteName
        If theItem IsNot Nothing Then txtItem.Text = theItem.ItemCode
        chkActive.Checked = True
        lblMsg.Text = String.Empty
        ' The form is shown modally, and the caller reads DialogResult to decide whether to
        ' reload.
        ShowDialog()
    End Sub

    Friend Sub ShowEdit(ByVal thePromotion As Object)
        _Promotion = thePromotion
        ' Edit mode fills site, item and figures from the promotion. txtCountry is left empty.
        txtSite.Text = thePromotion.SiteName
        txtItem.Text = thePromotion.ItemCode
        txtDiscountPeriod.Text = CStr(thePromotion.DiscountPeriod)
        txtDiscountRate.Text = CStr(thePromotion.DiscountRate)
        chkActive.Checked = thePromotion.Active
        txtNotes.Text = thePromotion.Notes
        lblMsg.Text = String.Empty
        ShowDialog()
    End Sub

    Private Sub txtDiscountPeriod_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDiscountPeriod.KeyPress
        ValidateIntegerKeyPress(sender, e)
    End Sub

    Private Sub txtDiscountRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDiscountRate.KeyPress
        ValidateDecimalKeyPress(sender, e, True)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The checks stop at the first failure. The item check applies only when adding.
        If _Promotion Is Nothing AndAlso _Item Is Nothing Then
            lblMsg.Text = "Please select an item in the list first"
        ElseIf Not IsNumeric(txtDiscountPeriod.Text) OrElse CInt(txtDiscountPeriod.Text) <= 0 Then
            lblMsg.Text = "Please enter the discount period in months"
            txtDiscountPeriod.Focus()
        ElseIf Not IsNumeric(txtDiscountRate.Text) OrElse CDec(txtDiscountRate.Text) <= 0 OrElse CDec(txtDiscountRate.Text) > 100 Then
            lblMsg.Text = "The discount rate must be between 0 and 100"
            txtDiscountRate.Focus()
        Else
            If _Promotion Is Nothing Then
                _Country.AddVirtualOfficePromotion(_Site, _Item, CInt(txtDiscountPeriod.Text), CDec(txtDiscountRate.Text), chkActive.Checked, txtNotes.Text.Trim)
            Else
                _Promotion.DiscountPeriod = CInt(txtDiscountPeriod.Text)
                _Promotion.DiscountRate = CDec(txtDiscountRate.Text)
                _Promotion.Active = chkActive.Checked
                _Promotion.Notes = txtNotes.Text.Trim
            End If
            ' OK is reported only after the promotion has been added or updated.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
