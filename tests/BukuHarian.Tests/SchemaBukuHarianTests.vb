''' <summary>
''' Exercises the typed SchemaBukuHarian dataset with xUnit facts and theories: adding, reading and
''' removing diary rows, unique dates and usernames, null handling on typed columns, typed row
''' events, XML, serializer and binary round trips, schema set registration and cloning. The shared
''' helpers Filled and AssertFilled build and check the same one diary row and one user row, so each
''' round-trip test compares a reloaded dataset against that fixture. Every test builds its own
''' dataset, so no state carries between tests.
''' </summary>
Public Class SchemaBukuHarianTests

    ''' <summary>
    ''' AssertFilled expects exactly these values, so changing one here means changing it there too.
    ''' </summary>
    Private Shared Function Filled() As SchemaBukuHarian
        Dim ds As New SchemaBukuHarian()
        ds.TabelBukuHarian.AddTabelBukuHarianRow("2026-12-01", "Hujan", "hujan.txt")
        ds.TabelUser.AddTabelUserRow("budi", "rahasia")
        Return ds
    End Function

    ''' <summary>
    ''' Checks the counts as well as the values, so a round trip that duplicated or dropped rows
    ''' fails here.
    ''' </summary>
    Private Shared Sub AssertFilled(ds As SchemaBukuHarian)
        Assert.Equal(1, ds.TabelBukuHarian.Count)
        Assert.Equal("2026-12-01", ds.TabelBukuHarian(0).Tanggal)
        Assert.Equal("Hujan", ds.TabelBukuHarian(0).Judul)
        Assert.Equal("hujan.txt", ds.TabelBukuHarian(0).NamaFile)
        Assert.Equal(1, ds.TabelUser.Count)
        Assert.Equal("budi", ds.TabelUser(0).Username)
        Assert.Equal("rahasia", ds.TabelUser(0).Password)
    End Sub

    <Fact>
    Public Sub EntriesAreAddedReadRemovedAndOnePerDate()
        Dim ds As New SchemaBukuHarian()
        ds.TabelBukuHarian.AddTabelBukuHarianRow("2026-12-01", "Hujan", "hujan.txt")
        Dim row = ds.TabelBukuHarian.NewTabelBukuHarianRow()
        row.Tanggal = "2026-12-02"
        row.Judul = "Cerah"
        row.NamaFile = "cerah.txt"
        ' A row from NewTabelBukuHarianRow is not in the table until it is added; without this
        ' call the count would be 1, not 2.
        ds.TabelBukuHarian.AddTabelBukuHarianRow(row)

        Assert.Equal(2, ds.TabelBukuHarian.Count)
        Assert.Equal("Hujan", ds.TabelBukuHarian(0).Judul)
        Assert.Equal("cerah.txt", ds.TabelBukuHarian(1).NamaFile)
        ' 2026-12-02 already belongs to the second row, so a second row with that Tanggal must be
        ' refused with ConstraintException.
        Assert.Throws(Of ConstraintException)(Sub() ds.TabelBukuHarian.AddTabelBukuHarianRow("2026-12-02", "Lagi", "lagi.txt"))

        ' Removing index 0 shifts the remaining row down, so index 0 then holds the 2026-12-02
        ' entry.
        ds.TabelBukuHarian.RemoveTabelBukuHarianRow(ds.TabelBukuHarian(0))
        Assert.Equal(1, ds.TabelBukuHarian.Count)
        Assert.Equal("2026-12-02", ds.TabelBukuHarian(0).Tanggal)
    End Sub

    <Fact>
    Public Sub UsersAreFoundByNameAndNamesAreUnique()
        Dim ds As New SchemaBukuHarian()
        ds.TabelUser.AddTabelUserRow("budi", "rahasia")
        ds.TabelUser.AddTabelUserRow("sari", "kunci")

        ' Single throws on zero or several matches; unique usernames keep it to at most one.
        Dim found = ds.TabelUser.Single(Function(u) u.Username = "sari")
        Assert.Equal("kunci", found.Password)
        ' The name is refused even though the password differs, because only Username has to be
        ' unique.
        Assert.Throws(Of ConstraintException)(Sub() ds.TabelUser.AddTabelUserRow("budi", "lain"))
    End Sub

    <Fact>
    Public Sub EmptyFieldsAreReportedAndRefusedOnRead()
        Dim ds As New SchemaBukuHarian()
        Dim row = ds.TabelBukuHarian.NewTabelBukuHarianRow()
        row.Tanggal = "2026-12-03"
        row.NamaFile = "kosong.txt"
        ' Judul is never set, so it stays null, and the add still succeeds.
        ds.TabelBukuHarian.AddTabelBukuHarianRow(row)

        Assert.True(row.IsJudulNull())
        Assert.False(row.IsNamaFileNull())
        row.SetNamaFileNull()
        Assert.True(row.IsNamaFileNull())
        ' Reading a null typed column throws instead of returning Nothing, and the message quotes
        ' both the column and the table name.
        Dim e = Assert.Throws(Of StrongTypingException)(Function() row.Judul)
        Assert.Contains("'Judul'", e.Message)
        Assert.Contains("'TabelBukuHarian'", e.Message)
    End Sub

    <Fact>
    Public Sub TypedRowEventsCarryRowAndAction()
        Dim ds = Filled()
        Dim changed As SchemaBukuHarian.TabelBukuHarianRowChangeEvent = Nothing
        Dim deleting As SchemaBukuHarian.TabelUserRowChangeEvent = Nothing
        ' Each handler keeps only the last event args it receives, so the add and delete below are
        ' the only actions after subscribing.
        AddHandler ds.TabelBukuHarian.TabelBukuHarianRowChanged, Sub(s, e) changed = e
        AddHandler ds.TabelUser.TabelUserRowDeleting, Sub(s, e) deleting = e

        Dim added = ds.TabelBukuHarian.AddTabelBukuHarianRow("2026-12-04", "Pasar", "pasar.txt")
        Dim user = ds.TabelUser(0)
        ' Deleting fires before the row is removed and carries the same row object, which the Same
        ' check relies on.
        user.Delete()

        Assert.Same(added, changed.Row)
        Assert.Equal(DataRowAction.Add, changed.Action)
        Assert.Same(user, deleting.Row)
        Assert.Equal(DataRowAction.Delete, deleting.Action)
    End Sub

    <Fact>
    Public Sub SavedFileLoadsBackTyped()
        ' GetTempFileName creates the file, so Finally deletes it whether the write or the read
        ' fails.
        Dim file = Path.GetTempFileName()
        Try
            Filled().WriteXml(file, XmlWriteMode.WriteSchema)
            Dim loaded As New SchemaBukuHarian()
            loaded.ReadXml(file)
            AssertFilled(loaded)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTrip(mode As SchemaSerializationMode)
        Dim ds = Filled()
        ' The theory runs both modes, so typed rows must come back whether or not the schema
        ' travels with the data.
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(SchemaBukuHarian))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)
        AssertFilled(CType(serializer.Deserialize(New StringReader(writer.ToString())), SchemaBukuHarian))
    End Sub

    <Fact>
    Public Sub TypedSchemaIsAddedToASetOnce()
        Dim xs As New XmlSchemaSet()
        SchemaBukuHarian.GetTypedDataSetSchema(xs)
        SchemaBukuHarian.TabelUserDataTable.GetTypedTableSchema(xs)
        ' The dataset schema and then the table schema go into one set, and only one schema may
        ' end up under this namespace.
        Assert.Equal(1, xs.Schemas("http://tempuri.org/SchemaBukuHarian.xsd").Count)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatterRoundTrip(mode As SchemaSerializationMode)
        Dim ds = Filled()
        ds.SchemaSerializationMode = mode
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        ' Rewinds the stream, since Deserialize would otherwise start reading at its end.
        stream.Position = 0
        AssertFilled(CType(formatter.Deserialize(stream), SchemaBukuHarian))
    End Sub

    <Fact>
    Public Sub CloneIsWiredAndEmptyAndRemovedTableIsNothing()
        ' Clone copies the structure but no rows, hence both counts of zero.
        Dim cln = CType(Filled().Clone(), SchemaBukuHarian)
        Assert.Equal(0, cln.TabelBukuHarian.Count)
        Assert.Equal(0, cln.TabelUser.Count)
        cln.TabelBukuHarian.AddTabelBukuHarianRow("2026-12-05", "Salin", "salin.txt")
        Assert.Equal("Salin", cln.TabelBukuHarian(0).Judul)
        ' The typed column property must point to the clone's own column object.
        Assert.Same(cln.TabelBukuHarian.Columns("Judul"), cln.TabelBukuHarian.JudulColumn)

        ' Once the table is removed by name, the typed property returns Nothing.
        cln.Tables.Remove("TabelUser")
        Assert.Null(cln.TabelUser)
    End Sub
End Class
