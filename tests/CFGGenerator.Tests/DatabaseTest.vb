' Each test works on its own copy of data.sdf: the AppDomain's DataDirectory, which the connection string names, points at it.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public MustInherit Class DatabaseTest
    Implements IDisposable

    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(folder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data.sdf"), Path.Combine(folder, "data.sdf"))
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(folder, True)
    End Sub
End Class

Friend Module TableValues
    ' A value for each column of the table but id, in the columns' order: the column's name and the suffix.
    Function Values(table As DataTable, suffix As String) As Object()
        Return table.Columns.Cast(Of DataColumn)().Skip(1).Select(Function(column) CObj(column.ColumnName & suffix)).ToArray()
    End Function

    ' The values but id of the one row that the adapter's GetData reads from the database.
    Function StoredValues(adapter As Object) As Object()
        Dim table As DataTable = adapter.GetData()
        Return table.Rows.Cast(Of DataRow)().Single().ItemArray.Skip(1).ToArray()
    End Function
End Module
