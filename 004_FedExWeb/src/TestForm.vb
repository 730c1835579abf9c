' A test form whose buttons each drive one carrier web operation from fixed sample data: deleting
' a package, shipping, rating with time in transit, the open-shipment steps, address validation
' and user registration. Most handlers follow the same order. They set the shared IsItTEST flag,
' load credentials, build a _baseShipment or contact with the create_* helpers, and pre-seed a
' response object with the package IDs they expect. They then call a carrier module and report
' alerts or results in message boxes. The open-shipment handlers all use the same shipment ID, so
' successive clicks act on one open shipment. XML serializer helpers turn v14 ship requests and
' replies into strings and back.
Imports CommonShip
Imports CommonShip.VB62DotNet
Imports CommonCode._Debug
Imports CommonCode._Controls

''' <summary>
''' Nothing here is kept in form fields between clicks. Each handler builds its own request and
''' response objects, and only the module-level flag, credentials and meter settings carry over from
''' one click to the next.
''' </summary>
Public Class TestForm

    Private Sub TestForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Deletes one already shipped package. The request object is a baseWebResponse_Package that
    ''' carries the package ID and tracking number, and the same object is also added to the
    ''' response's package list so the result can be matched to it.
    ''' </summary>
    Private Sub cmdDeletePackage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeletePackage.Click
        ' The test flag and credentials are set before the carrier call on every handler, because
        ' the call follows them and runs under whatever they hold at that moment.
        IsItTEST = True
        Test_Load_TestCredentials()

        Dim response As baseWebResponse_Shipment = New baseWebResponse_Shipment
        Dim _client As Object = Nothing
        Dim request As baseWebResponse_Package = New baseWebResponse_Package()
        ' The package ID is the key the response uses. It has to stay unique within one request so
        ' each returned result lands on the right package entry.
        request.PackageID = "PACKID1"  'Unique String
        request.TrackingNo = "794678404698"
        response.Packages.Add(request)
        ' The alerts are checked only when the call returns True. On False, nothing is shown at
        ' all.
        If _FedExWeb.Delete_Package(_client, request.PackageID, request.TrackingNo, response) Then
            ' Alerts are read from index 1 here. Only the first one is displayed, even when the
            ' call returns several.
            If response.ShipmentAlerts.Count > 0 Then
                MsgBox(response.ShipmentAlerts(1).ToString, MsgBoxStyle.Exclamation)
            Else
                MsgBox("Deleted Successfully!", MsgBoxStyle.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ships one package. The shipment is built into _BaseShip, converted into myShip, and myShip
    ''' is what gets sent. The response holds one pre-seeded package entry whose ID matches the
    ''' package created in create_ShipmentObject.
    ''' </summary>
    Private Sub cmdShip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShip.Click
        IsItTEST = True
        Test_Load_TestCredentials()
        Dim _BaseShip As _baseShipment = New _baseShipment
        Dim myShip As New _baseShipment
        Dim _client As Object = Nothing
        Dim responseObj As baseWebResponse_Shipment = New baseWebResponse_Shipment()

        ' create_ShipmentObject returns True on every path, so this branch is taken even if one of
        ' its nested steps skipped filling the shipment.
        If create_ShipmentObject(_BaseShip) Then
            Convert_baseShipmentClass(_BaseShip, myShip) 'Converte CS to _Com
            Dim response = New baseWebResponse_Package 'READ IT INTO response object
            ' "PACKID1" must equal the PackageID that create_ShipmentObject assigns to its
            ' package. Otherwise the reply has no matching entry to be read into.
            response.PackageID = "PACKID1"  'Unique String
            responseObj.Packages.Add(response)
            If _FedExWeb.Process_ShipAPackage(_client, myShip, responseObj) Then
                If responseObj.ShipmentAlerts.Count > 0 Then
                    MsgBox(responseObj.ShipmentAlerts(1).ToString, MsgBoxStyle.Exclamation)
                Else
                    ' The delivery day is shown only when the reply carries no alerts.
                    MsgBox("Delivery Day: " & responseObj.DeliveryDay, MsgBoxStyle.Information)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills a shipper contact for registration. Unlike create_ShipperObject, it also sets
    ''' Residential to False and an AccountNumber, and Process_RegisterCSPUser_Request receives this
    ''' contact. It returns True unconditionally.
    ''' </summary>
    Private Function create_ShipperObject_TestAccount(ByRef obj As _baseContact) As Boolean
        Dim objRetval As Boolean = True
        With obj
            .ContactID = 1
            .CompanyName = "RaldeVia Software Inc"
            .FName = "John"
            .LName = "Sample"
            .Addr1 = "100 Test Road"
            .Addr2 = ""
            .City = "Cicero"
            .State = "NY"
            .Zip = "13039"
            .Province = "Oneida"
            .Country = "United States"
            .CountryCode = "US"
            .Tel = "315-555-0100"
            .Fax = "315-555-0101"
            .Email = "tester@mail.example"
            .Residential = False
            .AccountNumber = "YOUR_ACCOUNT_NUMBER"
        End With
        Return objRetval
    End Function

    ''' <summary>
    ''' Fills the origin contact used both as shipper and ship-from. It leaves Residential and
    ''' AccountNumber untouched, so they keep whatever the passed object already held.
    ''' </summary>
    Private Function create_ShipperObject(ByRef obj As _baseContact) As Boolean
        Dim objRetval As Boolean = True
        With obj
            .ContactID = 1
            .CompanyName = "RaldeVia Software Inc"
            .FName = "Alex"
            .LName = "Tester"
            .Addr1 = "200 Sample St"
            .Addr2 = ""
            .City = "Utica"
            .State = "NY"
            .Zip = "13502"
            .Province = "Oneida"
            .Country = "United States"
            .CountryCode = "US"
            .Tel = "315-555-0100"
            .Fax = "315-555-0101"
            .Email = "tester@mail.example"
        End With
        Return objRetval
    End Function

    ''' <summary>
    ''' Gives a Canadian origin. The two-letter region goes in State ("ON") and Province is left
    ''' empty, the same way the US helpers use State.
    ''' </summary>
    Private Function create_ShipperObject_Canada(ByRef obj As _baseContact) As Boolean
        Dim objRetval As Boolean = True
        With obj
            .ContactID = 1
            .CompanyName = "RaldeVia Software Inc"
            .FName = "Alex"
            .LName = "Tester"
            .Addr1 = "5985 EXPLORER DR"
            .Addr2 = ""
            .City = "MISSISSAUGA"
            .State = "ON"
            .Zip = "L5M3V6"
            .Province = ""
            .Country = "Canada"
            .CountryCode = "CA"
            .Tel = "315-555-0100"
            .Fax = "315-555-0101"
            .Email = "tester@mail.example"
        End With
        Return objRetval
    End Function

    ''' <summary>
    ''' Describes a COD charge of 200 in USD. It is attached only inside the COD branch of
    ''' create_ShipmentObject, and that branch is off there.
    ''' </summary>
    Private Function create_CODObject(ByRef obj As _baseServiceSurchargeCOD) As Boolean
        With obj
            .Amount = 200
            .CurrencyType = "USD"
            .PaymentType = CODReturnPaymentType.ANY_CHECK
            .ChargeType = CODChargeType.COD_SURCHARGE
        End With
        Return True
    End Function

    ''' <summary>
    ''' A dry-ice entry of weight 1 in KG. The units string must agree with the weight value given.
    ''' </summary>
    Private Function create_DryIceObject(ByRef obj As _baseDryIce) As Boolean
        Dim objRetval As Boolean = True
        With obj
            .Weight = 1
            .WeightUnits = "KG" 'KG or LB
        End With
        Return objRetval
    End Function

    ''' <summary>
    ''' Builds the sample shipment. It fills shipper, ship-from and ship-to contacts, then picks a
    ''' service by destination and adds optional surcharges one by one. Each surcharge is added only
    ''' when create_ServiceSurchargeObject is asked to create it. Finally it adds one package with
    ''' ID "PACKID1". isRateOne only decides whether the FEDEX_ONE_RATE surcharge is included.
    ''' </summary>
    Private Function create_ShipmentObject(ByRef obj As _baseShipment, Optional ByVal isRateOne As Boolean = False) As Boolean
        Dim objRetval As Boolean = False
        With obj
            ' Each contact step is nested, so a False from any of them skips the rest. The
            ' function still returns True afterwards.
            If create_ShipperObject(.ShipperContact) Then
                If create_ShipperObject(.ShipFromContact) Then
                    If create_ShipToObject(.ShipToContact, "US") Then

                        .Comments = "Test Request"
                        ' The ship-to country decides the service. "US" picks the two-day code,
                        ' and anything else picks the international code and attaches a commercial
                        ' invoice. With ship-to created as "US" just above, the domestic branch is
                        ' the one taken here.
                        If "US" = .ShipToContact.CountryCode Then
                            .CarrierService = New _baseCarrierService(Now, "FEDEX", "FEDEX-2DY")
                        Else
                            .CarrierService = New _baseCarrierService(Now, "FEDEX", "FEDEX-INTP")
                            create_CommInvoiceObject(obj)
                        End If
                        ' IsDomestic is set on the new carrier service object after it is created.
                        ' Setting it before the New would be lost when the object is replaced.
                        .CarrierService.IsDomestic = ("US" = .ShipToContact.CountryCode)

                        ' One surcharge variable is shared by every request below. When isToCreate
                        ' is False, the helper leaves it unchanged, so it is added only inside a
                        ' True branch; adding it elsewhere would insert the previous surcharge a
                        ' second time.
                        Dim surcharge As _baseServiceSurcharge = Nothing
                        ' With isRateOne False (the default), no One Rate surcharge is added.
                        ' cmdRateOne and cmdShipOne pass True.
                        If create_ServiceSurchargeObject("FEDEX_ONE_RATE", isRateOne, surcharge) Then
                            .CarrierService.ServiceSurcharges.Add(surcharge)
                        End If
                        ' COD is turned off here. When turned on, the surcharge entry and the COD
                        ' detail object are both set, and the second is filled by
                        ' create_CODObject.
                        If create_ServiceSurchargeObject("COD", False, surcharge) Then
                            .CarrierService.ServiceSurcharges.Add(surcharge)
                            Dim obj_Surcharge As New _baseServiceSurchargeCOD
                            If create_CODObject(obj_Surcharge) Then .CarrierService.ServiceSurchargeCOD = obj_Surcharge
                        End If
                        ' Hold at location is always requested. The hold address gets a new
                        ' contact filled with the US sample address, and the surcharge is added
                        ' only if that fill succeeds.
                        If create_ServiceSurchargeObject("HOLD_AT_LOCATION", True, surcharge) Then
                            .HoldAtLocation = New _baseContact()
                            If create_ShipToObject(.HoldAtLocation, "US") Then
                                .CarrierService.ServiceSurcharges.Add(surcharge)
                            End If
                        End If
                        ' Notification is requested when either party has an email. Both sample
                        ' contacts set one, so this is True. Or evaluates both sides, so neither
                        ' contact may be Nothing.
                        If create_ServiceSurchargeObject("EMAIL_NOTIFICATION", Not String.IsNullOrEmpty(.ShipFromContact.Email) Or Not String.IsNullOrEmpty(.ShipToContact.Email), surcharge) Then
                            .CarrierService.ServiceSurcharges.Add(surcharge)
                        End If
                        If create_ServiceSurchargeObject("FUTURE_DAY_SHIPMENT", False, surcharge) Then
                            .CarrierService.ServiceSurcharges.Add(surcharge)
                        End If
                        If create_ServiceSurchargeObject("SATURDAY_DELIVERY", False, surcharge) Then
                            .CarrierService.ServiceSurcharges.Add(surcharge)
                        End If
                        If create_ServiceSurchargeObject("SATURDAY_PICKUP", False, surcharge) Then
                            .CarrierService.ServiceSurcharges.Add(surcharge)
                        End If
                        ' When enabled, this replaces CarrierService with a new ground-home
                        ' object. The surcharges added above were on the previous object and would
                        ' no longer be attached. It also marks the recipient residential, sets
                        ' delivery 7 days from now and labels the surcharge "EVENING".
                        If create_ServiceSurchargeObject("HOME_DELIVERY_PREMIUM", False, surcharge) Then
                            .CarrierService = New _baseCarrierService(Now, "FEDEX", "FEDEX-GNDHOME")
                            .ShipToContact.Residential = True
                            .CarrierService.DeliveryDate = DateAdd(DateInterval.Day, 7, Now)
                            surcharge.Description = "EVENING"
                            .CarrierService.ServiceSurcharges.Add(surcharge)
                        End If
                        ' The PackageID below is the one the ship handlers pre-seed in their
                        ' responses.
                        Dim Package As _baseShipmentPackage = New _baseShipmentPackage(6, 4, 5, 4, "FEDEX_MEDIUM_BOX", 0)
                        Package.PackageID = "PACKID1"  'Unique String
                        Package.Weight_Units = "LB"
                        Package.Currency_Type = "USD"
                        Package.Dim_Units = "IN"
                        Package.DeliveryConfirmation = ""
                        .Packages.Add(Package)
                    End If
                End If
            End If
        End With
        ' Callers cannot tell from this result whether any nested step failed.
        Return True
    End Function

    ''' <summary>
    ''' Creates a surcharge only when isToCreate is True, using the given name as both Name and
    ''' Description. It returns isToCreate, so callers branch on the same value they passed in. When
    ''' it is False, the ByRef surcharge keeps its previous value.
    ''' </summary>
    Private Function create_ServiceSurchargeObject(ByVal surchargename As String, ByVal isToCreate As Boolean, ByRef surcharge As _baseServiceSurcharge) As Boolean
        If isToCreate Then
            surcharge = New _baseServiceSurcharge
            surcharge.IsToShow = True
            surcharge.Name = surchargename
            surcharge.Description = surchargename
        End If
        Return isToCreate
    End Function

    ''' <summary>
    ''' Builds a commercial invoice with two commodity lines and attaches it to the shipment. Its
    ''' customs value is taken from the commodity total.
    ''' </summary>
    Private Function create_CommInvoiceObject(ByRef obj As _baseShipment) As Boolean
        Dim objRetval As Boolean = True
        Dim CommInvoice As _baseCommInvoice = New _baseCommInvoice() 'Contains all the various shipment and receipt services and duty charges and entry filing options provided by a carrier for this rate request.
        With CommInvoice
            .DutiesPaymentType = "RECIPIENT"
            .B13AFilingOption = "NOT_REQUIRED"
            .Comments = "Invoice Comments goes here..."
            .CurrencyType = "USD"
            .InvoiceNo = "INV#000"
            .TypeOfContents = "Gift"

            ' Adds lines numbered 1 and 2, giving the descriptions "Line Item #1" and "Line Item
            ' #2".
            For num = 1 To 2  'Add commodotirs
                .CommoditiesList.Add(create_CommodityObject(num))
            Next
        End With
        obj.CommInvoice = CommInvoice
        ' The customs value is read from CommoditiesTotalValue only after the invoice is assigned
        ' and the commodity loop has run. Doing it before the loop would read a total taken over
        ' an empty list.
        obj.CommInvoice.CustomsValue = obj.CommInvoice.CommoditiesTotalValue
        Return objRetval
    End Function

    ''' <summary>
    ''' One commodity line: quantity 1, customs value 10, and a unit price copied from that value,
    ''' so price times quantity equals the customs value.
    ''' </summary>
    Private Function create_CommodityObject(ByVal numberOfcomm As Integer) As _baseCommodities
        Dim objRetval As New _baseCommodities
        With objRetval
            .Item_Code = String.Empty
            .Item_CountryOfOrigin = "US"
            .Item_CustomsValue = 10
            .Item_Description = "Line Item #" & numberOfcomm.ToString
            .Item_Quantity = 1
            ' The customs value must be set before this line, because the unit price is copied
            ' from it.
            .Item_UnitPrice = .Item_CustomsValue
            .Item_UnitsOfMeasure = "EA"
            .Item_Weight = "1"
            .Item_WeightUnits = "LB"
        End With
        Return objRetval
    End Function


    Private Sub cmdPrint2Debug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint2Debug.Click
        ' Checks that the shared debug printer is reachable from this project.
        Print_("Yes, '_Debug.Print_' works!")
    End Sub

    ''' <summary>
    ''' Requests rates and transit times. The response is pre-filled with one entry per service
    ''' code, and the reply fills those entries, which are then read by position. Any alerts are
    ''' joined into one message before the result of the first service is shown.
    ''' </summary>
    Private Sub cmdRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRate.Click
        IsItTEST = True
        ' This uses Test_LoadCredentials, a different loader from the Test_Load_TestCredentials
        ' used by the ship and delete handlers.
        Test_LoadCredentials()
        Dim _BaseShip As _baseShipment = New _baseShipment
        Dim myShip As New _baseShipment
        Dim _client As Object = Nothing
        Dim responseObj As baseWebResponse_TinT_Services = New baseWebResponse_TinT_Services()

        If create_ShipmentObject(_BaseShip) Then
            Convert_baseShipmentClass(_BaseShip, myShip)
            ' Services must be listed before the call, because the reply is read into these
            ' pre-made entries.
            If create_AvailableServicesCollection(responseObj) Then
                If _FedExWeb.Process_Rate_TimeInTransit(_client, myShip, responseObj) Then
                    If responseObj.TimeInTransitAlerts.Count > 0 Then
                        Dim msg As String = String.Empty
                        ' The alerts are concatenated with no separator, from index 1 through
                        ' Count.
                        For conter = 1 To responseObj.TimeInTransitAlerts.Count
                            msg = msg & responseObj.TimeInTransitAlerts(conter).ToString()
                        Next
                        MsgBox(msg, MsgBoxStyle.Exclamation)
                    End If
                    ' Index 1 is the first code added by create_AvailableServicesCollection,
                    ' FedEx.Ground. A service reports either a transit time only or an arrival
                    ' date, and this flag picks which one to show.
                    If responseObj.AvailableServices(1).IsOnlyArrivalTransitTime Then
                        MsgBox("Delivery in: " & responseObj.AvailableServices(1).ArrivalTransitTime, MsgBoxStyle.Information)
                    Else
                        MsgBox("Delivery Date/Time: " & responseObj.AvailableServices(1).ArrivalDate, MsgBoxStyle.Information)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds fourteen service codes in a fixed order. The handlers depend on positions in this
    ''' order, for example 1 is Ground and 3 is FirstOvernight, so inserting or reordering entries
    ''' changes which service they display. It returns True unconditionally.
    ''' </summary>
    Private Function create_AvailableServicesCollection(ByRef obj As baseWebResponse_TinT_Services) As Boolean
        create_AvailableServiceObject(FedEx.Ground, obj)
        create_AvailableServiceObject(FedEx.CanadaGround, obj)
        create_AvailableServiceObject(FedEx.FirstOvernight, obj)
        create_AvailableServiceObject(FedEx.SecondDay, obj)
        create_AvailableServiceObject(FedEx.SecondDayAM, obj)
        create_AvailableServiceObject(FedEx.Priority, obj)
        create_AvailableServiceObject(FedEx.Standard, obj)
        create_AvailableServiceObject(FedEx.Saver, obj)
        create_AvailableServiceObject(FedEx.Intl_First, obj)
        create_AvailableServiceObject(FedEx.Intl_Priority, obj)
        create_AvailableServiceObject(FedEx.Intl_Economy, obj)
        create_AvailableServiceObject(FedEx.Freight_1Day, obj)
        create_AvailableServiceObject(FedEx.Freight_2Day, obj)
        create_AvailableServiceObject(FedEx.Freight_3Day, obj)
        Return True
    End Function

    ''' <summary>
    ''' Adds a service code entry for the reply to fill. A new response object is created on each
    ''' call, so entries never share state.
    ''' </summary>
    Private Function create_AvailableServiceObject(ByVal serviceCode As String, ByRef obj As baseWebResponse_TinT_Services) As Boolean
        Dim response = New baseWebResponse_TinT_Service 'READ IT INTO response object
        response.ServiceCode = serviceCode
        obj.AvailableServices.Add(response)
        Return True
    End Function

    ''' <summary>
    ''' Same as cmdRate, but with the One Rate surcharge on and the call going through the One Rate
    ''' module.
    ''' </summary>
    Private Sub cmdRateOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRateOne.Click
        IsItTEST = True
        Test_LoadCredentials()
        Dim _BaseShip As _baseShipment = New _baseShipment
        Dim myShip As New _baseShipment
        Dim _client As Object = Nothing
        Dim responseObj As baseWebResponse_TinT_Services = New baseWebResponse_TinT_Services()

        If create_ShipmentObject(_BaseShip, True) Then
            Convert_baseShipmentClass(_BaseShip, myShip)
            If create_AvailableServicesCollection(responseObj) Then
                If _FedEx_OneRate.Process_Rate_TimeInTransit(_client, myShip, responseObj) Then
                    If responseObj.TimeInTransitAlerts.Count > 0 Then
                        Dim msg As String = String.Empty
                        For conter = 1 To responseObj.TimeInTransitAlerts.Count
                            msg = msg & responseObj.TimeInTransitAlerts(conter).ToString()
                        Next
                        MsgBox(msg, MsgBoxStyle.Exclamation)
                    End If
                    ' Index 3 is FedEx.FirstOvernight, the third code added by
                    ' create_AvailableServicesCollection.
                    If responseObj.AvailableServices(3).IsOnlyArrivalTransitTime Then
                        MsgBox("Delivery in: " & responseObj.AvailableServices(3).ArrivalTransitTime, MsgBoxStyle.Information)
                    Else
                        MsgBox("Delivery Date/Time: " & responseObj.AvailableServices(3).ArrivalDate, MsgBoxStyle.Information)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ships with the One Rate surcharge included, through the OneShip module. Otherwise it follows
    ''' the same steps and package seeding as cmdShip.
    ''' </summary>
    Private Sub cmdShipOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        IsItTEST = True
        Test_Load_TestCredentials()
        Dim _BaseShip As _baseShipment = New _baseShipment
        Dim myShip As New _baseShipment
        Dim _client As Object = Nothing
        Dim responseObj As baseWebResponse_Shipment = New baseWebResponse_Shipment()

        If create_ShipmentObject(_BaseShip, True) Then
            Convert_baseShipmentClass(_BaseShip, myShip) 'Converte CS to _Com
            Dim response = New baseWebResponse_Package 'READ IT INTO response object
            response.PackageID = "PACKID1"  'Unique String
            responseObj.Packages.Add(response)
            If _FedEx_OneShip.Process_ShipAPackage(_client, myShip, responseObj) Then
                If responseObj.ShipmentAlerts.Count > 0 Then
                    MsgBox(responseObj.ShipmentAlerts(1).ToString, MsgBoxStyle.Exclamation)
                Else
                    MsgBox("Delivery Day: " & responseObj.DeliveryDay, MsgBoxStyle.Information)
                End If
            End If
        End If
    End Sub

#Region "Open Shipment Block"

    ''' <summary>
    ''' Creates the open shipment "OPENSHIP1" with one package, "PACKID1". Unlike cmdShip, the built
    ''' shipment is passed directly, without Convert_baseShipmentClass.
    ''' </summary>
    Private Sub cmdCreateOpenShip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCreateOpenShip.Click
        IsItTEST = True
        Test_Load_TestCredentials()
        'Submit Open Shipment create request
        Dim myShip As _baseShipment = New _baseShipment
        Dim _client As Object = Nothing
        Dim responseObj As baseWebResponse_Shipment = New baseWebResponse_Shipment()
        ' TrackingNo is set before create_ShipmentObject, which does not assign it, so the ID
        ' survives the build. The response's ShipmentID is copied from it.
        myShip.TrackingNo = "OPENSHIP1"
        responseObj.ShipmentID = myShip.TrackingNo
        If create_ShipmentObject(myShip) Then
            Dim response = New baseWebResponse_Package 'READ IT INTO response object
            response.PackageID = "PACKID1"  'Unique String

            responseObj.Packages.Add(response)
            ' After the call, every package entry is listed with its tracking number, even when
            ' alerts were reported.
            If _FedEx_OpenShip.Process_CreateOpenShipment_Request(_client, myShip, responseObj) Then
                If responseObj.ShipmentAlerts.Count > 0 Then
                    MsgBox(responseObj.ShipmentAlerts(1).ToString, MsgBoxStyle.Exclamation)
                End If
                Dim listPackages As String = String.Empty
                ' Packages are read from index 1 through Count and joined with vbCr_ line breaks.
                ' An empty list skips the message.
                For pack = 1 To responseObj.Packages.Count
                    listPackages += pack.ToString & ". " & responseObj.Packages(pack).PackageID & " - " & responseObj.Packages(pack).TrackingNo & vbCr_
                Next
                If listPackages.Length > 0 Then
                    MsgBox(listPackages, MsgBoxStyle.Information)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the whole open shipment by its ID. No packages are needed in the request.
    ''' </summary>
    Private Sub cmdDeleteOpenShip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteOpenShip.Click
        IsItTEST = True
        Test_Load_TestCredentials()
        Dim myShip As _baseShipment = New _baseShipment
        Dim client As Object = Nothing
        Dim responseObj As baseWebResponse_Shipment = New baseWebResponse_Shipment()
        myShip.TrackingNo = "OPENSHIP1"
        responseObj.ShipmentID = myShip.TrackingNo
        If _FedEx_OpenShip.Process_DeleteOpenShipment_Request(client, myShip, responseObj) Then
            If responseObj.ShipmentAlerts.Count > 0 Then
                MsgBox(responseObj.ShipmentAlerts(1).ToString, MsgBoxStyle.Exclamation)
            Else
                MsgBox(responseObj.ShipmentID & " shipment was deleted Successfully!", MsgBoxStyle.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds two new packages, "PACKID3" and "PACKID4", to the open shipment. Each one gets a
    ''' matching response entry so its tracking number can be read back.
    ''' </summary>
    Private Sub cmdAddToOpenShip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddToOpenShip.Click
        IsItTEST = True
        Test_Load_TestCredentials()
        Dim myShip As _baseShipment = New _baseShipment
        Dim _BaseShip As New _baseShipment
        Dim _client As Object = Nothing
        Dim responseObj As baseWebResponse_Shipment = New baseWebResponse_Shipment()
        myShip.TrackingNo = "OPENSHIP1"

        responseObj.ShipmentID = myShip.TrackingNo
        Dim package1 = New _baseShipmentPackage(3, 3, 3, 3, , 300)
        package1.PackageID = "PACKID3"
        myShip.Packages.Add(package1)

        Dim package2 = New _baseShipmentPackage(4, 4, 4, 4, , 400)
        package2.PackageID = "PACKID4"
        myShip.Packages.Add(package2)

        ' One response object is reused for both packages, but a New one is created before the
        ' second Add, so the two list entries are separate objects.
        Dim response = New baseWebResponse_Package 'READ IT INTO response object
        response.PackageID = package1.PackageID
        responseObj.Packages.Add(response)
        response = New baseWebResponse_Package 'READ IT INTO response object
        response.PackageID = package2.PackageID
        responseObj.Packages.Add(response)
        If _FedEx_OpenShip.Process_AddPackagesToOpenShipment(_client, myShip, responseObj) Then
            If responseObj.ShipmentAlerts.Count > 0 Then
                MsgBox(responseObj.ShipmentAlerts(1).ToString, MsgBoxStyle.Exclamation)
            End If
            Dim listPackages As String = String.Empty
            For pack = 1 To responseObj.Packages.Count
                listPackages += pack.ToString & ". " & responseObj.Packages(pack).PackageID & " - " & responseObj.Packages(pack).TrackingNo & vbCr_
            Next
            If listPackages.Length > 0 Then
                MsgBox(listPackages, MsgBoxStyle.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Edits package "PACKID2" in the open shipment. It sends the package's sequence number and
    ''' existing tracking number together with its new data.
    ''' </summary>
    Private Sub cmdEditToOpenShip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditToOpenShip.Click
        IsItTEST = True
        Test_Load_TestCredentials()
        Dim myShip As _baseShipment = New _baseShipment
        Dim _client As Object = Nothing
        Dim responseObj As baseWebResponse_Shipment = New baseWebResponse_Shipment()
        myShip.TrackingNo = "OPENSHIP1"

        responseObj.ShipmentID = myShip.TrackingNo
        Dim package2 = New _baseShipmentPackage(4, 4, 4, 4, , 100)
        package2.PackageID = "PACKID2"
        package2.SequenceNo = 2 'to work with EndiciaDB, can be ignored in other cases
        package2.TrackingNo = "794822785626" 'to work with EndiciaDB, can be ignored in other cases
        myShip.Packages.Add(package2)

        Dim response = New baseWebResponse_Package 'READ IT INTO response object
        response.PackageID = package2.PackageID
        responseObj.Packages.Add(response)

        If _FedEx_OpenShip.Process_EditPackageInOpenShipment(_client, myShip, responseObj) Then
            If responseObj.ShipmentAlerts.Count > 0 Then
                MsgBox(responseObj.ShipmentAlerts(1).ToString, MsgBoxStyle.Exclamation)
            End If
            Dim listPackages As String = String.Empty
            For pack = 1 To responseObj.Packages.Count
                listPackages += pack.ToString & ". " & responseObj.Packages(pack).PackageID & " - " & responseObj.Packages(pack).TrackingNo & vbCr_
            Next
            If listPackages.Length > 0 Then
                MsgBox(listPackages, MsgBoxStyle.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes package "PACKID2" from the open shipment. It passes the tracking number so the
    ''' removal can be matched to the package.
    ''' </summary>
    Private Sub cmdDeleteFromOpenShip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteFromOpenShip.Click
        IsItTEST = True
        Test_Load_TestCredentials()
        Dim myShip As _baseShipment = New _baseShipment
        Dim _client As Object = Nothing
        Dim responseObj As baseWebResponse_Shipment = New baseWebResponse_Shipment()
        myShip.TrackingNo = "OPENSHIP1"

        responseObj.ShipmentID = myShip.TrackingNo
        Dim package2 = New _baseShipmentPackage
        package2.PackageID = "PACKID2"
        package2.TrackingNo = "794822785626" 'to work with EndiciaDB, can be ignored in other cases
        myShip.Packages.Add(package2)

        Dim response = New baseWebResponse_Package 'READ IT INTO response object
        response.PackageID = package2.PackageID
        responseObj.Packages.Add(response)

        If _FedEx_OpenShip.Process_DeletePackagesFromOpenShipment(_client, myShip, responseObj) Then
            If responseObj.ShipmentAlerts.Count > 0 Then
                MsgBox(responseObj.ShipmentAlerts(1).ToString, MsgBoxStyle.Exclamation)
            Else
                MsgBox("Deleted Successfully!", MsgBoxStyle.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Confirms the open shipment and shows its delivery day.
    ''' </summary>
    Private Sub cmdConfirmOpenShip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirmOpenShip.Click
        IsItTEST = True
        Test_Load_TestCredentials()
        Dim myShip As _baseShipment = New _baseShipment
        Dim _client As Object = Nothing
        Dim responseObj As baseWebResponse_Shipment = New baseWebResponse_Shipment()
        myShip.TrackingNo = "OPENSHIP1"
        responseObj.ShipmentID = myShip.TrackingNo

        ' Seeds entries "PACKID1", "PACKID2" and "PACKID3" so the confirmation can fill each one.
        For cnt = 1 To 3
            Dim response = New baseWebResponse_Package 'READ IT INTO response object
            response.PackageID = "PACKID" & cnt.ToString
            responseObj.Packages.Add(response)
        Next
        If _FedEx_OpenShip.Process_ConfirmOpenShipment_Request(_client, myShip, responseObj) Then
            If responseObj.ShipmentAlerts.Count > 0 Then
                MsgBox(responseObj.ShipmentAlerts(1).ToString, MsgBoxStyle.Exclamation)
            Else
                MsgBox(responseObj.ShipmentID & " shipment was confirmed Successfully!" & vbCr_ & "Delivery: " & responseObj.DeliveryDay, MsgBoxStyle.Information)
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Loads a saved ship request XML file from a fixed local path and deserializes it into a v14
    ''' request object, so its contents can be inspected.
    ''' </summary>
    Private Sub cmdReadRequestFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReadRequestFile.Click
        Dim tmpXml As Xml.XmlDocument = New Xml.XmlDocument
        ' With no resolver, the document does not fetch external DTDs or entities referenced by
        ' the file.
        tmpXml.XmlResolver = Nothing
        tmpXml.Load("C:\RaldeVia\Fedex\Test\PACKID1_RequestShipment.xml")
        Dim tmpShipmentRequest As ShipOne_v14.ProcessShipmentRequest = New ShipOne_v14.ProcessShipmentRequest
        tmpShipmentRequest = Me.deserializeShipRequest2object(tmpXml.OuterXml)
    End Sub

    ''' <summary>
    ''' Serializes a v14 request to a string. A StringWriter reports UTF-16, so the XML declaration
    ''' says utf-16.
    ''' </summary>
    Private Function serializeShipRequest2string(ByVal obj As ShipOne_v14.ProcessShipmentRequest) As String
        Dim objRetVal As String
        Dim ser As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(GetType(ShipOne_v14.ProcessShipmentRequest))
        Dim stringWriter As System.IO.StringWriter = New System.IO.StringWriter()
        ser.Serialize(stringWriter, obj)
        objRetVal = stringWriter.ToString()
        stringWriter.Close()
        Return objRetVal
    End Function

    ''' <summary>
    ''' Same as serializeShipRequest2string, but for a v14 reply.
    ''' </summary>
    Private Function serializeShipResponse2string(ByVal obj As ShipOne_v14.ProcessShipmentReply) As String
        Dim objRetVal As String
        Dim ser As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(GetType(ShipOne_v14.ProcessShipmentReply))
        Dim stringWriter As System.IO.StringWriter = New System.IO.StringWriter()
        ser.Serialize(stringWriter, obj)
        objRetVal = stringWriter.ToString()
        stringWriter.Close()
        Return objRetVal
    End Function

    ''' <summary>
    ''' Deserializes a v14 reply from a string. Deserialize returns Object, which is converted
    ''' implicitly on assignment, and malformed XML raises an exception from the serializer.
    ''' </summary>
    Private Function deserializeShipResponse2object(ByVal xmlsting As String) As ShipOne_v14.ProcessShipmentReply
        Dim objRetVal As ShipOne_v14.ProcessShipmentReply
        Dim serializer As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(GetType(ShipOne_v14.ProcessShipmentReply))
        Dim stringReader As System.IO.StringReader = New System.IO.StringReader(xmlsting)
        objRetVal = serializer.Deserialize(stringReader)
        stringReader.Close()
        Return objRetVal
    End Function

    ''' <summary>
    ''' The request counterpart of deserializeShipResponse2object, used by cmdReadRequestFile.
    ''' </summary>
    Private Function deserializeShipRequest2object(ByVal xmlsting As String) As ShipOne_v14.ProcessShipmentRequest
        Dim objRetVal As ShipOne_v14.ProcessShipmentRequest
        Dim serializer As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(GetType(ShipOne_v14.ProcessShipmentRequest))
        Dim stringReader As System.IO.StringReader = New System.IO.StringReader(xmlsting)
        objRetVal = serializer.Deserialize(stringReader)
        stringReader.Close()
        Return objRetVal
    End Function

    ''' <summary>
    ''' Validates the US sample recipient address. The contact is passed to the carrier call, and
    ''' its company name and address are shown afterwards.
    ''' </summary>
    Private Sub cmdValidateAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdValidateAddress.Click

        IsItTEST = True
        Test_Load_TestCredentials()

        Dim tmpObj As _baseContact = New _baseContact
        create_ShipToObject(tmpObj)

        If _FedExWeb.Submit_AddressValidation(tmpObj) Then
            ' The format puts the company name, a newline, then the address, since {0} is the
            ' newline.
            MsgBox(String.Format("{1}{0}{2}", Environment.NewLine, tmpObj.CompanyName, tmpObj.Address), MsgBoxStyle.OkOnly, "Verified Address")
        End If

    End Sub

    ''' <summary>
    ''' Fills a sample recipient by country code. Any code not matched below, including "RU", falls
    ''' to the last branch and gets the Russian address. It returns True whatever the code.
    ''' </summary>
    Private Function create_ShipToObject(ByRef obj As _baseContact, Optional ByVal countryCode As String = "US") As Boolean
        Dim objRetval As Boolean = True

        If countryCode = "US" Then
            With obj
                .ContactID = 2
                .CompanyName = "Shipping Co."
                .FName = "Dr. Jane"
                .LName = "Doe"
                .Addr1 = "300 Example St."
                .Addr2 = ""
                .City = "Alameda"
                .State = "CA"
                .Zip = "94501"
                .Province = ""
                .Country = "United States"
                .CountryCode = "US"
                .Tel = "315-555-0102"
                .Fax = ""
                .Email = "tester@mail.example"
                ' Only the US branch sets Residential. Other branches leave the value already on
                ' the object.
                .Residential = False
            End With
        ElseIf countryCode = "MX" Then
            With obj
                .ContactID = 6
                .CompanyName = "Mexico US Embassy"
                .FName = ""
                .LName = ""
                .Addr1 = "Paseo De La Reforma 305"
                .Addr2 = ""
                .City = "Mexico"
                .State = ""
                .Zip = "06500"
                .Province = ""
                .Country = "Mexico"
                .CountryCode = "MX"
                .Tel = "340-555-0103"
                .Fax = ""
                .Email = "tester@mail.example"
            End With
        ElseIf countryCode = "VI" Then
            With obj
                .ContactID = 6
                .CompanyName = "Sample Mail Store"
                .FName = "Chris"
                .LName = "Example"
                .Addr1 = "400 Harbor Mall Ste 1"
                .Addr2 = ""
                .City = "St Thomas"
                .State = "VI"
                .Zip = "00802"
                .Province = ""
                .Country = "US Virgin Islands"
                .CountryCode = "VI"
                .Tel = "340-555-0103"
                .Fax = ""
                .Email = "tester@mail.example"
            End With
        ElseIf countryCode = "CA" Then
            With obj
                .ContactID = 4
                .CompanyName = "Canada FedEx"
                .FName = ""
                .LName = ""
                .Addr1 = "80 FEDEX PRKWY"
                .Addr2 = ""
                .City = "WESTMOUNT"
                .State = "QC"
                .Zip = "H3Z2Y7"
                .Province = ""
                .Country = "Canada"
                .CountryCode = "CA"
                .Tel = "901-263-3035"
                .Fax = ""
                .Email = "tester@mail.example"
            End With
        ElseIf countryCode = "PR" Then
            With obj
                .ContactID = 4
                .CompanyName = "Puerto Rico FedEx"
                .FName = ""
                .LName = ""
                .Addr1 = "80 FEDEX PRKWY"
                .Addr2 = ""
                .City = "BAYAMON"
                .State = "PR"
                .Zip = "00961"
                .Province = ""
                ' This branch sets no Country, so it keeps the object's previous value. The AS, AP
                ' and AE branches set Country to an empty string instead.
                .CountryCode = "PR"
                .Tel = "901-263-3035"
                .Fax = ""
                .Email = "tester@mail.example"
            End With
        ElseIf countryCode = "AS" Then
            With obj
                .ContactID = 5
                .CompanyName = "AMERICAN SAMOA FedEx"
                .FName = ""
                .LName = ""
                .Addr1 = "80 FEDEX PRKWY"
                .Addr2 = ""
                .City = "PAGO PAGO"
                .State = "AS"
                .Zip = "96799"
                .Province = ""
                .Country = ""
                .CountryCode = "AS"
                .Tel = "901-263-3035"
                .Fax = ""
                .Email = "tester@mail.example"
            End With
        ElseIf countryCode = "AP" Then
            With obj
                .ContactID = 8
                .CompanyName = ""
                .FName = "Sam"
                .LName = "Sample"
                .Addr1 = "PSC 100 Box 1000"
                .Addr2 = ""
                .City = "APO"
                .State = "AP"
                .Zip = "96218"
                .Province = ""
                .Country = ""
                .CountryCode = "AP"
                .Tel = "901-263-3035"
                .Fax = ""
                .Email = "tester@mail.example"
            End With
        ElseIf countryCode = "AE" Then
            With obj
                .ContactID = 8
                .CompanyName = ""
                .FName = "Pat"
                .LName = "Example"
                .Addr1 = "Unit 2000 Box 200"
                .Addr2 = ""
                .City = "APO"
                .State = "AE"
                .Zip = "09310"
                .Province = ""
                .Country = ""
                .CountryCode = "AE"
                .Tel = "901-263-3035"
                .Fax = ""
                .Email = "tester@mail.example"
            End With
        ElseIf countryCode = "UK" Then
            With obj
                .ContactID = 8
                .CompanyName = "U.S. Embassy"
                .FName = ""
                .LName = ""
                .Addr1 = "24 Grosvenor Square"
                .Addr2 = ""
                .City = "London"
                .State = ""
                .Zip = "W1K 6AH"
                .Province = ""
                .Country = "United Kingdom"
                .CountryCode = "UK"
                .Tel = "20-7499-9000"
                .Fax = ""
                .Email = "tester@mail.example"
            End With
        ElseIf countryCode = "FR" Then
            With obj
                .ContactID = 8
                .CompanyName = "U.S. Embassy"
                .FName = ""
                .LName = ""
                .Addr1 = "2 avenue Gabriel"
                .Addr2 = ""
                .City = "Paris"
                .State = ""
                .Zip = "75008"
                .Province = ""
                .Country = "France"
                .CountryCode = "FR"
                .Tel = "43122222"
                .Fax = ""
                .Email = "tester@mail.example"
            End With
        Else 'Russian
            With obj
                .ContactID = 3
                .CompanyName = "Russian Red-Cross"
                .FName = "Russian"
                .LName = "Test Officer"
                .Addr1 = "Cheryomushkinsky Proezd 5 Rf"
                .Addr2 = "4th Floor - Office# 1234"
                .City = "Moscow"
                .State = ""
                .Zip = "117036"
                .Province = ""
                .Country = "Russia"
                .CountryCode = "RU"
                .Tel = "111-555-0104"
                .Fax = ""
                .Email = "tester@mail.example"
            End With
        End If
        Return objRetval
    End Function

    ''' <summary>
    ''' Runs the registration chain in order. It registers a user and stores the key and password,
    ''' subscribes for a meter number and stores it, then sends a version capture with the shipper's
    ''' postal code. Each step runs only if the previous one returned True. denyMssg carries the
    ''' text shown at each stage.
    ''' </summary>
    Private Sub cmdRegisterUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRegisterUser.Click
        IsItTEST = True
        Test_Load_TestCredentials()
        Dim MyContact As _baseContact = New _baseContact
        Dim MyUserKey As String = String.Empty
        Dim MyUserPass As String = String.Empty
        Dim MyMeterNumber As String = String.Empty
        Dim MyPostalCode As String = String.Empty
        Dim denyMssg As String = String.Empty

        create_ShipperObject_TestAccount(MyContact)

        If _FedExWeb.Process_RegisterCSPUser_Request(MyContact, MyUserKey, MyUserPass, denyMssg) Then
            MsgBox("UserKey = " & MyUserKey & vbCr_ & "UserPass = " & MyUserPass, MsgBoxStyle.OkOnly, denyMssg)
            ' The debug log gets the key but masks the password.
            Print_("UserKey = " & MyUserKey & vbCr_ & "UserPass = ********")
            ' The new key and password go into the shared settings before the subscription
            ' request, which follows them.
            Web_UserCredential_Key = MyUserKey  'moved from Request to Me interface
            Web_UserCredential_Pass = MyUserPass 'moved from Request to Me interface
            If _FedExWeb.Process_Subscription_Request(MyContact, MyMeterNumber, denyMssg) Then
                MsgBox("MeterNumber = " & MyMeterNumber, MsgBoxStyle.OkOnly, denyMssg)
                Print_("MeterNumber = " & MyMeterNumber)
                Client_MeterNumber = MyMeterNumber 'moved from Request to Me interface
                MyPostalCode = MyContact.Zip
                ' The version-capture result is not checked. The message box shows whatever
                ' denyMssg holds after the call.
                _FedExWeb.Process_VersionCapture_Request(MyPostalCode, denyMssg)
                MsgBox(denyMssg, MsgBoxStyle.OkOnly)
            Else
                MsgBox(denyMssg, MsgBoxStyle.OkOnly)
            End If
        Else
            MsgBox(denyMssg, MsgBoxStyle.OkOnly)
        End If
    End Sub
End Class
