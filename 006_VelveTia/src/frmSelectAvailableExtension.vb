Imports OTIISSystemLib

''' <summary>
''' Picks an active extension of the current site's location that is neither in use nor kept in
''' the online pool. The caller reads Extension after OK.
''' </summary>
Public Class frmSelectAvailableExtension

    ''' <summary>
    ''' Holds the Extension objects in the same order as lstExtension's items, so a list index is
    ''' also an index into this list.
    ''' </summary>
    Private _ExtensionList As ArrayList

    Friend ReadOnly Property Extension() As Extension
        Get
            ' Meant to be read after OK, which requires a selection; with SelectedIndex at -1 this
            ' indexing throws.
            Return CType(_ExtensionList(lstExtension.SelectedIndex), Extension)
        End Get
    End Property

    Friend Sub ShowExtensions()
        Dim theView As DataView = CurrentSite.Location.GetAllExtensions
        Dim theExtension As Extension
        _ExtensionList = New ArrayList
        lstExtension.Items.Clear()
        For i As Integer = 0 To theView.Count - 1
            theExtension = New Extension(CType(theView(i).Row, OTIISDBLib.OTIISDataSet.tblExtensionRow))
            ' Only extensions that are active, not in use and not in the pool are offered; all
            ' others are skipped.
            If theExtension.Active AndAlso Not theExtension.IsInUse AndAlso Not theExtension.IsInPool Then
                _ExtensionList.Add(theExtension)
                lstExtension.Items.Add(theExtension.ExtensionNo)
            End If
        Next
        ' Preselects the first entry so OK works at once. With an empty list the index stays -1
        ' and OK does nothing.
        If lstExtension.Items.Count > 0 Then lstExtension.SelectedIndex = 0
        ShowDialog()
    End Sub

    ''' <summary>
    ''' A double-click on the list also lands here, so it is guarded by the same selection check.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click, lstExtension.DoubleClick
        If lstExtension.SelectedIndex > -1 Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
