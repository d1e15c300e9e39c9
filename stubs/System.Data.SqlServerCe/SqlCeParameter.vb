' Stand-in for SQL Server Compact's SqlCeParameter: it holds what the data adapter needs to fill the value in
' from a row; SQLite takes the value as it is, so the SQL type, precision and scale are not kept.
Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
            Me.ParameterName = parameterName
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        Public Overrides Property DbType As DbType

        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input

        Public Overrides Property IsNullable As Boolean

        Public Overrides Property ParameterName As String

        Public Overrides Property Size As Integer

        Public Overrides Property SourceColumn As String

        Public Overrides Property SourceColumnNullMapping As Boolean

        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current

        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = Nothing
        End Sub
    End Class

End Namespace
