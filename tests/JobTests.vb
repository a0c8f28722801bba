''' <summary>
''' Exercises the typed CV data set end to end: storage and row order, key lookup and constraint
''' errors, removal, null handling, typed row events, several save-and-load paths, and Clone, Copy
''' and Merge. Filled builds a fresh two-row set on each call, so no test sees another's changes.
''' AssertSameRows is the shared check that a set rebuilt by any of these paths still holds both
''' rows with their values and nulls.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Shared so the fixture and every assertion compare against the same date.
    ''' </summary>
    Private Shared ReadOnly Born As New DateTime(1990, 5, 17)

    ' Two CVs: number 1 filled in every field (TCV17 a picture), number 2 added through NewCVTableRow with blanks.
    Private Shared Function Filled() As GalmeRexVipDS
        Dim ds As New GalmeRexVipDS()
        ' Arguments map to TCV1 through TCV17 in order, so the strings "4" to "16" mark their own
        ' column; AssertSameRows checks that "16" lands in TCV16.
        ds.CVTable.AddCVTableRow(1, "Ana", Born, "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", New Byte() {1, 2, 3})
        Dim row As GalmeRexVipDS.CVTableRow = ds.CVTable.NewCVTableRow()
        row.TCV1 = 2
        row.TCV2 = "Bo"
        ds.CVTable.AddCVTableRow(row)
        Return ds
    End Function

    ''' <summary>
    ''' Looks rows up by key rather than position, so it does not depend on row order. Row 2 must
    ''' come back with TCV3 and TCV17 still null, not filled with defaults.
    ''' </summary>
    Private Shared Sub AssertSameRows(ds As GalmeRexVipDS)
        Assert.Equal(2, ds.CVTable.Count)
        Dim a As GalmeRexVipDS.CVTableRow = ds.CVTable.FindByTCV1(1)
        Assert.Equal("Ana", a.TCV2)
        Assert.Equal(Born, a.TCV3)
        Assert.Equal("16", a.TCV16)
        Assert.Equal(New Byte() {1, 2, 3}, a.TCV17)
        Dim b As GalmeRexVipDS.CVTableRow = ds.CVTable.FindByTCV1(2)
        Assert.Equal("Bo", b.TCV2)
        Assert.True(b.IsTCV3Null() AndAlso b.IsTCV17Null())
    End Sub

    <Fact>
    Public Sub J1_KeepsRecords()
        Dim ds As GalmeRexVipDS = Filled()
        ' The indexer and Item give rows in insertion order, and enumeration yields the typed row
        ' class.
        Assert.Equal(1, ds.CVTable(0).TCV1)
        Assert.Equal("Bo", ds.CVTable.Item(1).TCV2)
        Dim numbers As New List(Of Integer)
        For Each row As GalmeRexVipDS.CVTableRow In ds.CVTable
            numbers.Add(row.TCV1)
        Next
        Assert.Equal(New Integer() {1, 2}, numbers)
        AssertSameRows(ds)
    End Sub

    <Fact>
    Public Sub J2_FindsByNumber_AndRefusesDuplicateOrMissingNumber()
        Dim ds As GalmeRexVipDS = Filled()
        ' Same checks identity: FindByTCV1 returns the stored row object itself.
        Assert.Same(ds.CVTable(1), ds.CVTable.FindByTCV1(2))
        Assert.Null(ds.CVTable.FindByTCV1(99))
        ' Key 1 already exists, so the unique key refuses the row.
        Assert.Throws(Of ConstraintException)(Sub() ds.CVTable.AddCVTableRow(1, "Dup", Born, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        ' A fresh row has no TCV1, and the key column refuses null.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.CVTable.AddCVTableRow(ds.CVTable.NewCVTableRow()))
        ' Neither failed add left a row behind.
        Assert.Equal(2, ds.CVTable.Count)
    End Sub

    <Fact>
    Public Sub J3_RemovesRecord()
        Dim ds As GalmeRexVipDS = Filled()
        ds.CVTable.RemoveCVTableRow(ds.CVTable.FindByTCV1(2))
        Assert.Equal(1, ds.CVTable.Count)
        Assert.Null(ds.CVTable.FindByTCV1(2))
        Assert.Equal(1, ds.CVTable(0).TCV1)
    End Sub

    <Fact>
    Public Sub J4_BlankFields_AreSeenAndRefusedWhenRead()
        Dim row As GalmeRexVipDS.CVTableRow = Filled().CVTable.FindByTCV1(1)
        Assert.False(row.IsTCV4Null())
        row.SetTCV4Null()
        row.SetTCV3Null()
        Assert.True(row.IsTCV4Null() AndAlso row.IsTCV3Null())
        ' Reading a null field through its typed property throws, and the message names the
        ' column.
        Assert.Contains("'TCV4'", Assert.Throws(Of StrongTypingException)(Function() row.TCV4).Message)
        Assert.Contains("'TCV3'", Assert.Throws(Of StrongTypingException)(Function() row.TCV3).Message)
    End Sub

    <Fact>
    Public Sub J5_RaisesTypedChangeNotices()
        Dim ds As GalmeRexVipDS = Filled()
        Dim seen As New List(Of String)
        AddHandler ds.CVTable.CVTableRowChanging, Sub(sender, e) seen.Add("changing " & e.Action.ToString())
        AddHandler ds.CVTable.CVTableRowChanged, Sub(sender, e) seen.Add(e.Row.TCV1.ToString() & " " & e.Action.ToString())
        ' Only the Deleting handler reads e.Row; the Deleted handler logs the action alone.
        AddHandler ds.CVTable.CVTableRowDeleting, Sub(sender, e) seen.Add("deleting " & e.Row.TCV1.ToString())
        AddHandler ds.CVTable.CVTableRowDeleted, Sub(sender, e) seen.Add("deleted " & e.Action.ToString())
        ds.CVTable.AddCVTableRow(3, "Cy", Born, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        ds.CVTable.FindByTCV1(2).TCV5 = "x"
        ds.CVTable.FindByTCV1(1).Delete()
        ' Adding raises changing then changed with Add, the field edit does the same with Change,
        ' and Delete raises deleting then deleted.
        Assert.Equal(New String() {"changing Add", "3 Add", "changing Change", "2 Change", "deleting 1", "deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub J6_XmlSaveAndLoad()
        Dim file As New StringWriter()
        Filled().WriteXml(file, XmlWriteMode.WriteSchema)
        Dim loaded As New GalmeRexVipDS()
        loaded.ReadXml(New StringReader(file.ToString()))
        AssertSameRows(loaded)

        ' XmlSerializer is a second path, separate from WriteXml, that must also keep the nulls
        ' and the byte array.
        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(GalmeRexVipDS))
        Dim text As New StringWriter()
        serializer.Serialize(text, Filled())
        Dim back As GalmeRexVipDS = CType(serializer.Deserialize(New StringReader(text.ToString())), GalmeRexVipDS)
        AssertSameRows(back)
        ' The XmlSchemaProvider methods each give a schema that the saved rows validate against.
        Dim dataSetSchemas As New Xml.Schema.XmlSchemaSet()
        GalmeRexVipDS.GetTypedDataSetSchema(dataSetSchemas)
        Dim tableSchemas As New Xml.Schema.XmlSchemaSet()
        Dim tableType = GalmeRexVipDS.CVTableDataTable.GetTypedTableSchema(tableSchemas)
        ' The last attribute of the returned type is fixed to the table class name.
        Assert.Equal("CVTableDataTable", tableType.Attributes.Cast(Of Xml.Schema.XmlSchemaAttribute)().Last().FixedValue)
        Dim rows As New StringWriter()
        ' Written without a schema, so only the rows are checked against each schema set.
        Filled().WriteXml(rows)
        For Each schemas As Xml.Schema.XmlSchemaSet In {dataSetSchemas, tableSchemas}
            Dim settings As New Xml.XmlReaderSettings() With {.ValidationType = Xml.ValidationType.Schema, .Schemas = schemas,
                .ValidationFlags = Xml.Schema.XmlSchemaValidationFlags.ReportValidationWarnings}
            ' Throwing from the handler turns any validation error or warning into a test failure;
            ' the empty loop just reads to the end.
            AddHandler settings.ValidationEventHandler, Sub(sender, e) Throw e.Exception
            Using reader = Xml.XmlReader.Create(New StringReader(rows.ToString()), settings)
                While reader.Read() : End While
            End Using
        Next
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub J7_FormatterRoundTrip(mode As SchemaSerializationMode)
        Dim ds As GalmeRexVipDS = Filled()
        ' With ExcludeSchema the stream carries no schema, so the typed class must supply its own
        ' columns when it is deserialized.
        ds.SchemaSerializationMode = mode
        Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        ' Rewind so Deserialize reads from the start.
        stream.Position = 0
        AssertSameRows(CType(formatter.Deserialize(stream), GalmeRexVipDS))
    End Sub

    <Fact>
    Public Sub J8_TypedCopies()
        Dim ds As GalmeRexVipDS = Filled()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone copies the structure and the serialization mode but no rows, while Copy below
        ' brings the rows too.
        Dim clone As GalmeRexVipDS = CType(ds.Clone(), GalmeRexVipDS)
        Assert.Equal(0, clone.CVTable.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        AssertSameRows(CType(ds.Copy(), GalmeRexVipDS))
        Dim table As GalmeRexVipDS.CVTableDataTable = CType(ds.CVTable.Clone(), GalmeRexVipDS.CVTableDataTable)
        Assert.Equal(0, table.Count)
        Assert.NotNull(table.TCV17Column)
        ' Merging into the empty clone fills it with both rows.
        clone.Merge(ds)
        AssertSameRows(clone)
        clone.Tables.Remove(clone.CVTable)
        ' Once the table leaves Tables, the CVTable property returns Nothing.
        Assert.Null(clone.CVTable)
    End Sub

End Class
