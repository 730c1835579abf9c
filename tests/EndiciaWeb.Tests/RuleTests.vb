Imports System.Data.OleDb
Imports CommonShip
Imports EndiciaWeb

''' <summary>The rules and error paths the jobs rest on.</summary>
Public Class RuleTests

    ''' <summary>
    ''' Alerts are joined with "; ", so an exact comparison with one message also proves there was
    ''' only one alert.
    ''' </summary>
    Private Function Alerts(ByVal rsp As baseWebResponse_Shipment) As String
        Return String.Join("; ", rsp.ShipmentAlerts.Cast(Of String))
    End Function

    <Fact>
    Public Sub Refusals_GoToTheAlerts_AndStopTheShipmentAtThatPackage()
        Dim setup As _EndiciaSetup = NewSetup()
        Dim rsp As baseWebResponse_Shipment = NewResponse("PACK1", "PACK2", "PACK3")
        ' The second package weighs 0 lb. The first package is labeled, the call stops at the
        ' second, and the third is never sent, so it keeps "PACK3", the tracking number
        ' NewResponse gave it.
        Assert.False(_EndiciaWeb.Request_ShippingLabel(setup, NewShipment("USPS-PRI", 1, 0, 1), rsp))
        Assert.StartsWith("9405", rsp.Packages(1).TrackingNo)
        Assert.Equal("PACK3", rsp.Packages(3).TrackingNo)
        Assert.Equal("WeightOz must be greater than zero.", Alerts(rsp))

        ' The same account with a different pass phrase is refused, and the service's message
        ' reaches the alerts.
        setup.PassPhrase = "another phrase"
        rsp = NewResponse("PACK1")
        Assert.False(_EndiciaWeb.Request_ShippingLabel(setup, NewShipment("USPS-PRI", 1), rsp))
        Assert.Contains("pass phrase is not valid", Alerts(rsp))
    End Sub

    <Fact>
    Public Sub LiveLabels_AndStamps_NeedPostage_WhichBuyingPostageAddsOnlyOnceBillingIsPaid()
        Dim setup As _EndiciaSetup = NewSetup(test:="No")
        Dim rsp As baseWebResponse_Shipment = NewResponse("PACK1")
        ' A live label on a new account, which has no postage, is refused.
        Assert.False(_EndiciaWeb.Request_ShippingLabel(setup, NewShipment("USPS-PRI", 1), rsp))
        Assert.StartsWith("Insufficient postage", Alerts(rsp))
        ' Until billing is paid, the purchase is declined and the balance stays at zero.
        Assert.Equal(0D.ToString("C"), BuyPostage(setup, "1500", "declined"))

        SetBilling(setup, True)
        Assert.Equal(1500D.ToString("C"), BuyPostage(setup, "1500", "recredited Successfully"))
        ' Ship asserts that the label succeeded, so the 1500 just bought must cover it.
        Ship(setup, NewShipment("USPS-PRI", 1))

        ' A one-ounce First-Class letter stamp; TestPrint is left unset here and is set only
        ' before the third request.
        Dim stamp As New _EndiciaStamps With {.MailClass = "FirstClass", .MailpieceShape = "Letter", .Quantity = 1, .WeightOz = 1, .ShipDate = Date.Today, .ToCountryCode = "US"}
        Assert.True(_EndiciaWeb.Request_Stamp(setup, stamp, NewResponse("S1")))
        ' The balance cannot cover 10000 stamps, so the request is refused with the same
        ' insufficient-postage alert as the label.
        stamp.Quantity = 10000
        rsp = NewResponse("S2")
        Assert.False(_EndiciaWeb.Request_Stamp(setup, stamp, rsp))
        Assert.StartsWith("Insufficient postage", Alerts(rsp))
        ' With TestPrint set, the same 10000 stamps go through, so a test print does not need the
        ' balance.
        stamp.TestPrint = True
        ' The expected balance below leaves out both S2, which was refused, and S3, a test print.
        ' It is 1500, less 5.15 for the one-pound Priority label (the amount the refund test sees
        ' returned for such a label) and 0.44 for stamp S1, plus 1500 again, which gives 2994.41.
        Assert.True(_EndiciaWeb.Request_Stamp(setup, stamp, NewResponse("S3")))
        ' The last amount added is the next default: the form adds 1500 again without an edit.
        Assert.Equal((1500D - 5.15D - 0.44D + 1500D).ToString("C"), BuyPostage(setup, Nothing, "recredited Successfully"))
    End Sub

    <Fact>
    Public Sub ContentsOfTypeOther_AreExplainedInTheirForm_ACancelStopsTheLabel()
        Dim setup As _EndiciaSetup = NewSetup()
        Dim shipment As _baseShipment = NewShipment("USPS-INTL-PMI", 1)
        ' Contents of type "Other" make the library ask for an explanation in the
        ' ContentsExplanation form before the request is sent.
        shipment.CommInvoice.TypeOfContents = "Other"
        UI.OnForm("ContentsExplanation", Sub(f) UI.Find(Of TextBox)(f, "txtExplanation").Text = "Spare parts", "cmdApply")
        Ship(setup, shipment)
        ' The request log's default namespace attribute is removed so the element can be found as
        ' plain text.
        Assert.Contains("<ContentsExplanation>Spare parts</ContentsExplanation>", File.ReadAllText(Path.Combine(setup.LabelFilePath, "PACK1_LabelRequest.xml")).Replace(" xmlns=""www.envmgr.com/LabelService""", ""))

        Dim rsp As baseWebResponse_Shipment = NewResponse("PACK1")
        ' Exit instead of Apply acts as a user cancel: the label is refused with the alert below.
        UI.OnForm("ContentsExplanation", "cmdExit")
        Assert.False(_EndiciaWeb.Request_ShippingLabel(setup, shipment, rsp))
        Assert.Equal("The customs form needs an explanation of the contents.", Alerts(rsp))
        ' Zero pending handlers shows the explanation form was actually shown on the second run.
        Assert.Equal(0, UI.Pending)
    End Sub

    <Fact>
    Public Sub GXG_TakesTheAirWaybillNumbers_FromTheirForm()
        Dim setup As _EndiciaSetup = NewSetup()
        ' Both air waybill numbers are entered and the form is closed with Exit. The second run
        ' closes it the same way, so only the numbers entered decide whether the label goes ahead.
        UI.OnForm("ScanTrackingNo", Sub(f)
                                        UI.Find(Of TextBox)(f, "txtFedExTackingNo").Text = "794822785626"
                                        UI.Find(Of TextBox)(f, "txtUSPSTrackingNo").Text = "8301234567"
                                    End Sub, "cmdExit")
        Assert.Matches("^GX\d{9}US$", Ship(setup, NewShipment("USPS-INTL-GXG", 1)).Packages(1).TrackingNo)

        Dim rsp As baseWebResponse_Shipment = NewResponse("PACK1")
        ' Only a short FedEx number is entered and no USPS number, so the label is refused with
        ' the alert below.
        UI.OnForm("ScanTrackingNo", Sub(f) UI.Find(Of TextBox)(f, "txtFedExTackingNo").Text = "7948", "cmdExit")
        Assert.False(_EndiciaWeb.Request_ShippingLabel(setup, NewShipment("USPS-INTL-GXG", 1), rsp))
        Assert.Equal("GXG needs the FedEx and USPS tracking numbers of the air waybill.", Alerts(rsp))
    End Sub

    <Fact>
    Public Sub ServiceAndPackaging_MapToEndiciaNames()
        ' A service outside the USPS list, such as FEDEX-2DY, maps to an empty string.
        Assert.Equal({"PriorityMailInternational", "FirstClassMailInternational", "Priority", "ParcelPost", ""},
                     {"USPS-INTL-PMI", "USPS-INTL-FCMI", "USPS-PRI", "USPS-4TH-NOSC", "FEDEX-2DY"}.Select(AddressOf _EndiciaWeb.sr2endicia_MailClass))
        ' The package names are given in different spellings and cases; "Other" maps to "Parcel".
        Assert.Equal({"SmallFlatRateBox", "FlatRateEnvelope", "Letter", "Parcel"},
                     {"Small Flat Rate Box", "USPS_FLAT_RATE_ENVELOPE", "LETTER", "Other"}.Select(AddressOf _EndiciaWeb.sr2endicia_PackageType))
        Assert.Equal({"EPL2", "GIF", "PDF"}, {"Eltron Thermal", "GIF Image", "PDF"}.Select(AddressOf _EndiciaWeb.sr2endicia_ImageFormat))
    End Sub

    <Fact>
    Public Sub DialAZip_AStateThatIsNotTheZipsOwn_IsNotVerified_UntilResubmittedRight()
        ' NV is not the state of ZIP 94501, so the first check is not verified.
        Dim contact As Object = NewContact("200 Oak Ave", "Alameda", "NV", "94501")
        Dim codes As String = Nothing
        ' On the first showing, the codes are saved and the original state is corrected before
        ' Resubmit. The form then shows again with the new result, which the second handler checks
        ' before Apply takes it.
        UI.OnForm("DialAZipForm", Sub(f)
                                      codes = UI.Find(Of Label)(f, "lblVerificationCodes").Text
                                      UI.Find(Of TextBox)(f, "txtOriginalState").Text = "CA"
                                  End Sub, "cmdResubmit")
        UI.OnForm("DialAZipForm", Sub(f) Assert.Equal("CA", UI.Find(Of TextBox)(f, "txtVerifiedState").Text), "cmdApply")
        Assert.True(_EndiciaWeb.Submit_DialAZip(Path.GetTempPath, contact))
        Assert.Contains("(1) Invalid State", codes)
        Assert.Contains("(2) Address Verified: No", codes)
        Assert.Equal("CA", contact.State)
        Assert.Matches("^94501-\d{4}$", contact.Zip)

        ' Without a house number the address is not found; Exit keeps the original, and the call
        ' returns False.
        contact = NewContact("Oak Ave", "Alameda", "CA", "94501")
        UI.OnForm("DialAZipForm", "cmdExit")
        Assert.False(_EndiciaWeb.Submit_DialAZip(Path.GetTempPath, contact))
        ' verifiedcodes holds the codes of the latest check without the "(1)", "(2)" numbering
        ' shown in the form's label.
        Assert.Equal({"Address not found", "Address Verified: No"}, _EndiciaWeb.verifiedcodes)
        Assert.Equal("Oak Ave", contact.Addr1)
    End Sub

    <Fact>
    Public Sub Pickups_AtOther_NeedInstructions_AndACancelNeedsAKnownNumber()
        Dim setup As _EndiciaSetup = NewSetup()
        ' "Other" with empty instructions is saved without complaint and refused only when the
        ' pickup is scheduled.
        SavePickupLocation(setup, "Other", "")
        Dim rsp As baseWebResponse_Shipment = NewResponse("1")
        Assert.False(_EndiciaWeb.Request_SchedulePickup(setup, rsp))
        Assert.Equal("SpecialInstructions are required when PackageLocation is Other.", Alerts(rsp))

        ' Saving again replaces the location and instructions, and the same reply then schedules
        ' the pickup.
        SavePickupLocation(setup, "Other", "Behind the gate")
        Assert.True(_EndiciaWeb.Request_SchedulePickup(setup, rsp))

        rsp = NewResponse("1")
        ' The service never issued this confirmation number, so the cancel is refused.
        rsp.ShipmentID = "WTC00000000"
        Assert.False(_EndiciaWeb.Request_CancelPickup(setup, rsp))
        Assert.Equal("No pickup with confirmation number WTC00000000.", Alerts(rsp))
    End Sub

    <Fact>
    Public Sub Refunds_AreDenied_ForTestLabels_LabelsOnASCANform_AndASecondTime()
        ' The live account needs paid billing and 50 in postage before two live labels can be
        ' shipped.
        Dim setup As _EndiciaSetup = NewSetup(test:="No")
        SetBilling(setup, True)
        BuyPostage(setup, "50", "recredited Successfully")
        Dim rsp As baseWebResponse_Shipment = Ship(setup, NewShipment("USPS-PRI", 1, 1))
        ' Only the first package's tracking number goes on the SCAN form.
        Dim scanned As baseWebResponse_Shipment = NewResponse(rsp.Packages(1).TrackingNo)
        Assert.True(_EndiciaWeb.Request_SCANform(setup, scanned))
        ' Switching to test mode makes the next label a test label. It is added as package 3 of
        ' the same reply, so one refund call covers a scanned label, a plain live label and a test
        ' label.
        setup.Test = "Yes"
        rsp.Packages.Add(Ship(setup, NewShipment("USPS-PRI", 1)).Packages(1))
        ' The call returns True even though two packages are denied; each package's own result is
        ' in its LabelImage.
        Assert.True(_EndiciaWeb.Request_PackageRefund(setup, rsp))
        Assert.Equal({"False", "True", "False"}, rsp.Packages.Cast(Of baseWebResponse_Package).Select(Function(p) p.LabelImage))
        Assert.Contains("SCAN form", rsp.Packages(1).LabelCustomsImage)
        Assert.Contains("test label", rsp.Packages(3).LabelCustomsImage)

        ' A second refund of the same reply reports package 2 as already refunded.
        Assert.True(_EndiciaWeb.Request_PackageRefund(setup, rsp))
        Assert.Equal("The label was already refunded.", rsp.Packages(2).LabelCustomsImage)
        ' A SCAN form for a tracking number the account never shipped fails.
        Assert.False(_EndiciaWeb.Request_SCANform(setup, NewResponse("9400000000000000000000")))
    End Sub

    <Fact>
    Public Sub XmlLogs_LeaveOutThePassPhrase_AndStopWhenNoXmlTxtIsThere()
        Dim setup As _EndiciaSetup = NewSetup()
        Ship(setup, NewShipment("USPS-PRI", 1))
        ' Each package's request is logged as <package ID>_LabelRequest.xml in the label folder;
        ' the log holds the account ID but not the pass phrase.
        Dim logged As String = File.ReadAllText(Path.Combine(setup.LabelFilePath, "PACK1_LabelRequest.xml"))
        Assert.Contains(setup.AccountID, logged)
        Assert.DoesNotContain(setup.PassPhrase, logged)

        File.Delete(Path.Combine(setup.LabelFilePath, "PACK1_LabelRequest.xml"))
        ' An empty no_xml.txt in the label folder is enough to stop the logging: the next
        ' shipment, with the same package name, writes no log.
        File.WriteAllText(Path.Combine(setup.LabelFilePath, "no_xml.txt"), "")
        Ship(setup, NewShipment("USPS-PRI", 1))
        Assert.False(File.Exists(Path.Combine(setup.LabelFilePath, "PACK1_LabelRequest.xml")))
    End Sub

    <Fact>
    Public Sub SaveCredentials_WritesSetup_OrSetup2ForTheDymoRoll()
        ' Both sizes go through the same steps and differ only in the table the credentials are
        ' written to.
        For Each labelSize As String In {"4X6", "DYMO Roll"}
            Dim setup As _EndiciaSetup = NewSetup()
            setup.LabelSize = labelSize
            ' With an empty pass phrase the form acts as a first save: its Apply button reads
            ' "Save Credentials", and the phrase is typed into txtChangeFrom.
            setup.PassPhrase = String.Empty
            Dim accountSetup As Object = setup
            UI.OnForm("ChangePassPhrase", Sub(f)
                                              Assert.Equal("Save Credentials", UI.Find(Of Button)(f, "cmdApply").Text)
                                              UI.Find(Of TextBox)(f, "txtChangeFrom").Text = "saved phrase"
                                          End Sub, "cmdApply")
            UI.OnForm("MsgBoxOK", "OK_Button")
            _EndiciaWeb.Open_ChangePassPhraseForm(accountSetup)
            Assert.Equal(0, UI.Pending)
            Assert.Equal("saved phrase", setup.PassPhrase)
            Using conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & setup.DbPath)
                conn.Open()
                ' For 4X6, ABButton3 to ABButton5 of Setup must hold the account, the phrase and
                ' "lsrp". For DYMO Roll, Setup2 holds the account and the phrase, and the constant
                ' 'lsrp' is selected so that both queries compare three values.
                Dim sql As String = If(labelSize = "4X6", "Select ABButton3, ABButton4, ABButton5 From Setup", "Select Endicia_AccountID2, Endicia_PassPhrase2, 'lsrp' From Setup2")
                Dim reader As OleDbDataReader = New OleDbCommand(sql, conn).ExecuteReader()
                Assert.True(reader.Read())
                Assert.Equal({setup.AccountID, "saved phrase", "lsrp"}, {reader(0), reader(1), reader(2)})
                reader.Close()
            End Using
            ' The connections the library keeps on the database are closed at the end of each
            ' pass.
            CommonCode._Connection.CloseAllConnections()
        Next
    End Sub

    <Fact>
    Public Sub PrintLabels_SkipsMissingFiles_AndUsesTheDefaultPrinterForAnUnknownOne()
        Dim setup As _EndiciaSetup = NewSetup("GIF Image")
        Ship(setup, NewShipment("USPS-PRI", 1))
        Dim labels As New _EndiciaWeb._Labels
        ' The printer name is unknown, so the default printer is used. PACK9 was never written and
        ' is skipped, which leaves exactly one job.
        labels.PrinterName = "\\print-server.example\LabelPrinter"
        labels.LabelPath.AddRange({setup.LabelFilePath & "\PACK1_label1.GIF", setup.LabelFilePath & "\PACK9_label1.GIF"})
        Dim before As Integer = PrintJobs().Length
        _EndiciaWeb.Print_LabelsFromImage2On1Page(labels, False)
        Dim jobs As String() = PrintJobs()
        Assert.Equal(before + 1, jobs.Length)
        ' lpstat job IDs begin with the queue name followed by "-", with spaces in the name
        ' written as %20. So the last listed job must start with the default printer's name in
        ' that form.
        Assert.StartsWith(CommonCode._Printers.Get_DefaultPrinter().Replace(" ", "%20") & "-", jobs.Last)
    End Sub

    Private Function PrintJobs() As String()
        ' "-W all" lists finished jobs as well as pending ones, so a job that has already printed
        ' still counts; each line of output is one job.
        Dim lpstat As New Diagnostics.ProcessStartInfo("lpstat", "-W all -o") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Diagnostics.Process = Diagnostics.Process.Start(lpstat)
            Return p.StandardOutput.ReadToEnd.Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

End Class
