''' <summary>
''' Shows the typed MovimientosFondo data set in use: one movement is added with every column
''' through the Add overload, and a second is built with NewMovimientosFondoRow, given only some
''' columns and then added. The first is fetched back by its Id key, and the whole set is written to
''' the console as XML.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New MovimientosFondoDataSet()
        Dim movimientos = ds.MovimientosFondo
        Dim id = Guid.NewGuid()
        movimientos.AddMovimientosFondoRow(id, 1, Date.Today, 2, 3, "A", "0001-00000042", Date.Today, "Pago a proveedor",
            Guid.NewGuid(), 10, Guid.NewGuid(), 20, "Transferencia entre cajas", 1500.75D,
            Guid.NewGuid(), 1, Date.Now, Date.Now, Guid.NewGuid(), 1)

        Dim row = movimientos.NewMovimientosFondoRow()
        row.Id = Guid.NewGuid()
        row.SucursalId = 1
        row.FechaMovimiento = Date.Today
        row.DescripcionMovimiento = "Deposito"
        row.ImporteMovimiento = 250D
        row.SetConceptoNull()
        movimientos.AddMovimientosFondoRow(row)

        Dim found = movimientos.FindById(id)
        Console.WriteLine("Found {0}: {1} {2} ({3})", found.Id, found.DescripcionMovimiento, found.ImporteMovimiento, found.Concepto)
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
