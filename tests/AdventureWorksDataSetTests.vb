''' <summary>
''' Tests the typed contact dataset's column rules, its two ways of adding rows, its typed change
''' and delete events, its cloning, and its XML and binary round trips. Filled builds a two-contact
''' fixture whose second contact has no Email. After each serialization round trip, AssertContacts
''' checks the data that fixture holds, so both helpers must change together. XmlRoundTrip drives
''' XmlSerializer for either the whole dataset or the table alone. Each test creates its own
''' dataset, so no state is shared between tests.
''' </summary>
Public Class AdventureWorksDataSetTests

    Private Shared Function Filled() As AdventureWorksDataSet
        Dim ds As New AdventureWorksDataSet()
        ' The first contact fills all six columns so that AssertContacts can compare its whole
        ' ItemArray.
        ds.AdventureWorksDataSetTable.AddAdventureWorksDataSetTableRow("1001", "ACC-1", "Ann", "Lee", "ann@example.com", "Customer")
        ' Nothing for Email is accepted because that column allows null, unlike FIRST.
        ds.AdventureWorksDataSetTable.AddAdventureWorksDataSetTableRow("1002", "ACC-2", "Bo", "Chen", Nothing, "Vendor")
        Return ds
    End Function

    Private Shared Sub AssertContacts(table As AdventureWorksDataSetTableDataTable)
        Assert.Equal(2, table.Count)
        ' ItemArray comes back in column order, NUMBER through TYPE, so this also checks that
        ' column order survived the round trip.
        Assert.Equal({"1001", "ACC-1", "Ann", "Lee", "ann@example.com", "Customer"}, table(0).ItemArray)
        Assert.Equal("Chen", table(1).LAST)
        Assert.True(table(1).IsEmailNull())
    End Sub

    Private Shared Function XmlRoundTrip(Of T)(value As T) As T
        ' The same serializer instance writes and reads, so the type it expects on reading matches
        ' the one it wrote.
        Dim serializer As New XmlSerializer(GetType(T))
        Dim text As New StringWriter()
        serializer.Serialize(text, value)
        Return CType(serializer.Deserialize(New StringReader(text.ToString())), T)
    End Function

    <Fact>
    Public Sub NewDataSetHasTypedTableWithItsRules()
        Dim table = New AdventureWorksDataSet().AdventureWorksDataSetTable
        Assert.Equal({"NUMBER", "Account", "FIRST", "LAST", "Email", "TYPE"}, table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
        Assert.All(table.Columns.Cast(Of DataColumn), Sub(c) Assert.Equal(GetType(String), c.DataType))
        ' A null FIRST is refused with NoNullAllowedException, while a null Email is accepted
        ' below.
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddAdventureWorksDataSetTableRow("1", "A", Nothing, "L", "e", "T"))
        ' The test expects a 16-character NUMBER to be refused with ArgumentException.
        Assert.Throws(Of ArgumentException)(Sub() table.AddAdventureWorksDataSetTableRow(New String("9"c, 16), "A", "F", "L", "e", "T"))
        table.AddAdventureWorksDataSetTableRow("1", "A", "F", "L", Nothing, "T")
        Assert.Equal(1, table.Count)
    End Sub

    <Fact>
    Public Sub RowsAddedBothWaysReadBackTyped()
        Dim table = New AdventureWorksDataSet().AdventureWorksDataSetTable
        table.AddAdventureWorksDataSetTableRow("1001", "ACC-1", "Ann", "Lee", "ann@example.com", "Customer")
        Dim row = table.NewAdventureWorksDataSetTableRow()
        ' Email is never assigned here, so it stays null, which the checks after the loop rely on.
        row.NUMBER = "1002" : row.Account = "ACC-2" : row.FIRST = "Bo" : row.LAST = "Chen" : row.TYPE = "Vendor"
        table.AddAdventureWorksDataSetTableRow(row)
        Assert.Equal(2, table.Count)
        ' Adding a row built by NewAdventureWorksDataSetTableRow inserts that same object rather
        ' than a copy of its values.
        Assert.Same(row, table(1))
        Dim read As New List(Of String)
        For Each r As AdventureWorksDataSetTableRow In table
            read.Add(String.Join(" ", r.NUMBER, r.Account, r.FIRST, r.LAST, r.TYPE))
        Next
        Assert.Equal({"1001 ACC-1 Ann Lee Customer", "1002 ACC-2 Bo Chen Vendor"}, read)
        Assert.Equal("ann@example.com", table(0).Email)
        Assert.True(row.IsEmailNull())
        ' Reading the typed Email property of a null field throws StrongTypingException, so
        ' callers must test IsEmailNull first.
        Assert.Throws(Of StrongTypingException)(Sub() row.Email.ToString())
        table(0).SetEmailNull()
        Assert.True(table(0).IsEmailNull())
    End Sub

    <Fact>
    Public Sub ChangeAndDeleteRaiseTypedEvents()
        Dim table = Filled().AdventureWorksDataSetTable
        Dim other = table(1)
        table.RemoveAdventureWorksDataSetTableRow(other)
        Assert.Equal(1, table.Count)
        ' Removing a row detaches it, so only one row stays in the table.
        Assert.Equal(DataRowState.Detached, other.RowState)
        Dim row = table(0)
        ' AcceptChanges makes the row Unchanged, so the edit below is a Change and Delete marks
        ' the row deleted.
        row.AcceptChanges()
        Dim seen As New List(Of String)
        ' Each handler records its label, the action and whether the event carried the same row
        ' object, for example "Changed Change True".
        Dim record = Function(name As String) New AdventureWorksDataSetTableRowChangeEventHandler(
            Sub(sender, e) seen.Add($"{name} {e.Action} {e.Row Is row}"))
        AddHandler table.AdventureWorksDataSetTableRowChanging, record("Changing")
        AddHandler table.AdventureWorksDataSetTableRowChanged, record("Changed")
        AddHandler table.AdventureWorksDataSetTableRowDeleting, record("Deleting")
        AddHandler table.AdventureWorksDataSetTableRowDeleted, record("Deleted")
        row.LAST = "Park"
        row.Delete()
        Assert.Equal({"Changing Change True", "Changed Change True", "Deleting Delete True", "Deleted Delete True"}, seen)
    End Sub

    <Fact>
    Public Sub CloneKeepsTypedTableWithoutRows()
        Dim ds = Filled()
        Dim tableCopy = Assert.IsType(Of AdventureWorksDataSetTableDataTable)(ds.AdventureWorksDataSetTable.Clone())
        ' The clone's typed column accessor must point to the clone's own Email column, not the
        ' source's.
        Assert.Same(tableCopy.Columns("Email"), tableCopy.EmailColumn)
        Assert.Equal(0, tableCopy.Count)
        Dim copy = Assert.IsType(Of AdventureWorksDataSet)(ds.Clone())
        Assert.Same(copy.Tables("AdventureWorksDataSetTable"), copy.AdventureWorksDataSetTable)
        Assert.Same(copy.AdventureWorksDataSetTable.Columns("Email"), copy.AdventureWorksDataSetTable.EmailColumn)
        Assert.Equal(6, copy.AdventureWorksDataSetTable.Columns.Count)
        Assert.Equal(0, copy.AdventureWorksDataSetTable.Count)
    End Sub

    <Fact>
    Public Sub XmlRoundTripsKeepRows()
        Dim ds = Filled()
        Dim xml As New StringWriter()
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim back As New AdventureWorksDataSet()
        back.ReadXml(New StringReader(xml.ToString()))
        AssertContacts(back.AdventureWorksDataSetTable)
        AssertContacts(XmlRoundTrip(ds).AdventureWorksDataSetTable)
        AssertContacts(XmlRoundTrip(ds.AdventureWorksDataSetTable))
        ' Excluding the schema from serialization must still restore both rows through the typed
        ' class.
        ds.SchemaSerializationMode = System.Data.SchemaSerializationMode.ExcludeSchema
        AssertContacts(XmlRoundTrip(ds).AdventureWorksDataSetTable)
    End Sub

    <Fact>
    Public Sub BinaryFormatterRoundTripKeepsTypedRows()
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, Filled())
        ' The stream must be rewound, or Deserialize would start reading at its end.
        stream.Position = 0
        AssertContacts(Assert.IsType(Of AdventureWorksDataSet)(formatter.Deserialize(stream)).AdventureWorksDataSetTable)
    End Sub
End Class
