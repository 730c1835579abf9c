Imports System.Net.Mail
Imports System.Data.OleDb
Imports CommonCode
Imports CommonShip
Imports DbCode

''' <summary>
''' E-mail notifications of a store: its setup form, and the notices, AR and mailbox statements sent
''' through the store's own mail account (the SMTP settings in Setup2 of RaldeViaDb.path2db, which
''' the caller sets). gDBpath is the store's data folder: its notices are in gDBpath\Notifications\,
''' their subjects in gDBpath\EmailNotifications.mdb.
''' </summary>
Public Module _EmailSetup

    ''' <summary>The store owner, for the %StoreOwnerName%, %StoreName%, %StoreAddress% and %StorePhone% keywords.</summary>
    Public StoreOwner As New _baseContact
    ''' <summary>The store's own notices (edited by the user), ending in "\".</summary>
    Public NotificationsFolder As String = String.Empty
    ''' <summary>The original notices, shipped beside this program, ending in a separator.</summary>
    Public NotificationsBINFolder As String = String.Empty
    ''' <summary>The log of sent notices, kept while the setup form's log box is checked.</summary>
    Public NotificationLogFile As String = String.Empty

    Private Const AR_StatementFile As String = "Your Statement is Attached.rtf"
    Private Const MBX_StatementFile As String = "Your Mailbox Statement is Attached.rtf"

    ''' <summary>
    ''' Points the folders, the log and EmailNotificationsDb at the store's data folder, and copies
    ''' there each original notice the store doesn't have yet.
    ''' </summary>
    Public Sub set_Folders(ByVal gDBpath As String)
        NotificationsFolder = gDBpath & "\Notifications\"
        ' CodeBase: where this program is installed, also when its host runs a shadow copy of it
        NotificationsBINFolder = IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(EmailSetup).Assembly.CodeBase).LocalPath), "Notifications") & IO.Path.DirectorySeparatorChar
        NotificationLogFile = NotificationsFolder & "NotificationLog.csv"
        EmailNotificationsDb.path2db = gDBpath & "\EmailNotifications.mdb"

        For Each original As String In IO.Directory.GetFiles(NotificationsBINFolder)
            Dim notice As String = NotificationsFolder & IO.Path.GetFileName(original)
            If Not _Files.IsFileExist(notice, False) Then
                _Files.CopyFile_ToNewFolder(original, notice, False)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shows the e-mail setup form of the store whose data folder is gDBpath. The default instance
    ''' is shown, because the SMS form reads its controls.
    ''' </summary>
    Public Sub Open_EmailSetupForm(ByVal gDBpath As String)
        set_Folders(gDBpath)
        EmailSetup.ShowDialog()
        EmailSetup.Dispose()
    End Sub

    ''' <summary>
    ''' Mails the customer's AR statement (the PDF attachment) with the store's "Your Statement is
    ''' Attached" notice.
    ''' </summary>
    Public Function Email_AR_Statement(ByVal gDBpath As String, ByVal emailTo As Object, ByVal attachment As String, ByVal customerName As String) As Boolean
        Return email_Notice(gDBpath, AR_StatementFile, emailTo, attachment, customerName, String.Empty)
    End Function

    ''' <summary>
    ''' Mails the box holder's mailbox statement (the PDF attachment) with the store's "Your Mailbox
    ''' Statement is Attached" notice; a noticeType (e.g. "Mailbox Cancellation Notice") is its subject.
    ''' </summary>
    Public Function Email_MBX_Statement(ByVal gDBpath As String, ByVal emailTo As Object, ByVal attachment As String, ByVal customerName As String, Optional ByVal noticeType As String = "") As Boolean
        Return email_Notice(gDBpath, MBX_StatementFile, emailTo, attachment, customerName, noticeType)
    End Function

    ''' <summary>
    ''' Sends the notice fileName: its RTF with the keywords replaced, as HTML, under its subject in
    ''' Notifications unless a subject is given.
    ''' </summary>
    Private Function email_Notice(ByVal gDBpath As String, ByVal fileName As String, ByVal emailTo As Object, ByVal attachment As String, ByVal customerName As String, ByVal subject As String) As Boolean
        set_Folders(gDBpath)
        RaldeViaDb.Setup_GetAddress_StoreOwner(StoreOwner)
        If String.Empty = subject Then
            Dim reader As OleDbDataReader = Nothing
            If EmailNotificationsDb.Read_Notification(fileName, reader) Then
                subject = _Convert.Null2DefaultValue(reader.Item("EmailSubject"), "")
            End If
            EmailNotificationsDb.Close_dreader(reader)
        End If

        Dim rtf As String = IO.File.ReadAllText(NotificationsFolder & fileName)
        Dim html As String = String.Empty
        Dim errorText As String = String.Empty
        replace_KeyWords(rtf, customerName)
        If Not _RTF2HTML.Convert_(rtf, html, errorText) Then
            Throw New ArgumentException(fileName & ": " & errorText)
        End If
        Return Send_NotificationEmail(html, subject, emailTo, attachment)
    End Function

    ''' <summary>
    ''' Fills the keywords of a notice's RTF with the customer's name and the store owner's details.
    ''' </summary>
    Private Sub replace_KeyWords(ByRef rtf As String, ByVal customerName As String)
        rtf = rtf.Replace("%Customer%", customerName)
        rtf = rtf.Replace("%StoreOwnerName%", StoreOwner.FNameLName)
        rtf = rtf.Replace("%StoreName%", StoreOwner.CompanyName)
        Dim address As String = StoreOwner.Addr1 & "\par "
        If String.Empty <> StoreOwner.Addr2 Then address &= StoreOwner.Addr2 & "\par "
        rtf = rtf.Replace("%StoreAddress%", address & StoreOwner.CityStateZip)
        rtf = rtf.Replace("%StorePhone%", StoreOwner.Tel)
    End Sub

    ''' <summary>
    ''' Sends the HTML body from the store's account (Setup2) to each address of emailTo (a
    ''' Collection of addresses), with the file attached unless attachment is "", logged when the
    ''' log file exists. A mail that isn't sent throws ArgumentException with the reason.
    ''' </summary>
    Public Function Send_NotificationEmail(ByVal body As String, ByVal subject As String, ByVal emailTo As Object, ByVal attachment As String) As Boolean
        Dim _SMTP As New _MySMTP_MailObject
        Dim reader As OleDbDataReader = Nothing
        If RaldeViaDb.Setup2_GetSMTP_Settings(reader) Then
            With _SMTP
                .UserName = _Convert.Null2DefaultValue(reader.Item("SMTPUserID"), "")
                .UserPassword = _Convert.Null2DefaultValue(reader.Item("SMTPUserPassword"), "")
                .Server = _Convert.Null2DefaultValue(reader.Item("SMTPServerName"), "")
                .Port = _Convert.Null2DefaultValue(reader.Item("SMTPServerPort"), "587")
                .Encrypted = _Convert.Null2DefaultValue(reader.Item("SMTPServerEncrypted"), False)
                .EmailCopy = _Convert.Null2DefaultValue(reader.Item("SMTPEmailCopy"), False)
                If _Files.IsFileExist(_Convert.Null2DefaultValue(reader.Item("SMTPNotificationLog"), ""), False) Then
                    .NotificationLog = reader.Item("SMTPNotificationLog")
                End If
                .EmailSet.From = New MailAddress(.UserName)
            End With
        End If
        RaldeViaDb.Close_dreader(reader)

        With _SMTP.EmailSet
            For Each address As Object In emailTo
                .To.Add(address.ToString)
            Next
            .Subject = subject
            .Body = body
            .IsBodyHtml = True
            If String.Empty <> attachment Then .Attachments.Add(New Attachment(attachment))
        End With

        Send_NotificationEmail = _Email.Send_Notification(_SMTP)
        _SMTP.EmailSet.Dispose()
        If Not Send_NotificationEmail Then Throw New ArgumentException(_SMTP.ErrorMsg)
    End Function

End Module
