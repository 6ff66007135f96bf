' Fills an AdventureWorksDataSet from a CSV file of contacts (NUMBER,Account,FIRST,LAST,Email,TYPE),
' saves it with its schema as XML, reads that file into a new dataset and prints each contact.
Module Program
    Sub Main(args As String())
        Dim contacts As New AdventureWorksDataSet()
        Dim lineNumber = 0
        For Each line In File.ReadLines(args(0))
            lineNumber += 1
            Dim fields = line.Split(","c).Select(Function(field) If(field = "", Nothing, field)).ToArray()
            Try
                contacts.AdventureWorksDataSetTable.AddAdventureWorksDataSetTableRow(fields(0), fields(1), fields(2), fields(3), fields(4), fields(5))
            Catch refused As Exception When TypeOf refused Is DataException OrElse TypeOf refused Is ArgumentException
                Console.Error.WriteLine($"line {lineNumber} skipped: {refused.Message}")
            End Try
        Next
        contacts.WriteXml(args(1), XmlWriteMode.WriteSchema)

        Dim readBack As New AdventureWorksDataSet()
        readBack.ReadXml(args(1))
        For Each contact As AdventureWorksDataSet.AdventureWorksDataSetTableRow In readBack.AdventureWorksDataSetTable
            Console.WriteLine($"{contact.NUMBER}, {contact.FIRST} {contact.LAST}, {contact.TYPE}, {If(contact.IsEmailNull(), "(no email)", contact.Email)}")
        Next
    End Sub
End Module
