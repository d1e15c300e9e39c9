' Stand-in for SQL Server Compact's SqlCeCommand: each execution runs the command's SQL, as given, with its
' parameter values as a SQLite command on the connection's database file.
Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeCommand
        Inherits DbCommand

        Private ReadOnly parameterCollection As New SqlCeParameterCollection

        Public Overrides Property CommandText As String

        Public Overrides Property CommandTimeout As Integer

        Public Overrides Property CommandType As CommandType = CommandType.Text

        Public Overrides Property DesignTimeVisible As Boolean

        Public Overrides Property UpdatedRowSource As UpdateRowSource

        Protected Overrides Property DbConnection As DbConnection

        Protected Overrides Property DbTransaction As DbTransaction

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return parameterCollection
            End Get
        End Property

        ' Cancel stops nothing and Prepare does nothing: each execution hands its SQL on to SQLite anew.
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return ToSqlite().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return ToSqlite().ExecuteScalar()
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Private Function ToSqlite() As SqliteCommand
            ' With no connection set, this line ends in a NullReferenceException, where SQL Server
            ' Compact's command throws an InvalidOperationException.
            Dim command As New SqliteCommand(CommandText, CType(Connection, SqlCeConnection).Sqlite)
            command.CommandType = CommandType
            If Transaction IsNot Nothing Then
                command.Transaction = CType(Transaction, SqlCeTransaction).Sqlite
            End If
            For Each parameter As DbParameter In parameterCollection
                command.Parameters.Add(New SqliteParameter(parameter.ParameterName, parameter.Value))
            Next
            Return command
        End Function
    End Class

End Namespace
