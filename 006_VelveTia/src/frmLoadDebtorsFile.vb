' Lets the user pick a period and a franchise site, then shows that site's group account summary
' for the period, or builds a new summary by having the site parse a chosen text file, and finally
' saves it. ShowLoadDebtorsData must run first, because it fills the period and site lists that
' the event handlers read. _NonOtiisGroupAccountSummary holds the summary currently on screen. It
' is replaced when the period changes or a file is parsed, and btnSave_Click reads it. The Save
' button is enabled only while a summary that can still be stored is shown.
Imports OTIISSystemLib
Imports ElmeZo
Public Class frmLoadDebtorsFile

    ''' <summary>
    ''' Period codes are the year followed by a two-digit month, newest first.
    ''' </summary>
    Private _PeriodList As ArrayList
    ''' <summary>
    ''' Indexes match cboSite items one to one, because SelectedSite looks a site up by the combo's
    ''' SelectedIndex.
    ''' </summary>
    Private _SiteList As ArrayList
    ''' <summary>
    ''' Nothing means no summary is loaded, and the text boxes then show dashes.
    ''' </summary>
    Private _NonOtiisGroupAccountSummary As NonOtiisGroupAccountSummary

    Private ReadOnly Property SelectedPeriodCode() As String
        Get
            Return cboPeriod.SelectedItem
        End Get
    End Property

    Private ReadOnly Property SelectedSite() As Site
        Get
            ' OrElse checks the selection first, so _SiteList is not touched while no site is
            ' selected. That happens on the first show, when LoadPeriodCode raises the period
            ' event before the sites are loaded.
            If cboSite.SelectedIndex <= -1 OrElse _SiteList.Count = 0 Then
                Return Nothing
            Else
                Return CType(_SiteList(cboSite.SelectedIndex), Site)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedGroupAccountSummary() As NonOtiisGroupAccountSummary
        Get
            Return _NonOtiisGroupAccountSummary
        End Get
    End Property

    Friend Sub ShowLoadDebtorsData()
        btnSave.Enabled = False
        txtFileName.Text = String.Empty
        ' ResetFileds also puts a dash into txtFileName, so the file box shows "-" after this
        ' call.
        ResetFileds()
        ' Periods are loaded before sites. Selecting period 0 raises
        ' cboPeriod_SelectedIndexChanged, which fetches data only if a site is already selected.
        LoadPeriodCode()
        LoadFranchiseSite()
        StatusBarPanel1.Text = String.Empty
        Show()
    End Sub

    Private Sub ResetFileds()
        txtBar.Text = "-"
        txtBoardroom.Text = "-"
        txtCarPark.Text = "-"
        txtCourier.Text = "-"
        txtFileName.Text = "-"
        txtOutGoing.Text = "-"
        txtPhone.Text = "-"
        txtPhoneUsage.Text = "-"
        txtPhotocopying.Text = "-"
        txtPost.Text = "-"
        txtRent.Text = "-"
        txtSecurity.Text = "-"
        txtServices.Text = "-"
        txtStationery.Text = "-"
        txtSubTotal.Text = "-"
        txtSundry.Text = "-"
        txtTax.Text = "-"
        txtTotal.Text = "-"
        txtTypingService.Text = "-"
        txtGrandTotal.Text = "-"
    End Sub

    Private Sub SetFileds()
        ' Needs a non-null summary; each value is shown through its implicit text conversion.
        txtBar.Text = SelectedGroupAccountSummary.Bar
        txtBoardroom.Text = SelectedGroupAccountSummary.Boardroom
        txtCarPark.Text = SelectedGroupAccountSummary.CarPark
        txtCourier.Text = SelectedGroupAccountSummary.Courier
        txtOutGoing.Text = SelectedGroupAccountSummary.OutGoing
        txtPhone.Text = SelectedGroupAccountSummary.Phone
        txtPhoneUsage.Text = SelectedGroupAccountSummary.PhoneUsage
        txtPhotocopying.Text = SelectedGroupAccountSummary.Photocopying
        txtPost.Text = SelectedGroupAccountSummary.Post
        txtRent.Text = SelectedGroupAccountSummary.SuiteRent
        txtSecurity.Text = SelectedGroupAccountSummary.Security
        txtServices.Text = SelectedGroupAccountSummary.Services
        txtStationery.Text = SelectedGroupAccountSummary.Stationery
        txtSubTotal.Text = SelectedGroupAccountSummary.SubTotal
        txtSundry.Text = SelectedGroupAccountSummary.Sundry
        txtTax.Text = SelectedGroupAccountSummary.Tax
        txtTotal.Text = SelectedGroupAccountSummary.Total
        txtGrandTotal.Text = SelectedGroupAccountSummary.GrandTotal
        txtTypingService.Text = SelectedGroupAccountSummary.TypingService
    End Sub

    Private Sub LoadPeriodCode()
        LoadPeriodList()
        cboPeriod.Items.Clear()
        For index As Integer = 0 To _PeriodList.Count - 1
            cboPeriod.Items.Add(CType(_PeriodList(index), String))
        Next
        ' Index 0 is the current month, so each show starts on the newest period.
        cboPeriod.SelectedIndex = 0
    End Sub

    Private Sub LoadPeriodList()
        _PeriodList = New ArrayList
        ' AddMonths handles the year rollover; a January date gives the current year's 01, then
        ' the previous year's 12 and 11.
        Dim theDate As Date = Today.Date
        For i As Integer = 0 To 2
            _PeriodList.Add(theDate.Year & Format(theDate.Month, "00"))
            theDate = theDate.AddMonths(-1)
        Next
    End Sub

    Private Sub cboPeriod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPeriod.SelectedIndexChanged
        ' The summary is fetched only when the period changes; picking another site does not
        ' refresh it here.
        If cboPeriod.SelectedIndex > -1 AndAlso Not SelectedSite Is Nothing Then
            _NonOtiisGroupAccountSummary = SelectedSite.GetGroupComparisonData(SelectedPeriodCode)
            ' A Nothing result is treated as no stored summary for this site and period.
            If SelectedGroupAccountSummary Is Nothing Then
                btnSave.Enabled = False
                ResetFileds()
            Else
                SetFileds()
                ' A summary already marked as saved is shown read-only by leaving Save disabled.
                btnSave.Enabled = Not SelectedGroupAccountSummary.HasAlreadySaved
            End If
        End If
    End Sub

    Private Sub LoadFranchiseSite()
        _SiteList = theSystem.GetFranchiseSites

        For Each aSite As Site In _SiteList
            cboSite.Items.Add(aSite.SiteName)
        Next
        If cboSite.Items.Count > 0 Then
            cboSite.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnOpenFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenFile.Click
        If SelectedSite Is Nothing Then
            StatusBarPanel1.Text = "Please select site first"
            Return
        End If

        Dim aOpenFileDialog As New OpenFileDialog
        aOpenFileDialog.Filter = "text files (*.txt)|*.txt"
        aOpenFileDialog.FilterIndex = 2
        aOpenFileDialog.RestoreDirectory = True

        If aOpenFileDialog.ShowDialog() = DialogResult.OK Then
            If aOpenFileDialog.CheckFileExists Then
                Try
                    ' The file is parsed only after confirmation; a No answer leaves the form
                    ' unchanged.
                    If OTIISMessageBox.Show("Are you sure to parse data for " & SelectedSite.SiteName & " ?", "Parse Debtors Data", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                        Cursor = Cursors.WaitCursor
                        txtFileName.Text = aOpenFileDialog.FileName
                        ' If parsing throws, this assignment does not happen, so the earlier
                        ' summary and the Save button state stay as they were.
                        _NonOtiisGroupAccountSummary = SelectedSite.ProcessNonOtiisGASData(aOpenFileDialog.FileName, SelectedPeriodCode)
                        SetFileds()
                        ' Unlike a period change, a freshly parsed summary always enables Save
                        ' without checking HasAlreadySaved.
                        btnSave.Enabled = True
                        OTIISMessageBox.Show("Debtors Data File has been loaded successfully", "Load Debtos Data File")
                    End If
                Catch ex2 As InvalidDebtorFileFormatException
                    OTIISMessageBox.Show(ex2.Message, "Invalid File", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    LogErr(ex2.ToString)
                Catch ex As Exception
                    OTIISMessageBox.Show(ex.Message, "Error in Loading Debtors File", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    LogErr(ex.ToString)
                Finally
                    ' Restores the cursor on every path, including errors and a No answer.
                    Cursor = Cursors.Default
                End Try
            Else
                OTIISMessageBox.Show("File was not found", "File Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        ' The form is disposed after closing, so this instance cannot be shown again.
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' With no summary loaded, the form closes without prompting.
        If Not SelectedGroupAccountSummary Is Nothing Then
            Dim answer As DialogResult = OTIISMessageBox.Show("Are you sure you wish to upload this Debtors data to O.T.I.I.S?", "Load Debtos Data File", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            ' Cancel keeps the form open; No closes it without saving; Yes saves and then closes.
            ' If SaveData throws, the form stays open.
            If answer = DialogResult.Cancel Then Return

            If answer = DialogResult.Yes Then
                SelectedGroupAccountSummary.SaveData()
                OTIISMessageBox.Show("Debtors Data has been uploaded successfully", "Save Debtos Data ")
            End If
        End If

        Me.Close()
        Me.Dispose()
    End Sub
End Class
