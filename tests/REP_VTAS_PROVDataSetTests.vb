''' <summary>
''' Tests the typed REP_VTAS_PROV dataset and its table. Filled builds two known rows, one with some
''' fields set and one with fields left null, and AssertRows checks them. The same check is repeated
''' after Copy, WriteXml/ReadXml through a file, XmlSerializer and BinaryFormatter round trips, so
''' both the values and the nulls must survive each path. Other tests cover the null accessors and
''' their exception, row events, row removal, clearing the table property and schema registration
''' into an XmlSchemaSet.
''' </summary>
Public Class REP_VTAS_PROVDataSetTests

    ''' <summary>
    ''' A fixed Guid lets a copied or deserialized row be compared by value.
    ''' </summary>
    Private Shared ReadOnly BookId As Guid = New Guid("6f1c2a0e-3b4d-4e5f-8a9b-0c1d2e3f4a5b")

    ' Two rows: one full, one whose Desc2, Autor and vc are empty.
    Private Shared Function Filled(Optional ByVal t As REP_VTAS_PROVDataSet.REP_VTAS_PROVDataTable = Nothing) As REP_VTAS_PROVDataSet.REP_VTAS_PROVDataTable
        ' With no table given, the table of a new dataset is used, so callers can reach the
        ' dataset through the table's DataSet; passing a standalone table tests the table on its
        ' own.
        If t Is Nothing Then t = New REP_VTAS_PROVDataSet().REP_VTAS_PROV
        ' Arguments follow column order: CodTipo, Desc1, Desc2, Libro_Id, Titulo, Autor, vp, vc,
        ' as the assertions on this row confirm.
        t.AddREP_VTAS_PROVRow(1, "Editorial Sur", "Narrativa", BookId, "El camino", "Ana Ruiz", 12, 3)
        ' NewREP_VTAS_PROVRow returns a detached row with the table's schema; it only joins the
        ' table when added below.
        Dim row = t.NewREP_VTAS_PROVRow()
        row.CodTipo = 2
        row.Desc1 = "Libros Norte"
        row.Libro_Id = Guid.Empty
        row.Titulo = "Mares"
        row.vp = 5
        t.AddREP_VTAS_PROVRow(row)
        Return t
    End Function

    Private Shared Sub AssertRows(ByVal ds As REP_VTAS_PROVDataSet)
        ' The typed property must be the same object as the Tables entry, so after a copy or
        ' deserialization it is bound to the new table and not left stale.
        Assert.Same(ds.Tables("REP_VTAS_PROV"), ds.REP_VTAS_PROV)
        AssertRows(ds.REP_VTAS_PROV)
    End Sub

    Private Shared Sub AssertRows(ByVal t As REP_VTAS_PROVDataSet.REP_VTAS_PROVDataTable)
        ' Row 0 checks values passed to the add call; row 1 checks fields never set, so both
        ' values and nulls are verified.
        Assert.Equal(2, t.Count)
        Assert.Equal(BookId, t(0).Libro_Id)
        Assert.Equal("Ana Ruiz", t(0).Autor)
        Assert.Equal(3, t(0).vc)
        Assert.Equal(5, t(1).vp)
        Assert.True(t(1).IsAutorNull())
        Assert.True(t(1).IsvcNull())
    End Sub

    <Fact>
    Public Sub FillsAndReadsRowsTyped()
        Dim t = Filled()
        Assert.Equal(2, t.Count)
        Dim first = t(0)
        Assert.Equal(1, first.CodTipo)
        Assert.Equal("Editorial Sur", first.Desc1)
        Assert.Equal("Narrativa", first.Desc2)
        Assert.Equal(BookId, first.Libro_Id)
        Assert.Equal("El camino", first.Titulo)
        Assert.Equal(12, first.vp)
        ' Writing through the typed property changes the underlying column, read back here through
        ' the untyped indexer.
        first.vc = 9
        Assert.Equal(9, t.Rows(0)("vc"))
        Dim titles As New List(Of String)
        ' Enumerating the table yields typed rows in insertion order.
        For Each row As REP_VTAS_PROVDataSet.REP_VTAS_PROVRow In t
            titles.Add(row.Titulo)
        Next
        Assert.Equal(New String() {"El camino", "Mares"}, titles)
    End Sub

    <Fact>
    Public Sub EmptyFieldsAreSeenAndRaiseStrongTypingException()
        Dim row = Filled()(0)
        Assert.False(row.IsDesc2Null())
        ' Nulls are set on a string, a numeric and a Guid column alike.
        row.SetDesc2Null()
        row.SetvpNull()
        row.SetLibro_IdNull()
        Assert.True(row.IsDesc2Null())
        Assert.True(row.IsvpNull())
        Assert.True(row.IsLibro_IdNull())
        ' The exception message must quote both the column and the table name.
        Dim text = Assert.Throws(Of StrongTypingException)(Function() row.Desc2)
        Assert.Contains("'Desc2'", text.Message)
        Assert.Contains("'REP_VTAS_PROV'", text.Message)
        Assert.Contains("'vp'", Assert.Throws(Of StrongTypingException)(Function() row.vp).Message)
        Assert.Contains("'Libro_Id'", Assert.Throws(Of StrongTypingException)(Function() row.Libro_Id).Message)
    End Sub

    <Fact>
    Public Sub RowEventsCarryTypedRowAndAction()
        Dim t = New REP_VTAS_PROVDataSet().REP_VTAS_PROV
        Dim seen As New List(Of String)
        Dim watched As REP_VTAS_PROVDataSet.REP_VTAS_PROVRow = Nothing
        ' Each handler checks that the event carries the same row object that was added, then logs
        ' the event name with its action.
        Dim record = Sub(name As String, e As REP_VTAS_PROVDataSet.REP_VTAS_PROVRowChangeEvent)
                         Assert.Same(watched, e.Row)
                         seen.Add(name & ":" & e.Action.ToString())
                     End Sub
        AddHandler t.REP_VTAS_PROVRowChanging, Sub(s, e) record("Changing", e)
        AddHandler t.REP_VTAS_PROVRowChanged, Sub(s, e) record("Changed", e)
        AddHandler t.REP_VTAS_PROVRowDeleting, Sub(s, e) record("Deleting", e)
        AddHandler t.REP_VTAS_PROVRowDeleted, Sub(s, e) record("Deleted", e)
        ' Assigned before the add so the handlers raised during the add compare against it.
        watched = t.NewREP_VTAS_PROVRow()
        t.AddREP_VTAS_PROVRow(watched)
        watched.Delete()
        ' For each action, the Changing event must come before the Changed event, and the adds
        ' before the deletes.
        Assert.Equal(New String() {"Changing:Add", "Changed:Add", "Deleting:Delete", "Deleted:Delete"}, seen)
    End Sub

    <Fact>
    Public Sub RemovesRow()
        Dim t = Filled()
        Dim first = t(0)
        ' Removing detaches the row rather than marking it deleted, and the remaining row shifts
        ' to index 0.
        t.RemoveREP_VTAS_PROVRow(first)
        Assert.Equal(1, t.Count)
        Assert.Equal(DataRowState.Detached, first.RowState)
        Assert.Equal("Mares", t(0).Titulo)
    End Sub

    <Fact>
    Public Sub CloneAndCopyGiveTypedClasses()
        Dim ds As REP_VTAS_PROVDataSet = Filled().DataSet
        ' Set before cloning to check that Clone carries the mode across.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        Dim clone = Assert.IsType(Of REP_VTAS_PROVDataSet)(ds.Clone())
        ' Clone copies the schema without rows, while Copy below also carries the data.
        Assert.Equal(0, clone.REP_VTAS_PROV.Count)
        Assert.Same(clone.REP_VTAS_PROV.Columns("Titulo"), clone.REP_VTAS_PROV.TituloColumn)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        AssertRows(Assert.IsType(Of REP_VTAS_PROVDataSet)(ds.Copy()))
        Dim tableClone = Assert.IsType(Of REP_VTAS_PROVDataSet.REP_VTAS_PROVDataTable)(ds.REP_VTAS_PROV.Clone())
        Assert.Same(tableClone.Columns("vc"), tableClone.vcColumn)
        Dim tableCopy = Assert.IsType(Of REP_VTAS_PROVDataSet.REP_VTAS_PROVDataTable)(ds.REP_VTAS_PROV.Copy())
        Assert.Same(tableCopy.Columns("Autor"), tableCopy.AutorColumn)
        AssertRows(tableCopy)
    End Sub

    <Fact>
    Public Sub SavesAndLoadsXmlFile()
        ' GetTempFileName creates the file; Finally removes it even when an assertion fails.
        Dim path = IO.Path.GetTempFileName()
        Try
            ' WriteSchema embeds the schema, and ReadXml then fills the existing typed table of
            ' the new dataset.
            Filled().DataSet.WriteXml(path, XmlWriteMode.WriteSchema)
            Dim loaded As New REP_VTAS_PROVDataSet()
            loaded.ReadXml(path)
            AssertRows(loaded)
        Finally
            IO.File.Delete(path)
        End Try
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTrips(ByVal mode As SchemaSerializationMode)
        Dim ds As REP_VTAS_PROVDataSet = Filled().DataSet
        ' Both modes must round trip through XmlSerializer.
        ds.SchemaSerializationMode = mode
        AssertRows(Assert.IsType(Of REP_VTAS_PROVDataSet)(XmlRoundTrip(ds)))
        ' A table with no dataset must also serialize on its own.
        Dim table = Filled(New REP_VTAS_PROVDataSet.REP_VTAS_PROVDataTable())
        AssertRows(Assert.IsType(Of REP_VTAS_PROVDataSet.REP_VTAS_PROVDataTable)(XmlRoundTrip(table)))
    End Sub

    Private Shared Function XmlRoundTrip(ByVal value As Object) As Object
        ' The serializer is built from the runtime type, so the typed class is what gets
        ' deserialized.
        Dim serializer As New XmlSerializer(value.GetType())
        Dim text As New IO.StringWriter()
        serializer.Serialize(text, value)
        Return serializer.Deserialize(New IO.StringReader(text.ToString()))
    End Function

    <Theory>
    <InlineData(SerializationFormat.Xml)>
    <InlineData(SerializationFormat.Binary)>
    Public Sub BinaryFormatterRoundTrips(ByVal format As SerializationFormat)
        Dim ds As REP_VTAS_PROVDataSet = Filled().DataSet
        ' RemotingFormat selects Xml or Binary content inside the BinaryFormatter stream; both
        ' must restore typed classes.
        ds.RemotingFormat = format
        AssertRows(Assert.IsType(Of REP_VTAS_PROVDataSet)(BinaryRoundTrip(ds)))
        Dim table = Filled(New REP_VTAS_PROVDataSet.REP_VTAS_PROVDataTable())
        table.RemotingFormat = format
        AssertRows(Assert.IsType(Of REP_VTAS_PROVDataSet.REP_VTAS_PROVDataTable)(BinaryRoundTrip(table)))
    End Sub

    Private Shared Function BinaryRoundTrip(ByVal value As Object) As Object
        Dim formatter As New BinaryFormatter()
        Dim stream As New IO.MemoryStream()
        formatter.Serialize(stream, value)
        ' The stream is rewound so deserialization reads from the start.
        stream.Position = 0
        Return formatter.Deserialize(stream)
    End Function

    <Fact>
    Public Sub RemovingTheTableClearsItsProperty()
        Dim ds As New REP_VTAS_PROVDataSet()
        ' Removing the table through the collection must reset the typed property to Nothing.
        ds.Tables.Remove(ds.REP_VTAS_PROV)
        Assert.Null(ds.REP_VTAS_PROV)
    End Sub

    <Fact>
    Public Sub TypedSchemasAreAddedOnce()
        Dim schemas As New XmlSchemaSet()
        Dim setType = REP_VTAS_PROVDataSet.GetTypedDataSetSchema(schemas)
        ' A second call with the same set must not add the schema again, so the count stays at 1.
        REP_VTAS_PROVDataSet.GetTypedDataSetSchema(schemas)
        ' The dataset type's sequence holds an any element restricted to the dataset's namespace.
        Assert.Equal("http://tempuri.org/REP_VTAS_PROVDataSet.xsd", DirectCast(DirectCast(setType.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny).Namespace)
        Assert.Equal(1, schemas.Count)
        Dim tableType = REP_VTAS_PROVDataSet.REP_VTAS_PROVDataTable.GetTypedTableSchema(schemas)
        REP_VTAS_PROVDataSet.REP_VTAS_PROVDataTable.GetTypedTableSchema(schemas)
        Assert.Equal(1, schemas.Count)
        ' The fixed tableTypeName attribute names the typed table class.
        Assert.Equal("REP_VTAS_PROVDataTable", tableType.Attributes.OfType(Of XmlSchemaAttribute)().Single(Function(a) a.Name = "tableTypeName").FixedValue)
    End Sub
End Class
