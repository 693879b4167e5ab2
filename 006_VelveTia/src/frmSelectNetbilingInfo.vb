' Lists the current site's net billing records in a grid, opens one for editing or a blank one for
' adding, deletes the selected row, and keeps a status-bar count in step with the list.
' ShowNetbillingInfo must be called to show the form: it applies the site's culture to grid
' columns, fills the location and site boxes, then loads data before display. Select, delete and
' the count all read the DataView held in theView, so grid row indexes are treated as positions in
' that view.
Imports OTIISSystemLib.Support
Imports OTIISDBLib
Imports OTIISSystemLib
Imports ElmeZo
Imports ValbeRel.CustomControl

Public Class frmSelectNetbilingInfo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents, so reassigning it on each search moves the ListChanged handler to the
    ''' new view.
    ''' </summary>
    Private WithEvents theView As DataView
#Region " Windows Form Designer generated code "

    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

    Friend Sub ShowNetbillingInfo()
        FormatDataGrid()
        txtLocation.Text = CurrentSite.Location.LocationCode
        txtSite.Text = CurrentSite.SiteName
        SearchBillingInfo()
        Me.Show()
    End Sub

    Private Sub FormatDataGrid()
        ' Only DataGridTextBoxColumn styles receive the culture; other column types keep their own
        ' formatting.
        For Each otherTableStyle As DataGridTableStyle In dgNetbillingInfo.TableStyles
            For Each column As Object In otherTableStyle.GridColumnStyles
                If TypeOf column Is DataGridTextBoxColumn Then
                    CType(column, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                End If
            Next
        Next
    End Sub

    Private Sub dgNetbillingInfo_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgNetbillingInfo.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row, such as an empty view.
        If dgNetbillingInfo.CurrentRowIndex > -1 Then
            dgNetbillingInfo.Select(dgNetbillingInfo.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SearchBillingInfo()
    End Sub

    Private Sub SearchBillingInfo()
        theView = CurrentSite.GetAllNetBillingInfo
        dgNetbillingInfo.DataSource = theView
        StatusBarPanel1.Text = "No of Billng Rate Data:" & theView.Count
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Handles both the button and a grid double-click, opening the selected row for editing in a
    ''' new form under the same MDI parent.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgNetbillingInfo.DoubleClick
        If dgNetbillingInfo.CurrentRowIndex > -1 Then
            Dim theForm As frmNetbillingInfo = New frmNetbillingInfo()
            theForm.MdiParent = Me.MdiParent
            theForm.ShowEdit(New NetBillingInfo(CType(theView.Item(dgNetbillingInfo.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblNetbillingInfoRow)))
        End If
    End Sub

    Private Sub btnNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Dim theForm As frmNetbillingInfo = New frmNetbillingInfo()
        theForm.MdiParent = Me.MdiParent
        theForm.ShowAdd()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgNetbillingInfo.CurrentRowIndex > -1 Then
            If OTIISMessageBox.Show("Are you sure to delete this Net Billing Information?", "Delete Net biling Info", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                theView.Item(dgNetbillingInfo.CurrentRowIndex).Row.Delete()
            End If
            ' Runs whether the user answered Yes or No.
            StatusBarPanel1.Text = "No of Billng Rate Data:" & theView.Count
        End If

    End Sub

    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        StatusBarPanel1.Text = "No of Billng Rate Data:" & theView.Count

    End Sub
End Class
