''' <summary>
''' Checks the cstrike table's rules: a field given Nothing in Insert is stored as null and its
''' typed property throws, and a value over 100 characters is refused in the row. Deleting or
''' updating a row that is not stored changes nothing or throws a concurrency error.
''' </summary>
Public Class RuleTests
    Inherits DatabaseTest

    <Fact>
    Public Sub FieldsLeftNothingAreStoredAsNullAndValuesLongerThanTheColumnAreRefused()
        Dim adapter As New cstrikeDataSetTableAdapters.cstrikeTableAdapter
        ' An upper bound of Count - 2 gives one field for each column but id, all Nothing except
        ' hostname.
        Dim fields(adapter.GetData().Columns.Count - 2) As Object
        fields(0) = "host"
        CallByName(adapter, "Insert", CallType.Method, fields)

        Dim row As cstrikeDataSet.cstrikeRow = adapter.GetData().Single()
        Assert.Equal("host", row.hostname)
        Assert.True(row.Isrcon_passwordNull())
        Assert.Throws(Of StrongTypingException)(Function() row.rcon_password)
        Assert.Throws(Of ArgumentException)(Sub() row.rcon_password = New String("x"c, 101))
    End Sub

    <Fact>
    Public Sub ChangesToRowsThatAreNotInTheDatabaseAreRefused()
        Dim adapter As New cstrikeDataSetTableAdapters.cstrikeTableAdapter
        Assert.Equal(0, adapter.Delete(1))

        Dim table As cstrikeDataSet.cstrikeDataTable = adapter.GetData()
        table.AddcstrikeRow(table.NewcstrikeRow())
        adapter.Update(table)
        adapter.Fill(table)
        adapter.Delete(table(0).id)
        table(0).hostname = "changed"
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(table))
    End Sub
End Class
