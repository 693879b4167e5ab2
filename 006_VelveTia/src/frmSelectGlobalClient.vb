Imports OTIISSystemLib

''' <summary>
''' Lists global clients (one company across sites). From the menu it adds and edits them and
''' shows their client links; as a dialog it returns SelectedGlobalClient.
''' </summary>
Public Class frmSelectGlobalClient

    ''' <summary>
    ''' View of all global clients; ApplyFilter changes its RowFilter, so grid row indexes refer to
    ''' positions in the filtered view.
    ''' </summary>
    Private theView As DataView
    ''' <summary>
    ''' Set only by btnSelect_Click and stays Nothing when the form is closed without a selection.
    ''' </summary>
    Private _SelectedGlobalClient As GlobalClient

    Friend ReadOnly Property SelectedGlobalClient() As GlobalClient
        Get
            Return _SelectedGlobalClient
        End Get
    End Property

    Friend Sub ShowGlobalClient()
        ' Menu mode hides Select, so a double-click edits (see dgList_DoubleClick).
        btnSelect.Visible = False
        LoadGlobalClient()
        Show()
    End Sub

    Friend Sub ShowGlobalClientDialog()
        ' Dialog mode hides Add, Edit and Link and leaves Select visible, so a double-click
        ' selects.
        btnAdd.Visible = False
        btnEdit.Visible = False
        btnLink.Visible = False
        LoadGlobalClient()
        ShowDialog()
    End Sub

    Private Sub LoadGlobalClient()
        ' A fresh view is fetched on each load, and the filter is applied before binding so the
        ' grid starts filtered.
        theView = theSystem.GetAllGlobalClients()
        ApplyFilter()
        dgList.DataSource = theView
    End Sub

    Private Sub ApplyFilter()
        If txtCriteria.Text.Trim.Length = 0 Then
            theView.RowFilter = String.Empty
        Else
            ' Doubling single quotes keeps the text inside the quoted filter literal; O'Neil
            ' becomes O''Neil.
            Dim criteria As String = txtCriteria.Text.Trim.Replace("'", "''")
            ' GlobalID must start with the text, while Description may contain it anywhere. For
            ' example "AB" matches GlobalID "AB12" or description "LAB".
            theView.RowFilter = "GlobalID LIKE '" & criteria & "*' OR Description LIKE '*" & criteria & "*'"
        End If
        ' The count is taken after the filter, so it shows the matching rows only.
        lblStatus.Text = "No of Global Clients: " & theView.Count
    End Sub

    Private Function CurrentGlobalClient() As GlobalClient
        If dgList.CurrentRowIndex < 0 Then Return Nothing
        ' Reads GlobalID from the current filtered row and fetches the client by that key instead
        ' of using the row itself.
        Return theSystem.GetGlobalClients(CStr(theView(dgList.CurrentRowIndex)("GlobalID")))
    End Function

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ApplyFilter()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frm As New frmGlobalClient
        frm.MdiParent = Me.MdiParent
        frm.ShowAdd()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' CurrentGlobalClient is evaluated again below, so the client is looked up twice.
        If CurrentGlobalClient() Is Nothing Then Return
        Dim frm As New frmGlobalClient
        frm.MdiParent = Me.MdiParent
        frm.ShowEdit(CurrentGlobalClient())
    End Sub

    Private Sub btnLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLink.Click
        If CurrentGlobalClient() Is Nothing Then Return
        Dim frm As New frmGlobalClientLinkView
        frm.MdiParent = Me.MdiParent
        frm.ShowClientLink(CurrentGlobalClient())
    End Sub

    Private Sub dgList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgList.DoubleClick
        ' What a double-click does follows the mode set by the Show method, read from btnSelect's
        ' visibility.
        If btnSelect.Visible Then btnSelect_Click(sender, e) Else btnEdit_Click(sender, e)
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' With no current row this is Nothing and the dialog stays open.
        _SelectedGlobalClient = CurrentGlobalClient()
        If _SelectedGlobalClient IsNot Nothing Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Cancel tells a ShowGlobalClientDialog caller that nothing was chosen.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
