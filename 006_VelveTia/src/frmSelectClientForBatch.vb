' Shows a modal two-list picker in which the current site's clients are split between an available
' list and a selected list. The user moves clients across with single or all forward/back buttons.
' Each ListBox is kept index-parallel to an ArrayList of Client objects, so a list position maps
' straight to its Client. The caller calls a ShowClients overload, which fills the lists and
' blocks until OK or Cancel closes the form. It then checks DialogResult and reads
' ListSelectedClient.
Imports OTIISSystemLib

Public Class frmSelectClientForBatch

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Chosen Client objects, in the same order as the LstSelectedClient items; this is what the
    ''' caller reads once the dialog returns.
    ''' </summary>
    Friend ListSelectedClient As ArrayList
    ''' <summary>
    ''' Available Client objects, in the same order as the LstClient items, so
    ''' LstClient.SelectedIndex indexes straight into it.
    ''' </summary>
    Private ListClient As ArrayList

    ''' <summary>
    ''' ClientList holds ClientIDs that start on the selected side. For example, site clients A(1),
    ''' B(2), C(3) with list {2} give available A, C and selected B.
    ''' </summary>
    Friend Sub ShowClients(ByVal ClientList As ArrayList)
        'To Show Clients for multiple Client selection
        ' CLient passed is list of Selected clients.
        ' In this list all clients except in Parm are unselected, we have to return all selected and unselected clients
        ListSelectedClient = New ArrayList
        ListClient = New ArrayList
        LoadAllClients(ClientList)
        Me.StatusBar1.Panels(0).Text = "Select Clients"
        If ListClient.Count > 0 Then
            ' Preselecting the first row lets Forward work without a click first.
            Me.LstClient.SelectedIndex = 0
        End If
        Me.ShowDialog()
    End Sub
    Private Sub LoadAllClients(ByVal ClientIDList As ArrayList)
        'To load All Clients for Selection
        Dim CurrentClient As Client
        Dim I As Integer
        ListSelectedClient.Clear()
        For I = 0 To Globals.CurrentSite.ClientCount - 1
            CurrentClient = Globals.CurrentSite.GetClient(I)
            ' ArrayList.Contains compares with Object.Equals, so the list must hold values of the
            ' same type as ClientID for a match.
            If (ClientIDList.Contains(CurrentClient.ClientID) = False) Then
                LstClient.Items.Add(CurrentClient.ClientCode & ":" & CurrentClient.CompanyName)
                ListClient.Add(CurrentClient)
            Else
                LstSelectedClient.Items.Add(CurrentClient.ClientCode & ":" & CurrentClient.CompanyName)
                ListSelectedClient.Add(CurrentClient)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Overload with no preselection: every site client starts as available.
    ''' </summary>
    Friend Sub ShowClients()

        'To Show Clients for Multiple Items selection
        ListSelectedClient = New ArrayList
        ListClient = New ArrayList
        LoadAllAvailableClients()
        Me.StatusBar1.Panels(0).Text = "Select Items"
        Me.LstClient.Focus()
        Me.ShowDialog()
    End Sub

    Private Sub LoadAllAvailableClients()
        'To load All Clients for Selection
        Dim CurrentClient As Client
        Dim I As Integer
        For I = 0 To Globals.CurrentSite.ClientCount - 1
            CurrentClient = Globals.CurrentSite.GetClient(I)
            LstClient.Items.Add(CurrentClient.ClientCode & ":" & CurrentClient.CompanyName)
            ListClient.Add(CurrentClient)
        Next
        ListSelectedClient.Clear()
    End Sub

    Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click
        Dim CurrentClient As Client
        If LstClient.SelectedIndex <> -1 Then
            ' Correct only while LstClient and ListClient stay in the same order.
            CurrentClient = ListClient.Item(LstClient.SelectedIndex)
            LstSelectedClient.Items.Add(CurrentClient.ClientCode & ":" & CurrentClient.CompanyName)
            ListSelectedClient.Add(CurrentClient)
            ListClient.RemoveAt(LstClient.SelectedIndex)
            ' The ListBox is rebuilt from ListClient after the removal so its indexes realign. For
            ' example, with A, B, C available and B moved, B is appended to the selected side, A
            ' and C remain, and row 0 is selected.
            LstClient.Items.Clear()
            For Each CurrentClient In ListClient
                LstClient.Items.Add(CurrentClient.ClientCode & ":" & CurrentClient.CompanyName)
            Next
            If LstClient.Items.Count > 0 Then
                LstClient.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub btnForwardAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForwardAll.Click
        Dim CurrentClient As Client
        Dim intCount As Integer
        ' Both lists are emptied and rebuilt from the site, so the selected side ends up in site
        ' order rather than in the order clients were moved.
        ClearList()
        For intCount = 0 To Globals.CurrentSite.ClientCount - 1
            CurrentClient = Globals.CurrentSite.GetClient(intCount)
            LstSelectedClient.Items.Add(CurrentClient.ClientCode & ":" & CurrentClient.CompanyName)
            ListSelectedClient.Add(CurrentClient)
        Next
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Dim CurrentClient As Client
        If LstSelectedClient.SelectedIndex <> -1 Then
            CurrentClient = ListSelectedClient.Item(LstSelectedClient.SelectedIndex)
            LstClient.Items.Add(CurrentClient.ClientCode & ":" & CurrentClient.CompanyName)
            ' The returned client is appended to the end of the available list, not put back in
            ' its original position.
            ListClient.Add(CurrentClient)
            ListSelectedClient.RemoveAt(LstSelectedClient.SelectedIndex)
            LstSelectedClient.Items.Clear()
            For Each CurrentClient In ListSelectedClient
                LstSelectedClient.Items.Add(CurrentClient.ClientCode & ":" & CurrentClient.CompanyName)
            Next
            If LstSelectedClient.Items.Count > 0 Then
                LstSelectedClient.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub btnBackAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackAll.Click
        Dim CurrentClient As Client
        Dim intCount As Integer
        ' Resets to every site client available, in site order.
        ClearList()
        For intCount = 0 To Globals.CurrentSite.ClientCount - 1
            CurrentClient = Globals.CurrentSite.GetClient(intCount)
            LstClient.Items.Add(CurrentClient.ClientCode & ":" & CurrentClient.CompanyName)
            ListClient.Add(CurrentClient)
        Next
    End Sub
    ''' <summary>
    ''' Clears each ArrayList together with its ListBox so the index pairing cannot drift.
    ''' </summary>
    Private Sub ClearList()
        ListSelectedClient.Clear()
        LstSelectedClient.Items.Clear()
        ListClient.Clear()
        LstClient.Items.Clear()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel does not undo moves; the caller must use DialogResult to decide whether to trust
        ' ListSelectedClient.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub


End Class
