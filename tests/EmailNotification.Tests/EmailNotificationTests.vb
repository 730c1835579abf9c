Imports System.Data.OleDb
Imports System.IO
Imports CommonCode
Imports DbCode
Imports EmailNotification

''' <summary>
''' 003's jobs through its own calls, as the Gateway makes them: the setup form and the notices, with
''' each mail caught by the local receiver (127.0.0.1:2525, named in Setup2 of a fresh store database).
''' </summary>
Public Class EmailNotificationTests
    Implements IDisposable

    Private Shared ReadOnly MailDir As String = Path.Combine(If(Environment.GetEnvironmentVariable("BACKEND_MAILDIR"), "/tmp/backend-mail"), "new")
    ''' <summary>
    ''' Each instance gets its own folder, which is also the data folder passed to the module.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "EmailNotification.Tests", Guid.NewGuid.ToString("N"))
    ''' <summary>
    ''' Filled in the order the boxes are answered, then compared as a whole at the end of a test.
    ''' </summary>
    Private ReadOnly shown As New List(Of String)

    Public Sub New()
        ' 003 joins its folders with "\" as its Windows paths do; under Mono that takes MONO_IOMAP=all.
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso Environment.GetEnvironmentVariable("MONO_IOMAP") <> "all" Then
            ' Throwing from the constructor fails every test at once with this reason, instead of
            ' later with missing files.
            Throw New InvalidOperationException("Run these tests with MONO_IOMAP=all, as .ci/run does.")
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' UI.Reset runs first, so entries left behind by a failed test are not carried into the
        ' next one.
        UI.Reset()
        _Connection.CloseAllConnections()
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>A unique address, so the mail is told from other tests' mails.</summary>
    Private Shared Function NewAddress(ByVal name As String) As String
        ' The name, a dash and 12 hex digits of a new GUID make each address unique.
        Return name & "-" & Guid.NewGuid.ToString("N").Substring(0, 12) & "@mail.example"
    End Function

    ''' <summary>A new store database in the data folder: the store owner and its mail account on the given port.</summary>
    Private Function NewStore(ByVal user As String, ByVal port As Integer, Optional ByVal addr2 As String = "") As String
        ' The path is the same for every call within a test, so a second call rewrites the same
        ' Setup and Setup2 rows.
        RaldeViaDb.path2db = Path.Combine(folder, "RaldeVia.mdb")
        Dim upd As New sqlUpdate
        ' Only this first call names the table and condition; the later calls pass empty ones,
        ' which are not used.
        upd.Qry_UPDATE("Name", "Ship Shop", upd.TXT_, True, False, "Setup", "[ID] > 0", 1)
        upd.Qry_UPDATE("FName", "Ann", upd.TXT_, False, False, "", "", 1)
        upd.Qry_UPDATE("LName", "Lee", upd.TXT_, False, False, "", "", 1)
        upd.Qry_UPDATE("Addr1", "1 Main St", upd.TXT_, False, False, "", "", 1)
        ' addr2 is always written, so a second NewStore without it clears the line set by the
        ' first.
        upd.Qry_UPDATE("Addr2", addr2, upd.TXT_, False, False, "", "", 1)
        upd.Qry_UPDATE("City", "Town", upd.TXT_, False, False, "", "", 1)
        upd.Qry_UPDATE("State", "NY", upd.TXT_, False, False, "", "", 1)
        upd.Qry_UPDATE("Zip", "10001", upd.TXT_, False, False, "", "", 1)
        Assert.True(RaldeViaDb.execute_cmd(upd.Qry_UPDATE("Phone1", "555-123-4567", upd.TXT_, False, True, "", "", 1)))
        ' A second statement on the same builder sets the mail account, the server and, as a
        ' number, the port.
        upd.Qry_UPDATE("SMTPUserID", user, upd.TXT_, True, False, "Setup2", "ID > 0", 1)
        upd.Qry_UPDATE("SMTPServerName", "127.0.0.1", upd.TXT_, False, False, "", "", 1)
        Assert.True(RaldeViaDb.execute_cmd(upd.Qry_UPDATE("SMTPServerPort", port.ToString, upd.NUM_, False, True, "", "", 1)))
        ' The user is returned so the caller can look for "To: " followed by that address in the
        ' received mail.
        Return user
    End Function

    ''' <summary>The mail (as the receiver wrote it) that holds marker, Nothing when none came.</summary>
    Private Shared Function Received(ByVal marker As String) As String
        ' Fifty tries, 100 ms apart, give the receiver about five seconds to write the file.
        For tries As Integer = 1 To 50
            If Directory.Exists(MailDir) Then
                For Each f As String In Directory.GetFiles(MailDir)
                    Dim text As String = File.ReadAllText(f)
                    If text.Contains(marker) Then Return text
                Next
            End If
            Threading.Thread.Sleep(100)
        Next
        Return Nothing
    End Function

    ''' <summary>The lines of an HTML body as text, each ended by "|".</summary>
    Private Shared Function Lines(ByVal mail As String) As String
        ' Span tags and carriage returns are removed first, then each "<br>" with its line feed
        ' becomes "|". For example, two breaks after a greeting give "greeting,||".
        Return Text.RegularExpressions.Regex.Replace(mail, "<span[^>]*>|</span>|\r", "").Replace("<br>" & vbLf, "|")
    End Function

    ''' <summary>Answers a message box of 001: records its title and text, then clicks its button.</summary>
    Private Sub Answer(ByVal formName As String, ByVal buttonName As String)
        UI.OnForm(formName, Sub(f) shown.Add(f.Text & ": " & UI.Find(Of Label)(f, "lblMsg").Text), buttonName)
    End Sub

    Private Shared Sub [Select](ByVal f As Form, ByVal subject As String)
        Dim cmb As ComboBox = UI.Find(Of ComboBox)(f, "cmbFileName")
        ' FindStringExact gives -1 when no item matches, which would leave no notice selected.
        cmb.SelectedIndex = cmb.FindStringExact(subject)
    End Sub

    Private Shared Function FreePort() As Integer
        ' Port 0 lets the system pick a free port. Stopping the listener leaves nothing on that
        ' port, so a connection to it is refused.
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        FreePort = DirectCast(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
    End Function

    <Fact>
    Public Sub SetupForm_LoadsSavesAndTestsTheAccount()
        ' The store is written with port 587; the form later changes it to 2525, the receiver's
        ' port, before the test send.
        Dim user As String = NewStore(NewAddress("store"), 587)
        Dim loaded As String = Nothing
        Dim passwordChar As Char = "*"c
        UI.OnForm("EmailSetup", Sub(f)
                                    loaded = String.Join("|", UI.Find(Of TextBox)(f, "txtUserName").Text, UI.Find(Of TextBox)(f, "txtServer").Text, UI.Find(Of TextBox)(f, "txtPort").Text)
                                    ' Checking Show Password is expected to set PasswordChar to
                                    ' char 0, as asserted below.
                                    UI.Find(Of CheckBox)(f, "chkShowPassword").Checked = True
                                    passwordChar = UI.Find(Of TextBox)(f, "txtPassword").PasswordChar
                                    UI.Find(Of TextBox)(f, "txtPort").Text = "2525"
                                    UI.Find(Of CheckBox)(f, "chkEmailLog").Checked = True
                                    UI.Click(f, "cmdSaveSMTP")
                                End Sub, Nothing)
        ' The save raises an OK box, which is answered and recorded here.
        Answer("MsgBoxOK", "OK_Button")
        ' The SMTP test asks Yes/No first and then shows its result box.
        UI.OnForm("EmailSetup", Sub(f) UI.Click(f, "cmdTestSMTP"), Nothing)
        UI.OnForm("MsgBoxYesNo", "cmdYes")
        Answer("MsgBoxOK", "OK_Button")
        UI.OnForm("EmailSetup", "Close")
        ' This call returns once the form is closed; after that, every entry is expected to have
        ' been used.
        _EmailSetup.Open_EmailSetupForm(folder)

        Assert.Equal(0, UI.Pending)
        ' These values were read before the edits, so the port is still 587.
        Assert.Equal(user & "|127.0.0.1|587", loaded)
        Assert.Equal(ChrW(0), passwordChar)
        Assert.Equal({"Saved!: SMTP Settings were saved successfully!", "Success!: SMTP was tested successfully!"}, shown)
        Dim dreader As OleDbDataReader = Nothing
        Assert.True(RaldeViaDb.Setup2_GetSMTP_Settings(dreader))
        Assert.Equal(2525, CInt(dreader("SMTPServerPort")))
        ' With the log box checked, the saved log path is the module's NotificationLogFile.
        Assert.Equal(_EmailSetup.NotificationLogFile, dreader("SMTPNotificationLog"))
        RaldeViaDb.Close_dreader(dreader)
        Dim mail As String = Received("To: " & user)
        Assert.Contains("Subject: My Outgoing Mail (SMTP) test", mail)
        Assert.Contains("SMTP test email...", mail)
        ' The log starts with a header line, and each sent mail adds a line ending with address,
        ' subject and SENT.
        Dim log As String() = File.ReadAllLines(_EmailSetup.NotificationLogFile)
        Assert.Equal("DATE_SEND, EMAILED_TO, SUBJECT, STATUS", log(0))
        Assert.EndsWith(", " & user & ", My Outgoing Mail (SMTP) test, SENT", log(1))
    End Sub

    <Fact>
    Public Sub SetupForm_SendsTestNotices_AndEditsThem()
        Dim user As String = NewStore(NewAddress("store"), 2525)
        ' A random seven-digit tail keeps the SMS address unique among received mails.
        Dim phone As String = "555" & New Random().Next(1000000, 9999999).ToString
        Dim smsButton As String = Nothing, domain As String = Nothing
        UI.OnForm("EmailSetup", Sub(f)
                                    ' Notices are picked by subject in cmbFileName; this one goes
                                    ' out as an e-mail.
                                    [Select](f, "You have a package in your Mailbox")
                                    UI.Click(f, "cmdTestEmail")
                                End Sub, Nothing)
        UI.OnForm("MsgBoxYesNo", "cmdYes")
        Answer("MsgBoxOK", "OK_Button")
        UI.OnForm("EmailSetup", Sub(f)
                                    [Select](f, "Package in your Mailbox")
                                    ' This notice's test button reads "Send Test SMS" and opens
                                    ' the SMS form.
                                    smsButton = UI.Find(Of Button)(f, "cmdTestEmail").Text
                                    UI.Click(f, "cmdTestEmail")
                                End Sub, Nothing)
        UI.OnForm("MsgBoxYesNo", "cmdYes")
        ' Sent with no carrier, the SMS form asks for one and stays open for it.
        UI.OnForm("SMS", Sub(f)
                             ' SelectedIndex -1 leaves no carrier selected, so Send raises the
                             ' required-field box.
                             UI.Find(Of ComboBox)(f, "cmbCellCarrier").SelectedIndex = -1
                             UI.Find(Of MaskedTextBox)(f, "txtCellPhone").Text = phone
                             UI.Click(f, "cmdSendSMS")
                         End Sub, Nothing)
        Answer("MsgBoxOK", "OK_Button")
        UI.OnForm("SMS", Sub(f)
                             Dim carrier As ComboBox = UI.Find(Of ComboBox)(f, "cmbCellCarrier")
                             ' Picking a carrier fills txtCellDomain with its mail domain, which
                             ' together with the phone forms the SMS address.
                             carrier.SelectedIndex = carrier.FindStringExact("AT&T")
                             domain = UI.Find(Of MaskedTextBox)(f, "txtCellDomain").Text
                             UI.Find(Of MaskedTextBox)(f, "txtCellPhone").Text = phone
                             UI.Click(f, "cmdSendSMS")
                         End Sub, Nothing)
        Answer("MsgBoxOK", "OK_Button")
        UI.OnForm("EmailSetup", Sub(f)
                                    [Select](f, "Your Statement is Attached")
                                    ' The new subject is typed into the combo's text and saved
                                    ' after the Yes.
                                    UI.Find(Of ComboBox)(f, "cmbFileName").Text = "Your statement from Ship Shop"
                                    UI.Click(f, "cmdSaveSubject")
                                End Sub, Nothing)
        UI.OnForm("MsgBoxYesNo", "cmdYes")
        Answer("MsgBoxOK", "OK_Button")
        UI.OnForm("EmailSetup", Sub(f)
                                    ' NotificationsFolder is joined to the file name directly, so
                                    ' it ends with a separator. The file is overwritten, then
                                    ' reset copies it back from the BIN folder, as the last
                                    ' assertion compares.
                                    File.WriteAllText(_EmailSetup.NotificationsFolder & "Your Statement is Attached.rtf", "edited")
                                    UI.Click(f, "cmdResetFile")
                                End Sub, Nothing)
        UI.OnForm("MsgBoxYesNo", "cmdYes")
        Answer("MsgBoxOK", "OK_Button")
        UI.OnForm("EmailSetup", "Close")
        _EmailSetup.Open_EmailSetupForm(folder)

        Assert.Equal(0, UI.Pending)
        Assert.Equal({"Check Your Mailbox!: Email was sent successfully!", "Required Field !: Select Cell Phone Carrier.", "Check Your Cell Phone!: SMS was sent successfully!",
                      "Updated!: Email Subject was updated successfully!", "Restored!: File has been restored to the Original."}, shown)
        Dim mail As String = Received("To: " & user)
        Assert.Contains("Subject: You have a package in your Mailbox", mail)
        Assert.Contains("Content-Type: text/html", mail)
        ' The test notice fills its keywords with sample customer and package data.
        Assert.Contains("Dear Joe Smith,||You have 2 packages in your mailbox:|1. UPS: tracking number is 1Z298423984293|", Lines(mail))
        ' The signature comes from the store's Setup row; with Addr2 empty, no line appears for
        ' it.
        Assert.Contains("|Thank you,|Ann Lee|Ship Shop|1 Main St|Town, NY 10001|555-123-4567|", Lines(mail))

        Assert.Equal("Send Test SMS", smsButton)
        Assert.Equal("@txt.att.net", domain)
        Dim sms As String = Received("To: " & phone & "@txt.att.net")
        Assert.Contains("Subject: Package in your Mailbox", sms)
        Assert.Contains("Joe Smith, you have 2 packages in your mailbox at Ship Shop. 555-123-4567", sms)

        Dim dreader As OleDbDataReader = Nothing
        Assert.True(EmailNotificationsDb.Read_Notification("Your Statement is Attached.rtf", dreader))
        Assert.Equal("Your statement from Ship Shop", dreader("EmailSubject"))
        EmailNotificationsDb.Close_dreader(dreader)
        Assert.Equal(File.ReadAllText(_EmailSetup.NotificationsBINFolder & "Your Statement is Attached.rtf"),
                     File.ReadAllText(_EmailSetup.NotificationsFolder & "Your Statement is Attached.rtf"))
    End Sub

    <Fact>
    Public Sub NotificationEmail_ReachesEachRecipient_WithItsAttachment()
        NewStore(NewAddress("store"), 2525)
        Dim pdf As String = Path.Combine(folder, "Receipt.pdf")
        File.WriteAllText(pdf, "%PDF-1.4 receipt")
        ' A Visual Basic Collection is indexed from 1, so emailTo(1) is the first address.
        Dim emailTo As New Collection
        emailTo.Add(NewAddress("customer"))
        emailTo.Add(NewAddress("copy"))

        Assert.True(_EmailSetup.Send_NotificationEmail("<p>Your receipt is attached.</p>", "Your Receipt", emailTo, pdf))
        Dim mail As String = Received(emailTo(1))
        ' All recipients share one To header, joined by ", ".
        Assert.Contains("To: " & emailTo(1) & ", " & emailTo(2), mail)
        Assert.Contains("Subject: Your Receipt", mail)
        Assert.Contains("<p>Your receipt is attached.</p>", mail)
        ' The attachment's file name shows up in the mail.
        Assert.Contains("Receipt.pdf", mail)
    End Sub

    <Fact>
    Public Sub Statements_GoOut_UnderTheirNoticesSubjects()
        NewStore(NewAddress("store"), 2525)
        Dim pdf As String = Path.Combine(folder, "statement-010046525471.pdf")
        File.WriteAllText(pdf, "%PDF-1.4 statement")
        Dim emailTo As New Collection
        emailTo.Add(NewAddress("customer"))

        ' The subject and text come from the statement notice in the data folder, not from the
        ' caller.
        Assert.True(_EmailSetup.Email_AR_Statement(folder, emailTo, pdf, "Sample, Customer"))
        Dim mail As String = Received(emailTo(1))
        Assert.Contains("Subject: Your Statement is Attached", mail)
        Assert.Contains("Your account statement is attached.", mail)
        Assert.Contains("statement-010046525471.pdf", mail)

        emailTo = New Collection
        emailTo.Add(NewAddress("boxholder"))
        ' Here the subject is passed in and used as given.
        Assert.True(_EmailSetup.Email_MBX_Statement(folder, emailTo, pdf, "Sample, Customer", "Mailbox Cancellation Notice"))
        mail = Received(emailTo(1))
        Assert.Contains("Subject: Mailbox Cancellation Notice", mail)
        Assert.Contains("Your mailbox statement is attached.", mail)
        Assert.Contains("statement-010046525471.pdf", mail)
    End Sub

    <Fact>
    Public Sub Keywords_TakeTheCustomerAndTheStore_WithASecondAddressLineOnlyWhenSet()
        Dim emailTo As New Collection
        emailTo.Add(NewAddress("customer"))
        NewStore(NewAddress("store"), 2525, "Suite 5")
        ' An empty attachment path is allowed. The name is HTML-encoded in the mail: the quote as
        ' &#39; and the ampersand as &amp;.
        Assert.True(_EmailSetup.Email_AR_Statement(folder, emailTo, "", "O'Neil & Sons"))
        Assert.Contains("Dear O&#39;Neil &amp; Sons,|" & "|Your account statement is attached.||Thank you,|Ann Lee|Ship Shop|1 Main St|Suite 5|Town, NY 10001|555-123-4567|",
                        Lines(Received(emailTo(1))))

        emailTo = New Collection
        emailTo.Add(NewAddress("customer"))
        ' A second store written without addr2 clears the second address line, so it drops out of
        ' the signature.
        NewStore(NewAddress("store"), 2525)
        Assert.True(_EmailSetup.Email_AR_Statement(folder, emailTo, "", "O'Neil & Sons"))
        Assert.Contains("|Ship Shop|1 Main St|Town, NY 10001|555-123-4567|", Lines(Received(emailTo(1))))
    End Sub

    <Fact>
    Public Sub RefusedConnection_EndsInTheErrorPaths()
        ' Nothing listens on the port FreePort returns, so every send here is refused.
        Dim user As String = NewStore(NewAddress("store"), FreePort())
        ' A notice: the reason is thrown to the caller (the Gateway shows it) and logged.
        Dim logFile As String = Path.Combine(folder, "NotificationLog.csv")
        ' The log file is created with its header and named in Setup2 before the send.
        File.WriteAllText(logFile, "DATE_SEND, EMAILED_TO, SUBJECT, STATUS" & vbCrLf)
        Dim upd As New sqlUpdate
        Assert.True(RaldeViaDb.execute_cmd(upd.Qry_UPDATE("SMTPNotificationLog", logFile, upd.TXT_, True, True, "Setup2", "ID > 0", 1)))
        Dim emailTo As New Collection
        emailTo.Add(NewAddress("customer"))
        ' The failure reaches the caller as an ArgumentException, whose message is also written to
        ' the log with FAILED.
        Dim ex As ArgumentException = Assert.Throws(Of ArgumentException)(Function() _EmailSetup.Send_NotificationEmail("body", "Refused", emailTo, ""))
        Assert.NotEqual("", ex.Message)
        Assert.Contains(", " & emailTo(1) & ", Refused, FAILED: " & ex.Message, File.ReadAllText(logFile))

        ' The setup form's test: the reason is shown, and the account typed in is not saved.
        UI.OnForm("EmailSetup", Sub(f)
                                    ' A different user is typed in; the test uses it and fails,
                                    ' and it is not saved.
                                    UI.Find(Of TextBox)(f, "txtUserName").Text = "other@mail.example"
                                    UI.Click(f, "cmdTestSMTP")
                                End Sub, Nothing)
        UI.OnForm("MsgBoxYesNo", "cmdYes")
        Answer("MsgBoxOK", "OK_Button")
        UI.OnForm("EmailSetup", "Close")
        _EmailSetup.Open_EmailSetupForm(folder)

        Assert.Equal(0, UI.Pending)
        ' Only the failure box comes up, carrying the same reason as the thrown exception.
        Assert.Equal({"Test Failed!: " & ex.Message}, shown)
        Dim dreader As OleDbDataReader = Nothing
        Assert.True(RaldeViaDb.Setup2_GetSMTP_Settings(dreader))
        ' The stored user is still the one NewStore wrote.
        Assert.Equal(user, dreader("SMTPUserID"))
        RaldeViaDb.Close_dreader(dreader)
    End Sub

End Class
