''' <summary>
''' Checks each typed data set's table adapter in two ways: a batch Update of a typed table's added,
''' changed and deleted row, and the adapter's own Insert, Update and Delete calls. Each step must
''' report one affected row and is checked by reading the stored values back through GetData.
''' Changed values are the column names with a single quote added, such as hostname' for hostname.
''' </summary>
Public Class TableAdapterTests
    Inherits DatabaseTest

    <Theory>
    <InlineData(GetType(cstrikeDataSet), GetType(cstrikeDataSetTableAdapters.cstrikeTableAdapter))>
    <InlineData(GetType(dodsDataSet), GetType(dodsDataSetTableAdapters.dodsTableAdapter))>
    <InlineData(GetType(hl2mpDataSet), GetType(hl2mpDataSetTableAdapters.hl2mpTableAdapter))>
    Public Sub RowsAddedChangedAndDeletedInTheTypedTableAreSaved(dataSetType As Type, adapterType As Type)
        Dim table As DataTable = CType(Activator.CreateInstance(dataSetType), DataSet).Tables(0)
        Dim adapter As Object = Activator.CreateInstance(adapterType)

        CallByName(table, "Add" & table.TableName & "Row", CallType.Method, Values(table, ""))
        Assert.Equal(1, adapter.Update(table))
        Assert.Equal(Values(table, ""), StoredValues(adapter))

        adapter.Fill(table)
        ' Nothing in the id slot leaves the row's id unchanged, while every other column gets its
        ' changed value.
        table.Rows(0).ItemArray = {Nothing}.Concat(Values(table, "'")).ToArray()
        Assert.Equal(1, adapter.Update(table))
        Assert.Equal(Values(table, "'"), StoredValues(adapter))

        table.Rows(0).Delete()
        Assert.Equal(1, adapter.Update(table))
        Assert.Equal(0, adapter.GetData().Rows.Count)
    End Sub

    <Theory>
    <InlineData(GetType(cstrikeDataSet), GetType(cstrikeDataSetTableAdapters.cstrikeTableAdapter))>
    <InlineData(GetType(dodsDataSet), GetType(dodsDataSetTableAdapters.dodsTableAdapter))>
    <InlineData(GetType(hl2mpDataSet), GetType(hl2mpDataSetTableAdapters.hl2mpTableAdapter))>
    Public Sub InsertUpdateAndDeleteCallsStoreChangeAndRemoveARow(dataSetType As Type, adapterType As Type)
        Dim table As DataTable = CType(Activator.CreateInstance(dataSetType), DataSet).Tables(0)
        Dim adapter As Object = Activator.CreateInstance(adapterType)

        Assert.Equal(1, CallByName(adapter, "Insert", CallType.Method, Values(table, "")))
        Assert.Equal(Values(table, ""), StoredValues(adapter))
        ' Insert returns only a count, so the new row's id is read from the stored row.
        Dim id As Integer = adapter.GetData().Rows(0)("id")

        ' The changed values come first and the id of the row to change comes last.
        Assert.Equal(1, CallByName(adapter, "Update", CallType.Method, Values(table, "'").Concat({id}).ToArray()))
        Assert.Equal(Values(table, "'"), StoredValues(adapter))

        Assert.Equal(1, adapter.Delete(id))
        Assert.Equal(0, adapter.GetData().Rows.Count)
    End Sub
End Class
