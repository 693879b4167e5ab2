' Form for copying item data from one active site to another within a chosen country: either
' available items or D&T manual items, depending on which Show method opened it. Either Show
' method sets CurrentMode and fills the country list. Selecting a country rebuilds _SiteList from
' every city and location, and both site combos are filled from it in the same order. On OK,
' ValidateEntry maps the combo indices back into _SiteList to set FromSite and ToSite. After the
' user confirms, CurrentMode decides which copy call runs on FromSite.
Partial Public Class frmCopyAvailableItem
    Inherits System.Windows.Forms.Form


    Private Enum Mode
        AvailableItem
        DTManualItem
    End Enum

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Sorted active sites of the selected country; entry N matches item N in both cboFrom and
    ''' cboTo, which ValidateEntry relies on.
    ''' </summary>
    Private _SiteList As ArrayList
    Private FromSite, ToSite As OTIISSystemLib.Site
    Private CurrentMode As Mode
    Friend Sub ShowCopyDTManualItems()
        CurrentMode = Mode.DTManualItem
        Me.Text = "O.T.I.I.S - Copy D&T Item -"
        ' Selecting the first country inside LoadCountry raises SelectedIndexChanged, so both site
        ' combos are filled before the form is shown.
        LoadCountry()
        Me.StatusBarPanel1.Text = ""
        Me.Show()
    End Sub
    Friend Sub ShowCopySite()
        CurrentMode = Mode.AvailableItem
        LoadCountry()
        Me.StatusBarPanel1.Text = String.Empty
        Me.Show()
    End Sub

    Private Sub LoadCountry()
        Dim ctr As Integer
        ' Combo positions match country indices in theSystem, so LoadSite can fetch the country
        ' back with GetCountry(SelectedIndex).
        For ctr = 0 To theSystem.CountryCount - 1
            cboCountry.Items.Add(theSystem.GetCountry(ctr).Description)
        Next
        If cboCountry.Items.Count > 0 Then
            cboCountry.SelectedIndex = 0
        End If

    End Sub


    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        If cboCountry.SelectedIndex > -1 Then
            LoadSite()
        End If
    End Sub
    Private Sub LoadSite()
        Dim lstLocation As OTIISSystemLib.Location
        Dim lstCountry As OTIISSystemLib.Country
        Dim lstCity As OTIISSystemLib.City
        Dim ctrCity, ctrLocation, ctrSite As Integer
        ' Rebuilt on every country change so sites from the previous country are dropped; cboTo is
        ' cleared later in LoadCopyTo.
        _SiteList = New ArrayList
        cboFrom.Items.Clear()
        lstCountry = theSystem.GetCountry(Me.cboCountry.SelectedIndex)
        For ctrCity = 0 To lstCountry.CityCount - 1
            lstCity = lstCountry.GetCity(ctrCity)
            For ctrLocation = 0 To lstCity.LocationCount - 1
                lstLocation = lstCity.GetLocation(ctrLocation)
                For ctrSite = 0 To lstLocation.SiteCount - 1
                    ' Inactive sites are skipped, so they never appear in either combo.
                    If lstLocation.GetSite(ctrSite).ActiveSite Then
                        _SiteList.Add(lstLocation.GetSite(ctrSite))
                    End If
                Next
            Next
        Next
        ' Sorting uses the Site type's own comparison and happens before either combo is filled,
        ' keeping combo indices aligned with _SiteList.
        _SiteList.Sort()
        LoadCopyFrom()
        LoadCopyTo()
    End Sub


    Private Sub LoadCopyFrom()
        Dim ctr As Integer
        Dim lstSite As OTIISSystemLib.Site
        For ctr = 0 To _SiteList.Count - 1
            lstSite = CType(_SiteList(ctr), OTIISSystemLib.Site)
            cboFrom.Items.Add(lstSite.SiteName)
        Next
        If cboFrom.Items.Count > 0 Then
            cboFrom.SelectedIndex = 0
        End If
        ' With no active sites the combo stays empty and disabled, and ValidateEntry then rejects
        ' it because SelectedIndex remains -1.
        cboFrom.Enabled = cboFrom.Items.Count > 0

    End Sub
    Private Sub LoadCopyTo()
        Dim ctr As Integer
        Dim lstSite As OTIISSystemLib.Site
        cboTo.Items.Clear()
        For ctr = 0 To _SiteList.Count - 1
            lstSite = CType(_SiteList(ctr), OTIISSystemLib.Site)
            cboTo.Items.Add(lstSite.SiteName)
        Next
        If cboTo.Items.Count > 0 Then
            cboTo.SelectedIndex = 0
        End If
        cboTo.Enabled = cboTo.Items.Count > 0
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            Try

                If OTIISMessageBox.Show("Are you sure you wish to copy the item data? This action cannot be canceled once completed." & vbNewLine & vbNewLine & _
                                  "Copy From : " & FromSite.SiteName & vbNewLine & _
                                  "Copy to   : " & ToSite.SiteName, "Submit Current Rate", _
                                  MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    Me.Cursor = Cursors.WaitCursor
                    ' The mode was set by ShowCopySite or ShowCopyDTManualItems; it decides which
                    ' copy runs against the target SiteID.
                    Select Case CurrentMode
                        Case Mode.AvailableItem
                            FromSite.CopyAvailableItem(ToSite.SiteID)
                        Case Mode.DTManualItem
                            FromSite.CopyDTManualItem(ToSite.SiteID)
                    End Select

                    OTIISMessageBox.Show("All allocated items have been copied successfully" & vbNewLine & "You need to refresh data to use the copied ones", "Copy Completed", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If

            Catch ex As Exception
                ' Any exception from the copy is reported here, and the Finally block still
                ' restores the cursor.
                OTIISMessageBox.Show(ex.Message & vbNewLine & "Please contact your local support team for more details", "Data Archiving Failed", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    Private Function ValidateEntry() As Boolean
        If cboFrom.SelectedIndex <= -1 Then
            Me.StatusBarPanel1.Text = "Please select the site to copy from"
            cboFrom.Focus()
            Return False
        ElseIf cboTo.SelectedIndex <= -1 Then
            Me.StatusBarPanel1.Text = "Please select the target site"
            cboTo.Focus()
            Return False
        End If
        ' Index lookup works because both combos mirror _SiteList; for example, picking the third
        ' entry in cboTo gives _SiteList(2).
        FromSite = CType(_SiteList.Item(cboFrom.SelectedIndex), OTIISSystemLib.Site)
        ToSite = CType(_SiteList.Item(cboTo.SelectedIndex), OTIISSystemLib.Site)
        ' Sites are compared by SiteID, so choosing the same entry in both combos is refused
        ' before any confirmation appears.
        If FromSite.SiteID = ToSite.SiteID Then
            Me.StatusBarPanel1.Text = "Cannot copy to the same site"
            cboTo.Focus()
            Return False
        End If
        Return True

    End Function

End Class
