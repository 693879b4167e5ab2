' Posts one consumable-item charge to every client listed in a grid, as a batch. The user picks an
' item, optionally filtered by activity, then sets quantity, charge, date, description and
' reference, and fills the grid through a client selection dialog. The grid's DataTable, reached
' through theView, is the only list of targets. Once item validation loads _Item, it decides which
' boxes are editable, how the billing preview is worked out and which keystrokes are accepted.
' ShowTransaction must run first because it creates theView and sets the period and date limits;
' OK re-validates, then posts once per grid row.
Imports OTIISSystemLib
Imports System.Data.DataTable
Imports System.Data.DataView
Public Class frmBatchTransactionEntry : Inherits System.Windows.Forms.Form

    Private _Client As Client
    Private _SubClient As SubClient
    ''' <summary>
    ''' Set when txtItem validates and fetched again in ValidateEntry; Nothing means no item, which
    ''' unlocks qty and charge but blocks typing in the charge box.
    ''' </summary>
    Private _Item As AvailableItem
    ''' <summary>
    ''' Filters the item search when the typed activity code resolves to a group.
    ''' </summary>
    Private _ActivityGroup As ActivityGroup
    ''' <summary>
    ''' Open period loaded by ShowTransaction; it bounds the transaction date picker.
    ''' </summary>
    Private _Period As AccountPeriod

