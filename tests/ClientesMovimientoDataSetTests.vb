''' <summary>
''' Exercises the typed ClientesMovimiento data set through xUnit facts and theories: row numbering,
''' required and read-only columns, lookup, null handling, typed events, cloning, and several
''' serialization paths. Every test builds its own data set and adds rows through Registrar, so no
''' state is shared between tests. Several tests also check that the row Ids generated at add time
''' survive a serialization round trip.
''' </summary>
Public Class ClientesMovimientoDataSetTests

    ''' <summary>
    ''' xUnit creates a new class instance for each test, so each test gets its own customer Guid.
    ''' Every row in that test reuses it.
    ''' </summary>
    Private ReadOnly Cliente As Guid = Guid.NewGuid()

    ''' <summary>
    ''' Fills every positional column with fixed values, so only the concept and the Debe and Haber
    ''' amounts vary between calls. It returns the added row so tests can inspect its generated Id.
    ''' </summary>
    Private Function Registrar(ByVal tabla As ClientesMovimientoDataSet.ClientesMovimientoDataTable, ByVal concepto As String, ByVal debe As Decimal, ByVal haber As Decimal) As ClientesMovimientoDataSet.ClientesMovimientoRow
        Return tabla.AddClientesMovimientoRow(Cliente, 1, Guid.NewGuid(), concepto, debe, haber, "", Date.Today, Date.Today, 1, Guid.NewGuid(), Date.Today, 1, Guid.NewGuid())
    End Function

    <Fact>
    Public Sub RecordsMovementsNumberedByTheTable()
        Dim ds As New ClientesMovimientoDataSet()
        Dim primera = Registrar(ds.ClientesMovimiento, "Factura", 100D, 0D)
        ' This row is built empty and only IdCliente and Haber are set, yet it still receives the
        ' next Id. That shows the Id comes from the table rather than from the caller.
        Dim segunda = ds.ClientesMovimiento.NewClientesMovimientoRow()
        segunda.IdCliente = Cliente
        segunda.Haber = 40D
        ds.ClientesMovimiento.AddClientesMovimientoRow(segunda)

        ' Ids count down from -1 in insertion order.
        Assert.Equal(-1, primera.Id)
        Assert.Equal(-2, segunda.Id)
        Assert.Equal(Cliente, primera.IdCliente)
        Assert.Equal("Factura", primera.Concepto)
    End Sub

    <Fact>
    Public Sub RefusesRowWithoutIdClienteAndChangeOfId()
        Dim ds As New ClientesMovimientoDataSet()
        ' A new row with no IdCliente is rejected when added, and the table stays empty.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.ClientesMovimiento.AddClientesMovimientoRow(ds.ClientesMovimiento.NewClientesMovimientoRow()))
        Assert.Equal(0, ds.ClientesMovimiento.Count)

        Dim fila = Registrar(ds.ClientesMovimiento, "Factura", 100D, 0D)
        ' After the row is added, its Id cannot be reassigned.
        Assert.Throws(Of ReadOnlyException)(Sub() fila.Id = 5)
    End Sub

    <Fact>
    Public Sub LooksMovementsUp()
        Dim ds As New ClientesMovimientoDataSet()
        Registrar(ds.ClientesMovimiento, "Factura", 100D, 0D)
        Dim recibo = Registrar(ds.ClientesMovimiento, "Recibo", 0D, 60D)

        ' FindById and the positional indexer return the very same row object: the second row has
        ' Id -2 and position 1.
        Assert.Same(recibo, ds.ClientesMovimiento.FindById(-2))
        Assert.Same(recibo, ds.ClientesMovimiento(1))
        Assert.Equal(2, ds.ClientesMovimiento.Count)
        Dim saldo As Decimal = 0D
        For Each fila As ClientesMovimientoDataSet.ClientesMovimientoRow In ds.ClientesMovimiento
            saldo += fila.Debe - fila.Haber
        Next
        ' The balance is Debe minus Haber summed over the rows: (100 - 0) + (0 - 60) = 40.
        Assert.Equal(40D, saldo)
        ' An Id that was never assigned yields Nothing rather than an exception.
        Assert.Null(ds.ClientesMovimiento.FindById(-3))
    End Sub

    <Fact>
    Public Sub ReadsWritesAndNullsFields()
        Dim ds As New ClientesMovimientoDataSet()
        Dim fila = Registrar(ds.ClientesMovimiento, "Factura", 100D, 0D)
        fila.Observaciones = "Pagada"
        Assert.Equal("Pagada", fila.Observaciones)
        Assert.False(fila.IsObservacionesNull())

        fila.SetObservacionesNull()
        fila.SetFechaModificacionNull()
        Assert.True(fila.IsObservacionesNull())
        ' Reading a column that is set to null throws, and the message names that column. The
        ' nullable FechaModificacion column behaves the same way.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() fila.Observaciones)
        Assert.Contains("'Observaciones'", ex.Message)
        ex = Assert.Throws(Of StrongTypingException)(Function() fila.FechaModificacion)
        Assert.Contains("'FechaModificacion'", ex.Message)
    End Sub

    <Fact>
    Public Sub RemovesMovement()
        Dim ds As New ClientesMovimientoDataSet()
        Dim fila = Registrar(ds.ClientesMovimiento, "Factura", 100D, 0D)
        ds.ClientesMovimiento.RemoveClientesMovimientoRow(fila)

        ' After removal, FindById no longer sees the row and the count drops to zero.
        Assert.Null(ds.ClientesMovimiento.FindById(-1))
        Assert.Equal(0, ds.ClientesMovimiento.Count)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim ds As New ClientesMovimientoDataSet()
        Dim vistos As New List(Of String)
        Dim anotar = Sub(nombre As String, e As ClientesMovimientoDataSet.ClientesMovimientoRowChangeEvent) vistos.Add(nombre & ":" & e.Action.ToString() & ":" & e.Row.Concepto)
        AddHandler ds.ClientesMovimiento.ClientesMovimientoRowChanging, Sub(s, e) anotar("Changing", e)
        AddHandler ds.ClientesMovimiento.ClientesMovimientoRowChanged, Sub(s, e) anotar("Changed", e)
        AddHandler ds.ClientesMovimiento.ClientesMovimientoRowDeleting, Sub(s, e) anotar("Deleting", e)
        ' This handler logs RowState instead of Concepto, because the row's values are no longer
        ' readable after deletion.
        AddHandler ds.ClientesMovimiento.ClientesMovimientoRowDeleted, Sub(s, e) vistos.Add("Deleted:" & e.Action.ToString() & ":" & e.Row.RowState.ToString())

        Dim fila = Registrar(ds.ClientesMovimiento, "Factura", 100D, 0D)
        fila.Delete()

        ' The row was only Added and never accepted, so Delete removes it outright. That is why
        ' the Deleted event sees the row as Detached and not as Deleted.
        Assert.Equal({"Changing:Add:Factura", "Changed:Add:Factura", "Deleting:Delete:Factura", "Deleted:Delete:Detached"}, vistos)
    End Sub

    <Fact>
    Public Sub ClonesAndCopies()
        Dim ds As New ClientesMovimientoDataSet()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        Registrar(ds.ClientesMovimiento, "Factura", 100D, 0D)

        ' Clone returns the typed class with its table in place, but with no rows. It still
        ' carries the SchemaSerializationMode.
        Dim clon = Assert.IsType(Of ClientesMovimientoDataSet)(ds.Clone())
        Assert.NotNull(clon.ClientesMovimiento)
        Assert.Equal(0, clon.ClientesMovimiento.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clon.SchemaSerializationMode)

        Dim copia = Assert.IsType(Of ClientesMovimientoDataSet)(ds.Copy())
        Assert.Equal("Factura", copia.ClientesMovimiento.FindById(-1).Concepto)
        ' Nothing has been accepted yet, so GetChanges still returns the one added row.
        Dim cambios = Assert.IsType(Of ClientesMovimientoDataSet)(ds.GetChanges())
        Assert.Equal(1, cambios.ClientesMovimiento.Count)
    End Sub

    <Fact>
    Public Sub SavesAndLoadsXml()
        Dim ds As New ClientesMovimientoDataSet()
        Registrar(ds.ClientesMovimiento, "Factura", 100D, 0D)
        Registrar(ds.ClientesMovimiento, "Recibo", 0D, 60D)
        Dim xml As New StringWriter()
        ' WriteSchema embeds the XSD, so ReadXml on an empty data set restores the rows with their
        ' original Ids.
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)

        Dim leido As New ClientesMovimientoDataSet()
        leido.ReadXml(New StringReader(xml.ToString()))
        Assert.Equal(2, leido.ClientesMovimiento.Count)
        Assert.Equal(60D, leido.ClientesMovimiento.FindById(-2).Haber)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughXmlSerializer(ByVal modo As SchemaSerializationMode)
        Dim ds As New ClientesMovimientoDataSet()
        ds.SchemaSerializationMode = modo
        Registrar(ds.ClientesMovimiento, "Factura", 100D, 0D)

        ' Both schema modes must round-trip through XmlSerializer. The typed table alone is then
        ' checked the same way.
        Dim leido = CType(RoundTrip(New XmlSerializer(GetType(ClientesMovimientoDataSet)), ds), ClientesMovimientoDataSet)
        Assert.Equal("Factura", leido.ClientesMovimiento.FindById(-1).Concepto)

        Dim sola As New ClientesMovimientoDataSet.ClientesMovimientoDataTable()
        Registrar(sola, "Recibo", 0D, 60D)
        Dim tabla = CType(RoundTrip(New XmlSerializer(sola.GetType()), sola), ClientesMovimientoDataSet.ClientesMovimientoDataTable)
        Assert.Equal(60D, tabla.FindById(-1).Haber)
    End Sub

    ''' <summary>
    ''' Serializes to an in-memory string and deserializes with the same serializer. The result is
    ''' returned as Object, so callers cast it back to the expected type.
    ''' </summary>
    Private Shared Function RoundTrip(ByVal serializer As XmlSerializer, ByVal valor As Object) As Object
        Dim xml As New StringWriter()
        serializer.Serialize(xml, valor)
        Return serializer.Deserialize(New StringReader(xml.ToString()))
    End Function

    <Theory>
    <InlineData(GetType(ClientesMovimientoDataSet))>
    <InlineData(GetType(ClientesMovimientoDataSet.ClientesMovimientoDataTable))>
    Public Sub ExportsTypedSchema(ByVal tipo As Type)
        Dim schemas As New XmlSchemas()
        Dim exporter As New XmlSchemaExporter(schemas)
        ' Exporting the XmlSerializer mapping for each typed class must register the data set's
        ' own schema namespace.
        exporter.ExportTypeMapping(New XmlReflectionImporter().ImportTypeMapping(tipo))
        schemas.Compile(Nothing, False)

        Assert.NotNull(schemas("http://tempuri.org/ClientesMovimientoDataSet.xsd"))
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.ExcludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.IncludeSchema)>
    Public Sub CrossesBinaryFormatter(ByVal formato As SerializationFormat, ByVal modo As SchemaSerializationMode)
        ' The switch enables the binary remoting format for data sets, which the runtime otherwise
        ' refuses. It is set before any serialization in this test.
        AppContext.SetSwitch("Switch.System.Data.AllowUnsafeSerializationFormatBinary", True)
        Dim ds As New ClientesMovimientoDataSet()
        ds.RemotingFormat = formato
        ds.SchemaSerializationMode = modo
        Registrar(ds.ClientesMovimiento, "Factura", 100D, 0D)

        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        ' The stream must be rewound, or Deserialize would start reading at the end of the written
        ' data.
        stream.Position = 0
        Dim leido = CType(formatter.Deserialize(stream), ClientesMovimientoDataSet)

        Assert.Equal("Factura", leido.ClientesMovimiento.FindById(-1).Concepto)
        ' Besides the concept, the Guid column must come back unchanged.
        Assert.Equal(Cliente, leido.ClientesMovimiento(0).IdCliente)
    End Sub
End Class
