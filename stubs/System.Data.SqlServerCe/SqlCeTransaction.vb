' Stand-in for SQL Server Compact's SqlCeTransaction: a SQLite transaction on the connection's database file.
Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeTransaction
        Inherits DbTransaction

        Private ReadOnly owner As SqlCeConnection

        Friend ReadOnly Sqlite As SqliteTransaction

        Friend Sub New(owner As SqlCeConnection, sqlite As SqliteTransaction)
            Me.owner = owner
            Me.Sqlite = sqlite
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return owner
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Sqlite.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Sqlite.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Sqlite.Rollback()
        End Sub
    End Class

End Namespace
