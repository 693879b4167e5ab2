' A modal dialog that gathers report filters (site, client type, enquiry status, assigned user and
' an end date) and turns them into parameters for a document template. The caller passes in a
' parameter list and a template through ShowReportBySiteAndClientTypeAndEnquiryStatusAndAssignTo,
' which fills the combo boxes and blocks in ShowDialog. On OK, ValidateEntry runs first, then each
' Set*Param method scans the template's declared parameters and appends a DGParameter for every
' name that matches, ignoring case. Parameters are appended only on the OK path, so after Cancel
' or closing the window the caller's list is left unchanged.
Imports OTIISSystemLib

Public Class frmReportBySiteEnquiryStatusAndClientTypeAndAssignTo

    Private _PeriodList As ArrayList
    Private _Report As DocGenLib.DocTemplate

    ''' <summary>
    ''' Owned by the caller; this form only appends to it and never clears it, so entries already in
    ''' the list stay ahead of the new ones.
    ''' </summary>
    Private _DocParamArr As ArrayList
    ''' <summary>
    ''' Kept index-aligned with cboSite's items, so GetSite can map the combo's SelectedIndex
    ''' straight back to a Site.
    ''' </summary>
    Private _SiteList As ArrayList
    Private _ClientTypeList As ArrayList
    Private _EnquiryStatusList As ArrayList
    ''' <summary>
    ''' Nothing means no user is chosen; it is set only by the user search and cleared by Delete or
    ''' Backspace in txtUserAssigned.
    ''' </summary>
    Private _User As OTIISSystemLib.User

    Private ReadOnly Property SelectedUser() As OTIISSystemLib.User
        Get
            Return _User
        End Get
    End Property

    Private ReadOnly Property DateTo() As Date
        Get
            Return dtpTo.Value.Date
        End Get
    End Property

    ''' <summary>
    ''' Everything is prepared before ShowDialog, which blocks until OK or Cancel closes the form;
    ''' the caller then reads DialogResult and the filled-in DocParamArr.
    ''' </summary>
    Friend Sub ShowReportBySiteAndClientTypeAndEnquiryStatusAndAssignTo(ByVal DocParamArr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        LoadSiteList()
        LoadClientTypeList()
        LoadEnquiryStatusTypeList()
        LoadColorPanel()
        StatusBarPanel1.Text = ""
        txtUserAssigned.Text = String.Empty
        dtpTo.Value = Today.Date
        Me.ShowDialog()
    End Sub

    Private Sub LoadClientTypeList()

        cboClientType.Items.Clear()
        ' The placeholder takes index 0, which is why the selected-ID properties subtract one when
        ' indexing the system lists.
        cboClientType.Items.Add("- All Type -")

        For Each objClientType As ClientType In theSystem.ClientTypes
            cboClientType.Items.Add(objClientType.Description)
        Next

        cboClientType.SelectedIndex = 0


    End Sub

    Private Sub LoadSiteList()

        'load available site list
        LoadAvailbleSiteList()

        Dim CurrentIndex As Integer = -1
        cboSite.Items.Clear()
        Dim i As Integer
        Dim objSite As Site
        ' Items are added in _SiteList order, so combo index i refers to the same site as
        ' _SiteList(i).
        For i = 0 To _SiteList.Count - 1
            objSite = CType(_SiteList(i), Site)
            cboSite.Items.Add(objSite.SiteName)
            ' Preselects the current site when it is among the user's active allocated sites;
            ' otherwise the first site is chosen.
            If CurrentSite.SiteID = objSite.SiteID Then
                CurrentIndex = i
            End If
        Next

        'select accordingly
        If CurrentIndex > -1 Then
            cboSite.SelectedIndex = CurrentIndex
        ElseIf cboSite.Items.Count > 0 Then
            cboSite.SelectedIndex = 0
        Else
            ' With no active sites SelectedIndex stays -1, and ValidateEntry blocks OK if the
            ' template needs @SiteID.
            cboSite.Enabled = False
        End If

    End Sub

    Private Sub LoadAvailbleSiteList()
        _SiteList = New ArrayList
        Dim i As Integer
        Dim objSite As Site
        Dim objUserAllocatedSite As Site
        For i = 0 To CurrentUser.AllocatedSiteCount - 1
            objUserAllocatedSite = CurrentUser.GetAllocatedSite(i)

            ' Inactive allocated sites are left out, so they can never be picked.
            If objUserAllocatedSite.ActiveSite = True Then

                objSite = objUserAllocatedSite

                _SiteList.Add(objSite)
            End If
        Next
        ' The list is sorted before the combo is filled, so the combo shows sites in the order
        ' given by Site's own comparison.
        _SiteList.Sort()


    End Sub

    Private Sub LoadEnquiryStatusTypeList()

        cboStatus.Items.Clear()
        cboStatus.Items.Add("- All Status -")

        For Each objEnquiryStatus As EnquiryStatus In theSystem.EnquiryStatusList
            cboStatus.Items.Add(objEnquiryStatus.Description)
        Next

        cboStatus.SelectedIndex = 0
    End Sub


    Private Sub SetSiteIDParam()
        Dim intLoop1 As Integer
        Dim objDocParam As DocGenLib.DocParamInfo

        ' One parameter is appended per matching declared name; if the template declares no
        ' @SiteID, nothing is added.
        For intLoop1 = 0 To _Report.DocParamInfoCount - 1
            objDocParam = _Report.GetDocParamInfo(intLoop1)

            If objDocParam.ParamName.ToUpper = "@SiteID".ToUpper Then

                Dim objParameter As New DocGenLib.DocGenWebReference.DGParameter
                objParameter.Param = objDocParam.ParamName
                objParameter.ParamValue = GetSite.SiteID
                _DocParamArr.Add(objParameter)
            End If
        Next
    End Sub

    Private Function GetSite() As Site
        Return _SiteList.Item(cboSite.SelectedIndex)
    End Function

    Private Sub SetClientTypeParam()
        Dim intLoop1 As Integer
        Dim objDocParam As DocGenLib.DocParamInfo

        For intLoop1 = 0 To _Report.DocParamInfoCount - 1
            objDocParam = _Report.GetDocParamInfo(intLoop1)

            If objDocParam.ParamName.ToUpper = "@ClientType".ToUpper Then
                Dim objParameter As New DocGenLib.DocGenWebReference.DGParameter
                objParameter.Param = objDocParam.ParamName
                objParameter.ParamValue = SelectedClientTypeID
                _DocParamArr.Add(objParameter)
            End If
        Next
    End Sub

    Private ReadOnly Property SelectedClientTypeID() As Integer
        Get


            ' Index 0 is the "All" entry and sends 0; for example, SelectedIndex 3 reads
            ' theSystem.ClientTypes(2), the third real type.
            If cboClientType.SelectedIndex > 0 Then
                Return CType(theSystem.ClientTypes(cboClientType.SelectedIndex - 1), ClientType).ID
            Else
                Return 0
            End If

        End Get
    End Property

    Private Sub SetAssignToParam()
        Dim intLoop1 As Integer
        Dim objDocParam As DocGenLib.DocParamInfo

        For intLoop1 = 0 To _Report.DocParamInfoCount - 1
            objDocParam = _Report.GetDocParamInfo(intLoop1)

            If objDocParam.ParamName.ToUpper = "@AssignTo".ToUpper Or objDocParam.ParamName.ToUpper = "@AssignTo".ToUpper Then
                Dim objParameter As New DocGenLib.DocGenWebReference.DGParameter
                objParameter.Param = objDocParam.ParamName

                ' With no user picked, an empty string is sent for the assign-to parameter instead
                ' of a username.
                If SelectedUser Is Nothing Then
                    objParameter.ParamValue = ""
                Else
                    objParameter.ParamValue = SelectedUser.Username
                End If


                _DocParamArr.Add(objParameter)

            End If

        Next
    End Sub

    Private Sub SetToDateParam()
        Dim intLoop1 As Integer
        Dim objDocParam As DocGenLib.DocParamInfo

        For intLoop1 = 0 To _Report.DocParamInfoCount - 1
            objDocParam = _Report.GetDocParamInfo(intLoop1)

            If objDocParam.ParamName.ToUpper = "@toDate".ToUpper Or objDocParam.ParamName.ToUpper = "@toDate".ToUpper Then
                Dim objParameter As New DocGenLib.DocGenWebReference.DGParameter
                objParameter.Param = objDocParam.ParamName
                ' Built from the numeric parts, so the text does not depend on culture: the year
                ' is padded to four digits and the month and day to two, for example month 3 and
                ' day 9 become "03" and "09", joined with slashes.
                objParameter.ParamValue = Format(DateTo.Year, "0000") & "/" & Format(DateTo.Month, "00") & "/" & Format(DateTo.Day, "00")
                _DocParamArr.Add(objParameter)

            End If
        Next

    End Sub

    Private Sub SetEnquiryStatusTypeParam()
        Dim intLoop1 As Integer
        Dim objDocParam As DocGenLib.DocParamInfo

        For intLoop1 = 0 To _Report.DocParamInfoCount - 1
            objDocParam = _Report.GetDocParamInfo(intLoop1)

            If objDocParam.ParamName.ToUpper = "@EnquiryStatus".ToUpper Then
                Dim objParameter As New DocGenLib.DocGenWebReference.DGParameter
                objParameter.Param = objDocParam.ParamName
                objParameter.ParamValue = SelectEnquiryStatusTypeID
                _DocParamArr.Add(objParameter)
            End If
        Next
    End Sub
    Private ReadOnly Property SelectEnquiryStatusTypeID() As Integer
        Get

            If cboStatus.SelectedIndex > 0 Then
                ' Uses the same offset as the client type: the entry at SelectedIndex - 1 supplies
                ' its EnquiryStatus value, and "All" sends 0.
                Return CType(theSystem.EnquiryStatusList(cboStatus.SelectedIndex - 1), EnquiryStatus).EnquiryStatus
            Else
                Return 0
            End If

        End Get
    End Property

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Parameters are appended in the order site, assign-to, end date, client type, enquiry
        ' status, but only after validation passes.
        If ValidateEntry() Then
            SetSiteIDParam()
            SetAssignToParam()
            SetToDateParam()
            SetClientTypeParam()
            SetEnquiryStatusTypeParam()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If

    End Sub

    Private Sub btnSearchUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchUser.Click
        Dim frmuserselect As New frmSelectUser
        frmuserselect.ShowUserDialog(String.Empty)
        ' The stored user changes only on OK, so cancelling the search keeps any earlier choice.
        If frmuserselect.DialogResult = Windows.Forms.DialogResult.OK Then
            With frmuserselect.SelectedUser
                txtUserAssigned.Text = .Username
            End With
            _User = frmuserselect.SelectedUser
        End If
        frmuserselect.Dispose()
    End Sub

    Private Sub txtUserAssigned_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUserAssigned.KeyDown
        ' Delete or Backspace clears the whole box along with _User, so the text shown and the
        ' stored user cannot drift apart.
        If e.KeyCode = Keys.Delete OrElse e.KeyCode = Keys.Back Then
            txtUserAssigned.Text = String.Empty
            _User = Nothing
        End If
    End Sub
    Friend WithEvents sbpDaterange As ValbeRel.CustomControl.ColorPanel
    ''' <summary>
    ''' Replaces every status bar panel with this single owner-drawn panel, which ValidateEntry then
    ''' uses for its messages; it must run before OK can be clicked.
    ''' </summary>
    Private Sub LoadColorPanel()

        StatusBar1.Panels.Clear()
        sbpDaterange = New ValbeRel.CustomControl.ColorPanel(StatusBar1)
        StatusBar1.Panels.Add(sbpDaterange)
        With sbpDaterange
            .ForeColor = Color.Red
            .Style = StatusBarPanelStyle.OwnerDraw
            .BorderStyle = StatusBarPanelBorderStyle.Sunken
            .AutoSize = StatusBarPanelAutoSize.Spring
        End With
    End Sub

    Private Function ValidateEntry() As Boolean
        ' Having no site selected counts as an error only when the template actually declares an
        ' @SiteID parameter; reports without that parameter pass even when no site exists.
        If cboSite.SelectedIndex < 0 Then
            For intLoop1 As Integer = 0 To _Report.DocParamInfoCount - 1
                If _Report.GetDocParamInfo(intLoop1).ParamName.ToUpper = "@SiteID".ToUpper Then
                    sbpDaterange.Text = "No active site is available"
                    Return False
                End If
            Next
        End If
        Return True
    End Function
End Class
