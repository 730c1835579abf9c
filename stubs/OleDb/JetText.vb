' Part of the OleDb stand-in (see OleDbConnection.vb): Jet's text driver. On a connection with
' Extended Properties "text;HDR=Yes;FMT=Delimited" the Data Source is a folder and each comma-delimited
' file in it is a table named by its file name ([cases.csv]); the first line holds the column names
' and an empty field is Null.
' A file the SQL names is read into the connection's in-memory database before the SQL runs.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Microsoft.VisualBasic.FileIO
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Friend Module JetText

        Friend Sub Load_Tables(ByVal conn As OleDbConnection, ByVal jet As String)
            For Each m As Match In Regex.Matches(jet, "\[([^\]]+\.\w+)\]")
                Dim table As String = m.Groups(1).Value
                Dim file As String = Path.Combine(conn.TextFolder, table)
                If IO.File.Exists(file) AndAlso Not IsLoaded(conn, table) Then Load_Table(conn, table, file)
            Next
        End Sub

        Private Function IsLoaded(ByVal conn As OleDbConnection, ByVal table As String) As Boolean
            Using cmd As New SqliteCommand("SELECT count(*) FROM sqlite_master WHERE name = @name", conn.TextDb)
                cmd.Parameters.Add(New SqliteParameter("@name", table))
                Return CLng(cmd.ExecuteScalar()) > 0
            End Using
        End Function

        Private Sub Load_Table(ByVal conn As OleDbConnection, ByVal table As String, ByVal file As String)
            Using parser As New TextFieldParser(file)
                parser.SetDelimiters(",")
                parser.HasFieldsEnclosedInQuotes = True
                If parser.EndOfData Then Return
                Dim header() As String = parser.ReadFields()
                Dim columns As New List(Of String)
                For i As Integer = 0 To header.Length - 1
                    ' Jet names a column without a heading F1, F2, ...
                    columns.Add("[" & If(header(i).Trim.Length = 0, "F" & (i + 1).ToString, header(i).Trim) & "] TEXT")
                Next
                Dim values As New List(Of String)
                For i As Integer = 0 To header.Length - 1
                    values.Add(JetSql.ParameterName(i))
                Next
                Using tran As SqliteTransaction = conn.TextDb.BeginTransaction()
                    Using cmd As New SqliteCommand("CREATE TABLE [" & table & "] (" & String.Join(", ", columns) & ")", conn.TextDb)
                        cmd.ExecuteNonQuery()
                    End Using
                    Do Until parser.EndOfData
                        Dim fields() As String = parser.ReadFields()
                        Using cmd As New SqliteCommand("INSERT INTO [" & table & "] VALUES (" & String.Join(", ", values) & ")", conn.TextDb)
                            For i As Integer = 0 To header.Length - 1
                                cmd.Parameters.Add(New SqliteParameter(values(i), If(i < fields.Length AndAlso fields(i).Length > 0, CObj(fields(i)), DBNull.Value)))
                            Next
                            cmd.ExecuteNonQuery()
                        End Using
                    Loop
                    tran.Commit()
                End Using
            End Using
        End Sub

    End Module

End Namespace
