''' <summary>
''' Round-trips each typed data set through BinaryFormatter and checks three things: the copy is the
''' typed class again, its typed table property is the very table in Tables(0), and its one row
''' keeps its values. Each value is its column's name, so the row's property of that name must
''' return it.
''' </summary>
Public Class DataSetTests

    <Theory>
    <InlineData(GetType(cstrikeDataSet))>
    <InlineData(GetType(dodsDataSet))>
    <InlineData(GetType(hl2mpDataSet))>
    Public Sub TypedDataSetReadBackFromItsSerializedFormHoldsItsTypedTableAndRows(dataSetType As Type)
        Dim data As DataSet = Activator.CreateInstance(dataSetType)
        Dim table As DataTable = data.Tables(0)
        CallByName(table, "Add" & table.TableName & "Row", CallType.Method, Values(table, ""))

        Dim stream As New MemoryStream
        Dim formatter As New BinaryFormatter
        formatter.Serialize(stream, data)
        stream.Position = 0
        Dim copy As DataSet = formatter.Deserialize(stream)

        Dim typedTable As Object = CallByName(copy, table.TableName, CallType.Get)
        Assert.IsType(dataSetType, copy)
        Assert.IsType(table.GetType(), typedTable)
        Assert.Same(copy.Tables(0), typedTable)
        Dim row As DataRow = typedTable.Rows(0)
        Assert.Equal(Values(table, ""), Values(table, "").Select(Function(name) CallByName(row, name, CallType.Get)))
    End Sub
End Class
