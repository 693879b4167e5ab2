' Lets the user add a courier company under a chosen country, or change an existing courier's
' name, charge offset and country. ShowAdd or ShowEdit must be called first: each sets the mode,
' fills the fields and calls LoadCountry, which lists the countries from theSystem. On OK,
' ValidateEntry checks the inputs. The mode then decides whether the selected Country adds a new
' courier or the held Courier is updated in place, and the form closes and disposes itself.
Option Strict On
Option Explicit On 

Imports OTIISSystemLib

Partial Public Class frmCourier

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    '###############################################################
    '# PURPOSE:  displays the Courier form
    '# RETURN: none
    '# PARAMETERS: none    
    '###############################################################
    Private _Courier As Courier
    Private CurrentMode As Mode

    Friend Sub ShowAdd()
        Me.CurrentMode = Mode.Add

        Me.txtName.Text = ""
        ' New couriers start with an offset of 0.8, which CStr formats in the current culture.
        Me.txtOffset.Text = CStr(0.8)
        Me.LoadCountry()

        Me.StatusBar1.Panels(0).Text = "Enter new Courier Company"
        Me.Show()
        ' In add mode there is no _Courier yet, so the matrix form would have nothing to show.
        Me.btnMatrix.Visible = False
        Me.txtName.Focus()

    End Sub

    Friend Sub ShowEdit(ByVal Courier As Courier)
        Me.CurrentMode = Mode.Edit
        ' This must be set before LoadCountry, which reads this courier's country code in edit
        ' mode.
        Me._Courier = Courier

        Me.txtName.Text = Me._Courier.Name
        Me.txtOffset.Text = CStr(Me._Courier.ChargeOffSet)
        Me.LoadCountry()

        Me.StatusBar1.Panels(0).Text = "Edit Courier Company"
        Me.Show()
        Me.txtOffset.SelectAll()
        Me.txtOffset.Focus()

    End Sub

    Private Sub LoadCountry()

        Dim TheCountry As Country
        ' ismatch starts at 0, so if no country code matches, the first country is selected.
        Dim i, ismatch As Integer

        ' Combo positions match theSystem's country indexes, and btnOK_Click relies on this
        ' through GetCountry(SelectedIndex).
        For i = 0 To theSystem.CountryCount - 1
            TheCountry = theSystem.GetCountry(i)
            Me.cboCountry.Items.Add(TheCountry.Description)
            If CurrentMode = Mode.Edit Then
                If TheCountry.CountryCode = Me._Courier.Country.CountryCode Then
                    ismatch = i
                End If
            End If
        Next i

        'add or edit?
        Select Case CurrentMode
            Case Mode.Add
                If Me.cboCountry.Items.Count > 0 Then
                    Me.cboCountry.SelectedIndex = 0
                End If

            Case Mode.Edit
                Me.cboCountry.SelectedIndex = ismatch
        End Select

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Me.ValidateEntry = True Then
            Select Case CurrentMode
                Case Mode.Add
                    ' Val reads the trimmed text as a number, so "1.25" is stored as 1.25D.
                    theSystem.GetCountry(Me.cboCountry.SelectedIndex).AddCourier(Me.txtName.Text, CDec(Val(Me.txtOffset.Text.Trim)))

                Case Mode.Edit
                    Me._Courier.Name = Me.txtName.Text
                    Me._Courier.ChargeOffSet = CDec(Val(Me.txtOffset.Text.Trim))
                    Me._Courier.Country = theSystem.GetCountry(Me.cboCountry.SelectedIndex)
            End Select
            Me.Close()
            Me.Dispose()
        End If

    End Sub

    Private Sub btnMatrix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMatrix.Click
        Dim CourierMatrix As New frmCourierMatrix()
        CourierMatrix.MdiParent = Me.MdiParent
        CourierMatrix.ShowMatrix(Me._Courier)

    End Sub

    Private Function ValidateEntry() As Boolean
        ' Checks run in order, and the first failure sets the status message and focus and then
        ' stops.
        If Me.cboCountry.SelectedIndex = -1 Then
            Me.StatusBar1.Panels(0).Text = "Select a country for courier company"
            Me.cboCountry.Focus()
            Return False
        End If

        If Me.txtName.Text.Trim.Length = 0 Then
            Me.StatusBar1.Panels(0).Text = "Name cannot be blank"
            Me.txtName.Focus()
            Return False
        End If

        If Me.txtOffset.Text.Trim.Length = 0 Then
            Me.StatusBar1.Panels(0).Text = "Charge Offset cannot be blank"
            Me.txtOffset.Focus()
            Return False
        End If

        ' Zero and negative values fail here, so "0" or "-2" are rejected even though they are
        ' numeric.
        If IsNumeric(Me.txtOffset.Text.Trim) = False Or Val(Me.txtOffset.Text.Trim) <= 0 Then
            Me.StatusBar1.Panels(0).Text = "Charge Offset must be positive numeric value"
            Me.txtOffset.SelectAll()
            Me.txtOffset.Focus()
            Return False
        End If

        Return True

    End Function

    Private Sub txtOffset_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOffset.KeyPress
        ' When the shared key check marks the keystroke as handled, the character is dropped and
        ' the hint is shown.
        Globals.ValidateDecimalKeyPress(sender, e, False)
        If e.Handled = True Then
            Me.StatusBarPanel1.Text = "Please enter numeric value"
        End If

    End Sub

    '##############################
    '# CONSTANTS
    '##############################
    Private Enum Mode
        Add
        Edit
    End Enum

End Class
