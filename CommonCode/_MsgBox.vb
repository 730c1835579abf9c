''' <summary>
''' Error messages shown by every part: the exception's (or the given) text under a title.
''' </summary>
Public Module _MsgBox

    Public Sub ErrorMessage(ByVal ex As Exception, ByVal title As String, Optional ByVal source As String = "")
        ErrorMessage(ex.Message, title, source)
    End Sub

    Public Sub ErrorMessage(ByVal msg As String, ByVal title As String, Optional ByVal source As String = "")
        _Debug.PrintError_(source & ": " & title, msg)
        MessageBox.Show(msg, title, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' Shows the error as ErrorMessage does, and reports it (_Debug.ReportError).
    ''' </summary>
    Public Sub ErrorMessageReport(ByVal ex As Exception, ByVal title As String, Optional ByVal source As String = "")
        ErrorMessage(ex, title, source)
        _Debug.ReportError(ex, title)
    End Sub

End Module
