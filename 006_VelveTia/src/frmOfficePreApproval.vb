' Runs a modal dialog that either creates a new office pre-approval under a Country or edits an
' existing one. ShowAdd or ShowEdit first stores the mode and the target object, then fills the
' three combo boxes, and only then opens the dialog. OK runs ValidateEntry, which stops at the
' first failing check. If every check passes, Add mode asks the Country to create the record,
' while Edit mode writes the values back into the existing object and stamps the current user as
' approver. Combo positions map to values: factor items 1–5, term items 1–12 months, and status
' index 0 means Active.
Imports OTIISSystemLib

Public Class frmOfficePreApproval

    Private Enum Mode
        Add
        Edit
    End Enum
    ''' <summary>
    ''' Set before the loaders run, because LoadFactor, LoadDiscountTerm and LoadStatus read it and,
    ''' in Edit mode, also read _OfficePreApproval.
    ''' </summary>
    Private CurrentMode As Mode

    ''' <summary>
    ''' Assigned only by ShowEdit, while _Country is assigned only by ShowAdd.
    ''' </summary>
    Private _OfficePreApproval As OfficePreApproval
    Private _Country As Country

    ''' <summary>
    ''' Index 0 gives factor 1 and index 4 gives factor 5, matching the items that LoadFactor adds.
    ''' </summary>
    Private ReadOnly Property SelectedFactor() As Integer
        Get
            Return cboFactor.SelectedIndex + 1
        End Get
    End Property

    ''' <summary>
    ''' Index 0 gives 1 month and index 11 gives 12 months.
    ''' </summary>
    Private ReadOnly Property SelectedDiscountTerm() As Integer
        Get
            Return cboTerm.SelectedIndex + 1
        End Get
    End Property

    ''' <summary>
    ''' True means Active, because LoadStatus places "- Active -" at index 0.
    ''' </summary>
    Private ReadOnly Property SelectedStatus() As Boolean
        Get
            Return cboStatus.SelectedIndex = 0
        End Get
    End Property

    ''' <summary>
    ''' ShowDialog blocks until the form closes, so the caller resumes only after OK or Cancel.
    ''' </summary>
    Friend Overloads Sub ShowAdd(ByVal Country As Country)

        _Country = Country
        CurrentMode = Mode.Add
        txtAuthCode.Text = String.Empty
        txtDiscountRate.Text = String.Empty
        LoadFactor()
        LoadDiscountTerm()
        StatusBarPanel1.Text = String.Empty
        StatusBarPanel2.Text = "Approver:" + CurrentUser.Username
        LoadStatus()
        txtAuthCode.Focus()
        ShowDialog()

    End Sub

    ''' <summary>
    ''' The authorisation code is made read-only and dropped from the tab order, so only rate, term,
    ''' factor and status can change.
    ''' </summary>
    Friend Overloads Sub ShowEdit(ByVal OfficePreApproval As OfficePreApproval)

        CurrentMode = Mode.Edit

        _OfficePreApproval = OfficePreApproval
        txtAuthCode.ReadOnly = True
        txtAuthCode.BorderStyle = BorderStyle.FixedSingle
        txtAuthCode.TabStop = False


        With _OfficePreApproval
            txtAuthCode.Text = .AuthCode
            txtDiscountRate.Text = .DiscountRate
            StatusBarPanel2.Text = "Approver:" + .Approver
        End With
        LoadFactor()
        LoadDiscountTerm()
        StatusBarPanel1.Text = String.Empty
        LoadStatus()
        txtDiscountRate.Focus()
        ShowDialog()

    End Sub

    Private Sub LoadFactor()

        Dim Index As Integer
        Dim Found As Integer = -1
        ' For example, a stored factor of 3 gives Found = 2, which selects item "3". In Add mode,
        ' or when the stored value is outside 1–5, the first item is selected.
        For Index = 0 To 4
            cboFactor.Items.Add(Index + 1)
            If CurrentMode = Mode.Edit AndAlso _OfficePreApproval.Factor = Index + 1 Then
                Found = Index
            End If
        Next
        If Found > -1 Then
            cboFactor.SelectedIndex = Found
        Else
            cboFactor.SelectedIndex = 0
        End If

    End Sub

    Private Sub LoadDiscountTerm()
        Dim Index As Integer
        Dim Found As Integer = -1
        ' Adds items "1 month" to "12 month". A stored term of 6 selects index 5.
        For Index = 0 To 11
            cboTerm.Items.Add(Index + 1 & " month")
            If CurrentMode = Mode.Edit AndAlso _OfficePreApproval.DiscountTerm = Index + 1 Then
                Found = Index
            End If
        Next
        If Found > -1 Then
            cboTerm.SelectedIndex = Found
        Else
            cboTerm.SelectedIndex = 0
        End If
    End Sub

    Private Sub LoadStatus()

        cboStatus.Items.Add("- Active -")
        cboStatus.Items.Add("- Inactive -")
        cboStatus.SelectedIndex = 0
        ' In Edit mode, a stored status of False selects Inactive.
        If CurrentMode = Mode.Edit AndAlso Not _OfficePreApproval.Status Then
            cboStatus.SelectedIndex = 1
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Close()
        Dispose()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If ValidateEntry() Then
            If CurrentMode = Mode.Add Then
                ' The authorisation code is trimmed here, and the discount rate is passed on as
                ' the raw text.
                _Country.AddOfficePreApproval(txtAuthCode.Text.Trim, txtDiscountRate.Text, SelectedFactor, SelectedDiscountTerm, SelectedStatus)
            ElseIf CurrentMode = Mode.Edit Then
                ' Changes the caller's object in place, so Cancel leaves it untouched.
                With _OfficePreApproval
                    .DiscountRate = txtDiscountRate.Text
                    .DiscountTerm = SelectedDiscountTerm
                    .Factor = SelectedFactor
                    .Status = SelectedStatus
                    .Approver = CurrentUser.Username
                End With
            End If
            ' When validation fails, the form stays open with the message in the status bar.
            Close()
            Dispose()
        End If

    End Sub

    Private Function ValidateEntry() As Boolean

        ' The duplicate-code check applies only in Add mode, since the code cannot change in Edit
        ' mode.
        If CurrentMode = Mode.Add AndAlso txtAuthCode.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter Authorisation Code"
            txtAuthCode.SelectAll()
            txtAuthCode.Focus()
            Return False

        ElseIf CurrentMode = Mode.Add AndAlso _Country.GetOfficePreApproval(txtAuthCode.Text) IsNot Nothing Then
            StatusBarPanel1.Text = "This authorisation code is already in use in the system"
            txtAuthCode.SelectAll()
            txtAuthCode.Focus()
            Return False

        ElseIf Not IsNumeric(txtDiscountRate.Text) Then
            StatusBarPanel1.Text = "Invalid value for discount rate."
            txtDiscountRate.SelectAll()
            txtDiscountRate.Focus()
            Return False

        ElseIf Val(txtDiscountRate.Text) >= 1 OrElse Val(txtDiscountRate.Text) <= 0 Then
            StatusBarPanel1.Text = "Discount rate value must be more than 0 and less than 1"
            txtDiscountRate.SelectAll()
            txtDiscountRate.Focus()
            Return False

        ElseIf cboTerm.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select discount term"
            cboTerm.SelectAll()
            cboTerm.Focus()
            Return False

        ElseIf cboFactor.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select factor for this approval code"
            cboTerm.SelectAll()
            cboTerm.Focus()
            Return False

        Else
            Return True
        End If

    End Function

    Private Sub txtDiscountRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDiscountRate.KeyPress

        ' In WinForms, setting e.Handled suppresses the typed character, so a rejected key also
        ' shows a hint.
        ValidateDecimalKeyPress(sender, e, True)
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If

    End Sub

End Class
