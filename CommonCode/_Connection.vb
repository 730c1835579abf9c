Imports System.Data.Common
Imports System.Data.OleDb

''' <summary>
''' Connections to the parts' databases: Access files (OleDb, Jet) and comma-delimited text files.
''' Each database keeps one open connection, shared by every caller, until CloseAllConnections.
''' Readers are handed back open; the caller closes them.
''' </summary>
Public Module _Connection

    Public Enum DBTYPE
        ACCESS = 1
        EXCELCSV = 2
    End Enum

    Public Const _ACCESS_DB As Integer = DBTYPE.ACCESS

    Private connections As New Dictionary(Of String, OleDbConnection)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>
    ''' The open connection to path2db (a folder for EXCELCSV), opened on first use. Throws when the
    ''' database can't be opened.
    ''' </summary>
    Friend Function Open_Connection(ByVal dbType As DBTYPE, ByVal path2db As String, ByVal dbPassword As String) As OleDbConnection
        Dim key As String = dbType.ToString & "|" & path2db
        Dim dconn As OleDbConnection = Nothing
        If Not connections.TryGetValue(key, dconn) Then
            Dim builder As New DbConnectionStringBuilder
            builder("Provider") = "Microsoft.Jet.OLEDB.4.0"
            builder("Data Source") = path2db
            If dbType = DBTYPE.EXCELCSV Then builder("Extended Properties") = "text;HDR=Yes;FMT=Delimited"
            If 0 < dbPassword.Length Then builder("Jet OLEDB:Database Password") = dbPassword
            dconn = New OleDbConnection(builder.ConnectionString)
            connections.Add(key, dconn)
        End If
        If dconn.State <> ConnectionState.Open Then dconn.Open()
        Return dconn
    End Function

    ''' <summary>
    ''' False when the database can't be opened (the error is shown).
    ''' </summary>
    Public Function GetConnection(ByVal dbType As DBTYPE, ByVal path2db As String, ByRef dconn As OleDbConnection, Optional ByVal dbPassword As String = "") As Boolean
        Try
            dconn = Open_Connection(dbType, path2db, dbPassword)
            Return True
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to open the database...", "")
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Runs a query; on success dreader is open before its first row. On failure errText holds the
    ''' reason and the result is False.
    ''' </summary>
    Public Function GetDataReader(ByVal dbType As DBTYPE, ByVal path2db As String, ByVal sql2exe As String, ByRef dreader As OleDbDataReader, ByRef errText As String, Optional ByVal dbPassword As String = "") As Boolean
        Try
            Dim cmd As New OleDbCommand(sql2exe, Open_Connection(dbType, path2db, dbPassword))
            dreader = cmd.ExecuteReader()
            Return True
        Catch ex As Exception
            errText = ex.Message
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Runs an Insert, Update or Delete; recordsAffected is the number of rows it changed. On failure
    ''' errText holds the reason and the result is False.
    ''' </summary>
    Public Function ExecuteCommand(ByVal dbType As DBTYPE, ByVal path2db As String, ByVal sql2exe As String, ByRef recordsAffected As Integer, ByRef errText As String, Optional ByVal dbPassword As String = "") As Boolean
        Try
            Dim cmd As New OleDbCommand(sql2exe, Open_Connection(dbType, path2db, dbPassword))
            recordsAffected = cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            errText = ex.Message
        End Try
        Return False
    End Function

    ''' <summary>
    ''' An adapter that reads the whole file path2source; tableName is the table it fills (the file
    ''' name). False when the file can't be opened (the error is shown).
    ''' </summary>
    Public Function GetDataAdapter(ByVal dbType As DBTYPE, ByVal path2source As String, ByRef dadapter As OleDbDataAdapter, ByRef tableName As String, ByRef recsAffected As Long) As Boolean
        Try
            If dbType = DBTYPE.EXCELCSV Then
                Dim iName As Integer = path2source.Replace("/", "\").LastIndexOf("\") + 1
                tableName = path2source.Substring(iName)
                Dim dconn As OleDbConnection = Open_Connection(dbType, path2source.Substring(0, iName), "")
                dadapter.SelectCommand = New OleDbCommand("SELECT * FROM [" & tableName & "]", dconn)
                Return True
            End If
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to open the data file...", "")
        End Try
        Return False
    End Function

    Public Sub CloseDataReader(ByRef dreader As OleDbDataReader)
        If dreader IsNot Nothing AndAlso Not dreader.IsClosed Then dreader.Close()
        dreader = Nothing
    End Sub

    Public Sub CloseAllConnections()
        For Each dconn As OleDbConnection In connections.Values
            dconn.Close()
        Next
        connections.Clear()
    End Sub

End Module
