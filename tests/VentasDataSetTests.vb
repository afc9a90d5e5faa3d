''' <summary>
''' Exercises the typed VentasDataSet through xUnit facts. The facts cover adding sales both with
''' the full AddVentasRow and with NewVentasRow plus the required fields, lookup by Id,
''' optional-field nulls, removal, typed row events, XML and XmlSerializer round-trips, schema
''' registration, and Clone versus Copy. Each fact builds its own dataset, so no state is shared
''' between them. NewSale and AddFullSale supply the rows, and AssertSameRows compares two datasets
''' column by column.
''' </summary>
Public Class VentasDataSetTests

    ' A sale with only the required fields set, as a caller builds it with NewVentasRow.
    Private Shared Function NewSale(ds As VentasDataSet, id As Guid, lcn As String) As VentasDataSet.VentasRow
        ' The row stays detached until AddVentasRow, so the null-LCN and duplicate-Id facts see
        ' their exceptions at add time, not here.
        Dim row = ds.Ventas.NewVentasRow()
        row.Id = id : row.LCN = lcn : row.ComprobanteId = 6 : row.ClienteId = Guid.NewGuid()
        row.LetraComprobante = "B" : row.PuntoVenta = 2 : row.NumeroComprobante = 77
        row.ImporteNeto = 100D : row.ImporteIva = 21D : row.EstadoVentaId = 1
        Return row
    End Function

    ' A sale with all 25 values, through the generated AddVentasRow.
    Private Shared Function AddFullSale(ds As VentasDataSet, id As Guid) As VentasDataSet.VentasRow
        ' A fixed date keeps derived values checkable: d.AddDays(30) gives 2026-03-31, which is
        ' asserted as FechaVencimiento.
        Dim d = New Date(2026, 3, 1)
        Return ds.Ventas.AddVentasRow(id, "LCN-1", 1, Guid.NewGuid(), "A", 3, 1001, d, d.AddDays(30), 2,
            "Venta mostrador", 100.5D, 21.1D, 10D, d.AddDays(5), 50D, 4, d, 7, Guid.NewGuid(),
            d.AddDays(1), 8, Guid.NewGuid(), Guid.NewGuid(), "ok")
    End Function

    <Fact>
    Public Sub RecordSales_AddsRowsAndRefusesMissingValueOrDuplicateId()
        Dim ds As New VentasDataSet()
        Dim id1 = Guid.NewGuid()
        Dim full = AddFullSale(ds, id1)
        Dim partial1 = NewSale(ds, Guid.NewGuid(), "LCN-2")
        ds.Ventas.AddVentasRow(partial1)

        Assert.Equal(2, ds.Ventas.Count)
        ' Rows keep insertion order, and the indexer returns the very instances that were added.
        Assert.Same(full, ds.Ventas(0))
        Assert.Same(partial1, ds.Ventas(1))
        Dim seen As New List(Of String)
        For Each row As VentasDataSet.VentasRow In ds.Ventas
            seen.Add(row.LCN)
        Next
        Assert.Equal({"LCN-1", "LCN-2"}, seen)
        Assert.Equal(id1, full.Id)
        Assert.Equal(New Date(2026, 3, 31), full.FechaVencimiento)
        Assert.Equal("Venta mostrador", full.Concepto)
        Assert.Equal(10D, full.ImporteSena)
        Assert.Equal(50D, full.TotalPagado)
        Assert.Equal(4, full.EstadoVentaId)
        Assert.Equal(8, full.SucursalModificacionId)
        Assert.Equal("ok", full.ValidacionUsuario)

        ' A Nothing LCN is refused with NoNullAllowedException naming the column, and reusing id1
        ' is refused with ConstraintException; since neither failed add leaves a row behind, the
        ' count stays at 2.
        Dim ex = Assert.Throws(Of NoNullAllowedException)(Sub() ds.Ventas.AddVentasRow(NewSale(ds, Guid.NewGuid(), Nothing)))
        Assert.Contains("LCN", ex.Message)
        Assert.Throws(Of ConstraintException)(Sub() ds.Ventas.AddVentasRow(NewSale(ds, id1, "LCN-3")))
        Assert.Equal(2, ds.Ventas.Count)
    End Sub

    <Fact>
    Public Sub FindById_ReturnsRowForKnownIdAndNothingOtherwise()
        Dim ds As New VentasDataSet()
        Dim id = Guid.NewGuid()
        Dim row = AddFullSale(ds, id)
        AddFullSale(ds, Guid.NewGuid())

        Assert.Same(row, ds.Ventas.FindById(id))
        ' An unknown key yields Nothing rather than an exception.
        Assert.Null(ds.Ventas.FindById(Guid.NewGuid()))
    End Sub

    <Fact>
    Public Sub OptionalField_IsNullUntilSetAndAfterSetNull()
        Dim ds As New VentasDataSet()
        Dim row = NewSale(ds, Guid.NewGuid(), "LCN-1")

        Assert.True(row.IsConceptoNull())
        ' Reading an unset optional field throws StrongTypingException with the quoted column
        ' name, so callers check IsConceptoNull first.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() row.Concepto)
        Assert.Contains("'Concepto'", ex.Message)
        row.Concepto = "Seña"
        Assert.False(row.IsConceptoNull())
        Assert.Equal("Seña", row.Concepto)
        row.SetConceptoNull()
        Assert.True(row.IsConceptoNull())
    End Sub

    <Fact>
    Public Sub RemoveVentasRow_DropsTheSale()
        Dim ds As New VentasDataSet()
        Dim id = Guid.NewGuid()
        Dim row = AddFullSale(ds, id)

        ' The row is taken out of the table, so both the count and the key lookup reflect its
        ' absence.
        ds.Ventas.RemoveVentasRow(row)

        Assert.Equal(0, ds.Ventas.Count)
        Assert.Null(ds.Ventas.FindById(id))
    End Sub

    <Fact>
    Public Sub RowEvents_FireWithTypedRowAndAction()
        Dim ds As New VentasDataSet()
        Dim seen As New List(Of String)
        AddHandler ds.Ventas.VentasRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString())
        AddHandler ds.Ventas.VentasRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.LCN)
        AddHandler ds.Ventas.VentasRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString() & " " & e.Row.LCN)
        AddHandler ds.Ventas.VentasRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString())

        Dim row = AddFullSale(ds, Guid.NewGuid())
        row.LCN = "LCN-2"
        row.Delete()

        ' Each action raises its Changing event before its Changed event, and the typed Row
        ' already carries the new LCN in Changed Change and in Deleting.
        Assert.Equal({"Changing Add", "Changed Add LCN-1", "Changing Change", "Changed Change LCN-2",
                      "Deleting Delete LCN-2", "Deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub Xml_RoundTripsTypedRowsAndAddsSchemaOnce()
        Dim ds As New VentasDataSet()
        AddFullSale(ds, Guid.NewGuid())
        ds.Ventas.AddVentasRow(NewSale(ds, Guid.NewGuid(), "LCN-2"))

        Dim text As New StringWriter()
        ds.WriteXml(text, XmlWriteMode.WriteSchema)
        Dim read As New VentasDataSet()
        read.ReadXml(New StringReader(text.ToString()))
        AssertSameRows(ds, read)
        ' The second sale never set Concepto, and that null survives the round-trip.
        Assert.True(read.Ventas(1).IsConceptoNull())

        ' The dataset must also round-trip through XmlSerializer, which goes through the typed
        ' schema support rather than WriteXml.
        Dim serializer As New XmlSerializer(GetType(VentasDataSet))
        Dim serialized As New StringWriter()
        serializer.Serialize(serialized, ds)
        AssertSameRows(ds, CType(serializer.Deserialize(New StringReader(serialized.ToString())), VentasDataSet))

        Dim schemas As New XmlSchemaSet()
        ' Requesting the dataset schema twice and the table schema once still leaves one schema in
        ' the set, so repeated registration adds no duplicates.
        VentasDataSet.GetTypedDataSetSchema(schemas)
        VentasDataSet.GetTypedDataSetSchema(schemas)
        VentasDataSet.VentasDataTable.GetTypedTableSchema(schemas)
        Assert.Equal(1, schemas.Count)
    End Sub

    Private Shared Sub AssertSameRows(expected As VentasDataSet, actual As VentasDataSet)
        ' The typed Ventas property must point at the same table object the Tables collection
        ' holds after loading or copying.
        Assert.Same(actual.Tables("Ventas"), actual.Ventas)
        Assert.Equal(expected.Ventas.Count, actual.Ventas.Count)
        For i = 0 To expected.Ventas.Count - 1
            Assert.IsType(Of VentasDataSet.VentasRow)(actual.Ventas.Rows(i))
            ' ItemArray holds every column value, DBNull included, so this compares whole rows in
            ' order.
            Assert.Equal(expected.Ventas(i).ItemArray, actual.Ventas(i).ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub CloneIsEmptyTypedCopyAndCopyHoldsTheRows()
        Dim ds As New VentasDataSet()
        Dim id = Guid.NewGuid()
        AddFullSale(ds, id)

        ' Clone keeps the typed structure without rows, whereas Copy below carries the rows and
        ' keeps the Id key usable.
        Dim cl = Assert.IsType(Of VentasDataSet)(ds.Clone())
        Assert.Same(cl.Tables("Ventas"), cl.Ventas)
        Assert.Equal(0, cl.Ventas.Count)

        Dim cp = Assert.IsType(Of VentasDataSet)(ds.Copy())
        AssertSameRows(ds, cp)
        Assert.NotNull(cp.Ventas.FindById(id))
    End Sub
End Class
