Imports CommonShip
Imports CommonShip._Enums
Imports FedExWeb

''' <summary>004's jobs through _FedExWeb's own calls, as the Gateway makes them, against stubs/FedExWeb.</summary>
<Collection("FedEx")>
Public Class FedExWebTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own FedExSetup and runs
    ''' Connect before its body.
    ''' </summary>
    Private ReadOnly setup As New FedExSetup

    Public Sub New()
        ' Connect sets the provider credential key and password each time, so the refused-call
        ' test that empties the key does not reach later tests. The shared "FedEx" collection also
        ' keeps these tests from running side by side on FedEx_Data2XML's shared values.
        Sample.Connect(setup)
    End Sub

    <Fact>
    Public Sub ShipAPackage_GivesEachPackageItsTrackingNumberAndLabel()
        ' This builds two packages of 2.5 lb and 4 lb with IDs PACK1 and PACK2. The response gets
        ' one entry per package, so the call has a place for each tracking number and label.
        Dim shipment = Sample.Shipment(FEDEX.SecondDay, 2.5, 4)
        Dim response = Sample.Response(shipment)
        Assert.True(_FedExWeb.Process_ShipAPackage(setup, shipment, response))

        ' Entries are read from index 1 in the order Sample.Response added them, so first is PACK1
        ' and second is PACK2.
        Dim first As baseWebResponse_Package = response.Packages(1), second As baseWebResponse_Package = response.Packages(2)
        Assert.Matches("^\d{12}$", first.TrackingNo)
        Assert.Matches("^\d{12}$", second.TrackingNo)
        Assert.NotEqual(first.TrackingNo, second.TrackingNo)
        ' The label is drawn from the request's addresses and read back from its file.
        Assert.StartsWith("%PDF", first.LabelImage)
        Assert.Contains("Alameda CA 94501", first.LabelImage)
        Assert.Contains("TRK# " & second.TrackingNo, second.LabelImage)
        ' Each label is also written under Path_SaveDocXML and named by its package ID, so PACK2's
        ' label is PACK2_label.pdf.
        Assert.True(IO.File.Exists(FedEx_Data2XML.Path_SaveDocXML & "\PACK2_label.pdf"))
        ' Two business days for 2Day; the shipper has no phone number, which the service warns of.
        Assert.True(response.DeliveryDate > Date.Today)
        ' DeliveryDay should be the first three letters of DeliveryDate's weekday in capitals; a
        ' Thursday gives THU.
        Assert.Equal(response.DeliveryDate.DayOfWeek.ToString.Substring(0, 3).ToUpper, response.DeliveryDay)
        ' The shipper from Sample.Shipment has an empty Tel, so this warning is expected as the
        ' first alert.
        Assert.Equal("Shipper phone number is missing.", response.ShipmentAlerts(1))
    End Sub

    <Fact>
    Public Sub ShipRequests_JoinLaterPackagesToTheFirst_AndFollowTheLabelType()
        ' Only the label type changes from the setup here. The request should then ask for EPL2
        ' and the label file should end in .epl instead of .pdf.
        FedEx_Data2XML.LabelImageType = "Thermal Zebra"
        ' The two packages weigh 3 lb and 5 lb, so the totals sent are 2 packages and 3 + 5 = 8
        ' lb.
        Dim shipment = Sample.Shipment(FEDEX.Ground, 3, 5)
        Dim response = Sample.Response(shipment)
        Assert.True(_FedExWeb.Process_ShipAPackage(setup, shipment, response))

        Dim request1 = Sample.Saved("PACK1_RequestShipment.xml"), request2 = Sample.Saved("PACK2_RequestShipment.xml")
        ' Package 1 opens the shipment, so its request has no master tracking ID. Package 2's
        ' request points at the tracking number returned for package 1.
        Assert.Null(Sample.Value(request1, "MasterTrackingId"))
        Assert.Equal(response.Packages(1).TrackingNo, Sample.Value(request2, "MasterTrackingId/TrackingNumber"))
        ' Every request carries the whole shipment's count and weight, its own line item only.
        Assert.Equal("2", Sample.Value(request2, "PackageCount"))
        Assert.Equal("8", Sample.Value(request2, "TotalWeight/Value"))
        Assert.Equal("2", Sample.Value(request2, "RequestedPackageLineItems/SequenceNumber"))
        Assert.Equal("FEDEX_GROUND", Sample.Value(request1, "RequestedShipment/ServiceType"))
        ' Sample.Shipment gives each package FEDEX_MEDIUM_BOX, which is expected to go out as
        ' FEDEX_BOX.
        Assert.Equal("FEDEX_BOX", Sample.Value(request1, "PackagingType"))
        Assert.Equal("EPL2", Sample.Value(request1, "ImageType"))
        ' A thermal label comes back as printer text, not a PDF, and begins with a line feed and
        ' N.
        Assert.StartsWith(vbLf & "N", response.Packages(1).LabelImage)
        Assert.True(IO.File.Exists(FedEx_Data2XML.Path_SaveDocXML & "\PACK1_label.epl"))
        ' Ground commits to a number of days rather than a date.
        Assert.Matches("^[A-Z]+_DAYS?$", response.DeliveryDay)
    End Sub

    <Fact>
    Public Sub DeleteAPackage_DeletesWhatWasShipped_AndAlertsOnAnyOther()
        ' A single 1 lb package is shipped first, so that a real tracking number exists to delete.
        Dim shipment = Sample.Shipment(FEDEX.Priority, 1)
        Dim shipped = Sample.Response(shipment)
        Assert.True(_FedExWeb.Process_ShipAPackage(setup, shipment, shipped))
        Dim tracking As String = shipped.Packages(1).TrackingNo

        Dim response As New baseWebResponse_Shipment
        Assert.True(_FedExWeb.Delete_Package(setup, "PACK1", tracking, response))
        Assert.Equal(0, response.ShipmentAlerts.Count)
        ' Deleting the same package again still returns True and reports the failure only as an
        ' alert. The response is reused and the first delete added no alert, so this alert is
        ' number 1.
        Assert.True(_FedExWeb.Delete_Package(setup, "PACK1", tracking, response))
        Assert.Equal("Unable to retrieve record " & tracking & " from database.", response.ShipmentAlerts(1))
    End Sub

    <Fact>
    Public Sub TimeInTransit_MarksTheServicesOpenBetweenOriginAndDestination()
        Dim response As New baseWebResponse_TinT_Services
        ' Each entry carries only its service code. The call fills in availability and times in
        ' those same entries, which are then read back by position.
        For Each code In {FEDEX.Ground, FEDEX.FirstOvernight, FEDEX.SecondDay, FEDEX.Intl_Priority}
            response.AvailableServices.Add(New baseWebResponse_TinT_Service With {.ServiceCode = code})
        Next
        ' This is a domestic shipment of one 5 lb package; of the four codes, only Intl_Priority
        ' is expected to stay unavailable.
        Assert.True(_FedExWeb.Process_Rate_TimeInTransit(setup, Sample.Shipment(FEDEX.Ground, 5), response))

        Dim ground As baseWebResponse_TinT_Service = response.AvailableServices(1)
        Dim firstOvernight As baseWebResponse_TinT_Service = response.AvailableServices(2)
        Assert.True(ground.IsServiceAvailable)
        ' Ground gives only a transit time, held as text in ArrivalTransitTime. FirstOvernight
        ' gives an arrival date and time instead.
        Assert.True(ground.IsOnlyArrivalTransitTime)
        ' Utica 135 to Alameda 945: the farthest ground zone.
        Assert.Equal("5 days", ground.ArrivalTransitTime)
        Assert.True(firstOvernight.IsServiceAvailable)
        Assert.False(firstOvernight.IsOnlyArrivalTransitTime)
        Assert.Equal(8, firstOvernight.ArrivalDate.Hour)
        Assert.Equal(firstOvernight.ArrivalDate.DayOfWeek.ToString.Substring(0, 3).ToUpper, firstOvernight.ArrivalDayOfWeek)
        Assert.True(response.AvailableServices(3).IsServiceAvailable)
        Assert.False(response.AvailableServices(4).IsServiceAvailable)
    End Sub

    <Fact>
    Public Sub RateRequests_CarryTheWholeShipment_OnePackageACall()
        Dim response As New baseWebResponse_TinT_Services
        response.AvailableServices.Add(New baseWebResponse_TinT_Service With {.ServiceCode = FEDEX.Ground})
        response.AvailableServices.Add(New baseWebResponse_TinT_Service With {.ServiceCode = FEDEX.Freight_1Day})
        ' The two packages weigh 100 lb and 80 lb and are rated one call per package; 100 + 80
        ' gives the 180 checked in TotalWeight.
        Assert.True(_FedExWeb.Process_Rate_TimeInTransit(setup, Sample.Shipment(FEDEX.Ground, 100, 80), response))

        ' The last call's request: package 2 alone, under package 1's ID, with the shipment's totals.
        Dim request = Sample.Saved("Rate_Request.xml")
        Assert.Equal("true", Sample.Value(request, "ReturnTransitAndCommit"))
        Assert.Equal("2", Sample.Value(request, "PackageCount"))
        Assert.Equal("180", Sample.Value(request, "TotalWeight/Value"))
        Assert.Equal("2", Sample.Value(request, "RequestedPackageLineItems/SequenceNumber"))
        Assert.Equal("PACK1", Sample.Value(request, "CustomerTransactionId"))
        ' 180 lb in all: past ground's limit, so only freight is offered.
        Assert.False(response.AvailableServices(1).IsServiceAvailable)
        ' Freight_1Day was added second, so it is the entry expected to be offered.
        Assert.True(response.AvailableServices(2).IsServiceAvailable)
    End Sub

    <Fact>
    Public Sub Registration_GivesAKeyAndPassword_ThenAMeterNumber_ThenCapturesTheVersion()
        Dim shipper = Sample.Contact("Sample Mail Store", "200 Sample St", "Utica", "NY", "13502", "US", "315-555-0100")
        Dim key As String = "", pass As String = "", meter As String = "", message As String = ""
        ' Key, pass and message come back through ByRef arguments. A 16-character key and a
        ' 25-character password are expected.
        Assert.True(_FedExWeb.Process_RegisterCSPUser_Request(shipper, key, pass, message))
        Assert.Matches("^\w{16}$", key)
        Assert.Matches("^\w{25}$", pass)
        Assert.Equal("Registered Pat Sample", message)

        ' The subscription call needs the user credential from registration, so it is stored
        ' before asking for a meter number.
        FedEx_Data2XML.Web_UserCredential_Key = key
        FedEx_Data2XML.Web_UserCredential_Pass = pass
        Assert.True(_FedExWeb.Process_Subscription_Request(shipper, meter, message))
        Assert.Matches("^\d{9}$", meter)

        ' Version capture needs the meter number in turn, so the three calls must run in this
        ' order.
        FedEx_Data2XML.Client_MeterNumber = meter
        Assert.True(_FedExWeb.Process_VersionCapture_Request(shipper.Zip, message))
        Assert.Equal("Version captured for meter " & meter & " at 13502 (Windows)", message)
    End Sub

    <Fact>
    Public Sub RefusedCalls_EndInTheErrorMessage_AndReturnFalse()
        ' With the provider key emptied, both calls below are expected to be refused.
        FedEx_Data2XML.Web_CspCredential_Key = ""
        Dim shown As New List(Of String)
        UI.OnForm("MessageBoxForm", Sub(f) shown.Add(f.Text), "OK")
        Dim shipment = Sample.Shipment(FEDEX.SecondDay, 1)
        Assert.False(_FedExWeb.Process_ShipAPackage(setup, shipment, Sample.Response(shipment)))
        UI.OnForm("MessageBoxForm", Sub(f) shown.Add(f.Text), "OK")
        Dim key As String = "", pass As String = "", message As String = ""
        Assert.False(_FedExWeb.Process_RegisterCSPUser_Request(shipment.ShipperContact, key, pass, message))
        Assert.Equal(0, UI.Pending)
        ' Each refused call should have shown exactly one message, and both carry the same text.
        Assert.Equal({"Authentication Failed", "Authentication Failed"}, shown)
        ' The key keeps the empty value it was given when registration is refused.
        Assert.Equal("", key)
    End Sub

End Class
