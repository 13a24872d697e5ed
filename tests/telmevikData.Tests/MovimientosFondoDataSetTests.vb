''' <summary>
''' Exercises the MovimientosFondo typed data set with xUnit: adding rows, Id lookup and its
''' uniqueness and non-null rules, null handling for optional columns, typed row events, and
''' persistence through WriteXml/ReadXml, XmlSerializer, BinaryFormatter, Clone and Copy. The
''' helpers come in pairs. AddFull writes a known value into every column and AssertFull checks each
''' one back. Sample and AssertSample do the same for a two-row set whose second row has a null
''' Concepto and only Id and amount set. Each test builds its own data set, so no state is shared
''' between tests.
''' </summary>
Public Class MovimientosFondoDataSetTests
    ''' <summary>
    ''' Fixed timestamp that makes stored and expected values comparable; the other date columns are
    ''' whole-day offsets of it, so every date column holds a different value.
    ''' </summary>
    Private Shared ReadOnly Fecha As New Date(2026, 3, 14, 10, 30, 0)

    ''' <summary>
    ''' Arguments go in column order, and each column gets a distinct GUID, number, string or date,
    ''' so AssertFull would notice two columns swapped; the added row is returned so callers can
    ''' check identity.
    ''' </summary>
    Private Shared Function AddFull(table As MovimientosFondoDataSet.MovimientosFondoDataTable, id As Guid) As MovimientosFondoDataSet.MovimientosFondoRow
        Return table.AddMovimientosFondoRow(id, 1, Fecha, 2, 3, "A", "0001-00000042", Fecha.AddDays(-1), "Pago",
            New Guid("11111111-1111-1111-1111-111111111111"), 10, New Guid("22222222-2222-2222-2222-222222222222"), 20,
            "Transferencia", 1500.75D, New Guid("33333333-3333-3333-3333-333333333333"), 4, Fecha.AddDays(1), Fecha.AddDays(2),
            New Guid("44444444-4444-4444-4444-444444444444"), 5)
    End Function

    Private Shared Sub AssertFull(row As MovimientosFondoDataSet.MovimientosFondoRow, id As Guid)
        Assert.Equal(id, row.Id)
        Assert.Equal(1, row.SucursalId)
        Assert.Equal(Fecha, row.FechaMovimiento)
        Assert.Equal(2, row.TipoMovimientoFondoId)
        Assert.Equal(3, row.TipoComprobanteId)
        Assert.Equal("A", row.LetraComprobante)
        Assert.Equal("0001-00000042", row.NumeroComprobante)
        Assert.Equal(Fecha.AddDays(-1), row.FechaComprobante)
        Assert.Equal("Pago", row.Concepto)
        Assert.Equal(New Guid("11111111-1111-1111-1111-111111111111"), row.UsCajaOrigenId)
        Assert.Equal(10, row.CuentaOrigenId)
        Assert.Equal(New Guid("22222222-2222-2222-2222-222222222222"), row.UsCajaDestinoId)
        Assert.Equal(20, row.CuentaDestinoId)
        Assert.Equal("Transferencia", row.DescripcionMovimiento)
        Assert.Equal(1500.75D, row.ImporteMovimiento)
        Assert.Equal(New Guid("33333333-3333-3333-3333-333333333333"), row.OperadorAltaId)
        Assert.Equal(4, row.SucursalAltaId)
        Assert.Equal(Fecha.AddDays(1), row.FechaAlta)
        Assert.Equal(Fecha.AddDays(2), row.FechaModificacion)
        Assert.Equal(New Guid("44444444-4444-4444-4444-444444444444"), row.OperadorModificacionId)
        Assert.Equal(5, row.SucursalModificacionId)
    End Sub

    ''' <summary>
    ''' The second row sets only Id and ImporteMovimiento, and the table accepts it with every other
    ''' column left unset.
    ''' </summary>
    Private Shared Function Sample(id As Guid) As MovimientosFondoDataSet
        Dim ds As New MovimientosFondoDataSet()
        AddFull(ds.MovimientosFondo, id)
        Dim row = ds.MovimientosFondo.NewMovimientosFondoRow()
        row.Id = Guid.NewGuid()
        row.ImporteMovimiento = 250D
        row.SetConceptoNull()
        ds.MovimientosFondo.AddMovimientosFondoRow(row)
        Return ds
    End Function

    ''' <summary>
    ''' The full row is found by key, but the partial row by position 1 because its Id is random;
    ''' this relies on rows keeping the order they were added in.
    ''' </summary>
    Private Shared Sub AssertSample(ds As MovimientosFondoDataSet, id As Guid)
        Assert.Equal(2, ds.MovimientosFondo.Count)
        AssertFull(ds.MovimientosFondo.FindById(id), id)
        Assert.True(ds.MovimientosFondo(1).IsConceptoNull())
        Assert.Equal(250D, ds.MovimientosFondo(1).ImporteMovimiento)
    End Sub

    ''' <summary>
    ''' Serializes to a string and reads it back, giving a separate object that must be checked
    ''' column by column.
    ''' </summary>
    Private Shared Function XmlRoundTrip(Of T)(value As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, value)
        Return CType(serializer.Deserialize(New StringReader(writer.ToString())), T)
    End Function

