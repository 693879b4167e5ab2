Imports ObreLin

Public Class ObreLinTests

    <Fact>
    Public Sub ProspectDataSet_FollowUpItemsStayWithTheirClientThroughXml()
        Dim ds As New ProspectDataSet()
        Dim client As ProspectDataSet.tblProspectClientRow = ds.tblProspectClient.NewtblProspectClientRow()
        client.ProspectID = 5
        client.CompanyName = "Acme"
        FillRequired(client)
        ds.tblProspectClient.AddtblProspectClientRow(client)
        Dim item As ProspectDataSet.tblProspectFollowUpItemRow = CType(ds.tblProspectFollowUpItem.NewRow(), ProspectDataSet.tblProspectFollowUpItemRow)
        ' Setting the parent row through the relation copies the client's key into the item, so
        ' ProspectID reads 5 without being set directly.
        item.tblProspectClientRow = client
        item.FollowUpItem = "Call back"
        FillRequired(item)
        ds.tblProspectFollowUpItem.AddtblProspectFollowUpItemRow(item)
        Assert.Equal(5, item.ProspectID)

        Dim copy As New ProspectDataSet()
        Using sw As New IO.StringWriter()
            ds.WriteXml(sw, XmlWriteMode.WriteSchema)
            ' The child rows below are looked up by the relation's name, so the item must come
            ' back linked to its client in the copy, not just present as a row.
            copy.ReadXml(New IO.StringReader(sw.ToString()))
        End Using
        Dim children As DataRow() = copy.tblProspectClient(0).GetChildRows("FK_tblProspectClient_tblProspectFollowUpItem")
        Assert.Single(children)
        Assert.Equal("Call back", CType(children(0), ProspectDataSet.tblProspectFollowUpItemRow).FollowUpItem)
    End Sub

    ''' Gives each required column still empty a plain value of its type.
    Friend Shared Sub FillRequired(ByVal row As DataRow)
        ' Only columns that reject DBNull and are still null are filled, so values set beforehand,
        ' such as CompanyName and FollowUpItem, are kept.
        For Each col As DataColumn In row.Table.Columns
            If Not col.AllowDBNull AndAlso row.IsNull(col) Then
                If col.DataType Is GetType(String) Then
                    row(col) = "x"
                ElseIf col.DataType Is GetType(Date) Then
                    row(col) = Date.Today
                ElseIf col.DataType Is GetType(Guid) Then
                    row(col) = Guid.NewGuid()
                Else
                    ' Any other type gets 0 converted to it: Integer or Decimal becomes 0 and
                    ' Boolean becomes False, while a type that Convert.ChangeType cannot make from
                    ' an Integer throws here.
                    row(col) = Convert.ChangeType(0, col.DataType)
                End If
            End If
        Next
    End Sub
End Class
