' Lists either tax codes or service tax codes in one grid and opens the chosen row in an editor
' form. Callers pick the list with ShowTax or ShowServiceTax, which set the mode before loading.
' Loading and selecting both branch on that mode. Selecting, by button or double-click, wraps the
' current row and passes it to the matching editor under the same MDI parent.
Imports OTIISSystemLib

Public Class frmSelectTaxCode
    Inherits System.Windows.Forms.Form

    Private theView As DataView
    Private CurrentMode As Mode

    Private Enum Mode
        Tax
        ServiceTax
    End Enum

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region


    Friend Sub ShowServiceTax()
        Me.CurrentMode = Mode.ServiceTax
        LoadTaxList()
        Me.Show()
        btnSelect.Focus()
    End Sub

    Friend Sub ShowTax()
        Me.CurrentMode = Mode.Tax
        LoadTaxList()
        Me.Show()
        btnSelect.Focus()
    End Sub

    Private Sub LoadTaxList()
        If CurrentMode = Mode.Tax Then
            theView = theSystem.GetAllTax
            ' The mapping name matches the loaded table's name so the designed column layout
            ' applies to these rows.
            dgTax.TableStyles(0).MappingName = "tblTax"
            dgTax.DataSource = theView
        Else
            theView = theSystem.GetAllServiceTax
            dgTax.TableStyles(0).MappingName = "tblServiceTax"
            dgTax.DataSource = theView
        End If

        StatusBarPanel1.Text = "No of Tax Code:" & CStr(theView.Count)
    End Sub

    Private Sub dgTax_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgTax.CurrentCellChanged
        ' CurrentRowIndex is -1 when no row is current, for example when the list is empty.
        If dgTax.CurrentRowIndex > -1 Then
            dgTax.Select(dgTax.CurrentRowIndex)
        End If
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgTax.DoubleClick

        If dgTax.CurrentRowIndex > -1 Then
            If CurrentMode = Mode.Tax Then
                Dim fTaxCode As New frmTaxCode
                fTaxCode.MdiParent = Me.MdiParent
                ' The grid row index is used as an index into theView, since the view is the
                ' grid's data source.
                fTaxCode.ShowEdit(New OTIISSystemLib.Tax(CType(theView(dgTax.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblTaxRow)))
            Else
                Dim fServiceTax As New frmServiceTax
                fServiceTax.MdiParent = Me.MdiParent
                fServiceTax.ShowEdit(New OTIISSystemLib.ServiceTax(CType(theView(dgTax.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblServiceTaxRow)))
            End If
        End If
    End Sub
End Class