#Disable Warning SYSLIB0011
    Private Shared Function BinaryRoundTrip(Of T)(value As T) As T
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, value)
        ' Rewinds the stream before deserializing; otherwise the formatter would start reading at
        ' the end of what it just wrote.
        stream.Position = 0
        Return CType(formatter.Deserialize(stream), T)
    End Function
#Enable Warning SYSLIB0011

    <Fact>
    Public Sub RecordsMovementsWithTypedValues()
        Dim id = Guid.NewGuid()
        Dim ds As New MovimientosFondoDataSet()
        Dim added = AddFull(ds.MovimientosFondo, id)
        Dim row = ds.MovimientosFondo.NewMovimientosFondoRow()
        row.Id = Guid.NewGuid()
        row.DescripcionMovimiento = "Deposito"
        row.ImporteMovimiento = 250D
        ' A row from NewMovimientosFondoRow is detached until this Add; the Assert.Same checks
        ' below show that the table keeps this same instance.
        ds.MovimientosFondo.AddMovimientosFondoRow(row)

        Assert.Equal(2, ds.MovimientosFondo.Count)
        Assert.Same(added, ds.MovimientosFondo(0))
        Assert.Same(row, ds.MovimientosFondo(1))
        AssertFull(ds.MovimientosFondo(0), id)
        Assert.Equal("Deposito", ds.MovimientosFondo(1).DescripcionMovimiento)
        ' 1500.75 from the full row plus 250 from the partial row gives 1750.75; enumerating the
        ' table yields typed rows.
        Dim total = 0D
        For Each r As MovimientosFondoDataSet.MovimientosFondoRow In ds.MovimientosFondo
            total += r.ImporteMovimiento
        Next
        Assert.Equal(1750.75D, total)
    End Sub

    <Fact>
    Public Sub FindsByIdAndRefusesDuplicateOrMissingId()
        Dim id = Guid.NewGuid()
        Dim ds = Sample(id)
        Dim table = ds.MovimientosFondo
        Assert.Same(table(0), table.FindById(id))
        ' An unknown key yields Nothing rather than an exception.
        Assert.Null(table.FindById(Guid.NewGuid()))

        ' Re-adding an existing Id breaks the key's uniqueness, and a row never given an Id is
        ' refused as null; neither failed add changes Count.
        Assert.Throws(Of ConstraintException)(Sub() AddFull(table, id))
        Dim noId = table.NewMovimientosFondoRow()
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddMovimientosFondoRow(noId))
        Assert.Equal(2, table.Count)
    End Sub

    <Fact>
    Public Sub OptionalFieldsLeftEmpty()
        Dim ds As New MovimientosFondoDataSet()
        Dim row = AddFull(ds.MovimientosFondo, Guid.NewGuid())
        Assert.False(row.IsImporteMovimientoNull())
        row.SetImporteMovimientoNull()
        row.SetUsCajaOrigenIdNull()
        Assert.True(row.IsImporteMovimientoNull())
        Assert.True(row.IsUsCajaOrigenIdNull())
        Assert.False(row.IsConceptoNull())

        ' Once a column is null, its typed getter throws StrongTypingException naming that column,
        ' so callers must test IsXxxNull first.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() row.ImporteMovimiento)
        Assert.Contains("'ImporteMovimiento'", ex.Message)
        ex = Assert.Throws(Of StrongTypingException)(Function() row.UsCajaOrigenId)
        Assert.Contains("'UsCajaOrigenId'", ex.Message)
    End Sub

    <Fact>
    Public Sub RemovesMovementsAndRaisesTypedEvents()
        Dim table = New MovimientosFondoDataSet().MovimientosFondo
        Dim seen As New List(Of String)
        AddHandler table.MovimientosFondoRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString() & " " & e.Row.Concepto)
        AddHandler table.MovimientosFondoRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.Concepto)
        AddHandler table.MovimientosFondoRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString() & " " & e.Row.Concepto)
        ' The Deleted handler logs RowState instead of a column; the expected Detached shows that
        ' RemoveMovimientosFondoRow takes the row out of the table rather than marking it Deleted.
        AddHandler table.MovimientosFondoRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString() & " " & e.Row.RowState.ToString())

        Dim id = Guid.NewGuid()
        Dim row = AddFull(table, id)
        table.RemoveMovimientosFondoRow(row)

        Assert.Equal(New String() {"Changing Add Pago", "Changed Add Pago", "Deleting Delete Pago", "Deleted Delete Detached"}, seen)
        Assert.Equal(0, table.Count)
        Assert.Null(table.FindById(id))
    End Sub

    <Fact>
    Public Sub SavesAndLoadsXmlWithSchema()
        Dim id = Guid.NewGuid()
        Dim stream As New MemoryStream()
        ' The schema is written with the data so a fresh typed set can read it back; AssertSample
        ' then confirms the values, the Id lookup and the null Concepto.
        Sample(id).WriteXml(stream, XmlWriteMode.WriteSchema)
        stream.Position = 0
        Dim loaded As New MovimientosFondoDataSet()
        loaded.ReadXml(stream)
        AssertSample(loaded, id)
    End Sub

    <Fact>
    Public Sub RoundTripsOwnTableThroughXmlSerializerAndBinaryFormatter()
        Dim id = Guid.NewGuid()
        Dim table As New MovimientosFondoDataSet.MovimientosFondoDataTable()
        AddFull(table, id)
        ' The table is serialized on its own, outside any data set, and each copy must still hold
        ' its row and answer FindById.
        For Each copy In {XmlRoundTrip(table), BinaryRoundTrip(table)}
            Assert.Equal(1, copy.Count)
            AssertFull(copy.FindById(id), id)
        Next
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughXmlSerializerAndBinaryFormatter(mode As SchemaSerializationMode)
        Dim id = Guid.NewGuid()
        Dim ds = Sample(id)
        ' The theory runs once with the schema serialized and once without; either way the copies
        ' must come back as typed sets whose MovimientosFondo property is the same object as the
        ' Tables entry.
        ds.SchemaSerializationMode = mode
        For Each copy In {XmlRoundTrip(ds), BinaryRoundTrip(ds)}
            AssertSample(copy, id)
            Assert.Same(copy.Tables("MovimientosFondo"), copy.MovimientosFondo)
            ' Adding a row shows the copy is a working typed table: 2 sample rows plus 1 gives 3.
            AddFull(copy.MovimientosFondo, Guid.NewGuid())
            Assert.Equal(3, copy.MovimientosFondo.Count)
        Next
    End Sub

    <Fact>
    Public Sub ClonesAndCopies()
        Dim id = Guid.NewGuid()
        Dim ds = Sample(id)

        ' Clone copies structure without rows, so the clone is empty; reusing the original Id
        ' there succeeds because the clone's key is separate, and the original keeps its 2 rows.
        Dim clone = CType(ds.Clone(), MovimientosFondoDataSet)
        Assert.Equal(0, clone.MovimientosFondo.Count)
        Assert.Same(clone.Tables("MovimientosFondo"), clone.MovimientosFondo)
        AssertFull(AddFull(clone.MovimientosFondo, id), id)
        Assert.Equal(2, ds.MovimientosFondo.Count)

        Dim tableClone = CType(ds.MovimientosFondo.Clone(), MovimientosFondoDataSet.MovimientosFondoDataTable)
        Assert.Equal(0, tableClone.Count)
        ' The clone's IdColumn must point to the clone's own column, not to the source table's.
        Assert.Same(tableClone.Columns("Id"), tableClone.IdColumn)
        AssertFull(AddFull(tableClone, id), id)

        ' Copy, unlike Clone, brings the rows along, so the full sample check passes.
        AssertSample(CType(ds.Copy(), MovimientosFondoDataSet), id)
    End Sub
End Class
