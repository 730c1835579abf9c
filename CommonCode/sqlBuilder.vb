''' <summary>
''' Builds one UPDATE statement over several calls: the first call (isFirst) names the table and
''' the Where condition, each call adds one field, and the last call (isLast) returns the whole
''' statement; earlier calls return "". Values are written as Jet/Access literals: TXT_ quoted with
''' its quotes doubled, NUM_ as given ("True"/"False" as -1/0), DTE_ between # signs; an empty
''' NUM_ or DTE_ value is Null.
''' </summary>
Public Class sqlUpdate
    Public ReadOnly TXT_ As Integer = 1
    Public ReadOnly NUM_ As Integer = 2
    Public ReadOnly DTE_ As Integer = 3

    Private table As String = String.Empty
    Private condition As String = String.Empty
    Private ReadOnly fields As New List(Of String)

    Public Function Qry_UPDATE(ByVal fieldName As String, ByVal fieldValue As String, ByVal fieldType As Integer, _
                               ByVal isFirst As Boolean, ByVal isLast As Boolean, _
                               ByVal tableName As String, ByVal whereCondition As String, ByVal dbType As Integer) As String
        If isFirst Then
            fields.Clear()
            table = tableName
            condition = whereCondition
        End If
        fields.Add("[" & fieldName & "]=" & sqlValue.Literal(fieldValue, fieldType))
        If Not isLast Then Return String.Empty

        Dim sql As String = "UPDATE [" & table & "] SET " & String.Join(", ", fields)
        If String.Empty <> Trim(condition) Then sql &= " WHERE " & condition
        Return sql
    End Function
End Class

''' <summary>
''' Builds one INSERT statement over several calls, as sqlUpdate does (the table comes from the
''' isFirst call, the statement from the isLast call).
''' </summary>
Public Class sqlINSERT
    Public ReadOnly TXT_ As Integer = 1
    Public ReadOnly NUM_ As Integer = 2
    Public ReadOnly DTE_ As Integer = 3

    Private table As String = String.Empty
    Private ReadOnly names As New List(Of String)
    Private ReadOnly values As New List(Of String)

    Public Function Qry_INSERT(ByVal fieldName As String, ByVal fieldValue As String, ByVal fieldType As Integer, _
                               ByVal isFirst As Boolean, ByVal isLast As Boolean, _
                               ByVal tableName As String, ByVal dbType As Integer) As String
        If isFirst Then
            names.Clear()
            values.Clear()
            table = tableName
        End If
        names.Add("[" & fieldName & "]")
        values.Add(sqlValue.Literal(fieldValue, fieldType))
        If Not isLast Then Return String.Empty

        Return "INSERT INTO [" & table & "] (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", values) & ")"
    End Function
End Class

Friend Module sqlValue
    ''' <summary>The value as a Jet/Access literal of the field type (1 text, 2 number, 3 date).</summary>
    Friend Function Literal(ByVal v As String, ByVal fieldType As Integer) As String
        If v Is Nothing Then v = String.Empty
        Select Case fieldType
            Case 2
                If String.Empty = Trim(v) Then Return "Null"
                If String.Compare(Trim(v), "True", True) = 0 Then Return "-1"
                If String.Compare(Trim(v), "False", True) = 0 Then Return "0"
                Return Trim(v)
            Case 3
                If String.Empty = Trim(v) Then Return "Null"
                Return "#" & Trim(v) & "#"
            Case Else
                Return "'" & v.Replace("'", "''") & "'"
        End Select
    End Function
End Module
