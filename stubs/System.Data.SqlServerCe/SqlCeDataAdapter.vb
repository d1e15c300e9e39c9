' Stand-in for SQL Server Compact's SqlCeDataAdapter: DbDataAdapter's own Fill and Update, over the stand-in's commands.
Namespace System.Data.SqlServerCe

    ''' <summary>
    ''' Only the parameterless constructor exists and no RowUpdating or RowUpdated events are
    ''' offered, unlike SQL Server Compact's adapter.
    ''' </summary>
    Public NotInheritable Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As SqlCeCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SqlCeCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SqlCeCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SqlCeCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
