''' <summary>
''' Tests the typed price dataset: its column layout and typed accessors, null handling, removal,
''' row events, copying and cloning, and several serialization round trips. Filled builds a two-row
''' fixture, adding one row through the value overload and one through NewPRECIOSACTlpc3Row plus
''' property sets. RoundTrip sets the schema mode, writes to a memory stream, rewinds it and reads
''' back through the given delegates. AssertSameRows then compares the result with the source row by
''' row. Each test builds its own dataset, so tests share no state.
''' </summary>
Public Class PRECIOSACTlpc3DataSetTests

    ''' <summary>
    ''' The second row uses 255, the largest Byte, and a date with a time of day, so round trips
    ''' must keep both exactly.
    ''' </summary>
    Private Shared Function Filled() As PRECIOSACTlpc3DataSet
        Dim ds As New PRECIOSACTlpc3DataSet()
        ds.PRECIOSACTlpc3.AddPRECIOSACTlpc3Row("Uno", 1.5D, 2.25D, 3.5F, 4.75F, New Date(2026, 1, 2), CByte(7))
        Dim row = ds.PRECIOSACTlpc3.NewPRECIOSACTlpc3Row()
        row.NombreTitulo = "Dos"
        row.PrecioCompraTitulo = 10D
        row.PrecioVentaTitulo = 12.5D
        row.PrcVta1 = 0.5F
        row.PrcComp = 9.25F
        row.FeGr = New Date(2025, 12, 31, 8, 30, 0)
        row.SucGr = CByte(255)
        ds.PRECIOSACTlpc3.AddPRECIOSACTlpc3Row(row)
        Return ds
    End Function

    Private Shared Sub AssertSameRows(expected As PRECIOSACTlpc3DataSet, actual As PRECIOSACTlpc3DataSet)
        ' Checks that after any copy or deserialization the typed property and the table looked up
        ' by name are the same object, so the typed wiring was rebuilt.
        Assert.Same(actual.Tables("PRECIOSACTlpc3"), actual.PRECIOSACTlpc3)
        Assert.Equal(expected.PRECIOSACTlpc3.Count, actual.PRECIOSACTlpc3.Count)
        For i = 0 To expected.PRECIOSACTlpc3.Count - 1
            ' xUnit compares the two ItemArrays element by element, so every column value,
            ' including DBNull, must match in the same row order.
            Assert.Equal(expected.PRECIOSACTlpc3(i).ItemArray, actual.PRECIOSACTlpc3(i).ItemArray)
        Next
    End Sub

    ''' <summary>
    ''' The delegates take Object so that XmlSerializer and BinaryFormatter methods can be passed
    ''' directly with AddressOf.
    ''' </summary>
    Private Shared Function RoundTrip(ds As PRECIOSACTlpc3DataSet, mode As SchemaSerializationMode, write As Action(Of Stream, Object), read As Func(Of Stream, Object)) As PRECIOSACTlpc3DataSet
        ds.SchemaSerializationMode = mode
        Dim ms As New MemoryStream()
        write(ms, ds)
        ms.Position = 0
        ' IsType fails if the reader returns a plain DataSet instead of the typed one.
        Return Assert.IsType(Of PRECIOSACTlpc3DataSet)(read(ms))
    End Function

    <Fact>
    Public Sub FillsThePriceTableThroughBothAddOverloads()
        Dim ds = Filled()
        Dim t = ds.PRECIOSACTlpc3
        Assert.Equal({"NombreTitulo", "PrecioCompraTitulo", "PrecioVentaTitulo", "PrcVta1", "PrcComp", "FeGr", "SucGr"},
                     t.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName))
        Assert.Equal({GetType(String), GetType(Decimal), GetType(Decimal), GetType(Single), GetType(Single), GetType(Date), GetType(Byte)},
                     t.Columns.Cast(Of DataColumn)().Select(Function(c) c.DataType))
        Assert.Equal(2, t.Count)
        Assert.Equal(2.25D, t(0).PrecioVentaTitulo)
        Assert.Equal(4.75F, t(0).PrcComp)
        Assert.Equal(CByte(255), t(1).SucGr)
        Assert.Equal(New Date(2025, 12, 31, 8, 30, 0), t(1).FeGr)
        Dim names As New List(Of String)
        For Each row As PRECIOSACTlpc3DataSet.PRECIOSACTlpc3Row In t
            names.Add(row.NombreTitulo)
        Next
        Assert.Equal({"Uno", "Dos"}, names)
    End Sub

    <Fact>
    Public Sub EmptyFieldIsNullAndItsTypedReadNamesColumnAndTable()
        Dim row = Filled().PRECIOSACTlpc3(0)
        Assert.False(row.IsPrecioCompraTituloNull())
        row.SetPrecioCompraTituloNull()
        Assert.True(row.IsPrecioCompraTituloNull())
        ' Reading a null field through its typed property throws, and the message quotes both the
        ' column and the table name; the next assert shows other columns of the same row stay
        ' readable.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() row.PrecioCompraTitulo)
        Assert.Contains("'PrecioCompraTitulo'", ex.Message)
        Assert.Contains("'PRECIOSACTlpc3'", ex.Message)
        Assert.Equal(2.25D, row.PrecioVentaTitulo)
    End Sub

    <Fact>
    Public Sub RemovesARow()
        Dim t = Filled().PRECIOSACTlpc3
        Dim first = t(0)
        t.RemovePRECIOSACTlpc3Row(first)
        Assert.Equal(1, t.Count)
        Assert.Equal("Dos", t(0).NombreTitulo)
        ' Removing takes the row out of the table entirely, so it ends Detached rather than
        ' Deleted.
        Assert.Equal(DataRowState.Detached, first.RowState)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEventsOnAddChangeAndDelete()
        Dim t = New PRECIOSACTlpc3DataSet().PRECIOSACTlpc3
        Dim seen As New List(Of (Name As String, Row As PRECIOSACTlpc3DataSet.PRECIOSACTlpc3Row, Action As DataRowAction))
        AddHandler t.PRECIOSACTlpc3RowChanging, Sub(s, e) seen.Add(("Changing", e.Row, e.Action))
        AddHandler t.PRECIOSACTlpc3RowChanged, Sub(s, e) seen.Add(("Changed", e.Row, e.Action))
        AddHandler t.PRECIOSACTlpc3RowDeleting, Sub(s, e) seen.Add(("Deleting", e.Row, e.Action))
        AddHandler t.PRECIOSACTlpc3RowDeleted, Sub(s, e) seen.Add(("Deleted", e.Row, e.Action))
        Dim row = t.AddPRECIOSACTlpc3Row("Uno", 1D, 2D, 3F, 4F, Date.Today, CByte(1))
        ' AcceptChanges adds the Commit event pair and leaves the row Unchanged, so the later edit
        ' is reported as a Change.
        t.AcceptChanges()
        row.NombreTitulo = "Otro"
        row.Delete()
        ' Every action raises a before and after pair in that order, and each event carries the
        ' same typed row instance.
        Assert.Equal({"Changing Add", "Changed Add", "Changing Commit", "Changed Commit",
                      "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"},
                     seen.Select(Function(x) x.Name & " " & x.Action.ToString()))
        Assert.All(seen, Sub(x) Assert.Same(row, x.Row))
    End Sub

    <Fact>
    Public Sub CopiesAndClonesStayTyped()
        Dim ds = Filled()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        Dim copy = Assert.IsType(Of PRECIOSACTlpc3DataSet)(ds.Copy())
        AssertSameRows(ds, copy)
        Assert.Same(copy.PRECIOSACTlpc3.Columns(0), copy.PRECIOSACTlpc3.NombreTituloColumn)
        Dim clone = Assert.IsType(Of PRECIOSACTlpc3DataSet)(ds.Clone())
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        Assert.Equal(0, clone.PRECIOSACTlpc3.Count)
        ' A clone has the schema but no rows, yet still accepts typed adds.
        Assert.Equal(3.5F, clone.PRECIOSACTlpc3.AddPRECIOSACTlpc3Row("X", 1D, 1D, 3.5F, 1F, Date.Today, CByte(1)).PrcVta1)

        Dim tableCopy = Assert.IsType(Of PRECIOSACTlpc3DataSet.PRECIOSACTlpc3DataTable)(ds.PRECIOSACTlpc3.Copy())
        Assert.Equal(ds.PRECIOSACTlpc3(1).ItemArray, tableCopy(1).ItemArray)
        ' Typed column properties point at the positional columns: SucGr at index 6, FeGr at 5,
        ' NombreTitulo at 0.
        Assert.Same(tableCopy.Columns(6), tableCopy.SucGrColumn)
        Dim tableClone = Assert.IsType(Of PRECIOSACTlpc3DataSet.PRECIOSACTlpc3DataTable)(ds.PRECIOSACTlpc3.Clone())
        Assert.Equal(0, tableClone.Count)
        Assert.Same(tableClone.Columns(5), tableClone.FeGrColumn)
    End Sub

    <Fact>
    Public Sub SavesAndLoadsXmlWithSchema()
        Dim ds = Filled()
        ' A null FeGr checks that DBNull survives the XML round trip and is read back as null, not
        ' as a default date.
        ds.PRECIOSACTlpc3(0).SetFeGrNull()
        Dim back = RoundTrip(ds, SchemaSerializationMode.IncludeSchema,
                             Sub(s, d) CType(d, DataSet).WriteXml(s, XmlWriteMode.WriteSchema),
                             Function(s)
                                 Dim loaded As New PRECIOSACTlpc3DataSet()
                                 loaded.ReadXml(s)
                                 Return loaded
                             End Function)
        AssertSameRows(ds, back)
        Assert.True(back.PRECIOSACTlpc3(0).IsFeGrNull())
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub ExchangesThroughXmlSerializer(mode As SchemaSerializationMode)
        Dim xs As New XmlSerializer(GetType(PRECIOSACTlpc3DataSet))
        Dim ds = Filled()
        ' Both schema modes must come back through XmlSerializer with identical rows.
        AssertSameRows(ds, RoundTrip(ds, mode, AddressOf xs.Serialize, AddressOf xs.Deserialize))
    End Sub

    <Fact>
    Public Sub ExchangesAStandaloneTableThroughXmlSerializer()
        Dim t As New PRECIOSACTlpc3DataSet.PRECIOSACTlpc3DataTable()
        t.AddPRECIOSACTlpc3Row("Uno", 1.5D, 2.25D, 3.5F, 4.75F, New Date(2026, 1, 2), CByte(7))
        Dim xs As New XmlSerializer(GetType(PRECIOSACTlpc3DataSet.PRECIOSACTlpc3DataTable))
        Dim sw As New StringWriter()
        xs.Serialize(sw, t)
        ' A table outside any dataset serializes through text as well and comes back as the typed
        ' table type.
        Dim back = Assert.IsType(Of PRECIOSACTlpc3DataSet.PRECIOSACTlpc3DataTable)(xs.Deserialize(New StringReader(sw.ToString())))
        Assert.Equal(t(0).ItemArray, back(0).ItemArray)
        Assert.Equal(4.75F, back(0).PrcComp)
    End Sub

    <Fact>
    Public Sub TypedSchemaIsAddedOnceToASchemaSet()
        Dim schemas As New XmlSchemaSet()
        PRECIOSACTlpc3DataSet.GetTypedDataSetSchema(schemas)
        PRECIOSACTlpc3DataSet.GetTypedDataSetSchema(schemas)
        ' The second call must not add the schema again, so its namespace still holds exactly one
        ' schema.
        Assert.Equal(1, schemas.Schemas("http://tempuri.org/PRECIOSACTlpc3DataSet.xsd").Count)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughBinaryFormatter(mode As SchemaSerializationMode)
#Disable Warning SYSLIB0011
        Dim bf As New BinaryFormatter()
#Enable Warning SYSLIB0011
        Dim ds = Filled()
        ' Binary serialization must also give back the typed dataset with identical rows in either
        ' schema mode.
        AssertSameRows(ds, RoundTrip(ds, mode, AddressOf bf.Serialize, AddressOf bf.Deserialize))
    End Sub

End Class
