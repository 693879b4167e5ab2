' Lets the user edit a Country's interest rate and day factor; ShowEdit must run first so that
' _Country is set before OK writes the parsed values back to it and closes the form.
Option Strict On
Option Explicit On 

Imports OTIISSystemLib

Public Class frmInterestRate

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private _Country As Country


    Friend Sub ShowEdit(ByVal Country As Country)
        _Country = Country
        txtCountry.Text = _Country.Description
        txtInterestRate.Text = CStr(0)
        txtInterestRate.Text = CStr(_Country.InterestRate)
        ' The box shows CalcDays minus one, so a stored 31 appears as 30; OK adds the one back.
        txtFact.Text = CStr(_Country.CalcDays - 1)
        Me.Show()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If ValidateEntry Then

            ' Val reads only the leading numeric part, so text like "abc" becomes 0 instead of
            ' raising an error.
            _Country.InterestRate = CDec(Val(txtInterestRate.Text.Trim))
            _Country.CalcDays = CInt(Val(txtFact.Text)) + 1

            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Function ValidateEntry() As Boolean


        Return True

    End Function


End Class
