' Stands in for Microsoft's Jet OLE DB provider (System.Data.OleDb), which Mono does not have. It works on SQLite
' through Mono.Data.Sqlite: the file named by Data Source is an SQLite database, created from APPCC.sql when missing.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection

        Friend ReadOnly Connection As SqliteConnection

        ''' <summary>
        ''' Takes a Jet connection string and opens its Data Source as SQLite. |DataDirectory| is the AppDomain's
        ''' DataDirectory, or else the program's folder; a relative path is taken from the current folder. Provider
        ''' and password keys are ignored. Dates are stored as ISO 8601 text ("2026-12-31 00:00:00").
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            Dim jet As New DbConnectionStringBuilder With {.ConnectionString = connectionString}
            Dim file As String = CStr(jet("Data Source")).Replace("\"c, "/"c)
            If file.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then
                Dim folder As Object = AppDomain.CurrentDomain.GetData("DataDirectory")
                If folder Is Nothing Then folder = AppDomain.CurrentDomain.BaseDirectory
                file = Path.Combine(CStr(folder), file.Substring("|DataDirectory|".Length).TrimStart("/"c))
            End If
            file = Path.GetFullPath(file)
            Dim isNew As Boolean = Not IO.File.Exists(file)
            Connection = New SqliteConnection("Data Source=" & file & ";DateTimeFormat=ISO8601")
            If isNew Then
                Connection.Open()
                Using command As SqliteCommand = Connection.CreateCommand()
                    command.CommandText = IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "APPCC.sql"))
                    command.ExecuteNonQuery()
                End Using
                Connection.Close()
            End If
        End Sub

    End Class

End Namespace
