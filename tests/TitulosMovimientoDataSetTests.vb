''' <summary>
''' Checks the typed TitulosMovimiento dataset and its table: the column layout and key, adding,
''' finding, changing and removing rows, typed row events, cloning and copying, and saving through
''' DataSet XML, XmlSerializer, schema export and BinaryFormatter. Most tests fill a table through
''' AddMovimientos, which adds a full row that should get Id -1 and a required-fields-only row that
''' should get Id -2. They then check the result with AssertMovimientos, which finds both rows by
''' those Ids, so the two helpers must change together. The round-trip helpers serialize in memory
''' and return a new instance of the same type. AssertMovimientos then checks that new instance, so
''' every round trip must keep the Ids, values and nulls.
''' </summary>
Public Class TitulosMovimientoDataSetTests

    ''' <summary>
    ''' The namespace under which the schema tests expect to find the dataset schema.
    ''' </summary>
    Private Const DataSetNamespace As String = "http://tempuri.org/TitulosMovimientoDataSet.xsd"
    ''' <summary>
    ''' The fixture values are shared, so values read back after a round trip compare equal to the
    ''' ones written.
    ''' </summary>
    Private Shared ReadOnly Titulo As Guid = Guid.NewGuid()
    Private Shared ReadOnly Operador As Guid = Guid.NewGuid()
    Private Shared ReadOnly Fecha As New Date(2026, 3, 14, 9, 30, 0)

    ' Two movements: -1 with every field, -2 with the required fields only.
    Private Shared Sub AddMovimientos(table As TitulosMovimientoDataSet.TitulosMovimientoDataTable)
        ' Arguments follow the column order asserted in CreatesTheTypedTableWithItsColumns, so 10
        ' to 15 land in CntAntPr through CntMinCn and "PC1" lands in PC.
        table.AddTitulosMovimientoRow(Titulo, 1, Operador, 2, Fecha, 10, 11, 12, 13, 14, 15, "PC1", Fecha, 3, Operador, Fecha, 4, Operador)
        Dim row = table.NewTitulosMovimientoRow()
        row.TituloId = Titulo
        ' TituloId and CntMinPr are the only non-null columns besides Id, so every other column of
        ' this row stays null.
        row.CntMinPr = 7
        table.AddTitulosMovimientoRow(row)
    End Sub

    Private Shared Function DataSetWithMovimientos() As TitulosMovimientoDataSet
        ' A fresh dataset on each call keeps tests from sharing rows.
        Dim ds As New TitulosMovimientoDataSet()
        AddMovimientos(ds.TitulosMovimiento)
        Return ds
    End Function

    ''' <summary>
    ''' Rows are looked up by key, not by position, so this check also confirms that copies and
    ''' round trips keep the negative Ids.
    ''' </summary>
    Private Shared Sub AssertMovimientos(table As TitulosMovimientoDataSet.TitulosMovimientoDataTable)
        Assert.Equal(2, table.Count)
        Dim full = table.FindById(-1)
        Assert.Equal(Titulo, full.TituloId)
        Assert.Equal(Operador, full.OperadorModificacionId)
        Assert.Equal(Fecha, full.Fecha)
        ' The arrays are compared element by element in order, so one assertion covers the six
        ' quantity columns.
        Assert.Equal({10, 11, 12, 13, 14, 15}, {full.CntAntPr, full.CntAntCn, full.CntAddPr, full.CntAddCn, full.CntMinPr, full.CntMinCn})
        Assert.Equal("PC1", full.PC)
        Dim onlyRequired = table.FindById(-2)
        Assert.Equal(7, onlyRequired.CntMinPr)
        ' PC, Fecha and OperadorAltaId cover a String, a Date and a Guid column left null.
        Assert.True(onlyRequired.IsPCNull() AndAlso onlyRequired.IsFechaNull() AndAlso onlyRequired.IsOperadorAltaIdNull())
    End Sub

    Private Shared Function XmlRoundTrip(Of T)(value As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, value)
        ' Deserializing with the same serializer from the written text exercises the type's own
        ' XmlSerializer support.
        Return CType(serializer.Deserialize(New StringReader(writer.ToString())), T)
    End Function

    Private Shared Function FormatterRoundTrip(Of T)(value As T) As T
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, value)
        ' Rewinding is needed, or Deserialize would start reading at the end of the written data.
        stream.Position = 0
        Return CType(formatter.Deserialize(stream), T)
    End Function

    <Fact>
    Public Sub CreatesTheTypedTableWithItsColumns()
        Dim ds As New TitulosMovimientoDataSet()
        Dim t = ds.TitulosMovimiento
        Assert.Same(t, ds.Tables("TitulosMovimiento"))
        ' Sequences are compared in order, so reordering the columns fails here and would also
        ' shift the arguments of the positional add overload.
        Assert.Equal(New DataColumn() {t.IdColumn, t.TituloIdColumn, t.TipoComprobanteIdColumn, t.ComprobanteIdColumn, t.SucursalComprobanteColumn,
                     t.FechaColumn, t.CntAntPrColumn, t.CntAntCnColumn, t.CntAddPrColumn, t.CntAddCnColumn, t.CntMinPrColumn, t.CntMinCnColumn,
                     t.PCColumn, t.FechaAltaColumn, t.SucursalAltaIdColumn, t.OperadorAltaIdColumn, t.FechaModificacionColumn,
                     t.SucursalModificacionIdColumn, t.OperadorModificacionIdColumn}, t.Columns.Cast(Of DataColumn)())
        Assert.Equal({"Id", "TituloId", "TipoComprobanteId", "ComprobanteId", "SucursalComprobante", "Fecha", "CntAntPr", "CntAntCn",
                     "CntAddPr", "CntAddCn", "CntMinPr", "CntMinCn", "PC", "FechaAlta", "SucursalAltaId", "OperadorAltaId",
                     "FechaModificacion", "SucursalModificacionId", "OperadorModificacionId"}, t.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName))
        Assert.Equal({GetType(Integer), GetType(Guid), GetType(Integer), GetType(Guid), GetType(Integer), GetType(Date), GetType(Integer),
                     GetType(Integer), GetType(Integer), GetType(Integer), GetType(Integer), GetType(Integer), GetType(String), GetType(Date),
                     GetType(Integer), GetType(Guid), GetType(Date), GetType(Integer), GetType(Guid)}, t.Columns.Cast(Of DataColumn)().Select(Function(c) c.DataType))
        Assert.True(t.IdColumn.AutoIncrement AndAlso t.IdColumn.ReadOnly AndAlso t.IdColumn.Unique)
        ' Seed and step are both -1, so new rows get -1, -2 and so on; the values are Long because
        ' AutoIncrementSeed and AutoIncrementStep are Long.
        Assert.Equal({-1L, -1L}, {t.IdColumn.AutoIncrementSeed, t.IdColumn.AutoIncrementStep})
        Assert.Equal(New DataColumn() {t.IdColumn}, t.PrimaryKey)
        ' Apart from Id, only these two columns refuse null, and they must appear in this order.
        Assert.Equal({"TituloId", "CntMinPr"}, t.Columns.Cast(Of DataColumn)().Where(Function(c) Not c.AllowDBNull AndAlso c IsNot t.IdColumn).Select(Function(c) c.ColumnName))
    End Sub

    <Fact>
    Public Sub RecordsMovementsBothWaysWithTheNextId()
        Dim t = New TitulosMovimientoDataSet().TitulosMovimiento
        AddMovimientos(t)
        Assert.Equal(2, t.Count)
        ' Worked example: seed -1 gives the first row -1, and step -1 gives the next row -1 + -1 =
        ' -2.
        Assert.Equal({-1, -2}, {t(0).Id, t(1).Id})
        ' Added rows keep the Added state because nothing calls AcceptChanges.
        Assert.Equal(DataRowState.Added, t(1).RowState)
    End Sub

    <Fact>
    Public Sub RefusesARowWithoutTituloIdOrCntMinPr()
        Dim t = New TitulosMovimientoDataSet().TitulosMovimiento
        Dim sinTitulo = t.NewTitulosMovimientoRow()
        sinTitulo.CntMinPr = 1
        ' The null check happens when the row is added, not when it is created.
        Assert.Throws(Of NoNullAllowedException)(Sub() t.AddTitulosMovimientoRow(sinTitulo))
        Dim sinCantidad = t.NewTitulosMovimientoRow()
        sinCantidad.TituloId = Titulo
        Assert.Throws(Of NoNullAllowedException)(Sub() t.AddTitulosMovimientoRow(sinCantidad))
        ' Neither refused row stays in the table.
        Assert.Equal(0, t.Count)
    End Sub

    <Fact>
    Public Sub FindsAndReadsMovementsTyped()
        Dim t = New TitulosMovimientoDataSet().TitulosMovimiento
        AddMovimientos(t)
        AssertMovimientos(t)
        Assert.Same(t(1), t.FindById(-2))
        ' An unknown key returns Nothing rather than throwing.
        Assert.Null(t.FindById(5))
        Dim ids As New List(Of Integer)
        ' Enumeration yields typed rows in insertion order.
        For Each row As TitulosMovimientoDataSet.TitulosMovimientoRow In t
            ids.Add(row.Id)
        Next
        Assert.Equal({-1, -2}, ids)
    End Sub

    <Fact>
    Public Sub ReadingAnEmptyOptionalFieldNamesTheColumn()
        Dim t = New TitulosMovimientoDataSet().TitulosMovimiento
        AddMovimientos(t)
        Dim row = t.FindById(-2)
        ' Each message quotes the column name, both for a value-type column and for the String
        ' column.
        Assert.Contains("'TipoComprobanteId'", Assert.Throws(Of StrongTypingException)(Function() row.TipoComprobanteId).Message)
        Assert.Contains("'PC'", Assert.Throws(Of StrongTypingException)(Function() row.PC).Message)
    End Sub

    <Fact>
    Public Sub ChangesAndRemovesAMovement()
        Dim t = New TitulosMovimientoDataSet().TitulosMovimiento
        AddMovimientos(t)
        Dim row = t.FindById(-1)
        row.CntMinPr = 20
        ' SetPCNull stores a null, which IsPCNull then reports.
        row.SetPCNull()
        Assert.Equal(20, t.FindById(-1).CntMinPr)
        Assert.True(t.FindById(-1).IsPCNull())
        ' Id is read-only even on a row that is not yet committed.
        Assert.Throws(Of ReadOnlyException)(Sub() row.Id = 5)
        ' Removing the row takes it out of both the count and the key lookup.
        t.RemoveTitulosMovimientoRow(row)
        Assert.Equal(1, t.Count)
        Assert.Null(t.FindById(-1))
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEventsWithTheAction()
        Dim t = New TitulosMovimientoDataSet().TitulosMovimiento
        Dim seen As New List(Of String)
        Dim row = t.NewTitulosMovimientoRow()
        ' Each handler checks that the sender is the table and that the event carries this same
        ' row instance, then logs the event name with its action.
        Dim record = Sub(name As String, sender As Object, e As TitulosMovimientoDataSet.TitulosMovimientoRowChangeEvent)
                         Assert.Same(t, sender)
                         Assert.Same(row, e.Row)
                         seen.Add(name & " " & e.Action.ToString())
                     End Sub
        AddHandler t.TitulosMovimientoRowChanging, Sub(s, e) record("Changing", s, e)
        AddHandler t.TitulosMovimientoRowChanged, Sub(s, e) record("Changed", s, e)
        AddHandler t.TitulosMovimientoRowDeleting, Sub(s, e) record("Deleting", s, e)
        AddHandler t.TitulosMovimientoRowDeleted, Sub(s, e) record("Deleted", s, e)
        ' Setting fields before the row is added raises none of the events, which is why the
        ' expected log starts with the add.
        row.TituloId = Titulo
        row.CntMinPr = 1
        t.AddTitulosMovimientoRow(row)
        row.CntMinPr = 2
        ' Deleting a row that was only added still raises Deleting and Deleted with the Delete
        ' action.
        row.Delete()
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub CopiesTheDataSetAndTheTableTyped()
        Dim ds = DataSetWithMovimientos()
        ' A non-default mode shows whether Clone carries the mode over.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone keeps the typed class and the mode but no rows; Copy, checked below, brings the
        ' rows as well.
        Dim clone = Assert.IsType(Of TitulosMovimientoDataSet)(ds.Clone())
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        Assert.Equal(0, clone.TitulosMovimiento.Count)
        AddMovimientos(clone.TitulosMovimiento)
        Assert.Equal(Titulo, clone.TitulosMovimiento(0).TituloId)
        AssertMovimientos(Assert.IsType(Of TitulosMovimientoDataSet)(ds.Copy()).TitulosMovimiento)
        Dim tableClone = Assert.IsType(Of TitulosMovimientoDataSet.TitulosMovimientoDataTable)(ds.TitulosMovimiento.Clone())
        Assert.Equal(0, tableClone.Count)
        ' The typed column properties of the cloned table point to the clone's own columns.
        Assert.Same(tableClone.Columns("PC"), tableClone.PCColumn)
        AssertMovimientos(Assert.IsType(Of TitulosMovimientoDataSet.TitulosMovimientoDataTable)(ds.TitulosMovimiento.Copy()))
    End Sub

    <Fact>
    Public Sub SavesAndLoadsXml()
        Dim stream As New MemoryStream()
        DataSetWithMovimientos().WriteXml(stream, XmlWriteMode.WriteSchema)
        ' Rewinding is needed before ReadXml can read what WriteXml wrote.
        stream.Position = 0
        Dim read As New TitulosMovimientoDataSet()
        read.ReadXml(stream)
        AssertMovimientos(read.TitulosMovimiento)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsTheDataSetThroughXmlSerializer(mode As SchemaSerializationMode)
        Dim ds = DataSetWithMovimientos()
        ds.SchemaSerializationMode = mode
        AssertMovimientos(XmlRoundTrip(ds).TitulosMovimiento)
    End Sub

    <Fact>
    Public Sub RoundTripsALoneTableThroughXmlSerializer()
        Dim table As New TitulosMovimientoDataSet.TitulosMovimientoDataTable()
        AddMovimientos(table)
        AssertMovimientos(XmlRoundTrip(table))
    End Sub

    <Fact>
    Public Sub AddsTheDataSetSchemaToASchemaSetOnce()
        Dim xs As New XmlSchemaSet()
        TitulosMovimientoDataSet.GetTypedDataSetSchema(xs)
        ' Asking twice, and then asking for the table schema, must still leave a single schema in
        ' the set.
        TitulosMovimientoDataSet.GetTypedDataSetSchema(xs)
        TitulosMovimientoDataSet.TitulosMovimientoDataTable.GetTypedTableSchema(xs)
        Assert.Equal(1, xs.Count)
        Assert.True(xs.Contains(DataSetNamespace))
    End Sub

    <Fact>
    Public Sub TheTableSchemaNamesItsTypeAndTheDataSetNamespace()
        Dim type = TitulosMovimientoDataSet.TitulosMovimientoDataTable.GetTypedTableSchema(New XmlSchemaSet())
        ' The table type's schema attributes are mapped from name to fixed value, so each can be
        ' checked by name.
        Dim fixedValues = type.Attributes.Cast(Of XmlSchemaAttribute)().ToDictionary(Function(a) a.Name, Function(a) a.FixedValue)
        Assert.Equal("TitulosMovimientoDataTable", fixedValues("tableTypeName"))
        Assert.Equal(DataSetNamespace, fixedValues("namespace"))
    End Sub

    <Fact>
    Public Sub ExportsTheSchemaThroughXmlSchemaExporter()
        Dim schemas As New XmlSchemas()
        Dim exporter As New XmlSchemaExporter(schemas)
        Dim importer As New XmlReflectionImporter()
        exporter.ExportTypeMapping(importer.ImportTypeMapping(GetType(TitulosMovimientoDataSet)))
        exporter.ExportTypeMapping(importer.ImportTypeMapping(GetType(TitulosMovimientoDataSet.TitulosMovimientoDataTable)))
        ' The schemas are compiled before counting, and both exported types must share one schema
        ' under the dataset namespace.
        schemas.Compile(Nothing, False)
        Assert.Equal(1, schemas.GetSchemas(DataSetNamespace).Count)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsTheDataSetThroughAFormatter(mode As SchemaSerializationMode)
        Dim ds = DataSetWithMovimientos()
        ds.SchemaSerializationMode = mode
        AssertMovimientos(FormatterRoundTrip(ds).TitulosMovimiento)
    End Sub

    <Fact>
    Public Sub RoundTripsTheTableThroughAFormatter()
        ' The table is serialized on its own, taken from a dataset that holds it.
        AssertMovimientos(FormatterRoundTrip(DataSetWithMovimientos().TitulosMovimiento))
    End Sub

End Class
