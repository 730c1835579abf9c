Imports System.Text

''' <summary>
''' Turns the RTF of a notification template into the HTML body of its mail: text with bold,
''' italic, underline, font size, colour, line breaks and hyperlinks; pictures, tables of fonts,
''' styles and document information are left out.
''' </summary>
Public Module _RTF2HTML

    ''' <summary>
    ''' The formatting and destination flags of one RTF group; a "{" saves the current state on the
    ''' stack and goes on with a copy, and the matching "}" restores the saved one, so whatever a
    ''' group changes ends with that group.
    ''' </summary>
    Private Class rtfState
        Public Bold As Boolean
        Public Italic As Boolean
        Public Underline As Boolean
        ''' <summary>
        ''' \fs24 stores 24, which Style writes as font-size:12pt.
        ''' </summary>
        Public FontSize As Integer   ' half-points; 0 = not set
        Public ColorIndex As Integer
        ''' <summary>
        ''' Set by a hidden destination or a \* group that is not fldinst; put and putTag then drop
        ''' everything until the group closes.
        ''' </summary>
        Public Skip As Boolean       ' inside a destination that is not shown
        Public FieldInstruction As Boolean
        Public ColorTable As Boolean
        Public ClosesLink As Boolean ' this group is a hyperlink's shown text
        Public UnicodeSkip As Integer = 1

        ''' <summary>
        ''' Every field is a value type, so the clone shares nothing with the saved state;
        ''' ClosesLink is cleared so that only the group that opened a link writes its &lt;/a&gt;.
        ''' </summary>
        Public Function Copy() As rtfState
            Dim c As rtfState = DirectCast(Me.MemberwiseClone(), rtfState)
            c.ClosesLink = False
            Return c
        End Function

        ''' <summary>
        ''' Builds the CSS for put's span; an empty result means plain text and no span. \cf0, or an
        ''' index the colour table does not reach, adds no colour.
        ''' </summary>
        Public Function Style(ByVal colors As List(Of String)) As String
            Dim css As New StringBuilder
            If Bold Then css.Append("font-weight:bold;")
            If Italic Then css.Append("font-style:italic;")
            If Underline Then css.Append("text-decoration:underline;")
            If 0 < FontSize Then css.Append("font-size:" & (FontSize / 2).ToString(Globalization.CultureInfo.InvariantCulture) & "pt;")
            If 0 < ColorIndex AndAlso ColorIndex < colors.Count AndAlso colors(ColorIndex) IsNot Nothing Then css.Append("color:" & colors(ColorIndex) & ";")
            Return css.ToString
        End Function
    End Class

    ''' <summary>
    ''' A group starting with one of these control words is skipped whole, the Case Else in
    ''' Convert_.
    ''' </summary>
    Private ReadOnly hiddenDestinations As String() = {"fonttbl", "stylesheet", "info", "pict", "object", "header", "headerl", "headerr", "headerf", _
                                                       "footer", "footerl", "footerr", "footerf", "listtable", "listoverridetable", "rsidtbl", _
                                                       "themedata", "colorschememapping", "latentstyles", "datastore", "xmlnstbl", "generator", "filetbl"}

    ''' <summary>
    ''' Converts rtf to a whole HTML document in html. Returns False, with the reason in err, when
    ''' rtf is not RTF or its groups do not close.
    ''' </summary>
    Public Function Convert_(ByVal rtf As String, ByRef html As String, ByRef err As String) As Boolean
        Convert_ = False
        html = String.Empty
        err = String.Empty
        Try
            If rtf Is Nothing OrElse Not rtf.TrimStart.StartsWith("{\rtf") Then
                err = "The text is not RTF."
                Exit Function
            End If
            Dim body As New StringBuilder
            Dim colors As New List(Of String)
            ' The parts of the colour table entry being read, kept until its ";" ends it.
            Dim red As Integer = 0, green As Integer = 0, blue As Integer = 0
            Dim instruction As New StringBuilder
            Dim link As String = String.Empty
            Dim stack As New Stack(Of rtfState)
            Dim state As New rtfState
            Dim openStyle As String = String.Empty
            Dim skipChars As Integer = 0
            ' Set by \*: the next control word's group is skipped, unless it is fldinst, whose
            ' text becomes the field instruction.
            Dim ignorable As Boolean = False
            Dim i As Integer = 0

            ' Writes text under the current state's style, opening or closing a span as the style changes.
            Dim put As Action(Of String) = _
                Sub(text As String)
                    If skipChars > 0 Then
                        skipChars -= 1
                        Return
                    End If
                    If state.ColorTable Then
                        ' \red255\green0\blue0; adds "#FF0000" and resets the parts to 0. Any
                        ' other text in the table is dropped.
                        If ";" = text Then colors.Add(String.Format("#{0:X2}{1:X2}{2:X2}", red, green, blue)) : red = 0 : green = 0 : blue = 0
                        Return
                    End If
                    If state.FieldInstruction Then
                        instruction.Append(text)
                        Return
                    End If
                    If state.Skip Then Return
                    Dim style As String = state.Style(colors)
                    ' A span opens or closes only where the style changes: "a\b b\b0 c" gives
                    ' a<span style="font-weight:bold;">b</span>c.
                    If style <> openStyle Then
                        If String.Empty <> openStyle Then body.Append("</span>")
                        If String.Empty <> style Then body.Append("<span style=""" & style & """>")
                        openStyle = style
                    End If
                    body.Append(Net.WebUtility.HtmlEncode(text))
                End Sub
            Dim putTag As Action(Of String) = _
                Sub(tag As String)
                    If state.Skip OrElse state.ColorTable OrElse state.FieldInstruction Then Return
                    ' Closes any open span first, so tags never sit inside one; the next put opens
                    ' the span again if the style is still set.
                    If String.Empty <> openStyle Then body.Append("</span>") : openStyle = String.Empty
                    body.Append(tag)
                End Sub

            Do While i < rtf.Length
                Dim ch As Char = rtf(i)
                Select Case ch
                    Case "{"c
                        ' The saved state is restored at the matching "}".
                        stack.Push(state)
                        state = state.Copy()
                        i += 1
                    Case "}"c
                        If stack.Count = 0 Then
                            err = "The RTF closes more groups than it opens."
                            Exit Function
                        End If
                        ' The link must close before the pop discards the flag.
                        If state.ClosesLink Then putTag("</a>")
                        state = stack.Pop()
                        i += 1
                    Case "\"c
                        i += 1
                        If i >= rtf.Length Then Exit Do
                        Dim c As Char = rtf(i)
                        If Char.IsLetter(c) Then
                            Dim start As Integer = i
                            Do While i < rtf.Length AndAlso Char.IsLetter(rtf(i))
                                i += 1
                            Loop
                            Dim word As String = rtf.Substring(start, i - start)
                            Dim hasParam As Boolean = False
                            Dim param As Integer = 0
                            start = i
                            ' The parameter is an optional "-" followed by digits; a "-" with no
                            ' digits after it is not a parameter, so i goes back to it.
                            If i < rtf.Length AndAlso rtf(i) = "-"c Then i += 1
                            Do While i < rtf.Length AndAlso Char.IsDigit(rtf(i))
                                i += 1
                            Loop
                            If i > start AndAlso rtf.Substring(start, i - start) <> "-" Then
                                hasParam = True
                                param = CInt(rtf.Substring(start, i - start))
                            Else
                                i = start
                            End If
                            ' One space after a control word only ends the word and is not text.
                            If i < rtf.Length AndAlso rtf(i) = " "c Then i += 1
                            If ignorable Then
                                ignorable = False
                                If "fldinst" = word Then
                                    state.FieldInstruction = True
                                    instruction.Clear()
                                Else
                                    state.Skip = True
                                End If
                                Continue Do
                            End If
                            Select Case word
                                Case "b" : state.Bold = Not hasParam OrElse param <> 0
                                Case "i" : state.Italic = Not hasParam OrElse param <> 0
                                Case "ul" : state.Underline = Not hasParam OrElse param <> 0
                                Case "ulnone" : state.Underline = False
                                Case "fs" : state.FontSize = param
                                Case "cf" : state.ColorIndex = param
                                Case "plain"
                                    state.Bold = False : state.Italic = False : state.Underline = False
                                    state.FontSize = 0 : state.ColorIndex = 0
                                ' The closing span that putTag writes means \par cannot leave a
                                ' span open across the break.
                                Case "par", "line" : putTag("<br>" & vbCrLf)
                                Case "tab" : put(vbTab)
                                Case "colortbl" : state.ColorTable = True
                                Case "red" : red = param
                                Case "green" : green = param
                                Case "blue" : blue = param
                                Case "uc" : state.UnicodeSkip = param
                                Case "u"
                                    put(ChrW(If(param < 0, param + 65536, param)))
                                    skipChars = state.UnicodeSkip
                                Case "fldrslt"
                                    ' The instruction comes from the fldinst group read earlier in
                                    ' the same field; the anchor is opened only for a HYPERLINK
                                    ' field.
                                    link = get_Hyperlink(instruction.ToString)
                                    If String.Empty <> link Then
                                        putTag("<a href=""" & Net.WebUtility.HtmlEncode(link) & """>")
                                        state.ClosesLink = True
                                    End If
                                Case Else
                                    If Array.IndexOf(hiddenDestinations, word) >= 0 Then state.Skip = True
                            End Select
                        Else
                            i += 1
                            Select Case c
                                Case "*"c : ignorable = True
                                Case "'"c
                                    ' \' is followed by two hex digits naming one byte of code
                                    ' page 1252: \'e9 is byte 233.
                                    If i + 2 <= rtf.Length Then
                                        Dim code As Integer = Convert.ToInt32(rtf.Substring(i, 2), 16)
                                        put(Encoding.GetEncoding(1252).GetString({CByte(code)}))
                                        i += 2
                                    End If
                                Case "~"c : put(ChrW(160))
                                ' The optional hyphen and the non-breaking hyphen are dropped.
                                Case "-"c, "_"c
                                ' In RTF a backslash followed by a line end is a paragraph break.
                                Case vbCr, vbLf : putTag("<br>" & vbCrLf)
                                ' Escaped characters such as \\, \{ and \} are written as text.
                                Case Else : put(c.ToString)
                            End Select
                        End If
                    ' Line breaks in the RTF source are only layout, never text.
                    Case vbCr, vbLf
                        i += 1
                    Case Else
                        put(ch.ToString)
                        i += 1
                End Select
            Loop
            ' Groups that are still open make the whole conversion fail, even though the body has
            ' already been built.
            If stack.Count <> 0 Then
                err = "The RTF does not close all its groups."
                Exit Function
            End If
            If String.Empty <> openStyle Then body.Append("</span>")
            html = "<html><body>" & body.ToString & "</body></html>"
            Convert_ = True
        Catch ex As Exception
            err = ex.Message
        End Try
    End Function

    ''' <summary>The address of a HYPERLINK field instruction ("" for other fields).</summary>
    Private Function get_Hyperlink(ByVal instruction As String) As String
        ' Captures the quoted address after HYPERLINK; any switches after the closing quote are
        ' ignored.
        Dim m As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(instruction, "HYPERLINK\s+""([^""]*)""")
        If m.Success Then Return m.Groups(1).Value
        Return String.Empty
    End Function

End Module
