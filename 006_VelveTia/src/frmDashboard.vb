' Shows a web service's organisation data for one extension and lets the user edit it or open one
' of its contacts. ShowWorkSmart is the entry point: it stores the extension, fills the status,
' organisation and hot-desk boxes, sets the button states and only then shows the form. Every
' later step reads the organisation object in _WsOrg. When it is Nothing, the contact grid stays
' empty, Select stays disabled and the update button registers the extension instead of saving.
' Contacts load on the first tab change and are fetched again after a contact's detail view is
' opened.
Imports ValbeRel
Imports OTIISSystemLib
Imports ValbeRel.CustomControl
Imports System.ComponentModel

Public Class frmDashboard
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Organisation fetched for _Ext. It is Nothing when the lookup returns nothing, and a
    ''' WebException during the lookup leaves it unchanged.
    ''' </summary>
    Dim _WsOrg As WSOrganisation
    Dim _Ext As Extension
    ''' <summary>
    ''' Contact list that LoadContactPage last bound to dgContact.
    ''' </summary>
    Dim theView As ArrayList
    ''' <summary>
    ''' Lets LoadContactPage fetch contacts only once. Clearing it forces the next call to fetch
    ''' again.
    ''' </summary>
    Dim _IsContactLoaded As Boolean


#Region "Event"

    Private Sub dgContact_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgContact.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row, so there is nothing to select.
        If dgContact.CurrentRowIndex > -1 Then
            dgContact.Select(dgContact.CurrentRowIndex)
        End If
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause. ShowWorkSmart attaches it after the form is filled, so
    ''' tab changes during setup do not load contacts.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If TabControl1.SelectedIndex > -1 Then
            LoadContactPage()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Also runs on a grid double-click. The grid's row index is passed to GetWSContact as the
    ''' contact's position. Resetting _IsContactLoaded makes LoadContactPage fetch the list again.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgContact.DoubleClick
        If dgContact.CurrentRowIndex > -1 Then
            Dim DashboardDetail As New frmDashboardDetail
            DashboardDetail.ShowWSContact(_WsOrg.GetWSContact(dgContact.CurrentRowIndex))
            _IsContactLoaded = False
            LoadContactPage()
        End If
    End Sub

    Private Sub btnUpdateContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateContact.Click
        UpdateWorkSmart()
    End Sub

#End Region

#Region "Private Properties"

    Private ReadOnly Property MyOrg() As WSOrganisation
        Get
            Return _WsOrg
        End Get
    End Property

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' The order matters. _Ext must be set before LoadStatus, LoadOrgData and LoadHottdeskUser read
    ''' it, and RefreshButton must run after LoadOrgData has set _WsOrg. The form needs an
    ''' MdiParent, whose cursor is set here and reset in Finally.
    ''' </summary>
    Friend Sub ShowWorkSmart(ByVal Ext As Extension)
        Try
            Me.Cursor = Cursors.WaitCursor
            Me.MdiParent.Cursor = Cursors.WaitCursor

            _Ext = Ext
            FormatDataGrid()
            LoadStatus()
            ' A network failure is logged and reported but not rethrown, so the form still opens
            ' and _WsOrg keeps its earlier value.
            Try
                LoadOrgData()
            Catch ex As System.Net.WebException
                Globals.LogErr("Could not connect to S.A.S.P Web Serivce" & vbNewLine & ex.ToString)
                OTIISMessageBox.Show("Could not connect to S.A.S.P Web Service Client" & vbNewLine _
                                     & "Network issues are preventing your connection to communicate with S.A.S.P Web Service. " & vbNewLine & _
                                     " If the problem continues to occur, contact your local support team", "Network Problem", _
                                      MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try
            RefreshButton()
            LoadHottdeskUser()
            txtPrefix.Text = _Ext.FulLPrefix
            txtExtension.Text = _Ext.ExtensionNo
            StatusBarPanel1.Text = String.Empty
            AddHandler TabControl1.SelectedIndexChanged, AddressOf TabControl1_SelectedIndexChanged
            ' Runs after the status bar is cleared, so this message is what remains when no
            ' registered organisation exists.
            If MyOrg Is Nothing OrElse Not MyOrg.IsExitsInWS Then StatusBarPanel1.Text = "This extension is currently not registered in WorkSmart"

            txtCompanyName.Focus()
            txtCompanyName.SelectAll()

            MyBase.Show()

        Finally
            Me.Cursor = Cursors.Default
            Me.MdiParent.Cursor = Cursors.Default

        End Try

    End Sub

    ''' <summary>
    ''' Fetches the organisation by extension number and copies its scratch pad and name into the
    ''' text boxes. If none is returned, both boxes are blanked.
    ''' </summary>
    Private Sub LoadOrgData()
        _WsOrg = Globals.CurrentSite.GetWorkSmartOrgData(_Ext.ExtensionNo)
        If Not MyOrg Is Nothing Then
            txtScratchPad.Text = MyOrg.ScratchPad
            txtCompanyName.Text = MyOrg.OrgName

        Else
            txtCompanyName.Text = String.Empty
            txtScratchPad.Text = String.Empty
        End If
    End Sub

    Private Sub LoadHottdeskUser()
        ' When the extension has no contact, or its contact has no hot-desk account, the box shows
        ' N/A; MyCredential is read only otherwise.
        If _Ext.Contact Is Nothing OrElse Not _Ext.Contact.HasHottdeskAccount Then
            txtHottdeskUser.Text = "N/A"
        Else
            txtHottdeskUser.Text = _Ext.Contact.MyCredential.username
        End If

    End Sub

    ''' <summary>
    ''' Text is chosen by priority: inactive, not in use, IsUsedForCBS, reserved for a prospect, no
    ''' contact, and finally the client code. For example, an active extension in use with
    ''' IsUsedForCBS true shows Team Extension even if it has a contact.
    ''' </summary>
    Private Sub LoadStatus()
        If Not _Ext.Active Then
            txtClient.Text = "Inactive Number"
        Else
            If Not _Ext.IsInUse Then
                txtClient.Text = "Available"
            Else
                txtClient.Text = "Available"
                If _Ext.IsUsedForCBS Then
                    txtClient.Text = "Team Extension"
                ElseIf _Ext.IsReservedForProspect Then
                    txtClient.Text = "Reserved by Online Sales"
                ElseIf _Ext.Contact Is Nothing Then
                    txtClient.Text = "Archived Client"
                Else
                    txtClient.Text = _Ext.Contact.Client.ClientCode
                End If
            End If
        End If
    End Sub

    Private Sub LoadContactPage()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' With no organisation, or with contacts already loaded, the grid keeps its current
            ' source.
            If Not _IsContactLoaded AndAlso MyOrg IsNot Nothing Then
                theView = MyOrg.GetAllWSContacts()
                dgContact.DataSource = theView
                _IsContactLoaded = True
            End If

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub CleanUpAndDisableForm()
        RefreshButton()
        txtClient.Text = String.Empty
        txtCompanyName.Text = String.Empty
        txtExtension.Text = String.Empty
        txtScratchPad.Text = String.Empty
        dgContact.DataSource = Nothing
    End Sub

    Private Sub RefreshButton()
        ' Select needs a registered organisation. Update stays enabled because UpdateWorkSmart
        ' handles the unregistered case by registering.
        Dim existsInWS As Boolean = MyOrg IsNot Nothing AndAlso MyOrg.IsExitsInWS
        btnUpdateContact.Enabled = True
        btnSelect.Enabled = existsInWS
    End Sub

    ''' <summary>
    ''' Gives each text column in each table style the site's culture for formatting. col is
    ''' declared Object, so FormatInfo is set late-bound.
    ''' </summary>
    Private Sub FormatDataGrid()
        Dim col As Object
        For Each View As DataGridTableStyle In dgContact.TableStyles
            For Each col In View.GridColumnStyles
                If TypeOf col Is DataGridTextBoxColumn Then
                    col.FormatInfo = Globals.CurrentSite.CultureInfo
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' For a registered organisation, saves the edited name and scratch pad through CommitChanges.
    ''' Otherwise it registers the extension with its contact and the scratch pad text, and the
    ''' company name box is not sent. Without a contact it only shows a message.
    ''' </summary>
    Private Sub UpdateWorkSmart()
        If Not MyOrg Is Nothing AndAlso MyOrg.IsExitsInWS Then
            MyOrg.OrgName = txtCompanyName.Text
            MyOrg.ScratchPad = txtScratchPad.Text
            MyOrg.CommitChanges()
        Else
            'Register the Extension in WorkSmart.
            If _Ext.Contact Is Nothing Then
                OTIISMessageBox.Show("Please create active extension and allocate it to contact prior to create new WorkSmart Data", "Active Extension / Contact Not Found", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Else
                Globals.CurrentSite.RegisterVirtualClientWithWorkSmart(_Ext.ExtensionNo, _Ext.Contact, txtScratchPad.Text, String.Empty)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Runs the same update path as btnUpdateContact.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateWorkSmart()

    End Sub
#End Region

End Class
