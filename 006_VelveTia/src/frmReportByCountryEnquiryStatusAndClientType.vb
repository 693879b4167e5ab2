' Builds a modal dialog that collects a country, a date range, a client type and an enquiry
' status, and turns them into named parameters for a document template. The caller passes its
' parameter list and template to ShowReportByCountryAndClientTypeAndEnquiryStatus, which fills the
' combo boxes from theSystem and CurrentSite and then blocks in ShowDialog. On OK, ValidateEntry
' checks the dates, then each Set...Param method scans the template's declared parameters and
' appends a DGParameter to the caller's list for each case-insensitive name match. Combo indexes
' map back to data through _CountryList or by an offset of one past the "- All Type -" entry, with
' 0 meaning all. The caller reads DialogResult to learn whether parameters were added.
Imports DocGenLib
Imports DocGenLib.DocGenWebReference

Public Class frmReportByCountryEnquiryStatusAndClientType
#Region " Member Variables "

  Private _PeriodList As ArrayList
  Private _Report As DocTemplate
  ''' <summary>
  ''' The caller's list, filled in place, so the caller sees the added parameters after the dialog
  ''' closes.
  ''' </summary>
  Private _DocParamArr As ArrayList
  Private _ClientTypeList As ArrayList
  Private _EnquiryStatusList As ArrayList

#End Region

#Region " Properties "

  ''' <summary>
  ''' Holds Country objects in the same order as the cboCountry items, so a selected index maps
  ''' straight to its country.
  ''' </summary>
  Private _CountryList As ArrayList

#End Region

#Region " Properties "

  Private ReadOnly Property DateFrom() As Date
    Get
      Return dtpFrom.Value.Date
    End Get
  End Property

  Private ReadOnly Property DateTo() As Date
    Get
      Return dtpTo.Value.Date
    End Get
  End Property

#End Region

#Region "  Public Methods "

  ''' <summary>
  ''' LoadColorPanel must run before OK can be clicked, because ValidateEntry writes its message to
  ''' the panel it creates.
  ''' </summary>
  Friend Sub ShowReportByCountryAndClientTypeAndEnquiryStatus(ByVal DocParamArr As ArrayList, ByVal Report As DocTemplate)
    _DocParamArr = DocParamArr
    _Report = Report

    Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
    LoadCountry()
    LoadDateRange()
    LoadClientTypeList()
    LoadEnquiryStatusTypeList()
    LoadColorPanel()

    Me.StatusBarPanel1.Text = ""
    ' Blocks until OK or Cancel closes the form.
    ShowDialog()
  End Sub

#End Region

