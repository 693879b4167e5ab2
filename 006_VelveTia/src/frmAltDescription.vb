Imports OTIISSystemLib

''' <summary>
''' Edits the description of an activity group, invoice group or item master in each language.
''' The object is late bound: all three carry Description, GetAltDescription and SetAltDescription.
''' </summary>
Public Class frmAltDescription

    ''' <summary>
    ''' Set only by ShowEdit. Every handler calls its members late bound, so an object that lacks
    ''' Description, GetAltDescription or SetAltDescription fails only at run time, when the call is
    ''' made.
    ''' </summary>
    Private _Object As Object

    Friend Sub ShowEdit(ByVal theObject As Object)
        _Object = theObject
        txtDescription.Text = _Object.Description
        lblMsg.Text = String.Empty
        cboLanguage.Items.Clear()
        ' Languages are added in theSystem.Languages order, so a combo index is also that
        ' language's index in the list, which SelectedLanguage relies on.
        For Each theLanguage As Language In theSystem.Languages
            cboLanguage.Items.Add(theLanguage.LanguageName)
        Next
        ' Selecting index 0 raises SelectedIndexChanged, which fills the box with the first
        ' language's stored description.
        If cboLanguage.Items.Count > 0 Then cboLanguage.SelectedIndex = 0
        Show()
    End Sub

    Private ReadOnly Property SelectedLanguage() As Language
        Get
            ' Valid only when SelectedIndex is 0 or more, so each caller checks for -1 before
            ' reading it.
            Return CType(theSystem.Languages(cboLanguage.SelectedIndex), Language)
        End Get
    End Property

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLanguage.SelectedIndexChanged
        ' Switching language reloads the box, so text typed for the previous language and not
        ' saved with OK is lost.
        If cboLanguage.SelectedIndex > -1 Then txtAltDescription.Text = _Object.GetAltDescription(SelectedLanguage.LanguageID)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If cboLanguage.SelectedIndex < 0 Then
            lblMsg.Text = "Please select Language"
        ElseIf txtAltDescription.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter the description"
        Else
            ' Only the selected language is written, and only with the trimmed text, so a
            ' whitespace-only entry never reaches this line.
            _Object.SetAltDescription(SelectedLanguage.LanguageID, txtAltDescription.Text.Trim)
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
