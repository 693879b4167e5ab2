' Shows the account period status of sites for the current or previous month, with an optional
' country filter. ShowPeriodStatus fills the country list and then the period list. Selecting the
' first period raises the period combo's change event, which runs LoadView to query theSystem and
' bind the grid and the open and closed counts. After that, a change in either combo reruns
' LoadView with both current selections.
Imports OTIISSystemLib

Public Class frmAccoutPeriodStatus

    Dim theView As DataView
    Dim PeriodList As ArrayList

    ''' <summary>
    ''' Index 0 is the View All entry, so index n maps to Countries(n - 1); for example, index 3
    ''' gives Countries(2). Nothing means no country filter.
    ''' </summary>
    Private ReadOnly Property SelectedCountry() As Country
        Get
            If cboCountry.SelectedIndex > 0 Then
                Return CType(theSystem.Countries(cboCountry.SelectedIndex - 1), Country)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Friend Sub ShowPeriodStatus()
        LoadCountry()
        LoadPeriodList()
        StatusBarPanel1.Text = String.Empty
        MyBase.Show()
    End Sub

    Private Sub LoadCountry()
        cboCountry.Items.Clear()
        cboCountry.Items.Add("- View All - ")
        For Each theCountry As Country In theSystem.Countries
            cboCountry.Items.Add(theCountry.Description)
        Next
        cboCountry.SelectedIndex = 0
        ' The handler is attached only after SelectedIndex is set to 0, so filling the list does
        ' not run LoadView before a period exists.
        AddHandler cboCountry.SelectedIndexChanged, AddressOf cboCountry_SelectedIndexChanged
    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If cboCountry.SelectedIndex > -1 Then LoadView()
    End Sub

    Private Sub LoadPeriodList()
        PeriodList = New ArrayList
        ' A period code is the year followed by a two-digit month, so month 7 becomes 07.
        ' AddMonths(-1) rolls January back to December of the year before.
        PeriodList.Add(Today.Date.Year & Format(Today.Date.Month, "00"))
        PeriodList.Add(Today.AddMonths(-1).Date.Year & Format(Today.AddMonths(-1).Date.Month, "00"))
        For Each thePeriod As String In PeriodList
            cboPeriodCode.Items.Add(thePeriod)
        Next
        ' Setting the index raises SelectedIndexChanged, which performs the first LoadView.
        cboPeriodCode.SelectedIndex = 0
    End Sub

    Private Sub cboPeriodCode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPeriodCode.SelectedIndexChanged
        If cboPeriodCode.SelectedIndex > -1 Then LoadView()
    End Sub

    Private Sub LoadView()
        Dim thePeriod As String = CStr(cboPeriodCode.SelectedItem)
        ' With no country, the unfiltered overloads are used; otherwise each query is narrowed by
        ' CountryCode.
        If SelectedCountry Is Nothing Then
            theView = theSystem.GetAccountPeriodStatus(thePeriod)
            txtClosed.Text = CStr(theSystem.GetNoOfClosedPeriod(thePeriod))
            txtOpen.Text = CStr(theSystem.GetNoOfOpenPeriod(thePeriod))
        Else
            theView = theSystem.GetAccountPeriodStatus(thePeriod, SelectedCountry.CountryCode)
            txtClosed.Text = CStr(theSystem.GetNoOfClosedPeriod(thePeriod, SelectedCountry.CountryCode))
            txtOpen.Text = CStr(theSystem.GetNoOfOpenPeriod(thePeriod, SelectedCountry.CountryCode))
        End If
        dgAccoutPeriod.DataSource = theView
        StatusBarPanel1.Text = "No of Sites:" & CStr(theView.Count)
    End Sub

    Private Sub dgAccoutPeriod_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgAccoutPeriod.CurrentCellChanged
        ' Selecting the current row highlights the whole row, not just the clicked cell.
        If dgAccoutPeriod.CurrentRowIndex > -1 Then
            dgAccoutPeriod.Select(dgAccoutPeriod.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

End Class
