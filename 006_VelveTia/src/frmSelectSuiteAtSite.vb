' Modal dialog that lists the current site's suites in a grid so the user can pick one. Either
' Show method loads a view, binds it to the grid and blocks in ShowDialog. Select or a grid
' double-click stores the suite at the current row and returns OK, while Close returns Cancel, so
' callers read SelectedSuite after the call returns.
Imports System.Data.SqlClient
Imports OTIISSystemLib
Imports DocGenLib
Imports DocGenDBLib
Imports ValbeRel.CustomControl.DataGridFormat
Public Class frmSelectSuiteAtSite

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Bound to the grid, so a grid row index maps back to its suite through GetSuite.
    ''' </summary>
    Dim theView As SuiteView
    ''' <summary>
    ''' Remains Nothing when the dialog is cancelled.
    ''' </summary>
    Dim _Suite As Suite

    Friend ReadOnly Property SelectedSuite() As Suite
        Get
            Return _Suite
        End Get
    End Property

    Friend Sub ShowSuites()
        theView = CurrentSite.GetAllSuites
        dgSuite.DataSource = theView
        Me.StartPosition = FormStartPosition.CenterScreen
        StatusBarPanel1.Text = String.Empty
        btnSelect.Focus()
        Me.ShowDialog()
    End Sub

    Friend Sub ShowSuitesWithActiveStatus()
        theView = CurrentSite.GetAllSuitesWithActiveStatus
        dgSuite.DataSource = theView
        Me.StartPosition = FormStartPosition.CenterScreen
        StatusBarPanel1.Text = String.Empty
        btnSelect.Focus()
        Me.ShowDialog()
    End Sub

    Private Sub FormatDataGrid()
        For Each oColumnStyle As Object In dgSuite.TableStyles(0).GridColumnStyles
            If TypeOf oColumnStyle Is DataGridTextBoxColumn Then
                CType(oColumnStyle, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
            End If
        Next
    End Sub


    Private Sub dgSuite_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSuite.CurrentCellChanged
        ' CurrentRowIndex is -1 when there is no current row; otherwise the whole row is
        ' highlighted.
        If dgSuite.CurrentRowIndex > -1 Then
            dgSuite.Select(dgSuite.CurrentRowIndex)
        End If
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, _
    dgSuite.DoubleClick
        ' With no current row nothing happens and the dialog stays open.
        If dgSuite.CurrentRowIndex > -1 Then
            _Suite = theView.GetSuite(dgSuite.CurrentRowIndex)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

End Class
