''' <summary>
''' Exercises the typed PhoneNrDataSet and its PhoneNumber table through xUnit facts and theories:
''' adding, finding and removing rows, the ID key, null fields, column length limits, row events,
''' and several XML, binary and copy paths. The shared helpers build a fresh set holding the same
''' two rows, Anna then Ben, so no test sees another test's changes. AssertSameRows compares whole
''' ItemArrays, ID included, so a round trip must keep the keys as well as the field values.
''' </summary>
Public Class PhoneNrDataSetTests

    ''' <summary>
    ''' A fixed timestamp keeps every row the same in each run; Ben's LastSend is this value plus
    ''' one day.
    ''' </summary>
    Private Shared ReadOnly Sent As New Date(2026, 12, 1, 10, 30, 0)

    ''' <summary>
    ''' Returns a new data set on each call, so a test may change it freely.
    ''' </summary>
    Private Shared Function TwoNumbers() As PhoneNrDataSet
        Dim ds As New PhoneNrDataSet()
        AddTwoNumbers(ds.PhoneNumber)
        Return ds
    End Function

    ''' <summary>
    ''' The order is fixed: the ID column counts down from -1, so Anna gets -1 and Ben -2, and later
    ''' tests look both up by those keys.
    ''' </summary>
    Private Shared Sub AddTwoNumbers(table As PhoneNrDataSet.PhoneNumberDataTable)
        table.AddPhoneNumberRow("+4915112345678", "Friends", True, False, Sent, "See you at eight", "Anna")
        table.AddPhoneNumberRow("+4917087654321", "Work", False, True, Sent.AddDays(1), "Meeting moved", "Ben")
    End Sub

    ''' <summary>
    ''' The counts are checked first so the loop cannot index past the end of the loaded table.
    ''' </summary>
    Private Shared Sub AssertSameRows(expected As PhoneNrDataSet, actual As PhoneNrDataSet)
        Assert.Equal(expected.PhoneNumber.Count, actual.PhoneNumber.Count)
        For i As Integer = 0 To expected.PhoneNumber.Count - 1
            Assert.Equal(expected.PhoneNumber(i).ItemArray, actual.PhoneNumber(i).ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub KeepsAPhoneList()
        Dim ds As New PhoneNrDataSet()
        Dim anna = ds.PhoneNumber.AddPhoneNumberRow("+4915112345678", "Friends", True, False, Sent, "See you at eight", "Anna")
        Dim ben = ds.PhoneNumber.NewPhoneNumberRow()
        ben.PhoneNumber = "+4917087654321"
        ben.Name = "Ben"
        ds.PhoneNumber.AddPhoneNumberRow(ben)

        ' IDs are assigned on add, starting at -1 and falling by one for each row, whether the row
        ' came from the value overload or from NewPhoneNumberRow.
        Assert.Equal(-1, anna.ID)
        Assert.Equal(-2, ben.ID)
        ' FindByID hands back the stored row object itself, so the SendOK change made through it
        ' shows in a second lookup.
        Dim found = ds.PhoneNumber.FindByID(-1)
        Assert.Same(anna, found)
        Assert.Equal(New Object() {"+4915112345678", "Friends", True, False, Sent, "See you at eight", "Anna"},
                     New Object() {found.PhoneNumber, found.Group, found._Select, found.SendOK, found.LastSend, found.LastPost, found.Name})
        found.SendOK = True
        Assert.True(ds.PhoneNumber.FindByID(-1).SendOK)

        ' Once Anna is removed, her key finds Nothing and Ben moves to index 0.
        ds.PhoneNumber.RemovePhoneNumberRow(anna)
        Assert.Null(ds.PhoneNumber.FindByID(-1))
        Assert.Equal(1, ds.PhoneNumber.Count)
        Assert.Equal("Ben", ds.PhoneNumber(0).Name)
    End Sub

    <Fact>
    Public Sub IdIsAUniqueKey()
        Dim ds = TwoNumbers()
        ' Giving the new row Anna's key of -1 breaks the unique ID constraint, so adding it
        ' throws.
        Dim copy = ds.PhoneNumber.NewPhoneNumberRow()
        copy.ID = -1
        Assert.Throws(Of ConstraintException)(Sub() ds.PhoneNumber.AddPhoneNumberRow(copy))
    End Sub

    <Fact>
    Public Sub EmptyFieldsThrowWhenRead()
        ' A row that was never added has DBNull in every field except ID, and each typed getter
        ' throws StrongTypingException instead of returning a default.
        Dim row = New PhoneNrDataSet().PhoneNumber.NewPhoneNumberRow()
        Assert.True(row.IsPhoneNumberNull() AndAlso row.IsGroupNull() AndAlso row.Is_SelectNull() AndAlso row.IsSendOKNull() AndAlso
                    row.IsLastSendNull() AndAlso row.IsLastPostNull() AndAlso row.IsNameNull())
        Assert.Throws(Of StrongTypingException)(Function() row.PhoneNumber)
        Assert.Throws(Of StrongTypingException)(Function() row.Group)
        Assert.Throws(Of StrongTypingException)(Function() row._Select)
        Assert.Throws(Of StrongTypingException)(Function() row.SendOK)
        Assert.Throws(Of StrongTypingException)(Function() row.LastSend)
        Assert.Throws(Of StrongTypingException)(Function() row.LastPost)
        Assert.Throws(Of StrongTypingException)(Function() row.Name)

        Dim full = TwoNumbers().PhoneNumber(0)
        full.SetPhoneNumberNull()
        full.SetGroupNull()
        full.Set_SelectNull()
        full.SetSendOKNull()
        full.SetLastSendNull()
        full.SetLastPostNull()
        full.SetNameNull()
        ' Skip(1) passes over ID, which has no Set...Null method, and every other field must now
        ' be DBNull.
        Assert.True(full.ItemArray.Skip(1).All(Function(value) value Is DBNull.Value))
    End Sub

    <Fact>
    Public Sub RefusesTooLongValues()
        ' The limits are 15, 20, 160 and 50 characters; a value of exactly that length is
        ' accepted, and one more character throws ArgumentException.
        Dim row = TwoNumbers().PhoneNumber(0)
        row.PhoneNumber = New String("1"c, 15)
        row.Group = New String("g"c, 20)
        row.LastPost = New String("p"c, 160)
        row.Name = New String("n"c, 50)
        Assert.Throws(Of ArgumentException)(Sub() row.PhoneNumber = New String("1"c, 16))
        Assert.Throws(Of ArgumentException)(Sub() row.Group = New String("g"c, 21))
        Assert.Throws(Of ArgumentException)(Sub() row.LastPost = New String("p"c, 161))
        Assert.Throws(Of ArgumentException)(Sub() row.Name = New String("n"c, 51))
        ' The rejected assignment leaves the earlier 50-character value in place.
        Assert.Equal(New String("n"c, 50), row.Name)
    End Sub

    <Fact>
    Public Sub TellsOfRowChanges()
        Dim ds = TwoNumbers()
        ' AcceptChanges first, so Anna has an Original version to read after her delete and the
        ' handlers hear only the add and the delete.
        ds.AcceptChanges()
        Dim heard As New List(Of String)
        AddHandler ds.PhoneNumber.PhoneNumberRowChanging, Sub(s, e) heard.Add("Changing " & e.Action.ToString() & " " & e.Row.Name)
        AddHandler ds.PhoneNumber.PhoneNumberRowChanged, Sub(s, e) heard.Add("Changed " & e.Action.ToString() & " " & e.Row.Name)
        AddHandler ds.PhoneNumber.PhoneNumberRowDeleting, Sub(s, e) heard.Add("Deleting " & e.Action.ToString() & " " & e.Row.Name)
        ' The current version of a deleted row can no longer be read, so the name comes from
        ' DataRowVersion.Original.
        AddHandler ds.PhoneNumber.PhoneNumberRowDeleted, Sub(s, e) heard.Add("Deleted " & e.Action.ToString() & " " & e.Row("Name", DataRowVersion.Original).ToString())

        ds.PhoneNumber.AddPhoneNumberRow("+491", "Family", False, False, Sent, "", "Cleo")
        ds.PhoneNumber(0).Delete()

        ' Each action raises its -ing event before its -ed event, and index 0 is still Anna
        ' because the new row is added at the end.
        Assert.Equal({"Changing Add Cleo", "Changed Add Cleo", "Deleting Delete Anna", "Deleted Delete Anna"}, heard)
    End Sub

    <Fact>
    Public Sub SavesAndLoadsXml()
        Dim ds = TwoNumbers()
        Dim stream As New MemoryStream()
        ds.WriteXml(stream)
        ' Rewinds the stream so ReadXml starts from the first byte that WriteXml wrote.
        stream.Position = 0
        Dim loaded As New PhoneNrDataSet()
        loaded.ReadXml(stream)

        AssertSameRows(ds, loaded)
        ' Loading -1 and -2 also moves the ID counter, so the next row gets -3 and does not
        ' collide with Anna.
        Assert.Equal(-3, loaded.PhoneNumber.AddPhoneNumberRow("+491", "Family", False, False, Sent, "", "Cleo").ID)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughXmlSerializer(mode As SchemaSerializationMode)
        Dim ds = TwoNumbers()
        ' Runs once for each mode, so the typed set must rebuild PhoneNumber and its key whether
        ' or not the schema travels with the data.
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(PhoneNrDataSet))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)
        Dim loaded = CType(serializer.Deserialize(New StringReader(writer.ToString())), PhoneNrDataSet)

        AssertSameRows(ds, loaded)
        Assert.Equal("Ben", loaded.PhoneNumber.FindByID(-2).Name)
    End Sub

    <Fact>
    Public Sub RoundTripsTheTableThroughXmlSerializer()
        ' The table is created and serialized on its own, with no data set around it.
        Dim table As New PhoneNrDataSet.PhoneNumberDataTable()
        AddTwoNumbers(table)
        Dim serializer As New XmlSerializer(GetType(PhoneNrDataSet.PhoneNumberDataTable))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, table)
        Dim loaded = CType(serializer.Deserialize(New StringReader(writer.ToString())), PhoneNrDataSet.PhoneNumberDataTable)

        ' The second row is compared in full, and Anna is found by key to show the key survived.
        Assert.Equal(table(1).ItemArray, loaded(1).ItemArray)
        Assert.Equal("Anna", loaded.FindByID(-1).Name)
    End Sub

    <Fact>
    Public Sub AddsItsSchemaOnce()
        ' Two data set calls and one table call must leave a single schema, so each call skips a
        ' schema that is already in the set.
        Dim schemas As New Xml.Schema.XmlSchemaSet()
        PhoneNrDataSet.GetTypedDataSetSchema(schemas)
        PhoneNrDataSet.GetTypedDataSetSchema(schemas)
        PhoneNrDataSet.PhoneNumberDataTable.GetTypedTableSchema(schemas)
        Assert.Equal(1, schemas.Count)
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.ExcludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughBinaryFormatter(format As SerializationFormat, mode As SchemaSerializationMode)
        Dim ds = TwoNumbers()
        ' The Assert.Same check shows that after deserialization the typed PhoneNumber property
        ' points at the table held in Tables.
        ds.RemotingFormat = format
        ds.SchemaSerializationMode = mode
        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        stream.Position = 0
        Dim loaded = CType(formatter.Deserialize(stream), PhoneNrDataSet)

        Assert.Same(loaded.Tables("PhoneNumber"), loaded.PhoneNumber)
        AssertSameRows(ds, loaded)
        Assert.Equal("Ben", loaded.PhoneNumber.FindByID(-2).Name)
    End Sub

    <Fact>
    Public Sub CopiesTheList()
        Dim ds = TwoNumbers()
        ' ExcludeSchema is set here so the test can see that Clone carries the mode over.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' After AcceptChanges, the rename makes Ben the only modified row, so GetChanges returns
        ' exactly one row.
        ds.AcceptChanges()
        ds.PhoneNumber(1).Name = "Bea"

        Dim copy = CType(ds.Copy(), PhoneNrDataSet)
        AssertSameRows(ds, copy)
        Assert.Equal("Bea", copy.PhoneNumber.FindByID(-2).Name)

        ' Clone copies structure without rows, yet its key and ID counter work, since a new row is
        ' found by its own ID.
        Dim clone = CType(ds.Clone(), PhoneNrDataSet)
        Assert.Equal(0, clone.PhoneNumber.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        Dim cleo = clone.PhoneNumber.AddPhoneNumberRow("+491", "Family", False, False, Sent, "", "Cleo")
        Assert.Same(cleo, clone.PhoneNumber.FindByID(cleo.ID))

        Dim changes = CType(ds.GetChanges(), PhoneNrDataSet)
        Assert.Equal(1, changes.PhoneNumber.Count)
        Assert.Equal("Bea", changes.PhoneNumber.FindByID(-2).Name)

        ' A table-level Copy keeps the rows and the schema, including the 15-character limit on
        ' PhoneNumber.
        Dim table = CType(ds.PhoneNumber.Copy(), PhoneNrDataSet.PhoneNumberDataTable)
        Assert.Equal("Anna", table.FindByID(-1).Name)
        Assert.Equal(15, table.PhoneNumberColumn.MaxLength)
    End Sub

End Class
