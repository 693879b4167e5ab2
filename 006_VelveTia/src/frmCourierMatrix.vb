Imports OTIISSystemLib

''' <summary>
''' The courier's price matrix: one row per weight band, one column per zone. Save writes the
''' changed prices back to the courier.
''' </summary>
Public Class frmCourierMatrix

    Private _Courier As Courier
    ''' <summary>
    ''' Column 0 holds the weight, and column z + 1 holds the price for zone z. Row w is weight w.
    ''' btnSave_Click relies on this to map a cell back to its zone and weight.
    ''' </summary>
    Private _Matrix As DataTable

    Friend Sub ShowMatrix(ByVal theCourier As Courier)
        _Courier = theCourier
        txtCourier.Text = theCourier.CourierCode & " - " & theCourier.Name
        _Matrix = New DataTable("CourierMatrix")
        _Matrix.Columns.Add("Weight", GetType(String)).ReadOnly = True
        For z As Integer = 0 To theCourier.ZoneCount - 1
            _Matrix.Columns.Add(theCourier.GetCourierZone(z).ZoneCode, GetType(Decimal))
        Next
        For w As Integer = 0 To theCourier.WeightCount - 1
            Dim theRow As DataRow = _Matrix.NewRow()
            theRow(0) = theCourier.GetCourierWeight(w).Weight
            For z As Integer = 0 To theCourier.ZoneCount - 1
                theRow(z + 1) = theCourier.GetMatrixPrice(theCourier.GetCourierZone(z), theCourier.GetCourierWeight(w))
            Next
            _Matrix.Rows.Add(theRow)
        Next
        ' Marks every loaded row Unchanged, so that Save treats only rows the user edits as
        ' Modified.
        _Matrix.AcceptChanges()
        ' Rows cannot be added or deleted, which keeps row indexes aligned with the courier's
        ' weight indexes.
        _Matrix.DefaultView.AllowNew = False
        _Matrix.DefaultView.AllowDelete = False
        dgList.DataSource = _Matrix.DefaultView
        lblStatus.Text = theCourier.ZoneCount & " zones, " & theCourier.WeightCount & " weights"
        Show()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Commits the cell still being edited, so its value counts as a change before the row
        ' states are checked.
        Me.BindingContext(_Matrix.DefaultView).EndCurrentEdit()
        For w As Integer = 0 To _Matrix.Rows.Count - 1
            ' Every price in a modified row is written back, not just the changed cell. A cleared
            ' cell (DBNull) is skipped and keeps its old price.
            If _Matrix.Rows(w).RowState = DataRowState.Modified Then
                For z As Integer = 0 To _Courier.ZoneCount - 1
                    If Not IsDBNull(_Matrix.Rows(w)(z + 1)) Then
                        _Courier.SetMatrixPrice(_Courier.GetCourierZone(z), _Courier.GetCourierWeight(w), CDec(_Matrix.Rows(w)(z + 1)))
                    End If
                Next
            End If
        Next
        ' Resets the row states, so the next Save writes only the edits made after this one.
        _Matrix.AcceptChanges()
        lblStatus.Text = "The prices have been updated"
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
