''' <summary>
''' Tests the typed pre-sale DataSet: the table's columns, key and required fields, and adding,
''' finding, listing, changing, nulling and removing rows. It also covers the typed row events,
''' cloning, and round trips through DataSet XML, XmlSerializer and BinaryFormatter. Shared helpers
''' build the fixtures: AddFullRow adds a row with every field set, and Sample adds that row plus
''' one with only the three required Guids. AssertSameRows compares rows by position and ItemArray.
''' Each test builds its own DataSet, so the read-only Fecha is the only state tests share. The
''' serialization tests loop over IncludeSchema and ExcludeSchema so both modes are checked.
''' </summary>
Public Class PreVentasDataSetTests

    ''' <summary>
    ''' A fixed value, so expected and read-back dates compare equal.
    ''' </summary>
    Private Shared ReadOnly Fecha As New Date(2026, 12, 1, 10, 30, 0)

    ' A pre-sale with every field set.
    Private Shared Function AddFullRow(table As PreVentasDataSet.PreVentasDataTable) As PreVentasDataSet.PreVentasRow
        ' Values go in column order, with Cantidad 3 and CantidadAuditada 2. Later tests check
        ' that Cantidad reads back as 3.
        Return table.AddPreVentasRow(Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), 3, 2, 9.5D, Fecha, "PC1", "op1")
    End Function

    ' Two pre-sales: one with every field set, one with only the required ones.
    Private Shared Function Sample() As PreVentasDataSet
        Dim ds As New PreVentasDataSet()
        AddFullRow(ds.PreVentas)
        ' Only the three non-null columns are set, so the other six stay DBNull. This lets the
        ' round trips show that nulls survive.
        Dim row = ds.PreVentas.NewPreVentasRow()
        row.Id = Guid.NewGuid()
        row.Cliente_Id = Guid.NewGuid()
        row.Titulo_Id = Guid.NewGuid()
        ds.PreVentas.AddPreVentasRow(row)
        Return ds
    End Function

    Private Shared Sub AssertSameRows(expected As DataTable, actual As PreVentasDataSet.PreVentasDataTable)
        ' Counts are checked first, so a missing or extra row fails here rather than in the loop.
        Assert.Equal(expected.Rows.Count, actual.Count)
        For i = 0 To actual.Count - 1
            ' ItemArray holds DBNull for null fields, so the required-only row matches only if its
            ' nulls were kept.
            Assert.Equal(expected.Rows(i).ItemArray, actual(i).ItemArray)
        Next
    End Sub

    Private Shared Function FormatterRoundTrip(graph As Object) As Object
#Disable Warning SYSLIB0011
        Dim formatter As New BinaryFormatter()
        Using stream As New MemoryStream()
            formatter.Serialize(stream, graph)
            ' Rewind so Deserialize reads from the start of what Serialize just wrote.
            stream.Position = 0
            Return formatter.Deserialize(stream)
        End Using
