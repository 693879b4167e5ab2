''' <summary>
''' Dialog that collects one non-negative decimal mark-up and applies it to the site passed to
''' ShowSuiteMarkUp. ShowSuiteMarkUp stores the site, clears old input, rebuilds the red status
''' panel and shows the form modally. Rejected key presses and failed checks put their message in
''' that panel. OK applies the value through ApplyGlobalMarkUp only after ValidateEntry passes.
''' </summary>
Public Class frmSuiteMarkUp
    Private _Site As OTIISSystemLib.Site

    Private ReadOnly Property MarkUpValue() As Decimal
        Get
            ' CDec reads the whole text with the current culture, as IsNumeric does, so "12.5" gives 12.5.
            ' ValidateEntry must pass before this value is used.
            Return CDec(txtMarkUp.Text.Trim())
        End Get
    End Property
    Friend Sub ShowSuiteMarkUp(ByVal Site As OTIISSystemLib.Site)
        _Site = Site
        txtMarkUp.Text = String.Empty
        StatusbarPanel1.Text = String.Empty
        ' The panel must exist before ShowDialog, because the key press and validation handlers
        ' write to sbpSuiteMarkUp.
        LoadColorPanel()
        Me.ShowDialog()
    End Sub

    Friend WithEvents sbpSuiteMarkUp As ValbeRel.CustomControl.ColorPanel
    Private Sub LoadColorPanel()
        ' Clearing first stops repeated calls from stacking extra panels.
        StatusBar1.Panels.Clear()
        sbpSuiteMarkUp = New ValbeRel.CustomControl.ColorPanel(StatusBar1)
        StatusBar1.Panels.Add(sbpSuiteMarkUp)
        With sbpSuiteMarkUp
            .ForeColor = Color.Red
            .Style = StatusBarPanelStyle.OwnerDraw 'Required for Drawing Text on a StatusBar Panel
            .BorderStyle = StatusBarPanelBorderStyle.Sunken
            .AutoSize = StatusBarPanelAutoSize.Spring
        End With
    End Sub


    Private Sub txtMarkUp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMarkUp.KeyPress
        ValidateDecimalKeyPress(sender, e, True)
        ' ValidateDecimalKeyPress sets Handled for a rejected key, so the message appears only
        ' then.
        If Not e.Handled Then Exit Sub
        sbpSuiteMarkUp.Text = "Please enter numeric value"
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            _Site.ApplyGlobalMarkUp(Me.MarkUpValue, True)
            Me.Close()
            MyBase.Dispose()
        End If
    End Sub

    Private Function ValidateEntry() As Boolean
        ' On each failure the text is selected and focused for retyping, and the form stays open.
        If txtMarkUp.Text.Trim.Length = 0 Then
            sbpSuiteMarkUp.Text = "Please enter mark up value"
            txtMarkUp.SelectAll()
            txtMarkUp.Focus()
            Return False
        ElseIf Not IsNumeric(txtMarkUp.Text.Trim) Then
            sbpSuiteMarkUp.Text = "Mark up value must be numeric decimal value"
            txtMarkUp.SelectAll()
            txtMarkUp.Focus()
            Return False
        ElseIf CDec(txtMarkUp.Text.Trim()) < 0 Then
            sbpSuiteMarkUp.Text = "Mark up value must be positive numeric value"
            txtMarkUp.SelectAll()
            txtMarkUp.Focus()
            Return False
        End If
        Return True
    End Function
End Class
