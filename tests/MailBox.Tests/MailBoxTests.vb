Imports System.Data.OleDb
Imports System.IO
Imports CommonCode
Imports DbCode
Imports MailBox

''' <summary>
''' MailBox's two windows opened as the Gateway opens them, on a store filled here: mailbox 101
''' (rented, its holder with an e-mail address), 102 (expired). The store's mail account is the local
''' receiver (127.0.0.1:2525); each holder's address is unique, so its mail is told from others'.
''' </summary>
Public Class MailBoxTests
    Implements IDisposable

    ''' <summary>
    ''' Each message the local receiver takes in lands here as its own file; BACKEND_MAILDIR
    ''' overrides the default root. Every test reads this one Shared folder, so each holder's
    ''' address carries a random part.
    ''' </summary>
    Private Shared ReadOnly MailDir As String = Path.Combine(If(Environment.GetEnvironmentVariable("BACKEND_MAILDIR"), "/tmp/backend-mail"), "new")
    ''' <summary>
    ''' A fresh folder per test instance holds both databases; Dispose deletes it with everything in
    ''' it.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "MailBox.Tests", Guid.NewGuid.ToString("N"))
    Private ReadOnly storeDb As String = Path.Combine(folder, "RaldeVia.mdb")
    Private ReadOnly mboxDb As String = Path.Combine(folder, "MboxPackages.mdb")
    Private ReadOnly annEmail As String = "ann-" & Guid.NewGuid.ToString("N").Substring(0, 12) & "@mail.example"
    Private ReadOnly bobEmail As String = "bob-" & Guid.NewGuid.ToString("N").Substring(0, 12) & "@mail.example"
    ''' <summary>
    ''' Each answered message box as "title: text", in the order the boxes appeared; the tests
    ''' compare the whole list.
    ''' </summary>
    Private ReadOnly shown As New List(Of String)

    Public Sub New()
        ' Must be set before the first command, which runs against this path; each command below
        ' must report success or the test stops here.
        RaldeViaDb.path2db = storeDb
        Assert.True(RaldeViaDb.execute_cmd("UPDATE [Setup] SET [Name] = 'Ship Shop', [FName] = 'Sam', [LName] = 'Store', [Addr1] = '1 Main St', [City] = 'Town', [State] = 'NY', [Zip] = '10001', [Phone1] = '555-123-4567'"))
        Assert.True(RaldeViaDb.execute_cmd("UPDATE [Setup2] SET [SMTPUserID] = 'store@mail.example', [SMTPServerName] = '127.0.0.1', [SMTPServerPort] = 2525"))
        Assert.True(RaldeViaDb.execute_cmd("INSERT INTO Contacts ([ID], [Name], [EMail]) VALUES (1, 'Lee, Ann', '" & annEmail & "')"))
        Assert.True(RaldeViaDb.execute_cmd("INSERT INTO Contacts ([ID], [Name], [EMail]) VALUES (2, 'Old, Bob', '" & bobEmail & "')"))
        ' An end date a year ahead keeps mailbox 101 current, and 102's end date of yesterday
        ' makes it expired; dates go in as #M/d/yyyy# literals for the Access SQL.
        Assert.True(RaldeViaDb.execute_cmd("INSERT INTO Mailbox ([MailboxNumber], [Name], [EndDate], [Rented]) VALUES (101, 'Ann Lee', #" & Date.Today.AddYears(1).ToString("M/d/yyyy") & "#, True)"))
        Assert.True(RaldeViaDb.execute_cmd("INSERT INTO Mailbox ([MailboxNumber], [Name], [EndDate], [Rented]) VALUES (102, 'Bob Old', #" & Date.Today.AddDays(-1).ToString("M/d/yyyy") & "#, True)"))
        ' Links each mailbox to a contact by CID; the mail test expects the greeting to use that
        ' contact's Name in "Last, First" form, not the mailbox's Name.
        Assert.True(RaldeViaDb.execute_cmd("INSERT INTO MBXNamesList ([MBX], [Name], [CID]) VALUES (101, '', 1)"))
        Assert.True(RaldeViaDb.execute_cmd("INSERT INTO MBXNamesList ([MBX], [Name], [CID]) VALUES (102, '', 2)"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Drops steps a failed test left unrun and stops the timer, so they cannot act on the next
        ' test's windows; connections close before the folder goes, so no open handle holds the
        ' database files.
        UI.Reset()
        _Connection.CloseAllConnections()
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>The mail (as the receiver wrote it) sent to address, Nothing when none came.</summary>
    Private Shared Function Received(ByVal address As String, Optional ByVal tries As Integer = 50) As String
        ' Polls up to tries rounds, 100 ms apart: the default 50 waits about five seconds, while
        ' tries = 1 looks once, sleeps once and gives up. A plain substring search lets the
        ' address sit in a header or in the body.
        For i As Integer = 1 To tries
            For Each f As String In Directory.GetFiles(MailDir)
                Dim text As String = File.ReadAllText(f)
                If text.Contains(address) Then Return text
            Next
            Threading.Thread.Sleep(100)
        Next
        Return Nothing
    End Function

    ''' <summary>Answers a message box of 001: records its title and text, then clicks Ok.</summary>
    Private Sub Answer()
        ' Only queues the step; it runs later, when a MsgBoxOK form shows during the next Open_
        ' call, after any steps queued before it.
        UI.OnForm("MsgBoxOK", Sub(f) shown.Add(f.Text & ": " & UI.Find(Of Label)(f, "lblMsg").Text), "OK_Button")
    End Sub

    ''' <summary>Looks up the mailbox in the package center.</summary>
    Private Shared Sub Find(ByVal mailboxNo As String)
        ' Leaves the window open, so the next queued step for PackageProcessingCenter acts on the
        ' mailbox just found.
        UI.OnForm("PackageProcessingCenter", Sub(f) UI.Find(Of TextBox)(f, "txtMailboxNo").Text = mailboxNo, "cmdFind")
    End Sub

    <Fact>
    Public Sub PackageCenter_KeepsThePackages_AndMailsTheHolderTheNoticeListingThem()
        ' All steps are queued first; the Open_ call below blocks until the window closes, while
        ' the timer runs them in order: find, add two packages and save, answer the message,
        ' close.
        Find("101")
        UI.OnForm("PackageProcessingCenter",
                  Sub(f)
                      Assert.Equal("Ann Lee", UI.Find(Of Label)(f, "lblHolderName").Text)
                      UI.Find(Of ComboBox)(f, "cmbCarrier").Text = "UPS"
                      UI.Find(Of TextBox)(f, "txtLocation").Text = "shelf 3"
                      UI.Find(Of TextBox)(f, "txtTrackingNo").Text = "1Z298423984293"
                      UI.Find(Of TextBox)(f, "txtNotes").Text = "damaged box"
                      UI.Find(Of Button)(f, "cmdAddPackage").PerformClick()
                      ' Only the tracking number is retyped. The expected second row keeps UPS and
                      ' shelf 3 but has empty notes, so adding a package keeps carrier and
                      ' location and clears the notes.
                      UI.Find(Of TextBox)(f, "txtTrackingNo").Text = "1Z298423984087"
                      UI.Find(Of Button)(f, "cmdAddPackage").PerformClick()
                  End Sub, "cmdSaveAndEmail")
        Answer()
        UI.OnForm("PackageProcessingCenter", "cmdClose")
        _MailboxPackage.Open_PackageProcessingCenter(storeDb, mboxDb, Path.Combine(folder, "Reports.mdb"), "clerk7")

        Assert.Equal(0, UI.Pending)
        Assert.Equal({"Saved!: Packages were saved and the box holder was emailed."}, shown)
        Dim dreader As OleDbDataReader = Nothing
        Dim errText As String = String.Empty
        Assert.True(_Connection.GetDataReader(_Connection.DBTYPE.ACCESS, mboxDb, "Select [MailboxNumber], [Carrier], [TrackingNo], [Notes], [Location], [ClerkID], [ReceivedDate] From MboxPackages Order By [ID]", dreader, errText))
        Dim rows As New List(Of String)
        While dreader.Read()
            ' ReceivedDate is compared by date only, so the row passes at any time of day;
            ' String.Join writes the Boolean as True.
            rows.Add(String.Join("|", dreader(0), dreader(1), dreader(2), dreader(3), dreader(4), dreader(5), CDate(dreader(6)).Date = Date.Today))
        End While
        _Connection.CloseDataReader(dreader)
        Assert.Equal({"101|UPS|1Z298423984293|damaged box|shelf 3|clerk7|True", "101|UPS|1Z298423984087||shelf 3|clerk7|True"}, rows)

        Dim mail As String = Received(annEmail)
        Assert.Contains("Subject: You have a package in your Mailbox", mail)
        Assert.Contains("Dear Lee, Ann,", mail)
        ' The notice counts the packages and numbers each one with its carrier and tracking
        ' number; a notes line follows only where notes were typed.
        Assert.Contains("You have 2 packages in your mailbox:", mail)
        Assert.Contains("1. UPS: tracking number is 1Z298423984293", mail)
        Assert.Contains("notes: damaged box", mail)
        Assert.Contains("2. UPS: tracking number is 1Z298423984087", mail)
        Assert.Contains("Ship Shop", mail)
    End Sub

    <Fact>
    Public Sub BoxHolderWindow_MailsThePickedHolderTheLetterNotice()
        UI.OnForm("EmailBoxHolder",
                  Sub(f)
                      Dim lv As ListView = UI.Find(Of ListView)(f, "lvBoxHolders")
                      ' Both holders are listed, the expired one too. The pick goes by the e-mail
                      ' column (SubItems(2)) rather than by position, so list order does not
                      ' matter.
                      Assert.Equal(2, lv.Items.Count)
                      lv.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(2).Text = annEmail).Selected = True
                  End Sub, "cmdEmailLetter")
        Answer()
        UI.OnForm("EmailBoxHolder", "cmdClose")
        _MailboxPackage.Open_EmailBoxHolder(storeDb, mboxDb, Path.Combine(folder, "Reports.mdb"), "clerk7")

        Assert.Equal(0, UI.Pending)
        Assert.Equal({"Sent!: Email was sent successfully!"}, shown)
        Dim mail As String = Received(annEmail)
        Assert.Contains("Subject: You have a letter in your Mailbox", mail)
        Assert.Contains("Dear Lee, Ann,", mail)
    End Sub

    <Fact>
    Public Sub ExpiredOrUnknownMailbox_EndsInAMessage_NotAMail()
        Find("102")
        Answer()
        Find("999")
        Answer()
        ' After two failed finds the package group stays disabled, and saving with no packages
        ' gives the third message.
        UI.OnForm("PackageProcessingCenter", Sub(f) Assert.False(UI.Find(Of GroupBox)(f, "grbPackage").Enabled), "cmdSaveAndEmail")
        Answer()
        UI.OnForm("PackageProcessingCenter", "cmdClose")
        _MailboxPackage.Open_PackageProcessingCenter(storeDb, mboxDb, Path.Combine(folder, "Reports.mdb"), "clerk7")

        Assert.Equal(0, UI.Pending)
        ' The expired date is expected in the current culture's short date form, as
        ' ToShortDateString writes yesterday's date.
        Assert.Equal({"Expired Mailbox!: Mailbox #102 expired on " & Date.Today.AddDays(-1).ToShortDateString & ".",
                      "Unknown Mailbox!: Mailbox #999 is not rented.",
                      "No Packages!: Find the mailbox and add the packages that came for it."}, shown)
        ' One look is enough here: any file in MailDir that holds the expired holder's unique
        ' address fails the test.
        Assert.Null(Received(bobEmail, 1))
    End Sub

End Class
