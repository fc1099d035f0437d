Public Class RecibosDataSetTests

    Private Shared ReadOnly IdA As New Guid("6f1c2a9e-3b7d-4c55-9a1e-0d2f4b6c8e01")
    Private Shared ReadOnly SparseId As New Guid("0b9e7c3d-5a21-4f68-8d4e-1c3b5a7f9d02")

    Private Shared ReadOnly Values As Object() = {IdA, 3, "RC", 12, "0001-00000042", #2026-03-01#, #2026-02-14 10:30:00#, 1234.56D, 7,
        New Guid("a1b2c3d4-0000-4000-8000-000000000001"), New Guid("a1b2c3d4-0000-4000-8000-000000000002"), #2026-02-14 09:00:00#, 5,
        #2026-02-15 08:15:00#, 6, New Guid("a1b2c3d4-0000-4000-8000-000000000003")}

    ' One receipt with all sixteen values, one with only Id, Numero and Total.
    Private Shared Function SampleSet() As RecibosDataSet
        Dim ds As New RecibosDataSet()
        Dim v = Values
        ds.Recibos.AddRecibosRow(v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10), v(11), v(12), v(13), v(14), v(15))
        Dim sparse = ds.Recibos.NewRecibosRow()
        sparse.Id = SparseId
        sparse.Numero = "0001-00000043"
        sparse.Total = 99.9D
        ds.Recibos.AddRecibosRow(sparse)
        Return ds
    End Function

    Private Shared Sub AssertSameReceipts(expected As RecibosDataSet, actual As RecibosDataSet)
        Assert.Equal(expected.Recibos.Count, actual.Recibos.Count)
        For Each row As RecibosDataSet.RecibosRow In expected.Recibos
            Assert.Equal(row.ItemArray, actual.Recibos.FindById(row.Id).ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub AddedReceipts_ReadBackThroughTheTypedTable()
        Dim ds = SampleSet()
        Assert.Equal(2, ds.Recibos.Count)
        Dim r = ds.Recibos(0)
        Assert.Equal(Values, New Object() {r.Id, r.SucursalCompId, r.Tipo, r.PuntoVenta, r.Numero, r.FechaAnulacion, r.FechaPago, r.Total,
            r.CobradorId, r.OperadorAuId, r.OperadorAltaId, r.FechaAlta, r.SucursalAltaId, r.FechaModificacion, r.SucursalModificacionId, r.OperadorModificacionId})
        Assert.Equal("0001-00000043", ds.Recibos(1).Numero)
        Assert.Equal(99.9D, ds.Recibos(1).Total)
        Dim ids As New List(Of Guid)
        For Each row As RecibosDataSet.RecibosRow In ds.Recibos
            ids.Add(row.Id)
        Next
        Assert.Equal({IdA, SparseId}, ids)
    End Sub

    <Fact>
    Public Sub FindById_FindsByTheKey_WhichRefusesDuplicateAndEmptyIds()
        Dim ds = SampleSet()
        Assert.Equal(IdA, ds.Recibos.FindById(IdA).Id)
        Assert.Null(ds.Recibos.FindById(Guid.NewGuid()))
        Dim duplicate = ds.Recibos.NewRecibosRow()
        duplicate.Id = IdA
        Assert.Throws(Of ConstraintException)(Sub() ds.Recibos.AddRecibosRow(duplicate))
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Recibos.AddRecibosRow(ds.Recibos.NewRecibosRow()))
        Assert.Equal(2, ds.Recibos.Count)
    End Sub

    <Fact>
    Public Sub RemoveRecibosRow_TakesTheReceiptOut()
        Dim ds = SampleSet()
        ds.Recibos.RemoveRecibosRow(ds.Recibos.FindById(IdA))
        Assert.Equal(1, ds.Recibos.Count)
        Assert.Null(ds.Recibos.FindById(IdA))
    End Sub

    <Fact>
    Public Sub EmptyFields_AreSetAndTold_AndReadingOneNamesItsColumn()
        Dim row = SampleSet().Recibos.FindById(IdA)
        For Each column As DataColumn In row.Table.Columns
            Dim name = column.ColumnName
            If name = "Id" Then Continue For
            Assert.False(CBool(CallByName(row, "Is" & name & "Null", CallType.Method)), name)
            CallByName(row, "Set" & name & "Null", CallType.Method)
            Assert.True(CBool(CallByName(row, "Is" & name & "Null", CallType.Method)), name)
            Dim e = Assert.Throws(Of StrongTypingException)(Sub() CallByName(row, name, CallType.Get))
            Assert.Contains("'" & name & "'", e.Message)
        Next
    End Sub

    <Fact>
    Public Sub RowEvents_HandOverTheTypedRowAndTheAction()
        Dim ds As New RecibosDataSet()
        Dim seen As New List(Of (String, RecibosDataSet.RecibosRow, DataRowAction))
        AddHandler ds.Recibos.RecibosRowChanging, Sub(s, e) seen.Add(("Changing", e.Row, e.Action))
        AddHandler ds.Recibos.RecibosRowChanged, Sub(s, e) seen.Add(("Changed", e.Row, e.Action))
        AddHandler ds.Recibos.RecibosRowDeleting, Sub(s, e) seen.Add(("Deleting", e.Row, e.Action))
        AddHandler ds.Recibos.RecibosRowDeleted, Sub(s, e) seen.Add(("Deleted", e.Row, e.Action))
        Dim row = ds.Recibos.NewRecibosRow()
        row.Id = IdA
        ds.Recibos.AddRecibosRow(row)
        ds.Recibos.RemoveRecibosRow(row)
        Dim expected = {("Changing", row, DataRowAction.Add), ("Changed", row, DataRowAction.Add),
                        ("Deleting", row, DataRowAction.Delete), ("Deleted", row, DataRowAction.Delete)}
        Assert.Equal(expected, seen)
    End Sub

    <Fact>
    Public Sub CloneAndCopy_KeepTheTypedTable()
        Dim ds = SampleSet()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        Dim clone = Assert.IsType(Of RecibosDataSet)(ds.Clone())
        Assert.Equal(0, clone.Recibos.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        AssertSameReceipts(ds, Assert.IsType(Of RecibosDataSet)(ds.Copy()))
        Assert.NotNull(Assert.IsType(Of RecibosDataSet.RecibosDataTable)(ds.Recibos.Clone()).IdColumn)
    End Sub

    <Fact>
    Public Sub WriteXml_ThenReadXml_GivesTheSameReceiptsBack()
        Dim ds = SampleSet()
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
        Try
            ds.WriteXml(file)
            Dim read As New RecibosDataSet()
            read.ReadXml(file)
            AssertSameReceipts(ds, read)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializer_RoundTripsTheTypedSet(mode As SchemaSerializationMode)
        Dim ds = SampleSet()
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(RecibosDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, ds)
        AssertSameReceipts(ds, CType(serializer.Deserialize(New StringReader(text.ToString())), RecibosDataSet))
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatter_RoundTripsTheTypedSet(mode As SchemaSerializationMode)
        Dim ds = SampleSet()
        ds.SchemaSerializationMode = mode
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        stream.Position = 0
        AssertSameReceipts(ds, CType(formatter.Deserialize(stream), RecibosDataSet))
    End Sub

End Class
