Imports OTIISSystemLib

Public Class frmReportBySiteAndClientType

    Private _PeriodList As ArrayList
    Private _Report As DocGenLib.DocTemplate
    Private _DocParamArr As ArrayList
    Private _SiteList As ArrayList
    Private _ClientTypeList As ArrayList

    Friend Sub ShowReportBySiteAndClientType(ByVal DocParamArr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        'store the DocParamArr and Report object for later use
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"

        'Load the periods list from now to 48 months before the open period
        LoadPeriodList()

        LoadSiteList()
        StatusBarPanel1.Text = String.Empty

        'Then load the period to and from comboboxes
        LoadToPeriod()
        ' This must run after LoadToPeriod, because the From selection is worked out from
        ' cboPeriodTo.SelectedIndex.
        LoadFromPeriod()

        LoadClientTypeList()


        'finally display this form to get the period values
        Me.ShowDialog()
    End Sub

    Private Sub LoadClientTypeList()
        cboClientType.Items.Clear()
        cboClientType.Items.Add("- All Type -")

        Dim theClientType As OTIISSystemLib.ClientType
        For Each theClientType In theSystem.ClientTypes
            cboClientType.Items.Add(theClientType.Description)
        Next
        ' The default is all client types.
        cboClientType.SelectedIndex = 0
    End Sub

    Private Sub LoadPeriodList()
        'this procedure builds a list of periods from now to
        'the 48 months before this period

        'Set the _PeriodList type to ArrayList
        _PeriodList = New ArrayList

        'First get the open period
        Dim CurrentDate As Date = CurrentSite.GetOpenPeriod.StartDate()

        Dim I As Integer
        'Run a loop inserting CurrentDate and Substracting 1 month
        'at every iteration
        For I = 0 To 47
            ' The month is padded to two digits, so month 3 gives "03" after the four-digit year.
            ' This makes a six-character YYYYMM value that sorts in date order as text.
            _PeriodList.Add(CurrentDate.Year & Format(CurrentDate.Month, "00"))
            CurrentDate = CurrentDate.AddMonths(-1)
        Next
    End Sub


    Private Sub LoadFromPeriod()
        'load the period from combobox
        'it starts from the first item in the list
        'up to the size of the list - 1
        Dim I As Integer
        For I = 0 To _PeriodList.Count - 1
            cboPeriodFrom.Items.Add(CStr(_PeriodList(I)))
        Next

        'select something in the combobox
        If cboPeriodFrom.Items.Count > 1 Then
            ' Both lists run newest first, so index + 1 is the month before the To period. With To
            ' at index 0 (the open period), From starts at index 1, one month earlier.
            cboPeriodFrom.SelectedIndex = cboPeriodTo.SelectedIndex + 1
        ElseIf cboPeriodFrom.Items.Count > 0 Then
            cboPeriodFrom.SelectedIndex = 0
        Else
            cboPeriodFrom.Enabled = False
        End If

    End Sub

    Private Sub LoadToPeriod()
        'the period to combobox is loaded with the periods
        'from _PeriodList starting with the first element
        'from _PeriodList till the last item in _PeriodList

        Dim I As Integer
        For I = 0 To _PeriodList.Count - 1
            cboPeriodTo.Items.Add(CStr(_PeriodList(I)))
        Next

        'select the first item in the combobox
        If cboPeriodTo.Items.Count > 0 Then
            cboPeriodTo.SelectedIndex = 0
        Else
            cboPeriodTo.Enabled = False
        End If

    End Sub

    Private Sub LoadSiteList()
        'First load the list of available sites
        Call LoadAvailbleSiteList()

        'clear the Site list before loading it
        cboSite.Items.Clear()

        'then load the combobox
        Dim I As Integer
        Dim theIndex As Integer = -1
        Dim theSite As Site
        For I = 0 To _SiteList.Count - 1
            theSite = CType(_SiteList(I), Site)
            cboSite.Items.Add(theSite.SiteName)
            ' The current site is matched by SiteID, not by position. If it is inactive or not
            ' allocated to the user, the first site in the list is selected instead.
            If CurrentSite.SiteID = theSite.SiteID Then theIndex = I
        Next

        'always select the current site.
        If theIndex > -1 Then
            cboSite.SelectedIndex = theIndex
        ElseIf cboSite.Items.Count > 0 Then
            cboSite.SelectedIndex = 0
        Else
            cboSite.Enabled = False
        End If
    End Sub

    Private Sub LoadAvailbleSiteList()
        'As a security feature 
        'load only the sites that the user has access rights to
        _SiteList = New ArrayList
        Dim I As Integer
        For I = 0 To CurrentUser.AllocatedSiteCount - 1
            Dim allocatedSite As Site = CurrentUser.GetAllocatedSite(I)
            'here we only add sites that are active.
            If allocatedSite.ActiveSite Then
                _SiteList.Add(allocatedSite)
            End If
        Next

        'Sort the site arraylist
        _SiteList.Sort()
    End Sub

    Private Sub SetUpPeriodFromParam()
        'Assume that the @fromPeriod parameter is found in the report
        ' otherwise the report cannot be run

        Dim I As Int32
        Dim theParamInfo As DocGenLib.DocParamInfo
        For I = 0 To (_Report.DocParamInfoCount - 1)
            theParamInfo = _Report.GetDocParamInfo(I)

            ' The name is matched without regard to case. Every matching entry in the report adds
            ' a parameter, and the parameter keeps the report's own spelling of the name.
            If theParamInfo.ParamName.ToUpper = "@fromPeriod".ToUpper Then
                'an instance of the fromPeriod parameter has been found
                'Here you have to assign it:
                '1. The @fromPeriod parameter name
                '2. The @fromPeriod parameter value which is  choosen from the combobox

                Dim theDGParameter As New DocGenLib.DocGenWebReference.DGParameter
                theDGParameter.Param = theParamInfo.ParamName
                theDGParameter.ParamValue = CStr(cboPeriodFrom.SelectedItem)

                _DocParamArr.Add(theDGParameter)
            End If
        Next
    End Sub

    Private Sub SetUpPeriodToParam()
        'Assume that the @toPeriod parameter is found in the report
        ' otherwise the report cannot be run

        Dim I As Int32
        Dim theParamInfo As DocGenLib.DocParamInfo
        For I = 0 To (_Report.DocParamInfoCount - 1)
            theParamInfo = _Report.GetDocParamInfo(I)

            If theParamInfo.ParamName.ToUpper = "@toPeriod".ToUpper Then
                'an instance of the toPeriod parameter has been found
                'Here you have to assign it:
                '1. The @toPeriod parameter name
                '2. The @toPeriod parameter value which is  choosen from the combobox

                Dim theDGParameter As New DocGenLib.DocGenWebReference.DGParameter
                theDGParameter.Param = theParamInfo.ParamName
                theDGParameter.ParamValue = CStr(cboPeriodTo.SelectedItem)

                _DocParamArr.Add(theDGParameter)
            End If
        Next
    End Sub

    Private Sub SetSiteIDParam()
        'Assume that the @SiteID parameter is found in the report
        ' otherwise the report cannot be run

        Dim I As Int32
        Dim theParamInfo As DocGenLib.DocParamInfo
        For I = 0 To (_Report.DocParamInfoCount - 1)
            theParamInfo = _Report.GetDocParamInfo(I)

            If theParamInfo.ParamName.ToUpper = "@SiteID".ToUpper Then
                'an instance of the SiteID parameter has been found
                'Here you have to assign it:
                '1. The @SiteID parameter name
                '2. The @SiteID parameter value which is the choosen value from the combobox

                Dim theDGParameter As New DocGenLib.DocGenWebReference.DGParameter
                theDGParameter.Param = theParamInfo.ParamName
                theDGParameter.ParamValue = GetSite.SiteID

                _DocParamArr.Add(theDGParameter)
            End If
        Next
    End Sub

    Private Function GetSite() As Site
        ' The combobox items were added from _SiteList in the same sorted order, so the selected
        ' index is also the index into _SiteList.
        Return CType(_SiteList(cboSite.SelectedIndex), Site)
    End Function

    Private Sub SetClientTypeParam()
        'this function adds the @ClientType parameter to the DocParamArr

        Dim I As Int32
        Dim theParamInfo As DocGenLib.DocParamInfo
        For I = 0 To (_Report.DocParamInfoCount - 1)
            theParamInfo = _Report.GetDocParamInfo(I)

            If theParamInfo.ParamName.ToUpper = "@ClientType".ToUpper Then
                Dim theDGParameter As New DocGenLib.DocGenWebReference.DGParameter
                theDGParameter.Param = theParamInfo.ParamName
                ' 0 is sent when "- All Type -" is selected.
                theDGParameter.ParamValue = CStr(SelectedClientTypeID)

                _DocParamArr.Add(theDGParameter)
            End If
        Next
    End Sub

    Private ReadOnly Property SelectedClientTypeID() As Integer
        'returns 0 if nothing was selected
        Get
            If cboClientType.SelectedIndex > 0 Then
                ' Index 0 of the combobox is the "- All Type -" entry, so the item at
                ' SelectedIndex maps to ClientTypes(SelectedIndex - 1). This holds only while the
                ' combobox is filled from theSystem.ClientTypes in the same order, as
                ' LoadClientTypeList does.
                Return CType(theSystem.ClientTypes(cboClientType.SelectedIndex - 1), ClientType).ID
            End If
            Return 0
        End Get
    End Property

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'This function calls the setup fromPeriod and toPeriod
        'procedure and then closes the parameter entry form

        If ValidateEntry() Then
            ' Parameters are appended to the caller's list only on OK. A cancelled dialog leaves
            ' DocParamArr unchanged.
            Call SetSiteIDParam()
            Call SetUpPeriodFromParam()
            Call SetUpPeriodToParam()
            Call SetClientTypeParam()
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub


    Private Function ValidateEntry() As Boolean
        ' Both period comboboxes are drop-down lists, so they have no selection only when they
        ' hold no items.
        If cboPeriodTo.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select a period"
            cboPeriodTo.Focus()
            Return False
        End If

        If cboPeriodFrom.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select a period"
            cboPeriodFrom.Focus()
            Return False
        End If

        If cboPeriodFrom.SelectedIndex < cboPeriodTo.SelectedIndex Then
            StatusBarPanel1.Text = "From Period must not be later than To Period"
            cboPeriodFrom.Focus()
            Return False
        End If

        Dim I As Int32
        For I = 0 To (_Report.DocParamInfoCount - 1)
            If cboSite.SelectedIndex <= -1 AndAlso _Report.GetDocParamInfo(I).ParamName.ToUpper = "@SiteID".ToUpper Then
                StatusBarPanel1.Text = "Please select a site"
                Return False
            End If
        Next


        Return True
    End Function

End Class
