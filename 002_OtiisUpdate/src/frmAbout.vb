''' <summary>
''' The About box of the update program: its name, version and the application it keeps up to date.
''' </summary>
Public Class frmAbout
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label_About As New Label With {.Location = New Point(12, 12), .Size = New Size(300, 60)}
    Friend WithEvents Button_OK As New Button With {.Text = "&OK", .DialogResult = DialogResult.OK, .Location = New Point(119, 80), .Size = New Size(86, 26)}

    Sub New()
        Label_About.Text = "Obretro Update Program" & vbCrLf & "Version " & Application.ProductVersion & vbCrLf & vbCrLf & "Keeps " & AppDescription & " up to date."
        Me.Controls.AddRange(New Control() {Label_About, Button_OK})
        Me.AcceptButton = Button_OK
        Me.CancelButton = Button_OK
        Me.ClientSize = New Size(324, 116)
        Me.Font = New Font("Arial", 8.25!)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "About O.T.I.I.S Update"
    End Sub
End Class
