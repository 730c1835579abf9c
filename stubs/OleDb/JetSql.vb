' Part of the OleDb stand-in (see OleDbConnection.vb): turns the Jet SQL the parts send into SQLite SQL,
' leaving everything else as written:
'   Delete * From T            -> Delete From T
'   #1/2/2024# (#m/d/y [time]#) -> '2024-01-02 00:00:00', the text dates are stored as
'   True / False               -> -1 / 0, Jet's Yes/No values, stored as such
'   "text"                     -> 'text'
'   ? and @name                -> numbered SQLite parameters, bound by position as OLE DB does
'   Table.Column in a select list gets the name Jet gives it: Column, or Table.Column when two
'   selected columns share a name (SQLite would name columns of nested joins "Column:1").
Imports System.Globalization

Namespace System.Data.OleDb

    Friend Module JetSql

        ''' <summary>How dates are written to SQLite: ISO text that sorts and compares as dates.</summary>
        Friend Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"

        Private Enum Kind
            Space
            Word
            Ident
            Text
            Param
            Other
        End Enum

        Private Class Token
            Public Kind As Kind
            Public Text As String
            Public Sub New(ByVal k As Kind, ByVal s As String)
                Kind = k
                Text = s
            End Sub
        End Class

        Friend Function ParameterName(ByVal index As Integer) As String
            Return "@p__" & index.ToString
        End Function

        ''' <summary>A parameter value as SQLite stores it: Yes/No as -1/0, dates as ISO text.</summary>
        Friend Function ToSqliteValue(ByVal value As Object) As Object
            If value Is Nothing Then Return DBNull.Value
            If TypeOf value Is Boolean Then Return If(CBool(value), -1L, 0L)
            If TypeOf value Is Date Then Return CDate(value).ToString(DateFormat, CultureInfo.InvariantCulture)
            Return value
        End Function

        Friend Function ToSqlite(ByVal jet As String, ByRef parameterCount As Integer) As String
            Dim tokens As List(Of Token) = Tokenize(jet)
            parameterCount = 0
            For i As Integer = 0 To tokens.Count - 1
                Dim t As Token = tokens(i)
                If t.Kind = Kind.Param Then
                    t.Text = ParameterName(parameterCount)
                    parameterCount += 1
                ElseIf IsWord(t, "True") Then
                    t.Text = "-1"
                ElseIf IsWord(t, "False") Then
                    t.Text = "0"
                ElseIf IsWord(t, "Delete") Then
                    Dim j As Integer = NextToken(tokens, i)
                    ' Only a * right after Delete is dropped. Jet also accepts Delete T.* From T,
                    ' and there this passes T.* to SQLite as written.
                    If j > 0 AndAlso tokens(j).Text = "*" Then tokens(j).Text = String.Empty
                ElseIf IsWord(t, "Select") Then
                    Name_Columns(tokens, i)
                End If
            Next
            Dim sql As New Text.StringBuilder
            For Each t As Token In tokens
                sql.Append(t.Text)
            Next
            Return sql.ToString
        End Function

        ''' <summary>
        ''' Gives each Table.Column of the select list starting after tokens(iSelect) an alias with
        ''' Jet's name for it.
        ''' </summary>
        Private Sub Name_Columns(ByVal tokens As List(Of Token), ByVal iSelect As Integer)
            Dim items As New List(Of List(Of Token))
            Dim item As New List(Of Token)
            Dim depth As Integer = 0
            For k As Integer = iSelect + 1 To tokens.Count - 1
                Dim t As Token = tokens(k)
                If t.Kind = Kind.Space Then Continue For
                If t.Text = "(" Then
                    depth += 1
                ElseIf t.Text = ")" Then
                    If depth = 0 Then Exit For
                    depth -= 1
                ElseIf depth = 0 AndAlso t.Text = "," Then
                    items.Add(item)
                    item = New List(Of Token)
                    Continue For
                ElseIf depth = 0 AndAlso IsWord(t, "From") Then
                    Exit For
                ElseIf item.Count = 0 AndAlso items.Count = 0 AndAlso (IsWord(t, "Distinct") OrElse IsWord(t, "All")) Then
                    Continue For
                End If
                item.Add(t)
            Next
            items.Add(item)

            Dim names As New List(Of String)
            For Each item In items
                names.Add(Column_Name(item))
            Next
            For n As Integer = 0 To items.Count - 1
                item = items(n)
                ' Only a bare Table.Column gets an alias. Jet names an unaliased expression
                ' Expr1000, Expr1001 and so on, while SQLite names it by its own text, so such
                ' columns come out under other names than with Jet.
                If item.Count = 3 AndAlso item(1).Text = "." AndAlso item(2).Text <> "*" Then
                    Dim name As String = names(n)
                    If names.FindAll(Function(s) String.Equals(s, name, StringComparison.OrdinalIgnoreCase)).Count > 1 Then
                        name = Unbracket(item(0).Text) & "." & name
                    End If
                    item(2).Text &= " AS [" & name & "]"
                End If
            Next
        End Sub

        Private Function Column_Name(ByVal item As List(Of Token)) As String
            If item.Count = 0 Then Return String.Empty
            Dim last As Token = item(item.Count - 1)
            If last.Kind <> Kind.Word AndAlso last.Kind <> Kind.Ident Then Return String.Empty
            If item.Count = 1 OrElse (item.Count = 3 AndAlso item(1).Text = ".") OrElse IsWord(item(item.Count - 2), "As") Then
                Return Unbracket(last.Text)
            End If
            Return String.Empty
        End Function

        Private Function Unbracket(ByVal s As String) As String
            Return s.TrimStart("["c).TrimEnd("]"c)
        End Function

        Private Function IsWord(ByVal t As Token, ByVal word As String) As Boolean
            Return t.Kind = Kind.Word AndAlso String.Equals(t.Text, word, StringComparison.OrdinalIgnoreCase)
        End Function

        Private Function NextToken(ByVal tokens As List(Of Token), ByVal i As Integer) As Integer
            For j As Integer = i + 1 To tokens.Count - 1
                If tokens(j).Kind <> Kind.Space Then Return j
            Next
            Return -1
        End Function

        Private Function Tokenize(ByVal s As String) As List(Of Token)
            Dim tokens As New List(Of Token)
            Dim i As Integer = 0
            Do While i < s.Length
                Dim c As Char = s(i)
                Dim j As Integer = i + 1
                If Char.IsWhiteSpace(c) Then
                    Do While j < s.Length AndAlso Char.IsWhiteSpace(s(j))
                        j += 1
                    Loop
                    tokens.Add(New Token(Kind.Space, s.Substring(i, j - i)))
                ElseIf c = "'"c OrElse c = """"c Then
                    j = Quoted_End(s, i)
                    Dim text As String = s.Substring(i + 1, j - i - 2).Replace(c & c, c)
                    tokens.Add(New Token(Kind.Text, "'" & text.Replace("'", "''") & "'"))
                ElseIf c = "["c Then
                    j = s.IndexOf("]"c, i) + 1
                    ' An unclosed [ runs to the end of the text here, where Jet reports a syntax
                    ' error instead.
                    If j = 0 Then j = s.Length
                    tokens.Add(New Token(Kind.Ident, s.Substring(i, j - i)))
                ElseIf c = "#"c AndAlso s.IndexOf("#"c, j) > 0 Then
                    j = s.IndexOf("#"c, j) + 1
                    Dim d As Date
                    If Date.TryParse(s.Substring(i + 1, j - i - 2), CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then
                        tokens.Add(New Token(Kind.Text, "'" & d.ToString(DateFormat, CultureInfo.InvariantCulture) & "'"))
                    Else
                        tokens.Add(New Token(Kind.Other, s.Substring(i, j - i)))
                    End If
                ElseIf c = "?"c Then
                    tokens.Add(New Token(Kind.Param, "?"))
                ElseIf c = "@"c OrElse Char.IsLetter(c) OrElse c = "_"c Then
                    Do While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c)
                        j += 1
                    Loop
                    tokens.Add(New Token(If(c = "@"c, Kind.Param, Kind.Word), s.Substring(i, j - i)))
                Else
                    tokens.Add(New Token(Kind.Other, c))
                End If
                i = j
            Loop
            Return tokens
        End Function

        ''' <summary>The index after the quote that closes the string starting at s(i); '' is a quote inside.</summary>
        Private Function Quoted_End(ByVal s As String, ByVal i As Integer) As Integer
            Dim q As Char = s(i)
            Dim j As Integer = i + 1
            Do While j < s.Length
                If s(j) = q Then
                    If j + 1 < s.Length AndAlso s(j + 1) = q Then
                        j += 2
                        Continue Do
                    End If
                    Return j + 1
                End If
                j += 1
            Loop
            ' An unclosed quote is taken as running to the end of the text, where Jet reports a
            ' syntax error instead.
            Return s.Length + 1
        End Function

    End Module

End Namespace
