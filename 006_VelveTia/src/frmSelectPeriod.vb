' A modal dialog for choosing an account period code from a combo box. ShowPeriod fills it with
' every period except the open one, in sorted order. ShowLast2Period fills it with the open
' period, then the one before it when that exists. Both select the first entry, or disable the
' combo when it is empty, before blocking in ShowDialog. OK copies the selected code into _Period
' for SelectedAccountPeriod, which stays Nothing after Cancel. Items are appended and never
' cleared, so each instance suits a single Show call.
Imports OTIISSystemLib
Partial Public Class frmSelectPeriod
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private _Period As String
    Private _Periodlist As ArrayList

    Friend ReadOnly Property SelectedAccountPeriod() As String
        Get
            Return _Period
        End Get
    End Property

    Friend Sub ShowPeriod()
        LoadPeriod()
        StatusBarPanel1.Text = "Select Closed Period"
        ShowDialog()
    End Sub

    Friend Sub ShowLast2Period()
        LoadLast2Period()
        StatusBarPanel1.Text = "Select Period Code"
        ShowDialog()
    End Sub

    Private Sub LoadPeriod()
        Dim i As Int32
        Dim openAccountPeriod As AccountPeriod = CurrentSite.GetOpenPeriod()
        Dim accountPeriodList As New ArrayList()
        Dim accountPeriod As AccountPeriod
        For i = 0 To CurrentSite.AccountPeriodCount - 1
            accountPeriodList.Add(CurrentSite.GetAccountPeriod(i))
        Next
        ' ArrayList.Sort compares through each AccountPeriod's own IComparable, so the list order
        ' follows that comparison.
        accountPeriodList.Sort()


        For Each accountPeriod In accountPeriodList
            ' The open period is excluded by matching PeriodCode, which leaves only the other
            ' periods to choose from.
            If openAccountPeriod.PeriodCode <> accountPeriod.PeriodCode Then
                cboPeriod.Items.Add(accountPeriod.PeriodCode)
            End If
        Next

        If cboPeriod.Items.Count > 0 Then
            ' When the combo is empty, SelectedIndex stays -1, so ValidateEntry rejects OK and
            ' only Cancel closes the dialog.
            cboPeriod.SelectedIndex = 0
        Else
            cboPeriod.Enabled = False
        End If

    End Sub

    Private Sub LoadLast2Period()
        Dim accountPeriod As AccountPeriod
        Dim openAccountPeriod As AccountPeriod = CurrentSite.GetOpenPeriod()
        Dim Last2Period As New ArrayList()
        Last2Period.Add(openAccountPeriod)

        ' GetPreviousPeriod(1) gives Nothing when there is no earlier period, and then only the
        ' open period is listed.
        If Not (openAccountPeriod.GetPreviousPeriod(1)) Is Nothing Then
            Last2Period.Add(openAccountPeriod.GetPreviousPeriod(1))
        End If

        For Each accountPeriod In Last2Period
            cboPeriod.Items.Add(accountPeriod.PeriodCode)
        Next

        If cboPeriod.Items.Count > 0 Then
            cboPeriod.SelectedIndex = 0
        Else
            cboPeriod.Enabled = False
        End If

    End Sub

    Private Sub LoadPeriodBySystemDate()
        Dim i As Integer
        Dim currentSystemDate As Date
        _Periodlist = New ArrayList()
        currentSystemDate = Today.Date


        ' The list and the combo get different months. The month is added to _Periodlist before
        ' stepping back, and to the combo after. Starting in January of year Y, _Periodlist gets
        ' Y01, (Y-1)12 and (Y-1)11, while the combo gets (Y-1)12, (Y-1)11 and (Y-1)10. Format with
        ' "00" pads the month to two digits.
        For i = 0 To 2
            _Periodlist.Add(currentSystemDate.Year & Format(currentSystemDate.Month, "00"))
            currentSystemDate = currentSystemDate.AddMonths(-1)
            cboPeriod.Items.Add(currentSystemDate.Year & Format(currentSystemDate.Month, "00"))
        Next i


        If cboPeriod.Items.Count > 0 Then
            cboPeriod.SelectedIndex = 0
        Else
            cboPeriod.Enabled = False
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            ' The combo holds period code strings, so CStr returns the chosen code.
            _Period = CStr(cboPeriod.SelectedItem)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If

    End Sub

    Private Function ValidateEntry() As Boolean
        If cboPeriod.SelectedIndex <= -1 Then
            StatusBar1.Panels(0).Text = "Please select period code"
            ValidateEntry = False
        Else
            ValidateEntry = True
        End If

    End Function

End Class
