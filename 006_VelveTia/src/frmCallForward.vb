' Shows and changes where an extension forwards all of its calls. ShowCallForward stores the
' extension and loads the current destination through CurrentSite.GetCallForward. If that load
' fails, the form is disposed without ever being shown. The reset checkbox switches the form
' between clearing forwarding and setting a new number. On OK, UpdateCallForward asks for
' confirmation and then calls CurrentSite.SetCallForwardAll. Busy cursors are set on both this
' form and its MDI parent.
Option Explicit On
Option Strict On

Imports OTIISSystemLib
Imports OTIISDBLib
Imports ElmeZo.OTIISCallManagerException
Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols


Partial Public Class frmCallForward

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Private Member Variables "

    ''' <summary>
    ''' Extension being edited; ShowCallForward must set it before LoadCallForward or
    ''' UpdateCallForward read its ExtensionNo.
    ''' </summary>
    Private _Ext As Extension

#End Region

#Region " Private Member Method "
    ''' <summary>
    ''' The caller must assign MdiParent first, because the load sets the parent's cursor. The
    ''' destination box is cleared before loading so a failed load leaves no stale number behind.
    ''' </summary>
    Friend Sub ShowCallForward(ByVal Ext As Extension)
        _Ext = Ext

        txtDestNumber.Text = String.Empty
        If Not LoadCallForward() Then
            Me.Dispose()
            Exit Sub
        End If

        txtExtension.Text = Ext.ExtensionNo
        txtPrefix.Text = Ext.FulLPrefix
        StatusBarPanel1.Text = String.Empty
        Me.Show()
    End Sub

    Private Function LoadCallForward() As Boolean
        Try
            Cursor = Cursors.WaitCursor
            Me.MdiParent.Cursor = Cursors.WaitCursor

            txtDestNumber.Text = CurrentSite.GetCallForward(_Ext.ExtensionNo)
            chktResetCallForward.Checked = False
            ' Assigning the function name sets the return value; Exit Function still runs Finally,
            ' so both cursors are restored on every path.
            LoadCallForward = True
            Exit Function
        Catch ex As SoapException
            ' Call Manager SOAP faults get a shorter message than other errors, which point the
            ' user to the log file.
            LogErr(ex.ToString)
            OTIISMessageBox.Show("Error occured while communicating to Call Manager", "Error in Call Manager", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
            txtDestNumber.Text = String.Empty
            LoadCallForward = False
        Catch ex As Exception
            LogErr(ex.ToString)
            OTIISMessageBox.Show("Error occured while communicating to Call Manager" + ControlChars.CrLf + "Please refer to the log file for more details.", "Error in Call Manager", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
            txtDestNumber.Text = String.Empty
            LoadCallForward = False
        Finally
            Cursor = Cursors.Default
            Me.MdiParent.Cursor = Cursors.Default
        End Try
    End Function

    Private Sub chktResetCallForward_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chktResetCallForward.CheckedChanged
        ' In reset mode no destination is needed, so the box is locked to show its text will be
        ' ignored.
        txtDestNumber.Enabled = Not chktResetCallForward.Checked
    End Sub

    Private Function UpdateCallForward() As Boolean
        Try
            If chktResetCallForward.Checked Then
                ' Declining the prompt exits with the default False, so btnOK_Click keeps the form
                ' open.
                If OTIISMessageBox.Show("Do you want to reset all call forward settings?", "Reset Call Forward All", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then Exit Function
                Cursor = Cursors.WaitCursor
                Me.MdiParent.Cursor = Cursors.WaitCursor
                ' An empty destination clears call forward all for the extension.
                CurrentSite.SetCallForwardAll(_Ext.ExtensionNo, String.Empty)
                Cursor = Cursors.Default

                OTIISMessageBox.Show("Call Forward All for " + _Ext.ExtensionNo + " has been reset", "Reset Forward All Calls", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1)
                Return True
            Else
                If OTIISMessageBox.Show("Do you want to forward all calls for this extension to " + txtDestNumber.Text + "?", "Set Call Forward All", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then Exit Function
                Cursor = Cursors.WaitCursor
                Me.MdiParent.Cursor = Cursors.WaitCursor

                ' The typed number is trimmed so surrounding spaces are not sent; it is not
                ' checked for being empty or valid here.
                CurrentSite.SetCallForwardAll(_Ext.ExtensionNo, txtDestNumber.Text.Trim)
                Cursor = Cursors.Default

                OTIISMessageBox.Show("Call Forward All for " + _Ext.ExtensionNo + " has been updated", "Forward All Calls To", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1)
                Return True
            End If
        Catch ex As Exception
            LogErr(ex.ToString)
            OTIISMessageBox.Show(ex.Message, "Set Call Forward failed", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
            Return False
        Finally
            Cursor = Cursors.Default
            Me.MdiParent.Cursor = Cursors.Default
        End Try

    End Function

#End Region

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The form closes only after a confirmed, successful update; a declined prompt or an error
        ' leaves it open so the user can try again.
        If UpdateCallForward() Then
            Me.Close()
            Me.Dispose()
        End If
    End Sub
End Class
