' A modal dialog that shows one proposed-tenancy suite and lets the user edit only its list price
' and outgoing. ShowSuiteOnTenancy stores the site and suite, rebuilds the status-bar message
' panel, fills the fields and blocks in ShowDialog. OK runs ValidateEntry and then writes the two
' edited values back onto the same suite object before closing. The site is kept so validation can
' check whether its country's currency allows decimals.
Imports OTIISSystemLib.ProposedTenancySelectedSuite

Public Class frmSuiteOnTenancy
    Inherits System.Windows.Forms.Form

    '=== Class Member
    Private _Suite As OTIISSystemLib.ProposedTenancySelectedSuite
    Private _Site As OTIISSystemLib.Site
    Private ReadOnly Property MySite() As OTIISSystemLib.Site
        Get
            Return _Site
        End Get
    End Property
    '=== Public Function
    Friend Sub ShowSuiteOnTenancy(ByVal Site As OTIISSystemLib.Site, ByVal Suite As OTIISSystemLib.ProposedTenancySelectedSuite)
        _Suite = Suite
        _Site = Site
        ' Must run before the dialog opens, because ValidateEntry writes its messages to the panel
        ' created here.
        LoadColorPanel()
        txtFeasibilityPrice.Text = Suite.FeasibilityPrice
        txtListPrice.Text = Suite.ListPrice
        txtCapacity.Text = Suite.Capacity
        txtSuiteNo.Text = Suite.SuiteNo
        txtDescription.Text = Suite.Description
        txtOutgoing.Text = Suite.Outgoing
        sbpSuite.Text = String.Empty
        chkExternalView.Checked = Suite.ExternalView
        ' Starts focus on the first editable field.
        Me.ActiveControl = txtListPrice
        Me.ShowDialog()
    End Sub
    '=== Event Handler
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        'Validation    
        If Not ValidateEntry() Then Exit Sub

        ' Only these two values are written back; the other fields are for display only.
        ' Validation has already rejected blank, non-numeric and negative text.
        _Suite.ListPrice = txtListPrice.Text
        _Suite.Outgoing = txtOutgoing.Text
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Closes without touching _Suite, so the suite keeps its earlier values.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub
    '=== Private Function
    Private Function ValidateEntry() As Boolean
        'List Price - empty
        If txtListPrice.Text.Trim.Length = 0 Then
            ' Checks run in order and stop at the first failure, so only one message shows and
            ' focus lands on the field at fault.
            sbpMySuiteUp.Text = "Price cannot be blank, please enter a value greater than or equal to zero"
            txtListPrice.Focus()
            Return False

            'List Price - invalid
        ElseIf Not IsNumeric(txtListPrice.Text) Or Val(txtListPrice.Text) < 0 Then
            ' "-5" passes IsNumeric but Val gives -5, so it is rejected here.
            sbpMySuiteUp.Text = "Invalid Entry, please enter a value greater than or equal to zero"
            txtListPrice.SelectAll()
            txtListPrice.Focus()
            Return False

            'List Price - check decimal
        ElseIf Not MySite.Country.Currency.UseDecimal And InStr(txtListPrice.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
            ' When the currency disallows decimals, any separator in the text rejects the price.
            ' For example, "100.50" is rejected where the separator is ".".
            sbpMySuiteUp.Text = "cannot use decimal value for " & MySite.Country.Currency.Description
            txtListPrice.SelectAll()
            txtListPrice.Focus()
            Return False


            'Outgoing 
        ElseIf txtOutgoing.Text.Trim.Length = 0 Then
            ' Outgoing is checked only once the list price has passed.
            sbpMySuiteUp.Text = "Outgoing cannot be blank, please enter a value greater than or equal to zero"
            txtOutgoing.Focus()
            Return False

            'Outgoing - Invalid
        ElseIf Not IsNumeric(txtOutgoing.Text) Or Val(txtOutgoing.Text) < 0 Then
            sbpMySuiteUp.Text = "Invalid Entry, please enter a value greater than or equal to zero"
            txtOutgoing.SelectAll()
            txtOutgoing.Focus()
            Return False

        Else
            Return True

        End If
    End Function
    '=== Suite Color
    Friend WithEvents sbpMySuiteUp As ValbeRel.CustomControl.ColorPanel
    Private Sub LoadColorPanel()
        sbSuite.Panels.Clear()
        sbpMySuiteUp = New ValbeRel.CustomControl.ColorPanel(sbSuite)
        sbSuite.Panels.Add(sbpMySuiteUp)
        With sbpMySuiteUp
            .ForeColor = Color.Red
            ' Owner-draw style lets the custom panel paint its red message text.
            .Style = StatusBarPanelStyle.OwnerDraw
            .BorderStyle = StatusBarPanelBorderStyle.Sunken
            ' Spring makes the panel fill the status bar's remaining width.
            .AutoSize = StatusBarPanelAutoSize.Spring
        End With
    End Sub

End Class
