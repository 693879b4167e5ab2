' Shows a modal dialog for moving suites of the current site between an available list and a
' proposed list, and writes the proposed list back to the enquiry book only when OK is pressed.
' Each list box is mirrored by an ArrayList of Suite objects, so list item i and array element i
' refer to the same suite. ShowSuiteSelection must run first, because it creates both arrays and
' fills them before the dialog opens.
Imports OTIISSystemLib

Partial Public Class frmEnquirySuite

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private _PackageNo As Integer
    Private _EnquiryBook As OTIISSystemLib.EnquiryBook
    ''' <summary>
    ''' Holds the available suites in the same order as LstSuite, so a selected index can be used
    ''' directly on this array.
    ''' </summary>
    Private ListSuiteArray As ArrayList
    Private ListProposedSuiteArray As ArrayList

    ''' <summary>
    ''' Fills both lists from the enquiry book, then blocks in ShowDialog until OK or Cancel closes
    ''' the form.
    ''' </summary>
    Friend Sub ShowSuiteSelection(ByVal EnquiryBook As EnquiryBook)
        _EnquiryBook = EnquiryBook
        ListSuiteArray = New ArrayList
        ListProposedSuiteArray = New ArrayList
        LoadAllSuites()
        Me.StatusBarPanel1.Text = "Select Suite for proposal document"
        Me.Text = "O.T.I.I.S - Suite Selection -"
        Me.LstSuite.Focus()
        Me.ShowDialog()

    End Sub
    Private Sub LoadAllSuites()


        Dim i As Integer
        Dim EnquiryBookSuiteSelection As EnquiryBookSuiteSelection
        Dim Suite As Suite

        ' Suites for which the enquiry book returns no selection go to the available list, and
        ' existing selections go to the proposed list.
        For i = 0 To CurrentSite.SuiteCount - 1
            Suite = CurrentSite.GetSuite(i)
            If _EnquiryBook.GetSuiteSelection(Suite.SuiteNo) Is Nothing Then
                Me.LstSuite.Items.Add(Suite.ToString)
                ListSuiteArray.Add(Suite)
            End If
        Next

        For i = 0 To _EnquiryBook.SuiteSelectionCount - 1
            EnquiryBookSuiteSelection = _EnquiryBook.GetSuiteSelection(i)
            Me.LstSelectedSuite.Items.Add(EnquiryBookSuiteSelection.Suite.ToString)
            ListProposedSuiteArray.Add(EnquiryBookSuiteSelection.Suite)
        Next

    End Sub

    ''' <summary>
    ''' For example, if the available list is [A,B,C] and index 1 is selected, B is appended to the
    ''' proposed list and the available list is rebuilt as [A,C], which keeps indices aligned with
    ''' ListSuiteArray.
    ''' </summary>
    Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click
        If Me.LstSuite.SelectedIndex <> -1 Then
            Dim Suite As Suite
            Suite = CType(ListSuiteArray(LstSuite.SelectedIndex), Suite)
            Me.LstSelectedSuite.Items.Add(Suite.ToString)
            ListProposedSuiteArray.Add(Suite)
            ListSuiteArray.RemoveAt(Me.LstSuite.SelectedIndex)
            Me.LstSuite.Items.Clear()
            For Each Suite In ListSuiteArray
                Me.LstSuite.Items.Add(Suite.ToString)
            Next
        End If
    End Sub

    Private Sub btnForwardAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForwardAll.Click
        ' Empties both sides first, so every site suite ends up proposed exactly once, in site
        ' order.
        Call ClearList()

        Dim i As Integer
        For i = 0 To CurrentSite.SuiteCount - 1
            Me.LstSelectedSuite.Items.Add(CurrentSite.GetSuite(i).ToString)
            ListProposedSuiteArray.Add(CurrentSite.GetSuite(i))
        Next i
    End Sub

    Private Sub btnBackAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackAll.Click
        ' Empties both sides, then returns every site suite to the available list.
        Call ClearList()


        Dim i As Integer
        Dim Suite As Suite
        For i = 0 To CurrentSite.SuiteCount - 1
            Suite = CurrentSite.GetSuite(i)
            Me.LstSuite.Items.Add(Suite.ToString)
            ListSuiteArray.Add(Suite)
        Next i

    End Sub
    Private Sub ClearList()
        ListProposedSuiteArray.Clear()
        Me.LstSelectedSuite.Items.Clear()

        ListSuiteArray.Clear()
        Me.LstSuite.Items.Clear()

    End Sub
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        If LstSelectedSuite.SelectedIndex <> -1 Then
            Dim Suite As Suite, ProposedSuite As Suite
            Suite = CType(ListProposedSuiteArray(LstSelectedSuite.SelectedIndex), Suite)
            Me.LstSuite.Items.Add(Suite)
            ListSuiteArray.Add(Suite)
            ListProposedSuiteArray.RemoveAt(Me.LstSelectedSuite.SelectedIndex)
            Me.LstSelectedSuite.Items.Clear()
            For Each ProposedSuite In ListProposedSuiteArray
                Me.LstSelectedSuite.Items.Add(ProposedSuite.ToString)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Closes without calling UpdateSuiteSelection, so the enquiry book keeps its earlier
    ''' selections.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        UpdateSuiteSelection()
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' First removes the selection for every suite of the site, then adds each proposed suite. The
    ''' guard skips a suite already re-added, so a duplicate in the proposed array still produces
    ''' one selection. For example, with site suites 1, 2 and 3 and a proposed list of [3,1], the
    ''' book ends up holding 3 and then 1.
    ''' </summary>
    Private Sub UpdateSuiteSelection()
        Dim ProposedSuite As Suite
        Dim i As Integer
        Dim RemoveList As New ArrayList

        For i = 0 To CurrentSite.SuiteCount - 1
            _EnquiryBook.RemoveSuiteSelection(CInt(CurrentSite.GetSuite(i).SuiteNo))
        Next i

        For Each ProposedSuite In ListProposedSuiteArray
            If _EnquiryBook.GetSuiteSelection(ProposedSuite.SuiteNo) Is Nothing Then
                _EnquiryBook.AddSuiteSelection(ProposedSuite)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Matches on SuiteNo only and returns the first proposed suite found, or Nothing if there is
    ''' no match.
    ''' </summary>
    Private Function GetProposedSuiteFromArray(ByVal SuiteNo As Integer, ByVal PackageNo As Integer) As Suite

        For Each Suite As Suite In ListProposedSuiteArray

            If Suite.SuiteNo = SuiteNo Then

                Return Suite

            End If
        Next

        Return Nothing

    End Function
End Class
