' Stand-in for SQL Server Compact's SqlCeConnection: it opens the database file that the connection string
' names as a SQLite database through Mono.Data.Sqlite.
Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeConnection
        Inherits DbConnection

        Friend ReadOnly Sqlite As New SqliteConnection

        Public Overrides Property ConnectionString As String

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Sqlite.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Sqlite.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' Reports SQLite's version, not SQL Server Compact's.
                Return Sqlite.ServerVersion
            End Get
        End Property

        ' |DataDirectory| is the AppDomain's "DataDirectory" where one is set, else the program's folder.
        Public Overrides Sub Open()
            Dim directory As String = If(TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String), AppDomain.CurrentDomain.BaseDirectory)
            ' Backslashes become the platform's separator, which the real class never does, so a
            ' Windows path in the string also opens on Unix.
            Sqlite.ConnectionString = ConnectionString.Replace("|DataDirectory|", directory).Replace("\"c, Path.DirectorySeparatorChar)
            Sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            Sqlite.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Sqlite.ChangeDatabase(databaseName)
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return New SqlCeTransaction(Me, Sqlite.BeginTransaction(isolationLevel))
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand With {.Connection = Me}
        End Function
    End Class

End Namespace
