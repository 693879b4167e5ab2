' Shows a concurrent-update conflict held in a ConcurrentUpdateException as a modal dialog.
' ShowConcurrentUpdate stores the exception and its row, blanks the value labels, fills the two
' combo boxes from the row's cells and then opens the form. Picking a column in cboConcurrentCell
' fetches the matching cell from a parallel list by index and shows its original, local current
' and server values with the column's description. The list and the combo items must stay in the
' same order, because the selected index is used directly as the list index.
Imports ElmeZo

Public Class frmConcurrentData
    Inherits System.Windows.Forms.Form
    Private _Ex As ConcurrentUpdateException
    Private _ConcurrentDataRow As ConcurrentDataRow
    ''' <summary>
    ''' Holds only the non-key, differing, non-audit cells, added in step with cboConcurrentCell
    ''' items so index n in one matches index n in the other.
    ''' </summary>
    Private _ConcurrentCelllist As ArrayList
    Const LASTUPDATED As String = "LASTUPDATED"
    Const UPDATEDBY As String = "UPDATEDBY"

    Friend Sub ShowConcurrentUpdate(ByVal Ex As ConcurrentUpdateException)
        _Ex = Ex
        _ConcurrentDataRow = Ex.ConcurrentDataRow
        _ConcurrentCelllist = New ArrayList()
        ' Labels stay blank if no cell qualifies, since no combo selection then happens.
        ResetScreen()

        txtDataTable.Text = Ex.Topic
        lblMsg.Text = Ex.Message
        LoadConcurrentCell()


        lblPC.Text = CurrentUser.Username
        lblOtherUser.Text = Ex.Updatedby

        StatusBarPanel1.Text = ""

        ' Blocks until the dialog closes, so the caller continues only after the user dismisses
        ' it.
        Me.ShowDialog()
    End Sub

    Private Sub LoadConcurrentCell()
        Dim concurrentDataCell As ConcurrentDataCell
        Dim iDx As Int32

        For iDx = 0 To _ConcurrentDataRow.ConcurrentCellCount - 1
            concurrentDataCell = _ConcurrentDataRow.GetConcurrentCell(iDx)
            If concurrentDataCell.IsPrimaryKey = False Then        'Only load is in not Primary Key
                'if lastupdated or updatedby column then don't add to the combobox.    It is to be displayed wether it is concurrent or not in the system like in view
                If (concurrentDataCell.DataColumnName.ToUpper.Trim = LASTUPDATED Or concurrentDataCell.DataColumnName.ToUpper.Trim = UPDATEDBY) = False AndAlso concurrentDataCell.IsDifferent Then
                    _ConcurrentCelllist.Add(concurrentDataCell)
                    cboConcurrentCell.Items.Add(concurrentDataCell.DataColumnName)
                End If
            Else
                ' Key cells are listed whether or not they differ, e.g. "ID: 42" using the value
                ' originally read.
                cboPKCell.Items.Add(concurrentDataCell.DataColumnName & ": " & concurrentDataCell.OriginalData)
            End If

        Next

        If cboConcurrentCell.Items.Count > 0 Then
            ' Setting the index raises SelectedIndexChanged, which fills the labels for the first
            ' cell and replaces the exception message in lblMsg with that column's description.
            cboConcurrentCell.SelectedIndex = 0
        End If

        If cboPKCell.Items.Count > 0 Then
            cboPKCell.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboConcurrentCell_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboConcurrentCell.SelectedIndexChanged
        ' Guards against -1, which a cleared selection reports.
        If cboConcurrentCell.SelectedIndex > -1 Then
            LoadConcurrentDataOnScreen()
        End If
    End Sub

    Private Sub LoadConcurrentDataOnScreen()
        Dim concurrentDataCell As ConcurrentDataCell

        concurrentDataCell = CType(_ConcurrentCelllist.Item(cboConcurrentCell.SelectedIndex), ConcurrentDataCell)
        lblCurrentMe.Text = concurrentDataCell.CurrentData
        lblCurrentMe2.Text = concurrentDataCell.CurrentData
        lblOriginal.Text = concurrentDataCell.OriginalData
        lblOriginalMe.Text = concurrentDataCell.OriginalData
        lblOriginalMe2.Text = concurrentDataCell.OriginalData()
        lblOriginalOther.Text = concurrentDataCell.OriginalData
        lblOriginalOther2.Text = concurrentDataCell.OriginalData
        lblCurrentOther.Text = concurrentDataCell.DataOnServer
        lblCurrentOther2.Text = concurrentDataCell.DataOnServer

        lblMsg.Text = _Ex.GetDescription(concurrentDataCell.DataColumnName)
        ToolTip1.SetToolTip(picError, _Ex.GetDescription(concurrentDataCell.DataColumnName))
        ToolTip1.SetToolTip(picServer, _Ex.GetDescription(concurrentDataCell.DataColumnName))
        ToolTip1.SetToolTip(picClient1, _Ex.GetDescription(concurrentDataCell.DataColumnName))
        ToolTip1.SetToolTip(picClient2, _Ex.GetDescription(concurrentDataCell.DataColumnName))

    End Sub
    Private Sub ResetScreen()
        lblCurrentMe.Text = ""
        lblCurrentMe2.Text = ""
        lblOriginal.Text = ""
        lblOriginalMe.Text = ""
        lblOriginalMe2.Text = ""
        lblOriginalOther.Text = ""
        lblOriginalOther2.Text = ""
        lblCurrentOther.Text = ""
        lblCurrentOther2.Text = ""
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
