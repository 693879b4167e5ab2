''' <summary>
''' Modal dialog for entering or editing a credit card number. ShowEdit fills the box and opens the
''' dialog, and the caller then reads CreditCardNumber. The field's Validating handler and
''' ValidateEntry apply the same rule: blank is accepted, and otherwise the text must be digits
''' only, at least 14 long. OK sets DialogResult OK only when that rule passes.
''' </summary>
Public Class frmCreditCardNumber
    Inherits System.Windows.Forms.Form
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Returns the trimmed text, so a blank entry reads as an empty string.
    ''' </summary>
    Friend ReadOnly Property CreditCardNumber() As String
        Get
            Return txtCardNumber.Text.Trim
        End Get

    End Property
    ''' <summary>
    ''' The old status message is cleared before ShowDialog, so no earlier error shows on reopening.
    ''' </summary>
    Friend Sub ShowEdit(ByVal CardNumber As String)
        Me.txtCardNumber.Text = CardNumber
        Me.sbpCreditCard.Text = String.Empty
        txtCardNumber.SelectAll()
        txtCardNumber.Focus()
        Me.ShowDialog()

    End Sub
    ''' <summary>
    ''' Setting Cancel keeps focus in the box. For example, "4111 1111" fails the digits-only
    ''' pattern because of its space, and a 13-digit number fails the length test.
    ''' </summary>
    Private Sub txtCardNumber_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCardNumber.Validating
        If txtCardNumber.Text.Trim.Length = 0 Then 'cancel, no value is changed
            e.Cancel = False
            Exit Sub
        End If
        Dim msg As String = "Invalid credit card number"
        If Not System.Text.RegularExpressions.Regex.IsMatch(txtCardNumber.Text.Trim, "\A[0-9]+\z") Then
            sbpCreditCard.Text = msg
            txtCardNumber.SelectAll()
            txtCardNumber.Focus()
            e.Cancel = True
        ElseIf txtCardNumber.Text.Trim.Length < 14 Then
            sbpCreditCard.Text = msg
            txtCardNumber.SelectAll()
            txtCardNumber.Focus()
            e.Cancel = True
        Else
            e.Cancel = False

        End If
    End Sub
    ''' <summary>
    ''' Setting DialogResult to Cancel tells the caller to ignore CreditCardNumber.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' OK repeats the Validating rules, so the value is checked even if focus never left the box.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtCardNumber.Text.Trim.Length = 0 Then 'cancel, no value is changed
            Return True
        End If
        Dim msg As String = "Invalid credit card number"

        If Not System.Text.RegularExpressions.Regex.IsMatch(txtCardNumber.Text.Trim, "\A[0-9]+\z") Then
            sbpCreditCard.Text = msg
            txtCardNumber.SelectAll()
            txtCardNumber.Focus()
            Return False
        ElseIf txtCardNumber.Text.Trim.Length < 14 Then
            sbpCreditCard.Text = msg
            txtCardNumber.SelectAll()
            txtCardNumber.Focus()
            Return False

        Else
            Return True

        End If

    End Function
End Class
