Imports OTIISSystemLib

''' <summary>
''' Adds a suite to a site with its feasibility price, or edits a suite: the list price only, the
''' list and feasibility prices, or nothing (read only).
''' </summary>
Public Class frmSuite

    ''' <summary>
    ''' Set only by ShowAdd. The duplicate check and AddSuite use it.
    ''' </summary>
    Private _Site As Site
    ''' <summary>
    ''' Set through LoadSuite by the three edit entry points. Nothing means add mode.
    ''' </summary>
    Private _Suite As Suite

    Friend Sub ShowAdd(ByVal theSite As Site)
        _Site = theSite
        txtSite.Text = theSite.SiteName
        chkActive.Checked = True
        lblMsg.Text = String.Empty
        Show()
        ' Focus is set after Show, because a control can take focus only once the form is visible.
        txtSuiteNo.Focus()
    End Sub

    ''' <summary>
    ''' ShowEdit, ShowEditWithFeasiblityPrice and ShowReadOnly all load through LoadSuite. They
    ''' differ only in what they lock: ShowEdit locks the feasibility price, the second leaves it
    ''' editable, and ShowReadOnly locks everything.
    ''' </summary>
    Friend Sub ShowEdit(ByVal theSuite As Suite)
        LoadSuite(theSuite)
        txtFeasibilityPrice.ReadOnly = True
        Show()
    End Sub

    Friend Sub ShowEditWithFeasiblityPrice(ByVal theSuite As Suite)
        LoadSuite(theSuite)
        Show()
    End Sub

    Friend Sub ShowReadOnly(ByVal theSuite As Suite)
        LoadSuite(theSuite)
        ' Only the form's direct child controls are walked. Each TextBox among them becomes read
        ' only.
        For Each c As Control In Controls
            If TypeOf c Is TextBox Then CType(c, TextBox).ReadOnly = True
        Next
        chkActive.Enabled = False
        ' With OK hidden, Cancel is the only way out, so nothing is written back.
        btnOK.Visible = False
        Show()
    End Sub

    Private Sub LoadSuite(ByVal theSuite As Suite)
        _Suite = theSuite
        ' The site name comes from CurrentSite, not from the suite. _Site stays Nothing in edit
        ' mode, but the duplicate check that reads it runs only when _Suite is Nothing.
        txtSite.Text = CurrentSite.SiteName
        txtSuiteNo.Text = theSuite.SuiteNo
        txtSuiteNo.ReadOnly = True
        txtDescription.Text = theSuite.Description
        txtFeasibilityPrice.Text = CStr(theSuite.FeasibilityPrice)
        txtListPrice.Text = CStr(theSuite.UnitPrice)
        txtOutgoing.Text = CStr(theSuite.Outgoing)
        chkActive.Checked = theSuite.Active
        lblMsg.Text = String.Empty
    End Sub

    ''' <summary>
    ''' One handler serves all three price boxes.
    ''' </summary>
    Private Sub Price_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFeasibilityPrice.KeyPress, txtListPrice.KeyPress, txtOutgoing.KeyPress
        ValidateDecimalKeyPress(sender, e)
    End Sub

    ''' <summary>
    ''' Returns True only when every check passes. Otherwise it sets lblMsg and returns False. An
    ''' empty price box fails IsNumeric, so all three prices must be filled.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtSuiteNo.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter Suite No"
            txtSuiteNo.Focus()
        ElseIf _Suite Is Nothing AndAlso _Site.GetSuite(txtSuiteNo.Text.Trim.ToUpper) IsNot Nothing Then
            lblMsg.Text = "Suite " & txtSuiteNo.Text.Trim.ToUpper & " is already existing at this site"
            txtSuiteNo.Focus()
        ElseIf Not IsNumeric(txtFeasibilityPrice.Text) OrElse Not IsNumeric(txtListPrice.Text) OrElse Not IsNumeric(txtOutgoing.Text) Then
            lblMsg.Text = "Please enter the prices"
        Else
            Return True
        End If
        Return False
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            If _Suite Is Nothing Then
                ' The suite number is upper-cased in the same way as in the duplicate check in
                ' ValidateEntry.
                _Site.AddSuite(txtSuiteNo.Text.Trim.ToUpper, txtDescription.Text.Trim, CDec(txtFeasibilityPrice.Text), _
                               CDec(txtListPrice.Text), CDec(txtOutgoing.Text), chkActive.Checked)
            Else
                _Suite.Description = txtDescription.Text.Trim
                ' Under ShowEdit this box is read only, so its loaded value is written back
                ' unchanged.
                _Suite.FeasibilityPrice = CDec(txtFeasibilityPrice.Text)
                _Suite.UnitPrice = CDec(txtListPrice.Text)
                _Suite.Outgoing = CDec(txtOutgoing.Text)
                _Suite.Active = chkActive.Checked
            End If
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
