''' <summary>
''' xUnit tests for the typed contact data set and its single Contacts table. They cover countdown
''' ID assignment, lookup by key, null handling, the length and key constraints, and typed row
''' events. They also cover Copy and Clone, round trips through an XML file, XmlSerializer and
''' BinaryFormatter, and schema export. Every test starts from a fresh NewBook. Most compare whole
''' sets through Dump.
''' </summary>
Public Class ContactBookTests

    ''' <summary>
    ''' Ann gets ID -1 with every field set, and Bob gets -2 with Address and Landline left null.
    ''' </summary>
    Private Shared Function NewBook() As Contact_bookDataSet
        Dim book As New Contact_bookDataSet()
        book.Contacts.AddContactsRow("Ann", "ann@example.org", "1 High St", "0700 111", "020 111")
        book.Contacts.AddContactsRow("Bob", "bob@example.org", Nothing, "0700 222", Nothing)
        Return book
    End Function

    Private Shared Function Dump(book As Contact_bookDataSet) As String
        ' Each row is flattened to its ItemArray values, with DBNull shown as "<null>" so it
        ' differs from an empty string, and rows are joined with " | ". Equal dumps therefore mean
        ' equal values in every column and the same row order.
        Return String.Join(" | ", book.Contacts.Select(Function(r) String.Join(",", r.ItemArray.Select(Function(v) If(IsDBNull(v), "<null>", v.ToString())))))
    End Function

    <Fact>
    Public Sub AddsContactsWithIdsCountingDown()
        Dim book = NewBook()
        Dim row = book.Contacts.NewContactsRow()
        row.Name = "Cy"
        row.Mobile_no = "0700 333"
        book.Contacts.AddContactsRow(row)

        ' A row built with NewContactsRow and added afterwards continues the same countdown as the
        ' field-based overload.
        Assert.Equal({-1, -2, -3}, book.Contacts.Select(Function(r) r.ID).ToArray())
        Assert.Equal(3, book.Contacts.Count)
        Assert.Equal("Cy", book.Contacts(2).Name)
    End Sub

    <Fact>
    Public Sub FindsContactById()
        Dim book = NewBook()
        Assert.Equal("Bob", book.Contacts.FindByID(-2).Name)
        ' An unknown key returns Nothing rather than throwing.
        Assert.Null(book.Contacts.FindByID(7))
    End Sub

    <Fact>
    Public Sub ReadsChangesAndClearsFields()
        Dim book = NewBook()
        Dim ann = book.Contacts.FindByID(-1)
        Assert.Equal("0700 111", ann.Mobile_no)
        ann.Email = "ann@example.net"
        Assert.Equal("ann@example.net", book.Contacts.FindByID(-1).Email)
        Assert.False(ann.IsLandlineNull())
        ann.SetLandlineNull()
        ann.SetMobile_noNull()
        Assert.True(ann.IsLandlineNull())
        Assert.True(ann.IsMobile_noNull())
        Assert.False(ann.IsNameNull())
        ' After SetLandlineNull, reading the property throws. The message names the column by its
        ' table name, so Mobile_no appears as 'Mobile no'.
        Assert.Equal("The value for column 'Landline' in table 'Contacts' is DBNull.", Assert.Throws(Of StrongTypingException)(Function() ann.Landline).Message)
        Assert.Equal("The value for column 'Mobile no' in table 'Contacts' is DBNull.", Assert.Throws(Of StrongTypingException)(Function() ann.Mobile_no).Message)
    End Sub

    <Fact>
    Public Sub RefusesTooLongTextAndRepeatedId()
        Dim book = NewBook()
        Dim ann = book.Contacts.FindByID(-1)
        ann.Address = New String("a"c, 255)
        ' 255 characters is accepted but 256 throws, so Address is capped at 255. The failed
        ' assignment leaves the earlier value in place.
        Assert.Throws(Of ArgumentException)(Sub() ann.Address = New String("a"c, 256))
        Assert.Equal(255, ann.Address.Length)

        Dim twin = book.Contacts.NewContactsRow()
        twin.ID = -2
        ' The ID -2 repeats Bob's primary key, so adding the row fails and the count stays at 2.
        Assert.Throws(Of ConstraintException)(Sub() book.Contacts.AddContactsRow(twin))
        Assert.Equal(2, book.Contacts.Count)
    End Sub

    <Fact>
    Public Sub RemovesContact()
        Dim book = NewBook()
        book.Contacts.RemoveContactsRow(book.Contacts.FindByID(-1))
        Assert.Null(book.Contacts.FindByID(-1))
        Assert.Equal(1, book.Contacts.Count)
        Assert.Equal("Bob", book.Contacts(0).Name)
    End Sub

    <Fact>
    Public Sub TellsOfChangesWithTypedRows()
        Dim book = NewBook()
        Dim seen As New List(Of String)
        ' The typed events hand over a ContactsRow, so Name can be read without a cast.
        AddHandler book.Contacts.ContactsRowChanging, Sub(s, e) seen.Add("Changing " & e.Row.Name & " " & e.Action.ToString())
        AddHandler book.Contacts.ContactsRowChanged, Sub(s, e) seen.Add("Changed " & e.Row.Name & " " & e.Action.ToString())
        Dim ann = book.Contacts.FindByID(-1)
        ' Row identity is compared instead of reading Name, since a deleted row's current values
        ' cannot be read.
        AddHandler book.Contacts.ContactsRowDeleting, Sub(s, e) seen.Add("Deleting " & (e.Row Is ann).ToString() & " " & e.Action.ToString())
        AddHandler book.Contacts.ContactsRowDeleted, Sub(s, e) seen.Add("Deleted " & (e.Row Is ann).ToString() & " " & e.Action.ToString())

        Dim cy = book.Contacts.AddContactsRow("Cy", Nothing, Nothing, Nothing, Nothing)
        cy.Name = "Cyd"
        book.Contacts.RemoveContactsRow(ann)

        ' Each action raises its Changing event before its Changed event, in the order the calls
        ' were made.
        Assert.Equal({"Changing Cy Add", "Changed Cy Add", "Changing Cyd Change", "Changed Cyd Change", "Deleting True Delete", "Deleted True Delete"}, seen.ToArray())
    End Sub

    <Fact>
    Public Sub CopiesAndClonesAsTypedSets()
        Dim book = NewBook()
        Dim copy = Assert.IsType(Of Contact_bookDataSet)(book.Copy())
        Dim clone = Assert.IsType(Of Contact_bookDataSet)(book.Clone())
        Assert.Equal(Dump(book), Dump(copy))
        Assert.Equal("Bob", copy.Contacts.FindByID(-2).Name)
        ' Clone carries the schema but no rows. Copy carries both.
        Assert.Equal(0, clone.Contacts.Count)
        Dim cy = clone.Contacts.AddContactsRow("Cy", Nothing, Nothing, Nothing, Nothing)
        ' The clone keeps the key and the ID countdown, so FindByID finds the newly added row.
        Assert.Same(cy, clone.Contacts.FindByID(cy.ID))
        Dim table = Assert.IsType(Of Contact_bookDataSet.ContactsDataTable)(book.Contacts.Clone())
        ' The column name keeps its space, while the property replaces it with an underscore.
        Assert.Equal("Mobile no", table.Mobile_noColumn.ColumnName)
    End Sub

    <Fact>
    Public Sub SavesToAndLoadsFromXmlFile()
        Dim book = NewBook()
        Dim path = IO.Path.GetTempFileName()
        Try
            book.WriteXml(path, XmlWriteMode.WriteSchema)
            Dim loaded As New Contact_bookDataSet()
            loaded.ReadXml(path)
            Assert.Equal(Dump(book), Dump(loaded))
            ' A null written to XML comes back as null, not as an empty string.
            Assert.True(loaded.Contacts.FindByID(-2).IsAddressNull())
        Finally
            IO.File.Delete(path)
        End Try
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub TravelsThroughXmlSerializer(mode As SchemaSerializationMode)
        Dim book = NewBook()
        ' Both modes must round-trip; ExcludeSchema relies on the typed class to supply the schema
        ' on reading.
        book.SchemaSerializationMode = mode
        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(Contact_bookDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, book)
        Dim back = CType(serializer.Deserialize(New StringReader(text.ToString())), Contact_bookDataSet)
        Assert.Equal(Dump(book), Dump(back))
        Assert.Equal("0700 222", back.Contacts.FindByID(-2).Mobile_no)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub TravelsThroughBinaryFormatter(mode As SchemaSerializationMode)
        Dim book = NewBook()
        book.SchemaSerializationMode = mode
        Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, book)
        ' The stream must be rewound, or Deserialize would start reading at the end.
        stream.Position = 0
        Dim back = CType(formatter.Deserialize(stream), Contact_bookDataSet)
        Assert.Equal(Dump(book), Dump(back))
        Assert.Equal("0700 222", back.Contacts.FindByID(-2).Mobile_no)
    End Sub

    <Fact>
    Public Sub DescribesSchemaOnceToXmlContract()
        Dim schemas As New XmlSchemaSet()
        Dim type = Contact_bookDataSet.GetTypedDataSetSchema(schemas)
        ' A repeated call must not add a second schema, which the count of 1 checks.
        Contact_bookDataSet.GetTypedDataSetSchema(schemas)
        Dim tableType = Contact_bookDataSet.ContactsDataTable.GetTypedTableSchema(schemas)

        Assert.Equal(1, schemas.Count)
        Assert.True(schemas.Contains("http://tempuri.org/Contact_bookDataSet.xsd"))
        ' The data set's type is a sequence holding one xs:any element that points at the data
        ' set's namespace.
        Dim any = Assert.IsType(Of XmlSchemaAny)(Assert.Single(CType(type.Particle, XmlSchemaSequence).Items))
        Assert.Equal("http://tempuri.org/Contact_bookDataSet.xsd", any.Namespace)
        Dim tableTypeName = tableType.Attributes.Cast(Of XmlSchemaAttribute)().Single(Function(a) a.Name = "tableTypeName")
        ' The table type records its class name in the fixed tableTypeName attribute.
        Assert.Equal("ContactsDataTable", tableTypeName.FixedValue)
    End Sub

    <Fact>
    Public Sub RemovingTheTableClearsContacts()
        Dim book = NewBook()
        book.Tables.Remove(book.Contacts)
        ' Once the table leaves Tables, the typed Contacts property returns Nothing instead of a
        ' stale table.
        Assert.Null(book.Contacts)
    End Sub

End Class
