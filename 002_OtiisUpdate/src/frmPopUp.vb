''' <summary>
''' The generic message window of PopUpMessage.DisplayPopUp: shows Globals.PopUpMSG with the icon
''' that Globals.IconType names (1 information, 2 warning, 3 error).
''' </summary>
Public Class frmPopUp
    Inherits System.Windows.Forms.Form

    Friend WithEvents Icon_Type As New PictureBox With {.Location = New Point(12, 12), .Size = New Size(32, 32)}
    Friend WithEvents Label_Message As New Label With {.Location = New Point(56, 12), .Size = New Size(300, 60)}
    Friend WithEvents Button_OK As New Button With {.Text = "&OK", .DialogResult = DialogResult.OK, .Location = New Point(142, 80), .Size = New Size(86, 26)}

    Sub New()
        ' Globals are read once, here in the constructor, so IconType and PopUpMSG must be set
        ' before the form is created; any IconType other than 1 or 2, including 0, shows the error
        ' icon.
        Select Case Globals.IconType
            Case 1 : Icon_Type.Image = SystemIcons.Information.ToBitmap()
            Case 2 : Icon_Type.Image = SystemIcons.Warning.ToBitmap()
            Case Else : Icon_Type.Image = SystemIcons.Error.ToBitmap()
        End Select
        Label_Message.Text = Globals.PopUpMSG
        Me.Controls.AddRange(New Control() {Icon_Type, Label_Message, Button_OK})
        Me.AcceptButton = Button_OK
        ' OK is both the accept and the cancel button, so Enter and Esc both close the window with
        ' the OK result.
        Me.CancelButton = Button_OK
        Me.ClientSize = New Size(370, 116)
        Me.Font = New Font("Arial", 8.25!)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "O.T.I.I.S Update"
    End Sub
End Class
