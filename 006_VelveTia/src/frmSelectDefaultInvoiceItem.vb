' Lets the user pick a country, shows that country's default initial-invoice items in a grid, and
' starts add, edit or remove actions on them. ShowDefaultInvoiceItems fills the country combo with
' the current site's country preselected. Through SelectedIndexChanged, that loads theView from
' theSystem and binds it to the grid. Add and Select hand theView to frmDefaultInvoiceItem, and
' Remove deletes from it by the grid's current row index.
Option Explicit On


Imports OTIISSystemLib
Imports OTIISDBLib
Imports ElmeZo
Public Class frmSelectDefaultInvoiceItem
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilt on each country change; grid row indexes are indexes into this view.
    ''' </summary>
    Private theView As ProposedTenancyDefaultItemView

#Region " Public Method "

    Friend Sub ShowDefaultInvoiceItems()
        LoadCountry()
        Me.sbpDefaultInvoiceItem.Text = String.Empty
        Me.Show()

    End Sub

#End Region

#Region " Event Handler "

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        If Me.cboCountry.SelectedIndex > -1 Then
            LoadDefaultItemList()
        End If
    End Sub

    Private Sub dgDefaultItem_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgDefaultItem.CurrentCellChanged
        ' Selecting the whole row keeps the highlight in step with CurrentRowIndex, which Remove
        ' and Select act on.
        If Me.dgDefaultItem.CurrentRowIndex > -1 Then
            Me.dgDefaultItem.Select(Me.dgDefaultItem.CurrentRowIndex)
        End If

    End Sub

#End Region

#Region "Private Method"

    Private Sub LoadDefaultItemList()

        ' With no country chosen, the previous view and grid stay as they are.
        If SelectedCountry Is Nothing Then Exit Sub

        Me.theView = theSystem.GetAllDefaultProposedTenancyDefaultItems(SelectedCountry.CountryCode)
        Me.dgDefaultItem.DataSource = theView

        ' For example, five items gives "No of data:5".
        Me.sbpDefaultInvoiceItem.Text = "No of data:" + CStr(Me.theView.Count)

    End Sub

    Private Sub LoadCountry()
        Dim theCountry As Country

        Me.cboCountry.Items.Clear()

        ' Items are added in the order of theSystem.Countries so SelectedCountry can map a combo
        ' index straight back to a Country.
        For Each theCountry In theSystem.Countries
            Me.cboCountry.Items.Add(theCountry.Description)
        Next

        ' Setting SelectedItem raises SelectedIndexChanged, which loads theView before the next
        ' line sets its CountryCode.
        Me.cboCountry.SelectedItem = CurrentSite.Country.Description
        Me.theView.CountryCode = CurrentSite.Country.CountryCode

    End Sub


    Private ReadOnly Property SelectedCountry() As Country
        Get
            If Me.cboCountry.SelectedIndex > -1 Then
                Return CType(theSystem.Countries.Item(Me.cboCountry.SelectedIndex), Country)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim theForm As New frmDefaultInvoiceItem

        theForm.MdiParent = Me.MdiParent

        theForm.ShowAdd(Me.theView)

    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Dim iResult As Integer

        If Me.dgDefaultItem.CurrentRowIndex > -1 Then
            ' Button2 makes No the default answer, so pressing Enter does not remove.
            iResult = OTIISMessageBox.Show("Are you sure you wish to remove this default item for initial invoice?", _
                                            "Remove Default Item", _
                                            MessageBoxButtons.YesNo, _
                                            MessageBoxIcon.Question, _
                                            MessageBoxDefaultButton.Button2)

            If iResult = DialogResult.Yes Then

                Me.theView.RemoveItem(Me.dgDefaultItem.CurrentRowIndex)

            End If

        End If

    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If Me.dgDefaultItem.CurrentRowIndex < 0 Then Exit Sub
        Dim theForm As New frmDefaultInvoiceItem

        theForm.MdiParent = Me.MdiParent

        ' The edit form gets the row's item together with the same view the grid is bound to.
        theForm.ShowEdit(Me.theView.GetItem(Me.dgDefaultItem.CurrentRowIndex), Me.theView)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

End Class
