' Stands in for Microsoft's Jet OLE DB provider (System.Data.OleDb), which Mono does not have. It works on SQLite
' through Mono.Data.Sqlite: the Jet SQL is rewritten where SQLite reads it otherwise, then run by a SqliteDataAdapter.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter

        Friend ReadOnly Adapter As SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            Adapter = New SqliteDataAdapter(FromJet(selectCommandText), New OleDbConnection(selectConnectionString).Connection)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Adapter.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Adapter.Update(dataTable)
        End Function

        ''' <summary>
        ''' Rewrites Jet's #m/d/yyyy# date literals as the text SQLite stores for that date at midnight. Jet reads
        ''' them month first, and day first only where the month would be over 12: #12/31/2026# and #31/12/2026#
        ''' both become '2026-12-31 00:00:00'. In a like pattern Jet's [c], the character c itself, becomes c, or \%
        ''' with escape '\' for %. ? parameters, [names], like '%x%' and = True pass unchanged.
        ''' </summary>
        Private Shared Function FromJet(ByVal sql As String) As String
            sql = Regex.Replace(sql, "like '((?:[^']|'')*)'",
                Function(m As Match) "like '" & Regex.Replace(m.Groups(1).Value.Replace("\", "\\"), "\[([*%\[\]])\]",
                    Function(c As Match) If(c.Groups(1).Value = "%", "\%", c.Groups(1).Value)) & "' escape '\'")
            Return Regex.Replace(sql, "#(\d{1,2})/(\d{1,2})/(\d{4})#",
                Function(m As Match)
                    Dim first As Integer = CInt(m.Groups(1).Value)
                    Dim second As Integer = CInt(m.Groups(2).Value)
                    Dim fecha As Date
                    If first > 12 Then
                        fecha = New Date(CInt(m.Groups(3).Value), second, first)
                    Else
                        fecha = New Date(CInt(m.Groups(3).Value), first, second)
                    End If
                    Return "'" & fecha.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "'"
                End Function)
        End Function

    End Class

End Namespace
