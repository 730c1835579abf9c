' Runs a settings form for outgoing notification mail: it loads the stored SMTP account and the
' list of notification templates, lets the user test, edit, restore and rename them, and writes
' the settings back through a SQL update builder. The Load handler fills the shared store-owner
' record first, then the SMTP fields, then the template combo box. The test path builds a mail
' object from the current textboxes, fills template placeholders in RTF, converts it to HTML and
' sends it. Selecting a template stores its ID in the combo's Tag and renames three buttons; other
' handlers branch on those exact button captions, so the captions and the comparisons must stay in
' step.
Imports System.Text
Imports System.Net.Mail
Imports System.Data.OleDb
Imports CommonCode
Imports CommonMsgBox
Imports DbCode

Public Class EmailSetup

    Private Sub clear_Form()
        txtUserName.Text = String.Empty
        txtPassword.Text = String.Empty
        txtServer.Text = String.Empty
        txtPort.Text = String.Empty
        cmbFileName.Text = String.Empty
        cmbFileName.Items.Clear()
    End Sub

    Private Sub EmailSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            clear_Form()
            ' The shared StoreOwner is passed here before any test can run, because
            ' replace_KeyWords reads its name, company, address and phone when filling a template.
            RaldeViaDb.Setup_GetAddress_StoreOwner(_EmailSetup.StoreOwner)
            load_SMTP_Settings()
            load_AvailableFileNotifications()

        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to load " & Me.Name & " form...", "")
        End Try
    End Sub

    Private Sub load_SMTP_Settings()
        'read SMTP settings and display them
        Dim reader As OleDbDataReader = Nothing
        ' Database nulls become defaults: empty text, port "587" and unchecked boxes. The reader
        ' is closed below whether or not a row was returned.
        If RaldeViaDb.Setup2_GetSMTP_Settings(reader) Then
            txtUserName.Text = _Convert.Null2DefaultValue(reader.Item("SMTPUserID"), "")
            txtPassword.Text = _Convert.Null2DefaultValue(reader.Item("SMTPUserPassword"), "")
            txtServer.Text = _Convert.Null2DefaultValue(reader.Item("SMTPServerName"), "")
            txtPort.Text = _Convert.Null2DefaultValue(reader.Item("SMTPServerPort"), "587")
            chkEncryptedConnection.Checked = _Convert.Null2DefaultValue(reader.Item("SMTPServerEncrypted"), False)
            chkEmailCopy.Checked = _Convert.Null2DefaultValue(reader.Item("SMTPEmailCopy"), False)

            'turn on/off logging...
            chkEmailLog.Checked = _Files.IsFileExist(_Convert.Null2DefaultValue(reader.Item("SMTPNotificationLog"), ""), False)

            guess_SMTP_Server()
        End If
        RaldeViaDb.Close_dreader(reader)
    End Sub

    Private Sub guess_SMTP_Server()
        If String.Empty = txtServer.Text Then
            If _Controls.Contains(txtUserName.Text, "@hotmail.com", False) Then
                txtServer.Text = "smtp-mail.outlook.com"
            ElseIf _Controls.Contains(txtUserName.Text, "@gmail.com", False) Or _
                _Controls.Contains(txtUserName.Text, "@vendor.example", False) Then
                txtServer.Text = "smtp.gmail.com"
            ElseIf _Controls.Contains(txtUserName.Text, "@yahoo.com", False) Then
                txtServer.Text = "plus.smtp.mail.yahoo.com"
            End If
        End If
    End Sub

    Private Sub load_AvailableFileNotifications()
        'load comboBox with Notifications
        Dim reader As OleDbDataReader = Nothing
        ' Each row becomes a _NotificationObject in the combo box. The columns are assigned
        ' directly, without the null defaults used for the SMTP settings.
        If EmailNotificationsDb.Read_Notifications(reader) Then
            While reader.Read()
                Dim item As New _NotificationObject
                item.NotificationID = reader.Item("NotificationID")
                item.FileName = reader.Item("FileName")
                item.EmailSubject = reader.Item("EmailSubject")
                cmbFileName.Items.Add(item)
            End While
        End If
        _Connection.CloseDataReader(reader)
    End Sub

    Private Sub chkShowPassword_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowPassword.CheckedChanged
        If chkShowPassword.Checked Then
            ' Assigning an empty string to the Char property gives the null character, which turns
            ' masking off.
            txtPassword.PasswordChar = ""
        Else
            txtPassword.PasswordChar = "*"
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when _Email.Send_Notification reports success. An RTF conversion failure
    ''' or an exception thrown earlier leaves it False. When isSMTPtest is True, item is never read,
    ''' so it may be Nothing.
    ''' </summary>
    Private Function test_SendEmail(ByVal item As _NotificationObject, ByVal isSMTPtest As Boolean) As Boolean
        test_SendEmail = False
        Dim _SMTP As New _MySMTP_MailObject
        Dim sHTML As String = String.Empty
        'load SMTP object
        _SMTP.UserName = txtUserName.Text
        _SMTP.UserPassword = txtPassword.Text
        _SMTP.Server = txtServer.Text
        ' Val reads leading digits and stops at the first non-numeric character: "587" gives 587,
        ' "587x" gives 587, and "" or "abc" gives 0.
        _SMTP.Port = Val(txtPort.Text)
        _SMTP.Encrypted = chkEncryptedConnection.Checked
        _SMTP.EmailCopy = chkEmailCopy.Checked
        If chkEmailLog.Checked Then
            ' The log path is passed to the mail object only while logging is turned on.
            _SMTP.NotificationLog = _EmailSetup.NotificationLogFile
        End If

        'load mail object
        _SMTP.EmailSet.From = New MailAddress(txtUserName.Text)
        ' Sender and recipient are both the account's own address, so every test lands in the
        ' user's own mailbox. MailAddress throws on a malformed address, and the calling handler's
        ' Try reports it.
        _SMTP.EmailSet.To.Add(txtUserName.Text)
        If isSMTPtest Then
            'send test email with SMTP settings
            _SMTP.EmailSet.IsBodyHtml = False
            _SMTP.EmailSet.Subject = "My Outgoing Mail (SMTP) test"
            _SMTP.EmailSet.Body = "SMTP test email..."
            _SMTP.EmailSet.Priority = MailPriority.High

            test_SendEmail = _Email.Send_Notification(_SMTP)

        Else
            'send test email with selected Subject
            Dim _rtf As New RichTextBox
            ' The whole RTF template is loaded into an invisible RichTextBox so that its Rtf text
            ' can be edited and read back as one string.
            _rtf.LoadFile(_EmailSetup.NotificationsFolder & "\" & item.FileName)
            'add attachment if necessary
            Select Case item.FileName
                ' Only the receipt template gets an attachment. The two empty Case lines match the
                ' mailbox templates so that they add nothing. The receipt is attached only if the
                ' PDF exists.
                Case "You have a package in your Mailbox.rtf"
                Case "You have a letter in your Mailbox.rtf"
                Case "Your Receipt is Attached.rtf"
                    If _Files.IsFileExist("C:\RaldeVia\Receipts\Receipt.pdf", False) Then
                        Dim attachment As New Attachment("C:\RaldeVia\Receipts\Receipt.pdf")
                        _SMTP.EmailSet.Attachments.Add(attachment)
                    End If
            End Select
            'replace keywords
            replace_KeyWords(_rtf)
            Dim _rtfBody As String = _rtf.Rtf

            Dim sErrorText As String = ""
            If _RTF2HTML.Convert_(_rtfBody, sHTML, sErrorText) Then
                'send email
                _SMTP.EmailSet.IsBodyHtml = True
                _SMTP.EmailSet.Subject = item.EmailSubject

                _SMTP.EmailSet.Body = sHTML
                _SMTP.EmailSet.Priority = MailPriority.High

                test_SendEmail = _Email.Send_Notification(_SMTP)
            Else
                _MyMsgBox.Exclamational("Could not convert RTF to HTML.", "Failed!")
            End If

            _rtf.Dispose()
        End If

        ' Any error text the mail object recorded is shown after the attempt, in either mode.
        If _SMTP.ErrorMsg IsNot Nothing AndAlso String.Empty <> _SMTP.ErrorMsg Then
            _MyMsgBox.Exclamational(_SMTP.ErrorMsg, "Test Failed!")
        End If

        _SMTP = Nothing
    End Function

    ''' <summary>
    ''' Every replacement rewrites the whole Rtf string. Values inserted with "\par" become separate
    ''' RTF paragraphs, because the newlines from AppendLine alone do not break lines in RTF.
    ''' Customer and package values are fixed samples; the store values come from the shared
    ''' StoreOwner.
    ''' </summary>
    Private Sub replace_KeyWords(ByRef rtbEmailBody As RichTextBox)
        'user name
        rtbEmailBody.Rtf = rtbEmailBody.Rtf.Replace("%Customer%", "Joe Smith")

        'package count
        rtbEmailBody.Rtf = rtbEmailBody.Rtf.Replace("%Packages#%", "2 packages")

        'packages info
        Dim sbPackageInfo As New StringBuilder
        sbPackageInfo.AppendLine("1. UPS: tracking number is 1Z298423984293\par")
        sbPackageInfo.AppendLine("notes: damaged box\par")
        sbPackageInfo.AppendLine("location: shelf 3\par")
        sbPackageInfo.AppendLine("2. UPS: tracking number is 1Z298423984087\par")
        sbPackageInfo.AppendLine("location: shelf 5\par")
        rtbEmailBody.Rtf = rtbEmailBody.Rtf.Replace("%Carrier: Tracking#%", sbPackageInfo.ToString)

        'Store Owner Name
        rtbEmailBody.Rtf = rtbEmailBody.Rtf.Replace("%StoreOwnerName%", _EmailSetup.StoreOwner.FNameLName)

        'Store Name
        rtbEmailBody.Rtf = rtbEmailBody.Rtf.Replace("%StoreName%", _EmailSetup.StoreOwner.CompanyName)

        'Store Address
        Dim sbStoreAddress As New StringBuilder
        sbStoreAddress.AppendLine(String.Format("{0}\par", _EmailSetup.StoreOwner.Addr1))
        ' An empty second address line is skipped, so no blank paragraph appears. The city line
        ' gets no "\par" because it ends the block.
        If String.Empty <> _EmailSetup.StoreOwner.Addr2 Then _
           sbStoreAddress.AppendLine(String.Format("{0}\par", _EmailSetup.StoreOwner.Addr2))
        sbStoreAddress.AppendLine(_EmailSetup.StoreOwner.CityStateZip)
        rtbEmailBody.Rtf = rtbEmailBody.Rtf.Replace("%StoreAddress%", sbStoreAddress.ToString)

        'Store Phone
        rtbEmailBody.Rtf = rtbEmailBody.Rtf.Replace("%StorePhone%", _EmailSetup.StoreOwner.Tel)

        sbPackageInfo = Nothing
    End Sub

    ''' <summary>
    ''' Returns True only when the final command runs successfully. sqlCMD takes only the string
    ''' returned by the last Qry_UPDATE call, and that string is what gets executed. The earlier
    ''' calls pass False where that last call passes True in the fifth argument.
    ''' </summary>
    Private Function save_SMTPsettings() As Boolean
        save_SMTPsettings = False

        'save SMTP settings in db
        Dim qry As New sqlUpdate : Dim sqlCMD As String = String.Empty
        With qry
            .Qry_UPDATE("SMTPUserID", _
                        txtUserName.Text, _
                        .TXT_, True, False, "Setup2", "ID > 0", 1)
            .Qry_UPDATE("SMTPUserPassword", txtPassword.Text, .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            .Qry_UPDATE("SMTPServerName", txtServer.Text, .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            ' Checked.ToString yields "True" or "False", passed with the numeric type flag.
            .Qry_UPDATE("SMTPServerEncrypted", chkEncryptedConnection.Checked.ToString, .NUM_, False, False, "UNITS", "VLUID <> 0", 1)
            .Qry_UPDATE("SMTPEmailCopy", chkEmailCopy.Checked.ToString, .NUM_, False, False, "UNITS", "VLUID <> 0", 1)
            If chkEmailLog.Checked Then
                .Qry_UPDATE("SMTPNotificationLog", _EmailSetup.NotificationLogFile, .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            Else
                .Qry_UPDATE("SMTPNotificationLog", String.Empty, .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            End If

            ' CLng(Val(...)) stores the port as a whole number, so "587" is saved as 587 and an
            ' empty box as 0.
            sqlCMD = .Qry_UPDATE("SMTPServerPort", _
                            CLng(Val(txtPort.Text)).ToString, _
                            .NUM_, False, True, "UNITS", "VLUID <> 0", 1)
        End With
        If RaldeViaDb.execute_cmd(sqlCMD) Then _
            save_SMTPsettings = True
    End Function

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditFile.Click
        Try
            If cmbFileName.SelectedItem IsNot Nothing Then
                ' The caption set in cmbFileName_SelectedIndexChanged decides the branch. Both
                ' branches open the same file and differ only in the prompt.
                If cmdEditFile.Text = "Edit SMS Body" Then
                    If _MyMsgBox.Questional("SMS body will be opened in Text Editor for editing.", "Continue?") = DialogResult.Yes Then

                        Dim item As _NotificationObject = DirectCast(cmbFileName.SelectedItem, _NotificationObject)
                        _Files.Run_File(_EmailSetup.NotificationsFolder & item.FileName, True)

                    End If
                Else
                    If _MyMsgBox.Questional("Email body will be opened in MS Word for editing. You can change font, color, and add links, but no images.", "Continue?") = DialogResult.Yes Then

                        Dim item As _NotificationObject = DirectCast(cmbFileName.SelectedItem, _NotificationObject)
                        _Files.Run_File(_EmailSetup.NotificationsFolder & item.FileName, True)

                    End If
                End If
            Else
                _MyMsgBox.Informational("Select any notification subject to edit.", "Select Notification!")
            End If
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to open .RTF file...", "")
        End Try
    End Sub

    Private Sub cmdTestEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTestEmail.Click
        Try
            If cmbFileName.SelectedItem IsNot Nothing Then
                ' This compares the exact caption set when a .txt template was selected, so any
                ' change to either string must be made in both places.
                If cmdTestEmail.Text = "Send Test SMS" Then
                    If _MyMsgBox.Questional("Test SMS with selected subject will be sent to your cell phone.", "Continue?") = DialogResult.Yes Then
                        ' Disposing the form after its modal use means the next access gets a
                        ' fresh default instance.
                        SMS.ShowDialog()
                        SMS.Dispose()
                    End If
                Else
                    If _MyMsgBox.Questional("Test email with selected subject will be sent to your email address.", "Continue?") = DialogResult.Yes Then

                        Dim item As _NotificationObject = DirectCast(cmbFileName.SelectedItem, _NotificationObject)

                        If test_SendEmail(item, False) Then _
                           _MyMsgBox.Informational("Email was sent successfully!", "Check Your Mailbox!")

                    End If
                End If
            Else
                _MyMsgBox.Informational("Select any notification subject to test.", "Select Notification!")
            End If
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to send test email...", "")
        End Try
    End Sub

    Private Sub cmdTestSMTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTestSMTP.Click
        Try
            If _MyMsgBox.Questional("Generic Text Only email will be sent to your email address to test your SMTP settings.", "Continue?") = DialogResult.Yes Then

                ' This may be Nothing when nothing is selected, which is harmless because the SMTP
                ' test does not read item.
                Dim item As _NotificationObject = DirectCast(cmbFileName.SelectedItem, _NotificationObject)

                If test_SendEmail(item, True) Then
                    _MyMsgBox.Informational("SMTP was tested successfully!", "Success!")

                    ' Settings are saved only after a successful test send. The result of the save
                    ' is not reported here.
                    save_SMTPsettings()
                End If

            End If
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to connect to SMTP server...", "")
        End Try
    End Sub

    Private Sub cmdResetFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResetFile.Click
        Try
            If cmbFileName.SelectedItem IsNot Nothing Then
                If _MyMsgBox.Questional("Selected Subject's email body will be replaced with the original one.", "Continue?") = DialogResult.Yes Then

                    Dim item As _NotificationObject = DirectCast(cmbFileName.SelectedItem, _NotificationObject)

                    'delete file
                    If _Files.Delete_File(_EmailSetup.NotificationsFolder & item.FileName, True) Then
                        'copy original file
                        If _Files.CopyFile_ToNewFolder(_EmailSetup.NotificationsBINFolder & _
                                item.FileName, _
                                    _EmailSetup.NotificationsFolder & item.FileName, True) Then

                            _MyMsgBox.Informational("File has been restored to the Original.", "Restored!")
                        End If
                    End If

                End If
            Else
                _MyMsgBox.Informational("Select any notification subject to restore.", "Select Notification!")
            End If
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to restore original file...", "")
        End Try
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveSMTP.Click
        Try
            'save SMTP settings in db
            If save_SMTPsettings() Then _
                _MyMsgBox.Informational("SMTP Settings were saved successfully!", "Saved!")

        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to save SMTP settings...", "")
        End Try
    End Sub

    Private Sub cmdSaveSubject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveSubject.Click
        Try
            ' Tag holds the ID of the last selected template. Typing a new subject into the combo
            ' changes its Text, and the Tag still identifies which template to update.
            If cmbFileName.Tag IsNot Nothing AndAlso _
                cmbFileName.Tag > 0 Then

                If _MyMsgBox.Questional("Subject text will be updated.", "Continue?") = DialogResult.Yes Then

                    ' The loop finds the item whose ID matches Tag. It must exit right after the
                    ' match, because removing and re-adding the item changes the Items collection
                    ' being enumerated.
                    For Each item As _NotificationObject In cmbFileName.Items
                        If cmbFileName.Tag = item.NotificationID Then
                            'save Subject in db
                            Dim sqlCMD As String = String.Empty
                            Dim qry As New sqlUpdate
                            With qry
                                sqlCMD = .Qry_UPDATE("EmailSubject", _
                                            cmbFileName.Text, .TXT_, _
                                            True, True, "Notifications", "NotificationID = " & item.NotificationID.ToString, 1)
                            End With
                            If EmailNotificationsDb.execute_cmd(sqlCMD) Then

                                If cmdTestEmail.Text = "Send Test SMS" Then
                                    _MyMsgBox.Informational("SMS Subject was updated successfully!", "Updated!")
                                Else
                                    _MyMsgBox.Informational("Email Subject was updated successfully!", "Updated!")
                                End If

                                'update combobox
                                cmbFileName.Items.Remove(item)
                                item.EmailSubject = cmbFileName.Text
                                cmbFileName.Items.Add(item)
                                cmbFileName.SelectedItem = item
                            End If
                            Exit For
                        End If
                    Next

                End If

            Else
                _MyMsgBox.Informational("Select any notification subject and edit.", "Select Notification!")
            End If
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to save Subject...", "")
        End Try
    End Sub

    Private Sub cmbFileName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFileName.SelectedIndexChanged
        If cmbFileName.SelectedItem IsNot Nothing Then
            Dim item As _NotificationObject = DirectCast(cmbFileName.SelectedItem, _NotificationObject)
            cmbFileName.Tag = item.NotificationID

            'adjust buttons if SMS is selected
            If _Files.Get_FileExtension(item.FileName).ToLower = ".txt" Then
                cmdTestEmail.Text = "Send Test SMS"
                cmdResetFile.Text = "Restore SMS Body"
                cmdEditFile.Text = "Edit SMS Body"
            Else
                cmdTestEmail.Text = "Send Test Email"
                cmdResetFile.Text = "Restore Email Body"
                cmdEditFile.Text = "Edit Email Body"
            End If
        End If
    End Sub

    Private Sub cmdHowToSMTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHowToSMTP.Click
        _MyMsgBox.Informational("Open Google and search for 'gmail smtp server name', replace 'gmail' with your email provider name. Usually the top link will have your SMTP server name. It will look like: smtp.gmail.com", "How to find SMTP Server Name?")
    End Sub

    Private Sub cmdOpenLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpenLog.Click
        Try
            If _Files.IsFileExist(_EmailSetup.NotificationLogFile, True) Then
                'open file
                _Files.Run_File(_EmailSetup.NotificationLogFile, True)
            End If
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to open Notification Log file...", "")
        End Try
    End Sub

    Private Sub chkEmailLog_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEmailLog.CheckedChanged
        Try
            ' Checking the box creates the log with a CSV header line when no log file exists yet.
            If chkEmailLog.Checked Then
                If Not _Files.IsFileExist(_EmailSetup.NotificationLogFile, False) Then
                    'create a log file
                    _Files.WriteFile_ByOneString("DATE_SEND, EMAILED_TO, SUBJECT, STATUS", _
                                                _EmailSetup.NotificationLogFile, False)
                End If
            Else
                ' AndAlso means the delete prompt appears only when a log file actually exists.
                ' Unchecking the box without agreeing keeps the file.
                If _Files.IsFileExist(_EmailSetup.NotificationLogFile, False) AndAlso _
                  _MyMsgBox.Questional("Delete Notification Log file also?", "Delete Log?") = DialogResult.Yes Then
                    'delete log file
                    _Files.Delete_File(_EmailSetup.NotificationLogFile, True)
                End If

            End If
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to create Notification Log file...", "")
        End Try
    End Sub

End Class
