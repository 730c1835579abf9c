Imports CommonShip
Imports UPSWeb2

''' <summary>
''' 013's UPS calls, as the Gateway makes them, against the UPS stand-in (stubs/UPSWeb on 127.0.0.1:8103,
''' started by .ci/services).
''' </summary>
Public Class UPSWebTests

    ''' <summary>
    ''' The folder is created if missing and reused otherwise; NewSetup points LabelFilePath at it,
    ''' and the shipping test reads each label back from here.
    ''' </summary>
    Private ReadOnly labelFolder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "ups-labels")).FullName

    Private Function NewSetup() As UPSSetupData
        ' ShipperNumber A1B2C3 reappears in the tracking numbers checked below, and LabelImageType
        ' "GIF Image" is why labels are expected as .gif files with a GIF header.
        Return New UPSSetupData With {.RaldeVia_AccessLicenseNumber = "AL1", .RaldeVia_DeveloperLicenseNumber = "DL1",
            .RaldeVia_AccessLicensingOnlyNumber = "ALO1", .RaldeVia_Username = "storeuser", .RaldeVia_Password = "secret1",
            .RaldeVia_ShipperNumber = "A1B2C3", .RaldeVia_PaymentType = "SENDER", .LabelImageType = "GIF Image",
            .LabelStockSize_Height = "6", .LabelStockSize_Width = "4", .LabelFilePath = labelFolder}
    End Function

    Private Function NewContact(ByVal name As String, ByVal zip As String, ByVal residential As Boolean) As _baseContact
        ' The residential flag is what the shipping test relies on for its surcharge alert, so
        ' only the Ship To contact passes True.
        Return New _baseContact With {.CompanyName = name, .FName = "Pat", .LName = "Lee", .Addr1 = "1 Main St", .Addr2 = "",
            .City = "Town", .State = "NY", .Zip = zip, .CountryCode = "US", .Tel = "2125550100", .Email = "pat@example.com",
            .Residential = residential}
    End Function

    ''' <summary>A shipment from New York (10001) to Los Angeles (90001), one package a weight.</summary>
    Private Function NewShipment(ByVal serviceABBR As String, ByVal shipDate As Date, ByVal ParamArray weights() As Double) As _baseShipment
        Dim shipment As New _baseShipment
        shipment.ShipFromContact = NewContact("The Store", "10001", False)
        shipment.ShipToContact = NewContact("", "90001", True)
        shipment.CarrierService.ShipDate = shipDate
        shipment.CarrierService.ServiceABBR = serviceABBR
        For i As Integer = 0 To weights.Length - 1
            ' PackageID joins the current tick count with the 1-based position, so IDs differ
            ' between packages and between tests that share the label folder; the label file name
            ' is built from this ID.
            shipment.Packages.Add(New _baseShipmentPackage With {.PackageID = "PKG" & Now.Ticks & "-" & (i + 1), .PackagingType = "Your Packaging",
                .Weight_LBs = weights(i), .Weight_Units = "LB", .Dim_Length = 12, .Dim_Width = 8, .Dim_Height = 6, .Dim_Units = "IN",
                .DeclaredValue = 250, .Currency_Type = "USD"})
        Next
        Return shipment
    End Function

    Private Function Ship(ByVal shipment As _baseShipment, ByRef response As Object) As Boolean
        Dim reply As New baseWebResponse_Shipment
        ' Packages is indexed from 1, here and in the tests' response lookups; each reply package
        ' starts with just the matching PackageID so the call can pair results with packages.
        For i As Integer = 1 To shipment.Packages.Count
            reply.Packages.Add(New baseWebResponse_Package With {.PackageID = shipment.Packages(i).PackageID})
        Next
        response = reply
        ' Each call gets a fresh setup, so nothing a previous call changed in its setup carries
        ' over.
        Return _UPSWeb.Process_ShipAPackage(NewSetup(), shipment, response)
    End Function

    <Fact>
    Public Sub ShipAPackage_FillsTrackingNumbersChargesAndLabels()
        Dim response As Object = Nothing
        ' Two packages, 3 lb and 12.5 lb, so per-package results and their distinctness can be
        ' checked.
        Assert.True(Ship(NewShipment("UPS-GND", Today, 3, 12.5), response))
        ' The shipment ID is expected to equal the first package's tracking number.
        Assert.Equal(response.Packages(1).TrackingNo, response.ShipmentID)
        For i As Integer = 1 To 2
            Dim package = response.Packages(i)
            Assert.StartsWith("1ZA1B2C303", package.TrackingNo)
            Dim labelFile As String = IO.Path.Combine(labelFolder, package.PackageID & "_label.gif")
            ' A GIF file starts with "GIF87a" or "GIF89a", so the first four ASCII bytes are
            ' "GIF8" for either form.
            Assert.Equal("GIF8", Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(labelFile), 0, 4))
            Assert.NotEmpty(package.LabelImage)
        Next
        Assert.NotEqual(response.Packages(1).TrackingNo, response.Packages(2).TrackingNo)
        Assert.True(response.TotalCharges > 0)
        ' The only residential contact is the Ship To one made in NewShipment, and this alert is
        ' expected first in the 1-based list.
        Assert.Equal("Residential surcharge applied to the Ship To address", response.ShipmentAlerts(1))
    End Sub

    <Fact>
    Public Sub VoidAPackage_VoidsAKnownShipmentOnce()
        Dim response As Object = Nothing
        Assert.True(Ship(NewShipment("UPS-2DA", Today, 2), response))
        Dim trackingNo As String = response.ShipmentID
        ' The first void of the just-created shipment must succeed; the same IDs are reused below.
        Assert.True(_UPSWeb.Process_VoidAPackage(NewSetup(), response.Packages(1).PackageID, trackingNo))

        ' Voided already: UPS's error is shown and the call fails.
        Dim shown As String = Nothing
        UI.OnForm("MessageBoxForm", Sub(f) shown = f.Text, "OK")
        Assert.False(_UPSWeb.Process_VoidAPackage(NewSetup(), response.Packages(1).PackageID, trackingNo))
        Assert.Equal(0, UI.Pending)
        Assert.Equal("UPS Void: error 190102", shown)
    End Sub

    <Fact>
    Public Sub TimeInTransit_MarksTheServicesWithTheirArrival()
        Dim response As New baseWebResponse_TinT_Services
        For Each code As String In {"UPS-GND", "UPS-NDA", "USPS-PRI"}
            response.AvailableServices.Add(New baseWebResponse_TinT_Service With {.ServiceCode = code})
        Next
        ' With a Saturday ship date, the expected arrivals count business days from the following
        ' Monday: five days after Monday lands on the next Monday, one day lands on Tuesday.
        Dim saturday As Date = #6/7/2025#
        Assert.True(_UPSWeb.Process_TimeInTransit(NewSetup(), NewShipment("UPS-GND", saturday, 3), response))

        Dim ground = response.AvailableServices(1), nextDay = response.AvailableServices(2)
        Assert.Equal("5 days", ground.ArrivalTransitTime)
        Assert.Equal(#6/16/2025#, ground.ArrivalDate)
        Assert.Equal("MON", ground.ArrivalDayOfWeek)
        Assert.Equal("1 day", nextDay.ArrivalTransitTime)
        Assert.Equal(#6/10/2025#, nextDay.ArrivalDate)
        Assert.True(ground.IsServiceAvailable AndAlso nextDay.IsServiceAvailable)
        ' The third code is not a UPS service, so it is expected to stay unavailable while the two
        ' UPS codes are marked.
        Assert.False(response.AvailableServices(3).IsServiceAvailable)
        Assert.Equal(1, response.TimeInTransitAlerts.Count)
    End Sub

    <Fact>
    Public Sub Registration_AfterAgreementAndInvoice_GetsALicence()
        ' Declared as Object so the licence field can be read late-bound after
        ' Process_Registration has changed it.
        Dim setup As Object = NewSetup()
        Dim answer As String = ""
        UI.OnForm("UserAgreement", Sub(f) UI.Find(Of CheckBox)(f, "chkReadAgreement").Checked = True, "cmdAccept")
        UI.OnForm("UserInvoice", Sub(f)
                                     UI.Find(Of TextBox)(f, "txtInvoiceNo").Text = "INV778"
                                     UI.Find(Of TextBox)(f, "txtInvoiceAmount").Text = "120.40"
                                     UI.Find(Of TextBox)(f, "txtInvoiceControlID").Text = "C9"
                                 End Sub, "cmdFinish")
        Assert.True(_UPSWeb.Process_Registration(setup, NewContact("The Store", "10001", False), answer))
        Assert.Equal(0, UI.Pending)
        ' The pre-set "AL1" must be replaced by a 16-character uppercase hexadecimal licence.
        Assert.Matches("^[0-9A-F]{16}$", setup.RaldeVia_AccessLicenseNumber)
        Assert.Equal("Success: Verified by invoice INV778", answer)
        ' The invoice amount typed as "120.40" is expected back as the number 120.4 on the shared
        ' UPSInvoice.
        Assert.Equal(120.4, _UPSWeb.UPSInvoice.InvoiceAmount)
    End Sub

    <Fact>
    Public Sub Registration_DeclinedOrCancelled_StopsWithoutALicence()
        Dim setup As Object = NewSetup()
        Dim answer As String = ""
        ' The box is ticked but Decline is pressed, so the decline alone must stop registration.
        UI.OnForm("UserAgreement", Sub(f) UI.Find(Of CheckBox)(f, "chkReadAgreement").Checked = True, "cmdDecline")
        Assert.False(_UPSWeb.Process_Registration(setup, NewContact("The Store", "10001", False), answer))
        Assert.Equal(0, UI.Pending)

        UI.OnForm("UserAgreement", Sub(f) UI.Find(Of CheckBox)(f, "chkReadAgreement").Checked = True, "cmdAccept")
        UI.OnForm("UserInvoice", "cmdCancel")
        Assert.False(_UPSWeb.Process_Registration(setup, NewContact("The Store", "10001", False), answer))
        Assert.Equal(0, UI.Pending)
        ' After accepting and then cancelling the invoice, acceptance is expected to be cleared.
        Assert.False(_UPSWeb.IsUserAgreementAccepted)
        ' Neither failed attempt may touch the setup's licence or the answer text.
        Assert.Equal("AL1", setup.RaldeVia_AccessLicenseNumber)
        Assert.Equal("", answer)
    End Sub

End Class
