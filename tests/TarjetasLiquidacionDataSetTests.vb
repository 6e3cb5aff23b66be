''' <summary>
''' Tests the typed data set from the outside by adding, finding, changing, removing, serializing
''' and cloning rows. Rows come either from AddFull, which fills every column through the
''' all-arguments add method, or from NewRequired, which fills only the non-nullable columns on a
''' fresh row that the caller adds. The shared Operador and Caja Guids stay fixed for the run, so
''' assertions can compare against them. Each test builds its own data set, so no rows carry over
''' between tests.
''' </summary>
Public Class TarjetasLiquidacionDataSetTests

    Private Shared ReadOnly Operador As Guid = Guid.NewGuid()
    Private Shared ReadOnly Caja As Guid = Guid.NewGuid()

    ''' <summary>
    ''' Every column gets a distinct value (2 to 6 for Imp2 to Imp6, 11 and 12 for SucursalAltaId
    ''' and SucursalModificacionId), so an argument in the wrong position shows up as a wrong field
    ''' in RecordsSettlements.
    ''' </summary>
    Private Shared Function AddFull(ds As TarjetasLiquidacionDataSet, id As Guid, trjLiq As String, importe As Decimal) As TarjetasLiquidacionDataSet.TarjetasLiquidacionRow
        Return ds.TarjetasLiquidacion.AddTarjetasLiquidacionRow(id, 7, Caja, trjLiq, 3, New Date(2026, 11, 30), importe, 2D, 3D, 4D, 5D, 6D, New Date(2026, 12, 1), Operador, New Date(2026, 12, 2), Operador, 11, 12)
    End Function

    ''' <summary>
    ''' Sets Id plus the five columns that RefusesRowWithoutRequiredValue treats as required. The
    ''' row stays detached until the caller adds it, and every other column reads as null.
    ''' </summary>
    Private Shared Function NewRequired(ds As TarjetasLiquidacionDataSet) As TarjetasLiquidacionDataSet.TarjetasLiquidacionRow
        Dim row = ds.TarjetasLiquidacion.NewTarjetasLiquidacionRow()
        row.Id = Guid.NewGuid()
        row.TarjetaId = 9
        row.CajaId = Caja
        row.Importe = 50D
        row.FechaAlta = New Date(2026, 12, 3)
        row.OperadorAltaId = Operador
        Return row
    End Function

    Private Shared Sub AssertHoldsRows(ds As TarjetasLiquidacionDataSet, ParamArray ids() As Guid)
        ' Checking the count as well as one lookup per id means a stray or duplicate row fails the
        ' check even when every expected id is found.
        Assert.Equal(ids.Length, ds.TarjetasLiquidacion.Count)
        For Each id In ids
            Assert.NotNull(ds.TarjetasLiquidacion.FindById(id))
        Next
    End Sub

    <Fact>
    Public Sub RecordsSettlements()
        Dim ds As New TarjetasLiquidacionDataSet()
        Dim first = AddFull(ds, Guid.NewGuid(), "LIQ-1", 100.25D)
        Dim second = NewRequired(ds)
        second.TrjLiq = "LIQ-2"
        ds.TarjetasLiquidacion.AddTarjetasLiquidacionRow(second)

        Assert.Equal(2, ds.TarjetasLiquidacion.Count)
        ' Indexer order is insertion order: the AddFull row sits at 0 and the row added later
        ' through the row overload sits at 1.
        Assert.Same(first, ds.TarjetasLiquidacion(0))
        Assert.Same(second, ds.TarjetasLiquidacion(1))
        Dim names As New List(Of String)
        For Each row As TarjetasLiquidacionDataSet.TarjetasLiquidacionRow In ds.TarjetasLiquidacion
            names.Add(row.TrjLiq)
        Next
        Assert.Equal({"LIQ-1", "LIQ-2"}, names)
        Dim r = ds.TarjetasLiquidacion(0)
        Assert.Equal(Tuple.Create(7, Caja, 3, New Date(2026, 11, 30), 100.25D), Tuple.Create(r.TarjetaId, r.CajaId, r.Entidad, r.FechaEmision, r.Importe))
        Assert.Equal({2D, 3D, 4D, 5D, 6D}, {r.Imp2, r.Imp3, r.Imp4, r.Imp5, r.Imp6})
        Assert.Equal(Tuple.Create(New Date(2026, 12, 1), Operador, New Date(2026, 12, 2), Operador, 11, 12), Tuple.Create(r.FechaAlta, r.OperadorAltaId, r.FechaModificacion, r.OperadorModificacionId, r.SucursalAltaId, r.SucursalModificacionId))
        ' The 50 set by NewRequired before the add is kept once the row joins the table.
        Assert.Equal(50D, ds.TarjetasLiquidacion(1).Importe)
    End Sub

    <Fact>
    Public Sub FindsById()
        Dim ds As New TarjetasLiquidacionDataSet()
        Dim a As Guid = Guid.NewGuid(), b As Guid = Guid.NewGuid()
        AddFull(ds, a, "A", 1D)
        AddFull(ds, b, "B", 2D)

        Assert.Equal("B", ds.TarjetasLiquidacion.FindById(b).TrjLiq)
        Assert.Equal("A", ds.TarjetasLiquidacion.FindById(a).TrjLiq)
        Assert.Null(ds.TarjetasLiquidacion.FindById(Guid.NewGuid()))
    End Sub

    <Fact>
    Public Sub OptionalValuesReadAsNull()
        Dim ds As New TarjetasLiquidacionDataSet()
        Dim row = NewRequired(ds)
        ds.TarjetasLiquidacion.AddTarjetasLiquidacionRow(row)

        ' Each of the twelve columns that NewRequired leaves unset must report null through its
        ' Is...Null method.
        Assert.All({row.IsTrjLiqNull(), row.IsEntidadNull(), row.IsFechaEmisionNull(), row.IsImp2Null(), row.IsImp3Null(), row.IsImp4Null(),
                    row.IsImp5Null(), row.IsImp6Null(), row.IsFechaModificacionNull(), row.IsOperadorModificacionIdNull(),
                    row.IsSucursalAltaIdNull(), row.IsSucursalModificacionIdNull()}, Sub(isNull) Assert.True(isNull))
        ' Reading a null column through its typed property throws rather than returning a default,
        ' and the message names the column in single quotes.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() row.Imp4)
        Assert.Contains("'Imp4'", ex.Message)
        Assert.Contains("'OperadorModificacionId'", Assert.Throws(Of StrongTypingException)(Function() row.OperadorModificacionId).Message)

        Dim full = AddFull(ds, Guid.NewGuid(), "X", 1D)
        Assert.False(full.IsImp3Null())
        ' SetImp3Null turns a filled value back into null, the reverse of the check just above.
        full.SetImp3Null()
        Assert.True(full.IsImp3Null())
    End Sub

    <Fact>
    Public Sub ChangesAndRemovesSettlements()
        Dim ds As New TarjetasLiquidacionDataSet()
        Dim keep As Guid = Guid.NewGuid(), gone As Guid = Guid.NewGuid()
        Dim kept = AddFull(ds, keep, "K", 10D)
        Dim removed = AddFull(ds, gone, "G", 20D)

        kept.Importe = 99.5D
        Assert.Equal(99.5D, ds.TarjetasLiquidacion.FindById(keep).Importe)
        ' Removing through the typed method takes the row out of the table, so the count drops to
        ' 1 and the lookup returns Nothing.
        ds.TarjetasLiquidacion.RemoveTarjetasLiquidacionRow(removed)
        Assert.Equal(1, ds.TarjetasLiquidacion.Count)
        Assert.Null(ds.TarjetasLiquidacion.FindById(gone))

        ' Adding the removed Id again succeeds, which shows that removal also frees that key
        ' value.
        AddFull(ds, gone, "G", 20D)
        ' After AcceptChanges both rows count as unchanged. The TrjLiq edit that follows makes
        ' kept the only row GetChanges returns, and the result is still the typed data set class.
        ds.AcceptChanges()
        kept.TrjLiq = "K2"
        Dim changes = Assert.IsType(Of TarjetasLiquidacionDataSet)(ds.GetChanges())
        Assert.Equal(1, changes.TarjetasLiquidacion.Count)
        Assert.Equal("K2", changes.TarjetasLiquidacion(0).TrjLiq)
        Assert.Equal(keep, changes.TarjetasLiquidacion(0).Id)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim ds As New TarjetasLiquidacionDataSet()
        Dim seen As New List(Of String)
        Dim rows As New List(Of TarjetasLiquidacionDataSet.TarjetasLiquidacionRow)
        ' Makes one handler per event name, so the log records which event fired and with which
        ' row action.
        Dim log = Function(name As String) New TarjetasLiquidacionDataSet.TarjetasLiquidacionRowChangeEventHandler(
            Sub(sender, e)
                seen.Add(name & ":" & e.Action.ToString())
                rows.Add(e.Row)
            End Sub)
        AddHandler ds.TarjetasLiquidacion.TarjetasLiquidacionRowChanging, log("Changing")
        AddHandler ds.TarjetasLiquidacion.TarjetasLiquidacionRowChanged, log("Changed")
        AddHandler ds.TarjetasLiquidacion.TarjetasLiquidacionRowDeleting, log("Deleting")
        AddHandler ds.TarjetasLiquidacion.TarjetasLiquidacionRowDeleted, log("Deleted")

        Dim row = AddFull(ds, Guid.NewGuid(), "E", 1D)
        row.Importe = 2D
        row.Delete()

        ' Add, change and delete each raise a before event and then an after event, giving six
        ' entries in this order.
        Assert.Equal({"Changing:Add", "Changed:Add", "Changing:Change", "Changed:Change", "Deleting:Delete", "Deleted:Delete"}, seen)
        ' Every event argument carries the very row instance that AddFull returned.
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

    ''' <summary>
    ''' Uses XmlSerializer, so the data set's own XML-serializable path is tested rather than
    ''' WriteXml.
    ''' </summary>
    Private Shared Function SerializeXml(Of T)(value As T) As String
        Dim writer As New StringWriter()
        Call New XmlSerializer(GetType(T)).Serialize(writer, value)
        Return writer.ToString()
    End Function

    Private Shared Function XmlSerializerRoundTrip(Of T)(value As T) As T
        Return CType(New XmlSerializer(GetType(T)).Deserialize(New StringReader(SerializeXml(value))), T)
    End Function

#Disable Warning SYSLIB0011
    ''' <summary>
    ''' BinaryFormatter raises the SYSLIB0011 warning, so the warning is switched off around this
    ''' helper only. The stream must be rewound to 0 before Deserialize, or reading starts at its
    ''' end.
    ''' </summary>
    Private Shared Function BinaryRoundTrip(ds As TarjetasLiquidacionDataSet) As TarjetasLiquidacionDataSet
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        stream.Position = 0
        Return CType(formatter.Deserialize(stream), TarjetasLiquidacionDataSet)
    End Function
#Enable Warning SYSLIB0011

    <Fact>
    Public Sub RoundTripsThroughXml()
        Dim ds As New TarjetasLiquidacionDataSet()
        Dim a As Guid = Guid.NewGuid(), b As Guid = Guid.NewGuid()
        AddFull(ds, a, "X-A", 12.34D)
        Dim incomplete = NewRequired(ds)
        incomplete.Id = b
        ds.TarjetasLiquidacion.AddTarjetasLiquidacionRow(incomplete)

        Dim text As New StringWriter()
        ' WriteSchema puts the schema ahead of the data. The incomplete second row checks that
        ' columns missing from the text read back as null.
        ds.WriteXml(text, XmlWriteMode.WriteSchema)
        Dim read As New TarjetasLiquidacionDataSet()
        read.ReadXml(New StringReader(text.ToString()))
        AssertHoldsRows(read, a, b)
        Assert.Equal(12.34D, read.TarjetasLiquidacion.FindById(a).Importe)
        ' AddFull filled OperadorModificacionId with the shared Operador, so this checks that a
        ' Guid column survives the text round trip.
        Assert.Equal(Operador, read.TarjetasLiquidacion.FindById(a).OperadorModificacionId)
        Assert.True(read.TarjetasLiquidacion.FindById(b).IsTrjLiqNull())

        Dim copy = XmlSerializerRoundTrip(ds)
        AssertHoldsRows(copy, a, b)
        Assert.Equal("X-A", copy.TarjetasLiquidacion.FindById(a).TrjLiq)

        ' Serializing the table on its own must still emit TrjLiq as a plain element and the
        ' incomplete row's Id as its Guid text.
        Dim tableXml = SerializeXml(ds.TarjetasLiquidacion)
        Assert.Contains("<TrjLiq>X-A</TrjLiq>", tableXml)
        Assert.Contains(b.ToString(), tableXml)
        Dim table = XmlSerializerRoundTrip(ds.TarjetasLiquidacion)
        Assert.Equal("X-A", table.FindById(a).TrjLiq)
        Assert.NotNull(table.FindById(b))
    End Sub

    <Fact>
    Public Sub RoundTripsThroughBinaryFormatter()
        Dim ds As New TarjetasLiquidacionDataSet()
        Dim a As Guid = Guid.NewGuid(), b As Guid = Guid.NewGuid()
        AddFull(ds, a, "B-A", 5D)
        AddFull(ds, b, "B-B", 6D)

        Dim copy = BinaryRoundTrip(ds)
        AssertHoldsRows(copy, a, b)
        Assert.Equal(6D, copy.TarjetasLiquidacion.FindById(b).Importe)
    End Sub

    <Fact>
    Public Sub ExcludeSchemaStillRoundTrips()
        Dim ds As New TarjetasLiquidacionDataSet()
        ' ExcludeSchema leaves the schema out of the serialized form, yet both the XML and the
        ' binary round trip must still return the typed table with its row.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        Dim a As Guid = Guid.NewGuid()
        AddFull(ds, a, "EX", 8D)

        For Each copy In {XmlSerializerRoundTrip(ds), BinaryRoundTrip(ds)}
            AssertHoldsRows(copy, a)
            Assert.Equal("EX", copy.TarjetasLiquidacion.FindById(a).TrjLiq)
        Next
    End Sub

    <Fact>
    Public Sub CloneIsEmptyAndSeparate()
        Dim ds As New TarjetasLiquidacionDataSet()
        Dim a As Guid = Guid.NewGuid()
        AddFull(ds, a, "O", 1D)

        ' Clone copies structure only, so the copy is typed but empty, and rows added to it never
        ' show up in the original.
        Dim copy = Assert.IsType(Of TarjetasLiquidacionDataSet)(ds.Clone())
        Assert.NotNull(copy.TarjetasLiquidacion)
        Assert.Equal(0, copy.TarjetasLiquidacion.Count)
        Dim b As Guid = Guid.NewGuid()
        AddFull(copy, b, "C", 2D)
        AssertHoldsRows(copy, b)
        AssertHoldsRows(ds, a)
    End Sub

    <Theory>
    <InlineData("TarjetaId")>
    <InlineData("CajaId")>
    <InlineData("Importe")>
    <InlineData("FechaAlta")>
    <InlineData("OperadorAltaId")>
    Public Sub RefusesRowWithoutRequiredValue(column As String)
        Dim ds As New TarjetasLiquidacionDataSet()
        Dim row = NewRequired(ds)
        ' The untyped indexer lets a detached row hold DBNull in a required column. The refusal
        ' comes only when the row is added.
        row(column) = DBNull.Value
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.TarjetasLiquidacion.AddTarjetasLiquidacionRow(row))
    End Sub

    <Fact>
    Public Sub RefusesDuplicateId()
        Dim ds As New TarjetasLiquidacionDataSet()
        Dim id As Guid = Guid.NewGuid()
        AddFull(ds, id, "1", 1D)
        ' Id acts as a unique key, so a second row with the same Guid raises ConstraintException.
        Assert.Throws(Of ConstraintException)(Sub() AddFull(ds, id, "2", 2D))
    End Sub

    <Fact>
    Public Sub RemovingTheTableClearsTheProperty()
        Dim ds As New TarjetasLiquidacionDataSet()
        ' The typed property follows the table collection, so it returns Nothing once the table is
        ' removed.
        ds.Tables.Remove(ds.TarjetasLiquidacion)
        Assert.Null(ds.TarjetasLiquidacion)
    End Sub

    <Fact>
    Public Sub TypedSchemasAddTheDataSetSchemaOnce()
        Dim xs As New XmlSchemaSet()
        Dim ns = New TarjetasLiquidacionDataSet().Namespace
        ' The data set schema is requested twice, with the table schema in between, yet the set
        ' must end with only one schema for the data set namespace.
        TarjetasLiquidacionDataSet.GetTypedDataSetSchema(xs)
        TarjetasLiquidacionDataSet.TarjetasLiquidacionDataTable.GetTypedTableSchema(xs)
        TarjetasLiquidacionDataSet.GetTypedDataSetSchema(xs)
        Assert.Equal(1, xs.Schemas(ns).Count)
    End Sub
End Class
