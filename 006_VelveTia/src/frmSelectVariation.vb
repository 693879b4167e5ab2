' Shows the current site's variation comments for its open period in a grid, lets the user narrow
' them by activity group, client type and variance, and opens a chosen invoice in frmVariation.
' ShowComments fills the combo boxes and formats the grid, then loads data, and only after that
' wires the activity and client type change handlers. Every reload goes through
' RefreshClientVariationView, which fetches a new summary view, applies the combo choices in
' UpdateVariationDisplay and restores the previous sort. The same view object is handed to
' frmVariation, which reports row moves back through VariationIndexChanged.
Option Strict On
Option Explicit On 

Imports OTIISSystemLib

Partial Public Class frmSelectVariation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Summary view bound to the grid; replaced on every refresh and passed to frmVariation, so its
    ''' filters and sort travel with it.
    ''' </summary>
    Private theView As OTIISSystemLib.VariationSummaryView

    ''' <summary>
    ''' Index 0 is the "- View All -" entry and gives Nothing; any other index n maps to the
    ''' system's client type n-1, matching the order LoadClientType added them, e.g. index 3 gives
    ''' GetClientType(2).
    ''' </summary>
    Private ReadOnly Property SelectedClientType() As ClientType
        Get
            If cboClientType.SelectedIndex <= 0 Then
                SelectedClientType = Nothing
            Else
                SelectedClientType = Globals.theSystem.GetClientType(cboClientType.SelectedIndex - 1)
            End If
        End Get
    End Property
    Friend Sub ShowComments()

        ' Header fields and the combo lists are filled before the first load, because
        ' UpdateVariationDisplay reads the combo selections.
        txtSiteName.Text = Globals.CurrentSite.SiteName
        txtPeriodCode.Text = Globals.CurrentSite.GetOpenPeriod.PeriodCode
        LoadActivityGroup()
        LoadClientType()
        LoadFilter()
        FormatDataGrid()
        RefreshClientVariationView()
        ' Wired only after the combos have their initial selection, so filling them does not
        ' trigger extra reloads.
        AddHandler cboActivity.SelectedIndexChanged, AddressOf cboActivity_SelectedIndexChanged
        AddHandler cboClientType.SelectedIndexChanged, AddressOf cboClientType_SelectedIndexChanged
        AddHandler cboFilter.SelectedIndexChanged, AddressOf cboFilter_SelectedIndexChanged

        MyBase.Show()


    End Sub

    ''' <summary>
    ''' The old view's sort is kept before theView is replaced so the user's column ordering
    ''' survives the reload; on the first call it is empty.
    ''' </summary>
    Friend Sub RefreshClientVariationView()
        Dim sortSetting As String = String.Empty

        If Not theView Is Nothing Then
            sortSetting = theView.Sort
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            ' A WebException from this fetch is reported as a network problem; any other failure
            ' gets the generic load message, and both are logged.
            theView = Globals.CurrentSite.GetVariationCommentsSummary
            UpdateVariationDisplay()
            ' The sort is set back only after the filters are applied and the grid is rebound.
            theView.Sort = sortSetting
        Catch ex As Net.WebException
            Globals.LogErr(ex.ToString)
            OTIISMessageBox.Show("Failed to communicate to " & OTIISSystem.WebServiceDisco & vbCrLf & _
                                "Network issues are preventing your connection to communicate with O.T.I.I.S Web Server. " & vbCrLf & _
                                   "If the problem continues to occur, contact your local support team", _
                                   "Network Problem", _
                                   MessageBoxButtons.OK, _
                                   MessageBoxIcon.Error, _
                                   MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            OTIISMessageBox.Show("Failed to load variation comments data from " & _
                                    OTIISSystem.WebServiceDisco & "." & vbCrLf & _
                                 "Please generate preview data again.If the problem continues to occur, " & _
                                   "contact your local support team", _
                                   "Failed to load Preview data", _
                                   MessageBoxButtons.OK, _
                                   MessageBoxIcon.Error, _
                                   MessageBoxDefaultButton.Button1)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub UpdateVariationDisplay()
        Dim LastMonthVariance As Decimal
        Dim ThisMonthVariance As Decimal
        ' Nothing is rebound while a combo has no selection (-1), so the grid and status bar keep
        ' their previous content.
        If (cboActivity.SelectedIndex > -1) Then
            Select Case cboActivity.SelectedIndex
                Case 0
                    theView.ActivityGroup = Nothing
                Case Is > 0
                    theView.ActivityGroup = Globals.theSystem.GetActivityGroup(cboActivity.SelectedIndex - 1)
            End Select

            If (cboClientType.SelectedIndex > -1) Then
                Select Case cboClientType.SelectedIndex
                    Case 0  ' View All
                        theView.ClientTypeFilter = Nothing
                    Case Is > 0
                        theView.ClientTypeFilter = Globals.theSystem.GetClientType(Me.cboClientType.SelectedIndex - 1)
                End Select

                ' cboFilter index 0, "- Show only with variance -", turns the variation-only
                ' filter on; index 1 turns it off.
                theView.VariationOnlyFilter = Me.cboFilter.SelectedIndex = 0
                Me.dgComment.DataSource = theView
                LastMonthVariance = 0
                ThisMonthVariance = 0
                ' Subtotals are read after all filters are set, so they cover only the rows the
                ' grid now shows.
                LastMonthVariance = theView.GetLastMonthSubTotal
                ThisMonthVariance = theView.GetThisMonthSubTotal

                StatusBarPanel1.Text = "No of Data : " & CStr(theView.Count)
                StatusBarPanel2.Text = "Last Month: " & CStr(LastMonthVariance) & " " + Globals.CurrentSite.Country.Currency.CurrencyCode
                StatusBarPanel3.Text = "Current Month: " & CStr(ThisMonthVariance) & " " + Globals.CurrentSite.Country.Currency.CurrencyCode
                StatusBarPanel4.Text = GetVariation(ThisMonthVariance, LastMonthVariance)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Gives the difference and the percent change against last month, rounded to two decimals,
    ''' e.g. current 150 and last 120 give 30 and 30 / 120 * 100 = 25, shown as "Variation: 30
    ''' &lt;currency&gt; (25%)". A zero last month skips the division and shows 0%.
    ''' </summary>
    Private Function GetVariation(ByVal CurrentMonth As Decimal, _
                                        ByVal LastMonth As Decimal) As String
        Dim theResult As String = "Variation: " & CStr(CurrentMonth - LastMonth) & " " + Globals.CurrentSite.Country.Currency.CurrencyCode & " ("

        If LastMonth = 0 Then
            GetVariation = theResult & "0%)"
        Else
            GetVariation = theResult & CStr(Math.Round((CurrentMonth - LastMonth) / LastMonth * 100, 2)) & "%)"
        End If
    End Function

    ''' <summary>
    ''' "- View All -" takes index 0, so each activity group sits one index above its position in
    ''' ActivityGroups; UpdateVariationDisplay subtracts 1 to undo this.
    ''' </summary>
    Private Sub LoadActivityGroup()
        cboActivity.Items.Clear()
        cboActivity.Items.Add("- View All -")
        Dim aGroup As ActivityGroup
        For Each aGroup In Globals.theSystem.ActivityGroups
            cboActivity.Items.Add(aGroup.ActivityCode)
        Next
        cboActivity.SelectedIndex = 0
    End Sub

    Private Sub LoadClientType()
        Dim theClientType As ClientType
        cboClientType.Items.Clear()
        cboClientType.Items.Add("- View All -")
        For Each theClientType In Globals.theSystem.ClientTypes
            cboClientType.Items.Add(theClientType.Description)
        Next
        cboClientType.SelectedIndex = 0
    End Sub

    Private Sub LoadFilter()
        cboFilter.Items.Clear()
        cboFilter.Items.Add("- Show only with variance -")
        cboFilter.Items.Add("- Show all clients -")
        cboFilter.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Gives each column of each table style the site's culture for formatting; the cast expects
    ''' every column style to be a DataGridTextBoxColumn.
    ''' </summary>
    Private Sub FormatDataGrid()

        Dim s As DataGridTableStyle
        Dim c As DataGridColumnStyle
        For Each s In dgComment.TableStyles
            For Each c In s.GridColumnStyles
                CType(c, DataGridTextBoxColumn).FormatInfo = Globals.CurrentSite.CultureInfo
            Next
        Next
    End Sub

    Private Sub cboFilter_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cboFilter.SelectedIndexChanged

        If Me.cboFilter.SelectedIndex > -1 Then
            If Not theView Is Nothing Then
                RefreshClientVariationView()
            End If

        End If
    End Sub

    Private Sub cboClientType_SelectedIndexChanged(ByVal sender As System.Object, _
   ByVal e As System.EventArgs)

        If Me.cboFilter.SelectedIndex > -1 Then
            If Not theView Is Nothing Then
                RefreshClientVariationView()
            End If

        End If
    End Sub
    ''' <summary>
    ''' This handler reloads even when no view has been loaded yet.
    ''' </summary>
    Private Sub cboActivity_SelectedIndexChanged(ByVal sender As System.Object, _
  ByVal e As System.EventArgs)
        If Me.cboActivity.SelectedIndex > -1 Then
            RefreshClientVariationView()
        End If
    End Sub

    Private Sub dgComment_CurrentCellChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles dgComment.CurrentCellChanged
        ' Seleksi row dataGrid agar terbaca di event CurrentIndexChanged
        If Me.dgComment.CurrentRowIndex > -1 Then
            Me.dgComment.Select(dgComment.CurrentRowIndex)
        End If
    End Sub

    Private WithEvents frmVariation As frmVariation
    ''' <summary>
    ''' Raised by the open frmVariation when it moves to another record: the old row is unselected,
    ''' and setting CurrentRowIndex moves the current cell so dgComment_CurrentCellChanged selects
    ''' the new one.
    ''' </summary>
    Private Sub frmVariation_VariationIndexChanged(ByVal Idx As Integer) Handles frmVariation.VariationIndexChanged
        dgComment.UnSelect(dgComment.CurrentRowIndex)
        dgComment.CurrentRowIndex = Idx
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The form is closed and then disposed explicitly.
        Me.Close()
        Me.Dispose()
    End Sub


    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnSelect.Click, dgComment.DoubleClick
        ' A preview opens only for a selected row whose invoice preview exists, and only when no
        ' frmVariation is already open under the same MDI parent.
        If Me.dgComment.CurrentRowIndex > -1 Then
            If Not Globals.CurrentSite.GetInvoicePreview(CStr(theView.Item(Me.dgComment.CurrentRowIndex)("InvoiceNo"))) Is Nothing Then
                If Not Globals.IsFormOpen(GetType(frmVariation), Me.MdiParent) Then
                    Try
                        Me.Cursor = Cursors.WaitCursor
                        frmVariation = New frmVariation()
                        frmVariation.MdiParent = Me.MdiParent
                        ' Puts the current client type choice on the shared view before it is
                        ' handed over; "View All" clears the filter.
                        theView.ClientTypeFilter = Me.SelectedClientType
                        ' With a specific activity chosen, the row's ActivityID is resolved to its
                        ' group and passed too; with "View All" the call without an activity group
                        ' is used.
                        If (cboActivity.SelectedIndex > 0) Then
                            frmVariation.ShowPreviewTransactions(theView, _
                                                                dgComment.CurrentRowIndex, _
                                                                Globals.CurrentSite.GetInvoicePreview(CStr(theView.Item(dgComment.CurrentRowIndex).Row("InvoiceNo"))), _
                                                                Globals.theSystem.GetActivityGroup(CStr(theView.Item(dgComment.CurrentRowIndex).Row("ActivityID"))))
                        Else
                            frmVariation.ShowPreviewTransactions(theView, _
                                                                 dgComment.CurrentRowIndex, _
                                                                 Globals.CurrentSite.GetInvoicePreview(CStr(theView.Item(dgComment.CurrentRowIndex).Row("InvoiceNo"))))
                        End If

                    Finally
                        ' The cursor is reset even when opening the preview fails; having no
                        ' Catch, the exception still reaches the caller.
                        Me.Cursor = Cursors.Default
                    End Try
                End If
            End If

        End If
    End Sub

End Class
