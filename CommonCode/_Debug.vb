''' <summary>
''' Debug output and error reports.
''' </summary>
Public Module _Debug

    Public Sub Print_(ByVal ParamArray lines() As String)
        For Each line As String In lines
            Debug.Print(line)
        Next
    End Sub

    Public Sub PrintError_(ByVal ParamArray lines() As String)
        For Each line As String In lines
            Console.Error.WriteLine(line)
        Next
    End Sub

    ''' <summary>
    ''' Reports an error: writes it to the error output with its stack trace and mails it from
    ''' _Email.EmailFrom to the support address.
    ''' </summary>
    Public Sub ReportError(ByVal ex As Exception, ByVal title As String)
        PrintError_(Date.Now.ToString & " " & title, ex.ToString)
        _Email.send_ErrorReport(ex, title)
    End Sub

End Module
