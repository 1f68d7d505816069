''' <summary>
''' Exercises the typed data set for sale lines pending delivery through xUnit facts and one theory,
''' each building its own data set or table, so no state passes between tests. Shared helpers add a
''' line with fixed values (AddLine), build a two-line data set whose second line is empty except
''' for PcEntrega (Filled), and compare two tables value by value (AssertSameLines). The tests cover
''' the schema and key, both ways of adding lines, nulls through the typed Is/Set Null members,
''' lookup, removal, typed events and cloning. They also cover XML and XmlSerializer round trips,
''' schema registration, and BinaryFormatter round trips.
''' </summary>
Public Class VentasPendientesEntregaDataSetTests

    ''' <summary>
    ''' Fixed timestamp for every date column AddLine fills, so lines built at different moments
    ''' compare equal on their dates after a round trip.
    ''' </summary>
    Private Shared ReadOnly Dia As New Date(2026, 3, 14, 10, 30, 0)

    Private Shared Function AddLine(table As VentasPendientesEntregaDataTable, cantidadPropia As Integer, pc As String) As VentasPendientesEntregaRow
        ' Id is not passed because the table generates it. Each Guid column gets a fresh value,
        ' and CantidadConsig 2, Precio 12.5, CantidadAuditada 0 and sucursal ids 1 and 3 are
        ' fixed, so only cantidadPropia and pc vary between calls.
        Return table.AddVentasPendientesEntregaRow(Guid.NewGuid(), Guid.NewGuid(), cantidadPropia, 2, 12.5D, 0, Dia, Guid.NewGuid(), pc, Dia, 1, Guid.NewGuid(), Dia, 3, Guid.NewGuid())
    End Function

    ' A data set with a full line and a line whose columns are empty but for PcEntrega.
    Private Shared Function Filled() As VentasPendientesEntregaDataSet
        Dim ds As New VentasPendientesEntregaDataSet()
        AddLine(ds.VentasPendientesEntrega, 3, "CAJA1")
        ' A new row leaves every column but Id null, so this line checks that nulls survive each
        ' round trip; AssertSameLines expects it at index 1.
        Dim empty = ds.VentasPendientesEntrega.NewVentasPendientesEntregaRow()
        empty.PcEntrega = "CAJA2"
        ds.VentasPendientesEntrega.AddVentasPendientesEntregaRow(empty)
        Return ds
    End Function

    Private Shared Sub AssertSameLines(expected As VentasPendientesEntregaDataTable, actual As VentasPendientesEntregaDataTable)
        Assert.Equal(expected.Count, actual.Count)
        For i = 0 To expected.Count - 1
            ' ItemArray holds all sixteen column values, Id included and in column order, so a
            ' round trip must keep the row order and the generated negative Ids.
            Assert.Equal(expected(i).ItemArray, actual(i).ItemArray)
        Next
        ' Extra checks on the second line from Filled: its PcEntrega came through and Precio is
        ' still null.
        Assert.Equal("CAJA2", actual(1).PcEntrega)
        Assert.True(actual(1).IsPrecioNull())
    End Sub

    Private Shared Function ColumnNames(table As DataTable) As String()
        Return table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray()
    End Function

    <Fact>
    Public Sub NewDataSetHoldsTheTypedTableKeyedById()
        Dim ds As New VentasPendientesEntregaDataSet()
        Dim table = ds.VentasPendientesEntrega
        Assert.Same(table, ds.Tables("VentasPendientesEntrega"))
        ' Positional AddVentasPendientesEntregaRow arguments and ItemArray comparisons both depend
        ' on this exact column order and these types.
        Assert.Equal({"Id:Int32", "FacturaId:Guid", "TituloId:Guid", "CantidadPropia:Int32", "CantidadConsig:Int32", "Precio:Decimal", "CantidadAuditada:Int32", "FechaEntrega:DateTime", "OeradorEntrega:Guid", "PcEntrega:String", "FechaAlta:DateTime", "SucursalAltaId:Int32", "OperadorAltaId:Guid", "FechaModificacion:DateTime", "SucursalModificacionId:Int32", "OperadorModificacionId:Guid"},
                     table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName & ":" & c.DataType.Name))
        Assert.Equal({table.IdColumn}, table.PrimaryKey)
        ' Id is generated counting down from -1, so the first two lines get -1 and -2.
        Assert.Equal(-1, AddLine(table, 1, "A").Id)
        Assert.Equal(-2, AddLine(table, 1, "B").Id)
        ' Once assigned, Id is read-only, so setting it throws ReadOnlyException.
        Assert.Throws(Of ReadOnlyException)(Sub() table(0).Id = 5)
    End Sub

    <Fact>
    Public Sub LinesAddedInBothFormsAreReadBack()
        Dim table = New VentasPendientesEntregaDataSet().VentasPendientesEntrega
        Dim ids = Enumerable.Range(0, 5).Select(Function(i) Guid.NewGuid()).ToArray()
        Dim first = table.AddVentasPendientesEntregaRow(ids(0), ids(1), 4, 2, 12.5D, 1, Dia, ids(2), "CAJA1", Dia.AddDays(-1), 7, ids(3), Dia.AddHours(1), 8, ids(4))
        Dim second = table.NewVentasPendientesEntregaRow()
        second.CantidadPropia = 9
        table.AddVentasPendientesEntregaRow(second)

        Assert.Equal(2, table.Count)
        Assert.Same(first, table(0))
        Assert.Same(second, table(1))
        ' The arguments map one to one, in column order after Id, onto the typed properties.
        Assert.Equal(New Object() {ids(0), ids(1), 4, 2, 12.5D, 1, Dia, ids(2), "CAJA1", Dia.AddDays(-1), 7, ids(3), Dia.AddHours(1), 8, ids(4)},
                     New Object() {first.FacturaId, first.TituloId, first.CantidadPropia, first.CantidadConsig, first.Precio, first.CantidadAuditada, first.FechaEntrega, first.OeradorEntrega, first.PcEntrega, first.FechaAlta, first.SucursalAltaId, first.OperadorAltaId, first.FechaModificacion, first.SucursalModificacionId, first.OperadorModificacionId})
        Dim cantidades As New List(Of Integer)
        For Each row As VentasPendientesEntregaRow In table
            cantidades.Add(row.CantidadPropia)
        Next
        ' Enumerating the typed table yields rows in insertion order: the positional add first,
        ' then the added new row.
        Assert.Equal({4, 9}, cantidades)
    End Sub

    <Fact>
    Public Sub EmptyColumnsAnswerNullAndRefuseTypedReads()
        Dim table = New VentasPendientesEntregaDataSet().VentasPendientesEntrega
        Dim row = table.NewVentasPendientesEntregaRow()
        table.AddVentasPendientesEntregaRow(row)
        Dim samples As New Dictionary(Of Type, Object) From {{GetType(Integer), 5}, {GetType(Guid), Guid.NewGuid()}, {GetType(Decimal), 1.5D}, {GetType(Date), Dia}, {GetType(String), "PC"}}
        ' Id is skipped because it is generated and never null; every other column starts null.
        For Each column In table.Columns.Cast(Of DataColumn)().Skip(1)
            Dim name = column.ColumnName
            Assert.True(CBool(CallByName(row, "Is" & name & "Null", CallType.Method)), name)
            ' Reading a null column through its typed property throws StrongTypingException naming
            ' the column; reflection wraps it in TargetInvocationException, hence the unwrapping.
            Dim failure = Assert.Throws(Of Reflection.TargetInvocationException)(Function() GetType(VentasPendientesEntregaRow).GetProperty(name).GetValue(row))
            Assert.Contains("'" & name & "'", Assert.IsType(Of StrongTypingException)(failure.InnerException).Message)

            ' samples is keyed by DataType, so a column of a type missing from the dictionary
            ' would fail here with KeyNotFoundException.
            row(column) = samples(column.DataType)
            Assert.False(CBool(CallByName(row, "Is" & name & "Null", CallType.Method)), name)
            CallByName(row, "Set" & name & "Null", CallType.Method)
            ' The untyped IsNull check confirms that the generated SetXNull stored DBNull,
            ' independently of the generated IsXNull.
            Assert.True(row.IsNull(column), name)
        Next
    End Sub

    <Fact>
    Public Sub FindByIdFindsALineOrNothing()
        Dim table = New VentasPendientesEntregaDataSet().VentasPendientesEntrega
        AddLine(table, 1, "A")
        Dim second = AddLine(table, 2, "B")
        Assert.Same(second, table.FindById(second.Id))
        ' A key not in the table returns Nothing; 7 cannot exist here because generated ids are
        ' negative.
        Assert.Null(table.FindById(7))
    End Sub

    <Fact>
    Public Sub RemoveTakesTheLineOut()
        Dim table = New VentasPendientesEntregaDataSet().VentasPendientesEntrega
        Dim first = AddLine(table, 1, "A")
        Dim second = AddLine(table, 2, "B")
        table.RemoveVentasPendientesEntregaRow(first)
        Assert.Equal(1, table.Count)
        Assert.Same(second, table(0))
        ' The removed line's key -1 no longer resolves, and the row ends Detached rather than
        ' marked Deleted.
        Assert.Null(table.FindById(-1))
        Assert.Equal(DataRowState.Detached, first.RowState)
    End Sub

    <Fact>
    Public Sub TypedEventsFireWithTheRowAndAction()
        Dim table = New VentasPendientesEntregaDataSet().VentasPendientesEntrega
        Dim row = table.NewVentasPendientesEntregaRow()
        Dim seen As New List(Of String)
        Dim record = Function(kind As String) New VentasPendientesEntregaRowChangeEventHandler(
            Sub(sender, e) seen.Add(String.Format("{0} {1} {2}", kind, e.Action, sender Is table AndAlso e.Row Is row)))
        AddHandler table.VentasPendientesEntregaRowChanging, record("Changing")
        AddHandler table.VentasPendientesEntregaRowChanged, record("Changed")
        AddHandler table.VentasPendientesEntregaRowDeleting, record("Deleting")
        AddHandler table.VentasPendientesEntregaRowDeleted, record("Deleted")

        table.AddVentasPendientesEntregaRow(row)
        row.CantidadPropia = 4
        row.Delete()

        ' Add, Change and Delete each raise Changing before Changed. Each entry also records that
        ' sender is the table and e.Row is the same row object.
        Assert.Equal({"Changing Add True", "Changed Add True", "Changing Change True", "Changed Change True", "Deleting Delete True", "Deleted Delete True"}, seen)
    End Sub

    <Fact>
    Public Sub ClonesAreTypedWithTheColumnsAndNoLines()
        Dim ds = Filled()
        ' ExcludeSchema is set before cloning to check that Clone carries SchemaSerializationMode
        ' over.
        ds.SchemaSerializationMode = System.Data.SchemaSerializationMode.ExcludeSchema
        Dim copy = Assert.IsType(Of VentasPendientesEntregaDataSet)(ds.Clone())
        Assert.Equal(System.Data.SchemaSerializationMode.ExcludeSchema, copy.SchemaSerializationMode)
        Dim tableCopy = Assert.IsType(Of VentasPendientesEntregaDataTable)(ds.VentasPendientesEntrega.Clone())
        For Each table In {copy.VentasPendientesEntrega, tableCopy}
            Assert.Equal(ColumnNames(ds.VentasPendientesEntrega), ColumnNames(table))
            Assert.Equal(0, table.Count)
            ' A clone starts with no lines but still accepts a typed add.
            Assert.Equal("C", AddLine(table, 5, "C").PcEntrega)
        Next
    End Sub

    <Fact>
    Public Sub XmlRoundTripsBringTheLinesBack()
        Dim ds = Filled()
        Dim file As New MemoryStream()
        ds.WriteXml(file, XmlWriteMode.WriteSchema)
        ' The stream is rewound so ReadXml starts where WriteXml began.
        file.Position = 0
        Dim read As New VentasPendientesEntregaDataSet()
        read.ReadXml(file)
        AssertSameLines(ds.VentasPendientesEntrega, read.VentasPendientesEntrega)

        ' XmlSerializer is a second path, and it must give back the typed class with the same
        ' lines, nulls included.
        Dim serializer As New XmlSerializer(GetType(VentasPendientesEntregaDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, ds)
        Dim back = CType(serializer.Deserialize(New StringReader(text.ToString())), VentasPendientesEntregaDataSet)
        AssertSameLines(ds.VentasPendientesEntrega, back.VentasPendientesEntrega)
    End Sub

    <Fact>
    Public Sub TypedSchemasAreAddedOnce()
        Dim xs As New XmlSchemaSet()
        VentasPendientesEntregaDataSet.GetTypedDataSetSchema(xs)
        VentasPendientesEntregaDataSet.GetTypedDataSetSchema(xs)
        VentasPendientesEntregaDataTable.GetTypedTableSchema(xs)
        ' Three registration calls still leave one schema, found by the data set's namespace.
        Assert.Equal(1, xs.Count)
        Assert.True(xs.Contains(New VentasPendientesEntregaDataSet().Namespace))
    End Sub

    ''' <summary>
    ''' Serializes into a memory stream and deserializes again, returning the same static type so
    ''' callers can compare tables directly.
    ''' </summary>
    Private Shared Function RoundTrip(Of T)(value As T) As T
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, value)
        stream.Position = 0
        Return CType(formatter.Deserialize(stream), T)
    End Function

    ''' <summary>
    ''' Covers XML remoting with and without schema, and binary remoting with schema.
    ''' </summary>
    <Theory>
    <InlineData(SerializationFormat.Xml, System.Data.SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Xml, System.Data.SchemaSerializationMode.ExcludeSchema)>
    <InlineData(SerializationFormat.Binary, System.Data.SchemaSerializationMode.IncludeSchema)>
    Public Sub BinaryFormatterRoundTripsStayTyped(format As SerializationFormat, mode As System.Data.SchemaSerializationMode)
        Dim ds = Filled()
        ds.RemotingFormat = format
        ds.SchemaSerializationMode = mode
        AssertSameLines(ds.VentasPendientesEntrega, RoundTrip(ds).VentasPendientesEntrega)
        ' The table is round-tripped on its own as well as inside the data set, and must keep its
        ' typed class and lines.
        AssertSameLines(ds.VentasPendientesEntrega, RoundTrip(ds.VentasPendientesEntrega))
    End Sub
End Class
