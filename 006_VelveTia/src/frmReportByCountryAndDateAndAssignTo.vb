' Shows a modal dialog that collects a country, a cut-off date and an optional assigned user for a
' report, then appends them as parameters to the caller's list. ShowReportByCountryAndDate stores
' the caller's list and template, resets the controls, fills the country combo and blocks in
' ShowDialog. Clicking OK validates the entry, then appends country, date and assign-to values,
' each only for parameters the template declares. Cancel closes without adding anything. The
' combo's items are filled in the same order as _CountryList, so a combo index maps straight back
' to a Country object.
Imports DocGenLib

Public Class frmReportByCountryAndDateAndAssignTo
    Inherits System.Windows.Forms.Form

    Private _Report As DocTemplate
    ''' <summary>
    ''' Holds the caller's ArrayList itself, so parameters added here are seen by the caller without
    ''' any return value.
    ''' </summary>
    Private _DocParamArr As ArrayList
    ''' <summary>
    ''' Distinct, sorted countries of the current user's active allocated sites; item i matches
    ''' cboCountry item i.
    ''' </summary>
    Private _CountryList As ArrayList
    ''' <summary>
    ''' Set only through the user search dialog and cleared by Delete or Backspace; Nothing means no
    ''' user was chosen.
    ''' </summary>
    Private _User As OTIISSystemLib.User

    Private ReadOnly Property SelectedUser() As OTIISSystemLib.User
        Get
            Return _User
        End Get
    End Property

    Private ReadOnly Property DateTo() As Date
        Get
            Return dtpDate.Value.Date
        End Get
    End Property

    ''' <summary>
    ''' Returns only after the form closes; DocParamArr gains new entries only when the form was
    ''' closed through OK.
    ''' </summary>
    Friend Sub ShowReportByCountryAndDate(ByVal DocParamArr As ArrayList, ByVal Report As DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        StatusBarPanel1.Text = ""
        ' Date defaults to today on each call, and any earlier user text is cleared.
        dtpDate.Value = Today.Date
        txtUserAssigned.Text = String.Empty

        LoadCountryList()

        Me.ShowDialog()
    End Sub

    Private Sub LoadCountryList()
        Dim I As Integer
        Dim objCountry As OTIISSystemLib.Country

        Dim InitialIndex As Integer = -1

        LoadAvailbleCountryList()

        cboCountry.Items.Clear()

        For I = 0 To _CountryList.Count - 1
            objCountry = _CountryList.Item(I)
            cboCountry.Items.Add(objCountry.Description)

            ' Preselects the current site's country; if it isn't listed, the first item is chosen;
            ' with no countries the combo is disabled, its SelectedIndex stays -1, and
            ' ValidateEntry then refuses OK.
            If Globals.CurrentSite.Country.CountryCode = objCountry.CountryCode Then
                InitialIndex = I
            End If
        Next

        If InitialIndex > -1 Then
            cboCountry.SelectedIndex = InitialIndex
        ElseIf cboCountry.Items.Count > 0 Then
            cboCountry.SelectedIndex = 0
        Else
            cboCountry.Enabled = False
        End If

    End Sub

    Private Sub LoadAvailbleCountryList()
        Dim I As Integer
        Dim objSite As OTIISSystemLib.Site

        _CountryList = New ArrayList

        For I = 0 To Globals.CurrentUser.AllocatedSiteCount - 1
            objSite = Globals.CurrentUser.GetAllocatedSite(I)
            ' Inactive sites and repeated countries are skipped, so two active sites in one
            ' country give one entry.
            If objSite.ActiveSite AndAlso Not IsCountryInList(objSite.Country.CountryCode) Then
                _CountryList.Add(objSite.Country)
            End If
        Next

        ' Sorting happens before the combo is filled, which keeps combo indexes aligned with list
        ' positions.
        _CountryList.Sort()
    End Sub

    ''' <summary>
    ''' Linear scan by country code, used to keep _CountryList free of duplicates.
    ''' </summary>
    Private Function IsCountryInList(ByVal CountryCode As String) As Boolean
        Dim I As Integer

        For I = 0 To _CountryList.Count - 1
            If CType(_CountryList.Item(I), OTIISSystemLib.Country).CountryCode = CountryCode Then
                Return True
            End If
        Next

        Return False
    End Function


    Private Sub SetToDateParam()
        Dim DocParam As DocGenLib.DocParamInfo
        Dim I As Integer
        Dim DGParameter As DocGenWebReference.DGParameter

        ' A parameter is added only when the template declares one with this name, compared
        ' without regard to case.
        For I = 0 To _Report.DocParamInfoCount - 1
            DocParam = _Report.GetDocParamInfo(I)
            If DocParam.ParamName.ToUpper() = "@toDate".ToUpper Or _
                 DocParam.ParamName.ToUpper = "@toDate".ToUpper Then
                DGParameter = New DocGenWebReference.DGParameter
                DGParameter.Param = DocParam.ParamName
                ' Builds a zero-padded year/month/day string; for example, year 2024, month 3 and
                ' day 9 give "2024/03/09".
                DGParameter.ParamValue = Format$(DateTo.Year, "0000") & "/" & _
                    Format$(DateTo.Month, "00") & "/" & _
                    Format$(DateTo.Day, "00")
                _DocParamArr.Add(DGParameter)
            End If
        Next
    End Sub

    Private Sub SetCountryCodeParam()
        Dim DocParam As DocGenLib.DocParamInfo
        Dim I As Integer
        Dim DGParameter As DocGenWebReference.DGParameter

        For I = 0 To _Report.DocParamInfoCount - 1
            DocParam = _Report.GetDocParamInfo(I)
            If DocParam.ParamName.ToUpper() = "@CountryCode".ToUpper() Then
                DGParameter = New DocGenWebReference.DGParameter
                DGParameter.Param = DocParam.ParamName
                DGParameter.ParamValue = GetCountryCode()
                _DocParamArr.Add(DGParameter)
            End If
        Next
    End Sub

    Private Function GetCountryCode() As String
        ' Relies on the combo/list alignment; an index of -1 would throw, which ValidateEntry
        ' prevents.
        Dim objCountry As OTIISSystemLib.Country = _CountryList.Item(cboCountry.SelectedIndex)
        Return objCountry.CountryCode
    End Function

    Private Sub SetAssignToParam()
        Dim DocParam As DocGenLib.DocParamInfo
        Dim I As Integer
        Dim DGParameter As DocGenWebReference.DGParameter

        For I = 0 To _Report.DocParamInfoCount - 1
            DocParam = _Report.GetDocParamInfo(I)
            If DocParam.ParamName.ToUpper() = "@AssignTo".ToUpper Or _
                 DocParam.ParamName.ToUpper = "@AssignTo".ToUpper Then
                DGParameter = New DocGenWebReference.DGParameter
                DGParameter.Param = DocParam.ParamName
                ' With no user chosen, the parameter is still sent, with an empty value.
                If SelectedUser Is Nothing Then
                    DGParameter.ParamValue = ""
                Else
                    DGParameter.ParamValue = SelectedUser.Username
                End If
                _DocParamArr.Add(DGParameter)
            End If
        Next
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If ValidateEntry() Then
            ' Runs only after validation and appends in this order: country, date, then assign-to.
            SetCountryCodeParam()
            SetToDateParam()
            SetAssignToParam()

            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnSearchUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchUser.Click
        Dim frm As New frmSelectUser
        Dim User As OTIISSystemLib.User

        frm.ShowUserDialog(String.Empty)

        ' The result is read from the dialog's DialogResult once ShowUserDialog returns.
        If frm.DialogResult = DialogResult.OK Then
            User = frm.SelectedUser
            txtUserAssigned.Text = User.Username
            User = Nothing
            _User = frm.SelectedUser
        End If
        ' The search form is disposed whether or not a user was picked.
        frm.Dispose()
    End Sub

    Private Sub txtUserAssigned_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUserAssigned.KeyDown

        ' Clears the text and the stored user together, so the box never shows a name that differs
        ' from the user sent.
        If e.KeyCode = Keys.Delete OrElse e.KeyCode = Keys.Back Then
            txtUserAssigned.Text = String.Empty
            _User = Nothing
        End If


    End Sub

    Private Function ValidateEntry() As Boolean
        ' Only the country is required; the date always has a value and the user may be empty.
        If cboCountry.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select country"
            Return False
        End If

        Return True
    End Function

End Class
