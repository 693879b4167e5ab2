' Shows a modal dialog that asks for one prospect before a document template is generated.
' ShowReportByProspect keeps the caller's parameter list and template, clears the fields and opens
' the dialog. The search button opens a selection dialog, which fills the text boxes and stores
' the chosen prospect. On OK, a non-empty ID is required; then each template parameter named
' @ProspectID gets a parameter carrying that prospect's ID, appended to the caller's list.
Imports DocGenLib
Imports OTIISSystemLib

Public Class frmReportByProspect
    Private _Report As DocTemplate
    Private _DocParamArr As ArrayList
   
    Private _Prospect As Prospect

    Friend Sub ShowReportByProspect(ByVal DocParamArr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        ' The list is held by reference, so parameters added on OK are in the caller's list once
        ' ShowDialog returns.
        _DocParamArr = DocParamArr
        _Report = Report
        txtProspectID.Text = String.Empty
        txtCompany.Text = String.Empty


        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        StatusBarPanel1.Text = ""

        Me.ShowDialog()

    End Sub
    Private Sub SetProspectIDParam()
        Dim index As Integer
        Dim objParamInfo As DocGenLib.DocParamInfo
        Dim objDGParam As DocGenLib.DocGenWebReference.DGParameter
        With _Report
            For index = 0 To .DocParamInfoCount - 1
                objParamInfo = .GetDocParamInfo(index)
                ' The name match ignores case and keeps the template's own spelling; each matching
                ' entry adds its own parameter.
                If (objParamInfo.ParamName.ToUpper = "@ProspectID".ToUpper) Then
                    objDGParam = New DocGenLib.DocGenWebReference.DGParameter
                    objDGParam.Param = objParamInfo.ParamName
                    ' The value comes from the stored prospect, not from the text box.
                    objDGParam.ParamValue = CStr(SelectedProspect.ProspectID)
                    _DocParamArr.Add(objDGParam)
                End If
            Next
        End With

    End Sub
    Private Function SelectedProspect() As Prospect
        Return _Prospect

    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            ' Parameters are added only after validation passes, so Cancel leaves the list
            ' unchanged.
            SetProspectIDParam()
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click


        Me.DialogResult = Windows.Forms.DialogResult.Cancel

        Me.Close()
    End Sub

    Private Sub btnSearchProspect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchProspect.Click
        Dim frmSelectProspect As New frmSelectProspect
        frmSelectProspect.ShowProspectsDialog()
        ' Only an OK result replaces the fields and _Prospect; cancelling keeps any earlier
        ' choice.
        If frmSelectProspect.DialogResult = Windows.Forms.DialogResult.OK Then
            With frmSelectProspect.SelectedProspect
                txtProspectID.Text = CStr(.ProspectID)
                txtCompany.Text = .CompanyName
            End With                        
            _Prospect = frmSelectProspect.SelectedProspect
        End If
    End Sub

    Private Sub txtProspectID_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtProspectID.KeyDown
        ' Delete or Backspace clears both fields at once, and the empty ID then fails
        ' ValidateEntry until a new search.
        If e.KeyCode = Keys.Delete OrElse e.KeyCode = Keys.Back Then
            txtProspectID.Text = String.Empty
            txtCompany.Text = String.Empty

        End If
    End Sub
    Private Function ValidateEntry() As Boolean
        ' Whitespace counts as empty; the form stays open with a status message and focus on the
        ' search button.
        If txtProspectID.Text.Trim.Length = 0 Then
            btnSearchProspect.Focus()
            StatusBarPanel1.Text = "Please select a prospect"
            Return False
        End If
        Return True
    End Function
End Class
