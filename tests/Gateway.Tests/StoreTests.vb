Imports CommonShip
Imports Gateway2RaldeViaNet

''' <summary>The Gateway's store calls (address entry, reports, e-mail, mailbox, drop-off) on Interop.Gateway, on a store made here.</summary>
Public Class StoreTests
    Implements IDisposable

    Private ReadOnly gateway As New Interop.Gateway()
    ''' <summary>
    ''' Host.Store makes a new database in a new folder for each test instance and points
    ''' DbCode.RaldeViaDb.path2db at it, so the execute_cmd calls in these tests write to this
    ''' store.
    ''' </summary>
    Private ReadOnly storeDb As String = Host.Store()
    ''' <summary>
    ''' The store's folder also holds the other databases and files the tests name, such as
    ''' ZipCodes.mdb and the report's PDF.
    ''' </summary>
    Private ReadOnly dataFolder As String = Path.GetDirectoryName(storeDb)

    ''' <summary>
    ''' Runs after each test: clears the form handlers and closes the database connections along
    ''' with it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        UI.Reset()
        CommonCode._Connection.CloseAllConnections()
    End Sub

    <Fact>
    Public Sub AddressEntry_SavesTheContact_CheckedWithFedEx_AndHandsItBack()
        Dim contact As Object = New Host.Vb6Contact
        ' The entry form is filled in and OK is pressed, then the validation form's Apply takes
        ' the verified address, which shortens Street to St.
        UI.OnForm("AddressEntry", Sub(f)
                                      UI.Find(Of Control)(f, "cmbCompanyName").Text = "Shipping Co."
                                      UI.Find(Of Control)(f, "txtAddr1").Text = "300 Example Street"
                                      UI.Find(Of Control)(f, "cmbCity").Text = "Alameda"
                                      UI.Find(Of Control)(f, "txtState").Text = "CA"
                                      UI.Find(Of Control)(f, "txtZip").Text = "94501"
                                  End Sub, "cmdOK")
        UI.OnForm("AddressValidation", "cmdApply")
        Assert.True(gateway.Gateway_AddressEntry_ShowForm(FedExSetup, New Vb6Host.FormProps With {.Caption = "Ship To"}, storeDb, Path.Combine(dataFolder, "ZipCodes.mdb"), contact))
        Assert.Equal(0, UI.Pending)
        ' A ContactID above 0 shows the contact was saved in the store.
        Assert.True(contact.ContactID > 0)
        Assert.Equal("Shipping Co.|300 Example St", contact.CompanyName & "|" & contact.Addr1)
    End Sub

    <Fact>
    Public Sub Reports_SaveAReportAsPdf_AndLoadTheEngine()
        ' The report's formula selects invoice 1005, the row inserted here.
        Assert.True(DbCode.RaldeViaDb.execute_cmd("Insert Into Transactions (NumericInvoiceNumber, [SKU], [Desc], UnitPrice, [Qty], ExtPrice, STax) Values (1005, 'BOX-12', 'Box 12x12x12', 2.5, 2, 5, 0.41)"))
        Dim pdf As String = Path.Combine(dataFolder, "Corder.pdf")
        Dim report As New GarvoVia._ReportObject With {.DatabasePath = storeDb, .ReportDataSource = "ODBC", .ReportName = "Corder.rpt",
                                                       .ReportFormula = "{Transactions.NumericInvoiceNumber} = 1005", .IsSaveAsOnly = True, .ReportSaveAsPath = pdf}
        Assert.True(gateway.Gateway_GarvoVia_ExecuteLocalReport(report))
        ' IsSaveAsOnly writes the report to ReportSaveAsPath, and the file must start with the PDF
        ' header.
        Assert.StartsWith("%PDF", File.ReadAllText(pdf))
        Assert.True(gateway.Gateway_GarvoVia_InitSAPobjects())
    End Sub

    <Fact>
    Public Sub Email_OpensTheSetup_AndMailsNoticesStatementsAndReceipts()
        ' The setup form is closed as soon as it opens; the call is only checked to show it and
        ' return.
        UI.OnForm("EmailSetup", "Close")
        gateway.Gateway_EmailSetup_OpenForm(storeDb, dataFolder)
        Assert.Equal(0, UI.Pending)

        ' A new address, so only this test's mails are matched below.
        Dim customer As New Collection From {Host.Address("customer")}
        Dim statement As String = Path.Combine(dataFolder, "statement.pdf")
        ' The file attached to both statement mails.
        File.WriteAllText(statement, "%PDF-1.4 statement")
        Assert.True(gateway.Gateway_EmailNotification(storeDb, "<p>Your package has shipped.</p>", "Shipped", customer, ""))
        Assert.True(gateway.Gateway_EmailARStatement(storeDb, dataFolder, customer, statement, "Lee, Pat"))
        Assert.True(gateway.Gateway_EmailMBXStatement(storeDb, dataFolder, customer, statement, "Lee, Pat", "Mailbox Cancellation Notice"))

        ' The receipt read from the database is for invoice 1005, and in this new store this is
        ' its only line.
        Assert.True(DbCode.RaldeViaDb.execute_cmd("Insert Into Transactions (NumericInvoiceNumber, [SKU], [Desc], UnitPrice, [Qty], ExtPrice, STax) Values (1005, 'TAPE-2', 'Packing tape', 3.75, 1, 3.75, 0.31)"))
        Assert.True(gateway.Gateway_Email_HTMLReceipt_FromDb(storeDb, "1005", customer))
        Assert.True(gateway.Gateway_Email_HTMLReceipt_FromObject(storeDb, New GarvoVia._POS_Receipt With {.InvoiceNo = 1005}, customer))
        ' Subjects sorts its results, so this order is alphabetical rather than the send order.
        ' The two receipt calls give the same subject. customer(1) is the collection's only
        ' address, since Collection indexes start at 1.
        Assert.Equal({"Mailbox Cancellation Notice", "Receipt for Invoice # 1005", "Receipt for Invoice # 1005", "Shipped", "Your Statement is Attached"},
                     Subjects(customer(1), 5))
    End Sub

    <Fact>
    Public Sub Mailbox_KeepsAPackage_AndMailsTheBoxHolder()
        Dim holder As String = Host.Address("holder")
        ' Contact 1 has the holder's address, and mailbox 101 is rented until a year from today. A
        ' names-list row joins the two by CID. The date is written as an Access #M/d/yyyy#
        ' literal.
        Assert.True(DbCode.RaldeViaDb.execute_cmd("INSERT INTO Contacts ([ID], [Name], [EMail]) VALUES (1, 'Lee, Ann', '" & holder & "')"))
        Assert.True(DbCode.RaldeViaDb.execute_cmd("INSERT INTO Mailbox ([MailboxNumber], [Name], [EndDate], [Rented]) VALUES (101, 'Ann Lee', #" & Date.Today.AddYears(1).ToString("M/d/yyyy") & "#, True)"))
        Assert.True(DbCode.RaldeViaDb.execute_cmd("INSERT INTO MBXNamesList ([MBX], [Name], [CID]) VALUES (101, '', 1)"))
        Dim mboxDb As String = Path.Combine(dataFolder, "MboxPackages.mdb"), reportsDb As String = Path.Combine(dataFolder, "Reports.mdb")
        ' Four handlers in order: find mailbox 101; add a UPS package and save with e-mail;
        ' confirm the message; close.
        UI.OnForm("PackageProcessingCenter", Sub(f) UI.Find(Of TextBox)(f, "txtMailboxNo").Text = "101", "cmdFind")
        UI.OnForm("PackageProcessingCenter", Sub(f)
                                                 UI.Find(Of ComboBox)(f, "cmbCarrier").Text = "UPS"
                                                 UI.Find(Of TextBox)(f, "txtTrackingNo").Text = "1Z298423984293"
                                                 UI.Find(Of Button)(f, "cmdAddPackage").PerformClick()
                                             End Sub, "cmdSaveAndEmail")
        UI.OnForm("MsgBoxOK", "OK_Button")
        UI.OnForm("PackageProcessingCenter", "cmdClose")
        gateway.Gateway_MailboxPackage_Dashboard(storeDb, mboxDb, reportsDb, "clerk7")
        Assert.Equal(0, UI.Pending)

        ' The first holder in the list is selected and sent the letter notice.
        UI.OnForm("EmailBoxHolder", Sub(f) UI.Find(Of ListView)(f, "lvBoxHolders").Items(0).Selected = True, "cmdEmailLetter")
        UI.OnForm("MsgBoxOK", "OK_Button")
        UI.OnForm("EmailBoxHolder", "cmdClose")
        gateway.Gateway_MailboxHolder_Email(storeDb, mboxDb, reportsDb, "clerk7")
        Assert.Equal(0, UI.Pending)
        ' One mail for the package and one for the letter, sorted by subject.
        Assert.Equal({"You have a letter in your Mailbox", "You have a package in your Mailbox"}, Subjects(holder, 2))
    End Sub

    <Fact>
    Public Sub DropOff_RecordsTheCustomersPackage()
        Dim dropoffDb As String = Path.Combine(dataFolder, "DropOff.mdb")
        DbCode.RaldeVia_DropOffPackagesDb.path2db = dropoffDb
        Assert.True(DbCode.RaldeVia_DropOffPackagesDb.Execute("INSERT INTO DropOff_Compensation (CarrierName, PackagingFee) VALUES ('UPS', 2.5)"))
        ' A new tracking number per run, so the read below finds this package only.
        Dim trackingNo As String = "1Z" & Guid.NewGuid.ToString("N").Substring(0, 10).ToUpper
        UI.OnForm("DropOffManager", Sub(f)
                                        UI.Find(Of ComboBox)(f, "cmbCarrier").SelectedItem = "UPS"
                                        UI.Find(Of TextBox)(f, "txtTrackingNo").Text = trackingNo
                                    End Sub, "cmdAddPackage")
        ' Receipt, e-mail and SMS are turned off, so dropping off only records the package.
        UI.OnForm("DropOffManager", Sub(f)
                                        UI.Find(Of CheckBox)(f, "chkPrintReceipt").Checked = False
                                        UI.Find(Of CheckBox)(f, "chkEmail").Checked = False
                                        UI.Find(Of CheckBox)(f, "chkSMS").Checked = False
                                    End Sub, "cmdDropOff")
        UI.OnForm("MsgBoxOK", "OK_Button")
        UI.OnForm("DropOffManager", "cmdClose")
        ' The contact is a new Vb6Contact, whose default first and last names form the customer
        ' name read back below.
        gateway.Gateway_DropOff_ShowManager(Nothing, storeDb, dropoffDb, Path.Combine(dataFolder, "Reports.mdb"), "clerk7", New Host.Vb6Contact)
        Assert.Equal(0, UI.Pending)
        Dim packages As DataTable = Nothing
        ' Reads today's drop-offs for that customer; the first row must carry this test's tracking
        ' number.
        Assert.True(DropOff._DropOff.Read_Packages(Date.Today, Date.Today, "Pat Lee", packages))
        Assert.Equal(trackingNo, packages.Rows(0)("TrackingNo"))
    End Sub

End Class
