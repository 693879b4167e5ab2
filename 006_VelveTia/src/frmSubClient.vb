Imports OTIISSystemLib

''' <summary>
''' Adds a sub client to a client, or renames one.
''' </summary>
Public Class frmSubClient

    ''' <summary>
    ''' Set only by ShowAdd. Used to look up duplicates and to add the new sub client.
    ''' </summary>
    Private _Client As Client
    ''' <summary>
    ''' Set only by ShowEdit. Nothing here means the form is adding.
    ''' </summary>
    Private _SubClient As SubClient

    Friend Sub ShowAdd(ByVal theClient As Client)
        _Client = theClient
        txtClient.Text = theClient.ClientCode & " - " & theClient.CompanyName
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Friend Sub ShowEdit(ByVal theSubClient As SubClient)
        _SubClient = theSubClient
        txtClient.Text = theSubClient.Client.ClientCode & " - " & theSubClient.Client.CompanyName
        txtSubClientCode.Text = theSubClient.SubClientCode
        ' The code identifies the sub client, so in edit mode only the name can change.
        txtSubClientCode.ReadOnly = True
        txtSubClientName.Text = theSubClient.SubClientName
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtSubClientCode.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter Sub Client Code"
            txtSubClientCode.Focus()
        ElseIf txtSubClientName.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter Sub Client Name"
            txtSubClientName.Focus()
        ElseIf _SubClient Is Nothing AndAlso _Client.GetSubClient(txtSubClientCode.Text.Trim.ToUpper) IsNot Nothing Then
            lblMsg.Text = txtSubClientCode.Text.Trim.ToUpper & " is already existing for this client"
            txtSubClientCode.Focus()
        Else
            If _SubClient Is Nothing Then
                ' The code is stored upper-case and trimmed. The name keeps its case but is
                ' trimmed.
                _Client.AddSubClient(txtSubClientCode.Text.Trim.ToUpper, txtSubClientName.Text.Trim)
            Else
                _SubClient.SubClientName = txtSubClientName.Text.Trim
            End If
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
