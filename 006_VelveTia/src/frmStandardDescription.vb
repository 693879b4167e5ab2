Imports OTIISSystemLib

''' <summary>
''' Adds a description of a standard code for one country and language, or edits one.
''' </summary>
Public Class frmStandardDescription

    ''' <summary>
    ''' Set only by ShowEdit. While it stays Nothing, OK treats the form as adding a new
    ''' description.
    ''' </summary>
    Private _StandardDescription As StandardDescription
    ''' <summary>
    ''' The code, language and country are set only by ShowAdd and go together into
    ''' AddStandardDescription. In edit mode they stay Nothing and are never read.
    ''' </summary>
    Private _StandardCode As StandardCode
    Private _Language As Language
    Private _Country As Country

    Friend Sub ShowAdd(ByVal theStandardCode As StandardCode, ByVal theLanguage As Language, ByVal theCountry As Country)
        _StandardCode = theStandardCode
        _Language = theLanguage
        _Country = theCountry
        txtCode.Text = theStandardCode.Code
        ' A new description starts at 1 recommended unit. ShowEdit fills this box from the record
        ' instead.
        txtRecommendedUnits.Text = "1"
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Friend Sub ShowEdit(ByVal theStandardDescription As StandardDescription)
        _StandardDescription = theStandardDescription
        txtCode.Text = theStandardDescription.StandardCode
        txtDescription.Text = theStandardDescription.Description
        txtRecommendedUnits.Text = CStr(theStandardDescription.RecommendedUnits)
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Private Sub txtRecommendedUnits_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRecommendedUnits.KeyPress
        ValidateIntegerKeyPress(sender, e)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The checks run in order and stop at the first failure, which shows its message and
        ' focuses that field. Nothing is saved until every check passes.
        If txtDescription.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter Description"
            txtDescription.Focus()
        ElseIf Not IsNumeric(txtRecommendedUnits.Text) Then
            lblMsg.Text = "Please enter Recommended Units"
            txtRecommendedUnits.Focus()
        Else
            If _StandardDescription Is Nothing Then
                ' CInt rounds a non-integer that IsNumeric accepts. For example "2.5" becomes 2,
                ' because halves round to the even number.
                _StandardCode.AddStandardDescription(_Language, _Country, txtDescription.Text.Trim, CInt(txtRecommendedUnits.Text))
            Else
                ' Editing changes only the description and the units on the existing record. Its
                ' code, language and country stay as they were.
                _StandardDescription.Description = txtDescription.Text.Trim
                _StandardDescription.RecommendedUnits = CInt(txtRecommendedUnits.Text)
            End If
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
