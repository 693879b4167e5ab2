' Lets a user pick a suite from the current site's grid and allocate it to a client by creating
' one or more leases. ShowAvailableSuite is the entry point: it binds the suite view, sets the
' default dates and shows the form. Grid and date-picker events reload the highlighted suite into
' the shared _Suite field and re-run CheckSuiteAvailability, which enables or disables OK. On OK,
' ValidateEntry re-reads the selected row and rechecks availability before CreateSuiteAllocation
' creates the leases. Whether a first-month lease is split off depends on the open-ended lease
' check box and the Yes/No radio buttons.
Imports OTIISSystemLib
Imports OTIISSystemLib.Globals
Imports ValbeRel.SystemException

''' -----------------------------------------------------------------------------
''' Project	 : OTIIS Windows Application
''' Class	 : VelveTia.frmAllocateSuite
''' 
''' -----------------------------------------------------------------------------
''' <summary>
''' The suite allocation form is used from allocation suite from the
''' list of suite that are currently available. The system only allows
''' allocation of suite which have the status of Available.
''' </summary>
''' <remarks>
''' 
''' </remarks>
''' -----------------------------------------------------------------------------
Public Class frmAllocateSuite
    Inherits System.Windows.Forms.Form

#Region " Declaration "
    ''' <summary>
    ''' Grid data source; row indexes from dgSuite are resolved to suites through this view.
    ''' </summary>
    Private theView As SuiteView
    Private _Client As Client
    ''' <summary>
    ''' Suite for the highlighted grid row, shared by the availability check and lease creation;
    ''' Nothing when the row does not resolve.
    ''' </summary>
    Private _Suite As Suite
    Private Const NoteForFirstMonth As String = "First Month Charge"
#End Region

#Region " Properties "
    ''' <summary>
    ''' The date pickers are read through .Date so the time of day never enters lease dates or
    ''' comparisons.
    ''' </summary>
    Private ReadOnly Property StartDate() As DateTime
        Get
            Return dtpStart.Value.Date
        End Get
    End Property

    Private ReadOnly Property EndDate() As DateTime
        Get
            Return dtpEnd.Value.Date
        End Get
    End Property

    Private ReadOnly Property RenewDate() As DateTime
        Get
            Return dtpRenew.Value.Date
        End Get
    End Property
    ''' <summary>
    ''' Rent and list price are parsed from the trimmed text by the site helper; ValidateEntry
    ''' checks the text is numeric before these are used.
    ''' </summary>
    Private ReadOnly Property Rent() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtRent.Text.Trim)
        End Get
    End Property

    Private ReadOnly Property ListPrice() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtListPrice.Text.Trim)
        End Get
    End Property

    Private ReadOnly Property Note() As String
        Get
            Return txtNote.Text
        End Get
    End Property
#End Region

#Region " Internal Function "
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   Display the list of suites bound to the current site. The status of each suite can be determined by referring to the datagrid column.
    ''' </summary>
    ''' <param name="aClient">The client in which the suite will be allocated to</param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Friend Sub ShowAvailableSuite(ByVal aClient As Client)
        ' A site with no suite item type cannot allocate suites, so the form is closed and
        ' disposed without being shown.
        If CurrentSite.GetAvailableItemByType(OTIISItemType.Suite) Is Nothing Then
            OTIISMessageBox.Show("Suite Allocation is not available for this Site" & ControlChars.NewLine & _
                                 "Please contact your local support term for more details", "Item Not Available", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Me.Close()
            Me.Dispose()
            Exit Sub
        End If

        _Client = aClient

        'Get all the suites within the site
        theView = currentSite.GetAllSuitesWithActiveStatus
        dgSuite.DataSource = theView

        ' Setting the pickers raises their ValueChanged handlers before a suite is loaded; the
        ' later LoadSuiteInfo call recomputes availability and the status text is overwritten
        ' below.
        dtpStart.Value = OTIISServerTime()
        dtpEnd.Value = OTIISServerTime.Date.AddMonths(1).AddDays(-1)
        dtpRenew.Value = OTIISServerTime.Date.AddMonths(6)
        txtRent.Text = String.Empty

        lblCode.Text = _Client.ClientCode
        lblClientName.Text = _Client.CompanyName
        lblView.Text = String.Empty

        LoadSuiteInfo()
        chkCurrentLease.Checked = True
        rbtnYes.Checked = True
        rbtnNo.Checked = False
        txtNote.Text = String.Empty
        StatusBarPanel1.Text = "No of Suites:" & CStr(theView.Count)
        dtpStart.Focus()
        MyBase.Show()
    End Sub
#End Region

#Region " Private Function "
    ''' <summary>
    ''' Called on load, on double-click and on every current-cell change, so text edits to rent or
    ''' list price are replaced whenever the highlighted row changes.
    ''' </summary>
    Private Sub LoadSuiteInfo()
        'show the current lease rate and the suite view of the 
        'current highlighted suite
        _Suite = theView.GetSuite(dgSuite.CurrentRowIndex)
        ' An unresolved row leaves the previous field values in place and skips the availability
        ' check.
        If _Suite Is Nothing Then
            Exit Sub
        End If

        ' Rent and list price both start at the suite's unit price; the user may then change rent
        ' independently.
        txtRent.Text = _Suite.UnitPrice
        txtListPrice.Text = _Suite.UnitPrice

        If _Suite.ExternalView Then
            lblView.Text = "External"
        Else
            lblView.Text = "Internal"
        End If

        lblChargeUnit.Text = _Suite.ChargeUnit.ToString
        LoadSuiteAvailability()
    End Sub


    ''' <summary>
    ''' Single point that ties the OK button to the availability result, so every date or row change
    ''' must pass through here.
    ''' </summary>
    Private Sub LoadSuiteAvailability()
        'Display suite description if suite is available. Also enable the command button
        If CheckSuiteAvailability() Then
            btnOK.Enabled = True

            If _Suite Is Nothing Then
                txtDescription.Text = String.Empty
            Else
                txtDescription.Text = _Suite.Description
            End If
        Else
            txtDescription.Text = "This suite is not available for the requested period"
            btnOK.Enabled = False
        End If
    End Sub

    Private Sub dtpStart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpStart.ValueChanged
        LoadSuiteAvailability()

        'check for option. if yes then set to the same end date
        If chkCurrentLease.Checked Then
            ' Open-ended lease: renewal is always six months after the start date.
            dtpRenew.Value = StartDate.AddMonths(6)
        Else
            ' Fixed term with first-month charge: renewal falls on the end date.
            If rbtnYes.Checked Then
                dtpRenew.Value = EndDate
            Else
                'no charge for 1st month. renew will be 1 month before end 
                'or 1 month after next month, whichever is the shorter period
                If EndDate.Subtract(StartDate).Days <= EndDate.Subtract(EndDate.AddMonths(-1)).Days Then
                    dtpRenew.Value = EndDate
                Else
                    dtpRenew.Value = EndDate.AddMonths(-1)
                End If
            End If
        End If

        ' When start is after end, end is reset to one month less a day from start, e.g. 15 Mar
        ' gives 14 Apr. Setting it also fires dtpEnd_ValueChanged.
        If StartDate > EndDate Then dtpEnd.Value = StartDate.AddMonths(1).AddDays(-1)
    End Sub

    ''' <summary>
    ''' Any exception from the availability check or the renewal update is shown in the status bar
    ''' and blocks OK rather than escaping the event.
    ''' </summary>
    Private Sub dtpEnd_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpEnd.ValueChanged
        Try
            LoadSuiteAvailability()
            If chkCurrentLease.Checked Then dtpRenew.Value = StartDate.AddMonths(6)
        Catch ex As Exception
            btnOK.Enabled = False
            txtDescription.Text = String.Empty
            StatusBarPanel1.Text = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' An open-ended lease has no end date, so the end picker is disabled and the first-month
    ''' option is switched to No.
    ''' </summary>
    Private Sub chkCurrentLease_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCurrentLease.CheckedChanged
        dtpEnd.Enabled = Not chkCurrentLease.Checked
        If chkCurrentLease.Checked Then
            rbtnYes.Checked = False
            rbtnNo.Checked = True

        Else
            ' Switching back to a fixed term resets the end to one month less a day from the
            ' start, which also fires dtpEnd_ValueChanged.
            dtpEnd.Value = dtpStart.Value.Date.AddMonths(1).AddDays(-1)
        End If
    End Sub

    Private Sub dgSuite_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSuite.DoubleClick
        LoadSuiteInfo()
    End Sub

    Private Sub dgSuite_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSuite.CurrentCellChanged
        ' CurrentRowIndex is -1 when no row is current; otherwise the whole row is highlighted
        ' before its suite is loaded.
        If dgSuite.CurrentRowIndex > -1 Then dgSuite.Select(dgSuite.CurrentRowIndex)

        LoadSuiteInfo()
    End Sub

    ''' <summary>
    ''' Clears the status bar, then reports the first failing condition there. An inactive suite
    ''' asks the user for confirmation each time this runs, including on every date change. A suite
    ''' with no client passes.
    ''' </summary>
    Private Function CheckSuiteAvailability() As Boolean
        StatusBarPanel1.Text = String.Empty

        If _Suite Is Nothing Then
            StatusBarPanel1.Text = "Suite not found. Please report this to the Administrator"
            Return False
        End If

        If _Suite.Active = False Then
            If OTIISMessageBox.Show("The selected suite is currently not activated, are you sure you wish to allocate this suite?", "Suite Not Active", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.No Then
                StatusBarPanel1.Text = "Suite not active."
                Return False
            End If
        End If

        If _Suite.Client Is Nothing = False Then
            ' A suite held by a different client is rejected outright.
            If _Suite.Client.EqualTo(_Client) = False Then
                StatusBarPanel1.Text = "Suite No " & _Suite.SuiteNo & " is occupied by " & _Suite.Client.ClientCode
                Return False
            End If

            ' Open-ended request: a lease found at the start date blocks allocation. Fixed term:
            ' only a lease in the start-to-end range held by this client blocks it.
            If chkCurrentLease.Checked Then
                Dim theLease As Lease = _Suite.GetLease(StartDate)
                If theLease Is Nothing = False Then
                    If theLease.Client.EqualTo(_Client) Then
                        StatusBarPanel1.Text = "The Suite is already allocated to " & _Suite.GetLease(StartDate).Client.ClientCode & " for the requested period"
                    End If
                    Return False
                End If
            Else
                Dim theLease As Lease = _Suite.GetLease(StartDate, EndDate)
                If theLease Is Nothing = False Then
                    If theLease.Client.EqualTo(_Client) Then
                        StatusBarPanel1.Text = "The Suite is already allocated to " & theLease.Client.ClientCode & " for the requested period"
                        Return False
                    End If
                End If
            End If
        End If

        Return True
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' A failed validation leaves the form open with the reason in the status bar.
        If ValidateEntry() = False Then Exit Sub

        Try
            CreateSuiteAllocation()
        Catch ex As Exception
            OTIISMessageBox.Show(ex.Message, "Error Generating Lease", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try

        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Chooses which leases to create. Example with start 15 Mar and first-month charge Yes: end 14
    ''' Apr gives one first-month lease; end 14 Jun adds a lease from 15 Apr to 14 Jun; end 10 Apr
    ''' gives a single lease over the whole span.
    ''' </summary>
    Private Sub CreateSuiteAllocation()
        If rbtnYes.Checked Then

            If chkCurrentLease.Checked Then
                ' Open-ended with first-month charge: a first-month lease, then an open-ended
                ' lease from one month after the start.
                _Client.CreateFirstMonthLease(_Suite, StartDate, Rent, ListPrice, RenewDate)
                _Client.CreateNewlease(_Suite, StartDate.AddMonths(1).Date, Rent, ListPrice, RenewDate, _
                                       Note)
                Exit Sub
            End If

            ' A term shorter than one month gets no separate first-month lease.
            If EndDate < StartDate.AddMonths(1).AddDays(-1) Then
                _Client.CreateNewlease(_Suite, StartDate, EndDate, Rent, ListPrice, RenewDate, Note)
                Exit Sub
            End If
            If EndDate = StartDate.AddMonths(1).AddDays(-1) Then
                _Client.CreateFirstMonthLease(_Suite, StartDate, Rent, ListPrice, RenewDate)
            Else
                _Client.CreateFirstMonthLease(_Suite, StartDate, Rent, ListPrice, RenewDate)
                _Client.CreateNewlease(_Suite, StartDate.AddMonths(1).Date, EndDate, Rent, ListPrice, RenewDate, _
                                       Note)
            End If
        Else
            ' Without a first-month charge, one lease covers the request, open-ended or up to the
            ' end date.
            If chkCurrentLease.Checked Then
                _Client.CreateNewlease(_Suite, StartDate, Rent, ListPrice, RenewDate, Note)
            Else
                _Client.CreateNewlease(_Suite, StartDate, EndDate, Rent, ListPrice, RenewDate, Note)
            End If
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Each check focuses the offending control and stops at the first failure.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If dgSuite.CurrentRowIndex <= -1 Then
            StatusBarPanel1.Text = "Please select suite"
            dgSuite.Focus()
            Return False
        End If

        If IsNumeric(txtRent.Text.Trim) = False Or txtRent.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Invalid entry. Please enter positive numeric value"
            txtRent.Focus()
            Return False
        End If

        ' For a currency without decimals, a rent containing the site's decimal separator is
        ' rejected.
        If CurrentSite.Country.Currency.UseDecimal = False And InStr(txtRent.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
            StatusBarPanel1.Text = "cannot use decimal value for " & CurrentSite.Country.Currency.Description
            txtRent.SelectAll()
            txtRent.Focus()
            Return False
        End If

        If IsNumeric(txtListPrice.Text.Trim) = False Or txtListPrice.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Invalid entry. Please enter positive numeric value"
            txtListPrice.Focus()
            Return False
        End If

        ' Re-resolves the suite from the current row so the final check and lease creation use the
        ' row selected now, not a value cached by an earlier event.
        _Suite = theView.GetSuite(dgSuite.CurrentRowIndex)

        Return CheckSuiteAvailability()
    End Function


    ''' <summary>
    ''' Handles both rent and list price; when the shared helper marks the key handled, the
    ''' character is suppressed and the user is prompted in the status bar.
    ''' </summary>
    Private Sub txtListPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtListPrice.KeyPress, txtRent.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then StatusBarPanel1.Text = "Please enter numeric value"
    End Sub

End Class
