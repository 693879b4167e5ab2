' Lists the courier companies in a combo box and shows the selected courier's weight entries in a
' grid, opening a separate editor form to add or edit them. A caller opens the form through one of
' the ShowWeightList overloads, which fill the combo box and choose an initial courier. Setting
' the combo selection raises its change event, which stores the current courier and binds the grid
' to that courier's weight view. The add and edit buttons depend on that stored courier and view.
#Region " Imports "

Imports OTIISSystemLib.Constant
Imports OTIISSystemLib.Error

#End Region

Partial Public Class frmSelectCourierWeight
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#Region " My Global Variables "

    ''' <summary>
    ''' Bound to the grid, so grid row indexes are resolved against it when a weight is opened for
    ''' editing.
    ''' </summary>
    Dim theView As DataView
    Private _Courier As OTIISSystemLib.Courier

#End Region

#Region " Form Load "

    ''' <summary>
    ''' Preselects the courier with a matching code, or the first courier when none matches.
    ''' </summary>
    Friend Sub ShowWeightList(ByVal Courier As OTIISSystemLib.Courier)
        _Courier = Courier
        LoadCourier(_Courier)
        Me.Show()
        btnSelect.Focus()
    End Sub

    Friend Sub ShowWeightList()
        LoadCourier()
        ' LoadCourier closes and disposes the form when no couriers exist, so the form must not be
        ' shown afterwards.
        If Me.IsDisposed Then Exit Sub
        Me.Show()
        btnSelect.Focus()
    End Sub

    Private Sub LoadCourier()
        Dim i As Int32
        For i = 0 To theSystem.CourierCount - 1
            cboCourier.Items.Add(theSystem.GetCourier(i).Name)
        Next
        If cboCourier.Items.Count > 0 Then
            cboCourier.SelectedIndex = 0
            _Courier = theSystem.GetCourier(0)
            StatusBar1.Panels(0).Text = "Courier Company: " & _Courier.Name
        Else
            Me.Close()
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' The parameter hides the field of the same name, so the reassignments below change only the
    ''' local value used for the status text. The field itself is set by the selection change event.
    ''' </summary>
    Private Sub LoadCourier(ByVal _Courier As OTIISSystemLib.Courier)
        Dim i As Int32
        Dim CourierIndex As Int32 = -1
        For i = 0 To theSystem.CourierCount - 1
            cboCourier.Items.Add(theSystem.GetCourier(i).Name)
            If _Courier.CourierCode = theSystem.GetCourier(i).CourierCode Then
                _Courier = theSystem.GetCourier(i)
                CourierIndex = i
            End If
        Next
        If cboCourier.Items.Count > 0 Then
            ' A match at index 0 falls to the else branch, which selects that same first entry.
            If CourierIndex > 0 Then
                cboCourier.SelectedIndex = CourierIndex
            Else
                _Courier = theSystem.GetCourier(0)
                cboCourier.SelectedIndex = 0
            End If
            StatusBar1.Panels(0).Text = "Courier Company: " & _Courier.Name
        End If
    End Sub

#End Region

#Region " Form Event "

    Private Sub cboCourier_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCourier.SelectedIndexChanged
        ' Runs on every selection change, including the ones made while LoadCourier sets the
        ' initial selection.
        _Courier = theSystem.GetCourier(cboCourier.SelectedIndex)
        StatusBar1.Panels(0).Text = ""
        If Not _Courier Is Nothing Then

            theView = _Courier.GetAllCourierWeights()
            dgCourierWeight.DataSource = theView
            StatusBar1.Panels(0).Text = "Courier Company: " & _Courier.Name

        End If
    End Sub

    Private Sub dgCourierZone_CurrentCellChanged(ByVal sender As Object, _
                                                 ByVal e As System.EventArgs) _
                                                 Handles dgCourierWeight.CurrentCellChanged
        ' Highlights the whole current row. A value of -1 means no row is current.
        If dgCourierWeight.CurrentRowIndex > -1 Then
            dgCourierWeight.Select(dgCourierWeight.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frmWeight As New VelveTia.frmCourierWeight
        frmWeight.MdiParent = Me.MdiParent
        frmWeight.ShowAdd(_Courier)
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles btnSelect.Click, dgCourierWeight.DoubleClick
        If dgCourierWeight.CurrentRowIndex > -1 Then
            Dim frmCourierWeight As New VelveTia.frmCourierWeight
            frmCourierWeight.MdiParent = Me.MdiParent
            Dim row As OTIISDBLib.OTIISDataSet.tblCourierWeightRow
            ' The grid's current row index is used as an index into the bound view to fetch the
            ' typed row.
            row = CType(theView.Item(Me.dgCourierWeight.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblCourierWeightRow)

            Dim weight As OTIISSystemLib.CourierWeight = New OTIISSystemLib.CourierWeight(row)

            frmCourierWeight.ShowEdit(weight)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

End Class
