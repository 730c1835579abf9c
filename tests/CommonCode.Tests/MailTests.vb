Imports System.IO
Imports System.Net.Mail
Imports CommonCode

Public Class MailTests

    ''' <summary>
    ''' This is the maildir where the local receiver leaves mail. BACKEND_MAILDIR replaces the
    ''' default root /tmp/backend-mail, and only the root's new subfolder is searched.
    ''' </summary>
    Private Shared ReadOnly MailDir As String = Path.Combine(If(Environment.GetEnvironmentVariable("BACKEND_MAILDIR"), "/tmp/backend-mail"), "new")

    ''' <summary>
    ''' Polls up to 50 times, 100 ms apart (about five seconds), for a file whose text contains
    ''' subject, and returns that text. It returns Nothing if no such file turns up. A folder that
    ''' does not exist yet only means another wait.
    ''' </summary>
    Private Shared Function received(ByVal subject As String) As String
        For tries As Integer = 1 To 50
            If Directory.Exists(MailDir) Then
                For Each f As String In Directory.GetFiles(MailDir)
                    Dim text As String = File.ReadAllText(f)
                    If text.Contains(subject) Then Return text
                Next
            End If
            Threading.Thread.Sleep(100)
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub Notification_And_ErrorReport_ReachTheLocalReceiver()
        ' A fresh GUID in the subject keeps this run's message apart from any other mail already
        ' in the maildir.
        Dim subject As String = "Notification " & Guid.NewGuid.ToString("N")
        Dim logFile As String = Path.GetTempFileName()
        Dim mail As New _MySMTP_MailObject
        With mail
            .Server = "127.0.0.1"
            .Port = "2525"
            .NotificationLog = logFile
            .EmailSet.From = New MailAddress("sender@mail.example")
            .EmailSet.To.Add("recipient@mail.example")
            .EmailSet.Subject = subject
            .EmailSet.Body = "SMTP test email..."
        End With
        ' Success must come with an empty ErrorMsg and the message must arrive. The notification
        ' log must also gain a line holding the recipient, the subject and SENT.
        Assert.True(_Email.Send_Notification(mail))
        Assert.Equal("", mail.ErrorMsg)
        Assert.Contains("SMTP test email...", received(subject))
        Assert.Contains(", recipient@mail.example, " & subject & ", SENT", File.ReadAllText(logFile))
        File.Delete(logFile)

        ' As 003's TestForm does: the sender first, then the report of a caught exception.
        Dim marker As String = "Test Exception " & Guid.NewGuid.ToString("N")
        ' EmailFrom is set before the report is sent, and the report must carry it as sender and
        ' go to the support address.
        _Email.EmailFrom = "reporterror@support.example"
        Assert.True(_Email.Send_TestError(New ArgumentException(marker)))
        Dim report As String = received(marker)
        Assert.Contains("From: reporterror@support.example", report)
        Assert.Contains("To: support@support.example", report)
    End Sub

    <Fact>
    Public Sub RefusedConnection_LeavesItsReasonInErrorMsg()
        ' Port 0 lets the system pick a free port. Stopping the listener at once leaves a port
        ' where nothing listens, so the connection is refused.
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = DirectCast(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()

        Dim mail As New _MySMTP_MailObject
        mail.Server = "127.0.0.1"
        mail.Port = port
        mail.EmailSet.From = New MailAddress("sender@mail.example")
        mail.EmailSet.To.Add("recipient@mail.example")
        ' A refused connection must give False and some text in ErrorMsg, whatever its wording.
        Assert.False(_Email.Send_Notification(mail))
        Assert.NotEqual("", mail.ErrorMsg)
    End Sub

    <Fact>
    Public Sub Rtf_BecomesHtml_WithItsStylesAndLinks()
        Dim rtf As String = "{\rtf1\ansi{\fonttbl{\f0 Arial;}}{\colortbl ;\red255\green0\blue0;}\f0 Dear %Customer% \b <you>\b0\par" &
                            "{\cf1 red} caf\'e9 {\field{\*\fldinst{HYPERLINK ""http://store.example/a?b=1&c=2""}}{\fldrslt{here}}}}"
        Dim html As String = String.Empty, err As String = String.Empty
        Assert.True(_RTF2HTML.Convert_(rtf, html, err))
        ' Bold becomes a font-weight span with < and > escaped, and \par becomes <br> plus a line
        ' break. \cf1 becomes a color span with #FF0000 from 255,0,0, and \'e9 becomes &#233;. The
        ' field becomes a link whose & is escaped, while %Customer% passes through unchanged.
        Assert.Equal("<html><body>Dear %Customer% <span style=""font-weight:bold;"">&lt;you&gt;</span><br>" & vbCrLf &
                     "<span style=""color:#FF0000;"">red</span> caf&#233; <a href=""http://store.example/a?b=1&amp;c=2"">here</a></body></html>", html)
        ' Text without an RTF header must give False and a nonempty error.
        Assert.False(_RTF2HTML.Convert_("plain text", html, err))
        Assert.NotEqual("", err)
    End Sub

End Class
