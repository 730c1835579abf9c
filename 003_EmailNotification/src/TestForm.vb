' Holds a Windows Forms test screen whose button handlers each drive one email path: launching the
' default mail client through a mailto link, sending an error report, opening the email setup
' form, sending HTML or PDF mail over SMTP, and sending notification and statement emails through
' _EmailSetup. The two SMTP tests share a sequence: set RaldeViaDb.path2db, fetch a settings
' reader, copy its columns onto a _MySMTP_MailObject, pass that object to
' _Email.Send_Notification, check its ErrorMsg, then close the reader. Five handlers show any
' caught exception's message in a message box.
Imports CommonCode
Imports CommonCode._MySMTP_MailObject
Imports System.Net.Mail
Imports CommonMsgBox
Imports CommonMsgBox._MyMsgBox
Imports System.Data.OleDb

''' <summary>
''' Developer test screen. Each button runs one email path against hard-coded addresses and files,
''' and every database-backed test first points RaldeViaDb.path2db at its own copy of the store
''' database.
''' </summary>
Public Class TestForm

    Private Sub cmdEmailTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEmailTest.Click
        OpenEmail("sender@mail.example", "test")
    End Sub

    ''' <summary>
    ''' Builds a mailto URL and hands it to the shell. It returns False only when Process.Start
    ''' throws. Subject and body are appended as given.
    ''' </summary>
    Function OpenEmail(ByVal EmailAddress As String, _
             Optional ByVal Subject As String = "", _
             Optional ByVal Body As String = "") As Boolean

        Dim rc = True
        Dim str As String = EmailAddress
        ' The prefix test runs through LCase, so an address already starting with "MAILTO:" is not
        ' prefixed a second time.
        If LCase(Strings.Left(str, 7)) <> "mailto:" Then
            str = "mailto:" + str
        End If
        If Subject <> "" Then
            str = str & "?subject=" & Subject
        End If
        If Body <> "" Then
            ' The body is the first query parameter when there is no subject, hence "?"; otherwise
            ' it follows the subject with "&". For example, subject "a" and body "b" give
            ' "mailto:x?subject=a&body=b".
            str = str & IIf(Subject = "", "?", "&")
            str = str & "body=" & Body
        End If
        Try
            ' Starting a URL asks the operating system to open whatever handles mailto links. If
            ' that fails, for instance because no handler is registered, it throws, and the Catch
            ' turns this into False.
            System.Diagnostics.Process.Start(str)
        Catch
            rc = False
        End Try
        Return rc
    End Function

    Private Sub cmdSMTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSMTP.Click
        Try
            ' Resets the caption so that the text shown afterwards comes only from this click.
            cmdSMTP.Text = "Email SMTP"
            _Email.EmailFrom = "sender@mail.example"
            ' Thrown on purpose so the Catch has a real exception object to pass to
            ' Send_TestError. Its return value, as text, becomes the button caption and serves as
            ' the visible result.
            Throw New ArgumentException("Test Exception !!!!")

        Catch ex As System.Exception
            cmdSMTP.Text = (_Email.Send_TestError(ex)).ToString

        End Try

    End Sub

    Private Sub cmdOpenEmailSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpenEmailSetup.Click
        Dim fpath As String = "C:\RaldeVia"
        ' path2db is set on RaldeViaDb itself rather than passed, so it must be assigned before
        ' any call that reads the store database.
        DbCode.RaldeViaDb.path2db = "H:\My Projects\RaldeVia\RaldeVia.mdb"
        _EmailSetup.Open_EmailSetupForm(fpath)
    End Sub


    Private Sub cmdTestHTML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTestHTML.Click
        Try
            Dim SMTP_Set As New _MySMTP_MailObject
            Dim HtmlFileContent As String = String.Empty
            Dim sd_reader As OleDbDataReader = Nothing

            DbCode.RaldeViaDb.path2db = "H:\My Projects\RaldeVia\RaldeVia.mdb"

            ' Fills sd_reader by reference. The With block runs only when this returns True, and
            ' it reads columns from the reader's current row.
            If DbCode.RaldeViaDb.Setup2_GetSMTP_Settings(sd_reader) Then

                With SMTP_Set
                    .UserName = _Convert.Null2DefaultValue(sd_reader.Item("SMTPUserID"), "")
                    .UserPassword = _Convert.Null2DefaultValue(sd_reader.Item("SMTPUserPassword"), "")
                    .Server = _Convert.Null2DefaultValue(sd_reader.Item("SMTPServerName"), "")
                    ' Null2DefaultValue puts a default in place of a null column: empty strings
                    ' for the credentials and server, "587" for the port, and False for
                    ' encryption.
                    .Port = _Convert.Null2DefaultValue(sd_reader.Item("SMTPServerPort"), "587")
                    .Encrypted = _Convert.Null2DefaultValue(sd_reader.Item("SMTPServerEncrypted"), False)
                    .EmailSet.From = New MailAddress("sender@mail.example")
                    .EmailSet.To.Add("recipient@mail.example")
                    .EmailSet.IsBodyHtml = True
                    .EmailSet.Subject = "My Outgoing Mail (SMTP) test"

                    ' Mail is sent only when the HTML file is read into HtmlFileContent. If the
                    ' read fails, nothing is sent, but the ErrorMsg check below still runs.
                    If _Files.ReadFile_ToEnd("C:\RaldeVia\Receipts\SR_Receipt.htm", True, HtmlFileContent) Then
                        .EmailSet.Body = HtmlFileContent
                        .EmailSet.Priority = MailPriority.High

                        _Email.Send_Notification(SMTP_Set)
                    End If ' open file
                    ' ErrorMsg is compared only after the Nothing check, and the dialog appears
                    ' only for a non-empty message.
                    If .ErrorMsg IsNot Nothing Then
                        If String.Empty <> .ErrorMsg Then
                            _MyMsgBox.Exclamational(.ErrorMsg, "Test Failed!")
                        End If
                    End If
                End With
            End If
            ' Releases the reader opened by Setup2_GetSMTP_Settings, whether or not the settings
            ' were returned.
            DbCode.RaldeViaDb.Close_dreader(sd_reader)
            SMTP_Set = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub cmdTestPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTestPDF.Click
        ' Declared outside the Try so the Finally block can reach it and close it even when
        ' building or sending the mail throws.
        Dim sd_reader As OleDbDataReader = Nothing
        Try
            Dim SMTP_Set As New _MySMTP_MailObject
            Dim HtmlFileContent As String = String.Empty

            DbCode.RaldeViaDb.path2db = "H:\My Projects\RaldeVia\RaldeVia.mdb"

            If DbCode.RaldeViaDb.Setup2_GetSMTP_Settings(sd_reader) Then

                With SMTP_Set
                    .UserName = _Convert.Null2DefaultValue(sd_reader.Item("SMTPUserID"), "")
                    .UserPassword = _Convert.Null2DefaultValue(sd_reader.Item("SMTPUserPassword"), "")
                    .Server = _Convert.Null2DefaultValue(sd_reader.Item("SMTPServerName"), "")
                    .Port = _Convert.Null2DefaultValue(sd_reader.Item("SMTPServerPort"), "587")
                    .Encrypted = _Convert.Null2DefaultValue(sd_reader.Item("SMTPServerEncrypted"), False)
                    .EmailSet.From = New MailAddress("sender@mail.example")
                    .EmailSet.To.Add("recipient@mail.example")
                    .EmailSet.IsBodyHtml = True
                    .EmailSet.Subject = "My Outgoing Mail PDF test"
                    .EmailSet.Body = "Look for your receipt attached..."
                    .EmailSet.Priority = MailPriority.High

                    Dim attachment As System.Net.Mail.Attachment
                    ' Creating an Attachment from a path opens the file. A missing file throws at
                    ' this point, before anything is sent, and the Catch below shows the message.
                    attachment = New System.Net.Mail.Attachment("C:\RaldeVia\Receipts\Receipt.pdf")
                    ' Add the file attachment to this e-mail message.
                    .EmailSet.Attachments.Add(attachment)

                    ' Unlike the HTML test, this send does not depend on a file read succeeding.
                    _Email.Send_Notification(SMTP_Set)

                    If .ErrorMsg IsNot Nothing Then
                        If String.Empty <> .ErrorMsg Then
                            _MyMsgBox.Exclamational(.ErrorMsg, "Test Failed!")
                        End If
                    End If
                End With
            End If
            SMTP_Set = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes the reader through _Connection.CloseDataReader, whereas the HTML test uses
            ' RaldeViaDb.Close_dreader.
            _Connection.CloseDataReader(sd_reader)
        End Try
    End Sub

    Private Sub cmdTestEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTestEmail.Click
        Try
            DbCode.RaldeViaDb.path2db = "H:\My Projects\RaldeVia\RaldeVia.mdb"
            Dim Subject As String
            Dim Body As String
            Dim rc As Boolean
            ' Recipients go in a VB Collection because Send_NotificationEmail takes its address
            ' list in that form.
            Dim EmailList As New Collection
            EmailList.Add("recipient@mail.example")

            Body = "Sample email body goes here..."
            Subject = "Sample email subject..."
            Dim attachmentFile As String = String.Empty
            ' An empty attachment path is passed. A True result shows "Successful", and False
            ' shows nothing.
            rc = _EmailSetup.Send_NotificationEmail(Body, Subject, EmailList, attachmentFile)
            If rc Then
                MsgBox("Successful")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub cmdTestARStatement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTestARStatement.Click
        Try
            Dim path As String = "c:\network\pn101\data"

            ' The database and the statement file both hang off the same data folder, giving
            ' "c:\network\pn101\data\raldevia.mdb" here.
            DbCode.RaldeViaDb.path2db = path & "\raldevia.mdb"

            Dim EmailList As New Collection
            EmailList.Add("customer@mail.example")

            ' Passes the data folder, the recipient list, the full statement PDF path and a
            ' customer name. The success box appears only when the call returns True.
            If _EmailSetup.Email_AR_Statement(path, EmailList, path & "\statements\statement-010046525471.pdf", "Sample, Customer") Then
                MsgBox("Successful")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub cmdTestMbxStatement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTestMbxStatement.Click
        Try
            Dim path As String = "c:\network\pn101\data"

            DbCode.RaldeViaDb.path2db = path & "\raldevia.mdb"

            Dim EmailList As New Collection
            EmailList.Add("customer@mail.example")

            ' Has the same shape as the AR test, but the PDF comes from the mbx_statements
            ' subfolder and one more string argument follows the customer name.
            If _EmailSetup.Email_MBX_Statement(path, EmailList, path & "\mbx_statements\statement-010046525471.pdf", "Sample, Customer", "Mailbox Cancellation Notice") Then
                MsgBox("Successful")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
