Imports CommonShip
Imports CommonShip._Enums
Imports FedExWeb

''' <summary>The One Rate and open-shipment modules' calls, as the Gateway makes them, against stubs/FedExWeb.</summary>
<Collection("FedEx")>
Public Class OneRateAndOpenShipTests

    Private ReadOnly setup As New FedExSetup

    Public Sub New()
        ' A fresh setup and Connect per test restore the credentials, so a change made in one test
        ' does not reach the next.
        Sample.Connect(setup)
    End Sub

    ''' <summary>
    ''' Builds a One Rate shipment: one 4 lb SecondDay package with the given packaging name and a
    ''' FEDEX_ONE_RATE surcharge. The ship call is expected to send that surcharge as a special
    ''' service.
    ''' </summary>
    Private Function OneRate(ByVal packaging As String) As _baseShipment
        Dim shipment = Sample.Shipment(FEDEX.SecondDay, 4)
        CType(shipment.Packages(1), _baseShipmentPackage).PackagingType = packaging
        shipment.CarrierService.ServiceSurcharges.Add(New _baseServiceSurcharge With {.Name = "FEDEX_ONE_RATE", .Description = "FEDEX_ONE_RATE", .IsToShow = True})
        Return shipment
    End Function

    <Fact>
    Public Sub OneRateShip_LabelsAPackageInFedExPackaging_AndRefusesOtherPackaging()
        ' FedEx Pak is FedEx packaging, so the ship call labels it and the saved request names
        ' FEDEX_PAK.
        Dim shipment = OneRate("FedEx Pak")
        Dim response = Sample.Response(shipment)
        Assert.True(_FedEx_OneShip.Process_ShipAPackage(setup, shipment, response))
        Assert.Matches("^\d{12}$", response.Packages(1).TrackingNo)
        Assert.StartsWith("%PDF", response.Packages(1).LabelImage)
        Dim request = Sample.Saved("PACK1_RequestShipmentOneRate.xml")
        Assert.Equal("FEDEX_ONE_RATE", Sample.Value(request, "SpecialServicesRequested/SpecialServiceTypes"))
        Assert.Equal("FEDEX_PAK", Sample.Value(request, "RequestedShipment/PackagingType"))

        shipment = OneRate("Customer Packaging")
        response = Sample.Response(shipment)
        ' Customer Packaging is refused before any tracking number is assigned. The call returns
        ' False, the alert gives the reason, and the package entry keeps its empty TrackingNo.
        Assert.False(_FedEx_OneShip.Process_ShipAPackage(setup, shipment, response))
        Assert.Equal("FedEx One Rate requires FedEx packaging.", response.ShipmentAlerts(1))
        Assert.Equal("", response.Packages(1).TrackingNo)
    End Sub

    <Fact>
    Public Sub OneRateTimeInTransit_MarksOnlyTheExpressServices()
        Dim response As New baseWebResponse_TinT_Services
        ' The entries are checked by position: Ground, the first, is expected to be off, and
        ' FirstOvernight, the third, on with a future arrival.
        For Each code In {FEDEX.Ground, FEDEX.CanadaGround, FEDEX.FirstOvernight}
            response.AvailableServices.Add(New baseWebResponse_TinT_Service With {.ServiceCode = code})
        Next
        Assert.True(_FedEx_OneRate.Process_Rate_TimeInTransit(setup, OneRate("FedEx Box"), response))
        Assert.False(response.AvailableServices(1).IsServiceAvailable)
        Dim firstOvernight As baseWebResponse_TinT_Service = response.AvailableServices(3)
        Assert.True(firstOvernight.IsServiceAvailable)
        Assert.True(firstOvernight.ArrivalDate > Date.Now)
        ' The One Rate rate request is saved under its own file name and carries the packaging as
        ' FEDEX_BOX.
        Assert.Equal("FEDEX_BOX", Sample.Value(Sample.Saved("RateOneRate_Request.xml"), "RequestedShipment/PackagingType"))
    End Sub

    ''' <summary>An open shipment of two packages under a fresh index.</summary>
    Private Function Created(ByRef response As baseWebResponse_Shipment) As _baseShipment
        ' The open shipment holds two Priority packages of 2 lb and 3 lb.
        Dim shipment = Sample.Shipment(FEDEX.Priority, 2, 3)
        ' The index is OPEN followed by the first 8 of the GUID's 32 hex digits, so each test
        ' opens its own shipment on the service.
        shipment.TrackingNo = "OPEN" & Guid.NewGuid.ToString("N").Substring(0, 8)
        response = Sample.Response(shipment)
        Assert.True(_FedEx_OpenShip.Process_CreateOpenShipment_Request(setup, shipment, response))
        Return shipment
    End Function

    ''' <summary>The same open shipment with the given packages (IDs and tracking numbers).</summary>
    Private Function Packages(ByVal shipment As _baseShipment, ByVal ParamArray ids() As String) As _baseShipment
        Dim s As New _baseShipment With {.TrackingNo = shipment.TrackingNo}
        ' The ids come in pairs of package ID and tracking number. For example, PACK2, "", PACK3,
        ' "" gives two 7 lb packages of 5 x 5 x 5 with empty tracking numbers.
        For i As Integer = 0 To ids.Length - 1 Step 2
            s.Packages.Add(New _baseShipmentPackage(7, 5, 5, 5) With {.PackageID = ids(i), .TrackingNo = ids(i + 1), .Weight_Units = "LB"})
        Next
        Return s
    End Function

    <Fact>
    Public Sub CreateOpenShipment_GivesEachPackageATrackingNumber()
        Dim response As baseWebResponse_Shipment = Nothing
        Created(response)
        Assert.Matches("^\d{12}$", response.Packages(1).TrackingNo)
        Assert.Matches("^\d{12}$", response.Packages(2).TrackingNo)
        ' Creating the open shipment assigns tracking numbers, but no labels yet.
        Assert.Equal("", response.Packages(1).LabelImage)
    End Sub

    <Fact>
    Public Sub AddEditAndDeletePackages_ChangeWhatIsConfirmed()
        Dim created As baseWebResponse_Shipment = Nothing
        Dim shipment = Me.Created(created)
        Dim first As String = created.Packages(1).TrackingNo, second As String = created.Packages(2).TrackingNo

        ' PACK3 goes in with no tracking number and gets its own from the service.
        Dim added = Packages(shipment, "PACK3", "")
        Dim addResponse = Sample.Response(added)
        Assert.True(_FedEx_OpenShip.Process_AddPackagesToOpenShipment(setup, added, addResponse))
        Dim third As String = addResponse.Packages(1).TrackingNo
        Assert.Matches("^\d{12}$", third)

        ' Editing PACK2 keeps its tracking number; the new weight of 7 lb comes from the Packages
        ' helper.
        Dim edited = Packages(shipment, "PACK2", second)
        Dim editResponse = Sample.Response(edited)
        Assert.True(_FedEx_OpenShip.Process_EditPackageInOpenShipment(setup, edited, editResponse))
        Assert.Equal(second, editResponse.Packages(1).TrackingNo)

        ' Deleting PACK1 leaves PACK2 and PACK3 to be confirmed.
        Dim deleted = Packages(shipment, "PACK1", first)
        Dim deleteResponse As New baseWebResponse_Shipment
        Assert.True(_FedEx_OpenShip.Process_DeletePackagesFromOpenShipment(setup, deleted, deleteResponse))

        ' The response entries name PACK2 and PACK3, while the confirm call itself is given the
        ' shipment as it was created.
        Dim confirmed = Packages(shipment, "PACK2", "", "PACK3", "")
        Dim confirmResponse = Sample.Response(confirmed)
        Assert.True(_FedEx_OpenShip.Process_ConfirmOpenShipment_Request(setup, shipment, confirmResponse))
        ' Tracking numbers come back in the order of the response entries.
        Assert.Equal({second, third}, {confirmResponse.Packages(1).TrackingNo, confirmResponse.Packages(2).TrackingNo})
        ' The edited package weighs 7 lb now; its label says so.
        Assert.Contains("WEIGHT: 7 LB", confirmResponse.Packages(1).LabelImage)
        Assert.True(confirmResponse.DeliveryDate > Date.Today)
    End Sub

    <Fact>
    Public Sub DeleteOpenShipment_LeavesNothingToConfirm()
        Dim response As baseWebResponse_Shipment = Nothing
        Dim shipment = Created(response)
        Dim deleted As New baseWebResponse_Shipment
        Assert.True(_FedEx_OpenShip.Process_DeleteOpenShipment_Request(setup, shipment, deleted))
        Assert.Equal(0, deleted.ShipmentAlerts.Count)

        Dim confirmed = Sample.Response(shipment)
        ' Once the open shipment is deleted, confirming it returns False with the not-found alert.
        Assert.False(_FedEx_OpenShip.Process_ConfirmOpenShipment_Request(setup, shipment, confirmed))
        Assert.Equal("Open shipment " & shipment.TrackingNo & " was not found or has no packages.", confirmed.ShipmentAlerts(1))
    End Sub

    <Fact>
    Public Sub CallsOnAnOpenShipmentThatDoesNotExist_FailWithTheServicesAlert()
        ' The index names no open shipment; the package pair gives each call a package to act on.
        Dim shipment = Packages(New _baseShipment With {.TrackingNo = "NOSUCHSHIPMENT"}, "PACK2", "794822785626")
        Dim response = Sample.Response(shipment)
        Assert.False(_FedEx_OpenShip.Process_AddPackagesToOpenShipment(setup, shipment, response))
        Assert.False(_FedEx_OpenShip.Process_EditPackageInOpenShipment(setup, shipment, response))
        Assert.False(_FedEx_OpenShip.Process_DeletePackagesFromOpenShipment(setup, shipment, response))
        Assert.False(_FedEx_OpenShip.Process_DeleteOpenShipment_Request(setup, shipment, response))
        Assert.Equal("Open shipment NOSUCHSHIPMENT was not found.", response.ShipmentAlerts(1))
        ' All four calls share one response and each adds one alert, so there are 4, and the first
        ' is the not-found text.
        Assert.Equal(4, response.ShipmentAlerts.Count)
    End Sub

End Class