#Region "GUI Properties"
    Private WithEvents tbl As DataTable
    ''' <summary>
    ''' Created by LoadTable; grid, status and posting code all read it, so it must exist before any
    ''' of them run.
    ''' </summary>
    Private theView As DataView
    ''' <summary>
    ''' UnitPrice and BaseCost both parse the charge box through the site's decimal formatting; for
    ''' mark-up items that box holds a cost, otherwise a price.
    ''' </summary>
    Private ReadOnly Property UnitPrice() As Decimal
        Get
            Return Globals.CurrentSite.FormatDecimalValue(txtCharge.Text.Trim)
        End Get
    End Property
    Private ReadOnly Property BaseCost() As Decimal
        Get
            Return Globals.CurrentSite.FormatDecimalValue(txtCharge.Text.Trim)
        End Get
    End Property
    ''' <summary>
    ''' Val reads the leading number and ignores any trailing text, then CType rounds to a whole
    ''' number: "3.7" gives 4, "2.5" gives 2 (banker's rounding), "abc" gives 0. This is the
    ''' quantity AddTransaction posts.
    ''' </summary>
    Private ReadOnly Property Qty() As Decimal
        Get
            Return CType(Val(txtQty.Text.Trim), Integer)
        End Get
    End Property
    ''' <summary>
    ''' Mark-up items bill the price derived from the cost; other items bill qty times price. A qty
    ''' of 0 or less leaves the billing box unchanged.
    ''' </summary>
    Private Sub UpdateBillingAmt()
        If Qty > 0 Then
            If Not _Item Is Nothing Then
                If Not _Item.IsMarkUpItem Then
                    txtBilling.Text = Qty * UnitPrice
                Else
                    txtBilling.Text = Qty * _Item.CurrentPrice(BaseCost)
                End If
            Else
                txtBilling.Text = Qty * UnitPrice
            End If
        End If
    End Sub
    Private ReadOnly Property TransDate() As Date
        Get
            Return dtpTrans.Value.Date
        End Get
    End Property
    Private ReadOnly Property Description() As String
        Get
            Return txtDescription.Text
        End Get
    End Property
    Private ReadOnly Property ReferenceNo() As String
        Get
            Return txtReferenceNo.Text
        End Get
    End Property
#End Region

#Region "Form Operations"
    ''' <summary>
    ''' Order matters: the period must load before the date limits are set, and LoadTable must run
    ''' before theView.Count is read.
    ''' </summary>
    Friend Sub ShowTransaction()
        _Period = CurrentSite.GetOpenPeriod
        StatusBar1.Panels(1).Text = "Period: " & _Period.ToDescription
        StatusBar1.Panels(2).Text = "User: " & CurrentUser.Username
        txtCharge.ReadOnly = True
        txtActivity.Text = ""
        txtItem.Text = ""
        txtQty.Text = 1
        txtCharge.Text = 0
        txtBilling.Text = 0
        txtDescription.Text = ""
        txtReferenceNo.Text = ""

        ' MaxDate is set first so that later Value assignments fall inside the picker's range.
        ' With period end E: if now is before E+4 days, dates back to the period's transaction
        ' start are allowed. If now is E+10, MinDate becomes E+4 and Value becomes today, because
        ' MaxDate (E plus two months) is still ahead.
        dtpTrans.MaxDate = _Period.EndDate.AddMonths(2)
        If _Period.EndDate.AddDays(4) > OTIISServerTime() Then
            dtpTrans.MinDate = _Period.TransStartDate.Date
        Else
            dtpTrans.MinDate = _Period.EndDate.AddDays(4)
            If dtpTrans.MaxDate > OTIISServerTime() Then
                dtpTrans.Value = OTIISServerTime.Date
            Else
                dtpTrans.Value = dtpTrans.MaxDate
            End If
        End If

        SetLockTextBox()
        LoadTable()
        UpdateUnitChargeLabel()
        StatusBarPanel1.Text = "No of Clients:" & theView.Count
        Me.Show()
    End Sub
#End Region

#Region "Dataset Operations"
    Friend Sub LoadTable()
        ' Each call builds a new empty table, so any clients already listed are dropped.
        theView = New DataView(CreateCustomTable)
        dgClient.DataSource = theView
    End Sub
    Private Function CreateCustomTable() As DataTable
        Dim myTable As New DataTable("tblClientForBatch")
        With myTable.Columns
            .Add("ClientID")
            .Add("ClientCode")
            .Add("CompanyName")
        End With
        Return myTable
    End Function


    ''' <summary>
    ''' Clears the rows of the existing table and refills them from the chosen clients. The grid
    ''' still shows that same table. The count shown is taken from the new view.
    ''' </summary>
    Private Sub LoadTableContents(ByVal ClientList As ArrayList)
        Dim row As DataRow
        Dim tbl As DataTable = theView.Table
        tbl.Rows.Clear()
        Dim theClient As Client
        For Each theClient In ClientList
            row = tbl.NewRow
            row("ClientID") = theClient.ClientID
            row("ClientCode") = theClient.ClientCode
            row("CompanyName") = theClient.CompanyName
            tbl.Rows.Add(row)
        Next
        theView = New DataView(tbl)
        StatusBarPanel1.Text = "No of Clients:" & theView.Count
    End Sub
    Private Sub ResetTable()
        theView.Table.Rows.Clear()
    End Sub
    Private Sub SelectAllClientInTable()
        Dim row As DataRow
        For Each row In theView.Table.Rows
            row("IsSelected") = True
        Next
    End Sub
#End Region

#Region "Form Manupulation"
    ''' <summary>
    ''' Clears the item, activity, charge and client list for the next batch. Description and date
    ''' are left as they are, so they carry over when Continue is checked.
    ''' </summary>
    Private Sub ResetAll()
        txtActivity.Text = ""
        txtItem.Text = ""
        _Item = Nothing
        _ActivityGroup = Nothing
        txtQty.Text = 1
        txtCharge.Text = ""
        txtBilling.Text = ""
        txtReferenceNo.Text = ""
        ResetTable()
        UpdateUnitChargeLabel()
    End Sub
    ''' <summary>
    ''' Columns added by name alone hold strings, so the IDs come back as strings.
    ''' </summary>
    Private Function GetClientIDList() As ArrayList
        Dim ClientIDList As New ArrayList
        Dim row As DataRow
        For Each row In theView.Table.Rows
            ClientIDList.Add(row("ClientID"))
        Next
        Return ClientIDList
    End Function
    ''' <summary>
    ''' Empty context menus replace the default Cut/Copy/Paste menu, so text cannot be pasted that
    ''' way past the KeyPress filters on these boxes.
    ''' </summary>
    Private Sub SetLockTextBox()
        txtCharge.ContextMenu = New Windows.Forms.ContextMenu
        txtQty.ContextMenu = New Windows.Forms.ContextMenu
    End Sub
