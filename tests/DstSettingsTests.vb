Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports Xunit

Public Class DstSettingsTests

    Private Const SettingsNamespace As String = "http://tempuri.org/dstSettings.xsd"

    ''' <summary>
    ''' Builds the two fixed rows that AssertFilled expects, so serialization and copy tests can
    ''' compare against a known order.
    ''' </summary>
    Private Shared Function Filled() As dstSettings
        Dim ds As New dstSettings()
        ds.dstTable.AdddstTableRow("a", "mail.example.org", "t1")
        ds.dstTable.AdddstTableRow("b", "smtp.example.net", "t2")
        Return ds
    End Function

    Private Shared Function Text(row As dstSettings.dstTableRow) As String
        ' Only TEST is null-checked; Column1 or ServerName being null would throw here rather than
        ' format.
        Return row.Column1 & "|" & row.ServerName & "|" & If(row.IsTESTNull(), "<null>", row.TEST)
    End Function

    Private Shared Sub AssertFilled(ds As dstSettings)
        Assert.Equal(2, ds.dstTable.Count)
        Assert.Equal("a|mail.example.org|t1", Text(ds.dstTable(0)))
        Assert.Equal("b|smtp.example.net|t2", Text(ds.dstTable(1)))
    End Sub

    <Fact>
    Public Sub KeepsRowsInMemory()
        Dim table = New dstSettings().dstTable
        Dim first = table.AdddstTableRow("a", "mail.example.org", "t1")
        ' NewdstTableRow gives a detached row that is filled field by field and only counts once
        ' passed to AdddstTableRow.
        Dim second = table.NewdstTableRow()
        second.Column1 = "b"
        second.ServerName = "smtp.example.net"
        second.TEST = "t2"
        table.AdddstTableRow(second)

        Assert.Equal(2, table.Count)
        Assert.Same(first, table(0))
        Assert.Equal("b|smtp.example.net|t2", Text(table(1)))
        Dim names As New List(Of String)
        For Each row As dstSettings.dstTableRow In table
            names.Add(row.ServerName)
        Next
        Assert.Equal({"mail.example.org", "smtp.example.net"}, names)

        ' Removing the first row shifts the remaining one down, so the same instance is now found
        ' at index 0.
        table.RemovedstTableRow(first)
        Assert.Equal(1, table.Count)
        Assert.Same(second, table(0))
    End Sub

    <Fact>
    Public Sub NullFieldsAreMarkedAndThrowWhenRead()
        Dim row = New dstSettings().dstTable.AdddstTableRow("a", "b", "c")
        ' Each tuple pairs a column name with its null setter and its typed getter, so the loop
        ' can test all three columns the same way.
        Dim fields = {
            ("Column1", New Action(AddressOf row.SetColumn1Null), New Func(Of Object)(Function() row.Column1)),
            ("ServerName", New Action(AddressOf row.SetServerNameNull), New Func(Of Object)(Function() row.ServerName)),
            ("TEST", New Action(AddressOf row.SetTESTNull), New Func(Of Object)(Function() row.TEST))}
        Dim nulls = Function() {row.IsColumn1Null(), row.IsServerNameNull(), row.IsTESTNull()}
        Assert.Equal({False, False, False}, nulls())

        For i = 0 To fields.Length - 1
            ' The loop variable is copied so the lambda below compares against this pass's index.
            Dim last = i
            fields(i).Item2()
            ' Nulls accumulate in column order: after pass i=1, Column1 and ServerName are null,
            ' so the expected flags are {True, True, False}.
            Assert.Equal(Enumerable.Range(0, 3).Select(Function(j) j <= last), nulls())
            ' Reading a column that was set null raises StrongTypingException, whose message names
            ' the column and the table.
            Dim e = Assert.Throws(Of StrongTypingException)(fields(i).Item3)
            Assert.Equal("The value for column '" & fields(i).Item1 & "' in table 'dstTable' is DBNull.", e.Message)
        Next
    End Sub

    <Theory>
    <InlineData(XmlWriteMode.WriteSchema)>
    <InlineData(XmlWriteMode.IgnoreSchema)>
    Public Sub SavesAndLoadsAnXmlFile(mode As XmlWriteMode)
        Dim path = IO.Path.GetTempFileName()
        Try
            Dim ds = Filled()
            ' The second row's TEST is nulled so the round trip must bring the null back, with and
            ' without a stored schema.
            ds.dstTable(1).SetTESTNull()
            ds.WriteXml(path, mode)

            Dim loaded As New dstSettings()
            loaded.ReadXml(path)
            Assert.Equal(2, loaded.dstTable.Count)
            Assert.Equal("a|mail.example.org|t1", Text(loaded.dstTable(0)))
            Assert.Equal("b|smtp.example.net|<null>", Text(loaded.dstTable(1)))
        Finally
            ' The temp file is removed even when an assertion fails.
            File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub PassesThroughXmlSerializer()
        Dim serializer As New XmlSerializer(GetType(dstSettings))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, Filled())
        AssertFilled(CType(serializer.Deserialize(New StringReader(writer.ToString())), dstSettings))
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub PassesThroughBinaryFormatter(mode As SchemaSerializationMode)
        Dim ds = Filled()
        ' Binary serialization is checked both with and without the schema embedded, and both must
        ' restore the same rows.
        ds.SchemaSerializationMode = mode
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        stream.Position = 0
        AssertFilled(CType(formatter.Deserialize(stream), dstSettings))
    End Sub

    <Fact>
    Public Sub DescribesItsSchemaOnce()
        Dim xs As New XmlSchemaSet()
        dstSettings.GetTypedDataSetSchema(xs)
        ' The table schema is requested into the same set as the dataset schema; the count of 1
        ' checks that it is not added a second time.
        Dim tableType = dstSettings.dstTableDataTable.GetTypedTableSchema(xs)

        Assert.Equal(1, xs.Count)
        xs.Compile()
        Assert.True(xs.GlobalElements.Contains(New XmlQualifiedName("dstSettings", SettingsNamespace)))
        ' The table type carries fixed attributes giving the schema namespace and the typed table
        ' name.
        Dim attributes = tableType.Attributes.Cast(Of XmlSchemaAttribute)().Select(Function(a) a.Name & "=" & a.FixedValue)
        Assert.Equal({"namespace=" & SettingsNamespace, "tableTypeName=dstTableDataTable"}, attributes)
    End Sub

    <Fact>
    Public Sub CopiesKeepTheTypedTable()
        Dim ds = Filled()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone keeps the structure and schema mode but no rows, and the cloned table must still
        ' create typed rows.
        Dim clone = CType(ds.Clone(), dstSettings)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        Assert.Equal(0, clone.dstTable.Count)
        clone.dstTable.AdddstTableRow("c", "d", "e")
        Assert.Equal("c|d|e", Text(clone.dstTable(0)))

        Dim tableClone = CType(ds.dstTable.Clone(), dstSettings.dstTableDataTable)
        Assert.Equal("c|d|e", Text(tableClone.AdddstTableRow("c", "d", "e")))

        ' Copy carries the rows across, and the original is checked afterwards to show copying
        ' leaves it unchanged.
        AssertFilled(CType(ds.Copy(), dstSettings))
        AssertFilled(ds)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim table = New dstSettings().dstTable
        Dim seen As New List(Of String)
        Dim rows As New List(Of dstSettings.dstTableRow)
        ' Builds a handler that logs the given event name with the row action and records which
        ' row it received.
        Dim record = Function(name As String) New dstSettings.dstTableRowChangeEventHandler(
            Sub(sender, e)
                seen.Add(name & " " & e.Action.ToString())
                rows.Add(e.Row)
            End Sub)
        AddHandler table.dstTableRowChanging, record("Changing")
        AddHandler table.dstTableRowChanged, record("Changed")
        AddHandler table.dstTableRowDeleting, record("Deleting")
        AddHandler table.dstTableRowDeleted, record("Deleted")

        Dim row = table.AdddstTableRow("a", "b", "c")
        row.ServerName = "mail.example.org"
        row.Delete()

        ' Adding, editing one field and deleting each raise a Changing event before the matching
        ' Changed or Deleted one.
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub
End Class
