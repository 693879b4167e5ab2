' Lets the user pick a location and browse its extensions in a grid, either as a modeless MDI
' child or as a modal picker. Both entry points fill the location combo through LoadLocationList.
' Setting the combo's selected index raises cboLocation_SelectedIndexChanged, which loads that
' location's extensions through LoadExtensionList. In modal mode only the current site's location
' is listed, Add is hidden, and Select stores the chosen extension for SelectedExtension before
' closing. CurrentMode must be set before LoadLocationList runs, because that method and the
' button handlers branch on it.
Imports OTIISSystemLib
Imports OTIISDBLib

Public Class frmSelectExtension
    Inherits System.Windows.Forms.Form

    Private WithEvents theView As System.Data.DataView

    Private _Location As OTIISSystemLib.Location
    Private _LocationList As ArrayList
    Private CurrentMode As Mode
    Private _Extension As Extension
    Private _InAction As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Filled only by Select in dialog mode; otherwise Nothing.
    ''' </summary>
    Friend ReadOnly Property SelectedExtension() As Extension
        Get
            Return _Extension
        End Get
    End Property

    Friend Sub ShowExtensionList()
        CurrentMode = Mode.NoDialog

        Cursor = Cursors.WaitCursor
        ' Kept parallel to the combo items, so combo index i maps to list item i.
        _LocationList = New ArrayList
        StatusBarPanel1.Text = "No of Extensions (Active) : "
        LoadLocationList()
        Me.Show()
        Cursor = Cursors.Default
    End Sub

    Friend Sub ShowExtensionListDialog()
        CurrentMode = Mode.Dialog
        Cursor = Cursors.WaitCursor
        btnAdd.Visible = False
        _LocationList = New ArrayList
        StatusBarPanel1.Text = "No of Extensions (Active) : "
        LoadLocationList()
        Cursor = Cursors.Default
        ' ShowDialog blocks until the form closes, so the cursor is reset before it rather than
        ' after.
        Me.ShowDialog()
    End Sub

    Private Sub LoadLocationList()
        Dim i As Integer
        Dim SelectedIndex As Integer = -1
        If CurrentMode = Mode.Dialog Then
            cboLocation.Items.Add(Globals.CurrentSite.Location.LocationCode & " - " & Globals.CurrentSite.Location.Description)
            _LocationList.Add(Globals.CurrentSite.Location)
        Else
            ' Items are appended in loop order, so the index of the location matching the current
            ' site is also its combo index; with no match, the first entry is chosen below.
            For i = 0 To Globals.theSystem.LocationCount - 1
                _Location = Globals.theSystem.GetLocation(i)
                cboLocation.Items.Add(_Location.LocationCode & " - " & _Location.Description)
                _LocationList.Add(_Location)
                If _Location.LocationCode = Globals.CurrentSite.Location.LocationCode Then
                    SelectedIndex = i
                End If
            Next i
        End If

        If SelectedIndex > -1 Then
            ' Changing the selection raises SelectedIndexChanged, which performs the first
            ' extension load.
            cboLocation.SelectedIndex = SelectedIndex
        Else
            If cboLocation.Items.Count > 0 Then
                cboLocation.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub cboLocation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLocation.SelectedIndexChanged

        If cboLocation.SelectedIndex > -1 Then
            LoadExtensionList()
        End If
    End Sub

    Private Sub LoadExtensionList()
        Try
            ' The Finally block clears this flag even if loading throws.
            _InAction = True
            Dim SortExpression As String = String.Empty
            Dim RowIndex As Integer = -1
            ' The previous sort and grid row carry over when switching location; on first load the
            ' sort stays empty and RowIndex stays -1.
            If Not theView Is Nothing Then
                SortExpression = theView.Sort
                RowIndex = dgExtension.CurrentRowIndex
            End If

            _Location = CType(_LocationList.Item(cboLocation.SelectedIndex), OTIISSystemLib.Location)
            Cursor = Cursors.WaitCursor
            theView = _Location.GetAllExtensions
            theView.Sort = SortExpression
            dgExtension.DataSource = theView
            ' Reselects the previous row only when the new view still contains that row;
            ' e.g. row 3 is restored only if the view holds 4 or more rows.
            If ((RowIndex > -1) AndAlso (theView.Count > RowIndex)) Then
                dgExtension.CurrentRowIndex = RowIndex
            End If
            ' Shows the location's enabled-extension count, not the view's row count.
            StatusBarPanel1.Text = "No of Extensions (Active) : " & _Location.EnabledExtensionCount
        Finally
            Cursor = Cursors.Default
            _InAction = False
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
        ' Only the modeless instance is disposed here; a dialog caller still reads
        ' SelectedExtension after ShowDialog returns.
        If CurrentMode = Mode.NoDialog Then
            Me.Dispose()
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim Form As Form
        ' Allows one add-extension window among the MDI children; if one is already open, the
        ' click does nothing.
        For Each thisForm As System.Windows.Forms.Form In Me.MdiParent.MdiChildren
            If TypeOf (thisForm) Is frmAddExtension Then
                Exit Sub
            End If
        Next thisForm

        Form = New frmAddExtension
        If CurrentMode = Mode.NoDialog Then
            Form.MdiParent = Me.MdiParent
        End If
        CType(Form, frmAddExtension).ShowExtension(_Location)
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click

        ' The grid row index is used directly as the view index, so grid order and view order must
        ' match.
        If dgExtension.CurrentRowIndex > -1 Then
            Dim Form As Form
            If CurrentMode = Mode.NoDialog Then
                Form = New frmExtension
                Form.MdiParent = Me.MdiParent
                CType(Form, frmExtension).ShowExtension(New Extension(CType(theView.Item(dgExtension.CurrentRowIndex).Row, OTIISDataSet.tblExtensionRow)))
            Else
                _Extension = New Extension(CType(theView.Item(dgExtension.CurrentRowIndex).Row, OTIISDataSet.tblExtensionRow))
                Me.Close()
                Me.DialogResult = DialogResult.OK
            End If
        End If
    End Sub

    ''' <summary>
    ''' NoDialog means a modeless MDI child; Dialog means a modal picker.
    ''' </summary>
    Private Enum Mode
        NoDialog
        Dialog
    End Enum
End Class
