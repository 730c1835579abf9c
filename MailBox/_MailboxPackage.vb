Imports System.Data.OleDb
Imports System.Text
Imports CommonCode
Imports CommonMsgBox
Imports DbCode
Imports EmailNotification

''' <summary>
''' The mailboxes of a store: the package center, where a clerk records the packages that came for
''' a mailbox and its holders are e-mailed the package notice listing them, and the window that
''' e-mails a box holder the letter notice. The notices are the store's own (003's), sent from the
''' store's mail account.
''' </summary>
Public Module _MailboxPackage

    Public Const PackageNoticeFile As String = "You have a package in your Mailbox.rtf"
    Public Const LetterNoticeFile As String = "You have a letter in your Mailbox.rtf"

    ''' <summary>The clerk who records the packages.</summary>
    Public ClerkID As String = String.Empty
    ''' <summary>The store's data folder (that of its RaldeVia.mdb), where its notices are.</summary>
    Private gDBpath As String = String.Empty

    Private Sub set_Paths(ByVal raldeviaDbPath As String, ByVal mboxpackagesDbPath As String, ByVal clerkid As String)
        RaldeViaDb.path2db = raldeviaDbPath
        _MboxPackagesDb.path2db = mboxpackagesDbPath
        _MailboxPackage.ClerkID = clerkid
        gDBpath = raldeviaDbPath.Substring(0, Math.Max(0, raldeviaDbPath.Replace("/", "\").LastIndexOf("\")))
    End Sub

    ''' <summary>
    ''' Shows the package center of the store whose database is raldeviaDbPath; the packages go into
    ''' mboxpackagesDbPath under the clerk's ID.
    ''' </summary>
    Public Sub Open_PackageProcessingCenter(ByVal raldeviaDbPath As String, ByVal mboxpackagesDbPath As String, ByVal reportsDbPath As String, ByVal clerkid As String)
        set_Paths(raldeviaDbPath, mboxpackagesDbPath, clerkid)
        PackageProcessingCenter.ShowDialog()
        PackageProcessingCenter.Dispose()
    End Sub

    ''' <summary>
    ''' Shows the list of box holders of the store whose database is raldeviaDbPath, to e-mail one of
    ''' them the letter notice.
    ''' </summary>
    Public Sub Open_EmailBoxHolder(ByVal raldeviaDbPath As String, ByVal mboxpackagesDbPath As String, ByVal reportsDbPath As String, ByVal clerkid As String)
        set_Paths(raldeviaDbPath, mboxpackagesDbPath, clerkid)
        EmailBoxHolder.ShowDialog()
        EmailBoxHolder.Dispose()
    End Sub

    ''' <summary>
    ''' True when the mailbox is rented and not expired; holderName is then its holder. Otherwise the
    ''' clerk is told why and the result is False.
    ''' </summary>
    Public Function IsActive_Mailbox(ByVal mailboxNo As Long, ByRef holderName As String) As Boolean
        Dim expdate As Date
        Dim isRented As Boolean
        IsActive_Mailbox = False
        If Not RaldeViaDb.Mailbox_GetExpirationDate(mailboxNo, expdate, isRented) OrElse Not isRented Then
            _MyMsgBox.Exclamational("Mailbox #" & mailboxNo.ToString & " is not rented.", "Unknown Mailbox!")
        ElseIf expdate < Date.Today Then
            _MyMsgBox.Exclamational("Mailbox #" & mailboxNo.ToString & " expired on " & expdate.ToShortDateString & ".", "Expired Mailbox!")
        Else
            holderName = RaldeViaDb.Mailbox_GetName(mailboxNo)
            IsActive_Mailbox = True
        End If
    End Function

    ''' <summary>
    ''' One notice for each name on the mailbox that has an e-mail address, listing the packages.
    ''' False when no name has one.
    ''' </summary>
    Public Function Get_PackageNotices(ByVal mailboxNo As Long, ByVal packages As List(Of _EmailMboxPackageItem), ByRef notices As Collection) As Boolean
        Dim dreader As OleDbDataReader = Nothing
        notices = New Collection
        If RaldeViaDb.Mailbox_GetNameList(mailboxNo, dreader) Then
            While dreader.Read()
                If String.Empty <> _Convert.Null2DefaultValue(dreader.Item("MboxEmail"), "") Then
                    Dim notice As New _EmailMboxPackageItems
                    notice.CustomerName = _Convert.Null2DefaultValue(dreader.Item("MboxName"), "")
                    notice.EmailTo = dreader.Item("MboxEmail")
                    notice.PackageItems = packages
                    notices.Add(notice)
                End If
            End While
        End If
        _Connection.CloseDataReader(dreader)
        Return 0 < notices.Count
    End Function

    ''' <summary>
    ''' Records each package for the mailbox under the clerk's ID; False at the first one not written.
    ''' </summary>
    Public Function Save_Packages(ByVal mailboxNo As Long, ByVal packages As List(Of _EmailMboxPackageItem)) As Boolean
        For Each item As _EmailMboxPackageItem In packages
            If Not _MboxPackagesDb.Insert_Package(mailboxNo, item, ClerkID) Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Mails the holder the package notice listing the packages; HTMLBody is the body sent.
    ''' </summary>
    Public Function Email_PackageNotice(ByVal notice As _EmailMboxPackageItems) As Boolean
        Return email_Notice(PackageNoticeFile, notice)
    End Function

    ''' <summary>
    ''' Mails the box holder the letter notice.
    ''' </summary>
    Public Function Email_LetterNotice(ByVal customerName As String, ByVal emailTo As String) As Boolean
        Dim notice As New _EmailMboxPackageItems
        notice.CustomerName = customerName
        notice.EmailTo = emailTo
        Return email_Notice(LetterNoticeFile, notice)
    End Function

    ''' <summary>
    ''' Sends the store's notice fileName, its keywords filled, as HTML under its subject.
    ''' </summary>
    Private Function email_Notice(ByVal fileName As String, ByVal notice As _EmailMboxPackageItems) As Boolean
        Dim rtf As String = String.Empty
        Dim subject As String = String.Empty
        Dim errorText As String = String.Empty
        email_Notice = False
        If load_Notice(fileName, rtf, subject) Then
            replace_KeyWords(rtf, notice)
            If _RTF2HTML.Convert_(rtf, notice.HTMLBody, errorText) Then
                Dim emailTo As New Collection
                emailTo.Add(notice.EmailTo)
                email_Notice = _EmailSetup.Send_NotificationEmail(notice.HTMLBody, subject, emailTo, String.Empty)
            Else
                _MyMsgBox.Exclamational("Could not convert RTF to HTML.", "Failed!")
            End If
        End If
    End Function

    ''' <summary>
    ''' The store's notice (from gDBpath\Notifications\) and its subject, with the store owner for
    ''' the store's keywords.
    ''' </summary>
    Private Function load_Notice(ByVal fileName As String, ByRef rtf As String, ByRef subject As String) As Boolean
        Dim reader As OleDbDataReader = Nothing
        RaldeViaDb.Setup_GetAddress_StoreOwner(_EmailSetup.StoreOwner)
        _EmailSetup.set_Folders(gDBpath)
        If EmailNotificationsDb.Read_Notification(fileName, reader) Then
            subject = _Convert.Null2DefaultValue(reader.Item("EmailSubject"), "")
        End If
        _Connection.CloseDataReader(reader)
        Return _Files.ReadFile_ToEnd(_EmailSetup.NotificationsFolder & fileName, True, rtf)
    End Function

    ''' <summary>
    ''' Fills the notice's keywords: the customer, the packages (count, then carrier, tracking number,
    ''' notes and location of each) and the store owner's details. The text goes into RTF, so a line
    ''' ends in "\par".
    ''' </summary>
    Private Sub replace_KeyWords(ByRef rtf As String, ByVal notice As _EmailMboxPackageItems)
        rtf = rtf.Replace("%Customer%", notice.CustomerName)

        If notice.PackageItems IsNot Nothing Then
            If 1 = notice.PackageItems.Count Then
                rtf = rtf.Replace("%Packages#%", "1 package")
            Else
                rtf = rtf.Replace("%Packages#%", notice.PackageItems.Count.ToString & " packages")
            End If

            Dim sbPackageInfo As New StringBuilder
            For i As Integer = 1 To notice.PackageItems.Count
                Dim item As _EmailMboxPackageItem = notice.PackageItems(i - 1)
                sbPackageInfo.AppendLine(String.Format("{0}. {1}: tracking number is {2}\par", i, item.Carrier, item.TrackingNo))
                If String.Empty <> item.Notes Then sbPackageInfo.AppendLine(String.Format("notes: {0}\par", item.Notes))
                If String.Empty <> item.Location Then sbPackageInfo.AppendLine(String.Format("location: {0}\par", item.Location))
            Next
            rtf = rtf.Replace("%Carrier: Tracking#%", sbPackageInfo.ToString)
        End If

        rtf = rtf.Replace("%StoreOwnerName%", _EmailSetup.StoreOwner.FNameLName)
        rtf = rtf.Replace("%StoreName%", _EmailSetup.StoreOwner.CompanyName)
        Dim sbStoreAddress As New StringBuilder
        sbStoreAddress.AppendLine(String.Format("{0}\par", _EmailSetup.StoreOwner.Addr1))
        If String.Empty <> _EmailSetup.StoreOwner.Addr2 Then _
           sbStoreAddress.AppendLine(String.Format("{0}\par", _EmailSetup.StoreOwner.Addr2))
        sbStoreAddress.AppendLine(_EmailSetup.StoreOwner.CityStateZip)
        rtf = rtf.Replace("%StoreAddress%", sbStoreAddress.ToString)
        rtf = rtf.Replace("%StorePhone%", _EmailSetup.StoreOwner.Tel)
    End Sub

End Module
