''' <summary>
''' Exercises a typed employee dataset: adding and enumerating rows, column length limits, null
''' fields, row events, and round trips through XML, XmlSerializer, BinaryFormatter, Clone and Copy.
''' Filled builds a two-row fixture whose second row has a null home phone. AssertEmployees checks a
''' result against exactly that fixture, so every round-trip test compares back to what Filled put
''' in. Each test builds its own dataset, so no state is shared between tests.
''' </summary>
Public Class NorthwindDataSetTests

    Private Shared Function Filled() As NorthwindDataSet
        Dim ds As New NorthwindDataSet()
        ds.NorthwindDataSetTable.AddNorthwindDataSetTableRow("Davolio", "Nancy", "(206) 555-9857")
        ' The phone is stored by the add and then replaced with null on the returned row, giving
        ' AssertEmployees a null field to check after each round trip.
        ds.NorthwindDataSetTable.AddNorthwindDataSetTableRow("Fuller", "Andrew", "(206) 555-9482").SetHomePhoneNull()
        Return ds
    End Function

    Private Shared Sub AssertEmployees(table As NorthwindDataSet.NorthwindDataSetTableDataTable)
        Assert.Equal(2, table.Count)
        Assert.Equal("Davolio", table(0).LastName)
        Assert.Equal("(206) 555-9857", table(0).HomePhone)
        Assert.Equal("Andrew", table(1).FirstName)
        Assert.True(table(1).IsHomePhoneNull())
    End Sub

    <Fact>
    Public Sub FillAndReadEmployees()
        Dim table = New NorthwindDataSet().NorthwindDataSetTable
        table.AddNorthwindDataSetTableRow("Davolio", "Nancy", "(206) 555-9857")
        ' A row from NewNorthwindDataSetTableRow is detached and not counted until the overload
        ' taking a row adds it. That is why table(1) must be this same instance.
        Dim row = table.NewNorthwindDataSetTableRow()
        row.LastName = "Fuller"
        row.FirstName = "Andrew"
        row.HomePhone = "(206) 555-9482"
        table.AddNorthwindDataSetTableRow(row)

        Assert.Equal(2, table.Count)
        Assert.Equal({"Davolio", "Nancy", "(206) 555-9857"}, {table(0).LastName, table(0).FirstName, table(0).HomePhone})
        Assert.Same(row, table(1))
        Dim seen As New List(Of NorthwindDataSet.NorthwindDataSetTableRow)
        ' Enumerating the table must yield typed rows in insertion order, matching the indexer.
        For Each employee As NorthwindDataSet.NorthwindDataSetTableRow In table
            seen.Add(employee)
        Next
        Assert.Equal({table(0), row}, seen)
    End Sub

    <Fact>
    Public Sub ValuesLongerThanTheirColumnAreRefused()
        Dim table = Filled().NorthwindDataSetTable
        Dim row = table(0)
        ' Values exactly at the limits, 20, 10 and 24 characters, must be accepted. One character
        ' more must be refused below.
        row.LastName = New String("L"c, 20)
        row.FirstName = New String("F"c, 10)
        row.HomePhone = New String("9"c, 24)

        Assert.Throws(Of ArgumentException)(Sub() row.LastName = New String("L"c, 21))
        Assert.Throws(Of ArgumentException)(Sub() row.FirstName = New String("F"c, 11))
        ' A too-long phone inside the add call must fail without leaving a partial row, so the
        ' count stays 2.
        Assert.Throws(Of ArgumentException)(Sub() table.AddNorthwindDataSetTableRow("Leverling", "Janet", New String("9"c, 25)))
        Assert.Equal(2, table.Count)
        ' Refused assignments leave the previous accepted values in place.
        Assert.Equal(New String("L"c, 20), row.LastName)
        Assert.Equal(New String("F"c, 10), row.FirstName)
    End Sub

    <Fact>
    Public Sub EmptyFieldsAreNullAndTheirTypedPropertiesThrow()
        Dim row = New NorthwindDataSet().NorthwindDataSetTable.AddNorthwindDataSetTableRow("Davolio", "Nancy", "(206) 555-9857")
        ' After the Set...Null calls the Is...Null checks report true. The typed getters then
        ' throw StrongTypingException naming the column in quotes instead of returning a value.
        row.SetLastNameNull()
        row.SetFirstNameNull()
        row.SetHomePhoneNull()

        Assert.True(row.IsLastNameNull() AndAlso row.IsFirstNameNull() AndAlso row.IsHomePhoneNull())
        Assert.Contains("'LastName'", Assert.Throws(Of StrongTypingException)(Function() row.LastName).Message)
        Assert.Contains("'FirstName'", Assert.Throws(Of StrongTypingException)(Function() row.FirstName).Message)
        Assert.Contains("'HomePhone'", Assert.Throws(Of StrongTypingException)(Function() row.HomePhone).Message)
    End Sub

    <Fact>
    Public Sub EditAndRemoveRaiseTypedEvents()
        Dim table = New NorthwindDataSet().NorthwindDataSetTable
        Dim seen As New List(Of String)
        Dim rows As New List(Of NorthwindDataSet.NorthwindDataSetTableRow)
        Dim record = Sub(name As String, e As NorthwindDataSet.NorthwindDataSetTableRowChangeEvent)
                         seen.Add(name & " " & e.Action.ToString())
                         rows.Add(e.Row)
                     End Sub
        AddHandler table.NorthwindDataSetTableRowChanging, Sub(sender, e) record("Changing", e)
        AddHandler table.NorthwindDataSetTableRowChanged, Sub(sender, e) record("Changed", e)
        AddHandler table.NorthwindDataSetTableRowDeleting, Sub(sender, e) record("Deleting", e)
        AddHandler table.NorthwindDataSetTableRowDeleted, Sub(sender, e) record("Deleted", e)

        ' Expected order: the add raises Changing and Changed with Add. A plain property set
        ' raises Change. The removal raises Deleting and Deleted with Delete, and every event
        ' carries this same row.
        Dim row = table.AddNorthwindDataSetTableRow("Davolio", "Nancy", "(206) 555-9857")
        row.LastName = "Peacock"
        table.RemoveNorthwindDataSetTableRow(row)

        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(row, r))
        Assert.Equal(0, table.Count)
    End Sub

    <Fact>
    Public Sub SaveAndLoadXml()
        Dim xml As New StringWriter()
        ' The schema is written inline with the data. A fresh typed dataset must read back the
        ' same two rows, including the null phone.
        Filled().WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim loaded As New NorthwindDataSet()
        loaded.ReadXml(New StringReader(xml.ToString()))
        AssertEmployees(loaded.NorthwindDataSetTable)
    End Sub

    ''' <summary>
    ''' Serializes to text and back with one serializer. It is used both for the whole dataset and
    ''' for the table on its own.
    ''' </summary>
    Private Shared Function ThroughXmlSerializer(Of T)(value As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Dim text As New StringWriter()
        serializer.Serialize(text, value)
        Return CType(serializer.Deserialize(New StringReader(text.ToString())), T)
    End Function

    <Fact>
    Public Sub XmlSerializerGivesTypedDataBack()
        AssertEmployees(ThroughXmlSerializer(Filled()).NorthwindDataSetTable)
        AssertEmployees(ThroughXmlSerializer(Filled().NorthwindDataSetTable))
    End Sub

    Private Shared Function ThroughBinaryFormatter(ds As NorthwindDataSet) As NorthwindDataSet
        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        ' Rewinding is required, or Deserialize would start reading at the end of the stream.
        stream.Position = 0
        Return CType(formatter.Deserialize(stream), NorthwindDataSet)
    End Function

    <Fact>
    Public Sub BinaryFormatterGivesTypedDataBack()
        AssertEmployees(ThroughBinaryFormatter(Filled()).NorthwindDataSetTable)
        Dim binary = Filled()
        ' The second pass leaves the schema out and uses the binary remoting format. The typed
        ' class must still rebuild its table and rows.
        binary.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        binary.RemotingFormat = SerializationFormat.Binary
        AssertEmployees(ThroughBinaryFormatter(binary).NorthwindDataSetTable)
    End Sub

    <Fact>
    Public Sub CloneAndCopyStayTyped()
        Dim ds = Filled()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone must return the typed class with no rows, carry over SchemaSerializationMode, and
        ' leave a typed table that accepts new rows.
        Dim clone = Assert.IsType(Of NorthwindDataSet)(ds.Clone())
        Assert.Equal(0, clone.NorthwindDataSetTable.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        clone.NorthwindDataSetTable.AddNorthwindDataSetTableRow("Leverling", "Janet", "(206) 555-3412")
        Assert.Equal("Janet", clone.NorthwindDataSetTable(0).FirstName)

        ' Copy keeps the rows, and both the dataset-level and table-level copies must keep their
        ' typed classes.
        AssertEmployees(Assert.IsType(Of NorthwindDataSet)(ds.Copy()).NorthwindDataSetTable)
        AssertEmployees(Assert.IsType(Of NorthwindDataSet.NorthwindDataSetTableDataTable)(ds.NorthwindDataSetTable.Copy()))
    End Sub
End Class
