' Shows a modal dialog that lets the user pick one location and, on OK, appends the report's
' location parameter to a parameter list that belongs to the caller. ShowReportByLocation stores
' the list and the template, then fills the combo box from the distinct locations of the user's
' active allocated sites. It then waits in ShowDialog until the dialog closes. Combo box items are
' added in the same order as _LocationList, so a combo index also works as a list index when the
' choice is read back. Cancel leaves the caller's list untouched.
Partial Public Class frmReportByLocation
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private _Report As DocGenLib.DocTemplate
    Private _DocParamArr As ArrayList
    Private _LocationList As ArrayList
    ''' <summary>
    ''' Show the form through this method rather than directly, because LoadLocationList and the OK
    ''' handler read the fields it sets; it returns only after the dialog closes.
    ''' </summary>
    Friend Sub ShowReportByLocation(ByVal DocParamArr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        Me.StatusBarPanel1.Text = ""
        Call LoadLocationList()

        Me.ShowDialog()
    End Sub

    Private Sub LoadLocationList()
        Dim i As Integer
        Dim CBIndex As Integer = -1
        Dim Location As OTIISSystemLib.Location

        '-load available location list
        Call LoadAvailbleLocationList()

        '-clear up current content on combobox
        cboLocation.Items.Clear()

        '-load location into combobox
        For i = 0 To _LocationList.Count - 1
            Location = CType(_LocationList(i), OTIISSystemLib.Location)
            cboLocation.Items.Add(Location.Description)

            '-set current selected index
            If CurrentSite.Location.LocationCode = Location.LocationCode Then
                CBIndex = i
            End If
        Next
        ' Falls back to the first entry when the current site's location is not among the active
        ' allocated ones. When the user has no active site, the box is disabled and its index
        ' stays at -1, so OK does nothing.
        If CBIndex > -1 Then
            cboLocation.SelectedIndex = CBIndex
        Else
            If cboLocation.Items.Count > 0 Then
                cboLocation.SelectedIndex = 0
            Else
                cboLocation.Enabled = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' Builds _LocationList from the user's allocated sites, skipping inactive sites and any
    ''' location whose code is already present, then sorts it with ArrayList's default comparer;
    ''' three active sites sharing two codes give two entries.
    ''' </summary>
    Private Sub LoadAvailbleLocationList()
        Dim i As Integer
        Dim Site As OTIISSystemLib.Site

        '-initialise LocationList collection
        _LocationList = New ArrayList

        For i = 0 To CurrentUser.AllocatedSiteCount - 1
            Site = CurrentUser.GetAllocatedSite(i)
            If Site.ActiveSite Then
                If Not IsLocationInList(Site.Location) Then _LocationList.Add(Site.Location)
            End If
        Next

        'sort location list
        _LocationList.Sort()
    End Sub

    Private Function IsLocationInList(ByVal Location As OTIISSystemLib.Location) As Boolean
        Dim i As Integer

        For i = 0 To _LocationList.Count - 1
            ' Compares by LocationCode, so separate Location objects with the same code count as
            ' duplicates.
            If CType(_LocationList(i), OTIISSystemLib.Location).LocationCode = Location.LocationCode Then Return True
        Next

        Return False
    End Function

    Private Sub SetLocationCodeParam()
        Dim i As Integer
        Dim DGParam As DocGenLib.DocGenWebReference.DGParameter
        Dim DocParam As DocGenLib.DocParamInfo

        ' Appends one parameter for each template parameter named @Bu, ignoring case, and keeps
        ' the template's own spelling as the name; a template with no such parameter adds nothing.
        For i = 0 To _Report.DocParamInfoCount - 1
            DocParam = _Report.GetDocParamInfo(i)
            If DocParam.ParamName.ToUpper = "@Bu".ToUpper Then
                DGParam = New DocGenLib.DocGenWebReference.DGParameter
                DGParam.Param = DocParam.ParamName
                DGParam.ParamValue = Me.GetLocation.LocationCode
                _DocParamArr.Add(DGParam)
            End If

        Next

    End Sub

    Private Function GetLocation() As OTIISSystemLib.Location
        ' Relies on the combo box and _LocationList having the same order; an index of -1 would
        ' make the ArrayList lookup throw, so an item must be selected.
        Return CType(_LocationList.Item(cboLocation.SelectedIndex), OTIISSystemLib.Location)
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Guards GetLocation: with an empty, disabled box, clicking OK leaves the dialog open and
        ' adds nothing.
        If cboLocation.SelectedIndex > -1 Then
            Call SetLocationCodeParam()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
