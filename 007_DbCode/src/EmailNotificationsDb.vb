' Reads and writes an Access database at path2db, which has to be set before any call, through the
' shared _Connection and _DataSet helpers. Helper failures become ArgumentException carrying the
' helper's message. Readers are handed back open, and callers release them with Close_dreader.
' Loaded tables go into one module-level DataSet and adapter that every load shares.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports CommonCode
Imports CommonCode._Db_ConnectionStringCollectiom

Public Module EmailNotificationsDb
    Private m_path2db As String
    Private dset As New DataSet
    Private dadapter As New OleDbDataAdapter

    Public Property path2db As String
        Get
            Return m_path2db
        End Get
        Set(value As String)
            m_path2db = value
        End Set
    End Property

    ''' <summary>
    ''' With isRead True the reader is advanced to the first row; otherwise only HasRows is checked
    ''' and the reader stays before the first row, still open for the caller.
    ''' </summary>
    Private Function get_dreader(ByVal sql2exe As String, ByRef dreader As OleDb.OleDbDataReader, Optional ByVal isRead As Boolean = False) As Boolean
        Dim isOk As Boolean = False
        Dim msg As String = String.Empty

        If _Connection.GetDataReader(_Connection._ACCESS_DB, path2db, sql2exe, dreader, msg, String.Empty) Then
            If isRead Then
                isOk = dreader.Read
            Else
                isOk = dreader.HasRows
            End If
        Else
            Throw New ArgumentException(msg)
        End If

        Return isOk
    End Function

    ''' <summary>
    ''' Fills the shared dset through dadapter. It throws only when the failure carries a message; a
    ''' silent failure just returns False.
    ''' </summary>
    Private Function get_dset(ByVal dtableName As String, ByVal sql2exe As String) As Boolean
        Dim msg As String = String.Empty
        Dim isOk As Boolean = _DataSet.Load_DataTable(1, dtableName, path2db, sql2exe, dset, dadapter, msg, True)
        If Not isOk AndAlso 0 < msg.Length Then Throw New ArgumentException(msg)
        Return isOk
    End Function

    ''' <summary>
    ''' Returns True only if at least one row changed, so a statement that matches no rows returns
    ''' False instead of throwing.
    ''' </summary>
    Public Function execute_cmd(ByVal sql2exe As String) As Boolean
        Dim msg As String = String.Empty
        Dim rowsAffected As Integer = 0
        If _Connection.ExecuteCommand(_Connection._ACCESS_DB, path2db, sql2exe, rowsAffected, msg, String.Empty) Then
            Return rowsAffected > 0
        Else
            Throw New ArgumentException(msg)
        End If
    End Function

    ''' <summary>
    ''' Only the first column of the first row counts, and a DBNull value is treated as not
    ''' existing. The reader is closed before returning, unlike the readers from get_dreader.
    ''' </summary>
    Private Function is_exists(ByVal sql2exe As String, Optional ByRef retvalue As Object = Nothing) As Boolean
        Dim dreader As OleDbDataReader = Nothing
        Dim msg As String = String.Empty
        retvalue = Nothing

        If _Connection.GetDataReader(_Connection._ACCESS_DB, path2db, sql2exe, dreader, msg, String.Empty) Then
            If dreader.Read Then
                If Not IsDBNull(dreader(0)) Then retvalue = dreader(0)
            End If
            Close_dreader(dreader)
        Else
            Throw New ArgumentException(msg)
        End If

        Return Not retvalue Is Nothing
    End Function

    Public Function Execute(ByVal sql2exe As String) As Boolean
        Return execute_cmd(sql2exe)
    End Function

    ''' <summary>
    ''' Takes the reader ByRef so the caller's variable is set to Nothing after closing.
    ''' </summary>
    Public Sub Close_dreader(ByRef dreader As OleDbDataReader)
        If Not dreader.IsClosed Then
            dreader.Close()
        End If
        dreader = Nothing
    End Sub
    '**Notifications
    Public Function Read_Notifications(ByRef dreader As OleDbDataReader) As Boolean
        Dim sqlString As String = "Select * From Notifications"
        Return get_dreader(sqlString, dreader)
    End Function
    Public Function Read_Notification(ByVal filename As String, ByRef dreader As OleDbDataReader) As Boolean
        ' Apostrophes are doubled so the name stays inside the quoted literal; for example a'b.txt
        ' becomes 'a''b.txt'.
        Dim sqlString As String = String.Format("Select * From Notifications Where [FileName]='{0}'", Replace(filename, "'", "''"))
        Return get_dreader(sqlString, dreader, True)
    End Function
End Module
