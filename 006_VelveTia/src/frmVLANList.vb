' Shows the VLANs of a chosen location in a grid and lets the user reload the list or reset a
' VLAN. ShowVLANList fills the location combo from theSystem and preselects the current site's
' location. That selection fires the handler that binds the grid to the location's VLAN view and
' refreshes the count. _Location, _LocationList and theView are shared between handlers: the combo
' index maps straight into _LocationList, and the reset button and status bar both read theView.
Imports OTIISSystemLib.Parameters
Imports ElmeZo
Imports OTIISDBLib.OTIISDataSet
Imports ValbeRel
Imports ValbeRel.EnumType
Imports OTIISSystemLib

Imports System.Data.SqlClient

Public Class frmVLANList

    Dim theView As DataView
    Dim _Location As OTIISSystemLib.Location
    Dim _LocationList As ArrayList

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Public Method "

    Friend Sub ShowVLANList()

        LoadLocation()
        Me.Show()
        btnLoad.Focus()

    End Sub

#End Region

#Region " Private Method "

    Private Sub LoadLocation()
        Dim intCounter As Integer
        Dim i As Integer = -1

        _LocationList = New ArrayList

        ' Combo items and _LocationList are added in the same loop, so an index means the same
        ' Location in both. i keeps the index of the location matching the current site, and the
        ' last match wins. For example, if the second of three matches, i = 1; if none matches, i
        ' stays -1 and the first item is selected instead.
        For intCounter = 0 To theSystem.LocationCount - 1
            _Location = theSystem.GetLocation(intCounter)
            cboLocation.Items.Add(_Location.Description)
            _LocationList.Add(_Location)
            If _Location.LocationCode = CurrentSite.Location.LocationCode Then
                i = intCounter
            End If
        Next


        If i > -1 Then
            cboLocation.SelectedIndex = i
        Else
            If cboLocation.Items.Count > 0 Then
                cboLocation.SelectedIndex = 0
            End If
        End If

    End Sub

    Private Sub cboLocation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLocation.SelectedIndexChanged
        If cboLocation.SelectedIndex > -1 Then
            _Location = _LocationList(cboLocation.SelectedIndex)
            If Not _Location Is Nothing Then
                theView = _Location.GetAllVLANs()
                dgVLAN.DataSource = theView
            End If
            UpdateStatusbar()
        End If
    End Sub

    Private Sub dgVLAN_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgVLAN.CurrentCellChanged
        If dgVLAN.CurrentRowIndex > -1 Then
            ' Selects the whole current row, so the highlighted row is the one the reset acts on.
            dgVLAN.Select(dgVLAN.CurrentRowIndex)
        End If
    End Sub

    Private Sub UpdateStatusbar()
        ' Set to 0 first, so the count reads 0 when no view has been bound yet.
        StatusBarPanel1.Text = "No of VLAN: 0"
        If Not theView Is Nothing Then
            StatusBarPanel1.Text = "No of VLAN: " & theView.Count
        End If
    End Sub

    Private Sub btnReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReset.Click
        If dgVLAN.CurrentRowIndex > -1 Then
            If OTIISMessageBox.Show("Are you sure to reset this VLAN?", "Reset VLAN", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' The grid is bound to theView, so the grid's current row index picks the matching
                ' view row.
                Dim theVLAN As New VLAN(theView(dgVLAN.CurrentRowIndex).Row)
                ' A VLAN that is active on another site is not reset; the user only gets a
                ' message.
                If theVLAN.IsVLANActiveOnOtherSite() Then
                    OTIISMessageBox.Show("This VLAN can't be reset because it is active in other site.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Else
                    theVLAN.RemoveActiveVLAN()
                End If
            End If
        End If
    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        If ValidateEntry() Then
            ' The count below is read again from theView, the view bound at the last location
            ' change.
            _Location.LoadVLANList()
            UpdateStatusbar()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Function ValidateEntry() As Boolean
        If cboLocation.SelectedIndex > -1 Then
            _Location = _LocationList(cboLocation.SelectedIndex)
            ValidateEntry = True
        Else
            ValidateEntry = False
        End If
    End Function

#End Region

End Class
