' Collects a divert number for an extension and either adds it as a new divert or changes an
' existing one. ShowAdd or ShowEdit must be called first, because each sets the mode and the
' object that OK acts on before showing the form. OK runs ValidateEntry, applies the trimmed text,
' then closes and disposes the form; Cancel closes without applying anything.
Imports OTIISSystemLib
Imports System.Windows.Forms
Imports Microsoft.VisualBasic

Public Class frmExtensionDivert
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Decides whether OK adds a divert through the active extension or rewrites the number of an
    ''' existing divert.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum

#Region " Windows Form Designer generated code "


#End Region
    Private CurrentMode As Mode
    ''' <summary>
    ''' Only ShowEdit sets this field; ShowAdd sets _ActiveExtension instead.
    ''' </summary>
    Private _ExtensionDivert As ExtensionDivert
    Private _ActiveExtension As ActiveExtension

    Friend Sub ShowAdd(ByVal ActiveExtension As ActiveExtension)

        Me.CurrentMode = Mode.Add
        _ActiveExtension = ActiveExtension
        txtDivertNumber.Text = ""
        Me.StatusBar1.Panels(0).Text = "Please enter new call divertion number"
        Me.Show()
        Me.txtDivertNumber.Focus()

    End Sub

    Friend Sub ShowEdit(ByVal ExtensionDivert As ExtensionDivert)

        Me.CurrentMode = Mode.Edit
        _ExtensionDivert = ExtensionDivert
        txtDivertNumber.Text = ExtensionDivert.DivertNumber
        Me.StatusBar1.Panels(0).Text = "Please enter call divertion number"
        Me.Show()
        Me.txtDivertNumber.SelectAll()
        Me.txtDivertNumber.Focus()

    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles btnOK.Click
        ' A failed check leaves the form open, with the reason in the status bar, so the user can
        ' correct the entry.
        If Not ValidateEntry() Then
            Exit Sub
        End If

        If CurrentMode = Mode.Add Then
            ' The text is trimmed here and in ValidateEntry, so " 123 " is checked and stored as
            ' "123".
            _ActiveExtension.AddExtensionDivert(Me.txtDivertNumber.Text.Trim)
        ElseIf CurrentMode = Mode.Edit Then
            _ExtensionDivert.DivertNumber = Me.txtDivertNumber.Text.Trim
        End If

        Me.Close()
        Me.Dispose()

    End Sub

    Private Function ValidateEntry() As Boolean

        If Me.txtDivertNumber.Text.Trim = "" Then
            Me.StatusBar1.Panels(0).Text = "Please enter call divertion number"
            Me.txtDivertNumber.Focus()
            Return False
        End If

        ' If the lookup returns any object for the trimmed number, that number is already
        ' registered on this extension.
        If CurrentMode = Mode.Add Then
            If _ActiveExtension.GetExtensionDivert(Me.txtDivertNumber.Text.Trim) IsNot Nothing Then
                Me.StatusBar1.Panels(0).Text = "This number has already been registered as a call divertion number"
                Me.txtDivertNumber.SelectAll()
                Me.txtDivertNumber.Focus()
                Return False
            End If

        ElseIf CurrentMode = Mode.Edit Then
            ' An unchanged number passes, since it would otherwise match itself. The lookup runs
            ' only when _ActiveExtension is set, and ShowEdit does not set it.
            If (_ExtensionDivert.DivertNumber <> Me.txtDivertNumber.Text.Trim AndAlso _
                   _ActiveExtension IsNot Nothing AndAlso _
                   Not (_ActiveExtension.GetExtensionDivert(Me.txtDivertNumber.Text.Trim) Is Nothing)) Then

                Me.StatusBar1.Panels(0).Text = "This number has already been registered as a call divertion number"
                Me.txtDivertNumber.SelectAll()
                Me.txtDivertNumber.Focus()
                Return False
            End If
        End If


        Return True

    End Function

    Private Sub txtDivertNumber_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDivertNumber.KeyPress

        ' When ValidateIntegerKeyPress marks the key as handled, Windows Forms drops the character
        ' and the numeric hint is shown.
        ValidateIntegerKeyPress(sender, e)
        If e.Handled Then
            Me.StatusBarPanel1.Text = "Please enter numeric value"
        End If

    End Sub

End Class
