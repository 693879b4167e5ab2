Imports OTIISSystemLib

Public Class frmLease
#Region "Private constants"
  Private Const NoteForFirstMonth As String = "First Month Charge"
#End Region

#Region "Properties"
  Private Shadows ReadOnly Property StartDate() As Date
    Get
      ' Dropping the time part keeps the saved dates and the date comparisons on whole days.
      Return dtpStart.Value.Date
    End Get
  End Property

  Private Shadows ReadOnly Property EndDate() As Date
    Get
      Return dtpEnd.Value.Date
    End Get
  End Property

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

  ' The lease being edited
  Private _Lease As Lease
#End Region

#Region "Private variables"
  Private _theView As System.Data.DataView
#End Region

#Region "Package internal methods"
  Friend Sub ShowLease(ByVal aLease As Lease)
    ' Set the lease being edited
    _Lease = aLease

    dtpStart.Format = DateTimePickerFormat.Short

    ' Display the start date
    dtpStart.Value = _Lease.StartDate

    ' btnActiveSuite_Click checks HasActiveSuite again before opening the editor.
    btnActiveSuite.Enabled = _Lease.HasActiveSuite

    ' The suite cannot be modified
    txtSuite.Text = _Lease.Suite.SuiteNo
    ' The suite description cannot be modified
    txtDescription.Text = _Lease.Suite.Description

    ' The rent amount can be modified
    txtRent.Text = _Lease.OriginalRentPrice
    ' The list price can be modified
    txtListPrice.Text = _Lease.ListPrice
    ' The rent amount can be modified
    txtChargeUnit.Text = _Lease.Suite.ChargeUnit.ToString()
    ' The note can be modified
    txtNote.Text = _Lease.Note
    ' Check if the lease is current
    If _Lease.IsCurrent Then
      ' Display the last possible end date for the lease
      dtpEnd.Enabled = False
      ' And show the the end date
      dtpEnd.Value = _Lease.StartDate.AddMonths(6).AddDays(-1).Date
      ' Select the current lease checkbox
      chkCurrentLease.Checked = True
    Else
      ' Display the end date
      dtpEnd.Value = _Lease.EndDate
      ' Check if the end date can be changed
      CheckFirstMonthProrataData()
    End If

      ' Check if the lease has been terminated
    If _Lease.Terminated Then
      StatusBarPanel1.Text = "This allocation was terminated"
    Else
      ' Prompt for changes
      StatusBarPanel1.Text = "Update Suite Allocation Details"
    End If

      ' Set the window as top level window
      Show()

    End Sub
#End Region

#Region "Private methods"
  Private Sub CheckFirstMonthProrataData()
    ' Cannot change the end date and current lease if was issued a first month prorata invoice
    chkCurrentLease.Enabled = (Not _Lease.FirstMonthProrata)
    ' After a first month prorata invoice, neither the end date nor the continuous option can
    ' change.
    dtpEnd.Enabled = (Not _Lease.FirstMonthProrata)
  End Sub
#End Region

#Region "Private methods - Event handlers"
  ' Handler for start date change
  Private Sub dtpStart_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dtpStart.ValueChanged
    ' Check if the lease has a first month prorata invoice issued
    If _Lease.FirstMonthProrata Then
      ' Reset the end date to the end of the prorata
      dtpEnd.Value = StartDate.AddMonths(1).AddDays(-1)
    End If
  End Sub

  ' Change the enabled state of the end date
  Private Sub chkCurrentLease_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkCurrentLease.CheckedChanged
    ' End date can be changed when the lease is not current
    dtpEnd.Enabled = (Not chkCurrentLease.Checked)
  End Sub

  ' Show the advanced options 
  Private Sub btnAdvanced_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdvanced.Click
    Dim aFrm As New frmAdvancedOption

    ' Afterwards the enabled states are read again from the lease, since this dialog may change
    ' it.
    aFrm.ShowAdvancedOption(_Lease)

    ' The lease may have been updated, the end date may be changed
    dtpEnd.Enabled = (Not _Lease.IsCurrent) AndAlso (Not _Lease.FirstMonthProrata)

    ' Check if the current lease option can be changed
    chkCurrentLease.Enabled = (Not _Lease.FirstMonthProrata)
  End Sub

  ' Handler for display the active suite of the Lease
  Private Sub btnActiveSuite_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnActiveSuite.Click
    If _Lease.HasActiveSuite Then
      Dim anEditingForm As New frmActiveSuite

      anEditingForm.ShowEdit(_Lease)
    End If
  End Sub

  ' Handler for closing the form without changes
  Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
    Me.Close()
    Me.Dispose()
  End Sub

  ' Handler for validation of the entry values and updating the lease
  Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
    If ValidateEntry() Then
      ' New lease for the suite
      _Lease.StartDate = StartDate
      _Lease.OriginalRentPrice = Rent
      _Lease.Note = txtNote.Text
      _Lease.ListPrice = ListPrice

      ' Update audit data
      _Lease.UpdateAuditData()

      ' Set the lease end date
      If (chkCurrentLease.Checked = False) Then
        _Lease.EndDate = EndDate
        ' This must follow the EndDate assignment, because CheckOverCharge compares LastDateBilled
        ' with the lease's new end date.
        Call CheckOverCharge()
      Else
        ' The lease is not terminated
        ' Set the lease as current lease
        _Lease.SetAsCurrent()
      End If

      ' Close the form
      Me.Close()
      Me.Dispose()
    End If
  End Sub
