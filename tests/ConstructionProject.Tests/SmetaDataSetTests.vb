Imports System.Xml.Schema
Imports ConstructionProject

''' <summary>
''' The rules that the hand-written part of dsSmetaSS (its measure conversion tables) keeps in
''' memory, without a server: column limits, row removal and the schema it exports.
''' </summary>
Public Class SmetaDataSetTests

    <Fact>
    Public Sub ResourceCoeffTableLimitsTheCodeAndRemovesRowsOutright()
        Dim t = New dsSmetaSS().ResourceCountMeasureCoeff_SelectBySmetaId
        Dim row = t.AddResourceCountMeasureCoeff_SelectBySmetaIdRow(7, New String("R"c, 255), 1.5D, New String("m"c, 5000))
        Assert.Equal(5000, row.NewMeasure.Length)
        Assert.Throws(Of ArgumentException)(Sub() row.ResourceCode = New String("R"c, 256))

        t.AcceptChanges()
        t.RemoveResourceCountMeasureCoeff_SelectBySmetaIdRow(row)
        Assert.Equal(0, t.Rows.Count)
        Assert.Equal(DataRowState.Detached, row.RowState)
        Assert.Null(t.GetChanges())
    End Sub

    <Fact>
    Public Sub TableSchemasOfOneDataSetShareOneSchemaInTheSet()
        Dim xs As New XmlSchemaSet()
        Dim work = dsSmetaSS.WorkVolumeMeasureCoeff_SelectBySmetaIdDataTable.GetTypedTableSchema(xs)
        Dim res = dsSmetaSS.ResourceCountMeasureCoeff_SelectBySmetaIdDataTable.GetTypedTableSchema(xs)

        Assert.Equal(1, xs.Count)
        Assert.Equal("ResourceCountMeasureCoeff_SelectBySmetaIdDataTable", res.Attributes.OfType(Of XmlSchemaAttribute)().Single(Function(a) a.Name = "tableTypeName").FixedValue)
        Assert.Equal(New dsSmetaSS().Namespace, res.Attributes.OfType(Of XmlSchemaAttribute)().Single(Function(a) a.Name = "namespace").FixedValue)
        Assert.NotSame(work, res)
    End Sub
End Class
