' Shows one extension's Dial 1 value and lets the user change it. ShowDial1 must be called first:
' it stores the extension in _Ext and fetches Dial 1 through CurrentSite. If that lookup fails,
' the form is disposed without ever appearing; otherwise the prefix, extension, status and hotdesk
' user are filled in and the form is shown. The OK button saves the value after a Yes/No
' confirmation and then closes and disposes the form, even when the user answers No or the update
' fails.
Partial Public Class frmDial1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Set only by ShowDial1; every other method reads it and assumes it is not Nothing.
    ''' </summary>
    Private _Ext As OTIISSystemLib.Extension
    Friend Sub ShowDial1(ByVal Ext As OTIISSystemLib.Extension)
        _Ext = Ext

        txtDial1.Text = String.Empty
        ' LoadDial1 has already shown its own message on failure, so the form is disposed before
        ' Show is reached.
        If Not LoadDial1() Then
            Me.Dispose()
            Exit Sub
        End If

        txtPrefix.Text = _Ext.FulLPrefix
        txtExtension.Text = _Ext.ExtensionNo

        LoadStatus()

        StatusBarPanel1.Text = String.Empty

        Me.Show()

    End Sub
    Private Function LoadDial1() As Boolean
        Try
            Cursor = Cursors.WaitCursor
            ' Needs MdiParent to be assigned before ShowDial1 is called.
            Me.MdiParent.Cursor = Cursors.WaitCursor

            txtDial1.Text = CurrentSite.GetDial1(_Ext.ExtensionNo)

            Return True
        Catch busEx As SASPExceptionLib.UnityContactRuleNotFoundException
            Call OTIISMessageBox.Show(busEx.Message, "Dial 1 Not Registered", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            txtDial1.Enabled = False
            txtDial1.BorderStyle = BorderStyle.FixedSingle
            txtDial1.Text = "Not Registered"
            Return False

        Catch ex As Exception
            Call OTIISMessageBox.Show("Dia1 1 is not registered", "Dial 1 Not Registered", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            txtDial1.Enabled = False
            txtDial1.BorderStyle = BorderStyle.FixedSingle
            txtDial1.Text = "Not Registered"
            Return False

        Finally
            ' Runs on every path, including the Return statements, so both cursors are always
            ' reset.
            Cursor = Cursors.Default
            Me.MdiParent.Cursor = Cursors.Default

        End Try
    End Function
    Private Sub LoadStatus()
        ' Checks in order: inactive, not in use, team, reserved, no contact, then client code. For
        ' example, an active, in-use extension that is not for CBS, not reserved and has no
        ' Contact shows "Archived Client".
        If Not _Ext.Active Then
            txtClient.Text = "Inactive Number"
            Exit Sub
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

        ' An inactive extension exits above, so this field is left as it was.
        LoadHottdeskUser()

    End Sub
    Private Sub LoadHottdeskUser()
        If Not _Ext.Contact Is Nothing Then
            If _Ext.Contact.HasHottdeskAccount Then
                txtHottdeskUser.Text = _Ext.Contact.MyCredential.username
            Else
                txtHottdeskUser.Text = "N/A"
            End If
        Else
            txtHottdeskUser.Text = "N/A"
        End If

    End Sub

    Private Sub UpdateDial1()
        Try
            ' Button2 (No) is the default, so pressing Enter does not update.
            If OTIISMessageBox.Show("Do you want to update Dial 1 for " & _Ext.ExtensionNo & "?", "Update Dial 1", _
                MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                ' Sends the trimmed text as typed, with no format check here.
                CurrentSite.UpdateDial1(_Ext.ExtensionNo, txtDial1.Text.Trim)

                OTIISMessageBox.Show("Dial 1 for " & _Ext.ExtensionNo & " has been updated", "Dial 1 Updated", _
                        MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            ' The error is shown and not rethrown, so btnOK_Click still closes the form.
            OTIISMessageBox.Show(ex.Message, "Dial 1 Update failed", _
                MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            UpdateDial1()
            Me.Close()
            Me.Dispose()
        End If
    End Sub
    Private Function ValidateEntry() As Boolean
        Return True
    End Function

End Class
