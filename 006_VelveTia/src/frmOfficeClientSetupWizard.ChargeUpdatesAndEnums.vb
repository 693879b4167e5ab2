' Copies the wizard's proposed data onto a newly created Client: VLAN connections, recurring
' charges, one-off transactions and an optional initial receipt. Each Update method walks one list
' from ProposedContactList in its own order and hands each entry to the matching Client method.
' The VLAN and VPN counts are read from text boxes with CInt on every connection call, so
' non-numeric text there throws partway through the loop. The receipt path reads its amount, date,
' note and payment choice straight from form controls.
Imports OTIISSystemLib
Imports ValbeRel
Imports SASPException
Imports OTIISException
Imports DocGenClass
Imports DocGenDB
Imports OTIISDB
Imports ObretroDB
Imports System.Net.Mail
Imports MindFusion.Scheduling
Partial Public Class frmOfficeClientSetupWizard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses per allocation on FirstMonthProrata and IsCurrent. Current allocations use the
    ''' AddSmartOfficeConnection overload without an end date, so they stay open-ended.
    ''' </summary>
    Private Sub UpdateVLANAllocation(ByVal newClient As Client)
        'add office connection

        For Each pVLANAlloc As OTIISSystemLib.ProposedVLANAllocation In Me.ProposedContactList.GetAllProposedVLANAllocationList
            If pVLANAlloc.FirstMonthProrata Then
                ' A span of exactly one month from the start (e.g. 15 Mar to 14 Apr), or a
                ' non-current span shorter than that, is booked as one connection with its own
                ' note. Any other span is split into a first month
                ' plus the remainder starting one month after the start.
                If pVLANAlloc.StartDate.AddMonths(1).AddDays(-1) = pVLANAlloc.EndDate OrElse (Not pVLANAlloc.IsCurrent AndAlso pVLANAlloc.EndDate < pVLANAlloc.StartDate.AddMonths(1).AddDays(-1)) Then
                    newClient.AddSmartOfficeConnection(pVLANAlloc.VLAN, pVLANAlloc.Item, pVLANAlloc.StartDate, pVLANAlloc.EndDate, pVLANAlloc.Price, pVLANAlloc.ListPrice, pVLANAlloc.Qty, CInt(Me.txtNoOfVLAN.Text), CInt(Me.txtNoOfVPN.Text), pVLANAlloc.Note, True)
                Else
                    ' The first segment runs to the day before the same date next month, so a 15
                    ' Mar start ends on 14 Apr. It carries NoteForFirstMonth instead of the
                    ' allocation's own note.
                    newClient.AddSmartOfficeConnection(pVLANAlloc.VLAN, pVLANAlloc.Item, pVLANAlloc.StartDate, pVLANAlloc.StartDate.AddMonths(1).AddDays(-1), pVLANAlloc.Price, pVLANAlloc.ListPrice, pVLANAlloc.Qty, CInt(Me.txtNoOfVLAN.Text), CInt(Me.txtNoOfVPN.Text), NoteForFirstMonth, True)
                    If pVLANAlloc.IsCurrent Then
                        ' For a 15 Mar start, the open-ended remainder begins on 15 Apr, so it
                        ' does not overlap the first segment.
                        newClient.AddSmartOfficeConnection(pVLANAlloc.VLAN, pVLANAlloc.Item, pVLANAlloc.StartDate.AddMonths(1), pVLANAlloc.Price, pVLANAlloc.ListPrice, pVLANAlloc.Qty, CInt(Me.txtNoOfVLAN.Text), CInt(Me.txtNoOfVPN.Text), pVLANAlloc.Note, True)
                    Else
                        ' A non-current remainder keeps the allocation's own EndDate.
                        newClient.AddSmartOfficeConnection(pVLANAlloc.VLAN, pVLANAlloc.Item, pVLANAlloc.StartDate.AddMonths(1), pVLANAlloc.EndDate, pVLANAlloc.Price, pVLANAlloc.ListPrice, pVLANAlloc.Qty, CInt(Me.txtNoOfVLAN.Text), CInt(Me.txtNoOfVPN.Text), pVLANAlloc.Note, True)
                    End If
                End If
            ElseIf pVLANAlloc.IsCurrent Then
                ' Without prorata, one connection covers the whole span, and a current allocation
                ' has no end date.
                newClient.AddSmartOfficeConnection(pVLANAlloc.VLAN, pVLANAlloc.Item, pVLANAlloc.StartDate, pVLANAlloc.Price, pVLANAlloc.ListPrice, pVLANAlloc.Qty, CInt(Me.txtNoOfVLAN.Text), CInt(Me.txtNoOfVPN.Text), pVLANAlloc.Note, True)
            Else
                newClient.AddSmartOfficeConnection(pVLANAlloc.VLAN, pVLANAlloc.Item, pVLANAlloc.StartDate, pVLANAlloc.EndDate, pVLANAlloc.Price, pVLANAlloc.ListPrice, pVLANAlloc.Qty, CInt(Me.txtNoOfVLAN.Text), CInt(Me.txtNoOfVPN.Text), pVLANAlloc.Note, True)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Every recurring allocation is split into a first-month charge and an open-ended remainder.
    ''' Unlike the VLAN path, no flag or end date changes this. Items are looked up by ID through
    ''' CurrentSite.
    ''' </summary>
    Private Sub UpdateRecurringCharge(ByVal newClient As Client)
        'add recurring cahrge

        For Each pRecurAlloc As ProposedRecurringAllocation In Me.ProposedContactList.GetAllProposedRecurringAllocationList
            newClient.CreateRecurringAllocation(CurrentSite.GetAvailableItem(pRecurAlloc.ItemID), pRecurAlloc.StartDate, pRecurAlloc.StartDate.AddMonths(1).AddDays(-1), pRecurAlloc.Price, pRecurAlloc.ListPrice, pRecurAlloc.Qty, NoteForFirstMonth, pRecurAlloc.AcceptMarkUp)
            newClient.CreateRecurringAllocation(CurrentSite.GetAvailableItem(pRecurAlloc.ItemID), pRecurAlloc.StartDate.AddMonths(1), pRecurAlloc.Price, pRecurAlloc.ListPrice, pRecurAlloc.Qty, pRecurAlloc.Note, pRecurAlloc.AcceptMarkUp)
        Next
    End Sub
    Private Sub UpdateTransaction(ByVal newClient As Client)
        'add transaction

        For Each pTrans As ProposedTransaction In Me.ProposedContactList.GetAllProposedTransactionsList
            ' Each transaction is added once with its own date, and nothing is split.
            newClient.AddCurrentTransaction(CurrentSite.GetAvailableItem(pTrans.ItemID), pTrans.Price, pTrans.Qty, pTrans.Note, pTrans.TransDate)
        Next
    End Sub
    ''' <summary>
    ''' A receipt is only added when chkReceipt is ticked and a client exists. It is posted into the
    ''' site's currently open account period.
    ''' </summary>
    Private Sub UpdateIntialReceipt(ByVal newClient As Client)
        'add receipt
        If chkReceipt.Checked Then
            Dim p As AccountPeriod = CurrentSite.GetOpenPeriod
            If Not newClient Is Nothing Then
                ' A selected credit card takes precedence, and its CardTypeID is passed where the
                ' payment method code would go.
                If SelectedPaymentCreditCard Is Nothing Then
                    ' CDec throws if the amount text is empty or not numeric.
                    newClient.AddReceipt(p, dtpReceiptDate.Value.Date, CDec(txtReceiptAmt.Text), txtPaymentNote.Text, SelectedPaymentMethod.PaymentCode)
                Else
                    newClient.AddReceipt(p, dtpReceiptDate.Value.Date, CDec(txtReceiptAmt.Text), txtPaymentNote.Text, SelectedPaymentCreditCard.CardTypeID)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The member values 0 to 3 equal the period count in each name.
    ''' </summary>
    Private Enum DealType As Integer
        NoPeriod = 0
        OnePeriod = 1
        TwoPeriod = 2
        ThreePeriod = 3
    End Enum
    Private Enum Mode As Integer
        WithTenancyAgreement = 0
        WithoutTenancyAgreement = 1
    End Enum
    Public Delegate Sub SetFocusDelegate(ByVal pTarget As System.Windows.Forms.Control)
End Class
