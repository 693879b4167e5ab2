' Searches clients across all sites by typed criteria, shows the results in a grid and narrows
' them with client type, site and status filters. ShowClientDialog opens the form modally so a
' caller can pick a client and read it from Client after OK. ShowClient opens it modeless, where
' View or a grid double-click opens the chosen client's allocation view. Enter or Search asks for
' confirmation, then LoadClientData fetches a list view, binds it to the grid and runs
' ApplyFilter. Both show methods load the filter combos first, because the selection properties
' read the lists those loaders build.
Option Strict On
Option Explicit On

Imports OTIISSystemLib

Public Class frmGlobalClientSearch
    Inherits System.Windows.Forms.Form

#Region " Enum "
    ''' <summary>
    ''' ShowClientDialog sets Dialog and ShowClient sets NoDialog; the close handlers and
    ''' btnView_Click check it.
    ''' </summary>
    Private Enum Mode
        NoDialog = 0
        Dialog = 1
    End Enum

#End Region

    ''' <summary>
    ''' Stays Nothing until a fetch succeeds, so ApplyFilter has to handle that case.
    ''' </summary>
    Private theView As ClientGlobalListView
    Private _Client As Client
    ''' <summary>
    ''' Combo item i+1 matches entry i here, because item 0 is the show-all entry.
    ''' </summary>
    Private _SiteList As ArrayList
    Private _ClientTypeList As ArrayList
    Private CurrentMode As Mode

#Region " Property "
    Friend ReadOnly Property Client() As Client
        Get
            Return Me._Client
        End Get
    End Property

    ''' <summary>
    ''' Index 0 (show all) or -1 (nothing selected) gives Nothing, so the type filter is off; index
    ''' 3 gives _ClientTypeList(2).
    ''' </summary>
    Private ReadOnly Property SelectedClientType() As ClientType
        Get
            If cboClientType.SelectedIndex <= 0 Then
                Return Nothing
            End If
            Return DirectCast(_ClientTypeList(cboClientType.SelectedIndex - 1), ClientType)
        End Get
    End Property

    Private ReadOnly Property SelectedSite() As Site
        Get
            If cboSite.SelectedIndex <= 0 Then
                Return Nothing
            End If

            ' Works because LoadSiteFilter adds site names to the combo in the list's sorted
            ' order.
            Return DirectCast(_SiteList(cboSite.SelectedIndex - 1), Site)

        End Get
    End Property

