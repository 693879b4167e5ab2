' Shows one client's outstanding balances, payment contact, payment method and outstanding
' comments for an invoice preview, and lets the user edit those comments and page through an
' outstanding-comments summary view. One of the two ShowOutstandingComments overloads must run
' first, because they set the shared state that every other method reads: _Inv, _CurrentView and
' _Idx. LoadComments records the comments as loaded, and UpdateComments compares the edited text
' against that record before writing anything back. Next and Prev save first, stop if the save
' failed, then reload the form with the neighbouring preview and raise VariationIndexChanged with
' the new index.
Imports OTIISSystemLib

Public Class frmOutstanding

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Invoice preview currently on screen; every loader and UpdateComments read or write through
    ''' it.
    ''' </summary>
    Private _Inv As InvoicePreview
    Friend Event VariationIndexChanged(ByVal NewIndex As Integer)

    ''' <summary>
    ''' Comment text as last loaded, so UpdateComments can tell whether the user changed anything.
    ''' </summary>
    Private _OriginalComment As String
    Private _OriginalApproverComment As String
    ''' <summary>
    ''' Set by UpdateComments when saving throws; Next and Prev check it and stay on the current
    ''' record so the edits are not lost.
    ''' </summary>
    Private _CommentsUpdateFailed As Boolean

    ''' <summary>
    ''' Summary list that Prev and Next page through; EnableButtons uses its Count.
    ''' </summary>
    Private _CurrentView As OutstandingSummaryView
    Private ReadOnly Property CurrentView() As OutstandingSummaryView
        Get
            Return _CurrentView
        End Get

    End Property

    ''' <summary>
    ''' Position of the displayed invoice within CurrentView.
    ''' </summary>
    Private _Idx As Integer
    Private Property CurrentIndex() As Integer
        Get
            Return _Idx
        End Get
        Set(ByVal newValue As Integer)
            _Idx = newValue
        End Set
    End Property

    ''' <summary>
    ''' Opens the form for a given invoice with the index reset to 0 and the summary view fetched
    ''' fresh, so the buttons are enabled as if this invoice were the first entry.
    ''' </summary>
    Friend Sub ShowOutstandingComments(ByVal Inv As InvoicePreview)
        _Idx = 0
        _Inv = Inv

        _CurrentView = CurrentSite.GetOutstandingCommentsSummary

        Me.txtClientCode.Text = _Inv.Client.ClientCode
        Me.txtClientName.Text = _Inv.Client.CompanyName
        Me.txtCurrent.Text = _Inv.BalanceRemaining
        Me.txt30days.Text = _Inv.AgingBalance30
        Me.txt60days.Text = _Inv.AgingBalance60
        Me.txt90days.Text = _Inv.AgingBalance90
        Me.txtDeposit.Text = _Inv.DepositHeld
        Me.txtBalance.Text = _Inv.BalanceForwardTo

        ' Must follow the assignment of _Inv because it records the original comments from it.
        Call LoadComments()

        Me.StatusBarPanel1.Text = String.Empty

        Call LoadPaymentContact()
        Call LoadPaymentMethod()
        Call EnableButtons()
        ' Selecting all lets typing replace the existing comment at once.
        Me.rtxtComments.SelectAll()
        Me.rtxtComments.Focus()
        Me.Show()

        Exit Sub
    End Sub

    ''' <summary>
    ''' Opens the form at a position in an existing view, e.g. CurrentIdx 2 in a view of 5 enables
    ''' both Prev and Next.
    ''' </summary>
    Friend Sub ShowOutstandingComments(ByVal CurrentView As OutstandingSummaryView, ByVal CurrentIdx As Integer)
        _Idx = CurrentIdx


        _Inv = CurrentView.GetInvoicePreview(CurrentIdx)


        _CurrentView = CurrentView

        Me.txtClientCode.Text = _Inv.Client.ClientCode
        Me.txtClientName.Text = _Inv.Client.CompanyName
        Me.txtCurrent.Text = _Inv.BalanceRemaining
        Me.txt30days.Text = _Inv.AgingBalance30
        Me.txt60days.Text = _Inv.AgingBalance60
        Me.txt90days.Text = _Inv.AgingBalance90
        Me.txtDeposit.Text = _Inv.DepositHeld
        Me.txtBalance.Text = _Inv.BalanceForwardTo

        LoadComments()
        Me.StatusBarPanel1.Text = String.Empty
        Call LoadPaymentContact()
        Call LoadPaymentMethod()
        Me.rtxtComments.SelectAll()
        Me.rtxtComments.Focus()
        Call EnableButtons()
        Me.Show()

    End Sub

    ''' <summary>
    ''' Used by Next and Prev after they have already moved CurrentIndex; unlike the Show overloads
    ''' it leaves the status bar, focus and visibility alone.
    ''' </summary>
    Private Sub ReLoadContents(ByVal Inv As InvoicePreview)
        _Inv = Inv
        Me.txtClientCode.Text = _Inv.Client.ClientCode
        Me.txtClientName.Text = _Inv.Client.CompanyName
        Me.txtCurrent.Text = _Inv.BalanceRemaining
        Me.txt30days.Text = _Inv.AgingBalance30
        Me.txt60days.Text = _Inv.AgingBalance60
        Me.txt90days.Text = _Inv.AgingBalance90
        Me.txtDeposit.Text = _Inv.DepositHeld
        Me.txtBalance.Text = _Inv.BalanceForwardTo

        Call LoadComments()
        Call LoadPaymentContact()
        Call LoadPaymentMethod()
        Call EnableButtons()
    End Sub


    ''' <summary>
    ''' Originals and text boxes get the same values, so no change is seen until the user edits.
    ''' </summary>
    Private Sub LoadComments()
        _OriginalComment = _Inv.CommentsOutstanding
        _OriginalApproverComment = _Inv.SnrCommentsOustanding
        Me.rtxtComments.Text = _Inv.CommentsOutstanding
        Me.rtxtCommentsSnr.Text = _Inv.SnrCommentsOustanding
    End Sub

    ''' <summary>
    ''' Fields are cleared first so a previous client's contact does not linger when the new client
    ''' has none.
    ''' </summary>
    Private Sub LoadPaymentContact()
        Me.txtMobile.Text = String.Empty
        Me.txtPhone.Text = String.Empty
        Me.txtPaymentContact.Text = String.Empty
        Me.txtEmail.Text = String.Empty
        Dim paymentContact As Contact = _Inv.Client.GetPaymentContact
        If paymentContact Is Nothing = False Then
            Me.txtMobile.Text = paymentContact.ContactMobile
            Me.txtPhone.Text = paymentContact.ContactPhone
            Me.txtPaymentContact.Text = paymentContact.FullName
            Me.txtEmail.Text = paymentContact.Email
        End If
    End Sub

    ''' <summary>
    ''' The payment note is copied to the client every time without asking; comments are written
    ''' only if one differs and the user answers Yes. Answering No leaves the failure flag False, so
    ''' navigation goes on and the edits are replaced by the next record.
    ''' </summary>
    Private Sub UpdateComments()
        _CommentsUpdateFailed = False
        _Inv.Client.PaymentNotes = txtPaymentNote.Text
        If _OriginalComment <> Me.rtxtComments.Text OrElse _OriginalApproverComment <> rtxtCommentsSnr.Text Then
            If OTIISMessageBox.Show("Update comments?", "Update Comments for Outstanding", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                Try
                    Me.Cursor = Cursors.WaitCursor
                    ' Each comment is assigned only when its own text differs from the original.
                    If _OriginalComment <> Me.rtxtComments.Text Then
                        _Inv.CommentsOutstanding = Me.rtxtComments.Text
                        If _OriginalApproverComment <> rtxtCommentsSnr.Text Then
                            _Inv.SnrCommentsOustanding = rtxtCommentsSnr.Text
                        End If
                    Else
                        If _OriginalApproverComment <> rtxtCommentsSnr.Text Then
                            _Inv.SnrCommentsOustanding = rtxtCommentsSnr.Text
                        End If
                    End If
                Catch ex As Exception
                    Call LogErr(ex.ToString)
                    _CommentsUpdateFailed = True
                    OTIISMessageBox.Show("Failed to update comments, network issue prevent the update, please try again later", "Failed to update comment", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Finally
                    Me.Cursor = Cursors.Default
                End Try

            End If
        End If
    End Sub

    ''' <summary>
    ''' E.g. with Count 3, index 0 disables Prev and index 2 disables Next; with Count 1 both are
    ''' disabled.
    ''' </summary>
    Private Sub EnableButtons()
        btnPrev.Enabled = (CurrentIndex > 0)
        btnNext.Enabled = (CurrentIndex < (CurrentView.Count - 1))
    End Sub

    ''' <summary>
    ''' Shows N/A without a current payment option, the card type description for code CC with a
    ''' card type set, and otherwise the payment type description.
    ''' </summary>
    Private Sub LoadPaymentMethod()
        If _Inv.Client.HasCurrentPaymentOption = False Then
            txtPaymentMethod.Text = "N/A"
        ElseIf _Inv.Client.PaymentType.PaymentCode = "CC" AndAlso _Inv.Client.CreditCardType Is Nothing = False Then
            txtPaymentMethod.Text = _Inv.Client.CreditCardType.Description
        Else
            txtPaymentMethod.Text = _Inv.Client.PaymentType.Description
        End If

        txtPaymentNote.Text = _Inv.Client.PaymentNotes
    End Sub

    ''' <summary>
    ''' Saves before closing.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        UpdateComments()
        Me.Close()
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Closes without UpdateComments, so edited comments and the payment note are not written back.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Saves first and moves only if that succeeded and the next preview is not Nothing; the index
    ''' is advanced before reloading so EnableButtons sees the new position.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        UpdateComments()
        If _CommentsUpdateFailed Then Exit Sub
        Dim NextIdx As Integer = CurrentIndex + 1
        If (CurrentView.Count - 1) < NextIdx Then Exit Sub 'not suppose to happen but just in case

        Dim Inv As InvoicePreview = CurrentView.GetInvoicePreview(NextIdx)
        If Inv Is Nothing = False Then
            CurrentIndex += 1
            ReLoadContents(Inv)
            RaiseEvent VariationIndexChanged(CurrentIndex)
        End If

    End Sub


    ''' <summary>
    ''' Mirrors Next, with an extra check that the index does not go below zero.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        UpdateComments()
        If _CommentsUpdateFailed Then Exit Sub
        Dim NextIdx As Integer = CurrentIndex - 1
        If NextIdx < 0 Then Exit Sub
        If (CurrentView.Count - 1) < NextIdx Then Exit Sub 'not suppose to happen but just in case

        Dim Inv As InvoicePreview = CurrentView.GetInvoicePreview(NextIdx)
        If Inv Is Nothing = False Then
            CurrentIndex -= 1
            ReLoadContents(Inv)
            RaiseEvent VariationIndexChanged(CurrentIndex)
        End If

    End Sub

    Private Sub rtxtComments_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtxtComments.TextChanged

    End Sub
End Class
