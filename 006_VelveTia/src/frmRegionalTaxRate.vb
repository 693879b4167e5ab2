' Lets the user add a new rate to a regional tax, or edit an existing one, for one country and tax
' region. ShowAdd or ShowEdit stores the objects passed in, sets the mode, and fills three combos
' that are locked except for the tax name in Add mode. OK runs ValidateEntry, then writes the form
' values to the selected RegionalTax or to the edited RegionalTaxRate. A rate marked current has
' no end date, and at most one current rate per tax is allowed.
Option Strict Off
Option Explicit On 

Imports OTIISSystemLib

Public Class frmRegionalTaxRate
    Inherits System.Windows.Forms.Form

#Region "Class Variable"

    ''' <summary>
    ''' Add is the first member, so its value is 0; the checks against 0 further down mean Add mode.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' Set only by ShowAdd or ShowEdit, and read by loading, validation and the OK handler to
    ''' choose their branch.
    ''' </summary>
    Private CurrentMode As Mode
    Private _TaxRegion As TaxRegion
    Private _Country As Country
    ''' <summary>
    ''' Filled only by ShowAdd; it can be Nothing, and then the first tax name is preselected.
    ''' </summary>
    Private _RegionalTax As RegionalTax
    ''' <summary>
    ''' Filled only by ShowEdit; Add mode leaves it unset, so the code reads it only on Edit
    ''' branches.
    ''' </summary>
    Private _RegionalTaxRate As RegionalTaxRate

#End Region

#Region "Public Sub Routine"

    ''' <summary>
    ''' Maps the combo's index straight into RegionalTaxs, so it relies on LoadRegionalTax having
    ''' added names in collection order; index 2 returns the third RegionalTax.
    ''' </summary>
    Private ReadOnly Property SelectedRegionalTaxCode() As RegionalTax
        Get
            If cboTaxName.SelectedIndex >= 0 Then
                Return CType(_TaxRegion.RegionalTaxs.Item(cboTaxName.SelectedIndex), RegionalTax)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Fields must be assigned before the Load calls, because those read them and CurrentMode.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Country As Country, ByVal TaxRegion As TaxRegion, ByVal RegionalTax As RegionalTax)
        _Country = Country
        _TaxRegion = TaxRegion
        _RegionalTax = RegionalTax
        CurrentMode = Mode.Add
        LoadCountry()
        LoadTaxRegion()
        LoadRegionalTax()
        ' Defaults for a new rate: zero, current, starting today, with a placeholder end date
        ' twelve months ahead.
        txtTaxRate.Text = "0"
        chkCurrent.Checked = True
        dtpDateFrom.Value = Today
        dtpDateTo.Value = Today.AddMonths(12)

        StatusBarPanel1.Text = "Add a new regional tax rate"
        MyBase.Show()
    End Sub

    ''' <summary>
    ''' In Edit mode the tax name combo is locked to the rate's own tax, so only rate, dates and the
    ''' current flag can change.
    ''' </summary>
    Friend Sub ShowEdit(ByVal Country As Country, ByVal TaxRegion As TaxRegion, ByVal RegionalTaxRate As RegionalTaxRate)
        _Country = Country
        _TaxRegion = TaxRegion
        _RegionalTaxRate = RegionalTaxRate
        CurrentMode = Mode.Edit
        LoadCountry()
        LoadTaxRegion()
        LoadRegionalTax()
        txtTaxRate.Text = CStr(RegionalTaxRate.TaxRate)
        dtpDateFrom.Value = RegionalTaxRate.DateEffective
        ' A current rate has no meaningful end date, so a disabled placeholder twelve months from
        ' today is shown instead.
        If _RegionalTaxRate.IsCurrentRegionalTaxRate() Then
            dtpDateTo.Value = Today.AddMonths(12)
            chkCurrent.Checked = True
            dtpDateTo.Enabled = False
        Else
            dtpDateTo.Value = _RegionalTaxRate.DateEnd
        End If

        StatusBarPanel1.Text = "Edit regional tax rate"
        MyBase.Show()
    End Sub

#End Region

#Region "Private Sub Routine"

    ''' <summary>
    ''' Shows the single given country for display only; with Nothing the combo stays empty.
    ''' </summary>
    Private Sub LoadCountry()
        cboCountry.Items.Clear()
        If _Country IsNot Nothing Then
            cboCountry.Items.Add(_Country.Description)
            cboCountry.SelectedIndex = 0
            cboCountry.Enabled = False
        End If
    End Sub

    Private Sub LoadTaxRegion()
        cboTaxRegion.Items.Clear()
        If _TaxRegion IsNot Nothing Then
            cboTaxRegion.Items.Add(_TaxRegion.Description)
            cboTaxRegion.SelectedIndex = 0
            cboTaxRegion.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Items are added in the order of RegionalTaxs, which SelectedRegionalTaxCode depends on to
    ''' turn an index back into an object.
    ''' </summary>
    Private Sub LoadRegionalTax()
        cboTaxName.Items.Clear()
        If _TaxRegion IsNot Nothing Then
            Dim oRegionalTax As RegionalTax
            For Each oRegionalTax In _TaxRegion.RegionalTaxs
                cboTaxName.Items.Add(oRegionalTax.Name)
            Next oRegionalTax
            If CurrentMode = 0 Then
                If _RegionalTax IsNot Nothing Then
                    ' Selection is by name, so if two taxes share a name the first match is
                    ' chosen.
                    cboTaxName.SelectedItem = _RegionalTax.Name
                ElseIf cboTaxName.Items.Count > 0 Then
                    cboTaxName.SelectedIndex = 0
                End If
            Else
                cboTaxName.SelectedItem = _RegionalTaxRate.RegionalTax.Name
                cboTaxName.Enabled = False
            End If
        End If

    End Sub