#End Region
''' <summary>
''' When billing already runs past the saved end date and the rent is above zero, this offers a
''' credit back to that date. The default button is No, so pressing Enter leaves the billing as it
''' is.
''' </summary>
Private Sub CheckOverCharge()
        'If the last date billed is over the new end date then enter the credit note into the system
        If _Lease.LastDateBilled > _Lease.EndDate And _Lease.OriginalRentPrice > 0 Then
            If OTIISMessageBox.Show("Up to " & _Lease.LastDateBilled & " has already been charged in last invoice." & vbNewLine & "Do you want to enter credit note for this charge and update last billed date?", "Over charge", _
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                _Lease.CreditBack(EndDate())
            End If
        End If
    End Sub


  Private Function ValidateEntry() As Boolean
    If Not IsNumeric(txtListPrice.Text.TrimEnd()) Then
      StatusBarPanel1.Text = "Please enter numerice value"
      txtListPrice.SelectAll()
      txtListPrice.Focus()
      Return False
    ElseIf CDbl(txtListPrice.Text.TrimEnd()) = 0 Then
      StatusBarPanel1.Text = "Please enter list price"
      txtListPrice.SelectAll()
      txtListPrice.Focus()
      Return False
    ElseIf Not CurrentSite.Country.Currency.UseDecimal And InStr(txtRent.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
      StatusBarPanel1.Text = "cannot use decimal value for " & CurrentSite.Country.Currency.Description
      txtRent.SelectAll()
      txtRent.Focus()
      Return False
    Else
      Dim aLease As Lease
      If chkCurrentLease.Checked Then
        ' A continuous charge has no end date, so the lookup uses the start date only.
        aLease = _Lease.Suite.GetLease(dtpStart.Value)
        ' A clash counts when the other lease has a different client or a different RefNo. The
        ' client and RefNo test keeps the lease being edited from clashing with itself.
        If aLease IsNot Nothing AndAlso (aLease.Client.ClientID <> _Lease.Client.ClientID OrElse aLease.RefNo <> _Lease.RefNo) Then
          StatusBarPanel1.Text = "The Suite is allocated for the requested period and cannot be generated"
          Return False
        End If
      Else
        ' Both picker values are passed as they are, time of day included.
        aLease = _Lease.Suite.GetLease(dtpStart.Value, dtpEnd.Value)
        If aLease IsNot Nothing AndAlso (aLease.Client.ClientID <> _Lease.Client.ClientID OrElse aLease.RefNo <> _Lease.RefNo) Then
          StatusBarPanel1.Text = "The Suite is allocated for the requested period and cannot be generated"
          Return False
        End If
      End If

      Return True
    End If
  End Function

  Private Sub txtRent_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtListPrice.KeyPress, txtRent.KeyPress
    ' Accepts only numeric values
    ValidateDecimalKeyPress(sender, e, False)
    ' The same handler serves both price boxes. Handled is True when ValidateDecimalKeyPress
    ' rejected the key.
    If e.Handled = True Then
      ' Not handled by the system. This is a wrong characteer input
      StatusBarPanel1.Text = "Please enter numeric value"
    End If
  End Sub
End Class
