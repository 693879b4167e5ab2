' The form edits the new price of one recurring mark-up item and lists the recurring allocations
' linked to that item. ShowEdit must be called first: it stores the item, fills the text boxes,
' loads the allocation view and shows the form, and every later handler relies on that stored item
' and view. Double-clicking a row or pressing Select opens that allocation in an editor form
' chosen by the item's recurring type. The Close button writes the typed price back to the item
' only if it passes validation, then closes and disposes the form.
Imports OTIISSystemLib
Imports OTIISSystemLib.DAL
Imports System.Data
Imports OTIISSystemLib.Lib
Imports ValbeRel.clsGlobal
Imports Access = OTIISSystemLib.Access
Imports ElmeZo
Imports System.ComponentModel.Design
Imports MindFusion.Common
Public Class frmRecurringMarkUpItem
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set only in ShowEdit and read by every other handler, so none of them can run before
    ''' ShowEdit has been called.
    ''' </summary>
    Private _Item As RecurringMarkUpItem
    ''' <summary>
    ''' Grid row positions index into this view, which is how OpenRecurringAllocation finds the
    ''' chosen row.
    ''' </summary>
    Private theView As DataView


    Friend Sub ShowEdit(ByVal Item As RecurringMarkUpItem)
        _Item = Item
        txtItemCode.Text = _Item.ItemCode
        txtItemName.Text = _Item.ItemName
        txtCurrentPrice.Text = _Item.CurrentPrice
        txtNewprice.Text = _Item.NewPrice
        txtNewprice.SelectAll()
        txtNewprice.Focus()
        StatusBarPanel1.Text = ""
        LoadDataView()
        Me.Show()
    End Sub

    Private Sub LoadDataView()
        theView = _Item.GetAllRecurringAllocation()
        dgRecurringAllocation.DataSource = theView
        ' The designer table style only applies when its MappingName equals the bound table's
        ' name. Without this line the grid shows default columns and the culture set by
        ' FormatDataGrid never takes effect.
        DataGridTableStyle1.MappingName = theView.Table.TableName
        FormatDataGrid()
    End Sub

    Private Sub dgRecurringAllocation_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgRecurringAllocation.CurrentCellChanged
        ' Highlights the whole row of the current cell; CurrentRowIndex is -1 when the view has no
        ' rows.
        If dgRecurringAllocation.CurrentRowIndex > -1 Then dgRecurringAllocation.Select(dgRecurringAllocation.CurrentRowIndex)
    End Sub

    Private Sub FormatDataGrid()
        Dim TableStyle As DataGridTableStyle
        Dim col As Object
        For Each TableStyle In dgRecurringAllocation.TableStyles
            For Each col In TableStyle.GridColumnStyles
                If TypeOf col Is DataGridTextBoxColumn Then
                    ' Numbers and dates in text columns then display with the current site's
                    ' culture instead of the machine's.
                    DirectCast(col, DataGridTextBoxColumn).FormatInfo = Globals.CurrentSite.CultureInfo
                End If
            Next
        Next
    End Sub

    Private Sub SetLockTextBox()
        txtNewprice.ContextMenu = New ContextMenu
    End Sub

#Region " Close "
    '=============================================
    '   Events handler for Close button
    '=============================================
    Private  Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' On failure ValidateEntry has already set the status text and focus, so the form stays
        ' open and the item keeps its old price.
        If ValidateEntry() Then
            ' CDbl reads the number with the current culture's separators, as IsNumeric does in
            ' ValidateEntry.
            _Item.NewPrice = CDbl(txtNewPrice.Text.Trim)
            Me.Close()
            Me.Dispose()
        End If
    End Sub
#End Region

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgRecurringAllocation.DoubleClick
        ' Guards an empty grid, where OpenRecurringAllocation would index the view at -1.
        If dgRecurringAllocation.CurrentRowIndex > -1 Then
            OpenRecurringAllocation()
        End If
    End Sub

    Private Sub OpenRecurringAllocation()
        Dim theTempRecAlloc As IRecurringAllocation
        ' The grid is bound to theView, so its row position maps straight to the DataRowView at
        ' that position, and .Row passes the underlying DataRow.
        theTempRecAlloc = _Item.GetIRecurringAllocation(theView.Item(dgRecurringAllocation.CurrentRowIndex).Row)
        ' The form type comes from the item, not the row, so every row of one item opens in the
        ' same kind of editor. A type with no case here opens nothing.
        Select Case _Item.RecurringAllocationType
            Case OTIISRecurringType.ExtensionAllocation
                Dim oFrm As New frmExtensionAllocation
                oFrm.MdiParent = Me.MdiParent
                oFrm.ShowExtensionAllocation(theTempRecAlloc)
            Case OTIISRecurringType.RecurringAllocation
                Dim oFrm As New frmRecurringAllocation
                oFrm.MdiParent = Me.MdiParent
                oFrm.ShowEdit(theTempRecAlloc)
            Case OTIISRecurringType.SmartOfficeClientPackage
                Dim oFrm As New frmSmartOffice
                oFrm.MdiParent = Me.MdiParent
                oFrm.ShowEdit(theTempRecAlloc)
            Case OTIISRecurringType.VirtualOfficeAllocation
                Dim oFrm As New frmVirtualOfficeAllocation
                oFrm.MdiParent = Me.MdiParent
                oFrm.ShowVirtualOfficeAllocation(theTempRecAlloc)
            Case OTIISRecurringType.HotDeskClientPackage
                Dim oFrm As New frmHottdeskClientPackage
                oFrm.MdiParent = Me.MdiParent
                oFrm.ShowHottdeskClientPackageActive(theTempRecAlloc)
        End Select

    End Sub

#Region " Verify Allocation "
    '=============================================
    '   Valid function
    '   Input:  Nothing
    '   Output: boolean (True if valid)
    '=============================================
    Private Function ValidateEntry() As Boolean
        ' Blank input is checked first so it gets its own message rather than the numeric one.
        If Me.txtNewPrice.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter new price"
            txtNewPrice.Focus()
            Return False
        ElseIf Not IsNumeric(Me.txtNewPrice.Text.Trim) Then
            StatusBarPanel1.Text = "Invalid value. Price must be greater than current price"
            Me.txtNewPrice.SelectAll()
            txtNewPrice.Focus()
            Return False
        End If
        Return True
    End Function


    Private Sub txtNewPrice_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNewPrice.KeyPress
        Globals.ValidateDecimalKeyPress(sender, e, False)
        ' A handled key press is not typed into the box, so the status bar explains why the
        ' character was rejected.
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub
#End Region
End Class
