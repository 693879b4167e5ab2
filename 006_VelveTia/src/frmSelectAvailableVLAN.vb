''' <summary>
''' Lets the user pick one VLAN of the current site in a modal dialog. A caller runs ShowAllVLAN or
''' ShowVLAN, which binds every VLAN or only the available ones to the grid, shows the row count and
''' opens the dialog. Confirming wraps the chosen row in a new VLAN for the VLAN property and closes
''' with OK, while Cancel leaves it unchanged.
''' </summary>
Public Class frmSelectAvailableVLAN

    ''' <summary>
    ''' OK reads the row at the grid's current index from this view, so a Show method must set it
    ''' first.
    ''' </summary>
    Dim theView As DataView
    Private _VLAN As OTIISSystemLib.VLAN

    ''' <summary>
    ''' Read after ShowDialog returns OK.
    ''' </summary>
    Friend ReadOnly Property VLAN() As OTIISSystemLib.VLAN
        Get
            Return _VLAN
        End Get
    End Property
    Friend Sub ShowAllVLAN()
        theView = CurrentSite.GetAllVLANs
        dgAvailableVLAN.DataSource = theView
        StatusBar1.Panels(0).Text = "No of VLAN:" & theView.Count
        Me.ShowDialog()
    End Sub
    Friend Sub ShowVLAN()
        theView = CurrentSite.GetAllAvailableVLANs
        dgAvailableVLAN.DataSource = theView
        StatusBar1.Panels(0).Text = "No of Available VLAN:" & theView.Count
        Me.ShowDialog()
    End Sub

    Private Sub dgAvailableVLAN_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgAvailableVLAN.CurrentCellChanged
        ' Highlights the whole row that OK would read; -1 means no current row.
        If dgAvailableVLAN.CurrentRowIndex > -1 Then dgAvailableVLAN.Select(dgAvailableVLAN.CurrentRowIndex)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Double-click confirms like OK; with no current row the dialog stays open.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click, dgAvailableVLAN.DoubleClick
        If dgAvailableVLAN.CurrentRowIndex > -1 Then
            _VLAN = New OTIISSystemLib.VLAN(CType(theView.Item(dgAvailableVLAN.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblVLANRow))
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Function ValidateEntry() As Boolean
        If dgAvailableVLAN.CurrentRowIndex <= -1 Then
            Return False
        End If
        _VLAN = New OTIISSystemLib.VLAN(CType(theView.Item(dgAvailableVLAN.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblVLANRow))
        If _VLAN Is Nothing Then
            OTIISMessageBox.Show("Error: VLAN Not Found. Please contact your local support team", "VLAN Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return False
        End If
        Return True
    End Function

End Class
