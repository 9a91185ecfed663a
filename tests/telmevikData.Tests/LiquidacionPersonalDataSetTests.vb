''' <summary>
''' Exercises the typed LiquidacionPersonalDataSet with xUnit facts. They cover adding, finding,
''' editing, nulling and removing rows, the key and not-null constraints, and typed change events.
''' They also cover clone and copy, and three serialization paths: dataset XML, XmlSerializer and
''' BinaryFormatter. Each fact builds its own dataset, so only the fixed Alta value is shared.
''' AssertSameValues is the common check after a copy or round trip.
''' </summary>
Public Class LiquidacionPersonalDataSetTests

    ''' <summary>
    ''' Its Date part becomes the sample Fecha and the full value becomes FechaAlta, so both columns
    ''' are predictable in assertions.
    ''' </summary>
    Private Shared ReadOnly Alta As New Date(2026, 3, 1, 9, 30, 0)

    ''' <summary>
    ''' Fills every column, so tests that need nulls clear them afterwards; fresh Guids on each call
    ''' keep Id unique, so repeated calls on one table do not collide.
    ''' </summary>
    Private Shared Function AddSample(table As LiquidacionPersonalDataSet.LiquidacionPersonalDataTable, Optional mesAnio As String = "03/2026") As LiquidacionPersonalDataSet.LiquidacionPersonalRow
        Return table.AddLiquidacionPersonalRow(Guid.NewGuid(), mesAnio, 2, 1500.5F, Alta.Date, 1200.25F, Guid.NewGuid(), Guid.NewGuid(), Alta, Guid.NewGuid(), "2026-03-02", Guid.NewGuid())
    End Function

    ''' <summary>
    ''' ItemArray equality compares every column in order, including DBNull for cleared fields, so a
    ''' lost null or shifted value fails the check.
    ''' </summary>
    Private Shared Sub AssertSameValues(expected As LiquidacionPersonalDataSet.LiquidacionPersonalRow, actual As LiquidacionPersonalDataSet.LiquidacionPersonalRow)
        Assert.Equal(expected.ItemArray, actual.ItemArray)
        Assert.Equal(expected.PersonalId, actual.PersonalId)
    End Sub

    <Fact>
    Public Sub RecordsLiquidationsFromValuesAndFromANewRow()
        Dim ds As New LiquidacionPersonalDataSet()
        Dim table = ds.LiquidacionPersonal
        Dim first = AddSample(table)
        ' The new row is detached until AddLiquidacionPersonalRow; TipoLiquidacion, ImportePagado,
        ' LiquidacionId, FechaModificacion and OperadorModificacionId are never set on it.
        Dim second = table.NewLiquidacionPersonalRow()
        second.Id = Guid.NewGuid()
        second.LiquidacionMesAnio = "04/2026"
        second.Importe = 900.0F
        second.Fecha = New Date(2026, 4, 30)
        second.PersonalId = Guid.NewGuid()
        second.FechaAlta = Alta
        second.OperadorAltaId = Guid.NewGuid()
        table.AddLiquidacionPersonalRow(second)

        Assert.Equal(2, table.Count)
        Assert.Same(first, table(0))
        Assert.Equal("03/2026", table(0).LiquidacionMesAnio)
        Assert.Equal(CByte(2), table(0).TipoLiquidacion)
        Assert.Equal(1500.5F, table(0).Importe)
        Assert.Equal(1200.25F, table(0).ImportePagado)
        Assert.Equal("2026-03-02", table(0).FechaModificacion)
        Assert.Equal(900.0F, table(1).Importe)
        ' This column was never assigned on the second row, so it is still null after the add.
        Assert.True(table(1).IsTipoLiquidacionNull())
        Dim meses As New List(Of String)
        For Each row As LiquidacionPersonalDataSet.LiquidacionPersonalRow In table
            meses.Add(row.LiquidacionMesAnio)
        Next
        Assert.Equal({"03/2026", "04/2026"}, meses)
    End Sub

    <Fact>
    Public Sub FindsALiquidationById()
        Dim table = New LiquidacionPersonalDataSet().LiquidacionPersonal
        AddSample(table)
        Dim second = AddSample(table, "04/2026")
        ' FindById hands back the stored row instance itself, and Nothing for an Id not in the
        ' table.
        Assert.Same(second, table.FindById(second.Id))
        Assert.Null(table.FindById(Guid.NewGuid()))
    End Sub

    <Fact>
    Public Sub EditsALiquidationAndItsOptionalFields()
        Dim row = AddSample(New LiquidacionPersonalDataSet().LiquidacionPersonal)
        Dim operador = Guid.NewGuid()
        row.Importe = 1600.0F
        row.OperadorModificacionId = operador
        Assert.Equal(1600.0F, row.Importe)
        Assert.Equal(operador, row.OperadorModificacionId)

        ' Each entry bundles the null test, null setter and typed getter of one optional column,
        ' so the loop applies identical checks to all five.
        Dim optionals As New List(Of (IsNull As Func(Of Boolean), SetNull As Action, Read As Func(Of Object))) From {
            (AddressOf row.IsTipoLiquidacionNull, AddressOf row.SetTipoLiquidacionNull, Function() row.TipoLiquidacion),
            (AddressOf row.IsImportePagadoNull, AddressOf row.SetImportePagadoNull, Function() row.ImportePagado),
            (AddressOf row.IsLiquidacionIdNull, AddressOf row.SetLiquidacionIdNull, Function() row.LiquidacionId),
            (AddressOf row.IsFechaModificacionNull, AddressOf row.SetFechaModificacionNull, Function() row.FechaModificacion),
            (AddressOf row.IsOperadorModificacionIdNull, AddressOf row.SetOperadorModificacionIdNull, Function() row.OperadorModificacionId)}
        For Each field In optionals
            Assert.False(field.IsNull())
            field.SetNull()
            Assert.True(field.IsNull())
            ' Reading a nulled column through its typed property throws StrongTypingException
            ' instead of returning a default.
            Assert.Throws(Of StrongTypingException)(Function() field.Read())
        Next
        Assert.Equal("03/2026", row.LiquidacionMesAnio)
    End Sub

    <Fact>
    Public Sub RemovesALiquidation()
        Dim table = New LiquidacionPersonalDataSet().LiquidacionPersonal
        Dim kept = AddSample(table)
        Dim removed = AddSample(table, "04/2026")
        ' The Id is read while the row is still in the table; the lookup after removal uses this
        ' saved value.
        Dim removedId = removed.Id
        table.RemoveLiquidacionPersonalRow(removed)
        Assert.Equal(1, table.Count)
        Assert.Same(kept, table(0))
        Assert.Null(table.FindById(removedId))
    End Sub

    <Fact>
    Public Sub RefusesADuplicateIdAndAMissingRequiredColumn()
        Dim table = New LiquidacionPersonalDataSet().LiquidacionPersonal
        Dim existing = AddSample(table)
        Dim duplicate = table.NewLiquidacionPersonalRow()
        ' Copying the whole ItemArray also copies the Id, so the add breaks the uniqueness of Id
        ' and is refused.
        duplicate.ItemArray = existing.ItemArray
        Assert.Throws(Of ConstraintException)(Sub() table.AddLiquidacionPersonalRow(duplicate))

        ' Each pass copies the existing values but gives a new Id, so only the nulled column can
        ' make the add fail; the final count of 1 shows every refused row stayed out.
        For Each required In {"LiquidacionMesAnio", "Importe", "Fecha", "PersonalId", "FechaAlta", "OperadorAltaId"}
            Dim row = table.NewLiquidacionPersonalRow()
            row.ItemArray = existing.ItemArray
            row.Id = Guid.NewGuid()
            row(required) = DBNull.Value
            Assert.Throws(Of NoNullAllowedException)(Sub() table.AddLiquidacionPersonalRow(row))
        Next
        Assert.Equal(1, table.Count)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowChangeNotifications()
        Dim table = New LiquidacionPersonalDataSet().LiquidacionPersonal
        Dim seen As New List(Of String)
        Dim rows As New List(Of LiquidacionPersonalDataSet.LiquidacionPersonalRow)
        ' Each handler is tagged with its event name, so the log records event and action in the
        ' order they fire.
        Dim record = Function(name As String) New LiquidacionPersonalDataSet.LiquidacionPersonalRowChangeEventHandler(
            Sub(sender, e)
                seen.Add(name & ":" & e.Action.ToString())
                rows.Add(e.Row)
            End Sub)
        AddHandler table.LiquidacionPersonalRowChanging, record("Changing")
        AddHandler table.LiquidacionPersonalRowChanged, record("Changed")
        AddHandler table.LiquidacionPersonalRowDeleting, record("Deleting")
        AddHandler table.LiquidacionPersonalRowDeleted, record("Deleted")

        Dim row = AddSample(table)
        ' The row was added and never accepted, so Delete removes it at once and raises both
        ' delete events.
        row.Delete()

        ' Changing and Changed wrap the add and Deleting and Deleted wrap the delete, and all four
        ' hand over the same typed row.
        Assert.Equal({"Changing:Add", "Changed:Add", "Deleting:Delete", "Deleted:Delete"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

    <Fact>
    Public Sub ClonesAndCopiesComeBackTyped()
        Dim ds As New LiquidacionPersonalDataSet()
        ' Set before cloning, to show the clone inherits the mode.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        Dim original = AddSample(ds.LiquidacionPersonal)

        ' Clone carries the schema without the rows, so the clone starts empty but still takes
        ' typed rows; Copy below brings the data too.
        Dim clone = Assert.IsType(Of LiquidacionPersonalDataSet)(ds.Clone())
        Assert.Equal(0, clone.LiquidacionPersonal.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        AddSample(clone.LiquidacionPersonal)
        Assert.Equal(1, clone.LiquidacionPersonal.Count)

        Dim copy = Assert.IsType(Of LiquidacionPersonalDataSet)(ds.Copy())
        AssertSameValues(original, copy.LiquidacionPersonal.FindById(original.Id))

        ' Cloning the table by itself must still yield the typed class with its column properties
        ' wired, so rows can be added and found by Id.
        Dim tableClone = Assert.IsType(Of LiquidacionPersonalDataSet.LiquidacionPersonalDataTable)(ds.LiquidacionPersonal.Clone())
        Assert.NotNull(tableClone.IdColumn)
        Dim cloned = tableClone.NewLiquidacionPersonalRow()
        cloned.ItemArray = original.ItemArray
        tableClone.AddLiquidacionPersonalRow(cloned)
        AssertSameValues(original, tableClone.FindById(original.Id))
    End Sub

    <Fact>
    Public Sub WritesAndReadsXml()
        Dim ds As New LiquidacionPersonalDataSet()
        Dim full = AddSample(ds.LiquidacionPersonal)
        Dim sparse = AddSample(ds.LiquidacionPersonal, "04/2026")
        ' One row keeps every field and the other has two nulls, so the XML path is checked for
        ' both present and absent values.
        sparse.SetImportePagadoNull()
        sparse.SetFechaModificacionNull()

        Dim stream As New MemoryStream()
        ds.WriteXml(stream)
        ' Rewinds after writing; otherwise ReadXml would begin at the end of the stream and find
        ' nothing.
        stream.Position = 0
        Dim read As New LiquidacionPersonalDataSet()
        read.ReadXml(stream)
        Assert.Equal(2, read.LiquidacionPersonal.Count)
        AssertSameValues(full, read.LiquidacionPersonal.FindById(full.Id))
        AssertSameValues(sparse, read.LiquidacionPersonal.FindById(sparse.Id))

        ' The dataset goes through XmlSerializer in both schema modes, and the sparse row's nulls
        ' must survive either way.
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            ds.SchemaSerializationMode = mode
            Dim serializer As New XmlSerializer(GetType(LiquidacionPersonalDataSet))
            Dim text As New StringWriter()
            serializer.Serialize(text, ds)
            Dim back = CType(serializer.Deserialize(New StringReader(text.ToString())), LiquidacionPersonalDataSet)
            Assert.Equal(2, back.LiquidacionPersonal.Count)
            AssertSameValues(sparse, back.LiquidacionPersonal.FindById(sparse.Id))
        Next
    End Sub

    <Fact>
    Public Sub AddsTheTypedSchemaToASchemaSetOnce()
        Dim schemas As New XmlSchemaSet()
        ' The first call adds the schema and returns it; a second call with the same set must not
        ' add a duplicate, so the count stays at 1.
        Assert.NotNull(LiquidacionPersonalDataSet.GetTypedDataSetSchema(schemas))
        Assert.Equal(1, schemas.Count)
        LiquidacionPersonalDataSet.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Count)

        Dim tableSchemas As New XmlSchemaSet()
        Dim tableType = LiquidacionPersonalDataSet.LiquidacionPersonalDataTable.GetTypedTableSchema(tableSchemas)
        Assert.Equal(1, tableSchemas.Count)
        LiquidacionPersonalDataSet.LiquidacionPersonalDataTable.GetTypedTableSchema(tableSchemas)
        Assert.Equal(1, tableSchemas.Count)
        ' The table's schema type has to carry a fixed tableTypeName attribute naming the typed
        ' table class.
        Assert.Contains(tableType.Attributes.Cast(Of XmlSchemaAttribute)(), Function(a) a.Name = "tableTypeName" AndAlso a.FixedValue = "LiquidacionPersonalDataTable")
    End Sub

    ''' <summary>
    ''' Serializes the graph into memory and deserializes it after rewinding; the cast back to T
    ''' shows the runtime type survives.
    ''' </summary>
    Private Shared Function RoundTrip(Of T)(graph As T) As T
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, graph)
        stream.Position = 0
        Return CType(formatter.Deserialize(stream), T)
    End Function

    <Fact>
    Public Sub RoundTripsThroughTheBinaryFormatter()
        Dim ds As New LiquidacionPersonalDataSet()
        Dim row = AddSample(ds.LiquidacionPersonal)
        ' A nulled column checks that DBNull comes through the binary round trip.
        row.SetLiquidacionIdNull()

        ' ExcludeSchema leaves the schema out of the serialized data, so the typed dataset must
        ' rebuild its columns itself.
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            ds.SchemaSerializationMode = mode
            Dim back = Assert.IsType(Of LiquidacionPersonalDataSet)(RoundTrip(ds))
            AssertSameValues(row, back.LiquidacionPersonal.FindById(row.Id))
        Next

        ' The table alone also round-trips as its typed class, outside any dataset.
        Dim table = Assert.IsType(Of LiquidacionPersonalDataSet.LiquidacionPersonalDataTable)(RoundTrip(ds.LiquidacionPersonal))
        Assert.Equal(1, table.Count)
        AssertSameValues(row, table.FindById(row.Id))
    End Sub
End Class
