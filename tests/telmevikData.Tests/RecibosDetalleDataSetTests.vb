''' <summary>
''' xUnit tests for the typed RecibosDetalleDataSet and its RecibosDetalle table. Most tests start
''' from TwoLines, which builds one filled line and one sparse line, so that every round trip checks
''' both set and null optional columns. AssertSameLines compares two datasets row by row in order,
''' then checks one known value and one known null through FindById. The XML, XmlSerializer, copy
''' and BinaryFormatter tests share it. The fixed Guids and dates are read-only and shared by every
''' test.
''' </summary>
Public Class RecibosDetalleDataSetTests

    Private Shared ReadOnly FullId As Guid = New Guid("11111111-1111-1111-1111-111111111111")
    Private Shared ReadOnly PartialId As Guid = New Guid("22222222-2222-2222-2222-222222222222")
    Private Shared ReadOnly ReciboId As Guid = New Guid("33333333-3333-3333-3333-333333333333")
    Private Shared ReadOnly OtherId As Guid = New Guid("44444444-4444-4444-4444-444444444444")
    Private Shared ReadOnly Alta As Date = #12/1/2026 10:30:00 AM#
    Private Shared ReadOnly Modificacion As Date = #12/2/2026 4:15:00 PM#

    ''' <summary>
    ''' These are the columns other than Id and ReciboId. The optional-fields test builds the
    ''' Is…Null and Set…Null method names and the property name from each entry by late binding, so
    ''' a renamed column fails only at run time.
    ''' </summary>
    Private Shared ReadOnly NullableColumns() As String = {"ClienteCuentaCorrienteId", "Importe", "OperadorAltaId", "FechaAlta", "SucursalAltaId", "FechaModificacion", "SucursalModificacionId", "OperadorModificacionId"}

    ' A dataset with one line that has every value and one that has only Id, ReciboId and Importe.
    Private Shared Function TwoLines() As RecibosDetalleDataSet
        Dim ds As New RecibosDetalleDataSet()
        ' The ten arguments follow column order, which the first test asserts property by
        ' property: Id, ReciboId, ClienteCuentaCorrienteId, Importe, OperadorAltaId, FechaAlta,
        ' SucursalAltaId, FechaModificacion, SucursalModificacionId, OperadorModificacionId.
        ds.RecibosDetalle.AddRecibosDetalleRow(FullId, ReciboId, OtherId, 12.5D, OtherId, Alta, 3, Modificacion, 4, ReciboId)
        ' Columns not set on this new row stay null after the add, which the optional-fields and
        ' round-trip checks depend on.
        Dim row As RecibosDetalleDataSet.RecibosDetalleRow = ds.RecibosDetalle.NewRecibosDetalleRow()
        row.Id = PartialId
        row.ReciboId = ReciboId
        row.Importe = 7D
        ds.RecibosDetalle.AddRecibosDetalleRow(row)
        Return ds
    End Function

    ''' <summary>
    ''' Adds a fully filled line with Importe 1 under the given id. An id already in the table makes
    ''' the add throw ConstraintException.
    ''' </summary>
    Private Shared Function AddLine(table As RecibosDetalleDataSet.RecibosDetalleDataTable, id As Guid) As RecibosDetalleDataSet.RecibosDetalleRow
        Return table.AddRecibosDetalleRow(id, ReciboId, OtherId, 1D, OtherId, Alta, 1, Alta, 1, OtherId)
    End Function

    Private Shared Sub AssertSameLines(expected As RecibosDetalleDataSet, actual As RecibosDetalleDataSet)
        Assert.Equal(expected.RecibosDetalle.Count, actual.RecibosDetalle.Count)
        For i As Integer = 0 To expected.RecibosDetalle.Count - 1
            ' ItemArray comparison needs every column, nulls included, to match at the same row
            ' position.
            Assert.Equal(expected.RecibosDetalle(i).ItemArray, actual.RecibosDetalle(i).ItemArray)
        Next
        ' These last two checks only hold for datasets built by TwoLines.
        Assert.Equal(12.5D, actual.RecibosDetalle.FindById(FullId).Importe)
        Assert.True(actual.RecibosDetalle.FindById(PartialId).IsFechaAltaNull())
    End Sub

    <Fact>
    Public Sub RecordsLinesAndReadsThemBack()
        Dim ds As RecibosDetalleDataSet = TwoLines()
        Dim table As RecibosDetalleDataSet.RecibosDetalleDataTable = ds.RecibosDetalle
        Assert.Equal(2, table.Count)
        Dim full As RecibosDetalleDataSet.RecibosDetalleRow = table(0)
        ' Each typed property of the filled line must return exactly the argument passed in that
        ' position.
        Assert.Equal(New Object() {FullId, ReciboId, OtherId, 12.5D, OtherId, Alta, 3, Modificacion, 4, ReciboId},
                     New Object() {full.Id, full.ReciboId, full.ClienteCuentaCorrienteId, full.Importe, full.OperadorAltaId, full.FechaAlta, full.SucursalAltaId, full.FechaModificacion, full.SucursalModificacionId, full.OperadorModificacionId})
        Assert.Equal(7D, table(1).Importe)
        Dim ids As New List(Of Guid)
        For Each row As RecibosDetalleDataSet.RecibosDetalleRow In table
            ids.Add(row.Id)
        Next
        ' Enumerating the table yields rows in the order they were added.
        Assert.Equal({FullId, PartialId}, ids)
    End Sub

    <Fact>
    Public Sub RefusesDuplicateIdAndMissingReciboIdAndKeepsItsRows()
        Dim table As RecibosDetalleDataSet.RecibosDetalleDataTable = TwoLines().RecibosDetalle
        ' FullId is already the key, so a second line with it is refused.
        Assert.Throws(Of ConstraintException)(Sub() AddLine(table, FullId))
        Dim row As RecibosDetalleDataSet.RecibosDetalleRow = table.NewRecibosDetalleRow()
        row.Id = OtherId
        ' ReciboId was never set on this row, so adding it throws NoNullAllowedException.
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddRecibosDetalleRow(row))
        ' Neither failed add leaves a row behind or alters the existing ones.
        Assert.Equal(2, table.Count)
        Assert.Equal(ReciboId, table(0).ReciboId)
    End Sub

    <Fact>
    Public Sub FindsALineByItsId()
        Dim table As RecibosDetalleDataSet.RecibosDetalleDataTable = TwoLines().RecibosDetalle
        ' FindById returns the stored row object itself, and Nothing for an id that is not in the
        ' table.
        Assert.Same(table(1), table.FindById(PartialId))
        Assert.Null(table.FindById(OtherId))
    End Sub

    <Fact>
    Public Sub OptionalFieldsAreNullUntilSetAndNameTheirColumnWhenRead()
        Dim ds As RecibosDetalleDataSet = TwoLines()
        Dim full As RecibosDetalleDataSet.RecibosDetalleRow = ds.RecibosDetalle.FindById(FullId)
        Dim partialLine As RecibosDetalleDataSet.RecibosDetalleRow = ds.RecibosDetalle.FindById(PartialId)
        For Each column As String In NullableColumns
            ' For each optional column on the filled line, the column starts set, is then nulled,
            ' and after that reading the property throws StrongTypingException. Its message quotes
            ' the column name, for example 'Importe'.
            Assert.False(CallByName(full, "Is" & column & "Null", CallType.Method), column)
            CallByName(full, "Set" & column & "Null", CallType.Method)
            Assert.True(CallByName(full, "Is" & column & "Null", CallType.Method), column)
            Dim e As StrongTypingException = Assert.Throws(Of StrongTypingException)(Function() CallByName(full, column, CallType.Get))
            Assert.Contains("'" & column & "'", e.Message)
        Next
        ' On the sparse line, Importe was set, while ClienteCuentaCorrienteId and OperadorAltaId
        ' were never set.
        Assert.False(partialLine.IsImporteNull())
        Assert.True(partialLine.IsClienteCuentaCorrienteIdNull())
        Assert.Throws(Of StrongTypingException)(Function() partialLine.OperadorAltaId)
    End Sub

    <Fact>
    Public Sub RemovesLinesAndRaisesTypedEvents()
        Dim table As RecibosDetalleDataSet.RecibosDetalleDataTable = TwoLines().RecibosDetalle
        ' Accepting first makes both lines Unchanged. Removing one then marks it deleted and
        ' commits it, which produces the trailing Commit pair in the expected list.
        table.AcceptChanges()
        Dim seen As New List(Of String)
        Dim rows As New List(Of RecibosDetalleDataSet.RecibosDetalleRow)
        ' Builds a handler that checks the sender is this table and logs the given name, the
        ' action and the row.
        Dim record = Function(name As String) New RecibosDetalleDataSet.RecibosDetalleRowChangeEventHandler(
            Sub(sender, e)
                Assert.Same(table, sender)
                seen.Add(name & " " & e.Action.ToString())
                rows.Add(e.Row)
            End Sub)
        AddHandler table.RecibosDetalleRowChanging, record("Changing")
        AddHandler table.RecibosDetalleRowChanged, record("Changed")
        AddHandler table.RecibosDetalleRowDeleting, record("Deleting")
        AddHandler table.RecibosDetalleRowDeleted, record("Deleted")
        Dim changed As RecibosDetalleDataSet.RecibosDetalleRow = table(1)
        Dim removed As RecibosDetalleDataSet.RecibosDetalleRow = table(0)
        changed.Importe = 8D
        Dim added As RecibosDetalleDataSet.RecibosDetalleRow = AddLine(table, OtherId)
        table.RemoveRecibosDetalleRow(removed)
        ' Editing Importe gives a Change pair, AddLine gives an Add pair, and the removal gives a
        ' Delete pair followed by a Commit pair.
        Assert.Equal({"Changing Change", "Changed Change", "Changing Add", "Changed Add",
                      "Deleting Delete", "Deleted Delete", "Changing Commit", "Changed Commit"}, seen)
        Assert.Equal({changed, changed, added, added, removed, removed, removed, removed}, rows)
        Assert.Equal(2, table.Count)
        ' Two rows remain: the edited line and the added one.
        Assert.Null(table.FindById(FullId))
    End Sub

    <Fact>
    Public Sub SavesToXmlAndLoadsBackWithAndWithoutSchema()
        ' In both write modes the output must read back into a fresh typed dataset with the same
        ' rows.
        For Each mode As XmlWriteMode In {XmlWriteMode.IgnoreSchema, XmlWriteMode.WriteSchema}
            Dim ds As RecibosDetalleDataSet = TwoLines()
            Dim writer As New StringWriter()
            ds.WriteXml(writer, mode)
            Dim loaded As New RecibosDetalleDataSet()
            loaded.ReadXml(New StringReader(writer.ToString()))
            AssertSameLines(ds, loaded)
        Next
    End Sub

    <Fact>
    Public Sub PassesThroughXmlSerializerWithAndWithoutSchema()
        Dim serializer As New XmlSerializer(GetType(RecibosDetalleDataSet))
        For Each mode As SchemaSerializationMode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds As RecibosDetalleDataSet = TwoLines()
            ds.SchemaSerializationMode = mode
            Dim writer As New StringWriter()
            serializer.Serialize(writer, ds)
            ' The inline schema appears in the serialized text only under IncludeSchema, yet
            ' deserializing must restore the rows in either mode.
            Assert.Equal(mode = SchemaSerializationMode.IncludeSchema, writer.ToString().Contains("<xs:element name=""RecibosDetalle"">"))
            AssertSameLines(ds, CType(serializer.Deserialize(New StringReader(writer.ToString())), RecibosDetalleDataSet))
        Next
    End Sub

    <Fact>
    Public Sub AddsTheTypedSchemaToASchemaSetOnce()
        Dim schemas As New XmlSchemaSet()
        RecibosDetalleDataSet.GetTypedDataSetSchema(schemas)
        ' Each schema method is called twice on the same set, and the set must still end with a
        ' single schema for the dataset namespace.
        RecibosDetalleDataSet.RecibosDetalleDataTable.GetTypedTableSchema(schemas)
        Dim tableType As XmlSchemaComplexType = RecibosDetalleDataSet.RecibosDetalleDataTable.GetTypedTableSchema(schemas)
        Dim dataSetType As XmlSchemaComplexType = RecibosDetalleDataSet.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Schemas("http://tempuri.org/RecibosDetalleDataSet.xsd").Count)
        ' The dataset type's sequence holds an xs:any in the dataset's namespace.
        Assert.Equal("http://tempuri.org/RecibosDetalleDataSet.xsd", CType(CType(dataSetType.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny).Namespace)
        Assert.Equal(2, tableType.Attributes.Count)
    End Sub

    <Fact>
    Public Sub CopiesKeepTheirTyping()
        Dim ds As RecibosDetalleDataSet = TwoLines()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone keeps the structure and SchemaSerializationMode but no rows, while Copy also
        ' carries the rows.
        Dim clone As RecibosDetalleDataSet = CType(ds.Clone(), RecibosDetalleDataSet)
        Assert.Equal(0, clone.RecibosDetalle.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        AssertSameLines(ds, CType(ds.Copy(), RecibosDetalleDataSet))
        ' Cloning the table alone still gives the typed table, so AddLine and FindById work on it.
        Dim tableClone As RecibosDetalleDataSet.RecibosDetalleDataTable = CType(ds.RecibosDetalle.Clone(), RecibosDetalleDataSet.RecibosDetalleDataTable)
        AddLine(tableClone, OtherId)
        Assert.Equal(1D, tableClone.FindById(OtherId).Importe)
        ' Merging into the empty clone brings back the same lines.
        clone.Merge(ds)
        AssertSameLines(ds, clone)
    End Sub

    <Fact>
    Public Sub PassesThroughABinaryFormatterWithAndWithoutSchema()
#Disable Warning SYSLIB0011
        Dim formatter As New BinaryFormatter()
        For Each mode As SchemaSerializationMode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds As RecibosDetalleDataSet = TwoLines()
            ds.SchemaSerializationMode = mode
            Dim stream As New MemoryStream()
            formatter.Serialize(stream, ds)
            ' The stream must be rewound to its start before deserializing.
            stream.Position = 0
            AssertSameLines(ds, CType(formatter.Deserialize(stream), RecibosDetalleDataSet))
        Next
#Enable Warning SYSLIB0011
    End Sub

End Class
