' Lists clients with loyalty credit points, filtered by a keyword, a search field and a client
' type, and sorted by client code or company name. Every filter change goes through
' ApplySearchCriteria, which builds a new DataView, reapplies the chosen sort, rebinds the grid
' and refreshes the status count. The current grid row is mapped back to a client through its
' ClientCode. The Add and View buttons open that client in other child forms of the same MDI
' parent.
Option Explicit On 

Imports System.ComponentModel
Imports ValbeRel.Formatting
Imports ValbeRel.Menus
Imports ValbeRel.Management
Imports ValbeRel.CustomControl.DataGridFormat
Imports ValbeRel.FaxInteraction
Imports ValbeRel.DynamicDataGrid
Imports ValbeRel.CustomControl

Partial Public Class frmSelectLoyaltyCreditPoint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the filtered rows shared by sorting, selection, status and copy; it stays Nothing
    ''' until ApplySearchCriteria first runs, so the sort and status handlers check for it.
    ''' </summary>
    Private theView As DataView
    Friend ReadOnly Property SelectedClient() As OTIISSystemLib.Client
        Get
            ' Grid row index is used as a view index, which holds because the grid is bound to
            ' theView; callers must first ensure CurrentRowIndex > -1.
            Return Globals.CurrentSite.GetClientByCode(CStr(theView.Item(dgLoyaltyCredit.CurrentRowIndex).Row("ClientCode")))
        End Get
    End Property


    Private _Client As OTIISSystemLib.Client

#Region "Display Methods"
    Friend Sub ShowAllLoyaltyCreditPoints()
        txtCriteria.Text = String.Empty
        ' The search is built before the type combo is filled; selecting the default type
        ' afterwards fires cboType_SelectedIndexChanged and runs the search again with the type
        ' filter.
        LoadClientList()
        LoadClientType()

        txtCriteria.SelectAll()
        txtCriteria.Focus()
        Me.Show()
    End Sub

#End Region

#Region "Form Subs"

    'Add client type
    Private Sub LoadClientType()
        Dim I As Integer
        Dim intIndexOfDefault As Integer = -1
        cboType.Items.Clear()
        cboType.Items.Add(" - Show All - ")
        For I = 0 To Globals.theSystem.ClientTypeCount - 1
            With Globals.theSystem.GetClientType(I)
                cboType.Items.Add(.Description)
                If .ID = OTIISSystemLib.OTIISClientType.Client Then
                    intIndexOfDefault = I
                End If
            End With
        Next
        If intIndexOfDefault > -1 Then
            cboType.SelectedIndex = intIndexOfDefault + 1
        ElseIf Globals.theSystem.ClientTypeCount > 0 Then
            ' When no type matches Client but types exist, the selection falls back to "Show All".
            cboType.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboType.SelectedIndexChanged
        ApplySearchCriteria()
    End Sub

    Private Sub LoadClientList()
        cboSort.SelectedIndex = 0
        cboSearch.SelectedIndex = 0
        ApplySearchCriteria()
    End Sub


    Private Sub dgLoyaltyCredit_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgLoyaltyCredit.CurrentCellChanged
        If dgLoyaltyCredit.CurrentRowIndex > -1 Then
            dgLoyaltyCredit.Select(dgLoyaltyCredit.CurrentRowIndex)
        End If
    End Sub

#End Region

#Region "Filtering Subs"

    Private Sub txtCriteria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        If e.KeyCode = Keys.Enter Then
            ApplySearchCriteria()
        End If
    End Sub

    Private Sub cboSort_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSort.SelectedIndexChanged
        If Not theView Is Nothing Then
            Select Case cboSort.SelectedIndex
                Case 0 : theView.Sort = "ClientCode"
                Case 1 : theView.Sort = "CompanyName"
            End Select
            UpdateStatusbar()
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ApplySearchCriteria()
    End Sub

    Private Sub ApplySearchCriteria()
        Dim strCriteria As String = String.Empty
        ' Quotes are doubled for the filter string literal before wildcard characters are escaped,
        ' and the pattern is a prefix match: keyword AB gives ClientCode Like 'AB%'.
        Dim strKeyword As String = EscapeLikeValue(txtCriteria.Text.Trim.Replace("'", "''"))
        Select Case cboSearch.SelectedIndex
            Case 0 : strCriteria = "ClientCode Like '" & strKeyword & "%'"
            Case 1 : strCriteria = "CompanyName Like '" & strKeyword & "%'"
            Case 2 : strCriteria = "AltCompanyName Like '" & strKeyword & "%'"
        End Select

        ' Index 0 means "Show All" and adds no type clause; other indexes subtract 1 to reach the
        ' system's client type list.
        If cboType.SelectedIndex > 0 Then
            Dim ct As OTIISSystemLib.ClientType = Globals.theSystem.GetClientType(cboType.SelectedIndex - 1)
            strCriteria = strCriteria & " AND " & "ClientType=" & CInt(ct.ID)
        End If

        theView = Globals.CurrentSite.GetAllLoyaltyCreditPoint(strCriteria)
        ' The new view does not keep the old Sort, so the sort handler is called directly to
        ' reapply the selected order and update the status bar.
        cboSort_SelectedIndexChanged(cboSort, System.EventArgs.Empty)
        dgLoyaltyCredit.DataSource = theView

        UpdateStatusbar()
    End Sub


    Private Sub txtCriteria_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCriteria.GotFocus
        ' While the keyword box has focus, Enter runs the search; leaving it in Validating makes
        ' Enter trigger Add again.
        AcceptButton = btnSearch
    End Sub

    Private Sub txtCriteria_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCriteria.Validating
        AcceptButton = btnAdd
    End Sub

    Private Sub UpdateStatusbar()
        If Not theView Is Nothing Then
            ' Negative counts cannot occur, so these three cases cover every count.
            Select Case theView.Count
                Case 0 : StatusBarPanel1.Text = "No record found"
                Case 1 : StatusBarPanel1.Text = "1 client has been found"
                Case Is > 1 : StatusBarPanel1.Text = theView.Count & " clients have been found"
            End Select
        End If
    End Sub

#End Region

#Region "Button Click"
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If dgLoyaltyCredit.CurrentRowIndex > -1 Then
            ' Add opens only with a current row; View also requires that the code resolves to a
            ' client.
            With New frmLoyaltyCredit
                .MdiParent = Me.MdiParent
                .ShowLoyaltyCredit(SelectedClient)
            End With
        End If
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click, dgLoyaltyCredit.DoubleClick
        If dgLoyaltyCredit.CurrentRowIndex > -1 AndAlso Not SelectedClient Is Nothing Then
            With New frmSelectLoyaltyCreditTransaction
                .MdiParent = Me.MdiParent
                .ShowLoyaltyCredit(SelectedClient)
            End With
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' The first table style supplies the columns and headers for the copied rows.
        Globals.CopyToClipboard(theView, dgLoyaltyCredit.TableStyles(0))
    End Sub
#End Region


End Class
