' Lets a user pick one available virtual office item for a client and record a membership for it,
' optionally followed by a sales record. ShowVirtualOfficeList fills the form and binds the grid
' to the site's available items, and each row change reloads the chosen item and its current price
' through LoadVirtualInfo. On OK, ValidateEntry fetches the selected item again and checks the
' price and dates, CreateVirtualOfficeAllocation writes one or two membership records, and
' CreateVirtualSales asks before adding a sale. _Client and _AvailableItem are shared state that
' must be set before the create methods run.
Imports OTIISSystemLib
Public Class frmAllocateVirtualOffice
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Bound to the grid; the grid's CurrentRowIndex is used as an index into this view to read
    ''' each row's ItemID.
    ''' </summary>
    Dim WithEvents theView As DataView
    Dim _Client As Client
    Dim _AvailableItem As AvailableItem
    ''' <summary>
    ''' Used as the note on every first-month record in place of the user's note.
    ''' </summary>
    Const NoteForFirstMonth As String = "First Month Charge"

    Public Sub New()
        InitializeComponent()
    End Sub

    Private ReadOnly Property StartDate() As Date
        Get
            StartDate = dtpStart.Value.Date
        End Get
    End Property
    Private ReadOnly Property EndDate() As Date
        Get
            EndDate = dtpEnd.Value.Date
        End Get
    End Property
    Private ReadOnly Property Price() As Decimal
        Get
            ' Parsed from the trimmed text with the site's decimal formatting; ValidateEntry
            ' confirms the text is numeric before it reads this property.
            Price = Globals.CurrentSite.FormatDecimalValue(txtPrice.Text.Trim)
        End Get
    End Property
    Private ReadOnly Property ListPrice() As Decimal
        Get
            ListPrice = Globals.CurrentSite.FormatDecimalValue(txtListPrice.Text.Trim)
        End Get
    End Property
    Private ReadOnly Property Note() As String
        Get
            Note = txtNote.Text
        End Get
    End Property
    Friend Sub ShowVirtualOfficeList(ByVal Client As Client)
        _Client = Client
        lblCode.Text = _Client.ClientCode
        lblClientName.Text = _Client.CompanyName
        dtpStart.Value = OTIISServerTime.Date
        ' The default end date covers one full month, e.g. a start of 15 March gives an end of 14
        ' April.
        dtpEnd.Value = OTIISServerTime.AddMonths(1).AddDays(-1)
        txtPrice.Text = ""
        txtNote.Text = ""
        chkMarkUp.Checked = True

        ' With no available items, the grid is not bound and no item or price is preloaded.
        If CurrentSite.AvailableVirtualOfficeCount > 0 Then
            theView = CurrentSite.GetAllAvailableVirtualOffice
            dgVirtualOffice.DataSource = theView
            LoadVirtualInfo()
            StatusBarPanel1.Text = "No of Available Virtual Office Items:" & theView.Count
        Else
            StatusBarPanel1.Text = "No of Available Virtual Office Items:0"
        End If

        ' Setting the box to True and then False makes the CheckedChanged handler run both ways,
        ' so the end date is left enabled whatever its state was. The next two lines then override
        ' the radio buttons that the handler set.
        chkCurrentLease.Checked = True
        chkCurrentLease.Checked = False
        rbtnYes.Checked = True
        rbtnNo.Checked = False
        dtpSalesDate.Value = OTIISServerTime().Date
        dtpStart.Focus()
        Me.Show()
    End Sub
    Private Sub LoadVirtualInfo()
        If dgVirtualOffice.CurrentRowIndex > -1 Then
            ' If the ItemID resolves to no item, the previous _AvailableItem and the price boxes
            ' stay unchanged.
            _AvailableItem = CurrentSite.GetAvailableItem(theView(dgVirtualOffice.CurrentRowIndex).Row.Item("ItemID"))
            If _AvailableItem IsNot Nothing Then
                txtListPrice.Text = _AvailableItem.CurrentPrice()
                txtPrice.Text = _AvailableItem.CurrentPrice()
                ' Create-sales is ticked only when HasVirtualAllocation returns 0 for this item.
                chkCreateSales.Checked = _Client.HasVirtualAllocation(_AvailableItem.ItemID) = 0
            End If
        End If

    End Sub

    Private Sub chkCreateSales_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCreateSales.CheckedChanged
        ' The sales date is editable only while a sale is going to be created.
        dtpSalesDate.Enabled = chkCreateSales.Checked
    End Sub

    Private Sub chkCurrentLease_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCurrentLease.CheckedChanged
        ' An open-ended lease has no end date, and it switches the first-month split to No. The
        ' user can still choose Yes afterwards.
        dtpEnd.Enabled = Not chkCurrentLease.Checked
        If chkCurrentLease.Checked Then
            rbtnYes.Checked = False
            rbtnNo.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Gives every text column in each table style the site's culture, so numbers and dates in the
    ''' grid use the site's format.
    ''' </summary>
    Private Sub FormatDataGrid()
        Dim ts As DataGridTableStyle
        Dim obj As Object
        For Each ts In dgVirtualOffice.TableStyles
            For Each obj In ts.GridColumnStyles
                If TypeOf obj Is DataGridTextBoxColumn Then
                    CType(obj, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                End If
            Next
        Next
    End Sub

    Private Sub dgVirtualOffice_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgVirtualOffice.CurrentCellChanged
        ' Selecting the whole row keeps the highlight on the same row as the current cell.
        If dgVirtualOffice.CurrentRowIndex > -1 Then dgVirtualOffice.Select(dgVirtualOffice.CurrentRowIndex)
        LoadVirtualInfo()
    End Sub

    Private Sub dgVirtualOffice_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgVirtualOffice.DoubleClick
        LoadVirtualInfo()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' When validation fails, ValidateEntry has already shown the reason in the status bar and
        ' the form stays open.
        If ValidateEntry() Then

            Try
                ' The allocation is created before the sales prompt. If the sales step throws, the
                ' allocation already exists, so the form still closes.
                CreateVirtualOfficeAllocation()

            Catch ex As Exception
                OTIISMessageBox.Show(ex.Message, "Could not create virtual office membership", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                ' Leaving here keeps the form open for another try and skips the sales step.
                Exit Sub
            End Try
            Try
                CreateVirtualSales()
            Catch ex As Exception
                OTIISMessageBox.Show(ex.Message, "Could not create virtual sales", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End Try
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' With Yes, the first month is billed as its own record. For example, with a start of 1 March
    ''' the month ends on 31 March. An end of 20 March gives one bounded membership and no
    ''' first-month record. An end of 31 March gives only the first-month record. An end of 30 June
    ''' gives a first-month record plus a membership from 1 April to 30 June. With No, one
    ''' membership is written, open-ended or bounded.
    ''' </summary>
    Private Sub CreateVirtualOfficeAllocation()

        If rbtnYes.Checked Then
            If chkCurrentLease.Checked Then
                _Client.CreateFirstMonthVirtualMemberShip(_AvailableItem, StartDate, Price, ListPrice, NoteForFirstMonth)
                _Client.CreateVirtualMemberShip(_AvailableItem, StartDate.AddMonths(1).Date, Price, ListPrice, Note, chkMarkUp.Checked)
            Else
                If EndDate < StartDate.AddMonths(1).AddDays(-1) Then
                    _Client.CreateVirtualMemberShip(_AvailableItem, StartDate, EndDate, Price, ListPrice, Note, chkMarkUp.Checked)
                ElseIf EndDate = StartDate.AddMonths(1).AddDays(-1) Then
                    _Client.CreateFirstMonthVirtualMemberShip(_AvailableItem, StartDate, Price, ListPrice, NoteForFirstMonth)
                Else
                    _Client.CreateFirstMonthVirtualMemberShip(_AvailableItem, StartDate, Price, ListPrice, NoteForFirstMonth)
                    _Client.CreateVirtualMemberShip(_AvailableItem, StartDate.AddMonths(1).Date, EndDate, Price, ListPrice, Note, chkMarkUp.Checked)
                End If
            End If
        Else
            If chkCurrentLease.Checked Then
                _Client.CreateVirtualMemberShip(_AvailableItem, StartDate, Price, ListPrice, Note, chkMarkUp.Checked)
            Else
                _Client.CreateVirtualMemberShip(_AvailableItem, StartDate, EndDate, Price, ListPrice, Note, chkMarkUp.Checked)
            End If
        End If

        ' Runs only after the memberships are created, because an exception above skips it.
        Globals.CurrentSite.ProcessVirtualOfficePackageCount()

    End Sub

    ''' <summary>
    ''' Does nothing unless create-sales is ticked. Answering Yes adds a sale dated with the full
    ''' value of the sales date picker.
    ''' </summary>
    Private Sub CreateVirtualSales()
        If chkCreateSales.Checked Then
            Dim res As DialogResult
            res = OTIISMessageBox.Show("Do you wish to enter new sales record for this virtual office allocation? " & vbCrLf & _
                                        "You can enter this data manually at anytime", "New Virtual Sales", MessageBoxButtons.YesNo, _
                                         MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            If res = Windows.Forms.DialogResult.No Then Exit Sub
            _Client.AddNewVirtualSales(_AvailableItem, 1, dtpSalesDate.Value)
        End If
    End Sub

    ''' <summary>
    ''' The checks run in order and stop at the first failure. The empty and numeric checks come
    ''' before Price is read, so FormatDecimalValue only sees numeric text. The item is fetched
    ''' again so that the allocation uses the row selected when OK is clicked.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If dgVirtualOffice.CurrentRowIndex <= -1 Then
            StatusBarPanel1.Text = "Item Not Selected"
            Return False
        End If
        _AvailableItem = CurrentSite.GetAvailableItem(theView(dgVirtualOffice.CurrentRowIndex).Row.Item("ItemID"))
        If _AvailableItem Is Nothing Then
            StatusBarPanel1.Text = "Item Not Found"
            dgVirtualOffice.Focus()
            Return False
        ElseIf txtPrice.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            txtPrice.Focus()
            Return False
        ElseIf Not IsNumeric(txtPrice.Text.Trim) Then
            StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            txtPrice.Focus()
            Return False
        ElseIf Price < 0 Then
            StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            txtPrice.Focus()
            Return False
        ElseIf Not CurrentSite.Country.Currency.UseDecimal And InStr(txtPrice.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
            StatusBarPanel1.Text = "cannot use decimal value for " & CurrentSite.Country.Currency.Description
            txtPrice.SelectAll()
            txtPrice.Focus()
            Return False
        ElseIf Not chkCurrentLease.Checked AndAlso dtpEnd.Value < dtpStart.Value Then
            StatusBarPanel1.Text = "Invalid Entry. End date cannot be prior to the start date"
            dtpEnd.Value = dtpStart.Value.Date.AddMonths(1).AddDays(-1)
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ' Handled is True when ValidateDecimalKeyPress rejected the keystroke, and the status bar
        ' then explains why.
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

End Class
