''' <summary>
''' Displays a client's current allocations in grids: virtual office allocations always, and suite
''' allocations only for power administrators. ShowRecurringAllocations is the entry point. It
''' stores the client that MyClient returns, fills the header boxes, applies the site's culture to
''' both grids' text columns, rebuilds the tab pages and loads each grid from theSystem before
''' showing the form. Both load methods read MyClient, so the client must be stored before either
''' runs.
''' </summary>
Public Class frmClientAllocationView

    Private theVirutalView As DataView, theSuiteView As DataView
    Private _Client As OTIISSystemLib.Client
    Private ReadOnly Property MyClient() As OTIISSystemLib.Client
        Get
            Return _Client
        End Get
    End Property

    Friend Sub ShowRecurringAllocations(ByVal Client As OTIISSystemLib.Client)
        _Client = Client
        StatusBarPanel1.Text = String.Empty

        txtClient.Text = Client.ClientCode
        txtClientName.Text = Client.CompanyName

        FormatDataGrid()
        LoadTabPages()

        Show()
    End Sub

    Private Sub LoadTabPages()
        ' Tabs are rebuilt from scratch on each call, so the suite tab appears only when the
        ' current user qualifies.
        TabControl1.TabPages.Clear()
        TabControl1.TabPages.Add(tbpVirtual)
        TabControl1.SelectedTab = tbpVirtual
        LoadVirtualAllocations()

        If Globals.CurrentUser.IsPowerAdmin = True Then
            TabControl1.TabPages.Add(tbpSuite)
            ' For a standard offices client the suite tab opens first; otherwise the virtual tab
            ' stays selected.
            If MyClient.ClientType.ID = OTIISSystemLib.OTIISClientType.eStandardOffices Then
                TabControl1.SelectedTab = tbpSuite
            Else
                TabControl1.SelectedTab = tbpVirtual
            End If
            LoadSuiteAllocations()
        End If

    End Sub

    Private Sub LoadSuiteAllocations()
        Try
            ' The Finally block restores the default cursor even if the lookup throws.
            Cursor = Cursors.WaitCursor
            theSuiteView = theSystem.GetCurrentSuiteAllocations(MyClient.ClientID)
            dgSuiteAllocation.DataSource = theSuiteView
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub LoadVirtualAllocations()
        Try
            Cursor = Cursors.WaitCursor
            theVirutalView = theSystem.GetCurrentVirtualOfficeAllocations(MyClient.ClientID)
            dgVirtual.DataSource = theVirutalView
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub FormatDataGrid()

        ' Format all date fields as per current culture
        For Each DG As DataGrid In New DataGrid() {dgVirtual, dgSuiteAllocation}
            For Each DTS As DataGridTableStyle In DG.TableStyles
                For Each col As Object In DTS.GridColumnStyles
                    ' Only text box columns expose FormatInfo, so other column styles keep their
                    ' default formatting.
                    If TypeOf col Is DataGridTextBoxColumn Then
                        DirectCast(col, System.Windows.Forms.DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                    End If
                Next
            Next
        Next
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()

    End Sub
End Class
