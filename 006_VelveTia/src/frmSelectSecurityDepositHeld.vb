' Lists the site's held security deposits in a grid and shows the selected row's client code,
' name, outstanding balance and held deposit in text boxes. Callers open the form through one of
' two entry points, which set whether the refund button is visible and then share LoadForm to bind
' the view, pick the first row and fill the status bar. Moving the grid's current cell refreshes
' the client fields. When refunds are enabled, the button or a double-click opens the refund form
' for the current row.
Imports OTIISSystemLib
Public Class frmSelectSecurityDepositHeld
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Declared WithEvents so its ListChanged event keeps the status bar count and total current
    ''' while the bound list changes.
    ''' </summary>
    Friend WithEvents theView As SecurityDepositHeldView
    Friend Sub ShowSecurityDepositForRefund()
        Me.btnRefund.Visible = True
        LoadForm()

    End Sub

    Friend Sub ShowSecurityDeposit()
        Me.btnRefund.Visible = False
        LoadForm()
    End Sub

    Private Sub dgDepositHeld_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgDepositHeld.CurrentCellChanged

        LoadClientFromHeldView()
        ' CurrentRowIndex is -1 when the grid has no current row, so the whole row is highlighted
        ' only when one exists.
        If (Me.dgDepositHeld.CurrentRowIndex > -1) Then
            Me.dgDepositHeld.Select(Me.dgDepositHeld.CurrentRowIndex)
        End If
    End Sub
    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        ' The count comes from the bound view, while the total is read again from the site.
        Me.StatusBarPanel2.Text = "Total S/D Held:" & CurrentSite.GetSecurityDepositHeldView.TotalAmount & "(" & CurrentSite.Country.Currency.CurrencyCode & ")"
        Me.StatusBarPanel1.Text = "No of Security Deposit Held:" & theView.Count
    End Sub
#End Region
#Region " Constructor "
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region
#Region " Methods "


    Private Sub LoadForm()
        Me.txtHeld.Text = 0
        Me.txtBalance.Text = 0
        Me.txtClient.Text = String.Empty
        Me.txtClientName.Text = String.Empty

        Me.theView = CurrentSite.GetSecurityDepositHeldView
        Me.dgDepositHeld.DataSource = Me.theView
        Me.Show()
        ' An empty view has no row 0, so the first row is selected only when there is data.
        If theView.Count > 0 Then
            Me.dgDepositHeld.CurrentRowIndex = 0
        End If
        ' With no current row this changes nothing, leaving the cleared values set above.
        LoadClientFromHeldView()
        Me.StatusBarPanel1.Text = "No of Security Deposit Held:" & theView.Count
        Me.StatusBarPanel2.Text = "Total S/D Held:" & CurrentSite.GetSecurityDepositHeldView.TotalAmount & "(" & CurrentSite.Country.Currency.CurrencyCode & ")"
        FormatDataGrid()
        Me.dgDepositHeld.Focus()

    End Sub
    Private Sub LoadClientFromHeldView()
        ' At -1 the text boxes keep whatever they last showed.
        If Me.dgDepositHeld.CurrentRowIndex > -1 Then
            Dim theClient As Client
            theClient = theView.GetClient(Me.dgDepositHeld.CurrentRowIndex)
            If theClient IsNot Nothing Then
                Me.txtClient.Text = theClient.ClientCode
                Me.txtClientName.Text = theClient.CompanyName
                Me.txtBalance.Text = theClient.CurrentTotalOutStandingBalance
                Me.txtHeld.Text = theClient.CurrentSecurityDepositHeld
            Else
                Me.txtClient.Text = String.Empty
                Me.txtClientName.Text = String.Empty
                Me.txtBalance.Text = 0
                Me.txtHeld.Text = 0
            End If
        End If
    End Sub
    'Make sure amount is shown with the right currency style
    Private Sub FormatDataGrid()
        Dim ts As DataGridTableStyle
        ' Only text box columns in existing table styles get the site culture. A grid without
        ' table styles stays unchanged.
        For Each ts In Me.dgDepositHeld.TableStyles
            Dim column As Object
            For Each column In ts.GridColumnStyles
                If (TypeOf column Is DataGridTextBoxColumn) Then
                    CType(column, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                End If
            Next

        Next
    End Sub

#End Region

#Region " Handles "

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnRefund_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefund.Click, dgDepositHeld.DoubleClick
        Dim frmRefundAmt As frmManageDepositAmt
        ' The double-click shares this handler, so this check stops the view-only mode from
        ' opening a refund.
        If Me.btnRefund.Visible Then
            If Not Me.dgDepositHeld.CurrentRowIndex = -1 Then
                frmRefundAmt = New VelveTia.frmManageDepositAmt
                frmRefundAmt.ShowRefund(theView.GetDepositAmt(Me.dgDepositHeld.CurrentRowIndex), theView.GetClient(Me.dgDepositHeld.CurrentRowIndex))
                ' Reads the current row's client again after ShowRefund returns.
                LoadClientFromHeldView()
            End If
        End If
    End Sub


#End Region

End Class
