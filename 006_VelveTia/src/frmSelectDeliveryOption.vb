' Shows the current site's delivery options in a grid, lets the user narrow them by search text
' and client type, and applies or undoes edits through one shared view. ShowDeliveryOptions must
' run first, since it creates the view that every filter, undo, apply and close handler uses. The
' type choice, the search button and the Enter key all call UpdateView, which resets the filter
' and the status-bar count.
Option Explicit On 


Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports VelveTia.Globals
Imports OTIISSystemLib
Imports ValbeRel.DateFormat
Partial Public Class frmSelectDeliveryOption

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Set by ShowDeliveryOptions; the handlers below use it without checking for Nothing.
    ''' </summary>
    Private theView As DeliveryOptionView
    Friend Sub ShowDeliveryOptions()
        txtCriteria.Text = String.Empty
        txtSite.Text = CurrentSite.SiteID
        ' The view is assigned before LoadClientType because setting SelectedIndex there raises
        ' SelectedIndexChanged, which calls UpdateView on this view.
        theView = CurrentSite.GetAllDeliveryOptinos
        LoadClientType()
        dgDeliveryOption.DataSource = theView
        Me.Show()
    End Sub
    Private Sub LoadClientType()
        cboType.Items.Clear()
        ' Entry 0 means no type filter, so each client type sits one place above its index in
        ' theSystem.
        cboType.Items.Add("- View All -")
        Dim i As Integer
        For i = 0 To theSystem.ClientTypeCount() - 1
            cboType.Items.Add(theSystem.GetClientType(i).Description)
        Next
        cboType.SelectedIndex() = 0
    End Sub
    Private Sub cboType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboType.SelectedIndexChanged
        UpdateView()
    End Sub
    Private Sub UpdateView()
        Dim ctType As ClientType
        ' With nothing selected, the filter is cleared and the search text is ignored.
        If cboType.SelectedIndex <= -1 Then
            theView.SetRowFilter(String.Empty)
            StatusBarPanel1.Text = "No of Clients:" & theView.Count
            Exit Sub
        End If
        If cboType.SelectedIndex = 0 Then
            theView.SetRowFilter(txtCriteria.Text.Trim.ToUpper)
            StatusBarPanel1.Text = "No of Clients:" & theView.Count
            Exit Sub
        End If

        ' Combo index 2, for example, maps to client type index 1.
        ctType = theSystem.GetClientType(cboType.SelectedIndex - 1)
        theView.SetRowFilter(txtCriteria.Text.Trim.ToUpper, ctType)
        StatusBarPanel1.Text = "No of Clients:" & theView.Count

    End Sub

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        UpdateView()
    End Sub

    Private Sub txtCriteria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        If e.KeyCode = Keys.Enter Then
            UpdateView()
        End If
    End Sub

    Private Sub btnUndo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUndo.Click
        theView.UndoChanges()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnApply.Click
        theView.UpdateChanges()
    End Sub

    Private Sub frmSelectDeliveryOption_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Without pending changes the form closes with no prompt; Yes saves then closes, No closes
        ' unsaved, and Cancel keeps the form open.
        If theView.HasChanges Then
            Dim res As DialogResult = OTIISMessageBox.Show("Data has been changed, yet not commited" & vbNewLine _
               & "Do you wish to apply the changes?", "Apply Changes", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            Select Case res
                Case Windows.Forms.DialogResult.Yes
                    theView.UpdateChanges()
                    e.Cancel = False
                    MyBase.Dispose()
                Case Windows.Forms.DialogResult.No
                    e.Cancel = False
                    MyBase.Dispose()
                Case Windows.Forms.DialogResult.Cancel
                    e.Cancel = True
            End Select
        End If
    End Sub
End Class
