''' <summary>
''' Tests the typed Customers dataset with xUnit: building it, adding and removing rows, null
''' columns, typed row events, cloning and copying, and round trips through XmlSerializer,
''' WriteXml/ReadXml and BinaryFormatter. Filled builds a fresh dataset holding Ann Lee then Bob
''' Ray. AssertAnnAndBob checks that a table holds exactly those two rows in that order, so most
''' tests start from one helper and end with the other. Each test builds its own dataset, so the
''' tests share no state.
''' </summary>
Public Class CustomersTests

    ''' <summary>
    ''' A new dataset on each call lets a test change it freely; rows keep insertion order, Ann at
    ''' index 0 and Bob at index 1.
    ''' </summary>
    Private Shared Function Filled() As Customers
        Dim ds As New Customers()
        ds._Customers.AddCustomersRow("Ann", "Lee")
        ds._Customers.AddCustomersRow("Bob", "Ray")
        Return ds
    End Function

    ''' <summary>
    ''' The count is checked first, so a table with extra or missing rows fails before any indexing.
    ''' </summary>
    Private Shared Sub AssertAnnAndBob(ByVal table As Customers.CustomersDataTable)
        Assert.Equal(2, table.Count)
        Assert.Equal("Ann", table(0).FirstName)
        Assert.Equal("Lee", table(0).LastName)
        Assert.Equal("Bob", table(1).FirstName)
        Assert.Equal("Ray", table(1).LastName)
    End Sub

    <Fact>
    Public Sub MakesTheDataSetAndClearsTheTableWhenRemoved()
        Dim ds As New Customers()
        Assert.Equal("Customers", ds.DataSetName)
        Assert.Equal("http://tempuri.org/Customers.xsd", ds.Namespace)
        ' Same, not Equal: the typed property must point at the very table registered in Tables.
        Assert.Same(ds.Tables("Customers"), ds._Customers)
        Assert.Equal(1, ds.Tables.Count)
        Assert.Same(GetType(String), ds._Customers.FirstNameColumn.DataType)
        Assert.Same(GetType(String), ds._Customers.LastNameColumn.DataType)
        ' Removing the table from the collection must also clear the typed property, so it returns
        ' null.
        ds.Tables.Remove("Customers")
        Assert.Null(ds._Customers)
    End Sub

    <Fact>
    Public Sub AddsCustomersAndReadsThemBack()
        Dim ds As New Customers()
        ds._Customers.AddCustomersRow("Ann", "Lee")
        ' The new row only has the table's schema; it joins the table, and its count, when passed
        ' to the AddCustomersRow overload that takes a row.
        Dim row As Customers.CustomersRow = ds._Customers.NewCustomersRow()
        row.FirstName = "Bob"
        row.LastName = "Ray"
        ds._Customers.AddCustomersRow(row)
        AssertAnnAndBob(ds._Customers)
    End Sub

    <Fact>
    Public Sub EmptyFieldsAreNullAndThrowWhenRead()
        Dim row As Customers.CustomersRow = Filled()._Customers(0)
        Assert.False(row.IsFirstNameNull())
        ' After these calls the Is…Null checks turn true, and the typed getters throw instead of
        ' returning Nothing.
        row.SetFirstNameNull()
        row.SetLastNameNull()
        Assert.True(row.IsFirstNameNull())
        Assert.True(row.IsLastNameNull())
        ' The lambda delays the read so Assert.Throws can catch the exception; the message names
        ' both the column and the table.
        Dim e As StrongTypingException = Assert.Throws(Of StrongTypingException)(Function() row.FirstName)
        Assert.Equal("The value for column 'FirstName' in table 'Customers' is DBNull.", e.Message)
        e = Assert.Throws(Of StrongTypingException)(Function() row.LastName)
        Assert.Equal("The value for column 'LastName' in table 'Customers' is DBNull.", e.Message)
    End Sub

    <Fact>
    Public Sub RemovesACustomer()
        Dim table As Customers.CustomersDataTable = Filled()._Customers
        ' Removing index 0 moves the remaining row down, so Bob becomes table(0).
        table.RemoveCustomersRow(table(0))
        Assert.Equal(1, table.Count)
        Assert.Equal("Bob", table(0).FirstName)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim table As Customers.CustomersDataTable = Filled()._Customers
        Dim seen As New List(Of String)
        Dim ann As Customers.CustomersRow = table(0)
        AddHandler table.CustomersRowChanging, Sub(sender, e) seen.Add("Changing " & e.Row.FirstName & " " & e.Action.ToString())
        AddHandler table.CustomersRowChanged, Sub(sender, e) seen.Add("Changed " & e.Row.FirstName & " " & e.Action.ToString())
        AddHandler table.CustomersRowDeleting, Sub(sender, e) seen.Add("Deleting " & e.Row.FirstName & " " & e.Action.ToString())
        ' This handler compares the row by reference and does not read FirstName from the deleted
        ' row.
        AddHandler table.CustomersRowDeleted, Sub(sender, e) seen.Add("Deleted " & (e.Row Is ann).ToString() & " " & e.Action.ToString())
        table.AddCustomersRow("Cy", "Doe")
        ann.FirstName = "Al"
        table.RemoveCustomersRow(ann)
        ' Each action raises its Changing event before its Changed event, and the change already
        ' reports the new name Al.
        Assert.Equal(New String() {"Changing Cy Add", "Changed Cy Add", "Changing Al Change", "Changed Al Change", "Deleting Al Delete", "Deleted True Delete"}, seen.ToArray())
    End Sub

    <Fact>
    Public Sub CopiesDataSetAndTable()
        Dim ds As Customers = Filled()
        ' Clone copies the schema without rows, so the clone starts empty and takes new rows on
        ' its own; Copy below also carries the rows.
        Dim clone As Customers = CType(ds.Clone(), Customers)
        Assert.Equal(0, clone._Customers.Count)
        clone._Customers.AddCustomersRow("Cy", "Doe")
        Assert.Equal("Cy", clone._Customers(0).FirstName)
        AssertAnnAndBob(CType(ds.Copy(), Customers)._Customers)
        ' Cloning the table alone must still give the typed table class, or the cast would fail.
        Dim table As Customers.CustomersDataTable = CType(ds._Customers.Clone(), Customers.CustomersDataTable)
        table.AddCustomersRow("Cy", "Doe")
        Assert.Equal("Doe", table(0).LastName)
    End Sub

    <Fact>
    Public Sub RoundTripsThroughXml()
        Dim serializer As New XmlSerializer(GetType(Customers))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, Filled())
        ' The cast requires the serializer to return a Customers instance with both rows in order.
        Dim ds As Customers = CType(serializer.Deserialize(New StringReader(writer.ToString())), Customers)
        AssertAnnAndBob(ds._Customers)

        Dim table As New Customers.CustomersDataTable()
        table.AddCustomersRow("Ann", "Lee")
        table.AddCustomersRow("Bob", "Ray")
        serializer = New XmlSerializer(GetType(Customers.CustomersDataTable))
        writer = New StringWriter()
        serializer.Serialize(writer, table)
        AssertAnnAndBob(CType(serializer.Deserialize(New StringReader(writer.ToString())), Customers.CustomersDataTable))

        writer = New StringWriter()
        ' WriteSchema puts the schema into the XML, and ReadXml then loads the rows into the typed
        ' table of a fresh dataset.
        Filled().WriteXml(writer, XmlWriteMode.WriteSchema)
        ds = New Customers()
        ds.ReadXml(New StringReader(writer.ToString()))
        AssertAnnAndBob(ds._Customers)
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.ExcludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughBinaryFormatter(ByVal format As SerializationFormat, ByVal mode As SchemaSerializationMode)
        Dim ds As Customers = Filled()
        ds.RemotingFormat = format
        ds.SchemaSerializationMode = mode
        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        ' Serialize leaves the stream at its end, so it must be rewound before Deserialize can
        ' read it.
        stream.Position = 0
        Dim copy As Customers = CType(formatter.Deserialize(stream), Customers)
        ' After deserialization the typed property must point at the table in Tables again, in all
        ' four format and schema cases.
        Assert.Same(copy.Tables("Customers"), copy._Customers)
        AssertAnnAndBob(copy._Customers)
    End Sub
End Class
