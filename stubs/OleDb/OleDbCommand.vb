' Stand-in for System.Data.OleDb.OleDbCommand of the Access (Jet) OLE DB provider (see OleDbConnection.vb):
' runs the command's Jet SQL, translated by JetSql.vb, on the connection's SQLite database. Parameters
' are bound by position, as OLE DB does: the n-th ? or @name in the text takes the n-th parameter.
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private m_connection As OleDbConnection
        Private ReadOnly m_parameters As New OleDbParameterCollection
        Private m_transaction As DbTransaction

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            m_connection = connection
        End Sub

        Public Overrides Property CommandText As String = String.Empty
        ''' <summary>
        ''' This value is kept but never passed on. Each SQLite connection waits by its own Default
        ''' Timeout of 30 seconds, while the real command hands this value to the provider.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection As OleDbConnection
            Get
                Return m_connection
            End Get
            Set(ByVal value As OleDbConnection)
                m_connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return m_connection
            End Get
            Set(ByVal value As DbConnection)
                m_connection = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return m_parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return m_parameters
            End Get
        End Property

        ''' <summary>
        ''' This is stored but never used, where the real command checks it against the connection's
        ''' pending transaction.
        ''' </summary>
        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return m_transaction
            End Get
            Set(ByVal value As DbTransaction)
                m_transaction = value
            End Set
        End Property

        Public Overrides Sub Cancel()
            ' Commands run to the end before the call returns: nothing is left to cancel.
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Dim cmd As SqliteCommand = ToSqlite()
            Try
                Return cmd.ExecuteNonQuery()
            Finally
                Done(cmd)
            End Try
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Dim cmd As SqliteCommand = ToSqlite()
            Try
                Return cmd.ExecuteScalar()
            Finally
                Done(cmd)
            End Try
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Dim cmd As SqliteCommand = ToSqlite()
            If cmd.Connection Is m_connection.TextDb Then Return New OleDbDataReader(cmd.ExecuteReader(behavior))
            Try
                Dim reader As New OleDbDataReader(cmd.ExecuteReader(behavior Or CommandBehavior.CloseConnection))
                m_connection.Add_Reader(cmd.Connection)
                Return reader
            Catch
                Done(cmd)
                Throw
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        ''' <summary>Closes the SQLite connection a command was given for itself.</summary>
        Private Sub Done(ByVal cmd As SqliteCommand)
            If cmd.Connection IsNot m_connection.TextDb Then cmd.Connection.Dispose()
            cmd.Dispose()
        End Sub

        ''' <summary>
        ''' The SQLite command for this Jet command: translated text, parameters bound in order.
        ''' </summary>
        Private Function ToSqlite() As SqliteCommand
            If m_connection Is Nothing OrElse m_connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("ExecuteReader requires an open and available Connection.")
            End If
            Dim count As Integer
            Dim sql As String = JetSql.ToSqlite(CommandText, count)
            ' Jet also takes an unknown name in the SQL as a parameter and raises this error for
            ' it. Here such a name reaches SQLite, which reports no such column.
            If count > m_parameters.Count Then Throw New InvalidOperationException("No value given for one or more required parameters.")
            Dim cmd As SqliteCommand
            If m_connection.TextFolder IsNot Nothing Then
                JetText.Load_Tables(m_connection, CommandText)
                cmd = New SqliteCommand(sql, m_connection.TextDb)
            Else
                cmd = New SqliteCommand(sql, m_connection.Open_Sqlite())
            End If
            For i As Integer = 0 To count - 1
                cmd.Parameters.Add(New SqliteParameter(JetSql.ParameterName(i), JetSql.ToSqliteValue(m_parameters(i).Value)))
            Next
            Return cmd
        End Function

    End Class

End Namespace
