''' <summary>
''' Form for adding a global client or editing an existing one's description and black duck flag.
''' Callers open it through ShowAdd or ShowEdit, which set the mode and fill the fields. btnOK
''' checks the name, then either confirms and adds a client through Globals.theSystem or writes the
''' values back onto the client given to ShowEdit.
''' </summary>
Public Class frmGlobalClient
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#Region " My Globals"
    Private Enum Mode
        Add
        Edit
    End Enum
    Private CurrentMode As Mode
    ''' <summary>
    ''' Set only by ShowEdit and read only in Edit mode.
    ''' </summary>
    Private _GlobalClient As OTIISSystemLib.GlobalClient

#End Region

    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        Me.txtGlobalClientName.Text = String.Empty
        Me.txtGlobalID.Text = "<NEW>"
        StatusBarPanel1.Text = String.Empty
        Me.txtGlobalClientName.Focus()
        Show()
    End Sub

    Friend Sub ShowEdit(ByVal GlobalClient As OTIISSystemLib.GlobalClient)
        CurrentMode = Mode.Edit
        Me._GlobalClient = GlobalClient
        Me.chkBlackduck.Checked = GlobalClient.IsBlackDuck
        Me.txtGlobalClientName.Text = GlobalClient.Description
        Me.txtGlobalID.Text = GlobalClient.GlobalID
        StatusBarPanel1.Text = String.Empty
        Me.txtGlobalClientName.Focus()
        Me.Show()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            Select Case CurrentMode
                Case Mode.Add
                    ' The default button is Cancel. Yes adds the client, No closes without adding,
                    ' and Cancel returns with the form still open.
                    Select Case OTIISMessageBox.Show("Are you sure you wish to create new Global Client?", _
                                                "New Global Client", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                        Case DialogResult.Yes
                            Globals.theSystem.AddGlobalClient(txtGlobalClientName.Text, Me.chkBlackduck.Checked)
                        Case DialogResult.Cancel
                            Exit Sub
                    End Select
                Case Mode.Edit
                    ' Edits go straight onto the caller's object with no confirmation step.
                    _GlobalClient.Description = txtGlobalClientName.Text
                    _GlobalClient.IsBlackDuck = Me.chkBlackduck.Checked
            End Select
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Function ValidateEntry() As Boolean
        ' A name of only spaces fails here, but the untrimmed text is what gets saved.
        If txtGlobalClientName.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Description cannot be blank"
            txtGlobalClientName.SelectAll()
            txtGlobalClientName.Focus()
            Return False
        Else
            Return True
        End If
    End Function

End Class
