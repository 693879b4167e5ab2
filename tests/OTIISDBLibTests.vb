Imports OTIISDBLib

Public Class OTIISDBLibTests

    ''' The DataSet that GetDataSetForUser fills: every table and key its relations need, and
    ''' the shape written to XML with its schema reads back with the same tables and constraints.
    <Fact>
    Public Sub OTIISDataSet_RelationsBuildAndShapeGoesThroughXml()
        Dim ds As New OTIISDataSet()
        ' BuildRelationShip adds the relations to the typed set, and the check only requires more
        ' than 150 of them, not an exact number.
        OTIISDB.BuildRelationShip(ds)
        Assert.True(ds.Relations.Count > 150)
        Assert.Single(ds.tblClient.PrimaryKey)
        Dim group As OTIISDataSet.tblChargeTypeRow = ds.tblChargeType.NewtblChargeTypeRow()
        group("ChargeType") = 1
        group("Description") = "Individual"
        ds.tblChargeType.AddtblChargeTypeRow(group)

        Dim xml As String
        Using sw As New IO.StringWriter()
            ds.WriteXml(sw, XmlWriteMode.WriteSchema)
            xml = sw.ToString()
        End Using
        Dim plain As New DataSet()
        ' ReadSchema rebuilds the tables, keys and relations from the inline schema into an
        ' untyped DataSet, so the counts compare shape alone, without the typed classes.
        plain.ReadXml(New IO.StringReader(xml), XmlReadMode.ReadSchema)
        Assert.Equal(ds.Tables.Count, plain.Tables.Count)
        Assert.Equal(ds.Relations.Count, plain.Relations.Count)
        Assert.Equal(ds.tblClient.PrimaryKey(0).ColumnName, plain.Tables("tblClient").PrimaryKey(0).ColumnName)

        Dim copy As New OTIISDataSet()
        OTIISDB.BuildRelationShip(copy)
        ' IgnoreSchema loads only the rows, and the copy keeps its own typed schema and relations,
        ' so the ChargeType 1 row has to land in the typed table for FindByChargeType to see it.
        copy.ReadXml(New IO.StringReader(xml), XmlReadMode.IgnoreSchema)
        Assert.Equal("Individual", copy.tblChargeType.FindByChargeType(1)("Description"))
        Dim twice As OTIISDataSet.tblChargeTypeRow = copy.tblChargeType.NewtblChargeTypeRow()
        twice("ChargeType") = 1
        ' Adding a second row with key 1 must fail with ConstraintException, which shows that the
        ' primary key survived both BuildRelationShip and the data-only reload.
        Assert.Throws(Of ConstraintException)(Sub() copy.tblChargeType.AddtblChargeTypeRow(twice))
    End Sub

End Class
