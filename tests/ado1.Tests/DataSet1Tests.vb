''' <summary>
''' Tests the typed DataSet1 and its kitapbil table: the column schema, adding and reading typed
''' rows, null handling, row events, XML and binary round trips, cloning, and removing the table.
''' Each test gets its own set from TwoBooks, so no test sees another's changes. AssertTwoBooks
''' checks the row count, the order of rows and both a string column and the date column. A round
''' trip that drops, reorders or mistypes rows therefore fails in the same place for every test.
''' </summary>
Public Class DataSet1Tests

    ''' <summary>
    ''' Builds a new set on each call, so callers can change or serialize it freely.
    ''' </summary>
    Private Shared Function TwoBooks() As DataSet1
        Dim ds As New DataSet1
        ds.kitapbil.AddkitapbilRow("1", "Çalıkuşu", "Reşat Nuri", "İnkılap", "Roman", "3", "10", New Date(2020, 1, 2))
        ds.kitapbil.AddkitapbilRow("2", "Kuyucaklı Yusuf", "Sabahattin Ali", "YKY", "Roman", "5", "7", New Date(2021, 3, 4))
        Return ds
    End Function

    ''' <summary>
    ''' Rows are read by index, so this also checks that row order survives whatever produced the
    ''' table.
    ''' </summary>
    Private Shared Sub AssertTwoBooks(ByVal table As DataSet1.kitapbilDataTable)
        Assert.Equal(2, table.Count)
        Assert.Equal("Çalıkuşu", table(0).Kitap_Adı)
        Assert.Equal("Reşat Nuri", table(0).Yazar_Adı)
        Assert.Equal("Sabahattin Ali", table(1).Yazar_Adı)
        Assert.Equal("7", table(1).Stok_Sayısı)
        Assert.Equal(New Date(2021, 3, 4), table(1).Geliş_Tarihi)
    End Sub

    <Fact>
    Public Sub NewSetHoldsKitapbilWithItsEightColumns()
        Dim ds As New DataSet1
        ' The typed property must return the same table object as a lookup by name, not a copy.
        Assert.Same(ds.Tables("kitapbil"), ds.kitapbil)
        Dim names = {"Kitap No", "Kitap Adı", "Yazar Adı", "Yayın Evi", "Kitap Türü", "Baskı Sayısı", "Stok Sayısı", "Geliş Tarihi"}
        ' Assert.Equal compares the arrays element by element, so the column order is checked as
        ' well as the names.
        Assert.Equal(names, ds.kitapbil.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray())
        Assert.Same(ds.kitapbil.Columns("Kitap Adı"), ds.kitapbil.Kitap_AdıColumn)
        Assert.Same(ds.kitapbil.Columns("Geliş Tarihi"), ds.kitapbil.Geliş_TarihiColumn)
        Assert.Equal(GetType(Date), ds.kitapbil.Geliş_TarihiColumn.DataType)
        Assert.Equal(50, ds.kitapbil.Stok_SayısıColumn.MaxLength)
        ' A title of exactly 50 characters is accepted, which marks the inclusive upper bound of
        ' the length limit.
        ds.kitapbil.AddkitapbilRow("1", New String("a"c, 50), "", "", "", "", "", Date.Today)
        ' Going one character over throws, and the failed add leaves no row behind, so the count
        ' stays at 1.
        Assert.Throws(Of ArgumentException)(Sub() ds.kitapbil.AddkitapbilRow("2", New String("a"c, 51), "", "", "", "", "", Date.Today))
        Assert.Equal(1, ds.kitapbil.Count)
    End Sub

    <Fact>
    Public Sub BooksAddedBothWaysAreReadBack()
        Dim ds = TwoBooks()
        AssertTwoBooks(ds.kitapbil)
        ' The row comes from the table's schema but is only attached by AddkitapbilRow; columns
        ' not set here are left empty.
        Dim row = ds.kitapbil.NewkitapbilRow()
        row.Kitap_No = "3"
        row.Kitap_Adı = "Tutunamayanlar"
        row.Geliş_Tarihi = New Date(2022, 5, 6)
        ds.kitapbil.AddkitapbilRow(row)
        Assert.Equal(3, ds.kitapbil.Count)
        ' The table holds the same row object that was passed in, not a copy.
        Assert.Same(row, ds.kitapbil(2))
        Assert.Equal("Tutunamayanlar", ds.kitapbil(2).Kitap_Adı)
        Assert.Equal(New Date(2022, 5, 6), ds.kitapbil(2).Geliş_Tarihi)
    End Sub

    <Fact>
    Public Sub EmptyFieldsAreReportedAndThrowWhenRead()
        Dim ds = TwoBooks()
        Dim row = ds.kitapbil(0)
        Assert.False(row.IsYayın_EviNull())
        ' Marking a field null stores DBNull in that column, so the Is...Null check becomes true.
        row.SetYayın_EviNull()
        row.SetGeliş_TarihiNull()
        Assert.True(row.IsYayın_EviNull())
        Assert.True(row.IsGeliş_TarihiNull())
        ' Reading a null field through its typed property throws, and the message names the column
        ' in quotes.
        Assert.Contains("'Yayın Evi'", Assert.Throws(Of StrongTypingException)(Function() row.Yayın_Evi).Message)
        Assert.Contains("'Geliş Tarihi'", Assert.Throws(Of StrongTypingException)(Function() row.Geliş_Tarihi).Message)
    End Sub

    <Fact>
    Public Sub RemovingABookRaisesTypedRowEvents()
        Dim ds = TwoBooks()
        Dim seen As New List(Of String)
        Dim rows As New List(Of DataSet1.kitapbilRow)
        ' All four handlers log through this one lambda, so seen records the exact order in which
        ' the events fired.
        Dim record = Sub(name As String, e As DataSet1.kitapbilRowChangeEvent)
                         seen.Add(name & " " & e.Action.ToString())
                         rows.Add(e.Row)
                     End Sub
        AddHandler ds.kitapbil.kitapbilRowChanging, Sub(s, e) record("Changing", e)
        AddHandler ds.kitapbil.kitapbilRowChanged, Sub(s, e) record("Changed", e)
        AddHandler ds.kitapbil.kitapbilRowDeleting, Sub(s, e) record("Deleting", e)
        AddHandler ds.kitapbil.kitapbilRowDeleted, Sub(s, e) record("Deleted", e)
        ' Adding a row raises only Changing and then Changed, both with the Add action.
        Dim added = ds.kitapbil.AddkitapbilRow("9", "Yeni", "Yazar", "Ev", "Tür", "1", "1", New Date(2023, 1, 1))
        Assert.Equal({"Changing Add", "Changed Add"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(added, r))
        ' Every row becomes Unchanged first, so removing one goes through Delete and then Commit,
        ' which gives the four entries expected below.
        ds.AcceptChanges()
        seen.Clear()
        rows.Clear()
        Dim target = ds.kitapbil(0)
        ds.kitapbil.RemovekitapbilRow(target)
        Assert.Equal({"Deleting Delete", "Deleted Delete", "Changing Commit", "Changed Commit"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(target, r))
        ' Three rows minus the removed first row leaves two, and the row keyed "2" moves up to
        ' index 0.
        Assert.Equal(2, ds.kitapbil.Count)
        Assert.Equal("2", ds.kitapbil(0).Kitap_No)
        ' After removal the row no longer belongs to the table.
        Assert.Equal(DataRowState.Detached, target.RowState)
    End Sub

    <Fact>
    Public Sub XmlRoundTripsKeepTheBooks()
        Dim ds = TwoBooks()
        Dim stream As New MemoryStream
        ds.WriteXml(stream)
        ' Rewinds the stream so ReadXml starts at the beginning of what WriteXml wrote.
        stream.Position = 0
        Dim read As New DataSet1
        read.ReadXml(stream)
        AssertTwoBooks(read.kitapbil)

        ' Both schema modes must deserialize into a working typed set.
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            ds.SchemaSerializationMode = mode
            Dim serializer As New XmlSerializer(GetType(DataSet1))
            Dim writer As New StringWriter
            serializer.Serialize(writer, ds)
            Dim back = CType(serializer.Deserialize(New StringReader(writer.ToString())), DataSet1)
            AssertTwoBooks(back.kitapbil)
            ' After deserialization the typed property must point at the rebuilt table.
            Assert.Same(back.Tables("kitapbil"), back.kitapbil)
        Next

        ' A typed table must also round-trip on its own, outside any set.
        Dim table As New DataSet1.kitapbilDataTable
        table.AddkitapbilRow("7", "Saatleri Ayarlama Enstitüsü", "Tanpınar", "Dergah", "Roman", "2", "4", New Date(2019, 9, 9))
        Dim tableSerializer As New XmlSerializer(GetType(DataSet1.kitapbilDataTable))
        Dim tableWriter As New StringWriter
        tableSerializer.Serialize(tableWriter, table)
        Dim tableBack = CType(tableSerializer.Deserialize(New StringReader(tableWriter.ToString())), DataSet1.kitapbilDataTable)
        Assert.Equal(1, tableBack.Count)
        Assert.Equal("Tanpınar", tableBack(0).Yazar_Adı)
        Assert.Equal(New Date(2019, 9, 9), tableBack(0).Geliş_Tarihi)

        Dim setSchemas As New System.Xml.Schema.XmlSchemaSet
        DataSet1.GetTypedDataSetSchema(setSchemas)
        ' The second call must not add a duplicate, so each schema set ends up holding one schema
        ' under the set's namespace.
        DataSet1.GetTypedDataSetSchema(setSchemas)
        Dim tableSchemas As New System.Xml.Schema.XmlSchemaSet
        DataSet1.kitapbilDataTable.GetTypedTableSchema(tableSchemas)
        DataSet1.kitapbilDataTable.GetTypedTableSchema(tableSchemas)
        For Each schemas In {setSchemas, tableSchemas}
            Assert.Equal(1, schemas.Count)
            Assert.True(schemas.Contains(ds.Namespace))
        Next
    End Sub

    <Fact>
    Public Sub FormatterRoundTripsInBothSchemaModes()
        ' A fresh set is used each pass, so the mode set in the first pass cannot affect the
        ' second.
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds = TwoBooks()
            ds.SchemaSerializationMode = mode
            Dim formatter As New BinaryFormatter
            Dim stream As New MemoryStream
            formatter.Serialize(stream, ds)
            stream.Position = 0
            Dim back = CType(formatter.Deserialize(stream), DataSet1)
            AssertTwoBooks(back.kitapbil)
            Assert.Same(back.Tables("kitapbil"), back.kitapbil)
            Assert.Equal(1, back.Tables.Count)
            ' Removing the table after deserialization must clear the typed property, which shows
            ' that the property is still tied to the table collection.
            back.Tables.Remove(back.kitapbil)
            Assert.Null(back.kitapbil)
        Next
    End Sub

    <Fact>
    Public Sub CloneAndCopyKeepTheTypedTable()
        Dim ds = TwoBooks()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone copies the schema and the serialization mode but no rows, while Copy below also
        ' copies the rows.
        Dim clone = CType(ds.Clone(), DataSet1)
        Assert.Equal(0, clone.kitapbil.Count)
        Assert.Same(clone.Tables("kitapbil"), clone.kitapbil)
        Assert.Same(clone.kitapbil.Columns("Yazar Adı"), clone.kitapbil.Yazar_AdıColumn)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        AssertTwoBooks(CType(ds.Copy(), DataSet1).kitapbil)
        AssertTwoBooks(CType(ds.kitapbil.Copy(), DataSet1.kitapbilDataTable))
    End Sub

    <Fact>
    Public Sub RemovingTheTableClearsTheTypedProperty()
        Dim ds = TwoBooks()
        ' Removing the table by name must also clear the typed property.
        ds.Tables.Remove("kitapbil")
        Assert.Null(ds.kitapbil)
    End Sub
End Class
