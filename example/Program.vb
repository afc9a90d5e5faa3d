' A short tour of VentasDataSet: record two sales, find one, read an optional field, round-trip as XML.
Module Program

    ''' <summary>
    ''' Walks a sale table end to end: build two rows two ways, look one up, test a null field, then
    ''' reload everything from XML.
    ''' </summary>
    Sub Main()
        Dim ds As New VentasDataSet()
        Dim hoy = Date.Today

        ' AddVentasRow takes all 25 column values, creates the row, appends it and returns it, so
        ' primera's Id is usable later.
        Dim primera = ds.Ventas.AddVentasRow(Guid.NewGuid(), "LCN-0001", 1, Guid.NewGuid(), "A", 3, 1001, hoy, hoy.AddDays(30), 2,
            "Venta mostrador", 1000D, 210D, 0D, hoy, 1210D, 1, hoy, 1, Guid.NewGuid(), hoy, 1, Guid.NewGuid(), Guid.NewGuid(), "ok")

        ' Concepto is left unset here, so it stays null.
        Dim segunda = ds.Ventas.NewVentasRow()
        segunda.Id = Guid.NewGuid() : segunda.LCN = "LCN-0002" : segunda.ComprobanteId = 1 : segunda.ClienteId = Guid.NewGuid()
        segunda.LetraComprobante = "B" : segunda.PuntoVenta = 3 : segunda.NumeroComprobante = 1002
        segunda.ImporteNeto = 500D : segunda.ImporteIva = 105D : segunda.EstadoVentaId = 1
        ds.Ventas.AddVentasRow(segunda)

        Dim venta = ds.Ventas.FindById(primera.Id)
        ' Prints 1000 + 210 = 1210.
        Console.WriteLine("Venta {0}: total {1}", venta.LCN, venta.ImporteNeto + venta.ImporteIva)
        ' Prints True.
        Console.WriteLine("Venta {0} sin concepto: {1}", segunda.LCN, segunda.IsConceptoNull())

        Dim xml As New StringWriter()
        ' WriteSchema embeds the schema, so the fresh dataset reads back both sales and prints 2.
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim leido As New VentasDataSet()
        leido.ReadXml(New StringReader(xml.ToString()))
        Console.WriteLine("Ventas leidas del XML: {0}", leido.Ventas.Count)
    End Sub
End Module