#End Region


#Region "Private Methods"


    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim frmChooseItem As New frmSearchItem
        Dim theItemCode As String = txtItem.Text.Trim

        ' A resolved activity group narrows the search. An unknown or blank code searches all
        ' consumable items.
        If txtActivity.Text.Trim.Length > 0 Then
            _ActivityGroup = theSystem.GetActivityGroupByCode(txtActivity.Text.Trim)
            If Not _ActivityGroup Is Nothing Then
                frmChooseItem.ShowAllConsumableItems(_ActivityGroup, theItemCode)
            Else
                frmChooseItem.ShowAllConsumableItems(theItemCode)
            End If
        Else
            frmChooseItem.ShowAllConsumableItems(theItemCode)
        End If

        ' An OK result only copies the codes into the boxes; _Item is loaded later, when txtItem
        ' validates.
        If frmChooseItem.DialogResult = DialogResult.OK Then
            txtItem.Text = frmChooseItem.SelectedItem.ItemCode
            txtActivity.Text = frmChooseItem.SelectedItem.ActivityCode
        End If
        frmChooseItem.Dispose()

        txtItem.Focus()
    End Sub
    Private Sub btnActivity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivity.Click
        ' Cleared first so that a cancelled search leaves no stale group.
        _ActivityGroup = Nothing
        Dim frm As New frmSearchActivity
        frm.ShowActivityDiaglog(txtActivity.Text.Trim)
        If frm.DialogResult = DialogResult.OK Then
            _ActivityGroup = frm.ActivityGroup
            txtActivity.Text = _ActivityGroup.ActivityCode
        End If
        frm.Dispose()
        txtActivity.Focus()
    End Sub

    Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown
        ' Alt+Z and F5 both open the search dialog.
        If e.Alt And e.KeyCode = Keys.Z Then
            Me.btnSearchItem_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            Me.btnSearchItem_Click(sender, e)
        End If
    End Sub
    Private Sub txtActivity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtActivity.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            Me.btnActivity_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            Me.btnActivity_Click(sender, e)
        End If
    End Sub
    Private Sub txtDescription_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDescription.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            ' Alt+Z opens a larger editor for the description, and its text is kept only when the
            ' editor returns OK.
            Dim frm As New frmDescription
            frm.ShowDescription(txtDescription.Text)
            If frm.DialogResult = DialogResult.OK Then
                txtDescription.Text = frm.Desc
                txtDescription.SelectAll()
            End If
            frm.Dispose()
        End If

    End Sub
    Private Sub frmTransaction_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' F2 anywhere on the form starts a fresh entry through ResetAll.
        If e.KeyCode = Keys.F2 Then ResetAll()
    End Sub

    Private Sub txtItem_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.GotFocus
        If txtItem.Text.Trim.Length > 0 Then txtItem.SelectAll()
    End Sub

    Private Sub txtItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.TextChanged
        ' Emptying the item code also clears its activity.
        If txtItem.Text.Trim.Length = 0 Then txtActivity.Text = ""
    End Sub

    ''' <summary>
    ''' Setting Cancel keeps focus in the box until a usable item is entered. A blank code is
    ''' accepted and clears _Item.
    ''' </summary>
    Private Sub txtItem_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtItem.Validating
        If txtItem.Text.Trim.Length = 0 Then
            _Item = Nothing
            e.Cancel = False
        Else

            'Check if Item is available and registered
            _Item = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
            If _Item Is Nothing Then
                StatusBarPanel1.Text = "Item not available or not registered in the System"
                txtItem.SelectAll()
                e.Cancel = True
            Else

                'Check if Item is consumable item

                If _Item.ChargeType = OTIISChargeType.Consumable And Not _Item.IsTaskTimerItem Then
                    UpdateUnitChargeLabel()
                    e.Cancel = False
                ElseIf _Item.IsTaskTimerItem Then
                    StatusBarPanel1.Text = _Item.ItemName & " is a Task Timer Item"
                    txtQty.Focus()
                    e.Cancel = False
                Else
                    StatusBarPanel1.Text = _Item.ItemName & " is not a consumable Item"
                    txtItem.SelectAll()
                    e.Cancel = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mark-up items fix qty at 1 and label the charge box as a cost. Other items allow any qty,
    ''' and the charge is editable only if discounts are allowed. With no item, both boxes are
    ''' editable.
    ''' </summary>
    Private Sub UpdateUnitChargeLabel()
        If _Item Is Nothing Then

            lblPrice.BackColor = Nothing
            lblPrice.Text = "Unit Price"
            txtQty.ReadOnly = False
            txtCharge.ReadOnly = False

        Else
            If _Item.IsMarkUpItem Then
                txtCharge.ReadOnly = False
                txtQty.ReadOnly = True

                txtQty.Text = 1
                lblPrice.Text = "Unit Cost"
                lblPrice.BackColor = Color.FromArgb(255, 250, 234)
            Else
                txtQty.ReadOnly = False
                txtCharge.ReadOnly = Not _Item.AllowDiscount

                lblPrice.BackColor = Nothing
                lblPrice.Text = "Unit Price"
            End If
        End If
    End Sub
    Private Sub txtItem_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.Validated
        If Not _Item Is Nothing Then
            ' The charge starts at the item's current price for a base of 0. For a non-mark-up
            ' item priced 12.50 with qty 3, billing becomes 37.50, rounded to 2 decimals.
            txtCharge.Text = _Item.CurrentPrice(0)
            txtItem.Text = _Item.ItemCode
            txtActivity.Text = _Item.ActivityCode
            If _Item.IsMarkUpItem Then
                txtBilling.Text = Math.Round(_Item.CurrentPrice(Val(txtCharge.Text.Trim)) * Val(txtQty.Text.Trim), 2)

            Else
                txtBilling.Text = Math.Round(Val(txtCharge.Text.Trim) * Val(txtQty.Text.Trim), 2)

            End If
        Else
            txtCharge.Text = 0
            txtBilling.Text = 0
        End If
    End Sub
    ''' <summary>
    ''' Recomputes billing after the charge is edited, without the 2-decimal rounding used in
    ''' txtItem_Validated.
    ''' </summary>
    Private Sub txtCharge_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCharge.Leave
        If Val(txtQty.Text.Trim) > 0 Then
            If Not _Item Is Nothing Then
                If _Item.IsMarkUpItem Then
                    txtBilling.Text = Val(txtQty.Text.Trim) * _Item.CurrentPrice(Val(txtCharge.Text.Trim))
                Else
                    txtBilling.Text = Val(txtQty.Text.Trim) * Val(txtCharge.Text.Trim)
                End If
            End If
        End If
    End Sub
    Private Sub txtQty_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQty.Leave

        ' Bills qty times the raw charge for both item kinds; no mark-up price is applied here.
        If Not _Item Is Nothing Then
            If Qty > 0 Then
                If _Item.IsMarkUpItem Then
                    txtBilling.Text = Qty * BaseCost
                Else
                    txtBilling.Text = Qty * BaseCost
                End If
            End If
        End If

    End Sub
    Private Sub txtQty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQty.TextChanged
        ' Mark-up items are skipped because their qty is fixed at 1.
        If _Item Is Nothing OrElse Not _Item.IsMarkUpItem Then
            If Qty > 0 Then txtBilling.Text = Qty * UnitPrice
        End If
    End Sub

    Private Sub txtActivity_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtActivity.Validating
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Dim frm As New frmSelectClientForBatch
        ' The current client IDs are handed to the dialog. The table is replaced only on OK;
        ' cancelling keeps the existing list.
        frm.ShowClients(Me.GetClientIDList)
        Dim list As ArrayList
        If frm.DialogResult = DialogResult.OK Then
            list = frm.ListSelectedClient
            frm.Dispose()
        Else
            frm.Dispose()
            Exit Sub
        End If
        LoadTableContents(list)
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' After a successful post, Continue resets the form for another batch; otherwise the form
        ' closes.
        If ValidateEntry() Then
            AddBatchTransactions()
            If chkContinue.Checked Then
                ResetAll()
            Else
                Me.Close()
                Me.Dispose()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Posts one transaction per grid row, looking up each client by stored ID. Every row gets the
    ''' same item, qty, price, date, description and reference. An empty grid posts nothing and
    ''' still counts as done.
    ''' </summary>
    Private Sub AddBatchTransactions()
        Dim row As DataRow
        Dim tbl As DataTable = theView.Table
        For Each row In tbl.Rows
            AddTransaction(CurrentSite.GetClient(row("ClientID")))
        Next
    End Sub
    Private Sub AddTransaction(ByVal Client As Client)
        CurrentSite.AddTransaction(_Item, Client, Qty, UnitPrice, TransDate, Description, ReferenceNo)
    End Sub

    ''' <summary>
    ''' Fetches the item again from the typed code, so a code that never passed validation is still
    ''' checked. Mark-up items need a cost above 0, and a reference number is required. The first
    ''' failure focuses its box and returns False.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        'Check if Item is available and registered
        _Item = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
        If _Item Is Nothing Then
            'Item not registered or not available for this site
            StatusBarPanel1.Text = "Item not available or not registered in the System"
            txtItem.SelectAll()
            txtItem.Focus()
            Return False

        ElseIf _Item.IsMarkUpItem AndAlso Val(txtCharge.Text.Trim) <= 0 Then
            StatusBarPanel1.Text = "Cost must be positive numeric value"
            txtCharge.SelectAll()
            txtCharge.Focus()
            Return False

        ElseIf txtReferenceNo.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Reference No cannot be blank for batch transaction entry"
            txtReferenceNo.SelectAll()
            txtReferenceNo.Focus()
            Return False
        Else
            Return True

        End If
    End Function
    Private Sub txtCharge_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCharge.KeyPress
        ' Typing a charge needs an item that allows discounts. Otherwise the key is swallowed and
        ' the status bar explains why.
        If _Item Is Nothing Then
            StatusBarPanel1.Text = "Select or enter Item Code"
            e.Handled = True
            txtItem.Focus()
        ElseIf Not _Item.AllowDiscount Then
            StatusBarPanel1.Text = "The charge price of this item cannot be altered"
            e.Handled = True
        Else
            If Not _Item.AllowDiscount Then
                StatusBarPanel1.Text = "The charge price of this item cannot be altered"
                e.Handled = True
            Else
                ValidateDecimalKeyPress(sender, e, False)
                If e.Handled Then StatusBarPanel1.Text = "Please enter numeric value"
            End If
        End If
    End Sub
    Private Sub txtQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress

        If Not _Item Is Nothing Then
            ' Mark-up items swallow every key, which keeps qty at 1; otherwise only integer
            ' keystrokes get through.
            If _Item.IsMarkUpItem Then
                e.Handled = True
                Exit Sub
            Else
                ValidateIntegerKeyPress(sender, e)
            End If
        Else
            ValidateIntegerKeyPress(sender, e)
        End If

        If e.Handled Then StatusBarPanel1.Text = "Please enter numeric value"
    End Sub

#End Region
End Class
