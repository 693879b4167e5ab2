' A Windows Forms window that lists the current site's active VLANs in a grid and lets the user
' release one, edit one, or open a form to add one. ShowActiveVLANs must run first, because it
' fills theView, which the release and select handlers index by the grid's current row. The grid
' is bound straight to that view, so a grid row index is a position in the view. Row-based actions
' do nothing when no row is current.
Option Strict On
Option Explicit On
Imports OTIISSystemLib

Public Class frmSelectActiveVLAN

    ''' <summary>
    ''' The view bound to dgActiveVLAN. It is Nothing until ShowActiveVLANs assigns it.
    ''' </summary>
    Private theView As DataView

    Public Sub New()
        InitializeComponent()
    End Sub

#If Not REMOVE_NORMAL_COMMENT Then
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Show Active VLAN in DataGrid
    ''' </summary>
    ''' -----------------------------------------------------------------------------
#End If
    Friend Sub ShowActiveVLANs()
        theView = CurrentSite.GetAllActiveVLANs
        dgActiveVLAN.DataSource = theView
        ' The count is read from the view, so it reflects the rows the grid shows.
        StatusBar1.Panels(0).Text = "VLAN in Use/On Hold:" & theView.Count
        Me.Show()
        ' Focus goes to Release, making it the default keyboard target once the window opens.
        btnRelease.Focus()
    End Sub

#If Not REMOVE_NORMAL_COMMENT Then
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Select the row when user change the cell
    ''' </summary>
    ''' -----------------------------------------------------------------------------
#End If
    Private Sub dgActiveVLAN_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgActiveVLAN.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row, for example when the view is
        ' empty.
        If dgActiveVLAN.CurrentRowIndex > -1 Then
            ' Highlights the whole row so the user can see which record Release and Select will
            ' act on.
            dgActiveVLAN.Select(dgActiveVLAN.CurrentRowIndex)
        End If
    End Sub

#If Not REMOVE_NORMAL_COMMENT Then
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Show frmActiveVLAN for add a VLAN
    ''' </summary>
    ''' -----------------------------------------------------------------------------
#End If
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim mActiveVLAN As New frmActiveVLAN
        mActiveVLAN.ShowAdd()
    End Sub

#If Not REMOVE_NORMAL_COMMENT Then
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Hide/Dispose the current window
    ''' </summary>
    ''' -----------------------------------------------------------------------------
#End If
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        ' Dispose follows Close, so this instance cannot be shown again. Callers need a new form
        ' for the next display.
        Me.Dispose()
    End Sub

#If Not REMOVE_NORMAL_COMMENT Then
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Confirm and Release the VLAN
    ''' </summary>
    ''' -----------------------------------------------------------------------------
#End If
    ''' <summary>
    ''' This handler is also wired to a double-click on the grid, so double-clicking a row asks to
    ''' release it.
    ''' </summary>
    Private Sub btnRelease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRelease.Click, dgActiveVLAN.DoubleClick
        If dgActiveVLAN.CurrentRowIndex > -1 Then
            Dim theActiveVLAN As New ActiveVLAN(CType(theView(dgActiveVLAN.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblActiveVLANRow))
            If OTIISMessageBox.Show("Currently VLAN " & theActiveVLAN.VLANNo & " is allocated to " & theActiveVLAN.ClientID & _
                                     vbNewLine & "Are you sure to release this VLAN (not recommended) ?", "Release Active VLAN", _
                                     MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                theActiveVLAN.Release(OTIISServerTime.Date, False)
                ' The count is read again from the live view so the status bar reflects any change
                ' the release made to it.
                StatusBar1.Panels(0).Text = "VLAN in Use/On Hold:" & theView.Count
            End If
        End If
    End Sub

#If Not REMOVE_NORMAL_COMMENT Then
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Select the active VLAN and show frmActiveVLAN
    ''' </summary>
    ''' -----------------------------------------------------------------------------
#End If
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If dgActiveVLAN.CurrentRowIndex > -1 Then
            Dim mActiveVLAN As New frmActiveVLAN
            mActiveVLAN.ShowEdit(New ActiveVLAN(CType(theView(dgActiveVLAN.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblActiveVLANRow)))
        End If
    End Sub
End Class
