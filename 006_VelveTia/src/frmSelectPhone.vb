Imports OTIISSystemLib

''' <summary>
''' Lists the site's phones for the five phone-system menus. Select opens, for the chosen
''' extension, the screen of the menu it was opened from, or clears the phone from Call Manager.
''' </summary>
Public Class frmSelectPhone

    ''' <summary>
    ''' Set by whichever public Show method opened the form; btnSelect_Click uses it to decide what
    ''' happens to the chosen extension.
    ''' </summary>
    Private Enum Mode
        RegisterPhone
        Dashboard
        Dial1
        RemovePhone
        CallForward
    End Enum

    Private CurrentMode As Mode
    Private theView As PhoneView

    Friend Sub ShowRegisterPhone()
        ShowPhones(Mode.RegisterPhone, "Register Virtual Phone")
    End Sub

    Friend Sub ShowDashboard()
        ShowPhones(Mode.Dashboard, "View WorkSmart")
    End Sub

    Friend Sub ShowDial1()
        ShowPhones(Mode.Dial1, "View Dial 1")
    End Sub

    Friend Sub ShowRemovePhone()
        ShowPhones(Mode.RemovePhone, "Clear from Call Manager")
    End Sub

    Friend Sub ShowCallForward()
        ShowPhones(Mode.CallForward, "Set Call Forward All")
    End Sub

    ''' <summary>
    ''' All five public Show methods come through here; only the mode and the title differ, and the
    ''' phone list is the same.
    ''' </summary>
    Private Sub ShowPhones(ByVal theMode As Mode, ByVal Title As String)
        CurrentMode = theMode
        Me.Text = "O.T.I.I.S -Select Phone (" & Title & ")-"
        theView = CurrentSite.GetAllPhoneView
        dgList.DataSource = theView
        lblStatus.Text = "No of Phones: " & theView.Count
        Show()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgList.DoubleClick
        ' Nothing happens without a current row; otherwise the row index is mapped to its
        ' Extension through the PhoneView.
        If dgList.CurrentRowIndex < 0 Then Return
        Dim theExtension As Extension = theView.GetExtension(dgList.CurrentRowIndex)
        Select Case CurrentMode
            Case Mode.RegisterPhone
                ' Unlike the other three screens, no MdiParent is set for this form here.
                Dim frm As New frmRegisterPhone
                frm.ShowRegisteredPhone(theExtension)
            Case Mode.Dashboard
                Dim frm As New frmDashboard
                frm.MdiParent = Me.MdiParent
                frm.ShowWorkSmart(theExtension)
            Case Mode.Dial1
                Dim frm As New frmDial1
                frm.MdiParent = Me.MdiParent
                frm.ShowDial1(theExtension)
            Case Mode.CallForward
                Dim frm As New frmCallForward
                frm.MdiParent = Me.MdiParent
                frm.ShowCallForward(theExtension)
            ' This is the only mode that acts on this form itself, reporting through lblStatus or
            ' message boxes rather than opening another screen.
            Case Mode.RemovePhone
                RemovePhone(theExtension)
        End Select
    End Sub

    ''' <summary>
    ''' As in frmSelectExtensionPool: a phone still in use is kept; otherwise it is removed from
    ''' Call Manager when it is registered there.
    ''' </summary>
    Private Sub RemovePhone(ByVal theExtension As Extension)
        ' Checks run in order: an extension in use stops at once, an unregistered one only updates
        ' the status, and only then is confirmation asked.
        If theExtension.IsInUse Then
            OTIISMessageBox.Show("This extension is currently active in O.T.I.I.S", "Extension Active", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        ElseIf Not CurrentSite.ValidatePhoneInCUCM(theExtension) Then
            lblStatus.Text = "This extension is not registered in Call Manager"
        ElseIf OTIISMessageBox.Show("Are you sure you wish to clear extension " & theExtension.ExtensionNo & " from Call Manager?", "Clear from Call Manager", _
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            ' The confirmation defaults to No (Button2), so pressing Enter does not clear the
            ' phone.
            Try
                Me.Cursor = Cursors.WaitCursor
                ' Any exception here is treated as a connection problem: it is logged and shown,
                ' and lblStatus keeps its earlier text.
                CurrentSite.RemovePhone(theExtension)
                lblStatus.Text = "The extension has been cleared from Call Manager"
            Catch ex As Exception
                LogErr(ex.ToString)
                OTIISMessageBox.Show("There is a problem connecting to Call Manager", "Network Issue", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
