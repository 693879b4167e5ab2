' Dialog form for creating an activity group or changing an existing one's description and invoice
' group. Callers open it through ShowAdd or ShowEdit, which set the mode, fill the fields and load
' the invoice group combo from the shared theSystem before showing the form. The combo's item
' positions match theSystem's invoice group indexes, so the selected index is used directly to
' fetch a group. OK validates, then either asks theSystem to add a group or writes onto the held
' ActivityGroup, and both OK and Cancel close and dispose the form.
Imports OTIISSystemLib
Imports VelveTia.Globals

Public Class frmActivityGroup
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

#Region " Code Member Variables (Declarations)"

    ''' <summary>
    ''' Group being edited; only ShowEdit sets it, so it stays unset in Add mode.
    ''' </summary>
    Dim _ActivityGroup As ActivityGroup

    Private Enum Mode
        Add
        Edit
    End Enum
    Dim CurrentMode As Mode

#End Region

#Region " Code Property Procedures"
    ''' <summary>
    ''' Works because LoadInvoiceGroup fills the combo in theSystem's index order, so list position
    ''' i is GetInvoiceGroup(i); returns Nothing when nothing is selected.
    ''' </summary>
    Private ReadOnly Property SelectecInvoiceGroup() As InvoiceGroup
        Get
            Dim lInvoiceGroup As InvoiceGroup

            If (cboInvoiceGroup.SelectedIndex > -1) Then
                lInvoiceGroup = theSystem.GetInvoiceGroup(cboInvoiceGroup.SelectedIndex)
            Else
                lInvoiceGroup = Nothing
            End If

            Return lInvoiceGroup

        End Get
    End Property
#End Region

#Region " Code Method Procedures"
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        txtActivityGroup.Text = String.Empty
        txtDescription.Text = String.Empty
        LoadInvoiceGroup()
        sbpActivityGroup.Text = String.Empty
        Me.Show()
        txtActivityGroup.Focus()

    End Sub

    Friend Sub ShowEdit(ByVal ActivityGroup As OTIISSystemLib.ActivityGroup)
        CurrentMode = Mode.Edit
        _ActivityGroup = ActivityGroup
        txtActivityGroup.Text = ActivityGroup.ActivityCode
        ' In Edit mode the code stays fixed; only the description and invoice group can change.
        txtActivityGroup.ReadOnly = True
        txtActivityGroup.BackColor = Color.White
        txtDescription.Text = ActivityGroup.Description
        LoadInvoiceGroup()
        sbpActivityGroup.Text = String.Empty
        Me.Show()
        txtDescription.Focus()

    End Sub

    Private Sub LoadInvoiceGroup()
        cboInvoiceGroup.Items.Clear()

        Dim lInvoiceGroup As InvoiceGroup
        ' Adding in index order keeps combo positions aligned with GetInvoiceGroup indexes.
        For lDx As Int32 = 0 To theSystem.InvoiceGroupCount - 1
            lInvoiceGroup = theSystem.GetInvoiceGroup(lDx)
            cboInvoiceGroup.Items.Add(lInvoiceGroup.Description)
        Next

        ' Edit mode selects by matching description text, so _ActivityGroup must already be set,
        ' as ShowEdit does before calling this.
        If CurrentMode = Mode.Edit Then
            cboInvoiceGroup.SelectedItem = _ActivityGroup.InvoiceGroup.Description
        Else
            ' With no invoice groups the selection stays empty and ValidateEntry rejects the
            ' entry.
            If cboInvoiceGroup.Items.Count > 0 Then
                cboInvoiceGroup.SelectedIndex = 0
            End If
        End If
    End Sub
#End Region

#Region " Code Event Procedures"
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            If CurrentMode = Mode.Add Then
                ' The code is trimmed and uppercased exactly as in the duplicate check, so the
                ' stored form is the one that was checked.
                theSystem.AddActivityGroup(txtActivityGroup.Text.Trim().ToUpper(), txtDescription.Text, SelectecInvoiceGroup)
            ElseIf CurrentMode = Mode.Edit Then
                _ActivityGroup.Description = txtDescription.Text.Trim()
                ' Changes go straight onto the ActivityGroup passed to ShowEdit; no separate save
                ' call is made here.
                _ActivityGroup.InvoiceGroup = theSystem.GetInvoiceGroup(cboInvoiceGroup.SelectedIndex)
            End If

            Me.Close()
            Me.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Checks run in order; the first failure shows its message in the status panel, focuses the
    ''' offending control and returns False so the form stays open.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        If SelectecInvoiceGroup Is Nothing Then
            sbpActivityGroup.Text = "Please select Invoice Group"
            cboInvoiceGroup.Focus()
            Return False
        End If


        If txtActivityGroup.Text.Trim().Length = 0 Then
            sbpActivityGroup.Text = "Please enter ActivityGroup Code"
            txtActivityGroup.Focus()
            Return False
        End If


        ' Only Add mode checks for duplicates, using the same trim and uppercase, so "abc "
        ' collides with an existing "ABC".
        If CurrentMode = Mode.Add And theSystem.GetActivityGroupByCode(txtActivityGroup.Text.Trim().ToUpper()) IsNot Nothing Then
            sbpActivityGroup.Text = "This Activity Group code is already in use"
            txtActivityGroup.Focus()

            Return False
        End If

        Return True
    End Function
#End Region
End Class