#End Region

#Region "Event Handler"

    ''' <summary>
    ''' Nothing is saved unless validation passes; on success the form closes and disposes itself.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If ValidateEntry() Then
            If CurrentMode = 0 Then
                If chkCurrent.Checked Then
                    ' Val reads the leading numeric part of the text; validation has already
                    ' required the whole trimmed text to be numeric. The two-argument call adds a
                    ' rate with no end date.
                    SelectedRegionalTaxCode.AddRegionalTaxRate(CType(Val(txtTaxRate.Text.Trim), Decimal), dtpDateFrom.Value)
                Else
                    SelectedRegionalTaxCode.AddRegionalTaxRate(CType(Val(txtTaxRate.Text.Trim), Decimal), dtpDateFrom.Value, dtpDateTo.Value)
                End If
            ElseIf CurrentMode = Mode.Edit Then
                _RegionalTaxRate.TaxRate = CType(Val(txtTaxRate.Text.Trim), Decimal)
                _RegionalTaxRate.DateEffective = dtpDateFrom.Value
                If chkCurrent.Checked Then
                    ' Current rates get no end date from the form; the picker's placeholder value
                    ' is ignored.
                    _RegionalTaxRate.SetAsCurrent()
                Else
                    _RegionalTaxRate.DateEnd = dtpDateTo.Value
                End If
            End If
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The end date matters only for rates that are not current.
    ''' </summary>
    Private Sub chkCurrent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCurrent.CheckedChanged
        dtpDateTo.Enabled = Not chkCurrent.Checked
    End Sub

    Private Sub txtTaxRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTaxRate.KeyPress
        ' The shared key check sets e.Handled for rejected keys, which stops the character and
        ' shows a hint.
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

#End Region

#Region "Validate Entry"

    ''' <summary>
    ''' Shows a message and returns False at the first failing rule; the order is tax selected, then
    ''' current or date-range conflicts, then a numeric rate.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If CurrentMode = 0 Then
            If SelectedRegionalTaxCode Is Nothing Then
                StatusBarPanel1.Text = "Please select a tax region name"
                cboTaxName.Focus()
                Return False
            End If
        End If

        If chkCurrent.Checked Then
            Dim Ctr As Integer
            Dim oRegionalTaxRate As RegionalTaxRate
            ' Any existing current rate on this tax blocks a second current one.
            For Ctr = 0 To SelectedRegionalTaxCode.RegionalTaxRateCount - 1
                oRegionalTaxRate = SelectedRegionalTaxCode.GetRegionalTaxRate(Ctr)
                If CurrentMode = 0 Then
                    If oRegionalTaxRate.IsCurrentRegionalTaxRate() Then
                        OTIISMessageBox.Show("There is active current regional tax rate in the system for the " & _
                            "requested date range " & vbCrLf & "Please remove the active one before you set up new current tax", _
                            "Duplicate Entry", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                        ' Unticking the box and enabling the end date steers the user to enter a
                        ' dated rate instead.
                        chkCurrent.Checked = False
                        dtpDateTo.Enabled = True
                        Return False
                    End If
                Else
                    ' In Edit mode the rate being edited is skipped by TaxRateRef, so saving it as
                    ' current again is allowed.
                    If oRegionalTaxRate.IsCurrentRegionalTaxRate() And Not oRegionalTaxRate.TaxRateRef = _RegionalTaxRate.TaxRateRef Then
                        OTIISMessageBox.Show("There is active current regional tax rate in the system for the " & _
                        "requested date range " & vbCrLf & "Please remove the active one before you set up new current tax", _
                        "Duplicate Entry", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                        Return False
                    End If
                End If
            Next Ctr
        Else
            ' Only the date parts are compared, so the same day with a later time still passes; a
            ' From of the 10th with a To of the 9th is rejected.
            If dtpDateTo.Value.Date < dtpDateFrom.Value.Date Then
                StatusBarPanel1.Text = "End date cannot be earlier than effective date"
                dtpDateTo.Focus()
                Return False
            End If
            If CurrentMode = 0 Then
                ' Any non-Nothing rate returned for the chosen range counts as a conflict.
                If SelectedRegionalTaxCode.GetRegionalTaxRate(dtpDateFrom.Value, dtpDateTo.Value) IsNot Nothing Then
                    OTIISMessageBox.Show("There is active current regional tax rate in the system for the requested date range" & vbCrLf & _
                        "Please remove the active one before you set up new current tax", _
                        "Duplicate Entry", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    Return False
                End If
            Else
                Dim oExistingRate As RegionalTaxRate = SelectedRegionalTaxCode.GetRegionalTaxRate(dtpDateFrom.Value, dtpDateTo.Value)
                ' As above, a match with the edited rate's own TaxRateRef is not a conflict.
                If oExistingRate IsNot Nothing AndAlso oExistingRate.TaxRateRef <> _RegionalTaxRate.TaxRateRef Then
                    OTIISMessageBox.Show("There is active current regional tax rate in the system for the requested date range " & vbCrLf & _
                    "Please remove the active one before you set up new current tax", _
                    "Duplicate Entry", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    Return False
                End If
            End If
        End If

        ' Checked last, so date conflicts are reported before a bad rate.
        If Not IsNumeric(txtTaxRate.Text.Trim) Then
            StatusBarPanel1.Text = "Invalid value for Regional Tax Rate"
            txtTaxRate.Focus()
            Return False
        End If

        Return True
    End Function

#End Region

End Class