#Region " Private Methods "

  Private Sub LoadCountry()
    Dim lCountry As OTIISSystemLib.Country
    Dim count, index As Integer

    ' -1 marks that the current site's country was not found, in which case the first country is
    ' selected instead.
    index = -1

    Me.cboCountry.Items.Clear()
    _CountryList = New ArrayList
    For count = 0 To theSystem.CountryCount - 1
      lCountry = theSystem.GetCountry(count)
      _CountryList.Add(lCountry)
      Me.cboCountry.Items.Add(lCountry.Description)
      If lCountry.CountryCode = CurrentSite.Country.CountryCode Then
        index = count
      End If
    Next
    If index > -1 Then
      Me.cboCountry.SelectedIndex = index
    Else
      Me.cboCountry.SelectedIndex = 0
    End If
  End Sub

  Private Sub LoadClientTypeList()
    Dim lClientType As OTIISSystemLib.ClientType

    Me.cboClientType.Items.Clear()
    ' This entry sits at index 0, so every client type's combo index is one more than its index in
    ' theSystem.ClientTypes.
    Me.cboClientType.Items.Add("- All Type -")

    For Each lClientType In theSystem.ClientTypes
      Me.cboClientType.Items.Add(lClientType.Description)
    Next
    Me.cboClientType.SelectedIndex = 0

  End Sub

  Private Sub LoadDateRange()
    Dim lPeriod As OTIISSystemLib.AccountPeriod
    lPeriod = CurrentSite.GetOpenPeriod

    ' With no open period the range is the current calendar month: the 1st, plus one month, minus
    ' one day gives the month's last day. DateFrom reads dtpFrom, which has just been set.
    If lPeriod Is Nothing Then
      Me.dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
      Me.dtpTo.Value = DateFrom.AddMonths(1).AddDays(-1)
    Else
      ' With an open period the range runs from its TransStartDate to today.
      Me.dtpFrom.Value = lPeriod.TransStartDate
      Me.dtpTo.Value = Today.Date
    End If


  End Sub

  Private Sub LoadEnquiryStatusTypeList()
    Dim lStatusType As OTIISSystemLib.EnquiryStatus

    Me.cboStatus.Items.Clear()
    Me.cboStatus.Items.Add("- All Type -")

    For Each lStatusType In theSystem.EnquiryStatusList
      Me.cboStatus.Items.Add(lStatusType.Description)
    Next
    Me.cboStatus.SelectedIndex = 0
  End Sub

  Private Sub SetClientTypeParam()
    Dim lParam As DGParameter
    Dim lParamInfo As DocParamInfo

    ' Only parameters the template declares are added; a template without @ClientType gets none,
    ' and each matching entry appends one.
    For cnt As Integer = 0 To _Report.DocParamInfoCount - 1
      lParamInfo = _Report.GetDocParamInfo(cnt)
      If lParamInfo.ParamName.ToUpper = "@ClientType".ToUpper Then
        lParam = New DGParameter
        lParam.Param = lParamInfo.ParamName
        lParam.ParamValue = CStr(Me.SelectedClientTypeID)
        _DocParamArr.Add(lParam)
      End If
    Next
  End Sub

  ''' <summary>
  ''' Index 0 returns 0 for all types; index 3 returns the ID of ClientTypes item 2.
  ''' </summary>
  Private ReadOnly Property SelectedClientTypeID() As Integer
    Get

        If Me.cboClientType.SelectedIndex > 0 Then
          Return (CType(theSystem.ClientTypes.Item(Me.cboClientType.SelectedIndex - 1), OTIISSystemLib.ClientType).ID)
        Else
          Return 0
        End If

    End Get

  End Property

  Private Sub SetFromDateParam()
    Dim lParam As DGParameter
    Dim lParamInfo As DocParamInfo

    For cnt As Integer = 0 To _Report.DocParamInfoCount - 1
      lParamInfo = _Report.GetDocParamInfo(cnt)
      If lParamInfo.ParamName.ToUpper = "@fromDate".ToUpper Or lParamInfo.ParamName.ToUpper = "@fromDate".ToUpper Then
        lParam = New DGParameter
        lParam.Param = lParamInfo.ParamName
        ' Zero-padded year/month/day text; day 5 of month 3 ends in "/03/05".
        lParam.ParamValue = Format(DateFrom.Year, "0000") & "/" & Format(DateFrom.Month, "00") & "/" & Format(DateFrom.Day, "00")
        _DocParamArr.Add(lParam)
      End If
    Next
  End Sub

  Private Sub SetToDateParam()
    Dim lParam As DGParameter
    Dim lParamInfo As DocParamInfo

    For cnt As Integer = 0 To _Report.DocParamInfoCount - 1
      lParamInfo = _Report.GetDocParamInfo(cnt)
      If lParamInfo.ParamName.ToUpper = "@toDate".ToUpper Or lParamInfo.ParamName.ToUpper = "@toDate".ToUpper Then
        lParam = New DGParameter
        lParam.Param = lParamInfo.ParamName
        ' Same year/month/day text, built from DateTo.
        lParam.ParamValue = Format(DateTo.Year, "0000") & "/" & Format(DateTo.Month, "00") & "/" & Format(DateTo.Day, "00")
        _DocParamArr.Add(lParam)
      End If
    Next

  End Sub

  Private Sub SetEnquiryStatusTypeParam()
    Dim lParam As DGParameter
    Dim lParamInfo As DocParamInfo

    For cnt As Integer = 0 To _Report.DocParamInfoCount - 1
      lParamInfo = _Report.GetDocParamInfo(cnt)
      If lParamInfo.ParamName.ToUpper = "@EnquiryStatus".ToUpper Then
        lParam = New DGParameter
        lParam.Param = lParamInfo.ParamName
        lParam.ParamValue = CStr(Me.SelectEnquiryStatusTypeID)
        _DocParamArr.Add(lParam)
      End If
    Next
  End Sub

  Private ReadOnly Property SelectEnquiryStatusTypeID() As Integer
    Get
        If cboStatus.SelectedIndex > 0 Then
          ' Returns the status's EnquiryStatus value, using the same offset of one as the client
          ' type mapping.
          Return CType(theSystem.EnquiryStatusList.Item(Me.cboStatus.SelectedIndex - 1), OTIISSystemLib.EnquiryStatus).EnquiryStatus
        Else
          Return 0
        End If

    End Get
  End Property

  Private ReadOnly Property SelectedCountryCode() As String
    Get
        ' Returns an empty string when nothing is selected.
        If Me.cboCountry.SelectedIndex <= -1 Then
          Return String.Empty
        Else
          Return CType(_CountryList(Me.cboCountry.SelectedIndex), OTIISSystemLib.Country).CountryCode
        End If
    End Get
  End Property

  Private Sub SetUpCountryCodeParam()
    Dim lParam As DGParameter
    Dim lParamInfo As DocParamInfo

    For cnt As Integer = 0 To _Report.DocParamInfoCount - 1
      lParamInfo = _Report.GetDocParamInfo(cnt)
      If lParamInfo.ParamName.ToUpper = "@CountryCode".ToUpper Then
        lParam = New DGParameter
        lParam.Param = lParamInfo.ParamName
        lParam.ParamValue = Me.SelectedCountryCode
        _DocParamArr.Add(lParam)
      End If
    Next

  End Sub

#End Region

#Region " Event Handlers "

  Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
    ' Cancel closes without touching _DocParamArr.
    MyBase.DialogResult = Windows.Forms.DialogResult.Cancel
    Me.Close()
  End Sub

  Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

    ' An invalid range keeps the form open and adds no parameters.
    If Not Me.ValidateEntry Then Exit Sub

    ' Each call appends to the caller's list, so parameters appear in this order.
    SetUpCountryCodeParam()
    SetFromDateParam()
    SetToDateParam()
    SetClientTypeParam()
    SetEnquiryStatusTypeParam()

    ' Set only after all parameters are appended, so an OK result always comes with a filled list.
    MyBase.DialogResult = Windows.Forms.DialogResult.OK
    Me.Close()

  End Sub

#End Region

#Region " Date Panel "

  Friend WithEvents sbpDaterange As ValbeRel.CustomControl.ColorPanel
  Private Sub LoadColorPanel()

    ' Load up Status Bar and panel
    Me.StatusBar1.Panels.Clear()
    ' The panels are cleared first, so the bar holds only this one red, spring-sized panel for
    ' validation messages.
    Me.sbpDaterange = New ValbeRel.CustomControl.ColorPanel(Me.StatusBar1)
    Me.StatusBar1.Panels.Add(Me.sbpDaterange)
    With Me.sbpDaterange
      .ForeColor = System.Drawing.Color.Red
      .Style = Windows.Forms.StatusBarPanelStyle.OwnerDraw
      .BorderStyle = Windows.Forms.StatusBarPanelBorderStyle.Sunken
      .AutoSize = Windows.Forms.StatusBarPanelAutoSize.Spring
    End With

  End Sub

  Private Function ValidateEntry() As Boolean
    ' Equal dates pass; only a From later than To is rejected.
    If Me.dtpFrom.Value > Me.dtpTo.Value Then
      Me.sbpDaterange.Text = "From Date should not be greater than To Date"
      Return False
    End If
    Return True
  End Function



#End Region

End Class
