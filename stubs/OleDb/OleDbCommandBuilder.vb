' Stands in for Microsoft's Jet OLE DB provider (System.Data.OleDb), which Mono does not have. It works on SQLite
' through Mono.Data.Sqlite: a SqliteCommandBuilder writes the adapter's INSERT, UPDATE and DELETE commands.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommandBuilder

        Private ReadOnly Builder As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Builder = New SqliteCommandBuilder(adapter.Adapter)
        End Sub

        Public Property ConflictOption() As ConflictOption
            Get
                Return Builder.ConflictOption
            End Get
            Set(ByVal value As ConflictOption)
                Builder.ConflictOption = value
            End Set
        End Property

    End Class

End Namespace
