Imports CommonCode._Controls
Imports CommonCode._Files
Imports CommonCode._MsgBox

''' <summary>
''' UPS web services through their XML tools: ship (confirm, then accept), void, time in transit and
''' registration (access licence, then the user). Each call posts an AccessRequest document followed
''' by the tool's request to My.Settings.UPSWeb_XmlServerURL and the tool's name. The setup is
''' late-bound: a VB6 object from the Gateway or an UPSSetupData; so are the response objects.
''' </summary>
Public Module _UPSWeb
    ''' <summary>
    ''' Set by the agreement's Accept and Decline; the invoice form's Cancel clears it.
    ''' </summary>
    Public IsUserAgreementAccepted As Boolean
    ''' <summary>
    ''' Set by the invoice form's Finish.
    ''' </summary>
    Public UPSInvoice As StoreOwnerUPSInvoice

    Private Const xmlDeclaration As String = "<?xml version=""1.0""?>"

    ''' <summary>
    ''' One row a service: the service abbreviation, UPS's shipping code, UPS's time-in-transit code.
    ''' </summary>
    Private ReadOnly upsServices(,) As String = {
        {"UPS-NDA", "01", "1DA"}, {"UPS-NDAS", "13", "1DP"}, {"UPS-NDAEAM", "14", "1DM"},
        {"UPS-2DA", "02", "2DA"}, {"UPS-2DAAM", "59", "2DM"}, {"UPS-3DS", "12", "3DS"}, {"UPS-GND", "03", "GND"}}

#Region "Ship-A-Package"
    ''' <summary>
    ''' Ships every package of the shipment in one ShipConfirm and one ShipAccept. vb_response must hold
    ''' a 1-based Packages list with each PackageID set, in the shipment's order; it gets ShipmentID,
    ''' TotalCharges, ShipmentAlerts (the warnings) and, per package, TrackingNo and LabelImage. Each
    ''' label is written to the setup's LabelFilePath as PackageID_label.gif (or .epl for a thermal
    ''' LabelImageType, on the setup's stock size).
    ''' </summary>
    Public Function Process_ShipAPackage(ByVal srSetup As Object, ByVal obj As CommonShip._baseShipment, ByRef vb_response As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim isThermal As Boolean = Contains(srSetup.LabelImageType, "Thermal", False)
            Dim shipment As XElement =
                <Shipment>
                    <%= create_Party("Shipper", obj.ShipFromContact, srSetup.RaldeVia_ShipperNumber) %>
                    <%= create_Party("ShipTo", obj.ShipToContact, Nothing) %>
                    <%= create_Party("ShipFrom", obj.ShipFromContact, Nothing) %>
                    <%= create_Payment(srSetup, obj) %>
                    <Service><Code><%= getServiceCode(obj.CarrierService.ServiceABBR, 0, 1) %></Code></Service>
                </Shipment>
            For i As Integer = 1 To obj.Packages.Count
                shipment.Add(create_Package(obj.Packages(i)))
            Next
            Dim confirm As XElement =
                <ShipmentConfirmRequest xml:lang="en-US">
                    <%= create_Request(obj.Packages(1).PackageID, "ShipConfirm", "nonvalidate") %>
                    <LabelSpecification>
                        <LabelPrintMethod><Code><%= If(isThermal, "EPL", "GIF") %></Code></LabelPrintMethod>
                        <%= If(isThermal,
                            <LabelStockSize>
                                <Height><%= srSetup.LabelStockSize_Height %></Height>
                                <Width><%= srSetup.LabelStockSize_Width %></Width>
                            </LabelStockSize>,
                            <LabelImageFormat><Code>GIF</Code></LabelImageFormat>) %>
                    </LabelSpecification>
                    <%= shipment %>
                </ShipmentConfirmRequest>
            Dim confirmReply As XElement = send_Request("ShipConfirm", srSetup.RaldeVia_AccessLicenseNumber, srSetup.RaldeVia_Username, srSetup.RaldeVia_Password, confirm, vb_response.ShipmentAlerts)
            If confirmReply IsNot Nothing Then
                Dim accept As XElement =
                    <ShipmentAcceptRequest xml:lang="en-US">
                        <%= create_Request(obj.Packages(1).PackageID, "ShipAccept", Nothing) %>
                        <ShipmentDigest><%= confirmReply.<ShipmentDigest>.Value %></ShipmentDigest>
                    </ShipmentAcceptRequest>
                Dim acceptReply As XElement = send_Request("ShipAccept", srSetup.RaldeVia_AccessLicenseNumber, srSetup.RaldeVia_Username, srSetup.RaldeVia_Password, accept, vb_response.ShipmentAlerts)
                If acceptReply IsNot Nothing Then
                    returnvalue = process_ShipAPackage_Response(srSetup, acceptReply.<ShipmentResults>(0), vb_response)
                End If
            End If
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a 'Ship A Package' request...", "")
        End Try
        Return returnvalue
    End Function
    Private Function process_ShipAPackage_Response(ByVal srSetup As Object, ByVal results As XElement, ByRef vb_response As Object) As Boolean
        With vb_response
            .ShipmentID = results.<ShipmentIdentificationNumber>.Value
            .TotalCharges = Val(results.<ShipmentCharges>.<TotalCharges>.<MonetaryValue>.Value)
            ' The package results come in the order the packages were sent; Packages is 1-based.
            Dim i As Integer = 0
            For Each packageResult As XElement In results.<PackageResults>
                i += 1
                .Packages(i).TrackingNo = packageResult.<TrackingNumber>.Value
                Dim strLabel As String = String.Empty
                Dim labelFilePath As String = IO.Path.Combine(srSetup.LabelFilePath, .Packages(i).PackageID & "_label." &
                                                              packageResult.<LabelImage>.<LabelImageFormat>.<Code>.Value.ToLower)
                If WriteFile_ToEnd(Convert.FromBase64String(packageResult.<LabelImage>.<GraphicImage>.Value), labelFilePath) AndAlso
                    ReadFile_ToEnd(labelFilePath, False, strLabel) Then
                    .Packages(i).LabelImage = strLabel
                End If
            Next
        End With
        Return True
    End Function
    ''' <summary>
    ''' The shipper's party also carries the shipper number; only the ship-to address is marked residential.
    ''' </summary>
    Private Function create_Party(ByVal partyName As String, ByVal contact As Object, ByVal shipperNumber As Object) As XElement
        Dim returnvalue As XElement =
            <<%= partyName %>>
                <<%= If(partyName = "Shipper", "Name", "CompanyName") %>><%= If(contact.CompanyName <> "", contact.CompanyName, contact.FName & " " & contact.LName) %></>
                <AttentionName><%= contact.FName & " " & contact.LName %></AttentionName>
                <PhoneNumber><%= contact.Tel %></PhoneNumber>
                <%= create_Address(contact) %>
            </>
        If shipperNumber IsNot Nothing Then returnvalue.Add(<ShipperNumber><%= shipperNumber %></ShipperNumber>)
        If partyName = "ShipTo" AndAlso contact.Residential Then returnvalue.<Address>(0).Add(<ResidentialAddress/>)
        Return returnvalue
    End Function
    ''' <summary>
    ''' A payment type naming the recipient bills the ship-to contact's account; any other bills the shipper.
    ''' </summary>
    Private Function create_Payment(ByVal srSetup As Object, ByVal obj As CommonShip._baseShipment) As XElement
        If Contains(srSetup.RaldeVia_PaymentType, "RECIPIENT", False) Then
            Return <PaymentInformation><FreightCollect><BillReceiver>
                       <AccountNumber><%= obj.ShipToContact.AccountNumber %></AccountNumber>
                       <Address><PostalCode><%= obj.ShipToContact.Zip %></PostalCode></Address>
                   </BillReceiver></FreightCollect></PaymentInformation>
        End If
        Return <PaymentInformation><Prepaid><BillShipper>
                   <AccountNumber><%= srSetup.RaldeVia_ShipperNumber %></AccountNumber>
               </BillShipper></Prepaid></PaymentInformation>
    End Function
    ''' <summary>
    ''' "KG" and "CM" in any case select metric units; the declared value is insured when above 0.
    ''' </summary>
    Private Function create_Package(ByVal package As CommonShip._baseShipmentPackage) As XElement
        Dim returnvalue As XElement =
            <Package>
                <PackagingType><Code><%= If(Contains(package.PackagingType, "Letter", False), "01", "02") %></Code></PackagingType>
                <Dimensions>
                    <UnitOfMeasurement><Code><%= If("CM" = UCase(package.Dim_Units), "CM", "IN") %></Code></UnitOfMeasurement>
                    <Length><%= package.Dim_Length %></Length>
                    <Width><%= package.Dim_Width %></Width>
                    <Height><%= package.Dim_Height %></Height>
                </Dimensions>
                <PackageWeight>
                    <UnitOfMeasurement><Code><%= If("KG" = UCase(package.Weight_Units), "KGS", "LBS") %></Code></UnitOfMeasurement>
                    <Weight><%= package.Weight_LBs %></Weight>
                </PackageWeight>
                <ReferenceNumber><Value><%= package.PackageID %></Value></ReferenceNumber>
            </Package>
        If 0 < package.DeclaredValue Then
            returnvalue.Add(<PackageServiceOptions><InsuredValue>
                                <CurrencyCode><%= package.Currency_Type %></CurrencyCode>
                                <MonetaryValue><%= package.DeclaredValue %></MonetaryValue>
                            </InsuredValue></PackageServiceOptions>)
        End If
        Return returnvalue
    End Function
#End Region

#Region "Void-A-Package"
    ''' <summary>
    ''' Voids the shipment (or the one package) with this tracking number. True when UPS answers that
    ''' it is voided.
    ''' </summary>
    Public Function Process_VoidAPackage(ByVal srSetup As Object, ByVal packageID As String, ByRef trackingNo As String) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim request As XElement =
                <VoidShipmentRequest xml:lang="en-US">
                    <%= create_Request(packageID, "1", "1") %>
                    <ShipmentIdentificationNumber><%= trackingNo %></ShipmentIdentificationNumber>
                </VoidShipmentRequest>
            Dim reply As XElement = send_Request("Void", srSetup.RaldeVia_AccessLicenseNumber, srSetup.RaldeVia_Username, srSetup.RaldeVia_Password, request, Nothing)
            If reply IsNot Nothing Then
                returnvalue = ("1" = reply.<Status>.<StatusType>.<Code>.Value)
            End If
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a 'Void A Package' request...", "")
        End Try
        Return returnvalue
    End Function
#End Region

#Region "Time-In-Transit"
    ''' <summary>
    ''' Asks the transit times from the ship-from to the ship-to address for the shipment's weight and
    ''' ship date. vb_response needs TimeInTransitAlerts (gets the warnings) and a 1-based
    ''' AvailableServices list; each entry whose ServiceCode is a service in the reply gets
    ''' ArrivalTransitTime ("1 day", "3 days"), ArrivalDate and ArrivalDayOfWeek when UPS gives a date
    ''' (else IsOnlyArrivalTransitTime), and IsServiceAvailable.
    ''' </summary>
    Public Function Process_TimeInTransit(ByVal srSetup As Object, ByVal obj As CommonShip._baseShipment, ByRef vb_response As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim totalWeight As Double = 0
            For i As Integer = 1 To obj.Packages.Count
                totalWeight += obj.Packages(i).Weight_LBs
            Next
            Dim request As XElement =
                <TimeInTransitRequest xml:lang="en-US">
                    <%= create_Request(obj.Packages(1).PackageID, "TimeInTransit", Nothing) %>
                    <TransitFrom><%= create_AddressArtifact(obj.ShipFromContact) %></TransitFrom>
                    <TransitTo><%= create_AddressArtifact(obj.ShipToContact) %></TransitTo>
                    <ShipmentWeight>
                        <UnitOfMeasurement><Code><%= If("KG" = UCase(obj.Packages(1).Weight_Units), "KGS", "LBS") %></Code></UnitOfMeasurement>
                        <Weight><%= totalWeight %></Weight>
                    </ShipmentWeight>
                    <TotalPackagesInShipment><%= obj.Packages.Count %></TotalPackagesInShipment>
                    <PickupDate><%= Format(obj.CarrierService.ShipDate, "yyyyMMdd") %></PickupDate>
                </TimeInTransitRequest>
            Dim reply As XElement = send_Request("TimeInTransit", srSetup.RaldeVia_AccessLicenseNumber, srSetup.RaldeVia_Username, srSetup.RaldeVia_Password, request, vb_response.TimeInTransitAlerts)
            If reply IsNot Nothing Then
                returnvalue = True
                For Each summary As XElement In reply.<TransitResponse>.<ServiceSummary>
                    Dim serviceABBR As String = getServiceCode(summary.<Service>.<Code>.Value, 2, 0)
                    Dim arrival As IEnumerable(Of XElement) = summary.<EstimatedArrival>
                    For k As Integer = 1 To vb_response.AvailableServices.Count
                        Dim my_available_service As Object = vb_response.AvailableServices(k)
                        If serviceABBR = my_available_service.ServiceCode Then
                            Dim days As String = arrival.<BusinessTransitDays>.Value
                            my_available_service.ArrivalTransitTime = days & If("1" = days, " day", " days")
                            my_available_service.IsOnlyArrivalTransitTime = String.IsNullOrEmpty(arrival.<Date>.Value)
                            If Not my_available_service.IsOnlyArrivalTransitTime Then
                                my_available_service.ArrivalDate = Date.ParseExact(arrival.<Date>.Value, "yyyyMMdd", Globalization.CultureInfo.InvariantCulture)
                                my_available_service.ArrivalDayOfWeek = arrival.<DayOfWeek>.Value
                            End If
                            my_available_service.IsServiceAvailable = True
                            Exit For
                        End If
                    Next
                Next
            End If
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a 'Time In Transit' request...", "")
        End Try
        Return returnvalue
    End Function
    Private Function create_AddressArtifact(ByVal contact As Object) As XElement
        Return <AddressArtifactFormat>
                   <PoliticalDivision2><%= contact.City %></PoliticalDivision2>
                   <PoliticalDivision1><%= contact.State %></PoliticalDivision1>
                   <CountryCode><%= contact.CountryCode %></CountryCode>
                   <PostcodePrimaryLow><%= contact.Zip %></PostcodePrimaryLow>
                   <%= If(contact.Residential, <ResidentialAddressIndicator/>, Nothing) %>
               </AddressArtifactFormat>
    End Function
#End Region

#Region "Registration"
    ''' <summary>
    ''' Shows the UPS agreement (step 1), then the invoice form (step 2); declining the one or
    ''' cancelling the other stops here with False. Then gets an access licence with the setup's
    ''' licensing-only and developer licence numbers, sending the agreement's text, and registers the
    ''' setup's user name and password for its shipper number, with the invoice when one was typed.
    ''' On success the new licence is written into vb_setup.RaldeVia_AccessLicenseNumber and response
    ''' gets UPS's answer.
    ''' </summary>
    Public Function Process_Registration(ByRef vb_setup As Object, ByVal storeOwner As Object, ByRef response As String) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim agreementText As String
            IsUserAgreementAccepted = False
            Using agreement As New UserAgreement
                agreement.ShowDialog()
                agreementText = agreement.txtAgreement.Text
            End Using
            If IsUserAgreementAccepted Then
                Using invoice As New UserInvoice
                    invoice.ShowDialog()
                End Using
            End If
            If IsUserAgreementAccepted Then
                Dim licenseRequest As XElement =
                    <AccessLicenseRequest xml:lang="en-US">
                        <%= create_Request("Access License Request", "AccessLicense", "AllTools") %>
                        <CompanyName><%= storeOwner.CompanyName %></CompanyName>
                        <%= create_Address(storeOwner) %>
                        <PrimaryContact>
                            <Name><%= storeOwner.FName & " " & storeOwner.LName %></Name>
                            <EMailAddress><%= storeOwner.Email %></EMailAddress>
                            <PhoneNumber><%= storeOwner.Tel %></PhoneNumber>
                        </PrimaryContact>
                        <ShipperNumber><%= vb_setup.RaldeVia_ShipperNumber %></ShipperNumber>
                        <DeveloperLicenseNumber><%= vb_setup.RaldeVia_DeveloperLicenseNumber %></DeveloperLicenseNumber>
                        <AccessLicenseProfile>
                            <CountryCode><%= storeOwner.CountryCode %></CountryCode>
                            <LanguageCode>EN</LanguageCode>
                            <AccessLicenseText><%= agreementText %></AccessLicenseText>
                        </AccessLicenseProfile>
                    </AccessLicenseRequest>
                Dim licenseReply As XElement = send_Request("License", vb_setup.RaldeVia_AccessLicensingOnlyNumber, String.Empty, String.Empty, licenseRequest, Nothing)
                If licenseReply IsNot Nothing Then
                    Dim license As String = licenseReply.<AccessLicenseNumber>.Value
                    Dim registerRequest As XElement =
                        <RegistrationRequest xml:lang="en-US">
                            <%= create_Request("Registration Request", "Register", "suggest") %>
                            <UserId><%= vb_setup.RaldeVia_Username %></UserId>
                            <Password><%= vb_setup.RaldeVia_Password %></Password>
                            <RegistrationInformation>
                                <UserName><%= storeOwner.FName & " " & storeOwner.LName %></UserName>
                                <CompanyName><%= storeOwner.CompanyName %></CompanyName>
                                <%= create_Address(storeOwner) %>
                                <PhoneNumber><%= storeOwner.Tel %></PhoneNumber>
                                <EMailAddress><%= storeOwner.Email %></EMailAddress>
                                <ShipperAccount>
                                    <AccountName><%= storeOwner.CompanyName %></AccountName>
                                    <ShipperNumber><%= vb_setup.RaldeVia_ShipperNumber %></ShipperNumber>
                                    <PickupPostalCode><%= storeOwner.Zip %></PickupPostalCode>
                                    <PickupCountryCode><%= storeOwner.CountryCode %></PickupCountryCode>
                                    <%= create_InvoiceInfo(UPSInvoice) %>
                                </ShipperAccount>
                            </RegistrationInformation>
                        </RegistrationRequest>
                    Dim registerReply As XElement = send_Request("Register", license, vb_setup.RaldeVia_Username, vb_setup.RaldeVia_Password, registerRequest, Nothing)
                    If registerReply IsNot Nothing Then
                        vb_setup.RaldeVia_AccessLicenseNumber = license
                        response = registerReply.<Response>.<ResponseStatusDescription>.Value & ": " & registerReply.<ShipperAccountStatus>.<Description>.Value
                        returnvalue = True
                    End If
                End If
            End If
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a 'Registration' request...", "")
        End Try
        Return returnvalue
    End Function
    ''' <summary>
    ''' Sent only when an invoice number was typed.
    ''' </summary>
    Private Function create_InvoiceInfo(ByVal invoice As StoreOwnerUPSInvoice) As XElement
        If String.IsNullOrEmpty(invoice.InvoiceNumber) Then Return Nothing
        Return <InvoiceInfo>
                   <InvoiceNumber><%= invoice.InvoiceNumber %></InvoiceNumber>
                   <InvoiceDate><%= Format(invoice.InvoiceDate, "yyyyMMdd") %></InvoiceDate>
                   <CurrencyCode><%= invoice.CurrencyCode %></CurrencyCode>
                   <InvoiceAmount><%= invoice.InvoiceAmount %></InvoiceAmount>
                   <ControlID><%= invoice.ControlID %></ControlID>
               </InvoiceInfo>
    End Function
#End Region

#Region "Requests"
    ''' <summary>
    ''' Posts the AccessRequest and the request to the tool's URL and returns the reply. Warnings are
    ''' added to alerts (when given); errors are shown, and then Nothing is returned unless the reply's
    ''' ResponseStatusCode is 1.
    ''' </summary>
    Private Function send_Request(ByVal tool As String, ByVal license As String, ByVal userId As String, ByVal password As String,
                                  ByVal request As XElement, ByVal alerts As Object) As XElement
        Dim access As XElement =
            <AccessRequest xml:lang="en-US">
                <AccessLicenseNumber><%= license %></AccessLicenseNumber>
                <UserId><%= userId %></UserId>
                <Password><%= password %></Password>
            </AccessRequest>
        Dim replyText As String
        Using client As New Net.WebClient
            client.Encoding = Text.Encoding.UTF8
            replyText = client.UploadString(My.Settings.UPSWeb_XmlServerURL & tool, xmlDeclaration & access.ToString & xmlDeclaration & request.ToString)
        End Using
        Dim reply As XElement = XElement.Parse(replyText)
        For Each upsError As XElement In reply.<Response>.<Error>
            If "Warning" = upsError.<ErrorSeverity>.Value Then
                If alerts IsNot Nothing Then alerts.Add(upsError.<ErrorDescription>.Value)
            Else
                ErrorMessage(upsError.<ErrorDescription>.Value, String.Format("UPS {0}: error {1}", tool, upsError.<ErrorCode>.Value), "")
            End If
        Next
        If "1" = reply.<Response>.<ResponseStatusCode>.Value Then Return reply
        Return Nothing
    End Function
    Private Function create_Request(ByVal customerContext As String, ByVal action As String, ByVal [option] As String) As XElement
        Return <Request>
                   <TransactionReference><CustomerContext><%= customerContext %></CustomerContext></TransactionReference>
                   <RequestAction><%= action %></RequestAction>
                   <%= If([option] Is Nothing, Nothing, <RequestOption><%= [option] %></RequestOption>) %>
               </Request>
    End Function
    Private Function create_Address(ByVal contact As Object) As XElement
        Return <Address>
                   <AddressLine1><%= contact.Addr1 %></AddressLine1>
                   <AddressLine2><%= contact.Addr2 %></AddressLine2>
                   <City><%= contact.City %></City>
                   <StateProvinceCode><%= contact.State %></StateProvinceCode>
                   <PostalCode><%= contact.Zip %></PostalCode>
                   <CountryCode><%= contact.CountryCode %></CountryCode>
               </Address>
    End Function
    ''' <summary>
    ''' Finds value in column fromColumn of upsServices and returns column toColumn of that row, or "".
    ''' </summary>
    Private Function getServiceCode(ByVal value As String, ByVal fromColumn As Integer, ByVal toColumn As Integer) As String
        For i As Integer = 0 To upsServices.GetUpperBound(0)
            If upsServices(i, fromColumn) = value Then Return upsServices(i, toColumn)
        Next
        Return String.Empty
    End Function
#End Region

End Module
