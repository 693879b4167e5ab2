''' <summary>
''' A form that lists hot-desk packages in a grid, filtered by a country combo box, and opens a
''' package form to add or edit one. ShowPackage must be called to set it up: it applies the site
''' culture to the grid's text columns, fills the combo and shows the form. Combo entry 0 means all
''' countries, so each country sits one position higher in the combo than in _CountryList. Changing
''' the combo rebinds the grid to a new DataView, and the view's row count feeds the status bar.
''' Select and double-click build a package from the grid's current row of that view.
''' </summary>
Public Class frmSelectHottdeskPackage

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private WithEvents theView As System.Data.DataView
    ''' <summary>
    ''' Holds the countries in the same order as the combo's entries after the first, so list index
    ''' equals combo index minus one.
    ''' </summary>
    Private _CountryList As ArrayList

    Friend Sub ShowPackage()

        FormatDataGrid()

        txtCriteria.Text = String.Empty
        LoadCountry()
        Me.Show()


    End Sub


    Private Sub LoadCountry()

        Dim ctr As Integer
        Dim theCountry As OTIISSystemLib.Country

        cboCountry.Items.Clear()

        _CountryList = New ArrayList

        cboCountry.Items.Add("- View All -")
        For ctr = 0 To theSystem.CountryCount - 1
            theCountry = theSystem.GetCountry(ctr)
            cboCountry.Items.Add(theCountry.Description)
            _CountryList.Add(theCountry)
        Next

        If cboCountry.Items.Count > 0 Then
            ' Setting index 0 raises SelectedIndexChanged, which binds the grid to every package.
            cboCountry.SelectedIndex = 0
        End If

    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        If cboCountry.SelectedIndex > -1 Then
            If cboCountry.SelectedIndex = 0 Then
                theView = theSystem.GetAllHottdeskPackage
            Else
                Dim theCountry As OTIISSystemLib.Country
                ' For example, combo index 3 maps to _CountryList(2).
                theCountry = CType(_CountryList(cboCountry.SelectedIndex - 1), OTIISSystemLib.Country)
                theView = theCountry.GetAllHottdeskPackage
            End If

            dgPackage.DataSource = theView
            ' theView is declared WithEvents, so later changes to this view's list refresh the
            ' count through theView_ListChanged.
            StatusBarPanel1.Text = "No of Package : " & theView.Count
        End If
    End Sub


    Private Sub FormatDataGrid()
        Dim objGridTableStyle As DataGridTableStyle
        Dim objGridColumnStyle As Object

        For Each objGridTableStyle In Me.dgPackage.TableStyles
            For Each objGridColumnStyle In objGridTableStyle.GridColumnStyles
                If TypeOf objGridColumnStyle Is DataGridTextBoxColumn Then
                    CType(objGridColumnStyle, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                End If

            Next
        Next

    End Sub

    Private Sub dgPackage_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgPackage.CurrentCellChanged
        If dgPackage.CurrentRowIndex > -1 Then
            ' Highlights the whole row so the visible selection matches the row that Select opens.
            dgPackage.Select(dgPackage.CurrentRowIndex)
        End If
    End Sub

    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        If Not theView Is Nothing Then
            StatusBarPanel1.Text = "No of Package:" & theView.Count
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim theForm As New frmHottdeskPackage
        theForm.MdiParent = Me.MdiParent
        ' Index 0 is the all-countries entry, which has no country, so the add form is opened
        ' without one.
        If cboCountry.SelectedIndex > 0 Then
            theForm.ShowAdd(CType(_CountryList(cboCountry.SelectedIndex - 1), OTIISSystemLib.Country))
        Else
            theForm.ShowAdd()
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgPackage.DoubleClick
        Dim thePackage As OTIISSystemLib.HottdeskPackage
        If dgPackage.CurrentRowIndex > -1 Then
            Dim theForm As New frmHottdeskPackage
            theForm.MdiParent = Me.MdiParent
            ' CurrentRowIndex is a position in the bound view, so the row is read through theView
            ' and then cast to the typed package row.
            thePackage = New OTIISSystemLib.HottdeskPackage(CType(theView(dgPackage.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblHottdeskPackageRow))
            theForm.ShowEdit(thePackage)
        End If
    End Sub

End Class
