' Shows a modal dialog where the user picks a location and then one of that location's billing
' periods; on OK, it appends location and period parameters to a list that belongs to the caller.
' Choosing a location refreshes the period box through the SelectedIndexChanged handler, which
' reads the chosen entry from _LocationList at the same index as the combo box. _Location is
' shared state: it holds the current selection, and SetLocationCodeParam sends its code. OK checks
' both selections before any parameter is added, and Cancel adds nothing.
Imports OTIISSystemLib

Partial Public Class frmReportByLocationAndBillingPeriod
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private _PeriodList As ArrayList
    Private _LocationList As ArrayList
    Private _Location As OTIISSystemLib.Location
    Private _Report As DocGenLib.DocTemplate
    Private _DocParamArr As ArrayList
    Friend Sub ShowReportByPeriod(ByVal DocParamArr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        Me.StatusBarPanel1.Text = ""
        Call LoadLocation()
        ' Loads periods for the selected location so that _Location and cboPeriod are filled
        ' before the dialog opens.
        If cboLocation.SelectedIndex > -1 Then Call LoadPeriodCode()

        Me.ShowDialog()
    End Sub

    Private Sub LoadLocation()
        Dim i As Integer

        _LocationList = New ArrayList

        '-clean cboLocation content before loading
        cboLocation.Items.Clear()

        For i = 0 To CurrentUser.AllocatedSiteCount - 1
            _Location = CurrentUser.GetAllocatedSite(i).Location
            ' Unlike the single-location dialog, inactive sites are kept and the list is not
            ' sorted. The box shows the code, and each list entry is added together with its combo
            ' item so their indexes stay aligned.
            If Not IsLocationInList(_Location.LocationCode) Then
                _LocationList.Add(CurrentUser.GetAllocatedSite(i).Location)
                cboLocation.Items.Add(CurrentUser.GetAllocatedSite(i).Location.LocationCode)
            End If
        Next

        ' With no allocated sites, the box stays empty at index -1, periods are never loaded, and
        ' ValidateEntry rejects OK.
        If cboLocation.Items.Count > 0 Then cboLocation.SelectedIndex = 0
    End Sub
    Private Function IsLocationInList(ByVal LocationCode As String) As Boolean
        Dim i As Integer

        For i = 0 To _LocationList.Count - 1
            If CType(_LocationList(i), OTIISSystemLib.Location).LocationCode = LocationCode Then Return True
        Next
        Return False
    End Function

    Private Sub cboLocation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLocation.SelectedIndexChanged
        If cboLocation.SelectedIndex > -1 Then
            _Location = CType(_LocationList(cboLocation.SelectedIndex), OTIISSystemLib.Location)
            Call LoadPeriodCode()
        End If

    End Sub

    ''' <summary>
    ''' Copies every billing period of _Location, so _Location must be set first, then sorts them
    ''' with ArrayList's default comparer.
    ''' </summary>
    Private Sub LoadPeriodList()
        Dim i As Integer

        _PeriodList = New ArrayList

        For i = 0 To _Location.BillingPeriodCount - 1
            _PeriodList.Add(_Location.GetBillingPeriod(i))
        Next
        '-sort List
        _PeriodList.Sort()

    End Sub

    Private Sub LoadPeriodCode()
        Dim i As Integer

        Call LoadPeriodList()
        '-clean cboPeriod content
        cboPeriod.Items.Clear()

        For i = 0 To _PeriodList.Count - 1
            cboPeriod.Items.Add(CType(_PeriodList(i), OTIISSystemLib.BillingPeriod).PeriodCode)
            ' Stops after the item at index 5 is added, so at most six periods are offered; for
            ' example, a location with ten periods shows the first six in sorted order.
            If i = 5 Then Exit For

        Next
        ' Re-enables the box, since a previously chosen location with no periods would have left
        ' it disabled.
        If cboPeriod.Items.Count > 0 Then
            cboPeriod.Enabled = True
            cboPeriod.SelectedIndex = 0
        Else
            cboPeriod.Enabled = False
        End If

    End Sub

    Private Sub SetLocationCodeParam()
        Dim i As Integer
        Dim DGParam As DocGenLib.DocGenWebReference.DGParameter
        Dim DocParam As DocGenLib.DocParamInfo

        For i = 0 To _Report.DocParamInfoCount - 1
            DocParam = _Report.GetDocParamInfo(i)
            If DocParam.ParamName.ToUpper = "@Bu".ToUpper Then
                DGParam = New DocGenLib.DocGenWebReference.DGParameter
                DGParam.Param = DocParam.ParamName
                ' Uses _Location, which the selection handler keeps in step with cboLocation.
                DGParam.ParamValue = _Location.LocationCode
                _DocParamArr.Add(DGParam)
            End If

        Next

    End Sub
    Private Sub SetUpPeriodCodeParam()
        Dim i As Integer
        Dim DGParam As DocGenLib.DocGenWebReference.DGParameter
        Dim DocParam As DocGenLib.DocParamInfo

        For i = 0 To _Report.DocParamInfoCount - 1
            DocParam = _Report.GetDocParamInfo(i)
            If DocParam.ParamName.ToUpper = "@PeriodCode".ToUpper Then
                DGParam = New DocGenLib.DocGenWebReference.DGParameter
                DGParam.Param = DocParam.ParamName
                ' Sends the selected period code text exactly as LoadPeriodCode added it.
                DGParam.ParamValue = cboPeriod.SelectedItem
                _DocParamArr.Add(DGParam)
            End If

        Next

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            Call SetUpAllParams()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub SetUpAllParams()
        ' Location parameters are appended before period parameters.
        SetLocationCodeParam()
        SetUpPeriodCodeParam()
    End Sub

    Private Function ValidateEntry() As Boolean
        ' Period is checked first, so with no location at all the period message appears, because
        ' an empty location box means the period box was never filled.
        If cboPeriod.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select billing period"
            cboPeriod.Focus()
            Return False
        End If
        If cboLocation.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select location"
            Return False
        End If
        Return True
    End Function
End Class
