Option Strict On
Option Explicit On

Public Class frmCallDivertion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Extension whose divert numbers are listed; set only after the team-use check passes, then
    ''' handed to the add form.
    ''' </summary>
    Dim _ActiveExtension As OTIISSystemLib.ActiveExtension
    ''' <summary>
    ''' Rows bound to the grid; the Select button reads a row from it at the grid's current row
    ''' index.
    ''' </summary>
    Dim theView As DataView

    Friend Sub ShowCallDiversion(ByVal ActiveExtension As OTIISSystemLib.ActiveExtension)
        ' Initialise this form and display it.

        If ActiveExtension.UsedByCBSTeam Then
            ' The form closes and is disposed before any field is set or the form is shown.
            OTIISMessageBox.Show("This extension is used for Obretro Team", "Extension in Use", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Me.Close()
            Me.Dispose()
            Return
        End If


        _ActiveExtension = ActiveExtension
        'Display listing
        Me.txtClientID.Text = _ActiveExtension.ClientID
        Me.txtExtensionNo.Text = _ActiveExtension.ExtensionNo

        ' For example, a view with 3 rows makes the status bar read "No of Call Divert Number:3".
        theView = _ActiveExtension.GetAllExtensionDivert
        Me.dgExtensionDivert.DataSource = theView
        StatusBarPanel1.Text = "No of Call Divert Number:" & Me.theView.Count

        Me.Show()
    End Sub

    Private Sub dgExtensionDivert_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgExtensionDivert.CurrentCellChanged
        ' Ensure that the selected row highlighted remains highlighted.

        If dgExtensionDivert.CurrentRowIndex > -1 Then
            ' CurrentRowIndex is -1 when the grid has no current row, so nothing is selected then.
            dgExtensionDivert.[Select](dgExtensionDivert.CurrentRowIndex)
        End If

    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Display form to add a new divert number.

        Dim objForm As New frmExtensionDivert()
        ' The add form opens under the same MDI parent as this form.
        objForm.MdiParent = Me.MdiParent
        objForm.ShowAdd(_ActiveExtension)
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Display form to edit the selected divert number.
        If Me.dgExtensionDivert.CurrentRowIndex > -1 Then
            Dim objForm As New frmExtensionDivert
            objForm.MdiParent = Me.MdiParent
            ' The view item's row is cast to the typed divert row; a row of any other type throws
            ' InvalidCastException.
            Dim ExtensionDivert As New OTIISSystemLib.ExtensionDivert(CType(Me.theView.Item(Me.dgExtensionDivert.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblExtensionDivertRow))
            objForm.ShowEdit(ExtensionDivert)

        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' close the form
        Me.Close()
        Me.Dispose()

    End Sub


End Class
