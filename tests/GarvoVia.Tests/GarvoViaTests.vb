Imports System.IO
Imports DbCode
Imports GarvoVia

''' <summary>
''' 008's reports and receipts as the Gateway calls them, on a store database made here: the reports through the
''' Crystal stand-in (PDF, the CUPS queue "PDF", the viewer), the receipts through the local mail receiver.
''' </summary>
Public Class GarvoViaTests
    Implements IDisposable

    ''' <summary>
    ''' Mail from the local receiver is read from the new subfolder of the directory named in
    ''' BACKEND_MAILDIR, or a fixed temp directory when that variable is unset.
    ''' </summary>
    Private Shared ReadOnly MailDir As String = Path.Combine(If(Environment.GetEnvironmentVariable("BACKEND_MAILDIR"), "/tmp/backend-mail"), "new")
    ''' <summary>
    ''' Reports sent to the printer named PDF are looked for as files in the PDF folder of the
    ''' user's profile.
    ''' </summary>
    Private Shared ReadOnly PrintDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
    ''' <summary>
    ''' xUnit builds the class once per test, so each test gets a database file with a new GUID name
    ''' and never sees another test's rows.
    ''' </summary>
    Private ReadOnly dbPath As String = Path.Combine(Path.GetTempPath(), "garvovia-" & Guid.NewGuid.ToString("N") & ".mdb")

    ''' <summary>The store: its mail settings and texts, invoice 1005 (five lines, one payment) and invoice 1006.</summary>
    Public Sub New()
        ' The path is set first, so every execute_cmd below goes to this test's database.
        RaldeViaDb.path2db = dbPath
        RaldeViaDb.execute_cmd("Update [Setup] Set [Email] = 'store@mail.example', [InvoiceStatement] = 'All sales are final.', [CouponText] = 'Save 10% on your next visit.' Where [ID] = 1")
        ' The SMTP server is the local receiver on port 2525. With ReceiptOnOffOptions 11, the
        ' invoice receipt is expected to carry both the statement and the coupon text, while the
        ' object receipt set to 00 leaves out its disclaimer.
        RaldeViaDb.execute_cmd("Update [Setup2] Set [SMTPServerName] = '127.0.0.1', [SMTPServerPort] = 2525, [ReceiptOnOffOptions] = '11' Where [ID] = 1")
        ' Invoice 1005's lines total 5 + 3.75 + 4 + 5 + 6.5 = 24.25, plus tax of 0.41 + 0.31 +
        ' 0.33 + 0.41 + 0.54 = 2.00, which gives the 26.25 paid below.
        RaldeViaDb.execute_cmd("Insert Into Transactions (NumericInvoiceNumber, [SKU], [Desc], UnitPrice, [Qty], ExtPrice, STax) Values (1005, 'BOX-12', 'Box 12x12x12', 2.5, 2, 5, 0.41)")
        RaldeViaDb.execute_cmd("Insert Into Transactions (NumericInvoiceNumber, [SKU], [Desc], UnitPrice, [Qty], ExtPrice, STax) Values (1005, 'TAPE-2', 'Packing tape', 3.75, 1, 3.75, 0.31)")
        RaldeViaDb.execute_cmd("Insert Into Transactions (NumericInvoiceNumber, [SKU], [Desc], UnitPrice, [Qty], ExtPrice, STax) Values (1005, 'BUBL-1', 'Bubble wrap', 4, 1, 4, 0.33)")
        RaldeViaDb.execute_cmd("Insert Into Transactions (NumericInvoiceNumber, [SKU], [Desc], UnitPrice, [Qty], ExtPrice, STax) Values (1005, 'LBL-4', 'Labels', 1.25, 4, 5, 0.41)")
        RaldeViaDb.execute_cmd("Insert Into Transactions (NumericInvoiceNumber, [SKU], [Desc], UnitPrice, [Qty], ExtPrice, STax) Values (1005, 'PEAN-1', 'Packing peanuts', 6.5, 1, 6.5, 0.54)")
        ' Invoice 1006 has one line and no payment; its box must not appear in reports filtered to
        ' 1005.
        RaldeViaDb.execute_cmd("Insert Into Transactions (NumericInvoiceNumber, [SKU], [Desc], UnitPrice, [Qty], ExtPrice, STax) Values (1006, 'BOX-06', 'Box 6x6x6', 1.5, 1, 1.5, 0.12)")
        RaldeViaDb.execute_cmd("Insert Into Payments (NumericInvoiceNumber, AcctName, SalesRep, [Date], [Time], [CardName], [Paid], [Payment]) Values (1005, 'Sample Customer', 'Ann', #1/5/2026#, #10:15:00#, 'VISA', 26.25, 'Credit Card')")
    End Sub

    ''' <summary>
    ''' Removes the database and the PDF saved beside it; File.Delete does nothing when a file does
    ''' not exist.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(dbPath)
        File.Delete(Path.ChangeExtension(dbPath, ".pdf"))
    End Sub

    ''' <summary>
    ''' Every report prints one copy on the printer named PDF, from this test's database.
    ''' </summary>
    Private Function Report(ByVal reportName As String, ByVal dataSource As String, ByVal formula As String) As _ReportObject
        Return New _ReportObject With {.DatabasePath = dbPath, .PrinterName = "PDF", .ReportDataSource = dataSource, .NumberOfCopies = 1,
                                       .ReportName = reportName, .ReportFormula = formula}
    End Function

    ''' <summary>The text of the file written in folder since then that holds mark (a mail, or a PDF read by pdftotext).</summary>
    Private Function NewFile(ByVal folder As String, ByVal since As DateTime, ByVal mark As String) As String
        ' Polls up to 100 times with 200 ms pauses, about 20 seconds, because the print queue and
        ' the mail receiver write their files after the call returns. If nothing matches it
        ' returns empty text, so the caller's Contains check fails.
        For i As Integer = 1 To 100
            ' Only non-empty files written since the start time are read, which passes over files
            ' left by earlier tests and files not yet written.
            For Each f In New DirectoryInfo(folder).GetFiles().Where(Function(x) x.LastWriteTimeUtc >= since AndAlso x.Length > 0)
                Dim text As String = If(f.Extension = ".pdf", PdfText(f.FullName), File.ReadAllText(f.FullName))
                If text.Contains(mark) Then Return text
            Next
            Threading.Thread.Sleep(200)
        Next
        Return ""
    End Function

    Private Function PdfText(ByVal pdf As String) As String
        ' With - as its output, pdftotext writes the text to standard output, which is read in
        ' full; -layout keeps each row's columns on one line.
        Using p = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            Return p.StandardOutput.ReadToEnd()
        End Using
    End Function

    <Fact>
    Public Sub ReportSavedAsPdf_HoldsTheSelectedRows()
        ' The PDF is named after the database file, so Dispose can find and delete it.
        Dim pdf As String = Path.ChangeExtension(dbPath, ".pdf")
        ' The formula keeps only invoice 1005's rows, so Box 6x6x6 from invoice 1006 must be
        ' absent.
        Dim rpt = Report("Corder.rpt", "ODBC", "{Transactions.NumericInvoiceNumber} = 1005")
        rpt.IsSaveAsOnly = True
        rpt.ReportSaveAsPath = pdf
        _LocalReport.Execute_ODBC_ToPDF(rpt)
        Dim text As String = PdfText(pdf)
        Assert.Contains("Corder", text)
        Assert.Contains("Box 12x12x12", text)
        Assert.Contains("Packing tape", text)
        Assert.DoesNotContain("Box 6x6x6", text)
    End Sub

    <Fact>
    Public Sub ReportPrinted_OnTheNamedPrinter()
        ' The start time is taken before the call, in UTC, to compare with LastWriteTimeUtc in
        ' NewFile.
        Dim t = DateTime.UtcNow
        _LocalReport.Execute_ODBC(Report("PostOffice.rpt", "ODBC", "{Payments.AcctName} = ""Sample Customer"""))
        Dim text As String = NewFile(PrintDir, t, "PostOffice")
        Assert.Contains("Sample Customer", text)
    End Sub

    <Fact>
    Public Sub ReportPreviewed_PrintsFromTheViewer()
        Dim rpt = Report("PaidOut.rpt", "ODBC", "{Payments.NumericInvoiceNumber} = 1005")
        rpt.IsPreviewReport = True
        Dim shown As String = Nothing
        UI.OnForm("ReportViewer", Sub(f) shown = f.Text, "cmdPrint")
        UI.OnForm("ReportViewer", "Close")
        Dim t = DateTime.UtcNow
        _LocalReport.Execute_ODBC(rpt)
        ' The viewer's caption is expected to be the report file name, and the printed copy should
        ' show the 26.25 payment.
        Assert.Equal("PaidOut.rpt", shown)
        Assert.Contains("26.25", NewFile(PrintDir, t, "PaidOut"))
    End Sub

    <Fact>
    Public Sub ReportFromDataSet_PrintsTheQuerysRows()
        Dim t = DateTime.UtcNow
        ' The data source here is a SQL query and the formula is empty, so the rows come from the
        ' query alone: only invoice 1006's BOX-06.
        _LocalReport.Execute_DataSet(Report("Product.rpt", "Select [SKU], [Desc] From Transactions Where NumericInvoiceNumber = 1006", ""))
        Dim text As String = NewFile(PrintDir, t, "Product")
        Assert.Contains("BOX-06", text)
        Assert.DoesNotContain("TAPE-2", text)
    End Sub

    <Fact>
    Public Sub InitSAPobjects_LoadsTheEngine()
        ' There is no assertion: the test passes if loading the engine throws nothing.
        _LocalReport.InitSAPobjects()
    End Sub

    <Fact>
    Public Sub HTMLReceiptFromDb_MailsTheInvoice()
        Dim t = DateTime.UtcNow
        Dim emailTo As New Collection
        emailTo.Add("customer@mail.example")
        Assert.True(Receipt_HTML.Email_POS_HTMLReceipt_FromDb(1005, emailTo))
        ' Invoice 1005 is read from the database, and its mail is found by the subject line.
        Dim mail As String = NewFile(MailDir, t, "Subject: Receipt for Invoice # 1005")
        Assert.Contains("To: customer@mail.example", mail)
        For Each sku As String In {"BOX-12", "TAPE-2", "BUBL-1", "LBL-4", "PEAN-1"}
            Assert.Contains("<tr><td>" & sku & "</td>", mail)
        Next
        Assert.Contains("26.25", mail)
        Assert.Contains("All sales are final.", mail)
        Assert.Contains("Save 10% on your next visit.", mail)
    End Sub

    <Fact>
    Public Sub HTMLReceiptFromObject_MailsItsLines()
        Dim receipt As New _POS_Receipt
        For i As Integer = 1 To 5
            receipt.Items.Add(New _POS_ReceiptItem With {.SKU = "LBL-" & i, .Desc = "Shipping labels 4 x 6 in, roll of 250", .UnitPrice = 0.25, .Qty = 4, .ExtPrice = 1, .Tax = 0.08})
        Next
        receipt.Disclaimer = "All sales are final."
        ' OnOffOptions 00 is expected to keep the disclaimer out of the mail.
        receipt.OnOffOptions = "00"
        Dim t = DateTime.UtcNow
        Assert.True(Receipt_HTML.Email_POS_HTMLReceipt_FromObject(receipt, New Collection From {"customer@mail.example"}))
        ' No invoice number is set on the receipt, so the subject is expected to read 0.
        Dim mail As String = NewFile(MailDir, t, "Subject: Receipt for Invoice # 0")
        For i As Integer = 1 To 5
            Assert.Contains("<tr><td>LBL-" & i & "</td>", mail)
        Next
        ' Five items at ExtPrice 1 and Tax 0.08 give 5 + 0.40 = 5.40.
        Assert.Contains("5.40", mail)
        Assert.DoesNotContain("All sales are final.", mail)
    End Sub

    <Fact>
    Public Sub DropOffReceipt_MailsThePackages()
        Dim receipt As New _DropOff_Receipt
        receipt.Name = "Sample Customer"
        receipt.DropOffDate = #1/5/2026 10:15:00 AM#
        ' These are five tracking numbers, one for UPS and four for FedEx, and each is expected
        ' somewhere in the mail.
        Dim tracking As String() = {"1Z383827468346599", "794614433551", "1Z383827468346600", "794614433552", "9400100000000000000001"}
        receipt.Items.Add(New _DropOff_ReceiptItem With {.Carrer = "UPS", .TrackingNumb = tracking(0), .Notes = "damaged", .PackagingFee = 4})
        For i As Integer = 1 To 4
            receipt.Items.Add(New _DropOff_ReceiptItem With {.Carrer = "FedEx", .TrackingNumb = tracking(i), .Notes = "box taped again at the counter; label reprinted by the clerk on duty", .PackagingFee = 2.5})
        Next
        receipt.Disclaimer = "Packages are held for 30 days."
        Dim t = DateTime.UtcNow
        Assert.True(DropOff_Receipt_HTML.Email_DropOff_HTMLReceipt_FromObject(receipt, New Collection From {"customer@mail.example"}))
        Dim mail As String = NewFile(MailDir, t, "Subject: Drop Off Receipt")
        For Each number As String In tracking
            Assert.Contains(number, mail)
        Next
        ' The packaging fees give 4 + 4 × 2.5 = 14.00.
        Assert.Contains("14.00", mail)
        Assert.Contains("Packages are held for 30 days.", mail)
    End Sub

    <Fact>
    Public Sub HTMLReceiptFromDb_WithoutLines_MailsNothing_AndAMailNotSentSaysWhy()
        ' Invoice 999 has no lines, so nothing is sent and the call returns False.
        Assert.False(Receipt_HTML.Email_POS_HTMLReceipt_FromDb(999, New Collection From {"customer@mail.example"}))
        ' Port 1 on the local host refuses the connection; the change stays in this test's
        ' database.
        RaldeViaDb.execute_cmd("Update [Setup2] Set [SMTPServerPort] = 1 Where [ID] = 1")
        ' A refused connection shows up as an ArgumentException whose message contains "refused",
        ' not as a False return.
        Dim ex = Assert.Throws(Of ArgumentException)(Function() Receipt_HTML.Email_POS_HTMLReceipt_FromDb(1005, New Collection From {"customer@mail.example"}))
        Assert.Contains("refused", ex.Message)
    End Sub

End Class
