' Shows a site's processed credit card payments in a grid, filtered by date range, card type,
' transaction type and result. ShowCreditCardPaymentResult is the entry point: it formats the
' grid, sets result-only mode, fills the three filter combos, runs the first query and only then
' attaches the date handlers. Each later filter change calls RefreshCreditCardPaymentView, which
' replaces the shared theView. The grid, copy, cancel and F6 error-description actions all read
' theView by the grid's current row index.
Option Explicit On

Imports OTIISSystemLib
Imports ValbeRel
Imports OTIISDBLib

Public Class frmSelectBatchCreditCardPayment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CurrentMode starts at CurrentQueue (0) as the field default, until
    ''' ShowCreditCardPaymentResult switches it to ResultOnly.
    ''' </summary>
    Private Enum Mode
        CurrentQueue = 0
        ResultOnly = 1
    End Enum

#Region "variables"

    Private theView As BatchCreditCardPaymentView
    ''' <summary>
    ''' Filled by LoadCreditCard. Combo position n maps to list item n-1, because combo item 0 is "-
    ''' View All -".
    ''' </summary>
    Private _CreditCardList As ArrayList
    Private CurrentMode As Mode


#End Region

#Region "property"
    ''' <summary>
    ''' Positions 0 ("View All") and -1 give 0. Any other position is returned as the enum value
    ''' itself, so the combo order must match the enum numbering; for example, position 2 gives
    ''' value 2.
    ''' </summary>
    Private ReadOnly Property SelectedTransType() As OTIISSystemLib.CreditCardPaymentTransactionType
        Get
            If cboTransType.SelectedIndex > 0 Then
                Return cboTransType.SelectedIndex
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Nothing means no card filter. Position 3 returns _CreditCardList item 2.
    ''' </summary>
    Private ReadOnly Property SelectedCreditCard() As OTIISSystemLib.CreditCardType
        Get
            If cboCreditCard.SelectedIndex > 0 Then
                Return _CreditCardList.Item(cboCreditCard.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' The last item is mapped to UnProcessed explicitly rather than by its position. Other
    ''' positions above 0 are returned as the enum value; for example, position 1 gives value 1.
    ''' </summary>
    Private ReadOnly Property SelectedResultType() As OTIISSystemLib.CreditCardPaymentResultType
        Get
            If cboResult.SelectedIndex = cboResult.Items.Count - 1 Then
                Return OTIISSystemLib.CreditCardPaymentResultType.UnProcessed
            ElseIf cboResult.SelectedIndex > 0 Then
                Return cboResult.SelectedIndex
            Else
                Return 0
            End If
        End Get
    End Property

    
#End Region

#Region "method"

    Friend Sub ShowCreditCardPaymentResult()

        ' In PCI countries the card filter is locked at "View All".
        If CurrentSite.Country.IsPCICountry Then
            cboCreditCard.Enabled = False
        End If

        FormatDataGrid()
        Me.CurrentMode = Mode.ResultOnly
        txtSiteName.Text = CurrentSite.SiteName
        ' The default range runs from yesterday to today.
        dtpFrom.Value = Today.AddDays(-1)
        dtpTo.Value = Today.Date()

        LoadCreditCard()
        LoadTransType()
        LoadResultType()
        ' Cancelling requests is not offered in result-only mode.
        btnDelete.Visible = False

        ' The first query runs before the date handlers are attached, so setting the pickers above
        ' does not trigger extra refreshes.
        RefreshCreditCardPaymentView()

        AddHandler dtpFrom.ValueChanged, AddressOf dtpFrom_ValueChanged
        ' Both pickers share one handler, because either date change needs the same requery.
        AddHandler dtpTo.ValueChanged, AddressOf dtpFrom_ValueChanged

        Me.Show()
    End Sub


#End Region

#Region "private"

    Private Sub LoadCreditCard()
        cboCreditCard.Items.Clear()
        cboCreditCard.Items.Add("- View All -")
        ' The list is kept so that SelectedCreditCard can map a combo position back to a card.
        _CreditCardList = theSystem.CreditCards
        Dim aCreditCardItem As CreditCardType
        For Each aCreditCardItem In _CreditCardList
            cboCreditCard.Items.Add(aCreditCardItem.Description)
        Next
        ' The default is selected before the handler is attached, so loading does not fire a
        ' query.
        cboCreditCard.SelectedIndex = 0
        AddHandler cboCreditCard.SelectedIndexChanged, AddressOf cboCreditCard_SelectedIndexChanged
    End Sub

    Private Sub LoadTransType()
        cboTransType.Items.Clear()
        cboTransType.Items.Add("- View All -")
        cboTransType.Items.Add("Online Sales")
        cboTransType.Items.Add("Batch Credit Card Processing")
        cboTransType.Items.Add("Current Client CC Payment")
        cboTransType.Items.Add("New Client CC Payment")
        ' The default filter is "Batch Credit Card Processing" (position 2).
        cboTransType.SelectedIndex = 2
        ' In CurrentQueue mode the list is emptied and disabled, leaving SelectedIndex at -1 so
        ' SelectedTransType yields 0.
        If Me.CurrentMode = Mode.CurrentQueue Then
            cboTransType.Items.Clear()
            cboTransType.Enabled = False
        End If
        AddHandler cboTransType.SelectedIndexChanged, AddressOf cboTransType_SelectedIndexChanged
    End Sub

    Private Sub LoadResultType()
        cboResult.Items.Clear()
        cboResult.Items.Add("- View All -")
        ' Enum values are added as items, so their order decides what SelectedResultType returns
        ' for each position.
        cboResult.Items.Add(OTIISSystemLib.CreditCardPaymentResultType.Approved)
        cboResult.Items.Add(OTIISSystemLib.CreditCardPaymentResultType.Declined)
        cboResult.Items.Add(OTIISSystemLib.CreditCardPaymentResultType.Error)
        cboResult.Items.Add(OTIISSystemLib.CreditCardPaymentResultType.Unknown)
        cboResult.Items.Add(OTIISSystemLib.CreditCardPaymentResultType.Submitted)
        cboResult.Items.Add(OTIISSystemLib.CreditCardPaymentResultType.UnProcessed)
        cboResult.SelectedIndex = 0
        AddHandler cboResult.SelectedIndexChanged, AddressOf cboResult_SelectedIndexChanged
    End Sub


    Private Sub RefreshCreditCardPaymentView()

        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

            ' Only the date parts of the pickers are used. The three Selected properties translate
            ' combo positions into filter values.
            theView = CurrentSite.GetProcessedCreditCardPayment(dtpFrom.Value.Date, dtpTo.Value.Date, Me.SelectedCreditCard, Me.SelectedResultType, Me.SelectedTransType)
            dgCreditCardPayment.DataSource = theView

            theView.RefreshRowFilter()
            StatusBarPanel1.Text = "No of Credit Card Transaction(s):" & theView.Count
        Catch ex As Exception
            ' A failure keeps whatever the grid showed before, and the Finally block restores the
            ' cursor either way.
            LogErr(ex.ToString)
            OTIISMessageBox.Show("Error in loading payment data. Please refer to log file for more details.", "Retrieving Payment Data", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub FormatDataGrid()
        Dim aGridStyle As DataGridTableStyle
        Dim aCol As Object
        For Each aGridStyle In dgCreditCardPayment.TableStyles
            For Each aCol In aGridStyle.GridColumnStyles
                If TypeOf aCol Is DataGridTextBoxColumn Then
                    ' The column is reached through Object late binding, so site culture
                    ' formatting applies only to text box columns.
                    aCol.FormatInfo = CurrentSite.CultureInfo
                End If
            Next
        Next

    End Sub

    Private Sub dgCreditCardPayment_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgCreditCardPayment.CurrentCellChanged
        ' Highlights the whole row of the current cell; -1 means the grid has no current row.
        If dgCreditCardPayment.CurrentRowIndex > -1 Then
            dgCreditCardPayment.Select(dgCreditCardPayment.CurrentRowIndex)
        End If
    End Sub

    Private Sub cboTransType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Skips the change raised when the list has no selection, such as after Items.Clear.
        If cboTransType.SelectedIndex > -1 Then
            RefreshCreditCardPaymentView()
        End If
    End Sub

    Private Sub cboResult_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If cboResult.SelectedIndex > -1 Then
            RefreshCreditCardPaymentView()
        End If
    End Sub

    Private Sub cboCreditCard_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If cboCreditCard.SelectedIndex > -1 Then
            RefreshCreditCardPaymentView()
        End If
    End Sub

    Private Sub dtpFrom_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RefreshCreditCardPaymentView()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        ' Closes the form and then releases its resources.
        Me.Dispose()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgCreditCardPayment.CurrentRowIndex > -1 Then
            Dim result As DialogResult
            result = OTIISMessageBox.Show("Are you sure you wish to cancel this credit card payment request?", "Cancel Batch Payment", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If result = DialogResult.Yes Then
                ' The grid's current row index is used as the position in theView, the grid's data
                ' source.
                theView.DeleteCreditCardPaymentResult(dgCreditCardPayment.CurrentRowIndex)
                OTIISMessageBox.Show("The request has been cancelled", "Cancel Batch Payment", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
        End If
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Columns and their formats come from the grid's first table style.
        CopyToClipboard(theView, dgCreditCardPayment.TableStyles(0))
    End Sub

    Private Sub dgCreditCardPayment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgCreditCardPayment.KeyDown
        ' F6 is the only way to open the selected row's error details.
        If e.KeyCode = Keys.F6 Then
            ShowErrorDescription()
        End If
    End Sub

    Private Sub ShowErrorDescription()
        If dgCreditCardPayment.CurrentRowIndex > -1 Then
            Dim ccresult As CreditCardPaymentResult
            ccresult = theView.GetCreditCardPaymentResult(dgCreditCardPayment.CurrentRowIndex)
            Dim afrm As New frmDescription
            ' When a merchant error code exists, its message and code are shown; otherwise the
            ' order number and result code are shown.
            If ccresult.MerchantErrorCode.Length > 0 Then
                afrm.ShowDescriptionReadOnly(ccresult.MerchantErrorMsg & vbNewLine & "(Error Code:" & ccresult.MerchantErrorCode & ")")
            Else
                afrm.ShowDescriptionReadOnly("OrderNumber:" & ccresult.OrderNumber & vbNewLine & ccresult.ResultCode.ToString)
            End If
            ' Disposed once ShowDescriptionReadOnly returns.
            afrm.Dispose()
        End If
    End Sub


#End Region

End Class
