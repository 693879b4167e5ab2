' Lists the zones of one courier company and opens a zone form to add or edit one. Couriers from
' theSystem fill the combo box, and choosing one loads its zones into the grid through the
' DataView kept in theView. A selected grid row is wrapped as a CourierZone and passed to the edit
' form. One of the ShowZoneList overloads must be called to fill and show the form.
Imports OTIISSystemLib

Public Class frmSelectCourierZone

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Dim theView As DataView
    Dim _Courier As Courier
    Friend Sub ShowZoneList(ByVal Courier As Courier)
        ' The combo selection later replaces this courier, so it only decides which entry starts
        ' selected.
        _Courier = Courier
        ' Setting SelectedIndex inside the load raises SelectedIndexChanged, and that handler is
        ' what fills the grid.
        LoadCourier(_Courier)
        Me.Show()
        btnSelect.Focus()
    End Sub

    Friend Sub ShowZoneList()
        LoadCourier()
        StatusBar1.Panels(0).Text = "Select Courier Zone"
        Me.Show()
        btnSelect.Focus()
    End Sub

    Private Sub LoadCourier()
        Dim lintI As Integer
        'cbo Courier
        With theSystem
            For lintI = 0 To .CourierCount - 1
                cboCourier.Items.Add(.GetCourier(lintI).Name)
            Next
        End With
        If cboCourier.Items.Count > 0 Then cboCourier.SelectedIndex = 0
    End Sub

    Private Sub LoadCourier(ByVal _Courier As Courier)

        Dim lintI As Integer, llngCourierPos As Integer = -1
        'cbo Courier
        With theSystem
            For lintI = 0 To .CourierCount - 1
                cboCourier.Items.Add(.GetCourier(lintI).Name)
                ' Records the list position of the courier whose code matches the one passed in;
                ' it stays -1 when none matches.
                If _Courier.CourierCode = .GetCourier(lintI).CourierCode Then llngCourierPos = lintI
            Next
        End With
        If cboCourier.Items.Count > 0 Then
            ' With no match (-1), the first courier is selected; a match at position 0 also falls
            ' through to select 0.
            If llngCourierPos > 0 Then
                cboCourier.SelectedIndex = llngCourierPos
            Else
                cboCourier.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub cboCourier_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCourier.SelectedIndexChanged
        ' The combo index is used as the courier index because both lists are filled in the same
        ' loop order.
        _Courier = theSystem.GetCourier(cboCourier.SelectedIndex)
        StatusBar1.Panels(0).Text = ""
        If Not _Courier Is Nothing Then
            theView = _Courier.GetAllCourierZones
            dgCourierZone.DataSource = theView
            StatusBar1.Panels(0).Text = "Courier Company: " & _Courier.Name

        End If

    End Sub

    Private Sub dgCourierZone_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgCourierZone.CurrentCellChanged
        If dgCourierZone.CurrentRowIndex > -1 Then
            ' Highlights the whole row whenever the current cell moves.
            dgCourierZone.Select(dgCourierZone.CurrentRowIndex)
        End If

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frmAddCourierZone As New frmCourierZone
        frmAddCourierZone.MdiParent = Me.MdiParent
        Call frmAddCourierZone.ShowAdd(_Courier)
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgCourierZone.DoubleClick
        Dim frmEditCourierZone As frmCourierZone
        Dim _CourierZone As CourierZone
        If dgCourierZone.CurrentRowIndex > -1 Then
            frmEditCourierZone = New frmCourierZone
            With theView
                frmEditCourierZone.MdiParent = Me.MdiParent
                ' The grid row index is used as the DataView position, since the grid is bound to
                ' that same view.
                _CourierZone = New CourierZone(CType(.Item(dgCourierZone.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblCourierZoneRow))
                Call frmEditCourierZone.ShowEdit(_CourierZone)

            End With

        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
