''' <summary>
''' Tests the typed data set's Data table: how row IDs are assigned, looking rows up and removing
''' them, the unique ID rule, the getter for a DBNull field, and an XML round trip that must keep
''' every column.
''' </summary>
Public Class APODataSetTests

    <Fact>
    Public Sub TableNumbersIdsFindsAndRemovesRowsAndRejectsADuplicateId()
        Dim table As APODataSet.DataDataTable = New APODataSet().Data
        Dim first As APODataSet.DataRow = table.AddDataRow("example.com", "alice", "pw1", "notes", "me")
        Dim second As APODataSet.DataRow = table.AddDataRow("example.org", "bob", "pw2", "notes", "me")
        ' IDs run down from -1 by one for each added row, so the second row gets -2.
        Assert.Equal(-1, first.ID)
        Assert.Equal(-2, second.ID)
        Assert.Same(second, table.FindByID(-2))

        table.RemoveDataRow(second)
        ' A lookup of a removed ID returns Nothing rather than throwing.
        Assert.Null(table.FindByID(-2))
        Assert.Equal(1, table.Count)

        ' NewDataRow makes a row that is not yet in the table; giving it the ID of a row that is
        ' still there makes the add fail.
        Dim duplicate As APODataSet.DataRow = table.NewDataRow()
        duplicate.ID = -1
        Assert.Throws(Of ConstraintException)(Sub() table.AddDataRow(duplicate))
    End Sub

    <Fact>
    Public Sub DbNullFieldGetterThrowsStrongTypingException()
        ' Passing Nothing for notes and the last field stores DBNull.
        Dim row As APODataSet.DataRow = New APODataSet().Data.AddDataRow("example.com", "alice", "pw", Nothing, Nothing)
        ' IsNotesNull must be checked before reading Notes, because the getter throws on DBNull
        ' instead of returning Nothing.
        Assert.True(row.IsNotesNull())
        Dim e As StrongTypingException = Assert.Throws(Of StrongTypingException)(Function() row.Notes)
        Assert.Equal("The value for column 'Notes' in table 'Data' is DBNull.", e.Message)
    End Sub

    <Fact>
    Public Sub XmlSerializationBringsTheTableBackWhole()
        Dim data As New APODataSet()
        data.Data.AddDataRow("example.com", "alice", "pw1", "first", "me")
        data.Data.AddDataRow("example.org", "bob", "pw2", Nothing, "me")
        Dim serializer As New XmlSerializer(GetType(APODataSet))
        Dim xml As New StringWriter()
        serializer.Serialize(xml, data)

        Dim copy As APODataSet = CType(serializer.Deserialize(New StringReader(xml.ToString())), APODataSet)
        Assert.Equal(2, copy.Data.Count)
        ' Finding ID -2 in the copy shows the IDs come back as they were, not numbered again.
        Assert.Equal("bob", copy.Data.FindByID(-2).Username)
        Assert.True(copy.Data.FindByID(-2).IsNotesNull())
        ' Comparing ItemArray checks every column of the first row at once.
        Assert.Equal(data.Data(0).ItemArray, copy.Data(0).ItemArray)
    End Sub

End Class
