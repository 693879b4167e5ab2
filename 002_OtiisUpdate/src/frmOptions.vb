''' <summary>
''' Chooses where the update comes from: the update server (Source_Net "1") or a local/LAN file
''' (Source_Net "0", path in Local_File). OK stores the choice in Globals for this run.
''' </summary>
Public Class frmOptions
    Inherits System.Windows.Forms.Form

    Friend WithEvents Radio_Net As New RadioButton With {.Text = "Update server", .Location = New Point(12, 12), .Size = New Size(300, 20)}
    Friend WithEvents Radio_Local As New RadioButton With {.Text = "Local / LAN file", .Location = New Point(12, 36), .Size = New Size(300, 20)}
    Friend WithEvents Text_LocalFile As New TextBox With {.Location = New Point(30, 60), .Size = New Size(222, 20)}
    Friend WithEvents Button_Browse As New Button With {.Text = "...", .Location = New Point(258, 58), .Size = New Size(30, 23)}
    Friend WithEvents Button_OK As New Button With {.Text = "&OK", .DialogResult = DialogResult.OK, .Location = New Point(110, 96), .Size = New Size(86, 26)}
    Friend WithEvents Button_Cancel As New Button With {.Text = "&Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(202, 96), .Size = New Size(86, 26)}

    Sub New()
        ' Any stored value other than "0", including an empty one, starts the dialog on the update
        ' server, and both radios come from the same test, so exactly one starts checked.
        Radio_Net.Checked = (Globals.Source_Net <> "0")
        Radio_Local.Checked = (Globals.Source_Net = "0")
        ' The last local path is shown even when the server is chosen, so switching back to the
        ' local option does not make the user find the file again.
        Text_LocalFile.Text = Globals.Local_File
        Me.Controls.AddRange(New Control() {Radio_Net, Radio_Local, Text_LocalFile, Button_Browse, Button_OK, Button_Cancel})
        Me.AcceptButton = Button_OK
        Me.CancelButton = Button_Cancel
        Me.ClientSize = New Size(300, 134)
        Me.Font = New Font("Arial", 8.25!)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "O.T.I.I.S Update Options"
    End Sub

    Private Sub Button_Browse_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Browse.Click
        Dim dlg As New OpenFileDialog
        If dlg.ShowDialog(Me) = DialogResult.OK Then
            Text_LocalFile.Text = dlg.FileName
            ' Picking a file also switches to the local option, so a browsed path is not quietly
            ' ignored when the server option was still checked.
            Radio_Local.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Only OK writes back to Globals; Cancel has no handler, so Source_Net and Local_File stay as
    ''' they were. The dialog closes through the button's DialogResult after this runs.
    ''' </summary>
    Private Sub Button_OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_OK.Click
        Globals.Source_Net = If(Radio_Local.Checked, "0", "1")
        ' The text box is saved whichever option is checked, so a path typed earlier stays stored
        ' while the server is in use.
        Globals.Local_File = Text_LocalFile.Text
    End Sub
End Class
