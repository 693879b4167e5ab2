''' <summary>
''' A Windows form for adding a rate to a tax or editing one of its existing rates. ShowAdd or
''' ShowEdit must be called first, since each sets the mode and stores the tax (and, in edit, the
''' rate) that btnOK_Click later writes to. On OK, ValidateEntry rejects a rate whose period clashes
''' with another rate of the same tax, or a non-numeric rate, before anything is saved. The current
''' checkbox marks a rate as current and disables the end date picker. OK and Cancel both close and
''' dispose the form.
''' </summary>
Public Class frmTaxRate
    Inherits System.Windows.Forms.Form

    Private Enum Mode
        Add
        Edit
    End Enum

#Region "Drivers"
    Private _TaxRate As OTIISSystemLib.TaxRate
    Private _Tax As OTIISSystemLib.Tax
    ''' <summary>
    ''' Chooses, in ValidateEntry and btnOK_Click, between creating a rate through _Tax and updating
    ''' _TaxRate; _TaxRate is set only by ShowEdit, so it stays Nothing in Add mode.
    ''' </summary>
    Private CurrentMode As Mode
#End Region

    ''' <summary>
    ''' Method to display add frame
    ''' </summary>
    ''' <param name="Tax"></param>
    ''' <remarks></remarks>
    Friend Sub ShowAdd(ByVal Tax As OTIISSystemLib.Tax)
        CurrentMode = Mode.Add
        Me._Tax = Tax
        Me.txtTax.Text = Tax.TaxName
        Me.txtCountry.Text = Tax.CountryCode
        ' New rates start at 0, not current, covering today to the same day 12 months later.
        Me.txtRate.Text = "0"
        Me.chkCurrent.Checked = False
        Me.DTFrom.Value = Today
        Me.DTTo.Value = Today.AddMonths(12)
        Me.StatusBar1.Panels(0).Text = "Enter Tax Rate Details"
        Me.Show()
    End Sub

    ''' <summary>
    ''' Method to display edit frame.
    ''' </summary>
    ''' <param name="TaxRate"></param>
    ''' <param name="Tax"></param>
    ''' <remarks></remarks>
    Friend Sub ShowEdit(ByVal TaxRate As OTIISSystemLib.TaxRate, ByVal Tax As OTIISSystemLib.Tax)
        CurrentMode = Mode.Edit
        Me._TaxRate = TaxRate
        Me._Tax = Tax
        Me.txtTax.Text = Tax.TaxName
        Me.txtCountry.Text = Tax.CountryCode
        Me.txtRate.Text = CStr(TaxRate.TaxRate)
        Me.DTFrom.Value = TaxRate.DateEffective
        ' For a current rate, the end picker shows a placeholder 12 months ahead and is disabled,
        ' because a current rate's own end date is not shown.
        If TaxRate.IsCurrentTaxRate Then
            Me.DTTo.Value = Today.AddMonths(12)
            Me.chkCurrent.Checked = True
            Me.DTTo.Enabled = False
        Else
            Me.DTTo.Value = TaxRate.DateEnd
        End If

        Me.StatusBar1.Panels(0).Text = "Enter Tax Rate Details"
        Me.Show()
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The form is disposed right after closing, so it cannot be shown again.
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' This method will add new tax rate into the system
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Me.ValidateEntry Then
            If CurrentMode = Mode.Add Then
                ' A current rate is added through the overload that takes no end date, so the end
                ' picker's value is ignored.
                If chkCurrent.Checked Then
                    Me._Tax.AddNewTaxRate(Me.DTFrom.Value, CDec(Me.txtRate.Text.Trim), 1, 1)
                Else
                    Me._Tax.AddNewTaxRate(Me.DTFrom.Value, Me.DTTo.Value, CDec(Me.txtRate.Text.Trim), 1, 1)
                End If
            Else
                ' An edited rate is changed in place on the existing object.
                Me._TaxRate.TaxRate = CDec(Me.txtRate.Text.Trim)
                Me._TaxRate.DateEffective = Me.DTFrom.Value
                If Me.chkCurrent.Checked Then
                    Me._TaxRate.SetAsCurrent()
                Else
                    ' Only the date part of the end picker is kept, while DateEffective keeps the
                    ' picker's full value.
                    Me._TaxRate.DateEnd = Me.DTTo.Value.Date
                End If
            End If
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Function ValidateEntry() As Boolean
        If chkCurrent.Checked Then
            ' Every existing rate of the tax is scanned, because only one current rate may exist
            ' at a time.
            For H As Integer = 0 To Me._Tax.TaxRateCount - 1
                Dim ExistTaxRate As OTIISSystemLib.TaxRate = Me._Tax.GetTaxRate(H)
                If CurrentMode = Mode.Add Then
                    If ExistTaxRate.IsCurrentTaxRate Then
                        Call OTIISMessageBox.Show("There is active current tax rate in the system for the requested date range " & Chr(13) & Chr(10) & _
                            "Please remove the active one before you set up new current tax", "Duplicate Entry", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                        ' In Add mode the box is also cleared and the end date re-enabled, so the
                        ' user can retry with a bounded range; Edit mode leaves the box checked.
                        Me.chkCurrent.Checked = False
                        Me.DTTo.Enabled = True
                        Return False
                    End If
                Else
                    ' The rate being edited is matched by TaxRateRef and skipped, so re-saving a
                    ' rate that is already current passes.
                    If ExistTaxRate.IsCurrentTaxRate And Not ExistTaxRate.TaxRateRef = _TaxRate.TaxRateRef Then
                        Call OTIISMessageBox.Show("There is active current tax rate in the system for the requested date range " & Chr(13) & Chr(10) & _
                            "Please remove the active one before you set up new current tax", "Duplicate Entry", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                        Return False
                    End If
                End If
            Next
        Else
            If CurrentMode = Mode.Add Then
                ' For a bounded range, any rate that GetTaxRate returns for the from/to dates
                ' counts as a clash.
                If Not Me._Tax.GetTaxRate(Me.DTFrom.Value, Me.DTTo.Value) Is Nothing Then
                    Call OTIISMessageBox.Show("There is active current tax rate in the system for the requested date range" & Chr(13) & Chr(10) & _
                        "Please remove the active one before you set up new current tax", "Duplicate Entry", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                    Return False
                End If
            Else
                Dim RangeTaxRate As OTIISSystemLib.TaxRate = Me._Tax.GetTaxRate(Me.DTFrom.Value, Me.DTTo.Value)
                ' In Edit mode, finding the rate being edited itself is not a clash.
                If Not RangeTaxRate Is Nothing AndAlso Not RangeTaxRate.TaxRateRef = Me._TaxRate.TaxRateRef Then
                    Call OTIISMessageBox.Show("There is active current tax rate in the system for the requested date range " & Chr(13) & Chr(10) & _
                           "Please remove the active one before you set up new current tax", "Duplicate Entry", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                    Return False
                End If
            End If
        End If

        ' This runs after the clash checks, so a clash message shows first. btnOK_Click converts
        ' the rate only once this check passes.
        If Not IsNumeric(txtRate.Text.Trim) Then
            Me.StatusBar1.Panels(0).Text = "Invalid value for Tax Rate"
            txtRate.Focus()
            Return False
        Else

            Return True
        End If

    End Function

    Private Sub chkCurrent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCurrent.CheckedChanged
        ' This handler also runs when ShowEdit or ValidateEntry changes the checkbox, keeping the
        ' end picker disabled exactly while the box is checked.
        Me.DTTo.Enabled = Not Me.chkCurrent.Checked
    End Sub

    ''' <summary>
    ''' Method to validation input keypress
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRate.KeyPress
        ' The shared helper sets e.Handled for a rejected key, and that flag alone triggers the
        ' status message.
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            Me.StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

End Class
