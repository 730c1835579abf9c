''' <summary>
''' Small string and control helpers.
''' </summary>
Public Module _Controls

    ''' <summary>A line break for message texts.</summary>
    Public Const vbCr_ As String = vbCrLf

    ''' <summary>
    ''' True when text holds find; caseSensitive False ignores case. Nothing holds nothing.
    ''' </summary>
    Public Function Contains(ByVal text As String, ByVal find As String, ByVal caseSensitive As Boolean) As Boolean
        If String.IsNullOrEmpty(text) OrElse String.IsNullOrEmpty(find) Then Return False
        If caseSensitive Then
            Return 0 < InStr(1, text, find, CompareMethod.Binary)
        Else
            Return 0 < InStr(1, text, find, CompareMethod.Text)
        End If
    End Function

    ''' <summary>The first length characters of text (all of it when shorter; "" for Nothing).</summary>
    Public Function Left(ByVal text As String, ByVal length As Integer) As String
        Return Strings.Left(text, length)
    End Function

    ''' <summary>text with every find replaced by replacement ("" for Nothing).</summary>
    Public Function Replace(ByVal text As String, ByVal find As String, ByVal replacement As String) As String
        If String.IsNullOrEmpty(text) Then Return String.Empty
        Return Strings.Replace(text, find, replacement)
    End Function

    ''' <summary>Moves the focus to the control and selects its text, if it has any.</summary>
    Public Sub SetFoucus(ByVal ctrl As Control)
        If TypeOf ctrl Is TextBoxBase Then DirectCast(ctrl, TextBoxBase).SelectAll()
        ctrl.Select()
        ctrl.Focus()
    End Sub

End Module
