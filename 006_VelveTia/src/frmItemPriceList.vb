' Shows a site's item price list in a grid, filtered by activity group, and lets the user open
' task-timer pricing for a row or export the list to a tab-separated file. ShowPriceList fills
' both combo boxes first, then loads the view for the selected site and applies the filter, and
' only then attaches the combo change handlers, so the initial selections do not fire them.
' Changing the site reloads the view from theSystem and reapplies the filter, while changing the
' activity only refilters the same view. theView is shared by the grid binding, the filter, the
' status bar count and the row lookups, and is Nothing after a failed load.
Imports OTIISSystemLib

Partial Public Class frmItemPriceList

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private _ActivityGroup As ActivityGroup

    Private theView As DataView
    Private tbl As DataTable
    Private _Site As Site

    Private Const ITEMID As String = "ItemID"
    Private Const TASKTIMERITEM As String = "TaskTimerItem"

    ''' <summary>
    ''' Uses the combo index directly as an index into theSystem.ActiveSites, which relies on
    ''' LoadSite having added the sites in that same order. Returns Nothing when no site is
    ''' selected.
    ''' </summary>
    Private ReadOnly Property SelectedSite() As Site
        Get
            If cboSite.SelectedIndex > -1 Then
                Return theSystem.ActiveSites.Item(cboSite.SelectedIndex)
            Else
                Return Nothing
            End If
        End Get
    End Property

#Region "Item List"
    Friend Sub ShowPriceList()
        Me.MdiParent.Cursor = Cursors.WaitCursor
        Me.Cursor = Cursors.WaitCursor

        btnViewTS.Enabled = False

        LoadSite()
        LoadActivityGroup()
        LoadView()
        SetUpFilter()

        AddHandler Me.cboActivity.SelectedIndexChanged, AddressOf Me.cboActivity_SelectedIndexChanged
        AddHandler Me.cboSite.SelectedIndexChanged, AddressOf Me.cboSite_SelectedIndexChanged
        Me.Show()

        Me.MdiParent.Cursor = Cursors.Default
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects the entry whose SiteID matches CurrentSite, or else the first site. For example, if
    ''' CurrentSite is the third active site, ctr is 2 when it matches, so index 2 is selected. When
    ''' there are no active sites, nothing is selected.
    ''' </summary>
    Private Sub LoadSite()
        Dim ctr As Integer
        Dim siteSel As Integer = -1

        cboSite.Items.Clear()

        For Each theSite As Site In theSystem.ActiveSites
            cboSite.Items.Add(theSite.SiteName)

            If theSite.SiteID = CurrentSite.SiteID Then
                siteSel = ctr
            End If

            ctr += 1
        Next

        If cboSite.Items.Count > 0 Then
            If siteSel > -1 Then
                cboSite.SelectedIndex = siteSel
            Else
                cboSite.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub cboSite_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If cboSite.SelectedIndex > -1 Then
            LoadView()
            SetUpFilter()
        End If
    End Sub

    ''' <summary>
    ''' Index 0 is the "-View All-" entry, so combo index i maps to activity group i - 1, which
    ''' SetUpFilter relies on.
    ''' </summary>
    Private Sub LoadActivityGroup()
        cboActivity.Items.Clear()
        cboActivity.Items.Add("-View All-")

        For i As Integer = 0 To theSystem.ActivityGroupCount - 1
            cboActivity.Items.Add(theSystem.GetActivityGroup(i).ActivityCode & " - " & theSystem.GetActivityGroup(i).Description)
        Next

        cboActivity.SelectedIndex = 0
    End Sub

    Private Sub cboActivity_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetUpFilter()
    End Sub

    ''' <summary>
    ''' If the load fails, the grid is unbound and theView is set to Nothing, so SetUpFilter and the
    ''' row lookups never work on the previous site's view.
    ''' </summary>
    Private Sub LoadView()
        If cboSite.SelectedIndex > -1 Then
            Try
                theView = theSystem.GetItemPriceListView(SelectedSite)
            Catch ex As Exception
                LogErr(ex.ToString)
                OTIISMessageBox.Show("Failed to load the price list from the server. Please try again later or contact your local IT Support.", "Error downloading price list", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                dgPriceList.DataSource = Nothing
                theView = Nothing
                StatusBarPanel1.Text = "No of Available Item:0"
                Exit Sub
            End Try
            dgPriceList.DataSource = theView
            StatusBarPanel1.Text = "No of Available Item:" & theView.Count
        End If
    End Sub

    Private Sub SetUpFilter()
        If theView Is Nothing Then
            StatusBarPanel1.Text = "No of Available Item: 0"
            Exit Sub
        End If

        theView.RowFilter = String.Empty

        If cboActivity.SelectedIndex = 0 Then
            theView.RowFilter = String.Empty
        Else
            ' This is a substring match. Choosing combo index 3 filters on the code of activity
            ' group 2 wrapped in % wildcards, so any row whose ActivityCode contains that code is
            ' shown.
            theView.RowFilter = "ActivityCode Like '%" & theSystem.GetActivityGroup(cboActivity.SelectedIndex - 1).ActivityCode & "%'"
        End If
        StatusBarPanel1.Text = "No of Available Item:" & theView.Count
        ' The button state is recomputed here because refiltering can change which row is current.
        btnViewTS.Enabled = Me.IsCurrentRowTaskTimerItem()
    End Sub

    ''' <summary>
    ''' Highlights the whole current row and enables the task-timer button only for rows flagged as
    ''' task-timer items.
    ''' </summary>
    Private Sub dgPriceList_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgPriceList.CurrentCellChanged
        If dgPriceList.CurrentRowIndex > -1 Then
            dgPriceList.Select(dgPriceList.CurrentRowIndex)
            btnViewTS.Enabled = Me.IsCurrentRowTaskTimerItem()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

    Private Sub dgPriceList_DoubleClick( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles dgPriceList.DoubleClick, btnViewTS.Click

        Me.OpenTaskTimerPriceView()
    End Sub

    ''' <summary>
    ''' The double-click and the button both use this path. The row is read from theView at the
    ''' grid's current index, which lines up because the grid is bound to that view. Nothing opens
    ''' unless the row's TaskTimerItem flag is set and an item master is found for its ItemID.
    ''' </summary>
    Private Sub OpenTaskTimerPriceView()
        If dgPriceList.CurrentRowIndex < 0 Then Exit Sub

        Dim theRow As DataRow = theView(dgPriceList.CurrentRowIndex).Row

        If Me.IsCurrentRowTaskTimerItem Then
            Dim theItem As Object = theSystem.GetItemMaster(theRow.Item(ITEMID))
            If Not theItem Is Nothing Then
                Dim theForm As New frmTaskTimerPricingOffset
                theForm.MdiParent = Me.MdiParent
                theForm.ShowTaskPricing(theSystem.GetItemMaster(theRow.Item(ITEMID)), SelectedSite)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Converts the TaskTimerItem column of the current view row to Boolean. With no current row,
    ''' it returns False.
    ''' </summary>
    Private Function IsCurrentRowTaskTimerItem() As Boolean
        If dgPriceList.CurrentRowIndex > -1 Then
            Return CType(theView.Item(dgPriceList.CurrentRowIndex).Row.Item(TASKTIMERITEM), Boolean)
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' The file is written only when the request dialog returns OK, using a tab delimiter and the
    ''' header choice made in that dialog. Any exception is shown and logged, and the dialog is
    ''' disposed in every case.
    ''' </summary>
    Private Sub btnCSV_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCSV.Click
        Dim theFrm As New frmCSVReport
        Try
            theFrm.ShowCSVRequest(frmCSVReport.CSVType.Item, SelectedSite)
            If theFrm.DialogResult = Windows.Forms.DialogResult.OK Then
                Dim FileName As String = theFrm.CSVFileName
                SelectedSite.GenerateItemPriceListFile(FileName, theFrm.IncludeHeader, vbTab)

                Dim theResult As DialogResult
                theResult = OTIISMessageBox.Show( _
                    "Do you want to open this file now?", _
                    "Open CSV file", _
                    MessageBoxButtons.YesNo, _
                    MessageBoxIcon.Question, _
                    MessageBoxDefaultButton.Button2)

                If theResult = System.Windows.Forms.DialogResult.Yes Then
                    System.Diagnostics.Process.Start(FileName)
                End If
            End If
        Catch ex As Exception
            OTIISMessageBox.Show( _
                ex.Message, _
                "Error in Generating CSV File", _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Error, _
                MessageBoxDefaultButton.Button1)
            LogErr(ex.ToString)
        Finally
            theFrm.Dispose()
        End Try
    End Sub

End Class
