Imports System.Net
Imports System.Net.Mail

''' <summary>
''' Sends mail: notifications through the account a _MySMTP_MailObject names, error reports from
''' EmailFrom to the support address in My.Settings.
''' </summary>
Public Module _Email

    ''' <summary>The sender of error reports.</summary>
    Public EmailFrom As String = String.Empty

    ''' <summary>
    ''' Sends mail.EmailSet (with a blind copy to its sender when EmailCopy is set), appends
    ''' "date, to, subject, status" to NotificationLog when one is set, and returns True when the
    ''' server took the mail; otherwise the reason is in mail.ErrorMsg.
    ''' </summary>
    Public Function Send_Notification(ByVal mail As _MySMTP_MailObject) As Boolean
        Send_Notification = False
        mail.ErrorMsg = String.Empty
        Try
            Using client As New SmtpClient(mail.Server, mail.Port)
                client.EnableSsl = mail.Encrypted
                If String.Empty <> mail.UserName Then
                    client.Credentials = New NetworkCredential(mail.UserName, mail.UserPassword)
                End If
                If mail.EmailCopy AndAlso mail.EmailSet.From IsNot Nothing Then
                    mail.EmailSet.Bcc.Add(mail.EmailSet.From)
                End If
                client.Send(mail.EmailSet)
            End Using
            Send_Notification = True
        Catch ex As Exception
            mail.ErrorMsg = ex.Message
            If ex.InnerException IsNot Nothing Then mail.ErrorMsg &= " " & ex.InnerException.Message
        End Try
        If String.Empty <> mail.NotificationLog Then
            _Files.WriteFile_ByOneString(String.Format("{0}, {1}, {2}, {3}", Date.Now, mail.EmailSet.To.ToString, mail.EmailSet.Subject, _
                                                       If(Send_Notification, "SENT", "FAILED: " & mail.ErrorMsg)), mail.NotificationLog, True)
        End If
    End Function

    ''' <summary>Mails a report of ex, as _Debug.ReportError does, and returns whether it went out.</summary>
    Public Function Send_TestError(ByVal ex As Exception) As Boolean
        Return send_ErrorReport(ex, "Test Error")
    End Function

    Friend Function send_ErrorReport(ByVal ex As Exception, ByVal title As String) As Boolean
        Dim report As New _MySMTP_MailObject
        With report
            .Server = My.Settings.ErrorReport_SMTPServer
            .Port = My.Settings.ErrorReport_SMTPPort
            .EmailSet.To.Add(My.Settings.ErrorReport_EmailTo)
            If String.Empty = EmailFrom Then
                .EmailSet.From = New MailAddress(My.Settings.ErrorReport_EmailTo)
            Else
                .EmailSet.From = New MailAddress(EmailFrom)
            End If
            .EmailSet.Subject = title
            .EmailSet.Body = String.Format("{0}{1}{2} on {3}{1}{1}{4}", title, vbCrLf, Date.Now, Environment.MachineName, ex.ToString)
        End With
        send_ErrorReport = Send_Notification(report)
        If Not send_ErrorReport Then _Debug.PrintError_("Error report not sent: " & report.ErrorMsg)
    End Function

End Module
