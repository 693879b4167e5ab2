''' <summary>
''' Collects the parameters for a document template: a location, an optional three-digit VLAN, a
''' mark-up and a date range. It is shown as a modal dialog. ShowReportByDateRange keeps the
''' caller's parameter list and template, fills in defaults, loads the location combo from the
''' current user's allocated sites, then blocks in ShowDialog. On OK, ValidateEntry must pass before
''' SetUpAllParams runs. That method scans the template's parameter definitions and appends a
''' DGParameter to the shared list for each name it recognises, so the caller reads the filled list
''' once the dialog returns. Cancel closes the dialog without appending anything.
''' </summary>
Public Class frmReportByLocationAndVLANAndDate
    Private _VLANList As ArrayList
    Private _PeriodList As ArrayList
    Private _LocationList As ArrayList
    Private _Location As OTIISSystemLib.Location
    Private _Report As DocGenLib.DocTemplate
    ''' <summary>
    ''' Holds the caller's own list, which is appended to in place and never cleared here, so
    ''' entries already in it stay ahead of the ones this form adds.
    ''' </summary>
    Private _DocParamArr As ArrayList

    Private Property DateFrom() As Date
        Get
            ' Only the date part is returned, so any time of day held by the picker never reaches
            ' the date parameters.
            Return dtpFrom.Value.Date
        End Get
        Set(ByVal Value As Date)
            dtpFrom.Value = Value
        End Set
    End Property
    Private Property DateTo() As Date
        Get
            Return dtpTo.Value.Date
        End Get
        Set(ByVal Value As Date)
            dtpTo.Value = Value
        End Set
    End Property
    ''' <summary>
    ''' ShowDialog blocks until OK or Cancel closes the form, so the caller should read DocParamArr
    ''' only after this returns, checking DialogResult to tell OK from Cancel.
    ''' </summary>
    Friend Sub ShowReportByDateRange(ByVal DocParamArr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        txtVLAN.Text = ""
        ' The Double is turned into text using the current culture, so the box may show "1,32"
        ' where a comma is the decimal separator.
        txtMarkUp.Text = 1.32
        StatusBarPanel1.Text = ""
        ' The default range runs from the same day one month back up to today.
        dtpFrom.Value = Today.AddMonths(-1).Date
        dtpTo.Value = Today.Date

        LoadLocation()
        ShowDialog()
    End Sub
    Private Sub LoadLocation()
        Dim count As Integer
        Dim index As Integer = -1
        Dim locationCodes As New ArrayList

        _LocationList = New ArrayList
        cboLocation.Items.Clear()

        ' Sites that share a location code give a single entry, and the first site's Location
        ' object is the one kept.
        For count = 0 To CurrentUser.AllocatedSiteCount - 1
            If locationCodes.Contains(CurrentUser.GetAllocatedSite(count).Location.LocationCode) = False Then
                locationCodes.Add(CurrentUser.GetAllocatedSite(count).Location.LocationCode)
                _LocationList.Add(CurrentUser.GetAllocatedSite(count).Location)
            End If
        Next

        ' Combo items are added in the same order as _LocationList, so a combo index also indexes
        ' _LocationList, which SetLocationCodeParam relies on.
        For count = 0 To _LocationList.Count - 1
            cboLocation.Items.Add(CType(_LocationList.Item(count), OTIISSystemLib.Location).LocationCode)
            ' Codes are unique after the loop above, so at most one entry matches the current
            ' site's location.
            If CurrentSite.Location.LocationCode = CType(_LocationList.Item(count), OTIISSystemLib.Location).LocationCode Then
                index = count
            End If
        Next

        ' With no allocated sites the combo stays empty with nothing selected, and ValidateEntry
        ' then rejects OK.
        If cboLocation.Items.Count > 0 Then
            If index > -1 Then
                cboLocation.SelectedIndex = index
            Else
                cboLocation.SelectedIndex = 0
            End If
        End If
    End Sub
    Private Sub cboLocation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLocation.SelectedIndexChanged
        Dim index As Integer = cboLocation.SelectedIndex
    End Sub
    Private Sub SetLocationCodeParam()
        Dim count As Integer
        Dim docparam As DocGenLib.DocParamInfo
        Dim param As DocGenLib.DocGenWebReference.DGParameter

        ' Names are compared case-insensitively. A template without "@Bu" gets no location entry,
        ' and a template listing it twice gets two entries.
        For count = 0 To _Report.DocParamInfoCount - 1
            docparam = _Report.GetDocParamInfo(count)
            If docparam.ParamName.ToUpper = "@Bu".ToUpper Then
                param = New DocGenLib.DocGenWebReference.DGParameter

                param.Param = docparam.ParamName
                param.ParamValue = CType(_LocationList.Item(cboLocation.SelectedIndex), OTIISSystemLib.Location).LocationCode
                _DocParamArr.Add(param)
            End If
        Next
    End Sub
    Private Sub SetUpVLANParam()
        Dim count As Integer
        Dim docparam As DocGenLib.DocParamInfo
        Dim param As DocGenLib.DocGenWebReference.DGParameter

        For count = 0 To _Report.DocParamInfoCount - 1
            docparam = _Report.GetDocParamInfo(count)
            If docparam.ParamName.ToUpper = "@VLAN".ToUpper Then
                param = New DocGenLib.DocGenWebReference.DGParameter
                param.Param = docparam.ParamName
                ' An empty VLAN passes validation, so the value sent may be an empty string.
                param.ParamValue = txtVLAN.Text.Trim
                _DocParamArr.Add(param)
            End If
        Next
    End Sub
    Private Sub SetFromDateParam()
        Dim count As Integer
        Dim docparam As DocGenLib.DocParamInfo
        Dim param As DocGenLib.DocGenWebReference.DGParameter

        For count = 0 To _Report.DocParamInfoCount - 1
            docparam = _Report.GetDocParamInfo(count)
            If docparam.ParamName.ToUpper = "@fromDate".ToUpper Then
                param = New DocGenLib.DocGenWebReference.DGParameter
                param.Param = docparam.ParamName
                ' The date is built from its parts as year/month/day with zero padding, so it does
                ' not depend on culture; for example, July 4 gives a month of "07" and a day of
                ' "04".
                param.ParamValue = Format(DateFrom.Year, "0000") & "/" & Format(DateFrom.Month, "00") & "/" & Format(DateFrom.Day, "00")
                _DocParamArr.Add(param)
            End If
        Next
    End Sub
    Private Sub SetToDateParam()
        Dim count As Integer
        Dim docparam As DocGenLib.DocParamInfo
        Dim param As DocGenLib.DocGenWebReference.DGParameter

        For count = 0 To _Report.DocParamInfoCount - 1
            docparam = _Report.GetDocParamInfo(count)
            If docparam.ParamName.ToUpper = "@toDate".ToUpper Then
                param = New DocGenLib.DocGenWebReference.DGParameter
                param.Param = docparam.ParamName
                param.ParamValue = Format(DateTo.Year, "0000") & "/" & Format(DateTo.Month, "00") & "/" & Format(DateTo.Day, "00")
                _DocParamArr.Add(param)
            End If
        Next
    End Sub
    Private Sub SetMegMarkUpParam()
        Dim count As Integer
        Dim docparam As DocGenLib.DocParamInfo
        Dim param As DocGenLib.DocGenWebReference.DGParameter

        For count = 0 To _Report.DocParamInfoCount - 1
            docparam = _Report.GetDocParamInfo(count)
            If docparam.ParamName.ToUpper = "@MegMarkUp".ToUpper Then
                param = New DocGenLib.DocGenWebReference.DGParameter
                param.Param = docparam.ParamName
                ' CDbl reads the number with the machine culture's decimal separator, and the value
                ' is sent with a period as the decimal point, e.g. "1,32" in such a culture gives
                ' "1.32".
                param.ParamValue = CDbl(txtMarkUp.Text.Trim).ToString(Globalization.CultureInfo.InvariantCulture)
                _DocParamArr.Add(param)
            End If
        Next
    End Sub
    Private Sub SetTimeMarkUpParam()
        Dim count As Integer
        Dim docparam As DocGenLib.DocParamInfo
        Dim param As DocGenLib.DocGenWebReference.DGParameter

        For count = 0 To _Report.DocParamInfoCount - 1
            docparam = _Report.GetDocParamInfo(count)
            If docparam.ParamName.ToUpper = "@TimeMarkUp".ToUpper Then
                param = New DocGenLib.DocGenWebReference.DGParameter
                param.Param = docparam.ParamName
                ' Takes its value from the same text box as the Meg mark-up parameter, so both
                ' carry the same number.
                param.ParamValue = CDbl(txtMarkUp.Text.Trim).ToString(Globalization.CultureInfo.InvariantCulture)
                _DocParamArr.Add(param)
            End If
        Next
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Setting DialogResult already closes a modal form, so Close here does nothing further.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' If validation fails, the form stays open with the reason shown in the status bar and
        ' nothing is appended.
        If ValidateEntry() = True Then
            Call SetUpAllParams()
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Entries are appended in the order of these calls, not in the order the template lists its
    ''' parameters.
    ''' </summary>
    Private Sub SetUpAllParams()
        Call SetMegMarkUpParam()
        Call SetTimeMarkUpParam()
        Call SetUpVLANParam()
        Call SetLocationCodeParam()
        Call SetFromDateParam()
        Call SetToDateParam()
    End Sub

    Private Function ValidateEntry() As Boolean

        If cboLocation.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select location"
            Return False
        End If


        ' The VLAN is optional: an empty or all-blank box is accepted, and otherwise the trimmed
        ' text must be exactly 3 characters. For example, "012" passes and " 12 " fails, because
        ' it trims to 2 characters.
        If txtVLAN.Text.Trim.Length <> 3 Then
            If txtVLAN.Text.Trim.Length = 0 Then

            Else
                StatusBarPanel1.Text = "Invalid VLAN value, VLAN must be 3 digits."
                txtVLAN.SelectAll()
                txtVLAN.Focus()
                Return False
            End If
        Else
            ' IsNumeric checks the untrimmed text here, while the length above was measured on the
            ' trimmed text.
            If IsNumeric(txtVLAN.Text) = False Then
                StatusBarPanel1.Text = "Invalid VLAN value"
                txtVLAN.SelectAll()
                txtVLAN.Focus()
                Return False
            End If
        End If

        If IsNumeric(txtMarkUp.Text) = False Then
            StatusBarPanel1.Text = "Invalid Mark up value"
            txtMarkUp.SelectAll()
            txtMarkUp.Focus()
            Return False
        End If

        ' IsNumeric only shows the text is a number. This check then rejects zero and negative
        ' values, so "0" and "-1" both fail.
        If Val(txtMarkUp.Text) <= 0 Then
            StatusBarPanel1.Text = "Mark up must be postive numeric value"
            txtMarkUp.SelectAll()
            txtMarkUp.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub txtVLAN_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVLAN.KeyPress
        ' If the shared helper marks the key as handled, the key is not entered, and the status
        ' bar tells the user why.
        Call ValidateIntegerKeyPress(sender, e)
        If e.Handled = True Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

End Class
