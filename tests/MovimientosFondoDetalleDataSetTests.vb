''' <summary>
''' Exercises the typed MovimientosFondoDetalleDataSet with xUnit facts and theories. NewDataSet
''' builds a fresh two-line fixture for each test, so no test sees another's rows, and the shared
''' Guid fields let assertions match the values it stored. AssertSameLines compares two tables row
''' by row. XmlRoundTrip serializes any value through XmlSerializer in memory. Together they back
''' the clone, copy, XML file, XmlSerializer and BinaryFormatter checks.
''' </summary>
Public Class MovimientosFondoDetalleDataSetTests

    ''' <summary>
    ''' These are created once per test run, so every NewDataSet call stores the same values that
    ''' the assertions compare against.
    ''' </summary>
    Private Shared ReadOnly Movimiento As Guid = Guid.NewGuid()
    Private Shared ReadOnly Operador As Guid = Guid.NewGuid()
    Private Shared ReadOnly Modificador As Guid = Guid.NewGuid()

    ' One line with every field, then one with only the required fields and the amount.
    Private Shared Function NewDataSet() As MovimientosFondoDetalleDataSet
        Dim ds As New MovimientosFondoDetalleDataSet()
        ' The positional overload takes Id, MovimientosFondoId, TipoMovimientoFondoId,
        ' NumeroComprobante, DescripcionMovimiento, ImporteDetalle, FechaAlta, OperadorAltaId,
        ' SucursalAltaId, FechaModificacion, OperadorModificacionId and SucursalModificacionId in
        ' that order, as the checks in RecordsLinesAndReadsThemBack confirm.
        ds.MovimientosFondoDetalle.AddMovimientosFondoDetalleRow(Guid.NewGuid(), Movimiento, 3, "A-0001", "Pago a proveedor", 150.25D, New Date(2026, 12, 1), Operador, 7, New Date(2026, 12, 2), Modificador, 8)
        Dim row = ds.MovimientosFondoDetalle.NewMovimientosFondoDetalleRow()
        row.Id = Guid.NewGuid()
        row.MovimientosFondoId = Movimiento
        ' A negative amount lets the sum and filter tests tell the lines apart: 150.25 plus -50
        ' gives 100.25.
        row.ImporteDetalle = -50D
        ds.MovimientosFondoDetalle.AddMovimientosFondoDetalleRow(row)
        Return ds
    End Function

    ''' <summary>
    ''' Matching goes by position and ItemArray, so row order and every column value, DBNull
    ''' included, must agree.
    ''' </summary>
    Private Shared Sub AssertSameLines(expected As MovimientosFondoDetalleDataSet.MovimientosFondoDetalleDataTable, actual As MovimientosFondoDetalleDataSet.MovimientosFondoDetalleDataTable)
        Assert.Equal(expected.Count, actual.Count)
        For i = 0 To expected.Count - 1
            Assert.Equal(expected(i).ItemArray, actual(i).ItemArray)
        Next
    End Sub

    Private Shared Function XmlRoundTrip(Of T)(value As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Using stream As New MemoryStream()
            serializer.Serialize(stream, value)
            ' The stream must be rewound after writing, or Deserialize would start reading at its
            ' end.
            stream.Position = 0
            Return CType(serializer.Deserialize(stream), T)
        End Using
    End Function

    <Fact>
    Public Sub RecordsLinesAndReadsThemBack()
        Dim table = NewDataSet().MovimientosFondoDetalle
        Assert.Equal(2, table.Count)
        Dim first = table(0)
        Assert.Equal(Movimiento, first.MovimientosFondoId)
        Assert.Equal(3, first.TipoMovimientoFondoId)
        Assert.Equal("A-0001", first.NumeroComprobante)
        Assert.Equal("Pago a proveedor", first.DescripcionMovimiento)
        Assert.Equal(150.25D, first.ImporteDetalle)
        Assert.Equal(New Date(2026, 12, 1), first.FechaAlta)
        Assert.Equal(Operador, first.OperadorAltaId)
        Assert.Equal(7, first.SucursalAltaId)
        Assert.Equal(New Date(2026, 12, 2), first.FechaModificacion)
        Assert.Equal(Modificador, first.OperadorModificacionId)
        Assert.Equal(8, first.SucursalModificacionId)
        Dim total = 0D
        For Each row As MovimientosFondoDetalleDataSet.MovimientosFondoDetalleRow In table
            total += row.ImporteDetalle
        Next
        Assert.Equal(100.25D, total)
        Assert.Equal(100.25D, CDec(table.Compute("SUM(" & table.ImporteDetalleColumn.ColumnName & ")", "")))
        ' Only the -50 line passes the "< 0" filter, and Assert.Same proves Select returns that
        ' very row object rather than a copy.
        Assert.Same(table(1), Assert.Single(table.Select(table.ImporteDetalleColumn.ColumnName & " < 0")))
    End Sub

    <Fact>
    Public Sub OptionalFieldsCanBeLeftOrSetNull()
        Dim table = NewDataSet().MovimientosFondoDetalle
        Assert.True(table(1).IsTipoMovimientoFondoIdNull())
        Assert.True(table(1).IsOperadorModificacionIdNull())
        Assert.False(table(1).IsImporteDetalleNull())
        Assert.False(table(0).IsDescripcionMovimientoNull())
        table(0).SetDescripcionMovimientoNull()
        Assert.True(table(0).IsDescripcionMovimientoNull())
    End Sub

    <Fact>
    Public Sub RefusesMissingValues()
        Dim table = NewDataSet().MovimientosFondoDetalle
        ' This snapshot is taken before the failing adds, so the final comparison shows that
        ' rejected rows leave the table unchanged.
        Dim before = CType(table.Copy(), MovimientosFondoDetalleDataSet.MovimientosFondoDetalleDataTable)
        ' Reading a null column through its typed property throws, and the message quotes the
        ' column name.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() table(1).NumeroComprobante)
        Assert.Contains("'NumeroComprobante'", ex.Message)
        Dim noMovimiento = table.NewMovimientosFondoDetalleRow()
        noMovimiento.Id = Guid.NewGuid()
        ' A row with Id but no MovimientosFondoId is refused, and the next case refuses a missing
        ' Id, so neither column accepts null.
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddMovimientosFondoDetalleRow(noMovimiento))
        Dim noId = table.NewMovimientosFondoDetalleRow()
        noId.MovimientosFondoId = Movimiento
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddMovimientosFondoDetalleRow(noId))
        AssertSameLines(before, table)
    End Sub

    <Fact>
    Public Sub RemovesALine()
        Dim table = NewDataSet().MovimientosFondoDetalle
        Dim kept = table(1)
        table.RemoveMovimientosFondoDetalleRow(table(0))
        ' The remaining row is the original instance, not a rebuilt one.
        Assert.Same(kept, Assert.Single(table))
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim table = NewDataSet().MovimientosFondoDetalle
        Dim seen As New List(Of String)
        Dim rows As New List(Of MovimientosFondoDetalleDataSet.MovimientosFondoDetalleRow)
        ' Each call yields a handler tagged with its own name, while every handler appends to the
        ' same two lists through the closure.
        Dim record = Function(name As String) New MovimientosFondoDetalleDataSet.MovimientosFondoDetalleRowChangeEventHandler(
            Sub(sender, e)
                seen.Add(name & " " & e.Action.ToString())
                rows.Add(e.Row)
            End Sub)
        AddHandler table.MovimientosFondoDetalleRowChanging, record("Changing")
        AddHandler table.MovimientosFondoDetalleRowChanged, record("Changed")
        AddHandler table.MovimientosFondoDetalleRowDeleting, record("Deleting")
        AddHandler table.MovimientosFondoDetalleRowDeleted, record("Deleted")
        Dim row = table.NewMovimientosFondoDetalleRow()
        row.Id = Guid.NewGuid()
        row.MovimientosFondoId = Movimiento
        table.AddMovimientosFondoDetalleRow(row)
        ' Deleting a freshly added row fires Deleting then Deleted, after the Changing and Changed
        ' pair from the add.
        row.Delete()
        Assert.Equal({"Changing Add", "Changed Add", "Deleting Delete", "Deleted Delete"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

    <Fact>
    Public Sub ClonesAndCopiesKeepTheTypedClasses()
        Dim ds = NewDataSet()
        ' A non-default mode is set here so the clone check can show that Clone carries it over.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone copies structure only, hence zero rows, while Copy below brings the rows along.
        Dim clone = Assert.IsType(Of MovimientosFondoDetalleDataSet)(ds.Clone())
        Assert.Equal(0, clone.MovimientosFondoDetalle.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        AssertSameLines(ds.MovimientosFondoDetalle, Assert.IsType(Of MovimientosFondoDetalleDataSet)(ds.Copy()).MovimientosFondoDetalle)
        Dim tableClone = Assert.IsType(Of MovimientosFondoDetalleDataSet.MovimientosFondoDetalleDataTable)(ds.MovimientosFondoDetalle.Clone())
        Assert.Equal(0, tableClone.Count)
        Dim tableCopy = Assert.IsType(Of MovimientosFondoDetalleDataSet.MovimientosFondoDetalleDataTable)(ds.MovimientosFondoDetalle.Copy())
        Assert.Equal(150.25D, tableCopy(0).ImporteDetalle)
    End Sub

    <Fact>
    Public Sub WritesAndReadsAnXmlFile()
        Dim ds = NewDataSet()
        ' GetTempFileName creates the file, and the Finally block removes it even when an
        ' assertion fails.
        Dim path = IO.Path.GetTempFileName()
        Try
            ds.WriteXml(path, XmlWriteMode.WriteSchema)
            Dim read As New MovimientosFondoDetalleDataSet()
            read.ReadXml(path)
            AssertSameLines(ds.MovimientosFondoDetalle, read.MovimientosFondoDetalle)
            ' The sparse line had no FechaAlta, and it is still null after the file round trip.
            Assert.True(read.MovimientosFondoDetalle(1).IsFechaAltaNull())
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughXmlSerializer(mode As SchemaSerializationMode)
        Dim ds = NewDataSet()
        ds.SchemaSerializationMode = mode
        AssertSameLines(ds.MovimientosFondoDetalle, XmlRoundTrip(ds).MovimientosFondoDetalle)
        ' The copied table stands alone, so this also covers serializing a typed table outside any
        ' data set.
        Dim table = CType(ds.MovimientosFondoDetalle.Copy(), MovimientosFondoDetalleDataSet.MovimientosFondoDetalleDataTable)
        AssertSameLines(table, XmlRoundTrip(table))
    End Sub

    <Fact>
    Public Sub AddsTheTypedSchemaOnce()
        Dim schemas As New XmlSchemaSet()
        MovimientosFondoDetalleDataSet.GetTypedDataSetSchema(schemas)
        ' Repeated calls, including the table-level one, must leave exactly one schema in the set
        ' rather than duplicates.
        MovimientosFondoDetalleDataSet.GetTypedDataSetSchema(schemas)
        MovimientosFondoDetalleDataSet.MovimientosFondoDetalleDataTable.GetTypedTableSchema(schemas)
        Assert.Equal(1, schemas.Count)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughBinaryFormatter(mode As SchemaSerializationMode)
        Dim ds = NewDataSet()
        ds.SchemaSerializationMode = mode
        Dim formatter As New BinaryFormatter()
        Using stream As New MemoryStream()
            formatter.Serialize(stream, ds)
            stream.Position = 0
            ' Both schema modes must deserialize back into the typed class, not a plain DataSet.
            Dim read = Assert.IsType(Of MovimientosFondoDetalleDataSet)(formatter.Deserialize(stream))
            AssertSameLines(ds.MovimientosFondoDetalle, read.MovimientosFondoDetalle)
        End Using
    End Sub
End Class
