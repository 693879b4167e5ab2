' Dialog for adding a regional tax (code and name) to a country's tax region, or renaming an
' existing one. ShowAdd or ShowEdit stores the country, region or tax and the mode in the form's
' fields before filling the combo boxes, because LoadTaxRegion reads those fields. The form is
' then shown modelessly. btnOK_Click validates the entry, writes the change straight into the
' domain objects, and closes and disposes the form.
Imports OTIISSystemLib

Public Class frmRegionalTax
    Inherits System.Windows.Forms.Form

    Private Enum Mode
        Add
        Edit
    End Enum

#Region " Member Variables "

    ''' <summary>
    ''' Set only by ShowAdd or ShowEdit; it decides how LoadTaxRegion selects a region, what
    ''' ValidateEntry checks and what btnOK_Click saves.
    ''' </summary>
    Private CurrentMode As Mode
    Private _TaxRegion As TaxRegion
    Private _Country As Country
    Private _RegionalTax As RegionalTax

#End Region

#Region " Constructor "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#End Region

#Region " Properties "

    Private ReadOnly Property SelectedTaxRegion() As TaxRegion
        Get
            ' Maps the combo position straight into _Country.TaxRegions, which holds because
            ' LoadTaxRegion adds the descriptions in that same order.
            Return _Country.TaxRegions(cboTaxRegion.SelectedIndex)
        End Get
    End Property

#End Region

#Region " Methods "

    Friend Sub ShowAdd(ByVal Country As Country, ByVal TaxRegion As TaxRegion)
        _Country = Country
        _TaxRegion = TaxRegion
        CurrentMode = Mode.Add
        LoadCountry()
        LoadTaxRegion()

        ' The new code is the last stored tax's code plus one. For example, with three entries
        ' where index 2 has code 7, the box shows 8.
        If (theSystem.RegionalTaxCodeCount <= 0) Then
            'The number of Regional Tax Codes and Names is zero
            'so the 1st code/name that will be added will be "1"
            txtTaxCode.Text = CStr(1)
        Else
            'Set TextBox to the NEXT number in sequence
            txtTaxCode.Text = CStr(theSystem.GetRegionalTax(theSystem.RegionalTaxCodeCount - 1).TaxCode + 1)
        End If

        'No editing for Tax Code 
        txtTaxCode.ReadOnly = True
        ' Read-only text boxes are shaded by default; forcing white keeps the box looking like the
        ' editable fields.
        txtTaxCode.BackColor = System.Drawing.Color.White
        txtTaxCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtTaxName.Text = String.Empty
        Me.StatusBarPanel1.Text = "Add a new tax region for this country"
        ' Show is modeless, so this returns at once; saving happens later in btnOK_Click.
        Me.Show()
    End Sub

    Friend Sub ShowEdit(ByVal Country As Country, ByVal RegionalTax As RegionalTax)
        _Country = Country
        _RegionalTax = RegionalTax
        ' The mode must be set before LoadTaxRegion, which reads _RegionalTax only in Edit mode.
        CurrentMode = Mode.Edit
        LoadCountry()
        LoadTaxRegion()
        txtTaxCode.Text = CStr(RegionalTax.TaxCode)
        'No editing for Tax Code 
        txtTaxCode.ReadOnly = True
        txtTaxCode.BackColor = System.Drawing.Color.White
        txtTaxCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtTaxName.Text = RegionalTax.Name
        Me.StatusBarPanel1.Text = "Edit regional tax"
        Me.Show()
    End Sub

    Private Sub LoadCountry()
        cboCountry.Items.Clear()
        ' The country is fixed by the caller, so it is shown alone and locked; with no country
        ' both combos stay empty.
        If (Not _Country Is Nothing) Then
            cboCountry.Items.Add(_Country.Description)
            cboCountry.SelectedIndex = 0
            cboCountry.Enabled = False
        End If
    End Sub

    Private Sub LoadTaxRegion()
        cboTaxRegion.Items.Clear()
        If (Not _Country Is Nothing) Then
            Dim taxRegion As TaxRegion
            For Each taxRegion In _Country.TaxRegions
                cboTaxRegion.Items.Add(taxRegion.Description)
            Next

            If (CurrentMode = Mode.Add) Then
                If (Not _TaxRegion Is Nothing) Then
                    ' Selection matches on description text, so the first region with an equal
                    ' description is chosen.
                    cboTaxRegion.SelectedItem = _TaxRegion.Description
                ElseIf (cboTaxRegion.Items.Count > 0) Then
                    cboTaxRegion.SelectedIndex = 0
                End If
            Else
                cboTaxRegion.SelectedItem = _RegionalTax.TaxRegion.Description
                ' In Edit mode the tax stays in its own region, so the region cannot be changed.
                cboTaxRegion.Enabled = False
            End If
        End If
    End Sub

#End Region

#Region " Event Handlers "

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If (ValidateEntry()) Then
            If (CurrentMode = Mode.Add) Then
                Me.SelectedTaxRegion.AddRegionalTax(CInt(txtTaxCode.Text), txtTaxName.Text)
            ElseIf (CurrentMode = Mode.Edit) Then
                ' Edit changes only the name; the code and region of the existing object are
                ' untouched.
                _RegionalTax.Name = txtTaxName.Text
            End If
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

#Region " Validation "

    Private Function ValidateEntry() As Boolean
        ' Checks run only in Add mode, so an edit accepts any name, including a blank one.
        If (CurrentMode = Mode.Add) Then
            If (SelectedTaxRegion Is Nothing) Then
                Me.StatusBarPanel1.Text = "Please select a tax region"
                cboTaxRegion.Focus()
                Return False
            End If

            ' Trimming rejects names made only of spaces.
            If (txtTaxName.Text.Trim.Length = 0) Then
                Me.StatusBarPanel1.Text = "Please enter tax code name"
                txtTaxName.Focus()
                Return False
            End If
        End If
        Return True
    End Function

#End Region

End Class
