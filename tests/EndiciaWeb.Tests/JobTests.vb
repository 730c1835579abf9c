Imports CommonShip
Imports EndiciaWeb

''' <summary>One test a job, each through _EndiciaWeb's own call against the stand-in.</summary>
Public Class JobTests

    <Fact>
    Public Sub ShipAPackage_WritesTheLabels_AndReturnsTrackingAndCharges()
        ' "Eltron Thermal" maps to EPL2, as ServiceAndPackaging_MapToEndiciaNames checks, which is
        ' why the label file read below has the .EPL extension.
        Dim setup As _EndiciaSetup = NewSetup("Eltron Thermal")
        Dim rsp As baseWebResponse_Shipment = Ship(setup, NewShipment("USPS-PRI", 2, 3))
        ' Packages is indexed from 1: Packages(1) is PACK1, the 2 lb package, and Packages(2) is
        ' the 3 lb one.
        Assert.StartsWith("9405", rsp.Packages(1).TrackingNo)
        Assert.NotEqual(rsp.Packages(1).TrackingNo, rsp.Packages(2).TrackingNo)
        ' The third argument compares to two decimal places, so the total must round to 13.60.
        Assert.Equal(6.25 + 7.35, rsp.TotalCharges, 2)
        ' A label file is named from the reply's package ID plus "_label1" and the extension of
        ' the image type. An EPL label is text, so the tracking number can be found both in the
        ' file and in LabelImage.
        Assert.Contains(rsp.Packages(2).TrackingNo, File.ReadAllText(Path.Combine(setup.LabelFilePath, "PACK2_label1.EPL")))
        Assert.Contains(rsp.Packages(2).TrackingNo, rsp.Packages(2).LabelImage)
    End Sub

    <Fact>
    Public Sub ShipInternational_WritesTheLabelAndTheCustomsDeclaration()
        Dim setup As _EndiciaSetup = NewSetup("GIF Image")
        Dim rsp As baseWebResponse_Shipment = Ship(setup, NewShipment("USPS-INTL-PMI", 1))
        Assert.Matches("^CJ\d{9}US$", rsp.Packages(1).TrackingNo)
        Assert.Equal(32.95, rsp.TotalCharges, 2)
        ' An international GIF label gives two files, label1 and label2. Each is decoded from a
        ' copy of its bytes in a MemoryStream, so no handle on the file stays open while the image
        ' is checked.
        For Each part As String In {"PACK1_label1.GIF", "PACK1_label2.GIF"}
            Using img As Drawing.Image = Drawing.Image.FromStream(New MemoryStream(File.ReadAllBytes(Path.Combine(setup.LabelFilePath, part))))
                Assert.Equal(200, img.Width)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub DymoStamp_WritesTheStampsPdf_AndReturnsTheirRate()
        Dim setup As _EndiciaSetup = NewSetup("PDF")
        Dim stamp As New _EndiciaStamps
        stamp.MailClass = "FirstClass"
        stamp.MailpieceShape = "Letter"
        stamp.Quantity = 2
        stamp.WeightOz = 2
        stamp.ShipDate = Date.Today
        stamp.ToCountryCode = "US"
        stamp.TestPrint = True
        ' The reply package's ID names the PDF the stamps are written to, PACKID1_stamp.PDF.
        Dim rsp As baseWebResponse_Shipment = NewResponse("PACKID1")
        Assert.True(_EndiciaWeb.Request_Stamp(setup, stamp, rsp))
        ' Quantity 2 at 0.64 each gives the expected total of 1.28.
        Assert.Equal(2 * 0.64, rsp.TotalCharges, 2)
        Assert.StartsWith("%PDF", File.ReadAllText(Path.Combine(setup.LabelFilePath, "PACKID1_stamp.PDF")))
    End Sub

    <Fact>
    Public Sub ChangePassPhrase_ChangesItAtTheService_AndHandsItBack()
        Dim setup As _EndiciaSetup = NewSetup()
        ' The setup is handed over as Object. Afterwards the same setup must show the new phrase,
        ' and the shipment below succeeds only if the service accepted it.
        Dim accountSetup As Object = setup
        UI.OnForm("ChangePassPhrase", Sub(f) UI.Find(Of TextBox)(f, "txtChangeTo").Text = "second phrase", "cmdApply")
        UI.OnForm("MsgBoxOK", "OK_Button")
        _EndiciaWeb.Open_ChangePassPhraseForm(accountSetup)
        Assert.Equal(0, UI.Pending)
        Assert.Equal("second phrase", setup.PassPhrase)
        Assert.True(Ship(setup, NewShipment("USPS-PRI", 1)).Packages(1).TrackingNo.Length > 0)
    End Sub

    <Fact>
    Public Sub BuyPostage_AddsTheAmount_OnceBillingIsPaid()
        Dim setup As _EndiciaSetup = NewSetup()
        SetBilling(setup, True)
        ' The "C" format uses the current culture, as the form's balance label must for the two
        ' strings to match; under en-US, 25 becomes "$25.00".
        Assert.Equal(25D.ToString("C"), BuyPostage(setup, "25", "recredited Successfully"))
    End Sub

    <Fact>
    Public Sub AccountStatus_ShowsTheBalances()
        Dim setup As _EndiciaSetup = NewSetup()
        Dim shown As New List(Of String)
        ' Controls.Find with True also searches nested containers, and (0) takes the first match.
        ' The three texts are collected in the order the names are listed.
        UI.OnForm("AccountStatus", Sub(f) shown.AddRange({"lblPostageBalance", "lblAccountStatus", "txtAccount"}.Select(Function(n) f.Controls.Find(n, True)(0).Text)), "cmdExit")
        _EndiciaWeb.Open_AccountStatusForm(setup)
        ' A new account shows a zero balance, status "A" and its own ID.
        Assert.Equal({0D.ToString("C"), "A", setup.AccountID}, shown)
    End Sub

    <Fact>
    Public Sub SchedulePickup_ReturnsTheConfirmationNumber()
        Dim setup As _EndiciaSetup = NewSetup()
        ' The pickup location has to be saved before scheduling, because Request_SchedulePickup is
        ' given only the setup and the reply.
        SavePickupLocation(setup, "Mail Room", "")
        Dim rsp As baseWebResponse_Shipment = NewResponse("1")
        rsp.Packages(1).ServiceCode = "USPS-PRI"
        rsp.Packages(1).PackageWeight = 2
        Assert.True(_EndiciaWeb.Request_SchedulePickup(setup, rsp))
        Assert.Matches("^WTC\d{8}$", rsp.ShipmentID)
    End Sub

    <Fact>
    Public Sub CancelPickup_CancelsTheScheduledOne()
        Dim setup As _EndiciaSetup = NewSetup()
        SavePickupLocation(setup, "Front Door", "")
        Dim rsp As baseWebResponse_Shipment = NewResponse("1")
        Assert.True(_EndiciaWeb.Request_SchedulePickup(setup, rsp))
        Assert.True(_EndiciaWeb.Request_CancelPickup(setup, rsp))
        ' Cancelling a second time fails. ShipmentAlerts is indexed from 1 like Packages, so (1)
        ' is its first alert.
        Assert.False(_EndiciaWeb.Request_CancelPickup(setup, rsp))
        Assert.Contains("already cancelled", CStr(rsp.ShipmentAlerts(1)))
    End Sub

    <Fact>
    Public Sub PackageStatus_ShowsTheStatusOfEachNumber()
        Dim setup As _EndiciaSetup = NewSetup()
        Dim shipped As String = Ship(setup, NewShipment("USPS-PRI", 1)).Packages(1).TrackingNo
        Dim shown As New List(Of String)
        ' The handler selects each entry of the tracking-number combo in turn and records its
        ' latest status; the expected list below has the reply's numbers in the order given.
        UI.OnForm("PackageStatus", Sub(f)
                                       Dim combo = UI.Find(Of ComboBox)(f, "cmbTrackingNo")
                                       For i As Integer = 0 To combo.Items.Count - 1
                                           combo.SelectedIndex = i
                                           shown.Add(combo.Text & ": " & UI.Find(Of Label)(f, "lblLatestStatus").Text)
                                       Next
                                   End Sub, "cmdExit")
        ' The second number was never shipped, so its status is expected to differ from the first.
        Assert.True(_EndiciaWeb.Request_PackageStatus(setup, NewResponse(shipped, "9400100000000000000000")))
        Assert.Equal({shipped & ": Shipping Label Created", "9400100000000000000000: No record of this item"}, shown)
    End Sub

    <Fact>
    Public Sub Refund_ApprovesALiveLabel_AndReturnsItsPostage()
        ' test:="No" asks for a live label, so billing has to be set to paid and postage bought
        ' before shipping.
        Dim setup As _EndiciaSetup = NewSetup(test:="No")
        SetBilling(setup, True)
        BuyPostage(setup, "10", "recredited Successfully")
        Dim rsp As baseWebResponse_Shipment = Ship(setup, NewShipment("USPS-PRI", 1))
        Assert.True(_EndiciaWeb.Request_PackageRefund(setup, rsp))
        ' The refund result comes back in the package's LabelImage, as "True" when approved, and
        ' its message comes back in LabelCustomsImage.
        Assert.Equal("True", rsp.Packages(1).LabelImage)
        Assert.Equal("$5.15 returned to the postage balance.", rsp.Packages(1).LabelCustomsImage)
    End Sub

    <Fact>
    Public Sub SCANform_ReturnsTheSubmissionID_AndSavesTheForm()
        Dim setup As _EndiciaSetup = NewSetup()
        ' Two packages go on one SCAN form. Its submission ID comes back in ShipmentID and also
        ' names the saved image.
        Dim rsp As baseWebResponse_Shipment = Ship(setup, NewShipment("USPS-PRI", 1, 1))
        Assert.True(_EndiciaWeb.Request_SCANform(setup, rsp))
        Assert.Matches("^\d{10}$", rsp.ShipmentID)
        Assert.True(File.Exists(Path.Combine(setup.LabelFilePath, "SCANform_" & rsp.ShipmentID & ".GIF")))
    End Sub

    <Fact>
    Public Sub DialAZip_UseVerified_PutsTheVerifiedAddressInTheContact()
        ' contact is declared As Object, so contact.Addr1 and contact.Zip below are read
        ' late-bound.
        Dim contact As Object = NewContact("200 Oak Avenue", "Alameda", "CA", "94501")
        UI.OnForm("DialAZipForm", "cmdApply")
        ' The first argument is a folder path, here the temp folder; Apply takes the verified
        ' address.
        Assert.True(_EndiciaWeb.Submit_DialAZip(Path.GetTempPath, contact))
        ' "Avenue" comes back as "Ave" and the ZIP gains four digits, which shows the verified
        ' fields replaced the originals.
        Assert.Equal("200 Oak Ave", contact.Addr1)
        Assert.Matches("^94501-\d{4}$", contact.Zip)
    End Sub

    <Fact>
    Public Sub PrintLabels_PrintsTwoToAPage()
        Dim setup As _EndiciaSetup = NewSetup("GIF Image")
        Ship(setup, NewShipment("USPS-INTL-PMI", 1))
        Dim labels As New _EndiciaWeb._Labels
        labels.PrinterName = "PDF"
        ' Three images at two to a page must give two pages; the first label is simply listed
        ' twice.
        labels.LabelPath.AddRange({"PACK1_label1.GIF", "PACK1_label2.GIF", "PACK1_label1.GIF"}.Select(Function(f) setup.LabelFilePath & "\" & f))
        Dim pdfDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' The files already in the folder are recorded so that Except can pick out the new PDF.
        Dim before As String() = Directory.GetFiles(pdfDir)
        _EndiciaWeb.Print_LabelsFromImage2On1Page(labels, True)
        Dim printed As String = Nothing
        ' The PDF is written by another process, so the loop polls up to 100 times at 200 ms,
        ' about 20 seconds. It stops once a new file ends with "%%EOF".
        For wait As Integer = 1 To 100
            printed = Directory.GetFiles(pdfDir).Except(before).FirstOrDefault
            If printed IsNot Nothing AndAlso File.ReadAllText(printed).TrimEnd.EndsWith("%%EOF") Then Exit For
            Threading.Thread.Sleep(200)
        Next
        Assert.True(printed IsNot Nothing, "no PDF came out of the PDF queue")
        ' "/Type /Page" followed by anything but "s" counts page objects and skips the "/Type
        ' /Pages" tree node.
        Assert.Equal(2, Text.RegularExpressions.Regex.Matches(File.ReadAllText(printed), "/Type\s*/Page[^s]").Count)
    End Sub

End Class
