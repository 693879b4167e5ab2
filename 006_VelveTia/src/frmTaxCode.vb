Imports OTIISSystemLib

Public Class frmTaxCode
    Inherits System.Windows.Forms.Form

#Region "Varaibles declare"
    ''' <summary>
    ''' Set only by ShowEdit. It is Nothing in Add mode, so it is read only when Currentmode is
    ''' Edit.
    ''' </summary>
    Private _Tax As Tax
    Private CurrentIndex As Integer

    Private Enum Mode
        Add
        Edit
    End Enum
    'declare variable keep current form mode
    Private Currentmode As Mode
#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "Show Form"
    Friend Sub ShowAdd()
        'Set mode of the form
        Currentmode = Mode.Add

        'Clear Tax Code details
        txtTaxName.Text = ""
        txtDescription.Text = ""
        Call LoadCountryList()

        'Set status bar text
        Me.StatusBar1.Panels(0).Text = "Enter new Tax Code"

        'set Tax code value
        If theSystem.TaxCount > 0 Then
            ' The suggested code is the last tax's code plus one, so a last code of 7 gives 8. The
            ' user may change it, and ValidateEntry rejects a code already used in the chosen
            ' country.
            txtTaxCode.Text = CStr(theSystem.GetTax(theSystem.TaxCount - 1).TaxCode + 1)
        Else
            txtTaxCode.Text = CStr(1)
        End If
        chkRoundDown.Checked = False

        Show()
        'Set focus on txtTaxName
        txtTaxName.Focus()
    End Sub

    Friend Sub ShowEdit(ByVal aTax As Tax)
        'set Tax object
        _Tax = aTax

        'Set Form mode
        Currentmode = Mode.Edit

        'Set backgroud color for Tax Code text box
        txtTaxCode.ReadOnly = True
        txtTaxCode.BackColor = System.Drawing.Color.White
        txtTaxCode.BorderStyle = BorderStyle.FixedSingle

        'Load current Tax Code details
        txtTaxCode.Text = aTax.TaxCode
        txtTaxName.Text = aTax.TaxName
        txtDescription.Text = aTax.Description

        Call LoadCountryList()

        StatusBar1.Panels(0).Text = "Edit Tax Details"

        ' This must follow LoadCountryList, because selecting the country there sets the level to
        ' TaxCount + 1. This line puts back the stored level.
        txtTaxLevel.Text = CStr(aTax.TaxLevels)
        txtTaxLevel.ReadOnly = True

        'Set backgroud color for Tax Level text box
        txtTaxLevel.BackColor = System.Drawing.Color.White
        txtTaxLevel.BorderStyle = BorderStyle.FixedSingle

        'This action are disabled
        cboCountry.Enabled = False

        'set chkRoundDown
        chkRoundDown.Checked = aTax.TaxRoundDown
        Show()
        txtTaxName.Focus()
    End Sub
#End Region

#Region "Control events"

    Private Sub LoadCountryList()
        Dim i As Integer
        Dim IndexofSelected As Integer
        Dim aCountry As Country

        'Add Country Collection listing to combo box
        For i = 0 To theSystem.CountryCount - 1
            aCountry = theSystem.GetCountry(i)
            ' A combo index matches the index in theSystem's country list, and the handlers rely
            ' on this to look up the country.
            cboCountry.Items.Add(aCountry.Description)

            If Currentmode = Mode.Edit Then
                'find the index of current country
                If aCountry.CountryCode = _Tax.CountryCode Then
                    ' If no country matches, IndexofSelected stays 0 and the first country is
                    ' selected.
                    IndexofSelected = i
                End If
            End If
        Next

        If Currentmode = Mode.Add Then
            ' This raises SelectedIndexChanged, which fills txtTaxLevel. It requires at least one
            ' country in the list.
            cboCountry.SelectedIndex = 0
            CurrentIndex = 0
        Else
            'load cboCountry with the index of the current country
            cboCountry.SelectedIndex = IndexofSelected
        End If

    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        Dim aCountry As Country
        Dim nextLevel As Integer

        CurrentIndex = cboCountry.SelectedIndex
        aCountry = theSystem.GetCountry(cboCountry.SelectedIndex)
        ' A country that already has 2 taxes gets level 3.
        nextLevel = aCountry.TaxCount + 1
        txtTaxLevel.Text = CStr(nextLevel)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'close form
        Me.Close()
        Me.Dispose()
    End Sub


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim aCountry As Country

        'Check information entry
        If ValidateEntry() Then

            If Currentmode = Mode.Add Then
                'Get the current country object
                aCountry = theSystem.GetCountry(cboCountry.SelectedIndex)

                'Add new Tax record to collection
                aCountry.AddTax(CInt(txtTaxCode.Text.Trim), txtTaxName.Text.Trim, txtDescription.Text, CInt(txtTaxLevel.Text.Trim), chkRoundDown.Checked)
            ElseIf Currentmode = Mode.Edit Then
                ' Set Tax details
                With _Tax
                    ' Only name, description and round-down can be edited. Code, level and country
                    ' stay as stored.
                    .TaxName = txtTaxName.Text.Trim
                    .Description = txtDescription.Text
                    .TaxRoundDown = chkRoundDown.Checked
                End With
            End If

            'close form
            Me.Close()
            ' The form is shown modeless with Show(), so it is disposed here after closing.
            Me.Dispose()
        End If

    End Sub
#End Region

#Region "Validate Entry function"
    Private Function ValidateEntry() As Boolean
        Dim TaxCodeNumber As Double
        Dim TaxLevelNumber As Double
        Dim aCode As Tax
        Dim aCountry As Country

        'Validate Tax Code
        If Not IsNumeric(txtTaxCode.Text) Then
            Me.StatusBar1.Panels(0).Text = "Please enter positive integer value"
            txtTaxCode.Focus()
            Return False
        End If

        ' IsNumeric accepts decimals and they are rounded as CInt does, so "3.5" becomes 4 and "0.4"
        ' becomes 0, which is then rejected.
        TaxCodeNumber = Math.Round(CDbl(txtTaxCode.Text))

        If TaxCodeNumber <= 0 OrElse TaxCodeNumber > Integer.MaxValue Then
            Me.StatusBar1.Panels(0).Text = "Please enter positive integer value"
            txtTaxCode.Focus()
            Return False
        End If

        'Validate Tax Level
        If Not IsNumeric(txtTaxLevel.Text) Then
            Me.StatusBar1.Panels(0).Text = "Please enter positive integer value"
            txtTaxLevel.Focus()
            Return False
        End If

        TaxLevelNumber = Math.Round(CDbl(txtTaxLevel.Text))

        If TaxLevelNumber <= 0 OrElse TaxLevelNumber > Integer.MaxValue Then
            Me.StatusBar1.Panels(0).Text = "Please enter positive integer value"
            txtTaxLevel.Focus()
            Return False
        End If

        aCountry = theSystem.GetCountry(Me.cboCountry.SelectedIndex)
        If Me.Currentmode = Mode.Add Then
            'Get current Tax
            aCode = aCountry.GetTax(Me.txtTaxCode.Text.Trim.ToUpper)
            If Not aCode Is Nothing Then
                Me.StatusBar1.Panels(0).Text = "This Tax Code is already in use"
                txtTaxCode.Focus()
                Return False
            End If
        End If

        Return True
    End Function
#End Region

    Private Sub txtTaxLevel_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTaxCode.KeyPress, txtTaxLevel.KeyPress

        ValidateIntegerKeyPress(sender, e)
        If e.Handled Then
            Me.StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

End Class
