' A modal date dialog with two modes: editing the open account period's transaction close date, or
' picking a termination date. Callers call ShowCloseDate or ShowDateSelection, which set
' CurrentMode and prime the picker, then block in ShowDialog. Once it returns they read
' TransCloseDate or TerminationDate, which both give the picker's date with the time dropped. Only
' in close-date mode does OK write the choice back to the period.
Imports OTIISSystemLib

Partial Public Class frmSelectCloseDate
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Enum Mode
        CloseDate
        SelectDate
    End Enum

    Private _Period As AccountPeriod
    Private CurrentMode As Mode

    Friend ReadOnly Property TransCloseDate() As Date
        Get
            Return dtpTrans.Value.Date
        End Get
    End Property

    Friend ReadOnly Property TerminationDate() As Date
        Get
            Return dtpTrans.Value.Date
        End Get
    End Property

    Friend Sub ShowCloseDate()
        CurrentMode = Mode.CloseDate
        ' The open period is kept so OK can write the chosen date back to it.
        _Period = CurrentSite.GetOpenPeriod()
        dtpTrans.MinDate = _Period.StartDate
        dtpTrans.MaxDate = _Period.EndDate
        ' MinDate and MaxDate are set before Value because a DateTimePicker throws if Value falls
        ' outside its range.
        dtpTrans.Value = _Period.TransCloseDate
        StatusBarPanel1.Text = ""
        ShowDialog()
    End Sub

    Friend Sub ShowDateSelection()
        CurrentMode = Mode.SelectDate
        lblDate.Text = "Termination Date"
        Me.Text = "O.T.I.I.S - Select Date -"
        ' Starts from the server's date, not the local clock, with the time part dropped.
        dtpTrans.Value = OTIISServerTime().Date
        StatusBarPanel1.Text = ""
        ShowDialog()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If CurrentMode = Mode.CloseDate Then
            ' Stores the picker value as it stands, while the properties return only its date
            ' part.
            _Period.TransCloseDate = dtpTrans.Value
        End If
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub
End Class
