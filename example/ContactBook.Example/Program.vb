''' <summary>
''' Builds a three-contact book in memory, changes Bob's email, clears his landline and removes Cy.
''' It then writes the set with its schema to the XML file named by the first argument, or
''' contacts.xml, and reads it into a fresh set. Finally it prints each of the two remaining
''' contacts.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim path = If(args.Length > 0, args(0), "contacts.xml")

        Dim book As New Contact_bookDataSet()
        book.Contacts.AddContactsRow("Ann Lee", "ann@example.org", "1 High St", "0700 111", "020 111")
        book.Contacts.AddContactsRow("Bob Ray", "bob@example.org", "2 Low Rd", "0700 222", "020 222")
        book.Contacts.AddContactsRow("Cy Moss", "cy@example.org", "3 Mill Ln", "0700 333", Nothing)

        ' IDs are assigned counting down from -1 in order of adding, so -2 is the second row, Bob,
        ' and -3 is Cy.
        Dim bob = book.Contacts.FindByID(-2)
        bob.Email = "bob.ray@example.org"
        bob.SetLandlineNull()
        Console.WriteLine($"Found {bob.Name} (ID {bob.ID}): email now {bob.Email}, landline cleared: {bob.IsLandlineNull()}")

        book.Contacts.RemoveContactsRow(book.Contacts.FindByID(-3))

        book.WriteXml(path, XmlWriteMode.WriteSchema)
        Dim loaded As New Contact_bookDataSet()
        loaded.ReadXml(path)
        Console.WriteLine($"Read {loaded.Contacts.Count} contacts back from {path}:")
        For Each contact In loaded.Contacts
            ' Landline is checked for null first, because reading a null typed column throws
            ' StrongTypingException.
            Dim landline = If(contact.IsLandlineNull(), "(none)", contact.Landline)
            Console.WriteLine($"  {contact.ID}: {contact.Name}, {contact.Email}, {contact.Address}, mobile {contact.Mobile_no}, landline {landline}")
        Next
    End Sub
End Module
