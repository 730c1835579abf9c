' Stand-in for System.Data.OleDb.OleDbConnection of the Access (Jet) OLE DB provider, which Mono lacks
' ("OleDb is not implemented"). The database a connection string names is an SQLite file, run through
' Mono.Data.Sqlite; the Jet SQL sent to it is translated by JetSql.vb. A path with a drive letter
' (c:\Raldevia\RaldeVia.mdb) is the file where Mono (MONO_IOMAP=all) opens the parts' other files of that
' path: c:/Raldevia/RaldeVia.mdb under the working directory; with $BACKEND_DRIVES set, it maps to
' $BACKEND_DRIVES/c/raldevia/raldevia.mdb (lower-cased: Windows paths ignore case). A file that does not exist yet is created with
' the tables of DbSchema.sql, the schema that ships with 007_DbCode and is copied beside the programs,
' and those of each DbSchema.<project>.sql another project ships beside it (MailBox's).
' With Extended Properties "text;..." the Data Source is a folder and its .csv/.txt files are tables.
' As with Jet, each reader and each write stands on its own: every command runs on its own SQLite
' connection to the file (write-ahead log), so a write is saved at once even while a reader is open.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private m_connectionString As String = String.Empty
        Private m_state As ConnectionState = ConnectionState.Closed
        Private m_file As String
        ''' <summary>The folder of a text (CSV) connection, whose tables live in TextDb; else Nothing.</summary>
        Friend TextFolder As String
        Friend TextDb As SqliteConnection
        ''' <summary>The SQLite connections of the readers still open; Close closes them.</summary>
        Private ReadOnly readers As New List(Of SqliteConnection)

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            m_connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return m_connectionString
            End Get
            Set(ByVal value As String)
                m_connectionString = value
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return String.Empty
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Setting("Data Source")
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return m_state
            End Get
        End Property

        Public Overrides Sub Open()
            Dim source As String = LocalPath(DataSource)
            If Setting("Extended Properties").ToLowerInvariant.StartsWith("text") Then
                If Not Directory.Exists(source) Then Throw New DirectoryNotFoundException("'" & DataSource & "' is not a valid path.")
                TextFolder = source
                TextDb = New SqliteConnection("Data Source=:memory:;Version=3")
                TextDb.Open()
            Else
                Dim isNew As Boolean = Not File.Exists(source) OrElse New FileInfo(source).Length = 0
                Dim schema As String = SchemaFile()
                If isNew AndAlso schema Is Nothing Then Throw New FileNotFoundException("Could not find file '" & DataSource & "'.")
                If isNew Then Directory.CreateDirectory(Path.GetDirectoryName(source))
                m_file = source
                Using db As SqliteConnection = Open_Sqlite()
                    If isNew Then
                        Using cmd As New SqliteCommand(SchemaText(schema), db)
                            cmd.ExecuteNonQuery()
                        End Using
                    End If
                End Using
            End If
            m_state = ConnectionState.Open
        End Sub

        ''' <summary>A new open SQLite connection to the database file.</summary>
        Friend Function Open_Sqlite() As SqliteConnection
            Dim db As New SqliteConnection("Data Source=" & m_file & ";Version=3;Journal Mode=Wal;Default Timeout=30")
            db.Open()
            Return db
        End Function

        ''' <summary>Keeps the connection of an open reader, to be closed with this connection.</summary>
        Friend Sub Add_Reader(ByVal db As SqliteConnection)
            readers.RemoveAll(Function(c) c.State <> ConnectionState.Open)
            readers.Add(db)
        End Sub

        Public Overrides Sub Close()
            For Each db As SqliteConnection In readers
                db.Dispose()
            Next
            readers.Clear()
            If TextDb IsNot Nothing Then TextDb.Dispose()
            TextDb = Nothing
            TextFolder = Nothing
            m_state = ConnectionState.Closed
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException("A Jet database file holds one database.")
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException("The stand-in runs each command on its own.")
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand(String.Empty, Me)
        End Function

        Private Function Setting(ByVal key As String) As String
            Dim builder As New DbConnectionStringBuilder With {.ConnectionString = m_connectionString}
            Dim value As Object = Nothing
            If builder.TryGetValue(key, value) Then Return CStr(value)
            Return String.Empty
        End Function

        ''' <summary>
        ''' The file on this machine for a path the code names: a drive-letter path is taken under the working
        ''' directory, as Mono takes it, or maps under $BACKEND_DRIVES when set, lower-cased; other paths only get / for \.
        ''' </summary>
        Friend Shared Function LocalPath(ByVal windowsPath As String) As String
            If windowsPath Is Nothing OrElse windowsPath.Trim.Length = 0 Then Throw New ArgumentException("The connection names no Data Source.")
            Dim p As String = windowsPath.Trim.Replace("\", "/")
            If p.Length >= 2 AndAlso Char.IsLetter(p(0)) AndAlso p(1) = ":"c Then
                Dim root As String = Environment.GetEnvironmentVariable("BACKEND_DRIVES")
                If String.IsNullOrEmpty(root) Then Return Path.GetFullPath(p)
                Return Path.Combine(root, (p(0) & "/" & p.Substring(2).TrimStart("/"c)).ToLowerInvariant)
            End If
            Return p
        End Function

        ''' <summary>DbSchema.sql, then each DbSchema.*.sql beside it.</summary>
        Private Shared Function SchemaText(ByVal schema As String) As String
            Dim text As String = File.ReadAllText(schema)
            Dim others As String() = Directory.GetFiles(Path.GetDirectoryName(schema), "DbSchema.*.sql")
            Array.Sort(others)
            For Each more As String In others
                text &= vbLf & File.ReadAllText(more)
            Next
            Return text
        End Function

        ''' <summary>DbSchema.sql beside the stand-in or the program, Nothing when neither has it.</summary>
        Private Shared Function SchemaFile() As String
            For Each folder As String In {Path.GetDirectoryName(GetType(OleDbConnection).Assembly.Location), AppDomain.CurrentDomain.BaseDirectory}
                Dim file As String = Path.Combine(folder, "DbSchema.sql")
                If IO.File.Exists(file) Then Return file
            Next
            Return Nothing
        End Function

    End Class

End Namespace
