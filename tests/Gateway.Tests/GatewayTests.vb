Imports CommonShip
Imports Gateway2RaldeViaNet

''' <summary>Each group of the Gateway's methods, called on Interop.Gateway as the VB6 front end calls them.</summary>
Public Class GatewayTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test gets its own gateway,
    ''' called exactly as the front end calls it, with Object arguments for the replies.
    ''' </summary>
    Private ReadOnly gateway As New Interop.Gateway()

    ''' <summary>
    ''' xUnit calls Dispose after every test, so UI.Reset clears any form handlers a test left
    ''' behind before the next test sets up its own.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        UI.Reset()
    End Sub

    <Fact>
    Public Sub FedEx_ShipsDeletesRatesValidatesAndRegisters()
        ' One 2.5 lb package, PACK1. Host.Response gives a reply holding one entry per package,
        ' which the gateway fills in place.
        Dim shipment = Host.Shipment("FEDEX", "FEDEX-2DY", 2.5)
        Dim shipped As Object = Host.Response(shipment)
        ' The reply is filled in place, and the tracking number arrives in its first package
        ' entry; indexes on these collections start at 1.
        Assert.True(gateway.Gateway_FedExWeb_ShipAPackage(FedExSetup, shipment, shipped))
        Dim tracking As String = shipped.Packages(1).TrackingNo
        ' The 12-digit tracking number is what the delete call below takes, along with PACK1.
        Assert.Matches("^\d{12}$", tracking)
        Dim deleted As Object = New baseWebResponse_Shipment
        Assert.True(gateway.Gateway_FedExWeb_DeleteAPackage(FedExSetup, "PACK1", tracking, deleted))
        ' Two services to rate. AvailableServices(2) is the second, FEDEX-1ST, which must come
        ' back as available.
        Dim rates As Object = Host.TinT("FEDEX-GND", "FEDEX-1ST")
        Assert.True(gateway.Gateway_FedExWeb_TinTAPackage(FedExSetup, shipment, rates))
        Assert.True(rates.AvailableServices(2).IsServiceAvailable)

        ' The front end's own contact gets the verified address the user applies.
        Dim contact As Object = Host.Contact("300 Example Street", "Alameda", "ca", "94501")
        ' This is set up before the call, so when the validation form opens its Apply button takes
        ' the verified address. The lowercase "ca" and "Street" come back as "CA" and "St".
        UI.OnForm("AddressValidation", "cmdApply")
        Assert.True(gateway.Gateway_FedExWeb_AddressValidation(FedExSetup, contact))
        Assert.Equal("300 Example St|CA", contact.Addr1 & "|" & contact.State)

        ' These are ByRef outputs filled by the calls, and answer is shared by the three calls
        ' that follow.
        Dim userKey As String = "", userPass As String = "", meter As String = "", answer As String = ""
        Assert.True(gateway.Gateway_FedExWeb_RegisterUser(FedExSetup, contact, userKey, userPass, answer))
        ' Because the two values are concatenated, this passes when either the key or the password
        ' came back.
        Assert.NotEqual("", userKey & userPass)
        Assert.True(gateway.Gateway_FedExWeb_Subscribe(FedExSetup, contact, meter, answer))
        Assert.NotEqual("", meter)
        Assert.True(gateway.Gateway_FedExWeb_VersionCapture(FedExSetup, "13502", answer))
    End Sub

    <Fact>
    Public Sub iDimension_MeasuresThroughEveryCall_AndHandsBackTheDevicesError()
        Dim address As String = "", err As String = "", a As String = "", b As String = "", c As String = ""
        ' The device reports 12.5 x 8 x 6.25 in and a weight of 12.5. The address receives its
        ' host:port from the script's first output line.
        Using device = QubeVu("--length 12.5 --width 8 --height 6.25 --units in --weight 12.5", address)
            Assert.True(gateway.Gateway_iDimension_init_iDimension(address, "5000", err))
            Assert.Equal("Ready", gateway.Gateway_iDimension_CheckStatus(err))
            Assert.True(gateway.Gateway_iDimension_GetDimensions(a, b, c, err))
            Assert.Equal({"12.5", "8", "6.25"}, {a, b, c})
            Assert.True(gateway.Gateway_iDimension_GetDimensionalUnits(a, b, c, err))
            Assert.Equal({"in", "in", "in"}, {a, b, c})
            Assert.True(gateway.Gateway_iDimension_GetWeightInOz(a, err))
            Assert.True(gateway.Gateway_iDimension_GetWeight_Raw(b, err))
            Assert.True(gateway.Gateway_iDimension_GetScaleDisplayWeight(c, err))
            Dim unit As String = ""
            Assert.True(gateway.Gateway_iDimension_GetScaleWeightUnit(unit, err))
            ' From the reported weight of 12.5, the four calls give 12.5 in ounces, 1250 raw,
            ' 12.50 on the scale display and the unit oz.
            Assert.Equal({"12.5", "1250", "12.50", "oz"}, {a, b, c, unit})
            ' Disposing a Process object does not end the process, so the device is killed before
            ' Using ends.
            device.Kill()
        End Using
        ' This device is started with no measurement, so a weight read has nothing to return.
        Using device = QubeVu("", address)
            gateway.Gateway_iDimension_init_iDimension(address, "5000", err)
            ' The error is cleared after init so that the assertion below sees only what
            ' GetWeightInOz hands back.
            err = ""
            Assert.False(gateway.Gateway_iDimension_GetWeightInOz(a, err))
            Assert.Equal("No measurement captured", err)
            device.Kill()
        End Using
    End Sub

    ''' <summary>Starts stubs/QubeVu on a free port with the given measurement; address is its host:port.</summary>
    Private Function QubeVu(ByVal measurement As String, ByRef address As String) As Process
        ' Runs python3 from the PATH on the repository's QubeVu script, with the measurement as
        ' its arguments and the script path quoted so spaces survive. Standard output is
        ' redirected so the port the script prints can be read.
        Dim device = Process.Start(New ProcessStartInfo("python3", """" & Repository() & "/stubs/QubeVu/qubevu.py"" " & measurement) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' ReadLine waits until the script prints its port, so the address is known before the
        ' gateway is given it.
        address = "127.0.0.1:" & device.StandardOutput.ReadLine()
        Return device
    End Function

    Private Function Repository() As String
        ' Starts at the test binaries' folder and goes up one parent per pass until it reaches the
        ' folder holding BackEnd.sln.
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(dir, "BackEnd.sln"))
            ' TrimEnd drops a trailing slash so that GetDirectoryName really goes up a level:
            ' "/a/b/" alone would give "/a/b", but trimmed to "/a/b" it gives "/a".
            dir = Path.GetDirectoryName(dir.TrimEnd("/"c))
        Loop
        Return dir
    End Function

    <Fact>
    Public Sub FTP_UploadsAFile_AndDownloadsItBack()
        ' A GUID in the name keeps runs from clashing on the shared server at port 2121.
        Dim name As String = "gateway-" & Guid.NewGuid.ToString("N") & ".txt"
        Dim source As String = Path.Combine(Folder, name), saved As String = Path.Combine(Folder, "back-" & name)
        File.WriteAllText(source, "Closing drawer")
        ' The last argument, isShowUserUI, is False here, so no progress window is involved.
        Assert.True(gateway.Gateway_FTP_UploadFile(source, "ftp://127.0.0.1:2121", name, "store", "store", False))
        Assert.True(gateway.Gateway_FTP_DownloadFile("ftp://127.0.0.1:2121", name, saved, "store", "store", False))
        Assert.Equal("Closing drawer", File.ReadAllText(saved))

        ' With isShowUserUI True the progress window shows while each transfer runs; its Cancel fails the call.
        Dim address As String = "", shown As New List(Of String)
        ' Records each progress window as its caption plus the lblFile text, with line breaks
        ' turned into spaces, so there is one line per transfer for the comparison below.
        Dim report As Action(Of Form) = Sub(f) shown.Add(f.Text & " " & UI.Find(Of Label)(f, "lblFile").Text.Replace(vbCrLf, " "))
        ' At the throttled server's 32 KB a second, 128 KB takes about 4 seconds each way, long
        ' enough for the window to be caught while it shows.
        File.WriteAllText(source, New String("x"c, 128 * 1024))
        Using ftp = SlowFtp(address)
            ' One handler is set up per transfer, because the upload and the download each open
            ' their own progress window.
            UI.OnForm("ProgressDialog", report, Nothing)
            Assert.True(gateway.Gateway_FTP_UploadFile(source, address, "up-" & name, "store", "store", True))
            UI.OnForm("ProgressDialog", report, Nothing)
            Assert.True(gateway.Gateway_FTP_DownloadFile(address, "up-" & name, saved, "store", "store", True))
            Assert.Equal(File.ReadAllText(source), File.ReadAllText(saved))
            Assert.Equal({"Uploading... " & source & " to " & address & "/up-" & name, "Downloading... " & address & "/up-" & name & " to " & saved}, shown)
            ' These are set up for the third transfer. The progress window's Cancel is pressed,
            ' then the failure message box records its caption and is closed with OK.
            UI.OnForm("ProgressDialog", "cmdCancel")
            UI.OnForm("MessageBoxForm", Sub(f) shown.Add(f.Text), "OK")
            Assert.False(gateway.Gateway_FTP_UploadFile(source, address, "cancelled-" & name, "store", "store", True))
            Assert.Equal(0, UI.Pending)
            ' shown is zero-based, so entry 2 is the third one: the message box caption, after the
            ' two progress lines.
            Assert.Equal("FTP: Failed to upload a file...", shown(2))
            ftp.Kill()
        End Using
    End Sub

    ''' <summary>
    ''' An FTP server of the test's own (pyftpdlib, user store/store, serving Folder) that sends and takes 32 KB a
    ''' second, so that a transfer lasts long enough to be seen; address is ftp://127.0.0.1:port.
    ''' </summary>
    Private Function SlowFtp(ByRef address As String) As Process
        ' Port 0 lets the OS choose a free port, which the script prints before serving. Folder
        ' arrives as sys.argv[1] and becomes the user's home with permissions 'elradfmw'. The read
        ' and write limits are in bytes per second.
        Dim script As String = "import sys;from pyftpdlib import authorizers,handlers,servers;a=authorizers.DummyAuthorizer();a.add_user('store','store',sys.argv[1],perm='elradfmw');" &
            "h=handlers.FTPHandler;h.authorizer=a;h.dtp_handler=handlers.ThrottledDTPHandler;h.dtp_handler.read_limit=h.dtp_handler.write_limit=32768;" &
            "s=servers.FTPServer(('127.0.0.1',0),h);print(s.address[1],flush=True);s.serve_forever()"
        Dim ftp = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-c """ & script & """ """ & Folder & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        address = "ftp://127.0.0.1:" & ftp.StandardOutput.ReadLine()
        Return ftp
    End Function

    <Fact>
    Public Sub PackMasterII_HandsBackTheContentsAndCharges()
        ' A new database file per run, named by a GUID, so the rows inserted here meet no earlier
        ' ones.
        DbCode.RaldeViaDb.path2db = Path.Combine(Folder, Guid.NewGuid.ToString("N") & ".mdb")
        ' One box, 16x12x10, marked as packaging material and as the default in its class.
        Assert.True(DbCode.RaldeViaDb.execute_cmd("INSERT INTO Inventory (SKU, [Desc], Sell, Quantity, Department, L, W, H, MaterialsClass, PackagingMaterials, DefaultInClass) VALUES ('B1612', 'Box 16x12x10', 4, 10, 'BOXES', 16, 12, 10, 'Box', True, True)"))
        Assert.True(DbCode.RaldeViaDb.execute_cmd("INSERT INTO Contents (CID, Contents, Category) VALUES (96, 'Glassware', 'GLASS')"))
        ' An item of 12x8x6 and 3 lb, whose ContentsID of 96 matches the Contents row above.
        Dim gShip As Object = New PackMasterII.gShip_Class With {.actualWeight = 3, .ContentsID = 96, .DecVal = 200, .Length = 12, .Width = 8, .Height = 6}
        UI.OnForm("PackMaster", "cmdApply")
        gateway.Gateway_PackMasterII(DbCode.RaldeViaDb.path2db, True, True, gShip)
        Assert.Equal(0, UI.Pending)
        Assert.Equal("Glassware", gShip.Contents)
        Assert.Equal("B1612", gShip.RegPackItems(1).SKU)
        ' The item's length of 12 is replaced by the chosen box's 16.
        Assert.Equal(16.0, gShip.Length)
    End Sub

    <Fact>
    Public Sub UPS_ShipsRatesVoidsAndRegisters()
        Dim setup As Object = New UPSWeb2.UPSSetupData With {.RaldeVia_AccessLicenseNumber = "AL1", .RaldeVia_DeveloperLicenseNumber = "DL1",
            .RaldeVia_AccessLicensingOnlyNumber = "ALO1", .RaldeVia_Username = "storeuser", .RaldeVia_Password = "secret1", .RaldeVia_ShipperNumber = "A1B2C3",
            .RaldeVia_PaymentType = "SENDER", .LabelImageType = "GIF Image", .LabelStockSize_Height = "6", .LabelStockSize_Width = "4", .LabelFilePath = Folder}
        Dim shipment = Host.Shipment("UPS", "UPS-GND", 3)
        ' Ticks make the package ID differ on each run.
        shipment.Packages(1).PackageID = "UPS" & Date.Now.Ticks
        Dim shipped As Object = Host.Response(shipment)
        Assert.True(gateway.Gateway_UPSWeb_ShipAPackage(setup, shipment, shipped))
        Dim tracking As String = shipped.ShipmentID
        ' The number is 1Z followed by the setup's shipper number, A1B2C3.
        Assert.StartsWith("1ZA1B2C3", tracking)
        Dim rates As Object = Host.TinT("UPS-GND", "UPS-NDA")
        Assert.True(gateway.Gateway_UPSWeb_TinTAPackage(setup, shipment, rates))
        Assert.Equal("1 day", rates.AvailableServices(2).ArrivalTransitTime)
        ' Voids the package by its unique ID and the tracking number just received.
        Assert.True(gateway.Gateway_UPSWeb_VoidAPackage(setup, shipment.Packages(1).PackageID, tracking))

        ' The agreement's checkbox is ticked before Accept is pressed. The invoice form then gets
        ' the account's invoice details before Finish.
        UI.OnForm("UserAgreement", Sub(f) UI.Find(Of CheckBox)(f, "chkReadAgreement").Checked = True, "cmdAccept")
        UI.OnForm("UserInvoice", Sub(f)
                                     UI.Find(Of TextBox)(f, "txtInvoiceNo").Text = "INV778"
                                     UI.Find(Of TextBox)(f, "txtInvoiceAmount").Text = "120.40"
                                     UI.Find(Of TextBox)(f, "txtInvoiceControlID").Text = "C9"
                                 End Sub, "cmdFinish")
        Assert.True(gateway.Gateway_UPSWeb_RegisterRequest(setup, Host.Contact("200 Sample St", "Utica", "NY", "13502")))
        Assert.Equal(0, UI.Pending)
        ' The setup object is changed in place: its "AL1" licence number is replaced by 16 hex
        ' characters from registration.
        Assert.Matches("^[0-9A-F]{16}$", setup.RaldeVia_AccessLicenseNumber)
    End Sub

    <Fact>
    Public Sub FedExOneRateAndOpenShipments_ShipRateAndKeepAnOpenShipment()
        Dim shipment = Host.Shipment("FEDEX", "FEDEX-2DY", 4)
        ' The FEDEX_ONE_RATE surcharge is added to the service used by the OneRate calls below.
        shipment.CarrierService.ServiceSurcharges.Add(New _baseServiceSurcharge With {.Name = "FEDEX_ONE_RATE", .Description = "FEDEX_ONE_RATE", .IsToShow = True})
        Dim shipped As Object = Host.Response(shipment)
        Assert.True(gateway.Gateway_FedExWeb_OpeRate_ShipAPackage(FedExSetup, shipment, shipped))
        Assert.Matches("^\d{12}$", shipped.Packages(1).TrackingNo)
        Dim rates As Object = Host.TinT("FEDEX-GND", "FEDEX-1ST")
        Assert.True(gateway.Gateway_FedExWeb_OpeRate_TinTAPackage(FedExSetup, shipment, rates))
        ' With this service, FEDEX-GND comes back unavailable and FEDEX-1ST available.
        Assert.Equal({False, True}, {rates.AvailableServices(1).IsServiceAvailable, rates.AvailableServices(2).IsServiceAvailable})

        ' Two packages, PACK1 and PACK2, of 2 and 3 lb. The shipment's TrackingNo is a new id per
        ' run, which the later calls share to refer to this open shipment.
        Dim open = Host.Shipment("FEDEX", "FEDEX-PRI", 2, 3)
        open.TrackingNo = "OPEN" & Guid.NewGuid.ToString("N").Substring(0, 8)
        Dim created As Object = Host.Response(open)
        Assert.True(gateway.Gateway_FedExWeb_OpenShip_CreateShipment(FedExSetup, open, created))
        Dim added = Host.Shipment("FEDEX", "FEDEX-PRI", 5)
        ' PACK3 gets the open shipment's TrackingNo, so the add call puts it into that shipment.
        added.TrackingNo = open.TrackingNo
        added.Packages(1).PackageID = "PACK3"
        Dim addedReply As Object = Host.Response(added)
        Assert.True(gateway.Gateway_FedExWeb_OpenShip_AddPackages(FedExSetup, added, addedReply))
        ' The edit uses the tracking number returned by the add call, with the weight changed from
        ' 5 to 7 lb.
        added.Packages(1).TrackingNo = addedReply.Packages(1).TrackingNo
        added.Packages(1).Weight_LBs = 7
        Assert.True(gateway.Gateway_FedExWeb_OpenShip_EditPackage(FedExSetup, added, Host.Response(added)))
        Dim first = Host.Shipment("FEDEX", "FEDEX-PRI", 2)
        first.TrackingNo = open.TrackingNo
        ' Deletes PACK1 by the tracking number from the create call, which leaves PACK2 and PACK3.
        first.Packages(1).TrackingNo = created.Packages(1).TrackingNo
        Assert.True(gateway.Gateway_FedExWeb_OpenShip_DeletePackages(FedExSetup, first, New baseWebResponse_Shipment))
        ' The confirm reply lists the two remaining packages, and the call fills in their tracking
        ' numbers and labels.
        Dim confirmed As Object = New baseWebResponse_Shipment
        confirmed.Packages.Add(New baseWebResponse_Package With {.PackageID = "PACK2"})
        confirmed.Packages.Add(New baseWebResponse_Package With {.PackageID = "PACK3"})
        Assert.True(gateway.Gateway_FedExWeb_OpenShip_ConfirmShipment(FedExSetup, open, confirmed))
        Assert.Equal({created.Packages(2).TrackingNo, added.Packages(1).TrackingNo}, {confirmed.Packages(1).TrackingNo, confirmed.Packages(2).TrackingNo})
        ' The label shows the edited 7 lb, not the 5 lb the package was added with.
        Assert.Contains("WEIGHT: 7 LB", confirmed.Packages(2).LabelImage)
        ' A second open shipment under a new id, created only to be deleted.
        open.TrackingNo &= "B"
        Assert.True(gateway.Gateway_FedExWeb_OpenShip_CreateShipment(FedExSetup, open, Host.Response(open)))
        Assert.True(gateway.Gateway_FedExWeb_OpenShip_DeleteShipment(FedExSetup, open, New baseWebResponse_Shipment))
    End Sub

    <Fact>
    Public Sub Printers_SendFilesAndTexts_ToTheThermalAndReceiptPrinters()
        ' Thermal jobs are looked for in BACKEND_THERMALDIR, or in /tmp/backend-thermal when that
        ' is unset. Receipt jobs are looked for as files under HOME/PDF.
        Dim thermal As String = If(Environment.GetEnvironmentVariable("BACKEND_THERMALDIR"), "/tmp/backend-thermal")
        Dim pdfs As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        ' Counts are taken first, so only new files count. Each printer must gain two files, one
        ' for the file call and one for the text call.
        Dim jobs As Integer = Directory.GetFiles(thermal).Length, receipts As Integer = Directory.GetFiles(pdfs).Length
        Dim file As String = Path.Combine(Folder, "receipt.txt")
        IO.File.WriteAllText(file, "Closing Drawer" & vbCrLf & "Total 12.50")
        Assert.True(gateway.Gateway_SendFileToThermalPrinter("Thermal", file))
        Assert.True(gateway.Gateway_SendTextToThermalPrinter("Thermal", "Total 12.50" & vbLf))
        Assert.True(gateway.Gateway_SendFileToReceiptPrinter("CITIZEN CT-S2000", file, False, False))
        Assert.True(gateway.Gateway_SendTextToReceiptPrinter("CITIZEN CT-S2000", "Sales Receipt"))
        ' Polls up to 60 times at 500 ms, about 30 seconds, because the printed files can appear
        ' after the calls return.
        For wait As Integer = 1 To 60
            If Directory.GetFiles(thermal).Length >= jobs + 2 AndAlso Directory.GetFiles(pdfs).Length >= receipts + 2 Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Assert.True(Directory.GetFiles(thermal).Length >= jobs + 2 AndAlso Directory.GetFiles(pdfs).Length >= receipts + 2)
    End Sub

    <Fact>
    Public Sub Endicia_AccountFormsLabelsStampsPickupsStatusRefundScanFormAndAddress()
        ' A new account id per run, G plus nine hex digits, with its own label folder.
        Dim account As String = "G" & Guid.NewGuid.ToString("N").Substring(0, 9)
        Dim labels As String = Directory.CreateDirectory(Path.Combine(Folder, account)).FullName
        Dim setup As Object = New EndiciaWeb._EndiciaSetup With {.RequesterID = "lxxx", .AccountID = account, .PassPhrase = "first phrase", .PartnerCustomerID = "C100",
            .PartnerTransactionID = "T100", .Test = "No", .LabelFilePath = labels, .LabelImageType = "GIF Image", .LabelType = "Default", .LabelSubtype = "None",
            .LabelSize = "4X6", .DbPath = Path.Combine(labels, "RaldeVia.mdb")}
        ' The change form is given the new phrase, and setup.PassPhrase holds it afterwards.
        UI.OnForm("ChangePassPhrase", Sub(f) UI.Find(Of TextBox)(f, "txtChangeTo").Text = "second phrase", "cmdApply")
        UI.OnForm("MsgBoxOK", "OK_Button")
        gateway.Gateway_EndiciaWeb_ChangePassPhrase(setup)
        Assert.Equal("second phrase", setup.PassPhrase)
        Using client As New Net.WebClient
            ' Posts to the local service on port 8102, marking this account as paid before postage
            ' is bought.
            client.UploadString("http://127.0.0.1:8102/billing", "account=" & account & "&paid=yes")
        End Using
        ' Three handlers in order: add 25, confirm the message, then leave the buying form.
        UI.OnForm("BuyingPostage", Sub(f) UI.Find(Of TextBox)(f, "txtAmountToAdd").Text = "25", "cmdApply")
        UI.OnForm("MsgBoxOK", "OK_Button")
        UI.OnForm("BuyingPostage", "cmdExit")
        gateway.Gateway_EndiciaWeb_BuyPostage(setup)
        Dim balance As String = Nothing
        UI.OnForm("AccountStatus", Sub(f) balance = UI.Find(Of Label)(f, "lblPostageBalance").Text, "cmdExit")
        gateway.Gateway_EndiciaWeb_AccountStatus(setup)
        ' The balance label shows 25 formatted as currency in the current culture, for example
        ' $25.00 under en-US.
        Assert.Equal(25D.ToString("C"), balance)
        UI.OnForm("PackagePickUp", Sub(f) UI.Find(Of ComboBox)(f, "cmbPickupLocation").Text = "Mail Room", "cmdApply")
        UI.OnForm("MsgBoxOK", "OK_Button")
        gateway.Gateway_EndiciaWeb_PickUpLocation(setup)
        Assert.Equal(0, UI.Pending)

        Dim shipment = Host.Shipment("USPS", "USPS-PRI", 2, 3)
        Dim shipped As Object = Host.Response(shipment)
        Assert.True(gateway.Gateway_EndiciaWeb_ShipAPackage(setup, shipment, shipped))
        ' The second package's number starts with 9405.
        Assert.StartsWith("9405", shipped.Packages(2).TrackingNo)
        Dim printed As New EndiciaWeb._EndiciaWeb._Labels With {.PrinterName = "PDF"}
        printed.LabelPath.Add(labels & "\PACK1_label1.GIF")
        gateway.Gateway_EndiciaWeb_Print(printed, True)
        Dim stamps As Object = New baseWebResponse_Shipment
        stamps.Packages.Add(New baseWebResponse_Package With {.PackageID = "STAMP1"})
        ' Two first-class letter stamps of 1 oz each, as a test print; the charge comes back in
        ' stamps.TotalCharges.
        Dim stamp As New EndiciaWeb._EndiciaStamps With {.MailClass = "FirstClass", .MailpieceShape = "Letter", .Quantity = 2, .WeightOz = 1, .ShipDate = Date.Today, .ToCountryCode = "US", .TestPrint = True}
        Assert.True(gateway.Gateway_EndiciaWeb_DYMOStamp(setup, stamp, stamps))
        Assert.True(stamps.TotalCharges > 0)

        Dim pickup As Object = New baseWebResponse_Shipment
        pickup.Packages.Add(New baseWebResponse_Package With {.ServiceCode = "USPS-PRI", .PackageWeight = 5})
        Assert.True(gateway.Gateway_EndiciaWeb_SchedulePickup(setup, pickup))
        ' The pickup's confirmation number, WTC plus 8 digits, is kept in ShipmentID on the same
        ' object that goes to the cancel call.
        Assert.Matches("^WTC\d{8}$", pickup.ShipmentID)
        Assert.True(gateway.Gateway_EndiciaWeb_CancelPickup(setup, pickup))
        UI.OnForm("PackageStatus", "cmdExit")
        Assert.True(gateway.Gateway_EndiciaWeb_PackageStatus(setup, shipped))
        Dim refund As Object = New baseWebResponse_Shipment
        refund.Packages.Add(shipped.Packages(1))
        Assert.True(gateway.Gateway_EndiciaWeb_PackageRefund(setup, refund))
        ' The refund result comes back as the text "True" in the package's LabelImage.
        Assert.Equal("True", refund.Packages(1).LabelImage)
        Dim scan As Object = New baseWebResponse_Shipment
        scan.Packages.Add(shipped.Packages(2))
        Assert.True(gateway.Gateway_EndiciaWeb_SCANform(setup, scan))
        ' The SCAN form's id, ten digits, comes back in ShipmentID.
        Assert.Matches("^\d{10}$", scan.ShipmentID)

        Dim contact As Object = Host.Contact("200 Oak Avenue", "Alameda", "CA", "94501")
        UI.OnForm("DialAZipForm", "cmdApply")
        Assert.True(gateway.Gateway_EndiciaWeb_DialAZip(labels, contact))
        Assert.Equal(0, UI.Pending)
        ' The ZIP comes back with a four-digit extension, 94501-dddd.
        Assert.Matches("^94501-\d{4}$", contact.Zip)
    End Sub

End Class