#Enable Warning SYSLIB0011
    End Function

    Private Shared Function XmlRoundTrip(Of T)(value As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, value)
        ' Going through a string gives a fresh instance of T, built only from the serialized text.
        Return CType(serializer.Deserialize(New StringReader(writer.ToString())), T)
    End Function

    <Fact>
    Public Sub Create_HoldsTypedTableWithKeyAndRequiredColumns()
        Dim ds As New PreVentasDataSet()
        Dim table = ds.PreVentas
        ' The typed property and the Tables lookup must return the same table instance.
        Assert.Same(table, ds.Tables("PreVentas"))
        Assert.Equal({("Id", GetType(Guid)), ("Cliente_Id", GetType(Guid)), ("Titulo_Id", GetType(Guid)),
                      ("Cantidad", GetType(Integer)), ("CantidadAuditada", GetType(Integer)), ("Precio", GetType(Decimal)),
                      ("FechaGeneracion", GetType(Date)), ("PC", GetType(String)), ("Operador_Id", GetType(String))},
                     table.Columns.Cast(Of DataColumn).Select(Function(c) (c.ColumnName, c.DataType)))
        ' Id alone is the primary key, which FindById and the duplicate check depend on.
        Assert.Equal({table.IdColumn}, table.PrimaryKey)
        Assert.Equal({"Id", "Cliente_Id", "Titulo_Id"},
                     table.Columns.Cast(Of DataColumn).Where(Function(c) Not c.AllowDBNull).Select(Function(c) c.ColumnName))

        ds.Tables.Remove(table)
        ' Once the table is removed from Tables, the property returns Nothing instead of the old
        ' table.
        Assert.Null(ds.PreVentas)
    End Sub

    <Fact>
    Public Sub AddRow_BothForms_RefusesDuplicateIdAndMissingCliente()
        Dim ds As New PreVentasDataSet()
        Dim id = Guid.NewGuid(), cliente = Guid.NewGuid(), titulo = Guid.NewGuid()
        Dim added = ds.PreVentas.AddPreVentasRow(id, cliente, titulo, 3, 2, 9.5D, Fecha, "PC1", "op1")
        ' The returned row's ItemArray echoes the arguments in column order.
        Assert.Equal(New Object() {id, cliente, titulo, 3, 2, 9.5D, Fecha, "PC1", "op1"}, added.ItemArray)
        Dim row = ds.PreVentas.NewPreVentasRow()
        row.Id = Guid.NewGuid()
        row.Cliente_Id = cliente
        row.Titulo_Id = titulo
        ds.PreVentas.AddPreVentasRow(row)
        ' Rows keep insertion order: the positional add first, then the row built with
        ' NewPreVentasRow.
        Assert.Equal({added, row}, ds.PreVentas.Rows.Cast(Of DataRow))

        ' Reusing id breaks the primary key and raises ConstraintException, even though every
        ' other value differs.
        Assert.Throws(Of ConstraintException)(Function() ds.PreVentas.AddPreVentasRow(id, cliente, titulo, 1, 1, 1D, Fecha, "PC2", "op2"))
        Dim noCliente = ds.PreVentas.NewPreVentasRow()
        noCliente.Id = Guid.NewGuid()
        noCliente.Titulo_Id = titulo
        ' Cliente_Id was never set, so it is DBNull and the add is refused with
        ' NoNullAllowedException.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.PreVentas.AddPreVentasRow(noCliente))
        ' Neither failed add leaves a row behind, so the count stays at 2.
        Assert.Equal(2, ds.PreVentas.Count)
    End Sub

    <Fact>
    Public Sub FindAndList_GiveTheRows()
        Dim table = Sample().PreVentas
        Dim first = table(0), second = table(1)
        Assert.Same(second, table.FindById(second.Id))
        ' An unknown Guid gives Nothing, not an exception.
        Assert.Null(table.FindById(Guid.NewGuid()))
        Assert.Equal(2, table.Count)
        Dim listed As New List(Of PreVentasDataSet.PreVentasRow)
        ' Enumerating the typed table yields its rows in index order.
        For Each row As PreVentasDataSet.PreVentasRow In table
            listed.Add(row)
        Next
        Assert.Equal({first, second}, listed)
    End Sub

    ''' <summary>
    ''' The column must start set. After setNull, the Is...Null check must report true, and the
    ''' typed getter must throw StrongTypingException with the column name in single quotes in its
    ''' message.
    ''' </summary>
    Private Shared Sub AssertOptional(column As String, isNull As Func(Of Boolean), setNull As Action, read As Func(Of Object))
        Assert.False(isNull())
        setNull()
        Assert.True(isNull())
        Dim e = Assert.Throws(Of StrongTypingException)(read)
        Assert.Contains("'" & column & "'", e.Message)
    End Sub

    <Fact>
    Public Sub Fields_ReadChangeAndNull()
        ' Row 0 comes from AddFullRow, so every optional column starts non-null, as AssertOptional
        ' requires.
        Dim row = Sample().PreVentas(0)
        Dim titulo = Guid.NewGuid()
        row.Titulo_Id = titulo
        row.Cantidad = 7
        row.CantidadAuditada = 6
        row.Precio = 1.25D
        row.FechaGeneracion = Fecha.AddDays(1)
        row.PC = "PC9"
        row.Operador_Id = "op9"
        Assert.Equal(New Object() {titulo, 7, 6, 1.25D, Fecha.AddDays(1), "PC9", "op9"},
                     New Object() {row.Titulo_Id, row.Cantidad, row.CantidadAuditada, row.Precio, row.FechaGeneracion, row.PC, row.Operador_Id})

        ' Each optional column is nulled on the same row. Earlier checks don't depend on later
        ' columns, so the order can change.
        AssertOptional("Cantidad", AddressOf row.IsCantidadNull, AddressOf row.SetCantidadNull, Function() row.Cantidad)
        AssertOptional("CantidadAuditada", AddressOf row.IsCantidadAuditadaNull, AddressOf row.SetCantidadAuditadaNull, Function() row.CantidadAuditada)
        AssertOptional("Precio", AddressOf row.IsPrecioNull, AddressOf row.SetPrecioNull, Function() row.Precio)
        AssertOptional("FechaGeneracion", AddressOf row.IsFechaGeneracionNull, AddressOf row.SetFechaGeneracionNull, Function() row.FechaGeneracion)
        AssertOptional("PC", AddressOf row.IsPCNull, AddressOf row.SetPCNull, Function() row.PC)
        AssertOptional("Operador_Id", AddressOf row.IsOperador_IdNull, AddressOf row.SetOperador_IdNull, Function() row.Operador_Id)
    End Sub

    <Fact>
    Public Sub Remove_TakesTheRowOut()
        Dim ds = Sample()
        ' With the rows committed, the checks show the row is taken out entirely: the count drops,
        ' FindById misses it and its state is Detached.
        ds.AcceptChanges()
        Dim row = ds.PreVentas(0)
        Dim id = row.Id
        ds.PreVentas.RemovePreVentasRow(row)
        Assert.Equal(1, ds.PreVentas.Count)
        Assert.Null(ds.PreVentas.FindById(id))
        Assert.Equal(DataRowState.Detached, row.RowState)
    End Sub

    <Fact>
    Public Sub RowEvents_CarryTypedRowAndAction()
        Dim table = New PreVentasDataSet().PreVentas
        Dim seen As New List(Of (String, DataRowAction, PreVentasDataSet.PreVentasRow))
        ' Each handler records the event name, the action and the typed row, in firing order.
        AddHandler table.PreVentasRowChanging, Sub(s, e) seen.Add(("Changing", e.Action, e.Row))
        AddHandler table.PreVentasRowChanged, Sub(s, e) seen.Add(("Changed", e.Action, e.Row))
        AddHandler table.PreVentasRowDeleting, Sub(s, e) seen.Add(("Deleting", e.Action, e.Row))
        AddHandler table.PreVentasRowDeleted, Sub(s, e) seen.Add(("Deleted", e.Action, e.Row))

        Dim row = AddFullRow(table)
        row.Cantidad = 4
        row.Delete()
        ' Adding, setting Cantidad and deleting each fire a before/after pair, six events in all,
        ' each with the same typed row.
        Assert.Equal({("Changing", DataRowAction.Add, row), ("Changed", DataRowAction.Add, row),
                      ("Changing", DataRowAction.Change, row), ("Changed", DataRowAction.Change, row),
                      ("Deleting", DataRowAction.Delete, row), ("Deleted", DataRowAction.Delete, row)}, seen)
    End Sub

    <Fact>
    Public Sub Clone_GivesEmptyTypedUsableCopies()
        Dim ds = Sample()
        ' IncludeSchema is the default, so setting ExcludeSchema shows that Clone carries the mode
        ' over.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone copies the schema without rows and must return the typed class.
        Dim copy = Assert.IsType(Of PreVentasDataSet)(ds.Clone())
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, copy.SchemaSerializationMode)
        Assert.Same(copy.Tables("PreVentas"), copy.PreVentas)
        Assert.Equal(0, copy.PreVentas.Count)
        Dim row = AddFullRow(copy.PreVentas)
        ' FindById working on the copy shows the primary key was cloned too.
        Assert.Same(row, copy.PreVentas.FindById(row.Id))

        ' A cloned table must likewise be typed, empty and keyed.
        Dim table = Assert.IsType(Of PreVentasDataSet.PreVentasDataTable)(ds.PreVentas.Clone())
        Assert.Equal(0, table.Count)
        Dim tableRow = AddFullRow(table)
        Assert.Equal(3, tableRow.Cantidad)
        Assert.Same(tableRow, table.FindById(tableRow.Id))
    End Sub

    <Fact>
    Public Sub Xml_RoundTripsTheRows()
        Dim ds = Sample()
        Dim writer As New StringWriter()
        ds.WriteXml(writer, XmlWriteMode.WriteSchema)
        Dim read As New PreVentasDataSet()
        ' The XML is read into a fresh typed set, so the rows come only from the written text.
        read.ReadXml(New StringReader(writer.ToString()))
        AssertSameRows(ds.PreVentas, read.PreVentas)

        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            ds.SchemaSerializationMode = mode
            ' Each mode must round-trip the same rows through XmlSerializer.
            AssertSameRows(ds.PreVentas, XmlRoundTrip(ds).PreVentas)
        Next
    End Sub

    <Fact>
    Public Sub SchemaProvider_AddsSchemaOnceAndNamesTheTableType()
        Dim schemas As New XmlSchemaSet()
        PreVentasDataSet.GetTypedDataSetSchema(schemas)
        ' This second call on the same set must not add a duplicate schema, which the count of one
        ' checks.
        PreVentasDataSet.GetTypedDataSetSchema(schemas)
        Dim tableType = PreVentasDataSet.PreVentasDataTable.GetTypedTableSchema(schemas)
        Assert.Equal(1, schemas.Schemas("http://tempuri.org/PreVentasDataSet.xsd").Count)
        ' The table's schema type carries a fixed tableTypeName attribute naming the typed table
        ' class.
        Assert.Equal("PreVentasDataTable",
                     tableType.Attributes.Cast(Of XmlSchemaAttribute).Single(Function(a) a.Name = "tableTypeName").FixedValue)

        Dim table As New PreVentasDataSet.PreVentasDataTable()
        AddFullRow(table)
        ' A standalone table, outside any DataSet, must also round-trip through XmlSerializer.
        AssertSameRows(table, XmlRoundTrip(table))
    End Sub

    <Fact>
    Public Sub Formatter_RoundTripsDataSetAndTable()
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds = Sample()
            ds.SchemaSerializationMode = mode
            Dim back = Assert.IsType(Of PreVentasDataSet)(FormatterRoundTrip(ds))
            ' The set comes back as the typed class, with its PreVentas property pointing at the
            ' deserialized table.
            Assert.Same(back.Tables("PreVentas"), back.PreVentas)
            AssertSameRows(ds.PreVentas, back.PreVentas)
        Next

        Dim table As New PreVentasDataSet.PreVentasDataTable()
        AddFullRow(table)
        Dim tableBack = Assert.IsType(Of PreVentasDataSet.PreVentasDataTable)(FormatterRoundTrip(table))
        AssertSameRows(table, tableBack)
        ' The typed getter still works after deserialization and returns the 3 set by AddFullRow.
        Assert.Equal(3, tableBack(0).Cantidad)
    End Sub
End Class