#End Region

    ''' <summary>
    ''' The filters are loaded before ShowDialog, which blocks until the form closes.
    ''' </summary>
    Friend Sub ShowClientDialog()

        Me.CurrentMode = Mode.Dialog

        Me.btnView.Visible = False

        Me.txtCriteria.Text = "<Type Criteria Here>"
        Me.StatusBarPanel1.Text = String.Empty
        Me.StatusBarPanel1.Text = "No of client found : 0"


        Me.LoadClientTypeFilter()
        Me.LoadSiteFilter()
        Me.LoadStatusList()

        Me.txtCriteria.Focus()
        Me.txtCriteria.SelectAll()


        Me.ShowDialog()

    End Sub

    Friend Sub ShowClient()

        Me.CurrentMode = Mode.NoDialog

        Me.txtCriteria.Text = "<Type Criteria Here>"
        Me.StatusBarPanel1.Text = String.Empty

        ' In modeless use OK stays disabled and the View button serves the browse flow instead.
        Me.btnOK.Enabled = False
        Me.btnView.Visible = True

        Me.StatusBarPanel1.Text = "No of client found : 0"

        Me.LoadClientTypeFilter()
        Me.LoadSiteFilter()
        Me.LoadStatusList()


        Me.Show()

        Me.txtCriteria.Focus()
        Me.txtCriteria.SelectAll()

        ' A double-click on the grid runs the same handler as View.
        AddHandler Me.dgClient.DoubleClick, AddressOf btnView_Click

    End Sub

    Private Sub LoadStatusList()

        Me.cboBlackDuck.Items.Clear()
        Me.cboBlackDuck.Items.Add("- View All -")
        Me.cboBlackDuck.Items.Add("- Black Duck Only -")

        ' Index 0 makes ApplyFilter set ShowAll to True; any other index sets it to False.
        Me.cboBlackDuck.SelectedIndex = 0

    End Sub

    Private Sub LoadClientTypeFilter()
        Dim objClientType As ClientType

        Me.cboClientType.Items.Clear()
        Me.cboClientType.Items.Add(" - Show All - ")

        Me._ClientTypeList = New ArrayList

        ' The list and the combo are filled in the same order, which keeps the one-slot offset
        ' that SelectedClientType relies on.
        For Each objClientType In theSystem.ClientTypes
            Me._ClientTypeList.Add(objClientType)
            Me.cboClientType.Items.Add(objClientType.Description)
        Next

        Me.cboClientType.SelectedIndex = 0

    End Sub

    Private Sub LoadSiteFilter()
        Dim intloop As Integer
        Dim objSite As Site

        Me.cboSite.Items.Clear()
        Me.cboSite.Items.Add(" - Show All - ")

        Me._SiteList = New ArrayList

        For intloop = 0 To (theSystem.SiteCount - 1)
            objSite = theSystem.GetSite(intloop)
            Me._SiteList.Add(objSite)
        Next

        ' ArrayList.Sort uses Site's default comparison; the names are added only after sorting,
        ' so combo order matches list order.
        Me._SiteList.Sort()

        For intloop = 0 To Me._SiteList.Count - 1
            Me.cboSite.Items.Add(DirectCast(_SiteList(intloop), Site).SiteName)

            If (DirectCast(_SiteList(intloop), Site).SiteID = CurrentSite.SiteID) Then
            End If

        Next

        ' Selecting an item after Clear raises SelectedIndexChanged and so runs ApplyFilter.
        Me.cboSite.SelectedIndex = 0

    End Sub

    Private Sub ApplyFilter()

        ' Filter changes before the first search land here and only reset the status text.
        If Me.theView Is Nothing Then
            Me.StatusBarPanel1.Text = "No of client found: 0"
            Exit Sub
        End If

        Me.theView.SelectedSite = Me.SelectedSite
        Me.theView.SelectedClientType = Me.SelectedClientType
        Me.theView.ShowAll = (Me.cboBlackDuck.SelectedIndex = 0)


        ' All three criteria are set first, so one refresh applies them together; Count is read
        ' after the refresh.
        Me.theView.RefreshRowFilter()
        Me.StatusBarPanel1.Text = "No of users found: " & Me.theView.Count

    End Sub

    Private Sub SearchClient()
        ' Answering No leaves the current results and filters as they were.
        If OTIISMessageBox.Show("This search may take few minutes. Are you sure you wish to proceed?", "Globals User Search", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.No Then
            Exit Sub
        End If

        Me.LoadClientData()

    End Sub

    Private Sub LoadClientData()


        Dim objException As Exception

        Try
            Me.Cursor = Cursors.WaitCursor

            ' If this call throws, theView and the grid keep their earlier results.
            Me.theView = theSystem.GetGlobalClientList(Me.txtCriteria.Text.Trim)
            Me.dgClient.DataSource = Me.theView

            Me.ApplyFilter()

        Catch ex As System.Exception
            objException = ex
            ' The full exception text is logged, but the user sees only the message.
            LogErr(objException.ToString)

            OTIISMessageBox.Show(objException.Message, "Error in Globals Search", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        Finally
            Me.Cursor = Cursors.Default

        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all three filter combos, so any change reapplies every filter.
    ''' </summary>
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClientType.SelectedIndexChanged, cboBlackDuck.SelectedIndexChanged, cboSite.SelectedIndexChanged
        Me.ApplyFilter()
    End Sub

    Private Sub dgClient_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgClient.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row; otherwise the whole current row
        ' is highlighted.
        If dgClient.CurrentRowIndex > -1 Then
            Me.dgClient.Select(Me.dgClient.CurrentRowIndex)
        End If
    End Sub

    Private Sub txtCriteria_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.SearchClient()
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Me.SearchClient()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = DialogResult.Cancel
        Me.Close()

        ' Modeless instances are disposed here. Dialog instances are not, so the caller can still
        ' read Client after ShowDialog returns.
        If Me.CurrentMode = Mode.NoDialog Then
            Me.Dispose()
        End If

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Dim blnSuccess As Boolean

        blnSuccess = Me.ValidateEntry

        If blnSuccess = False Then
            Exit Sub
        End If

        ' Runs only after ValidateEntry has confirmed that a row is current.
        Me._Client = theView.GetClient(Me.dgClient.CurrentRowIndex)

        Me.DialogResult = DialogResult.OK
        Me.Close()

        If Me.CurrentMode = Mode.NoDialog Then
            Me.Dispose()
        End If

    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click

        If dgClient.CurrentRowIndex > -1 Then
            Me._Client = theView.GetClient(Me.dgClient.CurrentRowIndex)

            Dim objView As New frmClientAllocationView

            ' Only a modeless search hands its MDI parent on to the allocation view.
            If Me.CurrentMode = Mode.NoDialog Then
                objView.MdiParent = Me.MdiParent
            End If

            objView.ShowRecurringAllocations(Me._Client)

        End If

    End Sub

    Private Function ValidateEntry() As Boolean

        ' A status message explains the refusal, and the form stays open.
        If Me.dgClient.CurrentRowIndex <= -1 Then
            Me.StatusBarPanel1.Text = "Please select client"
            Return False
        End If

        Return True

    End Function

End Class
